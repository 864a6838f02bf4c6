Namespace Global.Localization
    ''' <summary>
    ''' The wizard's texts and images. The images are not in this repository: each is a blank
    ''' placeholder of its size.
    ''' </summary>
    Friend Module ResourceStrings
        Friend ReadOnly Property AskToCancelWizard As String = "Voulez-vous vraiment quitter l'assistant d'installation de SQL Server ?"
        Friend ReadOnly Property SqlServerDownload As String = "Téléchargement de {DownloadName} ({DownloadSize})..."
        Friend ReadOnly Property SqlServerDownloadCompleted As String = "Téléchargement terminé."
        Friend ReadOnly Property SqlServerInstallation As String = "Installation de SQL Server en cours, veuillez patienter..."
        Friend ReadOnly Property SqlServerInstallationFailed As String = "L'installation de SQL Server a échoué."
        Friend ReadOnly Property InstallationSummary As String = "Edition : {InstallationName}" & vbCrLf & "Serveur : {ServerName}" & vbCrLf & "Utilisateur : {UserName}" & vbCrLf & "Mot de passe : {Password}"
        Friend ReadOnly Property CopiedInstallationSummary As String = "Le résumé de l'installation a été copié dans le presse-papiers."
        Friend ReadOnly Property SavedInstallationSummary As String = "Le résumé de l'installation a été enregistré."
        Friend ReadOnly Property WizModernImage_IS As New Bitmap(120, 300)
        Friend ReadOnly Property CopyHS As New Bitmap(16, 16)
        Friend ReadOnly Property saveHS As New Bitmap(16, 16)
    End Module
End Namespace
