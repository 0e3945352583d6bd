// Stand-in for Microsoft SQL Server: the T-SQL built-in functions, LIKE and the case-insensitive collation, as SQLite functions written in C#.
using System.Collections.Concurrent;
using System.Globalization;
using System.Text;
using System.Text.RegularExpressions;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn;

/// <summary>
/// Registers T-SQL built-in functions, LIKE matching, two case-insensitive collations and STDEV/VAR
/// aggregates on a SQLite connection as C# callbacks. Type strings, LIKE patterns and their
/// compiled regexes are cached in shared dictionaries. Errors raised inside Guard are also stored
/// on the session as its pending error before being rethrown.
/// </summary>
public static class Functions
{
    static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
    static readonly ConcurrentDictionary<string, TT> TypeCache = new(StringComparer.OrdinalIgnoreCase);
    static readonly ConcurrentDictionary<string, Regex> LikeCache = new();
    [ThreadStatic] static Random _rnd;

    public static TT Type(string s) => TypeCache.GetOrAdd(s ?? "", TT.Parse);

    /// T-SQL comparison of text: ordinal, ignoring case and trailing spaces.
    public static int Compare(string a, string b) => string.Compare(a.TrimEnd(' '), b.TrimEnd(' '), StringComparison.OrdinalIgnoreCase);

    public static int ObjId(string name)
    {
        if (name == null) return 0;
        uint h = 2166136261; foreach (char c in name.ToLowerInvariant()) { h ^= c; h *= 16777619; }
        return (int)(h & 0x3FFFFFFF) + 1000;
    }

    static string S(object o) => Conv.ToStr(o);
    static bool N(object o) => o == null || o is DBNull;

    public static Regex LikeRegex(string pattern, string escape)
    {
        return LikeCache.GetOrAdd(pattern + "\u0001" + escape, _ =>
        {
            var sb = new StringBuilder("^");
            for (int i = 0; i < pattern.Length; i++)
            {
                char c = pattern[i];
                if (escape != null && escape.Length > 0 && c == escape[0] && i + 1 < pattern.Length) { sb.Append(Regex.Escape(pattern[++i].ToString())); continue; }
                if (c == '%') sb.Append(".*");
                else if (c == '_') sb.Append('.');
                else if (c == '[')
                {
                    int end = pattern.IndexOf(']', i + 1);
                    if (end < 0) { sb.Append("\\["); continue; }
                    string body = pattern.Substring(i + 1, end - i - 1); i = end;
                    bool neg = body.StartsWith('^'); if (neg) body = body[1..];
                    var cls = new StringBuilder();
                    foreach (char ch in body) cls.Append(ch == '-' ? "-" : Regex.Escape(ch.ToString()).Replace("]", "\\]"));
                    sb.Append('[').Append(neg ? "^" : "").Append(cls).Append(']');
                }
                else sb.Append(Regex.Escape(c.ToString()));
            }
            sb.Append(" *$");
            return new Regex(sb.ToString(), RegexOptions.IgnoreCase | RegexOptions.Singleline | RegexOptions.CultureInvariant);
        });
    }

    public static void Register(SqliteConnection c, Session sess)
    {
        c.CreateCollation("TSQL", (a, b) => Compare(a, b));
        c.CreateCollation("NOCASE_T", (a, b) => Compare(a, b));
        object Guard(Func<object> f)
        {
            try { return f(); }
            catch (SqlError e) { sess.PendingError ??= e; throw; }
        }
        c.CreateFunction("like", (string p, object v) => N(v) || p == null ? (long?)null : LikeRegex(p, null).IsMatch(S(v)) ? 1 : 0, true);
        c.CreateFunction("like", (string p, object v, string esc) => N(v) || p == null ? (long?)null : LikeRegex(p, esc).IsMatch(S(v)) ? 1 : 0, true);
        c.CreateFunction("t_cv", (string t, object v) => Guard(() => Conv.ToStore(v, Type(t))), true);
        c.CreateFunction("t_cv", (string t, object v, long style) => Guard(() => Conv.ToStore(v, Type(t), (int)style)), true);
        c.CreateFunction("t_cv2", (string t, object v, long style, string src) => Guard(() =>
        {
            var st = Type(src);
            if (v == null || v is DBNull) return null;
            if (st.IsDate && Conv.TryDate(v, out var d)) return Conv.ToStore(Conv.DateStr(d, style < 0 ? 0 : (int)style), Type(t));
            if (Conv.TryDec(v, out var m))
            {
                int scale = st.K == K.Decimal ? st.Scale : 2;
                string s = st.K == K.Decimal ? Math.Round(m, scale, MidpointRounding.AwayFromZero).ToString("F" + scale, Inv)
                    : style == 1 ? m.ToString("#,0.00", Inv) : style == 2 ? m.ToString("F4", Inv) : Math.Round(m, 2, MidpointRounding.AwayFromZero).ToString("F2", Inv);
                return Conv.ToStore(s, Type(t));
            }
            return Conv.ToStore(v, Type(t), (int)style);
        }), true);
        c.CreateFunction("t_trycv", (string t, object v) => { try { return Conv.ToStore(v, Type(t)); } catch { return null; } }, true);
        c.CreateFunction("t_trycv", (string t, object v, long style) => { try { return Conv.ToStore(v, Type(t), (int)style); } catch { return null; } }, true);
        c.CreateFunction("t_num", (object v) => v is string s ? (long.TryParse(s.Trim(), NumberStyles.Integer, Inv, out var l) ? l : double.TryParse(s.Trim(), NumberStyles.Float, Inv, out var d) ? d : s.Trim() == "" ? 0L : (object)s) : v, true);
        c.CreateFunction("t_idiv", (object a, object b) => Guard(() =>
        {
            if (N(a) || N(b)) return null;
            if (a is long x && b is long y) { if (y == 0) throw new SqlError(8134, "Divide by zero error encountered."); return x / y; }
            return Div(a, b);
        }), true);
        c.CreateFunction("t_div", (object a, object b) => Guard(() => N(a) || N(b) ? null : Div(a, b)), true);
        c.CreateFunction("t_xor", (long? a, long? b) => a ^ b, true);
        c.CreateFunction("t_len", (object v) => N(v) ? (long?)null : S(v).TrimEnd(' ').Length, true);
        // For values that are neither text nor binary this gives 8, while SQL Server gives the
        // storage size of the value's type, such as 4 for an int. Text counts two bytes per
        // character even where SQL Server would count one for varchar.
        c.CreateFunction("t_datalength", (object v) => N(v) ? (long?)null : v is byte[] b ? b.Length : v is string s ? s.Length * 2 : 8, true);
        c.CreateFunction("t_substring", (object v, long start, long len) => Guard(() =>
        {
            if (N(v)) return null;
            if (len < 0) throw new SqlError(537, "Invalid length parameter passed to the LEFT or SUBSTRING function.");
            if (v is byte[] bb) { long bs = Math.Max(start, 1), be = Math.Min(start + len, bb.Length + 1); return be <= bs ? Array.Empty<byte>() : bb[(int)(bs - 1)..(int)(be - 1)]; }
            string s = S(v); long st = Math.Max(start, 1), en = Math.Min(start + len, s.Length + 1);
            return en <= st ? "" : s.Substring((int)st - 1, (int)(en - st));
        }), true);
        c.CreateFunction("t_ltrim", (object v) => N(v) ? null : S(v).TrimStart(' '), true);
        c.CreateFunction("t_rtrim", (object v) => N(v) ? null : S(v).TrimEnd(' '), true);
        c.CreateFunction("t_trim", (object v) => N(v) ? null : S(v).Trim(' '), true);
        c.CreateFunction("t_upper", (object v) => N(v) ? null : S(v).ToUpperInvariant(), true);
        c.CreateFunction("t_lower", (object v) => N(v) ? null : S(v).ToLowerInvariant(), true);
        c.CreateFunction("t_reverse", (object v) => N(v) ? null : new string(S(v).Reverse().ToArray()), true);
        c.CreateFunction("t_left", (object v, long n) => Guard(() => N(v) ? null : n < 0 ? throw new SqlError(536, "Invalid length parameter passed to the left function.") : S(v).Length <= n ? S(v) : S(v)[..(int)n]), true);
        c.CreateFunction("t_right", (object v, long n) => Guard(() => N(v) ? null : n < 0 ? throw new SqlError(536, "Invalid length parameter passed to the right function.") : S(v).Length <= n ? S(v) : S(v)[^(int)n..]), true);
        c.CreateFunction("t_replace", (object v, object f, object r) => N(v) || N(f) || N(r) ? null : S(f) == "" ? S(v) : Regex.Replace(S(v), Regex.Escape(S(f)), S(r).Replace("$", "$$"), RegexOptions.IgnoreCase | RegexOptions.CultureInvariant), true);
        c.CreateFunction("t_charindex", (object f, object v) => N(f) || N(v) ? (long?)null : S(v).IndexOf(S(f), StringComparison.OrdinalIgnoreCase) + 1, true);
        c.CreateFunction("t_charindex", (object f, object v, long st) => N(f) || N(v) ? (long?)null : st > S(v).Length ? 0 : S(v).IndexOf(S(f), (int)Math.Max(st - 1, 0), StringComparison.OrdinalIgnoreCase) + 1, true);
        c.CreateFunction("t_patindex", (object p, object v) =>
        {
            if (N(p) || N(v)) return (long?)null;
            string pat = S(p), s = S(v);
            // Leading and trailing % are stripped and the match may start anywhere, so a pattern
            // without % still finds an inner substring. SQL Server's PATINDEX gives 0 unless the
            // whole string matches, so PATINDEX('abc', 'xabcx') is 0 there and 2 here.
            var rx = LikeRegex(pat.TrimStart('%').TrimEnd('%'), null); var core = rx.ToString()[1..^4];
            var m = Regex.Match(s, core, RegexOptions.IgnoreCase); return m.Success ? m.Index + 1 : 0;
        }, true);
        c.CreateFunction("t_stuff", (object v, long st, long len, object r) =>
        {
            if (N(v)) return null; string s = S(v); if (st < 1 || st > s.Length) return null;
            int l = (int)Math.Min(len, s.Length - st + 1); return s.Remove((int)st - 1, l).Insert((int)st - 1, S(r) ?? "");
        }, true);
        c.CreateFunction("t_str", (object v) => Str(v, 10, 0), true);
        c.CreateFunction("t_str", (object v, long len) => Str(v, len, 0), true);
        c.CreateFunction("t_str", (object v, long len, long dec) => Str(v, len, dec), true);
        c.CreateFunction("t_space", (long? n) => n == null || n < 0 ? null : new string(' ', (int)Math.Min(n.Value, 8000)), true);
        c.CreateFunction("t_replicate", (object v, long? n) => N(v) || n == null || n < 0 ? null : string.Concat(Enumerable.Repeat(S(v), (int)n)), true);
        // Values of 256 and above become a Unicode character here, while SQL Server's CHAR gives
        // NULL outside 0 to 255.
        c.CreateFunction("t_char", (long? n) => n == null ? null : n < 256 ? Encoding.Latin1.GetString(new[] { (byte)n }) : ((char)n).ToString(), true);
        c.CreateFunction("t_unicode", (object v) => N(v) || S(v) == "" ? (long?)null : S(v)[0], true);
        c.CreateFunction("t_format", (object v, string f) => N(v) ? null : v is long l ? l.ToString(f, Inv) : v is double d ? d.ToString(f, Inv) : Conv.TryDate(v, out var dt) ? dt.ToString(f, Inv) : S(v), true);
        c.CreateFunction("t_getdate", () => Conv.Iso(Conv.RoundDt(DateTime.Now)), false);
        c.CreateFunction("t_getutcdate", () => Conv.Iso(Conv.RoundDt(DateTime.UtcNow)), false);
        c.CreateFunction("t_dateadd", (string part, object n, object d) => Guard(() =>
        {
            if (N(n) || N(d)) return null;
            if (!Conv.TryDate(d, out var dt)) throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
            double x = Conv.ToDouble(n); long k = (long)Math.Truncate(x);
            // Only the listed parts are accepted, so dayofyear and weekday throw error 155 here,
            // while SQL Server's DATEADD treats them like day.
            dt = Part(part) switch
            {
                "year" => dt.AddYears((int)k), "quarter" => dt.AddMonths((int)k * 3), "month" => dt.AddMonths((int)k), "week" => dt.AddDays(7 * k),
                "day" => dt.AddDays(k), "hour" => dt.AddHours(k), "minute" => dt.AddMinutes(k), "second" => dt.AddSeconds(k), "millisecond" => dt.AddMilliseconds(k),
                _ => throw new SqlError(155, $"'{part}' is not a recognized dateadd option.")
            };
            return Conv.Iso(Conv.RoundDt(dt));
        }), true);
        c.CreateFunction("t_datediff", (string part, object a, object b) => Guard(() =>
        {
            if (N(a) || N(b)) return (object)null;
            if (!Conv.TryDate(a, out var x) || !Conv.TryDate(b, out var y)) throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
            return Part(part) switch
            {
                "year" => y.Year - x.Year, "quarter" => (y.Year - x.Year) * 4 + (y.Month - 1) / 3 - (x.Month - 1) / 3, "month" => (y.Year - x.Year) * 12 + y.Month - x.Month,
                "day" => (long)(y.Date - x.Date).TotalDays, "week" => (long)((y.Date.AddDays(-(int)y.DayOfWeek) - x.Date.AddDays(-(int)x.DayOfWeek)).TotalDays / 7),
                "hour" => (long)(Trunc(y, TimeSpan.TicksPerHour) - Trunc(x, TimeSpan.TicksPerHour)) / TimeSpan.TicksPerHour,
                "minute" => (long)(Trunc(y, TimeSpan.TicksPerMinute) - Trunc(x, TimeSpan.TicksPerMinute)) / TimeSpan.TicksPerMinute,
                "second" => (long)(Trunc(y, TimeSpan.TicksPerSecond) - Trunc(x, TimeSpan.TicksPerSecond)) / TimeSpan.TicksPerSecond,
                "millisecond" => (long)(y - x).TotalMilliseconds,
                _ => throw new SqlError(155, $"'{part}' is not a recognized datediff option.")
            };
        }), true);
        c.CreateFunction("t_datediffdays", (object a, object b) => Conv.TryDate(a, out var x) && Conv.TryDate(b, out var y) ? Conv.Iso(Conv.Epoch1900.Add(x - y)) : null, true);
        c.CreateFunction("t_datepart", (string part, object d) => Guard(() =>
        {
            if (N(d)) return (object)null;
            if (!Conv.TryDate(d, out var x)) throw new SqlError(241, "Conversion failed when converting date and/or time from character string.");
            // An unknown date part gives 0 here, while SQL Server rejects it with an error.
            // Weekday is fixed to Sunday as day 1, unlike SQL Server, where it follows SET
            // DATEFIRST.
            return Part(part) switch
            {
                "year" => x.Year, "quarter" => (x.Month - 1) / 3 + 1, "month" => x.Month, "day" => x.Day, "dayofyear" => x.DayOfYear, "weekday" => (int)x.DayOfWeek + 1,
                "week" => CultureInfo.InvariantCulture.Calendar.GetWeekOfYear(x, CalendarWeekRule.FirstDay, DayOfWeek.Sunday),
                "hour" => x.Hour, "minute" => x.Minute, "second" => x.Second, "millisecond" => x.Millisecond, _ => (object)0L
            };
        }), true);
        // Only month, weekday, year and day get their own values here. Any other part, such as
        // minute or quarter, falls back to the hour, while SQL Server's DATENAME returns the
        // requested part.
        c.CreateFunction("t_datename", (string part, object d) => !Conv.TryDate(d, out var x) ? null : Part(part) switch { "month" => x.ToString("MMMM", Inv), "weekday" => x.DayOfWeek.ToString(), _ => Convert.ToString(Part(part) == "year" ? x.Year : Part(part) == "day" ? x.Day : x.Hour, Inv) }, true);
        c.CreateFunction("t_eomonth", (object d) => !Conv.TryDate(d, out var x) ? null : Conv.Iso(new DateTime(x.Year, x.Month, 1).AddMonths(1).AddDays(-1)), true);
        c.CreateFunction("t_isdate", (object d) => d is string s && Conv.TryDate(s, out _) ? 1L : 0L, true);
        c.CreateFunction("t_isnumeric", (object v) => v is long or double ? 1L : v is string s && s.Trim() != "" && (decimal.TryParse(s.Trim(), NumberStyles.Float | NumberStyles.AllowThousands | NumberStyles.AllowCurrencySymbol, Inv, out _) || s.Trim() is "+" or "-" or "$" or ".") ? 1L : 0L, true);
        c.CreateFunction("t_round", (object v, long n) => Round(v, n, 0), true);
        c.CreateFunction("t_round", (object v, long n, long f) => Round(v, n, f), true);
        c.CreateFunction("t_floor", (object v) => N(v) ? null : v is long ? v : Conv.TryDec(v, out var d) ? (object)(double)Math.Floor(d) : Math.Floor(Conv.ToDouble(v)), true);
        c.CreateFunction("t_ceiling", (object v) => N(v) ? null : v is long ? v : Conv.TryDec(v, out var d) ? (object)(double)Math.Ceiling(d) : Math.Ceiling(Conv.ToDouble(v)), true);
        c.CreateFunction("t_sign", (object v) => N(v) ? null : v is long l ? Math.Sign(l) : (object)(double)Math.Sign(Conv.ToDouble(v)), true);
        // A long base with a negative long exponent takes the double path, so 2 to the -1 gives
        // 0.5 here, while SQL Server keeps the int type of the base and gives 0.
        c.CreateFunction("t_power", (object a, object b) => N(a) || N(b) ? null : a is long x && b is long y && y >= 0 ? (object)(long)Math.Pow(x, y) : Math.Pow(Conv.ToDouble(a), Conv.ToDouble(b)), true);
        c.CreateFunction("t_math", (string f, object v) => N(v) ? (double?)null : f switch
        {
            "SQRT" => Math.Sqrt(Conv.ToDouble(v)), "EXP" => Math.Exp(Conv.ToDouble(v)), "LOG" => Math.Log(Conv.ToDouble(v)), "LOG10" => Math.Log10(Conv.ToDouble(v)),
            "SIN" => Math.Sin(Conv.ToDouble(v)), "COS" => Math.Cos(Conv.ToDouble(v)), "TAN" => Math.Tan(Conv.ToDouble(v)), "ATAN" => Math.Atan(Conv.ToDouble(v)),
            "ASIN" => Math.Asin(Conv.ToDouble(v)), "ACOS" => Math.Acos(Conv.ToDouble(v)), "SQUARE" => Conv.ToDouble(v) * Conv.ToDouble(v), _ => 0
        }, true);
        c.CreateFunction("t_rand", () => (_rnd ??= new Random()).NextDouble(), false);
        c.CreateFunction("t_newid", () => Guid.NewGuid().ToString().ToUpperInvariant(), false);
        c.CreateFunction("t_objid", (string n) => n == null ? (long?)null : ObjId(n), true);
        c.CreateFunction("t_typename", (string d) => { var t = Type(d); return t.Known ? t.K.ToString().ToLowerInvariant() : (d ?? "").ToLowerInvariant(); }, true);
        c.CreateFunction("t_typelen", (string d) => TypeLen(Type(d)), true);
        c.CreateFunction("t_charlen", (string d) => { var t = Type(d); return t.IsString || t.IsBinary ? (t.IsMax || t.Len < 0 ? -1 : t.Len) : (long?)null; }, true);
        c.CreateFunction("t_typeprec", (string d) => { var t = Type(d); return t.K switch { K.Decimal => t.Prec, K.Int => 10, K.BigInt => 19, K.SmallInt => 5, K.TinyInt => 3, K.Money => 19, K.Float => 53, K.Real => 24, K.DateTime => 23, _ => 0L }; }, true);
        c.CreateFunction("t_typescale", (string d) => { var t = Type(d); return t.K switch { K.Decimal => t.Scale, K.Money or K.SmallMoney => 4, K.DateTime => 3, _ => 0L }; }, true);
        c.CreateFunction("t_xtype", (string d) => XType(Type(d)), true);
        c.CreateFunction("t_db_name", (object id) => sess.Srv.DbName(Convert.ToInt32(Conv.ToLong(id))), true);
        c.CreateFunction("t_db_id", (string n) => sess.Srv.DbId(n), true);
        c.CreateFunction("t_object_id", (string db, string n) => sess.ObjectId(db, n, null), false);
        c.CreateFunction("t_object_id", (string db, string n, string type) => sess.ObjectId(db, n, type), false);
        c.CreateFunction("t_object_name", (string db, object id) => sess.ObjectName(db, Convert.ToInt32(Conv.ToLong(id))), false);
        c.CreateFunction("t_col_length", (string db, string t, string col) => sess.ColLength(db, t, col), false);
        // This stub ignores every argument and returns 0, unlike SQL Server's COLUMNPROPERTY,
        // which returns the property's value or NULL.
        c.CreateFunction("t_columnproperty", (string db, object id, string col, string prop) => 0L, false);
        c.CreateFunction("t_objectproperty", (string db, object id, string prop) => sess.ObjectProperty(db, Convert.ToInt32(Conv.ToLong(id)), prop), false);
        c.CreateFunction("t_ident_current", (string db, string t) => sess.IdentCurrent(db, t), false);
        // The algorithm argument is ignored and the MD5 digest is always returned, while SQL
        // Server's HASHBYTES uses the named algorithm, such as SHA2_256.
        c.CreateFunction("t_hashbytes", (string alg, object v) => N(v) ? null : System.Security.Cryptography.MD5.HashData(v is byte[] b ? b : Encoding.Unicode.GetBytes(S(v))), true);
        c.CreateFunction("t_udf", (object[] args) => Guard(() => sess.CallUdf((string)args[0], (string)args[1], args.Skip(2).ToArray())), false);
        c.CreateAggregate("t_stdev", new List<double>(), (List<double> l, object v) => { if (!N(v)) l.Add(Conv.ToDouble(v)); return l; }, l => l.Count < 2 ? (double?)null : Math.Sqrt(l.Sum(x => Math.Pow(x - l.Average(), 2)) / (l.Count - 1)));
        c.CreateAggregate("t_stdevp", new List<double>(), (List<double> l, object v) => { if (!N(v)) l.Add(Conv.ToDouble(v)); return l; }, l => l.Count < 1 ? (double?)null : Math.Sqrt(l.Sum(x => Math.Pow(x - l.Average(), 2)) / l.Count));
        c.CreateAggregate("t_var", new List<double>(), (List<double> l, object v) => { if (!N(v)) l.Add(Conv.ToDouble(v)); return l; }, l => l.Count < 2 ? (double?)null : l.Sum(x => Math.Pow(x - l.Average(), 2)) / (l.Count - 1));
        c.CreateAggregate("t_varp", new List<double>(), (List<double> l, object v) => { if (!N(v)) l.Add(Conv.ToDouble(v)); return l; }, l => l.Count < 1 ? (double?)null : l.Sum(x => Math.Pow(x - l.Average(), 2)) / l.Count);
    }

    static long Trunc(DateTime d, long unit) => d.Ticks - d.Ticks % unit;

    static object Div(object a, object b)
    {
        if (Conv.TryDec(a, out var x) && Conv.TryDec(b, out var y) && !(a is double && Math.Abs((double)a) > 1e15))
        {
            if (y == 0) throw new SqlError(8134, "Divide by zero error encountered.");
            return (double)(x / y);
        }
        double q = Conv.ToDouble(b); if (q == 0) throw new SqlError(8134, "Divide by zero error encountered.");
        return Conv.ToDouble(a) / q;
    }

    static string Part(string p) => (p ?? "").ToLowerInvariant() switch
    {
        "yy" or "yyyy" or "year" => "year", "qq" or "q" or "quarter" => "quarter", "mm" or "m" or "month" => "month", "dd" or "d" or "day" => "day",
        "dy" or "y" or "dayofyear" => "dayofyear", "wk" or "ww" or "week" => "week", "dw" or "w" or "weekday" => "weekday", "hh" or "hour" => "hour",
        "mi" or "n" or "minute" => "minute", "ss" or "s" or "second" => "second", "ms" or "millisecond" => "millisecond", var x => x
    };

    static string Str(object v, long len, long dec)
    {
        if (N(v)) return null;
        double d = Conv.ToDouble(v); dec = Math.Clamp(dec, 0, 16);
        string s = Math.Round((decimal)d, (int)dec, MidpointRounding.AwayFromZero).ToString("F" + dec, Inv);
        if (s.Length > len) { s = Math.Round((decimal)d, 0, MidpointRounding.AwayFromZero).ToString("F0", Inv); if (s.Length > len) return new string('*', (int)len); }
        return s.PadLeft((int)len);
    }

    static object Round(object v, long n, long f)
    {
        if (N(v)) return null;
        if (v is long l)
        {
            if (n >= 0) return l;
            long p = (long)Math.Pow(10, -n); long r = l / p * p;
            if (f == 0 && Math.Abs(l % p) * 2 >= p) r += Math.Sign(l) * p;
            return r;
        }
        if (!Conv.TryDec(v, out var d)) return Math.Round(Conv.ToDouble(v), (int)Math.Clamp(n, 0, 15));
        decimal res;
        if (n >= 0) { int k = (int)Math.Min(n, 28); res = f != 0 ? Math.Truncate(d * Pow(k)) / Pow(k) : Math.Round(d, k, MidpointRounding.AwayFromZero); }
        else { decimal p = Pow((int)-n); res = f != 0 ? Math.Truncate(d / p) * p : Math.Round(d / p, 0, MidpointRounding.AwayFromZero) * p; }
        return (double)res;
    }
    static decimal Pow(int k) { decimal r = 1; for (int i = 0; i < k; i++) r *= 10; return r; }

    public static long? TypeLen(TT t) => t.K switch
    {
        K.Int => 4, K.BigInt => 8, K.SmallInt => 2, K.TinyInt or K.Bit => 1, K.Float => 8, K.Real => 4, K.Money => 8, K.SmallMoney => 4, K.DateTime => 8, K.SmallDateTime => 4, K.Date => 3,
        K.Decimal => t.Prec <= 9 ? 5 : t.Prec <= 19 ? 9 : t.Prec <= 28 ? 13 : 17, K.Guid => 16,
        K.Text or K.NText or K.Image => 16,
        _ => t.IsMax || t.Len < 0 ? -1 : t.IsUnicode ? t.Len * 2 : t.Len
    };
    static long XType(TT t) => t.K switch
    {
        K.Int => 56, K.BigInt => 127, K.SmallInt => 52, K.TinyInt => 48, K.Bit => 104, K.Float => 62, K.Real => 59, K.Money => 60, K.SmallMoney => 122, K.DateTime => 61, K.SmallDateTime => 58,
        K.Decimal => 106, K.Char => 175, K.VarChar => 167, K.NChar => 239, K.NVarChar => 231, K.Text => 35, K.NText => 99, K.Image => 34, K.VarBinary => 165, K.Binary => 173, K.Guid => 36, K.Date => 40, _ => 0
    };
}
