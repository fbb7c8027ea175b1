Public Class SBTests
    Const Link As String = "http://x.example/p?a=1&b=2"
    Const ELink As String = "http%3A%2F%2Fx.example%2Fp%3Fa%3D1%26b%3D2"

    Private Shared Function Hrefs(ByVal html As String) As String()
        Return Regex.Matches(html, "href='([^']*)'").Cast(Of Match)().Select(Function(m) m.Groups(1).Value).ToArray()
    End Function

    <Fact>
    Public Sub SeveralSitesGiveTheirLinksInOrder()
        Dim html As String = New SB().createbookmark("T", Link, "facebook,dig,spurl", "16px", "8px")
        Assert.StartsWith("Share <a ", html)
        Assert.Equal({"http://www.facebook.com/share.php?v=4&amp;src=bm&amp;u=" & ELink,
                      "http://digg.com/submit?phase=2&amp;url=" & ELink,
                      "http://www.spurl.net/spurl.php?url=" & ELink & "&amp;title=T"}, Hrefs(html))
        Assert.Contains("style='width:16px; height:8px'", html)
    End Sub

    <Fact>
    Public Sub TitleAndLinkAreEscapedIntoEachLink()
        Dim all As String = "facebook,technorati,del.icio.us,reddit,dig,yahoo,blinklist,furl,spurl"
        Dim h() As String = Hrefs(New SB().createbookmark("Tom & Jerry's <b>", Link, all, "1", "1"))
        Assert.Equal(9, h.Length)
        Assert.All(h, Sub(x) Assert.Contains("=" & ELink, x))
        Assert.Equal(5, h.Count(Function(x) x.Contains("=Tom%20%26%20Jerry%27s%20%3Cb%3E")))
        Assert.All(h, Sub(x) Assert.DoesNotContain("[", x))
    End Sub

    <Fact>
    Public Sub UnknownSiteAddsNothing()
        Dim sb As New SB()
        Assert.Equal("Share", sb.createbookmark("T", Link, "digg,Reddit,nope", "1", "1"))
        Assert.Equal(sb.createbookmark("T", Link, "reddit", "1", "1"), sb.createbookmark("T", Link, "nope,reddit,", "1", "1"))
    End Sub
End Class
