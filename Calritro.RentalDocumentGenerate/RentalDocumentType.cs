namespace Calritro.RentalDocumentGenerate
{
    /// <summary>
    /// The rental documents, numbered as the customizable report types the rental service keys its
    /// templates by (the DocumentTypeID of a rental mail's criteria). 1 is the invoice's type, as in
    /// the site-channel report table; the rental documents take the numbers after the desktop's
    /// last type (6).
    /// </summary>
    public enum RentalDocumentType
    {
        Invoice = 1,
        RentalAgreement = 7,
        RentalDispatchNote = 8,
        RentalReturnNote = 9,
        RentalPaymentNote = 10
    }
}
