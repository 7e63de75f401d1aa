/*
 * Holds, as read-only strings set in the constructor, a table name, a short code in S, the column
 * names of an attachment table and the @-prefixed names of its query parameters. SQL-building code
 * can read these names from one object instead of typing them. Every instance carries the same
 * values, and nothing can change them after construction.
 */
namespace LibApp.Table.File
{
    public class Attachment
    {
        /// <summary>
        /// Every name is set here and nowhere else, so a changed name means editing this
        /// constructor. The C_ and P_ members for the same field have to be kept in step by hand.
        /// </summary>
        public Attachment()
        {
            this.TableName                  = "file_attachment";
            this.S                          = "att";
            this.C_AttachmentId             = "attachment_id";            
            this.C_AttachmentParentId       = "attachment_parentid";
            this.C_AttachmentParentToken    = "attachment_parenttoken";            
            this.C_AttachmentModule         = "attachment_module";        
            this.C_AttachmentFileNameOriginal = "attachment_filenameoriginal";
            this.C_AttachmentFileNameStandard = "attachment_filenamestandard";
            this.C_AttachmentExtension      = "attachment_extension";
            this.C_AttachmentUrl            = "attachment_url";
            this.C_AttachmentTag            = "attachment_tag";
            this.C_AttachmentToken          = "attachment_token";            
            this.C_AttachmentProvider       = "attachment_provider";
            // C_AttachmentClient is the only column here with no matching P_ member.
            this.C_AttachmentClient         = "attachment_client";

            this.P_AttachmentId             = "@AttachmentId";
            this.P_AttachmentParentToken    = "@AttachmentParentToken";            
            this.P_AttachmentParentId       = "@AttachmentParentId";
            this.P_AttachmentModule         = "@AttachmentModule";
            this.P_AttachmentFileNameOriginal = "@AttachmentFileNameOriginal";
            this.P_AttachmentFileNameStandard = "@AttachmentFileNameStandard";
            this.P_AttachmentExtension      = "@AttachmentExtension";
            this.P_AttachmentUrl            = "@AttachmentUrl";
            this.P_AttachmentTag            = "@AttachmentTag";
            this.P_AttachmentToken          = "@AttachmentToken";
            this.P_AttachmentProvider       = "@AttachmentProvider";
            // P_AttachmentSearch is the only parameter name here with no matching C_ column.
            this.P_AttachmentSearch         = "@AttachmentSearch";
        }

        /// <summary>
        /// These are public readonly fields rather than properties: callers read them directly, and
        /// only the constructor can assign them.
        /// </summary>
        public readonly string TableName;
        public readonly string S;
        public readonly string C_AttachmentId;
        public readonly string C_AttachmentParentId;
        public readonly string C_AttachmentParentToken;
        public readonly string C_AttachmentModule;
        public readonly string C_AttachmentFileNameOriginal;
        public readonly string C_AttachmentFileNameStandard;
        public readonly string C_AttachmentExtension;
        public readonly string C_AttachmentUrl;
        public readonly string C_AttachmentTag;
        public readonly string C_AttachmentToken;
        public readonly string C_AttachmentProvider;
        public readonly string C_AttachmentClient;

        /// <summary>
        /// The P_ values start with @, the form named parameters take in ADO.NET-style commands.
        /// They are listed in nearly the same order as the C_ columns, except that ParentToken
        /// comes before ParentId.
        /// </summary>
        public readonly string P_AttachmentId;
        public readonly string P_AttachmentParentToken;
        public readonly string P_AttachmentParentId;
        public readonly string P_AttachmentModule;
        public readonly string P_AttachmentFileNameOriginal;
        public readonly string P_AttachmentFileNameStandard;
        public readonly string P_AttachmentExtension;
        public readonly string P_AttachmentUrl;
        public readonly string P_AttachmentTag;
        public readonly string P_AttachmentToken;
        public readonly string P_AttachmentProvider;
        public readonly string P_AttachmentSearch;
    }
}
