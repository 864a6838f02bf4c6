Namespace Global.norroRo.API.WindowsMail
    ''' <summary>
    ''' A Windows Mail account, as a profile dialog holds it.
    ''' </summary>
    Public Class WindowsMailAccount
    End Class
End Namespace

Namespace Global.norroRo.API.WindowsLiveMail
    ''' <summary>
    ''' A Windows Live Mail account, as a profile dialog holds it.
    ''' </summary>
    Public Class WindowsLiveMailAccount
    End Class
End Namespace
