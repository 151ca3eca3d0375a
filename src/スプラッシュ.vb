''' <summary>
''' Shown modeless while the main window is built; the main window closes it once it is shown.
''' </summary>
Public Class スプラッシュ
    Private Shared 表示中 As スプラッシュ

    Public Shared Sub ShowSplash()
        表示中 = New スプラッシュ
        表示中.Show()
    End Sub

    Public Shared Sub CloseSplash()
        If 表示中 IsNot Nothing Then 表示中.Close()
        表示中 = Nothing
    End Sub
End Class
