/*
 * Holds the user name, password, dealer code and base URL that BasicData passes into
 * ServiceUtility to reach the remote services.
 */
namespace Calritro.UtilityServices.EmailManagerNew
{
    public class emlServiceAuthentication
    {

        /// <summary>
        /// The backing fields have no defaults or validation, so each property stays null until it
        /// is set.
        /// </summary>
        private string _userName;
        private string _password;
        private string _dealerCode;
        private string _APIurl;
        public string apiUserName
        {
            get { return _userName; }
            set { _userName = value; }
        }

        public string apiPassword
        {
            get { return _password; }
            set { _password = value; }
        }

        public string apiDealerCode
        {
            get { return _dealerCode; }
            set { _dealerCode = value; }
        }

        public string apiBaseUrl
        {
            get { return _APIurl; }
            set { _APIurl = value; }
        }

        
    }
}
