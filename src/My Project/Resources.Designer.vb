Namespace My.Resources

    ''' <summary>
    ''' The images that the forms' designers read, held in My Project/Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Punjabi_Unicode_Font_converter.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property n1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("n1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property n3() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("n3"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property n5() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("n5"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property uni_logo2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("uni_logo2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property wait1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("wait1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ss() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ss"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _with() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_with"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property with1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("with1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property find() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("find"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property repl() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("repl"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_exit"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
