Imports System.IO

Namespace Global.norroRo.API.WindowsMail
    ''' <summary>
    ''' A Windows Mail account, as a profile dialog holds it: read from the account file
    ''' (*.oeaccount, an XML MessageAccount) that the client keeps in its store folder.
    ''' </summary>
    Public Class WindowsMailAccount
        ''' <summary>
        ''' The account's name as the client shows it.
        ''' </summary>
        Public Property Name As String

        ''' <summary>
        ''' The account's e-mail address.
        ''' </summary>
        Public Property Email As String

        ''' <summary>
        ''' The folder that holds the account file and the account's messages.
        ''' </summary>
        Public Property Folder As String

        ''' <summary>
        ''' Where Windows Mail keeps its store for the current user.
        ''' </summary>
        Public Shared ReadOnly Property StoreFolder As String
            Get
                Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft", "Windows Mail")
            End Get
        End Property

        ''' <summary>
        ''' The accounts whose files lie in the store folder or below it; none when it is missing.
        ''' </summary>
        Public Shared Function GetAccounts(store As String) As List(Of WindowsMailAccount)
            Return ReadAccounts(Of WindowsMailAccount)(store)
        End Function

        Friend Shared Function ReadAccounts(Of T As {WindowsMailAccount, New})(store As String) As List(Of T)
            Dim accounts As New List(Of T)
            If Not Directory.Exists(store) Then Return accounts
            For Each file As String In Directory.GetFiles(store, "*.oeaccount", SearchOption.AllDirectories)
                Dim account As XElement = XDocument.Load(file).Root
                accounts.Add(New T With {
                    .Name = CStr(account.Element("Account_Name")),
                    .Email = CStr(account.Element("SMTP_Email_Address")),
                    .Folder = Path.GetDirectoryName(file)})
            Next
            Return accounts
        End Function
    End Class
End Namespace

Namespace Global.norroRo.API.WindowsLiveMail
    ''' <summary>
    ''' A Windows Live Mail account, as a profile dialog holds it. Its account file has the same
    ''' form as Windows Mail's, in a folder of its own below the store.
    ''' </summary>
    Public Class WindowsLiveMailAccount
        Inherits WindowsMail.WindowsMailAccount

        ''' <summary>
        ''' Where Windows Live Mail keeps its store for the current user.
        ''' </summary>
        Public Shared Shadows ReadOnly Property StoreFolder As String
            Get
                Return Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.LocalApplicationData), "Microsoft", "Windows Live Mail")
            End Get
        End Property

        Public Shared Shadows Function GetAccounts(store As String) As List(Of WindowsLiveMailAccount)
            Return ReadAccounts(Of WindowsLiveMailAccount)(store)
        End Function
    End Class
End Namespace
