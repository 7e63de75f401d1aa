/*
 * Holds one user's identity and profile as plain get/set properties: two identifiers, employee
 * number, names, gender, position and an administrator flag. The setters store values as given
 * with no checks.
 */
namespace Connect.Connect.Main
{
    public class GlobalUser
    {
        /// <summary>
        /// Each string property starts as null until assigned, so readers must handle null.
        /// </summary>
        private string _UID;
        private string _EID;
        private string _EmployeeNumber;
        private string _FirstName;
        private string _LastName;
        private string _Gender;
        private string _Position;
        /// <summary>
        /// Defaults to false, so a new user object is not an administrator unless a caller sets
        /// this.
        /// </summary>
        private bool _IsAdministrator;

        public string UID
        {
            get { return _UID; }
            set { _UID = value; }
        }

        public string EID
        {
            get { return _EID; }
            set { _EID = value; }
        }

        public string EmployeeNumber
        {
            get { return _EmployeeNumber; }
            set { _EmployeeNumber = value; }
        }

        public string FirstName
        {
            get { return _FirstName; }
            set { _FirstName = value; }
        }

        public string LastName
        {
            get { return _LastName; }
            set { _LastName = value; }
        }

        public string Gender
        {
            get { return _Gender; }
            set { _Gender = value; }
        }

        public string Position
        {
            get { return _Position; }
            set { _Position = value; }
        }

        public bool IsAdministrator
        {
            get { return _IsAdministrator; }
            set { _IsAdministrator = value; }
        }
    }
}
