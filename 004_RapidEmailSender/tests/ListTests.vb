Imports RapidEmailSender

Public Class ListTests
    Implements IDisposable
    ''' <summary>
    ''' Imports the contacts file into the list from the list manager and returns the dialog's result.
    ''' </summary>
    Private Shared Function Import(ByVal listid As Integer, ByVal choice As Integer, ByVal removeduplicate As Boolean) As String
        Dim main As Form1 = MainWindow()
        main.ButtonX1.PerformClick()
        main.ListsBindingSource.Position = main.ListsBindingSource.Find("ID", listid)
        main.ComboBoxEx1.SelectedIndex = choice
        main.CheckBoxX1.Checked = removeduplicate
        Dim result As String = Nothing
        Run(AddressOf main.ButtonX11.PerformClick,
            Function(f)
                Dim dialog As ImportOutlook = TryCast(f, ImportOutlook)
                If dialog Is Nothing OrElse dialog.ButtonX1.Text <> "Close" Then Return False
                result = dialog.LabelX2.Text
                dialog.ButtonX1.PerformClick()
                Return True
            End Function)
        Return result
    End Function

    <Fact>
    Public Sub ImportOutlook_AddsContacts_UpdatesDuplicates_AndDeletes()
        Dim id As Integer = AddList("Import")
        Dim contacts As String = Path.GetTempFileName()
        ' A comma stays within its field, and a distribution list among the contacts is passed over.
        File.WriteAllLines(contacts, {"ann@example.com,Ann,Acme, Inc", "List:Team", "bob@example.com,,"})
        Environment.SetEnvironmentVariable("OUTLOOK_CONTACTS_FILE", contacts)
        Assert.Equal("2 contacts has been imported from outlook.", Import(id, 0, True))
        Assert.Equal({"ann@example.com", "bob@example.com"}, Emails(id, " AND active = True"))
        Assert.Equal({"bob@example.com"}, Emails(id, " AND name = 'bob' AND Company IS NULL"))
        Assert.Equal({"ann@example.com"}, Emails(id, " AND name = 'Ann' AND Company = 'Acme, Inc'"))
        ' Duplicates are not added again; as unconfirmed they are marked inactive.
        Assert.Equal("0 contacts has been imported from outlook.", Import(id, 2, True))
        Assert.Equal({"ann@example.com", "bob@example.com"}, Emails(id, " AND active = False"))
        Assert.Equal("0 contacts has been imported from outlook.", Import(id, 1, False))
        Assert.Empty(Emails(id))
        Environment.SetEnvironmentVariable("OUTLOOK_CONTACTS_FILE", contacts & ".missing")
        Assert.Equal("Couldn't import data from outlook. Please check whether MS Outlook has been installed in your computer.", Import(id, 0, False))
    End Sub

    <Fact>
    Public Sub Export_WritesTheChosenAddressesOfTheList()
        ' The first of two lists is shown when the screen opens; it is exported without being chosen.
        Using connection = Database.Open(), command = connection.CreateCommand()
            command.CommandText = "DELETE FROM lists; DELETE FROM addresses"
            command.ExecuteNonQuery()
        End Using
        AddList("Export", "a@example.com", True, True, "b@example.com", False, True, "c@example.com", True, False)
        AddList("Other")
        Dim main As Form1 = MainWindow()
        main.ButtonX3.PerformClick()
        Dim screen As Export = main.PanelScreen.Controls(0)
        Dim file As String = Path.GetTempFileName()
        Dim export As Func(Of String()) =
            Function() Run(AddressOf screen.ButtonX1.PerformClick,
                Function(f)
                    Dim dialog As Export1 = f
                    dialog.TextBoxX1.Text = file
                    ' Clicked after this tick, so that the tick can answer the message box it shows.
                    dialog.BeginInvoke(New Action(AddressOf dialog.ButtonX2.PerformClick))
                    Return True
                End Function).ToArray()
        screen.CheckBoxX2.Checked = True
        Assert.Equal({"2 email addresses exported."}, export())
        Assert.Equal({"a@example.com", "c@example.com"}, IO.File.ReadAllLines(file))
        screen.CheckBoxX4.Checked = True
        Assert.Equal({"1 email addresses exported."}, export())
        Assert.Equal({"c@example.com"}, IO.File.ReadAllLines(file))
    End Sub

    <Fact>
    Public Sub VerifyList_RemovesOrDisablesInvalidAddresses()
        Dim id As Integer = AddList("Verify", "not-an-address", True, True, "ann@example.com", True, True)
        Dim other As Integer = AddList("Verify MX", "ann@example.invalid", True, True)
        Dim main As Form1 = MainWindow()
        main.ButtonX4.PerformClick()
        Dim screen As VerifyList = main.PanelScreen.Controls(0)
        Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:" & StartHttpServer())
        Dim verify As Func(Of Integer, String) =
            Function(listid)
                Dim result As String = Nothing
                screen.DataGridViewX1.ClearSelection()
                screen.DataGridViewX1.Rows.Cast(Of DataGridViewRow)().Single(Function(r) CInt(r.Cells(0).Value) = listid).Selected = True
                Run(AddressOf screen.ButtonX2.PerformClick,
                    Function(f)
                        Dim dialog As VerifyList1 = f
                        If Not dialog.ButtonX1.Enabled Then Return False
                        result = dialog.LabelX1.Text
                        dialog.ButtonX1.PerformClick()
                        Return True
                    End Function)
                Return result
            End Function
        screen.CheckBoxX2.Checked = False
        screen.ComboBoxEx1.SelectedIndex = 1
        Assert.Equal("2 email addresses checked, 1 invalid.", verify(id))
        Assert.Equal({"ann@example.com"}, Emails(id))
        screen.CheckBoxX2.Checked = True
        screen.ComboBoxEx1.SelectedIndex = 0
        Assert.Equal("1 email addresses checked, 1 invalid.", verify(other))
        Assert.Equal({"ann@example.invalid"}, Emails(other, " AND enabled = False"))
        ' No list chosen: the user is told so, not that the internet is down.
        screen.DataGridViewX1.ClearSelection()
        Assert.Equal({"Select a list first and then try again."}, Run(AddressOf screen.ButtonX2.PerformClick))
    End Sub

    ''' <summary>
    ''' The main window goes with the dialogs it owns; left to the finalizer, Mono fails on them.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Global.RapidEmailSender.My.MyProject.Forms.Form1.Dispose()
    End Sub
End Class
