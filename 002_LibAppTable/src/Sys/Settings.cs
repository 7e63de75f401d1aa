/*
 * Supplies the names a settings table is addressed by: the table name, a short code in S,
 * seventeen column names and seventeen @-prefixed parameter names. Each name is kept in a private
 * field and exposed through a get-only property. The constructor fills every field, so the values
 * are fixed from construction on and equal across instances. Columns and parameters pair one to
 * one, from the id through the show, upload and minimum-password-length columns to the storage,
 * API and client columns.
 */
namespace LibApp.Table.Sys
{
    public class Settings
    {
        /// <summary>
        /// Private backing fields are written only by the constructor. The blank line splits the
        /// first ten columns from the storage, API and client ones, and the P_ group repeats that
        /// split.
        /// </summary>
        private string _TableName;
        private string _S;
        private string _C_SettingsId;
        private string _C_SettingsShowProfile;
        private string _C_SettingsShowStorage;
        private string _C_SettingsShowWatermark;
        private string _C_SettingsTextMark;
        private string _C_SettingsTextMarkLength;
        private string _C_SettingsShowRunningText;
        private string _C_SettingsUploadPhoto;
        private string _C_SettingsUploadPdf;
        private string _C_SettingsMinPasswordLength;

        /// <summary>
        /// Column names for the storage, API and client group. The class holds these names only,
        /// not any value kept in those columns.
        /// </summary>
        private string _C_SettingsStorageProvider;
        private string _C_SettingsApiKey;
        private string _C_SettingsApiSecret;
        private string _C_SettingsApiBucketName;
        private string _C_SettingsApiServiceUrl;
        private string _C_SettingsStorageDb;
        private string _C_SettingsClient;

        private string _P_SettingsId;
        private string _P_SettingsShowProfile;
        private string _P_SettingsShowStorage;
        private string _P_SettingsShowWatermark;
        private string _P_SettingsTextMark;
        private string _P_SettingsTextMarkLength;
        private string _P_SettingsShowRunningText;
        private string _P_SettingsUploadPhoto;
        private string _P_SettingsUploadPdf;
        private string _P_SettingsMinPasswordLength;

        private string _P_SettingsStorageProvider;
        private string _P_SettingsApiKey;
        private string _P_SettingsApiSecret;
        private string _P_SettingsApiBucketName;
        private string _P_SettingsApiServiceUrl;
        private string _P_SettingsStorageDb;
        private string _P_SettingsClient;

        /// <summary>
        /// Fields are assigned in the same order they are declared, so a missing pair is easy to
        /// spot. A field left out here would keep the default null, and its property would return
        /// null.
        /// </summary>
        public Settings()
        {
            _TableName = "sys_settings";
            _S = "sett";
            _C_SettingsId = "settings_id";
            _C_SettingsShowProfile = "settings_showprofile";
            _C_SettingsShowStorage = "settings_showstorage";
            _C_SettingsShowWatermark = "settings_showwatermark";
            _C_SettingsTextMark = "settings_textmark";
            _C_SettingsTextMarkLength = "settings_textmarklength";
            _C_SettingsShowRunningText = "settings_showrunningtext";
            _C_SettingsUploadPhoto = "settings_uploadphoto";
            _C_SettingsUploadPdf = "settings_uploadpdf";
            _C_SettingsMinPasswordLength = "settings_minpasswordlength";

            _C_SettingsStorageProvider = "settings_storageprovider";
            _C_SettingsApiKey = "settings_apikey";
            _C_SettingsApiSecret = "settings_apisecret";
            _C_SettingsApiBucketName = "settings_apibucketname";
            _C_SettingsApiServiceUrl = "settings_apiserviceurl";
            _C_SettingsStorageDb = "settings_storagedb";
            _C_SettingsClient = "settings_client";


            // Parameter values do not all follow one spelling. Some drop the s of Settings, and
            // one writes Textmark with a lower-case m. SQL text should therefore use these
            // property values, not strings rebuilt from the property names.
            _P_SettingsId = "@SettingsId";
            // The value is @SettingShowProfile, with no s after Setting.
            _P_SettingsShowProfile = "@SettingShowProfile";
            _P_SettingsShowStorage = "@SettingsShowStorage";
            // The value is @SettingShowWatermark, again with no s after Setting.
            _P_SettingsShowWatermark = "@SettingShowWatermark";
            _P_SettingsTextMark = "@SettingsTextMark";
            // The value is @SettingTextmarkLength, which has no s and a lower-case m, while the
            // matching column is settings_textmarklength.
            _P_SettingsTextMarkLength = "@SettingTextmarkLength";
            _P_SettingsShowRunningText = "@SettingsShowRunningText";
            _P_SettingsUploadPhoto = "@SettingsUploadPhoto";
            _P_SettingsUploadPdf = "@SettingsUploadPdf";
            _P_SettingsMinPasswordLength = "@SettingsMinPasswordLength";

            _P_SettingsStorageProvider = "@SettingsStorageProvider";
            _P_SettingsApiKey = "@SettingsApiKey";
            _P_SettingsApiSecret = "@SettingsApiSecret";
            _P_SettingsApiBucketName = "@SettingsApiBucketName";
            _P_SettingsApiServiceUrl = "@SettingsApiServiceUrl";
            _P_SettingsStorageDb = "@SettingsStorageDb";
            _P_SettingsClient = "@SettingsClient";
        }

        /// <summary>
        /// Each property only returns its backing field. With no setters, reading them has no side
        /// effect and callers cannot change them.
        /// </summary>
        public string TableName
        {
            get { return _TableName; }
        }

        public string S
        {
            get { return _S; }
        }

        public string C_SettingsId
        {
            get { return _C_SettingsId; }
        }

        public string C_SettingsShowProfile
        {
            get { return _C_SettingsShowProfile; }
        }

        public string C_SettingsShowStorage
        {
            get { return _C_SettingsShowStorage; }
        }

        public string C_SettingsShowWatermark
        {
            get { return _C_SettingsShowWatermark; }
        }

        public string C_SettingsTextMark
        {
            get { return _C_SettingsTextMark; }
        }

        public string C_SettingsTextMarkLength
        {
            get { return _C_SettingsTextMarkLength; }
        }

        public string C_SettingsShowRunningText
        {
            get { return _C_SettingsShowRunningText; }
        }

        public string C_SettingsUploadPhoto
        {
            get { return _C_SettingsUploadPhoto; }
        }

        public string C_SettingsUploadPdf
        {
            get { return _C_SettingsUploadPdf; }
        }

        public string C_SettingsMinPasswordLength
        {
            get { return _C_SettingsMinPasswordLength; }
        }

        /// <summary>
        /// The storage and API column properties begin here, in the same order as their fields.
        /// </summary>
        public string C_SettingsStorageProvider
        {
            get { return _C_SettingsStorageProvider; }
        }

        public string C_SettingsApiKey
        {
            get { return _C_SettingsApiKey; }
        }

        public string C_SettingsApiSecret
        {
            get { return _C_SettingsApiSecret; }
        }

        public string C_SettingsApiBucketName
        {
            get { return _C_SettingsApiBucketName; }
        }

        public string C_SettingsApiServiceUrl
        {
            get { return _C_SettingsApiServiceUrl; }
        }

        public string C_SettingsStorageDb
        {
            get { return _C_SettingsStorageDb; }
        }

        public string C_SettingsClient
        {
            get { return _C_SettingsClient; }
        }

        /// <summary>
        /// From here the properties return the @-prefixed parameter names, in the same order as the
        /// column properties above, so each C_ property lines up with its P_ property.
        /// </summary>
        public string P_SettingsId
        {
            get { return _P_SettingsId; }
        }

        public string P_SettingsShowProfile
        {
            get { return _P_SettingsShowProfile; }
        }

        public string P_SettingsShowStorage
        {
            get { return _P_SettingsShowStorage; }
        }

        public string P_SettingsShowWatermark
        {
            get { return _P_SettingsShowWatermark; }
        }

        public string P_SettingsTextMark
        {
            get { return _P_SettingsTextMark; }
        }

        public string P_SettingsTextMarkLength
        {
            get { return _P_SettingsTextMarkLength; }
        }

        public string P_SettingsShowRunningText
        {
            get { return _P_SettingsShowRunningText; }
        }

        public string P_SettingsUploadPhoto
        {
            get { return _P_SettingsUploadPhoto; }
        }

        public string P_SettingsUploadPdf
        {
            get { return _P_SettingsUploadPdf; }
        }

        public string P_SettingsMinPasswordLength
        {
            get { return _P_SettingsMinPasswordLength; }
        }

        /// <summary>
        /// The storage and API parameter names follow the Settings spelling throughout, unlike
        /// three of the earlier ones.
        /// </summary>
        public string P_SettingsStorageProvider
        {
            get { return _P_SettingsStorageProvider; }
        }

        public string P_SettingsApiKey
        {
            get { return _P_SettingsApiKey; }
        }

        public string P_SettingsApiSecret
        {
            get { return _P_SettingsApiSecret; }
        }

        public string P_SettingsApiBucketName
        {
            get { return _P_SettingsApiBucketName; }
        }

        public string P_SettingsApiServiceUrl
        {
            get { return _P_SettingsApiServiceUrl; }
        }

        public string P_SettingsStorageDb
        {
            get { return _P_SettingsStorageDb; }
        }

        /// <summary>
        /// This is the last pair: P_SettingsClient goes with C_SettingsClient, the final column the
        /// constructor sets.
        /// </summary>
        public string P_SettingsClient
        {
            get { return _P_SettingsClient; }
        }
    }
}
