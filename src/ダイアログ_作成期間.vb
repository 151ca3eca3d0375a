''' <summary>
''' Sets the chart's period: the first and the last day printed.
''' </summary>
Public Class ダイアログ_作成期間
    Dim 参親父 As 親父クラス

    Public Sub New(ByRef 引親父 As 親父クラス)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        D開始日.Value = 参親父.アプリ設定.印刷開始日.デートタイム
        D終了日.Value = 参親父.アプリ設定.印刷終了日.デートタイム
    End Sub

    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        If D終了日.Value.Date < D開始日.Value.Date Then
            MsgBox("終了日は開始日以降にしてください")
            Exit Sub
        End If
        参親父.アプリ設定.印刷開始日 = New 日付クラス(D開始日.Value, 0)
        参親父.アプリ設定.印刷終了日 = New 日付クラス(D終了日.Value, 1)
        Me.Close()
    End Sub

    Private Sub BTNキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNキャンセル.Click
        Me.Close()
    End Sub
End Class
