/*
 * Hands out shared, lazily built credential objects and web service clients for the external
 * utility, utility, marketing, rental and main services. Each is held in a static field that stays
 * null until its property is first read. Credentials come from the APIUserName, APIPassword and
 * APIDealerCode app settings. Every endpoint is APIBaseUrl followed by a fixed service file name.
 * Only the UtilityService client is ever rebuilt after creation, when it is faulted; all other
 * cached objects live for the whole process.
 */
using Calritro.APP.Utility.wcfMarketing;
using Calritro.APP.Utility.wcfRental;
using Calritro.UtilityServices.EmailManager.wcfExternalUtility;
using System.Configuration;
using System.ServiceModel;

namespace Calritro.UtilityServices.EmailManager
{
    public class ServiceUtility
    {



        #region "External Properties"
        /// <summary>
        /// Stays null until ExternalUtilityAuthentication is first read; after that it holds the
        /// one instance every caller receives.
        /// </summary>
        private static Calritro.UtilityServices.EmailManager.wcfExternalUtility.Authentication wsExternalUtilityAuthentication = null;
        /// <summary>
        /// The settings are copied once, on first access. Later edits to the app settings are not
        /// seen, and a caller that changes this shared object changes it for all callers. A missing
        /// setting key leaves that property null.
        /// </summary>
        public static Calritro.UtilityServices.EmailManager.wcfExternalUtility.Authentication ExternalUtilityAuthentication
        {
            get
            {
                if (wsExternalUtilityAuthentication == null)
                {
                    wsExternalUtilityAuthentication = new Calritro.UtilityServices.EmailManager.wcfExternalUtility.Authentication();
                    wsExternalUtilityAuthentication.UserName = ConfigurationManager.AppSettings["APIUserName"];
                    wsExternalUtilityAuthentication.Password = ConfigurationManager.AppSettings["APIPassword"];
                    wsExternalUtilityAuthentication.DealerCode = ConfigurationManager.AppSettings["APIDealerCode"];
                }
                return wsExternalUtilityAuthentication;
            }
        }
        #endregion

        #region "Public Property"
        private static Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication wsUtilityAuthentication = null;
        /// <summary>
        /// Same credentials as ExternalUtilityAuthentication, but built as this proxy's own
        /// Authentication type, because each generated proxy defines a separate class.
        /// </summary>
        public static Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication UtilityAuthentication
        {
            get
            {
                if (wsUtilityAuthentication == null)
                {
                    wsUtilityAuthentication = new Calritro.UtilityServices.EmailManager.wcfUtilityService.Authentication();

                    wsUtilityAuthentication.UserName = ConfigurationManager.AppSettings["APIUserName"];
                    wsUtilityAuthentication.Password = ConfigurationManager.AppSettings["APIPassword"];
                    wsUtilityAuthentication.DealerCode = ConfigurationManager.AppSettings["APIDealerCode"];
                }
                return wsUtilityAuthentication;
            }
        }

        private static Calritro.APP.Utility.wcfMarketing.Authentication wsMarketingAuthentication = null;
        /// <summary>
        /// Cached copy of the credentials in the marketing proxy's Authentication type, built once
        /// on first read.
        /// </summary>
        public static Calritro.APP.Utility.wcfMarketing.Authentication MarketingUtilityAuthentication
        {
            get
            {
                if (wsMarketingAuthentication == null)
                {
                    wsMarketingAuthentication = new Calritro.APP.Utility.wcfMarketing.Authentication();

                    wsMarketingAuthentication.UserName = ConfigurationManager.AppSettings["APIUserName"];
                    wsMarketingAuthentication.Password = ConfigurationManager.AppSettings["APIPassword"];
                    wsMarketingAuthentication.DealerCode = ConfigurationManager.AppSettings["APIDealerCode"];
                }
                return wsMarketingAuthentication;
            }
        }

        private static Calritro.APP.Utility.wcfRental.Authentication wsRentalAuthentication = null;
        /// <summary>
        /// Cached copy of the credentials in the rental proxy's Authentication type, built once on
        /// first read.
        /// </summary>
        public static Calritro.APP.Utility.wcfRental.Authentication RentalUtilityAuthentication
        {
            get
            {
                if (wsRentalAuthentication == null)
                {
                    wsRentalAuthentication = new Calritro.APP.Utility.wcfRental.Authentication();

                    wsRentalAuthentication.UserName = ConfigurationManager.AppSettings["APIUserName"];
                    wsRentalAuthentication.Password = ConfigurationManager.AppSettings["APIPassword"];
                    wsRentalAuthentication.DealerCode = ConfigurationManager.AppSettings["APIDealerCode"];
                }
                return wsRentalAuthentication;
            }
        }

         /// <summary>
         /// Read from settings on every call and joined to a service file name with plain
         /// concatenation, so it must end with a slash. For example, "api/" gives
         /// "api/UtilityService.svc", but "api" gives "apiUtilityService.svc".
         /// </summary>
         public static string APIBaseUrl
        {
            get
            {
                return ConfigurationManager.AppSettings["APIBaseURL"];
            }
        }
        /// <summary>
        /// Read on every access, unlike the Authentication objects above, which keep the value they
        /// read first.
        /// </summary>
        public static string DealerCode
        {
            get
            {
                return ConfigurationManager.AppSettings["APIDealerCode"];
            }
        }

        public static string APIUserName
        {
            get
            {
                return ConfigurationManager.AppSettings["APIUserName"];
            }
        }

        public static string APIPassword
        {
            get
            {
                return ConfigurationManager.AppSettings["APIPassword"];
            }
        }


        #endregion




        
        #region "External Properties"
        private static Calritro.UtilityServices.EmailManager.wcfExternalUtility.ExternalUtilityServiceClient extUtilityclient = null;
        /// <summary>
        /// The endpoint is fixed from APIBaseUrl when the client is first built. The same client is
        /// returned afterwards, even if its channel has faulted.
        /// </summary>
        public static Calritro.UtilityServices.EmailManager.wcfExternalUtility.ExternalUtilityServiceClient ExternalUtility
        {
            get
            {
                if (extUtilityclient == null)
                {
                    extUtilityclient = new Calritro.UtilityServices.EmailManager.wcfExternalUtility.ExternalUtilityServiceClient();
                    extUtilityclient.Endpoint.Address = new System.ServiceModel.EndpointAddress(APIBaseUrl + "ExternalUtilityService.svc");
                }
                return extUtilityclient;
            }
        }
        #endregion

        #region "External Properties"
        private static Calritro.UtilityServices.EmailManager.wcfUtilityService.UtilityServiceClient utilityclient = null;
        /// <summary>
        /// This is the only client here that recovers from a failed call. A faulted client is
        /// discarded and replaced with a fresh one on the next read.
        /// </summary>
        public static Calritro.UtilityServices.EmailManager.wcfUtilityService.UtilityServiceClient UtilityService
        {
            get
            {
                // A faulted WCF client cannot be reused, so a Faulted state is treated like a
                // missing client.
                if (utilityclient == null || utilityclient.State == CommunicationState.Faulted)
                {
                    // Abort is used instead of Close because Close on a faulted channel throws.
                    // The null check separates the first creation from a replacement.
                    if (utilityclient != null)
                        utilityclient.Abort();
                    utilityclient = new Calritro.UtilityServices.EmailManager.wcfUtilityService.UtilityServiceClient();
                    // The address from the client's configuration is overridden, so APIBaseUrl
                    // decides where calls go.
                    utilityclient.Endpoint.Address = new System.ServiceModel.EndpointAddress(APIBaseUrl + "UtilityService.svc");
                }
                return utilityclient;
            }
        }
        #endregion
        

        #region Main service
        private static Calritro.UtilityServices.EmailManager.wsMainService.wsMain mainService = null;
        /// <summary>
        /// This is an ASMX proxy, so its target is set through Url rather than an EndpointAddress.
        /// It is built once and reused.
        /// </summary>
        public static Calritro.UtilityServices.EmailManager.wsMainService.wsMain MainService
        {
            get
            {
                if (mainService == null)
                {
                    mainService = new Calritro.UtilityServices.EmailManager.wsMainService.wsMain();
                    mainService.Url = APIBaseUrl + "wsMain.asmx";
                }
                return mainService;
            }
        }
        #endregion 
        

        #region "Marketing Properties"
        private static Calritro.APP.Utility.wcfMarketing.MarketingServiceClient marUtilityclient = null;
        /// <summary>
        /// Built once with an endpoint from APIBaseUrl. Unlike UtilityService, it is never replaced
        /// after a fault.
        /// </summary>
        public static Calritro.APP.Utility.wcfMarketing.MarketingServiceClient MarketingUtility
        {
            get
            {
                if (marUtilityclient == null)
                {
                    marUtilityclient = new Calritro.APP.Utility.wcfMarketing.MarketingServiceClient();
                    marUtilityclient.Endpoint.Address = new System.ServiceModel.EndpointAddress(APIBaseUrl + "MarketingService.svc");
                }
                return marUtilityclient;
            }
        }
        #endregion

        #region "Rental Properties"
        private static Calritro.APP.Utility.wcfRental.RentalServiceClient rentalUtilityClient = null;
        /// <summary>
        /// Built once with an endpoint from APIBaseUrl, and never replaced after a fault.
        /// </summary>
        public static Calritro.APP.Utility.wcfRental.RentalServiceClient RentalUtility
        {
            get
            {
                if (rentalUtilityClient == null)
                {
                    rentalUtilityClient = new Calritro.APP.Utility.wcfRental.RentalServiceClient();
                    rentalUtilityClient.Endpoint.Address = new System.ServiceModel.EndpointAddress(APIBaseUrl + "RentalService.svc");
                }
                return rentalUtilityClient;
            }
        }
        #endregion

        
    }
}
