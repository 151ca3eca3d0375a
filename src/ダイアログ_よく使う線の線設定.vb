''' <summary>
''' A modal settings dialog for editing the five frequently used line styles that are stored on the
''' parent object. The constructor deep-copies the parent's 色線文字くん into 仮設定, so every edit touches
''' only that working copy. Clicking a preview label calls 線選択, which opens a picker seeded with the
''' current style, writes back the result if one was chosen, and redraws the previews. Button2
''' commits the working copy to the parent and sets 変更しました; Button1 closes without touching the
''' parent.
''' </summary>
Public Class ダイアログ_よく使う線の線設定
    Dim 参親父 As 親父クラス
    Public 仮設定 As 色線文字設定クラス
    Public 変更しました As Boolean
    
    Public Sub New(ByRef 引親父 As 親父クラス)
        変更しました = False
        
        '   この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        仮設定 = 拡張.深コピ(Of 色線文字設定クラス)(参親父.色線文字くん)
        画面更新()
    End Sub
    
    ''' <summary>
    ''' Redraws all five preview labels from the working copy, so it runs both after construction
    ''' and after each accepted change.
    ''' </summary>
    Public Sub 画面更新()
        オーナー描画.画面線描画ラベル(Me.L1普通, 仮設定.基本線1普通)
        オーナー描画.画面線描画ラベル(Me.L3点線, 仮設定.基本線3点線)
        オーナー描画.画面線描画ラベル(Me.L4バー, 仮設定.基本線4バー)
        オーナー描画.画面線描画ラベル(Me.L5連結, 仮設定.基本線5連結)
        オーナー描画.画面線描画ラベル(Me.L6端部円, 仮設定.基本線6端部円)
    End Sub
    
    ''' <summary>
    ''' idx follows the numbering of the 基本線 fields (1, 3, 4, 5, 6).
    ''' </summary>
    Public Sub 線選択(ByVal idx As Integer)
        ' An idx outside 1, 3, 4, 5 and 6 leaves 旧線 at its type's default, and no field is updated
        ' even if the picker reports a change.
        Dim 旧線 As 宣言.種線アプリ選択
        Select Case idx
            Case 1
                旧線 = 仮設定.基本線1普通
            Case 3
                旧線 = 仮設定.基本線3点線
            Case 4
                旧線 = 仮設定.基本線4バー
            Case 5
                旧線 = 仮設定.基本線5連結
            Case 6
                旧線 = 仮設定.基本線6端部円
        End Select
        ' The picker starts from the current style and returns its choice in 結果, which is read
        ' only when its 変更しました flag is True.
        Dim dlg As New ダイアログ選択_既定線(参親父, 旧線)
        dlg.ShowDialog()
        If dlg.変更しました Then
            Select Case idx
                Case 1
                    仮設定.基本線1普通 = dlg.結果
                Case 3
                    仮設定.基本線3点線 = dlg.結果
                Case 4
                    仮設定.基本線4バー = dlg.結果
                Case 5
                    仮設定.基本線5連結 = dlg.結果
                Case 6
                    仮設定.基本線6端部円 = dlg.結果
            End Select
            画面更新()
        End If
        ' Forms shown with ShowDialog are not disposed when they close, so the picker is released
        ' here.
        dlg.Dispose()
    End Sub
    
    Private Sub L1普通_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L1普通.MouseDown
        線選択(1)
    End Sub
    
    Private Sub L2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        線選択(2)
    End Sub
    
    Private Sub L3_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L3点線.MouseDown
        線選択(3)
    End Sub
    
    Private Sub L4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L4バー.MouseDown
        線選択(4)
    End Sub
    
    Private Sub L5_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L5連結.MouseDown
        線選択(5)
    End Sub
    
    Private Sub L6_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L6端部円.MouseDown
        線選択(6)
    End Sub
    
    ''' <summary>
    ''' The second row of labels maps to the same indexes, so clicking either label of a pair edits
    ''' the same style.
    ''' </summary>
    Private Sub L11普通_MouseDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L11.MouseDown
        線選択(1)
    End Sub
    
    Private Sub L22_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        線選択(2)
    End Sub
    
    Private Sub L33_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L33.MouseDown
        線選択(3)
    End Sub
    
    Private Sub L44_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L44.MouseDown
        線選択(4)
    End Sub
    
    Private Sub L55_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L55.MouseDown
        線選択(5)
    End Sub
    
    Private Sub L66_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles L66.MouseDown
        線選択(6)
    End Sub
    
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        参親父.色線文字くん = 仮設定
        変更しました = True
        ' Because the parent now holds the working copy itself, a caller that reads 変更しました after
        ' the dialog closes sees the committed settings.
        Me.Close()
    End Sub
    
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing here leaves 変更しました False and the parent unchanged.
        Me.Close()
    End Sub
End Class
