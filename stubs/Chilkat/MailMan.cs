// Stand-in for Chilkat.MailMan, over MailKit: opens (and closes) an authenticated SMTP connection, begins and ends
// an authenticated POP3 session, and loads .eml files, keeping the SMTP/POP3 session logs and the last SMTP status.
using System;
using System.IO;
using System.Text;
using MailKit;
using MailKit.Net.Pop3;
using MailKit.Net.Smtp;
using MailKit.Security;
using MimeKit;

namespace Chilkat
{
    public class MailMan : IDisposable
    {
        private SmtpClient _smtp;
        private Pop3Client _pop;
        private MemoryStream _smtpLog = new MemoryStream();
        private MemoryStream _popLog = new MemoryStream();

        // SMTP settings
        public string SmtpHost { get; set; }
        public int SmtpPort { get; set; } = 25;
        public string SmtpUsername { get; set; }
        public string SmtpPassword { get; set; }
        /// <summary>Switch the SMTP connection to TLS with STARTTLS.</summary>
        public bool StartTLS { get; set; }

        // POP3 settings
        public string MailHost { get; set; }
        public int MailPort { get; set; } = 110;
        public string PopUsername { get; set; }
        public string PopPassword { get; set; }
        /// <summary>Connect to the POP3 server over TLS from the start.</summary>
        public bool PopSsl { get; set; }

        public string LastErrorText { get; private set; } = string.Empty;
        /// <summary>Status code of the server's last SMTP reply (0 when none).</summary>
        public int LastSmtpStatus { get; private set; }
        public string SmtpSessionLog => Encoding.UTF8.GetString(_smtpLog.ToArray());
        public string Pop3SessionLog => Encoding.UTF8.GetString(_popLog.ToArray());

        /// <summary>There is no Chilkat licence here and the stand-in makes no key: it always refuses to unlock.
        /// As with Chilkat left locked, the other methods still run.</summary>
        public bool UnlockComponent(string unlockCode)
        {
            LastErrorText = "UnlockComponent: no licence is available for this stand-in; the component stays locked.";
            return false;
        }

        public bool OpenSmtpConnection()
        {
            CloseSmtpConnection();
            LastSmtpStatus = 0;
            _smtpLog = new MemoryStream();
            _smtp = new SmtpClient(new ProtocolLogger(_smtpLog, true));
            _smtp.ServerCertificateValidationCallback = (s, c, h, e) => true; // Chilkat checks no server certificate by default
            try
            {
                _smtp.Connect(SmtpHost, SmtpPort, StartTLS ? SecureSocketOptions.StartTls : SecureSocketOptions.None);
                LastSmtpStatus = 220;
                if (!string.IsNullOrEmpty(SmtpUsername))
                {
                    _smtp.Authenticate(SmtpUsername, SmtpPassword ?? string.Empty);
                    LastSmtpStatus = 235;
                }
                LastErrorText = string.Empty;
                return true;
            }
            catch (SmtpCommandException ex)
            {
                LastSmtpStatus = (int)ex.StatusCode;
                LastErrorText = ex.Message;
            }
            catch (AuthenticationException ex)
            {
                LastSmtpStatus = 535;
                LastErrorText = ex.Message;
            }
            catch (Exception ex)
            {
                LastErrorText = ex.Message;
            }
            return false;
        }

        public bool CloseSmtpConnection()
        {
            if (_smtp == null) return true;
            try
            {
                if (_smtp.IsConnected) _smtp.Disconnect(true);
                return true;
            }
            catch (Exception ex)
            {
                LastErrorText = ex.Message;
                return false;
            }
            finally
            {
                _smtp.Dispose();
                _smtp = null;
            }
        }

        public bool Pop3BeginSession()
        {
            Pop3EndSession();
            _popLog = new MemoryStream();
            _pop = new Pop3Client(new ProtocolLogger(_popLog, true));
            _pop.ServerCertificateValidationCallback = (s, c, h, e) => true; // Chilkat checks no server certificate by default
            try
            {
                _pop.Connect(MailHost, MailPort, PopSsl ? SecureSocketOptions.SslOnConnect : SecureSocketOptions.None);
                _pop.Authenticate(PopUsername ?? string.Empty, PopPassword ?? string.Empty);
                LastErrorText = string.Empty;
                return true;
            }
            catch (Exception ex)
            {
                LastErrorText = ex.Message;
                return false;
            }
        }

        public bool Pop3EndSession()
        {
            if (_pop == null) return true;
            try
            {
                if (_pop.IsConnected) _pop.Disconnect(true);
                return true;
            }
            catch (Exception ex)
            {
                LastErrorText = ex.Message;
                return false;
            }
            finally
            {
                _pop.Dispose();
                _pop = null;
            }
        }

        /// <summary>Loads a MIME (.eml) file; Nothing when it can't be read.</summary>
        public Email LoadEml(string emlPath)
        {
            try
            {
                return new Email(MimeMessage.Load(emlPath));
            }
            catch (Exception ex)
            {
                LastErrorText = ex.Message;
                return null;
            }
        }

        public void Dispose()
        {
            CloseSmtpConnection();
            Pop3EndSession();
        }
    }
}
