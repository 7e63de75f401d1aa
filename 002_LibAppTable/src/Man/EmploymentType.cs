/*
 * Holds the fixed names used for the man_employmenttype table: the table name, the string "epltyp"
 * in S, eight column names in the C_ fields and nine parameter names in the P_ fields. All are
 * public readonly fields set only in the constructor, so each instance carries the same strings.
 */
namespace LibApp.Table.Man;

public class EmploymentType
{
    /// <summary>
    /// TableName and S are declared together in one statement, and both are readonly like the
    /// fields that follow.
    /// </summary>
    public readonly string TableName, S;
    public readonly string C_EmploymentTypeId;
    public readonly string C_EmploymentTypeCode;
    public readonly string C_EmploymentTypeName;
    public readonly string C_EmploymentTypeDescription;
    public readonly string C_EmploymentTypeToken;
    public readonly string C_EmploymentTypeClient;
    public readonly string C_EmploymentTypeDateCreated;
    public readonly string C_EmploymentTypeDateLastUpdate;
    public readonly string P_EmploymentTypeId;
    public readonly string P_EmploymentTypeCode;
    public readonly string P_EmploymentTypeName;
    public readonly string P_EmploymentTypeDescription;
    /// <summary>
    /// The Client and Token parameters are declared in the reverse order of their columns, so
    /// declaration order alone does not pair a C_ field with its P_ field; match them by suffix.
    /// </summary>
    public readonly string P_EmploymentTypeClient;
    public readonly string P_EmploymentTypeToken;
    public readonly string P_EmploymentTypeDateCreated;
    public readonly string P_EmploymentTypeDateLastUpdate;

    /// <summary>
    /// P_EmploymentTypeSearch is the only P_ field with no C_ field of the same suffix.
    /// </summary>
    public readonly string P_EmploymentTypeSearch;
    public EmploymentType()
    { 
        this.TableName = "man_employmenttype";
        this.S = "epltyp";
        this.C_EmploymentTypeId = "employmenttype_id";
        this.C_EmploymentTypeCode = "employmenttype_code";
        this.C_EmploymentTypeName = "employmenttype_name";
        this.C_EmploymentTypeDescription = "employmenttype_description";
        this.C_EmploymentTypeToken = "employmenttype_token";
        this.C_EmploymentTypeClient = "employmenttype_client";
        this.C_EmploymentTypeDateCreated = "employmenttype_datecreated";
        this.C_EmploymentTypeDateLastUpdate = "employmenttype_datelastupdate";
        this.P_EmploymentTypeId = "@EmployementTypeId";
        this.P_EmploymentTypeCode = "@EmployementTypeCode";
        this.P_EmploymentTypeName = "@EmployementTypeName";
        this.P_EmploymentTypeDescription = "@EmployementTypeDescription";
        this.P_EmploymentTypeClient = "@EmployementTypeClient";
        this.P_EmploymentTypeToken = "@EmployementTypeToken";
        this.P_EmploymentTypeDateCreated = "@EmployementTypeDateCreated";
        this.P_EmploymentTypeDateLastUpdate = "@EmployementTypeDateLastUpdate";
        this.P_EmploymentTypeSearch = "@EmployementTypeSearch";
    }
}
