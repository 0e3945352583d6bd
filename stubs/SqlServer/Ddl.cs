// Stand-in for Microsoft SQL Server: DDL (tables, indexes, procedures, functions, views), EXEC and BACKUP/RESTORE.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public sealed partial class Session
{
    // ---------------- tables ----------------
    void CreateTable(CreateTableStatement ct, Frame f)
    {
        var n = ct.SchemaObjectName; string tname = n.BaseIdentifier.Value;
        bool temp = tname.StartsWith('#');
        string dbn = temp ? null : n.DatabaseIdentifier != null ? Srv.Canon(n.DatabaseIdentifier.Value) ?? throw new SqlError(911, $"Database '{n.DatabaseIdentifier.Value}' does not exist.") : f.Db;
        string schema = temp ? "temp" : Sch(dbn);
        if (Scalar($"SELECT 1 FROM {schema}.sqlite_master WHERE type IN ('table','view') AND name = $n COLLATE NOCASE", ("$n", tname)) != null || (!temp && FindObject(dbn, tname, null) != null))
            throw new SqlError(2714, $"There is already an object named '{tname}' in the database.");
        CreateTableFrom(ct.Definition, schema, tname, f, temp);
        if (temp && f.Depth > 0) f.TempTables.Add(tname);
    }

    string DefaultSql(ScalarExpression e, Frame f)
    {
        while (e is ParenthesisExpression p) e = p.Expression;
        // GETUTCDATE is given local time here as well, unlike SQL Server, which returns UTC for
        // it.
        if (e is FunctionCall fc && fc.FunctionName.Value.ToUpperInvariant() is "GETDATE" or "SYSDATETIME" or "CURRENT_TIMESTAMP" or "GETUTCDATE")
            return "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))";
        if (e is ParameterlessCall) return "(strftime('%Y-%m-%d %H:%M:%f','now','localtime'))";
        var tx = new Translator(this, f);
        var s = tx.E(e, null, out _);
        return "(" + s + ")";
    }

    void CreateTableFrom(TableDefinition def, string schema, string tname, Frame f, bool temp)
    {
        var lines = new List<string>();
        var identity = def.ColumnDefinitions.FirstOrDefault(c => c.IdentityOptions != null);
        var after = new List<string>();
        string Cols(IEnumerable<ColumnWithSortOrder> cs) => string.Join(",", cs.Select(c => Translator.Q(c.Column.MultiPartIdentifier.Identifiers[^1].Value)));
        string Fk(ForeignKeyConstraintDefinition fk)
        {
            var sb = new StringBuilder($" REFERENCES {Translator.Q(fk.ReferenceTableName.BaseIdentifier.Value)}");
            if (fk.ReferencedTableColumns.Count > 0) sb.Append("(" + string.Join(",", fk.ReferencedTableColumns.Select(c => Translator.Q(c.Value))) + ")");
            sb.Append(fk.DeleteAction switch { DeleteUpdateAction.Cascade => " ON DELETE CASCADE", DeleteUpdateAction.SetNull => " ON DELETE SET NULL", DeleteUpdateAction.SetDefault => " ON DELETE SET DEFAULT", _ => "" });
            sb.Append(fk.UpdateAction switch { DeleteUpdateAction.Cascade => " ON UPDATE CASCADE", DeleteUpdateAction.SetNull => " ON UPDATE SET NULL", DeleteUpdateAction.SetDefault => " ON UPDATE SET DEFAULT", _ => "" });
            return sb.ToString();
        }
        var tableDefaults = def.TableConstraints.OfType<DefaultConstraintDefinition>().ToDictionary(d => d.Column.Value, d => d.Expression, StringComparer.OrdinalIgnoreCase);
        foreach (var c in def.ColumnDefinitions)
        {
            string cn = c.ColumnIdentifier.Value;
            // The identity column becomes the table's rowid key, so it is unique and acts as
            // primary key even without a PRIMARY KEY clause, whereas an IDENTITY column in SQL
            // Server is not a key by itself.
            if (c == identity) { lines.Add(Translator.Q(cn) + " INTEGER PRIMARY KEY AUTOINCREMENT"); continue; }
            var sb = new StringBuilder(Translator.Q(cn));
            TT t = c.DataType != null ? TT.From(c.DataType) : TT.Unknown;
            if (c.ComputedColumnExpression != null)
            {
                var tx = new Translator(this, f);
                var sc = new Scope(null); sc.Srcs.Add(new Src { Alias = tname, Cols = new List<OutCol>() });
                var e = tx.E(c.ComputedColumnExpression, null, out var et);
                e = Regex.Replace(e, "^\"" + Regex.Escape(tname) + "\"\\.", "");
                sb.Append(et.Known ? " " + et.Decl : "").Append($" AS ({e}) VIRTUAL");
                lines.Add(sb.ToString()); continue;
            }
            sb.Append(' ').Append(t.Known ? t.Decl : Translator.Text(c.DataType));
            if (t.IsString) sb.Append(" COLLATE TSQL");
            foreach (var k in c.Constraints)
            {
                switch (k)
                {
                    case NullableConstraintDefinition nc: if (!nc.Nullable) sb.Append(" NOT NULL"); break;
                    case UniqueConstraintDefinition uc: sb.Append(uc.IsPrimaryKey && identity == null ? " PRIMARY KEY" : " UNIQUE"); break;
                    case DefaultConstraintDefinition dc: sb.Append(" DEFAULT ").Append(DefaultSql(dc.Expression, f)); break;
                    case ForeignKeyConstraintDefinition fk: if (!temp) sb.Append(Fk(fk)); break;
                }
            }
            if (c.DefaultConstraint != null) sb.Append(" DEFAULT ").Append(DefaultSql(c.DefaultConstraint.Expression, f));
            else if (tableDefaults.TryGetValue(cn, out var de)) sb.Append(" DEFAULT ").Append(DefaultSql(de, f));
            lines.Add(sb.ToString());
        }
        foreach (var k in def.TableConstraints)
        {
            switch (k)
            {
                case UniqueConstraintDefinition uc:
                    if (identity != null && uc.IsPrimaryKey && uc.Columns.Count == 1 && uc.Columns[0].Column.MultiPartIdentifier.Identifiers[^1].Value.Equals(identity.ColumnIdentifier.Value, StringComparison.OrdinalIgnoreCase)) break;
                    lines.Add((uc.IsPrimaryKey && identity == null ? "PRIMARY KEY (" : "UNIQUE (") + Cols(uc.Columns) + ")"); break;
                case ForeignKeyConstraintDefinition fk:
                    if (!temp) lines.Add("FOREIGN KEY (" + string.Join(",", fk.Columns.Select(c => Translator.Q(c.Value))) + ")" + Fk(fk)); break;
            }
        }
        string prefix = schema == "temp" ? "CREATE TEMP TABLE " : "CREATE TABLE " + schema + ".";
        Exec($"{prefix}{Translator.Q(tname)} ({string.Join(", ", lines)})");
        if (identity != null)
        {
            long seed = 1, inc = 1;
            if (identity.IdentityOptions.IdentitySeed != null) seed = Conv.ToLong(Eval(identity.IdentityOptions.IdentitySeed, f, out _));
            if (identity.IdentityOptions.IdentityIncrement != null) inc = Conv.ToLong(Eval(identity.IdentityOptions.IdentityIncrement, f, out _));
            Exec($"INSERT INTO {schema}.sqlite_sequence(name, seq) VALUES ({Translator.Lit(tname)}, {seed - 1})");
            if (schema != "temp") Exec($"INSERT OR REPLACE INTO {schema}.__identity(tbl, col, seed, inc) VALUES ({Translator.Lit(tname)}, {Translator.Lit(identity.ColumnIdentifier.Value)}, {seed}, {inc})");
        }
        foreach (var ix in def.Indexes)
            Exec($"CREATE {(ix.Unique ? "UNIQUE " : "")}INDEX {(schema == "temp" ? "temp" : schema)}.{Translator.Q(tname + "_" + ix.Name.Value)} ON {Translator.Q(tname)} ({Cols(ix.Columns)})");
        Srv.SchemaChanged();
    }

    void AlterTable(AlterTableStatement at, Frame f)
    {
        var tx = new Translator(this, f);
        var r = Resolve(at.SchemaObjectName, f, tx);
        if (r.Sql.StartsWith("(")) throw new SqlError(4405, "Cannot alter a view (stand-in).");
        string schema = SchemaOf(r.Sql), tname = at.SchemaObjectName.BaseIdentifier.Value;
        switch (at)
        {
            case AlterTableAddTableElementStatement add:
                foreach (var c in add.Definition.ColumnDefinitions)
                {
                    var t = c.DataType != null ? TT.From(c.DataType) : TT.Unknown;
                    var sb = new StringBuilder($"ALTER TABLE {r.Sql} ADD COLUMN {Translator.Q(c.ColumnIdentifier.Value)} {(t.Known ? t.Decl : "")}");
                    if (t.IsString) sb.Append(" COLLATE TSQL");
                    bool notNull = c.Constraints.OfType<NullableConstraintDefinition>().Any(x => !x.Nullable);
                    var dflt = c.DefaultConstraint?.Expression ?? c.Constraints.OfType<DefaultConstraintDefinition>().FirstOrDefault()?.Expression;
                    if (dflt != null)
                    {
                        var ds = DefaultSql(dflt, f);
                        // The default is fixed to the time of the ALTER, so rows inserted later
                        // also get that time, whereas SQL Server evaluates GETDATE again for each
                        // insert.
                        if (ds.Contains("strftime")) ds = "'" + Conv.Iso(DateTime.Now) + "'"; // SQLite's ADD COLUMN needs a constant default
                        sb.Append(" DEFAULT ").Append(ds);
                        // NOT NULL is kept only together with a default; a new NOT NULL column
                        // without one is added as nullable, whereas SQL Server rejects such a
                        // column on a table that has rows.
                        if (notNull) sb.Append(" NOT NULL");
                    }
                    var fk = c.Constraints.OfType<ForeignKeyConstraintDefinition>().FirstOrDefault();
                    // A REFERENCES clause is added only when the column has no default, and only
                    // CASCADE actions carry over; SET NULL and SET DEFAULT are dropped, unlike SQL
                    // Server.
                    if (fk != null && dflt == null) sb.Append($" REFERENCES {Translator.Q(fk.ReferenceTableName.BaseIdentifier.Value)}" + (fk.ReferencedTableColumns.Count > 0 ? "(" + string.Join(",", fk.ReferencedTableColumns.Select(x => Translator.Q(x.Value))) + ")" : "")
                        + (fk.DeleteAction == DeleteUpdateAction.Cascade ? " ON DELETE CASCADE" : "") + (fk.UpdateAction == DeleteUpdateAction.Cascade ? " ON UPDATE CASCADE" : ""));
                    Exec(sb.ToString());
                    // Only existing rows get numbers, taken from rowid; seed and increment are not
                    // applied and rows inserted later get no value, whereas SQL Server keeps
                    // generating identity values.
                    if (c.IdentityOptions != null) Exec($"UPDATE {r.Sql} SET {Translator.Q(c.ColumnIdentifier.Value)} = rowid");
                    if (c.Constraints.OfType<UniqueConstraintDefinition>().Any())
                        Exec($"CREATE UNIQUE INDEX {schema}.{Translator.Q(tname + "_" + c.ColumnIdentifier.Value + "_UQ")} ON {Translator.Q(tname)} ({Translator.Q(c.ColumnIdentifier.Value)})");
                }
                foreach (var k in add.Definition.TableConstraints)
                {
                    if (k is UniqueConstraintDefinition uc)
                    {
                        string ixn = uc.ConstraintIdentifier?.Value ?? (tname + (uc.IsPrimaryKey ? "_PK" : "_UQ"));
                        Exec($"CREATE UNIQUE INDEX IF NOT EXISTS {schema}.{Translator.Q(ixn)} ON {Translator.Q(tname)} ({string.Join(",", uc.Columns.Select(c => Translator.Q(c.Column.MultiPartIdentifier.Identifiers[^1].Value)))})");
                    }
                    else if (k is ForeignKeyConstraintDefinition fk2) AddForeignKey(r.Sql, schema, tname, fk2);
                    // DEFAULT ... FOR col and CHECK constraints added later are not enforced by the stand-in
                }
                break;
            case AlterTableDropTableElementStatement drop:
                foreach (var el in drop.AlterTableDropTableElements)
                {
                    if (el.TableElementType == TableElementType.Column)
                        Exec($"ALTER TABLE {r.Sql} DROP COLUMN {Translator.Q(el.Name.Value)}");
                    else
                    {
                        // Any other element is looked up only as an index of that name, so
                        // dropping a FOREIGN KEY, CHECK or DEFAULT constraint does nothing here,
                        // whereas SQL Server removes it.
                        var ix = Scalar($"SELECT name FROM {schema}.sqlite_master WHERE type='index' AND name = $n COLLATE NOCASE", ("$n", el.Name.Value));
                        if (ix != null) Exec($"DROP INDEX {schema}.{Translator.Q((string)ix)}");
                    }
                }
                break;
            case AlterTableAlterColumnStatement alt:
                {
                    if (alt.DataType == null) break;
                    var t = TT.From(alt.DataType);
                    // Only the type is changed; NULL or NOT NULL given with ALTER COLUMN is not
                    // applied, whereas SQL Server changes the column's nullability too.
                    RebuildColumnType(r.Sql, schema, tname, alt.ColumnIdentifier.Value, t, alt.AlterTableAlterColumnOption == AlterTableAlterColumnOption.NoOptionDefined ? (bool?)null : null);
                    break;
                }
            default: break; // NOCHECK / CHECK CONSTRAINT, triggers: nothing to do
        }
        Srv.SchemaChanged();
    }

    /// SQLite cannot change a column's type or add a FOREIGN KEY: edit the stored CREATE TABLE text (schema_version bump).
    void EditTableSql(string schema, string tname, Func<string, string> edit)
    {
        var sql = (string)Scalar($"SELECT sql FROM {schema}.sqlite_master WHERE type='table' AND name = $n COLLATE NOCASE", ("$n", tname));
        if (sql == null) return;
        var nsql = edit(sql);
        if (nsql == sql) return;
        var ver = Convert.ToInt64(Scalar($"PRAGMA {schema}.schema_version"));
        Exec("PRAGMA writable_schema=ON");
        try
        {
            using (var c = Conn.CreateCommand())
            {
                c.CommandText = $"UPDATE {schema}.sqlite_master SET sql = $s WHERE type='table' AND name = $n COLLATE NOCASE";
                c.Parameters.AddWithValue("$s", nsql); c.Parameters.AddWithValue("$n", tname); c.ExecuteNonQuery();
            }
            Exec($"PRAGMA {schema}.schema_version = {ver + 1}");
        }
        finally { Exec("PRAGMA writable_schema=OFF"); }
        if (TranCount == 0) { DetachAll(); }
    }

    void RebuildColumnType(string tsql, string schema, string tname, string col, TT t, bool? nullable)
    {
        EditTableSql(schema, tname, sql =>
        {
            var rx = new Regex("(\"" + Regex.Escape(col) + "\"\\s+)([A-Za-z]+(?:\\s*\\([^)]*\\))?)", RegexOptions.IgnoreCase);
            return rx.Replace(sql, m => m.Groups[1].Value + t.Decl, 1);
        });
        if (t.IsDate || t.IsNumeric) Exec($"UPDATE {tsql} SET {Translator.Q(col)} = t_cv({Translator.Lit(t.ToString())}, {Translator.Q(col)})");
    }

    void AddForeignKey(string tsql, string schema, string tname, ForeignKeyConstraintDefinition fk)
    {
        var refCols = fk.ReferencedTableColumns.Count > 0 ? "(" + string.Join(",", fk.ReferencedTableColumns.Select(c => Translator.Q(c.Value))) + ")" : "";
        string clause = $", FOREIGN KEY ({string.Join(",", fk.Columns.Select(c => Translator.Q(c.Value)))}) REFERENCES {Translator.Q(fk.ReferenceTableName.BaseIdentifier.Value)}{refCols}"
            + (fk.DeleteAction == DeleteUpdateAction.Cascade ? " ON DELETE CASCADE" : "") + (fk.UpdateAction == DeleteUpdateAction.Cascade ? " ON UPDATE CASCADE" : "");
        EditTableSql(schema, tname, sql => sql.TrimEnd().EndsWith(")") ? sql.TrimEnd()[..^1] + clause + ")" : sql);
    }

    void DropTables(DropTableStatement dt, Frame f)
    {
        foreach (var o in dt.Objects)
        {
            string tname = o.BaseIdentifier.Value; string schema;
            if (tname.StartsWith('#')) schema = "temp";
            else
            {
                var dbn = o.DatabaseIdentifier != null ? Srv.Canon(o.DatabaseIdentifier.Value) : f.Db;
                if (dbn == null) { if (dt.IsIfExists) continue; throw new SqlError(3701, $"Cannot drop the table '{tname}', because it does not exist or you do not have permission."); }
                schema = Sch(dbn);
            }
            var exists = Scalar($"SELECT name FROM {schema}.sqlite_master WHERE type='table' AND name = $n COLLATE NOCASE", ("$n", tname));
            if (exists == null) { if (dt.IsIfExists) continue; throw new SqlError(3701, $"Cannot drop the table '{tname}', because it does not exist or you do not have permission."); }
            Exec($"DROP TABLE {schema}.{Translator.Q((string)exists)}"); ClearCaches();
            if (schema != "temp") Exec($"DELETE FROM {schema}.__identity WHERE tbl = {Translator.Lit((string)exists)}");
        }
        Srv.SchemaChanged();
    }

    void CreateIndex(CreateIndexStatement ci, Frame f)
    {
        var o = ci.OnName; string tname = o.BaseIdentifier.Value;
        string schema = tname.StartsWith('#') ? "temp" : Sch(o.DatabaseIdentifier != null ? Srv.Canon(o.DatabaseIdentifier.Value) : f.Db);
        string ixn = ci.Name.Value;
        // SQL Server needs index names to be unique only per table; here they share one name space
        // per database, so a clashing name is prefixed with the table name, which DropIndex also
        // tries.
        if (Scalar($"SELECT 1 FROM {schema}.sqlite_master WHERE type='index' AND name = $n COLLATE NOCASE", ("$n", ixn)) != null) ixn = tname + "_" + ixn;
        // Only key columns and their order are used; INCLUDE columns, a filter WHERE clause and
        // CLUSTERED are not applied, unlike SQL Server.
        var cols = string.Join(",", ci.Columns.Select(c => Translator.Q(c.Column.MultiPartIdentifier.Identifiers[^1].Value) + (c.SortOrder == SortOrder.Descending ? " DESC" : "")));
        Exec($"CREATE {(ci.Unique ? "UNIQUE " : "")}INDEX {schema}.{Translator.Q(ixn)} ON {Translator.Q(tname)} ({cols})");
        Srv.SchemaChanged();
    }

    void DropIndex(DropIndexStatement di, Frame f)
    {
        foreach (var cl in di.DropIndexClauses)
        {
            string ix, db = null, table = null;
            if (cl is DropIndexClause d) { ix = d.Index.Value; db = d.Object?.DatabaseIdentifier?.Value; table = d.Object?.BaseIdentifier.Value; }
            else if (cl is BackwardsCompatibleDropIndexClause b) { ix = b.Index.ChildIdentifier.Value; table = b.Index.BaseIdentifier.Value; db = b.Index.DatabaseIdentifier?.Value; }
            else continue;
            string schema = table != null && table.StartsWith('#') ? "temp" : Sch(db != null ? Srv.Canon(db) : f.Db);
            var name = Scalar($"SELECT name FROM {schema}.sqlite_master WHERE type='index' AND (name = $n COLLATE NOCASE OR name = $m COLLATE NOCASE)", ("$n", ix), ("$m", (table ?? "") + "_" + ix));
            if (name == null) { if (di.IsIfExists) continue; throw new SqlError(3701, $"Cannot drop the index '{ix}', because it does not exist or you do not have permission."); }
            Exec($"DROP INDEX {schema}.{Translator.Q((string)name)}");
        }
        Srv.SchemaChanged();
    }

    // ---------------- procedures, functions, views, triggers (kept as T-SQL text) ----------------
    void StoreObject(TSqlStatement st, Frame f)
    {
        SchemaObjectName name; string type; bool alter = false, createOrAlter = false;
        switch (st)
        {
            case ProcedureStatementBody p: name = p.ProcedureReference.Name; type = "P"; alter = st is AlterProcedureStatement; createOrAlter = st is CreateOrAlterProcedureStatement; break;
            case FunctionStatementBody fn:
                name = fn.Name; type = fn.ReturnType is SelectFunctionReturnType ? "IF" : fn.ReturnType is TableValuedFunctionReturnType ? "TF" : "FN";
                alter = st is AlterFunctionStatement; createOrAlter = st is CreateOrAlterFunctionStatement; break;
            case ViewStatementBody v: name = v.SchemaObjectName; type = "V"; alter = st is AlterViewStatement; createOrAlter = st is CreateOrAlterViewStatement; break;
            case TriggerStatementBody tr: name = tr.Name; type = "TR"; alter = st is AlterTriggerStatement; createOrAlter = st is CreateOrAlterTriggerStatement; break;
            default: return;
        }
        string dbn = name.DatabaseIdentifier != null ? Srv.Canon(name.DatabaseIdentifier.Value) : f.Db;
        if (dbn == null || dbn is "master" or "tempdb") throw new SqlError(2760, "The stand-in keeps procedures, functions and views only in user databases (USE one first).");
        string n = name.BaseIdentifier.Value;
        var existing = FindObject(dbn, n, null);
        if (existing != null && !alter && !createOrAlter) throw new SqlError(2714, $"There is already an object named '{n}' in the database.");
        if (existing == null && alter) throw new SqlError(208, $"Invalid object name '{n}'.");
        if (TableCols(dbn, n) != null) throw new SqlError(2714, $"There is already an object named '{n}' in the database.");
        var toks = st.ScriptTokenStream;
        var text = string.Concat(Enumerable.Range(st.FirstTokenIndex, st.LastTokenIndex - st.FirstTokenIndex + 1).Select(i => toks[i].Text));
        string parent = st is TriggerStatementBody tb ? tb.TriggerObject.Name.BaseIdentifier.Value : null;
        using (var c = Conn.CreateCommand())
        {
            c.CommandText = $"INSERT OR REPLACE INTO {Translator.Q(dbn)}.__objects(name, type, parent, text, created) VALUES ($n, $t, $p, $x, $d)";
            c.Parameters.AddWithValue("$n", n); c.Parameters.AddWithValue("$t", type); c.Parameters.AddWithValue("$p", (object)parent ?? DBNull.Value);
            c.Parameters.AddWithValue("$x", text); c.Parameters.AddWithValue("$d", Conv.Iso(DateTime.Now));
            c.ExecuteNonQuery();
        }
        Srv.SchemaChanged();
    }

    void DropObjects(DropObjectsStatement d, Frame f)
    {
        foreach (var o in d.Objects)
        {
            string dbn = o.DatabaseIdentifier != null ? Srv.Canon(o.DatabaseIdentifier.Value) : f.Db;
            // The object is found by name whatever its type, so DROP PROCEDURE also removes a view
            // or function of that name, whereas SQL Server rejects a statement whose kind does not
            // match the object.
            if (dbn == null || dbn is "master" or "tempdb" || FindObject(dbn, o.BaseIdentifier.Value, null) == null)
            {
                if (d.IsIfExists) continue;
                throw new SqlError(3701, $"Cannot drop the object '{o.BaseIdentifier.Value}', because it does not exist or you do not have permission.");
            }
            using var c = Conn.CreateCommand();
            c.CommandText = $"DELETE FROM {Translator.Q(dbn)}.__objects WHERE name = $n";
            c.Parameters.AddWithValue("$n", o.BaseIdentifier.Value); c.ExecuteNonQuery();
        }
        Srv.SchemaChanged();
    }

    // ---------------- EXEC ----------------
    void ExecuteStmt(ExecuteStatement es, Frame f) => ExecuteSpec(es.ExecuteSpecification, f);

    void ExecuteSpec(ExecuteSpecification spec, Frame f)
    {
        switch (spec.ExecutableEntity)
        {
            case ExecutableStringList sl:
                {
                    var sb = new StringBuilder();
                    foreach (var s in sl.Strings) sb.Append(Conv.ToStr(Eval(s, f, out _)));
                    var df = new Frame { Db = f.Db, Depth = f.Depth + 1, ProcName = f.ProcName };
                    bool savedNoCount = NoCount;
                    try { RunBatch(sb.ToString(), df); }
                    finally { DropFrameTemps(df); NoCount = savedNoCount; }
                    return;
                }
            case ExecutableProcedureReference pr:
                {
                    string dbn = f.Db, pname;
                    if (pr.ProcedureReference.ProcedureVariable != null) pname = Conv.ToStr(Eval(pr.ProcedureReference.ProcedureVariable, f, out _));
                    else
                    {
                        var so = pr.ProcedureReference.ProcedureReference.Name;
                        pname = so.BaseIdentifier.Value;
                        if (so.DatabaseIdentifier != null) dbn = Srv.Canon(so.DatabaseIdentifier.Value) ?? throw new SqlError(2812, $"Could not find stored procedure '{Translator.Text(so)}'.");
                    }
                    if (pname.Contains('.')) { var parts = SplitParts(pname); pname = parts[^1]; if (parts.Count >= 3 && parts[^3] != "") dbn = Srv.Canon(parts[^3]) ?? dbn; }
                    var args = new List<ArgVal>();
                    foreach (var p in pr.Parameters)
                    {
                        var a = new ArgVal { Name = p.Variable?.Name, Output = p.IsOutput };
                        if (p.ParameterValue is DefaultLiteral || (p.ParameterValue is ColumnReferenceExpression cr && cr.MultiPartIdentifier?.Identifiers.Count == 1 && cr.MultiPartIdentifier.Identifiers[0].Value.Equals("default", StringComparison.OrdinalIgnoreCase))) a.IsDefault = true;
                        else if (p.ParameterValue is ColumnReferenceExpression cr2 && cr2.MultiPartIdentifier?.Identifiers.Count == 1)
                        { a.Value = cr2.MultiPartIdentifier.Identifiers[0].Value; a.Type = TT.NVar(128); } // bare word: a string (EXEC p abc)
                        else a.Value = Eval(p.ParameterValue, f, out a.Type);
                        if (p.IsOutput && p.ParameterValue is VariableReference vr) { var vn = vr.Name; a.SetBack = (v, t) => Assign(f, vn, v); }
                        args.Add(a);
                    }
                    int rc = RunProcedure(dbn, pname, args, f);
                    if (spec.Variable != null) Assign(f, spec.Variable.Name, (long)rc);
                    return;
                }
        }
        throw new SqlError(102, "Unsupported EXEC form.");
    }

    void DropFrameTemps(Frame f)
    {
        foreach (var t in f.TempTables) { try { Exec($"DROP TABLE IF EXISTS temp.{Translator.Q(t)}"); } catch (SqliteException) { } }
        f.TempTables.Clear(); ClearCaches();
    }

    /// Runs a stored procedure (T-SQL text from the database's catalogue, or a system procedure). Returns its RETURN value.
    public int RunProcedure(string dbn, string pname, List<ArgVal> args, Frame caller)
    {
        var sys = SystemProc(dbn, pname, args, caller);
        if (sys != null) return sys.Value;
        var o = dbn is "master" or "tempdb" ? null : FindObject(dbn, pname, "P");
        if (o == null) throw new SqlError(2812, $"Could not find stored procedure '{pname}'.");
        var body = Parse(o.Value.text, out var errs).Batches.SelectMany(b => b.Statements).OfType<ProcedureStatementBody>().FirstOrDefault()
            ?? throw new SqlError(2812, $"Could not find stored procedure '{pname}'.");
        if (caller.Depth >= 32) throw new SqlError(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32).");
        var f = new Frame { Db = dbn, Depth = caller.Depth + 1, ProcName = pname };
        var ps = body.Parameters;
        var bound = new ArgVal[ps.Count];
        int pos = 0; bool named = false;
        foreach (var a in args)
        {
            if (a.Name != null && a.Name != "") named = true;
            int idx;
            if (!named) idx = pos++;
            else
            {
                idx = -1; for (int i = 0; i < ps.Count; i++) if (ps[i].VariableName.Value.Equals(a.Name.StartsWith('@') ? a.Name : "@" + a.Name, StringComparison.OrdinalIgnoreCase)) { idx = i; break; }
                if (idx < 0) throw new SqlError(8145, $"{a.Name} is not a parameter for procedure {pname}.");
            }
            if (idx >= ps.Count) throw new SqlError(8144, $"Procedure or function {pname} has too many arguments specified.");
            bound[idx] = a;
        }
        for (int i = 0; i < ps.Count; i++)
        {
            var p = ps[i]; var t = TT.From(p.DataType); var a = bound[i];
            object v;
            if (a == null || a.IsDefault)
            {
                if (p.Value == null)
                {
                    if (a == null || !(p.Modifier == ParameterModifier.Output)) throw new SqlError(201, $"Procedure or function '{pname}' expects parameter '{p.VariableName.Value}', which was not supplied.");
                    v = null;
                }
                else v = Eval(p.Value, f, out _);
            }
            else v = a.Value;
            f.Vars[p.VariableName.Value] = new Var { Type = t, Value = Conv.ToStore(v, t) };
        }
        bool savedNoCount = NoCount;
        try { ExecList(body.StatementList?.Statements ?? new List<TSqlStatement>(), f); }
        finally { NoCount = savedNoCount; DropFrameTemps(f); }
        for (int i = 0; i < ps.Count; i++)
        {
            var a = bound[i];
            // The value is copied back whenever the caller wrote OUTPUT, even if the procedure
            // does not declare that parameter OUTPUT, where SQL Server raises an error.
            if (a != null && a.Output && a.SetBack != null) { var v = f.Vars[ps[i].VariableName.Value]; a.SetBack(v.Value, v.Type); }
        }
        return f.Return ?? 0;
    }

    int? SystemProc(string dbn, string pname, List<ArgVal> args, Frame caller)
    {
        string n = pname.ToLowerInvariant();
        if (!n.StartsWith("sp_") && !n.StartsWith("xp_")) return null;
        // A user procedure with an sp_ or xp_ name takes precedence over the built-in one here;
        // SQL Server resolves such names to the system procedure first.
        if (dbn is not ("master" or "tempdb") && FindObject(dbn, pname, "P") != null) return null;
        object Arg(int i) => i < args.Count ? args[i].Value : null;
        switch (n)
        {
            case "sp_executesql":
                {
                    var sql = Conv.ToStr(Arg(0)) ?? "";
                    var decl = Conv.ToStr(Arg(1));
                    var f = new Frame { Db = caller.Db, Depth = caller.Depth + 1, ProcName = caller.ProcName };
                    var outs = new List<(string name, ArgVal a)>();
                    if (decl != null)
                    {
                        var decls = ParseParamDecl(decl);
                        for (int i = 0; i < decls.Count; i++)
                        {
                            var (pn, pt, isOut) = decls[i];
                            var a = args.Skip(2).FirstOrDefault(x => x.Name != null && x.Name.Equals(pn, StringComparison.OrdinalIgnoreCase)) ?? (args.Count > i + 2 && args[i + 2].Name == null ? args[i + 2] : null);
                            // A declared parameter that gets no argument is set to null, whereas
                            // SQL Server's sp_executesql fails with an error saying the parameter
                            // was not supplied.
                            f.Vars[pn] = new Var { Type = pt, Value = a == null ? null : Conv.ToStore(a.Value, pt) };
                            if (a != null && a.Output) outs.Add((pn, a));
                        }
                    }
                    bool savedNoCount = NoCount;
                    try { RunBatch(sql, f); } finally { NoCount = savedNoCount; DropFrameTemps(f); }
                    foreach (var (pn, a) in outs) a.SetBack?.Invoke(f.Vars[pn].Value, f.Vars[pn].Type);
                    return 0;
                }
            case "sp_attach_db": case "sp_attach_single_file_db":
                {
                    var name = Conv.ToStr(Arg(0));
                    // Only checks that a database of that name already exists; no file is
                    // attached, unlike SQL Server, which attaches the named files.
                    if (Srv.Canon(name) == null) throw new SqlError(5120, $"Unable to open the physical file for database '{name}'. Operating system error 2: \"2(The system cannot find the file specified.)\".");
                    return 0;
                }
            case "sp_detach_db": case "sp_dboption": case "sp_addextendedproperty": case "sp_updateextendedproperty": case "sp_addlogin": case "sp_adduser": case "sp_grantdbaccess":
            case "sp_changedbowner": case "sp_configure": case "sp_droplogin": case "sp_dropuser": case "sp_password": case "sp_defaultdb": case "sp_setapprole": case "sp_recompile": case "sp_refreshview":
                // Each procedure in this list does nothing and returns 0, unlike SQL Server, where
                // each changes server state; sp_detach_db only detaches the database from this
                // session's connection, and only outside a transaction.
                if (n == "sp_detach_db") { var nm = Srv.Canon(Conv.ToStr(Arg(0))); if (nm != null && _attached.ContainsKey(nm) && TranCount == 0) { Exec($"DETACH DATABASE {Translator.Q(nm)}"); _attached.Remove(nm); _lru.Remove(nm); } }
                return 0;
            case "sp_rename":
                {
                    var parts = SplitParts(Conv.ToStr(Arg(0)) ?? ""); var newName = Conv.ToStr(Arg(1)); var kind = Conv.ToStr(Arg(2))?.ToUpperInvariant();
                    string schema = parts[^1].StartsWith('#') ? "temp" : Sch(caller.Db);
                    if (kind == "COLUMN") Exec($"ALTER TABLE {schema}.{Translator.Q(parts[^2])} RENAME COLUMN {Translator.Q(parts[^1])} TO {Translator.Q(newName)}");
                    else Exec($"ALTER TABLE {schema}.{Translator.Q(parts[^1])} RENAME TO {Translator.Q(newName)}");
                    Srv.SchemaChanged(); return 0;
                }
            case "sp_helptext":
                {
                    var o = FindObject(caller.Db, SplitParts(Conv.ToStr(Arg(0)) ?? "")[^1], null);
                    if (o == null) throw new SqlError(15009, "The object does not exist in the database.");
                    SendRows(new List<OutCol> { new("Text", TT.NVar(255)) }, new List<string> { "Text" }, o.Value.text.Split('\n').Select(l => new object[] { l + "\n" }).ToList(), caller);
                    return 0;
                }
            case "sp_databases":
                SendRows(new List<OutCol> { new("DATABASE_NAME", TT.NVar(128)), new("DATABASE_SIZE", TT.Int), new("REMARKS", TT.VarC(254)) }, new List<string> { "a", "b", "c" },
                    Srv.List().Select(d => new object[] { d, new FileInfo(Srv.FilePath(d)).Length / 1024, null }).ToList(), caller);
                return 0;
            // These return no result set, whereas SQL Server's sp_who, sp_who2 and sp_lock return
            // rows describing sessions or locks.
            case "sp_who": case "sp_who2": case "sp_lock": return 0;
        }
        return null;
    }

    public static List<(string name, TT type, bool output)> ParseParamDecl(string decl)
    {
        var l = new List<(string, TT, bool)>();
        foreach (Match m in Regex.Matches(decl, @"(@[\w\u0600-\u06FF]+)\s+(?:as\s+)?([\w]+(?:\s*\(\s*(?:max|\d+)(?:\s*,\s*\d+)?\s*\))?)(\s*=\s*(?:N?'[^']*'|[-\w.]+))?(\s+(?:out|output))?", RegexOptions.IgnoreCase))
            l.Add((m.Groups[1].Value, TT.Parse(m.Groups[2].Value), m.Groups[4].Success));
        return l;
    }

    // ---------------- BACKUP / RESTORE ----------------
    string DevicePath(IList<DeviceInfo> devices, Frame f)
    {
        var d = devices.FirstOrDefault() ?? throw new SqlError(3201, "No backup device.");
        var p = Conv.ToStr(Eval(d.PhysicalDevice ?? d.LogicalDevice?.ValueExpression ?? throw new SqlError(3201, "Backup device must be DISK = 'file'."), f, out _)) ?? "";
        return p.Replace('\\', '/');
    }

    void Backup(BackupDatabaseStatement bk, Frame f)
    {
        var name = bk.DatabaseName.ValueExpression != null ? Conv.ToStr(Eval(bk.DatabaseName.ValueExpression, f, out _)) : bk.DatabaseName.Identifier?.Value ?? bk.DatabaseName.Value;
        var path = DevicePath(bk.Devices, f);
        if (TranCount > 0) throw new SqlError(3021, "Cannot perform a backup or restore operation within a transaction.");
        Srv.Backup(name, path);
        W.Message(3014, 1, 0, $"BACKUP DATABASE successfully processed (stand-in: {name} copied to {path}).", false, f.ProcName, bk.StartLine);
    }

    void Restore(RestoreStatement rs, Frame f)
    {
        var path = DevicePath(rs.Devices, f);
        if (rs.Kind == RestoreStatementKind.FileListOnly)
        {
            var n = Path.GetFileNameWithoutExtension(path);
            // One data-file row with five columns is sent; SQL Server returns many more columns
            // and a row for the log file as well.
            SendRows(new List<OutCol> { new("LogicalName", TT.NVar(128)), new("PhysicalName", TT.NVar(260)), new("Type", new TT(K.Char) { Len = 1 }), new("FileGroupName", TT.NVar(128)), new("Size", TT.Dec(20, 0)) },
                new List<string> { "a", "b", "c", "d", "e" }, new List<object[]> { new object[] { n + "_Data", path, "D", "PRIMARY", new FileInfo(path).Exists ? new FileInfo(path).Length : 0 } }, f);
            return;
        }
        if (rs.Kind == RestoreStatementKind.HeaderOnly || rs.Kind == RestoreStatementKind.VerifyOnly || rs.Kind == RestoreStatementKind.LabelOnly)
        {
            // These only check that the file exists and send no rows, whereas SQL Server's
            // HEADERONLY and LABELONLY return a result set describing the backup.
            if (!File.Exists(path)) throw new SqlError(3201, $"Cannot open backup device '{path}'. Operating system error 2(The system cannot find the file specified.).");
            return;
        }
        var name = rs.DatabaseName?.ValueExpression != null ? Conv.ToStr(Eval(rs.DatabaseName.ValueExpression, f, out _)) : rs.DatabaseName?.Identifier?.Value ?? rs.DatabaseName?.Value;
        if (TranCount > 0) throw new SqlError(3021, "Cannot perform a backup or restore operation within a transaction.");
        var existing = Srv.Canon(name);
        bool replace = rs.Options.Any(o => o.OptionKind == RestoreOptionKind.Replace);
        if (existing != null)
        {
            if (existing.Equals(Db, StringComparison.OrdinalIgnoreCase)) throw new SqlError(3102, $"RESTORE cannot process database '{existing}' because it is in use by this session. It is recommended that the master database be used when performing this operation.");
            // Connections the client has just closed (Close, ClearAllPools) end on their own threads: they are waited
            // for a while; a connection still using the database then makes the restore fail as SQL Server's does.
            var until = DateTime.UtcNow.AddSeconds(10);
            while (Srv.InUse(existing, this))
            {
                if (DateTime.UtcNow > until) throw new SqlError(3101, "Exclusive access could not be obtained because the database is in use.");
                Thread.Sleep(50);
            }
        }
        if (existing != null && _attached.ContainsKey(existing)) { Exec($"DETACH DATABASE {Translator.Q(existing)}"); _attached.Remove(existing); _lru.Remove(existing); }
        Srv.Restore(existing ?? name, path);
        W.Message(3014, 1, 0, $"RESTORE DATABASE successfully processed (stand-in: {path} copied to {existing ?? name}).", false, f.ProcName, rs.StartLine);
    }
}
