Namespace My.Resources

    'Strongly typed access to resregistry.resx (written by hand: the build runs no resource generator).
    Friend Module resregistry

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("pcRegistryC.resregistry", GetType(resregistry).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property registry() As String
            Get
                Return ResourceManager.GetString("registry")
            End Get
        End Property
    End Module
End Namespace
