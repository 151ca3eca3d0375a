''' <summary>
''' Where an item stands: its rows and its days.
''' </summary>
<System.Serializable()>
Public Class 日時行列範囲クラス
    Public 小数行所属 As Single
    Public 小数行起点 As Single
    Public 小数行終点 As Single
    Public 起算日 As New 日付クラス(Today, 0)
    Public 指定終点日 As New 日付クラス(Today, 1)

    ''' <summary>
    ''' The days from the start to the end, each counted from its 余り: the 1st at 0 to the 5th at
    ''' 1.0 is 5 days.
    ''' </summary>
    Public Function 絶対日数() As Single
        Return (指定終点日.デートタイム.Date - 起算日.デートタイム.Date).Days + 指定終点日.余り - 起算日.余り
    End Function

    ''' <summary>
    ''' 絶対日数 less the part of each of the chart's days off that the span covers.
    ''' </summary>
    Public Function 実働日数(ByVal 引親父 As 親父クラス) As Single
        Dim 日数 As Single = 絶対日数()
        Dim 起点 As Single = 起算日.余り
        Dim 終点 As Single = 起点 + 日数
        For i As Integer = 0 To CInt(Math.Ceiling(終点)) - 1
            If 引親父.休日曜日.Contains(起算日.デートタイム.AddDays(i).DayOfWeek) Then
                日数 -= Math.Max(0, Math.Min(終点, i + 1) - Math.Max(起点, i))
            End If
        Next
        Return 日数
    End Function
End Class
