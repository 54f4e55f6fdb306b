' My.Resources: the images of the toolbar buttons and PictureBox1, held in Resources.resx.
Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Xplorer_SB.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _17() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_17"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _22() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_22"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _65() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_65"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _77() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_77"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
