' Shows the SQL Server install wizard as a host program would. No serial is set, so the wizard
' shows its refusal message.
Imports norroRo.Class

Module Program
    Sub Main()
        Using wizard As New SqlInstallWizard With {.ReqAppName = "Example"}
            wizard.ShowDialog()
        End Using
    End Sub
End Module
