// Stand-in for Rackspace Cloud Files (com.mosso.cloudfiles) with the members 005_GalvaVel and 008_IPCoreLib call.
// Each container is a folder and each object a file under the folder named by the appSettings key
// "CloudFilesFolder" (or the environment variable CLOUDFILES_FOLDER; default: <temp>/CloudFiles). An object's
// metadata is kept beside it in <root>/.metadata/<container>/<object>, one "name=value" line per entry.
using System;
using System.Collections.Generic;
using System.Configuration;
using System.IO;
using com.mosso.cloudfiles.domain;
using com.mosso.cloudfiles.exceptions;

namespace com.mosso.cloudfiles
{
    public class Connection
    {
        private const string MetadataFolderName = ".metadata";

        public Connection(UserCredentials userCredentials)
        {
            if (userCredentials == null || string.IsNullOrEmpty(userCredentials.Username) || string.IsNullOrEmpty(userCredentials.Api_access_key))
                throw new UnauthorizedAccessException("Cloud Files: a user name and an API key are required.");
        }

        /// <summary>The folder that holds the containers.</summary>
        private static string StorageFolder
        {
            get
            {
                string folder = ConfigurationManager.AppSettings["CloudFilesFolder"];
                if (string.IsNullOrEmpty(folder)) folder = Environment.GetEnvironmentVariable("CLOUDFILES_FOLDER");
                if (string.IsNullOrEmpty(folder)) folder = Path.Combine(Path.GetTempPath(), "CloudFiles");
                Directory.CreateDirectory(folder);
                return folder;
            }
        }

        private static string ContainerPath(string containerName)
        {
            if (string.IsNullOrEmpty(containerName) || containerName.IndexOfAny(new[] { '/', '\\' }) >= 0 || containerName == MetadataFolderName)
                throw new ArgumentException("Invalid container name: " + containerName);
            return Path.Combine(StorageFolder, containerName);
        }

        private static string ExistingContainerPath(string containerName)
        {
            string path = ContainerPath(containerName);
            if (!Directory.Exists(path)) throw new ContainerNotFoundException("The requested container does not exist: " + containerName);
            return path;
        }

        private static string MetadataPath(string containerName, string storageItemName)
        {
            return Path.Combine(StorageFolder, MetadataFolderName, containerName, storageItemName);
        }

        private static string ExistingItemPath(string containerName, string storageItemName)
        {
            string path = Path.Combine(ExistingContainerPath(containerName), storageItemName);
            if (!File.Exists(path)) throw new StorageItemNotFoundException("The requested storage object does not exist: " + containerName + "/" + storageItemName);
            return path;
        }

        public void CreateContainer(string containerName)
        {
            Directory.CreateDirectory(ContainerPath(containerName));
        }

        /// <summary>A container that still holds objects is refused, as the service does.</summary>
        public void DeleteContainer(string containerName)
        {
            string path = ExistingContainerPath(containerName);
            if (Directory.GetFiles(path).Length > 0)
                throw new InvalidOperationException("The container is not empty: " + containerName);
            Directory.Delete(path, true);
            string meta = Path.Combine(StorageFolder, MetadataFolderName, containerName);
            if (Directory.Exists(meta)) Directory.Delete(meta, true);
        }

        public Container GetContainerInformation(string containerName)
        {
            string path = ExistingContainerPath(containerName);
            var container = new Container(containerName);
            container.ObjectCount = Directory.GetFiles(path).Length;
            return container;
        }

        public List<string> GetContainers()
        {
            var names = new List<string>();
            foreach (string dir in Directory.GetDirectories(StorageFolder))
            {
                string name = Path.GetFileName(dir);
                if (name != MetadataFolderName) names.Add(name);
            }
            names.Sort(StringComparer.Ordinal);
            return names;
        }

        public List<string> GetContainerItemList(string containerName)
        {
            var names = new List<string>();
            foreach (string file in Directory.GetFiles(ExistingContainerPath(containerName)))
                names.Add(Path.GetFileName(file));
            names.Sort(StringComparer.Ordinal);
            return names;
        }

        /// <summary>Stores the local file under its file name, with the metadata given.</summary>
        public void PutStorageItem(string containerName, string localFilePath, Dictionary<string, string> metadata)
        {
            string containerPath = ExistingContainerPath(containerName);
            string itemName = Path.GetFileName(localFilePath);
            File.Copy(localFilePath, Path.Combine(containerPath, itemName), true);
            string metaPath = MetadataPath(containerName, itemName);
            Directory.CreateDirectory(Path.GetDirectoryName(metaPath));
            var lines = new List<string>();
            if (metadata != null)
                foreach (KeyValuePair<string, string> entry in metadata)
                    lines.Add(Uri.EscapeDataString(entry.Key) + "=" + Uri.EscapeDataString(entry.Value ?? string.Empty));
            File.WriteAllLines(metaPath, lines.ToArray());
        }

        /// <summary>Writes the object to localFilePath, replacing a file there.</summary>
        public void GetStorageItem(string containerName, string storageItemName, string localFilePath)
        {
            File.Copy(ExistingItemPath(containerName, storageItemName), localFilePath, true);
        }

        public StorageItemInformation GetStorageItemInformation(string containerName, string storageItemName)
        {
            ExistingItemPath(containerName, storageItemName); // throws when there is no such object
            var info = new StorageItemInformation();
            string metaPath = MetadataPath(containerName, storageItemName);
            if (File.Exists(metaPath))
                foreach (string line in File.ReadAllLines(metaPath))
                {
                    int eq = line.IndexOf('=');
                    if (eq > 0) info.Metadata[Uri.UnescapeDataString(line.Substring(0, eq))] = Uri.UnescapeDataString(line.Substring(eq + 1));
                }
            return info;
        }

        public void DeleteStorageItem(string containerName, string storageItemName)
        {
            File.Delete(ExistingItemPath(containerName, storageItemName));
            string metaPath = MetadataPath(containerName, storageItemName);
            if (File.Exists(metaPath)) File.Delete(metaPath);
        }
    }
}

namespace com.mosso.cloudfiles.domain
{
    public class UserCredentials
    {
        public UserCredentials(string username, string api_access_key)
        {
            Username = username;
            Api_access_key = api_access_key;
        }

        public string Username { get; private set; }
        public string Api_access_key { get; private set; }
    }

    public class Container
    {
        public Container(string containerName)
        {
            Name = containerName;
        }

        public string Name { get; private set; }
        public long ObjectCount { get; set; }
    }

    public class StorageItemInformation
    {
        private readonly Dictionary<string, string> metadata = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);

        public Dictionary<string, string> Metadata
        {
            get { return metadata; }
        }
    }
}

namespace com.mosso.cloudfiles.exceptions
{
    public class ContainerNotFoundException : Exception
    {
        public ContainerNotFoundException(string message) : base(message) { }
    }

    public class StorageItemNotFoundException : Exception
    {
        public StorageItemNotFoundException(string message) : base(message) { }
    }
}
