// Stand-in for the Bdev.Net.Dns library: only the members IPSpamChecker calls. The query is
// sent by the DnsClient package to the given server on port 53.
using System;
using System.Collections.Generic;
using System.Linq;
using System.Net;
using DnsClient;
using DnsClient.Protocol;

namespace Bdev.Net.Dns
{
    public enum DnsType { A = 1 }

    public enum DnsClass { IN = 1 }

    public class Question
    {
        public readonly string Domain;
        public readonly DnsType Type;
        public readonly DnsClass Class;

        public Question(string domain, DnsType type, DnsClass dnsClass)
        {
            Domain = domain;
            Type = type;
            Class = dnsClass;
        }
    }

    public class Request
    {
        internal readonly List<Question> Questions = new List<Question>();

        public void AddQuestion(Question question)
        {
            Questions.Add(question);
        }
    }

    public class Answer
    {
        public readonly DnsResourceRecord Record;

        internal Answer(DnsResourceRecord record)
        {
            Record = record;
        }

        public override string ToString()
        {
            return Record.ToString();
        }
    }

    public class Response
    {
        public readonly Answer[] Answers;

        internal Response(IEnumerable<Answer> answers)
        {
            Answers = answers.ToArray();
        }
    }

    public static class Resolver
    {
        // A name that does not exist gives no answers; a server that does not answer, or answers
        // with another error (refused, server failure), throws.
        public static Response Lookup(Request request, IPAddress dnsServer)
        {
            var options = new LookupClientOptions(new NameServer(dnsServer, 53))
            {
                UseCache = false,
                ThrowDnsErrors = false,
                Retries = 1,
                Timeout = TimeSpan.FromSeconds(2)
            };
            var client = new LookupClient(options);
            var answers = new List<Answer>();
            foreach (Question q in request.Questions)
            {
                IDnsQueryResponse result = client.Query(q.Domain, (QueryType)q.Type, (QueryClass)q.Class);
                if (result.HasError && result.Header.ResponseCode != DnsHeaderResponseCode.NotExistentDomain)
                    throw new DnsResponseException((DnsResponseCode)result.Header.ResponseCode, result.ErrorMessage);
                answers.AddRange(result.Answers.Select(r => new Answer(r)));
            }
            return new Response(answers);
        }
    }
}
