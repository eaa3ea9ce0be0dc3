Namespace My.Resources

    'Strongly typed access to resControl.resx (written by hand: the build runs no resource generator).
    Friend Module resControl

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("qualaNia.resControl", GetType(resControl).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property control() As String
            Get
                Return ResourceManager.GetString("control")
            End Get
        End Property
    End Module
End Namespace
