Public Class Export

    ''' <summary>
    ''' Fills the lists table that the combo box reads through ListsBindingSource, so stored lists
    ''' appear before the user picks one.
    ''' </summary>
    Private Sub Export_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.ListsTableAdapter.Fill(Me.ListDataSet.lists)

    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' SelectedValue is the ID column of the chosen row, as set by ValueMember.
        Export1.listid2 = CInt(Me.ComboBoxEx1.SelectedValue)
        ' The first checked option wins; if none is checked, the Else branch sends 4.
        If CheckBoxX1.Checked Then
            Export1.userchoice = 1
        ElseIf CheckBoxX2.Checked Then
            Export1.userchoice = 2
        ElseIf CheckBoxX3.Checked Then
            Export1.userchoice = 3
        Else
            Export1.userchoice = 4
        End If
        Export1.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Form1.showmain()
    End Sub

    Private Sub ButtonX7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX7.Click
        ' ClearBeforeFill is set, so reloading replaces rows rather than duplicating them.
        Me.ListsTableAdapter.Fill(Me.ListDataSet.lists)
    End Sub
End Class
