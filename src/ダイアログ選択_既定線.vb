Public Class ダイアログ選択_既定線
    Dim 参親父 As 親父クラス
    Public 変更しました As Boolean = False
    Public 結果 As 宣言.種線アプリ選択
    Dim 初期値 As 宣言.種線アプリ選択

    ''' <summary>
    ''' One button for each line style, drawn with that style; the current one is outlined red.
    ''' </summary>
    Public Sub New(ByRef 引親父 As 親父クラス, ByVal 引初期値 As 宣言.種線アプリ選択)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        初期値 = 引初期値
        For Each 線 As 宣言.種線アプリ選択 In [Enum].GetValues(GetType(宣言.種線アプリ選択))
            Dim 箱 As New CheckBox With {.Appearance = Appearance.Button, .BackColor = Color.White,
                .Cursor = Cursors.Hand, .FlatStyle = FlatStyle.Flat, .Size = New Size(174, 40),
                .Tag = 線, .Text = 線.ToString.Substring(1)}
            箱.FlatAppearance.MouseOverBackColor = Color.Yellow
            If 線 = 初期値 Then 箱.FlatAppearance.BorderColor = Color.Red
            オーナー描画.画面線描画チェックボックス(箱, 線, Color.Empty)
            AddHandler 箱.Click, AddressOf 線_Click
            F線.Controls.Add(箱)
        Next
    End Sub

    Private Sub 線_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        決定(CType(sender, CheckBox).Tag)
    End Sub

    ''' <summary>
    ''' 変更しました stays False when the current style is picked again.
    ''' </summary>
    Public Sub 決定(ByVal 決定値 As 宣言.種線アプリ選択)
        結果 = 決定値
        変更しました = (初期値 <> 結果)
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
End Class
