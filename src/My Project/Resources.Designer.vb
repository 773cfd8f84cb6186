Namespace My.Resources

    '''<summary>
    '''  A strongly-typed resource class, for looking up the pictures in Resources.resx.
    '''</summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
     Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("RPC.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property RPS() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("RPS"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Rock() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Rock"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Paper() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Paper"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Scissors() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Scissors"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
