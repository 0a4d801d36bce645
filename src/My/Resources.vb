Namespace My.Resources
    ' The project's own resources (Resources.resx).
    Friend Module Resources
        ''' <summary>
        ''' The name "Mirevik.Resources" must match the embedded resource's manifest name, or
        ''' GetObject throws MissingManifestResourceException.
        ''' </summary>
        Private ReadOnly Manager As New System.Resources.ResourceManager("Mirevik.Resources", GetType(Resources).Assembly)

        Friend ReadOnly Property replace() As System.Drawing.Bitmap
            Get
                Return CType(Manager.GetObject("replace"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
