/*
 * Holds the fixed names used for the man_employee table: the table name, the string "emp" in S,
 * and one column name and one @-prefixed parameter name for each employee attribute. The strings
 * live in private fields that only the constructor assigns, and each is read through a get-only
 * property of the same name without the leading underscore. Since nothing else in the class writes
 * to the fields, the values stay as the constructor leaves them for the life of an instance.
 */
namespace LibApp.Table.Man;

public class Employee
{
    
    /// <summary>
    /// The fields are not readonly, but they are private and no member other than the constructor
    /// assigns them, so the public surface cannot change them.
    /// </summary>
    private string _TableName;
    private string _S;
    private string _C_EmployeeId;
    private string _C_EmployeePosition;
    private string _C_EmployeeNumber;
    private string _C_EmployeeFullName;
    private string _C_EmployeeNickname;
    private string _C_EmployeePersonalIdNumber;
    private string _C_EmployeeGender;
    private string _C_EmployeeBirthDate;
    private string _C_EmployeeBirthPlace;
    private string _C_EmployeeAddress;
    private string _C_EmployeeIsActive;
    private string _C_EmployeeClient;
    private string _C_EmployeeEmploymentType;
    private string _C_EmployeeCompanyEmail;
    private string _C_EmployeeToken;
    private string _C_EmployeeDateCreated;
    private string _C_EmployeeDateLastUpdate;
    private string _P_EmployeeId;
    private string _P_EmployeePosition;
    private string _P_EmployeeNumber;
    private string _P_EmployeeFullName;
    private string _P_EmployeeNickname;
    private string _P_EmployeePersonalIdNumber;
    private string _P_EmployeeGender;
    private string _P_EmployeeBirthDate;
    private string _P_EmployeeBirthPlace;
    private string _P_EmployeeAddress;
    private string _P_EmployeeIsActive;
    private string _P_EmployeeClient;
    private string _P_EmployeeEmploymentType;
    private string _P_EmployeeCompanyEmail;
    private string _P_EmployeeToken;
    private string _P_EmployeeDateCreated;
    private string _P_EmployeeDateLastUpdate;
	
    /// <summary>
    /// Each of the seventeen C_ columns assigned here has a P_ parameter with the same member
    /// suffix. A column and its parameter can therefore be found by one name.
    /// </summary>
    public Employee()
    {
        // "man_employee" follows the same form as the other tables' names here: a "man_" prefix
        // followed by the entity name in lower case.
        this._TableName = "man_employee";
        this._S = "emp";
        // Column names are the lower-case entity name, an underscore, then the attribute in lower
        // case with no separators, e.g. EmployeePersonalIdNumber becomes
        // "employee_personalidnumber".
        this._C_EmployeeId = "employee_id";
        this._C_EmployeePosition = "employee_position";
        this._C_EmployeeNumber = "employee_number";
        this._C_EmployeeFullName = "employee_fullname";
        this._C_EmployeeNickname = "employee_nickname";
        this._C_EmployeePersonalIdNumber = "employee_personalidnumber";
        this._C_EmployeeGender = "employee_gender";
        this._C_EmployeeBirthDate = "employee_birthdate";
        this._C_EmployeeBirthPlace = "employee_birthplace";
        this._C_EmployeeAddress = "employee_address";
        this._C_EmployeeIsActive = "employee_isactive";
        this._C_EmployeeClient = "employee_client";
        this._C_EmployeeEmploymentType = "employee_employmenttype";
        // The column string is "employee_email", not "employee_companyemail", so here the member
        // suffix does not spell the column name; read C_EmployeeCompanyEmail instead of building
        // the name from the member.
        this._C_EmployeeCompanyEmail = "employee_email";
        this._C_EmployeeToken = "employee_token";
        this._C_EmployeeDateCreated = "employee_datecreated";
        this._C_EmployeeDateLastUpdate = "employee_datelastupdate";
        // Parameter names are "@" followed by the member suffix exactly, e.g. _P_EmployeeBirthDate
        // is "@EmployeeBirthDate", while its column is "employee_birthdate".
        this._P_EmployeeId = "@EmployeeId";
        this._P_EmployeePosition = "@EmployeePosition";
        this._P_EmployeeNumber = "@EmployeeNumber";
        this._P_EmployeeFullName = "@EmployeeFullName";
        this._P_EmployeeNickname = "@EmployeeNickname";
        this._P_EmployeePersonalIdNumber = "@EmployeePersonalIdNumber";
        this._P_EmployeeGender = "@EmployeeGender";
        this._P_EmployeeBirthDate = "@EmployeeBirthDate";
        this._P_EmployeeBirthPlace = "@EmployeeBirthPlace";
        this._P_EmployeeAddress = "@EmployeeAddress";
        this._P_EmployeeIsActive = "@EmployeeIsActive";
        this._P_EmployeeClient = "@EmployeeClient";
        this._P_EmployeeEmploymentType = "@EmployeeEmploymentType";
        this._P_EmployeeCompanyEmail = "@EmployeeCompanyEmail";
        this._P_EmployeeToken = "@EmployeeToken";
        this._P_EmployeeDateCreated = "@EmployeeDateCreated";
        this._P_EmployeeDateLastUpdate = "@EmployeeDateLastUpdate";
    }
	
    /// <summary>
    /// Each property only returns its backing field and has no setter, so callers read the names
    /// but cannot replace them.
    /// </summary>
    public string TableName { get { return _TableName; } }
    public string S { get { return _S; } }
    public string C_EmployeeId { get { return _C_EmployeeId; } }
    public string C_EmployeePosition { get { return _C_EmployeePosition; } }
    public string C_EmployeeNumber { get { return _C_EmployeeNumber; } }
    public string C_EmployeeFullName { get { return _C_EmployeeFullName; } }
    public string C_EmployeeNickname { get { return _C_EmployeeNickname; } }
    public string C_EmployeePersonalIdNumber { get { return _C_EmployeePersonalIdNumber; } }
    public string C_EmployeeGender { get { return _C_EmployeeGender; } }
    public string C_EmployeeBirthDate { get { return _C_EmployeeBirthDate; } }
    public string C_EmployeeBirthPlace { get { return _C_EmployeeBirthPlace; } }
    public string C_EmployeeAddress { get { return _C_EmployeeAddress; } }
    public string C_EmployeeIsActive { get { return _C_EmployeeIsActive; } }
    public string C_EmployeeClient { get { return _C_EmployeeClient; } }
    public string C_EmployeeEmploymentType { get { return _C_EmployeeEmploymentType; } }
    public string C_EmployeeCompanyEmail { get { return _C_EmployeeCompanyEmail; } }
    public string C_EmployeeToken { get { return _C_EmployeeToken; } }
    public string C_EmployeeDateCreated { get { return _C_EmployeeDateCreated; } }
    public string C_EmployeeDateLastUpdate { get { return _C_EmployeeDateLastUpdate; } }
    /// <summary>
    /// The P_ properties follow the same order as the C_ properties above, so the n-th P_ property
    /// names the parameter for the n-th C_ column.
    /// </summary>
    public string P_EmployeeId { get { return _P_EmployeeId; } }
    public string P_EmployeePosition { get { return _P_EmployeePosition; } }
    public string P_EmployeeNumber { get { return _P_EmployeeNumber; } }
    public string P_EmployeeFullName { get { return _P_EmployeeFullName; } }
    public string P_EmployeeNickname { get { return _P_EmployeeNickname; } }
    public string P_EmployeePersonalIdNumber { get { return _P_EmployeePersonalIdNumber; } }
    public string P_EmployeeGender { get { return _P_EmployeeGender; } }
    public string P_EmployeeBirthDate { get { return _P_EmployeeBirthDate; } }
    public string P_EmployeeBirthPlace { get { return _P_EmployeeBirthPlace; } }
    public string P_EmployeeAddress { get { return _P_EmployeeAddress; } }
    public string P_EmployeeIsActive { get { return _P_EmployeeIsActive; } }
    public string P_EmployeeClient { get { return _P_EmployeeClient; } }
    public string P_EmployeeEmploymentType { get { return _P_EmployeeEmploymentType; } }
    public string P_EmployeeCompanyEmail { get { return _P_EmployeeCompanyEmail; } }
    public string P_EmployeeToken { get { return _P_EmployeeToken; } }
    public string P_EmployeeDateCreated { get { return _P_EmployeeDateCreated; } }
    public string P_EmployeeDateLastUpdate { get { return _P_EmployeeDateLastUpdate; } }
}
