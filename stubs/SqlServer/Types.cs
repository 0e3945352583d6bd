// Stand-in for Microsoft SQL Server: T-SQL data types, their SQLite storage and conversions.
using System.Globalization;
using System.Text.RegularExpressions;
using Microsoft.SqlServer.TransactSql.ScriptDom;

namespace SqlServerStandIn;

public enum K { Unknown, Null, Bit, TinyInt, SmallInt, Int, BigInt, Decimal, SmallMoney, Money, Real, Float, SmallDateTime, DateTime, Date, Char, VarChar, NChar, NVarChar, Text, NText, Binary, VarBinary, Image, Guid }

public sealed class TT
{
    public K K; public int Len = -1; public int Prec = 18, Scale; public bool IsMax;
    public TT(K k) { K = k; }
    public static TT Of(K k) => new(k);
    public static readonly TT Unknown = new(K.Unknown), Null = new(K.Null), Int = new(K.Int), BigInt = new(K.BigInt), Float = new(K.Float),
        Bit = new(K.Bit), Money = new(K.Money), DateTime = new(K.DateTime), SmallIntT = new(K.SmallInt);
    public static TT NVar(int len) => new(K.NVarChar) { Len = len, IsMax = len < 0 };
    public static TT VarC(int len) => new(K.VarChar) { Len = len, IsMax = len < 0 };
    public static TT Dec(int p, int s) => new(K.Decimal) { Prec = p, Scale = s };

    public bool IsString => K is K.Char or K.VarChar or K.NChar or K.NVarChar or K.Text or K.NText;
    public bool IsUnicode => K is K.NChar or K.NVarChar or K.NText;
    public bool IsInteger => K is K.Bit or K.TinyInt or K.SmallInt or K.Int or K.BigInt;
    public bool IsExact => IsInteger || K is K.Decimal or K.Money or K.SmallMoney;
    public bool IsNumeric => IsExact || K is K.Real or K.Float;
    public bool IsDate => K is K.DateTime or K.SmallDateTime or K.Date;
    public bool IsBinary => K is K.Binary or K.VarBinary or K.Image;
    public bool Known => K is not (K.Unknown or K.Null);

    // Precedence of T-SQL data types (higher wins in implicit conversions).
    public int Rank => K switch
    {
        K.DateTime or K.SmallDateTime or K.Date => 30, K.Float => 29, K.Real => 28, K.Decimal => 27, K.Money => 26, K.SmallMoney => 25,
        K.BigInt => 24, K.Int => 23, K.SmallInt => 22, K.TinyInt => 21, K.Bit => 20, K.NText => 19, K.Text => 18, K.Image => 17,
        K.Guid => 16, K.NVarChar => 15, K.NChar => 14, K.VarChar => 13, K.Char => 12, K.VarBinary => 11, K.Binary => 10, _ => 0
    };

    /// The declared type as SQLite's grammar takes it (max written as -1).
    public string Decl => ToString().Replace("(max)", "(-1)");

    public override string ToString() => K switch
    {
        K.Decimal => $"decimal({Prec},{Scale})",
        K.Char or K.VarChar or K.NChar or K.NVarChar or K.Binary or K.VarBinary => $"{K.ToString().ToLowerInvariant()}({(IsMax || Len < 0 ? "max" : Len.ToString())})",
        _ => K.ToString().ToLowerInvariant()
    };

    /// Parses a declared type ("nvarchar(50)", "decimal(18,2)", "money", "INTEGER"...).
    public static TT Parse(string decl)
    {
        if (string.IsNullOrWhiteSpace(decl)) return Unknown;
        var m = Regex.Match(decl.Trim().ToLowerInvariant(), @"^\[?(\w+)\]?\s*(?:\(\s*(max|-?\d+)\s*(?:,\s*(\d+))?\s*\))?");
        string n = m.Groups[1].Value, a1 = m.Groups[2].Value, a2 = m.Groups[3].Value;
        int.TryParse(a1, out int i1); int.TryParse(a2, out int i2);
        // Unknown names give Unknown here, where SQL Server rejects the type. Float ignores its
        // precision, so float(24) stays float rather than becoming real. Datetime2,
        // datetimeoffset, time, xml and rowversion map onto other kinds. Char, varchar and their
        // Unicode forms without a length get 1, even where SQL Server uses 30, as in CAST and
        // CONVERT.
        TT t = n switch
        {
            "int" or "integer" => new(K.Int), "bigint" => new(K.BigInt), "smallint" => new(K.SmallInt), "tinyint" => new(K.TinyInt), "bit" => new(K.Bit),
            "float" or "double" => new(K.Float), "real" => new(K.Real),
            "decimal" or "numeric" or "dec" => Dec(a1 == "" ? 18 : i1, a2 == "" ? 0 : i2),
            "money" => new(K.Money), "smallmoney" => new(K.SmallMoney),
            "datetime" or "datetime2" or "datetimeoffset" => new(K.DateTime), "smalldatetime" => new(K.SmallDateTime), "date" => new(K.Date), "time" => new(K.VarChar) { Len = 16 },
            "char" => new(K.Char) { Len = a1 == "" ? 1 : i1 }, "varchar" => new(K.VarChar) { Len = a1 == "" ? 1 : a1 == "max" ? -1 : i1, IsMax = a1 == "max" || i1 < 0 },
            "nchar" => new(K.NChar) { Len = a1 == "" ? 1 : i1 }, "nvarchar" or "sysname" => new(K.NVarChar) { Len = n == "sysname" ? 128 : a1 == "" ? 1 : a1 == "max" ? -1 : i1, IsMax = a1 == "max" || i1 < 0 },
            "text" => new(K.Text) { IsMax = true }, "ntext" => new(K.NText) { IsMax = true }, "xml" => new(K.NText) { IsMax = true },
            "binary" => new(K.Binary) { Len = a1 == "" ? 1 : i1 }, "varbinary" => new(K.VarBinary) { Len = a1 == "" ? 1 : a1 == "max" ? -1 : i1, IsMax = a1 == "max" || i1 < 0 },
            "image" or "blob" or "timestamp" or "rowversion" => new(K.Image) { IsMax = true }, "uniqueidentifier" => new(K.Guid),
            _ => Unknown
        };
        return t;
    }

    public static TT From(DataTypeReference d)
    {
        if (d is SqlDataTypeReference s)
        {
            string name = s.SqlDataTypeOption.ToString().ToLowerInvariant();
            if (s.SqlDataTypeOption == SqlDataTypeOption.Decimal || s.SqlDataTypeOption == SqlDataTypeOption.Numeric) name = "decimal";
            var ps = s.Parameters.Select(p => p is MaxLiteral ? "max" : p.Value).ToList();
            return Parse(name + (ps.Count > 0 ? "(" + string.Join(",", ps) + ")" : ""));
        }
        if (d is UserDataTypeReference u) return Parse(u.Name.BaseIdentifier.Value);
        return Unknown;
    }

    /// The type SQL Server gives `a op b` for arithmetic.
    public static TT Arith(TT a, TT b, BinaryExpressionType op)
    {
        if (!a.Known) return b.Known ? b : Unknown; if (!b.Known) return a;
        // Any date operand makes the result datetime in this stub, including date plus int, which
        // SQL Server rejects as an operand type clash.
        if (a.IsDate || b.IsDate) return DateTime;
        if (a.IsString && b.IsString) return Concat(a, b);
        var hi = a.Rank >= b.Rank ? a : b;
        if (hi.IsString) hi = a.IsString ? b : a;
        if (hi.K == K.Decimal || (a.K == K.Decimal || b.K == K.Decimal) && hi.IsExact)
        {
            var x = a.K == K.Decimal ? a : IntDec(a); var y = b.K == K.Decimal ? b : IntDec(b);
            int s, p;
            switch (op)
            {
                case BinaryExpressionType.Multiply: s = x.Scale + y.Scale; p = x.Prec + y.Prec + 1; break;
                case BinaryExpressionType.Divide: s = Math.Max(6, x.Scale + y.Prec + 1); p = x.Prec - x.Scale + y.Scale + s; break;
                default: s = Math.Max(x.Scale, y.Scale); p = Math.Max(x.Prec - x.Scale, y.Prec - y.Scale) + s + 1; break;
            }
            if (p > 38) { s = Math.Max(Math.Min(s, 6), s - (p - 38)); p = 38; }
            return Dec(p, s);
        }
        if (hi.K is K.Bit or K.TinyInt or K.SmallInt) return Int;
        return hi;
    }
    static TT IntDec(TT t) => t.K switch { K.BigInt => Dec(19, 0), K.Int => Dec(10, 0), K.SmallInt => Dec(5, 0), K.TinyInt or K.Bit => Dec(3, 0), K.Money => Dec(19, 4), K.SmallMoney => Dec(10, 4), _ => Dec(18, 0) };

    public static TT Concat(TT a, TT b)
    {
        bool uni = a.IsUnicode || b.IsUnicode || !a.IsString || !b.IsString;
        bool max = a.IsMax || b.IsMax || a.Len < 0 || b.Len < 0;
        int len = max ? -1 : a.Len + b.Len;
        if (len > (uni ? 4000 : 8000)) len = -1;
        return uni ? NVar(len) : VarC(len);
    }

    /// The result type of CASE/COALESCE/UNION: the highest-precedence branch.
    public static TT Union(IEnumerable<TT> ts)
    {
        TT best = Unknown;
        foreach (var t in ts)
        {
            if (!t.Known) continue;
            if (!best.Known) { best = t; continue; }
            if (best.IsString && t.IsString) { best = new TT(best.IsUnicode || t.IsUnicode ? K.NVarChar : K.VarChar) { Len = best.IsMax || t.IsMax || best.Len < 0 || t.Len < 0 ? -1 : Math.Max(best.Len, t.Len), IsMax = best.IsMax || t.IsMax }; continue; }
            if (t.K == K.Decimal && best.K == K.Decimal) { int s = Math.Max(t.Scale, best.Scale); best = Dec(Math.Min(38, Math.Max(t.Prec - t.Scale, best.Prec - best.Scale) + s), s); continue; }
            if (t.Rank > best.Rank) best = t;
        }
        return best;
    }
}

public static class Conv
{
    public static readonly DateTime Epoch1900 = new(1900, 1, 1);
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    public const string IsoFmt = "yyyy-MM-dd HH:mm:ss.fff";

    public static string Iso(DateTime d) => d.ToString(IsoFmt, Inv);

    static readonly string[] DateFormats = {
        "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss",
        "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.FFF", "yyyy/MM/dd", "yyyy/MM/dd HH:mm:ss", "yyyy/M/d", "yyyy/M/d H:m:s", "M/d/yyyy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt",
        "MM/dd/yyyy HH:mm:ss", "yyyy-M-d", "yyyy-M-d H:m:s", "MMM d yyyy h:mmtt", "MMM d yyyy", "d MMM yyyy", "HH:mm:ss", "HH:mm" };

    public static bool TryDate(object v, out DateTime d)
    {
        d = default;
        switch (v)
        {
            case null: case DBNull: return false;
            case DateTime dt: d = dt; return true;
            case long l: d = Epoch1900.AddDays(l); return true;
            case double f: d = Epoch1900.AddDays(f); return true;
            case decimal m: d = Epoch1900.AddDays((double)m); return true;
            case string s:
                s = s.Trim();
                if (DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces, out d))
                { if (d.Year == 1 && !s.Contains('-') && !s.Contains('/')) d = Epoch1900.Add(d.TimeOfDay); return true; }
                return DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, out d);
        }
        return false;
    }

    public static bool TryDec(object v, out decimal d)
    {
        d = 0;
        switch (v)
        {
            case null: case DBNull: return false;
            case long l: d = l; return true;
            case int i: d = i; return true;
            case double f: if (double.IsNaN(f) || double.IsInfinity(f) || Math.Abs(f) > 7.9e28) return false; d = decimal.Parse(f.ToString("R", Inv), NumberStyles.Float, Inv); return true;
            case decimal m: d = m; return true;
            case bool b: d = b ? 1 : 0; return true;
            case string s: return decimal.TryParse(s.Trim(), NumberStyles.Float, Inv, out d);
            case byte[]: return false;
        }
        return false;
    }

    public static double ToDouble(object v) => v switch
    {
        long l => l, double f => f, decimal m => (double)m, bool b => b ? 1 : 0, string s => double.TryParse(s.Trim(), NumberStyles.Float, Inv, out var x) ? x : throw new SqlError(8114, $"Error converting data type varchar to float."),
        DateTime d => (d - Epoch1900).TotalDays, _ => 0
    };

    public static string ToStr(object v) => v switch
    {
        null or DBNull => null, string s => s, long l => l.ToString(Inv), double f => FloatStr(f), decimal m => m.ToString(Inv), bool b => b ? "1" : "0",
        DateTime d => Iso(d), byte[] b => Convert.ToHexString(b), _ => Convert.ToString(v, Inv)
    };
    public static string FloatStr(double f) { if (f == Math.Floor(f) && Math.Abs(f) < 1e15) return ((long)f).ToString(Inv); return f.ToString("R", Inv); }

    /// A value for the client, typed as t says (null for NULL).
    public static object ToClr(object v, TT t)
    {
        if (v == null || v is DBNull) return null;
        try
        {
            switch (t.K)
            {
                case K.Int: return checked((int)ToLong(v));
                case K.BigInt: return ToLong(v);
                case K.SmallInt: return checked((short)ToLong(v));
                case K.TinyInt: return checked((byte)ToLong(v));
                case K.Bit: return ToLong(v) != 0;
                case K.Float: return ToDouble(v);
                case K.Real: return (float)ToDouble(v);
                case K.Decimal: case K.Money: case K.SmallMoney: return TryDec(v, out var d) ? d : 0m;
                case K.DateTime: case K.SmallDateTime: case K.Date: return TryDate(v, out var dt) ? dt : null;
                case K.Guid: return v is string gs && Guid.TryParse(gs, out var g) ? g : v is byte[] gb && gb.Length == 16 ? new Guid(gb) : null;
                case K.Binary: case K.VarBinary: case K.Image: return v is byte[] b ? b : v is string s2 ? System.Text.Encoding.Unicode.GetBytes(s2) : null;
                default: return ToStr(v);
            }
        }
        catch (OverflowException) { throw new SqlError(8115, $"Arithmetic overflow error converting expression to data type {t}."); }
    }

    public static long ToLong(object v) => v switch
    {
        long l => l, int i => i, double f => (long)Math.Truncate(f), decimal m => (long)Math.Truncate(m), bool b => b ? 1 : 0,
        // As in SQL Server, an empty or blank string converts to 0.
        string s when s.Trim().Length == 0 => 0,
        string s => long.TryParse(s.Trim(), NumberStyles.Integer, Inv, out var x) ? x : decimal.TryParse(s.Trim(), NumberStyles.Float, Inv, out var dd) && !s.Contains('.') ? (long)dd
            : throw new SqlError(245, $"Conversion failed when converting the varchar value '{s}' to data type int."),
        DateTime d => (long)(d - Epoch1900).TotalDays, _ => 0
    };

    /// The SQLite storage form of a value converted to T-SQL type t (CAST/CONVERT, INSERT/UPDATE targets, variables).
    public static object ToStore(object v, TT t, int style = -1)
    {
        if (v == null || v is DBNull) return null;
        if (v is bool bb) v = bb ? 1L : 0L;
        switch (t.K)
        {
            case K.Bit:
                if (v is string bs) { bs = bs.Trim(); if (bs.Equals("true", StringComparison.OrdinalIgnoreCase)) return 1L; if (bs.Equals("false", StringComparison.OrdinalIgnoreCase)) return 0L; }
                return ToDoubleLoose(v) != 0 ? 1L : 0L;
            case K.TinyInt: case K.SmallInt: case K.Int: case K.BigInt:
                {
                    long l = v is string s && s.Contains('.') ? throw new SqlError(245, $"Conversion failed when converting the varchar value '{s}' to data type {t}.") : ToLong(v);
                    bool ok = t.K switch { K.TinyInt => l is >= 0 and <= 255, K.SmallInt => l is >= short.MinValue and <= short.MaxValue, K.Int => l is >= int.MinValue and <= int.MaxValue, _ => true };
                    if (!ok) throw new SqlError(8115, $"Arithmetic overflow error converting expression to data type {t}.");
                    return l;
                }
            case K.Float: case K.Real: return ToDouble(v);
            case K.Decimal: case K.Money: case K.SmallMoney:
                {
                    if (!TryDec(v, out var d)) { if (v is string) throw new SqlError(8114, $"Error converting data type varchar to {t}."); return null; }
                    int scale = t.K == K.Decimal ? t.Scale : 4;
                    d = Math.Round(d, scale, MidpointRounding.AwayFromZero);
                    // Only decimal targets get this range check. Money and smallmoney are never
                    // range-checked here, while SQL Server raises an arithmetic overflow past
                    // their limits.
                    if (t.K == K.Decimal && Math.Abs(d) >= Pow10(t.Prec - t.Scale)) throw new SqlError(8115, $"Arithmetic overflow error converting {TypeName(v)} to data type numeric.");
                    return (double)d == (double)(long)d && Math.Abs(d) < 1e15m ? (object)(long)d : (double)d;
                }
            case K.DateTime: case K.SmallDateTime: case K.Date:
                {
                    // No range check follows, so years before 1753 stay as parsed. SQL Server's
                    // datetime rejects them, and smalldatetime accepts only 1900 to 2079.
                    if (!TryDate(v, out var d)) throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
                    if (t.K == K.Date) d = d.Date;
                    if (t.K == K.SmallDateTime) d = new DateTime(d.Year, d.Month, d.Day, d.Hour, d.Minute, 0).AddMinutes(d.Second >= 30 ? 1 : 0);
                    else d = RoundDt(d);
                    return Iso(d);
                }
            case K.Char: case K.VarChar: case K.NChar: case K.NVarChar: case K.Text: case K.NText:
                {
                    string s = v is DateTime dt ? DateStr(dt, style) : v is double f && style < 0 ? FloatConvStr(f) : ToStr(v);
                    // Over-long text is cut silently here, as CAST and CONVERT do in SQL Server,
                    // but for INSERT and UPDATE targets SQL Server raises a truncation error
                    // instead.
                    if (!t.IsMax && t.Len > 0 && s.Length > t.Len) s = s[..t.Len];
                    if (t.K is K.Char or K.NChar && t.Len > 0 && s.Length < t.Len) s = s.PadRight(t.Len);
                    if (v is string && style < 0 && t.K is K.VarChar or K.Char) { } // kept as Unicode text
                    return s;
                }
            // Numbers become the eight bytes of a long whatever their type or the target length,
            // while SQL Server sizes the result by the source type, such as four bytes for int,
            // and pads or cuts it to fit binary(n).
            case K.Binary: case K.VarBinary: case K.Image: return v is byte[] ? v : v is string s3 ? System.Text.Encoding.Unicode.GetBytes(s3) : BitConverter.GetBytes(ToLong(v)).Reverse().ToArray();
            case K.Guid: return ToStr(v);
        }
        return v;
    }
    static string TypeName(object v) => v is string ? "varchar" : "numeric";
    static decimal Pow10(int n) { decimal r = 1; for (int i = 0; i < n && i < 28; i++) r *= 10; return n > 28 ? decimal.MaxValue : r; }
    static double ToDoubleLoose(object v) { try { return ToDouble(v); } catch { return 0; } }
    static string FloatConvStr(double f)
    {
        // CONVERT(varchar, float) uses up to 6 significant digits, scientific notation past that.
        if (f == Math.Floor(f) && Math.Abs(f) < 1e6) return ((long)f).ToString(Inv);
        string g = f.ToString("G6", Inv); return g.Replace("E+0", "e+00").Replace("E+", "e+").Replace("E-0", "e-00").Replace("E-", "e-");
    }

    public static DateTime RoundDt(DateTime d)
    {
        long ms = (long)Math.Round((d - d.Date).TotalMilliseconds * 0.3);
        return d.Date.AddMilliseconds(Math.Round(ms / 0.3));
    }

    /// CONVERT(varchar, datetime, style).
    public static string DateStr(DateTime d, int style) => style switch
    {
        1 => d.ToString("MM/dd/yy", Inv), 101 => d.ToString("MM/dd/yyyy", Inv), 2 => d.ToString("yy.MM.dd", Inv), 102 => d.ToString("yyyy.MM.dd", Inv),
        3 => d.ToString("dd/MM/yy", Inv), 103 => d.ToString("dd/MM/yyyy", Inv), 4 => d.ToString("dd.MM.yy", Inv), 104 => d.ToString("dd.MM.yyyy", Inv),
        5 => d.ToString("dd-MM-yy", Inv), 105 => d.ToString("dd-MM-yyyy", Inv), 10 => d.ToString("MM-dd-yy", Inv), 110 => d.ToString("MM-dd-yyyy", Inv),
        11 => d.ToString("yy/MM/dd", Inv), 111 => d.ToString("yyyy/MM/dd", Inv), 12 => d.ToString("yyMMdd", Inv), 112 => d.ToString("yyyyMMdd", Inv),
        8 or 108 => d.ToString("HH:mm:ss", Inv), 14 or 114 => d.ToString("HH:mm:ss:fff", Inv),
        20 or 120 => d.ToString("yyyy-MM-dd HH:mm:ss", Inv), 21 or 121 or 25 => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv),
        23 => d.ToString("yyyy-MM-dd", Inv), 126 or 127 => d.ToString("yyyy-MM-ddTHH:mm:ss.fff", Inv),
        100 or 0 or -1 => d.ToString("MMM", Inv) + " " + d.Day.ToString(Inv).PadLeft(2) + " " + d.ToString("yyyy", Inv) + " " + d.ToString("h:mm", Inv).PadLeft(5) + d.ToString("tt", Inv),
        _ => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv)
    };

    /// A value from the client (RPC parameter) as SQLite stores it.
    public static object FromClient(object v, TT t)
    {
        if (v == null) return null;
        return v switch { bool b => b ? 1L : 0L, DateTime d => Iso(RoundDt(d)), decimal m => ToStore(m, t.K == K.Decimal ? t : TT.Dec(38, 10)), int i => (long)i, float f => (double)f, _ => v };
    }
}

/// An error raised to the client with a SQL Server number.
public sealed class SqlError : Exception
{
    public int Number; public byte Class = 16; public byte State = 1; public bool AbortBatch;
    public SqlError(int number, string msg, byte cls = 16, bool abort = false) : base(msg) { Number = number; Class = cls; AbortBatch = abort; }
}
