Imports System.IO
Imports norroRo.API.WindowsLiveMail
Imports norroRo.API.WindowsMail
Imports Xunit

Public Class MailAccountsTests
    Private Shared Sub WriteAccount(folder As String, name As String, email As String)
        Directory.CreateDirectory(folder)
        File.WriteAllText(Path.Combine(folder, "account{" & Guid.NewGuid().ToString() & "}.oeaccount"),
            "<?xml version=""1.0"" encoding=""utf-8""?><MessageAccount><Account_Name type=""SZ"">" & name &
            "</Account_Name><SMTP_Email_Address type=""SZ"">" & email & "</SMTP_Email_Address></MessageAccount>")
    End Sub

    <Fact>
    Public Sub AccountsAreReadFromTheClientsAccountFiles()
        Dim store As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())
        Try
            Assert.Empty(WindowsMailAccount.GetAccounts(store))
            WriteAccount(Path.Combine(store, "Local Folders"), "Work", "work@example.com")
            WriteAccount(Path.Combine(store, "home (1)"), "Home", "home@example.com")
            File.WriteAllText(Path.Combine(store, "notes.txt"), "not an account")

            Dim mail = WindowsMailAccount.GetAccounts(store).OrderBy(Function(a) a.Name).ToList()
            Assert.Equal({"Home", "Work"}, mail.Select(Function(a) a.Name))
            Assert.Equal("work@example.com", mail(1).Email)
            Assert.Equal(Path.Combine(store, "Local Folders"), mail(1).Folder)

            Dim live As List(Of WindowsLiveMailAccount) = WindowsLiveMailAccount.GetAccounts(store)
            Assert.Equal(2, live.Count)
            Assert.Contains(live, Function(a) a.Email = "home@example.com" AndAlso a.Folder = Path.Combine(store, "home (1)"))
        Finally
            Directory.Delete(store, True)
        End Try
    End Sub
End Class
