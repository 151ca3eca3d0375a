' Starts the Windows Forms app by showing a splash, registering two global exception handlers and
' then running the main form held in a module-level field. Exceptions from either handler go to
' ShowErrorMessage, which logs them, saves the log and then shows advice dialogs.
Imports System.Threading

Module Program

    Public メイン画面 As _MForm

    ''' <summary>
    ''' アプリケーションのメイン エントリ ポイントです。
    ''' </summary>
    <STAThread>
    Sub Main()

        System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)

        Call スプラッシュ.ShowSplash()
        ' Processes pending window messages so whatever ShowSplash displays can be drawn before
        ' the main form is constructed.
        Application.DoEvents()

        '例外イベントの登録
        AddHandler Application.ThreadException, AddressOf Application_ThreadException
        ' Catches exceptions that escape outside the UI message loop, which ThreadException does
        ' not receive.
        AddHandler Thread.GetDomain().UnhandledException, AddressOf Application_UnhandledException

        メイン画面 = New _MForm

        ' Blocks until the main form closes.
        Call Application.Run(メイン画面)

    End Sub

    ''' <summary>
    ''' スレッド上で「未処理」の例外を捕捉するイベントハンドラ
    ''' </summary>
    Public Sub Application_ThreadException(ByVal sender As Object, ByVal e As ThreadExceptionEventArgs)
        ShowErrorMessage(e.Exception, "Application.ThreadExceptionによる例外通知です。")
    End Sub

    ''' <summary>
    ''' 「キャッチされない」例外を捕捉するイベントハンドラ
    ''' </summary>
    Public Sub Application_UnhandledException(ByVal sender As Object, ByVal e As UnhandledExceptionEventArgs)
        Dim ex As Exception = DirectCast(e.ExceptionObject, Exception)

        If Not ex Is Nothing Then
            ShowErrorMessage(ex, "Application.UnhandledExceptionによる例外通知です。")
        End If
    End Sub

    ''' <summary>
    ''' 例外をキャッチしてログファイルに書き込み、メッセージボックスを表示するメソッド
    ''' </summary>
    ''' <param name="ex">捕捉した例外</param>
    Sub ShowErrorMessage(ByVal ex As Exception, ByVal extraMessage As String)

        ライトライン(ex.Message)
        ライトライン(ex.StackTrace)
        ライトライン(動作ログ文字列())
        ライトライン保存()

        MsgBox("処理中にエラーコードを感知しました。" & vbNewLine &
                "一旦、別の名前で保存をして、アプリを再起動したほうがよいかもしれません")
        MsgBox("元に戻す（アンドゥ）時のエラーの場合" & vbNewLine &
                "進む（リドゥ）で復帰する可能性がありますのでお試しください。")
        MsgBox("本アプリでは下記のバックアップファイルを自動保存しています" & vbNewLine & vbNewLine &
                "●ファイル起動時の状態のファイル" & vbNewLine &
                "●一定時間毎の自動バックアップファイル" & vbNewLine)


        ' The folder is opened in the shell only when the user answers Yes and the path exists.
        If MsgBox("バックアップフォルダを開きますか?", vbYesNo) = vbYes Then
            Dim フォルダパス As String = パス_フォルダ_マイドキュ内バックアップ()
            If 判定_フォルダは存在します(フォルダパス) Then
                Call Process.Start(フォルダパス)
            End If
        End If

    End Sub


End Module
