' Loads past send records into a read-only grid and acts on the selected row. Preview, log and
' export build paths under the user's roaming ResData folder from the row's first cell, the ID
' column, and open or copy files named after it. The two resend actions rewrite that row's .smtcc
' file and start SendMailConsole.exe beside the program with the file name. Delete removes the
' record through the table adapter and refills the grid, as Load and Refresh do. The recipients,
' preview, log, delete and export handlers show the error's message, so with no row selected
' SelectedRows(0) throws and the click tells why it did nothing.
Imports System.IO

Public Class History
    ''' <summary>
    ''' Used only by the Delete handler; confirmdelete returns a Boolean that gates the deletion.
    ''' </summary>
    Dim dialog As New DialogClass
    Private Sub History_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is True, so each Fill replaces the table's rows instead of appending to
        ' them.
        Me.Table1TableAdapter.Fill(Me.HistoryDataSet.Table1)

    End Sub

    Private Sub ButtonItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        Try
            Dim historyid As Integer
            ' Index 3 is the List column in the grid's column order. Its value is converted to
            ' Integer for HistoryAddress.mailid, and a value that will not convert throws into the
            ' Catch.
            historyid = DataGridViewX1.SelectedRows(0).Cells(3).Value
            HistoryAddress.mailid = historyid
            HistoryAddress.Show(Me)
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem3.Click
        Try
            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            ' The shell opens the file with whatever program handles .log, so for ID 7 it opens
            ' ResData\7.log. A missing file raises an exception whose message is shown.
            Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + ".log")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem1.Click
        Try
            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            Process.Start(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + ".html")
        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem5.Click
        Try
            Dim yes As Boolean
            ' Nothing is removed unless the user confirms.
            yes = dialog.confirmdelete("Are you sure you want to delete?")
            If (yes = True) Then
                Dim historyid As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
                Me.Table1TableAdapter.Delete(historyid)
                ' Refilling after the delete keeps the grid in step with the table, since the
                ' adapter works on the store and not on the bound rows.
                Me.Table1TableAdapter.Fill(Me.HistoryDataSet.Table1)
                MsgBox("History successfully deleted.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try

    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        Form1.showmain()
    End Sub

    Private Sub ButtonItem7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem7.Click
        Try
            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            SaveFileDialog1.Filter = "Text File (*.txt)|*.txt"
            Dim dialogresult As DialogResult = SaveFileDialog1.ShowDialog()
            ' Only Cancel stops here; any other result goes on to copy to FileName.
            If (dialogresult = Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If
            Dim destination As String

            destination = SaveFileDialog1.FileName
            ' The delivered list is stored as the ID followed by sent.txt, so ID 7 gives
            ' ResData\7sent.txt.
            If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + "sent.txt") Then
                FileCopy(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + "sent.txt", destination)
            Else
                MsgBox("Data file missing. Please contact with our support team for more details.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonItem8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem8.Click
        Try
            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            SaveFileDialog1.Filter = "Text File (*.txt)|*.txt"
            Dim dialogresult As DialogResult = SaveFileDialog1.ShowDialog()
            If (dialogresult = Windows.Forms.DialogResult.Cancel) Then
                Exit Sub
            End If
            Dim destination As String

            destination = SaveFileDialog1.FileName
            ' The undelivered list uses the suffix usent.txt, so ID 7 gives ResData\7usent.txt.
            If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + "usent.txt") Then
                FileCopy(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + "usent.txt", destination)
            Else
                MsgBox("Data file missing. Please contact with our support team for more details.")
            End If

        Catch ex As Exception
            MsgBox(ex.Message)
        End Try
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        Try
            ' Checked up front so the user gets a message instead of a silent failure.
            If (DataGridViewX1.SelectedRows.Count = 0) Then
                MsgBox("Select a History item first and then try again.")
                Exit Sub
            End If


            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            If IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + ".smtcc") Then
                Dim start As ProcessStartInfo = New ProcessStartInfo
                Dim filer As String = name + ".smtcc"
                Dim filetext As String = IO.File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + filer)
                ' Every occurrence of SendNow becomes History. The file is saved back to disk
                ' before launch, so the change stays for later sends too.
                filetext = filetext.Replace("SendNow", "History")
                IO.File.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + filer, filetext)
                start.FileName = Application.StartupPath + "\SendMailConsole.exe"
                ' Only the file name is passed, not the full ResData path.
                start.Arguments = filer
                Process.Start(start)
            Else
                MsgBox("Data file not found. Please contact our customer support for more details.")

            End If
        Catch ex As Exception
            MsgBox("Unexpected error occured. Contact with our support team")
        End Try

    End Sub

    Private Sub ButtonItem11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem11.Click
        Try
            If (DataGridViewX1.SelectedRows.Count = 0) Then
                MsgBox("Select a History item first and then try again.")
                Exit Sub
            End If

            Dim name As String = DataGridViewX1.SelectedRows(0).Cells(0).Value
            If IO.File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + name + ".smtcc") Then

                Dim start As ProcessStartInfo = New ProcessStartInfo
                Dim filer As String = name + ".smtcc"
                Dim filetext As String = IO.File.ReadAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + filer)
                ' A file that Send All Unsent rewrote for History is set back to SendNow.
                filetext = filetext.Replace("History", "SendNow")
                IO.File.WriteAllText(Environment.GetFolderPath(Environment.SpecialFolder.ApplicationData) + "\ResData\" + filer, filetext)
                start.FileName = Application.StartupPath + "\SendMailConsole.exe"
                start.Arguments = filer
                Process.Start(start)
            Else
                MsgBox("Data file not found. Please contact our customer support for more details.")

            End If
        Catch ex As Exception
            MsgBox("Unexpected error occured. Contact with our support team")
        End Try

    End Sub

    Private Sub ButtonItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem12.Click
        ' Reloads the grid so records written by a console send launched from this form show up.
        Me.Table1TableAdapter.Fill(Me.HistoryDataSet.Table1)
    End Sub

End Class
