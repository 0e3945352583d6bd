// Stand-in for Microsoft SQL Server: the databases of the data folder (one SQLite file <Name>_Data.mdf each) and the virtual master.
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

public sealed class Server
{
    public readonly string DataDir;
    public readonly object Lock = new();
    int _schemaVersion;
    readonly Dictionary<string, int> _gen = new(StringComparer.OrdinalIgnoreCase);
    public int SchemaVersion => Volatile.Read(ref _schemaVersion);
    public void SchemaChanged() => Interlocked.Increment(ref _schemaVersion);
    public int Gen(string db) { lock (_gen) return _gen.TryGetValue(db, out var g) ? g : 0; }
    public void BumpGen(string db) { lock (_gen) _gen[db] = Gen2(db) + 1; SchemaChanged(); }
    int Gen2(string db) => _gen.TryGetValue(db, out var g) ? g : 0;

    public Server(string dataDir) { DataDir = Path.GetFullPath(dataDir); Directory.CreateDirectory(DataDir); }

    /// The open sessions (connections); a session leaves only after its SQLite connection is closed.
    public readonly System.Collections.Concurrent.ConcurrentDictionary<Session, byte> Sessions = new();

    /// Whether another session has db as its database context (the database is in use, as RESTORE sees it).
    public bool InUse(string db, Session except)
        => Sessions.Keys.Any(s => s != except && string.Equals(s.Db, db, StringComparison.OrdinalIgnoreCase));

    public string FilePath(string db) => Path.Combine(DataDir, db + "_Data.mdf");

    /// The databases in the data folder, in a stable order (dbid = 5, 6, ... by name).
    public List<string> List()
        => Directory.GetFiles(DataDir, "*_Data.mdf").Select(f => Path.GetFileName(f)[..^"_Data.mdf".Length]).OrderBy(n => n, StringComparer.OrdinalIgnoreCase).ToList();

    static readonly string[] SystemDbs = { "master", "tempdb", "model", "msdb" };

    /// The stored spelling of a database name (case-insensitive), "master"/"tempdb" for those, null when there is none.
    public string Canon(string name)
    {
        if (name == null) return null;
        foreach (var s in SystemDbs) if (s.Equals(name, StringComparison.OrdinalIgnoreCase)) return s;
        return List().FirstOrDefault(n => n.Equals(name, StringComparison.OrdinalIgnoreCase));
    }

    public int? DbId(string name)
    {
        if (name == null) return null;
        for (int i = 0; i < SystemDbs.Length; i++) if (SystemDbs[i].Equals(name, StringComparison.OrdinalIgnoreCase)) return i + 1;
        var l = List(); int k = l.FindIndex(n => n.Equals(name, StringComparison.OrdinalIgnoreCase));
        return k < 0 ? null : k + 5;
    }

    public string DbName(int id)
    {
        if (id >= 1 && id <= 4) return SystemDbs[id - 1];
        var l = List(); return id - 5 >= 0 && id - 5 < l.Count ? l[id - 5] : null;
    }

    public static string CatalogDdl =
        "CREATE TABLE IF NOT EXISTS \"{0}\".__objects(name TEXT NOT NULL COLLATE NOCASE PRIMARY KEY, type TEXT NOT NULL, parent TEXT COLLATE NOCASE, text TEXT, created TEXT);" +
        "CREATE TABLE IF NOT EXISTS \"{0}\".__identity(tbl TEXT NOT NULL COLLATE NOCASE PRIMARY KEY, col TEXT NOT NULL, seed INTEGER NOT NULL, inc INTEGER NOT NULL);";

    public void Create(string name)
    {
        lock (Lock)
        {
            if (Canon(name) != null) throw new SqlError(1801, $"Database '{name}' already exists. Choose a different database name.");
            using var c = new SqliteConnection($"Data Source={FilePath(name)};Pooling=False");
            c.Open();
            using var cmd = c.CreateCommand();
            cmd.CommandText = "PRAGMA journal_mode=WAL;" + string.Format(CatalogDdl, "main");
            cmd.ExecuteNonQuery();
            BumpGen(name);
        }
    }

    public void Drop(string name)
    {
        lock (Lock)
        {
            var n = Canon(name);
            if (n == null || n is "master" or "tempdb" or "model" or "msdb") throw new SqlError(3701, $"Cannot drop the database '{name}', because it does not exist or you do not have permission.");
            SqliteConnection.ClearAllPools();
            foreach (var suffix in new[] { "", "-wal", "-shm", "-journal" }) { var f = FilePath(n) + suffix; if (File.Exists(f)) File.Delete(f); }
            BumpGen(n);
        }
    }

    /// BACKUP DATABASE: a consistent copy of the database file (SQLite's online backup).
    public void Backup(string name, string file)
    {
        var n = Canon(name);
        if (n == null || n is "master" or "tempdb" or "model" or "msdb") throw new SqlError(911, $"Database '{name}' does not exist. Make sure that the name is entered correctly.");
        var full = Path.GetFullPath(file);
        Directory.CreateDirectory(Path.GetDirectoryName(full)!);
        if (File.Exists(full)) File.Delete(full);
        using var src = new SqliteConnection($"Data Source={FilePath(n)};Pooling=False");
        using var dst = new SqliteConnection($"Data Source={full};Pooling=False");
        src.Open(); dst.Open();
        Copy(src, dst, n);
        using var cmd = dst.CreateCommand(); cmd.CommandText = "PRAGMA journal_mode=DELETE"; cmd.ExecuteNonQuery();
    }

    /// RESTORE DATABASE ... FROM DISK: the backup copied back under the (new) name.
    public void Restore(string name, string file)
    {
        var full = Path.GetFullPath(file);
        if (!File.Exists(full)) throw new SqlError(3201, $"Cannot open backup device '{file}'. Operating system error 2(The system cannot find the file specified.).");
        lock (Lock)
        {
            var n = Canon(name) ?? name;
            using var src = new SqliteConnection($"Data Source={full};Mode=ReadOnly;Pooling=False");
            using var dst = new SqliteConnection($"Data Source={FilePath(n)};Pooling=False");
            src.Open(); dst.Open();
            try { using var chk = src.CreateCommand(); chk.CommandText = "SELECT count(*) FROM sqlite_master"; chk.ExecuteScalar(); }
            catch (SqliteException) { throw new SqlError(3241, "The media family on device '" + file + "' is incorrectly formed. SQL Server cannot process this media family."); }
            Copy(src, dst, n);
            using var cmd = dst.CreateCommand(); cmd.CommandText = "PRAGMA journal_mode=WAL;" + string.Format(CatalogDdl, "main"); cmd.ExecuteNonQuery();
            BumpGen(n);
        }
    }

    /// SQLite's online backup from src into dst. A lock another connection holds for a moment (a closing session's
    /// checkpoint, a commit) is waited for, as SQL Server waits for its locks; one that stays means the database is in use.
    static void Copy(SqliteConnection src, SqliteConnection dst, string db)
    {
        var until = DateTime.UtcNow.AddSeconds(15);
        while (true)
        {
            try { src.BackupDatabase(dst); return; }
            catch (SqliteException e) when ((e.SqliteErrorCode & 0xFF) is 5 or 6)
            {
                if (DateTime.UtcNow > until) throw new SqlError(3101, "Exclusive access could not be obtained because the database is in use.");
                Thread.Sleep(50);
            }
        }
    }
}
