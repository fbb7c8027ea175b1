' Loads Social.html from the program's own folder into the browser on open; the bar button calls
' Form1.showmain.
Public Class SocialMain

    Private Sub SocialMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The page must sit beside the executable, since the path comes from the startup folder.
        WebBrowser1.Navigate(Application.StartupPath & "\Social.html")
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Form1.showmain()
    End Sub
End Class
