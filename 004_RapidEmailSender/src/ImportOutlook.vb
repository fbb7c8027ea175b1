Imports DevComponents.DotNetBar
Imports Microsoft.Office.Interop.Outlook
Imports System.ComponentModel.BackgroundWorker
Public Class ImportOutlook

    ''' <summary>
    ''' Set by the Cancel/Close button on the UI thread and polled by the worker loop; the
    ''' completion handler reads it to choose whether to save the partial import.
    ''' </summary>
    Dim cancelflag As Boolean = False

    ''' <summary>
    ''' Chooses the action per contact: 1 adds as active, 2 deletes, 3 adds as inactive; any other
    ''' value makes each contact a no-op. These public fields are read for every contact, so they
    ''' must be set before the worker starts.
    ''' </summary>
    Public userchoice1 As Int32
    Public removeduplicate1 As Boolean = False
    Public listid2 As Integer
  
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        cancelflag = False

        Dim worker As System.ComponentModel.BackgroundWorker
        worker = sender

        If (worker.CancellationPending) Then
            e.Result = "Cancel"
            Exit Sub
        End If

        ' Any exception inside the loop ends the whole import with the error text, and rows already
        ' added are not saved because the completion handler only saves on "done" or cancel.
        Try
            Dim app As New Microsoft.Office.Interop.Outlook.Application
            Dim ns As [NameSpace] = app.Session
            Dim contacts As Items = ns.GetDefaultFolder(OlDefaultFolders.olFolderContacts).Items
            Dim contact As Microsoft.Office.Interop.Outlook.ContactItem

            Dim itemcount As Integer
            itemcount = contacts.Count

            ' Interop collections are 1-based, so the loop runs from 1 to Count inclusive.
            For i As Integer = 1 To itemcount
                If cancelflag = True Then
                    Exit For
                End If
                ' A folder item that is not a contact, such as a distribution list, is passed over.
                contact = TryCast(contacts.Item(i), Microsoft.Office.Interop.Outlook.ContactItem)
                If contact Is Nothing Then Continue For
                ' The contact is packed as "email<Tab>first name<Tab>company", with the marker text
                ' standing in for a blank field; importoutlookbackground splits this back on tabs,
                ' so a comma in a name stays in its field.
                Dim data = String.Empty
                data = contact.Email1Address
                If contact.FirstName <> String.Empty Then
                    data &= vbTab + contact.FirstName
                Else
                    data &= vbTab + "Cant retrieve"
                End If
                If contact.CompanyName <> String.Empty Then
                    data &= vbTab + contact.CompanyName
                Else
                    data &= vbTab + "Cant retrieve"
                End If

                ' Invoke blocks until the UI thread has handled this contact, so the dataset and
                ' table adapter are only touched from the UI thread.
                Me.Invoke(New importoutlookDelegate(AddressOf importoutlookbackground), data)
                ' The Double result is rounded to an Integer; for 3 contacts, i=1 gives 33.33 ->
                ' 33, i=2 gives 66.67 -> 67 and i=3 gives 100.
                worker.ReportProgress((100 / contacts.Count) * i)
            Next
            contact = Nothing
            contacts = Nothing
        Catch
            e.Result = "Couldn't import data from outlook. Please check whether MS Outlook has been installed in your computer."
            Exit Sub
        End Try
        ' Reached only when the loop ends without an exception; the completion handler compares
        ' against this exact string.
        e.Result = "done"
    End Sub
    Private Delegate Sub importoutlookDelegate(ByVal Message As String)
    Public Sub importoutlookbackground(ByVal message As String)
        Dim tmparray() As String = message.Split(ControlChars.Tab)
        Select Case userchoice1
            Case 1 'only add listid
                Dim status As Integer = 0
                If removeduplicate1 = True Then
                    status = AddressesTableAdapter1.IsDuplicate(tmparray(0), listid2)
                End If
                ' Status stays 0 when duplicate checking is off, so every contact then becomes a
                ' new row. A non-zero IsDuplicate result instead updates the existing
                ' subscription.
                If status = 0 Then
                    Dim newdata = ListDataSet1.Tables("addresses").NewRow
                    newdata("email") = tmparray(0)
                    Dim tmparray2() As String = tmparray(0).Split("@"c)
                    newdata("LastName") = tmparray2(0)
                    If tmparray(1) = "Cant retrieve" Then
                        newdata("name") = tmparray2(0)
                    Else
                        newdata("name") = tmparray(1)
                    End If
                    If tmparray(2) <> "Cant retrieve" Then
                        newdata("Company") = tmparray(2)
                    End If
                    newdata("listID") = listid2
                    newdata("active") = True
                    newdata("enabled") = True
                    newdata("subscrdate") = Date.Now
                    ' Rows are only staged in the dataset here and are written to the database by
                    ' Update in RunWorkerCompleted.
                    ListDataSet1.addresses.Rows.Add(newdata)
                Else
                    AddressesTableAdapter1.UpdateSubscribeByEmail(True, tmparray(0), listid2)
                End If
            Case 2 'only delete
                ' Deletes go straight to the database, so they are not counted by the later Update
                ' call.
                AddressesTableAdapter1.DeleteAddress(tmparray(0), listid2)
            Case 3 'add as unconfirmed
                Dim status As Integer = 0
                If removeduplicate1 = True Then
                    status = AddressesTableAdapter1.IsDuplicate(tmparray(0), listid2)
                End If
                If status = 0 Then
                    Dim newdata = ListDataSet1.Tables("addresses").NewRow
                    newdata("email") = tmparray(0)
                    Dim tmparray2() As String = tmparray(0).Split("@"c)
                    newdata("LastName") = tmparray2(0)
                    If tmparray(1) = "Cant retrieve" Then
                        newdata("name") = tmparray2(0)
                    Else
                        newdata("name") = tmparray(1)
                    End If
                    If tmparray(2) <> "Cant retrieve" Then
                        newdata("Company") = tmparray(2)
                    End If
                    newdata("listID") = listid2
                    ' The same as case 1, except the row is stored inactive and the duplicate path
                    ' passes False.
                    newdata("active") = False
                    newdata("enabled") = True
                    newdata("subscrdate") = Date.Now
                    ListDataSet1.addresses.Rows.Add(newdata)
                Else
                    AddressesTableAdapter1.UpdateSubscribeByEmail(False, tmparray(0), listid2)
                End If
        End Select
    End Sub

    Private Sub BackgroundWorker1_ProgressChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BackgroundWorker1.ProgressChanged
        ProgressBarX1.Value = e.ProgressPercentage
        LabelX3.Text = "Importing from Outlook (" & e.ProgressPercentage & "% done)."
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As System.Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If cancelflag = False Then
            If e.Result = "done" Then
                ' Update returns the number of staged rows written, which becomes the reported
                ' count.
                Dim itemcount As Integer = AddressesTableAdapter1.Update(ListDataSet1.addresses)
                LabelX2.Text = itemcount & " contacts has been imported from outlook."
            Else
                LabelX2.Text = "Couldn't import data from outlook. Please check whether MS Outlook has been installed in your computer."
            End If
        Else
            ' On cancel, the rows staged before the loop stopped are still saved.
            Dim itemcount As Integer = AddressesTableAdapter1.Update(ListDataSet1.addresses)
            LabelX2.Text = "Operation cancelled. " & itemcount & " contacts has been imported."
            MsgBox(LabelX2.Text)
        End If
        LabelX3.Text = "Importing from Outlook (100% done)."
        ButtonX1.Text = "Close"
    End Sub

    Private Sub ImportOutlook_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        ' Set before closing so the worker loop and the completion handler both see the cancel.
        cancelflag = True
        If BackgroundWorker1.IsBusy Then
            BackgroundWorker1.CancelAsync()
        End If
        Me.Close()
    End Sub
End Class
