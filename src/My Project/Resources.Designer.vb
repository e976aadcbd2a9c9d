Namespace My.Resources
    Friend Module Resources
        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SolraRix.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property GoLtrHS1() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("GoLtrHS1"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property rodos() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("rodos"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
