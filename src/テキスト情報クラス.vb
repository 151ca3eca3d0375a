''' <summary>
''' One text of an item, serializable so 深コピ can copy it.
''' </summary>
<System.Serializable()>
Public Class テキスト情報クラス
    Public 文字 As String = ""
    Public フォント As Font = New Font("MS UI Gothic", 9.0!)
    Public 色 As Color = Color.Black
    Public 基点 As ContentAlignment = ContentAlignment.MiddleLeft
End Class
