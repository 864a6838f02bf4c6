Imports System.IO
Imports System.Net
Imports System.Net.Sockets
Imports System.Reflection
Imports System.Threading
Imports norroRo.Class
Imports Xunit

Public Class SqlInstallWizardTests
    ' Serves the stand-in setup program on 127.0.0.1 for any path, or answers a download with the status given.
    Private Shared Function Serve(ByRef host As String, status As Integer) As HttpListener
        Dim probe As New TcpListener(IPAddress.Loopback, 0)
        probe.Start()
        Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
        probe.Stop()
        host = "http://127.0.0.1:" & port
        Dim setup As Byte() = File.ReadAllBytes(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "SqlServerSetup.exe"))
        Dim server As New HttpListener()
        server.Prefixes.Add(host & "/")
        server.Start()
        Dim worker As New Thread(Sub()
                                     While server.IsListening
                                         Try
                                             Dim context As HttpListenerContext = server.GetContext()
                                             If context.Request.HttpMethod <> "HEAD" Then context.Response.StatusCode = status
                                             context.Response.ContentLength64 = If(status = 200 OrElse context.Request.HttpMethod = "HEAD", setup.Length, 0)
                                             If context.Request.HttpMethod <> "HEAD" AndAlso status = 200 Then context.Response.OutputStream.Write(setup, 0, setup.Length)
                                             context.Response.Close()
                                         Catch ex As Exception
                                         End Try
                                     End While
                                 End Sub) With {.IsBackground = True}
        worker.Start()
        Return server
    End Function

    Private Shared Sub Field(wizard As SqlInstallWizard, name As String, value As Object)
        GetType(SqlInstallWizard).GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).SetValue(wizard, value)
    End Sub

    Private Shared Function Log(wizard As SqlInstallWizard) As TextBox
        Return wizard.TextBox1
    End Function

    ' Runs the wizard from its first page through the download and the setup, as a person would.
    Private Shared Function RunWizard(exitCode As String, finished As Func(Of SqlInstallWizard, Boolean), ByRef logText As String, Optional status As Integer = 200) As SqlInstallWizard
        Dim host As String = Nothing
        Dim server As HttpListener = Serve(host, status)
        Environment.SetEnvironmentVariable("SQLSERVER_DOWNLOAD_HOST", host)
        Environment.SetEnvironmentVariable("SQLSERVER_SETUP_EXITCODE", exitCode)
        Dim wizard As New SqlInstallWizard With {.ReqAppName = "Archive"}
        wizard.Serial = GetType(SqlInstallWizard).GetField("_productName", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(wizard)
        Try
            File.Delete(Path.Combine(Path.GetTempPath(), "setup_x64.exe"))
            wizard.Show()
            Application.DoEvents()
            wizard.ButtonTabPage1Next.PerformClick()
            Application.DoEvents()
            wizard.RadioButton1.Checked = True
            wizard.ButtonTabPage2Next.PerformClick()
            Dim deadline As DateTime = DateTime.Now.AddSeconds(60)
            While Not finished(wizard) AndAlso DateTime.Now < deadline
                Application.DoEvents()
                Thread.Sleep(20)
            End While
            Assert.True(File.Exists(Path.Combine(Path.GetTempPath(), "setup_x64.exe")))
            logText = Log(wizard).Text
            Return wizard
        Finally
            Field(wizard, "CancelInstall", True)
            wizard.Dispose()
            server.Stop()
            Environment.SetEnvironmentVariable("SQLSERVER_SETUP_EXITCODE", Nothing)
        End Try
    End Function

    <Fact>
    Public Sub DownloadsRunsTheSetupAndFillsTheSummary()
        Dim logText As String = Nothing
        Dim wizard As SqlInstallWizard = RunWizard(Nothing, Function(w) w.Server IsNot Nothing, logText)
        Assert.True(wizard.IsInstalled)
        Assert.Equal(Environment.MachineName & "\INSTANCE_NAME", wizard.Server)
        Assert.Equal("<USER_NAME>", wizard.User)
        Assert.False(String.IsNullOrEmpty(wizard.Password))
        Assert.Contains(wizard.Password, wizard.TextBox2.Text)
    End Sub

    <Fact>
    Public Sub AFailingSetupLeavesItUninstalledAndLogsTheFailure()
        Dim failed As String = Localization.ResourceStrings.SqlServerInstallationFailed
        Dim logText As String = Nothing
        Dim wizard As SqlInstallWizard = RunWizard("1", Function(w) Log(w).Text.Contains(failed), logText)
        Assert.False(wizard.IsInstalled)
        Assert.Contains(failed, logText)
        Assert.Null(wizard.Server)
    End Sub

    <Fact>
    Public Sub AFailedDownloadStartsNoSetupAndLogsTheError()
        Dim logText As String = Nothing
        Dim wizard As SqlInstallWizard = RunWizard(Nothing, Function(w) Log(w).Text.Contains("(500)"), logText, 500)
        Assert.Contains("(500)", logText)
        Assert.DoesNotContain(Localization.ResourceStrings.SqlServerDownloadCompleted, logText)
        Assert.False(wizard.IsInstalled)
    End Sub
End Class
