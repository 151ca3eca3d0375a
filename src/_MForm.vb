''' <summary>
''' The main window: holds the open chart, lists its items and opens the dialogs.
''' </summary>
Public Class _MForm
    Public 親父 As New 親父クラス
    ''' <summary>
    ''' One palette for the window's life; its close button only hides it.
    ''' </summary>
    Friend WithEvents パレット As ダイアログ選択_ペンパレット
    Public 現在ペンidx As Integer = 0

    Public Sub New()
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        パレット = New ダイアログ選択_ペンパレット(親父)
        パレット.Owner = Me
        一覧更新()
    End Sub

    Private Sub _MForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        スプラッシュ.CloseSplash()
    End Sub

    Public Sub 一覧更新()
        L一覧.Items.Clear()
        For Each 布袋 As 布袋クラス In 親父.工程要素くん.布袋リスト
            Dim 範囲 As 日時行列範囲クラス = 布袋.日時行列範囲くん
            L一覧.Items.Add(New ListViewItem({布袋.布袋ID.ToString, 布袋.布種類.ToString,
                                              布袋.図形情報くん.文字情報上.文字,
                                              範囲.起算日.デートタイム.ToShortDateString,
                                              範囲.指定終点日.デートタイム.ToShortDateString,
                                              範囲.小数行所属.ToString}))
        Next
        L現在ペン.Text = "ペン: " & 現在ペンidx
    End Sub

    ''' <summary>
    ''' A new bar on the next row from the start of the period, in the current pen's style with the
    ''' default process and frame lines.
    ''' </summary>
    Public Sub 工程追加()
        Dim 要素 As 工程要素クラス = 親父.工程要素くん
        Dim 設定 As 色線文字設定クラス = 親父.色線文字くん
        If 現在ペンidx >= 設定.パターンリスト.Count Then 現在ペンidx = 0
        Dim ペン As パターンクラス = 設定.パターンリスト(現在ペンidx)
        Dim 新 As 布袋クラス = 要素.布袋クローンコピーID付与(
            New 布袋クラス With {.大分類 = 布種_大分類.工程, .布種類 = ペン.布種類, .図形情報くん = ペン.図形情報くん})
        新.図形情報くん.ネット線種 = 設定.基本線1普通
        新.図形情報くん.枠線種 = 設定.基本線4バー
        新.図形情報くん.文字情報上.文字 = "工程" & 新.布袋ID
        Dim 行 As Single = 要素.布袋リスト.Count Mod 要素.下行リスト.Count
        With 新.日時行列範囲くん
            .小数行所属 = 行
            .小数行起点 = 行
            .小数行終点 = 行
            .起算日 = New 日付クラス(親父.アプリ設定.印刷開始日.デートタイム, 0)
            .指定終点日 = New 日付クラス(.起算日.デートタイム.AddDays(4), 1)
        End With
        要素.布袋リスト.Add(新)
        動作ログ追加("工程追加 ID" & 新.布袋ID)
        一覧更新()
    End Sub

    ''' <summary>
    ''' Opens the item's properties on a copy; the copy takes the item's place only when changed.
    ''' </summary>
    Public Sub プロパティ表示(ByVal 番号 As Integer)
        Dim リスト As List(Of 布袋クラス) = 親父.工程要素くん.布袋リスト
        動作ログ追加("プロパティ ID" & リスト(番号).布袋ID)
        Dim ダイアログ As New ダイアログプロパティ_布袋(親父, リスト(番号))
        ダイアログ.ShowDialog(Me)
        If ダイアログ.変更しました Then リスト(番号) = ダイアログ.仮布袋
        If ダイアログ.全体フォント変更する Then
            Using フォント As New FontDialog With {.Font = リスト(番号).図形情報くん.文字情報上.フォント}
                If フォント.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                    For Each 布袋 As 布袋クラス In リスト
                        布袋.図形情報くん.文字情報上.フォント = フォント.Font
                        布袋.図形情報くん.文字情報下.フォント = フォント.Font
                    Next
                End If
            End Using
        End If
        ダイアログ.Dispose()
        一覧更新()
    End Sub

    ''' <summary>
    ''' Adds the item's type and style to the palette as a new pen.
    ''' </summary>
    Public Sub ペンに登録(ByVal 番号 As Integer)
        Dim 布袋 As 布袋クラス = 親父.工程要素くん.布袋リスト(番号)
        動作ログ追加("ペンに登録 ID" & 布袋.布袋ID)
        親父.色線文字くん.パターンリスト.Add(New パターンクラス(布袋.布種類, 布袋.図形情報くん))
        パレット.画面更新()
    End Sub

    Private Sub B工程追加_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B工程追加.Click
        工程追加()
    End Sub

    ''' <summary>
    ''' 作成期間の設定 closes the paper dialog; it opens again once the period is set.
    ''' </summary>
    Private Sub B用紙と行列_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B用紙と行列.Click
        動作ログ追加("用紙と行列")
        Dim ダイアログ As ダイアログ_印刷用紙と行列サイズ
        Do
            ダイアログ = New ダイアログ_印刷用紙と行列サイズ(親父)
            ダイアログ.ShowDialog(Me)
            If ダイアログ.印刷範囲編集する Then
                動作ログ追加("作成期間の設定")
                Using 期間画面 As New ダイアログ_作成期間(親父)
                    期間画面.ShowDialog(Me)
                End Using
            End If
            ダイアログ.Dispose()
        Loop While ダイアログ.印刷範囲編集する
    End Sub

    Private Sub Bよく使う線_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bよく使う線.Click
        動作ログ追加("よく使う線")
        Dim ダイアログ As New ダイアログ_よく使う線の線設定(親父)
        ダイアログ.ShowDialog(Me)
        If ダイアログ.変更しました Then
            パレット.親父更新(親父)
            パレット.画面更新()
        End If
        ダイアログ.Dispose()
    End Sub

    Private Sub Bペンパレット_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bペンパレット.Click
        動作ログ追加("ペンパレット")
        パレット.画面更新()
        パレット.Show()
        パレット.Activate()
    End Sub

    Private Sub パレット_イベント選択(ByVal idx As Integer) Handles パレット.イベント選択
        動作ログ追加("ペン選択 " & idx)
        現在ペンidx = idx
        一覧更新()
    End Sub

    Private Sub パレット_イベントパレット初期化() Handles パレット.イベントパレット初期化
        動作ログ追加("パレット初期化")
        親父.色線文字くん.パレット初期化()
        現在ペンidx = 0
        パレット.画面更新()
        一覧更新()
    End Sub

    Private Sub L一覧_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles L一覧.DoubleClick
        If L一覧.SelectedIndices.Count > 0 Then プロパティ表示(L一覧.SelectedIndices(0))
    End Sub

    Private Sub Mプロパティ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mプロパティ.Click
        If L一覧.SelectedIndices.Count > 0 Then プロパティ表示(L一覧.SelectedIndices(0))
    End Sub

    Private Sub Mペンに登録_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Mペンに登録.Click
        If L一覧.SelectedIndices.Count > 0 Then ペンに登録(L一覧.SelectedIndices(0))
    End Sub
End Class
