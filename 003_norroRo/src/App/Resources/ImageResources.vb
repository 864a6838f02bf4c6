Namespace App.Resources
    Partial Friend Module ImageResources
        ''' <summary>
        ''' The module's embedded resource set. The flags are not in this repository, so a lookup
        ''' gives Nothing.
        ''' </summary>
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("App.Resources.ImageResources", GetType(ImageResources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property
    End Module
End Namespace
