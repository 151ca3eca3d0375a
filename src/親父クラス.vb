''' <summary>
''' The open chart.
''' </summary>
Public Class 親父クラス
    Public 工程要素くん As New 工程要素クラス
    Public アプリ設定 As New アプリ帳票設定クラス
    Public 色線文字くん As New 色線文字設定クラス
    Public 表紙くん As New 表紙クラス
    Public 休日曜日 As New List(Of DayOfWeek) From {DayOfWeek.Saturday, DayOfWeek.Sunday}

    ''' <summary>
    ''' The width of one day: the print width less the frames left and right, over the days printed.
    ''' </summary>
    Public Function 計算後列幅M() As Single
        Dim 印刷幅 As Single = 宣言.標準印刷サイズM(アプリ設定.帳票設定_用紙サイズ).Width -
                               アプリ設定.列幅M_左枠(Me, True) - アプリ設定.列幅M_右枠(Me)
        If 印刷幅 < 0 Then 印刷幅 = 10
        Return 印刷幅 / アプリ設定.印刷日数
    End Function

    ''' <summary>
    ''' The height of one row: the print height less the cover and the dates, over the rows.
    ''' </summary>
    Public Function 計算後行高さM() As Single
        Dim 印刷高さ As Single = 宣言.標準印刷サイズM(アプリ設定.帳票設定_用紙サイズ).Height -
                                 表紙くん.高M - アプリ設定.日付高M
        If 印刷高さ < 0 Then 印刷高さ = 10
        Return 印刷高さ / 工程要素くん.下行リスト.Count
    End Function
End Class
