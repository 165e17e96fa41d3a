Namespace My.Resources

    ''' <summary>
    ''' The images in Resources.resx, read through one ResourceManager.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()> _
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("SaveGameEditor.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property AlliesSide() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AlliesSide"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property AxisSide() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("AxisSide"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
