' Starts the backup utility from the program's own folder and then quits, or hands control back to
' the main window.
Imports System.Windows.Forms

Public Class Backup

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click

        ' End stops the whole program at once, so any unsaved work is lost.
        Process.Start(Application.StartupPath & "/BackupRestore.exe")
        End

    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Form1.showmain()
    End Sub
End Class
