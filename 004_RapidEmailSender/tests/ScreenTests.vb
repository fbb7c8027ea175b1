Imports RapidEmailSender

Public Class ScreenTests
    Private Shared Function BackItem(ByVal screen As Form) As DevComponents.DotNetBar.ButtonItem
        Return screen.GetType().GetFields(Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance Or Reflection.BindingFlags.Public) _
            .Select(Function(f) TryCast(f.GetValue(screen), DevComponents.DotNetBar.ButtonItem)) _
            .FirstOrDefault(Function(item) item IsNot Nothing AndAlso item.Text = "Back to Main Window")
    End Function

    <Fact>
    Public Sub MainWindow_OpensEachScreen_AndBackReturns()
        Dim main As Form1 = MainWindow()
        For Each button As DevComponents.DotNetBar.ButtonX In main.GroupPanel1.Controls
            If button.Tag = "Lists" Then Continue For
            button.PerformClick()
            Assert.True(main.PanelScreen.Visible)
            Dim screen As Form = main.PanelScreen.Controls(0)
            Assert.Equal(button.Tag, screen.Name)
            Dim back As DevComponents.DotNetBar.ButtonItem = If(BackItem(screen), main.ButtonItem1)
            back.PerformClick()
            Assert.True(main.GroupPanel1.Visible)
            Assert.True(screen.IsDisposed)
        Next
    End Sub

    <Fact>
    Public Sub Sender_SettingsSurviveRestart()
        Dim main As Form1 = MainWindow()
        main.ButtonX2.PerformClick()
        Dim screen As Sender = main.PanelScreen.Controls(0)
        screen.TextBoxX1.Text = "Ann"
        screen.TextBoxX2.Text = "ann@example.com"
        screen.TextBoxX3.Text = "reply@example.com"
        screen.CheckBoxX3.Checked = True
        Assert.Equal({"Settings saved."}, Run(AddressOf screen.ButtonX1.PerformClick))
        main.showmain()
        Global.RapidEmailSender.My.MySettings.Default.Reload()
        main.ButtonX2.PerformClick()
        screen = main.PanelScreen.Controls(0)
        Assert.Equal("Ann", screen.TextBoxX1.Text)
        Assert.Equal("ann@example.com", screen.TextBoxX2.Text)
        Assert.Equal("reply@example.com", screen.TextBoxX3.Text)
        Assert.True(screen.CheckBoxX3.Checked)
    End Sub

    <Fact>
    Public Sub VerifyList_ManageList_OpensListManager_AndBackReturnsToVerifyList()
        Dim main As Form1 = MainWindow()
        main.ButtonX4.PerformClick()
        CType(main.PanelScreen.Controls(0), VerifyList).ButtonItem4.PerformClick()
        Assert.True(main.GroupPanel2.Visible)
        main.ButtonX12.PerformClick()
        Assert.True(main.PanelScreen.Visible)
        Assert.IsType(Of VerifyList)(main.PanelScreen.Controls(0))
    End Sub

    <Fact>
    Public Sub ListManager_AddsRenamesAndDeletesLists()
        Dim main As Form1 = MainWindow()
        main.ButtonX1.PerformClick()
        main.ButtonX13.PerformClick()
        main.ListsBindingSource.Current("name") = "Friends"
        main.ButtonX10.PerformClick()
        Dim row As DataRow = main.ListDataSet.lists.Select("name = 'Friends'").Single()
        Assert.False(IsDBNull(row("ID")))
        row("name") = "Old friends"
        main.ButtonX10.PerformClick()
        Dim stored As New listDataSet
        Dim adapter As New listDataSetTableAdapters.listsTableAdapter
        adapter.Fill(stored.lists)
        Assert.Single(stored.lists.Select("name = 'Old friends'"))
        main.ListDataSet.lists.Select("name = 'Old friends'").Single().Delete()
        main.ButtonX10.PerformClick()
        adapter.Fill(stored.lists)
        Assert.Empty(stored.lists.Select("name = 'Old friends'"))
    End Sub

    ''' <summary>
    ''' The Backup screen starts BackupRestore.exe from the program's folder and ends the program,
    ''' so its click runs in a process of its own (Program.vb).
    ''' </summary>
    <Fact>
    Public Sub Backup_StartsBackupRestore_AndEndsTheProgram()
        Dim before As String() = BackupRestoreProcesses()
        Dim child As Process = Process.Start(New ProcessStartInfo("mono", """" & GetType(ScreenTests).Assembly.Location & """ backup") With {.UseShellExecute = False})
        Assert.True(child.WaitForExit(60000))
        Assert.Equal(0, child.ExitCode)
        Dim started As String() = {}
        For i As Integer = 1 To 100
            started = BackupRestoreProcesses().Except(before).ToArray()
            If started.Length > 0 Then Exit For
            Threading.Thread.Sleep(100)
        Next
        Assert.NotEmpty(started)
        For Each id As String In started
            Process.GetProcessById(CInt(id)).Kill()
        Next
    End Sub

    Private Shared Function BackupRestoreProcesses() As String()
        Return (From folder In Directory.GetDirectories("/proc") Where IsNumeric(Path.GetFileName(folder)) AndAlso
                    File.Exists(folder & "/cmdline") AndAlso ReadCmdline(folder).Contains("BackupRestore.exe")
                Select Path.GetFileName(folder)).ToArray()
    End Function

    Private Shared Function ReadCmdline(ByVal folder As String) As String
        Try
            Return File.ReadAllText(folder & "/cmdline")
        Catch ex As Exception
            Return ""
        End Try
    End Function
End Class
