' Stand-in for the Outlook interop assembly (Outlook itself cannot be had here), with only the
' members that ImportOutlook calls. The contacts folder is read from the plain text file named by
' the OUTLOOK_CONTACTS_FILE environment variable, one contact a line as "email,first name,company";
' blank fields stay empty strings; a line "List:name" is a distribution list. Without that file,
' New Application fails as it does when Outlook is not installed.
Namespace Microsoft.Office.Interop.Outlook

    Public Enum OlDefaultFolders
        olFolderContacts = 10
    End Enum

    Public Class Application
        Private ReadOnly contactsFile As String

        Public Sub New()
            contactsFile = Environment.GetEnvironmentVariable("OUTLOOK_CONTACTS_FILE")
            If String.IsNullOrEmpty(contactsFile) OrElse Not File.Exists(contactsFile) Then
                Throw New Exception("Retrieving the COM class factory for Outlook.Application failed: Outlook is not installed.")
            End If
        End Sub

        Public ReadOnly Property Session As [NameSpace]
            Get
                Return New [NameSpace](contactsFile)
            End Get
        End Property
    End Class

    Public Class [NameSpace]
        Private ReadOnly contactsFile As String

        Friend Sub New(ByVal contactsFile As String)
            Me.contactsFile = contactsFile
        End Sub

        Public Function GetDefaultFolder(ByVal folder As OlDefaultFolders) As MAPIFolder
            Return New MAPIFolder(contactsFile)
        End Function
    End Class

    Public Class MAPIFolder
        Public ReadOnly Items As Items

        Friend Sub New(ByVal contactsFile As String)
            Items = New Items(contactsFile)
        End Sub
    End Class

    Public Class Items
        Private ReadOnly contacts As New List(Of Object)

        Friend Sub New(ByVal contactsFile As String)
            For Each line As String In File.ReadAllLines(contactsFile)
                If line.Trim() = String.Empty Then Continue For
                If line.StartsWith("List:") Then
                    contacts.Add(New DistListItem)
                    Continue For
                End If
                Dim fields() As String = line.Split(New Char() {","c}, 3)
                Dim contact As New ContactItem
                contact.Email1Address = fields(0)
                If fields.Length > 1 Then contact.FirstName = fields(1)
                If fields.Length > 2 Then contact.CompanyName = fields(2)
                contacts.Add(contact)
            Next
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return contacts.Count
            End Get
        End Property

        ' Interop collections are 1-based.
        Public Function Item(ByVal index As Integer) As Object
            Return contacts(index - 1)
        End Function
    End Class

    Public Class DistListItem
    End Class

    Public Class ContactItem
        Public Email1Address As String = String.Empty
        Public FirstName As String = String.Empty
        Public CompanyName As String = String.Empty
    End Class

End Namespace
