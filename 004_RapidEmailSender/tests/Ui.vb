' Helpers of the tests: the program's main window, clicks whose message boxes and modal dialogs
' are answered, and rows put into the program's database.
Imports System.Reflection

Module Ui
    Function MainWindow() As RapidEmailSender.Form1
        Dim main As RapidEmailSender.Form1 = Global.RapidEmailSender.My.MyProject.Forms.Form1
        main.Show()
        main.showmain()
        Return main
    End Function

    ''' <summary>
    ''' Runs click. Meanwhile each message box is answered Yes and its text kept, and each other
    ''' modal form is handed to handle until handle returns True.
    ''' </summary>
    Function Run(ByVal click As Action, Optional ByVal handle As Func(Of Form, Boolean) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Dim done As New HashSet(Of Form)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each f As Form In Application.OpenForms.Cast(Of Form)().ToList()
                        If Not f.Modal OrElse done.Contains(f) Then Continue For
                        done.Add(f)
                        If f.GetType().Name = "MessageBoxForm" Then
                            texts.Add(f.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(f))
                            f.DialogResult = DialogResult.Yes
                        ElseIf handle Is Nothing OrElse Not handle(f) Then
                            done.Remove(f)
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return texts
    End Function

    ''' <summary>
    ''' Adds a list with the given addresses (email, active, enabled) and returns its ID.
    ''' </summary>
    Function AddList(ByVal name As String, ByVal ParamArray addresses() As Object) As Integer
        Dim lists As New RapidEmailSender.listDataSet
        Dim adapter As New RapidEmailSender.listDataSetTableAdapters.listsTableAdapter
        lists.lists.Rows.Add(Nothing, name)
        adapter.Update(lists.lists)
        adapter.Fill(lists.lists)
        Dim id As Integer = lists.lists.Select("name = '" & name & "'")(0)("ID")
        For i As Integer = 0 To addresses.Length - 1 Step 3
            lists.addresses.Rows.Add(Nothing, addresses(i), "", "", "", id, addresses(i + 1), addresses(i + 2), Date.Now)
        Next
        Dim addressesAdapter As New RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter
        addressesAdapter.Update(lists.addresses)
        Return id
    End Function

    Function Emails(ByVal listid As Integer, Optional ByVal filter As String = "") As String()
        Dim lists As New RapidEmailSender.listDataSet
        Dim adapter As New RapidEmailSender.listDataSetTableAdapters.addressesTableAdapter
        adapter.Fill(lists.addresses)
        Return (From row In lists.addresses.Select("listID = " & listid & filter) Select CStr(row("email"))).ToArray()
    End Function

    ''' <summary>
    ''' A history row as the sending program leaves it; returns its ID.
    ''' </summary>
    Function AddHistory(ByVal listid As Integer) As Integer
        Using connection = RapidEmailSender.Database.Open(), command = connection.CreateCommand()
            command.CommandText = "INSERT INTO Table1 (HistoryDate, Subject, List, Total, Sent, Failed, Complete) VALUES (@date, 'News', @list, 2, 1, 1, 'No'); SELECT last_insert_rowid()"
            command.Parameters.AddWithValue("@date", Date.Now)
            command.Parameters.AddWithValue("@list", listid)
            Return CInt(command.ExecuteScalar())
        End Using
    End Function

    Function ResData(ByVal file As String) As String
        Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData), "ResData", file)
    End Function
End Module

Module HttpServer
    ''' <summary>
    ''' A local HTTP server that answers every request 200 OK, for InternetStatus's check through a
    ''' proxy setting; returns its port.
    ''' </summary>
    Function StartHttpServer() As Integer
        Dim listener As New Net.Sockets.TcpListener(Net.IPAddress.Loopback, 0)
        listener.Start()
        Dim thread As New Threading.Thread(
            Sub()
                Do
                    Using client = listener.AcceptTcpClient(), stream = client.GetStream()
                        stream.Read(New Byte(8191) {}, 0, 8192)
                        Dim answer As Byte() = Text.Encoding.ASCII.GetBytes("HTTP/1.1 200 OK" & vbCrLf & "Content-Length: 0" & vbCrLf & "Connection: close" & vbCrLf & vbCrLf)
                        stream.Write(answer, 0, answer.Length)
                    End Using
                Loop
            End Sub) With {.IsBackground = True}
        thread.Start()
        Return CType(listener.LocalEndpoint, Net.IPEndPoint).Port
    End Function
End Module
