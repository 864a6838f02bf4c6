' Looks up a flag bitmap in the image resources by a resolved prefix plus the ISO code, returning
' a default resource image when nothing matches, and works only while LinguisticsSerialNumber
' equals _fallbackCulture.
Imports System.Drawing
Namespace norroRo.[Class]
Partial Public Module Linguistics
    <NonSerialized>
    Friend MessageResolver As StringResolver

    ''' <summary>
    ''' Gets the localized country flag.
    ''' </summary>
    ''' <param name="Iso">The ISO country code of the language.</param>
    Public Function CountryFlag(Iso As String) As Bitmap

        If LinguisticsSerialNumber = _fallbackCulture Then
            ' Lowercasing makes "DE" and "de" look up the same resource name.
            Iso = Iso.ToLower
            Dim RM As Object = App.Resources.ImageResources.ResourceManager.GetObject(MessageResolver.Invoke(8115) & Iso)

            If RM Is Nothing Then
                Return DirectCast(App.Resources.ImageResources.ResourceManager.GetObject(MessageResolver.Invoke(8120)), Bitmap)
            Else
                Return DirectCast(RM, Bitmap)
            End If
        Else
            ' Any other state throws before the resources are touched.
            Throw New Exception(MessageResolver.Invoke(8101))
        End If

    End Function
End Module
End Namespace
