Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx: blank placeholders for the key and form backgrounds.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("calculator.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property velsalia() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("velsalia"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property number() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("number"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property on_Layer_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("on_Layer_1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _exit() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("exit"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property bkg() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("bkg"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
