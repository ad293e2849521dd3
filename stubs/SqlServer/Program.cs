// SQL Server stand-in: a TDS server that Mono's System.Data.SqlClient talks to, keeping each database in a SQLite file.
// Usage: SqlServerStandIn [--port N] [--data DIR] [--cert DIR] [--verbose]
//   defaults: env IP_SQL_PORT or 14330; env IP_SQL_DATA or ./data; the TLS certificate server.crt/server.key in --cert (else the data folder)
using System.Net;
using System.Net.Sockets;
using System.Security.Cryptography;
using System.Security.Cryptography.X509Certificates;

namespace SqlServerStandIn;

static class Program
{
    static int Main(string[] args)
    {
        int port = int.TryParse(Environment.GetEnvironmentVariable("IP_SQL_PORT"), out var ep) ? ep : 14330;
        string data = Environment.GetEnvironmentVariable("IP_SQL_DATA");
        string certDir = null;
        bool verbose = Environment.GetEnvironmentVariable("IP_SQL_VERBOSE") == "1";
        for (int i = 0; i < args.Length; i++)
        {
            switch (args[i])
            {
                case "--port": port = int.Parse(args[++i]); break;
                case "--data": data = args[++i]; break;
                case "--cert": certDir = args[++i]; break;
                case "--verbose": case "-v": verbose = true; break;
                default:
                    if (int.TryParse(args[i], out var p)) port = p; else data = args[i];
                    break;
            }
        }
        if (string.IsNullOrEmpty(data)) data = Path.Combine(AppContext.BaseDirectory, "data");
        data = Path.GetFullPath(data);
        Directory.CreateDirectory(data);
        certDir = Path.GetFullPath(certDir ?? data);
        Directory.CreateDirectory(certDir);
        var server = new Server { DataDir = data, Verbose = verbose, Certificate = LoadCertificate(certDir) };
        server.Master.Run("SELECT 1");
        var listener = new TcpListener(IPAddress.Loopback, port);
        listener.Start();
        Console.WriteLine($"SQL Server stand-in listening on 127.0.0.1:{port}, data in {data}");
        while (true)
        {
            var client = listener.AcceptTcpClient();
            client.NoDelay = true;
            var session = new Session(server, client);
            new Thread(session.Run) { IsBackground = true, Name = "tds-" + session.Id }.Start();
        }
    }

    /// <summary>
    /// The TLS certificate: server.crt/server.key in the given folder, made self-signed for 127.0.0.1 on first start.
    /// Mono matches the host against the CN, and only when the subject alternative names hold no DNS name; the O part
    /// gives the subject a hash of its own in Mono's trust store (~/.config/.mono/new-certs/Trust/hash.0).
    /// </summary>
    static X509Certificate2 LoadCertificate(string dir)
    {
        string crt = Path.Combine(dir, "server.crt"), key = Path.Combine(dir, "server.key");
        if (!File.Exists(crt) || !File.Exists(key))
        {
            using var rsa = RSA.Create(2048);
            var req = new CertificateRequest("CN=127.0.0.1, O=IP SQL Server stand-in", rsa, HashAlgorithmName.SHA256, RSASignaturePadding.Pkcs1);
            var san = new SubjectAlternativeNameBuilder();
            san.AddIpAddress(IPAddress.Loopback);
            req.CertificateExtensions.Add(san.Build());
            req.CertificateExtensions.Add(new X509BasicConstraintsExtension(true, false, 0, true));
            req.CertificateExtensions.Add(new X509KeyUsageExtension(X509KeyUsageFlags.DigitalSignature | X509KeyUsageFlags.KeyEncipherment | X509KeyUsageFlags.KeyCertSign, false));
            req.CertificateExtensions.Add(new X509EnhancedKeyUsageExtension(new OidCollection { new Oid("1.3.6.1.5.5.7.3.1") }, false));
            req.CertificateExtensions.Add(new X509SubjectKeyIdentifierExtension(req.PublicKey, false));
            using var cert = req.CreateSelfSigned(DateTimeOffset.Now.AddDays(-1), DateTimeOffset.Now.AddYears(5));
            File.WriteAllText(crt, cert.ExportCertificatePem());
            File.WriteAllText(key, rsa.ExportPkcs8PrivateKeyPem());
        }
        using var pem = X509Certificate2.CreateFromPemFile(crt, key);
        return X509CertificateLoader.LoadPkcs12(pem.Export(X509ContentType.Pkcs12), null);
    }
}
