''' <summary>
''' A hatch with its colours, serializable for 深コピ, on a white background by default.
''' </summary>
<System.Serializable()>
Public Class ハッチクラス
    Public 前景色 As Color
    Public 背景色 As Color = Color.White
    Public 模様 As Drawing2D.HatchStyle

    Public Sub New(ByVal 引前景色 As Color, ByVal 引模様 As Drawing2D.HatchStyle)
        前景色 = 引前景色
        模様 = 引模様
    End Sub
End Class
