// Stand-in for Microsoft SQL Server: TDS 7.4 wire format (packet framing, token writers, RPC parameter reader).
using System.Buffers.Binary;
using System.Numerics;
using System.Text;

namespace SqlServerStandIn;

public static class PT { public const byte SqlBatch = 0x01, Rpc = 0x03, Reply = 0x04, Attention = 0x06, Bulk = 0x07, TmReq = 0x0E, Login7 = 0x10, PreLogin = 0x12; }

public sealed class PacketIO
{
    readonly Stream _s; byte _pktId = 1;
    public int PacketSize = 4096;
    public PacketIO(Stream s) { _s = s; }

    static async Task ReadExact(Stream s, byte[] b, int off, int n)
    {
        while (n > 0) { int r = await s.ReadAsync(b.AsMemory(off, n)); if (r == 0) throw new EndOfStreamException(); off += r; n -= r; }
    }

    /// Reads one TDS message (packets until EOM). Returns null on clean EOF.
    public async Task<(byte type, byte firstStatus, byte[] payload)?> ReadMessage()
    {
        var ms = new MemoryStream(); byte type = 0, first = 0; bool firstPkt = true; var h = new byte[8];
        while (true)
        {
            try { await ReadExact(_s, h, 0, 8); } catch (EndOfStreamException) when (firstPkt) { return null; } catch (IOException) when (firstPkt) { return null; }
            int len = BinaryPrimitives.ReadUInt16BigEndian(h.AsSpan(2));
            var body = new byte[len - 8]; await ReadExact(_s, body, 0, body.Length);
            if (firstPkt) { type = h[0]; first = h[1]; firstPkt = false; }
            ms.Write(body);
            if ((h[1] & 0x01) != 0) break;
        }
        return (type, first, ms.ToArray());
    }

    public async Task Send(byte type, byte[] payload)
    {
        int max = PacketSize - 8, off = 0;
        do
        {
            int n = Math.Min(max, payload.Length - off); bool last = off + n >= payload.Length;
            var p = new byte[n + 8];
            p[0] = type; p[1] = (byte)(last ? 1 : 0);
            BinaryPrimitives.WriteUInt16BigEndian(p.AsSpan(2), (ushort)(n + 8));
            // The SPID field of every packet header is fixed at 51 here, while SQL Server sends
            // the session's own id.
            BinaryPrimitives.WriteUInt16BigEndian(p.AsSpan(4), 51);
            p[6] = _pktId++; p[7] = 0;
            Buffer.BlockCopy(payload, off, p, 8, n);
            await _s.WriteAsync(p); off += n;
        } while (off < payload.Length);
        await _s.FlushAsync();
    }
}

public sealed class ColDef
{
    public string Name; public TT Type;
    public ColDef(string name, TT t) { Name = name; Type = t; }
    public override string ToString() => $"{Name}:{Type}";
}

public sealed class TokenWriter
{
    // Collation in ENVCHANGE and (n)varchar TYPE_INFO: LCID 0x0429 (Persian, code page 1256), case-insensitive.
    public static readonly byte[] Collation = { 0x29, 0x04, 0xD0, 0x00, 0x00 };
    public static string ServerName = "SQLSTANDIN";
    readonly MemoryStream _ms = new(); readonly BinaryWriter _w;
    public TokenWriter() { _w = new BinaryWriter(_ms, Encoding.Unicode); }
    public byte[] ToArray() { _w.Flush(); return _ms.ToArray(); }
    public long Length => _ms.Length;

    static void BVar(BinaryWriter w, string s) { s ??= ""; if (s.Length > 255) s = s[..255]; w.Write((byte)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }
    static void UsVar(BinaryWriter w, string s) { s ??= ""; w.Write((ushort)s.Length); w.Write(Encoding.Unicode.GetBytes(s)); }

    void Token(byte tok, Action<BinaryWriter> body)
    {
        var m = new MemoryStream(); var w = new BinaryWriter(m); body(w); w.Flush();
        _w.Write(tok); _w.Write((ushort)m.Length); _w.Write(m.ToArray());
    }

    public void EnvChange(byte type, string nv, string ov) => Token(0xE3, w => { w.Write(type); BVar(w, nv); BVar(w, ov); });
    public void EnvChangeBytes(byte type, byte[] nv, byte[] ov) => Token(0xE3, w => { w.Write(type); w.Write((byte)nv.Length); w.Write(nv); w.Write((byte)ov.Length); w.Write(ov); });

    public void LoginAck() => Token(0xAD, w =>
    {
        w.Write((byte)1); w.Write(new byte[] { 0x74, 0x00, 0x00, 0x04 });
        BVar(w, "Microsoft SQL Server");
        w.Write((byte)15); w.Write((byte)0); w.Write((byte)(2000 >> 8)); w.Write((byte)(2000 & 0xFF));
    });

    public void Message(int number, byte state, byte cls, string msg, bool error, string proc = "", int line = 1) => Token(error ? (byte)0xAA : (byte)0xAB, w =>
    {
        w.Write(number); w.Write(state); w.Write(cls); UsVar(w, msg); BVar(w, ServerName); BVar(w, proc); w.Write(line);
    });

    public const ushort DoneMore = 0x01, DoneError = 0x02, DoneInxact = 0x04, DoneCount = 0x10, DoneAttn = 0x20;
    public void Done(byte tok, ushort status, ushort curCmd, long rows) { _w.Write(tok); _w.Write(status); _w.Write(curCmd); _w.Write(rows); }
    public void ReturnStatus(int v) { _w.Write((byte)0x79); _w.Write(v); }

    public void ReturnValue(ushort ordinal, string name, TT t, object value)
    {
        _w.Write((byte)0xAC); _w.Write(ordinal); BVar(_w, name); _w.Write((byte)0x01); // status: output parameter
        _w.Write(0u); _w.Write((ushort)0x0009);
        TypeInfo(_w, t); WriteValue(_w, t, value);
    }

    static void TypeInfo(BinaryWriter w, TT t)
    {
        switch (t.K)
        {
            case K.Int: w.Write((byte)0x26); w.Write((byte)4); break;
            case K.BigInt: w.Write((byte)0x26); w.Write((byte)8); break;
            case K.SmallInt: w.Write((byte)0x26); w.Write((byte)2); break;
            case K.TinyInt: w.Write((byte)0x26); w.Write((byte)1); break;
            case K.Bit: w.Write((byte)0x68); w.Write((byte)1); break;
            case K.Float: w.Write((byte)0x6D); w.Write((byte)8); break;
            case K.Real: w.Write((byte)0x6D); w.Write((byte)4); break;
            case K.Money: w.Write((byte)0x6E); w.Write((byte)8); break;
            case K.SmallMoney: w.Write((byte)0x6E); w.Write((byte)4); break;
            // date and smalldatetime values go out as 8-byte datetime here, so clients see their
            // type as datetime. SQL Server sends date as its own 3-byte date type and
            // smalldatetime as 4 bytes.
            case K.DateTime: case K.SmallDateTime: case K.Date: w.Write((byte)0x6F); w.Write((byte)8); break;
            case K.Decimal: w.Write((byte)0x6A); w.Write((byte)17); w.Write((byte)Math.Clamp(t.Prec, 1, 38)); w.Write((byte)t.Scale); break;
            case K.Guid: w.Write((byte)0x24); w.Write((byte)16); break;
            case K.Binary: case K.VarBinary: case K.Image:
                w.Write((byte)0xA5); w.Write(t.IsMax || t.Len <= 0 || t.Len > 8000 ? (ushort)0xFFFF : (ushort)t.Len); break;
            default: // every character type goes out as nvarchar: no code-page loss for Persian text
                w.Write((byte)0xE7); w.Write(NvMax(t) ? (ushort)0xFFFF : (ushort)(Math.Max(t.Len, 1) * 2)); w.Write(Collation); break;
        }
    }
    static bool NvMax(TT t) => t.IsMax || t.Len <= 0 || t.Len > 4000 || t.K is K.Text or K.NText;

    public void ColMetadata(IList<ColDef> cols)
    {
        _w.Write((byte)0x81); _w.Write((ushort)cols.Count);
        // Every column is sent with user type 0 and the same flags, 0x0009, whose lowest bit marks
        // the column nullable. NOT NULL columns therefore also show as nullable here, unlike SQL
        // Server, which sets the flags per column.
        foreach (var c in cols) { _w.Write(0u); _w.Write((ushort)0x0009); TypeInfo(_w, c.Type); BVar(_w, c.Name); }
    }

    public void Row(IList<ColDef> cols, object[] vals)
    {
        _w.Write((byte)0xD1);
        for (int i = 0; i < cols.Count; i++) WriteValue(_w, cols[i].Type, vals[i]);
    }

    static void Plp(BinaryWriter w, byte[] b)
    {
        if (b == null) { w.Write(ulong.MaxValue); return; }
        w.Write((ulong)b.Length); if (b.Length > 0) { w.Write((uint)b.Length); w.Write(b); } w.Write(0u);
    }

    static void WriteValue(BinaryWriter w, TT t, object v)
    {
        v = Conv.ToClr(v, t); // typed CLR value or null
        bool isNull = v == null;
        switch (t.K)
        {
            case K.Int: if (isNull) w.Write((byte)0); else { w.Write((byte)4); w.Write((int)v); } break;
            case K.BigInt: if (isNull) w.Write((byte)0); else { w.Write((byte)8); w.Write((long)v); } break;
            case K.SmallInt: if (isNull) w.Write((byte)0); else { w.Write((byte)2); w.Write((short)v); } break;
            case K.TinyInt: if (isNull) w.Write((byte)0); else { w.Write((byte)1); w.Write((byte)v); } break;
            case K.Bit: if (isNull) w.Write((byte)0); else { w.Write((byte)1); w.Write((byte)((bool)v ? 1 : 0)); } break;
            case K.Float: if (isNull) w.Write((byte)0); else { w.Write((byte)8); w.Write((double)v); } break;
            case K.Real: if (isNull) w.Write((byte)0); else { w.Write((byte)4); w.Write((float)v); } break;
            case K.Money:
                if (isNull) w.Write((byte)0);
                else { long m = (long)Math.Round((decimal)v * 10000m, MidpointRounding.AwayFromZero); w.Write((byte)8); w.Write((int)(m >> 32)); w.Write((uint)m); }
                break;
            case K.SmallMoney:
                if (isNull) w.Write((byte)0);
                else { w.Write((byte)4); w.Write((int)Math.Round((decimal)v * 10000m, MidpointRounding.AwayFromZero)); }
                break;
            case K.DateTime: case K.SmallDateTime: case K.Date:
                if (isNull) w.Write((byte)0);
                else
                {
                    var d = (DateTime)v;
                    int days = (int)(d.Date - Conv.Epoch1900).TotalDays;
                    uint ticks = (uint)Math.Round((d - d.Date).TotalMilliseconds * 0.3);
                    w.Write((byte)8); w.Write(days); w.Write(ticks);
                }
                break;
            case K.Decimal:
                if (isNull) w.Write((byte)0);
                else
                {
                    decimal d = Math.Round((decimal)v, t.Scale, MidpointRounding.AwayFromZero);
                    var mag = new BigInteger(Math.Abs(d) * (decimal)BigInteger.Pow(10, t.Scale));
                    var bytes = new byte[16]; mag.TryWriteBytes(bytes, out _, isUnsigned: true);
                    w.Write((byte)17); w.Write((byte)(d < 0 ? 0 : 1)); w.Write(bytes);
                }
                break;
            case K.Guid: if (isNull) w.Write((byte)0); else { w.Write((byte)16); w.Write(((Guid)v).ToByteArray()); } break;
            case K.Binary: case K.VarBinary: case K.Image:
                if (t.IsMax || t.Len <= 0 || t.Len > 8000) Plp(w, (byte[])v);
                else if (isNull) w.Write((ushort)0xFFFF); else { var b = (byte[])v; w.Write((ushort)b.Length); w.Write(b); }
                break;
            default:
                {
                    byte[] b = isNull ? null : Encoding.Unicode.GetBytes((string)v);
                    if (NvMax(t)) Plp(w, b);
                    else if (b == null) w.Write((ushort)0xFFFF);
                    else { if (b.Length > t.Len * 2) b = b[..(Math.Max(t.Len, 1) * 2)]; w.Write((ushort)b.Length); w.Write(b); }
                }
                break;
        }
    }
}

/// A decoded RPC parameter.
public sealed class RpcParam { public string Name; public byte Status; public TT Type; public object Value; public bool IsOutput => (Status & 1) != 0; }

public static class RpcReader
{
    static readonly Encoding Cp1256 = CodePagesEncodingProvider.Instance.GetEncoding(1256);

    public static string ReadBVar(BinaryReader r) { int n = r.ReadByte(); return Encoding.Unicode.GetString(r.ReadBytes(n * 2)); }

    static byte[] ReadPlp(BinaryReader r)
    {
        ulong total = r.ReadUInt64(); if (total == ulong.MaxValue) return null;
        var ms = new MemoryStream();
        while (true) { uint n = r.ReadUInt32(); if (n == 0) break; ms.Write(r.ReadBytes((int)n)); }
        return ms.ToArray();
    }

    public static RpcParam ReadParam(BinaryReader r)
    {
        var p = new RpcParam { Name = ReadBVar(r), Status = r.ReadByte() };
        byte t = r.ReadByte();
        switch (t)
        {
            case 0x26: { int max = r.ReadByte(); int len = r.ReadByte();
                    p.Type = new TT(max switch { 1 => K.TinyInt, 2 => K.SmallInt, 4 => K.Int, _ => K.BigInt });
                    p.Value = len switch { 0 => null, 1 => (object)(long)r.ReadByte(), 2 => (long)r.ReadInt16(), 4 => (long)r.ReadInt32(), _ => r.ReadInt64() }; break; }
            case 0x30: p.Type = new TT(K.TinyInt); p.Value = (long)r.ReadByte(); break;
            case 0x34: p.Type = new TT(K.SmallInt); p.Value = (long)r.ReadInt16(); break;
            case 0x38: p.Type = new TT(K.Int); p.Value = (long)r.ReadInt32(); break;
            case 0x7F: p.Type = new TT(K.BigInt); p.Value = r.ReadInt64(); break;
            case 0x32: p.Type = new TT(K.Bit); p.Value = r.ReadByte() != 0; break;
            case 0x3E: p.Type = new TT(K.Float); p.Value = r.ReadDouble(); break;
            case 0x68: { r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(K.Bit); p.Value = len == 0 ? null : (object)(r.ReadByte() != 0); break; }
            case 0x6D: { int max = r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(max == 4 ? K.Real : K.Float); p.Value = len == 0 ? null : len == 4 ? (double)r.ReadSingle() : (object)r.ReadDouble(); break; }
            case 0x6E: { int max = r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(max == 4 ? K.SmallMoney : K.Money);
                    if (len == 0) p.Value = null; else if (len == 4) p.Value = r.ReadInt32() / 10000m;
                    else { long hi = r.ReadInt32(); long lo = r.ReadUInt32(); p.Value = ((hi << 32) | lo) / 10000m; } break; }
            case 0x6F: { int max = r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(K.DateTime);
                    if (len == 0) p.Value = null;
                    else if (len == 4) { int days = r.ReadUInt16(); int mins = r.ReadUInt16(); p.Value = Conv.Epoch1900.AddDays(days).AddMinutes(mins); }
                    else { int days = r.ReadInt32(); uint ticks = r.ReadUInt32(); p.Value = Conv.Epoch1900.AddDays(days).AddMilliseconds(Math.Round(ticks / 0.3)); }
                    break; }
            case 0x28: { int len = r.ReadByte(); p.Type = new TT(K.Date); if (len == 0) p.Value = null; else { var b = r.ReadBytes(3); p.Value = new DateTime(1, 1, 1).AddDays(b[0] | b[1] << 8 | b[2] << 16); } break; }
            case 0x2A: { byte scale = r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(K.DateTime);
                    if (len == 0) { p.Value = null; break; }
                    var b = r.ReadBytes(len); int tl = len - 3; ulong tv = 0; for (int i = tl - 1; i >= 0; i--) tv = tv << 8 | b[i];
                    int days = b[tl] | b[tl + 1] << 8 | b[tl + 2] << 16; double secs = tv / Math.Pow(10, scale);
                    p.Value = new DateTime(1, 1, 1).AddDays(days).AddTicks((long)(secs * 1e7)); break; }
            case 0x6A: case 0x6C: { r.ReadByte(); byte prec = r.ReadByte(); byte scale = r.ReadByte(); int len = r.ReadByte();
                    p.Type = new TT(K.Decimal) { Prec = prec, Scale = scale };
                    if (len == 0) { p.Value = null; break; }
                    bool pos = r.ReadByte() == 1; var mag = new BigInteger(r.ReadBytes(len - 1), isUnsigned: true);
                    decimal d = (decimal)mag / (decimal)BigInteger.Pow(10, scale); p.Value = pos ? d : -d; break; }
            case 0x24: { r.ReadByte(); int len = r.ReadByte(); p.Type = new TT(K.Guid); p.Value = len == 0 ? null : new Guid(r.ReadBytes(16)).ToString(); break; }
            case 0xE7: case 0xA7: case 0xEF: case 0xAF:
                {
                    // The five collation bytes are skipped, and non-Unicode text is always decoded
                    // with code page 1256. SQL Server decodes it with the code page of the
                    // collation the client sent.
                    ushort max = r.ReadUInt16(); r.ReadBytes(5); bool uni = t == 0xE7 || t == 0xEF;
                    p.Type = new TT(uni ? K.NVarChar : K.VarChar) { Len = max == 0xFFFF ? -1 : (uni ? max / 2 : max) };
                    byte[] b;
                    if (max == 0xFFFF) b = ReadPlp(r);
                    else { ushort len = r.ReadUInt16(); b = len == 0xFFFF ? null : r.ReadBytes(len); }
                    p.Value = b == null ? null : (uni ? Encoding.Unicode : Cp1256).GetString(b);
                    break;
                }
            case 0x63: case 0x23: // NTEXT / TEXT in RPC: u32 max, collation, then i32 length (-1 = NULL) and the data
                {
                    r.ReadInt32(); r.ReadBytes(5); p.Type = new TT(t == 0x63 ? K.NText : K.Text);
                    int len = r.ReadInt32(); if (len < 0) { p.Value = null; break; }
                    p.Value = (t == 0x63 ? Encoding.Unicode : Cp1256).GetString(r.ReadBytes(len)); break;
                }
            case 0x22: // IMAGE
                {
                    r.ReadInt32(); p.Type = new TT(K.Image);
                    int len = r.ReadInt32(); p.Value = len < 0 ? null : r.ReadBytes(len); break;
                }
            case 0xA5: case 0xAD:
                {
                    ushort max = r.ReadUInt16(); p.Type = new TT(K.VarBinary) { Len = max == 0xFFFF ? -1 : max };
                    if (max == 0xFFFF) p.Value = ReadPlp(r); else { ushort len = r.ReadUInt16(); p.Value = len == 0xFFFF ? null : r.ReadBytes(len); }
                    break;
                }
            // Parameter types not listed above throw here, such as time, datetimeoffset, xml,
            // sql_variant or table-valued parameters. SQL Server accepts them.
            default: throw new NotSupportedException($"RPC parameter type 0x{t:X2} is not supported");
        }
        return p;
    }
}
