Namespace My.Resources

    ''' <summary>
    ''' The images of Resources.resx, read by the forms' designers.
    ''' </summary>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If Object.ReferenceEquals(resourceMan, Nothing) Then
                    resourceMan = New Global.System.Resources.ResourceManager("Mult_TV.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property atualizar() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("atualizar"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property download1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("download1"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property laser() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("laser"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property setadireta() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("setadireta"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property setaesquerda() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("setaesquerda"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property ttv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("ttv"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
