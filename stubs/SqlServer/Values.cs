// Stand-in for SQL Server, written for this project: T-SQL types over SQLite values (column metadata and row
// encoding for TDS, conversions) and the T-SQL functions registered on every SQLite connection.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Numerics;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    /// <summary>One result column as sent in COLMETADATA, with the encoder of its values.</summary>
    sealed class Col
    {
        public const byte IntN = 0x26, BitN = 0x68, DecN = 0x6A, MoneyN = 0x6E, FltN = 0x6D, DateTimeN = 0x6F, DateN = 0x28,
            TimeN = 0x29, DateTime2N = 0x2A, Guid = 0x24, NVarChar = 0xE7, NChar = 0xEF, VarBinary = 0xA5, Binary = 0xAD;
        public byte Type; public int Len; public byte Prec, Scale; public int UserType; public int Pad; public bool AnsiPad;
        bool Plp => (Type == NVarChar || Type == VarBinary) && Len == 0xFFFF;

        public void WriteMeta(TokenWriter w, string name)
        {
            // Every column goes out with the same flags, nullable and never identity; SQL Server
            // reports each column's own nullability, identity and updatability.
            w.U32(UserType); w.U16(0x0009); w.U8(Type);
            switch (Type)
            {
                case DecN: w.U8(Len); w.U8(Prec); w.U8(Scale); break;
                case NVarChar: case NChar: w.U16(Len); w.Bytes(TdsSession.Collation); break;
                case VarBinary: case Binary: w.U16(Len); break;
                case DateN: break;
                case TimeN: case DateTime2N: w.U8(Scale); break;
                default: w.U8(Len); break;
            }
            w.BVarChar(name.Length > 128 ? name.Substring(0, 128) : name);
        }

        public void WriteValue(TokenWriter w, object v)
        {
            if (v == null)
            {
                if (Plp) w.U64(-1);
                else if (Type == NVarChar || Type == NChar || Type == VarBinary || Type == Binary) w.U16(0xFFFF);
                else w.U8(0);
                return;
            }
            switch (Type)
            {
                case IntN:
                    {
                        long n = Values.ToLong(v);
                        w.U8(Len);
                        if (Len == 1) w.U8((int)n); else if (Len == 2) w.U16((int)n); else if (Len == 4) w.U32(n); else w.U64(n);
                        break;
                    }
                case BitN: w.U8(1); w.U8(Values.ToLong(Values.ConvertTo("bit", v)) != 0 ? 1 : 0); break;
                case FltN:
                    w.U8(Len);
                    if (Len == 4) w.U32(BitConverter.SingleToInt32Bits((float)Values.ToDouble(v)));
                    else w.U64(BitConverter.DoubleToInt64Bits(Values.ToDouble(v)));
                    break;
                case MoneyN:
                    {
                        long m = (long)Math.Round(Values.ToDecimal(v) * 10000m, MidpointRounding.AwayFromZero);
                        w.U8(Len);
                        if (Len == 4) w.U32(m); else { w.U32(m >> 32); w.U32(m); }
                        break;
                    }
                case DecN:
                    {
                        decimal d = Math.Round(Values.ToDecimal(v), Scale, MidpointRounding.AwayFromZero);
                        var bits = decimal.GetBits(d);
                        var mag = new BigInteger((uint)bits[0]) | new BigInteger((uint)bits[1]) << 32 | new BigInteger((uint)bits[2]) << 64;
                        mag *= BigInteger.Pow(10, Scale - ((bits[3] >> 16) & 0xFF));
                        var bytes = mag.ToByteArray(isUnsigned: true);
                        if (bytes.Length > Len - 1) throw new TsqlException(8115, "Arithmetic overflow error converting to numeric(" + Prec + "," + Scale + ").");
                        w.U8(Len); w.U8(d < 0 ? 0 : 1); w.Bytes(bytes);
                        for (int i = bytes.Length; i < Len - 1; i++) w.U8(0);
                        break;
                    }
                case DateTimeN:
                    {
                        var dt = Values.ToDateTime(v);
                        int days = (dt.Date - new DateTime(1900, 1, 1)).Days;
                        if (Len == 4)
                        {
                            int minutes = (int)Math.Round(dt.TimeOfDay.TotalMinutes);
                            if (minutes == 1440) { days++; minutes = 0; }
                            w.U8(4); w.U16(days); w.U16(minutes);
                        }
                        else
                        {
                            long ticks = (long)Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond);
                            if (ticks >= 300L * 86400) { days++; ticks = 0; }
                            w.U8(8); w.U32(days); w.U32(ticks);
                        }
                        break;
                    }
                case DateN: w.U8(3); Days(w, Values.ToDateTime(v)); break;
                case TimeN: case DateTime2N:
                    {
                        var dt = Values.ToDateTime(v);
                        int timeLen = Scale <= 2 ? 3 : Scale <= 4 ? 4 : 5;
                        long t = dt.TimeOfDay.Ticks;
                        for (int i = Scale; i < 7; i++) t /= 10;
                        w.U8(timeLen + (Type == DateTime2N ? 3 : 0));
                        for (int i = 0; i < timeLen; i++) w.U8((int)(t >> (8 * i)));
                        if (Type == DateTime2N) Days(w, dt);
                        break;
                    }
                case Guid:
                    w.U8(16);
                    w.Bytes(v is byte[] g && g.Length == 16 ? g : System.Guid.Parse(Values.ToStr(v)).ToByteArray());
                    break;
                case NVarChar: case NChar:
                    {
                        string s = Values.ToStr(v);
                        if (Pad > 0)
                        {
                            int have = AnsiPad ? Values.Ansi.GetByteCount(s) : s.Length;
                            if (have < Pad) s += new string(' ', Pad - have);
                        }
                        Var(w, Encoding.Unicode.GetBytes(s));
                        break;
                    }
                case VarBinary: case Binary:
                    {
                        byte[] b = v as byte[] ?? Values.Ansi.GetBytes(Values.ToStr(v));
                        if (Type == Binary && b.Length != Len) Array.Resize(ref b, Len);
                        Var(w, b);
                        break;
                    }
            }
        }

        static void Days(TokenWriter w, DateTime dt)
        {
            int days = (dt.Date - DateTime.MinValue).Days;
            w.U8(days); w.U8(days >> 8); w.U8(days >> 16);
        }

        void Var(TokenWriter w, byte[] b)
        {
            if (!Plp) { w.U16(b.Length); w.Bytes(b); return; }
            w.U64(b.Length);
            if (b.Length > 0) { w.U32(b.Length); w.Bytes(b); }
            w.U32(0);
        }
    }

    static class Values
    {
        public static readonly CultureInfo Inv = CultureInfo.InvariantCulture;
        public static readonly Encoding Ansi = Encoding.GetEncoding(932);
        internal static readonly Regex DateTimeLike = new Regex(@"^\d{4}-\d{2}-\d{2} \d{2}:\d{2}:\d{2}(\.\d{1,7})?$", RegexOptions.Compiled);
        internal static readonly string[] DateFormats =
        {
            "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm", "yyyy-MM-dd", "yyyy-MM-ddTHH:mm:ss.FFFFFFF",
            "yyyy/MM/dd HH:mm:ss.FFFFFFF", "yyyy/MM/dd HH:mm:ss", "yyyy/MM/dd HH:mm", "yyyy/MM/dd", "yyyy/M/d", "yyyy-M-d",
            "yyyyMMdd", "yyyyMMdd HH:mm:ss", "yyyyMMdd HH:mm:ss.FFF", "HH:mm:ss.FFFFFFF", "HH:mm",
        };

        public static string DateTimeText(DateTime d) => d.ToString("yyyy-MM-dd HH:mm:ss.fff", Inv);
        public static string DateText(DateTime d) => d.ToString("yyyy-MM-dd", Inv);

        /// <summary>A parameter value as SQLite stores it: null, long, double, string or byte[].</summary>
        public static object Bindable(object v) => v switch
        {
            null or DBNull => null,
            decimal d => d == Math.Truncate(d) && Math.Abs(d) < 9e18m ? (object)(long)d : (double)d,
            bool b => b ? 1L : 0L,
            int i => (long)i,
            DateTime dt => DateTimeText(dt),
            _ => v,
        };

        public static long ToLong(object v) => v switch
        {
            long l => l,
            double d => (long)Math.Truncate(d),
            byte[] b => throw Fail(v, "int"),
            _ => long.TryParse(ToStr(v).Trim(), NumberStyles.Integer, Inv, out long l) ? l : (long)Math.Truncate(ToDecimal(v)),
        };

        public static double ToDouble(object v) => v switch
        {
            long l => l,
            double d => d,
            decimal m => (double)m,
            _ => double.TryParse(ToStr(v).Trim(), NumberStyles.Float, Inv, out double d) ? d : throw Fail(v, "float"),
        };

        public static decimal ToDecimal(object v) => v switch
        {
            long l => l,
            double d => (decimal)d,
            decimal m => m,
            _ => decimal.TryParse(ToStr(v).Trim(), NumberStyles.Float, Inv, out decimal m) ? m
                : double.TryParse(ToStr(v).Trim(), NumberStyles.Float, Inv, out double d) ? (decimal)d : throw Fail(v, "numeric"),
        };

        public static string ToStr(object v) => v switch
        {
            string s => s,
            long l => l.ToString(Inv),
            double d => d.ToString(Inv),
            decimal m => m.ToString(Inv),
            DateTime dt => DateTimeText(dt),
            byte[] b => "0x" + Convert.ToHexString(b),
            _ => Convert.ToString(v, Inv),
        };

        public static DateTime ToDateTime(object v)
        {
            switch (v)
            {
                case DateTime dt: return dt;
                // An eight-digit integer such as 20240101 is read as a yyyyMMdd date; SQL Server
                // converts an integer to datetime as a day count from 1900-01-01, so that value
                // overflows there.
                case long l when l >= 17530101 && l <= 99991231: return DateTime.ParseExact(l.ToString(Inv), "yyyyMMdd", Inv);
                case long l: return new DateTime(1900, 1, 1).AddDays(l);
                case double d: return new DateTime(1900, 1, 1).AddDays(d);
            }
            string s = ToStr(v).Trim();
            if (DateTime.TryParseExact(s, DateFormats, Inv, DateTimeStyles.AllowWhiteSpaces | DateTimeStyles.NoCurrentDateDefault, out var r))
                return r.Year == 1 && r.Month == 1 && r.Day == 1 ? new DateTime(1900, 1, 1).Add(r.TimeOfDay) : r;
            if (DateTime.TryParse(s, Inv, DateTimeStyles.AllowWhiteSpaces, out r)) return r;
            throw Fail(v, "datetime");
        }

        static TsqlException Fail(object v, string type) =>
            new TsqlException(245, "Conversion failed when converting the value '" + ToStr(v) + "' to data type " + type + ".");

        static (string name, string[] args) ParseDecl(string decl)
        {
            decl = (decl ?? "").Trim().ToLowerInvariant();
            int p = decl.IndexOf('(');
            if (p < 0) return (decl, new string[0]);
            return (decl.Substring(0, p).Trim(), decl.Substring(p + 1).TrimEnd(')', ' ').Split(',').Select(a => a.Trim() == "-1" ? "max" : a.Trim()).ToArray());
        }

        static int Arg(string[] a, int i, int dflt) => a.Length > i && int.TryParse(a[i], out int n) ? n : dflt;

        /// <summary>CONVERT/CAST to a T-SQL type, on SQLite values.</summary>
        public static object ConvertTo(string type, object v, long? style = null)
        {
            if (v == null || v is DBNull) return null;
            var (name, a) = ParseDecl(type);
            switch (name)
            {
                case "int": case "bigint": case "smallint": case "tinyint": case "integer":
                    return ToLong(v);
                case "bit":
                    return v is string b && bool.TryParse(b, out bool bv) ? (bv ? 1L : 0L) : ToDouble(v) != 0 ? 1L : 0L;
                case "decimal": case "numeric": case "money": case "smallmoney":
                    {
                        decimal d = Math.Round(ToDecimal(v), name.EndsWith("money") ? 4 : Arg(a, 1, 0), MidpointRounding.AwayFromZero);
                        return Bindable(d);
                    }
                case "float": case "real":
                    return ToDouble(v);
                case "char": case "varchar": case "nchar": case "nvarchar": case "text": case "ntext": case "sysname":
                    {
                        string s = v is string str && style != null && DateStyles.TryGetValue(style.Value, out var f) && TryDate(str, out var dt)
                            ? dt.ToString(f, Inv) : ToStr(v);
                        int n = a.Length > 0 && a[0] == "max" ? int.MaxValue : Arg(a, 0, 30);
                        return s.Length > n ? s.Substring(0, n) : s;
                    }
                case "datetime": case "smalldatetime": case "datetime2": case "datetimeoffset":
                    // Every one of these types becomes text with exactly three fractional digits.
                    // Precision of datetime2 beyond milliseconds and the offset of datetimeoffset
                    // are lost, and datetime is not rounded to the 1/300-second steps that SQL
                    // Server uses.
                    return DateTimeText(ToDateTime(v));
                case "date":
                    return DateText(ToDateTime(v));
                case "time":
                    return ToDateTime(v).ToString("HH:mm:ss.fffffff", Inv);
                case "uniqueidentifier":
                    return ToStr(v).ToUpperInvariant();
                case "varbinary": case "binary": case "image":
                    return v as byte[] ?? Ansi.GetBytes(ToStr(v));
                default:
                    return v;
            }
        }

        static readonly Dictionary<long, string> DateStyles = new Dictionary<long, string>
        {
            [1] = "MM/dd/yy", [101] = "MM/dd/yyyy", [2] = "yy.MM.dd", [102] = "yyyy.MM.dd", [3] = "dd/MM/yy", [103] = "dd/MM/yyyy",
            [8] = "HH:mm:ss", [108] = "HH:mm:ss", [11] = "yy/MM/dd", [111] = "yyyy/MM/dd", [12] = "yyMMdd", [112] = "yyyyMMdd",
            [20] = "yyyy-MM-dd HH:mm:ss", [120] = "yyyy-MM-dd HH:mm:ss", [21] = "yyyy-MM-dd HH:mm:ss.fff", [121] = "yyyy-MM-dd HH:mm:ss.fff",
            [23] = "yyyy-MM-dd", [126] = "yyyy-MM-ddTHH:mm:ss.fff",
        };

        static bool TryDate(string s, out DateTime dt)
        {
            try { dt = ToDateTime(s); return true; } catch (TsqlException) { dt = default; return false; }
        }

        /// <summary>The TDS column for a declared type (as kept by SQLite) or, without one, for the values found.</summary>
        public static Col Describe(string decl, IReadOnlyCollection<object> values)
        {
            var (name, a) = ParseDecl(decl);
            switch (name)
            {
                case "bigint": return new Col { Type = Col.IntN, Len = 8 };
                case "smallint": return new Col { Type = Col.IntN, Len = 2 };
                case "tinyint": return new Col { Type = Col.IntN, Len = 1 };
                case "bit": return new Col { Type = Col.BitN, Len = 1 };
                case "decimal": case "numeric":
                    {
                        int p = Arg(a, 0, 18);
                        return new Col { Type = Col.DecN, Prec = (byte)p, Scale = (byte)Arg(a, 1, 0), Len = p <= 9 ? 5 : p <= 19 ? 9 : p <= 28 ? 13 : 17 };
                    }
                case "money": return new Col { Type = Col.MoneyN, Len = 8 };
                case "smallmoney": return new Col { Type = Col.MoneyN, Len = 4 };
                case "float": case "double": case "double precision": return new Col { Type = Col.FltN, Len = 8 };
                case "real": return new Col { Type = Col.FltN, Len = 4 };
                case "datetime": return new Col { Type = Col.DateTimeN, Len = 8 };
                case "smalldatetime": return new Col { Type = Col.DateTimeN, Len = 4 };
                // datetimeoffset columns are sent as DATETIME2N with no offset; SQL Server sends
                // them as DATETIMEOFFSETN.
                case "datetime2": case "datetimeoffset": return new Col { Type = Col.DateTime2N, Scale = (byte)Arg(a, 0, 7) };
                case "date": return new Col { Type = Col.DateN };
                case "time": return new Col { Type = Col.TimeN, Scale = (byte)Arg(a, 0, 7) };
                case "uniqueidentifier": return new Col { Type = Col.Guid, Len = 16 };
                case "timestamp": case "rowversion": return new Col { Type = Col.Binary, Len = 8, UserType = 80 };
                // binary and image columns are sent as VARBINARY; SQL Server sends binary as
                // BINARY and image as IMAGE.
                case "varbinary": case "binary": case "image":
                    {
                        int n = a.Length > 0 && a[0] != "max" ? Arg(a, 0, 8000) : 0xFFFF;
                        if (values.Any(v => v is byte[] b && b.Length > n)) n = 0xFFFF;
                        return new Col { Type = Col.VarBinary, Len = n };
                    }
                // All character, text and xml columns go out as NCHAR or NVARCHAR with the
                // Japanese collation. SQL Server sends char and varchar as non-Unicode types in
                // the column's code page, text and ntext as TEXT and NTEXT, and xml as XML.
                case "char": case "varchar": case "nchar": case "nvarchar": case "text": case "ntext": case "sysname": case "xml":
                    {
                        int n = name == "sysname" ? 128 : a.Length == 0 ? (name.EndsWith("text") || name == "xml" ? int.MaxValue : 1)
                            : a[0] == "max" ? int.MaxValue : Arg(a, 0, 1);
                        int longest = values.Select(v => v == null ? 0 : ToStr(v).Length).DefaultIfEmpty(0).Max();
                        bool fixedLength = name == "char" || name == "nchar";
                        if (n > 4000 || longest > 4000) return new Col { Type = Col.NVarChar, Len = 0xFFFF };
                        int chars = Math.Max(n, Math.Max(longest, 1));
                        return fixedLength ? new Col { Type = Col.NChar, Len = 2 * chars, Pad = n, AnsiPad = name == "char" }
                                           : new Col { Type = Col.NVarChar, Len = 2 * chars };
                    }
            }
            // int / INTEGER (identity) / no declared type: from the values.
            bool anyInt = false, anyReal = false, anyText = false, anyBlob = false, big = false, allDates = true;
            int maxLen = 1;
            foreach (var v in values)
            {
                switch (v)
                {
                    case long l: anyInt = true; big |= l < int.MinValue || l > int.MaxValue; break;
                    case double: anyReal = true; break;
                    case string s: anyText = true; allDates &= DateTimeLike.IsMatch(s); maxLen = Math.Max(maxLen, s.Length); break;
                    case byte[] b: anyBlob = true; maxLen = Math.Max(maxLen, b.Length); break;
                }
            }
            if (name == "int" || name == "integer") { if (anyText || anyBlob || anyReal) { } else return new Col { Type = Col.IntN, Len = big ? 8 : 4 }; }
            if (anyText && !anyInt && !anyReal && !anyBlob && allDates) return new Col { Type = Col.DateTimeN, Len = 8 };
            if (anyText) return new Col { Type = Col.NVarChar, Len = maxLen > 4000 || anyBlob ? 0xFFFF : 8000 };
            if (anyBlob) return new Col { Type = Col.VarBinary, Len = maxLen > 8000 ? 0xFFFF : 8000 };
            if (anyReal) return new Col { Type = Col.FltN, Len = 8 };
            return new Col { Type = Col.IntN, Len = big ? 8 : 4 };
        }
    }

    /// <summary>T-SQL functions and the TSQL collation (case, kana and width blind, trailing blanks ignored) on a SQLite connection.</summary>
    static class Functions
    {
        static long lastRowVersion = DateTime.UtcNow.Ticks;
        static readonly CompareInfo Japanese = CultureInfo.GetCultureInfo("ja-JP").CompareInfo;
        const CompareOptions Blind = CompareOptions.IgnoreCase | CompareOptions.IgnoreKanaType | CompareOptions.IgnoreWidth;

        static object N(object v) => v is DBNull ? null : v;
        static object R(object v) => v ?? DBNull.Value;
        static string S(object v) => Values.ToStr(v);

        public static void Register(SqliteConnection c, Func<int> tranCount)
        {
            c.CreateCollation("TSQL", (a, b) => Japanese.Compare(a.TrimEnd(' '), b.TrimEnd(' '), Blind));
            c.CreateCollation("TSQL_CS", (a, b) => Japanese.Compare(a.TrimEnd(' '), b.TrimEnd(' '), Blind & ~CompareOptions.IgnoreCase));
            c.CreateCollation("TSQL_DT", CompareDates);
            // Row versions come from one counter that is shared by the whole process and every
            // database file, seeded from the clock and kept ahead of it; SQL Server keeps a
            // separate counter for each database that grows with each change.
            c.CreateFunction("tsql_rowversion", () =>
            {
                long v, seen;
                do { seen = Interlocked.Read(ref lastRowVersion); v = Math.Max(seen + 1, DateTime.UtcNow.Ticks); }
                while (Interlocked.CompareExchange(ref lastRowVersion, v, seen) != seen);
                var b = BitConverter.GetBytes(v); Array.Reverse(b);
                return b;
            });
            c.CreateFunction("tsql_trancount", () => (long)tranCount());
            c.CreateFunction("tsql_getdate", () => Values.DateTimeText(DateTime.Now));
            c.CreateFunction("tsql_newid", () => Guid.NewGuid().ToString("D").ToUpperInvariant());
            c.CreateFunction("tsql_add", (object a, object b) => R(Add(N(a), N(b))), true);
            c.CreateFunction("tsql_convert", (string t, object v) => R(Values.ConvertTo(t, N(v))), true);
            c.CreateFunction("tsql_convert", (string t, object v, object style) => R(Values.ConvertTo(t, N(v), N(style) == null ? null : Values.ToLong(style))), true);
            c.CreateFunction("tsql_len", (object v) => N(v) == null ? DBNull.Value : (object)(long)S(v).TrimEnd(' ').Length, true);
            // Every string counts two bytes per character, as if it were nvarchar; SQL Server's
            // DATALENGTH counts the bytes in the value's own encoding, so a varchar of single-byte
            // characters gives one byte per character.
            c.CreateFunction("tsql_datalength", (object v) => N(v) == null ? DBNull.Value : (object)(long)(v is byte[] b ? b.Length : S(v).Length * 2), true);
            c.CreateFunction("tsql_left", (object v, object n) => N(v) == null ? DBNull.Value : (object)Left(S(v), (int)Values.ToLong(n)), true);
            c.CreateFunction("tsql_right", (object v, object n) => N(v) == null ? DBNull.Value : (object)Right(S(v), (int)Values.ToLong(n)), true);
            c.CreateFunction("tsql_charindex", (object f, object s) => CharIndex(N(f), N(s), 1), true);
            c.CreateFunction("tsql_charindex", (object f, object s, object start) => CharIndex(N(f), N(s), Values.ToLong(start)), true);
            c.CreateFunction("tsql_replicate", (object s, object n) => N(s) == null ? DBNull.Value : (object)string.Concat(Enumerable.Repeat(S(s), (int)Math.Max(0, Values.ToLong(n)))), true);
            c.CreateFunction("tsql_space", (object n) => new string(' ', (int)Math.Max(0, Values.ToLong(n))), true);
            c.CreateFunction("tsql_ceiling", (object v) => N(v) == null ? DBNull.Value : v is long ? v : Values.Bindable(Math.Ceiling(Values.ToDecimal(v))), true);
            c.CreateFunction("tsql_floor", (object v) => N(v) == null ? DBNull.Value : v is long ? v : Values.Bindable(Math.Floor(Values.ToDecimal(v))), true);
            c.CreateFunction("tsql_round", (object v, object n) => Round(N(v), Values.ToLong(n), 0), true);
            c.CreateFunction("tsql_round", (object v, object n, object f) => Round(N(v), Values.ToLong(n), Values.ToLong(f)), true);
            // Only text that decimal parsing accepts counts as numeric; SQL Server's ISNUMERIC
            // also returns 1 for strings such as '$', '+' or '-', which give 0 here.
            c.CreateFunction("tsql_isnumeric", (object v) => N(v) is long || N(v) is double || (N(v) is string s && decimal.TryParse(s, NumberStyles.Float, Values.Inv, out _)) ? 1L : 0L, true);
            c.CreateFunction("tsql_str", (object v) => Str(N(v), 10, 0), true);
            c.CreateFunction("tsql_str", (object v, object len) => Str(N(v), Values.ToLong(len), 0), true);
            c.CreateFunction("tsql_str", (object v, object len, object dec) => Str(N(v), Values.ToLong(len), Values.ToLong(dec)), true);
            c.CreateFunction("tsql_stuff", (object s, object start, object len, object with) => Stuff(N(s), Values.ToLong(start), Values.ToLong(len), N(with)), true);
            c.CreateFunction("tsql_year", (object v) => N(v) == null ? DBNull.Value : (object)(long)Values.ToDateTime(v).Year, true);
            c.CreateFunction("tsql_month", (object v) => N(v) == null ? DBNull.Value : (object)(long)Values.ToDateTime(v).Month, true);
            c.CreateFunction("tsql_day", (object v) => N(v) == null ? DBNull.Value : (object)(long)Values.ToDateTime(v).Day, true);
            c.CreateFunction("tsql_datepart", (string part, object v) => N(v) == null ? DBNull.Value : (object)DatePart(part, Values.ToDateTime(v)), true);
            c.CreateFunction("tsql_dateadd", (string part, object n, object v) => N(v) == null || N(n) == null ? DBNull.Value : DateAdd(part, Values.ToLong(n), v), true);
            c.CreateFunction("tsql_datediff", (string part, object a, object b) => N(a) == null || N(b) == null ? DBNull.Value : (object)DateDiff(part, Values.ToDateTime(a), Values.ToDateTime(b)), true);
        }

        static readonly Regex TimeOfDay = new Regex(@"^\s*\d{1,2}:\d{2}(:\d{2})?\s*$");

        /// <summary>T-SQL '+': strings concatenate, but a datetime plus a time of day adds the time; a number with a number-like
        /// string adds; NULL yields NULL.</summary>
        static object Add(object a, object b)
        {
            if (a == null || b == null) return null;
            if (a is string sa && b is string sb)
            {
                // a datetime (held as its text) plus a time of day: T-SQL converts the string to a datetime and adds it
                if (Values.DateTimeLike.IsMatch(sa) && TimeOfDay.IsMatch(sb) && TimeSpan.TryParse(sb.Trim(), Values.Inv, out var t))
                    return Values.DateTimeText(Values.ToDateTime(sa) + t);
                return sa + sb;
            }
            if (a is byte[] || b is byte[]) return S(a) + S(b);
            if (a is string || b is string)
            {
                string s = a as string ?? (string)b;
                // A string that is not a number is concatenated with the number. SQL Server
                // converts the string to the number's type and fails with a conversion error; it
                // also fails for '1.5' added to an int, which gives 2.5 here.
                if (!double.TryParse(s.Trim(), NumberStyles.Float, Values.Inv, out double d)) return S(a) + S(b);
                if (a is string) a = s.Contains('.') ? d : (object)(long)d; else b = s.Contains('.') ? d : (object)(long)d;
            }
            // Sums are checked only against the 64-bit range and then fall back to a double; SQL
            // Server raises arithmetic overflow error 8115 once the result leaves the range of the
            // operands' type, such as int.
            if (a is long la && b is long lb) { try { return checked(la + lb); } catch (OverflowException) { return (double)la + lb; } }
            return Values.ToDouble(a) + Values.ToDouble(b);
        }

        /// <summary>
        /// The collation of datetime columns: as SQL Server converts a string compared with a datetime to a datetime, two
        /// values that both read as dates ('2026/05/01', '2026-05-01 00:00:00.000') compare as dates; others as text.
        /// </summary>
        static int CompareDates(string a, string b)
        {
            if (a.Length == b.Length && a.Length >= 10 && a[4] == '-' && b[4] == '-') return string.CompareOrdinal(a, b);
            if (DateTime.TryParseExact(a.Trim(), Values.DateFormats, Values.Inv, DateTimeStyles.AllowWhiteSpaces, out var da)
                && DateTime.TryParseExact(b.Trim(), Values.DateFormats, Values.Inv, DateTimeStyles.AllowWhiteSpaces, out var db))
                return DateTime.Compare(da, db);
            return string.CompareOrdinal(a, b);
        }

        static string Left(string s, int n) => n <= 0 ? "" : n >= s.Length ? s : s.Substring(0, n);
        static string Right(string s, int n) => n <= 0 ? "" : n >= s.Length ? s : s.Substring(s.Length - n);

        static object CharIndex(object find, object s, long start)
        {
            if (find == null || s == null) return DBNull.Value;
            string hay = S(s);
            int from = (int)Math.Max(0, start - 1);
            if (from > hay.Length) return 0L;
            // Matching is ordinal and ignores only case; SQL Server follows the collation, and
            // Japanese_CI_AS also ignores kana type and width.
            return (long)(hay.IndexOf(S(find), from, StringComparison.OrdinalIgnoreCase) + 1);
        }

        static object Round(object v, long n, long truncate)
        {
            if (v == null) return DBNull.Value;
            decimal d = Values.ToDecimal(v), f = 1m;
            for (long i = 0; i < Math.Abs(n); i++) f *= 10;
            decimal r = n >= 0
                ? (truncate != 0 ? Math.Truncate(d * f) / f : Math.Round(d, (int)n, MidpointRounding.AwayFromZero))
                : (truncate != 0 ? Math.Truncate(d / f) * f : Math.Round(d / f, MidpointRounding.AwayFromZero) * f);
            return v is long ? (object)(long)r : (double)r;
        }

        /// <summary>STR(v, length, decimals): v rounded to the decimals, right-aligned in length characters; '*' x length when it doesn't fit.</summary>
        static object Str(object v, long len, long dec)
        {
            if (v == null) return DBNull.Value;
            int d = (int)Math.Max(0, Math.Min(16, dec));
            string text = Math.Round(Values.ToDecimal(v), d, MidpointRounding.AwayFromZero).ToString("F" + d, Values.Inv);
            if (text.Length > len && d > 0)
            {
                d = (int)Math.Max(0, len - text.IndexOf('.') - 1);
                text = Math.Round(Values.ToDecimal(v), d, MidpointRounding.AwayFromZero).ToString("F" + d, Values.Inv);
            }
            return text.Length > len ? new string('*', (int)Math.Max(0, len)) : text.PadLeft((int)len);
        }

        static object Stuff(object s, long start, long len, object with)
        {
            if (s == null) return DBNull.Value;
            string str = S(s);
            if (start < 1 || start > str.Length) return DBNull.Value;
            // A negative length is treated as zero; SQL Server's STUFF returns NULL for a negative
            // length.
            int at = (int)start - 1, cut = (int)Math.Min(Math.Max(0, len), str.Length - at);
            return str.Remove(at, cut).Insert(at, with == null ? "" : S(with));
        }

        static string Part(string p) => p switch
        {
            "yy" or "yyyy" or "year" => "year", "qq" or "q" or "quarter" => "quarter", "mm" or "m" or "month" => "month",
            "dy" or "y" or "dayofyear" => "dayofyear", "dd" or "d" or "day" => "day", "wk" or "ww" or "week" => "week",
            "dw" or "w" or "weekday" => "weekday", "hh" or "hour" => "hour", "mi" or "n" or "minute" => "minute",
            "ss" or "s" or "second" => "second", "ms" or "millisecond" => "millisecond",
            _ => throw new TsqlException(155, "'" + p + "' is not a recognized datepart option."),
        };

        /// <summary>
        /// week and weekday always count Sunday as the first day; SQL Server follows SET DATEFIRST,
        /// which puts Sunday first only under settings such as us_english.
        /// </summary>
        static long DatePart(string part, DateTime d) => Part(part) switch
        {
            "year" => d.Year, "quarter" => (d.Month + 2) / 3, "month" => d.Month, "dayofyear" => d.DayOfYear, "day" => d.Day,
            "week" => (d.DayOfYear + (int)new DateTime(d.Year, 1, 1).DayOfWeek - 1) / 7 + 1, "weekday" => (int)d.DayOfWeek + 1,
            "hour" => d.Hour, "minute" => d.Minute, "second" => d.Second, _ => d.Millisecond,
        };

        static object DateAdd(string part, long n, object v)
        {
            var d = Values.ToDateTime(v);
            var r = Part(part) switch
            {
                "year" => d.AddYears((int)n), "quarter" => d.AddMonths(3 * (int)n), "month" => d.AddMonths((int)n),
                "week" => d.AddDays(7 * n), "hour" => d.AddHours(n), "minute" => d.AddMinutes(n), "second" => d.AddSeconds(n),
                "millisecond" => d.AddMilliseconds(n), _ => d.AddDays(n),
            };
            return v is string s && s.Trim().Length <= 10 ? Values.DateText(r) : Values.DateTimeText(r);
        }

        static long DateDiff(string part, DateTime a, DateTime b) => Part(part) switch
        {
            "year" => b.Year - a.Year,
            "quarter" => (b.Year - a.Year) * 4 + (b.Month + 2) / 3 - (a.Month + 2) / 3,
            "month" => (b.Year - a.Year) * 12 + b.Month - a.Month,
            "week" => ((b.Date - a.Date).Days + (int)a.DayOfWeek - (int)b.DayOfWeek) / 7,
            "hour" => (long)(Trunc(b, TimeSpan.TicksPerHour) - Trunc(a, TimeSpan.TicksPerHour)) / TimeSpan.TicksPerHour,
            "minute" => (long)(Trunc(b, TimeSpan.TicksPerMinute) - Trunc(a, TimeSpan.TicksPerMinute)) / TimeSpan.TicksPerMinute,
            "second" => (long)(Trunc(b, TimeSpan.TicksPerSecond) - Trunc(a, TimeSpan.TicksPerSecond)) / TimeSpan.TicksPerSecond,
            "millisecond" => (b.Ticks - a.Ticks) / TimeSpan.TicksPerMillisecond,
            _ => (b.Date - a.Date).Days,
        };

        static long Trunc(DateTime d, long unit) => d.Ticks / unit * unit;
    }
}
