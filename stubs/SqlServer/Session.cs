// Stand-in for Microsoft SQL Server: one client connection. Runs T-SQL batches (parsed by ScriptDom) on SQLite,
// interpreting the procedural statements and keeping procedures, functions and views as T-SQL text.
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public sealed class Var { public TT Type; public object Value; public string Table; public Cursor Cursor; }
public sealed class Cursor { public string Sql; public Translator Tx; public Frame F; public List<object[]> Rows; public int Pos; }

public sealed class Frame
{
    public readonly Dictionary<string, Var> Vars = new(StringComparer.OrdinalIgnoreCase);
    public readonly Dictionary<string, Var> Cursors = new(StringComparer.OrdinalIgnoreCase);
    public string Db; public int Depth; public SqlError CatchErr; public string ProcName = ""; public int? Return; public object ReturnObj;
    public readonly List<string> TempTables = new();
    public bool InProc => Depth > 0;
    public Var Find(string name) => Vars.TryGetValue(name, out var v) ? v : null;
}

public sealed class FnDef { public string Db, Name; public FunctionStatementBody Body; public TT ReturnType; public int Version; }

public sealed class Resolved { public string Sql; public List<OutCol> Cols; }

enum Flow { Normal, Break, Continue, Return }

public sealed partial class Session : IDisposable
{
    public readonly Server Srv;
    public SqliteConnection Conn;
    public string Db = "master";
    public string LoginDb = "master";
    public string User, Host, App;
    public int Spid;
    public long? LastIdentity, LastScopeIdentity;
    public long RowCount; public int LastError; public int TranCount; public int FetchStatus = -1;
    public bool NoCount;
    public SqlError PendingError;
    public TokenWriter W;          // output of the current request
    public bool InRpc;              // DONEINPROC vs DONE
    public Action<string> OnUse;    // USE changed the database (ENVCHANGE)
    readonly Dictionary<string, int> _attached = new(StringComparer.OrdinalIgnoreCase); // alias -> generation
    readonly LinkedList<string> _lru = new();
    readonly Dictionary<string, List<OutCol>> _colCache = new(StringComparer.OrdinalIgnoreCase);
    readonly Dictionary<string, FnDef> _fnCache = new(StringComparer.OrdinalIgnoreCase);
    int _cacheVersion = -1;
    int _tvCounter;
    const int MaxAttached = 10;
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;

    public Session(Server srv, int spid) { Srv = srv; Spid = spid; Open(); Srv.Sessions[this] = 0; }

    void Open()
    {
        Conn = new SqliteConnection("Data Source=:memory:;Pooling=False");
        Conn.Open();
        Conn.DefaultTimeout = 3600;
        Functions.Register(Conn, this);
        Exec("PRAGMA foreign_keys=ON; PRAGMA recursive_triggers=OFF; PRAGMA busy_timeout=30000;");
        _attached.Clear(); _lru.Clear();
    }

    public void Dispose() { try { if (TranCount > 0) Exec("ROLLBACK"); } catch { } try { Conn?.Dispose(); } finally { Srv.Sessions.TryRemove(this, out _); } }

    /// sp_reset_connection: fresh SQLite connection (drops #temp tables), no transaction, login database.
    public void Reset()
    {
        try { if (TranCount > 0) Exec("ROLLBACK"); } catch { }
        TranCount = 0; Conn.Dispose(); Open(); ClearCaches(); _cursors.Clear(); _cursorDefs.Clear(); NoCount = false; LastIdentity = null; LastScopeIdentity = null;
        Db = Srv.Canon(LoginDb) ?? "master";
    }

    public void Exec(string sql)
    {
        using var c = Conn.CreateCommand(); c.CommandText = sql; c.ExecuteNonQuery();
    }
    object Scalar(string sql, params (string, object)[] ps)
    {
        using var c = Conn.CreateCommand(); c.CommandText = sql;
        foreach (var (n, v) in ps) c.Parameters.AddWithValue(n, v ?? DBNull.Value);
        var r = c.ExecuteScalar(); return r is DBNull ? null : r;
    }

    public void ClearCaches() { _colCache.Clear(); _fnCache.Clear(); }

    void CheckCaches()
    {
        int v = Srv.SchemaVersion;
        if (v != _cacheVersion) { _colCache.Clear(); _fnCache.Clear(); _cacheVersion = v; }
    }

    // ---------------- databases: ATTACH on demand ----------------
    public string Sch(string db)
    {
        // master and tempdb both map to this connection's in-memory main schema. Anything created
        // in master is lost when the connection is disposed or Reset opens a new one. In SQL
        // Server, master is a persistent database.
        if (db == null || db.Equals("master", StringComparison.OrdinalIgnoreCase) || db.Equals("tempdb", StringComparison.OrdinalIgnoreCase)) return "main";
        Attach(db);
        return Translator.Q(db);
    }

    public void Attach(string db)
    {
        int gen = Srv.Gen(db);
        if (_attached.TryGetValue(db, out var g))
        {
            _lru.Remove(db); _lru.AddFirst(db);
            if (g == gen) return;
            if (TranCount > 0) return;
            try { Exec($"DETACH DATABASE {Translator.Q(db)}"); } catch (SqliteException) { }
            _attached.Remove(db); _lru.Remove(db);
        }
        if (!File.Exists(Srv.FilePath(db))) throw new SqlError(911, $"Database '{db}' does not exist. Make sure that the name is entered correctly.");
        // Inside an open transaction, a database that is not yet attached gives error 3906 in this
        // stub. BeginTran attaches at most nine databases up front, so any others fail here. SQL
        // Server lets one transaction read and write every database on the instance.
        if (TranCount > 0 && !_inAttachAll) throw new SqlError(3906, $"The stand-in cannot open database '{db}' inside a transaction; use it before BEGIN TRANSACTION.");
        while (_attached.Count >= MaxAttached - 1)
        {
            var victim = _lru.Last?.Value; if (victim == null) break;
            if (victim.Equals(Db, StringComparison.OrdinalIgnoreCase) && _lru.Count > 1) { _lru.RemoveLast(); _lru.AddFirst(victim); victim = _lru.Last.Value; }
            try { Exec($"DETACH DATABASE {Translator.Q(victim)}"); } catch (SqliteException) { break; }
            _attached.Remove(victim); _lru.Remove(victim);
        }
        using (var c = Conn.CreateCommand())
        {
            c.CommandText = $"ATTACH DATABASE $f AS {Translator.Q(db)}";
            c.Parameters.AddWithValue("$f", Srv.FilePath(db));
            c.ExecuteNonQuery();
        }
        Exec(string.Format(Server.CatalogDdl, db.Replace("\"", "\"\"")));
        _attached[db] = gen; _lru.AddFirst(db);
    }
    bool _inAttachAll;

    void AttachAllForTransaction()
    {
        _inAttachAll = true;
        try
        {
            var l = Srv.List();
            foreach (var d in l.OrderByDescending(x => x.Equals(Db, StringComparison.OrdinalIgnoreCase)).Take(MaxAttached - 1)) Attach(d);
        }
        finally { _inAttachAll = false; }
    }

    public void DetachAll()
    {
        foreach (var a in _attached.Keys.ToList()) { try { Exec($"DETACH DATABASE {Translator.Q(a)}"); } catch (SqliteException) { } }
        _attached.Clear(); _lru.Clear();
    }

    // ---------------- transactions ----------------
    public void BeginTran()
    {
        if (TranCount == 0) { AttachAllForTransaction(); Exec("BEGIN"); }
        TranCount++;
    }
    public void CommitTran()
    {
        if (TranCount == 0) throw new SqlError(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        if (TranCount == 1) Exec("COMMIT");
        TranCount--;
    }
    public void RollbackTran(string savepoint = null)
    {
        if (TranCount == 0) throw new SqlError(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
        // A savepoint name this session does not hold falls through to a full rollback here. SQL
        // Server instead rejects an unknown savepoint or transaction name with error 6401.
        if (savepoint != null && _savepoints.Contains(savepoint)) { Exec($"ROLLBACK TO {Translator.Q(savepoint)}"); ClearCaches(); return; }
        Exec("ROLLBACK"); TranCount = 0; _savepoints.Clear(); ClearCaches();
    }
    readonly HashSet<string> _savepoints = new(StringComparer.OrdinalIgnoreCase);

    // ---------------- catalogue ----------------
    public List<OutCol> TableCols(string schemaUnquoted, string table)
    {
        CheckCaches();
        string key = schemaUnquoted + "." + table;
        if (_colCache.TryGetValue(key, out var l)) return l;
        l = new List<OutCol>();
        using (var c = Conn.CreateCommand())
        {
            c.CommandText = $"PRAGMA {Translator.Q(schemaUnquoted)}.table_info({Translator.Q(table)})";
            using var r = c.ExecuteReader();
            while (r.Read()) l.Add(new OutCol(r.GetString(1), TT.Parse(r.IsDBNull(2) ? "" : r.GetString(2))));
        }
        if (l.Count == 0) return null;
        _colCache[key] = l; return l;
    }

    string SchemaName(string db) => db == null || db is "master" or "tempdb" ? "main" : db;

    public (string type, string text)? FindObject(string db, string name, string type)
    {
        if (db == null || db is "master" or "tempdb") return null;
        Attach(db);
        using var c = Conn.CreateCommand();
        c.CommandText = $"SELECT type, text FROM {Translator.Q(db)}.__objects WHERE name = $n" + (type != null ? " AND type = $t" : "");
        c.Parameters.AddWithValue("$n", name); if (type != null) c.Parameters.AddWithValue("$t", type);
        using var r = c.ExecuteReader();
        if (!r.Read()) return null;
        return (r.GetString(0), r.IsDBNull(1) ? null : r.GetString(1));
    }

    public FnDef GetFunction(string db, string name)
    {
        CheckCaches();
        string key = db + "." + name;
        if (_fnCache.TryGetValue(key, out var f)) return f;
        var o = FindObject(db, name, null);
        if (o == null || o.Value.type is not ("FN" or "IF" or "TF")) return null;
        var body = Parse(o.Value.text, out var errs).Batches.SelectMany(b => b.Statements).OfType<FunctionStatementBody>().FirstOrDefault();
        if (body == null) return null;
        f = new FnDef { Db = db, Name = name, Body = body, ReturnType = body.ReturnType is ScalarFunctionReturnType sr ? TT.From(sr.DataType) : null };
        _fnCache[key] = f; return f;
    }

    /// A table, view, #temp table or system view named in a FROM clause / DML target.
    public Resolved Resolve(SchemaObjectName n, Frame f, Translator tx)
    {
        string baseName = n.BaseIdentifier.Value, schema = n.SchemaIdentifier?.Value, db = n.DatabaseIdentifier?.Value;
        if (baseName.StartsWith('#'))
        {
            var cols = TableCols("temp", baseName) ?? throw new SqlError(208, $"Invalid object name '{baseName}'.", abort: true);
            return new Resolved { Sql = "temp." + Translator.Q(baseName), Cols = cols };
        }
        string dbn = f.Db;
        if (db != null) dbn = Srv.Canon(db) ?? throw new SqlError(208, $"Invalid object name '{db}.{schema}.{baseName}'.", abort: true);
        var sys = SystemView(dbn, schema, baseName);
        if (sys != null) return sys;
        // The schema part of the name is not used when looking up tables and views, so any schema,
        // or none, finds the same object. In SQL Server each schema holds its own objects.
        string sch = Sch(dbn), schU = SchemaName(dbn);
        var tcols = TableCols(schU, baseName);
        if (tcols != null) return new Resolved { Sql = sch + "." + Translator.Q(baseName), Cols = tcols };
        var view = FindObject(dbn, baseName, "V");
        if (view != null)
        {
            var vs = Parse(view.Value.text, out _).Batches.SelectMany(b => b.Statements).OfType<ViewStatementBody>().First();
            // Views nest only 16 deep here before error 217. SQL Server allows 32 levels, the
            // limit that CallUdf's own message names.
            if (++_viewDepth > 16) throw new SqlError(217, "Maximum view nesting level exceeded.");
            try
            {
                var vf = new Frame { Db = dbn, Depth = f.Depth };
                var vtx = new Translator(this, vf);
                var sql = vtx.Query(vs.SelectStatement.QueryExpression, null, out var cols, true);
                if (vs.Columns.Count > 0) { for (int i = 0; i < cols.Count && i < vs.Columns.Count; i++) cols[i] = new OutCol(vs.Columns[i].Value, cols[i].Type); sql = $"SELECT {string.Join(",", vs.Columns.Select(c => "NULL AS " + Translator.Q(c.Value)))} WHERE 0 UNION ALL SELECT * FROM ({sql})"; }
                return new Resolved { Sql = "(" + sql + ")", Cols = cols };
            }
            finally { _viewDepth--; }
        }
        throw new SqlError(208, $"Invalid object name '{(db != null ? db + "." + (schema ?? "") + "." : schema != null ? schema + "." : "")}{baseName}'.", abort: true);
    }
    int _viewDepth;

    public (string sql, List<OutCol> cols) TableFunction(FnDef fn, List<string> args, Frame f, Translator outer)
    {
        // Only inline table-valued functions run in this stub, and a multi-statement table-valued
        // function gives error 102. SQL Server runs both kinds.
        if (fn.Body.ReturnType is not SelectFunctionReturnType sr) throw new SqlError(102, $"Multi-statement table-valued function '{fn.Name}' is not supported by the stand-in.");
        var ff = new Frame { Db = fn.Db, Depth = f.Depth + 1 };
        var tx = new Translator(this, ff) { Inline = new(StringComparer.OrdinalIgnoreCase) };
        var ps = fn.Body.Parameters;
        for (int i = 0; i < ps.Count; i++)
        {
            string a = i < args.Count ? args[i] : ps[i].Value != null ? outer.E(ps[i].Value, null, out _) : "NULL";
            tx.Inline[ps[i].VariableName.Value] = $"t_cv({Translator.Lit(TT.From(ps[i].DataType).ToString())},{a})";
        }
        var sql = tx.Query(sr.SelectStatement.QueryExpression, null, out var cols, true);
        return (sql, cols);
    }

    // ---------------- system views ----------------
    static OutCol C(string n, TT t) => new(n, t);
    static readonly TT Nm = TT.NVar(128);

    Resolved SystemView(string db, string schema, string name)
    {
        string s = (schema ?? "").ToLowerInvariant(), n = name.ToLowerInvariant();
        bool sys = s == "sys", info = s == "information_schema", plain = s == "" || s == "dbo";
        string key = sys ? "sys." + n : info ? "is." + n : plain && n.StartsWith("sys") ? n : null;
        if (key == null) return null;
        string a, master, objects;
        bool temp = db == "tempdb";
        if (temp) { a = "temp"; master = "temp.sqlite_master"; objects = "(SELECT NULL AS name, NULL AS type, NULL AS parent WHERE 0)"; }
        else if (db == "master") { a = "main"; master = "main.sqlite_master"; objects = "(SELECT NULL AS name, NULL AS type, NULL AS parent WHERE 0)"; }
        else { Attach(db); a = db; master = Translator.Q(db) + ".sqlite_master"; objects = Translator.Q(db) + ".__objects"; }
        string aLit = Translator.Lit(a);
        string tables = $"SELECT name, 'U' AS type, NULL AS parent FROM {master} WHERE type='table' AND name NOT LIKE '\\_\\_%' ESCAPE '\\' AND name NOT LIKE 'sqlite\\_%' ESCAPE '\\'";
        string allObj = $"SELECT name, type, parent FROM ({tables} UNION ALL SELECT name, type, parent FROM {objects})";
        string tdesc = "CASE type WHEN 'U' THEN 'USER_TABLE' WHEN 'V' THEN 'VIEW' WHEN 'P' THEN 'SQL_STORED_PROCEDURE' WHEN 'FN' THEN 'SQL_SCALAR_FUNCTION' WHEN 'IF' THEN 'SQL_INLINE_TABLE_VALUED_FUNCTION' WHEN 'TF' THEN 'SQL_TABLE_VALUED_FUNCTION' WHEN 'TR' THEN 'SQL_TRIGGER' ELSE type END";
        string cols = $"SELECT m.name AS tname, p.name AS cname, p.cid + 1 AS colid, p.type AS decl, p.\"notnull\" AS nn, p.dflt_value AS dflt, p.pk AS pk FROM {master} m, pragma_table_info(m.name, {aLit}) p WHERE m.type IN ('table','view') AND m.name NOT LIKE '\\_\\_%' ESCAPE '\\'";
        string dbs = string.Join(" UNION ALL ", new[] { "master", "tempdb", "model", "msdb" }.Concat(Srv.List()).Select(d =>
            $"SELECT {Translator.Lit(d)} AS name, {Srv.DbId(d)} AS dbid, {Translator.Lit(d is "master" or "tempdb" or "model" or "msdb" ? Path.Combine(Srv.DataDir, d + ".mdf") : Srv.FilePath(d))} AS filename"));
        // Every object and database reports this one fixed creation and modification date, while
        // SQL Server records when each was really created or changed. In the views below,
        // sys.types is always empty and sys.schemas lists only dbo and sys. Every
        // INFORMATION_SCHEMA row names schema dbo, and every index shows type 2. SQL Server lists
        // its system types and all schemas, and reports each index's real type.
        string crdate = "'2020-01-01 00:00:00.000'";
        (string sql, OutCol[] c) v = key switch
        {
            "sysobjects" or "sys.sysobjects" => ($"SELECT name, t_objid(name) AS id, type AS xtype, type AS type, 1 AS uid, ifnull(t_objid(parent),0) AS parent_obj, {crdate} AS crdate, 0 AS info, 0 AS status, 0 AS category FROM ({allObj})",
                new[] { C("name", Nm), C("id", TT.Int), C("xtype", new TT(K.Char) { Len = 2 }), C("type", new TT(K.Char) { Len = 2 }), C("uid", TT.SmallIntT), C("parent_obj", TT.Int), C("crdate", TT.DateTime), C("info", TT.SmallIntT), C("status", TT.Int), C("category", TT.Int) }),
            "sys.objects" or "sys.all_objects" or "sys.tables" or "sys.views" or "sys.procedures" =>
                ($"SELECT name, t_objid(name) AS object_id, NULL AS principal_id, 1 AS schema_id, ifnull(t_objid(parent),0) AS parent_object_id, type, {tdesc} AS type_desc, {crdate} AS create_date, {crdate} AS modify_date, 0 AS is_ms_shipped FROM ({allObj})"
                    + (n == "tables" ? " WHERE type='U'" : n == "views" ? " WHERE type='V'" : n == "procedures" ? " WHERE type='P'" : ""),
                new[] { C("name", Nm), C("object_id", TT.Int), C("principal_id", TT.Int), C("schema_id", TT.Int), C("parent_object_id", TT.Int), C("type", new TT(K.Char) { Len = 2 }), C("type_desc", TT.NVar(60)), C("create_date", TT.DateTime), C("modify_date", TT.DateTime), C("is_ms_shipped", TT.Bit) }),
            "syscolumns" or "sys.syscolumns" => ($"SELECT cname AS name, t_objid(tname) AS id, t_xtype(decl) AS xtype, t_typelen(decl) AS length, colid, CASE nn WHEN 1 THEN 0 ELSE 1 END AS isnullable, t_typeprec(decl) AS prec, t_typescale(decl) AS scale FROM ({cols})",
                new[] { C("name", Nm), C("id", TT.Int), C("xtype", TT.Of(K.TinyInt)), C("length", TT.SmallIntT), C("colid", TT.SmallIntT), C("isnullable", TT.Int), C("prec", TT.SmallIntT), C("scale", TT.Int) }),
            "sys.columns" or "sys.all_columns" => ($"SELECT t_objid(tname) AS object_id, cname AS name, colid AS column_id, t_xtype(decl) AS system_type_id, t_xtype(decl) AS user_type_id, t_typelen(decl) AS max_length, t_typeprec(decl) AS precision, t_typescale(decl) AS scale, CASE nn WHEN 1 THEN 0 ELSE 1 END AS is_nullable, CASE WHEN upper(decl)='INTEGER' AND pk=1 THEN 1 ELSE 0 END AS is_identity FROM ({cols})",
                new[] { C("object_id", TT.Int), C("name", Nm), C("column_id", TT.Int), C("system_type_id", TT.Of(K.TinyInt)), C("user_type_id", TT.Int), C("max_length", TT.SmallIntT), C("precision", TT.Of(K.TinyInt)), C("scale", TT.Of(K.TinyInt)), C("is_nullable", TT.Bit), C("is_identity", TT.Bit) }),
            "is.columns" => ($"SELECT {Translator.Lit(db)} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, tname AS TABLE_NAME, cname AS COLUMN_NAME, colid AS ORDINAL_POSITION, dflt AS COLUMN_DEFAULT, CASE nn WHEN 1 THEN 'NO' ELSE 'YES' END AS IS_NULLABLE, t_typename(decl) AS DATA_TYPE, t_charlen(decl) AS CHARACTER_MAXIMUM_LENGTH, t_typeprec(decl) AS NUMERIC_PRECISION, t_typescale(decl) AS NUMERIC_SCALE FROM ({cols})",
                new[] { C("TABLE_CATALOG", Nm), C("TABLE_SCHEMA", Nm), C("TABLE_NAME", Nm), C("COLUMN_NAME", Nm), C("ORDINAL_POSITION", TT.Int), C("COLUMN_DEFAULT", TT.NVar(4000)), C("IS_NULLABLE", TT.VarC(3)), C("DATA_TYPE", Nm), C("CHARACTER_MAXIMUM_LENGTH", TT.Int), C("NUMERIC_PRECISION", TT.Of(K.TinyInt)), C("NUMERIC_SCALE", TT.Int) }),
            "is.tables" => ($"SELECT {Translator.Lit(db)} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME, CASE type WHEN 'V' THEN 'VIEW' ELSE 'BASE TABLE' END AS TABLE_TYPE FROM ({allObj}) WHERE type IN ('U','V')",
                new[] { C("TABLE_CATALOG", Nm), C("TABLE_SCHEMA", Nm), C("TABLE_NAME", Nm), C("TABLE_TYPE", TT.VarC(10)) }),
            "is.routines" => ($"SELECT {Translator.Lit(db)} AS ROUTINE_CATALOG, 'dbo' AS ROUTINE_SCHEMA, name AS ROUTINE_NAME, CASE type WHEN 'P' THEN 'PROCEDURE' ELSE 'FUNCTION' END AS ROUTINE_TYPE FROM ({allObj}) WHERE type IN ('P','FN','IF','TF')",
                new[] { C("ROUTINE_CATALOG", Nm), C("ROUTINE_SCHEMA", Nm), C("ROUTINE_NAME", Nm), C("ROUTINE_TYPE", TT.NVar(20)) }),
            "is.views" => ($"SELECT {Translator.Lit(db)} AS TABLE_CATALOG, 'dbo' AS TABLE_SCHEMA, name AS TABLE_NAME FROM ({allObj}) WHERE type='V'", new[] { C("TABLE_CATALOG", Nm), C("TABLE_SCHEMA", Nm), C("TABLE_NAME", Nm) }),
            "sysdatabases" or "sys.sysdatabases" or "sys.databases" => ($"SELECT name, dbid, dbid AS database_id, filename, {crdate} AS crdate, {crdate} AS create_date, 0 AS state, 'ONLINE' AS state_desc, 0 AS status, 0 AS mode FROM ({dbs})",
                new[] { C("name", Nm), C("dbid", TT.SmallIntT), C("database_id", TT.Int), C("filename", TT.NVar(260)), C("crdate", TT.DateTime), C("create_date", TT.DateTime), C("state", TT.Of(K.TinyInt)), C("state_desc", TT.NVar(60)), C("status", TT.Int), C("mode", TT.SmallIntT) }),
            "sys.master_files" or "sys.database_files" or "sysfiles" or "sys.sysfiles" => ($"SELECT dbid AS database_id, 1 AS file_id, name, filename AS physical_name, filename, 0 AS type FROM ({dbs})" + (db != "master" && !temp && n != "master_files" ? $" WHERE name = {Translator.Lit(db)}" : ""),
                new[] { C("database_id", TT.Int), C("file_id", TT.Int), C("name", Nm), C("physical_name", TT.NVar(260)), C("filename", TT.NVar(260)), C("type", TT.Of(K.TinyInt)) }),
            "sys.indexes" or "sysindexes" or "sys.sysindexes" => ($"SELECT t_objid(m.name) AS object_id, t_objid(m.name) AS id, il.name AS name, il.seq + 1 AS index_id, il.seq + 1 AS indid, il.\"unique\" AS is_unique, CASE il.origin WHEN 'pk' THEN 1 ELSE 0 END AS is_primary_key, 2 AS type FROM {master} m, pragma_index_list(m.name, {aLit}) il WHERE m.type='table'",
                new[] { C("object_id", TT.Int), C("id", TT.Int), C("name", Nm), C("index_id", TT.Int), C("indid", TT.SmallIntT), C("is_unique", TT.Bit), C("is_primary_key", TT.Bit), C("type", TT.Of(K.TinyInt)) }),
            "sys.foreign_keys" => ($"SELECT 'FK_' || m.name || '_' || fk.\"table\" || '_' || fk.id AS name, t_objid('FK_' || m.name || '_' || fk.\"table\" || '_' || fk.id) AS object_id, t_objid(m.name) AS parent_object_id, t_objid(fk.\"table\") AS referenced_object_id, 'F' AS type FROM {master} m, pragma_foreign_key_list(m.name, {aLit}) fk WHERE m.type='table' AND fk.seq = 0",
                new[] { C("name", Nm), C("object_id", TT.Int), C("parent_object_id", TT.Int), C("referenced_object_id", TT.Int), C("type", new TT(K.Char) { Len = 2 }) }),
            "sys.schemas" => ("SELECT 'dbo' AS name, 1 AS schema_id UNION ALL SELECT 'sys', 4", new[] { C("name", Nm), C("schema_id", TT.Int) }),
            "sysusers" or "sys.sysusers" or "sys.database_principals" => ("SELECT 'dbo' AS name, 1 AS uid, 1 AS principal_id", new[] { C("name", Nm), C("uid", TT.SmallIntT), C("principal_id", TT.Int) }),
            "sys.types" or "systypes" => ("SELECT 'int' AS name, 56 AS xtype, 56 AS system_type_id WHERE 0", new[] { C("name", Nm), C("xtype", TT.Of(K.TinyInt)), C("system_type_id", TT.Of(K.TinyInt)) }),
            "sys.sql_modules" or "syscomments" or "sys.syscomments" => ($"SELECT t_objid(name) AS object_id, t_objid(name) AS id, text AS definition, text AS text FROM {objects}", new[] { C("object_id", TT.Int), C("id", TT.Int), C("definition", TT.NVar(-1)), C("text", TT.NVar(4000)) }),
            _ => (null, null)
        };
        if (v.sql == null) return null;
        return new Resolved { Sql = "(" + v.sql + ")", Cols = v.c.ToList() };
    }

    // ---------------- functions called from SQL ----------------
    (string db, string name) SplitName(string defaultDb, string n)
    {
        if (n == null) return (defaultDb, null);
        var parts = SplitParts(n);
        string name = parts[^1];
        string db = parts.Count >= 3 ? parts[^3] : defaultDb;
        if (name.StartsWith('#')) db = "tempdb";
        return (db, name);
    }
    public static List<string> SplitParts(string n)
    {
        var l = new List<string>(); var sb = new StringBuilder(); bool br = false, q = false;
        foreach (char ch in n.Trim())
        {
            if (ch == '[' && !q) { br = true; continue; }
            // A doubled "]]" inside brackets, or a doubled quote inside quotes, is not unescaped
            // here: the first closing character ends the part. SQL Server reads each doubled pair
            // as one literal character.
            if (ch == ']' && br) { br = false; continue; }
            if (ch == '"' && !br) { q = !q; continue; }
            if (ch == '.' && !br && !q) { l.Add(sb.ToString()); sb.Clear(); continue; }
            sb.Append(ch);
        }
        l.Add(sb.ToString()); return l;
    }

    public object ObjectId(string curDb, string n, string type)
    {
        var (db, name) = SplitName(curDb, n);
        if (name == null) return null;
        if (db == "tempdb")
        {
            if (!name.StartsWith('#')) return null;
            return Scalar("SELECT count(*) FROM temp.sqlite_master WHERE type='table' AND name = $n COLLATE NOCASE", ("$n", name)) is long c && c > 0 ? Functions.ObjId(name) : null;
        }
        // OBJECT_ID for a name in master gives null here, while SQL Server returns the ids of
        // objects in master.
        var dbn = Srv.Canon(db); if (dbn == null || dbn == "master") return null;
        Attach(dbn);
        var t = (string)Scalar($"SELECT t FROM (SELECT 'U' AS t FROM {Translator.Q(dbn)}.sqlite_master WHERE type='table' AND name = $n COLLATE NOCASE UNION ALL SELECT type FROM {Translator.Q(dbn)}.__objects WHERE name = $n) LIMIT 1", ("$n", name));
        if (t == null)
        {
            // constraints and indexes are objects too (PK_/FK_/IX_ names)
            var ix = Scalar($"SELECT name FROM {Translator.Q(dbn)}.sqlite_master WHERE type='index' AND name = $n COLLATE NOCASE", ("$n", name));
            if (ix != null && (type == null || type.Trim().ToUpperInvariant() is "PK" or "UQ")) return Functions.ObjId(name);
            return null;
        }
        if (type != null && !string.Equals(type.Trim(), t, StringComparison.OrdinalIgnoreCase)) return null;
        return Functions.ObjId(name);
    }

    public object ObjectName(string db, int id)
    {
        var dbn = Srv.Canon(db); if (dbn == null || dbn == "master") return null;
        Attach(dbn);
        using var c = Conn.CreateCommand();
        c.CommandText = $"SELECT name FROM {Translator.Q(dbn)}.sqlite_master WHERE type='table' UNION ALL SELECT name FROM {Translator.Q(dbn)}.__objects";
        using var r = c.ExecuteReader();
        while (r.Read()) if (Functions.ObjId(r.GetString(0)) == id) return r.GetString(0);
        return null;
    }

    public object ObjectProperty(string db, int id, string prop)
    {
        var name = ObjectName(db, id) as string; if (name == null) return null;
        var o = FindObject(Srv.Canon(db), name, null);
        string t = o?.type ?? "U";
        // An unrecognised property name gives 0 here, whereas SQL Server's OBJECTPROPERTY returns
        // NULL for it. The only properties known here are the four listed, each derived from the
        // object's type letter.
        return (prop ?? "").ToLowerInvariant() switch { "isusertable" => t == "U" ? 1L : 0L, "isprocedure" => t == "P" ? 1L : 0L, "isview" => t == "V" ? 1L : 0L, "isscalarfunction" => t == "FN" ? 1L : 0L, _ => 0L };
    }

    public object ColLength(string curDb, string table, string col)
    {
        var (db, name) = SplitName(curDb, table);
        if (name == null || col == null) return null;
        List<OutCol> cols;
        if (db == "tempdb") cols = TableCols("temp", name);
        else { var dbn = Srv.Canon(db); if (dbn == null || dbn == "master") return null; Attach(dbn); cols = TableCols(dbn, name); }
        var c = cols?.FirstOrDefault(x => x.Name.Equals(col, StringComparison.OrdinalIgnoreCase));
        return c == null ? null : Functions.TypeLen(c.Type);
    }

    public object IdentCurrent(string curDb, string table)
    {
        var (db, name) = SplitName(curDb, table);
        var dbn = Srv.Canon(db); if (dbn == null || dbn == "master") return null;
        Attach(dbn);
        // The value comes from SQLite's sqlite_sequence, which holds a row for a table only after
        // its first insert. So a table nothing has been inserted into gives null here, while SQL
        // Server's IDENT_CURRENT returns the identity seed.
        return Scalar($"SELECT seq FROM {Translator.Q(dbn)}.sqlite_sequence WHERE name = $n COLLATE NOCASE", ("$n", name));
    }

    public object CallUdf(string db, string name, object[] args)
    {
        var fn = GetFunction(db, name) ?? throw new SqlError(4121, $"Cannot find the user-defined function \"dbo.{name}\".");
        if (++_udfDepth > 32) { _udfDepth--; throw new SqlError(217, "Maximum stored procedure, function, trigger, or view nesting level exceeded (limit 32)."); }
        var savedW = W; var savedRc = RowCount;
        try
        {
            W = new TokenWriter(); // a function sends nothing to the client
            var f = new Frame { Db = db, Depth = 1, ProcName = name };
            var ps = fn.Body.Parameters;
            for (int i = 0; i < ps.Count; i++)
            {
                var t = TT.From(ps[i].DataType);
                object v = i < args.Length ? (args[i] is DBNull ? null : args[i]) : null;
                f.Vars[ps[i].VariableName.Value] = new Var { Type = t, Value = Conv.ToStore(v, t) };
            }
            var flow = ExecList(fn.Body.StatementList.Statements, f);
            return Conv.ToStore(f.ReturnObj, fn.ReturnType ?? TT.Unknown);
        }
        finally { W = savedW; RowCount = savedRc; _udfDepth--; }
    }
    int _udfDepth;

    public static TSqlScript Parse(string sql, out IList<ParseError> errors)
    {
        var parser = new TSql160Parser(initialQuotedIdentifiers: true);
        TSqlScript script;
        using (var rdr = new StringReader(sql)) script = (TSqlScript)parser.Parse(rdr, out errors);
        if (errors.Count > 0 && sql.Contains("PASSWORD", StringComparison.OrdinalIgnoreCase))
        {
            // BACKUP/RESTORE ... WITH PASSWORD: SQL Server 2008 syntax, taken by the older grammar
            using var rdr2 = new StringReader(sql);
            var old = (TSqlScript)new TSql100Parser(true).Parse(rdr2, out var errors2);
            if (errors2.Count == 0) { errors = errors2; return old; }
        }
        return script;
    }
}
