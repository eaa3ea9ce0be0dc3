Namespace My.Resources

    'Strongly typed access to resDisplay.resx (written by hand: the build runs no resource generator).
    Friend Module resDisplay

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("pcDisplayC.resDisplay", GetType(resDisplay).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _1anh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1anh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1anv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1anv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1ash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1ash"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1asv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1asv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1bnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1bnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1bnv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1bnv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1bsh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1bsh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1bsv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1bsv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1cnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1cnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1csh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1csh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1dnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1dnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _1dsh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("1dsh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2anh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2anh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2anv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2anv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2ash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2ash"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2asv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2asv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2bnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2bnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2bnv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2bnv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2bsh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2bsh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2bsv() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2bsv"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2cnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2cnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2csh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2csh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2dnh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2dnh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _2dsh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("2dsh"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _3csh() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("3csh"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
