' The mailing lists and their addresses, with the table adapters that read and write them.
Public Class listDataSet
    Inherits DataSet

    Public Sub New()
        DataSetName = "listDataSet"
        Tables.Add(Database.NewTable("lists", "ID", GetType(Long), "name", GetType(String)))
        Tables.Add(Database.NewTable("ListWithCount", "listID", GetType(Long), "name", GetType(String), "Expr1", GetType(Long)))
        Tables.Add(Database.NewTable("addresses", "ID", GetType(Long), "email", GetType(String), "name", GetType(String),
            "LastName", GetType(String), "Company", GetType(String), "listID", GetType(Long), "active", GetType(Boolean),
            "enabled", GetType(Boolean), "subscrdate", GetType(Date)))
    End Sub

    Public ReadOnly Property lists As DataTable
        Get
            Return Tables("lists")
        End Get
    End Property

    Public ReadOnly Property ListWithCount As DataTable
        Get
            Return Tables("ListWithCount")
        End Get
    End Property

    Public ReadOnly Property addresses As DataTable
        Get
            Return Tables("addresses")
        End Get
    End Property
End Class

Namespace listDataSetTableAdapters
    Public Class listsTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SELECT ID, name FROM lists")
        End Sub
    End Class

    ''' <summary>
    ''' Each list with the number of its addresses in Expr1.
    ''' </summary>
    Public Class ListWithCountTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SELECT lists.ID AS listID, lists.name, COUNT(addresses.ID) AS Expr1 FROM lists LEFT JOIN addresses ON addresses.listID = lists.ID GROUP BY lists.ID, lists.name")
        End Sub
    End Class

    Public Class addressesTableAdapter
        Inherits TableAdapter
        Public Sub New()
            MyBase.New("SELECT ID, email, name, LastName, Company, listID, active, enabled, subscrdate FROM addresses")
        End Sub

        ''' <summary>
        ''' The number of times the address is already in the list; 0 when it is not.
        ''' </summary>
        Public Function IsDuplicate(ByVal email As String, ByVal listid As Integer) As Integer
            Return CInt(Execute("SELECT COUNT(*) FROM addresses WHERE email = @p0 AND listID = @p1", email, listid))
        End Function

        Public Sub UpdateSubscribeByEmail(ByVal active As Boolean, ByVal email As String, ByVal listid As Integer)
            Execute("UPDATE addresses SET active = @p0 WHERE email = @p1 AND listID = @p2", active, email, listid)
        End Sub

        Public Sub DeleteAddress(ByVal email As String, ByVal listid As Integer)
            Execute("DELETE FROM addresses WHERE email = @p0 AND listID = @p1", email, listid)
        End Sub
    End Class
End Namespace
