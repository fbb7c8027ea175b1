Public Class Restore

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        ' Launches the utility from the startup folder, then End stops this process at once,
        ' closing the program as the label warns.
        System.Diagnostics.Process.Start(Application.StartupPath & "/BackupRestore.exe")
        End
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Form1.showmain()
    End Sub
End Class
