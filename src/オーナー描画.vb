''' <summary>
''' Draws samples of the chart's lines, hatches and texts on the dialogs' controls.
''' </summary>
Public Module オーナー描画

    ''' <summary>
    ''' A sample of the line style across the control, under its text (Color.Empty: black).
    ''' </summary>
    Public Sub 画面線描画チェックボックス(ByVal 箱 As CheckBox, ByVal 線 As 種線アプリ選択, ByVal 色 As Color)
        箱.BackgroundImage = 線見本(箱.Size, 線, 色)
    End Sub

    Public Sub 画面線描画ラベル(ByVal 札 As Label, ByVal 線 As 種線アプリ選択)
        札.BackgroundImage = 線見本(札.Size, 線, Color.Empty)
    End Sub

    Public Sub 色ハッチセットチェックボックス_ハッチ指定(ByVal 箱 As CheckBox, ByVal ハッチ As ハッチクラス)
        箱.BackgroundImage = ハッチ見本(箱.Size, ハッチ)
    End Sub

    ''' <summary>
    ''' Shows the text in its own font and colour.
    ''' </summary>
    Public Sub 文字情報プロパティ描画_チェックボックス(ByVal 箱 As CheckBox, ByVal 文字情報 As テキスト情報クラス, ByVal 引親父 As 親父クラス)
        箱.Text = 文字情報.文字
        箱.Font = 文字情報.フォント
        箱.ForeColor = 文字情報.色
    End Sub

    Private Function 線見本(ByVal 大きさ As Size, ByVal 線 As 種線アプリ選択, ByVal 色 As Color) As Bitmap
        Dim 絵 As New Bitmap(Math.Max(大きさ.Width, 1), Math.Max(大きさ.Height, 1))
        Dim 太さ As Single = 2
        If 線 = 種線アプリ選択.B極細 Then 太さ = 1
        If 線 = 種線アプリ選択.B太 Then 太さ = 4
        Using 描 As Graphics = Graphics.FromImage(絵), ペン As New Pen(If(色.IsEmpty, Color.Black, 色), 太さ)
            If 線 = 種線アプリ選択.B点線 Then ペン.DashStyle = Drawing2D.DashStyle.Dot
            If 線 = 種線アプリ選択.B破線 Then ペン.DashStyle = Drawing2D.DashStyle.Dash
            描.Clear(Color.White)
            ' Drawn low, so the control's text stays readable above it.
            描.DrawLine(ペン, 4, 絵.Height * 3 \ 4, 絵.Width - 4, 絵.Height * 3 \ 4)
        End Using
        Return 絵
    End Function

    Friend Function ハッチ見本(ByVal 大きさ As Size, ByVal ハッチ As ハッチクラス) As Bitmap
        Dim 絵 As New Bitmap(Math.Max(大きさ.Width, 1), Math.Max(大きさ.Height, 1))
        Using 描 As Graphics = Graphics.FromImage(絵), 筆 As New Drawing2D.HatchBrush(ハッチ.模様, ハッチ.前景色, ハッチ.背景色)
            描.FillRectangle(筆, 0, 0, 絵.Width, 絵.Height)
        End Using
        Return 絵
    End Function

End Module
