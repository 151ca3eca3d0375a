''' <summary>
''' The chart's rows and items.
''' </summary>
Public Class 工程要素クラス
    Public 下行リスト As List(Of String) = Enumerable.Repeat("", 20).ToList() '行の名前
    Public 布袋リスト As New List(Of 布袋クラス)

    ''' <summary>
    ''' A deep copy of the item, given the next ID that no item of the chart holds.
    ''' </summary>
    Public Function 布袋クローンコピーID付与(ByVal 元 As 布袋クラス) As 布袋クラス
        Dim 写し As 布袋クラス = 拡張.深コピ(元)
        写し.布袋ID = 布袋リスト.Select(Function(b) b.布袋ID).DefaultIfEmpty(0).Max() + 1
        Return 写し
    End Function
End Class
