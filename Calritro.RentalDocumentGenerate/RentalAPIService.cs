/*
 * Implements iRentalAPIService as a pass-through. Each method hands its search parameter, together
 * with the shared ServiceAccessUtility.RentalServiceAuthentication value, to the operation of the
 * same name on ServiceAccessUtility.RentalService. It returns that result unchanged. Nothing is
 * checked, cached or caught here, so any failure in the underlying call reaches the caller.
 */
using System.Web;
using System.ServiceModel;
using Calritro.RentalDocumentGenerate.wcfRental;
using Calritro.APP.Utility;
using Calritro.RentalDocumentGenerate.ServiceAccess;

namespace Calritro.RentalDocumentGenerate
{
    public class RentalAPIService : iRentalAPIService
    {
        public BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 GetRentalDocumentPrintDetails(RentalDocumentPrintSearchParam searchParam)
        {
            return ServiceAccessUtility.RentalService.GetRentalDocumentPrintDetails(searchParam, ServiceAccessUtility.RentalServiceAuthentication);
        }

        /// <summary>
        /// Like its siblings, this reads both static members on every call, so it uses whatever
        /// client and credentials are current at call time.
        /// </summary>
        public BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 GetRentalDocumentPrintConfigurationDetails(RentalDocumentConfigurationSearchParam searchParam)
        {
            return ServiceAccessUtility.RentalService.GetRentalDocumentPrintConfigurationDetails(searchParam, ServiceAccessUtility.RentalServiceAuthentication);

        }
        public BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 GetRentalDocumentPrintCommonDetails(RentalDocPrintCommonDetailSearchParam searchParam)
        {
            return ServiceAccessUtility.RentalService.GetRentalDocumentPrintCommonDetails(searchParam, ServiceAccessUtility.RentalServiceAuthentication);
        }
    }
}
