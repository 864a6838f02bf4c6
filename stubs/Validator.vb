' Stand-in for the licence verification run time, which is not in this repository. tg answers
' "not verified": it returns False and sets the flag False.
Namespace App.Bootstrap
    Friend Module Validator
        Friend Function tg(name As String, strict As Boolean, ByRef verified As Boolean) As Boolean
            verified = False
            Return False
        End Function
    End Module
End Namespace
