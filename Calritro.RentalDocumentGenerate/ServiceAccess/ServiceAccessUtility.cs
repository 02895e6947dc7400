using System.ServiceModel;
using System.Xml;

namespace Calritro.RentalDocumentGenerate.ServiceAccess
{
    /// <summary>
    /// Holds the service clients and the login of the dealer that InitialiseService was last given.
    /// Each document request initialises it again from its own parameters, so the clients always
    /// point at that request's base address (which must end in "/").
    /// </summary>
    public static class ServiceAccessUtility
    {
        private static string apiUserName = "";
        private static string apiPassword = "";

        public static string DealerCode { get; private set; }
        public static wsMainAppService.wsMain MainService { get; private set; }
        public static wcfRental.RentalServiceClient RentalService { get; private set; }
        public static wcfUtilityService.UtilityServiceClient UtilityService { get; private set; }

        /// <summary>
        /// The WCF clients speak plain SOAP over HTTP (basicHttpBinding) without size limits, as the
        /// print data and templates carry whole documents; they need no client configuration.
        /// </summary>
        public static void InitialiseService(string userName, string password, string dealerCode, string baseServiceURL)
        {
            apiUserName = userName;
            apiPassword = password;
            DealerCode = dealerCode;
            BasicHttpBinding binding = new BasicHttpBinding() { MaxReceivedMessageSize = int.MaxValue, ReaderQuotas = XmlDictionaryReaderQuotas.Max };
            MainService = new wsMainAppService.wsMain() { Url = baseServiceURL + "wsMain.asmx" };
            RentalService = new wcfRental.RentalServiceClient(binding, new EndpointAddress(baseServiceURL + "RentalService.svc"));
            UtilityService = new wcfUtilityService.UtilityServiceClient(binding, new EndpointAddress(baseServiceURL + "UtilityService.svc"));
        }

        public static wcfRental.Authentication RentalServiceAuthentication
        {
            get { return new wcfRental.Authentication() { UserName = apiUserName, Password = apiPassword, DealerCode = DealerCode }; }
        }

        public static wcfUtilityService.Authentication UtilityAuthentication
        {
            get { return new wcfUtilityService.Authentication() { UserName = apiUserName, Password = apiPassword, DealerCode = DealerCode }; }
        }
    }
}
