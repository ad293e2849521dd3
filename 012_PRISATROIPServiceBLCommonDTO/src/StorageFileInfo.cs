using System;
using PRISATRO.IP.Service.BL.Common.Helper;

namespace PRISATRO.IP.Service.BL.Common.DTO
{
    /// <summary>
    /// Metadata for one stored file; the container name and every local path are derived on each
    /// read from StorageFilename, AccountGUID and configured directories.
    /// </summary>
    public class StorageFileInfo
    {
        private int _agentId;
        private Guid? _AccountGUID;
        private DateTime _dateCreated;
        private DateTime _dateModified;
        private string _description;
        private bool _emailFolder;
        private int _fileId;
        private string _fileLocation;
        private string _md5Hash;
        private byte[] _privateKey;
        private int _objectType;
        private int _ownerId;
        private string _objectName;
        private int _ownerType;
        private string _storageFilename;
        private string _workstation;
        private string _ipaddress;
        private bool _uploadcompleted;
        private byte[] _data;

        /// <summary>
        /// ContainerName - used for Azure blog storage name - Account as the parent & could have child folders
        /// </summary>
        public string ContainerName
        {
            get
            {
                // StorageFilename must be non-null and at least 8 characters long or Substring
                // throws. A slash or backslash at index 7 marks the first 7 characters as a parent
                // folder.
                string parentFolder = string.Empty;
                //How is the folder is set, if its using a slash or backslash
                if (StorageFilename.Substring(7, 1) == "/" || StorageFilename.Substring(7, 1) == "\\")
                {
                    //Build this way to support the folder approach in Azure
                    parentFolder = "."+StorageFilename.Substring(0, 8).Replace("\",", ".").Replace("/", ".");
                    // Drops the last character, the separator: "ABCDEFG/x.pdf" gives ".ABCDEFG."
                    // and then ".ABCDEFG".
                    parentFolder = parentFolder.Substring(0, parentFolder.Length - 1);
                }
                // With account GUID g, "ABCDEFG/x.pdf" yields "g.ABCDEFG"; a name with no
                // separator at index 7 yields the GUID alone.
                string container = string.Format("{0}{1}", AccountGUID.ToString(), parentFolder);
                return container;
            }
        }

        /// <summary>
        /// Filename/Storage Filename for azure storage
        /// </summary>
        public string Filename
        {
            // Same 8-character precondition as ContainerName. "ABCDEFG/x.pdf" gives "x.pdf"; a
            // name without a separator at index 7 is returned whole.
            get { return StorageFilename.Substring(7, 1) == "/" || StorageFilename.Substring(7, 1) == "\\" ? StorageFilename.Substring(8) : StorageFilename; ; }
        }

        /// <summary>
        /// Embed ClientDownloadPath & AccountGuid & ClientFileName
        /// Used by IPE when creating file on the IPE client machine
        /// </summary>
        public string DownloadPathFilename
        {
            // The configured directory is joined to the GUID with no separator added, so the
            // setting must end with one: "D:\dl\" gives "D:\dl\<guid>\x.pdf".
            get { return string.Format("{0}{1}\\{2}", ConfigHelper.Settings["FileDownloadDirectory"], AccountGUID.ToString(), Filename); }
        }

        /// <summary>
        /// Embed ClientDecryptPath &AccountGuid & ClientFileName
        /// When user does a decrypt & download to <target folder>
        /// </summary>
        public string DecryptDownloadPathFilename
        {
            // Same layout as DownloadPathFilename, rooted at FileDownloadDecryptDirectory, which
            // also needs a trailing separator.
            get { return string.Format("{0}{1}\\{2}", ConfigHelper.Settings["FileDownloadDecryptDirectory"], AccountGUID.ToString(), Filename); }
        }

        /// <summary>
        /// Full path of where the encrypted files are 
        /// </summary>
        public string EncryptUploadPathFilename
        {
            // Same layout as DownloadPathFilename, rooted at FileUploadEncryptDirectory, which
            // also needs a trailing separator.
            get { return string.Format("{0}{1}\\{2}", ConfigHelper.Settings["FileUploadEncryptDirectory"], AccountGUID.ToString(), Filename); }
        }

        /// <summary>
        /// Embed ClientUploadPath & AccountGuid & ClientFileName
        /// Used by IPE when creating file on the IPE client machine
        /// </summary>
        public string UploadPathFilename
        {
            // Same layout as DownloadPathFilename, rooted at FileUploadDirectory, which also needs
            // a trailing separator.
            get { return string.Format("{0}{1}\\{2}", ConfigHelper.Settings["FileUploadDirectory"], AccountGUID.ToString(), Filename); }
        }
        public int AgentId
        {
            get { return _agentId; }
            set { _agentId = value; }
        }
        public Nullable<Guid> AccountGUID
        {
            get { return _AccountGUID; }
            set { _AccountGUID = value; }
        }
        public DateTime DateCreated
        {
            get { return _dateCreated; }
            set { _dateCreated = value; }
        }
        public DateTime DateModified
        {
            get { return _dateModified; }
            set { _dateModified = value; }
        }
        public string Description
        {
            get { return _description; }
            set { _description = value; }
        }
        public bool EmailFolder
        {
            get { return _emailFolder; }
            set { _emailFolder = value; }
        }
        public int FileId
        {
            get { return _fileId; }
            set { _fileId = value; }
        }
        public string FileLocation
        {
            get { return _fileLocation; }
            set { _fileLocation = value; }
        }
        public string Md5Hash
        {
            get { return _md5Hash; }
            set { _md5Hash = value; }
        }
        public byte[] PrivateKey
        {
            get { return _privateKey; }
            set { _privateKey = value; }
        }
        public int ObjectType
        {
            get { return _objectType; }
            set { _objectType = value; }
        }
        public int OwnerId
        {
            get { return _ownerId; }
            set { _ownerId = value; }
        }
        public string ObjectName
        {
            get { return _objectName; }
            set { _objectName = value; }
        }
        public int OwnerType
        {
            get { return _ownerType; }
            set { _ownerType = value; }
        }
        public string StorageFilename
        {
            get { return _storageFilename; }
            set { _storageFilename = value; }
        }
        public string Workstation
        {
            get { return _workstation; }
            set { _workstation = value; }
        }
        public string Ipaddress
        {
            get { return _ipaddress; }
            set { _ipaddress = value; }
        }
        public bool Uploadcompleted
        {
            get { return _uploadcompleted; }
            set { _uploadcompleted = value; }
        }

        //Getter and Setter - included for DTO
        public byte[] Data
        {
            get { return _data; }
            set { _data = value; }
        }
    }
}
