''' <summary>
''' Edits a copy of an item's text; the caller reads 変更しました to keep 中間テキスト情報.
''' </summary>
Public Class ダイアログプロパティ_テキスト情報
    ''' <summary>
    ''' 参親父 keeps the chart passed in by the caller.
    ''' </summary>
    Dim 参親父 As 親父クラス
    ''' <summary>
    ''' 中間テキスト情報 is a deep copy, so nothing typed or picked here reaches the caller's text unless
    ''' the caller adopts this object.
    ''' </summary>
    Public 中間テキスト情報 As テキスト情報クラス
    Public 変更しました As Boolean = False
    Public 全体フォント変更する As Boolean = False

    Public Sub New(ByRef 引親父 As 親父クラス, ByVal 引テキスト情報 As テキスト情報クラス)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        中間テキスト情報 = 拡張.深コピ(引テキスト情報)
        T文字.Text = 中間テキスト情報.文字
        ' Only one button is checked when 基点 is one of these three alignments; for any other value
        ' none is, and OK then leaves 基点 unchanged.
        R基点左.Checked = (中間テキスト情報.基点 = ContentAlignment.MiddleLeft)
        R基点中.Checked = (中間テキスト情報.基点 = ContentAlignment.MiddleCenter)
        R基点右.Checked = (中間テキスト情報.基点 = ContentAlignment.MiddleRight)
        画面更新()
    End Sub

    ''' <summary>
    ''' Called after each font pick, so the text box shows the copy's font and colour.
    ''' </summary>
    Sub 画面更新()
        T文字.Font = 中間テキスト情報.フォント
        T文字.ForeColor = 中間テキスト情報.色
    End Sub

    ''' <summary>
    ''' Hides the base-point group for texts whose place follows their item.
    ''' </summary>
    Public Sub 基点スタイル消す()
        G基点.Visible = False
    End Sub

    Private Sub Bフォント_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bフォント.Click
        ' A cancelled font dialog leaves the copy as it was.
        Using ダイアログ As New FontDialog With {.Font = 中間テキスト情報.フォント, .Color = 中間テキスト情報.色, .ShowColor = True}
            If ダイアログ.ShowDialog() = Windows.Forms.DialogResult.OK Then
                中間テキスト情報.フォント = ダイアログ.Font
                中間テキスト情報.色 = ダイアログ.Color
                画面更新()
            End If
        End Using
    End Sub

    ''' <summary>
    ''' Text and base point reach the copy only here, while font changes already did, but 変更しました
    ''' stays False on cancel.
    ''' </summary>
    Private Sub BTNOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNOK.Click
        中間テキスト情報.文字 = T文字.Text
        If R基点左.Checked Then 中間テキスト情報.基点 = ContentAlignment.MiddleLeft
        If R基点中.Checked Then 中間テキスト情報.基点 = ContentAlignment.MiddleCenter
        If R基点右.Checked Then 中間テキスト情報.基点 = ContentAlignment.MiddleRight
        変更しました = True
        Me.Close()
    End Sub

    Private Sub BTNキャンセル_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BTNキャンセル.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' 変更しました stays False, so the caller gets only the whole-chart font request.
    ''' </summary>
    Private Sub B全体フォント_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B全体フォント.Click
        全体フォント変更する = True
        Me.Close()
    End Sub
End Class
