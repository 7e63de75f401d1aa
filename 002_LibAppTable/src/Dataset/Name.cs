/*
 * Holds six dataset names as readonly strings set in the constructor.
 */
namespace LibApp.Table.Dataset
{
    /// <summary>
    /// Nama-nama Dataset
    /// </summary>
    public class Name
    {
        public readonly string DatabaseProperties;
        public readonly string CheckRelation;
        public readonly string UserData;
        public readonly string EplsEditor;
        public readonly string SyssEditor;
        public readonly string SysModule;
        public Name()
        {
            DatabaseProperties = "DatabaseProperties";
            CheckRelation = "CheckRelation";
            UserData = "UserData";
            // Here the string differs from the field name: EplsEditor holds "EPLS_Editor" and
            // SyssEditor holds "SYSS_Editor", so a field's name cannot stand in for its value.
            EplsEditor = "EPLS_Editor";
            SyssEditor = "SYSS_Editor";
            SysModule = "SysModule";
        }
    }
}
