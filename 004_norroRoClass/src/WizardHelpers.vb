Imports System.Net
Imports System.Security.Cryptography
Imports norroRo.Class

Namespace Global.Startup
    ''' <summary>
    ''' The install wizard's helpers: log lines, which editions this machine can take, the download
    ''' size, the SQL Server password and the start of the installation.
    ''' </summary>
    Friend Module WizardHelpers
        Friend Function GetLogHeader(wizard As SqlInstallWizard) As String
            Return String.Format("[{0:yyyy-MM-dd HH:mm:ss}] {1}", DateTime.Now, wizard.ReqAppName)
        End Function

        ' _osVersion holds the OS version as major.minor; each edition needs a newer system,
        ' and the fourth has a 64-bit setup only.
        Private Function OsAtLeast(wizard As SqlInstallWizard, minimum As String) As Boolean
            Return New Version(wizard._osVersion) >= New Version(minimum)
        End Function

        Friend Function CanInstallOption1(wizard As SqlInstallWizard) As Boolean
            Return OsAtLeast(wizard, "5.1")
        End Function

        Friend Function CanInstallOption2(wizard As SqlInstallWizard) As Boolean
            Return OsAtLeast(wizard, "6.0")
        End Function

        Friend Function CanInstallOption3(wizard As SqlInstallWizard) As Boolean
            Return OsAtLeast(wizard, "6.1")
        End Function

        Friend Function CanInstallOption4(wizard As SqlInstallWizard) As Boolean
            Return OsAtLeast(wizard, "6.2") AndAlso Environment.Is64BitOperatingSystem
        End Function

        Friend Function GetDownloadSize(wizard As SqlInstallWizard, url As String) As Long
            Dim request As WebRequest = WebRequest.Create(url)
            request.Method = "HEAD"
            request.Proxy = Nothing
            Using response As WebResponse = request.GetResponse()
                Return response.ContentLength
            End Using
        End Function

        Friend Function FormatDownloadSize(size As Long, wizard As SqlInstallWizard) As String
            Dim units As String() = {"octets", "Ko", "Mo", "Go"}
            Dim value As Double = size
            Dim unit As Integer = 0
            While value >= 1024 AndAlso unit < units.Length - 1
                value /= 1024
                unit += 1
            End While
            Return String.Format("{0:0.#} {1}", value, units(unit))
        End Function

        Friend Function GeneratePassword() As String
            Const Letters As String = "ABCDEFGHJKLMNPQRSTUVWXYZabcdefghijkmnopqrstuvwxyz23456789"
            Dim bytes(15) As Byte
            Using random As New RNGCryptoServiceProvider()
                random.GetBytes(bytes)
            End Using
            Dim password As New Text.StringBuilder()
            For Each b As Byte In bytes
                password.Append(Letters(b Mod Letters.Length))
            Next
            ' SQL Server's policy wants upper case, lower case, a digit and a symbol.
            Return password.ToString() & "Aa1!"
        End Function

        Friend Sub StartInstallation(wizard As SqlInstallWizard)
            wizard.ProgressBar1.Style = ProgressBarStyle.Marquee
            wizard.BackgroundWorker1.RunWorkerAsync()
        End Sub
    End Module
End Namespace
