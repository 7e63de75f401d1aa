/*
 * Holds a set of named string placeholders, each beginning with "@Ingrid", that describe the
 * current session context: module, client, settings, user, employee, position and attachment. The
 * constructor fills every field with its default name, so a new instance is ready to use without
 * further calls. The two active-module names are fixed once the instance is built, and all the
 * others can be replaced through their setters. Instances share no state, so changing one object's
 * names leaves every other instance with its defaults.
 */
namespace LibApp.Table.Application
{
    public class Ingrid
    {
        private string _P_ActiveModuleId;
        private string _P_ActiveModuleCode;

        private string _P_ModuleId;
        private string _P_ModuleCode;

        private string _P_ClientId;
        private string _P_ClientCode;

        private string _P_SettingsId;
        
        private string _P_Username;
        /// <summary>
        /// The constructor stores a name string here, not a credential; whatever a caller later
        /// assigns through P_UserPassword is kept exactly as given.
        /// </summary>
        private string _P_UserPassword;
        private string _P_UserId;
        private string _P_UserIsRoot;
        
        private string _P_EmployeeId;
        private string _P_EmployeeNumber;
        private string _P_EmployeeFullName;
        private string _P_EmployeeNickname;
        private string _P_EmployeePersonalIdNumber;
        private string _P_EmployeeGender;

        private string _P_PositionCode;
        private string _P_PositionName;

        private string _P_AttachmentUrl;

        public Ingrid()
        {
            // These two are assigned straight to their backing fields because their properties are
            // get-only and offer no setter to go through.
            _P_ActiveModuleId = "@IngridActiveModuleId";
            _P_ActiveModuleCode = "@IngridActiveModuleCode";

            // The rest are assigned through the public setters, which store the value unchanged. A
            // caller can later overwrite any of them, even with null or an empty string, and
            // nothing checks that the "@Ingrid" prefix is kept.
            P_ModuleId = "@IngridModuleId";
            P_ModuleCode = "@IngridModuleCode";
            P_ClientId = "@IngridClientId";
            P_ClientCode = "@IngridClientCode";
            P_SettingsId = "@IngridSettingsId";
            P_Username = "@IngridUsername";
            P_UserPassword = "@IngridUserPassword";
            P_UserId = "@IngridUserId";
            P_UserIsRoot = "@IngridUserIsRoot";
            P_EmployeeId = "@IngridEmployeeId";
            P_EmployeeNumber = "@IngridEmployeeNumber";
            P_EmployeeFullName = "@IngridEmployeeFullName";
            P_EmployeeNickname = "@IngridEmployeeNickname";
            P_EmployeePersonalIdNumber = "@IngridEmployeePersonalIdNumber";
            P_EmployeeGender = "@IngridEmployeeGender";
            P_PositionCode = "@IngridPositionCode";
            P_PositionName = "@IngridPositionName";
            P_AttachmentUrl = "@IngridAttachmentUrl";
        }

        /// <summary>
        /// Callers can read this name but have no way to change it after construction.
        /// </summary>
        public string P_ActiveModuleId
        {
            get
            {
                return _P_ActiveModuleId;
            }
        }

        public string P_ActiveModuleCode
        {
            get
            {
                return _P_ActiveModuleCode;
            }
        }
        /// <summary>
        /// Plain pass-through property with no validation, trimming or change notification, so a
        /// read returns exactly the last value set, or the constructor default if none was set.
        /// </summary>
        public string P_ModuleId
        {
            get
            {
                return _P_ModuleId;
            }

            set
            {
                _P_ModuleId = value;
            }
        }

        public string P_ModuleCode
        {
            get
            {
                return _P_ModuleCode;
            }

            set
            {
                _P_ModuleCode = value;
            }
        }

        public string P_ClientId
        {
            get
            {
                return _P_ClientId;
            }

            set
            {
                _P_ClientId = value;
            }
        }

        public string P_ClientCode
        {
            get
            {
                return _P_ClientCode;
            }

            set
            {
                _P_ClientCode = value;
            }
        }
        public string P_SettingsId
        {
            get
            {
                return _P_SettingsId;
            }
            set
            {
                _P_SettingsId = value;
            }
        }
        public string P_Username
        {
            get
            {
                return _P_Username;
            }

            set
            {
                _P_Username = value;
            }
        }

        public string P_UserPassword
        {
            get
            {
                return _P_UserPassword;
            }

            set
            {
                _P_UserPassword = value;
            }
        }

        public string P_UserId
        {
            get
            {
                return _P_UserId;
            }

            set
            {
                _P_UserId = value;
            }
        }

        public string P_UserIsRoot
        {
            get
            {
                return _P_UserIsRoot;
            }

            set
            {
                _P_UserIsRoot = value;
            }
        }

        public string P_EmployeeId
        {
            get
            {
                return _P_EmployeeId;
            }

            set
            {
                _P_EmployeeId = value;
            }
        }

        public string P_EmployeeNumber
        {
            get
            {
                return _P_EmployeeNumber;
            }

            set
            {
                _P_EmployeeNumber = value;
            }
        }

        public string P_EmployeeFullName
        {
            get
            {
                return _P_EmployeeFullName;
            }

            set
            {
                _P_EmployeeFullName = value;
            }
        }

        public string P_EmployeeNickname
        {
            get
            {
                return _P_EmployeeNickname;
            }

            set
            {
                _P_EmployeeNickname = value;
            }
        }

        public string P_EmployeePersonalIdNumber
        {
            get
            {
                return _P_EmployeePersonalIdNumber;
            }

            set
            {
                _P_EmployeePersonalIdNumber = value;
            }
        }

        public string P_EmployeeGender
        {
            get
            {
                return _P_EmployeeGender;
            }

            set
            {
                _P_EmployeeGender = value;
            }
        }

        public string P_PositionCode
        {
            get
            {
                return _P_PositionCode;
            }

            set
            {
                _P_PositionCode = value;
            }
        }

        public string P_PositionName
        {
            get
            {
                return _P_PositionName;
            }

            set
            {
                _P_PositionName = value;
            }
        }

        /// <summary>
        /// Each settable name is a private field, a property and a default in the constructor, kept
        /// in step by hand. Adding a new one needs all three, or the new property starts out null.
        /// </summary>
        public string P_AttachmentUrl
        {
            get
            {
                return _P_AttachmentUrl;
            }

            set
            {
                _P_AttachmentUrl = value;
            }
        }
    }
}
