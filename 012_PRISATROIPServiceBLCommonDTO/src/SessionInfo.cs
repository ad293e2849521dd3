/*
 * Holds session data as plain properties: a token, an account identifier, whether a user was
 * found, a message and a status code. Each property reads and writes its own private field with no
 * checks, so any value, null included, is stored as given.
 */
namespace PRISATRO.IP.Service.BL.Common.DTO
{
    public class SessionInfo
    {
        private string _token;
        private string _accountGUID;
        private bool _foundUser;
        private string _message;
        private SessionStatusCode _status;

        /// <summary>
        /// Message starts as an empty string rather than null. FoundUser would already be false by
        /// default, so that assignment only makes the starting state explicit.
        /// </summary>
        public SessionInfo()
        {
            this.Message = string.Empty;
            this.FoundUser = false;
        }

        public string Token
        {
            get
            {
                return this._token;
            }
            set
            {
                this._token = value;
            }
        }

        public string AccountGUID
        {
            get
            {
                return this._accountGUID;
            }
            set
            {
                this._accountGUID = value;
            }
        }

        public bool FoundUser
        {
            get
            {
                return this._foundUser;
            }
            set
            {
                this._foundUser = value;
            }
        }

        public string Message
        {
            get
            {
                return this._message;
            }
            set
            {
                this._message = value;
            }
        }

        /// <summary>
        /// Nothing sets _status at construction, so StatusCode holds its type's default value until
        /// it is assigned.
        /// </summary>
        public SessionStatusCode StatusCode
        {
            get
            {
                return _status;
            }
            set
            {
                _status = value;
            }
        }
    }
}
