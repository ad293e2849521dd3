/*
 * Carries a user's credentials and client machine details, together with a logout flag and a token
 * string.
 */
namespace PRISATRO.IP.Service.Common
{
    public class UserModel
    {
        public string Username { get; set; }
        public string Password { get; set; }
        public string ComputerName { get; set; }
        public string IPAddress { get; set; }
        public bool Logout { get; set; }
        public string Token { get; set; }
    }
}
