// Stand-in for Microsoft SQL Server (SQL Server can't be installed here): it speaks just enough
// TDS for the program's SqlClient and runs each statement on SQLite. This file splits a T-SQL
// batch into statements and rewrites the T-SQL forms the program uses into SQLite's dialect.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Text;
using System.Text.RegularExpressions;

namespace SqlServerStub
{
    public static class SqlRewriter
    {
        const RegexOptions I = RegexOptions.IgnoreCase | RegexOptions.CultureInvariant;

        // ---------------------------------------------------------------- splitting
        // Besides ';' and GO lines, a statement also ends before these (T-SQL needs no ';').
        static readonly Regex SetAhead = new Regex(@"\G(?:SET\s+(?:FMTONLY|NO_BROWSETABLE|NOCOUNT|XACT_ABORT|ANSI_\w+|QUOTED_IDENTIFIER|ARITHABORT|CONCAT_NULL_YIELDS_NULL|TEXTSIZE|DATEFORMAT|DATEFIRST|LANGUAGE|LOCK_TIMEOUT|IDENTITY_INSERT|TRANSACTION\s+ISOLATION)\b|SELECT\s+(?:@@IDENTITY|SCOPE_IDENTITY\s*\(|IDENT_CURRENT\s*\())", I);
        static readonly Regex VerbAhead = new Regex(@"\G(?:INSERT|UPDATE|DELETE|CREATE|DROP|ALTER|TRUNCATE)\b", I);
        static readonly Regex GoLine = new Regex(@"\G[ \t]*GO[ \t]*(?=\r?\n|$)", I);
        static readonly Regex NoVerbYet = new Regex(@"^\s*IF\b(?!.*\b(?:INSERT|UPDATE|DELETE|CREATE|DROP|ALTER|TRUNCATE)\b)|\bON\s*$", I | RegexOptions.Singleline);

        public static List<string> Split(string batch)
        {
            var parts = new List<string>();
            var cur = new StringBuilder();
            int depth = 0;
            bool lineStart = true;
            void Cut() { var s = cur.ToString().Trim(); if (s.Length > 0) parts.Add(s); cur.Clear(); }
            for (int i = 0; i < batch.Length; i++)
            {
                char c = batch[i];
                if (c == '\'' || c == '"' || c == '[')
                {
                    int end = SkipQuoted(batch, i);
                    cur.Append(batch, i, end - i); i = end - 1; lineStart = false; continue;
                }
                if (c == '-' && At(batch, i + 1) == '-') { while (i + 1 < batch.Length && batch[i + 1] != '\n') i++; continue; }
                if (c == '/' && At(batch, i + 1) == '*') { int e = batch.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? batch.Length : e + 1; cur.Append(' '); continue; }
                if (depth == 0)
                {
                    if (lineStart && GoLine.IsMatch(batch, i))
                    {
                        Cut();
                        while (i + 1 < batch.Length && batch[i + 1] != '\n') i++;
                        continue;
                    }
                    if (c == ';') { Cut(); lineStart = false; continue; }
                    bool wordStart = i == 0 || !IsWordChar(batch[i - 1]);
                    if (wordStart && cur.ToString().Trim().Length > 0 &&
                        (SetAhead.IsMatch(batch, i) || (lineStart && VerbAhead.IsMatch(batch, i) && !NoVerbYet.IsMatch(cur.ToString()))))
                        Cut();
                }
                if (c == '(') depth++; else if (c == ')' && depth > 0) depth--;
                cur.Append(c);
                if (c == '\n') lineStart = true; else if (!char.IsWhiteSpace(c)) lineStart = false;
            }
            Cut();
            return parts;
        }

        static char At(string s, int i) => i < s.Length ? s[i] : '\0';
        static bool IsWordChar(char c) => char.IsLetterOrDigit(c) || c == '_' || c == '@' || c == '#' || c == '$';

        /// <summary>Index just past the quoted run starting at i ('…' and "…" double their quote, […] doubles ]).</summary>
        static int SkipQuoted(string s, int i)
        {
            char close = s[i] == '[' ? ']' : s[i];
            for (int j = i + 1; j < s.Length; j++)
                if (s[j] == close) { if (At(s, j + 1) == close) j++; else return j + 1; }
            return s.Length;
        }

        // ---------------------------------------------------------------- rewriting
        const string Bal = @"\((?>[^()]+|\((?<d>)|\)(?<-d>))*(?(d)(?!))\)";
        static readonly (Regex re, string to)[] Simple =
        {
            (new Regex(@"(?:""dbo""|\bdbo)\s*\.\s*(?=[""\w])", I), ""),
            (new Regex(@"\bwith\s*\(\s*nolock\s*\)", I), ""),
            (new Regex(@"@@identity\b|\bscope_identity\s*\(\s*\)", I), "last_insert_rowid()"),
            (new Regex(@"\bident_current\s*\(([^)]*)\)", I), "(select seq from sqlite_sequence where name=$1)"),
            (new Regex(@"\bgetdate\s*\(\s*\)", I), "datetime('now','localtime')"),
            (new Regex(@"\bisnull\s*\(", I), "ifnull("),
            (new Regex(@"\blen\s*\(", I), "length("),
            (new Regex(@"\bsubstring\s*\(", I), "substr("),
            (new Regex(@"\b(?:n?(?:var)?char|varbinary)\s*\(\s*max\s*\)", I), "text"),
            (new Regex(@"\s+(?:non)?clustered\b", I), ""),
            (new Regex(@"\s+collate\s+\w+", I), ""),
            (new Regex(@"\b(?:textimage_)?on\s+""primary""", I), ""),
            (new Regex(@"^\s*truncate\s+table\b", I), "DELETE FROM"),
            (new Regex(@"^\s*delete\s+(?!from\b)", I), "DELETE FROM "),
            (new Regex(@"^\s*insert\s+(?!into\b)", I), "INSERT INTO "),
            (new Regex(@"^\s*begin\s+tran(?:saction)?\b.*$", I | RegexOptions.Singleline), "BEGIN IMMEDIATE"),
            (new Regex(@"^\s*commit(?:\s+(?:tran|transaction|work)\b.*)?$", I | RegexOptions.Singleline), "COMMIT"),
            (new Regex(@"^\s*rollback(?:\s+(?:tran|transaction|work)\b.*)?$", I | RegexOptions.Singleline), "ROLLBACK"),
        };
        // IF OBJECT_ID(..) IS [NOT] NULL / IF [NOT] EXISTS (..) followed by CREATE or DROP.
        static readonly Regex IfForm = new Regex(@"^\s*if\s+(?:not\s+)?(?:exists\s*" + Bal + @"|object_id\s*" + Bal + @"\s+is\s+(?:not\s+)?null)\s*(?:begin\s+)?(create|drop)\s+(table|view|index|unique\s+index)\b", I);
        // A whole-number column type followed by modifiers that include IDENTITY.
        static readonly Regex IdentityCol = new Regex(@"(?<![\w""])""?(?:(?:big|small|tiny)?int(?:eger)?|(?:numeric|decimal)""?\s*\(\s*\d+\s*(?:,\s*0\s*)?\))""?((?:\s+(?:not\s+null|null|primary\s+key|identity\s*(?:\(\s*\d+\s*,\s*\d+\s*\))?|constraint\s+(?:""[^""]*""|\w+)))+)", I);
        static readonly Regex TablePk = new Regex(@",\s*(?:constraint\s+(?:""[^""]*""|\w+)\s+)?primary\s+key\s*\([^)]*\)", I);

        /// <summary>Rewrites one T-SQL statement for SQLite. isText says whether a column name or
        /// @parameter holds text (for turning + into ||); it may be null.</summary>
        public static string Rewrite(string sql, Func<string, bool> isText = null)
        {
            var lits = new List<string>();
            string code = Mask(sql, lits);
            foreach (var (re, to) in Simple) code = re.Replace(code, to);
            code = IfForm.Replace(code, m => m.Groups[1].Value.ToLowerInvariant() == "create"
                ? "CREATE " + m.Groups[2].Value + " IF NOT EXISTS" : "DROP " + m.Groups[2].Value + " IF EXISTS");
            if (Regex.IsMatch(code, @"^\s*(?:create|alter)\s+table\b", I))
            {
                bool identity = false;
                code = IdentityCol.Replace(code, m =>
                {
                    if (!Regex.IsMatch(m.Groups[1].Value, @"\bidentity\b", I)) return m.Value;
                    identity = true;
                    return "INTEGER PRIMARY KEY AUTOINCREMENT";
                });
                if (identity) code = TablePk.Replace(code, "");
            }
            int pos = 0;
            var root = Parse(Tokenize(code), ref pos);
            Process(root, isText ?? (_ => false));
            return Regex.Replace(Render(root.Items), "\u0001(\\d+)\u0002", m => lits[int.Parse(m.Groups[1].Value)]);
        }

        /// <summary>Replaces string literals by placeholders (N'' loses its N), [x] by "x", drops comments.</summary>
        static string Mask(string s, List<string> lits)
        {
            var sb = new StringBuilder();
            for (int i = 0; i < s.Length; i++)
            {
                char c = s[i];
                if (c == '\'' || c == '[' || c == '"')
                {
                    int end = SkipQuoted(s, i);
                    string body = s.Substring(i, end - i);
                    if (c == '\'')
                    {
                        if (sb.Length > 0 && (sb[sb.Length - 1] == 'N' || sb[sb.Length - 1] == 'n') && (sb.Length == 1 || !IsWordChar(sb[sb.Length - 2])))
                            sb.Length--;
                        sb.Append('\u0001').Append(lits.Count).Append('\u0002');
                        lits.Add(body);
                    }
                    else if (c == '[')
                        sb.Append('"').Append(body.Substring(1, Math.Max(0, body.Length - 2)).Replace("]]", "]").Replace("\"", "\"\"")).Append('"');
                    else sb.Append(body);
                    i = end - 1;
                }
                else if (c == '-' && At(s, i + 1) == '-') { while (i + 1 < s.Length && s[i + 1] != '\n') i++; }
                else if (c == '/' && At(s, i + 1) == '*') { int e = s.IndexOf("*/", i + 2, StringComparison.Ordinal); i = e < 0 ? s.Length : e + 1; sb.Append(' '); }
                else sb.Append(c);
            }
            return sb.ToString();
        }

        // ---------------------------------------------------------------- tokens
        // Kinds: ' ' space, 'L' literal, 'N' number, 'W' word (may be dotted / "quoted"), 'O' operator,
        // ',' comma, 'R' already rewritten text. A group is a parenthesised list.
        sealed class Tok { public string Text; public char Kind; public bool Str; public Tok(string t, char k, bool str = false) { Text = t; Kind = k; Str = str; } }
        sealed class Grp { public List<object> Items = new List<object>(); }

        static readonly Regex TokRe = new Regex(@"\s+|\u0001\d+\u0002|\d+(?:\.\d*)?(?:[eE][+-]?\d+)?|(?:""[^""]*""|[\w@#$]+)(?:\s*\.\s*(?:""[^""]*""|[\w@#$]+|\*))*|\|\||<=|>=|<>|!=|.", RegexOptions.Singleline);

        static List<Tok> Tokenize(string code)
        {
            var list = new List<Tok>();
            foreach (Match m in TokRe.Matches(code))
            {
                string t = m.Value; char k;
                if (char.IsWhiteSpace(t[0])) k = ' ';
                else if (t[0] == '\u0001') k = 'L';
                else if (char.IsDigit(t[0])) k = 'N';
                else if (t[0] == '"' || IsWordChar(t[0])) k = 'W';
                else if (t == "(" || t == ")" || t == ",") k = t[0];
                else k = 'O';
                list.Add(new Tok(t, k));
            }
            return list;
        }

        static Grp Parse(List<Tok> toks, ref int pos)
        {
            var g = new Grp();
            while (pos < toks.Count)
            {
                var t = toks[pos++];
                if (t.Kind == '(') g.Items.Add(Parse(toks, ref pos));
                else if (t.Kind == ')') return g;
                else g.Items.Add(t);
            }
            return g;
        }

        static string Render(object o) => o is Tok t ? t.Text : "(" + Render(((Grp)o).Items) + ")";
        static string Render(IEnumerable<object> items) => string.Concat(items.Select(Render));
        static bool IsWord(object o, string w) => o is Tok t && t.Kind == 'W' && t.Text.Equals(w, StringComparison.OrdinalIgnoreCase);
        static bool IsSpace(object o) => o is Tok t && t.Kind == ' ';
        static int NextSolid(List<object> items, int i) { while (i < items.Count && IsSpace(items[i])) i++; return i; }

        static List<List<object>> Args(Grp g)
        {
            var args = new List<List<object>> { new List<object>() };
            foreach (var o in g.Items)
                if (o is Tok t && t.Kind == ',') args.Add(new List<object>()); else args[args.Count - 1].Add(o);
            return args;
        }

        static void Process(Grp g, Func<string, bool> isText)
        {
            foreach (var o in g.Items) if (o is Grp inner) Process(inner, isText);
            var items = g.Items;
            // function calls: name followed by a group
            for (int i = 0; i < items.Count; i++)
            {
                if (!(items[i] is Tok t) || t.Kind != 'W') continue;
                int j = NextSolid(items, i + 1);
                if (j >= items.Count || !(items[j] is Grp args)) continue;
                var rep = Function(t.Text.ToLowerInvariant(), args);
                if (rep == null) continue;
                items.RemoveRange(i, j - i + 1);
                items.Insert(i, rep);
            }
            Top(items);
            g.Items = Concat(items, isText);
        }

        static readonly HashSet<string> StringFuncs = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
            { "substr", "upper", "lower", "ltrim", "rtrim", "trim", "replace", "char", "nchar", "space", "str", "quotename", "format", "datename" };
        static readonly Dictionary<string, string> DateParts = new Dictionary<string, string>
            { ["year"] = "%Y", ["yy"] = "%Y", ["yyyy"] = "%Y", ["month"] = "%m", ["mm"] = "%m", ["m"] = "%m", ["day"] = "%d", ["dd"] = "%d", ["d"] = "%d",
              ["hour"] = "%H", ["hh"] = "%H", ["minute"] = "%M", ["mi"] = "%M", ["n"] = "%M", ["second"] = "%S", ["ss"] = "%S", ["s"] = "%S",
              ["dayofyear"] = "%j", ["dy"] = "%j", ["y"] = "%j", ["weekday"] = "%w", ["dw"] = "%w" };
        static readonly Dictionary<string, string> AddUnits = new Dictionary<string, string>
            { ["%Y"] = "years", ["%m"] = "months", ["%d"] = "days", ["%H"] = "hours", ["%M"] = "minutes", ["%S"] = "seconds" };

        /// <summary>Rewritten call, or null to keep it.</summary>
        static Tok Function(string name, Grp g)
        {
            var a = Args(g).Select(x => Render(x).Trim()).ToList();
            string Part(int i) => DateParts.TryGetValue(a[i].Trim('"').ToLowerInvariant(), out var p) ? p : null;
            switch (name)
            {
                case "cast":
                    int asAt = g.Items.FindLastIndex(o => IsWord(o, "as"));
                    if (asAt < 0) return null;
                    return Cast(Render(g.Items.Take(asAt)).Trim(), Render(g.Items.Skip(asAt + 1)).Trim(), null);
                case "convert" when a.Count >= 2:
                    return Cast(a[1], a[0], a.Count > 2 ? a[2] : null);
                case "left" when a.Count == 2: return new Tok($"substr({a[0]},1,{a[1]})", 'R', true);
                case "right" when a.Count == 2: return new Tok($"substr({a[0]},-({a[1]}))", 'R', true);
                case "charindex" when a.Count == 2: return new Tok($"instr({a[1]},{a[0]})", 'R');
                case "year": case "month": case "day":
                    return new Tok($"cast(strftime('{DateParts[name]}',{a[0]}) as integer)", 'R');
                case "datepart" when a.Count == 2 && Part(0) != null:
                    return new Tok($"(cast(strftime('{Part(0)}',{a[1]}) as integer){(Part(0) == "%w" ? "+1" : "")})", 'R');
                case "datediff" when a.Count == 3 && Part(0) != null:
                    string p = Part(0), x = a[1], y = a[2];
                    if (p == "%Y") return new Tok($"(strftime('%Y',{y})-strftime('%Y',{x}))", 'R');
                    if (p == "%m") return new Tok($"((strftime('%Y',{y})-strftime('%Y',{x}))*12+strftime('%m',{y})-strftime('%m',{x}))", 'R');
                    if (p == "%d" || p == "%j") return new Tok($"cast(julianday(date({y}))-julianday(date({x})) as integer)", 'R');
                    int per = p == "%H" ? 24 : p == "%M" ? 1440 : 86400;
                    return new Tok($"cast(round((julianday({y})-julianday({x}))*{per}) as integer)", 'R');
                case "dateadd" when a.Count == 3 && Part(0) != null && AddUnits.ContainsKey(Part(0)):
                    return new Tok($"replace(datetime({a[2]},({a[1]})||' {AddUnits[Part(0)]}'),' 00:00:00','')", 'R');
            }
            return null;
        }

        /// <summary>CAST/CONVERT to a T-SQL type, expressed with SQLite's storage classes.</summary>
        static Tok Cast(string expr, string type, string style)
        {
            var m = Regex.Match(Regex.Replace(type.ToLowerInvariant(), @"\s+", ""), @"^""?(\w+)""?(?:\((\w+)(?:,(\d+))?\))?$");
            if (!m.Success) return new Tok($"cast({expr} as {type})", 'R');
            string t = m.Groups[1].Value, n = m.Groups[2].Value, s = m.Groups[3].Value;
            bool hasLen = n.Length > 0 && char.IsDigit(n[0]);
            if (Regex.IsMatch(t, "^(?:big|small|tiny)?int(?:eger)?$|^bit$"))
                return new Tok($"cast({expr} as integer)", 'R');
            if (t.Contains("char") || t == "text" || t == "ntext" || t == "sysname")
            {
                string text = style?.Trim() == "112" ? $"replace(cast({expr} as text),'-','')" : $"cast({expr} as text)";
                return new Tok(hasLen ? $"substr({text},1,{n})" : text, 'R', true);
            }
            if (t == "date") return new Tok($"date({expr})", 'R');
            if (t.Contains("date")) return new Tok($"({expr})", 'R');
            if (t == "decimal" || t == "numeric")
                return new Tok(s.Length > 0 && s != "0" ? $"round(cast({expr} as real),{s})"
                             : hasLen ? $"cast(round(cast({expr} as real)) as integer)" : $"cast({expr} as real)", 'R');
            if (t.Contains("money") || t == "float" || t == "real") return new Tok($"cast({expr} as real)", 'R');
            return new Tok($"cast({expr} as {type})", 'R');
        }

        /// <summary>SELECT [DISTINCT] TOP n … → SELECT [DISTINCT] … LIMIT n (in this list only).</summary>
        static void Top(List<object> items)
        {
            int i = NextSolid(items, 0);
            if (i >= items.Count || !IsWord(items[i], "select")) return;
            i = NextSolid(items, i + 1);
            if (i < items.Count && (IsWord(items[i], "distinct") || IsWord(items[i], "all"))) i = NextSolid(items, i + 1);
            if (i >= items.Count || !IsWord(items[i], "top")) return;
            int n = NextSolid(items, i + 1);
            if (n >= items.Count) return;
            string count = Render(items[n]);
            int end = n + 1;
            int pc = NextSolid(items, end);
            bool percent = pc < items.Count && IsWord(items[pc], "percent");
            if (percent) end = pc + 1;
            items.RemoveRange(i, end - i);
            if (!percent) items.Add(new Tok(" limit " + count, 'R'));
        }

        static readonly HashSet<string> Keywords = new HashSet<string>(StringComparer.OrdinalIgnoreCase)
        {
            "select", "from", "where", "and", "or", "not", "as", "on", "then", "else", "when", "end", "case", "like", "in", "is",
            "between", "by", "order", "group", "having", "set", "values", "into", "union", "all", "distinct", "join", "inner",
            "outer", "left", "right", "cross", "limit", "exists", "asc", "desc", "escape", "update", "insert", "delete", "top"
        };
        static readonly HashSet<string> Comparisons = new HashSet<string> { "=", "<", ">", "<=", ">=", "<>", "!=" };

        /// <summary>T-SQL's + between strings is SQLite's ||: a run of + operands with a string operand becomes (a) || (b) || ….</summary>
        static List<object> Concat(List<object> items, Func<string, bool> isText)
        {
            var output = new List<object>();
            var seg = new List<object>();
            void Flush()
            {
                var operands = new List<List<object>> { new List<object>() };
                foreach (var o in seg)
                {
                    var cur = operands[operands.Count - 1];
                    object prev = cur.LastOrDefault(x => !IsSpace(x));
                    if (o is Tok t && t.Text == "+" && prev != null && !(prev is Tok p && p.Kind == 'O')) operands.Add(new List<object>());
                    else cur.Add(o);
                }
                if (operands.Count > 1 && operands.Any(op => IsString(op, isText)))
                {
                    string lead = seg.TakeWhile(IsSpace).Any() ? " " : "", trail = seg.AsEnumerable().Reverse().TakeWhile(IsSpace).Any() ? " " : "";
                    output.Add(new Tok(lead + string.Join(" || ", operands.Select(op => "(" + Render(op).Trim() + ")")) + trail, 'R', true));
                }
                else output.AddRange(seg);
                seg.Clear();
            }
            foreach (var o in items)
            {
                bool boundary = o is Tok t && (t.Kind == ',' || (t.Kind == 'O' && Comparisons.Contains(t.Text)) || (t.Kind == 'W' && Keywords.Contains(t.Text)));
                if (boundary) { Flush(); output.Add(o); } else seg.Add(o);
            }
            Flush();
            return output;
        }

        static bool IsString(List<object> operand, Func<string, bool> isText)
        {
            var xs = operand.Where(x => !IsSpace(x)).ToList();
            if (xs.Count == 1)
            {
                if (xs[0] is Grp g) return IsString(g.Items, isText);
                var t = (Tok)xs[0];
                return t.Kind == 'L' || t.Str || (t.Kind == 'W' && isText(t.Text));
            }
            if (xs.Count == 2 && xs[0] is Tok f && f.Kind == 'W' && xs[1] is Grp args)
            {
                if (StringFuncs.Contains(f.Text)) return true;
                if (Regex.IsMatch(f.Text, "^(?:ifnull|coalesce|max|min|nullif)$", I)) return Args(args).Any(x => IsString(x, isText));
            }
            return false;
        }
    }
}
