Namespace My.Resources

    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("Meldevex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property splash() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("splash"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property 未命名_1() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("未命名_1"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
