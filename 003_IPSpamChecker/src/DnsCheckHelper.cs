/*
 * Builds and sends a DNS blacklist lookup. SpamCheck reverses the host's address bytes, appends
 * the blacklist zone, and sends an A query through Query to the given server. Any answer marks the
 * host as blocked. Lookup exceptions are not caught here and reach the caller.
 */
using System;
using Bdev.Net.Dns;
using System.Net;

namespace IPSpamChecker
{
    static class DnsCheckHelper
    {
        public static Response Query(IPAddress dnsServer, String domain, DnsType type)
        {
            // Create a new DNS request and add a question to it
            Request request = new Request();
            request.AddQuestion(new Question(domain, type, DnsClass.IN));
            // Use the Resolver to get a result from the given dns server.
            Response response = Resolver.Lookup(request, dnsServer);

            return response;
        }


        public static CheckResult SpamCheck(IPAddress dnsServer, IPAddress hostIP, string SpamDatabase)
        {
            Byte[] AddressBytes = hostIP.GetAddressBytes();
            string reverseIP = AddressBytes[3].ToString() + "." + AddressBytes[2].ToString() + "." + AddressBytes[1].ToString() + "." + AddressBytes[0].ToString();
            if (!SpamDatabase.StartsWith("."))
                SpamDatabase = "." + SpamDatabase;
            // With zone "bl.spamcop.net" the leading dot is added, giving
            // "10.2.0.192.bl.spamcop.net".
            string domain = reverseIP + SpamDatabase.ToLower();
            Response response = Query(dnsServer, domain, DnsType.A);
            // The first answer of any kind returns BLOCK; an empty answer list returns OK.
            foreach (Answer answer in response.Answers)
            {
                return CheckResult.BLOCK;
            }

            return CheckResult.OK;
        }
    }
}
