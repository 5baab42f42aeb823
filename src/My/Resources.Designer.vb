Option Strict On
Option Explicit On


Namespace My.Resources

    ''' <summary>
    ''' The images of My/Resources.resx, by name.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Game_Pack_19.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property avanti() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("avanti"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property help5_24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("help5_24"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property info1_24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("info1_24"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property jd_blue_all() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("jd_blue_all"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property shut1_24() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("shut1_24"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
