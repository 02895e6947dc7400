namespace Calritro.UtilityServices.EmailManagerNew
{
    public class AppUtility
    {
        /// <summary>
        /// Unpacks the GZip'd print data of the rental service, as the rental documents do.
        /// </summary>
        public object Decompress_Gzip(byte[] data)
        {
            return Calritro.RentalDocumentGenerate.DocumentGenerateUtility.Decompress_Gzip(data);
        }
    }
}
