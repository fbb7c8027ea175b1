' VerifyList's second step: checks each address of list listidtoget by the options ticked on the
' VerifyList screen that opened it (syntax, and a DNS MX query for the domain through the machine's
' resolver), then disables or removes the invalid ones as its action box says. Close is enabled
' when the check is done.
Imports DnsClient

Public Class VerifyList1
    Public listidtoget As Integer

    Private Sub VerifyList1_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Dim options As VerifyList = My.Forms.VerifyList
        Dim lookup As New LookupClient()
        Dim domains As New Dictionary(Of String, Boolean)
        Dim checkedcount As Integer = 0
        Dim invalidcount As Integer = 0
        AddressesTableAdapter1.Fill(ListDataSet1.addresses)
        For Each row As DataRow In ListDataSet1.addresses.Select("listID = " & listidtoget)
            Dim email As String = row("email").ToString()
            Dim valid As Boolean = True
            If options.CheckBoxX1.Checked Then
                valid = System.Text.RegularExpressions.Regex.IsMatch(email, "^[^@\s]+@[^@\s]+\.[^@\s]+$")
            End If
            If valid AndAlso options.CheckBoxX2.Checked Then
                Dim domain As String = email.Substring(email.IndexOf("@"c) + 1)
                If Not domains.ContainsKey(domain) Then
                    Try
                        domains(domain) = lookup.Query(domain, QueryType.MX).Answers.MxRecords().Any()
                    Catch ex As Exception
                        domains(domain) = False
                    End Try
                End If
                valid = domains(domain)
            End If
            checkedcount += 1
            If Not valid Then
                invalidcount += 1
                If options.ComboBoxEx1.SelectedIndex = 1 Then
                    row.Delete()
                Else
                    row("enabled") = False
                End If
            End If
            LabelX1.Text = checkedcount & " email addresses checked, " & invalidcount & " invalid."
            Application.DoEvents()
        Next
        AddressesTableAdapter1.Update(ListDataSet1.addresses)
        LabelX1.Text = checkedcount & " email addresses checked, " & invalidcount & " invalid."
        ButtonX1.Enabled = True
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub
End Class
