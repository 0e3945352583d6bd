// Stand-in for Microsoft SQL Server: the statement interpreter (batches, procedures, DML, DDL, administration).
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

/// <summary>
/// Parses T-SQL text with ScriptDom and runs it one statement at a time. Expressions, queries and
/// DML are turned into SQLite statements on the session connection, and result columns, rows,
/// messages and done tokens go out through the writer W. ExecOne catches each statement's exception
/// and maps SQLite and conversion failures to SQL Server error numbers through Map. Outside TRY the
/// error is sent to the client; inside TRY, counted by _tryDepth, it is rethrown to the CATCH
/// handler. Batch-aborting errors unwind as AbortAll to RunBatch, and INSERT ... EXEC swaps W so
/// that rows are gathered in _capture instead of being sent.
/// </summary>
public sealed class ArgVal
{
    public string Name; public object Value; public TT Type; public bool Output; public bool IsDefault;
    public Action<object, TT> SetBack;
}

public sealed partial class Session
{
    int _tryDepth;
    readonly Dictionary<string, Cursor> _cursors = new(StringComparer.OrdinalIgnoreCase);
    public bool Verbose;

    // ---------------- tokens ----------------
    byte DoneTok(Frame f) => InRpc || f.Depth > 0 ? (byte)0xFF : (byte)0xFD;
    void DoneStmt(Frame f, ushort curCmd, long rows, bool count)
        => W.Done(DoneTok(f), (ushort)(TokenWriter.DoneMore | (count && !NoCount ? TokenWriter.DoneCount : 0)), curCmd, rows);

    public void SendError(SqlError e, Frame f, int line)
    {
        W.Message(e.Number, e.State, e.Class, e.Message, e.Class > 10, f?.ProcName ?? "", line);
        if (e.Class > 10) W.Done(f == null ? (byte)0xFD : DoneTok(f), (ushort)(TokenWriter.DoneMore | TokenWriter.DoneError), 0, 0);
    }

    SqlError Map(Exception ex)
    {
        if (ex is SqlError se) return se;
        var pend = PendingError; PendingError = null;
        if (pend != null) return pend;
        if (ex is SqliteException sx)
        {
            string m = sx.Message; Match mm;
            // Every SQLite uniqueness failure becomes error 2627 naming a PRIMARY KEY constraint
            // PK_<table>. SQL Server instead reports a UNIQUE constraint as 2627 with UNIQUE KEY
            // wording, and a unique index as error 2601, each with the real constraint or index
            // name.
            if ((mm = Regex.Match(m, @"UNIQUE constraint failed: ([^\s.]+)\.")).Success)
                return new SqlError(2627, $"Violation of PRIMARY KEY constraint 'PK_{mm.Groups[1].Value}'. Cannot insert duplicate key in object 'dbo.{mm.Groups[1].Value}'.", 14);
            if (m.Contains("FOREIGN KEY constraint failed")) return new SqlError(547, "The statement conflicted with a FOREIGN KEY / REFERENCE constraint. The statement has been terminated.");
            if ((mm = Regex.Match(m, @"NOT NULL constraint failed: ([^\s.]+)\.(\S+)")).Success)
                return new SqlError(515, $"Cannot insert the value NULL into column '{mm.Groups[2].Value.TrimEnd('\'')}', table '{mm.Groups[1].Value}'; column does not allow nulls. INSERT fails.");
            if (m.Contains("CHECK constraint failed")) return new SqlError(547, "The statement conflicted with a CHECK constraint.");
            if ((mm = Regex.Match(m, @"no such table: (?:[^\s.]+\.)?([^\s']+)")).Success) return new SqlError(208, $"Invalid object name '{mm.Groups[1].Value}'.", abort: true);
            if ((mm = Regex.Match(m, @"no such column: ([^\s']+)")).Success) return new SqlError(207, $"Invalid column name '{mm.Groups[1].Value.Split('.').Last()}'.", abort: true);
            if ((mm = Regex.Match(m, @"ambiguous column name: ([^\s']+)")).Success) return new SqlError(209, $"Ambiguous column name '{mm.Groups[1].Value}'.", abort: true);
            if (m.Contains("locked") || m.Contains("busy")) return new SqlError(1222, "Lock request time out period exceeded.");
            if (m.Contains("syntax error") || m.Contains("misuse")) return new SqlError(102, "Incorrect syntax (stand-in translation): " + m, 15, abort: true);
            return new SqlError(8180, "Statement could not be prepared: " + m);
        }
        if (ex is NotSupportedException or InvalidCastException or FormatException or OverflowException or ArgumentException)
            return new SqlError(8180, "The stand-in could not run this statement: " + ex.Message);
        return null;
    }

    // ---------------- batches ----------------
    /// Runs T-SQL text as a batch in frame f. Returns false when the batch was aborted.
    public bool RunBatch(string sql, Frame f)
    {
        var script = Parse(sql, out var errors);
        if (errors.Count > 0)
        {
            var e = errors[0];
            var err = new SqlError(102, $"Incorrect syntax near '{NearToken(sql, e)}'. ({e.Message})", 15);
            if (_tryDepth > 0) throw err;
            SendError(err, f, e.Line); LastError = 102;
            return false;
        }
        foreach (var b in script.Batches)
        {
            try { ExecList(b.Statements, f); }
            catch (SqlError e) when (e.AbortBatch && _tryDepth == 0) { return false; }
            catch (AbortAll) { if (f.Depth == 0 || !InRpc) return false; throw; }
        }
        return true;
    }
    sealed class AbortAll : Exception { }

    static string NearToken(string sql, ParseError e)
    {
        int off = Math.Clamp(e.Offset, 0, sql.Length);
        var m = Regex.Match(sql.Substring(off), @"^\s*(\S{1,30})");
        return m.Success ? m.Groups[1].Value : "";
    }

    Flow ExecList(IList<TSqlStatement> stmts, Frame f)
    {
        foreach (var st in stmts)
        {
            var fl = ExecOne(st, f);
            if (fl != Flow.Normal) return fl;
        }
        return Flow.Normal;
    }

    Flow ExecOne(TSqlStatement st, Frame f)
    {
        try
        {
            PendingError = null;
            return ExecStmt(st, f);
        }
        catch (AbortAll) { throw; }
        catch (Exception ex)
        {
            var e = Map(ex);
            if (e == null) { e = new SqlError(8180, "Stand-in internal error: " + ex.Message); if (Verbose) Console.Error.WriteLine(ex); }
            if (Verbose) Console.Error.WriteLine($"   error {e.Number}: {e.Message}");
            LastError = e.Number;
            if (_tryDepth > 0) throw e;
            SendError(e, f, st.StartLine);
            if (e.AbortBatch) throw new AbortAll();
            return Flow.Normal;
        }
    }

    Flow ExecStmt(TSqlStatement st, Frame f)
    {
        CheckCaches();
        if (Verbose) Console.WriteLine($"   [{f.Db}] {st.GetType().Name}");
        int errBefore = LastError;
        switch (st)
        {
            case BeginEndBlockStatement be: return ExecList(be.StatementList.Statements, f);
            case IfStatement ifs:
                if (Cond(ifs.Predicate, f)) return ExecOne(ifs.ThenStatement, f);
                return ifs.ElseStatement != null ? ExecOne(ifs.ElseStatement, f) : Flow.Normal;
            case WhileStatement ws:
                {
                    int guard = 0;
                    while (Cond(ws.Predicate, f))
                    {
                        var fl = ExecOne(ws.Statement, f);
                        if (fl == Flow.Break) break;
                        if (fl == Flow.Return) return fl;
                        // The ten-million-iteration cap that raises error 50000 exists only in
                        // this stub; SQL Server keeps running a WHILE loop until its condition
                        // fails.
                        if (++guard > 10_000_000) throw new SqlError(50000, "WHILE loop ran too long in the stand-in.");
                    }
                    return Flow.Normal;
                }
            case BreakStatement: return Flow.Break;
            case ContinueStatement: return Flow.Continue;
            case ReturnStatement rs:
                if (rs.Expression != null) { var v = Eval(rs.Expression, f, out _); f.ReturnObj = v; f.Return = v == null ? 0 : (int)Conv.ToLong(v); }
                return Flow.Return;
            case DeclareVariableStatement dv:
                foreach (var d in dv.Declarations)
                {
                    if (d.DataType is SqlDataTypeReference { SqlDataTypeOption: SqlDataTypeOption.Cursor }) { f.Vars[d.VariableName.Value] = new Var { Type = TT.Unknown }; continue; }
                    var t = TT.From(d.DataType);
                    object v = d.Value != null ? Conv.ToStore(Eval(d.Value, f, out _), t) : null;
                    f.Vars[d.VariableName.Value] = new Var { Type = t, Value = v };
                }
                return Flow.Normal;
            case DeclareTableVariableStatement dt:
                {
                    string tname = $"__tv{++_tvCounter}_{dt.Body.VariableName.Value.TrimStart('@')}";
                    CreateTableFrom(dt.Body.Definition, "temp", tname, f, true);
                    f.Vars[dt.Body.VariableName.Value] = new Var { Type = TT.Unknown, Table = tname };
                    f.TempTables.Add(tname);
                    return Flow.Normal;
                }
            case SetVariableStatement sv: SetVar(sv, f); return Flow.Normal;
            case SelectStatement ss: Select(ss, f); return Flow.Normal;
            case InsertStatement ins: Insert(ins, f); return Flow.Normal;
            case UpdateStatement up: Update(up, f); return Flow.Normal;
            case DeleteStatement del: Delete(del, f); return Flow.Normal;
            case TruncateTableStatement tr:
                {
                    var tx = new Translator(this, f); var r = Resolve(tr.TableName, f, tx);
                    Exec($"DELETE FROM {r.Sql}");
                    try { Exec($"DELETE FROM {SchemaOf(r.Sql)}.sqlite_sequence WHERE name = {Translator.Lit(tr.TableName.BaseIdentifier.Value)}"); } catch (SqliteException) { }
                    return Flow.Normal;
                }
            case ExecuteStatement es: ExecuteStmt(es, f); return Flow.Normal;
            case PrintStatement ps: { var v = Eval(ps.Expression, f, out _); W.Message(0, 1, 0, Conv.ToStr(v) ?? "", false, f.ProcName, ps.StartLine); return Flow.Normal; }
            case RaiseErrorStatement re: RaiseError(re, f); return Flow.Normal;
            case ThrowStatement th:
                {
                    if (th.ErrorNumber == null) throw f.CatchErr ?? new SqlError(10704, "To rethrow an error, a THROW statement must be used inside a CATCH block.");
                    var num = (int)Conv.ToLong(Eval(th.ErrorNumber, f, out _)); var msg = Conv.ToStr(Eval(th.Message, f, out _));
                    throw new SqlError(num, msg, 16) { State = (byte)Conv.ToLong(Eval(th.State, f, out _)) };
                }
            case TryCatchStatement tc:
                {
                    _tryDepth++;
                    try { var fl = ExecList(tc.TryStatements.Statements, f); _tryDepth--; return fl; }
                    catch (Exception ex) when (ex is not AbortAll)
                    {
                        _tryDepth--;
                        var e = Map(ex) ?? new SqlError(8180, ex.Message);
                        LastError = e.Number;
                        var saved = f.CatchErr; f.CatchErr = e;
                        try { return ExecList(tc.CatchStatements.Statements, f); } finally { f.CatchErr = saved; }
                    }
                }
            case BeginTransactionStatement: BeginTran(); return Flow.Normal;
            case CommitTransactionStatement: CommitTran(); return Flow.Normal;
            case RollbackTransactionStatement rb:
                RollbackTran(rb.Name?.Value?.ToString()); return Flow.Normal;
            case SaveTransactionStatement sv2:
                { var n = sv2.Name?.Identifier?.Value ?? "sp"; Exec($"SAVEPOINT {Translator.Q(n)}"); _savepoints.Add(n); return Flow.Normal; }
            case UseStatement us:
                {
                    var dbn = Srv.Canon(us.DatabaseName.Value) ?? throw new SqlError(911, $"Database '{us.DatabaseName.Value}' does not exist. Make sure that the name is entered correctly.", abort: true);
                    if (dbn != "master" && dbn != "tempdb") Attach(dbn);
                    f.Db = dbn;
                    if (f.Depth == 0) { Db = dbn; OnUse?.Invoke(dbn); }
                    return Flow.Normal;
                }
            // Only NOCOUNT is honoured. Other options in the same SET statement, such as
            // ANSI_NULLS, are ignored here, unlike in SQL Server.
            case PredicateSetStatement pss:
                if ((pss.Options & SetOptions.NoCount) != 0) NoCount = pss.IsOn;
                return Flow.Normal;
            case CreateTableStatement ct: CreateTable(ct, f); DoneStmt(f, 0xC6, 0, false); return Flow.Normal;
            case AlterTableStatement at: AlterTable(at, f); DoneStmt(f, 0xC6, 0, false); return Flow.Normal;
            case DropTableStatement dt2: DropTables(dt2, f); DoneStmt(f, 0xC6, 0, false); return Flow.Normal;
            case CreateIndexStatement ci: CreateIndex(ci, f); return Flow.Normal;
            case DropIndexStatement di: DropIndex(di, f); return Flow.Normal;
            case ProcedureStatementBody or FunctionStatementBody or ViewStatementBody or TriggerStatementBody: StoreObject(st, f); DoneStmt(f, 0xC6, 0, false); return Flow.Normal;
            case DropProcedureStatement or DropFunctionStatement or DropViewStatement or DropTriggerStatement: DropObjects((DropObjectsStatement)st, f); return Flow.Normal;
            case CreateDatabaseStatement cd:
                Srv.Create(cd.DatabaseName.Value); DoneStmt(f, 0xC6, 0, false); return Flow.Normal;
            case DropDatabaseStatement dd:
                foreach (var d in dd.Databases)
                {
                    var n = Srv.Canon(d.Value);
                    if (n == null) { if (dd.IsIfExists) continue; throw new SqlError(3701, $"Cannot drop the database '{d.Value}', because it does not exist or you do not have permission."); }
                    if (n.Equals(Db, StringComparison.OrdinalIgnoreCase) && f.Depth == 0) throw new SqlError(3702, $"Cannot drop database \"{n}\" because it is currently in use.");
                    if (_attached.ContainsKey(n)) { Exec($"DETACH DATABASE {Translator.Q(n)}"); _attached.Remove(n); _lru.Remove(n); }
                    Srv.Drop(n);
                }
                return Flow.Normal;
            case BackupDatabaseStatement bk: Backup(bk, f); return Flow.Normal;
            case RestoreStatement rst: Restore(rst, f); return Flow.Normal;
            case DeclareCursorStatement dc:
                _cursors[dc.Name.Value] = new Cursor { F = f, Tx = null, Sql = null, Rows = null };
                _cursorDefs[dc.Name.Value] = dc.CursorDefinition.Select;
                return Flow.Normal;
            case OpenCursorStatement oc:
                {
                    var name = oc.Cursor.Name.Value;
                    if (!_cursorDefs.TryGetValue(name, out var sel)) throw new SqlError(16916, $"A cursor with the name '{name}' does not exist.");
                    var tx = new Translator(this, f);
                    var sql = tx.Query(sel.QueryExpression, null, out var cols, true);
                    var rows = RunRows(sql, tx, f, out _);
                    _cursors[name] = new Cursor { Rows = rows, Pos = 0 };
                    return Flow.Normal;
                }
            case FetchCursorStatement fc:
                {
                    var name = fc.Cursor.Name.Value;
                    if (!_cursors.TryGetValue(name, out var c) || c.Rows == null) throw new SqlError(16917, "Cursor is not open.");
                    var orient = fc.FetchType?.Orientation ?? FetchOrientation.Next;
                    // Only FIRST, LAST, PRIOR and NEXT are told apart. FETCH ABSOLUTE n and
                    // RELATIVE n fall to the default and act as NEXT here, while SQL Server moves
                    // to the requested row.
                    int pos = orient switch { FetchOrientation.First => 0, FetchOrientation.Last => c.Rows.Count - 1, FetchOrientation.Prior => c.Pos - 2, _ => c.Pos };
                    if (pos < 0 || pos >= c.Rows.Count) { FetchStatus = -1; c.Pos = Math.Clamp(pos + 1, 0, c.Rows.Count + 1); return Flow.Normal; }
                    var row = c.Rows[pos]; c.Pos = pos + 1; FetchStatus = 0;
                    for (int i = 0; i < fc.IntoVariables.Count && i < row.Length; i++) Assign(f, fc.IntoVariables[i].Name, row[i]);
                    return Flow.Normal;
                }
            // Closing a cursor that was never declared is silently ignored here, whereas SQL
            // Server raises error 16916.
            case CloseCursorStatement cc: if (_cursors.TryGetValue(cc.Cursor.Name.Value, out var cur)) cur.Rows = null; return Flow.Normal;
            case DeallocateCursorStatement dcs: _cursors.Remove(dcs.Cursor.Name.Value); _cursorDefs.Remove(dcs.Cursor.Name.Value); return Flow.Normal;
            // These statements are accepted and do nothing in this stub. WAITFOR returns at once,
            // SET ROWCOUNT and SET IDENTITY_INSERT have no effect, and CREATE SCHEMA, CREATE USER,
            // CREATE LOGIN and the rest of this list leave nothing behind, while SQL Server
            // carries each of them out.
            case DbccStatement: case WaitForStatement: case LabelStatement:
            case SetRowCountStatement: case SetIdentityInsertStatement: case SetTransactionIsolationLevelStatement: case SetCommandStatement: case SetOnOffStatement:
            case SetErrorLevelStatement: case SetTextSizeStatement:
            case AlterDatabaseStatement: case CreateSchemaStatement: case CreateTypeStatement: case SecurityStatement: case CreateLoginStatement: case CreateUserStatement:
            case AlterLoginStatement: case AlterUserStatement: case DropUserStatement: case DropLoginStatement: case CheckpointStatement: case CreateStatisticsStatement: case UpdateStatisticsStatement:
            case AlterIndexStatement: case EnableDisableTriggerStatement: case CreateFullTextIndexStatement: case DropStatisticsStatement:
                return Flow.Normal;
            // SQL Server supports GOTO with labels; this stub raises error 102 for GOTO and treats
            // labels as no-ops.
            case GoToStatement: throw new SqlError(102, "GOTO is not supported by the stand-in.");
        }
        throw new SqlError(102, $"Incorrect syntax near '{Translator.Text(st)}' (the stand-in does not support {st.GetType().Name}).", 15);
    }
    readonly Dictionary<string, SelectStatement> _cursorDefs = new(StringComparer.OrdinalIgnoreCase);

    static string SchemaOf(string tableSql) { int i = tableSql.LastIndexOf(".\"", StringComparison.Ordinal); return i > 0 ? tableSql[..i] : "main"; }

    // ---------------- expressions ----------------
    void Bind(SqliteCommand cmd, Translator tx, Frame f)
    {
        foreach (var n in tx.Vars)
        {
            var v = f.Find(n); if (v == null || v.Table != null) continue;
            var pn = Translator.ParamName(n);
            if (!cmd.Parameters.Contains(pn)) cmd.Parameters.AddWithValue(pn, v.Value ?? DBNull.Value);
        }
    }

    public object Eval(ScalarExpression e, Frame f, out TT t)
    {
        while (e is ParenthesisExpression pe) e = pe.Expression;
        switch (e)
        {
            case VariableReference vr: { var v = f.Find(vr.Name) ?? throw new SqlError(137, $"Must declare the scalar variable \"{vr.Name}\".", 15); t = v.Type; return v.Value; }
            case IntegerLiteral il when long.TryParse(il.Value, out var l): t = TT.Int; return l;
            case StringLiteral sl: t = sl.IsNational ? TT.NVar(sl.Value.Length) : TT.VarC(sl.Value.Length); return sl.Value;
            case NullLiteral: t = TT.Null; return null;
        }
        var tx = new Translator(this, f);
        var sql = "SELECT " + tx.E(e, null, out t);
        using var cmd = Conn.CreateCommand(); cmd.CommandText = sql; Bind(cmd, tx, f);
        if (Verbose) Console.WriteLine("      sqlite: " + sql);
        var r = cmd.ExecuteScalar();
        return r is DBNull ? null : r;
    }

    bool Cond(BooleanExpression b, Frame f)
    {
        var tx = new Translator(this, f);
        var sql = "SELECT CASE WHEN " + tx.B(b, null) + " THEN 1 ELSE 0 END";
        using var cmd = Conn.CreateCommand(); cmd.CommandText = sql; Bind(cmd, tx, f);
        if (Verbose) Console.WriteLine("      sqlite: " + sql);
        return cmd.ExecuteScalar() is long l && l == 1;
    }

    void Assign(Frame f, string name, object value)
    {
        var v = f.Find(name) ?? throw new SqlError(137, $"Must declare the scalar variable \"{name}\".", 15);
        v.Value = Conv.ToStore(value is DBNull ? null : value, v.Type);
    }

    void SetVar(SetVariableStatement sv, Frame f)
    {
        var v = f.Find(sv.Variable.Name) ?? throw new SqlError(137, $"Must declare the scalar variable \"{sv.Variable.Name}\".", 15);
        if (sv.CursorDefinition != null) { _cursorDefs[sv.Variable.Name] = sv.CursorDefinition.Select; return; }
        object val;
        if (sv.AssignmentKind == AssignmentKind.Equals) val = Eval(sv.Expression, f, out _);
        else
        {
            var op = sv.AssignmentKind switch { AssignmentKind.AddEquals => BinaryExpressionType.Add, AssignmentKind.SubtractEquals => BinaryExpressionType.Subtract, AssignmentKind.MultiplyEquals => BinaryExpressionType.Multiply, AssignmentKind.DivideEquals => BinaryExpressionType.Divide, AssignmentKind.ModEquals => BinaryExpressionType.Modulo, _ => BinaryExpressionType.Add };
            val = Eval(new BinaryExpression { FirstExpression = sv.Variable, SecondExpression = sv.Expression, BinaryExpressionType = op }, f, out _);
        }
        v.Value = Conv.ToStore(val, v.Type);
    }

    void RaiseError(RaiseErrorStatement re, Frame f)
    {
        var first = Eval(re.FirstParameter, f, out var ft);
        int sev = (int)Conv.ToLong(Eval(re.SecondParameter, f, out _)); int state = (int)Conv.ToLong(Eval(re.ThirdParameter, f, out _));
        var args = re.OptionalParameters.Select(p => Eval(p, f, out _)).ToList();
        int number = 50000; string msg;
        // A numeric message id gets the text "Error n" here, instead of the message SQL Server
        // looks up in sys.messages for that number.
        if (first is long n && ft.IsNumeric) { number = (int)n; msg = $"Error {n}"; }
        else msg = Printf(Conv.ToStr(first) ?? "", args);
        var e = new SqlError(number, msg, (byte)Math.Clamp(sev, 0, 25)) { State = (byte)Math.Clamp(state, 0, 255) };
        if (sev <= 10) { W.Message(number, e.State, e.Class, msg, false, f.ProcName, re.StartLine); return; }
        LastError = number;
        throw e;
    }

    static string Printf(string fmt, List<object> args)
    {
        int k = 0;
        // Flags, width and precision are matched but dropped, so %5d or %.3s print the whole value
        // unpadded and uncut, and %o prints the value as text rather than octal. RAISERROR in SQL
        // Server applies all of these.
        return Regex.Replace(fmt, @"%[-+ 0#]*(\d+|\*)?(?:\.(\d+|\*))?(?:h|l)?([sdiuoxX%])", m =>
        {
            if (m.Groups[3].Value == "%") return "%";
            var a = k < args.Count ? args[k++] : null;
            if (a == null) return "(null)";
            return m.Groups[3].Value switch { "d" or "i" or "u" => Conv.ToLong(a).ToString(CultureInfo.InvariantCulture), "x" => Conv.ToLong(a).ToString("x"), "X" => Conv.ToLong(a).ToString("X"), _ => Conv.ToStr(a) };
        });
    }

    // ---------------- queries ----------------
    List<object[]> RunRows(string sql, Translator tx, Frame f, out int fields, List<string> names = null)
    {
        using var cmd = Conn.CreateCommand(); cmd.CommandText = sql; Bind(cmd, tx, f);
        if (Verbose) Console.WriteLine("      sqlite: " + sql);
        using var r = cmd.ExecuteReader();
        fields = r.FieldCount;
        if (names != null) for (int i = 0; i < r.FieldCount; i++) names.Add(r.GetName(i));
        var rows = new List<object[]>();
        while (r.Read()) { var v = new object[r.FieldCount]; r.GetValues(v); for (int i = 0; i < v.Length; i++) if (v[i] is DBNull) v[i] = null; rows.Add(v); }
        return rows;
    }

    int RunNonQuery(string sql, Translator tx, Frame f)
    {
        using var cmd = Conn.CreateCommand(); cmd.CommandText = sql; Bind(cmd, tx, f);
        if (Verbose) Console.WriteLine("      sqlite: " + sql);
        return cmd.ExecuteNonQuery();
    }

    void Select(SelectStatement ss, Frame f)
    {
        var tx = new Translator(this, f);
        var assigns = new List<(string var, int idx)>();
        if (ss.Into != null) { SelectInto(ss, f, tx); return; }
        var sql = tx.Query(ss.QueryExpression, null, out var cols, true, assigns);
        var names = new List<string>();
        var rows = RunRows(sql, tx, f, out int fields, names);
        RowCount = rows.Count;
        if (assigns.Count > 0)
        {
            foreach (var row in rows) foreach (var (v, idx) in assigns) Assign(f, v, row[idx]);
            return;
        }
        SendRows(cols, names, rows, f);
    }

    public void SendRows(List<OutCol> cols, List<string> names, List<object[]> rows, Frame f)
    {
        if (_capture != null) { _capture.Rows.AddRange(rows); return; }
        int n = names.Count;
        bool aligned = cols != null && cols.Count == n && cols.All(c => c.Name != "*");
        var defs = new List<ColDef>();
        for (int i = 0; i < n; i++)
        {
            string name = aligned ? cols[i].Name : names[i].StartsWith("__c") ? "" : names[i];
            TT t = aligned && cols[i].Type.Known ? cols[i].Type : Guess(rows, i);
            if (t.IsString && !t.IsMax)
            {
                // never cut a value to an inferred length: widen the column to what the rows hold
                int longest = 0; foreach (var r in rows) if (r[i] != null) longest = Math.Max(longest, Conv.ToStr(r[i])?.Length ?? 0);
                if (longest > t.Len) t = new TT(t.IsUnicode ? K.NVarChar : K.VarChar) { Len = longest > 4000 ? -1 : longest, IsMax = longest > 4000 };
            }
            defs.Add(new ColDef(name, t));
        }
        W.ColMetadata(defs);
        foreach (var r in rows) W.Row(defs, r);
        DoneStmt(f, 0xC1, rows.Count, true);
    }

    /// <summary>
    /// Used when the column type is unknown, it guesses from the values. A column with no non-null
    /// value is reported as int, whole numbers within 32 bits as int, larger ones as bigint, and
    /// mixes with reals as float. SQL Server reports the expression's own type whatever the rows
    /// hold.
    /// </summary>
    static TT Guess(List<object[]> rows, int i)
    {
        var vals = rows.Select(r => r[i]).Where(v => v != null).ToList();
        if (vals.Count == 0) return TT.Int;
        if (vals.All(v => v is long)) return vals.All(v => (long)v is >= int.MinValue and <= int.MaxValue) ? TT.Int : TT.BigInt;
        if (vals.All(v => v is long or double)) return TT.Float;
        if (vals.All(v => v is byte[])) return new TT(K.VarBinary) { IsMax = true };
        return TT.NVar(vals.Max(v => Conv.ToStr(v)?.Length ?? 0) > 4000 ? -1 : 4000);
    }

    void SelectInto(SelectStatement ss, Frame f, Translator tx)
    {
        var sql = tx.Query(ss.QueryExpression, null, out var cols, true);
        var target = ss.Into;
        string schema; string tname = target.BaseIdentifier.Value;
        if (tname.StartsWith('#')) schema = "temp";
        else schema = Sch(target.DatabaseIdentifier != null ? Srv.Canon(target.DatabaseIdentifier.Value) : f.Db);
        if (cols.Any(c => c.Name == "*"))
        {
            RunNonQuery($"CREATE {(schema == "temp" ? "TEMP " : "")}TABLE {(schema == "temp" ? "" : schema + ".")}{Translator.Q(tname)} AS {sql}", tx, f);
        }
        else
        {
            var probe = RunRows($"SELECT * FROM ({sql}) LIMIT 200", tx, f, out _);
            var defs = cols.Select((c, i) => Translator.Q(c.Name == "" ? "Column" + (i + 1) : c.Name) + " " + (c.Type.Known ? c.Type.Decl : Guess(probe, i).Decl) + ((c.Type.Known ? c.Type : Guess(probe, i)).IsString ? " COLLATE TSQL" : ""));
            Exec($"CREATE {(schema == "temp" ? "TEMP " : "")}TABLE {(schema == "temp" ? "" : schema + ".")}{Translator.Q(tname)} ({string.Join(", ", defs)})");
            RunNonQuery($"INSERT INTO {schema}.{Translator.Q(tname)} SELECT * FROM ({sql})", tx, f);
        }
        if (schema == "temp" && f.Depth > 0) f.TempTables.Add(tname);
        Srv.SchemaChanged();
        RowCount = Convert.ToInt64(Scalar("SELECT changes()"));
        DoneStmt(f, 0xC1, RowCount, true);
    }

    // ---------------- DML ----------------
    (string sql, List<OutCol> cols, string tname, string schema) Target(TableReference t, Frame f, Translator tx)
    {
        switch (t)
        {
            case NamedTableReference nt:
                {
                    var r = Resolve(nt.SchemaObject, f, tx);
                    // Views and table-valued functions resolve to a parenthesized subquery, so
                    // every view fails here with error 4405. SQL Server allows INSERT, UPDATE and
                    // DELETE through a view when the change touches one base table.
                    if (r.Sql.StartsWith("(")) throw new SqlError(4405, $"View or function '{nt.SchemaObject.BaseIdentifier.Value}' is not updatable (stand-in).");
                    return (r.Sql, r.Cols, nt.SchemaObject.BaseIdentifier.Value, SchemaOf(r.Sql));
                }
            case VariableTableReference vt:
                {
                    var v = f.Find(vt.Variable.Name) ?? throw new SqlError(1087, $"Must declare the table variable \"{vt.Variable.Name}\".", 15);
                    return ("temp." + Translator.Q(v.Table), TableCols("temp", v.Table), v.Table, "temp");
                }
        }
        throw new SqlError(102, "Unsupported DML target " + t.GetType().Name);
    }

    static bool NeedsConv(TT from, TT to)
    {
        if (!to.Known || from.K == K.Null) return false;
        if (from.K == to.K && to.K != K.Decimal && to.K is not (K.Char or K.NChar)) return false;
        if (from.IsString && to.IsString && to.K is not (K.Char or K.NChar)) return false;
        if (from.IsInteger && to.K is K.Int or K.BigInt) return false;
        return true;
    }
    static string ConvSql(string sql, TT from, TT to) => NeedsConv(from, to) ? $"t_cv({Translator.Lit(to.ToString())},{sql})" : sql;

    long? IdentityOf(string schema, string tname)
    {
        if (schema == "temp") return Scalar("SELECT 1 FROM temp.sqlite_master WHERE name = $n AND sql LIKE '%AUTOINCREMENT%'", ("$n", tname)) != null ? 1 : null;
        return Scalar($"SELECT 1 FROM {schema}.__identity WHERE tbl = $n", ("$n", tname)) != null ? 1 : null;
    }

    void Insert(InsertStatement ins, Frame f)
    {
        var spec = ins.InsertSpecification;
        var tx = new Translator(this, f);
        var (tsql, tcols, tname, schema) = Target(spec.Target, f, tx);
        bool hasIdentity = IdentityOf(schema, tname) != null;
        List<OutCol> cols;
        if (spec.Columns.Count > 0)
            cols = spec.Columns.Select(c => { var n = c.MultiPartIdentifier.Identifiers[^1].Value; return tcols.FirstOrDefault(x => x.Name.Equals(n, StringComparison.OrdinalIgnoreCase)) ?? throw new SqlError(207, $"Invalid column name '{n}'."); }).ToList();
        else cols = tcols.Where(c => !(hasIdentity && IsIdentityCol(schema, tname, c.Name))).ToList();
        string colList = "(" + string.Join(",", cols.Select(c => Translator.Q(c.Name))) + ")";
        string sql;
        List<object[]> execRows = null;
        switch (spec.InsertSource)
        {
            case ValuesInsertSource vs when vs.IsDefaultValues: sql = $"INSERT INTO {tsql} DEFAULT VALUES"; break;
            case ValuesInsertSource vs:
                {
                    var rows = new List<string>();
                    bool anyDefault = vs.RowValues.Any(r => r.ColumnValues.Any(v => v is DefaultLiteral));
                    if (anyDefault && vs.RowValues.Count == 1)
                    {
                        var rv = vs.RowValues[0]; var keep = new List<int>();
                        for (int i = 0; i < rv.ColumnValues.Count; i++) if (rv.ColumnValues[i] is not DefaultLiteral) keep.Add(i);
                        cols = keep.Select(i => cols[i]).ToList(); colList = "(" + string.Join(",", cols.Select(c => Translator.Q(c.Name))) + ")";
                        rows.Add("(" + string.Join(",", keep.Select((i, k) => { var s = tx.E(rv.ColumnValues[i], null, out var t); return ConvSql(s, t, cols[k].Type); })) + ")");
                        if (keep.Count == 0) { sql = $"INSERT INTO {tsql} DEFAULT VALUES"; break; }
                    }
                    else
                        foreach (var rv in vs.RowValues)
                        {
                            // A count mismatch always raises error 110 with the fewer-columns
                            // text, even when there are more columns than values. In that case SQL
                            // Server raises error 109 instead.
                            if (rv.ColumnValues.Count != cols.Count) throw new SqlError(110, "There are fewer columns in the INSERT statement than values specified in the VALUES clause. The number of values in the VALUES clause must match the number of columns specified in the INSERT statement.");
                            rows.Add("(" + string.Join(",", rv.ColumnValues.Select((v, i) => { var s = tx.E(v, null, out var t); return ConvSql(s, t, cols[i].Type); })) + ")");
                        }
                    sql = $"INSERT INTO {tsql} {colList} VALUES {string.Join(",", rows)}";
                    break;
                }
            case SelectInsertSource sis:
                {
                    var q = tx.Query(sis.Select, null, out var qcols, true);
                    if (qcols.Any(c => c.Name == "*") || qcols.Count != cols.Count) sql = $"INSERT INTO {tsql} {colList} {q}";
                    else
                    {
                        var names = Enumerable.Range(0, qcols.Count).Select(i => "c" + i).ToList();
                        sql = $"WITH __src({string.Join(",", names)}) AS ({q}) INSERT INTO {tsql} {colList} SELECT {string.Join(",", names.Select((n, i) => ConvSql(n, qcols[i].Type, cols[i].Type)))} FROM __src";
                    }
                    break;
                }
            case ExecuteInsertSource eis:
                {
                    var saved = W; var capture = new ResultCapture(); _capture = capture; W = new TokenWriter();
                    try { ExecuteSpec(eis.Execute, f); } finally { W = saved; _capture = null; }
                    execRows = capture.Rows;
                    sql = null; break;
                }
            default: throw new SqlError(102, "Unsupported INSERT source");
        }
        long n;
        if (execRows != null)
        {
            n = 0;
            foreach (var row in execRows)
            {
                using var cmd = Conn.CreateCommand();
                cmd.CommandText = $"INSERT INTO {tsql} {colList} VALUES ({string.Join(",", cols.Select((c, i) => ConvSql("$p" + i, TT.Unknown, c.Type)))})";
                // Rows from INSERT ... EXEC are matched to columns by position, with extra values
                // dropped and missing ones stored as NULL. SQL Server instead fails with error 213
                // when the column counts differ.
                for (int i = 0; i < cols.Count; i++) cmd.Parameters.AddWithValue("$p" + i, i < row.Length ? row[i] ?? DBNull.Value : DBNull.Value);
                n += cmd.ExecuteNonQuery();
            }
        }
        else n = RunNonQuery(sql, tx, f);
        RowCount = n;
        if (hasIdentity && n > 0) { LastIdentity = (long)Scalar("SELECT last_insert_rowid()"); LastScopeIdentity = LastIdentity; }
        DoneStmt(f, 0xC3, n, true);
    }

    bool IsIdentityCol(string schema, string tname, string col)
    {
        if (schema == "temp")
        {
            var sql = Scalar("SELECT sql FROM temp.sqlite_master WHERE name = $n", ("$n", tname)) as string ?? "";
            return Regex.IsMatch(sql, "\"" + Regex.Escape(col) + "\" INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase);
        }
        return Scalar($"SELECT 1 FROM {schema}.__identity WHERE tbl = $n AND col = $c COLLATE NOCASE", ("$n", tname), ("$c", col)) != null;
    }

    sealed class ResultCapture { public List<object[]> Rows = new(); }
    ResultCapture _capture;

    /// Finds the table reference a DML target names (its alias or its table name) in a FROM clause.
    static NamedTableReference FindTarget(IList<TableReference> refs, string name)
    {
        foreach (var r in refs)
        {
            switch (r)
            {
                case NamedTableReference nt:
                    if (string.Equals(nt.Alias?.Value ?? nt.SchemaObject.BaseIdentifier.Value, name, StringComparison.OrdinalIgnoreCase)) return nt;
                    break;
                case QualifiedJoin qj: { var x = FindTarget(new[] { qj.FirstTableReference, qj.SecondTableReference }, name); if (x != null) return x; break; }
                case UnqualifiedJoin uj: { var x = FindTarget(new[] { uj.FirstTableReference, uj.SecondTableReference }, name); if (x != null) return x; break; }
                case JoinParenthesisTableReference jp: { var x = FindTarget(new[] { jp.Join }, name); if (x != null) return x; break; }
            }
        }
        return null;
    }

    void Update(UpdateStatement up, Frame f)
    {
        var spec = up.UpdateSpecification;
        var tx = new Translator(this, f);
        string targetName = spec.Target is NamedTableReference tn ? tn.SchemaObject.BaseIdentifier.Value : (spec.Target as VariableTableReference)?.Variable.Name;
        var inFrom = spec.FromClause != null && spec.Target is NamedTableReference tn2 && tn2.SchemaObject.SchemaIdentifier == null && tn2.SchemaObject.DatabaseIdentifier == null ? FindTarget(spec.FromClause.TableReferences, targetName) : null;
        var (tsql, tcols, tname, schema) = Target(inFrom ?? spec.Target, f, tx);
        var sets = new List<(string col, ScalarExpression val, AssignmentKind kind, string var)>();
        foreach (var sc in spec.SetClauses)
        {
            if (sc is AssignmentSetClause a)
                sets.Add((a.Column?.MultiPartIdentifier.Identifiers[^1].Value, a.NewValue, a.AssignmentKind, a.Variable?.Name));
            else throw new SqlError(102, "Unsupported SET clause");
        }
        // SQL Server allows SET @var = expression inside UPDATE; this stub rejects it with error
        // 102.
        if (sets.Any(s => s.var != null)) throw new SqlError(102, "SET @variable inside UPDATE is not supported by the stand-in.");
        TT ColT(string c) => tcols.FirstOrDefault(x => x.Name.Equals(c, StringComparison.OrdinalIgnoreCase))?.Type ?? throw new SqlError(207, $"Invalid column name '{c}'.");
        string ValSql(Scope sc, (string col, ScalarExpression val, AssignmentKind kind, string var) s)
        {
            var v = tx.E(s.val, sc, out var t); var ct = ColT(s.col);
            if (s.kind != AssignmentKind.Equals)
            {
                string op = s.kind switch { AssignmentKind.AddEquals => ct.IsString ? "||" : "+", AssignmentKind.SubtractEquals => "-", AssignmentKind.MultiplyEquals => "*", AssignmentKind.DivideEquals => "/", _ => "+" };
                v = $"({Translator.Q(s.col)} {op} {v})";
            }
            return ConvSql(v, t, ct);
        }
        string sql;
        string top = spec.TopRowFilter != null ? " LIMIT " + tx.E(spec.TopRowFilter.Expression, null, out _) : "";
        if (spec.FromClause == null)
        {
            var sc = new Scope(null); string alias = tname;
            sc.Srcs.Add(new Src { Alias = alias, Cols = tcols });
            var setSql = string.Join(", ", sets.Select(s => Translator.Q(s.col) + " = " + ValSql(sc, s)));
            string where = spec.WhereClause != null ? " WHERE " + tx.B(spec.WhereClause.SearchCondition, sc) : "";
            if (top != "") where = $" WHERE rowid IN (SELECT rowid FROM {tsql} AS {Translator.Q(alias)}{where}{top})";
            sql = $"UPDATE {tsql} AS {Translator.Q(alias)} SET {setSql}{where}";
        }
        else
        {
            var sc = new Scope(null);
            var from = string.Join(", ", spec.FromClause.TableReferences.Select(r => tx.TableRef(r, sc)));
            string alias = inFrom != null ? (inFrom.Alias?.Value ?? inFrom.SchemaObject.BaseIdentifier.Value) : tname;
            if (inFrom == null) { from = $"{tsql} AS {Translator.Q(alias)}, " + from; sc.Srcs.Add(new Src { Alias = alias, Cols = tcols }); }
            var vals = sets.Select((s, i) => ValSql(sc, s) + " AS __v" + i).ToList();
            string where = spec.WhereClause != null ? " WHERE " + tx.B(spec.WhereClause.SearchCondition, sc) : "";
            sql = $"UPDATE {tsql} AS __upd SET {string.Join(", ", sets.Select((s, i) => Translator.Q(s.col) + " = __u.__v" + i))} FROM (SELECT {Translator.Q(alias)}.rowid AS __rid, {string.Join(", ", vals)} FROM {from}{where}{top}) AS __u WHERE __upd.rowid = __u.__rid";
        }
        long n = RunNonQuery(sql, tx, f);
        RowCount = n;
        DoneStmt(f, 0xC5, n, true);
    }

    void Delete(DeleteStatement del, Frame f)
    {
        var spec = del.DeleteSpecification;
        var tx = new Translator(this, f);
        string targetName = spec.Target is NamedTableReference tn ? tn.SchemaObject.BaseIdentifier.Value : null;
        var inFrom = spec.FromClause != null && targetName != null && ((NamedTableReference)spec.Target).SchemaObject.SchemaIdentifier == null && ((NamedTableReference)spec.Target).SchemaObject.DatabaseIdentifier == null ? FindTarget(spec.FromClause.TableReferences, targetName) : null;
        var (tsql, tcols, tname, schema) = Target(inFrom ?? spec.Target, f, tx);
        string sql;
        string top = spec.TopRowFilter != null ? " LIMIT " + tx.E(spec.TopRowFilter.Expression, null, out _) : "";
        if (spec.FromClause == null)
        {
            var sc = new Scope(null); sc.Srcs.Add(new Src { Alias = tname, Cols = tcols });
            string where = spec.WhereClause != null ? " WHERE " + tx.B(spec.WhereClause.SearchCondition, sc) : "";
            if (top != "") where = $" WHERE rowid IN (SELECT rowid FROM {tsql} AS {Translator.Q(tname)}{where}{top})";
            sql = $"DELETE FROM {tsql} AS {Translator.Q(tname)}{where}";
        }
        else
        {
            var sc = new Scope(null);
            var from = string.Join(", ", spec.FromClause.TableReferences.Select(r => tx.TableRef(r, sc)));
            string alias = inFrom != null ? (inFrom.Alias?.Value ?? inFrom.SchemaObject.BaseIdentifier.Value) : tname;
            if (inFrom == null) { from = $"{tsql} AS {Translator.Q(alias)}, " + from; sc.Srcs.Add(new Src { Alias = alias, Cols = tcols }); }
            string where = spec.WhereClause != null ? " WHERE " + tx.B(spec.WhereClause.SearchCondition, sc) : "";
            sql = $"DELETE FROM {tsql} WHERE rowid IN (SELECT {Translator.Q(alias)}.rowid FROM {from}{where}{top})";
        }
        long n = RunNonQuery(sql, tx, f);
        RowCount = n;
        DoneStmt(f, 0xC4, n, true);
    }
}
