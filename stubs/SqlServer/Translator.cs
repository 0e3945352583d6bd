// Stand-in for Microsoft SQL Server: translates ScriptDom T-SQL expressions and queries into SQLite SQL, inferring T-SQL result types.
using System.Globalization;
using System.Text;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public sealed class OutCol { public string Name; public TT Type; public OutCol(string n, TT t) { Name = n; Type = t; } }

public sealed class Src
{
    public string Alias; public List<OutCol> Cols; // null Cols: columns not known
    public string Table;                            // base table name (for UPDATE/DELETE targets)
}

public sealed class Scope
{
    public Scope Parent; public List<Src> Srcs = new();
    public int From; // Srcs before this index are out of sight (an ON clause sees only the tables of its own join)
    public Scope(Scope parent) { Parent = parent; }
    /// T-SQL binding of an unqualified column: the innermost scope whose tables in sight hold it; two tables there holding it is error 209.
    /// null: not found, or a table there has unknown columns (left to SQLite).
    public (Src src, Scope at)? Bind(string col)
    {
        for (var s = this; s != null; s = s.Parent)
        {
            var seen = s.Srcs.Skip(s.From).ToList();
            var hits = seen.Where(x => x.Cols != null && x.Cols.Any(c => string.Equals(c.Name, col, StringComparison.OrdinalIgnoreCase))).ToList();
            if (hits.Count > 1) throw new SqlError(209, $"Ambiguous column name '{col}'.", abort: true);
            if (hits.Count == 1) return (hits[0], s);
            if (seen.Any(x => x.Cols == null)) return null;
        }
        return null;
    }
    public TT Lookup(IList<Identifier> ids)
    {
        string col = ids[^1].Value;
        string qual = ids.Count >= 2 ? ids[^2].Value : null;
        for (var s = this; s != null; s = s.Parent)
            foreach (var src in s.Srcs)
            {
                if (qual != null && !string.Equals(src.Alias, qual, StringComparison.OrdinalIgnoreCase)) continue;
                if (src.Cols == null) continue;
                var c = src.Cols.FirstOrDefault(x => string.Equals(x.Name, col, StringComparison.OrdinalIgnoreCase));
                if (c != null) return c.Type;
            }
        return TT.Unknown;
    }
}

public sealed partial class Translator
{
    readonly Session S; readonly Frame F;
    public readonly HashSet<string> Vars = new(StringComparer.OrdinalIgnoreCase);
    public Dictionary<string, string> Inline; // inline function parameters: @name -> SQL
    public Translator(Session s, Frame f) { S = s; F = f; }

    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    public static string Q(string id) => "\"" + id.Replace("\"", "\"\"") + "\"";
    public static string Lit(string s) => s == null ? "NULL" : "'" + s.Replace("'", "''") + "'";

    // ---------------- expressions ----------------
    public string E(ScalarExpression e, Scope sc, out TT t)
    {
        switch (e)
        {
            case IntegerLiteral il:
                { t = long.TryParse(il.Value, out var v) && v is >= int.MinValue and <= int.MaxValue ? TT.Int : TT.Dec(19, 0); return il.Value; }
            case NumericLiteral nl:
                {
                    var s = nl.Value; int dot = s.IndexOf('.'); int sc2 = dot < 0 ? 0 : s.Length - dot - 1; int p = s.Replace(".", "").TrimStart('0').Length;
                    t = TT.Dec(Math.Max(p, Math.Max(sc2, 1)), sc2); return s.StartsWith('.') ? "0" + s : s.EndsWith('.') ? s + "0" : s;
                }
            case RealLiteral rl: t = TT.Float; return rl.Value;
            case MoneyLiteral ml: t = TT.Money; return ml.Value.TrimStart('$', '£', '€');
            case StringLiteral sl: t = sl.IsNational ? TT.NVar(Math.Max(sl.Value.Length, 1)) : TT.VarC(Math.Max(sl.Value.Length, 1)); return Lit(sl.Value);
            case NullLiteral: t = TT.Null; return "NULL";
            case BinaryLiteral bl: t = new TT(K.VarBinary) { Len = -1, IsMax = true }; { var h = bl.Value.Substring(2); if (h.Length % 2 == 1) h = "0" + h; return "X'" + h + "'"; }
            case DefaultLiteral: t = TT.Null; return "DEFAULT";
            case VariableReference vr: return Var(vr.Name, out t);
            case GlobalVariableExpression gv: return Global(gv.Name, out t);
            case ColumnReferenceExpression cr: return Col(cr, sc, out t);
            case ParenthesisExpression pe: return "(" + E(pe.Expression, sc, out t) + ")";
            case UnaryExpression ue:
                {
                    var x = E(ue.Expression, sc, out t);
                    return ue.UnaryExpressionType switch { UnaryExpressionType.Negative => "(-" + x + ")", UnaryExpressionType.BitwiseNot => "(~" + x + ")", _ => x };
                }
            case BinaryExpression be: return Binary(be, sc, out t);
            case FunctionCall fc: return Func(fc, sc, out t);
            case CastCall cc: { var x = E(cc.Parameter, sc, out var xt0); t = TT.From(cc.DataType); return CvSql(t, x, xt0, "-1"); }
            case TryCastCall tc: { var x = E(tc.Parameter, sc, out _); t = TT.From(tc.DataType); return $"t_trycv({Lit(t.ToString())},{x})"; }
            case ConvertCall cv:
                {
                    var x = E(cv.Parameter, sc, out var xt); t = TT.From(cv.DataType);
                    if (t.IsString && !t.IsMax && cv.DataType is SqlDataTypeReference sd && sd.Parameters.Count == 0) t.Len = 30;
                    string style = cv.Style != null ? E(cv.Style, sc, out _) : "-1";
                    return CvSql(t, x, xt, style);
                }
            case TryConvertCall tcv:
                {
                    var x = E(tcv.Parameter, sc, out _); t = TT.From(tcv.DataType);
                    string style = tcv.Style != null ? E(tcv.Style, sc, out _) : "-1";
                    return $"t_trycv({Lit(t.ToString())},{x},{style})";
                }
            case SearchedCaseExpression sce:
                {
                    var sb = new StringBuilder("CASE"); var ts = new List<TT>();
                    foreach (var w in sce.WhenClauses) { sb.Append(" WHEN ").Append(B(w.WhenExpression, sc)).Append(" THEN ").Append(E(w.ThenExpression, sc, out var tt)); ts.Add(tt); }
                    if (sce.ElseExpression != null) { sb.Append(" ELSE ").Append(E(sce.ElseExpression, sc, out var et)); ts.Add(et); }
                    t = TT.Union(ts); return sb.Append(" END").ToString();
                }
            case SimpleCaseExpression sce:
                {
                    var inp = E(sce.InputExpression, sc, out var it);
                    var sb = new StringBuilder("CASE ").Append(inp); var ts = new List<TT>();
                    foreach (var w in sce.WhenClauses)
                    {
                        var wv = E(w.WhenExpression, sc, out var wt);
                        sb.Append(" WHEN ").Append(CmpCoerce(wv, wt, it)).Append(" THEN ").Append(E(w.ThenExpression, sc, out var tt)); ts.Add(tt);
                    }
                    if (sce.ElseExpression != null) { sb.Append(" ELSE ").Append(E(sce.ElseExpression, sc, out var et)); ts.Add(et); }
                    t = TT.Union(ts); return sb.Append(" END").ToString();
                }
            case CoalesceExpression ce:
                {
                    var ts = new List<TT>(); var parts = ce.Expressions.Select(x => { var s = E(x, sc, out var tt); ts.Add(tt); return s; }).ToList();
                    t = TT.Union(ts); return parts.Count == 1 ? parts[0] : "coalesce(" + string.Join(",", parts) + ")";
                }
            case NullIfExpression ni: { var a = E(ni.FirstExpression, sc, out t); var b = E(ni.SecondExpression, sc, out _); return $"nullif({a},{b})"; }
            case IIfCall ii: { var c = B(ii.Predicate, sc); var a = E(ii.ThenExpression, sc, out var ta); var b = E(ii.ElseExpression, sc, out var tb); t = TT.Union(new[] { ta, tb }); return $"(CASE WHEN {c} THEN {a} ELSE {b} END)"; }
            case LeftFunctionCall lf: { var a = lf.Parameters.Select(x => E(x, sc, out _)).ToList(); E(lf.Parameters[0], sc, out var at); t = StrRes(at); return $"t_left({string.Join(",", a)})"; }
            case RightFunctionCall rf: { var a = rf.Parameters.Select(x => E(x, sc, out _)).ToList(); E(rf.Parameters[0], sc, out var at); t = StrRes(at); return $"t_right({string.Join(",", a)})"; }
            case ScalarSubquery ss:
                {
                    var q = Query(ss.QueryExpression, sc, out var cols, false);
                    t = cols.Count > 0 ? cols[0].Type : TT.Unknown; return "(" + q + ")";
                }
            case ParameterlessCall pc:
                switch (pc.ParameterlessCallType)
                {
                    case ParameterlessCallType.CurrentTimestamp: t = TT.DateTime; return "t_getdate()";
                    // Every other parameterless call, such as CURRENT_USER, SESSION_USER,
                    // SYSTEM_USER or USER, gives the fixed text 'dbo' here, whereas SQL Server
                    // returns the name of the current database user or login, which need not be
                    // dbo.
                    default: t = TT.NVar(128); return "'dbo'";
                }
            default: throw new SqlError(102, $"Incorrect syntax near '{Text(e)}' (not supported by the stand-in: {e.GetType().Name}).");
        }
    }

    /// CAST/CONVERT: the source type matters where the text form depends on it (dates, decimal scale, money).
    static string CvSql(TT t, string x, TT src, string style)
    {
        if (t.IsString && (src.IsDate || src.K is K.Decimal or K.Money or K.SmallMoney))
            return $"t_cv2({Lit(t.ToString())},{x},{style},{Lit(src.ToString())})";
        return style == "-1" ? $"t_cv({Lit(t.ToString())},{x})" : $"t_cv({Lit(t.ToString())},{x},{style})";
    }

    public static string Text(TSqlFragment f)
    {
        if (f?.ScriptTokenStream == null) return "";
        var sb = new StringBuilder();
        for (int i = f.FirstTokenIndex; i <= f.LastTokenIndex && i >= 0; i++) sb.Append(f.ScriptTokenStream[i].Text);
        var s = sb.ToString(); return s.Length > 60 ? s[..60] : s;
    }

    static TT StrRes(TT at) => at.IsString ? (at.IsUnicode ? TT.NVar(at.IsMax ? -1 : at.Len) : TT.VarC(at.IsMax ? -1 : at.Len)) : TT.VarC(30);

    string Var(string name, out TT t)
    {
        if (Inline != null && Inline.TryGetValue(name, out var sql)) { t = TT.Unknown; return sql; }
        var v = F.Find(name);
        if (v == null) throw new SqlError(137, $"Must declare the scalar variable \"{name}\".", 15);
        t = v.Type; Vars.Add(name);
        if (v.Table != null) return Q(v.Table);
        return ParamName(name);
    }
    public static string ParamName(string name) => "@" + name.TrimStart('@').ToLowerInvariant();

    string Global(string name, out TT t)
    {
        switch (name.ToUpperInvariant())
        {
            case "@@IDENTITY": t = TT.Dec(38, 0); return S.LastIdentity?.ToString(Inv) ?? "NULL";
            case "@@ROWCOUNT": t = TT.Int; return S.RowCount.ToString(Inv);
            case "@@ERROR": t = TT.Int; return S.LastError.ToString(Inv);
            case "@@TRANCOUNT": t = TT.Int; return S.TranCount.ToString(Inv);
            case "@@FETCH_STATUS": t = TT.Int; return S.FetchStatus.ToString(Inv);
            case "@@SPID": t = TT.SmallIntT; return S.Spid.ToString(Inv);
            // @@VERSION is a fixed string here, while SQL Server reports its real build and
            // platform.
            case "@@VERSION": t = TT.NVar(300); return Lit("Microsoft SQL Server 2019 (RTM) - 15.0.2000.5 (stand-in over SQLite)");
            case "@@SERVERNAME": t = TT.NVar(128); return Lit(TokenWriter.ServerName);
            // @@LANGUAGE stays 'us_english' here even after SET LANGUAGE, which changes it in SQL
            // Server.
            case "@@LANGUAGE": t = TT.NVar(128); return "'us_english'";
            // @@DATEFIRST stays 7 here, while SQL Server follows SET DATEFIRST and the session
            // language.
            case "@@DATEFIRST": t = TT.Of(K.TinyInt); return "7";
            case "@@NESTLEVEL": t = TT.Int; return F.Depth.ToString(Inv);
            case "@@MAX_PRECISION": t = TT.Of(K.TinyInt); return "38";
            default: throw new SqlError(137, $"Must declare the scalar variable \"{name}\".", 15);
        }
    }

    string Col(ColumnReferenceExpression cr, Scope sc, out TT t)
    {
        if (cr.ColumnType == ColumnType.Wildcard) { t = TT.Unknown; return "*"; }
        var ids = cr.MultiPartIdentifier?.Identifiers;
        if (ids == null || ids.Count == 0)
        {
            if (cr.ColumnType == ColumnType.IdentityCol) { t = TT.Int; return "rowid"; }
            t = TT.Unknown; return "NULL";
        }
        t = sc?.Lookup(ids) ?? TT.Unknown;
        if (ids.Count == 1)
        {
            // qualify it with the table T-SQL binds it to, so SQLite (which sees every table of the FROM) cannot bind it elsewhere
            var b = sc?.Bind(ids[0].Value);
            if (b == null) return Q(ids[0].Value);
            var (src, at) = b.Value;
            t = src.Cols.First(c => string.Equals(c.Name, ids[0].Value, StringComparison.OrdinalIgnoreCase)).Type;
            for (var s = sc; s != at; s = s.Parent)
                if (s.Srcs.Any(x => string.Equals(x.Alias, src.Alias, StringComparison.OrdinalIgnoreCase))) return Q(ids[0].Value);
            return Q(src.Alias) + "." + Q(ids[0].Value);
        }
        return Q(ids[^2].Value) + "." + Q(ids[^1].Value);
    }

    string Binary(BinaryExpression be, Scope sc, out TT t)
    {
        var a = E(be.FirstExpression, sc, out var ta); var b = E(be.SecondExpression, sc, out var tb);
        var op = be.BinaryExpressionType;
        if (op == BinaryExpressionType.Add)
        {
            bool sa = ta.IsString, sb = tb.IsString;
            bool nullish(TT x) => !x.Known;
            if ((sa && (sb || nullish(tb))) || (sb && nullish(ta)))
            { t = TT.Concat(ta.IsString ? ta : tb, tb.IsString ? tb : ta); return $"({a} || {b})"; }
            if (ta.IsDate || tb.IsDate)
            { t = TT.DateTime; return ta.IsDate ? $"t_dateadd('day',{b},{a})" : $"t_dateadd('day',{a},{b})"; }
            if (sa && tb.IsNumeric) a = $"t_num({a})"; else if (sb && ta.IsNumeric) b = $"t_num({b})";
            t = TT.Arith(ta, tb, op); return $"({a} + {b})";
        }
        if (op == BinaryExpressionType.Subtract && ta.IsDate)
        {
            if (tb.IsDate) { t = TT.DateTime; return $"t_datediffdays({a},{b})"; }
            t = TT.DateTime; return $"t_dateadd('day',-({b}),{a})";
        }
        if (ta.IsString && !tb.IsString) a = $"t_num({a})"; if (tb.IsString && !ta.IsString) b = $"t_num({b})";
        if (ta.IsString && tb.IsString) { a = $"t_num({a})"; b = $"t_num({b})"; }
        t = TT.Arith(ta, tb, op);
        switch (op)
        {
            case BinaryExpressionType.Subtract: return $"({a} - {b})";
            case BinaryExpressionType.Multiply: return $"({a} * {b})";
            case BinaryExpressionType.Divide:
                if ((ta.IsInteger || !ta.Known) && (tb.IsInteger || !tb.Known) && (ta.IsInteger || tb.IsInteger)) return $"t_idiv({a},{b})";
                return $"t_div({a},{b})";
            case BinaryExpressionType.Modulo: return $"({a} % {b})";
            case BinaryExpressionType.BitwiseAnd: return $"({a} & {b})";
            case BinaryExpressionType.BitwiseOr: return $"({a} | {b})";
            case BinaryExpressionType.BitwiseXor: return $"t_xor({a},{b})";
        }
        throw new SqlError(102, "Unsupported operator " + op);
    }

    /// Coerces the SQL of a value of type vt for comparison with a value of type other.
    static string CmpCoerce(string sql, TT vt, TT other)
    {
        if (other.IsDate && vt.IsString) return $"t_cv('datetime',{sql})";
        if (other.IsNumeric && vt.IsString) return $"t_num({sql})";
        return sql;
    }

    // ---------------- predicates ----------------
    public string B(BooleanExpression b, Scope sc)
    {
        switch (b)
        {
            case BooleanComparisonExpression c:
                {
                    var x = E(c.FirstExpression, sc, out var tx); var y = E(c.SecondExpression, sc, out var ty);
                    bool colx = c.FirstExpression is ColumnReferenceExpression, coly = c.SecondExpression is ColumnReferenceExpression;
                    if (!(tx.IsString && colx && ty.IsNumeric && c.SecondExpression is Literal)) x = CmpCoerce(x, tx, ty);
                    if (!(ty.IsString && coly && tx.IsNumeric && c.FirstExpression is Literal)) y = CmpCoerce(y, ty, tx);
                    if (tx.IsString && ty.IsString && !colx && !coly) y += " COLLATE TSQL";
                    string op = c.ComparisonType switch
                    {
                        BooleanComparisonType.Equals => "=", BooleanComparisonType.GreaterThan => ">", BooleanComparisonType.LessThan => "<",
                        BooleanComparisonType.GreaterThanOrEqualTo => ">=", BooleanComparisonType.LessThanOrEqualTo => "<=",
                        BooleanComparisonType.NotEqualToBrackets or BooleanComparisonType.NotEqualToExclamation => "<>",
                        BooleanComparisonType.NotLessThan => ">=", BooleanComparisonType.NotGreaterThan => "<=",
                        _ => throw new SqlError(102, "Unsupported comparison " + c.ComparisonType)
                    };
                    return $"{x} {op} {y}";
                }
            case BooleanBinaryExpression bb: return $"({B(bb.FirstExpression, sc)} {(bb.BinaryExpressionType == BooleanBinaryExpressionType.And ? "AND" : "OR")} {B(bb.SecondExpression, sc)})";
            case BooleanNotExpression bn: return $"(NOT {B(bn.Expression, sc)})";
            case BooleanParenthesisExpression bp: return "(" + B(bp.Expression, sc) + ")";
            case BooleanIsNullExpression bi: return $"({E(bi.Expression, sc, out _)} IS {(bi.IsNot ? "NOT " : "")}NULL)";
            case LikePredicate lp:
                {
                    var x = E(lp.FirstExpression, sc, out _); var p = E(lp.SecondExpression, sc, out _);
                    var esc = lp.EscapeExpression != null ? " ESCAPE " + E(lp.EscapeExpression, sc, out _) : "";
                    return $"({x} {(lp.NotDefined ? "NOT " : "")}LIKE {p}{esc})";
                }
            case InPredicate ip:
                {
                    var x = E(ip.Expression, sc, out var tx);
                    string list;
                    if (ip.Subquery != null) list = Query(ip.Subquery.QueryExpression, sc, out _, false);
                    else list = string.Join(",", ip.Values.Select(v => { var s = E(v, sc, out var tv); return CmpCoerce(s, tv, tx); }));
                    return $"({x} {(ip.NotDefined ? "NOT " : "")}IN ({list}))";
                }
            case ExistsPredicate ep: return $"EXISTS ({Query(ep.Subquery.QueryExpression, sc, out _, false)})";
            case BooleanTernaryExpression bt:
                {
                    var x = E(bt.FirstExpression, sc, out var tx); var lo = CmpCoerce(E(bt.SecondExpression, sc, out var tl), tl, tx); var hi = CmpCoerce(E(bt.ThirdExpression, sc, out var th), th, tx);
                    return $"({x} {(bt.TernaryExpressionType == BooleanTernaryExpressionType.NotBetween ? "NOT " : "")}BETWEEN {lo} AND {hi})";
                }
            case SubqueryComparisonPredicate sq:
                {
                    var x = E(sq.Expression, sc, out _);
                    var q = Query(sq.Subquery.QueryExpression, sc, out var cols, false);
                    string op = sq.ComparisonType switch { BooleanComparisonType.Equals => "=", BooleanComparisonType.GreaterThan => ">", BooleanComparisonType.LessThan => "<", BooleanComparisonType.GreaterThanOrEqualTo => ">=", BooleanComparisonType.LessThanOrEqualTo => "<=", _ => "<>" };
                    string c0 = Q(cols.Count > 0 && cols[0].Name != "" ? cols[0].Name : "c");
                    if (sq.SubqueryComparisonPredicateType == SubqueryComparisonPredicateType.All)
                        return $"(NOT EXISTS (SELECT 1 FROM ({q}) AS __sq WHERE NOT ({x} {op} __sq.{c0})))";
                    return $"(EXISTS (SELECT 1 FROM ({q}) AS __sq WHERE {x} {op} __sq.{c0}))";
                }
            case BooleanExpressionSnippet: break;
        }
        throw new SqlError(102, $"Incorrect syntax near '{Text(b)}' (not supported by the stand-in: {b.GetType().Name}).");
    }

    // ---------------- functions ----------------
    string Func(FunctionCall fc, Scope sc, out TT t)
    {
        string name = fc.FunctionName.Value.ToUpperInvariant();
        t = TT.Unknown;
        if (fc.CallTarget is MultiPartIdentifierCallTarget mt)
        {
            // dbo.f(...) / Db.dbo.f(...): a scalar user function
            var ids = mt.MultiPartIdentifier.Identifiers;
            string db = ids.Count >= 2 ? ids[0].Value : null;
            if (ids.Count == 1 && !string.Equals(ids[0].Value, "dbo", StringComparison.OrdinalIgnoreCase) && !string.Equals(ids[0].Value, "sys", StringComparison.OrdinalIgnoreCase)) db = ids[0].Value;
            return Udf(db, fc, sc, out t);
        }
        var P = fc.Parameters;
        List<string> A(int from = 0) => P.Skip(from).Select(x => E(x, sc, out _)).ToList();
        string a0() => E(P[0], sc, out _);
        TT T0() { E(P[0], sc, out var x); return x; }
        string DatePart(int i) => P[i] is ColumnReferenceExpression c ? Lit(c.MultiPartIdentifier.Identifiers[^1].Value.ToLowerInvariant()) : P[i] is IdentifierLiteral idl ? Lit(idl.Value.ToLowerInvariant()) : E(P[i], sc, out _);
        switch (name)
        {
            case "ISNULL": { var a = E(P[0], sc, out t); var b = E(P[1], sc, out var tb); if (!t.Known) t = tb; return $"ifnull({a},{b})"; }
            case "COUNT": t = TT.Int; goto case "__agg";
            case "COUNT_BIG": t = TT.BigInt; name = "COUNT"; goto case "__agg";
            case "SUM":
                {
                    var at = T0();
                    // A string operand is typed float here, whereas SQL Server rejects SUM over
                    // char, varchar and nvarchar with error 8117, as this code does only for bit.
                    t = at.K switch { K.Decimal => TT.Dec(38, at.Scale), K.Money or K.SmallMoney => TT.Money, K.Float or K.Real => TT.Float, K.BigInt => TT.BigInt, K.Bit => throw new SqlError(8117, "Operand data type bit is invalid for sum operator."), K.Unknown or K.Null => TT.Unknown, _ => at.IsString ? TT.Float : TT.Int };
                    goto case "__agg";
                }
            case "AVG":
                {
                    var at = T0();
                    // AVG has no bit or string check here, so those operands are typed int or
                    // float, whereas SQL Server raises error 8117 for them.
                    t = at.K switch { K.Decimal => TT.Dec(38, Math.Max(6, at.Scale)), K.Money or K.SmallMoney => TT.Money, K.Float or K.Real => TT.Float, K.BigInt => TT.BigInt, K.Unknown or K.Null => TT.Float, _ => at.IsString ? TT.Float : TT.Int };
                    goto case "__agg";
                }
            case "MIN": case "MAX": t = T0(); goto case "__agg";
            case "STDEV": case "STDEVP": case "VAR": case "VARP": t = TT.Float; name = "t_" + name.ToLowerInvariant(); goto case "__agg";
            case "__agg":
                {
                    string distinct = fc.UniqueRowFilter == UniqueRowFilter.Distinct ? "DISTINCT " : "";
                    string args = P.Count == 1 && P[0] is ColumnReferenceExpression { ColumnType: ColumnType.Wildcard } ? "*" : string.Join(",", A());
                    string fname = name == "SUM" ? "sum" : name.ToLowerInvariant();
                    if (name == "AVG" && t.IsInteger) return $"t_cv('{t}',avg({distinct}{args})){Over(fc, sc)}";
                    return $"{fname}({distinct}{args}){Over(fc, sc)}";
                }
            case "ROW_NUMBER": t = TT.BigInt; return "row_number()" + Over(fc, sc);
            case "RANK": t = TT.BigInt; return "rank()" + Over(fc, sc);
            case "DENSE_RANK": t = TT.BigInt; return "dense_rank()" + Over(fc, sc);
            case "NTILE": t = TT.BigInt; return $"ntile({a0()})" + Over(fc, sc);
            // LEN is always typed int here, while SQL Server types it bigint when the argument is
            // varchar(max) or nvarchar(max).
            case "LEN": t = TT.Int; return $"t_len({a0()})";
            case "DATALENGTH": t = TT.Int; return $"t_datalength({a0()})";
            case "SUBSTRING": { var at = T0(); t = StrRes(at); return $"t_substring({string.Join(",", A())})"; }
            case "LTRIM": case "RTRIM": case "TRIM": { var at = T0(); t = StrRes(at); return $"t_{name.ToLowerInvariant()}({a0()})"; }
            case "UPPER": case "LOWER": case "REVERSE": { var at = T0(); t = StrRes(at); return $"t_{name.ToLowerInvariant()}({a0()})"; }
            case "REPLACE": { var at = T0(); t = at.IsUnicode ? TT.NVar(-1) : TT.VarC(-1); if (at.IsString && !at.IsMax) t.Len = Math.Min(at.IsUnicode ? 4000 : 8000, at.Len * 4); return $"t_replace({string.Join(",", A())})"; }
            case "CHARINDEX": t = TT.Int; return $"t_charindex({string.Join(",", A())})";
            case "PATINDEX": t = TT.Int; return $"t_patindex({string.Join(",", A())})";
            case "STUFF": { var at = T0(); t = StrRes(at); return $"t_stuff({string.Join(",", A())})"; }
            case "STR": t = TT.VarC(P.Count > 1 ? (P[1] is IntegerLiteral sl2 && int.TryParse(sl2.Value, out var sn) ? sn : 8000) : 10); return $"t_str({string.Join(",", A())})";
            case "SPACE": t = TT.VarC(8000); return $"t_space({a0()})";
            case "REPLICATE": { var at = T0(); t = at.IsUnicode ? TT.NVar(4000) : TT.VarC(8000); return $"t_replicate({string.Join(",", A())})"; }
            case "CHAR": t = TT.VarC(1); return $"t_char({a0()})";
            case "NCHAR": t = TT.NVar(1); return $"t_char({a0()})";
            case "ASCII": case "UNICODE": t = TT.Int; return $"t_unicode({a0()})";
            // CONCAT is always typed nvarchar(max) here, while SQL Server derives the result type
            // and length from the arguments, e.g. varchar when none of them is Unicode.
            case "CONCAT": t = TT.NVar(-1); return "(" + string.Join(" || ", A().Select(x => $"ifnull(t_cv('nvarchar(max)',{x}),'')")) + ")";
            // Only the first argument is used, so a second quote-character argument is ignored and
            // brackets are always produced. SQL Server honours that argument and returns NULL for
            // input longer than 128 characters.
            case "QUOTENAME": t = TT.NVar(258); return $"('[' || replace({a0()},']',']]') || ']')";
            case "FORMAT": t = TT.NVar(4000); return $"t_format({string.Join(",", A())})";
            // SYSDATETIME is typed datetime here, whereas SQL Server returns datetime2(7).
            case "GETDATE": case "SYSDATETIME": case "CURRENT_TIMESTAMP": t = TT.DateTime; return "t_getdate()";
            // SYSUTCDATETIME is typed datetime here, whereas SQL Server returns datetime2(7).
            case "GETUTCDATE": case "SYSUTCDATETIME": t = TT.DateTime; return "t_getutcdate()";
            case "DATEADD": { E(P[2], sc, out t); if (!t.IsDate) t = TT.DateTime; return $"t_dateadd({DatePart(0)},{E(P[1], sc, out _)},{E(P[2], sc, out _)})"; }
            case "DATEDIFF": t = TT.Int; return $"t_datediff({DatePart(0)},{E(P[1], sc, out _)},{E(P[2], sc, out _)})";
            case "DATEPART": t = TT.Int; return $"t_datepart({DatePart(0)},{E(P[1], sc, out _)})";
            case "DATENAME": t = TT.NVar(30); return $"t_datename({DatePart(0)},{E(P[1], sc, out _)})";
            case "YEAR": case "MONTH": case "DAY": t = TT.Int; return $"t_datepart('{name.ToLowerInvariant()}',{a0()})";
            case "EOMONTH": t = TT.Of(K.Date); return $"t_eomonth({a0()})";
            case "ISDATE": t = TT.Int; return $"t_isdate({a0()})";
            case "ISNUMERIC": t = TT.Int; return $"t_isnumeric({a0()})";
            case "ROUND":
                {
                    var at = T0(); t = at.IsString ? TT.Float : at.K == K.Decimal ? TT.Dec(Math.Min(38, at.Prec + 1), at.Scale) : at;
                    return $"t_round({string.Join(",", A())})";
                }
            case "ABS": t = T0(); return $"abs({a0()})";
            case "FLOOR": case "CEILING": { var at = T0(); t = at.K == K.Decimal ? TT.Dec(at.Prec, 0) : at.IsString ? TT.Float : at; return $"t_{name.ToLowerInvariant()}({a0()})"; }
            case "SIGN": t = T0(); return $"t_sign({a0()})";
            case "POWER": t = T0(); if (t.IsInteger) t = TT.Int; return $"t_power({string.Join(",", A())})";
            case "SQRT": case "EXP": case "LOG": case "LOG10": case "SIN": case "COS": case "TAN": case "ATAN": case "ASIN": case "ACOS": case "SQUARE":
                t = TT.Float; return $"t_math('{name}',{a0()})";
            case "PI": t = TT.Float; return "3.14159265358979";
            case "RAND": t = TT.Float; return "t_rand()";
            case "NEWID": t = TT.Of(K.Guid); return "t_newid()";
            case "DB_NAME": t = TT.NVar(128); return P.Count == 0 ? Lit(F.Db) : $"t_db_name({a0()})";
            case "DB_ID": t = TT.Int; return P.Count == 0 ? $"t_db_id({Lit(F.Db)})" : $"t_db_id({a0()})";
            case "OBJECT_ID": t = TT.Int; return $"t_object_id({Lit(F.Db)},{string.Join(",", A())})";
            case "OBJECT_NAME": t = TT.NVar(128); return $"t_object_name({Lit(F.Db)},{a0()})";
            case "COL_LENGTH": t = TT.SmallIntT; return $"t_col_length({Lit(F.Db)},{string.Join(",", A())})";
            case "COLUMNPROPERTY": t = TT.Int; return $"t_columnproperty({Lit(F.Db)},{string.Join(",", A())})";
            case "OBJECTPROPERTY": t = TT.Int; return $"t_objectproperty({Lit(F.Db)},{string.Join(",", A())})";
            case "SCOPE_IDENTITY": case "IDENT_CURRENT": t = TT.Dec(38, 0); return name == "IDENT_CURRENT" ? $"t_ident_current({Lit(F.Db)},{a0()})" : (S.LastScopeIdentity?.ToString(Inv) ?? "NULL");
            case "USER_NAME": case "SUSER_SNAME": case "SUSER_NAME": case "CURRENT_USER": case "SYSTEM_USER": t = TT.NVar(128); return Lit(S.User ?? "dbo");
            case "HOST_NAME": t = TT.NVar(128); return Lit(S.Host ?? Environment.MachineName);
            case "APP_NAME": t = TT.NVar(128); return Lit(S.App ?? "");
            // The requested property is ignored, and the server name is always returned. SQL
            // Server returns the named property as sql_variant, or NULL for a name it does not
            // know.
            case "SERVERPROPERTY": t = TT.NVar(128); return Lit(TokenWriter.ServerName);
            case "ERROR_MESSAGE": t = TT.NVar(4000); return Lit(F.CatchErr?.Message);
            case "ERROR_NUMBER": t = TT.Int; return F.CatchErr?.Number.ToString(Inv) ?? "NULL";
            case "ERROR_SEVERITY": t = TT.Int; return F.CatchErr?.Class.ToString(Inv) ?? "NULL";
            case "ERROR_STATE": t = TT.Int; return F.CatchErr?.State.ToString(Inv) ?? "NULL";
            // ERROR_LINE gives 1 for any caught error here, while SQL Server reports the line on
            // which the error was raised.
            case "ERROR_LINE": t = TT.Int; return F.CatchErr != null ? "1" : "NULL";
            case "ERROR_PROCEDURE": t = TT.NVar(128); return Lit(F.CatchErr != null ? F.ProcName : null);
            // XACT_STATE only gives 1 or 0 here, while SQL Server also returns -1 when the open
            // transaction can no longer be committed.
            case "XACT_STATE": t = TT.SmallIntT; return S.TranCount > 0 ? "1" : "0";
            case "HASHBYTES": t = new TT(K.VarBinary) { Len = 8000 }; return $"t_hashbytes({string.Join(",", A())})";
        }
        // a user function without schema (T-SQL needs dbo., accept it anyway)
        if (S.FindObject(F.Db, fc.FunctionName.Value, "FN") != null) return Udf(null, fc, sc, out t);
        throw new SqlError(195, $"'{fc.FunctionName.Value}' is not a recognized built-in function name.", 15);
    }

    string Over(FunctionCall fc, Scope sc)
    {
        if (fc.OverClause == null) return "";
        var sb = new StringBuilder(" OVER (");
        if (fc.OverClause.Partitions.Count > 0) sb.Append("PARTITION BY ").Append(string.Join(",", fc.OverClause.Partitions.Select(p => E(p, sc, out _))));
        if (fc.OverClause.OrderByClause != null) sb.Append(' ').Append(OrderBy(fc.OverClause.OrderByClause, sc, null));
        return sb.Append(')').ToString();
    }

    string Udf(string db, FunctionCall fc, Scope sc, out TT t)
    {
        string dbn = db == null ? F.Db : S.Srv.Canon(db) ?? throw new SqlError(911, $"Database '{db}' does not exist. Make sure that the name is entered correctly.");
        var fn = S.GetFunction(dbn, fc.FunctionName.Value);
        if (fn == null) throw new SqlError(4121, $"Cannot find either column \"dbo\" or the user-defined function or aggregate \"dbo.{fc.FunctionName.Value}\", or the name is ambiguous.");
        t = fn.ReturnType ?? TT.Unknown;
        var args = fc.Parameters.Select(x => E(x, sc, out _));
        return $"t_udf({Lit(dbn)},{Lit(fc.FunctionName.Value)}{string.Concat(args.Select(a => "," + a))})";
    }

    // ---------------- queries ----------------
    public string Query(QueryExpression q, Scope outer, out List<OutCol> cols, bool top, List<(string var, int idx)> assigns = null)
    {
        switch (q)
        {
            case QuerySpecification qs: return Spec(qs, outer, out cols, top, assigns);
            case QueryParenthesisExpression qp:
                {
                    var inner = Query(qp.QueryExpression, outer, out cols, false);
                    var s = "SELECT * FROM (" + inner + ")";
                    if (qp.OrderByClause != null) s += " " + CompoundOrderBy(qp.OrderByClause, cols);
                    if (qp.OffsetClause != null) s += Offset(qp.OffsetClause, outer);
                    return s;
                }
            case BinaryQueryExpression bq:
                {
                    var a = Member(bq.FirstQueryExpression, outer, out cols);
                    var b = Member(bq.SecondQueryExpression, outer, out var cols2);
                    for (int i = 0; i < cols.Count && i < cols2.Count; i++) cols[i] = new OutCol(cols[i].Name, TT.Union(new[] { cols[i].Type, cols2[i].Type }));
                    string op = bq.BinaryQueryExpressionType switch { BinaryQueryExpressionType.Union => bq.All ? "UNION ALL" : "UNION", BinaryQueryExpressionType.Except => "EXCEPT", _ => "INTERSECT" };
                    var s = $"{a} {op} {b}";
                    if (bq.OrderByClause != null) s += " " + CompoundOrderBy(bq.OrderByClause, cols);
                    if (bq.OffsetClause != null) s += Offset(bq.OffsetClause, outer);
                    if (!top && (bq.OrderByClause != null)) s = "SELECT * FROM (" + s + ")";
                    return s;
                }
        }
        throw new SqlError(102, "Unsupported query " + q.GetType().Name);
    }

    string Member(QueryExpression q, Scope outer, out List<OutCol> cols)
    {
        var s = Query(q, outer, out cols, false);
        bool wrap = q is QuerySpecification qs && (qs.TopRowFilter != null || qs.OrderByClause != null || qs.OffsetClause != null) || q is QueryParenthesisExpression;
        if (q is QueryParenthesisExpression qp2 && qp2.OrderByClause == null && qp2.OffsetClause == null && qp2.QueryExpression is QuerySpecification iq && iq.TopRowFilter == null && iq.OrderByClause == null) return Query(qp2.QueryExpression, outer, out cols, false);
        return wrap ? "SELECT * FROM (" + s + ")" : s;
    }

    string CompoundOrderBy(OrderByClause ob, List<OutCol> cols)
    {
        var parts = ob.OrderByElements.Select(el =>
        {
            string x;
            if (el.Expression is ColumnReferenceExpression cr && cr.MultiPartIdentifier != null) x = Q(cr.MultiPartIdentifier.Identifiers[^1].Value);
            else if (el.Expression is IntegerLiteral il) x = il.Value;
            else x = E(el.Expression, null, out _);
            return x + (el.SortOrder == SortOrder.Descending ? " DESC" : "");
        });
        return "ORDER BY " + string.Join(",", parts);
    }

    string Offset(OffsetClause oc, Scope sc) => $" LIMIT {(oc.FetchExpression != null ? E(oc.FetchExpression, sc, out _) : "-1")} OFFSET {E(oc.OffsetExpression, sc, out _)}";

    string OrderBy(OrderByClause ob, Scope sc, List<OutCol> cols)
        => "ORDER BY " + string.Join(",", ob.OrderByElements.Select(el => (el.Expression is ColumnReferenceExpression { MultiPartIdentifier.Identifiers.Count: 1 } cr && cols != null && cols.Any(c => string.Equals(c.Name, cr.MultiPartIdentifier.Identifiers[0].Value, StringComparison.OrdinalIgnoreCase))
            ? Q(cr.MultiPartIdentifier.Identifiers[0].Value) // a bare name binds to the select list first (SQLite does the same with an unqualified name)
            : E(el.Expression, sc, out _)) + (el.SortOrder == SortOrder.Descending ? " DESC" : "")));

    public Scope LastScope;

    string Spec(QuerySpecification qs, Scope outer, out List<OutCol> cols, bool top, List<(string var, int idx)> assigns)
    {
        var sc = new Scope(outer); LastScope = sc;
        string from = qs.FromClause != null ? " FROM " + string.Join(", ", qs.FromClause.TableReferences.Select(r => TableRef(r, sc))) : "";
        cols = new List<OutCol>();
        var sel = new List<string>();
        foreach (var el in qs.SelectElements)
        {
            switch (el)
            {
                case SelectScalarExpression se:
                    {
                        var x = E(se.Expression, sc, out var t);
                        string name = se.ColumnName != null ? (se.ColumnName.Value ?? se.ColumnName.Identifier?.Value) : se.Expression is ColumnReferenceExpression cr && cr.MultiPartIdentifier != null ? cr.MultiPartIdentifier.Identifiers[^1].Value : "";
                        sel.Add(x + " AS " + Q(name == "" ? "__c" + sel.Count : name)); cols.Add(new OutCol(name, t));
                        break;
                    }
                case SelectStarExpression st:
                    {
                        string qual = st.Qualifier?.Identifiers[^1].Value;
                        var srcs = sc.Srcs.Where(s => qual == null || string.Equals(s.Alias, qual, StringComparison.OrdinalIgnoreCase)).ToList();
                        if (srcs.Count == 0 && qual != null) throw new SqlError(4104, $"The multi-part identifier \"{qual}\" could not be bound.");
                        foreach (var s in srcs)
                        {
                            if (s.Cols == null) { sel.Add(Q(s.Alias) + ".*"); cols.Add(new OutCol("*", TT.Unknown)); continue; }
                            foreach (var c in s.Cols) { sel.Add(Q(s.Alias) + "." + Q(c.Name) + " AS " + Q(c.Name)); cols.Add(new OutCol(c.Name, c.Type)); }
                        }
                        break;
                    }
                case SelectSetVariable sv:
                    {
                        var x = E(sv.Expression, sc, out var t);
                        if (sv.AssignmentKind != AssignmentKind.Equals)
                        {
                            var cur = Var(sv.Variable.Name, out var vt);
                            string op = sv.AssignmentKind switch { AssignmentKind.AddEquals => vt.IsString ? "||" : "+", AssignmentKind.SubtractEquals => "-", AssignmentKind.MultiplyEquals => "*", AssignmentKind.DivideEquals => "/", _ => "+" };
                            x = $"({cur} {op} {x})";
                        }
                        assigns?.Add((sv.Variable.Name, sel.Count));
                        sel.Add(x + " AS " + Q("__v" + sel.Count)); cols.Add(new OutCol(sv.Variable.Name, t));
                        break;
                    }
            }
        }
        var sb = new StringBuilder("SELECT ");
        if (qs.UniqueRowFilter == UniqueRowFilter.Distinct) sb.Append("DISTINCT ");
        sb.Append(string.Join(", ", sel)).Append(from);
        if (qs.WhereClause != null) sb.Append(" WHERE ").Append(B(qs.WhereClause.SearchCondition, sc));
        if (qs.GroupByClause != null)
            sb.Append(" GROUP BY ").Append(string.Join(",", qs.GroupByClause.GroupingSpecifications.Select(g => g is ExpressionGroupingSpecification eg ? E(eg.Expression, sc, out _) : throw new SqlError(102, "Unsupported GROUP BY"))));
        if (qs.HavingClause != null) sb.Append(" HAVING ").Append(B(qs.HavingClause.SearchCondition, sc));
        if (qs.OrderByClause != null) sb.Append(' ').Append(OrderBy(qs.OrderByClause, sc, cols));
        if (qs.TopRowFilter != null)
        {
            var te = qs.TopRowFilter.Expression; while (te is ParenthesisExpression pe) te = pe.Expression;
            var n = E(te, sc, out _);
            if (qs.TopRowFilter.Percent) sb.Append($" LIMIT (SELECT (count(*) * {n} + 99) / 100 {from}{(qs.WhereClause != null ? " WHERE " + B(qs.WhereClause.SearchCondition, sc) : "")})");
            else sb.Append(" LIMIT ").Append(n);
        }
        else if (qs.OffsetClause != null) sb.Append(Offset(qs.OffsetClause, sc));
        return sb.ToString();
    }

    // ---------------- FROM ----------------
    public string TableRef(TableReference r, Scope sc)
    {
        switch (r)
        {
            case NamedTableReference nt:
                {
                    var res = S.Resolve(nt.SchemaObject, F, this);
                    string alias = nt.Alias?.Value ?? nt.SchemaObject.BaseIdentifier.Value;
                    sc.Srcs.Add(new Src { Alias = alias, Cols = res.Cols, Table = res.Sql });
                    return res.Sql + " AS " + Q(alias);
                }
            case QueryDerivedTable dt:
                {
                    var q = Query(dt.QueryExpression, sc.Parent, out var cols, true);
                    if (dt.Columns.Count > 0)
                    {
                        var names = dt.Columns.Select(c => c.Value).ToList();
                        q = $"SELECT {string.Join(",", names.Select(n => "NULL AS " + Q(n)))} WHERE 0 UNION ALL SELECT * FROM ({q})";
                        cols = names.Select((n, i) => new OutCol(n, i < cols.Count ? cols[i].Type : TT.Unknown)).ToList();
                    }
                    sc.Srcs.Add(new Src { Alias = dt.Alias.Value, Cols = cols.Any(c => c.Name == "*") ? null : cols });
                    return "(" + q + ") AS " + Q(dt.Alias.Value);
                }
            case QualifiedJoin qj:
                {
                    int from = sc.Srcs.Count, from0 = sc.From;
                    var a = TableRef(qj.FirstTableReference, sc); var b = TableRef(qj.SecondTableReference, sc);
                    string j = qj.QualifiedJoinType switch { QualifiedJoinType.Inner => "INNER JOIN", QualifiedJoinType.LeftOuter => "LEFT JOIN", QualifiedJoinType.RightOuter => "RIGHT JOIN", _ => "FULL JOIN" };
                    sc.From = from; // the ON clause sees only the tables joined so far in this join
                    try { return $"{a} {j} {b} ON {B(qj.SearchCondition, sc)}"; } finally { sc.From = from0; }
                }
            case UnqualifiedJoin uj:
                {
                    if (uj.UnqualifiedJoinType != UnqualifiedJoinType.CrossJoin) throw new SqlError(102, "CROSS/OUTER APPLY is not supported by the stand-in.");
                    return $"{TableRef(uj.FirstTableReference, sc)} CROSS JOIN {TableRef(uj.SecondTableReference, sc)}";
                }
            case JoinParenthesisTableReference jp: return "(" + TableRef(jp.Join, sc) + ")";
            case VariableTableReference vt:
                {
                    var v = F.Find(vt.Variable.Name) ?? throw new SqlError(1087, $"Must declare the table variable \"{vt.Variable.Name}\".", 15);
                    string alias = vt.Alias?.Value ?? vt.Variable.Name;
                    sc.Srcs.Add(new Src { Alias = alias, Cols = S.TableCols("temp", v.Table), Table = "temp." + Q(v.Table) });
                    return "temp." + Q(v.Table) + " AS " + Q(alias);
                }
            case SchemaObjectFunctionTableReference tf:
                {
                    var so = tf.SchemaObject;
                    string dbn = so.DatabaseIdentifier != null ? S.Srv.Canon(so.DatabaseIdentifier.Value) : F.Db;
                    var fn = S.GetFunction(dbn, so.BaseIdentifier.Value) ?? throw new SqlError(208, $"Invalid object name '{so.BaseIdentifier.Value}'.");
                    var args = tf.Parameters.Select(p => E(p, sc, out _)).ToList();
                    string alias = tf.Alias?.Value ?? so.BaseIdentifier.Value;
                    var (sql, cols) = S.TableFunction(fn, args, F, this);
                    sc.Srcs.Add(new Src { Alias = alias, Cols = cols });
                    return "(" + sql + ") AS " + Q(alias);
                }
        }
        throw new SqlError(102, "Unsupported table source " + r.GetType().Name);
    }
}
