// SQL Server stand-in: one client connection: PRELOGIN, TLS, LOGIN7, SQL batches, RPC, transaction-manager requests.
using System.Net.Security;
using System.Net.Sockets;
using System.Security.Authentication;
using System.Text;

namespace SqlServerStandIn;

sealed class RpcParam
{
    public string Name;
    public ColType Type;
    public object Value;
    public bool Output;
}

sealed class Session
{
    static int nextId = 51;
    public readonly int Id = Interlocked.Increment(ref nextId);
    public readonly Server Server;
    readonly TcpClient client;
    TdsConnection conn;

    public string User = "", Host = "", App = "", LoginDb = "master";
    public string CurrentDb = "master";
    public readonly HashSet<string> OpenKeys = new(StringComparer.OrdinalIgnoreCase);
    public object LastIdentity;      // @@IDENTITY / SCOPE_IDENTITY()
    public long RowCount;            // @@ROWCOUNT
    public bool NoCount;             // SET NOCOUNT
    public bool FmtOnly;             // SET FMTONLY: metadata only (SqlCommandBuilder)
    public bool NoBrowseTable;       // SET NO_BROWSETABLE: send base table and key information (SqlCommandBuilder)
    public Database TxDb;            // open client transaction (a savepoint on the shared connection)
    public string TxName;
    public long TxDescriptor;
    public readonly List<(Database db, string name)> TempTables = new();
    static long nextTx = 1;

    public Session(Server server, TcpClient client) { Server = server; this.client = client; }

    public void Run()
    {
        try
        {
            var net = client.GetStream();
            conn = new TdsConnection(net);
            var pre = conn.Read();
            if (pre == null || pre.Type != 0x12) return;
            bool encrypt = Prelogin(pre.Data);
            if (encrypt)
            {
                var wrap = new PreloginTlsStream(net);
                var ssl = new SslStream(wrap, false);
                ssl.AuthenticateAsServer(Server.Certificate, false, SslProtocols.Tls12 | SslProtocols.Tls13, false);
                wrap.Passthrough = true;
                conn.Io = ssl;
            }
            var login = conn.Read();
            if (login == null || login.Type != 0x10) return;
            if (!Login(login.Data)) return;
            while (true)
            {
                var m = conn.Read();
                if (m == null) break;
                if ((m.Status & 0x08) != 0 || (m.Status & 0x10) != 0) ResetConnection(m);
                switch (m.Type)
                {
                    case 0x01: Batch(m); break;
                    case 0x03: Rpc(m); break;
                    case 0x0E: TransactionManager(m); break;
                    case 0x06:
                        {
                            var tw = new TokenWriter();
                            tw.Done(0xFD, TokenWriter.DoneAttn, 0, 0);
                            conn.Send(0x04, tw.Finish(0xFD));
                            break;
                        }
                    default:
                        {
                            var tw = new TokenWriter();
                            tw.Message(true, 4002, 1, 16, "The incoming tabular data stream (TDS) protocol stream is incorrect.");
                            conn.Send(0x04, tw.Finish(0xFD));
                            break;
                        }
                }
            }
        }
        catch (Exception ex) when (ex is IOException || ex is EndOfStreamException || ex is SocketException || ex is AuthenticationException || ex is ObjectDisposedException)
        {
            if (Server.Verbose) Console.Error.WriteLine($"[{Id}] connection ended: {ex.Message}");
        }
        catch (Exception ex)
        {
            Console.Error.WriteLine($"[{Id}] {ex}");
        }
        finally
        {
            try { EndSession(); } catch { }
            Server.Sessions.TryRemove(Id, out _);
            client.Close();
        }
    }

    bool Prelogin(byte[] d)
    {
        byte clientEnc = 2;
        for (int i = 0; i < d.Length && d[i] != 0xFF; i += 5)
        {
            int off = (d[i + 1] << 8) | d[i + 2];
            if (d[i] == 0x01 && off < d.Length) clientEnc = d[off];
        }
        bool encrypt = Server.Certificate != null && (clientEnc == 1 || clientEnc == 3);
        byte serverEnc = encrypt ? (byte)1 : (byte)2;
        var opts = new (byte token, byte[] data)[]
        {
            (0x00, new byte[] { 13, 0, 0x13, 0x88, 0, 0 }),
            (0x01, new[] { serverEnc }),
            (0x02, new byte[] { 0 }),
            (0x03, BitConverter.GetBytes(Id)),
            (0x04, new byte[] { 0 }),
        };
        var ms = new MemoryStream();
        int offset = opts.Length * 5 + 1;
        foreach (var o in opts)
        {
            ms.WriteByte(o.token);
            ms.WriteByte((byte)(offset >> 8)); ms.WriteByte((byte)offset);
            ms.WriteByte((byte)(o.data.Length >> 8)); ms.WriteByte((byte)o.data.Length);
            offset += o.data.Length;
        }
        ms.WriteByte(0xFF);
        foreach (var o in opts) ms.Write(o.data);
        conn.Send(0x04, ms.ToArray());
        return encrypt;
    }

    static string LoginString(byte[] d, int at)
    {
        int off = BitConverter.ToUInt16(d, at), len = BitConverter.ToUInt16(d, at + 2);
        return len == 0 ? "" : Encoding.Unicode.GetString(d, off, len * 2);
    }

    bool Login(byte[] d)
    {
        int packetSize = BitConverter.ToInt32(d, 8);
        Host = LoginString(d, 36);
        User = LoginString(d, 40);
        int pOff = BitConverter.ToUInt16(d, 44), pLen = BitConverter.ToUInt16(d, 46);
        var pw = new byte[pLen * 2];
        for (int i = 0; i < pw.Length; i++)
        {
            byte b = (byte)(d[pOff + i] ^ 0xA5);
            pw[i] = (byte)((b << 4) | (b >> 4));
        }
        string password = Encoding.Unicode.GetString(pw);
        App = LoginString(d, 48);
        string database = LoginString(d, 68);
        var tw = new TokenWriter();
        if (User.Length == 0 || !Server.CheckLogin(User, password))
        {
            tw.Message(true, 18456, 1, 14, $"Login failed for user '{User}'.");
            conn.Send(0x04, tw.Finish(0xFD));
            return false;
        }
        if (database.Length == 0) database = Server.DefaultDatabase(User) ?? "master";
        var db = Server.Open(database);
        if (db == null)
        {
            tw.Message(true, 4060, 1, 11, $"Cannot open database \"{database}\" requested by the login. The login failed.");
            tw.Message(true, 18456, 1, 14, $"Login failed for user '{User}'.");
            conn.Send(0x04, tw.Finish(0xFD));
            return false;
        }
        LoginDb = CurrentDb = db.Name;
        tw.EnvChange(1, CurrentDb, "master");
        tw.Message(false, 5701, 2, 0, $"Changed database context to '{CurrentDb}'.");
        tw.EnvChangeBytes(7, ColType.Collation, Array.Empty<byte>());
        tw.EnvChange(2, "us_english", "");
        tw.LoginAck();
        if (packetSize >= 512 && packetSize <= 32767)
        {
            tw.EnvChange(4, packetSize.ToString(), "4096");
        }
        else packetSize = 4096;
        tw.Done(0xFD, 0, 0, 0);
        conn.Send(0x04, tw.Finish(0xFD));
        conn.PacketSize = packetSize;
        Server.Sessions[Id] = this;
        return true;
    }

    void ResetConnection(TdsMessage m)
    {
        RollbackOpenTransaction();
        DropTempTables();
        OpenKeys.Clear();
        LastIdentity = null;
        NoCount = false;
        FmtOnly = NoBrowseTable = false;
        CurrentDb = LoginDb;
    }

    void Batch(TdsMessage m)
    {
        var r = new TdsReader(m.Data);
        r.SkipAllHeaders();
        string sql = Encoding.Unicode.GetString(m.Data, r.Pos, m.Data.Length - r.Pos);
        if (Server.Verbose) Console.Error.WriteLine($"[{Id}] batch: {sql}");
        var tw = new TokenWriter();
        ResetAck(m, tw);
        new Executor(this, tw).RunBatch(sql, new Scope());
        conn.Send(0x04, tw.Finish(0xFD));
    }

    void ResetAck(TdsMessage m, TokenWriter tw)
    {
        if ((m.Status & 0x08) != 0) tw.EnvChangeBytes(18, Array.Empty<byte>(), Array.Empty<byte>());
    }

    void Rpc(TdsMessage m)
    {
        var tw = new TokenWriter();
        ResetAck(m, tw);
        var r = new TdsReader(m.Data);
        r.SkipAllHeaders();
        while (!r.Eof)
        {
            string name;
            ushort nameLen = r.UShort();
            if (nameLen == 0xFFFF)
            {
                ushort procId = r.UShort();
                name = procId switch { 10 => "sp_executesql", 11 => "sp_prepare", 12 => "sp_execute", 13 => "sp_prepexec", 15 => "sp_unprepare", _ => "sp_proc" + procId };
            }
            else name = r.Ucs2(nameLen);
            r.UShort();
            var ps = new List<RpcParam>();
            while (!r.Eof && r.Byte() is var first && first != 0x80 && first != 0xFF)
            {
                r.Pos--;
                var p = new RpcParam { Name = r.BVarchar() };
                p.Output = (r.Byte() & 0x01) != 0;
                try { p.Value = r.TypedValue(out p.Type); }
                catch (SqlError e)
                {
                    tw.Message(true, e.Number, 1, 16, e.Message);
                    conn.Send(0x04, tw.Finish(0xFE));
                    return;
                }
                ps.Add(p);
            }
            if (Server.Verbose) Console.Error.WriteLine($"[{Id}] rpc {name}: " + string.Join(", ", ps.Select(p => $"{p.Name}={p.Value}")));
            tw.InProc = true;
            new Executor(this, tw).RunRpc(name, ps);
            tw.InProc = false;
        }
        conn.Send(0x04, tw.Finish(0xFE));
    }

    void TransactionManager(TdsMessage m)
    {
        var tw = new TokenWriter();
        ResetAck(m, tw);
        var r = new TdsReader(m.Data);
        r.SkipAllHeaders();
        ushort type = r.UShort();
        try
        {
            switch (type)
            {
                case 5: // TM_BEGIN_XACT
                    BeginTransaction();
                    tw.EnvChangeBytes(8, BitConverter.GetBytes(TxDescriptor), Array.Empty<byte>());
                    break;
                case 7: // TM_COMMIT_XACT
                    {
                        long old = TxDescriptor;
                        CommitTransaction();
                        tw.EnvChangeBytes(9, Array.Empty<byte>(), BitConverter.GetBytes(old));
                        break;
                    }
                case 8: // TM_ROLLBACK_XACT
                    {
                        string save = r.Eof ? "" : r.Ucs2(r.Byte() / 2); // name length in bytes
                        if (save.Length > 0 && TxDb != null) { TxDb.Run($"ROLLBACK TO [{save}]"); break; }
                        long old = TxDescriptor;
                        RollbackOpenTransaction();
                        tw.EnvChangeBytes(10, Array.Empty<byte>(), BitConverter.GetBytes(old));
                        break;
                    }
                case 9: // TM_SAVE_XACT
                    {
                        string save = r.Ucs2(r.Byte() / 2);
                        if (TxDb == null) throw new SqlError(3902, "The SAVE TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                        TxDb.Run($"SAVEPOINT [{save}]");
                        break;
                    }
                default: break;
            }
        }
        catch (SqlError e) { tw.Message(true, e.Number, e.State, e.Class, e.Message); }
        tw.Done(0xFD, (ushort)(tw.HasError ? TokenWriter.DoneError : 0), 0, 0);
        conn.Send(0x04, tw.Finish(0xFD));
    }

    public void BeginTransaction()
    {
        if (TxDb != null) throw new SqlError(3902, "A transaction is already open on this connection.");
        var db = Server.Open(CurrentDb) ?? throw new SqlError(911, $"Database '{CurrentDb}' does not exist.");
        TxName = "tx_" + Id;
        db.Run($"SAVEPOINT [{TxName}]");
        TxDb = db;
        TxDescriptor = Interlocked.Increment(ref nextTx);
    }

    public void CommitTransaction()
    {
        if (TxDb == null) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        try { TxDb.Run($"RELEASE [{TxName}]"); } catch (SqlError) { }
        TxDb = null; TxDescriptor = 0;
    }

    public void RollbackOpenTransaction()
    {
        if (TxDb == null) return;
        try { TxDb.Run($"ROLLBACK TO [{TxName}]"); TxDb.Run($"RELEASE [{TxName}]"); } catch (SqlError) { }
        TxDb = null; TxDescriptor = 0;
    }

    void DropTempTables()
    {
        foreach (var (db, name) in TempTables)
        {
            try { db.Run($"DROP TABLE IF EXISTS temp.[{name}]"); } catch (SqlError) { }
        }
        TempTables.Clear();
    }

    void EndSession()
    {
        RollbackOpenTransaction();
        DropTempTables();
    }
}
