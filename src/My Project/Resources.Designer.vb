Namespace My.Resources
    ''' <summary>
    ''' The bitmaps of My Project/Resources.resx, read by FrmPrincipale's designer.
    ''' </summary>
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _660732() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_660732"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _exit() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_exit"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property contagocciepicc() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("contagocciepicc"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property colore() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("colore"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
