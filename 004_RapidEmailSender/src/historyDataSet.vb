' The send history, one row a mailing, with its table adapter.
Public Class historyDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "historyDataSet"
        Tables.Add(Database.NewTable("Table1", "ID", GetType(Long), "HistoryDate", GetType(Date), "Subject", GetType(String),
            "List", GetType(Long), "Total", GetType(Long), "Sent", GetType(Long), "Failed", GetType(Long), "Complete", GetType(String)))
    End Sub

    Public ReadOnly Property Table1 As DataTable
        Get
            Return Tables("Table1")
        End Get
    End Property
End Class

Namespace historyDataSetTableAdapters
    Public Class Table1TableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SELECT ID, HistoryDate, Subject, List, Total, Sent, Failed, Complete FROM Table1")
        End Sub

        Public Sub Delete(ByVal id As Integer)
            Execute("DELETE FROM Table1 WHERE ID = @p0", id)
        End Sub
    End Class
End Namespace
