namespace PRISATRO.IP.Service.BL.Common.DTO
{
    /// <summary>
    /// Basic result type 
    /// </summary>
    public class CloudStorageProviderResult
    {
        /// <summary>
        /// Neither field is set at construction: StatusCode starts at the enum's zero value and
        /// Message at null until assigned.
        /// </summary>
        private CloudStorageStatusCode _statusCode;
        private string _Message;
        /// <summary>
        /// Status Code - Success,Failure
        /// </summary>
        /// 
        public CloudStorageStatusCode StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
        }
        /// <summary>
        /// Message associated with the result type
        /// </summary>
        public string Message
        {
            get { return _Message; }
            set { _Message = value; }
        }
    }

    /// <summary>
    /// Basic result type 
    /// </summary>
    public class FileStorageLogicResult
    {
        private FileStorageStatusCode _statusCode;
        /// <summary>
        /// Kept apart from StatusCode so one result can carry both the file-storage outcome and the
        /// provider's own, more detailed code.
        /// </summary>
        private CloudStorageStatusCode _cloudProviderStatusCode;
        private string _Message;
        private object _Data;
        /// <summary>
        /// Status Code - Success,Failure
        /// </summary>
        /// 
        public FileStorageStatusCode StatusCode
        {
            get { return _statusCode; }
            set { _statusCode = value; }
        }
        /// <summary>
        /// Detail status when calling the cloud provider api. Success, Failure, ConnectionDown etc.
        /// </summary>
        public CloudStorageStatusCode CloudProviderStatusCode
        {
            get { return _cloudProviderStatusCode; }
            set { _cloudProviderStatusCode = value; }
        }
        /// <summary>
        /// Message associated with the result type
        /// </summary>
        public string Message
        {
            get { return _Message; }
            set { _Message = value; }
        }
        /// <summary>
        /// Untyped payload; callers must cast it to whatever type the producing operation stored,
        /// and it stays null when nothing was stored.
        /// </summary>
        public object Data
        {
            get { return _Data; }
            set { _Data = value; }
        }
    }
}
