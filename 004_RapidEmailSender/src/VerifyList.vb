' Fills the form's list tables when it loads. Start passes the ID of the selected grid row to
' VerifyList1 and opens it as a modal dialog, but only when InternetStatus reports a connection.
' The toolbar buttons hand control back to Form1.
Imports System.Data.OleDb
Public Class VerifyList
    Dim checkinet As New InternetStatus
    Private Sub VerifyList_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is bound to this table, and ClearBeforeFill makes each load replace its rows.
        Me.ListWithCountTableAdapter.Fill(Me.ListDataSet.ListWithCount)
        Me.ListsTableAdapter.Fill(Me.ListDataSet.lists)

    End Sub

    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Try
            If (DataGridViewX1.SelectedRows.Count = 0) Then
                MsgBox("Select a list first and then try again.")
                Exit Sub
            End If
            If checkinet.IsConnectionAvailable() = True Then
                ' Cells(0) is the listID column.
                VerifyList1.listidtoget = CInt(DataGridViewX1.SelectedRows.Item(0).Cells(0).Value)
                VerifyList1.ShowDialog(Me)
            Else
                MsgBox("Your internet connection is not available. If you are getting this message while connected to the internet then contact our support team.")
            End If
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Form1.showmain()
    End Sub

    Private Sub ButtonItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem4.Click
        ' The string tells Form1 which form made the call.
        Form1.showmanagelist("VerifyList")
    End Sub
End Class
