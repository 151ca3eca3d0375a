''' <summary>
''' Lets the user pick one of six bar shapes. The constructor stores the parent and initial value,
''' then 画面更新 outlines the matching button in red and owner-draws all six buttons. Clicking a shape
''' button passes its value to 決定, which stores 結果, flags a change and closes the form, so the
''' caller reads 結果 and 変更しました afterwards.
''' </summary>
Public Class ダイアログ選択_バーの形状
    Dim 参親父 As 親父クラス
    ''' <summary>
    ''' True only when the chosen shape differs from 初期値 after any substitution.
    ''' </summary>
    Public 変更しました As Boolean = False
    Public 結果 As 宣言.布種 = 宣言.布種.無指定
    ''' <summary>
    ''' 画面更新 may overwrite this with バ6ブロ, so 決定 compares against the substituted value.
    ''' </summary>
    Dim 初期値 As 宣言.布種 = 宣言.布種.無指定
    '--------------------------------------------------------------
    Public Sub New(ByRef 引親父 As 親父クラス,
                   ByVal 引初期値 As 宣言.布種)
        ' この呼び出しは、Windows フォーム デザイナで必要です。
        InitializeComponent()
        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        初期値 = 引初期値
        画面更新()
    End Sub
    Sub 画面更新()
        Select Case 初期値
            Case 宣言.布種.バ1矢
                Me.Chバ1矢.FlatAppearance.BorderColor = Color.Red
            Case 宣言.布種.バ2角
                Me.Chバ2角.FlatAppearance.BorderColor = Color.Red
            Case 宣言.布種.バ3面
                Me.Chバ3面.FlatAppearance.BorderColor = Color.Red
            Case 宣言.布種.バ4片面
                Me.Chバ4片面.FlatAppearance.BorderColor = Color.Red
            Case 宣言.布種.バ5角矢
                Me.Chバ5角矢.FlatAppearance.BorderColor = Color.Red
            Case 宣言.布種.バ6ブロ
                Me.Chバ6ブロ.FlatAppearance.BorderColor = Color.Red
            ' Any value outside the six shapes, such as 無指定, becomes バ6ブロ and the method runs
            ' again, and that second call always matches a case.
            Case Else
                初期値 = 宣言.布種.バ6ブロ
                画面更新()
                ' Stops the outer call, so the six buttons are drawn only once, by the inner call.
                Return
        End Select
        オーナー描画.画面線描画チェックボックス(Chバ1矢, 宣言.種線アプリ選択.B極細, Color.Empty)
        オーナー描画.画面線描画チェックボックス(Chバ2角, 宣言.種線アプリ選択.B極細, Color.Empty)
        オーナー描画.画面線描画チェックボックス(Chバ3面, 宣言.種線アプリ選択.B極細, Color.Empty)
        オーナー描画.画面線描画チェックボックス(Chバ4片面, 宣言.種線アプリ選択.B極細, Color.Empty)
        オーナー描画.画面線描画チェックボックス(Chバ5角矢, 宣言.種線アプリ選択.B極細, Color.Empty)
        オーナー描画.画面線描画チェックボックス(Chバ6ブロ, 宣言.種線アプリ選択.B極細, Color.Empty)
    End Sub
    ''' <summary>
    ''' Closes without calling 決定, so 結果 stays 無指定 and 変更しました stays False.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub
    Public Sub 決定(ByVal 決定値 As 宣言.布種)
        結果 = 決定値
        ' Both branches close the form; only the flag differs, so picking the initial shape closes
        ' with 変更しました False.
        If 初期値 <> 結果 Then
            変更しました = True
            Me.Close()
        Else
            Me.Close()
        End If
    End Sub
    Private Sub Chバ1矢_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ1矢.Click
        決定(宣言.布種.バ1矢)
    End Sub
    Private Sub Chバ2角_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ2角.Click
        決定(宣言.布種.バ2角)
    End Sub
    Private Sub Chバ3面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ3面.Click
        決定(宣言.布種.バ3面)
    End Sub
    Private Sub Chバ4片面_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ4片面.Click
        決定(宣言.布種.バ4片面)
    End Sub
    Private Sub Chバ5角矢_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ5角矢.Click
        決定(宣言.布種.バ5角矢)
    End Sub
    Private Sub Chバ6ブロ_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Chバ6ブロ.Click
        決定(宣言.布種.バ6ブロ)
    End Sub
End Class
