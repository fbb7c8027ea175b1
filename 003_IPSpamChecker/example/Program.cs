using System;
using System.Net;

namespace IPSpamCheckerExample
{
    /// <summary>
    /// Usage: IPSpamCheckerExample ip [zones.xml] [dnsServer]; the DNS server defaults to
    /// 127.0.0.1, where stubs/dnsbl/start.sh runs the stand-in blocklist server.
    /// </summary>
    static class Program
    {
        static int Main(string[] args)
        {
            if (args.Length == 0)
            {
                Console.WriteLine("Usage: IPSpamCheckerExample ip [zones.xml] [dnsServer]");
                return 2;
            }
            IPAddress dnsServer = IPAddress.Loopback;
            string zones = null;
            for (int i = 1; i < args.Length; i++)
            {
                if (!IPAddress.TryParse(args[i], out IPAddress address))
                    zones = args[i];
                else
                    dnsServer = address;
            }
            var checker = zones == null
                ? new IPSpamChecker.IPSpamChecker(dnsServer)
                : new IPSpamChecker.IPSpamChecker(zones, dnsServer);
            var result = checker.CheckForSpam(IPAddress.Parse(args[0]));
            Console.WriteLine(result);
            if (result == IPSpamChecker.CheckResult.ERR)
                Console.WriteLine(checker.LastError.Message);
            return 0;
        }
    }
}
