using Calritro.RentalDocumentGenerate.wcfRental;

namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// The rental service calls that the rental documents are built from.
    /// </summary>
    public interface iRentalAPIService
    {
        BusinessObjectOutOfRentaDocumentPrintResultfmXGsXf8 GetRentalDocumentPrintDetails(RentalDocumentPrintSearchParam searchParam);
        BusinessObjectOutOfRentalDocumentConfigurationResultfmXGsXf8 GetRentalDocumentPrintConfigurationDetails(RentalDocumentConfigurationSearchParam searchParam);
        BusinessObjectOutOfRentalDocPrintCommonDetailResultfmXGsXf8 GetRentalDocumentPrintCommonDetails(RentalDocPrintCommonDetailSearchParam searchParam);
    }
}
