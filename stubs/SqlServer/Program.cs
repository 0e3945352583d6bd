// Stand-in for Microsoft SQL Server: a TDS 7.4 server on 127.0.0.1 that keeps each database in a SQLite file
// (<data>/<Name>_Data.mdf) and runs T-SQL (parsed by Microsoft.SqlServer.TransactSql.ScriptDom) on it.
// Usage: dotnet SqlServer.dll <port> <dataFolder> [--init <scriptsFolder>]   (prints "ready" when listening)
using System.Buffers.Binary;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using SqlServerStandIn;

// Runs a TDS server for local clients. It reads the port and data folder from the arguments and,
// when the data folder holds no databases, runs an init folder's .sql scripts batch by batch. It
// then accepts connections and handles each one on its own task. Conn reads each TDS message in
// turn, passes it to a Session that holds the connection's database context and transactions, and
// sends back the reply tokens gathered in a TokenWriter.
Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
if (args.Length < 2) { Console.Error.WriteLine("usage: SqlServer <port> <dataFolder> [--init <scriptsFolder>] [--verbose]"); return 2; }
int port = int.Parse(args[0]);
var srv = new Server(args[1]);
bool verbose = args.Contains("--verbose") || Environment.GetEnvironmentVariable("SQLSTANDIN_VERBOSE") == "1";
int initAt = Array.IndexOf(args, "--init");
SQLitePCL.Batteries.Init();

if (initAt >= 0 && initAt + 1 < args.Length)
{
    if (srv.List().Count == 0) Init.Run(srv, args[initAt + 1], verbose);
    else Console.Error.WriteLine("init: data folder already holds databases, scripts not run");
}

// Binds only the loopback address, so only local clients can connect, while SQL Server can listen
// on any network interface.
var listener = new TcpListener(IPAddress.Loopback, port);
listener.Start();
Console.WriteLine("ready");
Console.Out.Flush();
int connNo = 50;
while (true)
{
    var client = await listener.AcceptTcpClientAsync();
    int id = Interlocked.Increment(ref connNo);
    _ = Task.Run(() => Conn.Handle(client, id, srv, verbose));
}

static class Init
{
    public static void Run(Server srv, string folder, bool verbose)
    {
        var files = Directory.GetFiles(folder, "*.sql").OrderBy(f => Path.GetFileName(f), StringComparer.Ordinal).ToList();
        int failed = 0;
        foreach (var file in files)
        {
            using var s = new Session(srv, 1) { Verbose = verbose };
            var text = File.ReadAllText(file);
            var batches = Regex.Split(text, @"^[ \t]*GO[ \t]*(?:--.*)?\r?$", RegexOptions.Multiline | RegexOptions.IgnoreCase);
            int line = 1;
            foreach (var b in batches)
            {
                s.W = new TokenWriter();
                var f = new Frame { Db = s.Db };
                if (b.Trim().Length > 0) s.RunBatch(b, f);
                s.Db = f.Db;
                foreach (var (num, msg, ln) in Messages(s.W.ToArray()))
                {
                    Console.Error.WriteLine($"init: {Path.GetFileName(file)} line {line + ln - 1}: error {num}: {msg}");
                    failed++;
                }
                line += b.Count(ch => ch == '\n') + 1;
            }
            Console.Error.WriteLine($"init: ran {Path.GetFileName(file)}");
        }
        Console.Error.WriteLine($"init: {files.Count} scripts, {failed} errors");
    }

    /// The ERROR tokens in a token stream (to report script errors).
    static IEnumerable<(int num, string msg, int line)> Messages(byte[] b)
    {
        var l = new List<(int, string, int)>();
        int i = 0;
        while (i < b.Length)
        {
            byte t = b[i];
            if (t == 0xAA || t == 0xAB || t == 0xE3 || t == 0xAD)
            {
                int len = BinaryPrimitives.ReadUInt16LittleEndian(b.AsSpan(i + 1));
                if (t == 0xAA)
                {
                    int p = i + 3; int num = BinaryPrimitives.ReadInt32LittleEndian(b.AsSpan(p)); p += 6;
                    int ml = BinaryPrimitives.ReadUInt16LittleEndian(b.AsSpan(p)); p += 2; var msg = Encoding.Unicode.GetString(b, p, ml * 2); p += ml * 2;
                    p += 1 + b[p] * 2; p += 1 + b[p] * 2; int line = BinaryPrimitives.ReadInt32LittleEndian(b.AsSpan(p));
                    l.Add((num, msg, line));
                }
                i += 3 + len;
            }
            else if (t == 0xFD || t == 0xFE || t == 0xFF) i += 13;
            else if (t == 0x79) i += 5;
            else break; // result sets: not expected while loading scripts
        }
        return l;
    }
}

static class Conn
{
    public static async Task Handle(TcpClient client, int id, Server srv, bool verbose)
    {
        using var _c = client;
        client.NoDelay = true;
        var io = new PacketIO(client.GetStream());
        Session sess = null;
        var prepared = new Dictionary<int, (string sql, string decl)>();
        try
        {
            while (await io.ReadMessage() is { } msg)
            {
                var (type, status, p) = msg;
                var tw = new TokenWriter();
                if (sess != null) { sess.W = tw; }
                if ((status & 0x08) != 0 && sess != null) { sess.Reset(); prepared.Clear(); }
                switch (type)
                {
                    case PT.PreLogin:
                        await io.Send(PT.Reply, PreloginResponse());
                        break;
                    case PT.Login7:
                        {
                            // No password is read from the login record, and any user name is
                            // accepted. SQL Server checks the credentials and rejects bad ones
                            // with error 18456; here that error is sent only when the requested
                            // database does not exist.
                            var l = ParseLogin7(p);
                            sess = new Session(srv, id) { User = l.user, Host = l.host, App = l.app, Verbose = verbose, W = tw };
                            string db = string.IsNullOrEmpty(l.db) ? "master" : l.db;
                            var canon = srv.Canon(db);
                            if (canon == null)
                            {
                                tw.Message(4060, 1, 11, $"Cannot open database \"{db}\" requested by the login. The login failed.", true, "", 1);
                                tw.Message(18456, 1, 14, $"Login failed for user '{l.user}'.", true, "", 1);
                                tw.Done(0xFD, TokenWriter.DoneError, 0, 0);
                                await io.Send(PT.Reply, tw.ToArray());
                                return;
                            }
                            sess.Db = canon; sess.LoginDb = canon;
                            if (canon != "master" && canon != "tempdb") sess.Attach(canon);
                            tw.EnvChange(1, canon, "master");
                            tw.EnvChange(2, "us_english", "");
                            tw.EnvChangeBytes(7, TokenWriter.Collation, Array.Empty<byte>());
                            tw.Message(5701, 2, 0, $"Changed database context to '{canon}'.", false);
                            tw.LoginAck();
                            io.PacketSize = Math.Clamp(l.pkt, 512, 32767);
                            tw.EnvChange(4, io.PacketSize.ToString(), "4096");
                            tw.Done(0xFD, 0, 0, 0);
                            await io.Send(PT.Reply, tw.ToArray());
                            break;
                        }
                    case PT.SqlBatch:
                        {
                            int hdr = BinaryPrimitives.ReadInt32LittleEndian(p);
                            string sql = Encoding.Unicode.GetString(p, hdr, p.Length - hdr);
                            if (verbose) Console.WriteLine($"[{id}] SQL_BATCH: {sql}");
                            string before = sess.Db;
                            sess.InRpc = false;
                            sess.OnUse = db => { tw.EnvChange(1, db, before); tw.Message(5701, 2, 0, $"Changed database context to '{db}'.", false); before = db; };
                            var f = new Frame { Db = sess.Db };
                            Locked(sess, () => sess.RunBatch(sql, f));
                            tw.Done(0xFD, 0, 0, 0);
                            await io.Send(PT.Reply, tw.ToArray());
                            break;
                        }
                    case PT.Rpc:
                        Locked(sess, () => Rpc(sess, p, tw, prepared, verbose, id));
                        await io.Send(PT.Reply, tw.ToArray());
                        break;
                    case PT.TmReq:
                        {
                            int hdr = BinaryPrimitives.ReadInt32LittleEndian(p);
                            ushort req = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(hdr));
                            var desc = BitConverter.GetBytes(0x5354414E44494EL + id);
                            try
                            {
                                if (req == 5) { sess.BeginTran(); tw.EnvChangeBytes(8, desc, Array.Empty<byte>()); }
                                else if (req == 7) { if (sess.TranCount > 0) { sess.TranCount = 1; sess.CommitTran(); } tw.EnvChangeBytes(9, Array.Empty<byte>(), desc); }
                                else if (req == 8) { if (sess.TranCount > 0) sess.RollbackTran(); tw.EnvChangeBytes(10, Array.Empty<byte>(), desc); }
                                tw.Done(0xFD, 0, 0, 0);
                            }
                            catch (Exception e)
                            {
                                tw.Message(e is SqlError se ? se.Number : 3902, 1, 16, e.Message, true); tw.Done(0xFD, TokenWriter.DoneError, 0, 0);
                            }
                            await io.Send(PT.Reply, tw.ToArray());
                            break;
                        }
                    case PT.Attention:
                        // A connection's messages are read one at a time, so an attention arrives
                        // only after the previous request has finished and its reply has been
                        // sent. It is answered with a DONE marked as attention and cancels
                        // nothing, whereas SQL Server cancels the batch that is running.
                        tw.Done(0xFD, TokenWriter.DoneAttn, 0, 0);
                        await io.Send(PT.Reply, tw.ToArray());
                        break;
                    // Any other packet type, such as a bulk load, is answered with error 50000,
                    // while SQL Server accepts bulk load packets.
                    default:
                        tw.Message(50000, 20, 16, $"TDS packet type 0x{type:X2} is not supported by the stand-in", true); tw.Done(0xFD, TokenWriter.DoneError, 0, 0);
                        await io.Send(PT.Reply, tw.ToArray());
                        break;
                }
            }
        }
        catch (Exception e) when (e is IOException or SocketException or ObjectDisposedException) { }
        catch (Exception e) { Console.Error.WriteLine($"[{id}] connection error: {e}"); }
        finally { sess?.Dispose(); }
    }

    static void Locked(Session s, Action a)
    {
        try { a(); }
        catch (Exception e)
        {
            var se = e as SqlError ?? new SqlError(8180, "Stand-in internal error: " + e.Message);
            if (e is not SqlError) Console.Error.WriteLine(e);
            s.SendError(se, null, 1);
        }
    }

    static void Rpc(Session sess, byte[] p, TokenWriter tw, Dictionary<int, (string sql, string decl)> prepared, bool verbose, int id)
    {
        var r = new BinaryReader(new MemoryStream(p));
        r.BaseStream.Position = r.ReadInt32();
        bool first = true;
        while (r.BaseStream.Position < r.BaseStream.Length)
        {
            if (!first) { byte sep = r.ReadByte(); if (sep != 0x80 && sep != 0xFF) break; }
            first = false;
            ushort nl = r.ReadUInt16(); string name; int procId = -1;
            if (nl == 0xFFFF) { procId = r.ReadUInt16(); name = procId switch { 10 => "sp_executesql", 11 => "sp_prepare", 12 => "sp_execute", 13 => "sp_prepexec", 15 => "sp_unprepare", _ => "procid" + procId }; }
            else name = Encoding.Unicode.GetString(r.ReadBytes(nl * 2));
            r.ReadUInt16(); // options
            var prms = new List<RpcParam>();
            while (r.BaseStream.Position < r.BaseStream.Length)
            {
                if (BatchSep(p, (int)r.BaseStream.Position)) break; // 0x80 / 0xFF: next RPC of a batched request
                prms.Add(RpcReader.ReadParam(r));
            }
            if (verbose) Console.WriteLine($"[{id}] RPC {name}: " + string.Join(", ", prms.Select(x => $"{x.Name}={x.Value ?? "NULL"}")));
            RunRpc(sess, name, procId, prms, tw, prepared);
        }
    }

    static bool BatchSep(byte[] p, int pos) => pos < p.Length && (p[pos] == 0x80 || p[pos] == 0xFF) && pos + 1 < p.Length;

    static void RunRpc(Session sess, string name, int procId, List<RpcParam> prms, TokenWriter tw, Dictionary<int, (string sql, string decl)> prepared)
    {
        sess.InRpc = true; sess.OnUse = null;
        var f = new Frame { Db = sess.Db, Depth = 0 };
        var outputs = new List<(int ordinal, RpcParam p, object value, TT type)>();
        int ret = 0;
        string lname = name.ToLowerInvariant();
        try
        {
            if (procId is 11 or 13 || lname is "sp_prepare" or "sp_prepexec")
            {
                // @handle OUTPUT, @params, @stmt, values...
                int h = prepared.Count + 1;
                var decl = Conv.ToStr(prms[1].Value); var sql = Conv.ToStr(prms[2].Value);
                prepared[h] = (sql, decl);
                outputs.Add((0, prms[0], (long)h, TT.Int));
                if (procId == 13 || lname == "sp_prepexec") ExecSql(sess, sql, decl, prms.Skip(3).ToList(), f, outputs, 3);
            }
            else if (procId == 12 || lname == "sp_execute")
            {
                var h = (int)Conv.ToLong(prms[0].Value);
                if (!prepared.TryGetValue(h, out var ps)) throw new SqlError(8179, $"Could not find prepared statement with handle {h}.");
                ExecSql(sess, ps.sql, ps.decl, prms.Skip(1).ToList(), f, outputs, 1);
            }
            else if (procId == 15 || lname == "sp_unprepare") { prepared.Remove((int)Conv.ToLong(prms[0].Value)); }
            else if (procId == 10 || lname == "sp_executesql")
            {
                var sql = Conv.ToStr(prms[0].Value) ?? "";
                var decl = prms.Count > 1 && string.IsNullOrEmpty(prms[1].Name) || prms.Count > 1 && prms[1].Name.Equals("@params", StringComparison.OrdinalIgnoreCase) ? Conv.ToStr(prms[1].Value) : null;
                ExecSql(sess, sql, decl, prms.Skip(decl != null ? 2 : 1).ToList(), f, outputs, decl != null ? 2 : 1);
            }
            else
            {
                var parts = Session.SplitParts(name);
                string pname = parts[^1], dbn = sess.Db;
                if (parts.Count >= 3 && parts[^3] != "") dbn = sess.Srv.Canon(parts[^3]) ?? throw new SqlError(2812, $"Could not find stored procedure '{name}'.");
                var args = new List<ArgVal>();
                for (int i = 0; i < prms.Count; i++)
                {
                    var rp = prms[i]; int ord = i;
                    var a = new ArgVal { Name = string.IsNullOrEmpty(rp.Name) ? null : rp.Name, Value = Conv.FromClient(rp.Value, rp.Type), Type = rp.Type, Output = rp.IsOutput };
                    if (rp.IsOutput) a.SetBack = (v, t) => outputs.Add((ord, rp, v, rp.Type));
                    args.Add(a);
                }
                bool savedNoCount = sess.NoCount;
                try { ret = sess.RunProcedure(dbn, pname, args, f); }
                finally { sess.NoCount = savedNoCount; }
            }
        }
        catch (SqlError e) { sess.SendError(e, f, 1); ret = e.Number == 2812 ? 0 : -6; }
        catch (Exception e) when (e.GetType().Name == "AbortAll") { ret = -6; }
        tw.ReturnStatus(ret);
        foreach (var (ord, rp, v, t) in outputs.OrderBy(o => o.ordinal))
        {
            object val = v;
            if (rp.Value is bool && v is long lv) val = lv != 0;
            tw.ReturnValue((ushort)ord, rp.Name, rp.Type ?? t, val);
        }
        tw.Done(0xFE, 0, 0, 0);
    }

    static void ExecSql(Session sess, string sql, string decl, List<RpcParam> vals, Frame f, List<(int, RpcParam, object, TT)> outputs, int ordBase)
    {
        var decls = decl != null ? Session.ParseParamDecl(decl) : new List<(string, TT, bool)>();
        for (int i = 0; i < vals.Count; i++)
        {
            var rp = vals[i];
            string pn = string.IsNullOrEmpty(rp.Name) ? (i < decls.Count ? decls[i].Item1 : "@p" + i) : rp.Name;
            var d = decls.FirstOrDefault(x => x.Item1.Equals(pn, StringComparison.OrdinalIgnoreCase));
            TT t = d.Item2 != null && d.Item2.Known ? d.Item2 : rp.Type ?? TT.Unknown;
            f.Vars[pn] = new Var { Type = t, Value = Conv.ToStore(Conv.FromClient(rp.Value, t), t) };
        }
        foreach (var d in decls) if (!f.Vars.ContainsKey(d.Item1)) f.Vars[d.Item1] = new Var { Type = d.Item2, Value = null };
        sess.RunBatch(sql, f);
        for (int i = 0; i < vals.Count; i++)
            if (vals[i].IsOutput)
            {
                string pn = string.IsNullOrEmpty(vals[i].Name) ? decls[i].Item1 : vals[i].Name;
                outputs.Add((ordBase + i, vals[i], f.Vars[pn].Value, f.Vars[pn].Type));
            }
    }

    static byte[] PreloginResponse()
    {
        var opts = new (byte tok, byte[] data)[] { (0, new byte[] { 15, 0, 0x07, 0xD0, 0, 0 }), (1, new byte[] { 2 }), (2, new byte[] { 0 }), (3, Array.Empty<byte>()), (4, new byte[] { 0 }) };
        int off = opts.Length * 5 + 1; var head = new MemoryStream(); var data = new MemoryStream();
        foreach (var (tok, d) in opts)
        {
            head.WriteByte(tok); head.WriteByte((byte)((off + data.Length) >> 8)); head.WriteByte((byte)(off + data.Length));
            head.WriteByte((byte)(d.Length >> 8)); head.WriteByte((byte)d.Length); data.Write(d);
        }
        head.WriteByte(0xFF); head.Write(data.ToArray());
        return head.ToArray();
    }

    static (int pkt, string host, string user, string app, string db) ParseLogin7(byte[] p)
    {
        string S(int at) { int o = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(at)), n = BinaryPrimitives.ReadUInt16LittleEndian(p.AsSpan(at + 2)); return Encoding.Unicode.GetString(p, o, n * 2); }
        return (BinaryPrimitives.ReadInt32LittleEndian(p.AsSpan(8)), S(36), S(40), S(48), S(68));
    }
}
