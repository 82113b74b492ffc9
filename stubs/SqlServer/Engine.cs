// Stand-in for SQL Server, written for this project: runs the statements of a batch on one SQLite connection
// (transactions, SET options, local and table variables, SELECT ... INTO, DDL) and writes their results as TDS tokens.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text.RegularExpressions;
using System.Threading;
using Microsoft.Data.Sqlite;
using SQLitePCL;

namespace SqlServerStandIn
{
    sealed partial class Engine
    {
        static long lastTransactionId;
        readonly SqliteConnection connection;
        readonly sqlite3 db;
        int tranCount;
        long tranId;
        bool fmtOnly;
        readonly HashSet<string> savepoints = new HashSet<string>(StringComparer.OrdinalIgnoreCase);
        Dictionary<string, object> vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
        readonly Dictionary<string, string> varTypes = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
        readonly HashSet<string> tableVars = new HashSet<string>(StringComparer.OrdinalIgnoreCase);

        sealed class Result { public string[] Names, Decls; public List<object[]> Rows = new List<object[]>(); public long Changes; }

        /// <summary>Asked while a statement runs; true stops it (the client sent an attention).</summary>
        public Func<bool> Cancelled = () => false;
        sealed class AttentionException : Exception { }

        public Engine(string file)
        {
            connection = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = file, Mode = SqliteOpenMode.ReadWriteCreate, Pooling = false }.ToString());
            connection.Open();
            db = connection.Handle;
            // A locked database fails after five seconds here, and the error becomes 1222 in
            // SqliteError. SQL Server by default waits on a lock without limit (LOCK_TIMEOUT -1).
            Exec("PRAGMA busy_timeout=5000");
            Functions.Register(connection, () => tranCount);
            raw.sqlite3_progress_handler(db, 20000, _ => Cancelled() ? 1 : 0, null);
        }

        public void Close() => connection.Dispose();

        public void Exec(string sql) => Run(sql, false);

        /// <summary>Runs a batch; returns false if a statement failed (its ERROR token is in w).</summary>
        public bool RunBatch(string text, Dictionary<string, object> prms, TokenWriter w, bool inProc = false)
        {
            w ??= new TokenWriter();
            vars = new Dictionary<string, object>(prms ?? new Dictionary<string, object>(), StringComparer.OrdinalIgnoreCase);
            varTypes.Clear();
            int done = inProc ? 0xFF : 0xFD;
            try
            {
                var tokens = SqlRewrite.StripDbo(SqlRewrite.Tokenize(text));
                if (IsRoutineDefinition(tokens))
                {
                    // CREATE FUNCTION / CREATE PROCEDURE: the whole batch is the definition.
                    bool defined = false;
                    try { Define(text, tokens); defined = true; }
                    catch (Exception e)
                    {
                        var te = e as TsqlException ?? new TsqlException(50000, e.Message);
                        w.Error(te.Number, te.Message);
                    }
                    w.Done(done, defined ? 0 : TokenWriter.DoneError, 0, 0);
                    return defined;
                }
                var statements = Blocks(SqlRewrite.Split(tokens)).Select(st => ExpandFunctions(st)).ToList();
                bool One(Action run)
                {
                    try { run(); return true; }
                    catch (AttentionException)
                    {
                        if (tranCount > 0 && raw.sqlite3_get_autocommit(db) != 0) EndTransaction(w, 10);
                        return false;
                    }
                    catch (Exception e)
                    {
                        var te = e as TsqlException ?? new TsqlException(e is FormatException || e is InvalidCastException ? 245 : 50000, e.Message);
                        if (!(e is TsqlException)) Console.Error.WriteLine("statement failed: " + e);
                        w.Error(te.Number, te.Message);
                        if (tranCount > 0 && raw.sqlite3_get_autocommit(db) != 0) EndTransaction(w, 10);
                        w.Done(done, TokenWriter.DoneError | (inProc ? TokenWriter.DoneMore : 0), 0, 0);
                        // The batch stops at the first failed statement here. SQL Server goes on
                        // with the next statement after most errors, such as a constraint
                        // violation.
                        return false;
                    }
                }
                if (statements.Any(IsFlow))
                {
                    // IF ... [ELSE ...] and BEGIN ... END blocks: the statements run one by one, then a final DONE.
                    bool Unit(ref int i, bool run)
                    {
                        var st = statements[i++];
                        if (st[0].Is("IF"))
                        {
                            bool cond = false;
                            var e = new List<Tok> { new Tok(K.Word, "CASE"), new Tok(K.Word, "WHEN") };
                            e.AddRange(st.Skip(1));
                            e.AddRange(new[] { new Tok(K.Word, "THEN"), new Tok(K.Num, "1"), new Tok(K.Word, "ELSE"), new Tok(K.Num, "0"), new Tok(K.Word, "END") });
                            if (run && !One(() => cond = Convert.ToInt64(Eval(e)) == 1)) return false;
                            if (i < statements.Count && !Unit(ref i, run && cond)) return false;
                            if (i < statements.Count && statements[i].Count == 1 && statements[i][0].Is("ELSE")) { i++; return Unit(ref i, run && !cond); }
                            return true;
                        }
                        if (IsFlow(st))
                        {
                            while (i < statements.Count && !(statements[i].Count == 1 && statements[i][0].Is("END")))
                                if (!Unit(ref i, run)) return false;
                            i++;
                            return true;
                        }
                        return !run || One(() => Statement(st, w, done, TokenWriter.DoneMore));
                    }
                    for (int i = 0; i < statements.Count;) if (!Unit(ref i, true)) return false;
                    if (!inProc) w.Done(done, 0, 0, 0);
                    return true;
                }
                for (int i = 0; i < statements.Count; i++)
                {
                    int more = inProc || i < statements.Count - 1 ? TokenWriter.DoneMore : 0;
                    if (!One(() => Statement(statements[i], w, done, more))) return false;
                }
                if (statements.Count == 0 && !inProc) w.Done(done, 0, 0, 0);
                return true;
            }
            finally
            {
                foreach (var t in tableVars) Run("DROP TABLE IF EXISTS temp.\"" + t + "\"", false);
                tableVars.Clear();
            }
        }

        static bool IsFlow(List<Tok> st) =>
            st[0].Is("IF") || st[0].Is("BEGIN") && (st.Count == 1 || !st[1].IsAny("TRAN", "TRANSACTION", "DISTRIBUTED"));

        /// <summary>Puts the END of a BEGIN ... END block and the ELSE of an IF, left at the end of a statement, into statements of their own.</summary>
        static List<List<Tok>> Blocks(List<List<Tok>> statements)
        {
            var result = new List<List<Tok>>();
            foreach (var s in statements)
            {
                var st = s;
                var tail = new List<List<Tok>>();
                while (st.Count > 1 && (st[st.Count - 1].Is("ELSE")
                    || st[st.Count - 1].Is("END") && st.Count(x => x.Is("END")) > st.Count(x => x.IsAny("CASE", "BEGIN"))))
                {
                    tail.Insert(0, new List<Tok> { st[st.Count - 1] });
                    st = st.Take(st.Count - 1).ToList();
                }
                result.Add(st);
                result.AddRange(tail);
            }
            return result;
        }

        void Statement(List<Tok> st, TokenWriter w, int done, int more)
        {
            string first = st[0].K == K.Word ? st[0].U : "";
            string second = st.Count > 1 ? st[1].U : "";
            switch (first)
            {
                case "BEGIN":
                    if (second != "TRAN" && second != "TRANSACTION" && second != "DISTRIBUTED") throw Unsupported("BEGIN ... END blocks");
                    Begin(w);
                    break;
                case "COMMIT": Commit(w, all: false); break;
                case "ROLLBACK": Rollback(st.Count > 2 ? st[2].T : "", w); break;
                case "SAVE": Save(st[st.Count - 1].T, w); break;
                case "SET": Set(st); break;
                // PRINT sends no INFO token and USE switches no database here. SQL Server sends
                // the message text for PRINT and an ENVCHANGE token for USE.
                case "USE": case "PRINT": break;
                case "DECLARE": Declare(st); break;
                case "TRUNCATE": Exec("DELETE FROM " + st[st.Count - 1]); break;
                case "CREATE":
                    if (fmtOnly) break;
                    if (second == "TABLE") foreach (var sql in SqlRewrite.CreateTable(st[2], st, 3)) Exec(sql);
                    else if (SqlRewrite.FindTop(st, 1, "INDEX") > 0) Exec(SqlRewrite.CreateIndex(st));
                    else if (second == "VIEW") Exec(SqlRewrite.Translate(st, tableVars));
                    else throw Unsupported("CREATE " + second);
                    break;
                case "ALTER": if (!fmtOnly) AlterTable(st); break;
                case "DROP":
                    if (fmtOnly) break;
                    if (second == "INDEX")
                    {
                        // DROP INDEX name ON table | DROP INDEX table.name
                        string index = st.Count > 4 && st[3].Is("ON") ? st[4].T + "__" + st[2].T : st.Count > 4 ? st[2].T + "__" + st[4].T : st[2].T;
                        Exec("DROP INDEX IF EXISTS \"" + index + "\"");
                    }
                    else Exec(SqlRewrite.Translate(st, tableVars));
                    break;
                case "SELECT":
                    if (st.Count > 2 && st[1].K == K.Param && st[2].IsOp("=")) { AssignSelect(st, w, done, more); return; }
                    int into = SqlRewrite.FindTop(st, 1, "INTO");
                    int from = SqlRewrite.FindTop(st, 1, "FROM");
                    if (into > 0 && (from < 0 || into < from)) { SelectInto(st, into, w, done, more); return; }
                    Query(st, w, done, more, TokenWriter.CmdSelect);
                    return;
                case "INSERT":
                    st = SqlRewrite.FixOutput(st);
                    if (!st[1].Is("INTO")) st.Insert(1, new Tok(K.Word, "INTO"));
                    Query(st, w, done, more, TokenWriter.CmdInsert);
                    return;
                case "UPDATE": Query(SqlRewrite.FixUpdate(SqlRewrite.FixOutput(st)), w, done, more, TokenWriter.CmdUpdate); return;
                case "DELETE": Query(SqlRewrite.FixDelete(SqlRewrite.FixOutput(st)), w, done, more, TokenWriter.CmdDelete); return;
                case "WITH":
                    {
                        var main = st[SqlRewrite.FindTop(st, 1, "SELECT", "INSERT", "UPDATE", "DELETE")].U;
                        Query(st, w, done, more, main == "INSERT" ? TokenWriter.CmdInsert : main == "UPDATE" ? TokenWriter.CmdUpdate
                            : main == "DELETE" ? TokenWriter.CmdDelete : TokenWriter.CmdSelect);
                        return;
                    }
                case "MERGE":
                    {
                        long changes = 0;
                        if (!fmtOnly) foreach (var part in SqlRewrite.Merge(st)) changes += Run(SqlRewrite.Translate(part, tableVars), true).Changes;
                        w.Done(done, more | TokenWriter.DoneCount, 0, changes);
                        return;
                    }
                case "EXEC": case "EXECUTE":
                    if (st.Count > 1 && HasProcedure(st[1].T)) { Exec(st, w, done, more); return; }
                    if (st.Count > 1 && st[1].IsName) throw new TsqlException(2812, "Could not find stored procedure '" + st[1].T + "'.");
                    throw Unsupported(first);
                // WHILE and RETURN give error 102 here, whereas SQL Server runs them.
                case "IF": case "WHILE": case "RETURN":
                    throw Unsupported(first);
                default:
                    Query(st, w, done, more, 0);
                    return;
            }
            w.Done(done, more, 0, 0);
        }

        /// <summary>EXEC[UTE] proc [@p =] value, ...: runs a procedure of tsql_routines with the arguments' values, then the batch goes on.</summary>
        void Exec(List<Tok> st, TokenWriter w, int done, int more)
        {
            var args = new List<KeyValuePair<string, object>>();
            if (st.Count > 2)
                foreach (var a in SqlRewrite.SplitCommas(st, 2, st.Count))
                {
                    var arg = a.Where(x => !x.IsAny("OUTPUT", "OUT")).ToList();
                    bool named = arg.Count > 2 && arg[0].K == K.Param && arg[1].IsOp("=");
                    args.Add(new KeyValuePair<string, object>(named ? arg[0].T : null, Eval(named ? arg.Skip(2) : arg)));
                }
            var outerVars = vars;
            var outerTypes = new Dictionary<string, string>(varTypes, StringComparer.OrdinalIgnoreCase);
            var outerTables = tableVars.ToList();
            tableVars.Clear();
            bool ok;
            try { ok = RunProcedure(st[1].T, args, w); }
            finally
            {
                vars = outerVars;
                varTypes.Clear();
                foreach (var kv in outerTypes) varTypes[kv.Key] = kv.Value;
                tableVars.Clear();
                foreach (var t in outerTables) tableVars.Add(t);
            }
            w.Done(done, more | (ok ? 0 : TokenWriter.DoneError), 0, 0);
        }

        static TsqlException Unsupported(string what) => new TsqlException(102, what + " is not supported by the SQL Server stand-in.");

        void Query(List<Tok> st, TokenWriter w, int done, int more, int curCmd)
        {
            bool dml = curCmd != TokenWriter.CmdSelect && curCmd != 0;
            if (fmtOnly && dml) { w.Done(done, more, 0, 0); return; }
            string sql = SqlRewrite.Translate(st, tableVars);
            var r = Run(sql, dml);
            if (r.Names != null) { NullCastTypes(r, sql); SendRows(r, w); }
            long count = dml ? r.Changes : r.Rows.Count;
            w.Done(done, more | (curCmd == 0 ? 0 : TokenWriter.DoneCount), curCmd, count);
        }

        /// <summary>
        /// A result column with no declared type that holds only NULLs takes the type of the CAST(NULL AS type) the select names
        /// it by, as in T-SQL (otherwise it would be typed from its values: int).
        /// </summary>
        static void NullCastTypes(Result r, string sql)
        {
            for (int i = 0; i < r.Names.Length; i++)
            {
                if (r.Decls[i] != null || r.Rows.Any(row => row[i] != null)) continue;
                var m = Regex.Match(sql, @"tsql_convert\s*\(\s*'([^']*)'\s*,\s*NULL\s*\)(?:\s*AS\s+\w+\s*\))?\s*AS\s+[""\[]?"
                                  + Regex.Escape(r.Names[i]) + @"[""\]]?(?!\w)", RegexOptions.IgnoreCase);
                if (m.Success) r.Decls[i] = m.Groups[1].Value;
            }
        }

        void SendRows(Result r, TokenWriter w)
        {
            var cols = new Col[r.Names.Length];
            for (int i = 0; i < cols.Length; i++) cols[i] = Values.Describe(r.Decls[i], r.Rows.Select(row => row[i]).ToList());
            var t = new TokenWriter();
            t.U8(0x81); t.U16(cols.Length);
            for (int i = 0; i < cols.Length; i++) cols[i].WriteMeta(t, r.Names[i]);
            foreach (var row in r.Rows)
            {
                t.U8(0xD1);
                for (int i = 0; i < cols.Length; i++) cols[i].WriteValue(t, row[i]);
            }
            w.Bytes(t.ToArray());
        }

        /// <summary>Prepares, binds and steps one SQLite statement.</summary>
        Result Run(string sql, bool dml)
        {
            int rc = raw.sqlite3_prepare_v2(db, sql, out sqlite3_stmt stmt, out string _);
            if (rc != raw.SQLITE_OK) throw SqliteError(rc, sql);
            using (stmt)
            {
                var r = new Result();
                for (int i = 1, n = raw.sqlite3_bind_parameter_count(stmt); i <= n; i++)
                {
                    string name = raw.sqlite3_bind_parameter_name(stmt, i).utf8_to_string();
                    if (name == null) continue;
                    if (!vars.TryGetValue(name, out object v)) throw new TsqlException(137, "Must declare the scalar variable \"" + name + "\".");
                    switch (Values.Bindable(v))
                    {
                        case null: raw.sqlite3_bind_null(stmt, i); break;
                        case long l: raw.sqlite3_bind_int64(stmt, i, l); break;
                        case double d: raw.sqlite3_bind_double(stmt, i, d); break;
                        case byte[] b: raw.sqlite3_bind_blob(stmt, i, b); break;
                        case object o: raw.sqlite3_bind_text(stmt, i, Values.ToStr(o)); break;
                    }
                }
                int cols = raw.sqlite3_column_count(stmt);
                if (cols > 0)
                {
                    r.Names = new string[cols]; r.Decls = new string[cols];
                    for (int i = 0; i < cols; i++)
                    {
                        r.Names[i] = raw.sqlite3_column_name(stmt, i).utf8_to_string() ?? "";
                        r.Decls[i] = raw.sqlite3_column_decltype(stmt, i).utf8_to_string();
                    }
                    if (fmtOnly) return r;
                }
                while ((rc = raw.sqlite3_step(stmt)) == raw.SQLITE_ROW)
                {
                    if (cols == 0) continue;
                    var row = new object[cols];
                    for (int i = 0; i < cols; i++)
                    {
                        row[i] = raw.sqlite3_column_type(stmt, i) switch
                        {
                            raw.SQLITE_INTEGER => raw.sqlite3_column_int64(stmt, i),
                            raw.SQLITE_FLOAT => raw.sqlite3_column_double(stmt, i),
                            raw.SQLITE_TEXT => raw.sqlite3_column_text(stmt, i).utf8_to_string(),
                            raw.SQLITE_BLOB => raw.sqlite3_column_blob(stmt, i).ToArray(),
                            _ => null,
                        };
                    }
                    r.Rows.Add(row);
                }
                if (rc != raw.SQLITE_DONE) throw SqliteError(rc, sql);
                if (dml) r.Changes = raw.sqlite3_changes(db);
                return r;
            }
        }

        Exception SqliteError(int rc, string sql)
        {
            if (rc == 9 && Cancelled()) return new AttentionException();
            string msg = raw.sqlite3_errmsg(db).utf8_to_string();
            int ext = raw.sqlite3_extended_errcode(db);
            int number = ext switch
            {
                1555 or 2067 => 2627,   // primary key / unique
                1299 => 515,            // not null
                787 or 275 => 547,      // foreign key / check
                _ => (rc & 0xFF) == 5 || (rc & 0xFF) == 6 ? 1222
                    : msg.StartsWith("no such table") ? 208 : msg.StartsWith("no such column") ? 207 : msg.Contains("syntax error") ? 102 : 50000,
            };
            return new TsqlException(number, msg + " [SQLite: " + sql + "]");
        }

        // ------------------------------------------------------------ statements with their own handling

        void SelectInto(List<Tok> st, int into, TokenWriter w, int done, int more)
        {
            var target = st[into + 1];
            var rest = st.Take(into).Concat(st.Skip(into + 2)).ToList();
            string select = SqlRewrite.Translate(rest, tableVars);
            bool saved = fmtOnly;
            fmtOnly = true;
            var shape = Run(select, false);
            fmtOnly = saved;
            var items = SqlRewrite.SplitCommas(st, st[1].IsAny("DISTINCT", "ALL") ? 2 : 1, into);
            for (int i = 0; i < shape.Decls.Length && items.Count == shape.Decls.Length; i++) shape.Decls[i] ??= IntLiteralType(items[i]);
            var cols = shape.Names.Select((n, i) => "\"" + n.Replace("\"", "\"\"") + "\" " + (shape.Decls[i] ?? "")
                + (SqlRewrite.IsCharType(shape.Decls[i]) ? " COLLATE TSQL" : SqlRewrite.IsDateType(shape.Decls[i]) ? " COLLATE TSQL_DT" : ""));
            bool temp = target.T.StartsWith("#");
            Exec("CREATE " + (temp ? "TEMP " : "") + "TABLE " + target + " (" + string.Join(", ", cols) + ")");
            var r = Run("INSERT INTO " + target + " " + select, true);
            w.Done(done, more | TokenWriter.DoneCount, TokenWriter.CmdSelect, r.Changes);
        }

        /// <summary>
        /// "int" for a select item that is an integer literal (0 AS name, name = 0), which SQLite declares no type for: SQL Server
        /// gives the SELECT INTO column the literal's type, so a later '1' set into it is stored as 1.
        /// </summary>
        static string IntLiteralType(List<Tok> item)
        {
            var e = item.Count > 2 && item[0].IsName && item[1].IsOp("=") ? item.Skip(2).ToList() : item.TakeWhile(x => !x.Is("AS")).ToList();
            if (e.Count == 2 && e[1].IsName) e.RemoveAt(1);
            if (e.Count == 2 && (e[0].IsOp("-") || e[0].IsOp("+"))) e.RemoveAt(0);
            return e.Count == 1 && e[0].K == K.Num && int.TryParse(e[0].T, out _) ? "int" : null;
        }

        /// <summary>SELECT @a = expr, @b = expr [FROM ...]: the variables take the values of the last row.</summary>
        void AssignSelect(List<Tok> st, TokenWriter w, int done, int more)
        {
            int end = SqlRewrite.FindTop(st, 1, "FROM", "WHERE", "GROUP", "HAVING", "ORDER");
            if (end < 0) end = st.Count;
            var names = new List<string>();
            var q = new List<Tok> { st[0] };
            int depth = 0, start = 1;
            for (int i = 1; i <= end; i++)
            {
                if (i < end && st[i].K == K.LP) depth++;
                else if (i < end && st[i].K == K.RP) depth--;
                if (i < end && !(depth == 0 && st[i].K == K.Comma)) continue;
                if (!(st[start].K == K.Param && st[start + 1].IsOp("="))) throw Unsupported("Mixing assignments and columns in a SELECT");
                if (names.Count > 0) q.Add(new Tok(K.Comma, ","));
                names.Add(st[start].T);
                q.AddRange(st.Skip(start + 2).Take(i - start - 2));
                start = i + 1;
            }
            q.AddRange(st.Skip(end));
            var r = Run(SqlRewrite.Translate(q, tableVars), false);
            if (r.Rows.Count > 0)
                for (int i = 0; i < names.Count; i++) Assign(names[i], r.Rows[r.Rows.Count - 1][i]);
            w.Done(done, more | TokenWriter.DoneCount, TokenWriter.CmdSelect, r.Rows.Count);
        }

        void Assign(string name, object value)
        {
            if (!varTypes.TryGetValue(name, out string type) && !vars.ContainsKey(name))
                throw new TsqlException(137, "Must declare the scalar variable \"" + name + "\".");
            vars[name] = type == null ? value : Values.ConvertTo(type, value);
        }

        object Eval(IEnumerable<Tok> expr)
        {
            var q = new List<Tok> { new Tok(K.Word, "SELECT") };
            q.AddRange(expr);
            var r = Run(SqlRewrite.Translate(q, tableVars), false);
            return r.Rows.Count > 0 ? r.Rows[0][0] : null;
        }

        /// <summary>DECLARE @a type [= expr], ... and DECLARE @t TABLE (...).</summary>
        void Declare(List<Tok> st)
        {
            int depth = 0, start = 1;
            for (int i = 1; i <= st.Count; i++)
            {
                if (i < st.Count && st[i].K == K.LP) depth++;
                else if (i < st.Count && st[i].K == K.RP) depth--;
                if (i < st.Count && !(depth == 0 && st[i].K == K.Comma)) continue;
                var d = st.Skip(start).Take(i - start).Where(x => !x.Is("AS")).ToList();
                start = i + 1;
                string name = d[0].T;
                if (d[1].Is("TABLE"))
                {
                    Run("DROP TABLE IF EXISTS temp.\"" + name + "\"", false);
                    foreach (var sql in SqlRewrite.CreateTable(new Tok(K.Ident, name), d, 2)) Exec(sql);
                    tableVars.Add(name);
                    continue;
                }
                int eq = d.FindIndex(x => x.IsOp("="));
                string type = string.Concat(d.Skip(1).Take((eq < 0 ? d.Count : eq) - 1).Select(x => x.T));
                varTypes[name] = type;
                vars[name] = eq < 0 ? null : Values.ConvertTo(type, Eval(d.Skip(eq + 1)));
            }
        }

        void Set(List<Tok> st)
        {
            if (st[1].K == K.Param)
            {
                if (!(st.Count > 3 && st[2].IsOp("="))) throw Unsupported("This SET form");
                Assign(st[1].T, Eval(st.Skip(3)));
                return;
            }
            bool on = st.Count > 2 && st[st.Count - 1].Is("ON");
            if (st[1].Is("FMTONLY")) fmtOnly = on;
            // Other options (NOCOUNT: row counts are always sent, ANSI_*, ARITHABORT, TRANSACTION ISOLATION LEVEL, DATEFORMAT,
            // IDENTITY_INSERT, ...) are accepted and have no effect.
        }

        /// <summary>ALTER TABLE t ADD col type ... | ADD CONSTRAINT n PRIMARY KEY/UNIQUE (cols) -> unique index; other constraints are left out.</summary>
        void AlterTable(List<Tok> st)
        {
            var table = st[2];
            // ALTER TABLE forms other than ADD, such as ALTER COLUMN or DROP COLUMN, return with
            // no effect and no error here. SQL Server applies them.
            if (!st[3].Is("ADD")) return;
            if (st[4].Is("CONSTRAINT") || st[4].IsAny("PRIMARY", "UNIQUE", "FOREIGN", "CHECK"))
            {
                int kind = st.FindIndex(x => x.IsAny("PRIMARY", "UNIQUE"));
                // FOREIGN KEY and CHECK constraints added by ALTER TABLE are dropped without an
                // error here, so they are never enforced. SQL Server creates and checks them.
                if (kind < 0) return;
                int lp = st.FindIndex(kind, x => x.K == K.LP);
                string name = st[4].Is("CONSTRAINT") ? st[5].T : "pk";
                Exec("CREATE UNIQUE INDEX IF NOT EXISTS \"" + table.T + "__" + name + "\" ON " + table + " "
                    + SqlRewrite.Join(st.Skip(lp).Take(SqlRewrite.Match(st, lp) - lp + 1)));
                return;
            }
            // Each column in turn, through the CREATE TABLE rewrite of a one-column table definition.
            var defs = new List<Tok> { new Tok(K.LP, "(") };
            defs.AddRange(st.Skip(4));
            defs.Add(new Tok(K.RP, ")"));
            string create = SqlRewrite.CreateTable(table, defs, 0)[0];
            int open = create.IndexOf('(') + 1;
            string inner = create.Substring(open, create.LastIndexOf(')') - open);
            foreach (var col in SplitTop(inner)) Exec("ALTER TABLE " + table + " ADD COLUMN " + col);
        }

        static IEnumerable<string> SplitTop(string s)
        {
            int depth = 0, start = 0;
            bool quoted = false;
            for (int i = 0; i <= s.Length; i++)
            {
                if (i < s.Length)
                {
                    char c = s[i];
                    if (c == '\'') quoted = !quoted;
                    if (quoted) continue;
                    if (c == '(') depth++;
                    else if (c == ')') depth--;
                    if (!(c == ',' && depth == 0)) continue;
                }
                yield return s.Substring(start, i - start).Trim();
                start = i + 1;
            }
        }

        // ------------------------------------------------------------ transactions

        static byte[] Descriptor(long id) => BitConverter.GetBytes(id);

        public void Begin(TokenWriter w)
        {
            if (tranCount == 0)
            {
                Exec("BEGIN");
                tranId = Interlocked.Increment(ref lastTransactionId);
                w.EnvChange(8, Descriptor(tranId), new byte[0]);
            }
            tranCount++;
        }

        public void Commit(TokenWriter w, bool all)
        {
            if (tranCount == 0) throw new TsqlException(3902, "The COMMIT TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            tranCount = all ? 0 : tranCount - 1;
            if (tranCount == 0) { Exec("COMMIT"); EndTransaction(w, 9); }
        }

        public void Rollback(string name, TokenWriter w)
        {
            if (tranCount == 0) throw new TsqlException(3903, "The ROLLBACK TRANSACTION request has no corresponding BEGIN TRANSACTION.");
            // A name that is not a savepoint rolls back the whole transaction here. SQL Server
            // raises error 6401 unless the name is that of the outermost transaction.
            if (!string.IsNullOrEmpty(name) && savepoints.Contains(name)) { Exec("ROLLBACK TO \"" + name + "\""); return; }
            Exec("ROLLBACK");
            EndTransaction(w, 10);
        }

        public void Save(string name, TokenWriter w)
        {
            if (tranCount == 0) throw new TsqlException(628, "Cannot issue SAVE TRANSACTION when there is no active transaction.");
            Exec("SAVEPOINT \"" + name + "\"");
            savepoints.Add(name);
        }

        void EndTransaction(TokenWriter w, int envType)
        {
            tranCount = 0;
            savepoints.Clear();
            w?.EnvChange(envType, new byte[0], Descriptor(tranId));
        }

        /// <summary>Connection reset from the client's pool: roll back, drop temp tables, default options.</summary>
        public void Reset(bool keepTransaction)
        {
            if (!keepTransaction && tranCount > 0) { Exec("ROLLBACK"); EndTransaction(null, 10); }
            var temps = Run("SELECT name FROM sqlite_temp_master WHERE type = 'table'", false);
            foreach (var row in temps.Rows) Exec("DROP TABLE IF EXISTS temp.\"" + ((string)row[0]).Replace("\"", "\"\"") + "\"");
            fmtOnly = false;
        }
    }
}
