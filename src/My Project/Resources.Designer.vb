Namespace My.Resources

    'A strongly-typed resource class, for looking up the resources in Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("ZenleNo.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property dorvitra_glow_small1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("dorvitra_glow_small1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
