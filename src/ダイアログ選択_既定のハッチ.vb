''' <summary>
''' Lets the user pick one hatch of a list by clicking its painted button. The caller then reads
''' OKです and 選択idx, or 標準設定変更する.
''' </summary>
Public Class ダイアログ選択_既定のハッチ
    Public OKです As Boolean = False
    Public 選択idx As Integer
    Public 標準設定変更する As Boolean = False

    ''' <summary>
    ''' One button for each hatch of the list, painted with it.
    ''' </summary>
    Public Sub New(ByVal 引カラーリスト As List(Of ハッチクラス))
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        For i As Integer = 0 To 引カラーリスト.Count - 1
            ' Tag holds the list index that 選択idx returns, so the buttons follow list order.
            Dim 箱 As New CheckBox With {.Appearance = Appearance.Button, .Cursor = Cursors.Hand,
                .FlatStyle = FlatStyle.Flat, .Size = New Size(80, 40), .Tag = i, .Text = i.ToString}
            オーナー描画.色ハッチセットチェックボックス_ハッチ指定(箱, 引カラーリスト(i))
            AddHandler 箱.Click, AddressOf ハッチ_Click
            Fハッチ.Controls.Add(箱)
        Next
    End Sub

    Private Sub ハッチ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        選択idx = CInt(CType(sender, CheckBox).Tag)
        OKです = True
        Me.Close()
    End Sub

    Private Sub B標準設定_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles B標準設定.Click
        標準設定変更する = True
        Me.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closes with OKです False, so no pick is taken.
        Me.Close()
    End Sub
End Class
