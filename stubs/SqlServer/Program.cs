// Stands in for Microsoft SQL Server: a TDS listener on 127.0.0.1 that keeps the data in a SQLite file
// (Mono.Data.Sqlite) and turns the T-SQL the suite sends into SQLite's dialect (see Dialect.cs).
// Usage: mono SqlServerStandIn.exe [port (default 1433, 0 = any free port)] [data file (default Salary.sqlite beside the exe)]
//        [stdin: stop when standard input closes, i.e. when the process that started it ends]
using System;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Threading;

namespace SqlServerStandIn
{
    public static class Program
    {
        public static int Main(string[] args)
        {
            int port = args.Length > 0 ? int.Parse(args[0]) : 1433;
            string file = args.Length > 1 ? args[1]
                : Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "Salary.sqlite");
            Dialect.RegisterFunctions();
            // write-ahead log: readers of one session do not block the writer of another
            using (var db = new Mono.Data.Sqlite.SqliteConnection("Data Source=" + file + ";Version=3;Pooling=False"))
            {
                db.Open();
                using (var c = db.CreateCommand()) { c.CommandText = "PRAGMA journal_mode=WAL"; c.ExecuteNonQuery(); }
            }
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("listening on 127.0.0.1:" + ((IPEndPoint)listener.LocalEndpoint).Port + " data " + Path.GetFullPath(file));
            Console.Out.Flush();
            if (args.Length > 2 && args[2] == "stdin")
                new Thread(() => { Console.In.ReadToEnd(); Environment.Exit(0); }) { IsBackground = true }.Start();
            while (true)
            {
                TcpClient client = listener.AcceptTcpClient();
                var session = new Session(client, file);
                new Thread(session.Run) { IsBackground = true }.Start();
            }
        }
    }
}
