/*
 * Holds the name of a client table, a short code in S, three column names and the three matching
 * @-prefixed parameter names, each behind a get-only property. All are set once in the constructor
 * and are the same for every instance.
 */
namespace LibApp.Table.Sys
{
    public class Client
    {
        private string _TableName;
        private string _S;
        private string _C_ClientId;
        private string _C_ClientName;
        private string _C_ClientCode;

        private string _P_ClientId;
        private string _P_ClientName;
        private string _P_ClientCode;


        /// <summary>
        /// None of the properties has a setter, so this constructor is the only place these names
        /// are written. Each C_ column here has exactly one P_ parameter.
        /// </summary>
        public Client()
        {
            _TableName = "sys_client";
            _S = "cli";
            _C_ClientId = "client_id";
            _C_ClientName = "client_name";
            _C_ClientCode = "client_code";

            _P_ClientId = "@ClientId";
            _P_ClientName = "@ClientName";
            _P_ClientCode = "@ClientCode";
        }

        public string TableName
        {
            get { return _TableName; }
        }

        public string S
        {
            get { return _S; }
        }

        public string C_ClientId
        {
            get { return _C_ClientId; }
        }

        public string C_ClientName
        {
            get { return _C_ClientName; }
        }

        public string C_ClientCode
        {
            get { return _C_ClientCode; }
        }

        public string P_ClientId
        {
            get { return _P_ClientId; }
        }

        public string P_ClientName
        {
            get { return _P_ClientName; }
        }

        public string P_ClientCode
        {
            get { return _P_ClientCode; }
        }
    }
}
