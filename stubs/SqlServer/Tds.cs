// SQL Server stand-in: TDS packet framing, TLS carried in PRELOGIN packets, token writer and the type codecs.
using System.Buffers.Binary;
using System.Net.Security;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn;

sealed class TdsMessage
{
    public byte Type;
    public byte Status;
    public byte[] Data;
}

static class IO
{
    public static byte[] ReadExact(Stream s, int n, bool allowEof = false)
    {
        var b = new byte[n];
        int off = 0;
        while (off < n)
        {
            int r = s.Read(b, off, n - off);
            if (r <= 0)
            {
                if (allowEof && off == 0) return null;
                throw new EndOfStreamException();
            }
            off += r;
        }
        return b;
    }
}

/// <summary>During the TLS handshake the records travel inside PRELOGIN packets; afterwards bytes pass straight through.</summary>
sealed class PreloginTlsStream : Stream
{
    readonly Stream inner;
    public bool Passthrough;
    byte[] buf = Array.Empty<byte>();
    int pos;

    public PreloginTlsStream(Stream inner) { this.inner = inner; }

    public override int Read(byte[] buffer, int offset, int count)
    {
        if (Passthrough) return inner.Read(buffer, offset, count);
        if (pos >= buf.Length)
        {
            var hdr = IO.ReadExact(inner, 8);
            int len = (hdr[2] << 8) | hdr[3];
            buf = IO.ReadExact(inner, len - 8);
            pos = 0;
        }
        int n = Math.Min(count, buf.Length - pos);
        Buffer.BlockCopy(buf, pos, buffer, offset, n);
        pos += n;
        return n;
    }

    public override void Write(byte[] buffer, int offset, int count)
    {
        if (Passthrough) { inner.Write(buffer, offset, count); return; }
        var p = new byte[count + 8];
        p[0] = 0x12; p[1] = 1; p[2] = (byte)((count + 8) >> 8); p[3] = (byte)(count + 8);
        Buffer.BlockCopy(buffer, offset, p, 8, count);
        inner.Write(p, 0, p.Length);
        inner.Flush();
    }

    public override void Flush() => inner.Flush();
    public override bool CanRead => true;
    public override bool CanSeek => false;
    public override bool CanWrite => true;
    public override long Length => throw new NotSupportedException();
    public override long Position { get => throw new NotSupportedException(); set => throw new NotSupportedException(); }
    public override long Seek(long offset, SeekOrigin origin) => throw new NotSupportedException();
    public override void SetLength(long value) => throw new NotSupportedException();
}

sealed class TdsConnection
{
    public Stream Io;
    public int PacketSize = 4096;

    public TdsConnection(Stream s) { Io = s; }

    public TdsMessage Read()
    {
        var ms = new MemoryStream();
        byte type = 0, status = 0;
        bool first = true;
        while (true)
        {
            var hdr = IO.ReadExact(Io, 8, allowEof: first);
            if (hdr == null) return null;
            if (first) { type = hdr[0]; status = hdr[1]; first = false; }
            int len = (hdr[2] << 8) | hdr[3];
            if (len > 8) ms.Write(IO.ReadExact(Io, len - 8));
            if ((hdr[1] & 1) != 0) break;
        }
        return new TdsMessage { Type = type, Status = status, Data = ms.ToArray() };
    }

    public void Send(byte type, byte[] data)
    {
        int max = PacketSize - 8, off = 0;
        byte id = 1;
        do
        {
            int n = Math.Min(max, data.Length - off);
            bool last = off + n >= data.Length;
            var p = new byte[n + 8];
            p[0] = type; p[1] = (byte)(last ? 1 : 0);
            p[2] = (byte)((n + 8) >> 8); p[3] = (byte)(n + 8);
            p[6] = id++;
            Buffer.BlockCopy(data, off, p, 8, n);
            Io.Write(p, 0, p.Length);
            off += n;
        } while (off < data.Length);
        Io.Flush();
    }
}

/// <summary>A SQL Server column type as sent in COLMETADATA / RETURNVALUE.</summary>
sealed class ColType
{
    public string Name;      // int, bigint, smallint, tinyint, bit, float, real, money, decimal, datetime, uniqueidentifier, nvarchar, varbinary
    public int Length;       // chars for nvarchar, bytes for varbinary; -1 = max
    public byte Precision = 18, Scale;
    public bool Identity;

    public static readonly byte[] Collation = { 0x09, 0x04, 0xD0, 0x00, 0x34 };

    public static ColType Of(string name, int len = 0, byte p = 18, byte s = 0) => new ColType { Name = name, Length = len, Precision = p, Scale = s };
    public static readonly ColType Int = Of("int"), BigInt = Of("bigint"), Bit = Of("bit"), Float = Of("float"), DateTime = Of("datetime"),
        NVarChar = Of("nvarchar", 4000), VarBinary = Of("varbinary", 8000), Guid = Of("uniqueidentifier"), Money = Of("money");

    public bool IsString => Name == "nvarchar";
    public bool IsMax => Length < 0 || (IsString && Length > 4000) || (Name == "varbinary" && Length > 8000);

    /// <summary>Maps a declared SQL type name ("nvarchar(50)", "decimal(18, 2)", "INTEGER") to the type sent on the wire.</summary>
    public static ColType FromDecl(string decl)
    {
        if (string.IsNullOrWhiteSpace(decl)) return null;
        string d = decl.Trim().ToLowerInvariant();
        string baseName = d;
        var args = new List<int>();
        int p = d.IndexOf('(');
        if (p >= 0)
        {
            baseName = d.Substring(0, p).Trim();
            foreach (var a in d.Substring(p + 1).TrimEnd(')').Split(','))
            {
                var t = a.Trim();
                if (t == "max") args.Add(-1);
                else if (int.TryParse(t, out int v)) args.Add(v);
            }
        }
        baseName = baseName.Replace("[", "").Replace("]", "").Trim();
        if (baseName.StartsWith("sys.")) baseName = baseName.Substring(4);
        switch (baseName)
        {
            case "int": case "integer": return Of("int");
            case "bigint": return Of("bigint");
            case "smallint": return Of("smallint");
            case "tinyint": return Of("tinyint");
            case "bit": case "boolean": return Of("bit");
            case "float": case "double": return Of("float");
            case "real": return Of("real");
            case "money": case "smallmoney": return Of("money");
            case "decimal": case "numeric": case "dec":
                return Of("decimal", 0, (byte)(args.Count > 0 && args[0] > 0 ? Math.Min(args[0], 38) : 18), (byte)(args.Count > 1 ? args[1] : 0));
            case "datetime": case "smalldatetime": case "date": case "datetime2": case "datetimeoffset": case "time": return Of("datetime");
            case "uniqueidentifier": return Of("uniqueidentifier");
            case "varbinary": case "binary": case "image": case "timestamp": case "rowversion": case "blob":
                return Of("varbinary", baseName == "image" || (args.Count > 0 && args[0] < 0) ? -1 : 8000);
            case "text": case "ntext": case "xml": return Of("nvarchar", -1);
            case "char": case "varchar": case "nchar": case "nvarchar": case "sysname": case "character": case "string": case "clob":
                {
                    int n = args.Count > 0 ? args[0] : (baseName == "sysname" ? 128 : 4000);
                    return Of("nvarchar", n < 0 ? -1 : Math.Min(n, 4000) == n ? Math.Max(n, 1) : -1);
                }
        }
        return null;
    }

    public string Declaration()
    {
        switch (Name)
        {
            case "decimal": return $"decimal({Precision},{Scale})";
            case "nvarchar": return IsMax ? "nvarchar(max)" : $"nvarchar({Length})";
            case "varbinary": return IsMax ? "varbinary(max)" : $"varbinary({Length})";
            default: return Name;
        }
    }

    public void WriteTypeInfo(BinaryWriter w)
    {
        switch (Name)
        {
            case "tinyint": w.Write((byte)0x26); w.Write((byte)1); break;
            case "smallint": w.Write((byte)0x26); w.Write((byte)2); break;
            case "int": w.Write((byte)0x26); w.Write((byte)4); break;
            case "bigint": w.Write((byte)0x26); w.Write((byte)8); break;
            case "bit": w.Write((byte)0x68); w.Write((byte)1); break;
            case "float": w.Write((byte)0x6D); w.Write((byte)8); break;
            case "real": w.Write((byte)0x6D); w.Write((byte)4); break;
            case "money": w.Write((byte)0x6E); w.Write((byte)8); break;
            case "decimal": w.Write((byte)0x6A); w.Write((byte)17); w.Write(Precision); w.Write(Scale); break;
            case "datetime": w.Write((byte)0x6F); w.Write((byte)8); break;
            case "uniqueidentifier": w.Write((byte)0x24); w.Write((byte)16); break;
            case "varbinary": w.Write((byte)0xA5); w.Write((ushort)(IsMax ? 0xFFFF : 8000)); break;
            default: // nvarchar
                w.Write((byte)0xE7); w.Write((ushort)(IsMax ? 0xFFFF : Math.Max(2, Length * 2))); w.Write(Collation); break;
        }
    }

    public void WriteValue(BinaryWriter w, object v)
    {
        if (v == null || v is DBNull)
        {
            if (IsMax && (Name == "nvarchar" || Name == "varbinary")) w.Write(ulong.MaxValue);
            else if (Name == "nvarchar" || Name == "varbinary") w.Write((ushort)0xFFFF);
            else w.Write((byte)0);
            return;
        }
        switch (Name)
        {
            case "tinyint": w.Write((byte)1); w.Write((byte)Convert.ToInt32(v)); break;
            case "smallint": w.Write((byte)2); w.Write((short)Convert.ToInt32(v)); break;
            case "int": w.Write((byte)4); w.Write(Convert.ToInt32(v)); break;
            case "bigint": w.Write((byte)8); w.Write(Convert.ToInt64(v)); break;
            case "bit": w.Write((byte)1); w.Write((byte)(Convert.ToBoolean(v) ? 1 : 0)); break;
            case "float": w.Write((byte)8); w.Write(Convert.ToDouble(v)); break;
            case "real": w.Write((byte)4); w.Write(Convert.ToSingle(v)); break;
            case "money":
                {
                    long m = (long)Math.Round(Convert.ToDecimal(v) * 10000m);
                    w.Write((byte)8); w.Write((int)(m >> 32)); w.Write((uint)(m & 0xFFFFFFFF));
                    break;
                }
            case "decimal":
                {
                    decimal d = Math.Round(Convert.ToDecimal(v), Scale, MidpointRounding.AwayFromZero);
                    var big = new BigInteger(Math.Abs(d) * Pow10(Scale));
                    var bytes = new byte[16];
                    var raw = big.ToByteArray(isUnsigned: true, isBigEndian: false);
                    Buffer.BlockCopy(raw, 0, bytes, 0, Math.Min(16, raw.Length));
                    w.Write((byte)17); w.Write((byte)(d < 0 ? 0 : 1)); w.Write(bytes);
                    break;
                }
            case "datetime":
                {
                    var dt = (System.DateTime)v;
                    var basis = new System.DateTime(1900, 1, 1);
                    int days = (int)Math.Floor((dt - basis).TotalDays);
                    var tod = dt - basis.AddDays(days);
                    uint ticks = (uint)Math.Round(tod.TotalMilliseconds * 0.3);
                    if (ticks >= 25920000) { days++; ticks = 0; }
                    w.Write((byte)8); w.Write(days); w.Write(ticks);
                    break;
                }
            case "uniqueidentifier": w.Write((byte)16); w.Write(((Guid)v).ToByteArray()); break;
            case "varbinary": WriteBytes(w, (byte[])v); break;
            default: WriteBytes(w, Encoding.Unicode.GetBytes(Convert.ToString(v, System.Globalization.CultureInfo.InvariantCulture))); break;
        }
    }

    void WriteBytes(BinaryWriter w, byte[] b)
    {
        if (IsMax)
        {
            w.Write((ulong)b.Length);
            if (b.Length > 0) { w.Write((uint)b.Length); w.Write(b); }
            w.Write((uint)0);
        }
        else { w.Write((ushort)b.Length); w.Write(b); }
    }

    static decimal Pow10(int n) { decimal r = 1; for (int i = 0; i < n; i++) r *= 10; return r; }
}

/// <summary>Builds one response message of tokens.</summary>
sealed class TokenWriter
{
    readonly MemoryStream ms = new MemoryStream();
    public readonly BinaryWriter W;
    long lastDoneStatusPos = -1;
    public bool InProc; // statements inside RPC use DONEINPROC
    public bool HasError;

    public TokenWriter() { W = new BinaryWriter(ms, Encoding.Unicode); }

    public void BVarchar(string s) { s ??= ""; W.Write((byte)s.Length); W.Write(Encoding.Unicode.GetBytes(s)); }
    public void UsVarchar(string s) { s ??= ""; W.Write((ushort)s.Length); W.Write(Encoding.Unicode.GetBytes(s)); }

    byte[] Sub(Action<TokenWriter> body)
    {
        var t = new TokenWriter();
        body(t);
        return t.ms.ToArray();
    }

    public void EnvChange(byte type, string newV, string oldV)
    {
        var b = Sub(t => { t.W.Write(type); t.BVarchar(newV); t.BVarchar(oldV); });
        W.Write((byte)0xE3); W.Write((ushort)b.Length); W.Write(b);
    }

    public void EnvChangeBytes(byte type, byte[] newV, byte[] oldV)
    {
        var b = Sub(t => { t.W.Write(type); t.W.Write((byte)newV.Length); t.W.Write(newV); t.W.Write((byte)oldV.Length); t.W.Write(oldV); });
        W.Write((byte)0xE3); W.Write((ushort)b.Length); W.Write(b);
    }

    public void LoginAck()
    {
        var b = Sub(t =>
        {
            t.W.Write((byte)1);
            t.W.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
            t.BVarchar("Microsoft SQL Server");
            t.W.Write(new byte[] { 13, 0, 0x13, 0x88 });
        });
        W.Write((byte)0xAD); W.Write((ushort)b.Length); W.Write(b);
    }

    public void Message(bool error, int number, byte state, byte cls, string msg, string proc = "", int line = 1)
    {
        if (error) HasError = true;
        var b = Sub(t =>
        {
            t.W.Write(number); t.W.Write(state); t.W.Write(cls);
            t.UsVarchar(msg); t.BVarchar("STANDIN"); t.BVarchar(proc); t.W.Write(line);
        });
        W.Write((byte)(error ? 0xAA : 0xAB)); W.Write((ushort)b.Length); W.Write(b);
    }

    public const ushort DoneMore = 0x01, DoneError = 0x02, DoneCount = 0x10, DoneAttn = 0x20;

    public void Done(byte token, ushort status, ushort curCmd, long rows)
    {
        W.Write(token);
        W.Flush();
        lastDoneStatusPos = ms.Position;
        W.Write(status); W.Write(curCmd); W.Write(rows);
    }

    /// <summary>A statement's DONE (more to follow); Finish clears the MORE bit of the last one.</summary>
    public void StatementDone(long? rows, bool error = false, ushort curCmd = 0xC1)
    {
        ushort st = DoneMore;
        if (rows.HasValue) st |= DoneCount;
        if (error) st |= DoneError;
        Done(InProc ? (byte)0xFF : (byte)0xFD, st, curCmd, rows ?? 0);
    }

    public void ColMetadata(ColType[] cols, string[] names)
    {
        W.Write((byte)0x81); W.Write((ushort)cols.Length);
        for (int i = 0; i < cols.Length; i++)
        {
            W.Write((uint)0);
            ushort flags = 0x01 | 0x08; // nullable, updatable
            if (cols[i].Identity) flags = 0x11;
            W.Write(flags);
            cols[i].WriteTypeInfo(W);
            BVarchar(names[i]);
        }
    }

    public void Row(ColType[] cols, object[] values)
    {
        W.Write((byte)0xD1);
        for (int i = 0; i < cols.Length; i++) cols[i].WriteValue(W, values[i]);
    }

    /// <summary>TABNAME and COLINFO: where each column comes from, for browse mode (SqlCommandBuilder).</summary>
    public void BrowseInfo(string[] tables, (int table, bool key, bool expression, string baseName)[] cols, string[] names)
    {
        var t = Sub(x => { foreach (var n in tables) { x.W.Write((byte)1); x.UsVarchar(n); } });
        W.Write((byte)0xA4); W.Write((ushort)t.Length); W.Write(t);
        var c = Sub(x =>
        {
            for (int i = 0; i < cols.Length; i++)
            {
                var col = cols[i];
                bool different = col.baseName != null && !string.Equals(col.baseName, names[i], StringComparison.Ordinal);
                byte status = (byte)((col.expression ? 0x04 : 0) | (col.key ? 0x08 : 0) | (different ? 0x20 : 0));
                x.W.Write((byte)(i + 1)); x.W.Write((byte)col.table); x.W.Write(status);
                if (different) x.BVarchar(col.baseName);
            }
        });
        W.Write((byte)0xA5); W.Write((ushort)c.Length); W.Write(c);
    }

    public void ReturnStatus(int v) { W.Write((byte)0x79); W.Write(v); }

    public void ReturnValue(ushort ordinal, string name, ColType t, object value)
    {
        W.Write((byte)0xAC); W.Write(ordinal); BVarchar(name); W.Write((byte)0x01);
        W.Write((uint)0); W.Write((ushort)0x01);
        t.WriteTypeInfo(W);
        t.WriteValue(W, value);
    }

    public byte[] Finish(byte finalToken)
    {
        W.Flush();
        if (lastDoneStatusPos < 0) Done(finalToken, (ushort)(HasError ? DoneError : 0), 0, 0);
        else
        {
            // the last DONE of the message must not say that more follows
            long end = ms.Position;
            ms.Position = lastDoneStatusPos;
            var b = new byte[2];
            ms.Read(b, 0, 2);
            ushort st = (ushort)(BinaryPrimitives.ReadUInt16LittleEndian(b) & ~DoneMore);
            ms.Position = lastDoneStatusPos;
            W.Write(st); W.Flush();
            ms.Position = end;
        }
        W.Flush();
        return ms.ToArray();
    }
}

/// <summary>Reads TYPE_INFO and values of RPC parameters.</summary>
sealed class TdsReader
{
    readonly byte[] d;
    public int Pos;
    public TdsReader(byte[] data, int pos = 0) { d = data; Pos = pos; }
    public bool Eof => Pos >= d.Length;
    public byte Byte() => d[Pos++];
    public ushort UShort() { var v = BinaryPrimitives.ReadUInt16LittleEndian(d.AsSpan(Pos)); Pos += 2; return v; }
    public int Int() { var v = BinaryPrimitives.ReadInt32LittleEndian(d.AsSpan(Pos)); Pos += 4; return v; }
    public uint UInt() { var v = BinaryPrimitives.ReadUInt32LittleEndian(d.AsSpan(Pos)); Pos += 4; return v; }
    public long Long() { var v = BinaryPrimitives.ReadInt64LittleEndian(d.AsSpan(Pos)); Pos += 8; return v; }
    public byte[] Bytes(int n) { var b = d.AsSpan(Pos, n).ToArray(); Pos += n; return b; }
    public string Ucs2(int chars) { var s = Encoding.Unicode.GetString(d, Pos, chars * 2); Pos += chars * 2; return s; }
    public string BVarchar() => Ucs2(Byte());

    public void SkipAllHeaders()
    {
        int total = BinaryPrimitives.ReadInt32LittleEndian(d.AsSpan(Pos));
        Pos += total;
    }

    /// <summary>Reads one parameter's TYPE_INFO and value; returns the value (.NET) and sets the declared type.</summary>
    public object TypedValue(out ColType type)
    {
        byte t = Byte();
        switch (t)
        {
            case 0x1F: type = ColType.Int; return null;
            case 0x30: type = ColType.Of("tinyint"); return (int)Byte();
            case 0x32: type = ColType.Bit; return Byte() != 0;
            case 0x34: type = ColType.Of("smallint"); return (int)(short)UShort();
            case 0x38: type = ColType.Int; return Int();
            case 0x7F: type = ColType.BigInt; return Long();
            case 0x3B: type = ColType.Of("real"); return (double)BitConverter.Int32BitsToSingle(Int());
            case 0x3E: type = ColType.Float; return BitConverter.Int64BitsToDouble(Long());
            case 0x3C: type = ColType.Money; return Money(8);
            case 0x7A: type = ColType.Money; return Money(4);
            case 0x3D: type = ColType.DateTime; return DateTimeVal(8);
            case 0x3A: type = ColType.DateTime; return DateTimeVal(4);
            case 0x26:
                {
                    byte max = Byte();
                    type = max switch { 1 => ColType.Of("tinyint"), 2 => ColType.Of("smallint"), 8 => ColType.BigInt, _ => ColType.Int };
                    byte len = Byte();
                    return len switch { 0 => null, 1 => (object)(int)Byte(), 2 => (int)(short)UShort(), 4 => Int(), _ => Long() };
                }
            case 0x68: { Byte(); type = ColType.Bit; byte len = Byte(); return len == 0 ? null : Byte() != 0; }
            case 0x6D:
                {
                    Byte(); type = ColType.Float; byte len = Byte();
                    return len switch { 0 => null, 4 => (object)(double)BitConverter.Int32BitsToSingle(Int()), _ => BitConverter.Int64BitsToDouble(Long()) };
                }
            case 0x6E: { Byte(); type = ColType.Money; byte len = Byte(); return len == 0 ? null : Money(len); }
            case 0x6F: { Byte(); type = ColType.DateTime; byte len = Byte(); return len == 0 ? null : DateTimeVal(len); }
            case 0x24: { Byte(); type = ColType.Guid; byte len = Byte(); return len == 0 ? null : new Guid(Bytes(16)); }
            case 0x6A:
            case 0x6C:
                {
                    Byte(); byte prec = Byte(), scale = Byte();
                    type = ColType.Of("decimal", 0, prec, scale);
                    byte len = Byte();
                    if (len == 0) return null;
                    byte sign = Byte();
                    var mag = new BigInteger(Bytes(len - 1), isUnsigned: true, isBigEndian: false);
                    decimal v = (decimal)mag;
                    for (int i = 0; i < scale; i++) v /= 10m;
                    return sign == 0 ? -v : v;
                }
            case 0x28: { type = ColType.DateTime; byte len = Byte(); return len == 0 ? null : DateOnly3(); }
            case 0x29:
                {
                    byte scale = Byte(); type = ColType.NVarChar; byte len = Byte();
                    if (len == 0) return null;
                    var ticks = TimeTicks(len, scale);
                    return new TimeSpan(ticks).ToString();
                }
            case 0x2A:
            case 0x2B:
                {
                    byte scale = Byte(); type = ColType.DateTime; byte len = Byte();
                    if (len == 0) return null;
                    int tl = len - 3 - (t == 0x2B ? 2 : 0);
                    long ticks = TimeTicks(tl, scale);
                    var date = DateOnly3();
                    if (t == 0x2B) UShort();
                    return date.AddTicks(ticks);
                }
            case 0xA5:
            case 0xAD:
                {
                    ushort max = UShort();
                    type = ColType.Of("varbinary", max == 0xFFFF ? -1 : 8000);
                    if (max == 0xFFFF) return Plp();
                    ushort len = UShort();
                    return len == 0xFFFF ? null : Bytes(len);
                }
            case 0xA7:
            case 0xAF:
            case 0xE7:
            case 0xEF:
                {
                    ushort max = UShort(); Bytes(5);
                    bool uni = t == 0xE7 || t == 0xEF;
                    type = ColType.Of("nvarchar", max == 0xFFFF ? -1 : Math.Max(1, uni ? max / 2 : max));
                    byte[] b;
                    if (max == 0xFFFF) b = Plp();
                    else { ushort len = UShort(); b = len == 0xFFFF ? null : Bytes(len); }
                    if (b == null) return null;
                    return uni ? Encoding.Unicode.GetString(b) : Encoding.Latin1.GetString(b);
                }
            case 0x22:
            case 0x23:
            case 0x63:
                {
                    Int();
                    if (t != 0x22) Bytes(5);
                    type = t == 0x22 ? ColType.Of("varbinary", -1) : ColType.Of("nvarchar", -1);
                    int len = Int();
                    if (len < 0) return null;
                    var b = Bytes(len);
                    return t == 0x22 ? b : t == 0x63 ? Encoding.Unicode.GetString(b) : Encoding.Latin1.GetString(b);
                }
            case 0xF1:
                {
                    byte schema = Byte();
                    if (schema != 0) { BVarchar(); BVarchar(); Ucs2(UShort()); }
                    type = ColType.Of("nvarchar", -1);
                    var b = Plp();
                    return b == null ? null : Encoding.Unicode.GetString(b);
                }
        }
        throw new SqlError(8016, $"The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter type 0x{t:X2} is not supported.");
    }

    byte[] Plp()
    {
        ulong total = (ulong)Long();
        if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        while (true)
        {
            uint chunk = UInt();
            if (chunk == 0) break;
            ms.Write(d, Pos, (int)chunk); Pos += (int)chunk;
        }
        return ms.ToArray();
    }

    decimal Money(int len)
    {
        long v = len == 4 ? Int() : ((long)Int() << 32) | UInt();
        return v / 10000m;
    }

    DateTime DateTimeVal(int len)
    {
        var basis = new DateTime(1900, 1, 1);
        if (len == 4) { int days = UShort(); int mins = UShort(); return basis.AddDays(days).AddMinutes(mins); }
        int dd = Int(); uint ticks = UInt();
        return basis.AddDays(dd).AddMilliseconds(Math.Round(ticks / 0.3));
    }

    DateTime DateOnly3()
    {
        int days = d[Pos] | (d[Pos + 1] << 8) | (d[Pos + 2] << 16); Pos += 3;
        return new DateTime(1, 1, 1).AddDays(days);
    }

    long TimeTicks(int len, byte scale)
    {
        long v = 0;
        for (int i = 0; i < len; i++) v |= (long)d[Pos + i] << (8 * i);
        Pos += len;
        for (int i = scale; i < 7; i++) v *= 10;
        return v;
    }
}

sealed class SqlError : Exception
{
    public int Number;
    public byte Class;
    public byte State = 1;
    public SqlError(int number, string message, byte cls = 16) : base(message) { Number = number; Class = cls; }
}
