/*
 * Shared enums. CameraMode and ComponentType start at 1, so their default value 0 matches no named
 * member.
 */
namespace LibApp.Ingrid.Global
{
    public enum CameraMode
    {
        PhotoCamera = 1,
        QRCode = 2
    }

    public enum ComponentType
    {
        Button = 1,
        Picture = 2,
        ToolStrip = 3
    }

    /// <summary>
    /// The members after View count up implicitly, so Edit is 2, Delete 3 and Report 4.
    /// </summary>
    public enum TypeOfAccess
    {
        View = 0,
        Add, //1
        Edit,
        Delete,
        Report
    }
    
    public enum StorageType
    {
        BackBlazeB2 = 0
    }

}
