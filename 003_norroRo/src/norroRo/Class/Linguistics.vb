Namespace norroRo.[Class]
    <Serializable>
    Partial Public Module Linguistics
        ''' <summary>
        ''' Single shared copy; Nothing until some caller assigns it.
        ''' </summary>
        Public LinguisticsSerialNumber As String
        ''' <summary>
        ''' Readable only within Linguistics module code.
        ''' </summary>
        Private _fallbackCulture As String = "SALT_KEY_PLACEHOLDER"

        Sub New()
            Startup.nf(GetType(Linguistics))
        End Sub
    End Module
End Namespace
