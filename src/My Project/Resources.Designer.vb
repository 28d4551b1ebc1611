Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("EltaVex.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property Go_End() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Go_End"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property Go_Start() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("Go_Start"), System.Drawing.Bitmap)
            End Get
        End Property

    End Module

End Namespace
