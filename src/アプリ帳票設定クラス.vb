Public Class アプリ帳票設定クラス
    Public 帳票設定_用紙サイズ As 種用紙サイズ = 種用紙サイズ.A3ヨコ
    Public 標準バー高M As Single = 5 '1から100
    Public 標準ブロ高M As Single = 3 '1から100
    Public 日付高M As Single = 15 '日付欄の高さ
    Public 印刷開始日 As New 日付クラス(Today, 0)
    Public 印刷終了日 As New 日付クラス(Today.AddDays(44), 1)
    Public 左枠幅M As Single = 60 '日付列より左の工種欄の幅
    Public 右枠幅M As Single = 20 '日付列より右の備考欄の幅

    ''' <summary>
    ''' The days printed, the start and end days both counted.
    ''' </summary>
    Public Function 印刷日数() As Integer
        Return (印刷終了日.デートタイム.Date - 印刷開始日.デートタイム.Date).Days + 1
    End Function

    Public Function 列幅M_左枠(ByVal 引親父 As 親父クラス, ByVal 全列 As Boolean) As Single
        Return 左枠幅M
    End Function

    Public Function 列幅M_右枠(ByVal 引親父 As 親父クラス) As Single
        Return 右枠幅M
    End Function
End Class
