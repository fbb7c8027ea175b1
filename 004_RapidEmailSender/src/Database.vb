' The program's SQLite database, kept in ApplicationData\ResData\RapidEmailSender.db beside the
' other data files and created from schema.sql, which ships beside the program, on first use.
Imports Mono.Data.Sqlite

Friend Module Database
    Function Open() As SqliteConnection
        Dim folder As String = IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ResData")
        Dim file As String = IO.Path.Combine(folder, "RapidEmailSender.db")
        Dim create As Boolean = Not IO.File.Exists(file)
        IO.Directory.CreateDirectory(folder)
        Dim connection As New SqliteConnection("Data Source=" & file)
        connection.Open()
        If create Then
            Dim schema As String = IO.Path.Combine(IO.Path.GetDirectoryName(GetType(Database).Assembly.Location), "schema.sql")
            Using command As New SqliteCommand(IO.File.ReadAllText(schema), connection)
                command.ExecuteNonQuery()
            End Using
        End If
        Return connection
    End Function

    ''' <summary>
    ''' Builds a table from pairs of column name and type.
    ''' </summary>
    Function NewTable(ByVal name As String, ByVal ParamArray columns() As Object) As DataTable
        Dim table As New DataTable(name)
        For i As Integer = 0 To columns.Length - 1 Step 2
            table.Columns.Add(CStr(columns(i)), CType(columns(i + 1), Type))
        Next
        Return table
    End Function
End Module

''' <summary>
''' Fills a table from one query and writes the table's changes back; the derived adapters add
''' their own commands, which take their values as parameters @p0, @p1, ...
''' </summary>
Public Class TableAdapter
    Inherits System.ComponentModel.Component

    Public Property ClearBeforeFill As Boolean = True
    Private ReadOnly selectSql As String

    Protected Sub New(ByVal selectSql As String)
        Me.selectSql = selectSql
    End Sub

    Public Function Fill(ByVal table As DataTable) As Integer
        If ClearBeforeFill Then table.Clear()
        Using connection As SqliteConnection = Database.Open(), adapter As New SqliteDataAdapter(selectSql, connection)
            Return adapter.Fill(table)
        End Using
    End Function

    Public Function Update(ByVal table As DataTable) As Integer
        Using connection As SqliteConnection = Database.Open(), adapter As New SqliteDataAdapter(selectSql, connection), builder As New SqliteCommandBuilder(adapter)
            Return adapter.Update(table)
        End Using
    End Function

    Protected Function Execute(ByVal sql As String, ByVal ParamArray values() As Object) As Object
        Using connection As SqliteConnection = Database.Open(), command As New SqliteCommand(sql, connection)
            For i As Integer = 0 To values.Length - 1
                command.Parameters.AddWithValue("@p" & i, values(i))
            Next
            Return command.ExecuteScalar()
        End Using
    End Function
End Class
