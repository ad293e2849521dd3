// SQL Server stand-in: T-SQL built-in functions as SQLite functions, and the value conversions between SQLite storage and SQL types.
using System.Globalization;
using System.Security.Cryptography;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

static class Functions
{
    [ThreadStatic] public static Session Current;
    [ThreadStatic] public static Database CurrentDb;

    public const string DateFormat = "yyyy-MM-dd HH:mm:ss.fff";
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    static readonly Regex Canonical = new(@"^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}\.\d{3}$", RegexOptions.Compiled);
    static readonly Regex DateLike = new(@"^\s*(\d{1,2}/\d{1,2}/\d{2,4}|\d{4}-\d{1,2}-\d{1,2}|\d{4}/\d{1,2}/\d{1,2}|\d{8})([ T]\d{1,2}:\d{2}(:\d{2}(\.\d{1,7})?)?\s*([AaPp][Mm])?)?\s*$", RegexOptions.Compiled);
    static readonly DateTime Basis = new DateTime(1900, 1, 1);

    public static bool IsCanonicalDate(string s) => s != null && Canonical.IsMatch(s);
    public static bool LooksLikeDate(string s) => s != null && DateLike.IsMatch(s);
    public static string DateToStorage(DateTime d) => d.ToString(DateFormat, Inv);

    public static void Register(SqliteConnection c)
    {
        c.CreateFunction("GETDATE", () => DateToStorage(DateTime.Now));
        c.CreateFunction("SYSDATETIME", () => DateToStorage(DateTime.Now));
        c.CreateFunction("GETUTCDATE", () => DateToStorage(DateTime.UtcNow));
        c.CreateFunction("tsql_add", (object a, object b) => Add(a, b));
        c.CreateFunction("tsql_convert", (object t, object v) => Convert(t as string, v, null, false));
        c.CreateFunction("tsql_convert", (object t, object v, object style) => Convert(t as string, v, style, false));
        c.CreateFunction("tsql_try_convert", (object t, object v) => Convert(t as string, v, null, true));
        c.CreateFunction("tsql_try_convert", (object t, object v, object style) => Convert(t as string, v, style, true));
        c.CreateFunction("tsql_dateadd", (object p, object n, object d) => DateAdd(p as string, n, d));
        c.CreateFunction("tsql_datediff", (object p, object a, object b) => DateDiff(p as string, a, b));
        c.CreateFunction("tsql_datepart", (object p, object d) => DatePart(p as string, d));
        c.CreateFunction("tsql_datename", (object p, object d) => DateName(p as string, d));
        c.CreateFunction("YEAR", (object d) => DatePart("yy", d));
        c.CreateFunction("MONTH", (object d) => DatePart("mm", d));
        c.CreateFunction("DAY", (object d) => DatePart("dd", d));
        c.CreateFunction("LEN", (object s) => s == null || s is DBNull ? null : (object)(long)Str(s).TrimEnd(' ').Length);
        c.CreateFunction("DATALENGTH", (object s) => s == null || s is DBNull ? null : (object)(long)(s is byte[] b ? b.Length : Str(s).Length));
        c.CreateFunction("CHARINDEX", (object f, object s) => CharIndex(f, s, 1L));
        c.CreateFunction("CHARINDEX", (object f, object s, object start) => CharIndex(f, s, start));
        c.CreateFunction("tsql_left", (object s, object n) => Null(s, n) ? null : Left(Str(s), ToLong(n)));
        c.CreateFunction("tsql_right", (object s, object n) => Null(s, n) ? null : Right(Str(s), ToLong(n)));
        c.CreateFunction("SPACE", (object n) => Null(n) ? null : new string(' ', (int)Math.Max(0, ToLong(n))));
        c.CreateFunction("REPLICATE", (object s, object n) => Null(s, n) ? null : string.Concat(Enumerable.Repeat(Str(s), (int)Math.Max(0, ToLong(n)))));
        c.CreateFunction("STUFF", (object s, object st, object len, object r) => Null(s, st, len) ? null : Stuff(Str(s), ToLong(st), ToLong(len), Null(r) ? "" : Str(r)));
        c.CreateFunction("STR", (object n) => Null(n) ? null : Math.Round(ToDouble(n)).ToString(Inv).PadLeft(10));
        c.CreateFunction("STR", (object n, object l) => Null(n) ? null : Math.Round(ToDouble(n)).ToString(Inv).PadLeft((int)ToLong(l)));
        c.CreateFunction("STR", (object n, object l, object d) => Null(n) ? null : Math.Round(ToDouble(n), (int)ToLong(d)).ToString("F" + ToLong(d), Inv).PadLeft((int)ToLong(l)));
        c.CreateFunction("ASCII", (object s) => Null(s) || Str(s).Length == 0 ? null : (object)(long)Str(s)[0]);
        c.CreateFunction("FLOOR", (object n) => Null(n) ? null : n is long ? n : (object)Math.Floor(ToDouble(n)));
        c.CreateFunction("CEILING", (object n) => Null(n) ? null : n is long ? n : (object)Math.Ceiling(ToDouble(n)));
        c.CreateFunction("ISDATE", (object s) => (long)(ParseDate(s) != null ? 1 : 0));
        c.CreateFunction("ISNUMERIC", (object s) => (long)(s is long || s is double || (s is string str && double.TryParse(str.Trim(), NumberStyles.Any, Inv, out _)) ? 1 : 0));
        c.CreateFunction("NEWID", () => Guid.NewGuid().ToString().ToUpperInvariant());
        c.CreateFunction("DB_ID", () => (object)Current?.Server.DatabaseId(Current.CurrentDb));
        c.CreateFunction("DB_ID", (object n) => Null(n) ? null : (object)Current?.Server.DatabaseId(Str(n)));
        c.CreateFunction("DB_NAME", () => Current?.CurrentDb);
        c.CreateFunction("DB_NAME", (object id) => Null(id) ? null : Current?.Server.DatabaseName(ToLong(id)));
        c.CreateFunction("OBJECT_ID", (object n) => Null(n) ? null : CurrentDb?.ObjectId(Str(n)));
        c.CreateFunction("OBJECT_ID", (object n, object t) => Null(n) ? null : CurrentDb?.ObjectId(Str(n)));
        c.CreateFunction("SUSER_SNAME", () => Current?.User);
        c.CreateFunction("Key_GUID", (object n) => Null(n) ? null : KeyGuid(Str(n)));
        c.CreateFunction("EncryptByKey", (object g, object v) => EncryptByKey(g, v));
        c.CreateFunction("DecryptByKey", (object v) => DecryptByKey(v));
    }

    /// <summary>varbinary to varchar keeps one character per byte; byte 0 becomes U+0100 because SQLite text ends at a NUL.</summary>
    public static string BytesToText(byte[] b)
    {
        var c = new char[b.Length];
        for (int i = 0; i < b.Length; i++) c[i] = b[i] == 0 ? '\u0100' : (char)b[i];
        return new string(c);
    }

    public static byte[] TextToBytes(string s)
    {
        var b = new byte[s.Length];
        for (int i = 0; i < s.Length; i++) b[i] = s[i] == '\u0100' ? (byte)0 : s[i] < 256 ? (byte)s[i] : (byte)'?';
        return b;
    }

    static bool Null(params object[] v) => v.Any(x => x == null || x is DBNull);
    static string Str(object v) => v switch { null => null, DBNull => null, string s => s, byte[] b => BytesToText(b), double d => d.ToString("R", Inv), _ => System.Convert.ToString(v, Inv) };
    static long ToLong(object v) => v switch { long l => l, double d => (long)d, string s => long.TryParse(s.Trim(), NumberStyles.Integer, Inv, out var l) ? l : (long)double.Parse(s.Trim(), Inv), _ => System.Convert.ToInt64(v) };
    static double ToDouble(object v) => v switch { long l => l, double d => d, string s => double.Parse(s.Trim(), NumberStyles.Any, Inv), _ => System.Convert.ToDouble(v) };
    static string Left(string s, long n) => s.Substring(0, (int)Math.Min(Math.Max(n, 0), s.Length));
    static string Right(string s, long n) => s.Substring(s.Length - (int)Math.Min(Math.Max(n, 0), s.Length));
    static string Stuff(string s, long start, long len, string r)
    {
        if (start < 1 || start > s.Length) return null;
        int st = (int)start - 1;
        return s.Substring(0, st) + r + s.Substring(Math.Min(s.Length, st + (int)Math.Max(0, len)));
    }

    static object CharIndex(object f, object s, object start)
    {
        if (Null(f, s)) return null;
        string find = Str(f), str = Str(s);
        int st = (int)Math.Max(1, Null(start) ? 1 : ToLong(start)) - 1;
        if (st > str.Length) return 0L;
        return (long)(str.IndexOf(find, st, StringComparison.OrdinalIgnoreCase) + 1);
    }

    public static object Add(object a, object b)
    {
        if (Null(a, b)) return null;
        if (a is byte[] ba && b is byte[] bb) return ba.Concat(bb).ToArray();
        if (a is string sa && b is string sb) return sa + sb;
        if (a is string ds && IsCanonicalDate(ds) && (b is long || b is double)) return DateToStorage(ParseDate(ds).Value.AddDays(ToDouble(b)));
        if ((a is long || a is double) && (b is long || b is double))
        {
            if (a is long la && b is long lb) return la + lb;
            return ToDouble(a) + ToDouble(b);
        }
        // string + number: the number wins when the string is numeric, as in T-SQL's type precedence
        string str = a as string ?? b as string;
        if (str != null && double.TryParse(str.Trim(), NumberStyles.Any, Inv, out var num))
        {
            object other = a is string ? b : a;
            if (other is long lo && long.TryParse(str.Trim(), out var ls)) return lo + ls;
            return ToDouble(other) + num;
        }
        throw new InvalidOperationException($"SqlError:245:Conversion failed when converting the varchar value '{str}' to data type int.");
    }

    // ---------------- dates ----------------

    public static DateTime? ParseDate(object v)
    {
        switch (v)
        {
            case null: case DBNull: return null;
            case long l: return Basis.AddDays(l);
            case double d: return Basis.AddDays(d);
            case byte[]: return null;
        }
        string s = Str(v).Trim();
        if (s.Length == 0) return null;
        if (DateTime.TryParseExact(s, DateFormat, Inv, DateTimeStyles.None, out var r)) return r;
        string[] formats = { "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyyMMdd", "yyyyMMdd HH:mm:ss",
            "M/d/yyyy", "M/d/yyyy h:mm:ss tt", "M/d/yyyy h:mm tt", "M/d/yyyy H:mm:ss", "M/d/yyyy H:mm", "M/d/yy", "M-d-yyyy", "yyyy/M/d", "MMM d yyyy h:mmtt", "MMM d yyyy", "MMM dd yyyy h:mmtt", "d MMM yyyy" };
        if (DateTime.TryParseExact(s, formats, Inv, DateTimeStyles.AllowWhiteSpaces, out r)) return r;
        if (DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, out r)) return r;
        return null;
    }

    static DateTime NeedDate(object v) => ParseDate(v) ?? throw new InvalidOperationException("SqlError:241:Conversion failed when converting date and/or time from character string.");

    static string Part(string p)
    {
        p = (p ?? "").Trim().Trim('\'', '[', ']').ToLowerInvariant();
        return p switch
        {
            "year" or "yy" or "yyyy" => "yy",
            "quarter" or "qq" or "q" => "qq",
            "month" or "mm" or "m" => "mm",
            "dayofyear" or "dy" or "y" => "dy",
            "day" or "dd" or "d" => "dd",
            "week" or "wk" or "ww" => "wk",
            "weekday" or "dw" or "w" => "dw",
            "hour" or "hh" => "hh",
            "minute" or "mi" or "n" => "mi",
            "second" or "ss" or "s" => "ss",
            "millisecond" or "ms" => "ms",
            _ => throw new InvalidOperationException($"SqlError:155:'{p}' is not a recognized datepart option.")
        };
    }

    static object DateAdd(string p, object n, object d)
    {
        if (Null(n, d)) return null;
        var dt = NeedDate(d);
        long k = ToLong(n);
        dt = Part(p) switch
        {
            "yy" => dt.AddYears((int)k),
            "qq" => dt.AddMonths((int)k * 3),
            "mm" => dt.AddMonths((int)k),
            "dy" or "dd" or "dw" => dt.AddDays(k),
            "wk" => dt.AddDays(7 * k),
            "hh" => dt.AddHours(k),
            "mi" => dt.AddMinutes(k),
            "ss" => dt.AddSeconds(k),
            _ => dt.AddMilliseconds(k),
        };
        return DateToStorage(dt);
    }

    static object DateDiff(string p, object a, object b)
    {
        if (Null(a, b)) return null;
        var x = NeedDate(a);
        var y = NeedDate(b);
        return Part(p) switch
        {
            "yy" => (long)(y.Year - x.Year),
            "qq" => (long)((y.Year - x.Year) * 4 + (y.Month - 1) / 3 - (x.Month - 1) / 3),
            "mm" => (long)((y.Year - x.Year) * 12 + y.Month - x.Month),
            "dy" or "dd" or "dw" => (long)(y.Date - x.Date).TotalDays,
            "wk" => (long)((y.Date.AddDays(-(int)y.DayOfWeek) - x.Date.AddDays(-(int)x.DayOfWeek)).TotalDays / 7),
            "hh" => (long)((y.Date.AddHours(y.Hour) - x.Date.AddHours(x.Hour)).TotalHours),
            "mi" => (long)((Trunc(y, TimeSpan.TicksPerMinute) - Trunc(x, TimeSpan.TicksPerMinute)).TotalMinutes),
            "ss" => (long)((Trunc(y, TimeSpan.TicksPerSecond) - Trunc(x, TimeSpan.TicksPerSecond)).TotalSeconds),
            _ => (long)(y - x).TotalMilliseconds,
        };
    }

    static DateTime Trunc(DateTime d, long ticks) => new DateTime(d.Ticks - d.Ticks % ticks);

    static object DatePart(string p, object d)
    {
        if (Null(d)) return null;
        var dt = NeedDate(d);
        return Part(p) switch
        {
            "yy" => (long)dt.Year,
            "qq" => (long)((dt.Month - 1) / 3 + 1),
            "mm" => (long)dt.Month,
            "dy" => (long)dt.DayOfYear,
            "dd" => (long)dt.Day,
            "wk" => (long)CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(dt, CalendarWeekRule.FirstDay, DayOfWeek.Sunday),
            "dw" => (long)dt.DayOfWeek + 1,
            "hh" => (long)dt.Hour,
            "mi" => (long)dt.Minute,
            "ss" => (long)dt.Second,
            _ => (long)dt.Millisecond,
        };
    }

    static object DateName(string p, object d)
    {
        if (Null(d)) return null;
        var dt = NeedDate(d);
        return Part(p) switch
        {
            "mm" => dt.ToString("MMMM", Inv),
            "dw" => dt.DayOfWeek.ToString(),
            _ => System.Convert.ToString(DatePart(p, d), Inv),
        };
    }

    // ---------------- CONVERT / CAST ----------------

    static object Convert(string type, object v, object style, bool tryOnly)
    {
        try { return ConvertValue(ColType.FromDecl(type) ?? ColType.NVarChar, v, style == null || style is DBNull ? -1 : (int)ToLong(style), type); }
        catch (Exception) when (tryOnly) { return null; }
    }

    /// <summary>Converts a SQLite storage value to the storage form of the given SQL type (CONVERT semantics).</summary>
    public static object ConvertValue(ColType t, object v, int style = -1, string typeText = null)
    {
        if (v == null || v is DBNull) return null;
        switch (t.Name)
        {
            case "tinyint": case "smallint": case "int": case "bigint":
                {
                    if (v is long) return v;
                    if (v is double dd) return (long)Math.Truncate(dd);
                    if (v is byte[] bb) { long r = 0; foreach (var x in bb) r = (r << 8) | x; return r; }
                    var s = Str(v).Trim();
                    if (s.Length == 0) return 0L;
                    if (long.TryParse(s, NumberStyles.Integer, Inv, out var l)) return l;
                    throw new InvalidOperationException($"SqlError:245:Conversion failed when converting the varchar value '{s}' to data type {t.Name}.");
                }
            case "bit":
                {
                    if (v is long l) return l != 0 ? 1L : 0L;
                    if (v is double d) return d != 0 ? 1L : 0L;
                    var s = Str(v).Trim();
                    if (s.Equals("true", StringComparison.OrdinalIgnoreCase)) return 1L;
                    if (s.Equals("false", StringComparison.OrdinalIgnoreCase)) return 0L;
                    if (double.TryParse(s, NumberStyles.Any, Inv, out var x)) return x != 0 ? 1L : 0L;
                    throw new InvalidOperationException($"SqlError:245:Conversion failed when converting the varchar value '{s}' to data type bit.");
                }
            case "float": case "real": case "money": case "decimal":
                {
                    double d;
                    if (v is long l) return t.Name == "decimal" && t.Scale == 0 || t.Name == "money" ? v : (double)l;
                    if (v is double dv) d = dv;
                    else
                    {
                        var s = Str(v).Trim();
                        if (s.Length == 0 && t.Name != "decimal") return 0.0;
                        if (!double.TryParse(s, NumberStyles.Any, Inv, out d))
                            throw new InvalidOperationException($"SqlError:8114:Error converting data type varchar to {t.Name}.");
                    }
                    if (t.Name == "decimal") { d = Math.Round(d, t.Scale, MidpointRounding.AwayFromZero); if (t.Scale == 0) return (long)d; }
                    if (t.Name == "money") d = Math.Round(d, 4);
                    return d;
                }
            case "datetime":
                {
                    var dt = NeedDate(v);
                    if (typeText != null && typeText.Trim().StartsWith("date", StringComparison.OrdinalIgnoreCase) && typeText.Trim().Length == 4) dt = dt.Date;
                    if (typeText != null && typeText.Trim().Equals("smalldatetime", StringComparison.OrdinalIgnoreCase)) dt = new DateTime(dt.Ticks - dt.Ticks % TimeSpan.TicksPerMinute);
                    else if (typeText == null || typeText.Trim().Equals("datetime", StringComparison.OrdinalIgnoreCase))
                    {
                        // datetime keeps 1/300 second, as the TDS DATETIME type does
                        var day = dt.Date;
                        double ms = Math.Round(Math.Round((dt - day).TotalMilliseconds * 0.3) / 0.3);
                        dt = day.AddMilliseconds(ms);
                    }
                    return DateToStorage(dt);
                }
            case "uniqueidentifier":
                {
                    if (v is byte[] g && g.Length == 16) return new Guid(g).ToString().ToUpperInvariant();
                    if (Guid.TryParse(Str(v), out var gg)) return gg.ToString().ToUpperInvariant();
                    throw new InvalidOperationException("SqlError:8169:Conversion failed when converting from a character string to uniqueidentifier.");
                }
            case "varbinary":
                {
                    byte[] b = v switch
                    {
                        byte[] x => x,
                        long l => BitConverter.GetBytes((int)l).Reverse().ToArray(),
                        _ => TextToBytes(Str(v)),
                    };
                    if (!t.IsMax && t.Length > 0 && typeText != null && typeText.Contains('(') && b.Length > t.Length) b = b.Take(t.Length).ToArray();
                    return b;
                }
            default:
                {
                    string s;
                    if (v is string sv && style >= 0 && ParseDate(sv) is DateTime sd && (IsCanonicalDate(sv) || LooksLikeDate(sv))) s = FormatDate(sd, style);
                    else if (v is string sv2 && IsCanonicalDate(sv2)) s = FormatDate(ParseDate(sv2).Value, 0);
                    else if (v is double dv && style < 0) s = dv == Math.Floor(dv) && Math.Abs(dv) < 1e15 ? dv.ToString("0.0###############", Inv) : dv.ToString("R", Inv);
                    else s = Str(v);
                    if (!t.IsMax && typeText != null && typeText.Contains('(') && s.Length > t.Length) s = s.Substring(0, t.Length);
                    else if (!t.IsMax && typeText != null && !typeText.Contains('(') && s.Length > 30 && v is not string) s = s.Substring(0, 30);
                    return s;
                }
        }
    }

    public static string FormatDate(DateTime d, int style)
    {
        return style switch
        {
            1 => d.ToString("MM/dd/yy", Inv),
            101 => d.ToString("MM/dd/yyyy", Inv),
            2 => d.ToString("yy.MM.dd", Inv),
            102 => d.ToString("yyyy.MM.dd", Inv),
            3 => d.ToString("dd/MM/yy", Inv),
            103 => d.ToString("dd/MM/yyyy", Inv),
            4 => d.ToString("dd.MM.yy", Inv),
            104 => d.ToString("dd.MM.yyyy", Inv),
            5 => d.ToString("dd-MM-yy", Inv),
            105 => d.ToString("dd-MM-yyyy", Inv),
            6 => d.ToString("dd MMM yy", Inv),
            106 => d.ToString("dd MMM yyyy", Inv),
            7 => d.ToString("MMM dd, yy", Inv),
            107 => d.ToString("MMM dd, yyyy", Inv),
            8 or 108 => d.ToString("HH:mm:ss", Inv),
            10 => d.ToString("MM-dd-yy", Inv),
            110 => d.ToString("MM-dd-yyyy", Inv),
            11 => d.ToString("yy/MM/dd", Inv),
            111 => d.ToString("yyyy/MM/dd", Inv),
            12 => d.ToString("yyMMdd", Inv),
            112 => d.ToString("yyyyMMdd", Inv),
            20 or 120 => d.ToString("yyyy-MM-dd HH:mm:ss", Inv),
            21 or 121 => d.ToString(DateFormat, Inv),
            23 => d.ToString("yyyy-MM-dd", Inv),
            126 => d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv),
            _ => d.ToString("MMM ", Inv) + d.Day.ToString(Inv).PadLeft(2) + d.ToString(" yyyy ", Inv) + d.ToString("h:mmtt", Inv).PadLeft(7),
        };
    }

    // ---------------- symmetric keys ----------------

    public static string KeyGuid(string name)
    {
        var h = MD5.HashData(Encoding.UTF8.GetBytes("symmetric-key:" + name.ToUpperInvariant()));
        return new Guid(h).ToString().ToUpperInvariant();
    }

    static byte[] KeyBytes(string name) => SHA256.HashData(Encoding.UTF8.GetBytes("key-material:" + name.ToUpperInvariant()));

    static string OpenKeyFor(Guid g)
    {
        if (Current == null) return null;
        foreach (var k in Current.OpenKeys)
            if (Guid.Parse(KeyGuid(k)) == g) return k;
        return null;
    }

    static object EncryptByKey(object g, object v)
    {
        if (Null(g, v)) return null;
        Guid guid = g is byte[] gb && gb.Length == 16 ? new Guid(gb) : Guid.TryParse(Str(g), out var x) ? x : Guid.Empty;
        string key = OpenKeyFor(guid);
        if (key == null) return null;
        byte[] plain = v is byte[] b ? b : TextToBytes(Str(v));
        using var aes = Aes.Create();
        aes.Key = KeyBytes(key);
        aes.GenerateIV();
        var cipher = aes.EncryptCbc(plain, aes.IV);
        var outp = new byte[1 + 16 + 16 + cipher.Length];
        outp[0] = 1;
        guid.ToByteArray().CopyTo(outp, 1);
        aes.IV.CopyTo(outp, 17);
        cipher.CopyTo(outp, 33);
        return outp;
    }

    static object DecryptByKey(object v)
    {
        if (Null(v)) return null;
        byte[] b = v is byte[] x ? x : TextToBytes(Str(v));
        if (b.Length < 49 || b[0] != 1 || (b.Length - 33) % 16 != 0) return null;
        string key = OpenKeyFor(new Guid(b.AsSpan(1, 16)));
        if (key == null) return null;
        try
        {
            using var aes = Aes.Create();
            aes.Key = KeyBytes(key);
            return aes.DecryptCbc(b.AsSpan(33), b.AsSpan(17, 16));
        }
        catch (CryptographicException) { return null; }
    }

    // ---------------- storage <-> .NET ----------------

    /// <summary>A .NET parameter value to what SQLite stores.</summary>
    public static object ToStorage(object v)
    {
        switch (v)
        {
            case null: case DBNull: return null;
            case bool b: return b ? 1L : 0L;
            case byte or sbyte or short or ushort or int or uint or long: return System.Convert.ToInt64(v);
            case decimal m: return m == Math.Truncate(m) && Math.Abs(m) < long.MaxValue ? (object)(long)m : (double)m;
            case float f: return (double)f;
            case double d: return d;
            case DateTime dt: return DateToStorage(dt);
            case DateTimeOffset dto: return DateToStorage(dto.DateTime);
            case Guid g: return g.ToString().ToUpperInvariant();
            case byte[] bytes: return bytes;
            case string s: return s;
            default: return System.Convert.ToString(v, Inv);
        }
    }

    /// <summary>A SQLite value to the .NET value of the SQL type sent to the client.</summary>
    public static object ToClr(ColType t, object v)
    {
        if (v == null || v is DBNull) return null;
        try
        {
            switch (t.Name)
            {
                case "tinyint": case "smallint": case "int": case "bigint":
                    {
                        long l = (long)ConvertValue(ColType.BigInt, v);
                        return t.Name == "bigint" ? l : t.Name == "int" ? (object)(int)l : t.Name == "smallint" ? (short)l : (byte)l;
                    }
                case "bit": return (long)ConvertValue(ColType.Bit, v) != 0;
                case "float": case "real": return ToDouble(ConvertValue(ColType.Float, v));
                case "money": case "decimal":
                    {
                        if (v is long l) return (decimal)l;
                        if (v is double d) return (decimal)d;
                        return decimal.Parse(Str(v).Trim(), NumberStyles.Any, Inv);
                    }
                case "datetime": return NeedDate(v);
                case "uniqueidentifier": return Guid.Parse((string)ConvertValue(ColType.Guid, v));
                case "varbinary": return v is byte[] b ? b : TextToBytes(Str(v));
                default: return Str(v);
            }
        }
        catch (Exception) when (t.Name != "nvarchar")
        {
            return null;
        }
    }

    /// <summary>The SQL type of a result column whose declared type is unknown, from its values.</summary>
    public static ColType Infer(IEnumerable<object> values)
    {
        ColType t = null;
        bool allInt32 = true, allDates = true, any = false;
        foreach (var v in values)
        {
            if (v == null) continue;
            any = true;
            switch (v)
            {
                case long l: if (l < int.MinValue || l > int.MaxValue) allInt32 = false; t ??= ColType.Int; if (t.Name == "nvarchar") return ColType.NVarChar; break;
                case double: if (t == null || t.Name == "int") t = ColType.Float; break;
                case byte[]: return ColType.VarBinary;
                case string s:
                    if (!IsCanonicalDate(s)) allDates = false;
                    if (t != null && t.Name != "nvarchar") return ColType.NVarChar;
                    t = ColType.NVarChar; break;
            }
        }
        if (!any) return ColType.Int;
        if (t.Name == "int" && !allInt32) return ColType.BigInt;
        if (t.Name == "nvarchar" && allDates) return ColType.DateTime;
        return t;
    }
}
