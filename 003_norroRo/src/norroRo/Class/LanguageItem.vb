Namespace norroRo.[Class]
Public Class LanguageItem
    Public Property ISO As String
    Public Property Name As String

    Public Overrides Function ToString() As String
        ' Joins ISO and Name with no separator, so "en" and "English" give "enEnglish"; Nothing
        ' counts as empty.
        Return String.Concat(Me.ISO, "", Me.Name, "")
    End Function
End Class
End Namespace
