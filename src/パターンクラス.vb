''' <summary>
''' One pen of the palette: the type and style that a new item takes from it.
''' </summary>
<System.Serializable()>
Public Class パターンクラス
    Public 布種類 As 布種
    Public 図形情報くん As 図形情報クラス

    Public Sub New(ByVal 引布種類 As 布種, ByVal 引図形情報 As 図形情報クラス)
        布種類 = 引布種類
        図形情報くん = 拡張.深コピ(引図形情報)
    End Sub
End Class
