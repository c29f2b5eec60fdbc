// Stand-in for Microsoft SQL Server (SQL Server can't be installed here): a TDS 7.4 server on
// 127.0.0.1 speaking just enough of the protocol for the program's System.Data.SqlClient. Every
// statement is rewritten (SqlRewriter) and run on one SQLite file through Mono.Data.Sqlite; every
// answer is computed by SQLite.  Usage: mono SqlServer.exe PORT DIR   (STANDIN_TRACE=1 logs SQL)
// Each database is the file DIR/<name>.db; master always exists, CREATE DATABASE makes a new one,
// BACKUP DATABASE .. TO DISK copies one to a file.
using System;
using System.Collections.Generic;
using System.IO;
using System.Linq;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;
using Mono.Data.Sqlite;

namespace SqlServerStub
{
    static class Program
    {
        static int Main(string[] args)
        {
            if (args.Length < 2 || !int.TryParse(args[0], out int port))
            {
                Console.Error.WriteLine("usage: mono SqlServer.exe PORT DIR");
                return 2;
            }
            string dir = Path.GetFullPath(args[1]);
            Directory.CreateDirectory(dir);
            Session.CreateDb(Path.Combine(dir, "master.db"));
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine($"listening on 127.0.0.1:{port}");
            Console.Out.Flush();
            while (true)
            {
                var client = listener.AcceptTcpClient();
                client.NoDelay = true;
                new Thread(() => new Session(client, dir).Run()) { IsBackground = true }.Start();
            }
        }
    }

    /// <summary>One client connection: its own SQLite connection, transaction and SET options.</summary>
    sealed class Session
    {
        static readonly bool Trace = Environment.GetEnvironmentVariable("STANDIN_TRACE") == "1";
        static long lastTranId;
        const RegexOptions I = RegexOptions.IgnoreCase | RegexOptions.CultureInvariant;

        readonly TcpClient client;
        readonly string dir;
        SqliteConnection db;
        int packetSize = 4096;
        long tranId;
        bool noCount, fmtOnly;
        long schemaVersion = -1;
        Dictionary<string, bool> textColumns;

        public Session(TcpClient client, string dir) { this.client = client; this.dir = dir; }

        public static void CreateDb(string path)
        {
            using (var db = OpenDb(path))
            using (var cmd = db.CreateCommand()) { cmd.CommandText = "PRAGMA journal_mode=WAL"; cmd.ExecuteNonQuery(); }
        }

        public static SqliteConnection OpenDb(string path)
        {
            var c = new SqliteConnection("Data Source=" + path + ";Version=3;");
            c.Open();
            using (var cmd = c.CreateCommand()) { cmd.CommandText = "PRAGMA busy_timeout=30000"; cmd.ExecuteNonQuery(); }
            return c;
        }

        public void Run()
        {
            var net = client.GetStream();
            try
            {
                while (true)
                {
                    byte[] msg = Tds.ReadMessage(net, out byte type, out byte status);
                    if (msg == null) break;
                    if ((status & 0x18) != 0) Reset((status & 0x08) != 0);
                    var w = new TokenWriter();
                    switch (type)
                    {
                        case 0x12: Tds.Send(net, PreloginReply(), packetSize); continue;
                        case 0x10: Login(msg, w); break;
                        case 0x01: { var r = Body(msg); RunBatch(Encoding.Unicode.GetString(msg, r.Pos, msg.Length - r.Pos), null, w, false); break; }
                        case 0x03: Rpc(msg, w); break;
                        case 0x0E: TransactionRequest(msg, w); break;
                        case 0x06: w.Done(0xFD, 0x20, 0, 0); break;
                        default: w.Error(50000, $"request type 0x{type:X2} is not supported by the stand-in"); w.Done(0xFD, 2, 0, 0); break;
                    }
                    Tds.Send(net, w.ToArray(), packetSize);
                }
            }
            catch (IOException) { }
            catch (Exception e) { Console.Error.WriteLine("session ended: " + e); }
            finally { db?.Dispose(); client.Close(); }
        }

        static RequestReader Body(byte[] msg)
        {
            var r = new RequestReader(msg);
            if (msg.Length >= 4 && BitConverter.ToInt32(msg, 0) is int n && n >= 4 && n <= msg.Length && n < 1024) r.SkipAllHeaders();
            return r;
        }

        static byte[] PreloginReply() => new byte[]
        {
            0x00, 0, 26, 0, 6,  0x01, 0, 32, 0, 1,  0x02, 0, 33, 0, 1,  0x03, 0, 34, 0, 0,  0x04, 0, 34, 0, 1,  0xFF,
            0x0F, 0x00, 0x07, 0xD0, 0x00, 0x00,  0x02,  0x00,  0x00,
        };

        void Login(byte[] msg, TokenWriter w)
        {
            int size = BitConverter.ToInt32(msg, 8);
            packetSize = size >= 512 && size <= 32767 ? size : 4096;
            db?.Dispose();
            db = null;
            int at = BitConverter.ToUInt16(msg, 68), len = BitConverter.ToUInt16(msg, 70);
            string name = len == 0 ? "master" : Encoding.Unicode.GetString(msg, at, len * 2);
            string path = Path.Combine(dir, name + ".db");
            if (!File.Exists(path))
            {
                w.Error(4060, $"Cannot open database \"{name}\" requested by the login. The login failed.", 11);
                w.Done(0xFD, 0x02, 0, 0);
                return;
            }
            db = OpenDb(path);
            w.LoginReply();
        }

        /// <summary>Pooled reopen (status 0x08): roll back what the previous user left, restore SET options.</summary>
        void Reset(bool rollback)
        {
            noCount = fmtOnly = false;
            if (rollback && db != null) { try { Exec("ROLLBACK"); } catch (SqliteException) { } tranId = 0; }
        }

        void Exec(string sql) { using (var cmd = db.CreateCommand()) { cmd.CommandText = sql; cmd.ExecuteNonQuery(); } }

        // ------------------------------------------------------------------ requests
        void Rpc(byte[] msg, TokenWriter w)
        {
            var r = Body(msg);
            while (!r.AtEnd)
            {
                int nameLen = r.U16();
                string proc = nameLen == 0xFFFF ? (r.U16() == 10 ? "sp_executesql" : "(procedure id)") : r.Chars(nameLen);
                r.U16(); // option flags
                var args = new List<KeyValuePair<string, object>>();
                long mark = w.Mark;
                try
                {
                    while (!r.AtEnd && r.Peek() != 0xFF && r.Peek() != 0x80)
                    {
                        string name = r.BVarChar(); r.U8();
                        args.Add(new KeyValuePair<string, object>(name, r.TypedValue()));
                    }
                }
                catch (Exception e) { Fail(w, mark, e, true); return; }
                if (!r.AtEnd) r.U8(); // separator before the next RPC of the same request
                int more = r.AtEnd ? 0 : 1;
                string bare = Regex.Replace(proc, @"^(?:\[?(?:dbo|sys|master)\]?\.)+", "", I).Trim('[', ']');
                if (bare.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) && args.Count > 0 && args[0].Value is string sql)
                {
                    var pars = new Dictionary<string, object>(StringComparer.OrdinalIgnoreCase);
                    foreach (var a in args.Skip(2)) pars[a.Key] = ToSqlite(a.Value);
                    if (!RunBatch(sql, pars, w, true)) return;
                    w.Bytes(0x79, 0, 0, 0, 0);
                    w.Done(0xFE, more, 0, 0);
                }
                else if (bare.Equals("sp_reset_connection", StringComparison.OrdinalIgnoreCase)) { Reset(true); w.Done(0xFE, more, 0, 0); }
                else
                {
                    w.Error(2812, $"Could not find stored procedure '{proc}'. (the SQLite stand-in only runs sp_executesql)");
                    w.Done(0xFE, 2, 0, 0);
                    return;
                }
            }
        }

        void TransactionRequest(byte[] msg, TokenWriter w)
        {
            var r = Body(msg);
            int request = r.U16();
            try
            {
                var none = new byte[0];
                switch (request)
                {
                    case 5: // begin
                        Exec("BEGIN IMMEDIATE");
                        tranId = Interlocked.Increment(ref lastTranId);
                        w.EnvChange(8, BitConverter.GetBytes(tranId), none);
                        break;
                    case 7: // commit
                        Exec("COMMIT");
                        w.EnvChange(9, none, BitConverter.GetBytes(tranId));
                        tranId = 0;
                        break;
                    case 8: // rollback, or rollback to a savepoint
                        string name = r.AtEnd ? "" : r.BVarChar();
                        if (name.Length > 0 && tranId != 0) { Exec($"ROLLBACK TO \"{name.Replace("\"", "\"\"")}\""); break; }
                        try { Exec("ROLLBACK"); } catch (SqliteException) { } // SQLite may have ended it already
                        w.EnvChange(10, none, BitConverter.GetBytes(tranId));
                        tranId = 0;
                        break;
                    case 9: // save
                        Exec($"SAVEPOINT \"{r.BVarChar().Replace("\"", "\"\"")}\"");
                        break;
                    default:
                        throw new NotSupportedException($"transaction manager request {request} is not supported by the stand-in");
                }
                w.Done(0xFD, 0, 0, 0);
            }
            catch (Exception e) { Fail(w, w.Mark, e, false); }
        }

        // ------------------------------------------------------------------ statements
        /// <summary>Runs every statement of a batch; stops at the first error. False when one failed.</summary>
        bool RunBatch(string sql, Dictionary<string, object> pars, TokenWriter w, bool rpc)
        {
            var stmts = SqlRewriter.Split(sql);
            for (int k = 0; k < stmts.Count; k++)
            {
                long mark = w.Mark;
                try { Statement(stmts[k], pars, w, rpc, k == stmts.Count - 1); }
                catch (Exception e)
                {
                    Console.Error.WriteLine($"error in: {stmts[k]}\n  {e.GetType().Name}: {e.Message}");
                    Fail(w, mark, e, rpc);
                    return false;
                }
            }
            if (stmts.Count == 0 && !rpc) w.Done(0xFD, 0, 0, 0);
            return true;
        }

        static void Fail(TokenWriter w, long mark, Exception e, bool rpc)
        {
            w.Truncate(mark);
            string m = e is SqliteException ? e.Message.Trim().Split('\n').Last().Trim() : e.Message; // drop "SQLite error" line
            int number = Regex.IsMatch(m, "UNIQUE constraint|PRIMARY KEY must be unique|is not unique", I) ? 2627
                : m.Contains("no such table") ? 208 : m.Contains("no such column") ? 207
                : m.Contains("NOT NULL constraint") ? 515 : m.Contains("FOREIGN KEY constraint") ? 547
                : m.Contains("syntax error") ? 102 : m.Contains("database is locked") ? 1222 : 50000;
            w.Error(number, m);
            w.Done(rpc ? (byte)0xFE : (byte)0xFD, 0x02, 0, 0);
        }

        static readonly Regex SetOption = new Regex(@"^SET\s+(\w+)\s+(ON|OFF)\s*$", I);
        static readonly Regex NoOp = new Regex(@"^(?:SET|USE|PRINT|DBCC)\b", I);
        static readonly Regex Backup = new Regex(@"^\s*BACKUP\s+DATABASE\s+(?:(?<dbpar>@\w+)|\[?(?<db>[^\]\s]+)\]?)\s+TO\s+DISK\s*=\s*(?:N?'(?<path>(?:[^']|'')*)'|(?<pathpar>@\w+))\s*$", I);
        static readonly Regex Dml = new Regex(@"^\s*(insert|update|delete|replace)\b", I);

        void Statement(string stmt, Dictionary<string, object> pars, TokenWriter w, bool rpc, bool last)
        {
            byte done = rpc ? (byte)0xFF : (byte)0xFD;
            int more = rpc || !last ? 1 : 0;
            var set = SetOption.Match(stmt);
            if (set.Success)
            {
                bool on = set.Groups[2].Value.Equals("ON", StringComparison.OrdinalIgnoreCase);
                if (set.Groups[1].Value.Equals("NOCOUNT", StringComparison.OrdinalIgnoreCase)) noCount = on;
                if (set.Groups[1].Value.Equals("FMTONLY", StringComparison.OrdinalIgnoreCase)) fmtOnly = on;
            }
            if (set.Success || NoOp.IsMatch(stmt)) { w.Done(done, more, 0, 0); return; }
            var create = Regex.Match(stmt, @"^\s*CREATE\s+DATABASE\s+\[?([^\]\s;]+)\]?\s*$", I);
            if (create.Success)
            {
                string path = Path.Combine(dir, create.Groups[1].Value + ".db");
                if (File.Exists(path)) throw new Exception($"Database '{create.Groups[1].Value}' already exists. Choose a different database name.");
                CreateDb(path);
                w.Done(done, more, 0, 0);
                return;
            }
            var backup = Backup.Match(stmt);
            if (backup.Success)
            {
                string name = backup.Groups["db"].Success ? backup.Groups["db"].Value : (string)pars[backup.Groups["dbpar"].Value];
                string target = backup.Groups["path"].Success ? backup.Groups["path"].Value.Replace("''", "'") : (string)pars[backup.Groups["pathpar"].Value];
                string path = Path.Combine(dir, name + ".db");
                if (!File.Exists(path)) throw new Exception($"Database '{name}' does not exist. Make sure that the name is entered correctly.");
                File.Delete(target); // SQL Server appends to an existing file; SQLite's VACUUM INTO refuses one
                using (var from = OpenDb(path))
                using (var cmd = from.CreateCommand())
                {
                    cmd.CommandText = "VACUUM INTO @to"; // a consistent copy of the committed data
                    cmd.Parameters.Add(new SqliteParameter("@to", target));
                    cmd.ExecuteNonQuery();
                }
                w.Done(done, more, 0, 0);
                return;
            }

            string sql = SqlRewriter.Rewrite(stmt, name => IsText(name, pars));
            if (Trace) Console.Error.WriteLine($"T-SQL> {stmt}\n   =>  {sql}");
            if (fmtOnly && !Regex.IsMatch(sql, @"^\s*(select|with|pragma)\b", I)) { w.Done(done, more, 0, 0); return; }
            using (var cmd = db.CreateCommand())
            {
                cmd.CommandText = sql;
                foreach (var p in pars ?? new Dictionary<string, object>()) // unused ones are ignored by SQLite
                    cmd.Parameters.Add(new SqliteParameter(p.Key, p.Value ?? DBNull.Value));
                using (var rd = cmd.ExecuteReader())
                {
                    if (rd.FieldCount > 0)
                    {
                        var cols = ResultSet.Read(rd, fmtOnly, out var rows);
                        w.ColMetadata(cols);
                        foreach (var row in rows) w.Row(cols, row);
                        w.Done(done, more | (noCount ? 0 : 0x10), 0xC1, rows.Count);
                        return;
                    }
                    var dml = Dml.Match(sql);
                    if (dml.Success && !noCount)
                    {
                        string verb = dml.Groups[1].Value.ToLowerInvariant();
                        w.Done(done, more | 0x10, verb == "delete" ? 0xC4 : verb == "update" ? 0xC5 : 0xC3, Math.Max(0, rd.RecordsAffected));
                    }
                    else w.Done(done, more, 0, 0);
                }
            }
        }

        /// <summary>SQLite value for an RPC parameter: dates as 'yyyy-MM-dd[ HH:mm:ss]' text so they compare with date literals.</summary>
        static object ToSqlite(object v)
        {
            switch (v)
            {
                case null: return null;
                case bool b: return b ? 1L : 0L;
                case decimal d: return (double)d;
                case DateTime t: return ResultSet.DateText(t);
                case TimeSpan ts: return ts.ToString(@"hh\:mm\:ss");
                case Guid g: return g.ToString().ToUpperInvariant();
                case int or short or byte: return Convert.ToInt64(v);
                default: return v;
            }
        }

        /// <summary>Does this column name (any table) or @parameter hold text? Used to turn + into ||.</summary>
        bool IsText(string word, Dictionary<string, object> pars)
        {
            if (word.StartsWith("@")) return pars != null && pars.TryGetValue(word, out var v) && v is string;
            string col = word.Substring(word.LastIndexOf('.') + 1).Trim('"');
            using (var cmd = db.CreateCommand())
            {
                cmd.CommandText = "PRAGMA schema_version";
                long version = Convert.ToInt64(cmd.ExecuteScalar());
                if (version != schemaVersion || textColumns == null)
                {
                    textColumns = new Dictionary<string, bool>(StringComparer.OrdinalIgnoreCase);
                    cmd.CommandText = "SELECT p.name, p.type FROM sqlite_master m, pragma_table_info(m.name) p WHERE m.type IN ('table','view')";
                    using (var rd = cmd.ExecuteReader())
                        while (rd.Read())
                        {
                            string name = rd.GetString(0), type = rd.IsDBNull(1) ? "" : rd.GetString(1).ToLowerInvariant();
                            bool text = type.Contains("char") || type.Contains("text") || type.Contains("clob");
                            textColumns[name] = text && (!textColumns.TryGetValue(name, out bool before) || before);
                        }
                    schemaVersion = version;
                }
            }
            return textColumns.TryGetValue(col, out bool isText) && isText;
        }
    }
}
