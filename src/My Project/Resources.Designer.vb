'My.Resources: the images that the forms' designers read, from My Project/Resources.resx.

Namespace My.Resources

    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("TheHoken.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property titleimg2() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("titleimg2"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property hyo() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("hyo"), System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property top() As System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("top"), System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
