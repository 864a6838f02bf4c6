Imports norroRo.API
Imports Xunit

Public Class SpamAssassinTests
    <Fact>
    Public Sub SpamdAnswersWhileItRunsAndIsRefusedOnceStopped()
        Dim port As Integer
        Using spamd As New SpamdServer()
            port = spamd.Port
            Assert.True(SpamAssassin.Ping("127.0.0.1", port, 5000))
        End Using
        Assert.False(SpamAssassin.Ping("127.0.0.1", port, 5000))
    End Sub
End Class
