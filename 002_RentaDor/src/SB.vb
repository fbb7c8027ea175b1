''' <summary>
''' Builds an HTML fragment of share links, one image link per recognised service name in a
''' comma-separated list, each pointing at that service's submit URL for the given page.
''' createbookmark percent-encodes the page link and title once with EncodeQueryValue and
''' substitutes them into each service's template. It then escapes the finished URL and the image
''' size values with AttributeEncode so they fit inside single-quoted attributes. URLEncode is a
''' separate character-by-character encoder that depends on SetSafeChars having filled the shared
''' m_SafeChar table first, which it ensures by calling it on entry.
''' </summary>
Public Class SB

    ''' <summary>
    ''' Indexed by character code 0 to 255; True means URLEncode copies the character unchanged.
    ''' SetSafeChars fills it.
    ''' </summary>
    Dim m_SafeChar(255) As Boolean
    ''' <summary>
    ''' Each template holds "[siteurl]" and sometimes "[title]" placeholders, which createbookmark
    ''' replaces with already percent-encoded values. Replacing a placeholder that a template lacks
    ''' leaves it unchanged.
    ''' </summary>
    Private facebookurl As String = "http://www.facebook.com/share.php?v=4&src=bm&u=[siteurl]"
    Private technoratiurl As String = "http://technorati.com/faves?add=[siteurl]"
    Private delurl As String = "http://del.icio.us/post?url=[siteurl]"
    Private redditurl As String = "http://reddit.com/submit?url=[siteurl]&title=[title]"
    Private digurl As String = "http://digg.com/submit?phase=2&url=[siteurl]"
    Private yahoourl As String = "http://myweb2.search.yahoo.com/myresults/bookmarklet?t=[title]&u=[siteurl]"
    Private blinklisturl As String = "http://www.blinklist.com/index.php?Action=Blink/addblink.php&Url=[siteurl]&Title=[title]"

    Private furlurl As String = "http://www.furl.net/storeIt.jsp?t=[title]&u=[siteurl]"
    Private spurlurl As String = "http://www.spurl.net/spurl.php?url=[siteurl]&title=[title]"
    ''' <summary>
    ''' The result always begins with "Share", and one link is appended per matching name, in list
    ''' order. Unknown names and repeats are not rejected: "reddit,foo,reddit" gives two Reddit
    ''' links and nothing for "foo", and an empty list gives just "Share".
    ''' </summary>
    Public Function createbookmark(ByVal bookmarktitle As String, ByVal bookmarklink As String, ByVal sitename As String, ByVal imagewidth As String, ByVal imageheight As String) As String
        Dim sitesarr() As String = sitename.Split(","c)
        Dim bookmarkhtml As String = "Share"
        ' The link and title are encoded once, before the loop, so every service reuses the same
        ' encoded values.
        Dim encodedlink As String = EncodeQueryValue(bookmarklink)
        Dim encodedtitle As String = EncodeQueryValue(bookmarktitle)
        ' Width and height go unchecked into the inline style, escaped only so they cannot close
        ' the attribute.
        Dim widthattr As String = AttributeEncode(imagewidth)
        Dim heightattr As String = AttributeEncode(imageheight)
        For Each site As String In sitesarr


            ' Names must equal a Case label exactly, with no trimming. In "facebook, reddit" the
            ' second entry is " reddit", so only Facebook is produced.
            Select Case site
                Case "facebook"
                    Dim facebooklink As String = facebookurl.Replace("[siteurl]", encodedlink)
                    ' The href is single-quoted, so AttributeEncode escaping "'" keeps the URL
                    ' inside the attribute. The browser decodes "&amp;" back to "&" before
                    ' following the link.
                    bookmarkhtml &= " <a href='" & AttributeEncode(facebooklink) & "'><img src='http://images.example/facebook.jpg' alt='Share with Facebook' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "technorati"
                    Dim technoratilink As String = technoratiurl.Replace("[siteurl]", encodedlink)
                    technoratilink = technoratilink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(technoratilink) & "'><img src='http://images.example/technorati.jpg' alt='Share with Technorati'  border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "del.icio.us"
                    Dim delurllink As String = delurl.Replace("[siteurl]", encodedlink)
                    delurllink = delurllink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(delurllink) & "'><img src='http://images.example/del.jpg' alt='Share with Del.Icio.Us' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "reddit"
                    Dim redditlink As String = redditurl.Replace("[siteurl]", encodedlink)
                    redditlink = redditlink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(redditlink) & "'><img src='http://images.example/reddit.jpg' alt='Share with Reddit' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "dig"
                    Dim diglink As String = digurl.Replace("[siteurl]", encodedlink)
                    diglink = diglink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(diglink) & "'><img src='http://images.example/dig.jpg' alt='Digg It' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "yahoo"
                    Dim yahoolink As String = yahoourl.Replace("[siteurl]", encodedlink)
                    yahoolink = yahoolink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(yahoolink) & "'><img src='http://images.example/yahoo.jpg' alt='Share with Yahoo' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "blinklist"
                    Dim blinklistlink As String = blinklisturl.Replace("[siteurl]", encodedlink)
                    blinklistlink = blinklistlink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(blinklistlink) & "'><img src='http://images.example/blinklist.jpg' alt='Share with BlinkList' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "furl"
                    Dim furllink As String = furlurl.Replace("[siteurl]", encodedlink)
                    furllink = furllink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(furllink) & "'><img src='http://images.example/furl.jpg' alt='Share with Furl' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
                Case "spurl"
                    Dim spurllink As String = spurlurl.Replace("[siteurl]", encodedlink)
                    spurllink = spurllink.Replace("[title]", encodedtitle)
                    bookmarkhtml &= " <a href='" & AttributeEncode(spurllink) & "'><img src='http://images.example/spurl.jpg' alt='Share with Spurl' border='0' style='width:" & widthattr & "; height:" & heightattr & "'/></a>"
            End Select
        Next
        Return bookmarkhtml
    End Function

    ''' <summary>
    ''' Null and empty both give an empty string. Otherwise Uri.EscapeDataString percent-encodes
    ''' reserved characters: "a b&amp;c" becomes "a%20b%26c", so the value cannot add its own query
    ''' parameters to the template.
    ''' </summary>
    Private Shared Function EncodeQueryValue(ByVal value As String) As String
        If value Is Nothing OrElse value.Length = 0 Then Return String.Empty
        Return Uri.EscapeDataString(value)
    End Function

    Private Shared Function AttributeEncode(ByVal value As String) As String
        If value Is Nothing Then Return String.Empty
        ' Ampersand must be replaced first; otherwise the "&" of each entity added later would be
        ' escaped again, e.g. "&#39;" would become "&amp;#39;". Example: "a&b's" gives
        ' "a&amp;b&#39;s".
        Return value.Replace("&", "&amp;").Replace("'", "&#39;").Replace("""", "&quot;").Replace("<", "&lt;").Replace(">", "&gt;")
    End Function

    ''' <summary>
    ''' Walks the text one character at a time. Characters marked safe in m_SafeChar are copied as
    ''' they are, and every other character becomes "%" plus two hex digits of its code, e.g. "/"
    ''' (47) becomes "%2F".
    ''' </summary>
    Private Function URLEncode(ByVal txt As String) As String
        ' The table must be filled before the loop reads it. Otherwise every entry would still be
        ' False and even letters would be escaped.
        SetSafeChars()
        Dim ch As String
        Dim chNum As Integer
        Dim i As Integer
        Dim retval As String = ""

        txt = txt.Replace(" ", "+")

        For i = 1 To Len(txt)
            ch = Mid(txt, i, 1)
            chNum = Asc(ch)
            If m_SafeChar(chNum) Then
                retval = retval & ch
            Else
                ' Hex gives no leading zero, so "0" is prefixed and the last two characters are
                ' kept. A code of 10 gives "A", then "0A", and so "%0A".
                retval = retval & "%" & Right("0" & Hex(chNum), 2)
            End If
        Next

        Return retval
    End Function
    ''' <summary>
    ''' Set once the table is filled, so SetSafeChars does the filling only once per instance.
    ''' </summary>
    Private safeCharsInitialized As Boolean
    ''' <summary>
    ''' Marks only the ASCII digits (48-57), uppercase letters (65-90) and lowercase letters
    ''' (97-122) as safe, and all other codes up to 255 as unsafe. The flag is set before the loops
    ''' run.
    ''' </summary>
    Private Sub SetSafeChars()
        If safeCharsInitialized Then Exit Sub
        Dim i As Integer
        safeCharsInitialized = True
        For i = 0 To 47
            m_SafeChar(i) = False
        Next

        For i = 48 To 57
            m_SafeChar(i) = True
        Next

        For i = 58 To 64
            m_SafeChar(i) = False
        Next

        For i = 65 To 90
            m_SafeChar(i) = True
        Next

        For i = 91 To 96
            m_SafeChar(i) = False
        Next

        For i = 97 To 122
            m_SafeChar(i) = True
        Next

        For i = 123 To 255
            m_SafeChar(i) = False
        Next
    End Sub

End Class
