' History's Recipients: the addresses of list mailid in a grid.
Public Class HistoryAddress
    Public mailid As Integer

    Private Sub HistoryAddress_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.AddressesTableAdapter1.Fill(Me.ListDataSet1.addresses)
        Me.AddressesBindingSource.Filter = "listID = " & mailid
    End Sub
End Class
