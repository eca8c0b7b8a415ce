Namespace My.Resources

    ''' <summary>The program's images, read from Resources.resx by name.</summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Serial_Port_Interface.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property thin_0048_factory_work() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thin_0048_factory_work"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thin_0142_rotate_sync() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thin_0142_rotate_sync"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property thin_0674_cut_scissors() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("thin_0674_cut_scissors"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module

End Namespace
