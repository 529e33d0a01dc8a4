// Stand-in for Microsoft SQL Server, the database server of ZalteVio and Scheduler2.
// It listens on 127.0.0.1, speaks the TDS protocol (MS-TDS) that System.Data.SqlClient uses,
// and keeps the data in a SQLite file (Microsoft.Data.Sqlite). A new file is created from
// database/playout.sql.
// Usage: SqlServer [port=1433] [database file=playout.db] [schema file=database/playout.sql]
using System;
using System.Collections.Generic;
using System.Globalization;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Threading;
using Microsoft.Data.Sqlite;

namespace SqlServerStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
            int port = args.Length > 0 ? int.Parse(args[0]) : 1433;
            string dbPath = args.Length > 1 ? args[1] : "playout.db";
            string schema = args.Length > 2 ? args[2] : FindSchema();
            Database db;
            try { db = new Database(dbPath, schema); }
            catch (Exception ex) { Console.Error.WriteLine("Cannot open database: " + ex.Message); return 1; }
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("SQL Server stand-in listening on 127.0.0.1:" + port + ", database " + Path.GetFullPath(dbPath));
            while (true)
            {
                TcpClient client = listener.AcceptTcpClient();
                new Thread(() => new TdsSession(client, db).Run()) { IsBackground = true }.Start();
            }
        }

        // database/playout.sql, looked for upwards from the program's folder and the current folder.
        static string FindSchema()
        {
            foreach (string start in new[] { AppContext.BaseDirectory, Directory.GetCurrentDirectory() })
            {
                for (var dir = new DirectoryInfo(start); dir != null; dir = dir.Parent)
                {
                    string f = Path.Combine(dir.FullName, "database", "playout.sql");
                    if (File.Exists(f)) return f;
                }
            }
            return Path.Combine("database", "playout.sql");
        }
    }

    // The one SQLite connection, shared by all client sessions one request at a time.
    class Database
    {
        public readonly SqliteConnection Conn;
        public readonly object Lock = new object();

        public Database(string path, string schemaFile)
        {
            bool isNew = !File.Exists(path) || new FileInfo(path).Length == 0;
            Conn = new SqliteConnection(new SqliteConnectionStringBuilder { DataSource = path, Pooling = false }.ToString());
            Conn.Open();
            // SQL Server's default collation compares text without regard to case or trailing blanks.
            Conn.CreateCollation("CI", (a, b) => string.Compare(a.TrimEnd(' '), b.TrimEnd(' '), StringComparison.OrdinalIgnoreCase));
            // It compares datetimes by value, so "2026-12-15 10:00" and "2026-12-15 10:00:00.000" are one time.
            Conn.CreateCollation("DT", (a, b) => DateTime.TryParse(a, CultureInfo.InvariantCulture, DateTimeStyles.None, out var x) && DateTime.TryParse(b, CultureInfo.InvariantCulture, DateTimeStyles.None, out var y) ? x.CompareTo(y) : string.CompareOrdinal(a, b));
            if (!isNew) return;
            try
            {
                var rw = new SqlRewriter(this);
                foreach (var stmt in SqlRewriter.Split(File.ReadAllText(schemaFile)))
                {
                    using var cmd = Conn.CreateCommand();
                    cmd.CommandText = rw.Rewrite(stmt, null);
                    if (cmd.CommandText.Trim().Length > 0) cmd.ExecuteNonQuery();
                }
            }
            catch
            {
                Conn.Close();
                SqliteConnection.ClearAllPools();
                File.Delete(path);
                throw;
            }
        }

        // Columns that INSERT … VALUES without a column list fills: all but the identity column.
        public List<string> InsertableColumns(string table)
        {
            var cols = new List<string>();
            using var cmd = Conn.CreateCommand();
            cmd.CommandText = "SELECT name, type, pk FROM pragma_table_info($t)";
            cmd.Parameters.AddWithValue("$t", table);
            using var r = cmd.ExecuteReader();
            while (r.Read())
                if (!(r.GetInt64(2) == 1 && r.GetString(1).Equals("INTEGER", StringComparison.OrdinalIgnoreCase)))
                    cols.Add(r.GetString(0));
            return cols;
        }
    }
}
