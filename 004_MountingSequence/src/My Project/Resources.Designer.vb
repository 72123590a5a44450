Namespace My.Resources

    ' The project's resources (Resources.resx), read by partsstock.
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mounting_Sequence.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Generate_keys_icon() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Generate_keys_icon"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
