// Stands in for Microsoft SQL Server: turns the T-SQL (and the Access-style expressions) the suite sends into
// SQLite. Only what the suite's SQL uses: statements split at ';' and GO lines, N'..' literals, [names],
// TOP n -> LIMIT n, ISNULL(a,b) -> IFNULL(a,b), Access IsNull(x) -> (x IS NULL), switch(c1,v1,...) -> CASE,
// string '+' -> '||' where one operand is text (literal, text column, CAST(.. AS varchar)) and the other no number, LEN(x), nvarchar(max), CLUSTERED,
// ON [PRIMARY], BEGIN/COMMIT/ROLLBACK TRAN[SACTION]. IIF and TRUE/FALSE are SQLite's own.
using System;
using System.Collections.Generic;
using System.Text;
using Mono.Data.Sqlite;

namespace SqlServerStandIn
{
    internal static class Dialect
    {
        enum K { Space, Str, Ident, Num, Punct, Param }

        sealed class Tok
        {
            public K Kind;
            public string Text;
            public Tok(K k, string t) { Kind = k; Text = t; }
            public bool Is(string s) => (Kind == K.Ident || Kind == K.Punct) && string.Equals(Text, s, StringComparison.OrdinalIgnoreCase);
            public override string ToString() => Text;
        }

        // ---- functions SQLite lacks ----
        [SqliteFunction(Name = "LEN", Arguments = 1, FuncType = FunctionType.Scalar)]
        sealed class LenFunction : SqliteFunction
        {
            public override object Invoke(object[] args)
            {
                if (args[0] == null || args[0] is DBNull) return DBNull.Value;
                return (long)Convert.ToString(args[0], System.Globalization.CultureInfo.InvariantCulture).TrimEnd(' ').Length;
            }
        }

        public static void RegisterFunctions()
        {
            SqliteFunction.RegisterFunction(typeof(LenFunction));
        }

        // ---- statements ----
        public static List<string> Translate(string tsql, SqliteConnection db)
        {
            var result = new List<string>();
            foreach (var stmt in Split(Tokenize(tsql)))
            {
                var toks = stmt;
                Rewrite(toks, db);
                var sb = new StringBuilder();
                foreach (var t in toks) sb.Append(t.Text);
                string s = sb.ToString().Trim();
                if (s.Length > 0) result.Add(s);
            }
            return result;
        }

        public static bool IsTransactionControl(string sql, out string verb)
        {
            verb = null;
            var w = sql.Trim().TrimEnd(';').Split((char[])null, StringSplitOptions.RemoveEmptyEntries);
            if (w.Length == 0 || w.Length > 3) return false;
            string first = w[0].ToUpperInvariant();
            if (first != "BEGIN" && first != "COMMIT" && first != "ROLLBACK") return false;
            if (w.Length > 1 && !w[1].StartsWith("TRAN", StringComparison.OrdinalIgnoreCase) && !w[1].Equals("WORK", StringComparison.OrdinalIgnoreCase)) return false;
            if (first == "BEGIN" && w.Length == 1) return false;
            verb = first;
            return true;
        }

        public static ushort CurCmd(string sql)
        {
            string s = sql.TrimStart().ToUpperInvariant();
            if (s.StartsWith("INSERT")) return 0xC3;
            if (s.StartsWith("DELETE")) return 0xC4;
            if (s.StartsWith("UPDATE")) return 0xC5;
            return 0;
        }

        public static string Message(Exception ex)
        {
            string m = ex.Message.Replace("\r", "");
            // Callers get SQLite's error wording, with only its leading "SQLite error" line
            // removed, not SQL Server's message text.
            return m.StartsWith("SQLite error\n") ? m.Substring(13) : m.Replace("\n", " ");
        }

        public static int ErrorNumber(SqliteException ex)
        {
            if (ex == null) return 50000;
            string m = ex.Message;
            if (m.Contains("UNIQUE constraint") || m.Contains("PRIMARY KEY")) return 2627;
            if (m.Contains("NOT NULL constraint")) return 515;
            if (m.Contains("no such table")) return 208;
            if (m.Contains("no such column")) return 207;
            if (m.Contains("already exists")) return 2714;
            if (m.Contains("syntax error")) return 102;
            if (m.Contains("locked") || m.Contains("busy")) return 1222;
            return 50000;
        }

        // ---- tokens ----
        static List<Tok> Tokenize(string s)
        {
            var list = new List<Tok>();
            int i = 0, n = s.Length;
            while (i < n)
            {
                char c = s[i];
                int start = i;
                if (char.IsWhiteSpace(c))
                {
                    while (i < n && char.IsWhiteSpace(s[i])) i++;
                    list.Add(new Tok(K.Space, s.Substring(start, i - start)));
                }
                else if (c == '-' && i + 1 < n && s[i + 1] == '-')
                {
                    while (i < n && s[i] != '\n') i++;
                    list.Add(new Tok(K.Space, " "));
                }
                else if (c == '/' && i + 1 < n && s[i + 1] == '*')
                {
                    int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal);
                    i = e < 0 ? n : e + 2;
                    list.Add(new Tok(K.Space, " "));
                }
                else if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\''))
                {
                    if (c != '\'') i++;
                    var sb = new StringBuilder("'");
                    i++;
                    while (i < n)
                    {
                        if (s[i] == '\'')
                        {
                            if (i + 1 < n && s[i + 1] == '\'') { sb.Append("''"); i += 2; continue; }
                            i++; break;
                        }
                        sb.Append(s[i++]);
                    }
                    sb.Append('\'');
                    list.Add(new Tok(K.Str, sb.ToString()));
                }
                else if (c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : '"';
                    // A bracketed name ends at the first ']' here, while SQL Server reads ']]'
                    // inside brackets as one literal ']', so such names are cut short in this
                    // stub.
                    int e = s.IndexOf(close, i + 1);
                    if (e < 0) e = n;
                    list.Add(new Tok(K.Ident, "\"" + s.Substring(i + 1, e - i - 1).Replace("\"", "\"\"") + "\""));
                    i = Math.Min(n, e + 1);
                }
                else if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    while (i < n && (char.IsDigit(s[i]) || s[i] == '.')) i++;
                    if (i < n && (s[i] == 'e' || s[i] == 'E') && i + 1 < n && (char.IsDigit(s[i + 1]) || s[i + 1] == '-' || s[i + 1] == '+'))
                    {
                        i += 2;
                        while (i < n && char.IsDigit(s[i])) i++;
                    }
                    list.Add(new Tok(K.Num, s.Substring(start, i - start)));
                }
                else if (c == '@' || c == ':' && i + 1 < n && IsWord(s[i + 1]))
                {
                    i++;
                    while (i < n && (IsWord(s[i]) || s[i] == '@')) i++;
                    list.Add(new Tok(K.Param, s.Substring(start, i - start)));
                }
                else if (IsWord(c) || c == '#')
                {
                    i++;
                    while (i < n && (IsWord(s[i]) || s[i] == '$')) i++;
                    list.Add(new Tok(K.Ident, s.Substring(start, i - start)));
                }
                else
                {
                    string two = i + 1 < n ? s.Substring(i, 2) : "";
                    if (two == "<>" || two == "<=" || two == ">=" || two == "!=" || two == "||") { list.Add(new Tok(K.Punct, two)); i += 2; }
                    else { list.Add(new Tok(K.Punct, c.ToString())); i++; }
                }
            }
            return list;
        }

        static bool IsWord(char c) => char.IsLetterOrDigit(c) || c == '_' || c > 0x2E7F;

        // Statements end at ';' (outside parentheses) and at lines holding only GO.
        static List<List<Tok>> Split(List<Tok> toks)
        {
            var all = new List<List<Tok>>();
            var cur = new List<Tok>();
            int depth = 0;
            for (int i = 0; i < toks.Count; i++)
            {
                var t = toks[i];
                if (t.Is("(")) depth++;
                else if (t.Is(")")) depth--;
                // GO is taken as a statement separator only when it stands alone between line
                // breaks. SQL Server itself does not accept GO, because client tools split batches
                // at it before sending them; this stub accepts it.
                bool go = t.Is("GO") && (i == 0 || toks[i - 1].Kind == K.Space && toks[i - 1].Text.Contains("\n"))
                          && (i + 1 == toks.Count || toks[i + 1].Kind == K.Space && toks[i + 1].Text.Contains("\n"));
                if ((t.Is(";") && depth <= 0) || go)
                {
                    all.Add(cur); cur = new List<Tok>(); depth = 0;
                    continue;
                }
                cur.Add(t);
            }
            all.Add(cur);
            return all;
        }

        static int Next(List<Tok> t, int i)
        {
            for (i++; i < t.Count; i++) if (t[i].Kind != K.Space) return i;
            return -1;
        }

        static int Prev(List<Tok> t, int i)
        {
            for (i--; i >= 0; i--) if (t[i].Kind != K.Space) return i;
            return -1;
        }

        static int Close(List<Tok> t, int open)
        {
            int depth = 0;
            for (int i = open; i < t.Count; i++)
            {
                if (t[i].Is("(")) depth++;
                else if (t[i].Is(")") && --depth == 0) return i;
            }
            return t.Count - 1;
        }

        // Top-level argument ranges [start, end) between open and close parentheses.
        static List<int[]> Args(List<Tok> t, int open, int close)
        {
            var args = new List<int[]>();
            int depth = 0, start = open + 1;
            for (int i = open + 1; i < close; i++)
            {
                if (t[i].Is("(")) depth++;
                else if (t[i].Is(")")) depth--;
                else if (t[i].Is(",") && depth == 0) { args.Add(new[] { start, i }); start = i + 1; }
            }
            args.Add(new[] { start, close });
            return args;
        }

        static string Join(List<Tok> t, int from, int to)
        {
            var sb = new StringBuilder();
            for (int i = from; i < to; i++) sb.Append(t[i].Text);
            return sb.ToString();
        }

        static void Rewrite(List<Tok> t, SqliteConnection db)
        {
            Dictionary<string, string> types = null;
            for (int i = 0; i < t.Count; i++)
            {
                var tok = t[i];
                if (tok.Kind == K.Ident)
                {
                    int nx = Next(t, i);
                    bool call = nx > 0 && t[nx].Is("(");
                    if (call && (tok.Is("ISNULL") || tok.Is("switch")))
                    {
                        int close = Close(t, nx);
                        var args = Args(t, nx, close);
                        string text;
                        if (tok.Is("ISNULL"))
                            text = args.Count == 1 ? "((" + Join(t, args[0][0], args[0][1]) + ") IS NULL)"
                                                   : "IFNULL(" + Join(t, nx + 1, close) + ")";
                        else
                        {
                            var sb = new StringBuilder("(CASE");
                            for (int a = 0; a + 1 < args.Count; a += 2)
                                sb.Append(" WHEN ").Append(Join(t, args[a][0], args[a][1])).Append(" THEN ").Append(Join(t, args[a + 1][0], args[a + 1][1]));
                            text = sb.Append(" END)").ToString();
                        }
                        // re-tokenize the replacement so that nested calls are rewritten too
                        var repl = Tokenize(text);
                        t.RemoveRange(i, close - i + 1);
                        t.InsertRange(i, repl);
                        i--;
                        continue;
                    }
                    if (tok.Is("TOP"))
                    {
                        int p = Prev(t, i);
                        if (p >= 0 && (t[p].Is("SELECT") || t[p].Is("DISTINCT") || t[p].Is("ALL")))
                        {
                            int nEnd = nx;
                            string count;
                            if (t[nx].Is("(")) { nEnd = Close(t, nx); count = Join(t, nx, nEnd + 1); }
                            else count = t[nx].Text;
                            t.RemoveRange(i, nEnd - i + 1);
                            // the LIMIT goes at the end of this SELECT: the ')' closing its scope, or the statement end
                            int depth = 0, at = t.Count;
                            for (int j = i; j < t.Count; j++)
                            {
                                if (t[j].Is("(")) depth++;
                                else if (t[j].Is(")") && depth-- == 0) { at = j; break; }
                            }
                            t.Insert(at, new Tok(K.Ident, " LIMIT " + count + " "));
                            i--;
                            continue;
                        }
                    }
                    if (tok.Is("CLUSTERED") || tok.Is("NONCLUSTERED")) { tok.Text = ""; continue; }
                    if (tok.Is("ON") && nx > 0 && t[nx].Text == "\"PRIMARY\"") { tok.Text = ""; t[nx].Text = ""; continue; }
                    if (tok.Is("max") && nx > 0 && t[nx].Is(")"))
                    {
                        int p = Prev(t, i);
                        if (p > 0 && t[p].Is("("))
                        {
                            tok.Text = ""; t[p].Text = ""; t[nx].Text = "";
                        }
                    }
                }
                else if (tok.Is("+"))
                {
                    if (types == null) types = ColumnTypes(db);
                    int l = OperandType(t, Prev(t, i), true, types), r = OperandType(t, Next(t, i), false, types);
                    // The choice depends only on the operand's kind, a column's declared type or a
                    // CAST target, so '+' stays '+' whenever neither side is recognised as text.
                    // Parameters such as @a + @b give 0 on both sides and stay '+', and SQLite
                    // then adds them as numbers. SQL Server would concatenate them when both are
                    // character values.
                    if ((l == 1 && r != 2) || (r == 1 && l != 2)) tok.Text = "||";
                }
            }
        }

        // The type of the operand next to a '+': 1 text (a literal, a text column, CAST(.. AS varchar)), 2 number, 0 unknown.
        // As in T-SQL, '+' joins strings only when neither side is a number.
        static int OperandType(List<Tok> t, int i, bool left, Dictionary<string, string> types)
        {
            if (i < 0) return 0;
            if (t[i].Kind == K.Str || t[i].Is("||")) return 1;
            if (t[i].Kind == K.Num) return 2;
            int open = -1;
            if (left && t[i].Is(")"))
            {
                for (int j = i, depth = 0; j >= 0; j--)
                {
                    if (t[j].Is(")")) depth++;
                    else if (t[j].Is("(") && --depth == 0) { open = j; break; }
                }
                open = open > 0 ? Prev(t, open) : -1;
            }
            else if (!left) open = i;
            if (open >= 0 && t[open].Is("CAST"))
            {
                int o = Next(t, open);
                if (o < 0 || !t[o].Is("(")) return 0;
                int c = Close(t, o);
                for (int j = o + 1; j < c; j++)
                    if (t[j].Kind == K.Ident && t[Prev(t, j)].Is("AS")) return IsTextType(t[j].Text) ? 1 : 2;
                return 0;
            }
            if (t[i].Kind != K.Ident) return 0;
            string name = t[i].Text.Trim('"');
            if (!left)
            {
                // right operand: a qualified name continues with '.' name
                int d = Next(t, i);
                if (d > 0 && t[d].Is("."))
                {
                    int c = Next(t, d);
                    if (c > 0 && t[c].Kind == K.Ident) name = t[c].Text.Trim('"');
                }
            }
            if (!types.TryGetValue(name, out string decl)) return 0;
            return IsTextType(decl) ? 1 : 2;
        }

        static bool IsTextType(string decl)
        {
            string d = decl.ToLowerInvariant();
            return d.Contains("char") || d.Contains("text") || d.Contains("clob");
        }

        // column name -> declared type, over all tables (the suite's column names keep one type across tables)
        static readonly object s_lock = new object();
        static Dictionary<string, string> s_types;
        static long s_schemaVersion = -1;
        static string s_file;

        static Dictionary<string, string> ColumnTypes(SqliteConnection db)
        {
            long version;
            using (var c = db.CreateCommand()) { c.CommandText = "PRAGMA schema_version"; version = Convert.ToInt64(c.ExecuteScalar()); }
            lock (s_lock)
            {
                if (s_types != null && version == s_schemaVersion && s_file == db.DataSource) return s_types;
                var map = new Dictionary<string, string>(StringComparer.OrdinalIgnoreCase);
                var tables = new List<string>();
                using (var c = db.CreateCommand())
                {
                    c.CommandText = "SELECT name FROM sqlite_master WHERE type IN ('table','view')";
                    using (var r = c.ExecuteReader()) while (r.Read()) tables.Add(r.GetString(0));
                }
                foreach (var table in tables)
                    using (var c = db.CreateCommand())
                    {
                        c.CommandText = "PRAGMA table_info(\"" + table.Replace("\"", "\"\"") + "\")";
                        using (var r = c.ExecuteReader())
                            while (r.Read())
                            {
                                string col = Convert.ToString(r["name"]), typ = Convert.ToString(r["type"]);
                                // Types are keyed by column name alone, across every table and
                                // view, and a text declaration wins over an earlier non-text one.
                                // SQL Server resolves each column in its own table, so a name that
                                // is text in one table and numeric in another is treated as text
                                // everywhere in this stub.
                                if (!map.ContainsKey(col) || IsTextType(typ)) map[col] = typ;
                            }
                    }
                s_types = map; s_schemaVersion = version; s_file = db.DataSource;
                return map;
            }
        }
    }
}
