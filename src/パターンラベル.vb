''' <summary>
''' One pen of the palette: its hatch, its type and its number; a left click picks it, a right
''' click asks to delete it.
''' </summary>
Public Class パターンラベル
    Inherits Label

    Private 番号 As Integer
    Public Event イベント選択(ByVal idx As Integer)
    Public Event イベント削除(ByVal idx As Integer)

    Public Sub New(ByVal 引親父 As 親父クラス, ByVal 引パターン As パターンクラス, ByVal idx As Integer)
        番号 = idx
        Me.Size = New Size(300, 30)
        Me.BorderStyle = BorderStyle.FixedSingle
        Me.BackColor = Color.White
        Me.Cursor = Cursors.Hand
        Me.Image = オーナー描画.ハッチ見本(New Size(80, 24), 引親父.色線文字くん.カラーリスト(引パターン.図形情報くん.ハッチ種0から9))
        Me.ImageAlign = ContentAlignment.MiddleLeft
        Me.TextAlign = ContentAlignment.MiddleRight
        Me.ForeColor = 引パターン.図形情報くん.枠線色
        Me.Text = idx & "  " & 引パターン.布種類.ToString
    End Sub

    Protected Overrides Sub OnMouseDown(ByVal e As MouseEventArgs)
        MyBase.OnMouseDown(e)
        Select Case e.Button
            Case MouseButtons.Left
                RaiseEvent イベント選択(番号)
            Case MouseButtons.Right
                RaiseEvent イベント削除(番号)
        End Select
    End Sub
End Class
