' A dialog that lets the user pick one of eight A1–A4 portrait or landscape paper sizes and shows
' the sizes, print period and layout figures that follow from that choice. Each radio button's
' MouseDown handler writes the chosen size into the shared settings object 参アプリ, then calls 画面更新
' to redraw everything from that object. Button6 hands the settings back to 参親父 and closes.
' Button2 closes after raising the public 印刷範囲編集する flag, which the caller can read once the dialog
' has closed.
Imports System.Windows.Forms


Public Class ダイアログ_印刷用紙と行列サイズ
    Private 参親父 As 親父クラス
    Private 参アプリ As アプリ帳票設定クラス
    Private 起動時です As Boolean = True

    ''' <summary>
    ''' Only Button2 sets this to True, so after the dialog closes it tells the caller that the user
    ''' asked to edit the print range.
    ''' </summary>
    Public 印刷範囲編集する As Boolean = False
    Public Sub New(ByRef 引親父 As 親父クラス)

        ' この呼び出しはデザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        参アプリ = 参親父.アプリ設定
        画面更新()
        起動時です = False
    End Sub


    ''' <summary>
    ''' Rebuilds the whole screen from 参アプリ and 参親父. All eight radios are cleared first, and then
    ''' the one matching the stored size is checked. A value outside the eight cases leaves none
    ''' checked.
    ''' </summary>
    Public Sub 画面更新()
        RA4タテ.Checked = False
        RA4ヨコ.Checked = False
        RA3タテ.Checked = False
        RA3ヨコ.Checked = False
        RA2タテ.Checked = False
        RA2ヨコ.Checked = False
        RA1タテ.Checked = False
        RA1ヨコ.Checked = False
        Select Case 参アプリ.帳票設定_用紙サイズ
            Case 宣言.種用紙サイズ.A1タテ
                RA1タテ.Checked = True
            Case 宣言.種用紙サイズ.A2タテ
                RA2タテ.Checked = True
            Case 宣言.種用紙サイズ.A3タテ
                RA3タテ.Checked = True
            Case 宣言.種用紙サイズ.A4タテ
                RA4タテ.Checked = True
            Case 宣言.種用紙サイズ.A1ヨコ
                RA1ヨコ.Checked = True
            Case 宣言.種用紙サイズ.A2ヨコ
                RA2ヨコ.Checked = True
            Case 宣言.種用紙サイズ.A3ヨコ
                RA3ヨコ.Checked = True
            Case 宣言.種用紙サイズ.A4ヨコ
                RA4ヨコ.Checked = True
        End Select

        Dim 標準用紙サイズ As SizeF = 宣言.標準用紙サイズM(参アプリ.帳票設定_用紙サイズ)
        Dim 標準印刷サイズ As SizeF = 宣言.標準印刷サイズM(参アプリ.帳票設定_用紙サイズ)

        Dim 印刷幅 As Single = 標準印刷サイズ.Width
        Dim 左工程幅 As Single = 参アプリ.列幅M_左枠(参親父, True)
        Dim 右工程幅 As Single = 参アプリ.列幅M_右枠(参親父)
        印刷幅 = 印刷幅 - 左工程幅 - 右工程幅
        If 印刷幅 < 0 Then 印刷幅 = 10
        Dim 印刷高さ As Single = 標準印刷サイズ.Height
        Dim 表紙高さ As Single = 参親父.表紙くん.高M
        Dim 日付高さ As Single = 参アプリ.日付高M

        印刷高さ = 印刷高さ - 表紙高さ - 日付高さ
        If 印刷高さ < 0 Then 印刷高さ = 10

        L想定サイズ.Text = "用紙サイズ：W" & 標準用紙サイズ.Width & "mm　×H" & 標準用紙サイズ.Height & "mm" &
        vbCrLf & "印刷範囲：W" & 標準印刷サイズ.Width & "mm　×H" & 標準印刷サイズ.Height & "mm"

        L印刷範囲と日数.Text = "日数：" & 参アプリ.印刷日数 & "日間　" &
         vbCrLf & "：期間　" & 参アプリ.印刷開始日.デートタイム.ToLongDateString & "～" & 参アプリ.印刷終了日.デートタイム.ToLongDateString
        ' These figures are copied from values 参親父 has already computed, not recalculated here. A
        ' value outside a control's Minimum–Maximum raises ArgumentOutOfRangeException.
        N日幅.Value = 参親父.計算後列幅M
        N行高さ.Value = 参親父.計算後行高さM
        N行数.Value = 参親父.工程要素くん.下行リスト.Count


    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        参親父.アプリ設定 = 参アプリ
        Me.Close()
    End Sub

    ''' <summary>
    ''' The handlers use MouseDown rather than CheckedChanged. Setting Checked in code inside 画面更新
    ''' raises no MouseDown, so redrawing cannot re-enter these handlers.
    ''' </summary>
    Private Sub RA4ヨコ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA4ヨコ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A4ヨコ
        画面更新()
    End Sub
    Private Sub RA3ヨコ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA3ヨコ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A3ヨコ
        画面更新()
    End Sub

    Private Sub RA2ヨコ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA2ヨコ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A2ヨコ
        画面更新()
    End Sub

    Private Sub RA1ヨコ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA1ヨコ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A1ヨコ
        画面更新()
    End Sub

    Private Sub RA4タテ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA4タテ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A4タテ
        画面更新()
    End Sub

    Private Sub RA3タテ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA3タテ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A3タテ
        画面更新()
    End Sub

    Private Sub RA2タテ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA2タテ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A2タテ
        画面更新()
    End Sub

    Private Sub RA1タテ_MouseDown(sender As Object, e As MouseEventArgs) Handles RA1タテ.MouseDown
        参アプリ.帳票設定_用紙サイズ = 宣言.種用紙サイズ.A1タテ
        画面更新()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        印刷範囲編集する = True
        Me.Close()
    End Sub


    ''' <summary>
    ''' These boxes only show derived values. Clicking one opens a message explaining where the
    ''' value is changed instead.
    ''' </summary>
    Private Sub N行高さ_MouseDown(sender As Object, e As MouseEventArgs) Handles N行高さ.MouseDown
        MsgBox("行高さは用紙サイズと行数で自動調整されます " & vbCrLf & "行数は行の右クリックから 追加削除をしてください")
    End Sub

    Private Sub N行数_MouseDown(sender As Object, e As MouseEventArgs) Handles N行数.MouseDown
        MsgBox("行数の変更は行の右クリックから" & vbCrLf & "追加、削除してください")
    End Sub

    Private Sub N日幅_MouseDown(sender As Object, e As MouseEventArgs) Handles N日幅.MouseDown
        MsgBox("列の幅は用紙サイズと作成期間（作成日数）で自動調整されます " & vbCrLf & "用紙又は作成期間を変更してください")

    End Sub
End Class
