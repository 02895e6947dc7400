/*
 * Data holder naming the rental document type, its booking and object, the detail IDs and a save
 * path.
 */
namespace Calritro.RentalDocumentGenerate
{
    public class RentalOrderDocumentModel
    {
        public RentalDocumentType ReportType { get; set; }
        public int RentalBookingId { get; set; }
        public int ObjectId { get; set; }
        public string DetailIDs { get; set; }
        public string SavePath { get; set; }
    }
}
