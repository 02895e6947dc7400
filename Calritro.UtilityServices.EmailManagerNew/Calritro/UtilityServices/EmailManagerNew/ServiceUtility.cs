/*
 * Builds ready-to-use clients for several remote services from one set of credentials and a base
 * URL. The constructor copies the user name, password, dealer code and base URL, and nothing in
 * the class writes them again. Each Authentication property wraps the first three in that
 * service's own authentication type. Each client property makes a fresh client on every get and
 * points its endpoint at the base URL plus a fixed service file name. WCF clients are built under
 * one shared static lock, while the wsMain client is not and carries its own login header instead.
 */
using System.ServiceModel;
using Calritro.RentalDocumentGenerate.wcfExternalUtilityService;
using Calritro.RentalDocumentGenerate.wcfUtilityService;
using Calritro.UtilityServices.EmailManagerNew.wsMainService;
using wcfMarketing = Calritro.APP.Utility.wcfMarketing;
using wcfRental = Calritro.RentalDocumentGenerate.wcfRental;
using wcfExternalUtility = Calritro.RentalDocumentGenerate.wcfExternalUtilityService;
using wcfUtilityService = Calritro.RentalDocumentGenerate.wcfUtilityService;

namespace Calritro.UtilityServices.EmailManagerNew
{

    public class ServiceUtility
    {
        /// <summary>
        /// These start empty and are set only by the constructor, so an instance keeps one identity
        /// for its whole life.
        /// </summary>
        string strAPIUserName = "";
        string strAPIPassword = "";
        string stAPIDealerCode = "";
        string strAPIBaseUrl = "";

        /// <summary>
        /// The four values are copied once, so later changes to emailAuth do not reach this
        /// instance; a null emailAuth throws here.
        /// </summary>
        public ServiceUtility(emlServiceAuthentication emailAuth)
        {
            this.strAPIUserName = emailAuth.apiUserName;
            this.strAPIPassword = emailAuth.apiPassword;
            this.stAPIDealerCode = emailAuth.apiDealerCode;
            this.strAPIBaseUrl = emailAuth.apiBaseUrl; 
        }

        /// <summary>
        /// Static, so every ServiceUtility instance in the process shares the one lock.
        /// </summary>
        static readonly object clientConfigLock = new object();

        /// <summary>
        /// A new WCF client. The campaign's batch threads make theirs at the same time, and Mono reads a client's
        /// configuration through a cache that two threads must not fill at once.
        /// </summary>
        static T NewClient<T>() where T : new()
        {
            // Only construction is serialized; setting the endpoint address happens after the lock
            // is released.
            lock (clientConfigLock) return new T();
        }

        /// <summary>
        /// Each get builds a new object, so a caller that edits one cannot affect another call's
        /// credentials.
        /// </summary>
        public wcfExternalUtility.Authentication ExternalUtilityAuthentication
        {
            get
            {
                return new wcfExternalUtility.Authentication
                {
                    UserName = APIUserName,
                    Password = APIPassword,
                    DealerCode = DealerCode
                };
            }
        }

        public wcfUtilityService.Authentication UtilityAuthentication
        {
            get
            {
                return new wcfUtilityService.Authentication()
                {
                    UserName = APIUserName,
                    Password = APIPassword,
                    DealerCode = DealerCode
                };
            }
        }

        public wcfMarketing.Authentication MarketingUtilityAuthentication
        {
            get
            {
                return new wcfMarketing.Authentication()
                {
                    UserName = APIUserName,
                    Password = APIPassword,
                    DealerCode = DealerCode
                };
            }
        }

        public wcfRental.Authentication RentalUtilityAuthentication
        {
            get
            {
                return new wcfRental.Authentication()
                {
                    UserName = APIUserName,
                    Password = APIPassword,
                    DealerCode = DealerCode
                };
            }
        }

        /// <summary>
        /// Joined to service names by plain concatenation, so it needs its trailing separator: a
        /// base of "svc/" gives "svc/UtilityService.svc", but "svc" gives "svcUtilityService.svc".
        /// </summary>
        public string APIBaseUrl
        {
            get { return strAPIBaseUrl; }
        }

       

        public string DealerCode
        {
            get
            {
                return stAPIDealerCode;
            }
        }

        public string APIUserName
        {
            get
            {
                return strAPIUserName;
            }
        }

        public string APIPassword
        {
            get
            {
                return strAPIPassword;
            }

        }

        public ExternalUtilityServiceClient ExternalUtility
        {
            get
            {
                // A new client per get; the caller owns it, and two reads of this property never
                // share a channel.
                ExternalUtilityServiceClient objWS = NewClient<ExternalUtilityServiceClient>();
                objWS.Endpoint.Address = new EndpointAddress(APIBaseUrl + "ExternalUtilityService.svc");
                return objWS;
            }
        }

        public UtilityServiceClient UtilityService
        {
            get
            {
                UtilityServiceClient objWS = NewClient<UtilityServiceClient>();
                objWS.Endpoint.Address = new EndpointAddress(APIBaseUrl + "UtilityService.svc");
                return objWS;
            }
        }

        public wsMain MainService
        {
            get
            {
                // The ASMX proxy is made with new directly, outside the configuration lock, and is
                // addressed through Url rather than Endpoint.
                wsMain objWS = new wsMain();
                objWS.Url = APIBaseUrl + "wsMain.asmx";
                // The operations that declare the login header (CustomerList) send this one.
                objWS.cCalritroAuthenticationValue = new cCalritroAuthentication { UserName = APIUserName, Password = APIPassword };
                return objWS;
            }
        }

        public wcfMarketing.MarketingServiceClient MarketingUtility
        {
            get
            {
                // Built the same way as the other WCF clients: under the lock, then readdressed to
                // the base URL.
                wcfMarketing.MarketingServiceClient objWS = NewClient<wcfMarketing.MarketingServiceClient>();
                objWS.Endpoint.Address = new EndpointAddress(APIBaseUrl + "MarketingService.svc");
                return objWS;
            }
        }

        public wcfRental.RentalServiceClient RentalUtility
        {
            get
            {
                // Rental calls go to RentalService.svc under the same base URL, with credentials
                // passed separately through RentalUtilityAuthentication.
                wcfRental.RentalServiceClient objWS = NewClient<wcfRental.RentalServiceClient>();
                objWS.Endpoint.Address = new EndpointAddress(APIBaseUrl + "RentalService.svc");
                return objWS;
            }
        }
 }
}
