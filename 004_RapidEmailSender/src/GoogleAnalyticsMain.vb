' Shows a local intro page in the embedded browser on load, swaps it for the sign-up page on
' request, and hands control back through Form1.showmain.
Public Class GoogleAnalyticsMain
    Private Sub GoogleAnalyticsMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' The path is built from the executable's folder, so the intro page must sit beside the
        ' program.
        WebBrowser1.Navigate(Application.StartupPath & "\googleanalytics_intro.htm")


    End Sub
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click

        ' Loads the sign-up page into the same browser pane, replacing the intro page.
        WebBrowser1.Navigate("http://www.google.com/analytics/sign_up.html")

    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        ' This handler does not close or hide this form itself.
        Form1.showmain()
    End Sub
End Class
