' Export's second step: writes the chosen addresses of list listid2 to a text file, one a line.
' userchoice picks them: 1 all, 2 subscribed (active), 3 unsubscribed, 4 disabled.
Public Class Export1
    Public listid2 As Integer
    Public userchoice As Integer

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        SaveFileDialog1.Filter = "Text File (*.txt)|*.txt"
        If SaveFileDialog1.ShowDialog() <> Windows.Forms.DialogResult.Cancel Then TextBoxX1.Text = SaveFileDialog1.FileName
    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        If TextBoxX1.Text = "" Then
            MsgBox("Choose a file to export to first.")
            Exit Sub
        End If
        AddressesTableAdapter1.Fill(ListDataSet1.addresses)
        Dim filter As String = "listID = " & listid2
        Select Case userchoice
            Case 2
                filter &= " AND active = True"
            Case 3
                filter &= " AND active = False"
            Case 4
                filter &= " AND enabled = False"
        End Select
        Dim emails = From row In ListDataSet1.addresses.Select(filter) Select CStr(row("email"))
        IO.File.WriteAllLines(TextBoxX1.Text, emails.ToArray())
        MsgBox(emails.Count() & " email addresses exported.")
        Me.Close()
    End Sub
End Class
