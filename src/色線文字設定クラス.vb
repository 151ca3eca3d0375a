''' <summary>
''' The chart's colours, pens and default lines; dialogs edit a deep copy of it.
''' </summary>
<System.Serializable()>
Public Class 色線文字設定クラス
    Public カラーリスト As New List(Of ハッチクラス) From {
        New ハッチクラス(Color.Red, Drawing2D.HatchStyle.Percent50),
        New ハッチクラス(Color.Blue, Drawing2D.HatchStyle.Percent50),
        New ハッチクラス(Color.Green, Drawing2D.HatchStyle.Percent50),
        New ハッチクラス(Color.Orange, Drawing2D.HatchStyle.Percent50),
        New ハッチクラス(Color.Gray, Drawing2D.HatchStyle.Percent50),
        New ハッチクラス(Color.Red, Drawing2D.HatchStyle.ForwardDiagonal),
        New ハッチクラス(Color.Blue, Drawing2D.HatchStyle.BackwardDiagonal),
        New ハッチクラス(Color.Green, Drawing2D.HatchStyle.Cross),
        New ハッチクラス(Color.Orange, Drawing2D.HatchStyle.DiagonalCross),
        New ハッチクラス(Color.Black, Drawing2D.HatchStyle.Percent20)}

    ''' <summary>
    ''' The first five pens are built in; the palette never deletes them.
    ''' </summary>
    Public パターンリスト As New List(Of パターンクラス)

    Public 基本線1普通 As 種線アプリ選択 = 種線アプリ選択.B細
    Public 基本線3点線 As 種線アプリ選択 = 種線アプリ選択.B点線
    Public 基本線4バー As 種線アプリ選択 = 種線アプリ選択.B極細
    Public 基本線5連結 As 種線アプリ選択 = 種線アプリ選択.B極細
    Public 基本線6端部円 As 種線アプリ選択 = 種線アプリ選択.B細

    Public Sub New()
        パレット初期化()
    End Sub

    ''' <summary>
    ''' Puts back the five built-in pens: one bar shape each, hatches 0 to 4.
    ''' </summary>
    Public Sub パレット初期化()
        パターンリスト.Clear()
        Dim 形状() As 布種 = {布種.バ1矢, 布種.バ2角, 布種.バ3面, 布種.バ4片面, 布種.バ5角矢}
        For i As Integer = 0 To 4
            Dim 図形 As New 図形情報クラス
            図形.ハッチ種0から9 = i
            パターンリスト.Add(New パターンクラス(形状(i), 図形))
        Next
    End Sub
End Class
