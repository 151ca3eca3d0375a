''' <summary>
''' An item's drawing style, serializable so 深コピ can copy it; ハッチ種0から9 is an index into the chart's
''' colour list.
''' </summary>
<System.Serializable()>
Public Class 図形情報クラス
    Public 端部塗潰 As 種作図円塗 = 種作図円塗.白
    Public 左円形 As 種作図円形 = 種作図円形.円
    Public 右円形 As 種作図円形 = 種作図円形.円
    Public 斜です As Boolean = False
    Public 倍バー As Single = 1 '0.2から10
    Public ハッチ種0から9 As Integer = 0 '色線文字くん.カラーリストの番号
    Public 枠線色 As Color = Color.Black
    Public ネット線種 As 種線アプリ選択 = 種線アプリ選択.B細
    Public 枠線種 As 種線アプリ選択 = 種線アプリ選択.B極細
    Public 文字情報上 As New テキスト情報クラス
    Public 文字情報下 As New テキスト情報クラス
End Class
