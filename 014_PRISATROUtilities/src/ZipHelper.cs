/*
 * Reads and builds zip archives in memory with SharpZipLib. An instance holds archive bytes, set
 * through the constructor, ArchiveBytes or its own Compress, and GetEntry reads the entry at a
 * given position from them. ExtractEntryToTextFile writes such an entry to disk as text. The
 * static Compress and Decompress methods convert between a dictionary of entry names and text
 * contents and archive bytes, encoding text as UTF-8. The instance Compress encodes as ASCII
 * instead.
 */
using System;
using System.Collections.Generic;
using System.IO;
using System.Text;

using zlib = ICSharpCode.SharpZipLib.Zip;


namespace PRISATRO.Utilities
{
    public class ZipHelper
    {
        byte[] m_archiveBytes = null;
        /// <summary>
        /// Reassigned by each GetEntry call and closed before it returns; it carries nothing
        /// between calls.
        /// </summary>
        zlib.ZipInputStream zipInput = null;
        public virtual byte[] ArchiveBytes
        {
            get { return m_archiveBytes; }
            set { m_archiveBytes = value; }
        }
        public virtual long ExtractEntryToTextFile(int index, string fileName)
        {
            return ExtractEntryToTextFile(index, fileName, null);
        }
        /// <summary>
        /// Gets the entry, deletes any existing file at fileName and creates it anew, then decodes
        /// the bytes as ASCII and writes them through a StreamWriter. Returns the file length after
        /// flushing.
        /// </summary>
        public virtual long ExtractEntryToTextFile(int index, string fileName, string password)
        {
            MemoryStream data = GetEntry(index, password);
            try
            {
                byte[] bytes = new byte[data.Length];
                // GetEntry leaves the stream positioned at its end, so it is rewound before
                // copying.
                data.Position = 0;
                data.Read(bytes, 0, bytes.Length);

                if (File.Exists(fileName))
                    File.Delete(fileName);

                FileStream fs = new FileStream(fileName, FileMode.CreateNew);
                StreamWriter writer = new StreamWriter(fs);
                try
                {
                    writer.Write(Encoding.ASCII.GetString(bytes));
                    writer.Flush();
                    return fs.Length;
                }
                finally
                {
                    writer.Close();
                    fs.Close();
                }
            }
            finally
            {
                data.Close();
            }
        }
        public virtual MemoryStream GetEntry(int index)
        {
            return (GetEntry(index, null));
        }
        /// <summary>
        /// Opens a fresh reader over m_archiveBytes, so ArchiveBytes must be set first. The
        /// do-while calls GetNextEntry index + 1 times: for index 2 it reads three entries and
        /// stops when currIndex reaches 3. If the archive has fewer entries, entry ends up null and
        /// an empty stream is returned. The returned stream is left positioned at its end.
        /// </summary>
        public virtual MemoryStream GetEntry(int index, string password)
        {
            int currIndex = 0;

            zipInput = new zlib.ZipInputStream(new MemoryStream(this.m_archiveBytes));
            try
            {
                zipInput.Password = password;

                MemoryStream output = new MemoryStream();

                zlib.ZipEntry entry = null;

                // Skip to desired index
                do
                {
                    entry = zipInput.GetNextEntry();
                    currIndex++;
                }
                while (currIndex <= index);

                if (entry != null)
                {
                    int size = 2048;
                    byte[] data = new byte[2048];

                    while (true)
                    {
                        size = zipInput.Read(data, 0, data.Length);
                        if (size > 0)
                            output.Write(data, 0, size);
                        else
                            break;
                    }
                }

                return output;
            }
            finally
            {
                zipInput.Close();
            }
        }

        /// <summary>
        /// Returns null for null or empty input without touching ArchiveBytes. Otherwise the text
        /// is encoded as ASCII and written as one entry with the given name, level and password.
        /// The resulting buffer is stored in m_archiveBytes, so GetEntry(0) on the same instance
        /// reads it back.
        /// </summary>
        public byte[] Compress(string dataToCompress, string zipEntryName, int compressionLevel, string password)
        {
            if (string.IsNullOrEmpty(dataToCompress)) return null;

            MemoryStream memStream = new MemoryStream();
            zlib.ZipOutputStream zipInput = new zlib.ZipOutputStream(memStream);
            try
            {
                zipInput.Password = password;
                zipInput.SetLevel(compressionLevel);

                zlib.ZipEntry newEntry = new zlib.ZipEntry(zipEntryName);
                char[] charArray = dataToCompress.ToCharArray();
                int sizeInBytes = Encoding.ASCII.GetByteCount(charArray);
                newEntry.Size = (long)sizeInBytes;
                newEntry.DateTime = DateTime.Now;

                zipInput.PutNextEntry(newEntry);
                zipInput.Write(Encoding.ASCII.GetBytes(charArray), 0, sizeInBytes);
                zipInput.Finish();
                zipInput.Flush();

                m_archiveBytes = memStream.GetBuffer();

                return m_archiveBytes;
            }
            finally
            {
                if (zipInput != null)
                    (zipInput as IDisposable).Dispose();
            }
        }

        /// <summary>
        /// Writes each pair as an entry named by the key and holding the UTF-8 bytes of the value,
        /// in the dictionary's enumeration order. Every entry gets the same timestamp, taken once
        /// at the start. A null or empty password becomes an empty string.
        /// </summary>
        public static byte[] Compress(IDictionary<string, string> files, int compressionLevel, string password)
        {
            DateTime dateTime = DateTime.Now;

            using (MemoryStream msOutput = new MemoryStream())
            {
                using (zlib.ZipOutputStream zipInput = new zlib.ZipOutputStream(msOutput))
                {
                    zipInput.Password = string.IsNullOrEmpty(password) ? string.Empty : password;
                    zipInput.SetLevel(compressionLevel);

                    zlib.ZipEntry newEntry;
                    byte[] binaryData;

                    // add each file to the zip (no sub-folders)
                    foreach (KeyValuePair<string, string> file in files)
                    {
                        newEntry = new zlib.ZipEntry(file.Key);
                        newEntry.DateTime = dateTime;

                        binaryData = Encoding.UTF8.GetBytes(file.Value);

                        newEntry.Size = binaryData.Length;
                        zipInput.PutNextEntry(newEntry);

                        zipInput.Write(binaryData, 0, binaryData.Length);
                    }

                    zipInput.Finish();
                    zipInput.Flush();

                    return msOutput.GetBuffer();
                }
            }
        }

        public static byte[] Compress(IDictionary<string, string> files, int compressionLevel)
        {
            return (Compress(files, compressionLevel, null));
        }
        public static byte[] Compress(IDictionary<string, string> files)
        {
            // 9 is the highest level SetLevel accepts.
            return (Compress(files, 9/*MAX*/));
        }
        public static byte[] Compress(IDictionary<string, string> files, string password)
        {
            return (Compress(files, 9, password));
        }

        /// <summary>
        /// Reads entries in order and maps each name to its content decoded as UTF-8; the password
        /// is set only when non-empty. A name that appears twice makes Dictionary.Add throw
        /// ArgumentException.
        /// </summary>
        public static IDictionary<string, string> Decompress(byte[] data, string password)
        {
            IDictionary<string, string> files = new Dictionary<string, string>();

            using (zlib.ZipInputStream zipInput = new zlib.ZipInputStream(new MemoryStream(data)))
            {
                if (!string.IsNullOrEmpty(password))
                    zipInput.Password = password;

                zlib.ZipEntry entry = zipInput.GetNextEntry();
                while (entry != null)
                {
                    string key = entry.Name;
                    byte[] binaryData = new byte[entry.Size];

                    zipInput.Read(binaryData, 0, (int)entry.Size);
                    string value = Encoding.UTF8.GetString(binaryData);

                    files.Add(key, value);

                    entry = zipInput.GetNextEntry();
                }
            }
            return (files);
        }

        public static IDictionary<string, string> Decompress(byte[] data)
        {
            return (Decompress(data, null));
        }

        public ZipHelper()
        {
        }

        /// <summary>
        /// Stores the array reference; later GetEntry calls read from it.
        /// </summary>
        public ZipHelper(byte[] archiveValue)
        {
            m_archiveBytes = archiveValue;
        }
    }
}
