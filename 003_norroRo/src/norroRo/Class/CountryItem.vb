' Holds a country's ISO code and name for display; a shared constructor checks an assembly once,
' before first use, and throws SecurityException on failure.
Imports System.Reflection
Imports System.Security
Imports App.Bootstrap

Namespace norroRo.[Class]
Public Class CountryItem
    Public Property ISO As String
    Public Property Name As String
    Friend Shared _stringResolver As StringResolver

    Shared Sub New()
        Startup.nf(GetType(CountryItem))
        Dim isValid As Boolean = False
        Dim asm As Assembly = AssemblySource.uk.Invoke()
        Dim assemblyText As String = CultureNormalizer.ue.Invoke(asm)
        ' OrElse short-circuits, so um runs only after tg succeeds and sets isValid True; any
        ' failing test aborts type initialization.
        If Not Validator.tg(assemblyText, True, isValid) OrElse Not isValid OrElse Not PermissionCheck.um.Invoke(CultureNormalizer.ug.Invoke(asm), _stringResolver.Invoke(241)) Then
            Throw New SecurityException(_stringResolver.Invoke(266))
        End If
    End Sub

 Public Overrides Function ToString() As String
   ' Joins ISO, resolved string 231, Name and resolved string 236, in that order.
   Return Formatter.Concat.Invoke(ISO, _stringResolver.Invoke(231), Name, _stringResolver.Invoke(236))
 End Function

End Class
End Namespace
