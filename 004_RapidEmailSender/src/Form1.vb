' The main window. Its bar's Main Window item always leads back here. Each button opens its screen, a borderless form that fills the window until its
' "Back to Main Window" item calls showmain. showmanagelist shows the list manager: the lists are
' edited in the grid (New List adds a row, Delete removes, typing renames) and saved through the table
' adapter, and the chosen list can take contacts from Outlook; Back reopens the calling screen.
Public Class Form1
    Dim managelistcaller As String

    Private Sub ShowPanel(ByVal panel As Control)
        For Each child As Control In New Control() {GroupPanel1, PanelScreen, GroupPanel2}
            child.Visible = child Is panel
        Next
    End Sub

    Private Sub OpenScreen(ByVal screen As Form)
        CloseScreen()
        screen.TopLevel = False
        screen.Dock = DockStyle.Fill
        PanelScreen.Controls.Add(screen)
        screen.Show()
        ShowPanel(PanelScreen)
    End Sub

    ''' <summary>
    ''' The screen is disposed, so the next open makes a new one that loads fresh data.
    ''' </summary>
    Private Sub CloseScreen()
        For Each screen As Form In PanelScreen.Controls.OfType(Of Form)().ToList()
            screen.Dispose()
        Next
    End Sub

    Sub showmain()
        CloseScreen()
        ShowPanel(GroupPanel1)
    End Sub

    Sub showmanagelist(ByVal caller As String)
        CloseScreen()
        managelistcaller = caller
        ShowPanel(GroupPanel2)
        ListsTableAdapter.Fill(ListDataSet.lists)
    End Sub

    ''' <summary>
    ''' The button's Tag names the screen; Lists opens the list manager, which returns here.
    ''' </summary>
    Private Sub ScreenButton_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click, ButtonX2.Click, ButtonX3.Click, ButtonX4.Click, ButtonX5.Click, ButtonX6.Click, ButtonX7.Click, ButtonX8.Click, ButtonX9.Click
        If sender.Tag = "Lists" Then
            showmanagelist("")
        Else
            OpenScreen(CallByName(My.Forms, sender.Tag, CallType.Get))
        End If
    End Sub

    Private Sub ButtonX10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX10.Click
        Me.Validate()
        ListsBindingSource.EndEdit()
        ListsTableAdapter.Update(ListDataSet.lists)
        ListsTableAdapter.Fill(ListDataSet.lists)
    End Sub

    Private Sub ButtonX13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX13.Click
        ListsBindingSource.AddNew()
    End Sub

    Private Sub ButtonX11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX11.Click
        If ListsBindingSource.Current Is Nothing OrElse IsDBNull(ListsBindingSource.Current("ID")) Then
            MsgBox("Select a saved list first and then try again.")
            Exit Sub
        End If
        ImportOutlook.listid2 = ListsBindingSource.Current("ID")
        ' 1 adds, 2 deletes, 3 adds as unconfirmed.
        ImportOutlook.userchoice1 = ComboBoxEx1.SelectedIndex + 1
        ImportOutlook.removeduplicate1 = CheckBoxX1.Checked
        ImportOutlook.ShowDialog(Me)
        ImportOutlook.Dispose()
    End Sub

    Private Sub ButtonX12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX12.Click
        If managelistcaller = "" Then
            showmain()
        Else
            OpenScreen(CallByName(My.Forms, managelistcaller, CallType.Get))
        End If
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        showmain()
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ComboBoxEx1.SelectedIndex = 0
    End Sub
End Class
