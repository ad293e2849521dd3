/*
 * Encrypts and decrypts byte arrays, UTF-8 strings and files with AES through static methods.
 * Every encrypting path ends in EncryptBytes and every decrypting path in DecryptBytes. Both build
 * the same IV from the IV constant, so only the key has to match. Strings travel as uppercase hex,
 * which EncryptString writes and DecryptString parses.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Security.Cryptography;
using System.Text;

namespace Cryptography
{
    public sealed class AES
    {
        protected const string IV = "B7143EADACD54BD8A1488BE10F03099F";

        /// <summary>
        /// No instance is needed, since every member is static.
        /// </summary>
        protected AES()
        {
        }

        public static byte[] DecryptBytes(byte[] key, byte[] data)
        {
            if (key == null || key.Length == 0)
                throw new ArgumentNullException(nameof(key));
            byte[] buffer = new byte[] { 0 };
            using (MemoryStream ms = new MemoryStream(data))
            {
                using (AesManaged cryptoService = new AesManaged())
                {
                    // The last 16 characters of IV, as UTF-8 bytes, form the 16-byte
                    // initialization vector, the same one EncryptBytes uses.
                    using (CryptoStream cs = new CryptoStream(ms, cryptoService.CreateDecryptor(key, System.Text.Encoding.UTF8.GetBytes(IV.Remove(0, 16))), CryptoStreamMode.Read))
                    {
                        buffer = new byte[data.Length - 1 + 1];
                        // Removing the padding makes the plaintext shorter than the ciphertext, so
                        // the buffer starts at the ciphertext length and is trimmed to the count
                        // Read returns.
                        Array.Resize(ref buffer, cs.Read(buffer, 0, (int)ms.Length));
                    }
                }
            }
            return buffer;
        }

        public static string DecryptString(byte[] key, string text)
        {
            // Each pair of hex characters becomes one byte: "0A1B" gives a 2-byte array holding 10
            // and 27.
            byte[] byteInput = new byte[(int)Math.Round((text.Length / 2.0d) - 1) + 1];
            for (int i = 0, loopTo = text.Length - 1; i <= loopTo; i += 2)
                byteInput[(int)Math.Round(i / 2.0d)] = Convert.ToByte(text.Substring(i, 2), 16);
            byteInput = DecryptBytes(key, byteInput);
            return System.Text.Encoding.UTF8.GetString(byteInput);
        }

        public static byte[] DecryptFile(byte[] key, string fileName)
        {
            var data = File.ReadAllBytes(fileName);
            return DecryptBytes(key, data);
        }

        public static string DecryptFileToDisk(byte[] key, string fileName, string destFileName = "")
        {
            // With no destination, the source file is overwritten with the decrypted bytes.
            if (destFileName.Length == 0)
                destFileName = fileName;
            File.WriteAllBytes(destFileName, DecryptFile(key, fileName));
            return destFileName;
        }

        public static byte[] EncryptBytes(ref byte[] key, byte[] data)
        {
            byte[] buffer = new byte[] { 0 };
            using (MemoryStream ms = new MemoryStream())
            {
                using (AesManaged cryptoService = new AesManaged())
                {
                    // A null or empty key is replaced by a generated one and passed back through
                    // ref, so the caller must keep it to decrypt.
                    if (key == null || key.Length == 0)
                    {
                        cryptoService.GenerateKey();
                        key = cryptoService.Key;
                    }

                    using (CryptoStream cs = new CryptoStream(ms, cryptoService.CreateEncryptor(key, System.Text.Encoding.UTF8.GetBytes(IV.Remove(0, 16))), CryptoStreamMode.Write))
                    {
                        cs.Write(data, 0, data.Length);
                        // This writes the padded last block, which ms would otherwise lack.
                        cs.FlushFinalBlock();
                    }
                }
                buffer = ms.ToArray();
            }
            return buffer;
        }

        public static string EncryptString(ref byte[] key, string text)
        {
            // BitConverter gives "0A-1B", and dropping the dashes leaves "0A1B".
            return BitConverter.ToString(EncryptBytes(ref key, System.Text.Encoding.UTF8.GetBytes(text))).Replace("-", string.Empty);
        }

        public static byte[] EncryptFile(ref byte[] key, string fileName)
        {
            var data = File.ReadAllBytes(fileName);
            return EncryptBytes(ref key, data);
        }

        public static string EncryptFileToDisk(ref byte[] key, string fileName, string destFileName = "")
        {
            if (destFileName.Length == 0)
                destFileName = fileName;
            File.WriteAllBytes(destFileName, EncryptFile(ref key, fileName));
            return destFileName;
        }
    }
}
