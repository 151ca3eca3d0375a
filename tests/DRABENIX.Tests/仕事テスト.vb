''' <summary>
''' One test for each thing the program does, from the main window as the program builds it.
''' </summary>
Public Class 仕事テスト

    ''' <summary>
    ''' The splash comes first, as at start-up, and the main window's Shown handler must close it.
    ''' </summary>
    <Fact>
    Sub 起動_スプラッシュの後に空の工程表の主画面()
        スプラッシュ.ShowSplash()
        Program.メイン画面 = New _MForm
        Using 画面 As _MForm = Program.メイン画面
            画面.Show()
            ' DoEvents lets Shown run, which calls CloseSplash.
            Application.DoEvents()
            Assert.False(Application.OpenForms.OfType(Of スプラッシュ).Any())
            Assert.Empty(画面.親父.工程要素くん.布袋リスト)
            Assert.Equal(0, 画面.L一覧.Items.Count)
        End Using
    End Sub

    <Fact>
    Sub エラー報告_例外と操作をバックアップフォルダのログに書いて知らせる()
        ' A fresh GUID makes the marker unique, so the search finds this run's entry in a log file
        ' that is only appended to.
        Dim 印 As String = "テスト例外" & Guid.NewGuid.ToString
        Dim 見た As List(Of String)
        Using 画面 As New _MForm
            画面.B工程追加.PerformClick()
            Try
                Throw New InvalidOperationException(印)
            Catch ex As Exception
                見た = 操作しながら(Sub() Program.ShowErrorMessage(ex, ""))
            End Try
        End Using
        Assert.Equal(4, 見た.Count)
        Dim 中身 As String = IO.File.ReadAllText(IO.Path.Combine(パス_フォルダ_マイドキュ内バックアップ(), "エラーログ.txt"))
        Dim 位置 As Integer = 中身.IndexOf(印)
        Assert.True(位置 >= 0)
        Assert.Contains("エラー報告_例外と操作", 中身.Substring(位置))
        ' In an empty chart the first bar gets ID 1 (DefaultIfEmpty(0).Max() + 1), and 工程追加 logs
        ' it in this form.
        Assert.Contains("工程追加 ID1", 中身.Substring(位置))
    End Sub

    <Fact>
    Sub 工程追加_現在のペンとよく使う線で次の行に足され一覧に載る()
        Using 画面 As New _MForm
            画面.B工程追加.PerformClick()
            画面.B工程追加.PerformClick()
            ' The second bar holds ID 2, so its text is 工程2.
            Dim 新 As 布袋クラス = 画面.親父.工程要素くん.布袋リスト(1)
            Assert.Equal(2, 画面.L一覧.Items.Count)
            Assert.Equal("工程2", 画面.L一覧.Items(1).SubItems(2).Text)
            ' Pen 0 after パレット初期化 is バ1矢.
            Assert.Equal(布種.バ1矢, 新.布種類)
            ' The row is the bar count before adding, modulo the 20 rows: 1 Mod 20 gives 1.0.
            Assert.Equal(1.0F, 新.日時行列範囲くん.小数行所属)
            Assert.Equal(画面.親父.アプリ設定.印刷開始日.デートタイム, 新.日時行列範囲くん.起算日.デートタイム)
            Assert.Equal(画面.親父.色線文字くん.基本線4バー, 新.枠線種)
        End Using
    End Sub

    <Fact>
    Sub プロパティ_起点を半円にしてOKで写しが置き換わり元は変わらない()
        Using 画面 As New _MForm
            画面.Show()
            画面.工程追加()
            Dim 元 As 布袋クラス = 画面.親父.工程要素くん.布袋リスト(0)
            画面.L一覧.Items(0).Selected = True
            操作しながら(Sub() 画面.Mプロパティ.PerformClick(),
                         Sub(窓)
                             Dim 布袋画面 = DirectCast(窓, ダイアログプロパティ_布袋)
                             布袋画面.R起点円_半円引出.Checked = True
                             布袋画面.BTNOK.PerformClick()
                         End Sub)
            Dim 新 As 布袋クラス = 画面.親父.工程要素くん.布袋リスト(0)
            ' Properties edits a deep copy, so after OK the list holds a new object while the
            ' original keeps its 円.
            Assert.NotSame(元, 新)
            Assert.Equal(種作図円形.引出, 新.図形情報くん.左円形)
            Assert.Equal(種作図円形.円, 元.図形情報くん.左円形)
        End Using
    End Sub

    <Fact>
    Sub バーの形状_別の形を決定するとプロパティの写しが変わる()
        Using 画面 As New _MForm
            画面.工程追加()
            Dim 布袋画面 As New ダイアログプロパティ_布袋(画面.親父, 画面.親父.工程要素くん.布袋リスト(0))
            Dim 形状画面 As ダイアログ選択_バーの形状 = Nothing
            操作しながら(Sub() 布袋画面.呼出コマンドバー選択(),
                         Sub(窓)
                             形状画面 = DirectCast(窓, ダイアログ選択_バーの形状)
                             形状画面.決定(布種.バ2角)
                         End Sub)
            ' 決定 with a shape other than the current one sets 変更しました.
            Assert.True(形状画面.変更しました)
            Assert.Equal(布種.バ2角, 形状画面.結果)
            Assert.Equal(布種.バ2角, 布袋画面.仮布袋.布種類)
            Assert.True(布袋画面.Rバ2角.Checked)
        End Using
    End Sub

    <Fact>
    Sub ペンパレット_ラベルを押すとそのペンで工程が足される()
        Using 画面 As New _MForm
            画面.Bペンパレット.PerformClick()
            押す(画面.パレット.Fパネル.Controls(2))
            Assert.False(画面.パレット.Visible)
            Assert.Equal(2, 画面.現在ペンidx)
            画面.工程追加()
            ' Pen 2 built in by パレット初期化 is バ3面.
            Assert.Equal(布種.バ3面, 画面.親父.工程要素くん.布袋リスト(0).布種類)
        End Using
    End Sub

    <Fact>
    Sub よく使う線_OKで写しが親父に入り新しい工程がその線になる()
        Using 画面 As New _MForm
            Dim 旧 As 色線文字設定クラス = 画面.親父.色線文字くん
            操作しながら(Sub() 画面.Bよく使う線.PerformClick(),
                         Sub(窓)
                             If TypeOf 窓 Is ダイアログ選択_既定線 Then
                                 DirectCast(窓, ダイアログ選択_既定線).決定(種線アプリ選択.B太)
                             Else
                                 Dim 線画面 = DirectCast(窓, ダイアログ_よく使う線の線設定)
                                 押す(線画面.L1普通)
                                 線画面.Button2.PerformClick()
                             End If
                         End Sub)
            ' A different object shows the settings were replaced by the dialog's copy rather than
            ' edited in place.
            Assert.NotSame(旧, 画面.親父.色線文字くん)
            Assert.Equal(種線アプリ選択.B太, 画面.親父.色線文字くん.基本線1普通)
            画面.工程追加()
            ' 工程追加 copies 基本線1普通 into ネット線種, so the new bar follows the changed default.
            Assert.Equal(種線アプリ選択.B太, 画面.親父.工程要素くん.布袋リスト(0).ネット線種)
        End Using
    End Sub

    <Fact>
    Sub 用紙と行列_用紙を替えると列幅と表示が変わる()
        Using 画面 As New _MForm
            Dim 表示 As String = ""
            Dim 列幅 As Decimal
            操作しながら(Sub() 画面.B用紙と行列.PerformClick(),
                         Sub(窓)
                             Dim 用紙画面 = DirectCast(窓, ダイアログ_印刷用紙と行列サイズ)
                             押す(用紙画面.RA4タテ)
                             表示 = 用紙画面.L想定サイズ.Text
                             列幅 = 用紙画面.N日幅.Value
                             用紙画面.Button6.PerformClick()
                         End Sub)
            Assert.Equal(種用紙サイズ.A4タテ, 画面.親父.アプリ設定.帳票設定_用紙サイズ)
            Assert.Contains("W210mm　×H297mm", 表示)
            ' Worked example: A4 portrait is 210 mm wide; 80 is 左枠幅M 60 plus 右枠幅M 20, and 25 is
            ' the side margins that 標準印刷サイズM subtracts. With the default 45-day period (Today to
            ' Today+44, both counted), 105 / 45 gives about 2.333 mm a day.
            Dim 期待 As Single = (210 - 25 - 80) / 画面.親父.アプリ設定.印刷日数
            Assert.Equal(期待, 画面.親父.計算後列幅M, 3)
            ' The dialog's day width shows the same value rounded to two places, 2.33.
            Assert.Equal(Math.Round(期待, 2), 列幅, 2)
        End Using
    End Sub

End Class
