namespace PRISATRO.IP.Service.BL.Common.DTO
{
    /// <summary>
    /// Outcome of a file storage operation.
    /// </summary>
    public enum FileStorageStatusCode
    {
        Success,
        Failure
    }

    /// <summary>
    /// Outcome of a call to the cloud storage provider's api.
    /// </summary>
    public enum CloudStorageStatusCode
    {
        Success,
        Failure,
        /// <summary>
        /// The provider could not be reached.
        /// </summary>
        ConnectionDown
    }

    /// <summary>
    /// Outcome of opening a storage session for a user.
    /// </summary>
    public enum SessionStatusCode
    {
        Success,
        Failure
    }
}
