Namespace My.Resources

    'A strongly-typed resource module, for looking up the images of src/My Project/Resources.resx.
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        'Returns the cached ResourceManager instance used by this module.
        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("CF_Ftn_Calculator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property exitico() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exitico"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property User() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("User"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property version() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("version"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
