/*
 * Checks that EncryptionManager decrypts a stored sender password back to its plain text.
 */
using Calritro.APP.Utility;
using Xunit;

namespace Calritro.Tests.P007
{
    public class EncryptionManagerTests
    {
        [Fact]
        public void DecryptStringGivesBackTheSendersSmtpPassword()
        {
            // FromEmailPassword as the campaign template data carries it: EncryptToString("Sender#Pass1").
            const string stored = "F1397D7DB5762CBBF34AFFCE4E6A15EBB6B3622D182AB652E76F109A1ABE6185";
            Assert.Equal("Sender#Pass1", new EncryptionManager().DecryptString(stored));
        }
    }
}
