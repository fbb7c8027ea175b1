using System.IO;
using System.Net;
using IPSpamChecker;
using Xunit;

// Needs the stand-in blocklist server on 127.0.0.1:53 (stubs/dnsbl/start.sh).
public class IPSpamCheckerTests
{
    static readonly IPAddress Dns = IPAddress.Loopback;

    static CheckResult Check(IPSpamChecker.IPSpamChecker c, string ip) => c.CheckForSpam(IPAddress.Parse(ip));

    [Fact]
    public void ListedIpIsBlocked() => Assert.Equal(CheckResult.BLOCK, Check(new IPSpamChecker.IPSpamChecker(Dns), "127.0.0.2"));

    [Fact]
    public void UnlistedIpIsOk() => Assert.Equal(CheckResult.OK, Check(new IPSpamChecker.IPSpamChecker(Dns), "127.0.0.1"));

    [Fact]
    public void ZonesFileIsUsed()
    {
        string path = Path.GetTempFileName();
        File.WriteAllText(path, "<BLQueries><Query Description=\"Surriel\" value=\"psbl.surriel.com\" /></BLQueries>");
        var checker = new IPSpamChecker.IPSpamChecker(path, Dns);
        Assert.Equal(CheckResult.OK, Check(checker, "127.0.0.2"));
        Assert.Equal(CheckResult.BLOCK, Check(checker, "127.0.0.3"));
    }

    [Fact]
    public void UnreachableServerGivesErr()
    {
        var checker = new IPSpamChecker.IPSpamChecker(IPAddress.Parse("127.0.0.9"));
        Assert.Equal(CheckResult.ERR, Check(checker, "127.0.0.2"));
        Assert.NotNull(checker.LastError);
    }
}
