''' <summary>
''' Edits one 布袋 through a clone, so the object passed to New is never changed by this form. The
''' constructor clones it with a new ID and fills the controls through 画面更新. Each checkbox or radio
''' MouseDown opens a sub-dialog for hatch, colour, line, text or bar shape; the sub-dialog's result
''' is written straight into 仮布袋, and 画面更新 then runs again to redraw. OK applies the end-circle
''' radios through 設定仮更新 and sets 変更しました, while Cancel just closes. A text sub-dialog can instead
''' set 全体フォント変更する, which closes this form at once.
''' </summary>
Public Class ダイアログプロパティ_布袋

    ''' <summary>
    ''' Working copy; every handler here writes to this clone, and the 布袋 passed to New is used only
    ''' to make it.
    ''' </summary>
    Public 仮布袋 As 布袋クラス
    Public 参親父 As 親父クラス
    ''' <summary>
    ''' Set True only by the OK button; Cancel, the close box and the font-change path all leave it
    ''' False.
    ''' </summary>
    Public 変更しました As Boolean = False

    Private 起動前 As Boolean = True
    ''' <summary>
    ''' Raised when a text sub-dialog asks for a document-wide font change; the form then closes
    ''' without setting 変更しました.
    ''' </summary>
    Public 全体フォント変更する As Boolean = False


    Public Sub New(ByRef 引親父 As 親父クラス, ByRef 引布袋 As 布袋クラス)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()
        ' Set after InitializeComponent so that it overrides the width from the designer.
        Me.Width = 200

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        仮布袋 = 参親父.工程要素くん.布袋クローンコピーID付与(引布袋)
        画面更新()
    End Sub

    ''' <summary>
    ''' Checked semicircle gives 引出 and unchecked gives 円, for each end. Only OK calls this, so
    ''' these two radios take effect on confirmation, whereas sub-dialog edits are already in 仮布袋.
    ''' </summary>
    Public Sub 設定仮更新()

        Select Case R起点円_半円引出.Checked
            Case False
                仮布袋.図形情報くん.左円形 = 種作図円形.円
            Case True
                仮布袋.図形情報くん.左円形 = 種作図円形.引出
        End Select


        Select Case R終点円_半円引出.Checked
            Case False
                仮布袋.図形情報くん.右円形 = 種作図円形.円
            Case True
                仮布袋.図形情報くん.右円形 = 種作図円形.引出
        End Select

    End Sub


    ''' <summary>
    ''' Pushes 仮布袋 and the app settings into the controls; each handler calls it after an edit so
    ''' the form matches the clone.
    ''' </summary>
    Public Sub 画面更新()

        N図形ID.Value = 仮布袋.布袋ID

        Select Case 仮布袋.大分類
            Case 布種_大分類.工程
            ' The lower text applies only to 工程, which matches the check near the end that draws
            ' Chサブ文字 only for that class.
            Case 布種_大分類.図形
                Chサブ文字.Visible = False
        End Select


        Select Case 仮布袋.布種類
            ' Arrow kinds and バーチャート skip this whole block, so their row, date, circle and bar
            ' controls keep whatever values they already had.
            Case 布種.矢1, 布種.矢2, 布種.矢3, 布種.バーチャート
            Case Else
                Dim 所属 As String = 仮布袋.日時行列範囲くん.小数行所属.ToString
                Dim 起点 As String = 仮布袋.日時行列範囲くん.小数行起点.ToString
                Dim 終点 As String = 仮布袋.日時行列範囲くん.小数行終点.ToString

                L行ID.Text = "所属行:" & 所属 & vbCrLf & _
                             "起点行:" & 起点 & vbCrLf & _
                             "終点行:" & 終点

                D開始日.Value = 仮布袋.日時行列範囲くん.起算日.デートタイム

                ' A nonzero remainder means the start falls partway into a day; for example, 余り
                ' 0.5 ticks the start half-day box.
                If 仮布袋.日時行列範囲くん.起算日.余り <> 0.0F Then
                    Ch開始日半日.Checked = True
                Else
                    Ch開始日半日.Checked = False
                End If


                D終了日.Value = 仮布袋.日時行列範囲くん.指定終点日.デートタイム

                ' The end test is reversed: a full end day is 余り 1.0, so any other value, such as
                ' 0.5, ticks the end half-day box.
                If 仮布袋.日時行列範囲くん.指定終点日.余り <> 1.0F Then
                    Ch終了日半日.Checked = True
                Else
                    Ch終了日半日.Checked = False
                End If

                N絶対日数.Value = 仮布袋.日時行列範囲くん.絶対日数
                ' Unlike 絶対日数, the working-day count takes 参親父 as an argument.
                N実働日数.Value = 仮布袋.日時行列範囲くん.実働日数(参親父)


                Select Case 仮布袋.図形情報くん.端部塗潰
                    Case 種作図円塗.白
                        R塗り_白.Checked = True
                    Case 種作図円塗.黒
                        R塗り_黒.Checked = True
                    Case 種作図円塗.透
                        R塗り_透明.Checked = True
                End Select

                Select Case 仮布袋.図形情報くん.左円形
                    Case 種作図円形.引出
                        R起点円_半円引出.Checked = True
                    Case Else
                        R起点円_円.Checked = True
                End Select

                Select Case 仮布袋.図形情報くん.右円形
                    Case 種作図円形.引出
                        R終点円_半円引出.Checked = True
                    Case Else
                        R終点円_円.Checked = True
                End Select


                Select Case 仮布袋.図形情報くん.斜です
                    Case True
                        Rネットたて_斜め.Checked = True
                    Case Else
                        Rネットたて_垂直.Checked = True
                End Select

                Nバー倍率.Value = 仮布袋.図形情報くん.倍バー
                Nバー既定高.Value = 参親父.アプリ設定.標準バー高M
                Nブロ既定高.Value = 参親父.アプリ設定.標準ブロ高M

                ' All six are cleared first, so none stays checked from an earlier refresh when
                ' 布種類 matches none of the cases below.
                Rバ1矢.Checked = False
                Rバ2角.Checked = False
                Rバ3面.Checked = False
                Rバ4片面.Checked = False
                Rバ5角矢.Checked = False
                Rバ6ブロ.Checked = False

                Select Case 仮布袋.布種類
                    Case 布種.バ1矢
                        Rバ1矢.Checked = True
                    Case 布種.バ2角
                        Rバ2角.Checked = True
                    Case 布種.バ3面
                        Rバ3面.Checked = True
                    Case 布種.バ4片面
                        Rバ4片面.Checked = True
                    Case 布種.バ5角矢
                        Rバ5角矢.Checked = True
                    Case 布種.バ6ブロ
                        Rバ6ブロ.Checked = True
                End Select

        End Select

        ' Hatch, line colour, line styles and main text are drawn for every kind, including those
        ' skipped above.
        Dim 採用ハッチ As ハッチクラス = 仮布袋.採用ハッチ(参親父)
        色ハッチセットチェックボックス_ハッチ指定(Ch背景色, 採用ハッチ)
        Ch線色.BackColor = 仮布袋.採用枠線色()
        画面線描画チェックボックス(Ch工程線, 仮布袋.ネット線種, 仮布袋.採用枠線色)
        画面線描画チェックボックス(Ch枠線, 仮布袋.枠線種, 仮布袋.採用枠線色)
        文字情報プロパティ描画_チェックボックス(Chメイン文字, 仮布袋.図形情報くん.文字情報上, 参親父)

        Select Case 仮布袋.大分類
            Case 布種_大分類.工程
                文字情報プロパティ描画_チェックボックス(Chサブ文字, 仮布袋.図形情報くん.文字情報下, 参親父)
        End Select

    End Sub

    Private Sub BTNOK_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTNOK.Click
        設定仮更新()
        変更しました = True
        Me.Close()
    End Sub

    Private Sub BTNキャンセル_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BTNキャンセル.Click
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Width = 787
    End Sub

    Private Sub Ch背景色_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ch背景色.MouseDown

        ' The chosen preset index is stored in ハッチ種0から9 only when the picker returns OK.
        Dim ダイアログ As New ダイアログ選択_既定のハッチ(参親父.色線文字くん.カラーリスト)
        ダイアログ.ShowDialog()

        If ダイアログ.OKです Then
            仮布袋.図形情報くん.ハッチ種0から9 = ダイアログ.選択idx
            画面更新()
        End If

        ' A request to change the default hatches is not handled here; the user is only told where
        ' to do it.
        If ダイアログ.標準設定変更する Then
            MsgBox("標準ハッチ設定の変更は、上のツールバーの設定変更より設定してください")
        End If
        ダイアログ.Dispose()
    End Sub

    Private Sub Ch線色_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ch線色.MouseDown

        ' Opens on the current effective line colour, read back from the checkbox.
        Dim ダイアログ As New ColorDialog
        ダイアログ.Color = Ch線色.BackColor

        If ダイアログ.ShowDialog() = Windows.Forms.DialogResult.OK Then
            仮布袋.図形情報くん.枠線色 = ダイアログ.Color
            画面更新()
        End If

    End Sub

    ''' <summary>
    ''' Shared by the two line checkboxes: idx 1 edits ネット線種 and idx 2 edits 枠線種. Any other idx
    ''' leaves 旧線 at its default value and assigns nothing back.
    ''' </summary>
    Public Sub 線選択(ByVal idx As Integer)

        Dim 旧線 As 種線アプリ選択
        Select Case idx
            Case 1
                旧線 = 仮布袋.図形情報くん.ネット線種
            Case 2
                旧線 = 仮布袋.図形情報くん.枠線種
        End Select

        Dim 既定仮線画面 As New ダイアログ選択_既定線(参親父, 旧線)
        既定仮線画面.ShowDialog()

        If 既定仮線画面.変更しました Then
            Select Case idx
                Case 1
                    仮布袋.図形情報くん.ネット線種 = 既定仮線画面.結果
                Case 2
                    仮布袋.図形情報くん.枠線種 = 既定仮線画面.結果
            End Select
            画面更新()
        End If
        既定仮線画面.Dispose()
    End Sub

    Private Sub Ch工程線_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ch工程線.MouseDown
        線選択(1)
    End Sub

    Private Sub Ch枠線_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Ch枠線.MouseDown
        線選択(2)
    End Sub

    Private Sub Chメイン文字_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chメイン文字.MouseDown

        Dim 仮文字ダイアログ As New ダイアログプロパティ_テキスト情報(参親父, 仮布袋.図形情報くん.文字情報上)

        ' For 工程 the text dialog is narrowed and its base-point style is hidden, while 図形 gets the
        ' full dialog.
        Select Case 仮布袋.大分類
            Case 布種_大分類.工程
                仮文字ダイアログ.Width = 200
                仮文字ダイアログ.基点スタイル消す()
            Case 布種_大分類.図形
        End Select


        仮文字ダイアログ.ShowDialog()

        If 仮文字ダイアログ.変更しました Then
            仮布袋.図形情報くん.文字情報上 = 仮文字ダイアログ.中間テキスト情報
            画面更新()
        End If

        ' Any text change is already in the clone at this point; the close hands control back so
        ' the caller can apply a font change everywhere.
        If 仮文字ダイアログ.全体フォント変更する Then
            全体フォント変更する = True
            Me.Close()
        End If
        仮文字ダイアログ.Dispose()

    End Sub

    ''' <summary>
    ''' Always uses the narrow layout, since this checkbox is shown only for 工程 (see 画面更新).
    ''' </summary>
    Private Sub Chサブ文字_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Chサブ文字.MouseDown

        Dim 仮文字ダイアログ As New ダイアログプロパティ_テキスト情報(参親父, 仮布袋.図形情報くん.文字情報下)

        仮文字ダイアログ.Width = 200
        仮文字ダイアログ.基点スタイル消す()

        仮文字ダイアログ.ShowDialog()

        If 仮文字ダイアログ.変更しました Then
            仮布袋.図形情報くん.文字情報下 = 仮文字ダイアログ.中間テキスト情報
            画面更新()
        End If

        If 仮文字ダイアログ.全体フォント変更する Then
            全体フォント変更する = True
            Me.Close()
        End If
        仮文字ダイアログ.Dispose()

    End Sub


    ''' <summary>
    ''' 起動前 is True until the form first appears.
    ''' </summary>
    Private Sub ダイアログプロパティ_布袋_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        起動前 = False
    End Sub

    Private Sub Rバ1矢_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ1矢.MouseDown
        呼出コマンドバー選択()
    End Sub

    Private Sub Rバ2角_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ2角.MouseDown
        呼出コマンドバー選択()
    End Sub

    Private Sub Rバ3面_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ3面.MouseDown
        呼出コマンドバー選択()
    End Sub

    Private Sub Rバ4片面_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ4片面.MouseDown
        呼出コマンドバー選択()
    End Sub

    Private Sub Rバ5角矢_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ5角矢.MouseDown
        呼出コマンドバー選択()
    End Sub

    Private Sub Rバ6ブロ_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles Rバ6ブロ.MouseDown
        呼出コマンドバー選択()
    End Sub


    ''' <summary>
    ''' The picker is shared by all six bar radios. It opens only when 布種類 is already one of the six
    ''' bar kinds; any other kind gets a message and keeps its type. A confirmed choice replaces
    ''' 布種類, and 画面更新 then re-ticks the matching radio.
    ''' </summary>
    Public Sub 呼出コマンドバー選択()

        Select Case 仮布袋.布種類
            Case 布種.バ1矢, 布種.バ2角, 布種.バ3面, 布種.バ4片面, 布種.バ5角矢, 布種.バ6ブロ
            Case Else
                MsgBox("バーチャートに変更できません")
                Exit Sub
        End Select


        Dim ダイアログ As New ダイアログ選択_バーの形状(参親父, 仮布袋.布種類)

        ダイアログ.ShowDialog()

        If ダイアログ.変更しました Then
            仮布袋.布種類 = ダイアログ.結果
            画面更新()
        End If
        ダイアログ.Dispose()


    End Sub

End Class
