''' <summary>
''' The rules that the program's work rests on, grouped by the part that holds them.
''' </summary>
Public Class 規則テスト

    ' 2026/12/04 is a Friday; the chart's days off are Saturday and Sunday.
    <Theory>
    <InlineData("2026/12/01", 0, "2026/12/04", 1, 4, 4)>
    <InlineData("2026/12/01", 0.5, "2026/12/04", 1, 3.5, 3.5)>
    <InlineData("2026/12/01", 0, "2026/12/04", 0.5, 3.5, 3.5)>
    <InlineData("2026/12/04", 0, "2026/12/07", 1, 4, 2)>
    <InlineData("2026/12/05", 0.5, "2026/12/07", 1, 2.5, 1)>
    Sub 絶対日数は余りを数え実働日数は休日の分を引く(ByVal 起 As String, ByVal 起余り As Single, ByVal 終 As String, ByVal 終余り As Single,
                               ByVal 絶対 As Single, ByVal 実働 As Single)
        ' 2026/12/04 is a Friday. In the fourth row, 12/04 with remainder 0 to 12/07 with
        ' remainder 1 spans 4 absolute days, but only Friday and Monday are working days, giving
        ' 2. In the fifth row, the span starts on Saturday with remainder 0.5, giving 2.5 absolute
        ' days, of which only Monday counts.
        Dim 範囲 As New 日時行列範囲クラス With {.起算日 = New 日付クラス(Date.Parse(起), 起余り),
                                                 .指定終点日 = New 日付クラス(Date.Parse(終), 終余り)}
        Assert.Equal(絶対, 範囲.絶対日数)
        ' Working days are counted against a fresh 親父クラス, so the expected values rest on its
        ' default days off.
        Assert.Equal(実働, 範囲.実働日数(New 親父クラス))
    End Sub

    <Fact>
    Sub 列幅と行高さは用紙と期間と行数に従い枠が印刷範囲より広ければ10で割る()
        Dim 親父 As New 親父クラス
        Dim 設定 As アプリ帳票設定クラス = 親父.アプリ設定
        設定.印刷開始日 = New 日付クラス(#12/1/2026#, 0)
        設定.印刷終了日 = New 日付クラス(#12/10/2026#, 1)
        ' The span runs from 12/1 with remainder 0 to 12/10 with remainder 1, which counts as 10
        ' print days.
        Assert.Equal(10, 設定.印刷日数)
        ' 420 is the long side of A3 landscape, as 標準用紙サイズM gives it, so the width less fixed
        ' amounts is split over the 10 days. The height is split over 20, the default row count.
        Assert.Equal((420 - 25 - 80) / 10.0F, 親父.計算後列幅M, 3)
        Assert.Equal((297 - 25 - 20 - 15) / 20.0F, 親父.計算後行高さM, 3)
        設定.帳票設定_用紙サイズ = 種用紙サイズ.A2タテ
        親父.工程要素くん.下行リスト.RemoveRange(0, 10)
        ' With A2 portrait the height grows to 594 while the width stays 420. After 10 of the 20
        ' rows are removed, the height is split over 10.
        Assert.Equal((420 - 25 - 80) / 10.0F, 親父.計算後列幅M, 3)
        Assert.Equal((594 - 25 - 20 - 15) / 10.0F, 親父.計算後行高さM, 3)
        設定.左枠幅M = 1000
        親父.表紙くん.高M = 1000
        ' With a frame width and cover height of 1000, larger than any paper, both sizes are
        ' expected to be 1.
        Assert.Equal(1.0F, 親父.計算後列幅M)
        Assert.Equal(1.0F, 親父.計算後行高さM)
    End Sub

    <Fact>
    Sub 作成期間の設定で期間が替わり終了日が開始日より前なら断る()
        Using 画面 As New _MForm
            Dim 設定 As アプリ帳票設定クラス = 画面.親父.アプリ設定
            Dim 用紙回数 As Integer = 0
            ' The first paper dialog gets Button2 and any later one gets Button6. The period
            ' dialog is given 12/1 to 12/20 and confirmed.
            Dim 期間 = Sub(窓 As Form)
                           If TypeOf 窓 Is ダイアログ_印刷用紙と行列サイズ Then
                               用紙回数 += 1
                               Dim 用紙画面 = DirectCast(窓, ダイアログ_印刷用紙と行列サイズ)
                               If 用紙回数 = 1 Then 用紙画面.Button2.PerformClick() Else 用紙画面.Button6.PerformClick()
                           ElseIf TypeOf 窓 Is ダイアログ_作成期間 Then
                               Dim 期間画面 = DirectCast(窓, ダイアログ_作成期間)
                               期間画面.D開始日.Value = #12/1/2026#
                               期間画面.D終了日.Value = #12/20/2026#
                               期間画面.BTNOK.PerformClick()
                           End If
                       End Sub
            Dim 見た = 操作しながら(Sub() 画面.B用紙と行列.PerformClick(), 期間)
            ' Three modal windows in all must open while the one button click runs.
            Assert.Equal(3, 見た.Count)
            Assert.Equal(#12/1/2026#, 設定.印刷開始日.デートタイム)
            Assert.Equal(20, 設定.印刷日数)
            ' The column width now splits the same 420-based width over the 20 new days.
            Assert.Equal((420 - 25 - 80) / 20.0F, 画面.親父.計算後列幅M, 3)

            ' This dialog is shown modelessly, so 操作しながら only sees the window opened by its OK. A
            ' start of 12/21 after the end of 12/20 must be refused, leaving the start date at
            ' 12/1.
            Dim 逆の期間 As New ダイアログ_作成期間(画面.親父)
            逆の期間.Show()
            逆の期間.D開始日.Value = #12/21/2026#
            見た = 操作しながら(Sub() 逆の期間.BTNOK.PerformClick())
            Assert.Equal(1, 見た.Count)
            Assert.Equal(#12/1/2026#, 設定.印刷開始日.デートタイム)
        End Using
    End Sub

    <Fact>
    Sub 用紙はタテとヨコで辺が入れ替わり印刷範囲は余白を引く()
        Assert.Equal(New SizeF(297, 420), 標準用紙サイズM(種用紙サイズ.A3タテ))
        Assert.Equal(New SizeF(420, 297), 標準用紙サイズM(種用紙サイズ.A3ヨコ))
        Assert.Equal(New SizeF(841, 594), 標準用紙サイズM(種用紙サイズ.A1ヨコ))
        ' The margins are read from a fresh 印刷設定クラス, so the check follows its defaults rather than
        ' fixed numbers.
        Dim 余白 As New 印刷設定クラス
        Assert.Equal(New SizeF(210 - 余白.帳票設定_用紙の余白左M - 余白.帳票設定_用紙の余白右M,
                               297 - 余白.帳票設定_用紙の余白上M - 余白.帳票設定_用紙の余白下M),
                     標準印刷サイズM(種用紙サイズ.A4タテ))
    End Sub

    <Fact>
    Sub クローンは使われていないIDを持ち元と何も共有しない()
        Dim 要素 As New 工程要素クラス
        Dim 元 As New 布袋クラス With {.布袋ID = 7}
        要素.布袋リスト.Add(元)
        要素.布袋リスト.Add(New 布袋クラス With {.布袋ID = 3})
        ' With IDs 7 and 3 in the list, the copy is expected to get 8, one past the highest.
        Dim 写し As 布袋クラス = 要素.布袋クローンコピーID付与(元)
        Assert.Equal(8, 写し.布袋ID)
        写し.図形情報くん.文字情報上.文字 = "写し"
        写し.日時行列範囲くん.起算日.余り = 0.5
        ' Edits to the copy's nested text and start remainder must not reach the original.
        Assert.Equal(7, 元.布袋ID)
        Assert.Equal("", 元.図形情報くん.文字情報上.文字)
        Assert.Equal(0.0F, 元.日時行列範囲くん.起算日.余り)
    End Sub

    <Fact>
    Sub バーの形状は同じ形なら変更なしで無指定はブロックとして始まる()
        Dim 同じ As New ダイアログ選択_バーの形状(New 親父クラス, 布種.バ2角)
        同じ.決定(布種.バ2角)
        Assert.Equal(布種.バ2角, 同じ.結果)
        Assert.False(同じ.変更しました)
        ' When no shape is given, the block choice starts highlighted in red, so choosing block is
        ' not a change.
        Dim 無指定 As New ダイアログ選択_バーの形状(New 親父クラス, 布種.無指定)
        Assert.Equal(Color.Red, 無指定.Chバ6ブロ.FlatAppearance.BorderColor)
        無指定.決定(布種.バ6ブロ)
        Assert.False(無指定.変更しました)
    End Sub

    <Fact>
    Sub プロパティはキャンセルで何も残さない()
        Using 画面 As New _MForm
            画面.工程追加()
            Dim 元 As 布袋クラス = 画面.親父.工程要素くん.布袋リスト(0)
            操作しながら(Sub() 画面.プロパティ表示(0),
                         Sub(窓)
                             ' Any hatch dialog that opens gets its fourth control clicked. The
                             ' property dialog is then altered and cancelled.
                             If TypeOf 窓 Is ダイアログ選択_既定のハッチ Then
                                 クリック(DirectCast(窓, ダイアログ選択_既定のハッチ).Fハッチ.Controls(3))
                             Else
                                 Dim 布袋画面 = DirectCast(窓, ダイアログプロパティ_布袋)
                                 押す(布袋画面.Ch背景色)
                                 布袋画面.R終点円_半円引出.Checked = True
                                 布袋画面.BTNキャンセル.PerformClick()
                             End If
                         End Sub)
            ' After the cancel, the same object must still be in the list, with its hatch and
            ' right circle as they were.
            Assert.Same(元, 画面.親父.工程要素くん.布袋リスト(0))
            Assert.Equal(0, 元.図形情報くん.ハッチ種0から9)
            Assert.Equal(種作図円形.円, 元.図形情報くん.右円形)
        End Using
    End Sub

    <Fact>
    Sub プロパティの全体フォント変更は写しを捨てて閉じフォントを選ばせる()
        Using 画面 As New _MForm
            画面.工程追加()
            Dim 元 As 布袋クラス = 画面.親父.工程要素くん.布袋リスト(0)
            ' The property dialog changes its start circle and presses Chサブ文字. The text dialog
            ' then takes the whole-font button, after which a third window whose title begins with
            ' "Font" must appear.
            Dim 見た = 操作しながら(Sub() 画面.プロパティ表示(0),
                                    Sub(窓)
                                        If TypeOf 窓 Is ダイアログプロパティ_テキスト情報 Then
                                            DirectCast(窓, ダイアログプロパティ_テキスト情報).B全体フォント.PerformClick()
                                        ElseIf TypeOf 窓 Is ダイアログプロパティ_布袋 Then
                                            DirectCast(窓, ダイアログプロパティ_布袋).R起点円_半円引出.Checked = True
                                            押す(DirectCast(窓, ダイアログプロパティ_布袋).Chサブ文字)
                                        End If
                                    End Sub)
            Assert.Equal(3, 見た.Count)
            Assert.StartsWith("Font", 見た(2))
            Assert.Same(元, 画面.親父.工程要素くん.布袋リスト(0))
        End Using
    End Sub

    <Fact>
    Sub プロパティはバー以外の形状変更を断り線選択は1で工程線2で枠線に書く()
        Dim 親父 As New 親父クラス
        Dim 矢 As New ダイアログプロパティ_布袋(親父, New 布袋クラス With {.布種類 = 布種.矢1})
        ' An arrow type cannot take a bar shape, so only the message window opens and the type
        ' stays 矢1.
        Dim 見た = 操作しながら(Sub() 矢.呼出コマンドバー選択())
        Assert.Equal({"DRABENIX:MessageBoxForm"}, 見た)
        Assert.Equal(布種.矢1, 矢.仮布袋.布種類)

        Dim 布袋画面 As New ダイアログプロパティ_布袋(親父, New 布袋クラス With {.布種類 = 布種.バ1矢})
        Dim 線 As 種線アプリ選択 = 種線アプリ選択.B太
        ' The lambda captures the variable 線 itself, so reassigning it before the second call
        ' makes the dialog choose B破線.
        Dim 選ぶ = Sub(窓 As Form) DirectCast(窓, ダイアログ選択_既定線).決定(線)
        操作しながら(Sub() 布袋画面.線選択(1), 選ぶ)
        ' Selection 1 writes only the process line, leaving the frame line at B極細. Selection 2
        ' writes only the frame line.
        Assert.Equal(種線アプリ選択.B太, 布袋画面.仮布袋.ネット線種)
        Assert.Equal(種線アプリ選択.B極細, 布袋画面.仮布袋.枠線種)
        線 = 種線アプリ選択.B破線
        操作しながら(Sub() 布袋画面.線選択(2), 選ぶ)
        Assert.Equal(種線アプリ選択.B太, 布袋画面.仮布袋.ネット線種)
        Assert.Equal(種線アプリ選択.B破線, 布袋画面.仮布袋.枠線種)
    End Sub

    <Fact>
    Sub パレットは組込みペンを消さず登録と削除で番号を振り直し初期化で五本に戻る()
        Using 画面 As New _MForm
            画面.Show()
            Dim パレット As ダイアログ選択_ペンパレット = 画面.パレット
            Dim ペン As List(Of パターンクラス) = 画面.親父.色線文字くん.パターンリスト
            ' Right-clicking a built-in pen must open one message window and keep all five pens.
            Dim 見た = 操作しながら(Sub() 押す(パレット.Fパネル.Controls(4), MouseButtons.Right))
            Assert.Equal(1, 見た.Count)
            Assert.Equal(5, ペン.Count)

            画面.工程追加()
            画面.L一覧.Items(0).Selected = True
            画面.Mペンに登録.PerformClick()
            画面.Mペンに登録.PerformClick()
            ' The two registrations add two buttons to the five built-in ones.
            Assert.Equal(7, パレット.Fパネル.Controls.Count)
            押す(パレット.Fパネル.Controls(5), MouseButtons.Right)
            Assert.Equal(6, ペン.Count)
            ' The deleted pen's place is taken by a renumbered button whose text begins with "5 ".
            Assert.StartsWith("5 ", パレット.Fパネル.Controls(5).Text)

            操作しながら(Sub() パレット.ToolStripButton1.PerformClick())
            Assert.Equal(5, ペン.Count)
            Assert.Equal(5, パレット.Fパネル.Controls.Count)
        End Using
    End Sub

    <Fact>
    Sub よく使う線はキャンセルで親父の設定をそのまま残す()
        Using 画面 As New _MForm
            Dim 旧 As 色線文字設定クラス = 画面.親父.色線文字くん
            操作しながら(Sub() 画面.Bよく使う線.PerformClick(),
                         Sub(窓)
                             ' Only the dialog's temporary settings are changed before Button1, so
                             ' the owner's object and its B細 value must survive.
                             Dim 線画面 = DirectCast(窓, ダイアログ_よく使う線の線設定)
                             線画面.仮設定.基本線1普通 = 種線アプリ選択.B破線
                             線画面.Button1.PerformClick()
                         End Sub)
            Assert.Same(旧, 画面.親父.色線文字くん)
            Assert.Equal(種線アプリ選択.B細, 旧.基本線1普通)
        End Using
    End Sub

End Class
