/*
 * EncryptToString puts a freshly generated IV ahead of the AES ciphertext and returns both as one
 * uppercase hex string. DecryptString parses the hex back to bytes, reads the first block-size
 * bytes as the IV and decrypts the remainder. Both methods use the single static Key, so text
 * encrypted by one process decrypts in another.
 */
using System;
using System.IO;
using System.Security.Cryptography;
using System.Text;

namespace Calritro.APP.Utility
{
    /// <summary>
    /// Encrypts short secrets (stored mail passwords, auto-login keys) to a hex string and back.
    /// AES-256 with a fresh IV per call; the IV leads the hex string.
    /// </summary>
    public class EncryptionManager
    {
        /// <summary>
        /// PBKDF2 with 1000 iterations, run once per process, yields 32 bytes, which gives AES-256;
        /// changing any input here leaves earlier hex strings undecryptable.
        /// </summary>
        private static readonly byte[] Key = new Rfc2898DeriveBytes("Calritro.APP.Utility.EncryptionManager", Encoding.UTF8.GetBytes("Calritro"), 1000).GetBytes(32);

        public string EncryptToString(string text)
        {
            using (Aes aes = Aes.Create())
            {
                aes.Key = Key;
                aes.GenerateIV();
                using (MemoryStream ms = new MemoryStream())
                {
                    ms.Write(aes.IV, 0, aes.IV.Length);
                    using (CryptoStream cs = new CryptoStream(ms, aes.CreateEncryptor(), CryptoStreamMode.Write))
                    {
                        byte[] bytes = Encoding.UTF8.GetBytes(text);
                        cs.Write(bytes, 0, bytes.Length);
                    }
                    // Disposing cs first flushes the final padded block into ms. For example, text
                    // of 3 bytes gives 16 IV bytes plus 16 cipher bytes, which is 64 hex
                    // characters.
                    return BitConverter.ToString(ms.ToArray()).Replace("-", "");
                }
            }
        }

        public string DecryptString(string encryptedText)
        {
            byte[] data = new byte[encryptedText.Length / 2];
            for (int i = 0; i < data.Length; i++)
                data[i] = Convert.ToByte(encryptedText.Substring(i * 2, 2), 16);
            using (Aes aes = Aes.Create())
            {
                aes.Key = Key;
                // BlockSize is in bits, so 128 / 8 gives a 16-byte IV.
                byte[] iv = new byte[aes.BlockSize / 8];
                Array.Copy(data, iv, iv.Length);
                aes.IV = iv;
                using (ICryptoTransform decryptor = aes.CreateDecryptor())
                {
                    byte[] plain = decryptor.TransformFinalBlock(data, iv.Length, data.Length - iv.Length);
                    return Encoding.UTF8.GetString(plain);
                }
            }
        }
    }
}
