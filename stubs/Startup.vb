' Stand-in for the obfuscator's run time, whose data is not in this repository. Given a type, nf
' fills each shared StringResolver field in it with a resolver that returns a placeholder made
' from the key alone ("#" and the key: 3507 gives "#3507"). It never yields the hidden text.
Imports System.Reflection

Friend Module Startup
    Friend Sub nf(type As Type)
        For Each field As FieldInfo In type.GetFields(BindingFlags.Static Or BindingFlags.Public Or BindingFlags.NonPublic Or BindingFlags.DeclaredOnly)
            If field.FieldType Is GetType(StringResolver) Then
                field.SetValue(Nothing, New StringResolver(Function(key) "#" & key))
            End If
        Next
    End Sub
End Module
