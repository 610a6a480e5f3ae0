// Stands in for SQL Server's T-SQL engine: runs the T-SQL the project sends (and EF4's SqlClient provider generates) on SQLite.
// A database NAME is the file NAME.db in the data folder; the other databases there are attached under their names, so
// NAME.dbo.object reaches them. Stored procedures are kept as T-SQL text in the table __procs and run statement by statement.
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Linq;
using System.Text;
using Mono.Data.Sqlite;

namespace SqlServer
{
    enum TokenKind { Word, Var, Name, Str, Num, Sym }

    class Tok
    {
        public TokenKind Kind;
        public string Text;
        public Tok(TokenKind kind, string text) { Kind = kind; Text = text; }
        public bool Is(string word) { return Kind == TokenKind.Word && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase); }
        public bool IsSym(string s) { return Kind == TokenKind.Sym && Text == s; }
        public bool IsName { get { return Kind == TokenKind.Word || Kind == TokenKind.Name; } }
        public bool IsDbo { get { return IsName && Text.Equals("dbo", StringComparison.OrdinalIgnoreCase); } }

        public override string ToString()
        {
            switch (Kind)
            {
                case TokenKind.Name: return "[" + Text.Replace("]", "]]") + "]";
                case TokenKind.Str: return "'" + Text.Replace("'", "''") + "'";
                case TokenKind.Var: return "@v_" + Text.ToLowerInvariant();
                default: return Text;
            }
        }
    }

    /// <summary>A result set: column names, declared types (SQLite's, empty for expressions) and rows.</summary>
    class ResultSet
    {
        public string[] Names, Types;
        public List<object[]> Rows = new List<object[]>();
    }

    /// <summary>What a statement gives back; the TDS side turns it into tokens.</summary>
    interface ISink
    {
        void Result(ResultSet result, bool inProc);
        void Count(int curCmd, long count, bool inProc);
        void ProcDone(int status);
    }

    class SqlError : Exception
    {
        public int Number;
        public SqlError(int number, string message) : base(message) { Number = number; }
    }

    static class TSql
    {
        /// <summary>
        /// Only these words start a new statement when there is no semicolon, so a DELETE, SET,
        /// DECLARE or IF that follows another statement is joined to it, where SQL Server parses
        /// each one separately.
        /// </summary>
        public static readonly HashSet<string> StatementStarts = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        { "select", "insert", "update", "exec", "create" };

        public static List<Tok> Lex(string s)
        {
            var toks = new List<Tok>();
            int i = 0;
            while (i < s.Length)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < s.Length && s[i + 1] == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
                if ((c == 'N' || c == 'n') && i + 1 < s.Length && s[i + 1] == '\'') { i++; c = '\''; }
                if (c == '\'' || c == '[')
                {
                    char close = c == '[' ? ']' : c;
                    var sb = new StringBuilder();
                    i++;
                    while (i < s.Length)
                    {
                        if (s[i] == close) { if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    toks.Add(new Tok(c == '\'' ? TokenKind.Str : TokenKind.Name, sb.ToString()));
                    continue;
                }
                if (char.IsDigit(c))
                {
                    int st = i;
                    while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    toks.Add(new Tok(TokenKind.Num, s.Substring(st, i - st)));
                    continue;
                }
                if (char.IsLetter(c) || c == '_' || c == '@')
                {
                    int st = i++;
                    while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '@')) i++;
                    string w = s.Substring(st, i - st);
                    toks.Add(c == '@' ? new Tok(TokenKind.Var, w.Substring(1)) : new Tok(TokenKind.Word, w));
                    continue;
                }
                string two = i + 1 < s.Length ? s.Substring(i, 2) : "";
                if (two == "<=" || two == ">=" || two == "<>" || two == "!=") { toks.Add(new Tok(TokenKind.Sym, two)); i += 2; continue; }
                toks.Add(new Tok(TokenKind.Sym, c.ToString()));
                i++;
            }
            return toks;
        }

        /// <summary>Splits a script into its GO batches.</summary>
        public static List<string> Batches(string script)
        {
            var batches = new List<string>();
            var sb = new StringBuilder();
            foreach (string line in script.Replace("\r\n", "\n").Split('\n'))
            {
                if (line.Trim().Equals("GO", StringComparison.OrdinalIgnoreCase)) { batches.Add(sb.ToString()); sb.Clear(); }
                else sb.Append(line).Append('\n');
            }
            batches.Add(sb.ToString());
            return batches.Where(b => b.Trim().Length > 0).ToList();
        }

        /// <summary>T-SQL of one statement to SQLite SQL; the variables it uses are added to vars.</summary>
        public static string Translate(List<Tok> t, string database, ISet<string> vars)
        {
            var o = new List<string>();
            var limits = new Stack<KeyValuePair<int, string>>();
            int depth = 0;
            for (int i = 0; i < t.Count; i++)
            {
                Tok k = t[i];
                Tok next = i + 1 < t.Count ? t[i + 1] : null, next2 = i + 2 < t.Count ? t[i + 2] : null;
                if (k.IsSym("(")) depth++;
                if (k.IsSym(")"))
                {
                    while (limits.Count > 0 && limits.Peek().Key == depth) o.Add("LIMIT " + limits.Pop().Value);
                    depth--;
                }
                // schema and database qualifiers: [db].[dbo].[x] -> [db].[x] (main for this database), dbo.x -> x
                if (k.IsName && next != null && next.IsSym(".") && next2 != null && next2.IsDbo && i + 3 < t.Count && t[i + 3].IsSym("."))
                {
                    o.Add(k.Text.Equals(database, StringComparison.OrdinalIgnoreCase) ? "main" : k.ToString());
                    o.Add(".");
                    i += 3;
                    continue;
                }
                if (k.IsDbo && next != null && next.IsSym(".")) { i++; continue; }
                // Only the parenthesized form of TOP is translated; TOP n without parentheses,
                // which is legal T-SQL, reaches SQLite unchanged.
                if (k.Is("top") && next.IsSym("(")) // TOP (n): LIMIT n at the end of its (sub)query
                {
                    int close = Close(t, i + 1);
                    limits.Push(new KeyValuePair<int, string>(depth, "(" + Translate(t.GetRange(i + 2, close - i - 2), database, vars) + ")"));
                    i = close;
                    continue;
                }
                if (k.Is("insert") && next != null && !next.Is("into")) { o.Add("insert into"); continue; }
                if (k.Kind == TokenKind.Var && k.Text.Equals("@rowcount", StringComparison.OrdinalIgnoreCase)) { vars.Add("__rowcount"); o.Add("@v___rowcount"); continue; }
                if (k.Kind == TokenKind.Var) { vars.Add(k.Text.ToLowerInvariant()); o.Add(k.ToString()); continue; }
                // last_insert_rowid() keeps the connection's last insert across batches, where
                // SCOPE_IDENTITY gives NULL in a scope that has inserted nothing.
                if (k.Is("scope_identity") && next != null && next.IsSym("(") && next2 != null && next2.IsSym(")")) { o.Add("last_insert_rowid()"); i += 2; continue; }
                o.Add(k.ToString());
            }
            while (limits.Count > 0) o.Add("LIMIT " + limits.Pop().Value);
            var sql = new StringBuilder();
            for (int i = 0; i < o.Count; i++)
            {
                bool tight = i == 0 || o[i] == "," || o[i] == ")" || o[i] == "." || o[i - 1] == "(" || o[i - 1] == "."
                    || (o[i] == "(" && char.IsLetterOrDigit(o[i - 1][o[i - 1].Length - 1]) && !TSql.StatementStarts.Contains(o[i - 1]));
                sql.Append(tight ? "" : " ").Append(o[i]);
            }
            return sql.ToString();
        }

        /// <summary>Declared types of expression columns, which SQLite does not report: `CAST(x AS type) AS alias`.</summary>
        public static Dictionary<string, string> TypeHints(List<Tok> t)
        {
            var hints = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            for (int i = 1; i + 1 < t.Count; i++)
            {
                if (!t[i].Is("as") || !t[i + 1].IsName || !t[i - 1].IsSym(")")) continue;
                int depth = 0, j = i - 1;
                for (; j >= 0; j--) { if (t[j].IsSym(")")) depth++; if (t[j].IsSym("(") && --depth == 0) break; }
                if (j < 1 || !t[j - 1].Is("cast")) continue;
                int at = i - 1;
                while (at > j && !t[at].Is("as")) at--;
                hints[t[i + 1].Text] = string.Join(" ", t.GetRange(at + 1, i - 1 - at - 1).Select(k => k.Text));
            }
            return hints;
        }

        /// <summary>Index of the parenthesis closing the one at open.</summary>
        public static int Close(List<Tok> t, int open)
        {
            int depth = 0;
            for (int i = open; i < t.Count; i++)
            {
                if (t[i].IsSym("(")) depth++;
                if (t[i].IsSym(")") && --depth == 0) return i;
            }
            throw new SqlError(102, "Incorrect syntax: missing ')'");
        }

        /// <summary>Splits tokens at commas outside parentheses.</summary>
        public static List<List<Tok>> SplitCommas(List<Tok> t)
        {
            var parts = new List<List<Tok>> { new List<Tok>() };
            int depth = 0;
            foreach (Tok k in t)
            {
                if (k.IsSym("(")) depth++;
                if (k.IsSym(")")) depth--;
                if (k.IsSym(",") && depth == 0) parts.Add(new List<Tok>());
                else parts[parts.Count - 1].Add(k);
            }
            return parts;
        }

        /// <summary>CREATE TABLE for SQLite: an IDENTITY column (with its PRIMARY KEY) becomes INTEGER PRIMARY KEY AUTOINCREMENT,
        /// text columns COLLATE NOCASE (SQL Server's default collation is case-insensitive).</summary>
        public static List<Tok> CreateTable(List<Tok> t)
        {
            int open = t.FindIndex(k => k.IsSym("(")), close = Close(t, open);
            var o = t.GetRange(0, open + 1);
            foreach (var item in SplitCommas(t.GetRange(open + 1, close - open - 1)))
            {
                bool constraint = item[0].Is("constraint") || item[0].Is("primary");
                if (!constraint)
                {
                    int typeEnd = item.Count > 2 && item[2].IsSym("(") ? Close(item, 2) + 1 : 2;
                    int id = item.FindIndex(k => k.Is("identity"));
                    if (id >= 0)
                    {
                        // IDENTITY's seed and increment are dropped because AUTOINCREMENT counts
                        // from 1 by 1, so IDENTITY(100, 10) gives 1, 2, 3 rather than 100, 110,
                        // 120.
                        item.RemoveRange(id, Close(item, id + 1) + 1 - id);
                        item.RemoveRange(item.FindIndex(k => k.Is("primary")), 2);
                        item.RemoveRange(1, typeEnd - 1);
                        item.InsertRange(1, Lex("INTEGER PRIMARY KEY AUTOINCREMENT"));
                    }
                    else if (item[1].Text.ToLowerInvariant().Contains("char")) item.InsertRange(typeEnd, Lex("COLLATE NOCASE"));
                }
                if (o.Count > open + 1) o.Add(new Tok(TokenKind.Sym, ","));
                o.AddRange(item);
            }
            o.Add(new Tok(TokenKind.Sym, ")"));
            return o;
        }
    }

    /// <summary>One client connection's (or one script's) database session: a SQLite connection with the other databases attached.</summary>
    class Session : IDisposable
    {
        public static string DataDir;
        public readonly string Database;
        public SqliteConnection Connection;
        public bool InTransaction;
        ISink sink;
        int procDepth;

        public static string FileOf(string database) { return Path.Combine(DataDir, database + ".db"); }

        /// <summary>The database of that name in the data folder, as it is spelt there; null if there is none.</summary>
        public static string Find(string database)
        {
            return Directory.GetFiles(DataDir, "*.db").Select(Path.GetFileNameWithoutExtension)
                .FirstOrDefault(n => n.Equals(database, StringComparison.OrdinalIgnoreCase));
        }

        public Session(string database)
        {
            Database = database;
            Connection = new SqliteConnection("Data Source=" + FileOf(database));
            Connection.Open();
            foreach (string other in Directory.GetFiles(DataDir, "*.db").Select(Path.GetFileNameWithoutExtension))
                if (other != database) Run("ATTACH DATABASE '" + FileOf(other).Replace("'", "''") + "' AS [" + other + "]");
            // A writer waits at most 10 seconds for SQLite's lock and then fails, where SQL Server
            // by default waits for a lock without limit.
            Run("PRAGMA busy_timeout = 10000");
            Run("CREATE TABLE IF NOT EXISTS main.__procs (name TEXT PRIMARY KEY COLLATE NOCASE, text TEXT)");
        }

        public void Dispose() { Connection.Dispose(); }

        void Run(string sql)
        {
            using (var cmd = new SqliteCommand(sql, Connection)) cmd.ExecuteNonQuery();
        }

        /// <summary>
        /// BEGIN IMMEDIATE takes the write lock of the whole database file, so only one connection
        /// at a time can hold a transaction, unlike SQL Server's row and page locks.
        /// </summary>
        public void Begin() { Run("BEGIN IMMEDIATE"); InTransaction = true; } // writers queue (busy_timeout) instead of failing
        public void Commit() { if (InTransaction) Run("COMMIT"); InTransaction = false; }
        public void Rollback() { if (InTransaction) Run("ROLLBACK"); InTransaction = false; }

        /// <summary>Runs a SQL batch (or, inProc, sp_executesql's statement) with the given variables.</summary>
        public void Batch(string text, Dictionary<string, object> vars, ISink sink, bool inProc)
        {
            this.sink = sink;
            var toks = TSql.Lex(text);
            if (toks.Count == 0) return;
            if (toks[0].Is("create") && toks.Count > 1 && toks[1].Is("procedure"))
            {
                string name = ObjectName(toks, 2, out _);
                // INSERT OR REPLACE lets CREATE PROCEDURE overwrite an existing procedure of the
                // same name, where SQL Server fails with error 2714 and requires ALTER PROCEDURE.
                using (var cmd = new SqliteCommand("INSERT OR REPLACE INTO main.__procs (name, text) VALUES (@n, @t)", Connection))
                {
                    cmd.Parameters.Add(new SqliteParameter("@n", name));
                    cmd.Parameters.Add(new SqliteParameter("@t", text));
                    cmd.ExecuteNonQuery();
                }
                return;
            }
            if (toks[0].Is("create") && toks.Count > 1 && toks[1].Is("view")) { Sql(toks, vars); return; }
            var statements = Parse(toks);
            // A batch may start with a procedure name and its arguments, without EXEC.
            if (!TSql.StatementStarts.Contains(statements[0][0].Text) && ProcText(ObjectName(statements[0], 0, out _)) != null)
                statements[0].Insert(0, new Tok(TokenKind.Word, "EXEC"));
            if (inProc) procDepth++;
            try { foreach (var s in statements) Execute(s, vars); }
            finally { if (inProc) procDepth--; }
        }

        /// <summary>A procedure's name without its database and schema.</summary>
        public static string ProcName(string name) { return ObjectName(TSql.Lex(name), 0, out _); }

        /// <summary>The name of the object whose (possibly qualified) name starts at index i; end is the index after it.</summary>
        static string ObjectName(List<Tok> t, int i, out int end)
        {
            string name = t[i].Text;
            while (i + 2 < t.Count && t[i + 1].IsSym(".") && t[i + 2].IsName) { i += 2; name = t[i].Text; }
            end = i + 1;
            return name;
        }

        /// <summary>The statements of a batch or procedure body; one ends where the next starts (no semicolons needed).</summary>
        static List<List<Tok>> Parse(List<Tok> t)
        {
            var list = new List<List<Tok>>();
            for (int pos = 0; pos < t.Count;)
            {
                if (t[pos].IsSym(";")) { pos++; continue; }
                var s = new List<Tok> { t[pos++] };
                int depth = 0, cases = 0;
                for (; pos < t.Count; pos++)
                {
                    Tok k = t[pos];
                    if (k.IsSym("(")) depth++;
                    else if (k.IsSym(")")) depth--;
                    else if (k.Is("case")) cases++;
                    else if (k.Is("end") && cases > 0) cases--;
                    else if (depth == 0 && cases == 0 && (k.IsSym(";") || (k.Kind == TokenKind.Word && TSql.StatementStarts.Contains(k.Text)))) break;
                    s.Add(k);
                }
                list.Add(s);
            }
            return list;
        }

        void Execute(List<Tok> t, Dictionary<string, object> vars)
        {
            if (t[0].Is("exec")) { Exec(t, vars); return; }
            if (t[0].Is("create") && t.Count > 1 && t[1].Is("table")) t = TSql.CreateTable(t);
            Sql(t, vars);
        }

        /// <summary>Runs one SQL statement on SQLite and hands its result set or row count to the sink.</summary>
        void Sql(List<Tok> t, Dictionary<string, object> vars)
        {
            var result = Query(t, vars, out long changes);
            if (result != null) { vars["__rowcount"] = (long)result.Rows.Count; sink.Result(result, procDepth > 0); return; }
            vars["__rowcount"] = changes;
            int curCmd = t[0].Is("insert") ? 0xC3 : t[0].Is("delete") ? 0xC4 : t[0].Is("update") ? 0xC5 : 0;
            if (curCmd != 0) sink.Count(curCmd, changes, procDepth > 0);
        }

        ResultSet Query(List<Tok> t, Dictionary<string, object> vars, out long changes)
        {
            var used = new HashSet<string>();
            string sql = TSql.Translate(t, Database, used);
            try
            {
                using (var cmd = new SqliteCommand(sql, Connection))
                {
                    foreach (string v in used)
                        cmd.Parameters.Add(new SqliteParameter("@v_" + v, vars.TryGetValue(v, out object value) && value != null ? value : DBNull.Value));
                    using (var r = cmd.ExecuteReader())
                    {
                        changes = r.RecordsAffected;
                        if (r.FieldCount == 0) return null;
                        var rs = new ResultSet { Names = new string[r.FieldCount], Types = new string[r.FieldCount] };
                        var hints = TSql.TypeHints(t);
                        for (int i = 0; i < r.FieldCount; i++)
                        {
                            rs.Names[i] = r.GetName(i);
                            rs.Types[i] = r.GetDataTypeName(i) ?? "";
                            if (rs.Types[i] == "" && hints.TryGetValue(rs.Names[i], out string hint)) rs.Types[i] = hint;
                        }
                        while (r.Read())
                        {
                            var row = new object[r.FieldCount];
                            for (int i = 0; i < row.Length; i++) row[i] = r.GetValue(i);
                            rs.Rows.Add(row);
                        }
                        return rs;
                    }
                }
            }
            catch (SqliteException e)
            {
                Console.Error.WriteLine("error: " + e.Message.Replace('\n', ' ') + "\n  in: " + sql);
                string message = e.Message.Substring(e.Message.IndexOf('\n') + 1).Replace('\n', ' ');
                // Every SQLite constraint failure (NOT NULL, foreign key, check or unique) becomes
                // 2627, where SQL Server reports separate numbers, such as 515 for a NULL and 547
                // for a foreign key or check conflict.
                throw new SqlError(e.ErrorCode == SQLiteErrorCode.Constraint ? 2627 : 50000, message);
            }
        }

        object Scalar(List<Tok> expr, Dictionary<string, object> vars)
        {
            var rs = Query(TSql.Lex("SELECT").Concat(expr).ToList(), vars, out _);
            return rs.Rows.Count > 0 ? rs.Rows[0][0] : DBNull.Value;
        }

        // ---- stored procedures ----

        string ProcText(string name)
        {
            using (var cmd = new SqliteCommand("SELECT text FROM main.__procs WHERE name = @n", Connection))
            {
                cmd.Parameters.Add(new SqliteParameter("@n", name));
                return cmd.ExecuteScalar() as string;
            }
        }

        /// <summary>EXEC proc [arg, ...] inside a batch: positional arguments.</summary>
        void Exec(List<Tok> t, Dictionary<string, object> vars)
        {
            string name = ObjectName(t, 1, out int end);
            var args = new List<KeyValuePair<string, object>>();
            if (end < t.Count)
                foreach (var a in TSql.SplitCommas(t.Skip(end).ToList())) args.Add(new KeyValuePair<string, object>(null, Scalar(a, vars)));
            Call(name, args, sink);
            sink.ProcDone(0);
        }

        /// <summary>Runs a stored procedure (CREATE PROCEDURE name @p type, ... AS statements) with positional (null key) or
        /// named arguments; an int parameter gets its value as a number.</summary>
        public void Call(string name, List<KeyValuePair<string, object>> args, ISink sink)
        {
            this.sink = sink;
            string text = ProcText(name);
            if (text == null) throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
            var t = TSql.Lex(text);
            ObjectName(t, 2, out int i);
            int asAt = t.FindIndex(i, k => k.Is("as"));
            var vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            int position = 0;
            foreach (var p in TSql.SplitCommas(t.GetRange(i, asAt - i)))
            {
                if (p.Count == 0) continue;
                int named = args.FindIndex(a => a.Key != null && a.Key.Equals(p[0].Text, StringComparison.OrdinalIgnoreCase));
                // A parameter with no argument gets NULL. A default in its declaration (@p int =
                // 5) is not used, and a missing argument raises no error, unlike SQL Server, which
                // uses the default or fails with error 201.
                object value = named >= 0 ? args[named].Value : position < args.Count && args[position].Key == null ? args[position].Value : DBNull.Value;
                position++;
                // Only int parameters are converted; a value for any other declared type, such as
                // varchar(10), is neither converted nor truncated.
                vars[p[0].Text.ToLowerInvariant()] = p[1].Is("int") && value != DBNull.Value ? Convert.ToInt64(value, CultureInfo.InvariantCulture) : value;
            }
            procDepth++;
            try { foreach (var s in Parse(t.Skip(asAt + 1).ToList())) Execute(s, vars); }
            finally { procDepth--; }
        }
    }
}
