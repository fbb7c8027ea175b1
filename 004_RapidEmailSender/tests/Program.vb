' Run as "RapidEmailSender.Tests.exe backup": shows the Backup screen from the main window and
' clicks its button, which starts BackupRestore.exe and ends this process.
Module Program
    Sub Main(ByVal args() As String)
        Dim main As RapidEmailSender.Form1 = Ui.MainWindow()
        main.ButtonX6.PerformClick()
        Global.RapidEmailSender.My.MyProject.Forms.Backup.ButtonX2.PerformClick()
    End Sub
End Module
