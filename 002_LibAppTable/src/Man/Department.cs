/*
 * Holds the fixed names used for the man_department table: the table name, the string "dep" in S,
 * seven column names in the C_ fields and six @-prefixed parameter names in the P_ fields. Every
 * field is readonly and set only in the constructor, so each instance carries the same strings.
 */
namespace LibApp.Table.Man;

public class Department
{
    public readonly string TableName;
    public readonly string S;
    public readonly string C_DepartmentId;
    public readonly string C_DepartmentCompany;
    public readonly string C_DepartmentCode;
    public readonly string C_DepartmentName;
    public readonly string C_DepartmentDescription;
    public readonly string C_DepartmentClient;
    public readonly string C_DepartmentDateLastModified;
    public readonly string P_DepartmentId;
    public readonly string P_DepartmentCode;
    public readonly string P_DepartmentName;
    public readonly string P_DepartmentDescription;
    public readonly string P_DepartmentClient;
    public readonly string P_DepartmentDateLastModified;
    /// <summary>
    /// All assignments sit here because readonly fields can be set only in a declaration or a
    /// constructor.
    /// </summary>
    public Department()
    {
        TableName = "man_department";
        S = "dep";
        C_DepartmentId = "department_id";
        C_DepartmentCompany = "department_company";
        C_DepartmentCode = "department_code";
        C_DepartmentName = "department_name";
        C_DepartmentDescription = "department_description";
        C_DepartmentClient = "department_client";
        C_DepartmentDateLastModified = "department_datelastmodified";
        P_DepartmentId = "@DepartmentId";
        P_DepartmentCode = "@DepartmentCode";
        P_DepartmentName = "@DepartmentName";
        P_DepartmentDescription = "@DepartmentDescription";
        P_DepartmentClient = "@DepartmentClient";
        P_DepartmentDateLastModified = "@DepartmentDateLastModified";
    }
}
