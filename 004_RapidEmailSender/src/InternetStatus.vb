Public Class InternetStatus
    ''' <summary>
    ''' Returns True only when a response is received; any exception from the request, including an
    ''' HTTP error status, makes it return False.
    ''' </summary>
    Public Function IsConnectionAvailable() As Boolean
        ' Initialize the return value.
        Dim connectionAvailable As Boolean = False
        Dim testUri As New Uri("http://www.google.com/")
        Dim testWebReq As Net.WebRequest = System.Net.WebRequest.Create(testUri)
        Dim testWebRes As Net.WebResponse = Nothing
        Try
            ' Blocks the calling thread until the server answers, the request fails or it times
            ' out.
            testWebRes = testWebReq.GetResponse()
            testWebRes.Close()
            testWebReq = Nothing
            ' If we reach this point, then there is Internet access.
            connectionAvailable = True
        Catch ex As Exception
            ' There is no Internet access.
            If testWebRes IsNot Nothing Then testWebRes.Close()
            testWebReq = Nothing
            connectionAvailable = False
        End Try
        ' Return the value.
        Return connectionAvailable
    End Function

End Class
