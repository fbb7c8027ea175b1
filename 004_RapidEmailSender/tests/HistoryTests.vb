Imports RapidEmailSender

Public Class HistoryTests
    Implements IDisposable

    ''' <summary>
    ''' Opens History from the main window with the row of the given ID selected.
    ''' </summary>
    Private Shared Function OpenHistory(ByVal id As Integer) As History
        Dim main As Form1 = MainWindow()
        main.ButtonX5.PerformClick()
        Dim screen As History = main.PanelScreen.Controls(0)
        screen.DataGridViewX1.ClearSelection()
        screen.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = id).Selected = True
        Return screen
    End Function

    Private Shared Function HistoryIds() As Long()
        Dim history As New historyDataSet
        Dim adapter As New historyDataSetTableAdapters.Table1TableAdapter
        adapter.Fill(history.Table1)
        Return (From row In history.Table1.Rows.Cast(Of DataRow)() Select CLng(row("ID"))).ToArray()
    End Function

    <Fact>
    Public Sub History_ShowsAndDeletesRows()
        Dim id As Integer = AddHistory(AddList("History"))
        Dim screen As History = OpenHistory(id)
        Assert.Equal({"Are you sure you want to delete?", "History successfully deleted."}, Run(AddressOf screen.ButtonItem5.PerformClick))
        Assert.DoesNotContain(CLng(id), HistoryIds())
        Assert.DoesNotContain(screen.DataGridViewX1.Rows.Cast(Of DataGridViewRow)(), Function(r) CInt(r.Cells(0).Value) = id)
        ' No row selected: the code's own message.
        screen.DataGridViewX1.ClearSelection()
        Assert.Equal({"Select a History item first and then try again."}, Run(AddressOf screen.ButtonItem10.PerformClick))
    End Sub

    <Fact>
    Public Sub History_Recipients_ShowsTheAddressesOfTheList()
        Dim id As Integer = AddHistory(AddList("Recipients", "a@example.com", True, True, "b@example.com", True, True))
        OpenHistory(id).ButtonItem2.PerformClick()
        Dim recipients As HistoryAddress = Global.RapidEmailSender.My.MyProject.Forms.HistoryAddress
        Assert.True(recipients.Visible)
        Assert.Equal({"a@example.com", "b@example.com"}, recipients.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells("email").Value)))
    End Sub

    ''' <summary>
    ''' Send All Unsent rewrites the job for History and Send From Begining rewrites it back for
    ''' SendNow; both start the sending program, whose log then tells the mode.
    ''' </summary>
    <Fact>
    Public Sub History_Resend_StartsTheSender_AndTheLogGetsTheMode()
        Dim buttons As New Dictionary(Of String, Func(Of History, DevComponents.DotNetBar.ButtonItem)) From {
            {"History", Function(screen) screen.ButtonItem10}, {"SendNow", Function(screen) screen.ButtonItem11}}
        For Each resend In buttons
            Dim id As Integer = AddHistory(AddList("Resend " & resend.Key))
            File.WriteAllText(ResData(id & ".smtcc"), "Mode=" & If(resend.Key = "History", "SendNow", "History"))
            Assert.Empty(Run(AddressOf resend.Value(OpenHistory(id)).PerformClick))
            Assert.Equal("Mode=" & resend.Key, File.ReadAllText(ResData(id & ".smtcc")))
            For i As Integer = 1 To 300
                If File.Exists(ResData(id & ".log")) Then Exit For
                Threading.Thread.Sleep(100)
            Next
            Assert.Equal("Started in " & resend.Key & " mode", File.ReadAllText(ResData(id & ".log")).Trim())
        Next
    End Sub

    ''' <summary>
    ''' The main window goes with the dialogs it owns; left to the finalizer, Mono fails on them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.RapidEmailSender.My.MyProject.Forms.Form1.Dispose()
    End Sub
End Class
