// Stand-in for SQL Server, written for this project: start-up (arguments, database file, init scripts) and the listener.
using System;
using System.Collections.Generic;
using System.IO;
using System.Net;
using System.Net.Sockets;
using System.Text;
using System.Text.RegularExpressions;
using System.Threading;

namespace SqlServerStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            Encoding.RegisterProvider(CodePagesEncodingProvider.Instance);
            // Listens on 14330 by default, not on 1433, SQL Server's default port.
            int port = 14330;
            string dbFile = "standin.db";
            var inits = new List<string>();
            for (int i = 0; i < args.Length; i++)
            {
                switch (args[i])
                {
                    case "--port": port = int.Parse(args[++i]); break;
                    case "--db": dbFile = args[++i]; break;
                    case "--init": inits.Add(args[++i]); break;
                    default:
                        Console.Error.WriteLine("usage: SqlServerStandIn [--port N] [--db file.db] [--init script.sql]...");
                        return 2;
                }
            }

            bool isNew = !File.Exists(dbFile) || new FileInfo(dbFile).Length == 0;
            var engine = new Engine(dbFile);
            engine.Exec("PRAGMA journal_mode=WAL");
            if (isNew)
            {
                int failures = 0;
                engine.RunBatch("BEGIN TRANSACTION", null, null);
                foreach (var file in inits)
                {
                    // A script is a series of batches separated by GO lines.
                    foreach (var batch in Regex.Split(File.ReadAllText(file), @"^\s*GO\s*(?:--.*)?$", RegexOptions.Multiline | RegexOptions.IgnoreCase))
                    {
                        var output = new TokenWriter();
                        engine.RunBatch(batch, null, output);
                        foreach (var err in output.Errors)
                        {
                            failures++;
                            Console.Error.WriteLine(Path.GetFileName(file) + ": " + err);
                        }
                    }
                }
                engine.RunBatch("COMMIT", null, null);
                if (failures > 0) Console.Error.WriteLine(failures + " statement(s) of the init scripts failed");
            }
            engine.Close();

            // Binds to the loopback address only, so other machines cannot connect, unlike SQL
            // Server with TCP enabled.
            var listener = new TcpListener(IPAddress.Loopback, port);
            listener.Start();
            Console.WriteLine("listening on 127.0.0.1:" + port);
            Console.Out.Flush();
            while (true)
            {
                var client = listener.AcceptTcpClient();
                client.NoDelay = true;
                new Thread(() => new TdsSession(client, dbFile).Run()) { IsBackground = true }.Start();
            }
        }
    }
}
