// Stand-in for SQL Server, written for this project: turns T-SQL text into SQLite text
// (tokens, statement split, table-driven function renames, TOP, hints, '+' concatenation, DDL, UPDATE/DELETE ... FROM).
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;

namespace SqlServerStandIn
{
    enum K { Word, Ident, Str, Num, Blob, Param, Sys, Op, LP, RP, Comma, Semi, Dot }

    sealed class Tok
    {
        public readonly K K; public readonly string T;
        public Tok(K k, string t) { K = k; T = t; }
        public string U => T.ToUpperInvariant();
        public bool Is(string word) => K == K.Word && string.Equals(T, word, StringComparison.OrdinalIgnoreCase);
        public bool IsAny(params string[] words) => K == K.Word && words.Any(Is);
        public bool IsName => K == K.Word || K == K.Ident;
        public bool IsOp(string op) => K == K.Op && T == op;
        public override string ToString() => K switch
        {
            K.Str => "'" + T.Replace("'", "''") + "'",
            K.Ident => "\"" + T.Replace("\"", "\"\"") + "\"",
            _ => T
        };
    }

    static class SqlRewrite
    {
        static Tok W(string s) => new Tok(K.Word, s);
        static readonly Tok LP = new Tok(K.LP, "("), RP = new Tok(K.RP, ")"), Comma = new Tok(K.Comma, ",");

        // T-SQL function -> function registered on the SQLite connection (see Functions.cs) or SQLite built-in.
        static readonly Dictionary<string, string> Renames = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase)
        {
            ["ISNULL"] = "ifnull", ["LEN"] = "tsql_len", ["DATALENGTH"] = "tsql_datalength", ["LEFT"] = "tsql_left", ["RIGHT"] = "tsql_right",
            ["GETDATE"] = "tsql_getdate", ["SYSDATETIME"] = "tsql_getdate", ["CHARINDEX"] = "tsql_charindex",
            ["DATEADD"] = "tsql_dateadd", ["DATEDIFF"] = "tsql_datediff", ["DATEPART"] = "tsql_datepart", ["DATENAME"] = "tsql_datepart",
            ["YEAR"] = "tsql_year", ["MONTH"] = "tsql_month", ["DAY"] = "tsql_day", ["REPLICATE"] = "tsql_replicate",
            ["SPACE"] = "tsql_space", ["CEILING"] = "tsql_ceiling", ["FLOOR"] = "tsql_floor", ["ROUND"] = "tsql_round",
            ["NEWID"] = "tsql_newid", ["ISNUMERIC"] = "tsql_isnumeric", ["SUBSTRING"] = "substr", ["SCOPE_IDENTITY"] = "last_insert_rowid",
            ["STR"] = "tsql_str", ["STUFF"] = "tsql_stuff",
        };
        static readonly HashSet<string> DatePartFunctions = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "DATEADD", "DATEDIFF", "DATEPART", "DATENAME" };
        static readonly HashSet<string> Hints = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "NOLOCK", "READUNCOMMITTED", "UPDLOCK", "ROWLOCK", "HOLDLOCK", "PAGLOCK", "TABLOCK", "TABLOCKX", "XLOCK", "READPAST",
            "READCOMMITTED", "REPEATABLEREAD", "SERIALIZABLE", "NOWAIT",
        };
        // Words that end an arithmetic expression (for the '+' rewrite).
        static readonly HashSet<string> Keywords = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "SELECT", "FROM", "WHERE", "AND", "OR", "NOT", "AS", "ON", "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "OUTER", "CROSS",
            "WHEN", "THEN", "ELSE", "END", "IS", "IN", "LIKE", "GLOB", "BETWEEN", "ORDER", "GROUP", "BY", "HAVING", "UNION", "ALL",
            "DISTINCT", "SET", "VALUES", "INTO", "UPDATE", "DELETE", "INSERT", "EXISTS", "ASC", "DESC", "LIMIT", "OFFSET", "ESCAPE",
            "COLLATE", "OVER", "PARTITION", "WITH", "USING", "RETURNING", "DEFAULT", "PRIMARY", "KEY", "REFERENCES", "CHECK",
            "UNIQUE", "CONSTRAINT", "CREATE", "TABLE", "INDEX", "VIEW", "DROP", "TEMP", "IF", "EXCEPT", "INTERSECT", "ROWS", "RANGE",
        };
        static readonly HashSet<string> CharTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "char", "varchar", "nchar", "nvarchar", "text", "ntext", "sysname" };
        static readonly HashSet<string> IntTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "int", "bigint", "smallint", "tinyint" };

        // ---------------------------------------------------------------- tokens and statements

        public static List<Tok> Tokenize(string s)
        {
            var r = new List<Tok>();
            int i = 0, n = s.Length;
            while (i < n)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < n && s[i + 1] == '*')
                {
                    int depth = 0;
                    do
                    {
                        if (i + 1 < n && s[i] == '/' && s[i + 1] == '*') { depth++; i += 2; }
                        else if (i + 1 < n && s[i] == '*' && s[i + 1] == '/') { depth--; i += 2; }
                        else i++;
                    } while (depth > 0 && i < n);
                    continue;
                }
                // The N prefix is dropped, so N'x' and 'x' give the same string token, while SQL
                // Server types the first as nvarchar and the second as varchar.
                if ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\'') { i++; c = '\''; }
                if (c == '\'') { r.Add(new Tok(K.Str, Quoted(s, ref i, '\''))); continue; }
                if (c == '[') { r.Add(new Tok(K.Ident, Quoted(s, ref i, ']'))); continue; }
                // Double quotes always delimit an identifier here, while SQL Server reads them as
                // a string literal when QUOTED_IDENTIFIER is OFF.
                if (c == '"') { r.Add(new Tok(K.Ident, Quoted(s, ref i, '"'))); continue; }
                if (c == '@' || c == '#' || char.IsLetter(c) || c == '_')
                {
                    int j = i + 1;
                    while (j < n && (s[j] == c && (c == '@' || c == '#') && j == i + 1)) j++;
                    while (j < n && (char.IsLetterOrDigit(s[j]) || s[j] == '_' || s[j] == '$' || s[j] == '#')) j++;
                    string word = s.Substring(i, j - i);
                    r.Add(new Tok(c == '#' ? K.Ident : c != '@' ? K.Word : word.StartsWith("@@") ? K.Sys : K.Param, word));
                    i = j;
                    continue;
                }
                if (c == '0' && i + 1 < n && (s[i + 1] == 'x' || s[i + 1] == 'X'))
                {
                    int j = i + 2;
                    while (j < n && Uri.IsHexDigit(s[j])) j++;
                    string hex = s.Substring(i + 2, j - i - 2);
                    r.Add(new Tok(K.Blob, "X'" + (hex.Length % 2 == 1 ? "0" : "") + hex + "'"));
                    i = j;
                    continue;
                }
                if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    int j = i;
                    while (j < n && (char.IsDigit(s[j]) || s[j] == '.')) j++;
                    if (j < n && (s[j] == 'e' || s[j] == 'E') && j + 1 < n && (char.IsDigit(s[j + 1]) || ((s[j + 1] == '+' || s[j + 1] == '-') && j + 2 < n && char.IsDigit(s[j + 2]))))
                    {
                        j += 2;
                        while (j < n && char.IsDigit(s[j])) j++;
                    }
                    // The literal reaches SQLite as written, so 0.1 becomes a floating-point value
                    // there, while SQL Server reads a constant with a decimal point as an exact
                    // decimal.
                    r.Add(new Tok(K.Num, s.Substring(i, j - i)));
                    i = j;
                    continue;
                }
                string two = i + 1 < n ? s.Substring(i, 2) : "";
                if (two == "<>" || two == "!=" || two == "<=" || two == ">=" || two == "||" || two == "!<" || two == "!>")
                {
                    r.Add(new Tok(K.Op, two == "!<" ? ">=" : two == "!>" ? "<=" : two));
                    i += 2;
                    continue;
                }
                r.Add(c switch
                {
                    '(' => LP, ')' => RP, ',' => Comma, ';' => new Tok(K.Semi, ";"), '.' => new Tok(K.Dot, "."),
                    _ => new Tok(K.Op, c.ToString()),
                });
                i++;
            }
            return r;
        }

        static string Quoted(string s, ref int i, char close)
        {
            var sb = new StringBuilder();
            for (i++; i < s.Length; i++)
            {
                if (s[i] == close)
                {
                    if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i++; continue; }
                    i++;
                    return sb.ToString();
                }
                sb.Append(s[i]);
            }
            // An unterminated quote yields the text up to the end of the input, while SQL Server
            // fails with error 105 for an unclosed quotation mark.
            return sb.ToString();
        }

        /// <summary>Splits a batch into statements: at ';' and where a statement keyword starts a new statement.</summary>
        public static List<List<Tok>> Split(List<Tok> toks)
        {
            var result = new List<List<Tok>>();
            var cur = new List<Tok>();
            int depth = 0;
            for (int i = 0; i < toks.Count; i++)
            {
                var t = toks[i];
                if (depth == 0 && t.K == K.Semi) { if (cur.Count > 0) result.Add(cur); cur = new List<Tok>(); continue; }
                if (depth == 0 && cur.Count > 0 && t.K == K.Word && StartsStatement(cur, toks, i)) { result.Add(cur); cur = new List<Tok>(); }
                if (t.K == K.LP) depth++;
                else if (t.K == K.RP) depth--;
                cur.Add(t);
            }
            if (cur.Count > 0) result.Add(cur);
            return result;
        }

        /// <summary>Drops the 'dbo.' (and '[dbo].') schema prefix everywhere.</summary>
        public static List<Tok> StripDbo(List<Tok> t)
        {
            var o = new List<Tok>(t.Count);
            for (int i = 0; i < t.Count; i++)
            {
                if (t[i].IsName && t[i].T.Equals("dbo", StringComparison.OrdinalIgnoreCase) && i + 1 < t.Count && t[i + 1].K == K.Dot
                    && (i == 0 || t[i - 1].K != K.Dot)) { i++; continue; }
                o.Add(t[i]);
            }
            return o;
        }

        static bool StartsStatement(List<Tok> cur, List<Tok> toks, int i)
        {
            var first = cur[0]; var prev = cur[cur.Count - 1];
            if (first.Is("MERGE")) return false;
            if (first.Is("CREATE") && cur.Count > 1 && cur[1].IsAny("VIEW", "TRIGGER", "PROC", "PROCEDURE", "FUNCTION")) return false;
            switch (toks[i].U)
            {
                case "SELECT":
                    if (prev.IsAny("UNION", "ALL", "EXCEPT", "INTERSECT")) return false;
                    if (first.Is("INSERT") && !HasTopWord(cur, "SELECT", "VALUES")) return false;
                    if (first.Is("WITH") && !HasTopWord(cur, "SELECT", "INSERT", "UPDATE", "DELETE")) return false;
                    return true;
                case "INSERT": case "UPDATE": case "DELETE":
                    if (prev.IsAny("ON", "FOR", "AFTER", "OF")) return false;
                    if (first.Is("WITH") && !HasTopWord(cur, "SELECT", "INSERT", "UPDATE", "DELETE")) return false;
                    return true;
                case "SET":
                    return !first.Is("UPDATE") && !prev.IsAny("DELETE", "UPDATE");
                case "WITH":
                    return i + 2 < toks.Count && toks[i + 1].IsName && (toks[i + 2].Is("AS") || toks[i + 2].K == K.LP);
                case "DECLARE": case "CREATE": case "DROP": case "ALTER": case "TRUNCATE": case "BEGIN": case "COMMIT":
                case "ROLLBACK": case "SAVE": case "IF": case "WHILE": case "EXEC": case "EXECUTE": case "PRINT": case "MERGE":
                case "USE": case "RETURN":
                    return true;
                default:
                    return false;
            }
        }

        static bool HasTopWord(List<Tok> t, params string[] words)
        {
            int depth = 0;
            foreach (var x in t)
            {
                if (x.K == K.LP) depth++;
                else if (x.K == K.RP) depth--;
                else if (depth == 0 && x.IsAny(words)) return true;
            }
            return false;
        }

        /// <summary>Index of the token at depth 0 (from start) that matches one of the words, or -1.</summary>
        public static int FindTop(List<Tok> t, int start, params string[] words)
        {
            int depth = 0;
            for (int i = start; i < t.Count; i++)
            {
                if (t[i].K == K.LP) depth++;
                else if (t[i].K == K.RP) depth--;
                else if (depth == 0 && t[i].IsAny(words)) return i;
            }
            return -1;
        }

        public static int Match(List<Tok> t, int lp)
        {
            int depth = 0;
            for (int i = lp; i < t.Count; i++)
            {
                if (t[i].K == K.LP) depth++;
                else if (t[i].K == K.RP && --depth == 0) return i;
            }
            throw new TsqlException(102, "Incorrect syntax: unbalanced parentheses.");
        }

        static int MatchEnd(List<Tok> t, int caseAt)
        {
            int depth = 0;
            for (int i = caseAt; i < t.Count; i++)
            {
                if (t[i].Is("CASE")) depth++;
                else if (t[i].Is("END") && --depth == 0) return i;
            }
            throw new TsqlException(102, "Incorrect syntax near 'CASE'.");
        }

        /// <summary>Splits t[start..end) at commas of depth 0.</summary>
        public static List<List<Tok>> SplitCommas(List<Tok> t, int start, int end)
        {
            var parts = new List<List<Tok>> { new List<Tok>() };
            int depth = 0;
            for (int i = start; i < end; i++)
            {
                if (t[i].K == K.LP) depth++;
                else if (t[i].K == K.RP) depth--;
                if (depth == 0 && t[i].K == K.Comma) { parts.Add(new List<Tok>()); continue; }
                parts[parts.Count - 1].Add(t[i]);
            }
            return parts;
        }

        public static string Join(IEnumerable<Tok> toks)
        {
            var sb = new StringBuilder();
            Tok prev = null;
            foreach (var x in toks)
            {
                if (prev != null && !(x.K == K.Dot || prev.K == K.Dot || x.K == K.Comma || x.K == K.RP || prev.K == K.LP || (x.K == K.LP && prev.K == K.Word)))
                    sb.Append(' ');
                sb.Append(x);
                prev = x;
            }
            return sb.ToString();
        }

        // ---------------------------------------------------------------- expression rewrites

        /// <summary>Rewrites one statement's tokens for SQLite and returns its text.</summary>
        public static string Translate(List<Tok> input, ISet<string> tableVariables = null)
        {
            var t = Pass1(OrderByOutputNames(UnionParens(Unpivot(DerivedColumnLists(EqualsAliases(input))))), tableVariables);
            return Join(Plus(t, 0, t.Count));
        }

        /// <summary>SELECT name = expr, ... (T-SQL's alias form) -> SELECT expr AS name, ... in every select list.</summary>
        static List<Tok> EqualsAliases(List<Tok> input)
        {
            if (!input.Any(x => x.IsOp("="))) return input;
            var t = new List<Tok>(input);
            for (int s = 0; s < t.Count; s++)
            {
                if (!t[s].Is("SELECT")) continue;
                int start = s + 1;
                while (start < t.Count && t[start].IsAny("DISTINCT", "ALL")) start++;
                if (start < t.Count && t[start].Is("TOP"))
                {
                    start += start + 1 < t.Count && t[start + 1].K == K.LP ? Match(t, start + 1) - start + 1 : 2;
                    while (start < t.Count && t[start].IsAny("PERCENT", "WITH", "TIES")) start++;
                }
                int end = start, depth = 0;
                for (; end < t.Count; end++)
                {
                    if (t[end].K == K.LP) depth++;
                    else if (t[end].K == K.RP && --depth < 0) break;
                    else if (depth == 0 && (t[end].K == K.Semi || t[end].IsAny("FROM", "INTO", "WHERE", "GROUP", "HAVING", "ORDER", "UNION", "EXCEPT", "INTERSECT", "OPTION", "FOR"))) break;
                }
                var items = SplitCommas(t, start, end);
                if (!items.Any(i => i.Count > 2 && i[0].IsName && !i[0].Is("CASE") && i[1].IsOp("="))) continue;
                var list = new List<Tok>();
                foreach (var item in items)
                {
                    if (list.Count > 0) list.Add(Comma);
                    if (item.Count > 2 && item[0].IsName && !item[0].Is("CASE") && item[1].IsOp("="))
                    {
                        list.AddRange(item.Skip(2));
                        list.Add(W("AS"));
                        list.Add(item[0]);
                    }
                    else list.AddRange(item);
                }
                t.RemoveRange(start, end - start);
                t.InsertRange(start, list);
            }
            return t;
        }

        /// <summary>
        /// (SELECT a, b ...) [AS] name(c1, c2): a derived table with a column list, which SQLite lacks -> the list's names become the
        /// aliases of the select list's items, by position: (SELECT a AS c1, b AS c2 ...) name.
        /// </summary>
        static List<Tok> DerivedColumnLists(List<Tok> input)
        {
            var t = new List<Tok>(input);
            for (int j = 0; j + 3 < t.Count; j++)
            {
                if (t[j].K != K.RP) continue;
                int n = j + 1;
                if (t[n].Is("AS")) n++;
                if (n + 2 >= t.Count || !t[n].IsName || Keywords.Contains(t[n].T) || t[n + 1].K != K.LP) continue;
                int close = Match(t, n + 1);
                var names = SplitCommas(t, n + 2, close);
                if (names.Count == 0 || names.Any(x => x.Count != 1 || !x[0].IsName)) continue;
                int open = -1, depth = 0;
                for (int k = j; k >= 0; k--)
                {
                    if (t[k].K == K.RP) depth++;
                    else if (t[k].K == K.LP && --depth == 0) { open = k; break; }
                }
                if (open < 0 || !t[open + 1].Is("SELECT")) continue;
                int start = open + 2, end = start;
                while (start < j && t[start].IsAny("DISTINCT", "ALL")) start++;
                for (depth = 0, end = start; end < j; end++)
                {
                    if (t[end].K == K.LP) depth++;
                    else if (t[end].K == K.RP) depth--;
                    else if (depth == 0 && t[end].IsAny("FROM", "WHERE", "GROUP", "HAVING", "ORDER", "UNION", "EXCEPT", "INTERSECT")) break;
                }
                var items = SplitCommas(t, start, end);
                if (items.Count != names.Count) continue;
                var list = new List<Tok>();
                for (int k = 0; k < items.Count; k++)
                {
                    var item = items[k];
                    if (item.Count > 2 && item[item.Count - 2].Is("AS")) item = item.Take(item.Count - 2).ToList();
                    if (list.Count > 0) list.Add(Comma);
                    list.AddRange(item);
                    list.Add(W("AS"));
                    list.Add(names[k][0]);
                }
                t.RemoveRange(n + 1, close - n);
                t.RemoveRange(start, end - start);
                t.InsertRange(start, list);
                j = start + list.Count;
            }
            return t;
        }

        /// <summary>UNION [ALL] (SELECT ...) -> UNION [ALL] SELECT ...: SQLite takes no parentheses around a compound's members.</summary>
        static List<Tok> UnionParens(List<Tok> input)
        {
            var t = new List<Tok>(input);
            for (int i = 0; i + 1 < t.Count; i++)
            {
                if (!t[i].IsAny("UNION", "ALL", "EXCEPT", "INTERSECT") || t[i + 1].K != K.LP || (t[i].Is("ALL") && (i == 0 || !t[i - 1].Is("UNION")))) continue;
                if (i + 2 >= t.Count || !t[i + 2].Is("SELECT")) continue;
                int m = Match(t, i + 1);
                t.RemoveAt(m);
                t.RemoveAt(i + 1);
            }
            return t;
        }

        /// <summary>
        /// SELECT a.x, ... ORDER BY x: SQL Server binds a bare ORDER BY name to the select list's column of that
        /// name (a.x) before the tables' columns; SQLite calls it ambiguous when two tables have x. Write a.x there.
        /// </summary>
        static List<Tok> OrderByOutputNames(List<Tok> input)
        {
            int select = FindTop(input, 0, "SELECT"), order = FindTop(input, 0, "ORDER");
            if (select < 0 || order < 0 || order + 1 >= input.Count || !input[order + 1].Is("BY") || FindTop(input, 0, "UNION", "EXCEPT", "INTERSECT") >= 0) return input;
            int from = FindTop(input, select, "FROM");
            if (from < 0 || from > order) return input;
            var named = new Dictionary<string, List<Tok>>(StringComparer.OrdinalIgnoreCase);
            var seen = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
            foreach (var item in SplitCommas(input, select + 1, from))
            {
                var x = item.SkipWhile(z => z.IsAny("DISTINCT", "ALL")).ToList();
                string name = x.Count >= 1 && x[x.Count - 1].IsName ? x[x.Count - 1].T : null;
                if (name == null) continue;
                if (!seen.Add(name)) { named.Remove(name); continue; }
                if (x.Count == 3 && x[0].IsName && x[1].K == K.Dot) named[name] = x;
            }
            var t = new List<Tok>(input.Take(order + 2));
            int end = FindTop(input, order + 2, "LIMIT", "OFFSET", "FOR", "OPTION");
            if (end < 0) end = input.Count;
            var parts = SplitCommas(input, order + 2, end);
            for (int p = 0; p < parts.Count; p++)
            {
                if (p > 0) t.Add(Comma);
                var part = parts[p];
                if (part.Count >= 1 && part[0].IsName && !Keywords.Contains(part[0].T) && (part.Count == 1 || part[1].IsAny("ASC", "DESC", "COLLATE"))
                    && named.TryGetValue(part[0].T, out var qualified))
                {
                    t.AddRange(qualified);
                    t.AddRange(part.Skip(1));
                }
                else t.AddRange(part);
            }
            t.AddRange(input.Skip(end));
            return t;
        }

        /// <summary>
        /// src alias UNPIVOT (v FOR c IN ([a], [b], ...)) alias2 -> (SELECT 'a' AS c, alias.[a] AS v FROM src alias
        /// WHERE alias.[a] IS NOT NULL UNION ALL ...) alias2. The result holds c and v only, not the other columns of src.
        /// </summary>
        static List<Tok> Unpivot(List<Tok> t)
        {
            int u = t.FindIndex(x => x.Is("UNPIVOT"));
            if (u < 2 || u + 1 >= t.Count || t[u + 1].K != K.LP) return t;
            int aliasAt = u - 1, srcEnd = t[u - 2].Is("AS") ? u - 3 : u - 2, srcStart = srcEnd;
            if (t[srcEnd].K == K.RP)
                for (int depth = 0, i = srcEnd; i >= 0; i--)
                {
                    if (t[i].K == K.RP) depth++;
                    else if (t[i].K == K.LP && --depth == 0) { srcStart = i; break; }
                }
            int close = Match(t, u + 1);
            var value = t[u + 2]; var name = t[u + 4];
            int inLp = u + 6;
            var parts = new List<Tok>();
            foreach (var c in SplitCommas(t, inLp + 1, Match(t, inLp)))
            {
                if (parts.Count > 0) parts.AddRange(new[] { W("UNION"), W("ALL") });
                var col = new List<Tok> { t[aliasAt], new Tok(K.Dot, "."), new Tok(K.Ident, c[0].T) };
                parts.AddRange(new[] { W("SELECT"), new Tok(K.Str, c[0].T), W("AS"), name, Comma });
                parts.AddRange(col); parts.Add(W("AS")); parts.Add(value); parts.Add(W("FROM"));
                parts.AddRange(t.Skip(srcStart).Take(srcEnd - srcStart + 1)); parts.Add(t[aliasAt]);
                parts.Add(W("WHERE")); parts.AddRange(col); parts.AddRange(new[] { W("IS"), W("NOT"), W("NULL") });
            }
            var o = t.Take(srcStart).ToList();
            o.Add(LP); o.AddRange(parts); o.Add(RP);
            o.AddRange(t.Skip(close + 1));
            return Unpivot(o);
        }

        static List<Tok> Pass1(List<Tok> src, ISet<string> tableVariables)
        {
            var t = new List<Tok>(src);
            var o = new List<Tok>();
            var limits = new List<KeyValuePair<int, List<Tok>>>();
            int depth = 0;
            void FlushLimit()
            {
                if (limits.Count > 0 && limits[limits.Count - 1].Key == depth)
                {
                    o.AddRange(limits[limits.Count - 1].Value);
                    limits.RemoveAt(limits.Count - 1);
                }
            }
            for (int i = 0; i < t.Count; i++)
            {
                var x = t[i];
                var next = i + 1 < t.Count ? t[i + 1] : null;
                // Table hints such as NOLOCK or UPDLOCK, after WITH or right after a table name,
                // are removed and have no effect here, while SQL Server applies their locking and
                // isolation behaviour.
                if (x.Is("WITH") && next?.K == K.LP && IsHintList(t, i + 1, out int hintEnd)) { i = hintEnd; continue; }
                if (x.K == K.LP && o.Count > 0 && o[o.Count - 1].IsName && IsHintList(t, i, out hintEnd)) { i = hintEnd; continue; }
                if (x.K == K.Param && tableVariables != null && tableVariables.Contains(x.T)) { o.Add(new Tok(K.Ident, x.T)); continue; }
                if (x.K == K.Sys)
                {
                    // @@ERROR is always 0, @@SPID always 52 and any other @@ name NULL, while SQL
                    // Server gives the last statement's error number, the session's id and each
                    // variable's own value; @@ROWCOUNT becomes changes(), which counts only rows
                    // changed by INSERT, UPDATE or DELETE, whereas SQL Server's also counts the
                    // rows a SELECT returned.
                    o.AddRange(Tokenize(x.U switch
                    {
                        "@@IDENTITY" => "last_insert_rowid()", "@@ROWCOUNT" => "changes()", "@@TRANCOUNT" => "tsql_trancount()",
                        "@@ERROR" => "0", "@@SPID" => "52", "@@VERSION" => "'Microsoft SQL Server (stand-in on SQLite)'", _ => "NULL",
                    }));
                    continue;
                }
                if (x.Is("COLLATE") && next != null && next.IsName)
                {
                    // COLLATE Japanese_CS_AS etc.: case-sensitive names -> TSQL_CS, binary ones -> BINARY, others -> TSQL.
                    string u = next.U;
                    o.Add(x);
                    o.Add(W(u == "TSQL_DT" ? "TSQL_DT" : u.Contains("_BIN") ? "BINARY" : u.Contains("_CS") ? "TSQL_CS" : "TSQL"));
                    i++;
                    continue;
                }
                if (x.Is("CURRENT_TIMESTAMP")) { o.AddRange(new[] { W("tsql_getdate"), LP, RP }); continue; }
                if (x.K == K.Word && next?.K == K.LP)
                {
                    if (x.Is("CONVERT"))
                    {
                        // CONVERT(type, expr [, style]) -> tsql_convert('type', expr [, style])
                        int j = i + 2, d = 0;
                        var type = new StringBuilder();
                        for (; j < t.Count; j++)
                        {
                            if (t[j].K == K.LP) d++;
                            else if (t[j].K == K.RP && d-- == 0) break;
                            if (d == 0 && t[j].K == K.Comma) break;
                            type.Append(t[j].T);
                        }
                        o.Add(W("tsql_convert")); o.Add(LP); o.Add(new Tok(K.Str, type.ToString()));
                        i = j - 1;
                        continue;
                    }
                    if (x.Is("CAST"))
                    {
                        // CAST(expr AS type) -> tsql_convert('type', expr)
                        int m = Match(t, i + 1), d = 0, at = -1;
                        for (int j = i + 2; j < m && at < 0; j++)
                        {
                            if (t[j].K == K.LP) d++;
                            else if (t[j].K == K.RP) d--;
                            else if (d == 0 && t[j].Is("AS")) at = j;
                        }
                        if (at > 0)
                        {
                            // A character or integer CAST also gets SQLite's affinity of that type (CAST(... AS TEXT/INTEGER)), so that,
                            // as in T-SQL, CAST('1' AS nvarchar(2)) = 1 and CAST(x AS int) = '1' compare as the same value.
                            string type = string.Concat(t.Skip(at + 1).Take(m - at - 1).Select(z => z.T));
                            string baseType = type.Split('(')[0].Trim();
                            string affinity = CharTypes.Contains(baseType) ? "TEXT" : IntTypes.Contains(baseType) ? "INTEGER" : null;
                            var repl = new List<Tok>();
                            if (affinity != null) { repl.Add(W("CAST")); repl.Add(LP); }
                            repl.AddRange(new[] { W("tsql_convert"), LP, new Tok(K.Str, type), Comma });
                            repl.AddRange(t.Skip(i + 2).Take(at - i - 2));
                            repl.Add(RP);
                            if (affinity != null) { repl.Add(W("AS")); repl.Add(W(affinity)); repl.Add(RP); }
                            t.RemoveRange(i, m - i + 1);
                            t.InsertRange(i, repl);
                            o.Add(t[i]);
                            continue;
                        }
                    }
                    if (Renames.TryGetValue(x.T, out var renamed))
                    {
                        // ISNULL becomes ifnull, which returns the replacement as it is, while SQL
                        // Server converts it to the first argument's type, so a NULL varchar(2)
                        // column with 'abcd' gives 'abcd' here and 'ab' there.
                        o.Add(W(renamed));
                        // DATENAME gets the same tsql_datepart call as DATEPART, so both give the
                        // same result here, while SQL Server's DATENAME returns text such as a
                        // month's name.
                        if (DatePartFunctions.Contains(x.T) && i + 2 < t.Count && t[i + 2].IsName)
                        {
                            o.Add(LP); o.Add(new Tok(K.Str, t[i + 2].T.ToLowerInvariant()));
                            i += 2;
                        }
                        continue;
                    }
                }
                if (x.Is("TOP") && next != null && o.Count > 0 && o[o.Count - 1].IsAny("SELECT", "DISTINCT", "ALL"))
                {
                    var limit = new List<Tok> { W("LIMIT") };
                    if (next.K == K.LP) { int m = Match(t, i + 1); limit.AddRange(t.GetRange(i + 1, m - i)); i = m; }
                    else { limit.Add(next); i++; }
                    // PERCENT is dropped, so TOP 10 PERCENT returns at most 10 rows here, while
                    // SQL Server returns ten percent of the rows.
                    if (i + 1 < t.Count && t[i + 1].Is("PERCENT")) i++;
                    // WITH TIES is dropped, so rows that tie with the last one are not added, as
                    // SQL Server would add them.
                    if (i + 2 < t.Count && t[i + 1].Is("WITH") && t[i + 2].Is("TIES")) i += 2;
                    limits.Add(new KeyValuePair<int, List<Tok>>(depth, limit));
                    continue;
                }
                if (x.K == K.LP) depth++;
                else if (x.K == K.RP) { FlushLimit(); depth--; }
                o.Add(x);
            }
            FlushLimit();
            return o;
        }

        static bool IsHintList(List<Tok> t, int lp, out int end)
        {
            end = -1;
            for (int j = lp + 1; j < t.Count; j++)
            {
                if (t[j].K == K.RP) { end = j; return j > lp + 1; }
                if (!(t[j].K == K.Comma || (t[j].K == K.Word && Hints.Contains(t[j].T)))) return false;
            }
            return false;
        }

        /// <summary>'a + b' -> tsql_add(a, b), which concatenates strings and adds numbers, as T-SQL does.</summary>
        static List<Tok> Plus(List<Tok> t, int s, int e)
        {
            var items = new List<List<Tok>>();
            for (int i = s; i < e;)
            {
                int m = t[i].K == K.LP ? Match(t, i) : t[i].Is("CASE") ? MatchEnd(t, i) : -1;
                if (m < 0) { items.Add(new List<Tok> { t[i] }); i++; continue; }
                var g = new List<Tok> { t[i] };
                g.AddRange(Plus(t, i + 1, m));
                g.Add(t[m]);
                items.Add(g);
                i = m + 1;
            }
            // f(...) OVER (...) is one operand.
            for (int k = 1; k + 1 < items.Count; k++)
            {
                if (items[k].Count != 1 || !items[k][0].Is("OVER") || items[k + 1][0].K != K.LP || items[k - 1][0].K != K.LP) continue;
                items[k - 1].AddRange(items[k]);
                items[k - 1].AddRange(items[k + 1]);
                items.RemoveRange(k, 2);
                k--;
            }
            var o = new List<Tok>();
            for (int k = 0; k < items.Count;)
            {
                if (!Operand(items[k]) && !Arith(items[k])) { o.AddRange(items[k]); k++; continue; }
                int r = k + 1;
                while (r < items.Count && (Arith(items[r]) || (Operand(items[r]) && (Arith(items[r - 1]) || Joins(items[r - 1], items[r]))))) r++;
                o.AddRange(Chain(items, k, r));
                k = r;
            }
            return o;
        }

        static bool Arith(List<Tok> item) => item.Count == 1 && item[0].K == K.Op && "+-*/%".Contains(item[0].T);
        static bool Operand(List<Tok> item) => item.Count > 1 || item[0].K switch
        {
            K.Word => !Keywords.Contains(item[0].T),
            K.Ident or K.Str or K.Num or K.Blob or K.Param or K.Sys or K.Dot => true,
            _ => false,
        };
        static bool Joins(List<Tok> a, List<Tok> b) =>
            (a.Count == 1 && a[0].K == K.Dot) || (b.Count == 1 && b[0].K == K.Dot) || (b[0].K == K.LP && a.Count == 1 && a[0].K == K.Word);

        static List<Tok> Chain(List<List<Tok>> items, int k, int r)
        {
            var ops = new List<int>();
            for (int p = k + 1; p < r; p++)
                if ((items[p][0].IsOp("+") || items[p][0].IsOp("-")) && items[p].Count == 1 && !Arith(items[p - 1])) ops.Add(p);
            if (!ops.Any(p => items[p][0].IsOp("+"))) return items.Skip(k).Take(r - k).SelectMany(z => z).ToList();
            ops.Add(r);
            var acc = items.Skip(k).Take(ops[0] - k).SelectMany(z => z).ToList();
            for (int q = 0; q + 1 < ops.Count; q++)
            {
                var term = items.Skip(ops[q] + 1).Take(ops[q + 1] - ops[q] - 1).SelectMany(z => z).ToList();
                if (items[ops[q]][0].IsOp("+"))
                {
                    var n = new List<Tok> { W("tsql_add"), LP };
                    n.AddRange(acc); n.Add(Comma); n.AddRange(term); n.Add(RP);
                    acc = n;
                }
                else { acc.Add(items[ops[q]][0]); acc.AddRange(term); }
            }
            return acc;
        }

        // ---------------------------------------------------------------- statements

        public static bool IsCharType(string decl)
        {
            if (decl == null) return false;
            int p = decl.IndexOf('(');
            return CharTypes.Contains((p < 0 ? decl : decl.Substring(0, p)).Trim());
        }

        static readonly HashSet<string> DateTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "datetime", "datetime2", "smalldatetime", "date" };

        /// <summary>datetime and the other date types: their columns take the collation TSQL_DT (dates compare as dates).</summary>
        public static bool IsDateType(string decl)
        {
            if (decl == null) return false;
            int p = decl.IndexOf('(');
            return DateTypes.Contains((p < 0 ? decl : decl.Substring(0, p)).Trim());
        }

        /// <summary>CREATE TABLE name (defs) (also DECLARE @t TABLE (defs)): SQLite table; a rowversion column gets a new
        /// value from its default on insert and from a trigger on update.</summary>
        public static List<string> CreateTable(Tok name, List<Tok> t, int lp)
        {
            bool temp = name.T.StartsWith("#") || name.T.StartsWith("@");
            string table = name.ToString();
            int rp = Match(t, lp);
            var defs = SplitCommas(t, lp + 1, rp);
            string identity = null, rowversion = null;
            // First pass: find the identity and rowversion columns.
            foreach (var d in defs)
            {
                if (d.Count < 2 || d[0].IsAny("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX")) continue;
                if (d.Any(x => x.Is("IDENTITY"))) identity = d[0].T;
                if (d[1].IsName && (d[1].T.Equals("timestamp", StringComparison.OrdinalIgnoreCase) || d[1].T.Equals("rowversion", StringComparison.OrdinalIgnoreCase))) rowversion = d[0].T;
            }
            var cols = new List<string>();
            foreach (var d0 in defs)
            {
                var d = d0.Where(x => !x.IsAny("CLUSTERED", "NONCLUSTERED", "ROWGUIDCOL", "SPARSE")).ToList();
                if (d.Count == 0) continue;
                if (d[0].IsAny("CONSTRAINT", "PRIMARY", "UNIQUE", "FOREIGN", "CHECK", "INDEX"))
                {
                    // An inline INDEX definition is dropped, so no index is made, while SQL Server
                    // creates it with the table.
                    if (d[0].Is("INDEX")) continue;
                    int pk = d.FindIndex(x => x.Is("PRIMARY"));
                    int keyLp = d.FindIndex(x => x.K == K.LP);
                    if (pk >= 0 && identity != null && keyLp > pk)
                    {
                        var keyCols = SplitCommas(d, keyLp + 1, Match(d, keyLp));
                        if (keyCols.Count == 1 && keyCols[0][0].T.Equals(identity, StringComparison.OrdinalIgnoreCase)) continue;
                        // With an identity column, which always becomes INTEGER PRIMARY KEY here,
                        // a PRIMARY KEY table constraint on other columns turns into UNIQUE, while
                        // SQL Server keeps that key as the primary key.
                        d[pk] = W("UNIQUE"); d.RemoveAt(pk + 1);
                    }
                    cols.Add(Translate(StripIndexOptions(d)));
                    continue;
                }
                var col = new List<Tok> { d[0] };
                int i = 1;
                string type = "";
                if (i < d.Count && d[i].IsName && !d[i].Is("AS"))
                {
                    type = d[i].T; i++;
                    if (type.Equals("double", StringComparison.OrdinalIgnoreCase) && i < d.Count && d[i].Is("precision")) i++;
                    // SQLite type names take numbers only: (max) is kept as (-1).
                    if (i < d.Count && d[i].K == K.LP) { int m = Match(d, i); type += string.Concat(d.Skip(i).Take(m - i + 1).Select(x => x.Is("max") ? "-1" : x.T)); i = m + 1; }
                }
                List<Tok> keyAfter = null;
                bool isIdentity = identity != null && d[0].T.Equals(identity, StringComparison.OrdinalIgnoreCase);
                if (isIdentity) col.AddRange(Tokenize("INTEGER PRIMARY KEY AUTOINCREMENT"));
                else if (type != "") col.Add(W(type));
                for (; i < d.Count; i++)
                {
                    var x = d[i];
                    // The seed and increment of IDENTITY(seed, increment) are skipped, so
                    // AUTOINCREMENT numbers rows from 1 in steps of 1, whatever SQL Server would
                    // use.
                    if (x.Is("IDENTITY")) { if (i + 1 < d.Count && d[i + 1].K == K.LP) i = Match(d, i + 1); continue; }
                    // The column's own collation is dropped, so every character column takes TSQL
                    // below, while SQL Server keeps the declared collation, case-sensitive or
                    // binary.
                    if (x.Is("COLLATE")) { i++; continue; }
                    if (x.Is("NOT") && i + 2 < d.Count && d[i + 1].Is("FOR") && d[i + 2].Is("REPLICATION")) { i += 2; continue; }
                    if (isIdentity && x.Is("PRIMARY") && i + 1 < d.Count && d[i + 1].Is("KEY")) { i++; continue; }
                    // "c INT PRIMARY KEY(c)": a table constraint written after the column without its comma
                    if (x.Is("PRIMARY") && i + 2 < d.Count && d[i + 1].Is("KEY") && d[i + 2].K == K.LP) { keyAfter = d.Skip(i).ToList(); break; }
                    if (x.Is("DEFAULT") && i + 2 < d.Count && d[i + 1].K == K.Word && d[i + 2].K == K.LP)
                    {
                        int m = Match(d, i + 2);
                        col.Add(x); col.Add(LP); col.AddRange(d.Skip(i + 1).Take(m - i)); col.Add(RP);
                        i = m;
                        continue;
                    }
                    col.Add(x);
                }
                if (IsCharType(type)) col.AddRange(Tokenize("COLLATE TSQL"));
                else if (IsDateType(type)) col.AddRange(Tokenize("COLLATE TSQL_DT"));
                if (d[0].T == rowversion) col.AddRange(Tokenize("DEFAULT (tsql_rowversion())"));
                cols.Add(Translate(col));
                if (keyAfter != null) cols.Add(Translate(StripIndexOptions(keyAfter)));
            }
            var sql = new List<string> { "CREATE " + (temp ? "TEMP " : "") + "TABLE " + table + " (" + string.Join(", ", cols) + ")" };
            if (rowversion != null)
            {
                string rv = "\"" + rowversion + "\"", trig = "\"" + name.T + "__rowversion";
                sql.Add($"CREATE {(temp ? "TEMP " : "")}TRIGGER {trig}\" AFTER UPDATE ON {table} WHEN NEW.{rv} IS OLD.{rv} BEGIN UPDATE {table} SET {rv} = tsql_rowversion() WHERE rowid = NEW.rowid; END");
            }
            return sql;
        }

        static List<Tok> StripIndexOptions(List<Tok> d)
        {
            int at = FindTop(d, 0, "WITH", "ON");
            if (at < 0 || d[at].Is("ON") && at > 0 && d[at - 1].Is("KEY")) return d;
            return d.Take(at).ToList();
        }

        /// <summary>CREATE [UNIQUE] [NON]CLUSTERED INDEX name ON table (cols) [INCLUDE ..] [WHERE ..] [WITH ..] [ON fg].</summary>
        public static string CreateIndex(List<Tok> st)
        {
            var t = st.Where(x => !x.IsAny("CLUSTERED", "NONCLUSTERED")).ToList();
            int ix = t.FindIndex(x => x.Is("INDEX"));
            var table = t[ix + 3];
            int lp = ix + 4, rp = Match(t, lp);
            // The index name is prefixed with the table's, since SQLite index names must be unique
            // in the whole database, while SQL Server's need only be unique within their table.
            var o = new List<Tok>(t.Take(ix + 1)) { new Tok(K.Ident, table.T + "__" + t[ix + 1].T), W("ON") };
            // Only the key columns and a WHERE filter carry over, while INCLUDE columns, WITH
            // options and ON filegroup are dropped.
            o.AddRange(t.Skip(ix + 3).Take(rp - ix - 2));
            int where = FindTop(t, rp + 1, "WHERE");
            if (where > 0)
            {
                int stop = FindTop(t, where + 1, "WITH", "ON");
                o.AddRange(t.Skip(where).Take((stop < 0 ? t.Count : stop) - where));
            }
            return Translate(o);
        }

        /// <summary>DELETE [FROM] x FROM ... / DELETE x WHERE ... -> SQLite DELETE.</summary>
        public static List<Tok> FixDelete(List<Tok> st)
        {
            int at = st.Count > 1 && st[1].Is("FROM") ? 2 : 1;
            if (at >= st.Count) return st;
            var target = st[at];
            if (at + 1 < st.Count && st[at + 1].Is("FROM"))
            {
                var real = AliasTable(st, at + 1, target);
                var o = new List<Tok> { W("DELETE"), W("FROM"), real, W("WHERE"), W("rowid"), W("IN"), LP, W("SELECT"), target, new Tok(K.Dot, "."), W("rowid") };
                o.AddRange(st.Skip(at + 1));
                o.Add(RP);
                return o;
            }
            if (at == 1) { var o = new List<Tok>(st); o.Insert(1, W("FROM")); return o; }
            return st;
        }

        /// <summary>UPDATE x SET ... FROM ... where x is a table or alias named in the FROM list -> SQLite UPDATE ... FROM.</summary>
        public static List<Tok> FixUpdate(List<Tok> st)
        {
            var target = st[1];
            int set = FindTop(st, 2, "SET");
            if (set < 0) return st;
            // SET alias.col = ... -> SET col = ...
            var t = new List<Tok>(st);
            for (int i = set + 1; i + 3 < t.Count; i++)
                if ((t[i - 1].Is("SET") || t[i - 1].K == K.Comma) && t[i].IsName && t[i + 1].K == K.Dot && t[i + 3].IsOp("=")) t.RemoveRange(i, 2);
            int from = FindTop(t, set + 1, "FROM");
            if (from < 0) return t;
            int where = FindTop(t, from + 1, "WHERE");
            // FROM naming the target table alone is the target itself: UPDATE x SET ... [WHERE ...]
            if ((where < 0 ? t.Count : where) == from + 2 && t[from + 1].T.Equals(target.T, StringComparison.OrdinalIgnoreCase))
            { t.RemoveRange(from, 2); return t; }
            // FROM naming the target table alone under an alias is the target under that alias: UPDATE x AS a SET ... [WHERE ...]
            int alias = from + 2 < t.Count && t[from + 2].Is("AS") ? from + 3 : from + 2;
            if ((where < 0 ? t.Count : where) == alias + 1 && t[from + 1].T.Equals(target.T, StringComparison.OrdinalIgnoreCase) && t[alias].IsName && !Keywords.Contains(t[alias].T))
            { var a = t[alias]; t.RemoveRange(from, alias + 1 - from); t.InsertRange(2, new[] { W("AS"), a }); return t; }
            var real = AliasTable(t, from, target);
            if (real == null) return t;
            var o = new List<Tok> { W("UPDATE"), real, W("AS"), new Tok(K.Ident, "__target") };
            o.AddRange(t.Skip(set).Take((where < 0 ? t.Count : where) - set));
            o.AddRange(new[] { W("WHERE"), new Tok(K.Ident, "__target"), new Tok(K.Dot, "."), W("rowid"), new Tok(K.Op, "="), target, new Tok(K.Dot, "."), W("rowid") });
            if (where > 0) { o.Add(W("AND")); o.Add(LP); o.AddRange(t.Skip(where + 1)); o.Add(RP); }
            return o;
        }

        /// <summary>The table that 'alias' names in the FROM list starting at 'from' (null if not there).</summary>
        static Tok AliasTable(List<Tok> t, int from, Tok alias)
        {
            int depth = 0;
            for (int i = from + 1; i < t.Count; i++)
            {
                if (t[i].K == K.LP) depth++;
                else if (t[i].K == K.RP) depth--;
                if (depth != 0 || !t[i].IsName || !t[i].T.Equals(alias.T, StringComparison.OrdinalIgnoreCase)) continue;
                int j = i - 1;
                if (j > from && t[j].Is("AS")) j--;
                if (j > from && t[j].IsName && !Keywords.Contains(t[j].T)) return t[j];
                if (t[i - 1].IsAny("FROM", "JOIN") || t[i - 1].K == K.Comma) return t[i];
            }
            return null;
        }

        /// <summary>
        /// MERGE [INTO] target [AS] t USING source [AS] s ON cond WHEN [NOT] MATCHED [BY TARGET|SOURCE] [AND c] THEN action ...
        /// -> one UPDATE/INSERT/DELETE per WHEN clause (deletes first, then updates, then inserts).
        /// </summary>
        public static List<List<Tok>> Merge(List<Tok> st)
        {
            int i = st[1].Is("INTO") ? 2 : 1;
            string target = st[i++].ToString(), alias = target;
            if (st[i].Is("AS")) i++;
            if (!st[i].Is("USING")) alias = st[i++].ToString();
            int on = FindTop(st, ++i, "ON");
            string source = Join(st.Skip(i).Take(on - i));
            string sourceAlias = st[on - 1].ToString();
            int when = FindTop(st, on + 1, "WHEN");
            string cond = "(" + Join(st.Skip(on + 1).Take(when - on - 1)) + ")";
            string targetRef = target + " AS " + alias;
            var deletes = new List<string>(); var updates = new List<string>(); var inserts = new List<string>();
            while (when > 0)
            {
                int next = FindTop(st, when + 1, "WHEN"), end = next < 0 ? st.Count : next;
                int then = FindTop(st, when + 1, "THEN");
                bool matched = !st[when + 1].Is("NOT");
                bool bySource = !matched && st[when + 3].Is("BY") && st[when + 4].Is("SOURCE");
                int extraAt = when + (matched ? 2 : st[when + 3].Is("BY") ? 5 : 3);
                string extra = then > extraAt ? " AND (" + Join(st.Skip(extraAt + 1).Take(then - extraAt - 1)) + ")" : "";
                var action = st.Skip(then + 1).Take(end - then - 1).ToList();
                string exists = "EXISTS (SELECT 1 FROM " + (matched || bySource ? source : targetRef) + " WHERE " + cond + ")";
                if (action[0].Is("DELETE"))
                    deletes.Add("DELETE FROM " + targetRef + " WHERE " + (matched ? "" : "NOT ") + exists + extra);
                else if (action[0].Is("UPDATE"))
                {
                    for (int k = 2; k + 3 < action.Count; k++)
                        if ((action[k - 1].Is("SET") || action[k - 1].K == K.Comma) && action[k].IsName && action[k + 1].K == K.Dot && action[k + 3].IsOp("=")) action.RemoveRange(k, 2);
                    updates.Add("UPDATE " + targetRef + " " + Join(action.Skip(1)) + (matched ? " FROM " + source + " WHERE " + cond : " WHERE NOT " + exists) + extra);
                }
                else
                {
                    // INSERT (cols) VALUES (vals) -> INSERT INTO target (cols) SELECT vals FROM source WHERE NOT EXISTS (...)
                    int values = FindTop(action, 1, "VALUES");
                    int lp = values + 1, rp = Match(action, lp);
                    inserts.Add("INSERT INTO " + target + " " + Join(action.Skip(1).Take(values - 1)) + " SELECT " + Join(action.Skip(lp + 1).Take(rp - lp - 1))
                        + " FROM " + source + " WHERE NOT " + exists + extra);
                }
                when = next;
            }
            // The WHEN clauses run as separate statements, deletes, then updates, then inserts, so
            // each later one sees rows the earlier ones changed, unlike SQL Server's single MERGE;
            // nor is SQL Server's error 8672 raised when one target row matches several source
            // rows.
            return deletes.Concat(updates).Concat(inserts).Select(Tokenize).ToList();
        }

        /// <summary>INSERT/UPDATE/DELETE ... OUTPUT inserted.x ... -> ... RETURNING x.</summary>
        public static List<Tok> FixOutput(List<Tok> st)
        {
            int at = FindTop(st, 1, "OUTPUT");
            if (at < 0) return st;
            int stop = st[0].Is("INSERT") ? FindTop(st, at + 1, "VALUES", "SELECT", "DEFAULT") : FindTop(st, at + 1, "FROM", "WHERE");
            if (stop < 0) stop = st.Count;
            var ret = new List<Tok>();
            for (int i = at + 1; i < stop; i++)
            {
                // The prefix is simply removed, so deleted.x in an UPDATE returns the new value
                // through RETURNING, while SQL Server gives the old one.
                if (st[i].IsAny("INSERTED", "DELETED") && i + 1 < stop && st[i + 1].K == K.Dot) { i++; continue; }
                ret.Add(st[i]);
            }
            var o = st.Take(at).Concat(st.Skip(stop)).ToList();
            o.Add(W("RETURNING"));
            o.AddRange(ret);
            return o;
        }
    }

    sealed class TsqlException : Exception
    {
        public readonly int Number;
        public TsqlException(int number, string message) : base(message) { Number = number; }
    }
}
