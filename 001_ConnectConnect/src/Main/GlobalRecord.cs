/*
 * Holds one record's state as plain get/set properties: a new-record flag, an untyped row
 * identifier, hash and password strings, a change-password-form flag and ten untyped
 * general-purpose values. No property validates, converts or links to another, so whatever a
 * caller assigns, null included, is read back unchanged, and the order of assignments does not
 * matter.
 */
namespace Connect.Connect.Main
{
    public class GlobalRecord
    {
        /// <summary>
        /// Defaults to false on a new instance until a caller sets it, so an unset record reads as
        /// not new.
        /// </summary>
        private bool _IsNew;
        /// <summary>
        /// Typed as object, so any key type can be stored; readers must cast it back to the type
        /// that was assigned.
        /// </summary>
        private object _RowID;
        private string _Hash;
        /// <summary>
        /// Stored exactly as assigned; the setter does not hash or otherwise transform the value.
        /// </summary>
        private string _Password;
        private bool _IsChangePasswordForm;
        /// <summary>
        /// The ten FieldNN slots are untyped and start as null; their meaning comes only from the
        /// code that fills them.
        /// </summary>
        private object _Field01;
        private object _Field02;
        private object _Field03;
        private object _Field04;
        private object _Field05;
        private object _Field06;
        private object _Field07;
        private object _Field08;
        private object _Field09;
        private object _Field10;

        public bool IsNew
        {
            get { return _IsNew; }
            set { _IsNew = value; }
        }

        public object RowID
        {
            get { return _RowID; }
            set { _RowID = value; }
        }

        public string Hash
        {
            get { return _Hash; }
            set { _Hash = value; }
        }

        public string Password
        {
            get { return _Password; }
            set { _Password = value; }
        }

        public bool IsChangePasswordForm
        {
            get { return _IsChangePasswordForm; }
            set { _IsChangePasswordForm = value; }
        }

        public object Field01
        {
            get { return _Field01; }
            set { _Field01 = value; }
        }

        public object Field02
        {
            get { return _Field02; }
            set { _Field02 = value; }
        }

        public object Field03
        {
            get { return _Field03; }
            set { _Field03 = value; }
        }

        public object Field04
        {
            get { return _Field04; }
            set { _Field04 = value; }
        }

        public object Field05
        {
            get { return _Field05; }
            set { _Field05 = value; }
        }

        public object Field06
        {
            get { return _Field06; }
            set { _Field06 = value; }
        }

        public object Field07
        {
            get { return _Field07; }
            set { _Field07 = value; }
        }

        public object Field08
        {
            get { return _Field08; }
            set { _Field08 = value; }
        }

        public object Field09
        {
            get { return _Field09; }
            set { _Field09 = value; }
        }

        public object Field10
        {
            get { return _Field10; }
            set { _Field10 = value; }
        }
    }
}
