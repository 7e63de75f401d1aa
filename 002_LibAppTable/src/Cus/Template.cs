/*
 * Describes one table through fixed strings: its name "cus_template", the short string exposed by
 * S, ten snake_case names prefixed "template_", and ten matching names prefixed "@Template". Each
 * C_ member pairs with the P_ member that has the same suffix, for example C_TemplateTitle
 * "template_title" with P_TemplateTitle "@TemplateTitle". All values are set in the constructor
 * and exposed through get-only properties, so an instance never changes after it is built.
 */
namespace LibApp.Table.Cus
{
    public class Template
    {
        /// <summary>
        /// Only the constructor assigns these private fields and there are no setters, so every
        /// instance holds the same values.
        /// </summary>
        private string _TableName;
        private string _S;

        private string _C_TemplateId;
        private string _C_TemplateModule;
        private string _C_TemplateTitle;
        private string _C_TemplateText1;
        private string _C_TemplateText2;
        private string _C_TemplateText3;
        private string _C_TemplateParameter;
        private string _C_TemplateToken;
        private string _C_TemplateDateCreated;
        private string _C_TemplateDateLastModified;

        private string _P_TemplateId;
        private string _P_TemplateModule;
        private string _P_TemplateTitle;
        private string _P_TemplateText1;
        private string _P_TemplateText2;
        private string _P_TemplateText3;
        private string _P_TemplateParameter;
        private string _P_TemplateToken;
        private string _P_TemplateDateCreated;
        private string _P_TemplateDateLastModified;

        public Template()
        {
            _TableName = "cus_template";
            // S returns this value unchanged.
            _S = "tpl";
            _C_TemplateId = "template_id";
            _C_TemplateModule = "template_module";
            _C_TemplateTitle = "template_title";
            _C_TemplateText1 = "template_text1";
            _C_TemplateText2 = "template_text2";
            _C_TemplateText3 = "template_text3";
            _C_TemplateParameter = "template_parameter";
            _C_TemplateToken = "template_token";
            _C_TemplateDateCreated = "template_datecreated";
            _C_TemplateDateLastModified = "template_datelastmodified";

            // Each value is "@" followed by the PascalCase form of the matching name set above, so
            // "template_datelastmodified" pairs with "@TemplateDateLastModified". A new field
            // needs both a C_ and a P_ entry to keep the pairs aligned.
            _P_TemplateId = "@TemplateId";
            _P_TemplateModule = "@TemplateModule";
            _P_TemplateTitle = "@TemplateTitle";
            _P_TemplateText1 = "@TemplateText1";
            _P_TemplateText2 = "@TemplateText2";
            _P_TemplateText3 = "@TemplateText3";
            _P_TemplateParameter = "@TemplateParameter";
            _P_TemplateToken = "@TemplateToken";
            _P_TemplateDateCreated = "@TemplateDateCreated";
            _P_TemplateDateLastModified = "@TemplateDateLastModified";
        }

        /// <summary>
        /// Read-only accessors over fields that are never reassigned after the constructor, so
        /// callers may read them once and reuse the values.
        /// </summary>
        public string TableName { get { return _TableName; } }
        public string S { get { return _S; } }
        public string C_TemplateId { get { return _C_TemplateId; } }
        public string C_TemplateModule { get { return _C_TemplateModule; } }
        public string C_TemplateTitle { get { return _C_TemplateTitle; } }
        public string C_TemplateText1 { get { return _C_TemplateText1; } }
        public string C_TemplateText2 { get { return _C_TemplateText2; } }
        public string C_TemplateText3 { get { return _C_TemplateText3; } }
        public string C_TemplateParameter { get { return _C_TemplateParameter; } }
        public string C_TemplateToken { get { return _C_TemplateToken; } }
        public string C_TemplateDateCreated { get { return _C_TemplateDateCreated; } }
        public string C_TemplateDateLastModified { get { return _C_TemplateDateLastModified; } }
        public string P_TemplateId { get { return _P_TemplateId; } }
        public string P_TemplateModule { get { return _P_TemplateModule; } }
        public string P_TemplateTitle { get { return _P_TemplateTitle; } }
        public string P_TemplateText1 { get { return _P_TemplateText1; } }
        public string P_TemplateText2 { get { return _P_TemplateText2; } }
        public string P_TemplateText3 { get { return _P_TemplateText3; } }
        public string P_TemplateParameter { get { return _P_TemplateParameter; } }
        public string P_TemplateToken { get { return _P_TemplateToken; } }
        public string P_TemplateDateCreated { get { return _P_TemplateDateCreated; } }
        public string P_TemplateDateLastModified { get { return _P_TemplateDateLastModified; } }
    }
}
