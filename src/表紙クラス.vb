''' <summary>
''' The cover's height in mm, which 計算後行高さM subtracts.
''' </summary>
Public Class 表紙クラス
    Public 高M As Single = 20 '表紙（タイトル欄）の高さ
End Class
