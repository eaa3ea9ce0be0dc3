Namespace My.Resources

    'Strongly typed access to resDirimg.resx (written by hand: the build runs no resource generator).
    Friend Module resDirimg

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("pcDiskmgrC.resDirimg", GetType(resDirimg).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property hard01() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hard01"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hard02() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hard02"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hard03() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hard03"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hard04() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hard04"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hard05() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hard05"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
