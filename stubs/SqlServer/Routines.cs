// Stand-in for SQL Server, written for this project: user functions and stored procedures.
// CREATE FUNCTION name (@p type [= default], ...) RETURNS TABLE AS RETURN (SELECT ...) (inline table functions) and
// CREATE PROC[EDURE] name [@p type [= default] [OUTPUT], ...] AS body are kept in the table tsql_routines of the database.
// A call FROM name(args) becomes the function's SELECT as a subquery, its parameters replaced by the arguments; a procedure
// called by RPC runs its body as a batch with its parameters as variables.
using System;
using System.Collections.Generic;
using System.Linq;
using SQLitePCL;

namespace SqlServerStandIn
{
    sealed partial class Engine
    {
        sealed class Routine
        {
            public string Name;
            public bool IsFunction;
            public readonly List<KeyValuePair<string, List<Tok>>> Params = new List<KeyValuePair<string, List<Tok>>>();
            public List<Tok> Body;
        }

        Dictionary<string, Routine> routines;

        Dictionary<string, Routine> Routines
        {
            get
            {
                if (routines != null) return routines;
                routines = new Dictionary<string, Routine>(StringComparer.OrdinalIgnoreCase);
                if (Run("SELECT name FROM sqlite_master WHERE type = 'table' AND name = 'tsql_routines'", false).Rows.Count == 0) return routines;
                foreach (var row in Run("SELECT definition FROM tsql_routines", false).Rows)
                {
                    var r = Parse(SqlRewrite.StripDbo(SqlRewrite.Tokenize((string)row[0])));
                    routines[r.Name] = r;
                }
                return routines;
            }
        }

        static bool IsRoutineDefinition(List<Tok> t) => t.Count > 2 && t[0].Is("CREATE") && t[1].IsAny("FUNCTION", "PROC", "PROCEDURE");

        /// <summary>Keeps a CREATE FUNCTION / CREATE PROCEDURE batch (checked by parsing it) in tsql_routines.</summary>
        void Define(string text, List<Tok> t)
        {
            var r = Parse(t);
            if (fmtOnly) return;
            Exec("CREATE TABLE IF NOT EXISTS tsql_routines (name TEXT PRIMARY KEY COLLATE NOCASE, definition TEXT)");
            // INSERT OR REPLACE makes a CREATE of a name already kept overwrite its definition
            // here, while SQL Server fails with error 2714 when the object already exists.
            int rc = raw.sqlite3_prepare_v2(db, "INSERT OR REPLACE INTO tsql_routines (name, definition) VALUES (?, ?)", out sqlite3_stmt stmt, out string _);
            if (rc != raw.SQLITE_OK) throw SqliteError(rc, "INSERT INTO tsql_routines");
            using (stmt)
            {
                raw.sqlite3_bind_text(stmt, 1, r.Name);
                raw.sqlite3_bind_text(stmt, 2, text);
                if ((rc = raw.sqlite3_step(stmt)) != raw.SQLITE_DONE) throw SqliteError(rc, "INSERT INTO tsql_routines");
            }
            Routines[r.Name] = r;
        }

        static Routine Parse(List<Tok> t)
        {
            var r = new Routine { Name = t[2].T, IsFunction = t[1].Is("FUNCTION") };
            int i = 3, end;
            if (i < t.Count && t[i].K == K.LP) { end = SqlRewrite.Match(t, i); i++; }
            else end = SqlRewrite.FindTop(t, i, "AS");
            if (end < 0) throw new TsqlException(102, "Incorrect syntax in CREATE " + t[1].U + " " + r.Name + ".");
            if (end > i)
                foreach (var p in SqlRewrite.SplitCommas(t, i, end))
                {
                    int eq = p.FindIndex(x => x.IsOp("="));
                    var def = eq < 0 ? null : p.Skip(eq + 1).Where(x => !x.IsAny("OUTPUT", "OUT", "READONLY")).ToList();
                    r.Params.Add(new KeyValuePair<string, List<Tok>>(p[0].T, def));
                }
            int body = SqlRewrite.FindTop(t, t[end].K == K.RP ? end + 1 : end, "AS") + 1;
            if (body <= 0) throw new TsqlException(102, "Incorrect syntax in CREATE " + t[1].U + " " + r.Name + ": AS expected.");
            if (r.IsFunction)
            {
                // Inline table functions only: RETURNS TABLE AS RETURN [(] SELECT ... [)]
                if (!(body < t.Count && t[body].Is("RETURN"))) throw Unsupported("A function other than an inline table function (" + r.Name + ")");
                body++;
                if (t[body].K == K.LP && SqlRewrite.Match(t, body) == t.Count - 1) r.Body = t.Skip(body + 1).Take(t.Count - body - 2).ToList();
                else r.Body = t.Skip(body).ToList();
            }
            else r.Body = t.Skip(body).ToList();
            return r;
        }

        /// <summary>Replaces each call of an inline table function in t by its SELECT as an aliased subquery.</summary>
        List<Tok> ExpandFunctions(List<Tok> t, int level = 0)
        {
            if (Routines.Count == 0 || !t.Any(x => x.IsName && Routines.ContainsKey(x.T))) return t;
            // Stops past level 20 here, while SQL Server's limit for nested calls is 32.
            if (level > 20) throw new TsqlException(217, "Maximum function nesting level exceeded.");
            var o = new List<Tok>();
            for (int i = 0; i < t.Count; i++)
            {
                if (!(t[i].IsName && i + 1 < t.Count && t[i + 1].K == K.LP && (i == 0 || t[i - 1].K != K.Dot)
                    && Routines.TryGetValue(t[i].T, out var r) && r.IsFunction))
                {
                    o.Add(t[i]);
                    continue;
                }
                int close = SqlRewrite.Match(t, i + 1);
                var args = close > i + 2 ? SqlRewrite.SplitCommas(t, i + 2, close) : new List<List<Tok>>();
                if (args.Count > r.Params.Count) throw new TsqlException(8144, "Procedure or function " + r.Name + " has too many arguments specified.");
                var values = new Dictionary<string, List<Tok>>(StringComparer.OrdinalIgnoreCase);
                for (int p = 0; p < r.Params.Count; p++)
                {
                    var arg = p < args.Count && !(args[p].Count == 1 && args[p][0].Is("DEFAULT")) ? args[p] : r.Params[p].Value;
                    if (arg == null) throw new TsqlException(313, "An insufficient number of arguments were supplied for the procedure or function " + r.Name + ".");
                    values[r.Params[p].Key] = ExpandFunctions(arg, level + 1);
                }
                o.Add(new Tok(K.LP, "("));
                foreach (var x in ExpandFunctions(r.Body, level + 1))
                {
                    if (x.K == K.Param && values.TryGetValue(x.T, out var v))
                    {
                        o.Add(new Tok(K.LP, "("));
                        o.AddRange(v);
                        o.Add(new Tok(K.RP, ")"));
                    }
                    else o.Add(x);
                }
                o.Add(new Tok(K.RP, ")"));
                i = close;
                // FROM f(...) [AS] alias; without an alias the columns are read as f.x, so the function's name is the alias.
                var next = i + 1 < t.Count ? t[i + 1] : null;
                if (next == null || !(next.Is("AS") || next.K == K.Ident || next.K == K.Word && !AliasStoppers.Contains(next.T)))
                    o.Add(new Tok(K.Ident, r.Name));
            }
            return o;
        }

        static readonly HashSet<string> AliasStoppers = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "WHERE", "ON", "JOIN", "INNER", "LEFT", "RIGHT", "FULL", "OUTER", "CROSS", "ORDER", "GROUP", "HAVING", "UNION", "EXCEPT",
            "INTERSECT", "OPTION", "FOR", "WITH", "AND", "OR", "THEN", "ELSE", "END", "WHEN", "SELECT", "INSERT", "UPDATE", "DELETE",
            "SET", "DECLARE", "IF", "BEGIN", "COMMIT", "ROLLBACK", "RETURN", "EXEC", "EXECUTE", "PRINT", "DROP", "CREATE", "TRUNCATE",
        };

        public bool HasProcedure(string name) => Routines.TryGetValue(name, out var r) && !r.IsFunction;

        /// <summary>Runs a stored procedure called by RPC: named arguments by name, the others in order, defaults for the rest.</summary>
        public bool RunProcedure(string name, List<KeyValuePair<string, object>> args, TokenWriter w)
        {
            var r = Routines[name];
            var prms = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            for (int i = 0; i < args.Count; i++)
            {
                string key = string.IsNullOrEmpty(args[i].Key) ? (i < r.Params.Count ? r.Params[i].Key : null) : args[i].Key;
                if (key == null || !r.Params.Any(p => p.Key.Equals(key, StringComparison.OrdinalIgnoreCase)))
                {
                    // A named argument that matches no parameter also gets error 8144 here, while
                    // SQL Server reports 8145, that the name is not a parameter for the procedure.
                    w.Error(8144, "Procedure or function " + r.Name + " has too many arguments specified.");
                    w.Done(0xFF, TokenWriter.DoneError | TokenWriter.DoneMore, 0, 0);
                    return false;
                }
                prms[key] = args[i].Value;
            }
            foreach (var p in r.Params.Where(p => !prms.ContainsKey(p.Key)))
            {
                if (p.Value == null)
                {
                    w.Error(201, "Procedure or function '" + r.Name + "' expects parameter '" + p.Key + "', which was not supplied.");
                    w.Done(0xFF, TokenWriter.DoneError | TokenWriter.DoneMore, 0, 0);
                    return false;
                }
                prms[p.Key] = Eval(p.Value);
            }
            return RunBatch(SqlRewrite.Join(r.Body), prms, w, inProc: true);
        }
    }
}
