/*
 * Holds the metadata for one stored file: its owner and object references, timestamps, hash,
 * client machine details and upload state. Attributes from DataAnnotations and from the project's
 * Helpers namespace mark which fields a validator should check. The binary key, the hash and the
 * client fields carry no attributes.
 */
using System;
using PRISATRO.IP.Service.Common.Helpers;
using System.ComponentModel.DataAnnotations;

namespace PRISATRO.IP.Service.Common
{
    public class StorageFileModel
    {
        public byte[] PrivateKey { get; set; }
        public string AccountGUID { get; set; }
        /// <summary>
        /// Both timestamps are checked by the DateRange attribute from the Helpers namespace, not
        /// by a built-in DataAnnotations rule. Its year bounds are set to 20 and 0.
        /// </summary>
        [DateRange(FirstDateYears = 20, SecondDateYears = 0, ErrorMessage = "Invalid Created Date")]
        public DateTime DateCreated { get; set; }
        [DateRange(FirstDateYears = 20, SecondDateYears = 0, ErrorMessage = "Invalid Modified Date")]
        public DateTime DateModified { get; set; }
        /// <summary>
        /// With DataAnnotations defaults, Required on a string rejects null, empty and
        /// whitespace-only values. An empty Description, Filename or ObjectName therefore fails
        /// validation.
        /// </summary>
        [Required(ErrorMessage = "Description is required")]
        public string Description { get; set; }
        public bool EmailFolder { get; set; }
        [Required(ErrorMessage = "FileId is required")]
        public int FileId { get; set; }
        [Required(ErrorMessage = "Filename is required")]
        public string Filename { get; set; }
        public string Md5Hash { get; set; }
        [Required(ErrorMessage = "ObjectName is required")]
        public string ObjectName { get; set; }
        [Required(ErrorMessage = "ObjectType is required")]
        public int ObjectType { get; set; }
        [Required(ErrorMessage = "OwnerId is required")]
        public int OwnerId { get; set; }
        [Required(ErrorMessage = "OwnerType is required")]
        public int OwnerType { get; set; }
        public int AgentId { get; set; }
        public string Workstation { get; set; }
        public string Ipaddress { get; set; }
        public bool Uploadcompleted { get; set; }
        public bool Update { get; set; }
        public string EmailUIDL { get; set; }
    }
}
