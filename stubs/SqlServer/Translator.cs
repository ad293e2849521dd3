// SQL Server stand-in: rewrites a parsed T-SQL fragment into SQLite SQL by splicing its tokens.
using System.Text;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

sealed class Translator : TSqlFragmentVisitor
{
    readonly Session s;
    IList<TSqlParserToken> tok;
    readonly Dictionary<int, List<(int last, Func<string> f)>> edits = new();
    readonly Dictionary<int, List<(int ownerFirst, Func<string> text)>> suffixes = new();
    public readonly HashSet<string> Catalogs = new(StringComparer.OrdinalIgnoreCase);
    public readonly HashSet<string> Tables = new(StringComparer.OrdinalIgnoreCase);

    readonly HashSet<Func<string>> active = new();

    public Translator(Session s) { this.s = s; }

    /// <summary>The declared type of a column of a table in the session's database, or null.</summary>
    public ColType ColumnType(string table, string column)
    {
        if (table == null || table.StartsWith("#") || table.StartsWith("@")) return null;
        var db = s.Server.Open(s.CurrentDb);
        return db?.ColumnType(table, column);
    }

    /// <summary>Values stored into typed columns go through CONVERT, as SQL Server converts them (e.g. '1/31/2021' into datetime).</summary>
    void StoreAs(string table, string column, ScalarExpression value)
    {
        if (value == null || value is NullLiteral || column == null) return;
        var t = ColumnType(table, column);
        if (t == null || t.Name == "nvarchar" || t.Name == "varbinary" || t.Name == "uniqueidentifier") return;
        if (value is IntegerLiteral && t.Name != "datetime") return;
        string decl = t.Declaration();
        Edit(value, () => $"tsql_convert({Literal(decl)}, {R(value)})");
    }

    public override void Visit(UpdateSpecification node)
    {
        foreach (var c in node.SetClauses.OfType<AssignmentSetClause>())
            if (c.Column?.MultiPartIdentifier?.Count > 1)
            {
                var col = c.Column;
                Edit(col, () => Quote(col.MultiPartIdentifier.Identifiers.Last().Value));
            }
        if (node.Target is not NamedTableReference nt) return;
        foreach (var c in node.SetClauses.OfType<AssignmentSetClause>())
            if (c.Column?.MultiPartIdentifier != null && c.AssignmentKind == AssignmentKind.Equals)
                StoreAs(nt.SchemaObject.BaseIdentifier.Value, c.Column.MultiPartIdentifier.Identifiers.Last().Value, c.NewValue);
    }

    public static readonly HashSet<string> OldCatalog = new(StringComparer.OrdinalIgnoreCase)
        { "sysdatabases", "sysprocesses", "sysobjects", "syscolumns", "syslogins", "sysusers" };

    /// <summary>Translates a whole fragment (statement, expression or predicate).</summary>
    public string Translate(TSqlFragment f)
    {
        if (f == null) return "";
        tok ??= f.ScriptTokenStream;
        f.Accept(this);
        return R(f);
    }

    public string R(TSqlFragment f) => f == null || f.FirstTokenIndex < 0 ? "" : Render(f.FirstTokenIndex, f.LastTokenIndex);

    string Render(int first, int last)
    {
        var sb = new StringBuilder();
        int i = first;
        while (i <= last)
        {
            int end = i;
            if (edits.TryGetValue(i, out var list))
            {
                (int last, Func<string> f) best = (-1, null);
                foreach (var e in list) if (e.last <= last && e.last > best.last && !active.Contains(e.f)) best = e;
                if (best.f != null)
                {
                    active.Add(best.f);
                    try { sb.Append(best.f()); }
                    finally { active.Remove(best.f); }
                    end = best.last;
                }
                else sb.Append(TokText(i));
            }
            else sb.Append(TokText(i));
            if (suffixes.TryGetValue(end, out var sfx))
                foreach (var x in sfx) if (x.ownerFirst >= first) sb.Append(x.text());
            i = end + 1;
        }
        return sb.ToString();
    }

    string TokText(int i)
    {
        var t = tok[i];
        if (t.TokenType == TSqlTokenType.SingleLineComment) return " ";
        return t.Text;
    }

    void Edit(TSqlFragment f, Func<string> fn)
    {
        if (f == null || f.FirstTokenIndex < 0) return;
        if (!edits.TryGetValue(f.FirstTokenIndex, out var l)) edits[f.FirstTokenIndex] = l = new();
        l.Add((f.LastTokenIndex, fn));
    }

    void Suffix(TSqlFragment owner, Func<string> text)
    {
        if (!suffixes.TryGetValue(owner.LastTokenIndex, out var l)) suffixes[owner.LastTokenIndex] = l = new();
        l.Add((owner.FirstTokenIndex, text));
    }

    public static string Quote(string name) => "[" + name.Replace("]", "]]") + "]";
    public static string Literal(string v) => v == null ? "NULL" : "'" + v.Replace("'", "''") + "'";

    public string TempName(string baseName) => baseName + "_" + s.Id;

    /// <summary>The SQLite name of a table: schema and database dropped, catalog views and temp tables mapped.</summary>
    public string TableName(SchemaObjectName n)
    {
        string b = n.BaseIdentifier?.Value ?? "";
        string schema = string.IsNullOrEmpty(n.SchemaIdentifier?.Value) ? null : n.SchemaIdentifier.Value;
        if (schema != null && (schema.Equals("sys", StringComparison.OrdinalIgnoreCase) || schema.Equals("INFORMATION_SCHEMA", StringComparison.OrdinalIgnoreCase)))
        {
            string key = (schema.Equals("sys", StringComparison.OrdinalIgnoreCase) ? "sys_" : "is_") + b.ToLowerInvariant();
            Catalogs.Add(key);
            return "temp." + Quote(key);
        }
        if (OldCatalog.Contains(b) && (schema == null || schema.Equals("dbo", StringComparison.OrdinalIgnoreCase)))
        {
            string key = b.ToLowerInvariant();
            Catalogs.Add(key);
            return "temp." + Quote(key);
        }
        if (b.StartsWith("#")) return "temp." + Quote(TempName(b));
        Tables.Add(b);
        return Quote(b);
    }

    public override void Visit(SchemaObjectName node)
    {
        Edit(node, () => TableName(node));
    }

    public override void Visit(NamedTableReference node)
    {
        fromTables.Add(node.SchemaObject.BaseIdentifier.Value);
        if (node.TableHints.Count > 0)
            Edit(node, () => R(node.SchemaObject) + (node.Alias != null ? " AS " + R(node.Alias) : ""));
    }

    public override void Visit(VariableTableReference node)
    {
        Edit(node, () => "temp." + Quote(TempName(node.Variable.Name.ToLowerInvariant())) + (node.Alias != null ? " AS " + R(node.Alias) : ""));
    }

    public override void Visit(QuerySpecification node)
    {
        if (node.TopRowFilter != null)
        {
            var top = node.TopRowFilter;
            Edit(top, () => " ");
            if (!top.Percent) Suffix(node, () => " LIMIT " + R(top.Expression));
        }
    }

    public override void Visit(TopRowFilter node)
    {
        Edit(node, () => " ");
    }

    public override void Visit(FunctionCall node)
    {
        string name = node.FunctionName.Value.ToUpperInvariant();
        string Args(int from = 0) => string.Join(", ", node.Parameters.Skip(from).Select(R));
        string Part() => Literal(node.Parameters.Count > 0 ? R(node.Parameters[0]).Trim() : "");
        switch (name)
        {
            case "ISNULL": Edit(node, () => "ifnull(" + Args() + ")"); break;
            case "LEFT": Edit(node, () => "tsql_left(" + Args() + ")"); break;
            case "RIGHT": Edit(node, () => "tsql_right(" + Args() + ")"); break;
            case "DATEADD": Edit(node, () => "tsql_dateadd(" + Part() + ", " + Args(1) + ")"); break;
            case "DATEDIFF": case "DATEDIFF_BIG": Edit(node, () => "tsql_datediff(" + Part() + ", " + Args(1) + ")"); break;
            case "DATEPART": Edit(node, () => "tsql_datepart(" + Part() + ", " + Args(1) + ")"); break;
            case "DATENAME": Edit(node, () => "tsql_datename(" + Part() + ", " + Args(1) + ")"); break;
            case "SCOPE_IDENTITY": Edit(node, () => IdentityLiteral()); break;
            case "IDENT_CURRENT": Edit(node, () => "(SELECT seq FROM sqlite_sequence WHERE name = " + Args() + ")"); break;
            case "COUNT_BIG": Edit(node, () => "count(" + (node.UniqueRowFilter == UniqueRowFilter.Distinct ? "DISTINCT " : "") + Args() + ")"); break;
            case "SUBSTRING": Edit(node, () => "substr(" + Args() + ")"); break;
            case "USER_NAME": case "SUSER_NAME": Edit(node, () => Literal(s.User)); break;
            case "NCHAR": Edit(node, () => "char(" + Args() + ")"); break;
            default:
                if (node.CallTarget != null) Edit(node, () => node.FunctionName.Value + "(" + Args() + ")");
                break;
        }
    }

    public override void Visit(LeftFunctionCall node) => Edit(node, () => "tsql_left(" + string.Join(", ", node.Parameters.Select(R)) + ")");
    public override void Visit(RightFunctionCall node) => Edit(node, () => "tsql_right(" + string.Join(", ", node.Parameters.Select(R)) + ")");

    string IdentityLiteral() => s.LastIdentity == null ? "NULL" : Convert.ToString(s.LastIdentity, System.Globalization.CultureInfo.InvariantCulture);

    static string TypeText(DataTypeReference t) => t is SqlDataTypeReference sd ? DeclText(sd) : t.Name.BaseIdentifier.Value;

    public override void ExplicitVisit(SqlDataTypeReference node) { }
    public override void ExplicitVisit(UserDataTypeReference node) { }

    public override void Visit(CastCall node) => Edit(node, () => $"tsql_convert({Literal(TypeText(node.DataType))}, {R(node.Parameter)})");
    public override void Visit(TryCastCall node) => Edit(node, () => $"tsql_try_convert({Literal(TypeText(node.DataType))}, {R(node.Parameter)})");
    public override void Visit(ConvertCall node) => Edit(node, () => $"tsql_convert({Literal(TypeText(node.DataType))}, {R(node.Parameter)}" + (node.Style != null ? ", " + R(node.Style) : "") + ")");
    public override void Visit(TryConvertCall node) => Edit(node, () => $"tsql_try_convert({Literal(TypeText(node.DataType))}, {R(node.Parameter)}" + (node.Style != null ? ", " + R(node.Style) : "") + ")");

    public override void Visit(IIfCall node) => Edit(node, () => $"(CASE WHEN {R(node.Predicate)} THEN {R(node.ThenExpression)} ELSE {R(node.ElseExpression)} END)");

    public override void Visit(BinaryExpression node)
    {
        if (node.BinaryExpressionType == BinaryExpressionType.Add)
            Edit(node, () => $"tsql_add({R(node.FirstExpression)}, {R(node.SecondExpression)})");
    }

    public override void Visit(GlobalVariableExpression node)
    {
        string n = node.Name.ToUpperInvariant();
        Edit(node, () => n switch
        {
            "@@IDENTITY" => IdentityLiteral(),
            "@@ROWCOUNT" => s.RowCount.ToString(),
            "@@DATEFIRST" => "7",
            "@@SPID" => s.Id.ToString(),
            "@@ERROR" => "0",
            "@@TRANCOUNT" => s.TxDb != null ? "1" : "0",
            "@@SERVERNAME" => "'STANDIN'",
            "@@VERSION" => "'Microsoft SQL Server 2016 (SP2) - 13.0.5000.0 (stand-in on SQLite)'",
            _ => "NULL",
        });
    }

    public override void Visit(ParameterlessCall node)
    {
        Edit(node, () => node.ParameterlessCallType == ParameterlessCallType.CurrentTimestamp ? "GETDATE()" : Literal(s.User));
    }

    public override void Visit(VariableReference node)
    {
        Edit(node, () => node.Name.ToLowerInvariant());
    }

    public override void Visit(StringLiteral node)
    {
        if (node.IsNational || node.FirstTokenIndex >= 0 && tok[node.FirstTokenIndex].TokenType == TSqlTokenType.AsciiStringOrQuotedIdentifier)
            Edit(node, () => Literal(node.Value));
    }

    public override void Visit(BinaryLiteral node)
    {
        Edit(node, () =>
        {
            var v = node.Value.StartsWith("0x", StringComparison.OrdinalIgnoreCase) ? node.Value.Substring(2) : node.Value;
            if (v.Length % 2 == 1) v = "0" + v;
            return "X'" + v + "'";
        });
    }

    readonly Dictionary<string, bool> dateColumns = new(StringComparer.OrdinalIgnoreCase);
    readonly HashSet<string> fromTables = new(StringComparer.OrdinalIgnoreCase);

    /// <summary>Whether a column of a table that the statement reads is declared as a date/time type.</summary>
    bool IsDateColumn(ColumnReferenceExpression cr)
    {
        if (cr.MultiPartIdentifier == null) return false;
        string col = cr.MultiPartIdentifier.Identifiers.Last().Value;
        if (dateColumns.TryGetValue(col, out var known)) return known;
        bool r = fromTables.Any(t => ColumnType(t, col)?.Name == "datetime");
        dateColumns[col] = r;
        return r;
    }

    /// <summary>A value compared with a datetime column is converted to datetime, as SQL Server does (e.g. '1/31/2020' or a string parameter).</summary>
    void DateOperand(ScalarExpression col, ScalarExpression other)
    {
        if (other == null || other is NullLiteral || other is ColumnReferenceExpression || other is IntegerLiteral) return;
        var cr = col as ColumnReferenceExpression;
        if (cr == null && !(other is StringLiteral)) return;
        Edit(other, () =>
        {
            if (cr != null && IsDateColumn(cr) && (other is StringLiteral || other is VariableReference))
                return $"tsql_convert('datetime', {R(other)})";
            if (other is StringLiteral sl && Functions.LooksLikeDate(sl.Value) && !Functions.IsCanonicalDate(sl.Value) && Functions.ParseDate(sl.Value) is DateTime d)
                return Literal(Functions.DateToStorage(d));
            return R(other);
        });
    }

    public override void Visit(BooleanComparisonExpression node)
    {
        DateOperand(node.FirstExpression, node.SecondExpression);
        DateOperand(node.SecondExpression, node.FirstExpression);
    }

    public override void Visit(BooleanTernaryExpression node)
    {
        DateOperand(node.FirstExpression, node.SecondExpression);
        DateOperand(node.FirstExpression, node.ThirdExpression);
    }

    public override void Visit(SelectScalarExpression node)
    {
        if (node.ColumnName != null && node.ColumnName.FirstTokenIndex >= 0 && node.ColumnName.FirstTokenIndex < node.Expression.FirstTokenIndex)
            Edit(node, () => R(node.Expression) + " AS " + R(node.ColumnName));
    }

    public override void Visit(SelectSetVariable node)
    {
        Edit(node, () => R(node.Expression));
    }

    public override void Visit(ColumnReferenceExpression node)
    {
        var ids = node.MultiPartIdentifier?.Identifiers;
        if (ids != null && ids.Count >= 3)
            Edit(node, () => string.Join(".", ids.Skip(ids.Count - 2).Select(i => Quote(i.Value))));
    }

    int NextToken(int i)
    {
        i++;
        while (i < tok.Count && (tok[i].TokenType == TSqlTokenType.WhiteSpace || tok[i].TokenType == TSqlTokenType.MultilineComment || tok[i].TokenType == TSqlTokenType.SingleLineComment)) i++;
        return i;
    }

    public override void Visit(DeleteSpecification node)
    {
        int next = NextToken(node.FirstTokenIndex);
        if (next < tok.Count && tok[next].TokenType != TSqlTokenType.From && node.Target != null)
            Edit(node.Target, () => "FROM " + R(node.Target));
    }

    public override void Visit(InsertSpecification node)
    {
        if (node.InsertSource is ValuesInsertSource vis && node.Columns.Count > 0 && node.Target is NamedTableReference nt)
            foreach (var row in vis.RowValues)
                for (int i = 0; i < row.ColumnValues.Count && i < node.Columns.Count; i++)
                    StoreAs(nt.SchemaObject.BaseIdentifier.Value, node.Columns[i].MultiPartIdentifier.Identifiers.Last().Value, row.ColumnValues[i]);
        int next = NextToken(node.FirstTokenIndex);
        if (next < tok.Count && tok[next].TokenType != TSqlTokenType.Into && node.Target != null)
            Edit(node.Target, () => "INTO " + R(node.Target));
    }

    // ---------------- result column type hints ----------------

    public Scope Vars; // the variables in reach, for the types of variables selected

    public ColType Hint(ScalarExpression e)
    {
        switch (e)
        {
            case VariableReference vr when Vars != null && Vars.Vars.TryGetValue(vr.Name, out var v): return v.Type;
            case ColumnReferenceExpression cr when cr.MultiPartIdentifier != null:
                {
                    string col = cr.MultiPartIdentifier.Identifiers.Last().Value;
                    foreach (var t in Tables) { var ct = ColumnType(t, col); if (ct != null) return ct; }
                    return null;
                }
            case BinaryExpression be:
                {
                    var a = Hint(be.FirstExpression); var b = Hint(be.SecondExpression);
                    if (a?.Name == "nvarchar" || b?.Name == "nvarchar") return ColType.Of("nvarchar", 4000);
                    return a ?? b;
                }
            case CoalesceExpression ce: return ce.Expressions.Select(Hint).FirstOrDefault(x => x != null);
            case NullIfExpression ni: return Hint(ni.FirstExpression);
            case CastCall c: return ColType.FromDecl(TypeText(c.DataType));
            case ConvertCall c: return ColType.FromDecl(TypeText(c.DataType));
            case TryCastCall c: return ColType.FromDecl(TypeText(c.DataType));
            case TryConvertCall c: return ColType.FromDecl(TypeText(c.DataType));
            case ParenthesisExpression p: return Hint(p.Expression);
            case GlobalVariableExpression g:
                return g.Name.ToUpperInvariant() switch { "@@IDENTITY" => ColType.Of("decimal", 0, 38, 0), "@@VERSION" or "@@SERVERNAME" => ColType.NVarChar, _ => ColType.Int };
            case IntegerLiteral: return ColType.Int;
            case NumericLiteral n:
                {
                    var parts = n.Value.Split('.');
                    int scale = parts.Length > 1 ? parts[1].Length : 0;
                    return ColType.Of("decimal", 0, (byte)Math.Min(38, Math.Max(parts[0].Length + scale, 1)), (byte)scale);
                }
            case StringLiteral sl: return ColType.Of("nvarchar", Math.Max(1, Math.Min(4000, sl.Value.Length)));
            case ParameterlessCall pc: return pc.ParameterlessCallType == ParameterlessCallType.CurrentTimestamp ? ColType.DateTime : ColType.NVarChar;
            case SearchedCaseExpression sce: return sce.WhenClauses.Count > 0 ? Hint(sce.WhenClauses[0].ThenExpression) : null;
            case SimpleCaseExpression sic: return sic.WhenClauses.Count > 0 ? Hint(sic.WhenClauses[0].ThenExpression) : null;
            case FunctionCall f:
                switch (f.FunctionName.Value.ToUpperInvariant())
                {
                    case "ISNULL": case "MAX": case "MIN": case "SUM": return f.Parameters.Count > 0 ? Hint(f.Parameters[0]) : null;
                    case "GETDATE": case "GETUTCDATE": case "SYSDATETIME": case "DATEADD": return ColType.DateTime;
                    case "COUNT": case "LEN": case "CHARINDEX": case "DATEDIFF": case "DATEPART": case "YEAR": case "MONTH": case "DAY":
                    case "DATALENGTH": case "DB_ID": case "OBJECT_ID": case "ISDATE": case "ISNUMERIC": case "ASCII": return ColType.Int;
                    case "COUNT_BIG": return ColType.BigInt;
                    case "SCOPE_IDENTITY": case "IDENT_CURRENT": return ColType.Of("decimal", 0, 38, 0);
                    case "NEWID": case "KEY_GUID": return ColType.Guid;
                    case "ENCRYPTBYKEY": case "DECRYPTBYKEY": return ColType.VarBinary;
                    case "DATENAME": case "LEFT": case "RIGHT": case "SUBSTRING": case "REPLACE": case "UPPER": case "LOWER": case "LTRIM": case "RTRIM":
                    case "STR": case "SPACE": case "REPLICATE": case "DB_NAME": case "STUFF": case "SUSER_SNAME": return ColType.NVarChar;
                }
                return null;
        }
        return null;
    }

    public static string DeclText(SqlDataTypeReference t)
    {
        string n = t.Name.BaseIdentifier.Value;
        if (t.Parameters.Count == 0) return n;
        return n + "(" + string.Join(",", t.Parameters.Select(p => p is MaxLiteral ? "max" : p.Value)) + ")";
    }
}
