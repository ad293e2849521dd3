/*
 * Carries a session token together with a message and an error flag.
 */
namespace PRISATRO.IP.Service.Common
{
    public class SessionInfoModel
    {
        public string Token { get; set; }
        public string Message { get; set; }
        public bool HasError { get; set; }
    }
}
