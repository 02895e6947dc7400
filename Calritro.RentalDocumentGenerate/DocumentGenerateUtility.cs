using System.IO;
using System.IO.Compression;
using System.Runtime.Serialization.Formatters.Binary;

namespace Calritro.RentalDocumentGenerate
{
    public static class DocumentGenerateUtility
    {
        /// <summary>
        /// Unpacks the print data the rental service sends: a GZip stream holding a
        /// BinaryFormatter graph (a List&lt;string[,]&gt; for rental documents).
        /// </summary>
        public static object Decompress_Gzip(byte[] data)
        {
            using (GZipStream zipStream = new GZipStream(new MemoryStream(data), CompressionMode.Decompress))
            {
                return new BinaryFormatter().Deserialize(zipStream);
            }
        }
    }
}
