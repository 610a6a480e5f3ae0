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
    enum K { Word, Var, Name, Str, Num, Sym }

    class Tok
    {
        public K Kind;
        public string Text;
        public Tok(K kind, string text) { Kind = kind; Text = text; }
        public bool Is(string word) { return Kind == K.Word && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase); }
        public bool IsSym(string s) { return Kind == K.Sym && Text == s; }
        public bool IsName { get { return Kind == K.Word || Kind == K.Name; } }

        public override string ToString()
        {
            switch (Kind)
            {
                case K.Name: return "[" + Text.Replace("]", "]]") + "]";
                case K.Str: return "'" + Text.Replace("'", "''") + "'";
                case K.Var: return "@v_" + Text.ToLowerInvariant();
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

    class ReturnSignal : Exception { }

    static class TSql
    {
        public static readonly HashSet<string> StatementStarts = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        { "select", "insert", "update", "delete", "set", "declare", "if", "begin", "end", "else", "return", "exec", "execute", "print", "create", "drop", "alter", "use", "truncate", "while", "with" };

        public static List<Tok> Lex(string s)
        {
            var toks = new List<Tok>();
            int i = 0;
            while (i < s.Length)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < s.Length && s[i + 1] == '-') { while (i < s.Length && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < s.Length && s[i + 1] == '*') { int e = s.IndexOf("*/", i + 2); i = e < 0 ? s.Length : e + 2; continue; }
                if ((c == 'N' || c == 'n') && i + 1 < s.Length && s[i + 1] == '\'') { i++; c = '\''; }
                if (c == '\'' || c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : c;
                    var sb = new StringBuilder();
                    i++;
                    while (i < s.Length)
                    {
                        if (s[i] == close) { if (i + 1 < s.Length && s[i + 1] == close) { sb.Append(close); i += 2; continue; } i++; break; }
                        sb.Append(s[i++]);
                    }
                    toks.Add(new Tok(c == '\'' ? K.Str : K.Name, sb.ToString()));
                    continue;
                }
                if (char.IsDigit(c) || (c == '.' && i + 1 < s.Length && char.IsDigit(s[i + 1])))
                {
                    int st = i;
                    if (c == '0' && i + 1 < s.Length && (s[i + 1] == 'x' || s[i + 1] == 'X')) { i += 2; while (i < s.Length && Uri.IsHexDigit(s[i])) i++; }
                    else
                    {
                        while (i < s.Length && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                        if (i < s.Length && (s[i] == 'e' || s[i] == 'E')) { i++; if (i < s.Length && (s[i] == '+' || s[i] == '-')) i++; while (i < s.Length && char.IsDigit(s[i])) i++; }
                    }
                    toks.Add(new Tok(K.Num, s.Substring(st, i - st)));
                    continue;
                }
                if (char.IsLetter(c) || c == '_' || c == '#' || c == '@')
                {
                    int st = i++;
                    while (i < s.Length && (char.IsLetterOrDigit(s[i]) || s[i] == '_' || s[i] == '@' || s[i] == '#' || s[i] == '$')) i++;
                    string w = s.Substring(st, i - st);
                    toks.Add(c == '@' ? new Tok(K.Var, w.Substring(1)) : new Tok(K.Word, w));
                    continue;
                }
                string two = i + 1 < s.Length ? s.Substring(i, 2) : "";
                if (two == "<=" || two == ">=" || two == "<>" || two == "!=" || two == "||" || two == "!<" || two == "!>") { toks.Add(new Tok(K.Sym, two)); i += 2; continue; }
                toks.Add(new Tok(K.Sym, c.ToString()));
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

        static bool IsTextType(string type)
        {
            type = type.ToLowerInvariant();
            return type.Contains("char") || type.Contains("text") || type == "sysname" || type == "uniqueidentifier" || type == "xml";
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
                // schema and database qualifiers: [db].[dbo].[x] -> [db].[x] (main for this database), dbo.x -> x, db..x -> db.x
                if (k.IsName && next != null && next.IsSym(".") && next2 != null && (next2.IsSym(".") || (next2.IsName && next2.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase)) && i + 3 < t.Count && t[i + 3].IsSym(".")))
                {
                    o.Add(k.Text.Equals(database, StringComparison.OrdinalIgnoreCase) ? "main" : k.ToString());
                    o.Add(".");
                    i += next2.IsSym(".") ? 2 : 3;
                    continue;
                }
                if (k.IsName && k.Text.Equals("dbo", StringComparison.OrdinalIgnoreCase) && next != null && next.IsSym(".")) { i++; continue; }
                if (k.Is("top") && i > 0 && (t[i - 1].Is("select") || t[i - 1].Is("distinct") || t[i - 1].Is("all")))
                {
                    string n;
                    if (next.IsSym("(")) { int close = Close(t, i + 1); n = "(" + Translate(t.GetRange(i + 2, close - i - 2), database, vars) + ")"; i = close; }
                    else { n = next.ToString(); i++; }
                    if (i + 1 < t.Count && t[i + 1].Is("percent")) i++;
                    else limits.Push(new KeyValuePair<int, string>(depth, n));
                    continue;
                }
                if (k.Is("insert") && next != null && !next.Is("into")) { o.Add("insert into"); continue; }
                if (k.Is("delete") && next != null && !next.Is("from")) { o.Add("delete from"); continue; }
                if (k.Kind == K.Var && k.Text.StartsWith("@"))
                {
                    string g = k.Text.Substring(1).ToLowerInvariant();
                    if (g == "rowcount") { vars.Add("__rowcount"); o.Add("@v___rowcount"); }
                    else if (g == "identity") o.Add("last_insert_rowid()");
                    else o.Add(g == "error" || g == "trancount" ? "0" : "NULL");
                    continue;
                }
                if (k.Kind == K.Var) { vars.Add(k.Text.ToLowerInvariant()); o.Add(k.ToString()); continue; }
                if (k.IsName && next != null && next.IsSym("("))
                {
                    string f = k.Text.ToLowerInvariant();
                    if (next2 != null && next2.Is("max") && i + 3 < t.Count && t[i + 3].IsSym(")") && (f == "nvarchar" || f == "varchar" || f == "varbinary")) { o.Add(k.Text); i += 3; continue; }
                    if (next2 != null && next2.IsSym(")") && (f == "scope_identity" || f == "getdate" || f == "getutcdate" || f == "sysdatetime"))
                    {
                        o.Add(f == "scope_identity" ? "last_insert_rowid()" : f == "getutcdate" ? "datetime('now')" : "datetime('now','localtime')");
                        i += 2;
                        continue;
                    }
                    if (k.Kind == K.Name) { o.Add(k.ToString()); continue; }
                    if (f == "isnull") { o.Add("ifnull"); continue; }
                    if (f == "len") { o.Add("length"); continue; }
                }
                if (k.Is("with") && next != null && next.IsSym("(") && next2 != null && next2.Is("nolock")) { i = Close(t, i + 1); continue; }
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

        /// <summary>Declared types of expression columns, which SQLite does not report: `CAST(x AS type) AS alias`, and
        /// `CASE ... THEN CAST(x AS type) ... END AS alias` (EF's booleans); keyed by alias, which outer queries keep.</summary>
        public static Dictionary<string, string> TypeHints(List<Tok> t)
        {
            var hints = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
            for (int i = 1; i + 1 < t.Count; i++)
            {
                if (!t[i].Is("as") || !t[i + 1].IsName) continue;
                int cast = -1;
                if (t[i - 1].IsSym(")"))
                {
                    int depth = 0, j = i - 1;
                    for (; j >= 0; j--) { if (t[j].IsSym(")")) depth++; if (t[j].IsSym("(") && --depth == 0) break; }
                    if (j > 0 && t[j - 1].Is("cast")) cast = j - 1;
                }
                else if (t[i - 1].Is("end"))
                {
                    int depth = 0, j = i - 1;
                    for (; j >= 0; j--) { if (t[j].Is("end")) depth++; if (t[j].Is("case") && --depth == 0) break; }
                    for (j = Math.Max(j, 1); j < i && cast < 0; j++) if (t[j].Is("cast") && (t[j - 1].Is("then") || t[j - 1].Is("else"))) cast = j;
                }
                if (cast < 0) continue;
                int close = Close(t, cast + 1), at = close;
                while (at > cast && !t[at].Is("as")) at--;
                hints[t[i + 1].Text] = string.Join(" ", t.GetRange(at + 1, close - at - 1).Select(k => k.Text));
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

        /// <summary>CREATE TABLE for SQLite: IDENTITY columns become INTEGER PRIMARY KEY AUTOINCREMENT, text columns COLLATE NOCASE
        /// (SQL Server's default collation is case-insensitive), storage clauses go.</summary>
        public static List<Tok> CreateTable(List<Tok> t)
        {
            int open = t.FindIndex(k => k.IsSym("(")), close = Close(t, open);
            var items = SplitCommas(t.GetRange(open + 1, close - open - 1));
            string identity = null;
            var o = t.GetRange(0, open + 1);
            var keep = new List<List<Tok>>();
            foreach (var item in items)
            {
                item.RemoveAll(k => k.Is("clustered") || k.Is("nonclustered"));
                int with = item.FindIndex(k => k.Is("with"));
                if (with >= 0 && with + 1 < item.Count && item[with + 1].IsSym("(")) item.RemoveRange(with, Close(item, with + 1) - with + 1);
                int on = item.FindIndex(k => k.Is("on"));
                if (on >= 0 && !item.Any(k => k.Is("references"))) item.RemoveRange(on, item.Count - on);
                bool constraint = item[0].Is("constraint") || item[0].Is("primary") || item[0].Is("unique") || item[0].Is("foreign") || item[0].Is("check");
                if (!constraint)
                {
                    if (item.Count > 1) item[1] = new Tok(K.Word, item[1].Text); // [int] -> int: SQLite reports the type as written
                    int typeEnd = 2;
                    if (item.Count > 2 && item[2].IsSym("(")) typeEnd = Close(item, 2) + 1;
                    int id = item.FindIndex(k => k.Is("identity"));
                    if (id >= 0)
                    {
                        int idEnd = id + 1 < item.Count && item[id + 1].IsSym("(") ? Close(item, id + 1) + 1 : id + 1;
                        item.RemoveRange(id, idEnd - id);
                        int pk = item.FindIndex(k => k.Is("primary"));
                        if (pk >= 0) item.RemoveRange(pk, 2);
                        item.RemoveRange(1, typeEnd - 1);
                        item.InsertRange(1, Lex("INTEGER PRIMARY KEY AUTOINCREMENT"));
                        identity = item[0].Text;
                    }
                    else if (item.Count > 1 && IsTextType(item[1].Text)) item.InsertRange(typeEnd, Lex("COLLATE NOCASE"));
                }
                keep.Add(item);
            }
            foreach (var item in keep)
            {
                // a table-level PRIMARY KEY (identity column) is already the column's own
                int pk = item.FindIndex(k => k.Is("primary"));
                if (identity != null && pk >= 0 && (item[0].Is("constraint") || pk == 0) && pk + 2 < item.Count && item[pk + 2].IsSym("("))
                {
                    var cols = item.GetRange(pk + 3, TSql.Close(item, pk + 2) - pk - 3).Where(k => !k.Is("asc") && !k.Is("desc")).ToList();
                    if (cols.Count == 1 && cols[0].Text.Equals(identity, StringComparison.OrdinalIgnoreCase)) continue;
                }
                if (o.Count > open + 1) o.Add(new Tok(K.Sym, ","));
                o.AddRange(item);
            }
            o.Add(new Tok(K.Sym, ")"));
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
            Run("PRAGMA busy_timeout = 10000");
            Run("CREATE TABLE IF NOT EXISTS main.__procs (name TEXT PRIMARY KEY COLLATE NOCASE, text TEXT)");
        }

        public void Dispose() { Connection.Dispose(); }

        void Run(string sql)
        {
            using (var cmd = new SqliteCommand(sql, Connection)) cmd.ExecuteNonQuery();
        }

        public void Begin() { Run("BEGIN IMMEDIATE"); InTransaction = true; } // writers queue (busy_timeout) instead of failing
        public void Commit() { if (InTransaction) Run("COMMIT"); InTransaction = false; }
        public void Rollback() { if (InTransaction) Run("ROLLBACK"); InTransaction = false; }

        /// <summary>Runs a SQL batch (or, inProc, sp_executesql's statement) with the given variables.</summary>
        public void Batch(string text, Dictionary<string, object> vars, ISink sink, bool inProc)
        {
            this.sink = sink;
            var toks = TSql.Lex(text);
            if (toks.Count == 0) return;
            if ((toks[0].Is("create") || toks[0].Is("alter")) && toks.Count > 1 && (toks[1].Is("procedure") || toks[1].Is("proc")))
            {
                string name = ObjectName(toks, 2, out _);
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
            if (statements.Count > 0 && statements[0] is List<Tok> first && first[0].Kind != K.Var && !first[0].IsSym("(")
                && !(first[0].Kind == K.Word && TSql.StatementStarts.Contains(first[0].Text)) && ProcText(ObjectName(first, 0, out _)) != null)
                first.Insert(0, new Tok(K.Word, "EXEC"));
            if (inProc) procDepth++;
            try { foreach (object s in statements) Execute(s, vars); }
            catch (ReturnSignal) { }
            finally { if (inProc) procDepth--; }
        }

        /// <summary>A procedure's name without its database and schema.</summary>
        public static string ProcName(string name) { return ObjectName(TSql.Lex(name), 0, out _); }

        /// <summary>The name of the object whose (possibly qualified) name starts at index i; end is the index after it.</summary>
        static string ObjectName(List<Tok> t, int i, out int end)
        {
            string name = t[i].Text;
            while (i + 2 < t.Count && t[i + 1].IsSym(".") && (t[i + 2].IsName || t[i + 2].IsSym("."))) { i += 2; if (t[i].IsSym(".")) i--; else name = t[i].Text; }
            end = i + 1;
            return name;
        }

        // ---- statements: a statement is a List<Tok>, a block (object[] of statements) or an If ----

        class If { public List<Tok> Condition; public object Then, Else; }

        List<object> Parse(List<Tok> t)
        {
            int pos = 0;
            var list = new List<object>();
            while (pos < t.Count)
            {
                object s = ParseStatement(t, ref pos);
                if (s != null) list.Add(s);
            }
            return list;
        }

        object ParseStatement(List<Tok> t, ref int pos)
        {
            Tok k = t[pos];
            if (k.IsSym(";")) { pos++; return null; }
            if (k.Is("begin") && !(pos + 1 < t.Count && (t[pos + 1].Is("tran") || t[pos + 1].Is("transaction"))))
            {
                pos++;
                var block = new List<object>();
                while (pos < t.Count && !t[pos].Is("end"))
                {
                    object s = ParseStatement(t, ref pos);
                    if (s != null) block.Add(s);
                }
                pos++;
                return block.ToArray();
            }
            if (k.Is("if"))
            {
                var s = new If { Condition = Collect(t, ref pos, true) };
                s.Then = ParseStatement(t, ref pos);
                while (pos < t.Count && t[pos].IsSym(";")) pos++;
                if (pos < t.Count && t[pos].Is("else")) { pos++; s.Else = ParseStatement(t, ref pos); }
                return s;
            }
            return Collect(t, ref pos, false);
        }

        /// <summary>The tokens of one simple statement (or an IF's condition) from pos to where the next statement starts.</summary>
        List<Tok> Collect(List<Tok> t, ref int pos, bool condition)
        {
            var s = new List<Tok> { t[pos++] };
            int depth = 0, cases = 0;
            bool insertSelect = s[0].Is("insert"), updateSet = s[0].Is("update");
            for (; pos < t.Count; pos++)
            {
                Tok k = t[pos];
                if (k.IsSym("(")) depth++;
                else if (k.IsSym(")")) depth--;
                else if (k.Is("case")) cases++;
                else if (k.Is("end") && cases > 0) cases--;
                else if (depth == 0 && cases == 0)
                {
                    if (k.IsSym(";")) break;
                    if (k.Is("values")) insertSelect = false;
                    if (k.Kind == K.Word && TSql.StatementStarts.Contains(k.Text) && !k.Is("with"))
                    {
                        Tok prev = t[pos - 1];
                        bool continues = (k.Is("select") && (insertSelect || prev.Is("union") || prev.Is("all") || prev.Is("except") || prev.Is("intersect")))
                            || (k.Is("set") && updateSet);
                        if (!continues && !(condition && (k.Is("select") && prev.Is("exists")))) break;
                        if (k.Is("select")) insertSelect = false;
                        if (k.Is("set")) updateSet = false;
                    }
                }
                s.Add(k);
            }
            return s;
        }

        void Execute(object statement, Dictionary<string, object> vars)
        {
            if (statement is object[] block) { foreach (object s in block) Execute(s, vars); return; }
            if (statement is If c)
            {
                var cond = new List<Tok>(c.Condition.Skip(1));
                if (Truth(Scalar(TSql.Lex("CASE WHEN").Concat(cond).Concat(TSql.Lex("THEN 1 ELSE 0 END")).ToList(), vars))) { if (c.Then != null) Execute(c.Then, vars); }
                else if (c.Else != null) Execute(c.Else, vars);
                return;
            }
            var t = (List<Tok>)statement;
            Tok k = t[0];
            if (k.Is("set") && t.Count > 2 && t[1].Kind == K.Var && t[2].IsSym("=")) { vars[t[1].Text.ToLowerInvariant()] = Scalar(t.Skip(3).ToList(), vars); return; }
            if (k.Is("set") || k.Is("print") || k.Is("use") || k.Is("go")) return;
            if (k.Is("declare"))
            {
                foreach (var d in TSql.SplitCommas(t.Skip(1).ToList()))
                {
                    int eq = d.FindIndex(x => x.IsSym("="));
                    vars[d[0].Text.ToLowerInvariant()] = eq < 0 ? DBNull.Value : Scalar(d.Skip(eq + 1).ToList(), vars);
                }
                return;
            }
            if (k.Is("return")) throw new ReturnSignal();
            if (k.Is("exec") || k.Is("execute")) { Exec(t, vars); return; }
            if (k.Is("drop") && t.Count > 2 && (t[1].Is("procedure") || t[1].Is("proc")))
            {
                using (var cmd = new SqliteCommand("DELETE FROM main.__procs WHERE name = @n", Connection))
                {
                    cmd.Parameters.Add(new SqliteParameter("@n", ObjectName(t, 2, out _)));
                    cmd.ExecuteNonQuery();
                }
                return;
            }
            if (k.Is("create") && t.Count > 1 && t[1].Is("table")) t = TSql.CreateTable(t);
            if (k.Is("create") && t.Any(x => x.Is("index")))
            {
                t.RemoveAll(x => x.Is("clustered") || x.Is("nonclustered"));
                int open = t.FindIndex(x => x.IsSym("("));
                if (open >= 0) t = t.GetRange(0, TSql.Close(t, open) + 1);
            }
            Sql(t, vars);
        }

        static bool Truth(object v) { return v != null && v != DBNull.Value && Convert.ToInt64(v) != 0; }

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
                        cmd.Parameters.Add(new SqliteParameter("@v_" + v, Bind(vars.TryGetValue(v, out object value) ? value : null)));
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
                            for (int i = 0; i < row.Length; i++)
                            {
                                try { row[i] = r.GetValue(i); }
                                catch (Exception) { row[i] = r.GetString(i); }
                            }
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
                throw new SqlError(e.ErrorCode == SQLiteErrorCode.Constraint ? 2627 : 50000, message);
            }
        }

        /// <summary>A value as SQLite stores it: dates as text, GUIDs as text, booleans and decimals as numbers.</summary>
        static object Bind(object v)
        {
            if (v == null || v == DBNull.Value) return DBNull.Value;
            if (v is DateTime d) return d.ToString("yyyy-MM-dd HH:mm:ss.fff", CultureInfo.InvariantCulture);
            if (v is Guid || v is TimeSpan) return v.ToString();
            if (v is bool b) return b ? 1L : 0L;
            if (v is decimal m) return (double)m;
            return v;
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

        /// <summary>EXEC [@ret =] proc arg, @name = arg, ... inside a batch.</summary>
        void Exec(List<Tok> t, Dictionary<string, object> vars)
        {
            int i = 1;
            if (t[i].Kind == K.Var && t[i + 1].IsSym("=")) i += 2;
            string name = ObjectName(t, i, out int end);
            var args = new List<KeyValuePair<string, object>>();
            if (end < t.Count)
                foreach (var a in TSql.SplitCommas(t.Skip(end).ToList()))
                {
                    a.RemoveAll(x => x.Is("output") || x.Is("out"));
                    string key = null;
                    var expr = a;
                    if (a.Count > 2 && a[0].Kind == K.Var && a[1].IsSym("=")) { key = a[0].Text; expr = a.Skip(2).ToList(); }
                    object value = expr.Count == 1 && expr[0].Kind == K.Var ? (vars.TryGetValue(expr[0].Text.ToLowerInvariant(), out object v) ? v : DBNull.Value) : Scalar(expr, vars);
                    args.Add(new KeyValuePair<string, object>(key, value));
                }
            Call(name, args, sink);
            sink.ProcDone(0);
        }

        /// <summary>Runs a stored procedure with positional (null key) or named arguments.</summary>
        public void Call(string name, List<KeyValuePair<string, object>> args, ISink sink)
        {
            this.sink = sink;
            string text = ProcText(name);
            if (text == null) throw new SqlError(2812, "Could not find stored procedure '" + name + "'.");
            var t = TSql.Lex(text);
            ObjectName(t, 2, out int i);
            int asAt = i;
            int depth = 0;
            while (asAt < t.Count && !(depth == 0 && t[asAt].Is("as"))) { if (t[asAt].IsSym("(")) depth++; if (t[asAt].IsSym(")")) depth--; asAt++; }
            var header = t.GetRange(i, asAt - i);
            if (header.Count > 0 && header[0].IsSym("(")) header = header.GetRange(1, TSql.Close(header, 0) - 1);
            var vars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
            int position = 0;
            foreach (var p in TSql.SplitCommas(header))
            {
                if (p.Count == 0 || p[0].Kind != K.Var) continue;
                string pname = p[0].Text.ToLowerInvariant(), type = p.Count > 1 ? p[1].Text.ToLowerInvariant() : "";
                int eq = p.FindIndex(x => x.IsSym("="));
                object value = eq < 0 ? (object)DBNull.Value : Scalar(p.Skip(eq + 1).Where(x => !x.Is("output") && !x.Is("out")).ToList(), vars);
                int named = args.FindIndex(a => a.Key != null && a.Key.Equals(pname, StringComparison.OrdinalIgnoreCase));
                if (named >= 0) value = args[named].Value;
                else if (position < args.Count && args[position].Key == null) value = args[position].Value;
                position++;
                vars[pname] = ToParamType(value, type);
            }
            procDepth++;
            try
            {
                foreach (object s in Parse(t.Skip(asAt + 1).ToList())) Execute(s, vars);
            }
            catch (ReturnSignal) { }
            finally { procDepth--; }
        }

        /// <summary>A parameter value converted to the procedure's declared parameter type.</summary>
        static object ToParamType(object value, string type)
        {
            if (value == null || value == DBNull.Value) return DBNull.Value;
            try
            {
                if (type.Contains("int") || type == "bit") return System.Convert.ToInt64(value, CultureInfo.InvariantCulture);
                if (type == "float" || type == "real" || type == "decimal" || type == "numeric" || type == "money") return System.Convert.ToDouble(value, CultureInfo.InvariantCulture);
                if (type.Contains("char") || type.Contains("text")) return System.Convert.ToString(value, CultureInfo.InvariantCulture);
            }
            catch (FormatException) { }
            return value;
        }
    }
}
