// SQL Server stand-in: runs T-SQL batches, procedures and RPC calls statement by statement against SQLite.
using System.Globalization;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

sealed class ProcArg
{
    public string Name;
    public object Value;
    public ColType Type;
    public bool Output;
    public string BoundTo; // the procedure parameter the argument went to
}

sealed class Executor
{
    enum Flow { Next, Break, Continue, Return }

    readonly Session s;
    readonly TokenWriter tw;
    Server server => s.Server;
    int depth;
    int? returnValue;

    public Executor(Session s, TokenWriter tw) { this.s = s; this.tw = tw; }

    public void RunBatch(string sql, Scope scope)
    {
        try { RunText(sql, scope); }
        catch (SqlError e) { Error(e); }
        catch (Exception e) when (e is not IOException)
        {
            Console.Error.WriteLine($"[{s.Id}] {e}");
            Error(new SqlError(50000, "The SQL Server stand-in could not run this statement: " + e.Message));
        }
    }

    void Error(SqlError e)
    {
        if (server.Verbose) Console.Error.WriteLine($"[{s.Id}] error {e.Number}: {e.Message}");
        tw.Message(true, e.Number, e.State, e.Class, e.Message);
        tw.StatementDone(null, true);
    }

    static TSqlScript Parse(string sql)
    {
        var parser = new TSql160Parser(true);
        var frag = parser.Parse(new StringReader(sql), out IList<ParseError> errors);
        if (errors.Count > 0)
        {
            var e = errors[0];
            throw new SqlError(102, e.Message.Contains("Incorrect syntax") ? e.Message : $"Incorrect syntax near line {e.Line}: {e.Message}", 15);
        }
        return (TSqlScript)frag;
    }

    void RunText(string sql, Scope scope)
    {
        var script = Parse(sql);
        foreach (var b in script.Batches)
            if (RunList(b.Statements, scope) == Flow.Return) break;
    }

    Database Db() => server.Open(s.CurrentDb) ?? throw new SqlError(911, $"Database '{s.CurrentDb}' does not exist. Make sure that the name is entered correctly.");

    RawResult Query(Translator tr, string sql, Scope scope)
    {
        var db = Db();
        if (server.Verbose) Console.Error.WriteLine($"[{s.Id}] sqlite: {sql}");
        return db.Query(sql, scope, s, tr != null && tr.Catalogs.Count > 0 ? d => d.RefreshCatalogs(tr.Catalogs, s) : null);
    }

    Flow RunList(IList<TSqlStatement> list, Scope scope)
    {
        foreach (var st in list)
        {
            var f = Run(st, scope);
            if (f != Flow.Next) return f;
        }
        return Flow.Next;
    }

    object Eval(ScalarExpression e, Scope scope)
    {
        if (e == null) return null;
        var tr = new Translator(s);
        var r = Query(tr, "SELECT " + tr.Translate(e), scope);
        return r.Rows.Count > 0 ? r.Rows[0][0] : null;
    }

    bool Test(BooleanExpression p, Scope scope)
    {
        var tr = new Translator(s);
        var r = Query(tr, "SELECT CASE WHEN " + tr.Translate(p) + " THEN 1 ELSE 0 END", scope);
        return r.Rows.Count > 0 && r.Rows[0][0] is long l && l == 1;
    }

    void Assign(Scope scope, string name, object value, AssignmentKind kind = AssignmentKind.Equals)
    {
        if (!scope.Vars.TryGetValue(name, out var v)) throw new SqlError(137, $"Must declare the scalar variable \"{name}\".", 15);
        if (kind == AssignmentKind.AddEquals) value = Functions.Add(v.Value, value);
        v.Value = Functions.ConvertValue(v.Type, value, -1, v.Type.Declaration());
    }

    static string DeclText(DataTypeReference t) => t is SqlDataTypeReference sd ? Translator.DeclText(sd) : t?.Name?.BaseIdentifier?.Value ?? "nvarchar";
    static ColType TypeOf(DataTypeReference t) => ColType.FromDecl(DeclText(t)) ?? ColType.NVarChar;

    void Done(long? rows, ushort curCmd = 0)
    {
        tw.StatementDone(s.NoCount ? null : rows, false, curCmd);
    }

    Flow Run(TSqlStatement st, Scope scope)
    {
        switch (st)
        {
            case SelectStatement sel: RunSelect(sel, scope); return Flow.Next;
            case InsertStatement or UpdateStatement or DeleteStatement or MergeStatement when s.FmtOnly:
                Done(null);
                return Flow.Next;
            case InsertStatement or UpdateStatement or DeleteStatement or MergeStatement:
                {
                    var tr = new Translator(s);
                    var r = Query(tr, tr.Translate(st), scope);
                    s.RowCount = r.Changes;
                    if (st is InsertStatement && r.Changes > 0) s.LastIdentity = r.LastRowId;
                    Done(r.Changes, (ushort)(st is InsertStatement ? 0xC3 : st is DeleteStatement ? 0xC4 : 0xC5));
                    return Flow.Next;
                }
            case UseStatement u:
                {
                    var db = server.Open(u.DatabaseName.Value) ?? throw new SqlError(911, $"Database '{u.DatabaseName.Value}' does not exist. Make sure that the name is entered correctly.");
                    if (!db.Name.Equals(s.CurrentDb, StringComparison.OrdinalIgnoreCase))
                    {
                        tw.EnvChange(1, db.Name, s.CurrentDb);
                        tw.Message(false, 5701, 1, 0, $"Changed database context to '{db.Name}'.");
                    }
                    s.CurrentDb = db.Name;
                    return Flow.Next;
                }
            case DeclareVariableStatement d:
                foreach (var e in d.Declarations)
                {
                    var t = TypeOf(e.DataType);
                    var v = new Var { Type = t };
                    scope.Vars[e.VariableName.Value] = v;
                    if (e.Value != null) v.Value = Functions.ConvertValue(t, Eval(e.Value, scope), -1, DeclText(e.DataType));
                }
                return Flow.Next;
            case DeclareTableVariableStatement dt:
                {
                    string name = new Translator(s).TempName(dt.Body.VariableName.Value.ToLowerInvariant());
                    var db = Db();
                    db.Run($"DROP TABLE IF EXISTS temp.{Translator.Quote(name)}");
                    db.Run(TableDdl("temp." + Translator.Quote(name), dt.Body.Definition, true, name));
                    s.TempTables.Add((db, name));
                    return Flow.Next;
                }
            case SetVariableStatement sv:
                if (sv.Expression != null) Assign(scope, sv.Variable.Name, Eval(sv.Expression, scope), sv.AssignmentKind);
                return Flow.Next;
            case IfStatement ifs:
                if (Test(ifs.Predicate, scope)) return Run(ifs.ThenStatement, scope);
                return ifs.ElseStatement != null ? Run(ifs.ElseStatement, scope) : Flow.Next;
            case WhileStatement w:
                for (int i = 0; i < 1_000_000 && Test(w.Predicate, scope); i++)
                {
                    var f = Run(w.Statement, scope);
                    if (f == Flow.Break) break;
                    if (f == Flow.Return) return f;
                }
                return Flow.Next;
            case BeginEndBlockStatement be: return RunList(be.StatementList.Statements, scope);
            case TryCatchStatement tc:
                try { return RunList(tc.TryStatements.Statements, scope); }
                catch (SqlError) { return RunList(tc.CatchStatements.Statements, scope); }
            case BreakStatement: return Flow.Break;
            case ContinueStatement: return Flow.Continue;
            case ReturnStatement ret:
                returnValue = ret.Expression != null ? (int?)Convert.ToInt32(Eval(ret.Expression, scope) ?? 0L) : 0;
                return Flow.Return;
            case PrintStatement p:
                tw.Message(false, 0, 1, 0, Convert.ToString(Eval(p.Expression, scope), CultureInfo.InvariantCulture) ?? "");
                return Flow.Next;
            case RaiseErrorStatement re:
                {
                    string msg = Convert.ToString(Eval(re.FirstParameter, scope), CultureInfo.InvariantCulture) ?? "";
                    foreach (var arg in re.OptionalParameters)
                    {
                        var m = System.Text.RegularExpressions.Regex.Match(msg, @"%[-+ #0]*\d*(\.\d+)?[disuxXo]");
                        if (!m.Success) break;
                        msg = msg.Substring(0, m.Index) + Convert.ToString(Eval(arg, scope), CultureInfo.InvariantCulture) + msg.Substring(m.Index + m.Length);
                    }
                    int sev = Convert.ToInt32(Eval(re.SecondParameter, scope) ?? 16L);
                    if (sev <= 10) { tw.Message(false, 50000, 1, (byte)sev, msg); return Flow.Next; }
                    throw new SqlError(50000, msg, (byte)Math.Min(sev, 25));
                }
            case ThrowStatement th:
                if (th.ErrorNumber == null) throw new SqlError(50000, "THROW");
                throw new SqlError(Convert.ToInt32(Eval(th.ErrorNumber, scope)), Convert.ToString(Eval(th.Message, scope), CultureInfo.InvariantCulture));
            case OpenSymmetricKeyStatement ok: s.OpenKeys.Add(ok.Name.Value); return Flow.Next;
            case CloseSymmetricKeyStatement ck:
                if (ck.All) s.OpenKeys.Clear(); else s.OpenKeys.Remove(ck.Name.Value);
                return Flow.Next;
            case CreateSymmetricKeyStatement or CreateCertificateStatement or CreateMasterKeyStatement or DropSymmetricKeyStatement or DropCertificateStatement or DropMasterKeyStatement:
                return Flow.Next;
            case SetIdentityInsertStatement or SetTransactionIsolationLevelStatement or SetRowCountStatement or SetTextSizeStatement or SetCommandStatement:
                return Flow.Next;
            case PredicateSetStatement ps:
                if ((ps.Options & SetOptions.NoCount) != 0) s.NoCount = ps.IsOn;
                if ((ps.Options & SetOptions.FmtOnly) != 0) s.FmtOnly = ps.IsOn;
                if ((ps.Options & SetOptions.NoBrowsetable) != 0) s.NoBrowseTable = ps.IsOn;
                return Flow.Next;
            case SetOnOffStatement: return Flow.Next;
            case BeginTransactionStatement:
                s.BeginTransaction();
                tw.EnvChangeBytes(8, BitConverter.GetBytes(s.TxDescriptor), Array.Empty<byte>());
                return Flow.Next;
            case CommitTransactionStatement:
                {
                    long old = s.TxDescriptor;
                    s.CommitTransaction();
                    tw.EnvChangeBytes(9, Array.Empty<byte>(), BitConverter.GetBytes(old));
                    return Flow.Next;
                }
            case RollbackTransactionStatement rb:
                {
                    if (rb.Name != null && s.TxDb != null) { s.TxDb.Run($"ROLLBACK TO [{rb.Name.Identifier?.Value}]"); return Flow.Next; }
                    if (s.TxDb == null) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
                    long old = s.TxDescriptor;
                    s.RollbackOpenTransaction();
                    tw.EnvChangeBytes(10, Array.Empty<byte>(), BitConverter.GetBytes(old));
                    return Flow.Next;
                }
            case SaveTransactionStatement sav:
                if (s.TxDb == null) throw new SqlError(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.");
                s.TxDb.Run($"SAVEPOINT [{sav.Name.Identifier?.Value}]");
                return Flow.Next;
            case CreateDatabaseStatement cd:
                server.CreateDatabase(cd.DatabaseName.Value);
                return Flow.Next;
            case DropDatabaseStatement dd:
                foreach (var n in dd.Databases)
                {
                    if (n.Value.Equals(s.CurrentDb, StringComparison.OrdinalIgnoreCase))
                        throw new SqlError(3702, $"Cannot drop database \"{n.Value}\" because it is currently in use.");
                    server.DropDatabase(n.Value, dd.IsIfExists);
                }
                return Flow.Next;
            case CreateLoginStatement cl:
                {
                    string pw = null, defDb = "master";
                    if (cl.Source is PasswordCreateLoginSource src)
                    {
                        pw = (src.Password as StringLiteral)?.Value ?? Convert.ToString(Eval(src.Password, scope), CultureInfo.InvariantCulture);
                        foreach (var o in src.Options)
                            if (o.OptionKind == PrincipalOptionKind.DefaultDatabase && o is IdentifierPrincipalOption io) defDb = io.Identifier.Value;
                    }
                    var m = server.Master;
                    if (m.Query("SELECT 1 FROM __logins WHERE name = ?", null, args: new object[] { cl.Name.Value }).Rows.Count > 0)
                        throw new SqlError(15025, $"The server principal '{cl.Name.Value}' already exists.");
                    m.Run("INSERT INTO __logins (name, password, default_db, create_date) VALUES (?, ?, ?, ?)", cl.Name.Value, pw, defDb, Functions.DateToStorage(DateTime.Now));
                    return Flow.Next;
                }
            case AlterLoginOptionsStatement al:
                foreach (var o in al.Options)
                    if (o is PasswordAlterPrincipalOption po && po.Password is StringLiteral pl)
                        server.Master.Run("UPDATE __logins SET password = ? WHERE name = ?", pl.Value, al.Name.Value);
                return Flow.Next;
            case DropLoginStatement dl:
                {
                    var r = server.Master.Query("DELETE FROM __logins WHERE name = ?", null, args: new object[] { dl.Name.Value });
                    if (r.Changes == 0 && !dl.IsIfExists) throw new SqlError(15151, $"Cannot drop the login '{dl.Name.Value}', because it does not exist or you do not have permission.");
                    return Flow.Next;
                }
            case CreateUserStatement cu:
                {
                    string login = cu.UserLoginOption?.Identifier?.Value ?? cu.Name.Value;
                    server.Master.Run("INSERT OR REPLACE INTO __users (db, name, login) VALUES (?, ?, ?)", s.CurrentDb, cu.Name.Value, login);
                    return Flow.Next;
                }
            case DropUserStatement du:
                {
                    var r = server.Master.Query("DELETE FROM __users WHERE db = ? AND name = ?", null, args: new object[] { s.CurrentDb, du.Name.Value });
                    if (r.Changes == 0 && !du.IsIfExists) throw new SqlError(15151, $"Cannot drop the user '{du.Name.Value}', because it does not exist or you do not have permission.");
                    return Flow.Next;
                }
            case AlterRoleStatement or AlterUserStatement or GrantStatement or RevokeStatement or DenyStatement or KillStatement or CheckpointStatement:
                return Flow.Next;
            case ExecuteStatement ex: RunExecute(ex, scope); return Flow.Next;
            case ProcedureStatementBody pb: CreateProcedure(pb, st); return Flow.Next;
            case DropProcedureStatement dp:
                foreach (var o in dp.Objects)
                {
                    var r = Db().Query("DELETE FROM __procs WHERE name = ?", null, args: new object[] { o.BaseIdentifier.Value });
                    if (r.Changes == 0 && !dp.IsIfExists) throw new SqlError(3701, $"Cannot drop the procedure '{o.BaseIdentifier.Value}', because it does not exist or you do not have permission.", 11);
                }
                return Flow.Next;
            case CreateTableStatement ct: CreateTable(ct); return Flow.Next;
            case AlterTableAddTableElementStatement at:
                {
                    var tr = new Translator(s);
                    string table = tr.TableName(at.SchemaObjectName);
                    foreach (var c in at.Definition.ColumnDefinitions)
                        Db().Run($"ALTER TABLE {table} ADD COLUMN {ColumnDdl(c, false)}");
                    return Flow.Next;
                }
            case AlterTableDropTableElementStatement adt:
                {
                    var tr = new Translator(s);
                    string table = tr.TableName(adt.SchemaObjectName);
                    foreach (var e in adt.AlterTableDropTableElements)
                        if (e.TableElementType == TableElementType.Column) Db().Run($"ALTER TABLE {table} DROP COLUMN {Translator.Quote(e.Name.Value)}");
                    return Flow.Next;
                }
            case AlterTableStatement: return Flow.Next; // constraints, checks: not kept
            case DropTableStatement dt:
                {
                    var tr = new Translator(s);
                    foreach (var o in dt.Objects)
                    {
                        string name = tr.TableName(o);
                        try { Db().Run($"DROP TABLE {(dt.IsIfExists ? "IF EXISTS " : "")}{name}"); }
                        catch (SqlError e) when (e.Number == 208) { throw new SqlError(3701, $"Cannot drop the table '{o.BaseIdentifier.Value}', because it does not exist or you do not have permission.", 11); }
                    }
                    return Flow.Next;
                }
            case TruncateTableStatement tt:
                {
                    var tr = new Translator(s);
                    Db().Run($"DELETE FROM {tr.TableName(tt.TableName)}");
                    try { Db().Run("DELETE FROM sqlite_sequence WHERE name = ?", tt.TableName.BaseIdentifier.Value); } catch (SqlError) { }
                    return Flow.Next;
                }
            case CreateIndexStatement ci:
                {
                    var tr = new Translator(s);
                    string table = tr.TableName(ci.OnName);
                    string cols = string.Join(", ", ci.Columns.Select(c => Translator.Quote(c.Column.MultiPartIdentifier.Identifiers.Last().Value) + (c.SortOrder == SortOrder.Descending ? " DESC" : "")));
                    Db().Run($"CREATE {(ci.Unique ? "UNIQUE " : "")}INDEX IF NOT EXISTS {Translator.Quote(ci.OnName.BaseIdentifier.Value + "_" + ci.Name.Value)} ON {table} ({cols})");
                    return Flow.Next;
                }
            case DropIndexStatement di:
                foreach (var c in di.DropIndexClauses)
                    if (c is DropIndexClause dc) Db().Run($"DROP INDEX IF EXISTS {Translator.Quote(dc.Object.BaseIdentifier.Value + "_" + dc.Index.Value)}");
                return Flow.Next;
            case CreateViewStatement cv:
                {
                    var tr = new Translator(s);
                    string body = tr.Translate(cv.SelectStatement);
                    Db().Run($"CREATE VIEW {Translator.Quote(cv.SchemaObjectName.BaseIdentifier.Value)} AS {body}");
                    return Flow.Next;
                }
            case DropViewStatement dv:
                foreach (var o in dv.Objects) Db().Run($"DROP VIEW {(dv.IsIfExists ? "IF EXISTS " : "")}{Translator.Quote(o.BaseIdentifier.Value)}");
                return Flow.Next;
            default:
                {
                    var tr = new Translator(s);
                    var r = Query(tr, tr.Translate(st), scope);
                    if (r.Names.Length > 0) SendRows(r, null, null); else Done(null);
                    return Flow.Next;
                }
        }
    }

    // ---------------- SELECT ----------------

    void RunSelect(SelectStatement sel, Scope scope)
    {
        var qs = sel.QueryExpression;
        while (qs is QueryParenthesisExpression qp) qs = qp.QueryExpression;
        var spec = qs as QuerySpecification;
        if (qs is BinaryQueryExpression bq)
        {
            var left = bq.FirstQueryExpression;
            while (left is BinaryQueryExpression b2) left = b2.FirstQueryExpression;
            while (left is QueryParenthesisExpression p2) left = p2.QueryExpression;
            spec = left as QuerySpecification;
        }
        var tr = new Translator(s) { Vars = scope };
        string sql = tr.Translate(sel);
        var r = Query(tr, sql, scope);
        s.RowCount = r.Rows.Count;
        if (spec != null && spec.SelectElements.Any(e => e is SelectSetVariable))
        {
            if (r.Rows.Count > 0)
            {
                var row = r.Rows[^1];
                for (int i = 0; i < spec.SelectElements.Count && i < row.Length; i++)
                    if (spec.SelectElements[i] is SelectSetVariable sv) Assign(scope, sv.Variable.Name, row[i], sv.AssignmentKind);
            }
            Done(r.Rows.Count, 0xC1);
            return;
        }
        ColType[] hints = null;
        string[] names = null;
        if (spec != null && !spec.SelectElements.Any(e => e is SelectStarExpression) && spec.SelectElements.Count == r.Names.Length)
        {
            hints = new ColType[r.Names.Length];
            names = new string[r.Names.Length];
            for (int i = 0; i < hints.Length; i++)
            {
                if (spec.SelectElements[i] is SelectScalarExpression se)
                {
                    hints[i] = tr.Hint(se.Expression);
                    if (se.ColumnName != null) names[i] = se.ColumnName.Value;
                    else if (se.Expression is ColumnReferenceExpression cr && cr.MultiPartIdentifier != null) names[i] = cr.MultiPartIdentifier.Identifiers.Last().Value;
                    else names[i] = "";
                }
            }
        }
        SendRows(r, hints, names);
    }

    void SendRows(RawResult r, ColType[] hints, string[] names)
    {
        int n = r.Names.Length;
        var cols = new ColType[n];
        for (int i = 0; i < n; i++)
        {
            var t = ColType.FromDecl(r.Decl[i]);
            if (t != null && r.Decl[i].Equals("INTEGER", StringComparison.OrdinalIgnoreCase)) t.Identity = true;
            t ??= hints?[i];
            int col = i;
            t ??= Functions.Infer(r.Rows.Select(x => x[col]));
            t = ColType.Of(t.Name, t.Length, t.Precision, t.Scale);
            t.Identity = r.Decl[i]?.Equals("INTEGER", StringComparison.OrdinalIgnoreCase) == true;
            if (t.Name == "nvarchar" && !t.IsMax && r.Rows.Any(x => x[col] != null && Functions.ToClr(t, x[col]) is string sv && sv.Length > t.Length)) t.Length = -1;
            if (t.Name == "varbinary" && !t.IsMax && r.Rows.Any(x => x[col] is byte[] b && b.Length > 8000)) t.Length = -1;
            cols[i] = t;
        }
        var colNames = new string[n];
        for (int i = 0; i < n; i++) colNames[i] = names?[i] ?? r.Names[i] ?? "";
        tw.ColMetadata(cols, colNames);
        if (s.NoBrowseTable)
        {
            var tables = r.OriginTable.Where(t => t != null).Distinct(StringComparer.OrdinalIgnoreCase).ToList();
            var db = Db();
            var keys = tables.ToDictionary(t => t, t => db.KeyColumns(t), StringComparer.OrdinalIgnoreCase);
            var info = new (int table, bool key, bool expression, string baseName)[n];
            for (int i = 0; i < n; i++)
            {
                string t = r.OriginTable[i];
                info[i] = t == null ? (0, false, true, null) : (tables.FindIndex(x => x.Equals(t, StringComparison.OrdinalIgnoreCase)) + 1, keys[t].Contains(r.OriginColumn[i]), false, r.OriginColumn[i]);
            }
            tw.BrowseInfo(tables.ToArray(), info, colNames);
        }
        if (s.FmtOnly) { tw.StatementDone(0); return; }
        foreach (var row in r.Rows)
        {
            var vals = new object[n];
            for (int i = 0; i < n; i++) vals[i] = Functions.ToClr(cols[i], row[i]);
            tw.Row(cols, vals);
        }
        tw.StatementDone(r.Rows.Count);
    }

    // ---------------- DDL ----------------

    void CreateTable(CreateTableStatement ct)
    {
        var tr = new Translator(s);
        string baseName = ct.SchemaObjectName.BaseIdentifier.Value;
        bool temp = baseName.StartsWith("#");
        string name = tr.TableName(ct.SchemaObjectName);
        var db = Db();
        if (temp) db.Run($"DROP TABLE IF EXISTS {name}");
        db.Run(TableDdl(name, ct.Definition, temp, baseName));
        if (temp) s.TempTables.Add((db, tr.TempName(baseName)));
        var idc = ct.Definition.ColumnDefinitions.FirstOrDefault(c => c.IdentityOptions != null);
        if (idc?.IdentityOptions?.IdentitySeed != null && !temp)
        {
            long seed = Convert.ToInt64(Eval(idc.IdentityOptions.IdentitySeed, new Scope()) ?? 1L);
            if (seed != 1) db.Run("INSERT INTO sqlite_sequence (name, seq) VALUES (?, ?)", baseName, seed - 1);
        }
        Done(null);
    }

    string TableDdl(string name, TableDefinition def, bool temp, string plainName)
    {
        var idc = def.ColumnDefinitions.FirstOrDefault(c => c.IdentityOptions != null);
        var parts = new List<string>();
        bool pkInline = false;
        foreach (var c in def.ColumnDefinitions)
        {
            bool isId = c == idc;
            parts.Add(ColumnDdl(c, isId, idc != null));
            if (c.Constraints.Any(k => k is UniqueConstraintDefinition u && u.IsPrimaryKey)) pkInline = true;
        }
        foreach (var k in def.TableConstraints)
        {
            if (k is UniqueConstraintDefinition u)
            {
                var cols = u.Columns.Select(x => x.Column.MultiPartIdentifier.Identifiers.Last().Value).ToList();
                if (idc != null && u.IsPrimaryKey && cols.Count == 1 && cols[0].Equals(idc.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase)) continue;
                bool asPk = u.IsPrimaryKey && idc == null && !pkInline;
                parts.Add((asPk ? "PRIMARY KEY (" : "UNIQUE (") + string.Join(", ", cols.Select(Translator.Quote)) + ")");
            }
        }
        string head = name.StartsWith("temp.") ? "CREATE TEMP TABLE " + name.Substring(5) : "CREATE TABLE " + name;
        return head + " (" + string.Join(", ", parts) + ")";
    }

    string ColumnDdl(ColumnDefinition c, bool identity, bool tableHasIdentity = false)
    {
        string n = Translator.Quote(c.ColumnIdentifier.Value);
        if (identity) return n + " INTEGER PRIMARY KEY AUTOINCREMENT";
        string decl = c.DataType == null ? "nvarchar(4000)" : DeclText(c.DataType).Replace("max", "-1").Replace("MAX", "-1").Replace("Max", "-1");
        var t = ColType.FromDecl(decl) ?? ColType.NVarChar;
        var sb = new System.Text.StringBuilder(n + " " + decl);
        if (t.Name == "nvarchar" || t.Name == "uniqueidentifier") sb.Append(" COLLATE NOCASE");
        foreach (var k in c.Constraints)
        {
            switch (k)
            {
                case NullableConstraintDefinition nc: if (!nc.Nullable) sb.Append(" NOT NULL"); break;
                case UniqueConstraintDefinition u: sb.Append(u.IsPrimaryKey && !tableHasIdentity ? " PRIMARY KEY" : " UNIQUE"); break;
            }
        }
        if (c.DefaultConstraint != null)
        {
            var tr = new Translator(s);
            sb.Append(" DEFAULT (" + tr.Translate(c.DefaultConstraint.Expression) + ")");
        }
        return sb.ToString();
    }

    // ---------------- procedures ----------------

    void CreateProcedure(ProcedureStatementBody pb, TSqlStatement st)
    {
        var toks = st.ScriptTokenStream;
        var text = string.Concat(Enumerable.Range(st.FirstTokenIndex, st.LastTokenIndex - st.FirstTokenIndex + 1).Select(i => toks[i].Text));
        string name = ((dynamic)pb).ProcedureReference.Name.BaseIdentifier.Value;
        var db = Db();
        bool exists = db.ProcText(name) != null;
        if (pb is CreateProcedureStatement && exists) throw new SqlError(2714, $"There is already an object named '{name}' in the database.");
        if (pb is AlterProcedureStatement && !exists) throw new SqlError(208, $"Invalid object name '{name}'.");
        db.Run("INSERT OR REPLACE INTO __procs (name, body) VALUES (?, ?)", name, text);
        Done(null);
    }

    static string ProcName(string name)
    {
        name = name.Trim();
        var parts = name.Split('.');
        return parts[^1].Trim().Trim('[', ']');
    }

    void RunExecute(ExecuteStatement ex, Scope scope)
    {
        var spec = ex.ExecuteSpecification;
        if (spec.ExecutableEntity is ExecutableStringList sl)
        {
            string text = string.Concat(sl.Strings.Select(x => Convert.ToString(Eval(x, scope), CultureInfo.InvariantCulture)));
            if (!string.IsNullOrWhiteSpace(text)) RunText(text, new Scope());
            return;
        }
        if (spec.ExecutableEntity is not ExecutableProcedureReference pr) return;
        string name;
        if (pr.ProcedureReference.ProcedureVariable != null) name = Convert.ToString(scope.Vars[pr.ProcedureReference.ProcedureVariable.Name].Value);
        else name = pr.ProcedureReference.ProcedureReference.Name.BaseIdentifier.Value;
        var args = new List<ProcArg>();
        foreach (var p in pr.Parameters)
        {
            object v;
            if (p.ParameterValue is ColumnReferenceExpression cr && cr.ColumnType == ColumnType.Regular && cr.MultiPartIdentifier?.Count == 1)
                v = cr.MultiPartIdentifier.Identifiers[0].Value; // bare word or "quoted" text as a string
            else if (p.ParameterValue is ColumnReferenceExpression cr2 && cr2.ColumnType == ColumnType.Regular) v = string.Join(".", cr2.MultiPartIdentifier.Identifiers.Select(i => i.Value));
            else if (p.ParameterValue is IdentifierLiteral il) v = il.Value;
            else if (p.ParameterValue is StringLiteral sl2) v = sl2.Value;
            else v = Eval(p.ParameterValue, scope);
            args.Add(new ProcArg { Name = p.Variable?.Name, Value = v, Output = p.IsOutput });
        }
        var (ret, outs) = CallProcedure(name, args);
        for (int i = 0; i < pr.Parameters.Count; i++)
        {
            var p = pr.Parameters[i];
            if (p.IsOutput && p.ParameterValue is VariableReference vr)
            {
                string key = args[i].BoundTo ?? p.Variable?.Name;
                if (key != null && outs.TryGetValue(key, out var ov)) Assign(scope, vr.Name, ov);
            }
        }
        if (spec.Variable != null) Assign(scope, spec.Variable.Name, (long)ret);
    }

    public (int ret, Dictionary<string, object> outs) CallProcedure(string name, List<ProcArg> args)
    {
        var outs = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        string proc = ProcName(name);
        switch (proc.ToLowerInvariant())
        {
            case "sp_executesql":
                {
                    string stmt = Convert.ToString(args.Count > 0 ? args[0].Value : "", CultureInfo.InvariantCulture);
                    var scope = new Scope();
                    var declared = new Dictionary<string, (ColType t, string decl, bool output)>(StringComparer.OrdinalIgnoreCase);
                    if (args.Count > 1 && args[1].Value is string decl && decl.Trim().Length > 0)
                    {
                        var tokens = Parse("DECLARE " + System.Text.RegularExpressions.Regex.Replace(decl, @"\b(OUTPUT|OUT)\b", "", System.Text.RegularExpressions.RegexOptions.IgnoreCase));
                        foreach (var d in tokens.Batches.SelectMany(b => b.Statements).OfType<DeclareVariableStatement>().SelectMany(x => x.Declarations))
                        {
                            declared[d.VariableName.Value] = (TypeOf(d.DataType), DeclText(d.DataType), false);
                            scope.Vars[d.VariableName.Value] = new Var { Type = TypeOf(d.DataType) };
                        }
                    }
                    int pos = 0;
                    var order = declared.Keys.ToList();
                    foreach (var a in args.Skip(2))
                    {
                        string n = a.Name ?? (pos < order.Count ? order[pos] : null);
                        pos++;
                        if (n == null) continue;
                        if (!n.StartsWith("@")) n = "@" + n;
                        var t = declared.TryGetValue(n, out var dt) ? dt.t : a.Type ?? ColType.NVarChar;
                        scope.Vars[n] = new Var { Type = t, Value = a.Value == null ? null : Functions.ConvertValue(t, a.Value, -1, t.Declaration()) };
                    }
                    RunText(stmt, scope);
                    foreach (var a in args.Skip(2).Where(a => a.Output && a.Name != null))
                        outs[a.Name] = scope.Vars.TryGetValue(a.Name.StartsWith("@") ? a.Name : "@" + a.Name, out var v) ? v.Value : null;
                    return (0, outs);
                }
            case "sp_addrolemember": case "sp_droprolemember": case "sp_changedbowner": case "sp_configure": case "sp_grantdbaccess": case "sp_defaultdb":
                return (0, outs);
            case "sp_msforeachtable":
                {
                    string cmd = Convert.ToString(args.FirstOrDefault()?.Value, CultureInfo.InvariantCulture) ?? "";
                    foreach (var t in Db().UserTables()) RunText(cmd.Replace("?", "[dbo]." + Translator.Quote(t)), new Scope());
                    return (0, outs);
                }
        }
        var db = Db();
        string text = db.ProcText(proc) ?? throw new SqlError(2812, $"Could not find stored procedure '{proc}'.");
        var script = Parse(text);
        var body = script.Batches.SelectMany(b => b.Statements).OfType<ProcedureStatementBody>().FirstOrDefault()
            ?? throw new SqlError(2812, $"Could not find stored procedure '{proc}'.");
        if (++depth > 32) throw new SqlError(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).");
        try
        {
            var scope = new Scope();
            var used = new HashSet<ProcArg>();
            for (int i = 0; i < body.Parameters.Count; i++)
            {
                var p = body.Parameters[i];
                string pn = p.VariableName.Value;
                var t = TypeOf(p.DataType);
                var arg = args.FirstOrDefault(a => a.Name != null && (a.Name.Equals(pn, StringComparison.OrdinalIgnoreCase) || ("@" + a.Name).Equals(pn, StringComparison.OrdinalIgnoreCase)));
                if (arg == null && i < args.Count && args[i].Name == null) arg = args[i];
                object v;
                if (arg != null) { v = arg.Value; used.Add(arg); arg.BoundTo = pn; }
                else if (p.Value != null) v = Eval(p.Value, new Scope());
                else if (p.Modifier == ParameterModifier.Output) v = null;
                else throw new SqlError(201, $"Procedure or function '{proc}' expects parameter '{pn}', which was not supplied.");
                scope.Vars[pn] = new Var { Type = t, Value = v == null ? null : Functions.ConvertValue(t, Functions.ToStorage(v), -1, DeclText(p.DataType)) };
            }
            var extra = args.FirstOrDefault(a => !used.Contains(a) && a.Name != null);
            if (extra != null) throw new SqlError(8145, $"{extra.Name} is not a parameter for procedure {proc}.");
            string savedDb = s.CurrentDb;
            returnValue = null;
            RunList(body.StatementList?.Statements ?? new List<TSqlStatement>(), scope);
            if (!s.CurrentDb.Equals(savedDb, StringComparison.OrdinalIgnoreCase)) s.CurrentDb = savedDb;
            foreach (var p in body.Parameters.Where(p => p.Modifier == ParameterModifier.Output))
                outs[p.VariableName.Value] = scope.Vars[p.VariableName.Value].Value;
            int ret = returnValue ?? 0;
            returnValue = null;
            return (ret, outs);
        }
        finally { depth--; }
    }

    /// <summary>An RPC request: sp_executesql or a stored procedure by name, answered with RETURNSTATUS, RETURNVALUEs and DONEPROC.</summary>
    public void RunRpc(string name, List<RpcParam> ps)
    {
        int ret = 0;
        var outs = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        bool failed = false;
        try
        {
            var args = ps.Select(p => new ProcArg { Name = string.IsNullOrEmpty(p.Name) ? null : p.Name, Value = Functions.ToStorage(p.Value), Type = p.Type, Output = p.Output }).ToList();
            if (ProcName(name).Equals("sp_executesql", StringComparison.OrdinalIgnoreCase))
            {
                // the statement and the declarations travel unnamed or as @stmt/@params
                for (int i = 0; i < Math.Min(2, args.Count); i++) args[i].Name = null;
            }
            (ret, outs) = CallProcedure(name, args);
        }
        catch (SqlError e) { Error(e); failed = true; }
        catch (Exception e) when (e is not IOException)
        {
            Console.Error.WriteLine($"[{s.Id}] {e}");
            Error(new SqlError(50000, "The SQL Server stand-in could not run this procedure: " + e.Message));
            failed = true;
        }
        tw.ReturnStatus(ret);
        if (!failed)
        {
            for (int i = 0; i < ps.Count; i++)
            {
                var p = ps[i];
                if (!p.Output) continue;
                object v = null;
                if (p.Name != null && (outs.TryGetValue(p.Name, out v) || outs.TryGetValue("@" + p.Name, out v))) { }
                tw.ReturnValue((ushort)i, p.Name, p.Type, Functions.ToClr(p.Type, v));
            }
        }
        tw.Done(0xFE, (ushort)(TokenWriter.DoneMore | (failed ? TokenWriter.DoneError : 0)), 0, 0);
    }
}
