Namespace My.Resources

    ' The sounds that the window plays, read from My Project\Resources.resx.
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TablesTestNet.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BEEPUP() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BEEPUP")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BOING01() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BOING01")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_BUZZ02() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_BUZZ02")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK05() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK05")
            End Get
        End Property

        Friend ReadOnly Property SOUNDS_CLICK09() As Global.System.IO.UnmanagedMemoryStream
            Get
                Return ResourceManager.GetStream("SOUNDS_CLICK09")
            End Get
        End Property
    End Module
End Namespace
