Namespace My.Resources

    ''' <summary>
    ''' The program's images, read from the resources embedded from Resources.resx.
    ''' </summary>
    <Global.Microsoft.VisualBasic.HideModuleName()>
    Friend Module Resources

        Private resourceMan As Global.System.Resources.ResourceManager

        Friend ReadOnly Property ResourceManager() As Global.System.Resources.ResourceManager
            Get
                If resourceMan Is Nothing Then
                    resourceMan = New Global.System.Resources.ResourceManager("DRABENIX.Resources", GetType(Resources).Assembly)
                End If
                Return resourceMan
            End Get
        End Property

        Friend ReadOnly Property _009パレット() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_009パレット"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property DeleteHS() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("DeleteHS"), Global.System.Drawing.Bitmap)
            End Get
        End Property

        Friend ReadOnly Property _012用紙行列2() As Global.System.Drawing.Bitmap
            Get
                Return CType(ResourceManager.GetObject("_012用紙行列2"), Global.System.Drawing.Bitmap)
            End Get
        End Property
    End Module
End Namespace
