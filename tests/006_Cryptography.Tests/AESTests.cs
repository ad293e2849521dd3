using System;
using System.IO;
using System.Security.Cryptography;
using Xunit;

namespace Cryptography.Tests
{
    public class AESTests
    {
        [Fact]
        public void EncryptStringWithoutAKeyMakesOneAndDecryptsBack()
        {
            byte[] key = null;
            string cipher = AES.EncryptString(ref key, "Policy 1234 – premium $99");
            Assert.Equal(32, key.Length);
            Assert.Matches("^[0-9A-F]+$", cipher);
            Assert.Equal("Policy 1234 – premium $99", AES.DecryptString(key, cipher));
        }

        [Fact]
        public void AFileEncryptedToDiskDecryptsBackToItsContent()
        {
            string plain = Path.GetTempFileName(), sealedFile = Path.GetTempFileName(), opened = Path.GetTempFileName();
            byte[] content = new byte[5000];
            new Random(7).NextBytes(content);
            File.WriteAllBytes(plain, content);
            byte[] key = null;
            AES.EncryptFileToDisk(ref key, plain, sealedFile);
            Assert.NotEqual(content, File.ReadAllBytes(sealedFile));
            AES.DecryptFileToDisk(key, sealedFile, opened);
            Assert.Equal(content, File.ReadAllBytes(opened));
        }

        [Fact]
        public void DecryptingWithAnotherKeyFailsAndAnEmptyKeyIsRefused()
        {
            byte[] key = new byte[32];
            byte[] wrong = new byte[32];
            wrong[0] = 1;
            string cipher = AES.EncryptString(ref key, "secret");
            Assert.ThrowsAny<CryptographicException>(() => AES.DecryptString(wrong, cipher));
            Assert.Throws<ArgumentNullException>(() => AES.DecryptString(new byte[0], cipher));
        }
    }
}
