''' <summary>
''' The error log and the record of the main window's recent operations.
''' </summary>
Public Module ログ
    Private 書込行 As New List(Of String)
    Private 動作行 As New List(Of String)

    Public Sub ライトライン(ByVal 行 As String)
        書込行.Add(行)
    End Sub

    ''' <summary>
    ''' Records one operation; the last fifty are kept.
    ''' </summary>
    Public Sub 動作ログ追加(ByVal 行 As String)
        動作行.Add(Now.ToString("yyyy/MM/dd HH:mm:ss") & " " & 行)
        If 動作行.Count > 50 Then 動作行.RemoveAt(0)
    End Sub

    Public Function 動作ログ文字列() As String
        Return "直前の操作:" & vbCrLf & String.Join(vbCrLf, 動作行)
    End Function

    ''' <summary>
    ''' Adds the collected lines to the log file in the backup folder, creating the folder.
    ''' </summary>
    Public Sub ライトライン保存()
        Dim フォルダ As String = パス_フォルダ_マイドキュ内バックアップ()
        If Not 判定_フォルダは存在します(フォルダ) Then IO.Directory.CreateDirectory(フォルダ)
        書込行.Insert(0, "---- " & Now.ToString("yyyy/MM/dd HH:mm:ss"))
        IO.File.AppendAllLines(IO.Path.Combine(フォルダ, "エラーログ.txt"), 書込行)
        書込行.Clear()
    End Sub

    Public Function パス_フォルダ_マイドキュ内バックアップ() As String
        Return IO.Path.Combine(Environment.GetFolderPath(Environment.SpecialFolder.MyDocuments), "DRABENIX", "バックアップ")
    End Function

    Public Function 判定_フォルダは存在します(ByVal フォルダ As String) As Boolean
        Return IO.Directory.Exists(フォルダ)
    End Function
End Module
