/*
 * Holds the fixed names used for the man_position table: the table name, the string "pos" in S,
 * six column names and seven parameter names. The strings live in private fields that only the
 * constructor assigns, and each is read through a get-only property of the same name without the
 * underscore. Because nothing else writes to the fields, the values stay fixed for the life of an
 * instance.
 */
namespace LibApp.Table.Man;

public class Position
{
    private string _TableName;
    private string _S;
    private string _C_PositionId;    
    /// <summary>
    /// "position_department" appears to hold a reference from a position to a department, but
    /// nothing shown here ties it to man_department.
    /// </summary>
    private string _C_PositionDepartment;
    private string _C_PositionCode;
    private string _C_PositionName;
    private string _C_PositionDescription;
    private string _C_PositionClient;
    private string _P_PositionId;    
    private string _P_PositionDepartment;
    private string _P_PositionCode;
    private string _P_PositionName;
    private string _P_PositionDescription;
    private string _P_PositionClient;
    /// <summary>
    /// _P_PositionSearch is the one parameter with no matching column field, so P_PositionSearch
    /// has no C_ counterpart.
    /// </summary>
    private string _P_PositionSearch;

	
    public Position()
    {
        this._TableName = "man_position";
        this._S = "pos";
        this._C_PositionId = "position_id";
        this._C_PositionDepartment="position_department";
        this._C_PositionCode = "position_code";
        this._C_PositionName = "position_name";
        this._C_PositionDescription = "position_description";
        this._C_PositionClient = "position_client";
        this._P_PositionId = "@PositionId";
        this._P_PositionDepartment= "@PositionDepartment";
        this._P_PositionCode = "@PositionCode";
        this._P_PositionName = "@PositionName";
        this._P_PositionDescription = "@PositionDescription";
        this._P_PositionClient = "@PositionClient";
        this._P_PositionSearch = "@PositionSearch";
    }

    /// <summary>
    /// Each property only returns its backing field and has no setter, so callers can read the
    /// names but cannot replace them.
    /// </summary>
    public string TableName { get { return _TableName; } }
    public string S { get { return _S; } }
    public string C_PositionId { get { return _C_PositionId; } }
    public string C_PositionDepartment { get { return _C_PositionDepartment; } }
    public string C_PositionCode { get { return _C_PositionCode; } }
    public string C_PositionName { get { return _C_PositionName; } }
    public string C_PositionDescription { get { return _C_PositionDescription; } }
    public string C_PositionClient { get { return _C_PositionClient; } }
    public string P_PositionId { get { return _P_PositionId; } }
    public string P_PositionDepartment { get { return _P_PositionDepartment; } }
    public string P_PositionCode { get { return _P_PositionCode; } }
    public string P_PositionName { get { return _P_PositionName; } }
    public string P_PositionDescription { get { return _P_PositionDescription; } }
    public string P_PositionClient { get { return _P_PositionClient; } }
    public string P_PositionSearch { get { return _P_PositionSearch; } }
}
