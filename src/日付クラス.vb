''' <summary>
''' A day with the part of it that counts: a start at 0.5 begins half a day in, an end at 1.0 is
''' the whole day.
''' </summary>
<System.Serializable()>
Public Class 日付クラス
    Public デートタイム As Date
    Public 余り As Single

    Public Sub New(ByVal 引日 As Date, ByVal 引余り As Single)
        デートタイム = 引日.Date
        余り = 引余り
    End Sub
End Class
