// Part of the SQL Server stand-in: turns the T-SQL that ZalteVio and Scheduler2 send into SQLite's dialect.
// Handled: [brackets], dbo. prefixes, N'…' strings, @parameters in any case, GETDATE(), NEWID(),
// SCOPE_IDENTITY(), TOP n [PERCENT], INSERT … VALUES without a column list, and CREATE TABLE with
// IDENTITY columns and SQL Server's column types (kept as the declared type, so results carry them; text
// columns compare as SQL Server's default collation does, date columns by value).
using System;
using System.Collections.Generic;
using System.Globalization;
using System.Linq;
using System.Text;

namespace SqlServerStandIn
{
    enum K { Word, Quoted, Str, Num, Param, Punct }

    class Tok
    {
        public K Kind; public string Text;
        public Tok(K kind, string text) { Kind = kind; Text = text; }
        public bool Is(string word) => (Kind == K.Word || Kind == K.Quoted) && string.Equals(Text, word, StringComparison.OrdinalIgnoreCase);
        public bool IsP(string p) => Kind == K.Punct && Text == p;
    }

    class SqlRewriter
    {
        static readonly HashSet<string> TextTypes = new HashSet<string>(StringComparer.OrdinalIgnoreCase) { "nchar", "nvarchar", "char", "varchar", "text", "ntext" };
        static readonly HashSet<string> Types = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "int", "bigint", "smallint", "tinyint", "bit", "decimal", "numeric", "float", "real", "money", "datetime", "smalldatetime", "date", "xml", "uniqueidentifier",
              "nchar", "nvarchar", "char", "varchar", "text", "ntext" };

        readonly Database db;
        public SqlRewriter(Database db) { this.db = db; }

        public static List<Tok> Tokenize(string s)
        {
            var t = new List<Tok>();
            int i = 0, n = s.Length;
            while (i < n)
            {
                char c = s[i];
                if (char.IsWhiteSpace(c)) { i++; continue; }
                if (c == '-' && i + 1 < n && s[i + 1] == '-') { while (i < n && s[i] != '\n') i++; continue; }
                if (c == '/' && i + 1 < n && s[i + 1] == '*') { int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? n : e + 2; continue; }
                if (c == '\'' || ((c == 'N' || c == 'n') && i + 1 < n && s[i + 1] == '\''))
                {
                    int start = c == '\'' ? i : i + 1, j = start + 1;
                    while (j < n) { if (s[j] == '\'') { if (j + 1 < n && s[j + 1] == '\'') j += 2; else break; } else j++; }
                    t.Add(new Tok(K.Str, s.Substring(start, Math.Min(j + 1, n) - start)));
                    i = j + 1; continue;
                }
                if (c == '[' || c == '"')
                {
                    char close = c == '[' ? ']' : '"';
                    var sb = new StringBuilder(); int j = i + 1;
                    while (j < n) { if (s[j] == close) { if (j + 1 < n && s[j + 1] == close) { sb.Append(close); j += 2; } else break; } else sb.Append(s[j++]); }
                    t.Add(new Tok(K.Quoted, sb.ToString()));
                    i = j + 1; continue;
                }
                if (c == '@' || char.IsLetter(c) || c == '_' || c == '#')
                {
                    int j = i + 1;
                    while (j < n && (char.IsLetterOrDigit(s[j]) || s[j] == '_' || s[j] == '@' || s[j] == '#' || s[j] == '$')) j++;
                    t.Add(new Tok(c == '@' ? K.Param : K.Word, s.Substring(i, j - i)));
                    i = j; continue;
                }
                if (char.IsDigit(c) || (c == '.' && i + 1 < n && char.IsDigit(s[i + 1])))
                {
                    int j = i + 1;
                    while (j < n && (char.IsDigit(s[j]) || s[j] == '.')) j++;
                    t.Add(new Tok(K.Num, s.Substring(i, j - i)));
                    i = j; continue;
                }
                string two = i + 1 < n ? s.Substring(i, 2) : "";
                if (two == "<>" || two == ">=" || two == "<=" || two == "!=" || two == "!<" || two == "!>" || two == "||")
                { t.Add(new Tok(K.Punct, two)); i += 2; continue; }
                t.Add(new Tok(K.Punct, c.ToString()));
                i++;
            }
            return t;
        }

        // The statements of a batch, split at semicolons.
        public static List<List<Tok>> Split(string sql)
        {
            var all = new List<List<Tok>>();
            var cur = new List<Tok>();
            foreach (var k in Tokenize(sql))
            {
                if (k.IsP(";")) { if (cur.Count > 0) all.Add(cur); cur = new List<Tok>(); }
                else cur.Add(k);
            }
            if (cur.Count > 0) all.Add(cur);
            return all;
        }

        // SQLite text for one statement. identity is the value SCOPE_IDENTITY() has at this point (or null).
        public string Rewrite(List<Tok> toks, long? identity)
        {
            var t = new List<Tok>();
            for (int i = 0; i < toks.Count; i++)
            {
                if (toks[i].Is("dbo") && i + 1 < toks.Count && toks[i + 1].IsP(".")) { i++; continue; }
                t.Add(toks[i]);
            }
            if (t.Count == 0) return "";
            string first = t[0].Kind == K.Word ? t[0].Text.ToUpperInvariant() : "";
            bool ddl = first == "CREATE" && t.Count > 1 && t[1].Is("TABLE");

            if (first == "INSERT")
            {
                int j = 1;
                if (j < t.Count && t[j].Is("INTO")) j++;
                if (j + 1 < t.Count && (t[j].Kind == K.Word || t[j].Kind == K.Quoted) && t[j + 1].Is("VALUES"))
                {
                    var cols = new List<Tok> { new Tok(K.Punct, "(") };
                    foreach (var c in db.InsertableColumns(t[j].Text))
                    {
                        if (cols.Count > 1) cols.Add(new Tok(K.Punct, ","));
                        cols.Add(new Tok(K.Quoted, c));
                    }
                    cols.Add(new Tok(K.Punct, ")"));
                    t.InsertRange(j + 1, cols);
                }
            }
            if (first == "SELECT") t = RewriteTop(t);

            var o = new StringBuilder();
            int depth = 0;
            bool identityColumn = false;
            for (int i = 0; i < t.Count; i++)
            {
                var k = t[i];
                bool call = i + 2 < t.Count && t[i + 1].IsP("(") && t[i + 2].IsP(")");
                if (k.IsP("(")) depth++;
                if (k.IsP(")")) depth--;
                switch (k.Kind)
                {
                    case K.Quoted: o.Append('"').Append(k.Text.Replace("\"", "\"\"")).Append('"'); break;
                    case K.Param:
                        // Here @@IDENTITY gets the same value as SCOPE_IDENTITY(), unlike SQL
                        // Server, where @@IDENTITY also counts identity values made by triggers in
                        // other scopes.
                        if (k.Text.Equals("@@IDENTITY", StringComparison.OrdinalIgnoreCase)) o.Append(identity?.ToString() ?? "NULL");
                        else o.Append(k.Text.ToLowerInvariant());
                        break;
                    case K.Word when call && k.Is("GETDATE"): o.Append('\'').Append(Tds.FormatDate(Tds.RoundToDatetime(DateTime.Now))).Append('\''); i += 2; break;
                    case K.Word when call && k.Is("NEWID"): o.Append("upper(hex(randomblob(16)))"); i += 2; break;
                    case K.Word when call && k.Is("SCOPE_IDENTITY"): o.Append(identity?.ToString() ?? "NULL"); i += 2; break;
                    case K.Word when ddl && depth == 1 && Types.Contains(k.Text) && i >= 2 && (t[i - 1].Kind == K.Word || t[i - 1].Kind == K.Quoted) && (t[i - 2].IsP("(") || t[i - 2].IsP(",")):
                        string type = k.Text.ToLowerInvariant();
                        if (i + 1 < t.Count && t[i + 1].IsP("("))
                        {
                            int j = i + 2; var args = new List<string>();
                            for (; j < t.Count && !t[j].IsP(")"); j++) if (!t[j].IsP(",")) args.Add(t[j].Text.ToLowerInvariant());
                            if (!args.Contains("max")) type += "_" + string.Join("_", args);
                            i = j;
                        }
                        if ((type == "int" || type == "bigint") && i + 1 < t.Count && t[i + 1].Is("IDENTITY"))
                        {
                            type = "INTEGER"; identityColumn = true; i++;
                            // The IDENTITY(seed, increment) arguments are skipped, so the column
                            // numbers itself as SQLite's AUTOINCREMENT does, starting at 1 and
                            // stepping by 1, unlike SQL Server, which uses the given seed and
                            // increment.
                            if (i + 1 < t.Count && t[i + 1].IsP("(")) { while (!t[i].IsP(")")) i++; }
                        }
                        o.Append(type);
                        if (TextTypes.Contains(k.Text)) o.Append(" COLLATE CI");
                        else if (type.Contains("date")) o.Append(" COLLATE DT");
                        break;
                    case K.Word when ddl && identityColumn && k.Is("PRIMARY") && i + 1 < t.Count && t[i + 1].Is("KEY"):
                        o.Append("PRIMARY KEY AUTOINCREMENT"); i++; identityColumn = false; break;
                    default:
                        if (ddl && depth == 1 && k.IsP(",")) identityColumn = false;
                        o.Append(k.Text); break;
                }
                o.Append(' ');
            }
            return o.ToString();
        }

        // SELECT TOP n [PERCENT] … becomes SELECT … LIMIT n; the percent is of the rows the query finds, rounded up.
        static List<Tok> RewriteTop(List<Tok> t)
        {
            int j = 1;
            if (j < t.Count && (t[j].Is("DISTINCT") || t[j].Is("ALL"))) j++;
            if (j + 1 >= t.Count || !t[j].Is("TOP")) return t;
            int end = j + 1;
            List<Tok> count;
            if (t[end].IsP("("))
            {
                int close = end; int d = 0;
                for (; close < t.Count; close++) { if (t[close].IsP("(")) d++; if (t[close].IsP(")") && --d == 0) break; }
                count = t.GetRange(end, close - end + 1); end = close + 1;
            }
            else { count = new List<Tok> { t[end] }; end++; }
            bool percent = end < t.Count && t[end].Is("PERCENT");
            if (percent) end++;
            var r = new List<Tok>(t);
            r.RemoveRange(j, end - j);
            int from = -1, order = r.Count, depth = 0;
            for (int i = 0; i < r.Count; i++)
            {
                if (r[i].IsP("(")) depth++;
                else if (r[i].IsP(")")) depth--;
                else if (depth == 0 && from < 0 && r[i].Is("FROM")) from = i;
                else if (depth == 0 && r[i].Is("ORDER") && i + 1 < r.Count && r[i + 1].Is("BY")) order = i;
            }
            var limit = new List<Tok> { new Tok(K.Word, "LIMIT") };
            if (percent && from >= 0)
            {
                limit.AddRange(Tokenize("(SELECT CAST((COUNT(*) *"));
                limit.AddRange(count);
                limit.AddRange(Tokenize("+ 99.0) / 100 AS INTEGER)"));
                limit.AddRange(r.GetRange(from, order - from));
                limit.Add(new Tok(K.Punct, ")"));
            }
            else limit.AddRange(count);
            r.AddRange(limit);
            return r;
        }
    }
}
