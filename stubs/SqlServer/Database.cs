// SQL Server stand-in: the server's databases, each a SQLite file with one shared connection, logins and the catalog views.
using System.Collections.Concurrent;
using System.Security.Cryptography.X509Certificates;
using Microsoft.Data.Sqlite;
using SQLitePCL;

namespace SqlServerStandIn;

sealed class Var
{
    public ColType Type;
    public object Value; // SQLite storage form
}

sealed class Scope
{
    public readonly Dictionary<string, Var> Vars = new(StringComparer.OrdinalIgnoreCase);
}

sealed class RawResult
{
    public string[] Names = Array.Empty<string>();
    public string[] Decl = Array.Empty<string>();
    public string[] OriginTable = Array.Empty<string>(), OriginColumn = Array.Empty<string>();
    public readonly List<object[]> Rows = new();
    public int Changes;
    public long LastRowId;
}

sealed class Database
{
    public readonly string Name, FilePath;
    public readonly Server Server;
    public readonly object Lock = new();
    SqliteConnection conn;
    sqlite3 handle;

    public Database(Server server, string name, string path)
    {
        Server = server; Name = name; FilePath = path;
        conn = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = path, Pooling = false }.ToString());
        conn.Open();
        handle = conn.Handle;
        Functions.Register(conn);
        Run("PRAGMA journal_mode=WAL");
        Run("PRAGMA synchronous=NORMAL");
        Run("PRAGMA case_sensitive_like=OFF");
        Run("CREATE TABLE IF NOT EXISTS __procs (name TEXT PRIMARY KEY COLLATE NOCASE, body TEXT)");
        if (name.Equals("master", StringComparison.OrdinalIgnoreCase))
        {
            Run("CREATE TABLE IF NOT EXISTS __logins (name TEXT PRIMARY KEY COLLATE NOCASE, password TEXT, default_db TEXT, create_date TEXT)");
            Run("CREATE TABLE IF NOT EXISTS __users (db TEXT COLLATE NOCASE, name TEXT COLLATE NOCASE, login TEXT, PRIMARY KEY (db, name))");
        }
    }

    public void Close()
    {
        lock (Lock) { conn?.Close(); conn?.Dispose(); conn = null; }
    }

    public void Run(string sql, params object[] args) => Query(sql, null, null, null, args);

    public RawResult Query(string sql, Scope scope, Session s = null, Action<Database> prepare = null, object[] args = null)
    {
        lock (Lock)
        {
            if (conn == null) throw new SqlError(911, $"Database '{Name}' does not exist. Make sure that the name is entered correctly.");
            var prevS = Functions.Current; var prevD = Functions.CurrentDb;
            if (s != null) Functions.Current = s;
            Functions.CurrentDb = this;
            try
            {
                prepare?.Invoke(this);
                return Step(sql, scope, args);
            }
            finally { Functions.Current = prevS; Functions.CurrentDb = prevD; }
        }
    }

    RawResult Step(string sql, Scope scope, object[] args)
    {
        var r = new RawResult();
        int rc = raw.sqlite3_prepare_v2(handle, sql, out sqlite3_stmt stmt, out string tail);
        if (rc != raw.SQLITE_OK) throw MapError(raw.sqlite3_errmsg(handle).utf8_to_string(), sql);
        if (stmt == null || stmt.IsInvalid) return r;
        using (stmt)
        {
            int pc = raw.sqlite3_bind_parameter_count(stmt);
            for (int i = 1; i <= pc; i++)
            {
                string pname = raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string();
                object v;
                if (pname == null || pname.StartsWith("?")) v = args != null && i - 1 < args.Length ? args[i - 1] : null;
                else if (scope != null && scope.Vars.TryGetValue(pname, out var var)) v = var.Value;
                else throw new SqlError(137, $"Must declare the scalar variable \"{pname}\".");
                Bind(stmt, i, v);
            }
            int cc = raw.sqlite3_column_count(stmt);
            r.Names = new string[cc];
            r.Decl = new string[cc];
            r.OriginTable = new string[cc];
            r.OriginColumn = new string[cc];
            for (int i = 0; i < cc; i++)
            {
                r.OriginTable[i] = raw.sqlite3_column_table_name(stmt, i).utf8_to_string();
                r.OriginColumn[i] = raw.sqlite3_column_origin_name(stmt, i).utf8_to_string();
                r.Names[i] = raw.sqlite3_column_name(stmt, i).utf8_to_string();
                r.Decl[i] = raw.sqlite3_column_decltype(stmt, i).utf8_to_string();
            }
            while ((rc = raw.sqlite3_step(stmt)) == raw.SQLITE_ROW)
            {
                var row = new object[cc];
                for (int i = 0; i < cc; i++)
                {
                    row[i] = raw.sqlite3_column_type(stmt, i) switch
                    {
                        raw.SQLITE_INTEGER => raw.sqlite3_column_int64(stmt, i),
                        raw.SQLITE_FLOAT => raw.sqlite3_column_double(stmt, i),
                        raw.SQLITE_TEXT => raw.sqlite3_column_text(stmt, i).utf8_to_string(),
                        raw.SQLITE_BLOB => raw.sqlite3_column_blob(stmt, i).ToArray(),
                        _ => null,
                    };
                }
                r.Rows.Add(row);
            }
            if (rc != raw.SQLITE_DONE) throw MapError(raw.sqlite3_errmsg(handle).utf8_to_string(), sql);
            r.Changes = raw.sqlite3_changes(handle);
            r.LastRowId = raw.sqlite3_last_insert_rowid(handle);
        }
        return r;
    }

    static void Bind(sqlite3_stmt stmt, int i, object v)
    {
        switch (v)
        {
            case null: raw.sqlite3_bind_null(stmt, i); break;
            case long l: raw.sqlite3_bind_int64(stmt, i, l); break;
            case int n: raw.sqlite3_bind_int64(stmt, i, n); break;
            case double d: raw.sqlite3_bind_double(stmt, i, d); break;
            case byte[] b: raw.sqlite3_bind_blob(stmt, i, b); break;
            case string s: raw.sqlite3_bind_text(stmt, i, s); break;
            default: Bind(stmt, i, Functions.ToStorage(v)); break;
        }
    }

    public static SqlError MapError(string msg, string sql = null)
    {
        msg ??= "unknown error";
        int k = msg.IndexOf("SqlError:", StringComparison.Ordinal);
        if (k >= 0)
        {
            var parts = msg.Substring(k + 9).Split(':', 2);
            if (int.TryParse(parts[0], out int num)) return new SqlError(num, parts.Length > 1 ? parts[1] : msg);
        }
        string After(string prefix) => msg.Substring(msg.IndexOf(prefix, StringComparison.Ordinal) + prefix.Length).Trim();
        if (msg.Contains("no such table:")) return new SqlError(208, $"Invalid object name '{Clean(After("no such table:"))}'.");
        if (msg.Contains("no such column:")) return new SqlError(207, $"Invalid column name '{Clean(After("no such column:"))}'.");
        if (msg.Contains("ambiguous column name:")) return new SqlError(209, $"Ambiguous column name '{After("ambiguous column name:")}'.");
        if (msg.Contains("no such function:")) return new SqlError(195, $"'{After("no such function:")}' is not a recognized built-in function name.");
        if (msg.Contains("UNIQUE constraint failed:"))
        {
            var cols = After("UNIQUE constraint failed:");
            var table = cols.Split('.')[0];
            return new SqlError(2627, $"Violation of PRIMARY KEY constraint 'PK_{table}'. Cannot insert duplicate key in object 'dbo.{table}'.", 14);
        }
        if (msg.Contains("NOT NULL constraint failed:"))
        {
            var c = After("NOT NULL constraint failed:").Split('.');
            return new SqlError(515, $"Cannot insert the value NULL into column '{c.Last()}', table '{c[0]}'; column does not allow nulls. INSERT fails.");
        }
        if (msg.Contains("FOREIGN KEY constraint failed")) return new SqlError(547, "The statement conflicted with a FOREIGN KEY constraint.");
        if (msg.Contains("already exists"))
        {
            var m = System.Text.RegularExpressions.Regex.Match(msg, @"(table|index|view) (\S+) already exists");
            return new SqlError(2714, $"There is already an object named '{Clean(m.Success ? m.Groups[2].Value : msg)}' in the database.");
        }
        if (msg.Contains("syntax error"))
        {
            var m = System.Text.RegularExpressions.Regex.Match(msg, "near \"(.*?)\"");
            return new SqlError(102, $"Incorrect syntax near '{(m.Success ? m.Groups[1].Value : "")}'.");
        }
        if (msg.Contains("has no column named")) return new SqlError(207, $"Invalid column name '{After("has no column named")}'.");
        if (msg.Contains("values for") && msg.Contains("columns")) return new SqlError(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause.");
        if (msg.Contains("no such savepoint")) return new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        return new SqlError(50000, msg);
    }

    static string Clean(string n)
    {
        n = n.Trim();
        if (n.StartsWith("temp.", StringComparison.OrdinalIgnoreCase)) n = n.Substring(5);
        n = n.Replace("sys_", "sys.").Replace("is_", "INFORMATION_SCHEMA.");
        return n;
    }

    // ---------------- objects ----------------

    public object ObjectId(string name)
    {
        string n = name.Trim();
        var parts = n.Split('.');
        n = parts[^1].Trim('[', ']', '"');
        if (n.StartsWith("#"))
        {
            var temp = Functions.Current == null ? n : n + "_" + Functions.Current.Id;
            var t = Step("SELECT rootpage FROM temp.sqlite_master WHERE type='table' AND name = ? COLLATE NOCASE", null, new object[] { temp });
            return t.Rows.Count > 0 ? t.Rows[0][0] : null;
        }
        var r = Step("SELECT CASE WHEN rootpage > 0 THEN rootpage ELSE rowid + 2000000 END FROM sqlite_master WHERE type IN ('table','view') AND name = ? COLLATE NOCASE", null, new object[] { n });
        if (r.Rows.Count > 0) return r.Rows[0][0];
        r = Step("SELECT rowid + 1000000 FROM __procs WHERE name = ?", null, new object[] { n });
        return r.Rows.Count > 0 ? r.Rows[0][0] : null;
    }

    /// <summary>The primary key columns of a table.</summary>
    public HashSet<string> KeyColumns(string table)
    {
        var keys = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        lock (Lock)
        {
            if (conn == null) return keys;
            foreach (var c in Step($"PRAGMA table_info({Translator.Quote(table)})", null, null).Rows)
                if (c[5] is long pk && pk > 0) keys.Add((string)c[1]);
        }
        return keys;
    }

    public ColType ColumnType(string table, string column)
    {
        lock (Lock)
        {
            if (conn == null) return null;
            var r = Step($"PRAGMA table_info({Translator.Quote(table)})", null, null);
            foreach (var c in r.Rows)
                if (string.Equals(c[1] as string, column, StringComparison.OrdinalIgnoreCase))
                {
                    var t = ColType.FromDecl(c[2] as string);
                    if (t != null && string.Equals(c[2] as string, "INTEGER", StringComparison.OrdinalIgnoreCase)) t.Identity = true;
                    return t;
                }
            return null;
        }
    }

    public string ProcText(string name)
    {
        var r = Query("SELECT body FROM __procs WHERE name = ?", null, args: new object[] { name });
        return r.Rows.Count > 0 ? r.Rows[0][0] as string : null;
    }

    public List<string> UserTables()
    {
        var r = Query("SELECT name FROM sqlite_master WHERE type='table' AND name NOT LIKE 'sqlite_%' AND name NOT LIKE '\\_\\_%' ESCAPE '\\' ORDER BY name", null);
        return r.Rows.Select(x => (string)x[0]).ToList();
    }

    // ---------------- catalog views (temp tables filled before the statement that reads them) ----------------

    static readonly Dictionary<string, string> CatalogDdl = new(StringComparer.OrdinalIgnoreCase)
    {
        ["sys_databases"] = "name nvarchar(128), database_id int, create_date datetime, state_desc nvarchar(60), compatibility_level tinyint, collation_name nvarchar(128)",
        ["sysdatabases"] = "name nvarchar(128), dbid smallint, crdate datetime, filename nvarchar(260)",
        ["sys_sysprocesses"] = "spid smallint, dbid smallint, loginame nvarchar(128), hostname nvarchar(128), program_name nvarchar(128), status nvarchar(30), cmd nvarchar(32)",
        ["sysprocesses"] = "spid smallint, dbid smallint, loginame nvarchar(128), hostname nvarchar(128), program_name nvarchar(128), status nvarchar(30), cmd nvarchar(32)",
        ["sys_server_principals"] = "name nvarchar(128), principal_id int, type nchar(1), type_desc nvarchar(60), default_database_name nvarchar(128)",
        ["syslogins"] = "name nvarchar(128), principal_id int, type nchar(1), type_desc nvarchar(60), default_database_name nvarchar(128)",
        ["sys_database_principals"] = "name nvarchar(128), principal_id int, type nchar(1), type_desc nvarchar(60)",
        ["sysusers"] = "name nvarchar(128), principal_id int, type nchar(1), type_desc nvarchar(60)",
        ["sys_tables"] = "name nvarchar(128), object_id int, schema_id int, type nchar(2), type_desc nvarchar(60)",
        ["sys_objects"] = "name nvarchar(128), object_id int, schema_id int, type nchar(2), type_desc nvarchar(60)",
        ["sysobjects"] = "name nvarchar(128), id int, xtype nchar(2), type nchar(2)",
        ["sys_procedures"] = "name nvarchar(128), object_id int, schema_id int, type nchar(2), type_desc nvarchar(60)",
        ["sys_columns"] = "object_id int, name nvarchar(128), column_id int, max_length smallint, is_nullable bit, is_identity bit",
        ["syscolumns"] = "id int, name nvarchar(128), colid smallint, length smallint, isnullable int",
        ["is_tables"] = "TABLE_CATALOG nvarchar(128), TABLE_SCHEMA nvarchar(128), TABLE_NAME nvarchar(128), TABLE_TYPE varchar(10)",
        ["is_columns"] = "TABLE_CATALOG nvarchar(128), TABLE_SCHEMA nvarchar(128), TABLE_NAME nvarchar(128), COLUMN_NAME nvarchar(128), ORDINAL_POSITION int, COLUMN_DEFAULT nvarchar(4000), IS_NULLABLE varchar(3), DATA_TYPE nvarchar(128), CHARACTER_MAXIMUM_LENGTH int, NUMERIC_PRECISION tinyint, NUMERIC_SCALE int",
        ["is_routines"] = "ROUTINE_CATALOG nvarchar(128), ROUTINE_SCHEMA nvarchar(128), ROUTINE_NAME nvarchar(128), ROUTINE_TYPE nvarchar(20)",
    };

    public void RefreshCatalogs(IEnumerable<string> keys, Session s)
    {
        foreach (var key in keys)
        {
            if (!CatalogDdl.TryGetValue(key, out var ddl)) continue;
            Step($"DROP TABLE IF EXISTS temp.[{key}]", null, null);
            Step($"CREATE TEMP TABLE [{key}] ({ddl})", null, null);
            foreach (var row in CatalogRows(key, s))
                Step($"INSERT INTO temp.[{key}] VALUES ({string.Join(",", row.Select(_ => "?"))})", null, row);
        }
    }

    IEnumerable<object[]> CatalogRows(string key, Session s)
    {
        var rows = new List<object[]>();
        switch (key.ToLowerInvariant())
        {
            case "sys_databases":
                foreach (var n in Server.DatabaseNames()) rows.Add(new object[] { n, (long)Server.DatabaseId(n), Functions.DateToStorage(Server.Created(n)), "ONLINE", 130L, "SQL_Latin1_General_CP1_CI_AS" });
                break;
            case "sysdatabases":
                foreach (var n in Server.DatabaseNames()) rows.Add(new object[] { n, (long)Server.DatabaseId(n), Functions.DateToStorage(Server.Created(n)), Server.FileOf(n) });
                break;
            case "sys_sysprocesses":
            case "sysprocesses":
                foreach (var x in Server.Sessions.Values) rows.Add(new object[] { (long)x.Id, (long)Server.DatabaseId(x.CurrentDb), x.User, x.Host, x.App, "sleeping", "AWAITING COMMAND" });
                break;
            case "sys_server_principals":
            case "syslogins":
                {
                    var m = Server.Master;
                    var r = m == this ? Step("SELECT name, default_db FROM __logins", null, null) : m.Query("SELECT name, default_db FROM __logins", null);
                    long id = 256;
                    rows.Add(new object[] { "sa", 1L, "S", "SQL_LOGIN", "master" });
                    foreach (var x in r.Rows) rows.Add(new object[] { x[0], id++, "S", "SQL_LOGIN", x[1] ?? "master" });
                    break;
                }
            case "sys_database_principals":
            case "sysusers":
                {
                    var m = Server.Master;
                    var r = m == this ? Step("SELECT name FROM __users WHERE db = ?", null, new object[] { Name }) : m.Query("SELECT name FROM __users WHERE db = ?", null, args: new object[] { Name });
                    long id = 5;
                    rows.Add(new object[] { "dbo", 1L, "S", "SQL_USER" });
                    foreach (var x in r.Rows) rows.Add(new object[] { x[0], id++, "S", "SQL_USER" });
                    break;
                }
            case "sys_tables":
            case "sys_objects":
            case "sysobjects":
            case "sys_procedures":
            case "is_tables":
            case "is_routines":
                {
                    var t = Step("SELECT name, type, CASE WHEN rootpage > 0 THEN rootpage ELSE rowid + 2000000 END FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%' AND name NOT LIKE '\\_\\_%' ESCAPE '\\'", null, null);
                    var p = Step("SELECT name, rowid + 1000000 FROM __procs", null, null);
                    foreach (var x in t.Rows)
                    {
                        bool view = (string)x[1] == "view";
                        switch (key.ToLowerInvariant())
                        {
                            case "sys_tables": if (!view) rows.Add(new object[] { x[0], x[2], 1L, "U", "USER_TABLE" }); break;
                            case "sys_objects": rows.Add(new object[] { x[0], x[2], 1L, view ? "V" : "U", view ? "VIEW" : "USER_TABLE" }); break;
                            case "sysobjects": rows.Add(new object[] { x[0], x[2], view ? "V" : "U", view ? "V" : "U" }); break;
                            case "is_tables": rows.Add(new object[] { Name, "dbo", x[0], view ? "VIEW" : "BASE TABLE" }); break;
                        }
                    }
                    foreach (var x in p.Rows)
                    {
                        switch (key.ToLowerInvariant())
                        {
                            case "sys_objects": rows.Add(new object[] { x[0], x[1], 1L, "P", "SQL_STORED_PROCEDURE" }); break;
                            case "sys_procedures": rows.Add(new object[] { x[0], x[1], 1L, "P", "SQL_STORED_PROCEDURE" }); break;
                            case "sysobjects": rows.Add(new object[] { x[0], x[1], "P", "P" }); break;
                            case "is_routines": rows.Add(new object[] { Name, "dbo", x[0], "PROCEDURE" }); break;
                        }
                    }
                    break;
                }
            case "sys_columns":
            case "syscolumns":
            case "is_columns":
                {
                    var t = Step("SELECT name, CASE WHEN rootpage > 0 THEN rootpage ELSE rowid + 2000000 END FROM sqlite_master WHERE type IN ('table','view') AND name NOT LIKE 'sqlite_%' AND name NOT LIKE '\\_\\_%' ESCAPE '\\'", null, null);
                    foreach (var x in t.Rows)
                    {
                        var cols = Step($"PRAGMA table_info([{((string)x[0]).Replace("]", "]]")}])", null, null);
                        foreach (var c in cols.Rows)
                        {
                            string decl = c[2] as string ?? "";
                            var ct = ColType.FromDecl(decl) ?? ColType.NVarChar;
                            bool identity = decl.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) && (long)c[5] > 0;
                            long ord = (long)c[0] + 1;
                            bool nullable = (long)c[3] == 0 && !identity;
                            long maxLen = ct.Name == "nvarchar" ? (ct.IsMax ? -1 : ct.Length) : ct.Name == "varbinary" ? (ct.IsMax ? -1 : ct.Length) : 0;
                            string dataType = decl.Split('(')[0].Trim().ToLowerInvariant();
                            if (dataType == "integer") dataType = "int";
                            switch (key.ToLowerInvariant())
                            {
                                case "sys_columns": rows.Add(new object[] { x[1], c[1], ord, maxLen, nullable ? 1L : 0L, identity ? 1L : 0L }); break;
                                case "syscolumns": rows.Add(new object[] { x[1], c[1], ord, maxLen, nullable ? 1L : 0L }); break;
                                default:
                                    rows.Add(new object[] { Name, "dbo", x[0], c[1], ord, c[4], nullable ? "YES" : "NO", dataType, ct.Name == "nvarchar" || ct.Name == "varbinary" ? (object)maxLen : null,
                                        ct.Name == "decimal" ? (object)(long)ct.Precision : null, ct.Name == "decimal" ? (object)(long)ct.Scale : null });
                                    break;
                            }
                        }
                    }
                    break;
                }
        }
        return rows;
    }
}

sealed class Server
{
    public string DataDir;
    public X509Certificate2 Certificate;
    public bool Verbose;
    public readonly ConcurrentDictionary<int, Session> Sessions = new();
    readonly Dictionary<string, Database> open = new(StringComparer.OrdinalIgnoreCase);

    public Database Master => Open("master");

    string FindFile(string name)
    {
        if (string.IsNullOrWhiteSpace(name) || name.IndexOfAny(new[] { '/', '\\', '\0' }) >= 0 || name.Contains("..")) return null;
        foreach (var f in Directory.EnumerateFiles(DataDir, "*.db"))
            if (Path.GetFileNameWithoutExtension(f).Equals(name, StringComparison.OrdinalIgnoreCase)) return f;
        return null;
    }

    public Database Open(string name)
    {
        lock (open)
        {
            if (open.TryGetValue(name, out var db)) return db;
            var file = FindFile(name);
            if (file == null && name.Equals("master", StringComparison.OrdinalIgnoreCase)) file = Path.Combine(DataDir, "master.db");
            if (file == null) return null;
            db = new Database(this, Path.GetFileNameWithoutExtension(file), file);
            open[db.Name] = db;
            return db;
        }
    }

    public List<string> DatabaseNames()
    {
        var names = Directory.EnumerateFiles(DataDir, "*.db").Select(f => Path.GetFileNameWithoutExtension(f))
            .Where(n => !n.Equals("master", StringComparison.OrdinalIgnoreCase)).OrderBy(n => n, StringComparer.OrdinalIgnoreCase).ToList();
        names.Insert(0, "master");
        return names;
    }

    public int DatabaseId(string name)
    {
        if (name == null) return 0;
        var names = DatabaseNames();
        int i = names.FindIndex(n => n.Equals(name, StringComparison.OrdinalIgnoreCase));
        return i < 0 ? 0 : i == 0 ? 1 : i + 4;
    }

    public string DatabaseName(long id)
    {
        var names = DatabaseNames();
        if (id == 1) return "master";
        long i = id - 4;
        return i >= 1 && i < names.Count ? names[(int)i] : null;
    }

    public DateTime Created(string name) { var f = FindFile(name); return f == null ? DateTime.Now : File.GetCreationTime(f); }
    public string FileOf(string name) => FindFile(name) ?? "";

    public void CreateDatabase(string name)
    {
        if (string.IsNullOrWhiteSpace(name) || name.IndexOfAny(new[] { '/', '\\', '\0', ':' }) >= 0 || name.Contains(".."))
            throw new SqlError(102, $"Incorrect syntax near '{name}'.");
        lock (open)
        {
            if (FindFile(name) != null || name.Equals("master", StringComparison.OrdinalIgnoreCase))
                throw new SqlError(1801, $"Database '{name}' already exists. Choose a different database name.");
            var db = new Database(this, name, Path.Combine(DataDir, name + ".db"));
            open[name] = db;
        }
    }

    public void DropDatabase(string name, bool ifExists)
    {
        lock (open)
        {
            var file = FindFile(name);
            if (file == null || name.Equals("master", StringComparison.OrdinalIgnoreCase))
            {
                if (ifExists) return;
                throw new SqlError(3701, $"Cannot drop the database '{name}', because it does not exist or you do not have permission.", 11);
            }
            if (open.Remove(name, out var db)) db.Close();
            foreach (var f in new[] { file, file + "-wal", file + "-shm", file + "-journal" })
                if (File.Exists(f)) File.Delete(f);
            Master.Run("DELETE FROM __users WHERE db = ?", name);
        }
    }

    public bool CheckLogin(string user, string password)
    {
        var r = Master.Query("SELECT password FROM __logins WHERE name = ?", null, args: new object[] { user });
        return r.Rows.Count == 0 || (r.Rows[0][0] as string) == password;
    }

    public string DefaultDatabase(string user)
    {
        var r = Master.Query("SELECT default_db FROM __logins WHERE name = ?", null, args: new object[] { user });
        return r.Rows.Count > 0 ? r.Rows[0][0] as string : null;
    }
}
