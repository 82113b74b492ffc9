// Stand-in for the fintech web service, written for this project: start-up (arguments) and the HTTP listener on 127.0.0.1.
using System;
using System.Collections.Generic;
using System.Net;
using System.Threading;

namespace FintechApiStandIn
{
    static class Program
    {
        static int Main(string[] args)
        {
            int port = 14380;
            var accounts = new Dictionary<string, string>(StringComparer.Ordinal);
            for (int i = 0; i < args.Length; i++)
            {
                switch (args[i])
                {
                    case "--port": port = int.Parse(args[++i]); break;
                    case "--account":
                        // USER:PASSWORD of an online-service account the login answers for.
                        string a = args[++i];
                        int colon = a.IndexOf(':');
                        if (colon <= 0) goto default;
                        accounts[a.Substring(0, colon)] = a.Substring(colon + 1);
                        break;
                    default:
                        Console.Error.WriteLine("usage: FintechApiStandIn [--port N] [--account USER:PASSWORD]...");
                        return 2;
                }
            }

            var api = new Api(accounts);
            var listener = new HttpListener();
            listener.Prefixes.Add("http://127.0.0.1:" + port + "/");
            listener.Start();
            Console.WriteLine("listening on 127.0.0.1:" + port);
            Console.Out.Flush();
            while (true)
            {
                var context = listener.GetContext();
                ThreadPool.QueueUserWorkItem(_ => api.Handle(context));
            }
        }
    }
}
