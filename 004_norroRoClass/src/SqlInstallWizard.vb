Imports System.IO
Imports System.Net
Public Class SqlInstallWizard

    ''' <summary>
    ''' Shared download client. TabPage3_Enter replaces it with a new instance that has the
    ''' completion and progress handlers attached. The cancel paths call CancelAsync on whichever
    ''' instance is current at that moment.
    ''' </summary>
    Dim WC As New WebClient()
    ''' <summary>
    ''' Holds the major and minor OS version joined by a dot, set in Load. For example, an OSVersion
    ''' of "6.1.7601" becomes "6.1".
    ''' </summary>
    Friend _osVersion As String = ""
    ''' <summary>
    ''' InstallationTypeName and SqlServerDownloadUrl are chosen in TabPage3_Enter from the checked
    ''' option. The name is reused in the download log line and in the final summary.
    ''' </summary>
    Private InstallationTypeName As String = ""
    Private SqlServerDownloadUrl As String = ""
    ''' <summary>
    ''' Temp-folder path the installer is downloaded to. DoWork later runs the file at this path as
    ''' the setup process.
    ''' </summary>
    Private SqlServerDownloadPath As String = ""
    ''' <summary>
    ''' Generated in DoWork just before setup starts. TabPage4_Enter then copies it into the public
    ''' Password field and writes it into the summary text.
    ''' </summary>
    Private SqlServerPassword As String = ""

    ''' <summary>
    ''' IsInstalled, Server, User and Password are the wizard's results. IsInstalled comes from the
    ''' setup exit code, and the other three are filled only when it is True.
    ''' </summary>
    Public IsInstalled As Boolean
    Public Server As String
    Public User As String
    Public Password As String
    Public ReqAppName As String
    Public Serial As String
    ''' <summary>
    ''' Serial must equal this value for the guarded handlers (Load, tab change, TabPage2/3 entry,
    ''' DoWork) to do their work. On a mismatch they only show the warning box.
    ''' </summary>
    Friend _productName As String = "PRODUCT_NAME"
    ''' <summary>
    ''' Set by the Cancel buttons before they call Close, so FormClosing does not ask the same
    ''' question a second time.
    ''' </summary>
    Dim CancelInstall As Boolean = False
    ''' <summary>
    ''' Attached to the tab control's native window in Load and kept in a field for the life of the
    ''' form.
    ''' </summary>
    Private Hook As MessageHook

    Public Sub New()

        ' Cet appel est requis par le concepteur.
        InitializeComponent()

    End Sub

    Private Sub SqlInstallWizard_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        If Serial = _productName Then

            Try
                ' Replaces the %APPNAME% token in both labels with the requesting application's
                ' name. If ReqAppName is Nothing, Replace removes the token.
                Label1.Text = Label1.Text.Replace("%APPNAME%", ReqAppName)
                Label2.Text = Label2.Text.Replace("%APPNAME%", ReqAppName)
                Hook = New MessageHook()
                ' Reading TabControl1.Handle creates the control's window handle if it does not
                ' exist yet, so AssignHandle always receives a real handle here.
                Hook.AssignHandle(TabControl1.Handle)

                Dim OsVersion As New Devices.ComputerInfo()
                Dim VersionParts As String() = OsVersion.OSVersion.Split(".")
                ' Needs at least two dot-separated parts. A version string without a dot throws
                ' IndexOutOfRangeException, which the Catch below reports.
                _osVersion = VersionParts(0) & "." & VersionParts(1)

                ' Maps Enter and Esc to the first page's Next and Cancel buttons.
                ' TabControl1_SelectedIndexChanged keeps this mapping in step as the pages change.
                AcceptButton = ButtonTabPage1Next
                CancelButton = ButtonTabPage1Cancel

            Catch ex As Exception
                MessageBox.Show("Our Bad, Our Bad, Our Bad, Our Bad : Load>>>" & vbCrLf & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try

        Else

            MessageBox.Show("Déchiffrage du support de stockage. Sinon, cela va créer des problèmes sur votre logiciel, car il est indispensable de posséder le bon support de stockage. Veuillez contacter votre revendeur afin d'acquérir le bon support de stockage.", "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Decides per page whether the form may close. Pages 0 and 1 ask for confirmation unless a
    ''' Cancel button already did. On page 2, closing is refused outright while the installer runs;
    ''' otherwise it asks and stops any running download. Page 3 has no branch, so it closes without
    ''' a prompt.
    ''' </summary>
    Private Sub SqlInstallWizard_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If TabControl1.SelectedIndex = 0 Then
            If Not CancelInstall Then
                Dim Message As DialogResult
                Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Message = DialogResult.No Then e.Cancel = True
            End If
        End If
        If TabControl1.SelectedIndex = 1 AndAlso Not CancelInstall Then
            Dim Message As DialogResult
            Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If Message = DialogResult.No Then e.Cancel = True
        End If
        If TabControl1.SelectedIndex = 2 Then
            ' DoWork blocks on WaitForExit until setup ends, so the form stays open even after a
            ' Yes from ButtonTabPage3Cancel.
            If BackgroundWorker1.IsBusy() Then
                e.Cancel = True
            ElseIf Not CancelInstall Then
                Dim Message As DialogResult
                Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                If Message = DialogResult.Yes Then
                    ' Cancelling makes WC_DownloadFileCompleted see e.Cancelled. That handler then
                    ' neither logs anything nor starts the installation.
                    If WC.IsBusy Then WC.CancelAsync()
                Else
                    e.Cancel = True
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Keeps Enter and Esc bound to the visible page's buttons. Index 3 has no branch, so the
    ''' page-2 mapping stays in place there.
    ''' </summary>
    Private Sub TabControl1_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles TabControl1.SelectedIndexChanged
        If Serial = _productName Then
            Try
                If TabControl1.SelectedIndex = 0 Then
                    AcceptButton = ButtonTabPage1Next
                    CancelButton = ButtonTabPage1Cancel
                End If

                If TabControl1.SelectedIndex = 1 Then
                    AcceptButton = ButtonTabPage2Next
                    CancelButton = ButtonTabPage2Cancel
                End If
                If TabControl1.SelectedIndex = 2 Then
                    ' Without a default button, Enter cannot move the wizard on while page 2 is
                    ' downloading or installing.
                    AcceptButton = Nothing
                    CancelButton = ButtonTabPage3Cancel
                End If
            Catch ex As Exception
                MessageBox.Show("Our Bad, Our Bad, Our Bad, Our Bad : Load>>>" & vbCrLf & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else

            MessageBox.Show("Déchiffrage du support de stockage. Sinon, cela va créer des problèmes sur votre logiciel, car il est indispensable de posséder le bon support de stockage. Veuillez contacter votre revendeur afin d'acquérir le bon support de stockage.", "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub ButtonTabPage1Next_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage1Next.Click
        ' Moving to the next page triggers that page's Enter handler: TabPage2_Enter evaluates the
        ' options, and TabPage3_Enter starts the download.
        TabControl1.SelectTab(TabPage2)
    End Sub

    Private Sub ButtonTabPage1Cancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage1Cancel.Click
        Dim Message As DialogResult
        ' Cancel on page 0 and page 1 use the same logic. A Yes sets CancelInstall first, so the
        ' resulting FormClosing skips its own prompt.
        Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Message = DialogResult.Yes Then
            CancelInstall = True
            Close()
        End If
    End Sub

    Private Sub ButtonTabPage2Back_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage2Back.Click
        ' Going back and pressing Next again re-enters TabPage2, which re-runs the option checks
        ' and re-selects the first enabled option.
        TabControl1.SelectTab(TabPage1)
    End Sub

    Private Sub ButtonTabPage2Next_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage2Next.Click
        TabControl1.SelectTab(TabPage3)
    End Sub

    Private Sub ButtonTabPage2Cancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage2Cancel.Click
        Dim Message As DialogResult
        Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Message = DialogResult.Yes Then
            CancelInstall = True
            Close()
        End If
    End Sub

    Private Sub ButtonTabPage3Cancel_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage3Cancel.Click
        Dim Message As DialogResult
        Message = MessageBox.Show(Localization.ResourceStrings.AskToCancelWizard, "Avertissement - " & Application.ProductName, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        If Message = DialogResult.Yes Then
            ' Stops only the download. A running installer is not interrupted, and FormClosing
            ' still refuses the close while the worker is busy.
            If WC.IsBusy Then WC.CancelAsync()
            CancelInstall = True
            Close()
        End If
    End Sub

    Private Sub ButtonTabPage4Close_Click(sender As System.Object, e As System.EventArgs) Handles ButtonTabPage4Close.Click
        ' The form is on index 3 here, which FormClosing handles with no branch, so it closes
        ' without a prompt.
        Close()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Try
            ' Clipboard.SetText throws for an empty string. An empty summary therefore ends up in
            ' the Catch and is reported as a copy error.
            Clipboard.SetText(TextBox2.Text)
            MessageBox.Show(Localization.ResourceStrings.CopiedInstallationSummary, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Erreur dans la copie, details : " & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Suggests the computer name as the file name. The file is written only in FileOk, after
        ' the user confirms the dialog.
        SaveFileDialog1.FileName = My.Computer.Name
        SaveFileDialog1.ShowDialog()
    End Sub

    Private Sub SaveFileDialog1_FileOk(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles SaveFileDialog1.FileOk
        Try
            ' Passing False for append overwrites any existing file with the current summary text.
            My.Computer.FileSystem.WriteAllText(SaveFileDialog1.FileName, TextBox2.Text, False)
            MessageBox.Show(Localization.ResourceStrings.SavedInstallationSummary, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            MessageBox.Show("Erreur dans la sauvegarde, details : " & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' On success, logs the completion and hands over to StartInstallation. On an error, logs only
    ''' the error message. A cancelled download reaches neither branch and leaves no log entry.
    ''' </summary>
    Private Sub WC_DownloadFileCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.AsyncCompletedEventArgs)
        If Not e.Cancelled AndAlso e.Error Is Nothing Then
            Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
            Messages(TextBox1, Localization.ResourceStrings.SqlServerDownloadCompleted)
            ' Passing Nothing appends only a newline. Each log entry is therefore written as
            ' header, text, then a blank separator line.
            Messages(TextBox1, Nothing)
            Startup.WizardHelpers.StartInstallation(Me)
        ElseIf Not e.Cancelled Then
            Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
            Messages(TextBox1, "Erreur du téléchargement, details :" & e.Error.Message)
            Messages(TextBox1, Nothing)
        End If

    End Sub

    Private Sub WC_DownloadProgressChanged(ByVal sender As Object, ByVal e As System.Net.DownloadProgressChangedEventArgs)
        ' ProgressPercentage runs from 0 to 100, which matches the progress bar's default Minimum
        ' and Maximum.
        ProgressBar1.Value = e.ProgressPercentage
    End Sub

    ''' <summary>
    ''' Runs on a worker thread, so all log output goes through Messages, which marshals to the UI
    ''' thread. The generated password is inserted between two fixed argument segments of the setup
    ''' command line.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        If Serial = _productName Then
            Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
            Messages(TextBox1, Localization.ResourceStrings.SqlServerInstallation)
            Messages(TextBox1, Nothing)
            Try
                SqlServerPassword = Startup.WizardHelpers.GeneratePassword()
                Dim Proc As New Process
                Proc.StartInfo.FileName = SqlServerDownloadPath
                Proc.StartInfo.Arguments = "<SETUP_ARGUMENTS_BEFORE_PASSWORD>" & SqlServerPassword & "<SETUP_ARGUMENTS_AFTER_PASSWORD>"
                Proc.StartInfo.WindowStyle = ProcessWindowStyle.Normal
                Proc.Start()
                ' Blocks only the worker thread until setup exits. BackgroundWorker1 stays busy
                ' for that whole time, which FormClosing relies on.
                Proc.WaitForExit()
                ' An exit code of 0 counts as success; any other code marks the installation as
                ' failed.
                If Proc.ExitCode = 0 Then
                    IsInstalled = True
                Else
                    IsInstalled = False
                End If
                Proc.Close()
            Catch ex As Exception
                Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
                Messages(TextBox1, "Erreur de l'installation, details :" & ex.ToString)
                Messages(TextBox1, Nothing)
                MessageBox.Show("Erreur de l'installation, details :" & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else

            MessageBox.Show("Déchiffrage du support de stockage. Sinon, cela va créer des problèmes sur votre logiciel, car il est indispensable de posséder le bon support de stockage. Veuillez contacter votre revendeur afin d'acquérir le bon support de stockage.", "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ''' <summary>
    ''' Runs on the UI thread after DoWork. On success it moves to the summary page. On failure it
    ''' resets the progress bar to an empty block bar and logs the failure, leaving the user on page
    ''' 2 with only Cancel.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        If IsInstalled Then
            TabControl1.SelectTab(TabPage4)

        Else
            ProgressBar1.Style = ProgressBarStyle.Blocks
            ProgressBar1.Value = 0
            Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
            Messages(TextBox1, Localization.ResourceStrings.SqlServerInstallationFailed)
            Messages(TextBox1, Nothing)
        End If

    End Sub

    Private Sub TabPage2_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage2.Enter
        If Serial = _productName Then
            Try

                ' Each option's button and its label are enabled from the same helper check, so
                ' each CanInstallOption helper runs twice on every entry to this page.
                RadioButton1.Enabled = Startup.WizardHelpers.CanInstallOption1(Me)

                RadioButton2.Enabled = Startup.WizardHelpers.CanInstallOption2(Me)

                RadioButton3.Enabled = Startup.WizardHelpers.CanInstallOption3(Me)

                RadioButton4.Enabled = Startup.WizardHelpers.CanInstallOption4(Me)

                Label5.Enabled = Startup.WizardHelpers.CanInstallOption1(Me)

                Label7.Enabled = Startup.WizardHelpers.CanInstallOption2(Me)

                Label8.Enabled = Startup.WizardHelpers.CanInstallOption3(Me)

                Label9.Enabled = Startup.WizardHelpers.CanInstallOption4(Me)

                ' Order matters: the loop below checks the first enabled option in the order 1, 2,
                ' 3, 4. If none is enabled, the loop checks nothing.
                Dim radios As New List(Of Object)

                radios.Add(RadioButton1)

                radios.Add(RadioButton2)

                radios.Add(RadioButton3)

                radios.Add(RadioButton4)

                ' The loop variable is typed RadioButton, so each Object in the list is cast back.
                ' All four entries are radio buttons.
                For Each radio As RadioButton In radios

                    If radio.Enabled Then

                        radio.Checked = True

                        Exit For

                    End If

                Next

            Catch ex As Exception
                MessageBox.Show("Our Bad, Our Bad, Our Bad, Our Bad : Load>>>" & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else

            MessageBox.Show("Déchiffrage du support de stockage. Sinon, cela va créer des problèmes sur votre logiciel, car il est indispensable de posséder le bon support de stockage. Veuillez contacter votre revendeur afin d'acquérir le bon support de stockage.", "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    ''' <summary>
    ''' Turns the checked option into a name and a download URL for the OS bitness, then builds a
    ''' temp-file path and logs the size. It then starts an asynchronous download whose completion
    ''' handler continues the install.
    ''' </summary>
    Private Sub TabPage3_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage3.Enter
        If Serial = _productName Then
            Try
                ' The four checks are independent, so if more than one button were checked, the
                ' last matching block would win.
                If RadioButton1.Checked Then
                    InstallationTypeName = "SQL Server Express 1"
                    If Environment.Is64BitOperatingSystem Then
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option1/setup_x64.exe"
                    Else
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option1/setup_x86.exe"
                    End If
                End If
                If RadioButton2.Checked Then
                    InstallationTypeName = "SQL Server Express 2"
                    If Environment.Is64BitOperatingSystem Then
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option2/setup_x64.exe"
                    Else
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option2/setup_x86.exe"
                    End If
                End If
                If RadioButton3.Checked Then
                    InstallationTypeName = "SQL Server Express 3"
                    If Environment.Is64BitOperatingSystem Then
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option3/setup_x64.exe"
                    Else
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option3/setup_x86.exe"
                    End If
                End If
                If RadioButton4.Checked Then
                    InstallationTypeName = "SQL Server Express 4"
                    If Environment.Is64BitOperatingSystem Then
                        SqlServerDownloadUrl = "https://downloads.example/sqlserver/option4/setup_x64.exe"
                    End If
                End If

                ' The download host is a setting; its default is the address above.
                Dim DownloadHost As String = Environment.GetEnvironmentVariable("SQLSERVER_DOWNLOAD_HOST")
                ' Only the leading host prefix is swapped; the path after it, such as
                ' /sqlserver/option1/setup_x64.exe, is kept. The variable is read again each time
                ' this page is entered.
                If Not String.IsNullOrEmpty(DownloadHost) Then SqlServerDownloadUrl = SqlServerDownloadUrl.Replace("https://downloads.example", DownloadHost)

                ' GetTempPath ends with a directory separator, so plain concatenation with the
                ' URL's file name (for example setup_x64.exe) gives a valid full path.
                SqlServerDownloadPath = Path.GetTempPath() & Path.GetFileName(SqlServerDownloadUrl)
                ' Removes a file left by an earlier attempt before downloading again into the same
                ' path.
                If File.Exists(SqlServerDownloadPath) Then File.Delete(SqlServerDownloadPath)

                Dim DownloadMessage As String = Localization.ResourceStrings.SqlServerDownload.Replace("{DownloadName}", InstallationTypeName)
                ' GetDownloadSize is called synchronously here, before the download begins, so its
                ' delay happens on the UI thread.
                DownloadMessage = DownloadMessage.Replace("{DownloadSize}", Startup.WizardHelpers.FormatDownloadSize(Startup.WizardHelpers.GetDownloadSize(Me, SqlServerDownloadUrl), Me))
                Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
                Messages(TextBox1, DownloadMessage)
                Messages(TextBox1, Nothing)

                ' A fresh client is created on each entry, and the two handlers are attached to it
                ' once.
                WC = New WebClient
                AddHandler WC.DownloadFileCompleted, AddressOf WC_DownloadFileCompleted
                AddHandler WC.DownloadProgressChanged, AddressOf WC_DownloadProgressChanged
                ' A Nothing proxy makes the client connect directly, without using the system
                ' proxy settings.
                WC.Proxy = Nothing
                ' Returns immediately. Progress arrives in WC_DownloadProgressChanged and the
                ' result in WC_DownloadFileCompleted.
                WC.DownloadFileAsync(New Uri(SqlServerDownloadUrl), SqlServerDownloadPath)
            Catch ex As Exception
                Messages(TextBox1, Startup.WizardHelpers.GetLogHeader(Me))
                Messages(TextBox1, "Our Bad, Our Bad, Our Bad, Our Bad : Load>>>" & ex.ToString)
                Messages(TextBox1, Nothing)
                MessageBox.Show("Our Bad, Our Bad, Our Bad, Our Bad : Load>>>" & ex.ToString, "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else

            MessageBox.Show("Déchiffrage du support de stockage. Sinon, cela va créer des problèmes sur votre logiciel, car il est indispensable de posséder le bon support de stockage. Veuillez contacter votre revendeur afin d'acquérir le bon support de stockage.", "Avertissement - " & Application.ProductName, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If

    End Sub

    Private Sub TabPage4_Enter(sender As System.Object, e As System.EventArgs) Handles TabPage4.Enter
        ' The caller-visible connection fields are filled only after a successful install. The
        ' summary text is built in every case from the stored name and password.
        If IsInstalled Then
            Server = Environment.MachineName & "\INSTANCE_NAME"
            User = "<USER_NAME>"
            Password = SqlServerPassword
        End If
        Dim Summary As String = Localization.ResourceStrings.InstallationSummary.Replace("{InstallationName}", InstallationTypeName)
        Summary = Summary.Replace("{ServerName}", Environment.MachineName)
        Summary = Summary.Replace("{UserName}", "<LOGIN_NAME>")
        Summary = Summary.Replace("{Password}", SqlServerPassword)
        TextBox2.Text = Summary
    End Sub

    ''' <summary>
    ''' Safe to call from any thread. From the worker it uses Invoke, which blocks until the text is
    ''' appended, so log lines keep their order. A Nothing text adds an empty line.
    ''' </summary>
    Private Sub Messages(textbox As TextBox, Text As String)
        If textbox.InvokeRequired Then
            textbox.Invoke(New AppendTextHandler(AddressOf Messages), New Object() {textbox, Text})
        Else
            textbox.AppendText(Text & Environment.NewLine)
        End If
    End Sub

    ''' <summary>
    ''' NativeWindow subclass attached to the tab control's handle in Load. It defines the
    ''' tab-control message numbers and a bounds layout.
    ''' </summary>
    Private Class MessageHook
        Inherits NativeWindow

        Private Const TCM_FIRST As Integer = 4864
        ''' <summary>
        ''' Equals TCM_FIRST plus 40.
        ''' </summary>
        Private Const TCM_ADJUSTRECT As Integer = 4904

        ''' <summary>
        ''' Four integers in left, top, right, bottom order, the layout of a Win32 RECT.
        ''' </summary>
        Friend Structure Bounds
            Public Left As Integer
            Public Top As Integer
            Public Right As Integer
            Public Bottom As Integer
        End Structure
    End Class

    ''' <summary>
    ''' Matches the signature of Messages, so Invoke can call it back on the UI thread.
    ''' </summary>
    Private Delegate Sub AppendTextHandler(textbox As TextBox, Text As String)
End Class
