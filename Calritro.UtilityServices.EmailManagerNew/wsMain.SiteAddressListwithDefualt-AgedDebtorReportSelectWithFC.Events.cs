/*
 * Adds two public events to the partial wsMain SOAP client class, each declared with its own
 * completed-event handler delegate type.
 */
namespace Calritro.UtilityServices.EmailManagerNew.wsMainService {
    public partial class wsMain : System.Web.Services.Protocols.SoapHttpClientProtocol {
        public event SiteAddressListwithDefualtCompletedEventHandler SiteAddressListwithDefualtCompleted;
        public event AgedDebtorReportSelectWithFCCompletedEventHandler AgedDebtorReportSelectWithFCCompleted;
    }
}
