''' <summary>
''' Shows the owner's pattern list as one パターンラベル per entry inside Fパネル, and 画面更新 rebuilds these
''' labels from scratch. Each label reports delete or select requests back by its list index. A
''' selection is re-raised as イベント選択 and hides the dialog. 親父更新 must run before 画面更新 because it sets
''' 参リスト.
''' </summary>
Public Class ダイアログ選択_ペンパレット

    Private 参親父 As 親父クラス
    Private 参リスト As List(Of パターンクラス)

    Public OKです As Boolean = False
    Public 選択idx As Integer
    Public Sub New(ByRef 引親父 As 親父クラス)

        ' この呼び出しは、Windows フォーム デザイナーで必要です。
        InitializeComponent()

        ' InitializeComponent() 呼び出しの後で初期化を追加します。
        参親父 = 引親父
        親父更新(参親父)
        画面更新()
    End Sub
    Friend Sub 親父更新(ByRef 引親父 As 親父クラス)
        参親父 = 引親父
        参リスト = 引親父.色線文字くん.パターンリスト
    End Sub
    Public Sub 画面更新()

        ' The old labels are copied to an array before Clear so they can still be disposed once
        ' they are removed from the panel.
        Dim 旧ラベル As Control() = Fパネル.Controls.Cast(Of Control).ToArray()
        Fパネル.Controls.Clear()
        For Each 旧 As Control In 旧ラベル
            旧.Dispose()
        Next

        For i As Integer = 0 To 参リスト.Count - 1
            Dim 加 As パターンクラス = 参リスト(i)
            ' Passing i lets each label's events name its position in 参リスト.
            Dim 加パターンラベル As New パターンラベル(参親父, 加, i)
            AddHandler 加パターンラベル.イベント削除, AddressOf Me.削除
            AddHandler 加パターンラベル.イベント選択, AddressOf Me.選択
            Fパネル.Controls.Add(加パターンラベル)
        Next
    End Sub

    Private Sub BボタンOK_Click(sender As System.Object, e As System.EventArgs) Handles BボタンOK.Click
        Me.Visible = False
    End Sub
    Public Sub 削除(ByVal idx As Integer)
        ' The first five entries, indexes 0 to 4, are protected. For example, idx 5 removes the
        ' sixth entry, and the rebuild renumbers the labels after it.
        If idx <= 4 Then
            MsgBox("削除できません")
        Else
            参リスト.RemoveAt(idx)
            画面更新()
        End If
    End Sub

    Public Event イベント選択(ByVal idx As Integer)
    Public Sub 選択(ByVal idx As Integer)
        RaiseEvent イベント選択(idx)
        Me.Visible = False
    End Sub

    Public Event イベントパレット初期化()
    Private Sub ToolStripButton2_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton2.Click
        MsgBox("図形を右クリックして登録してください")
    End Sub

    Private Sub ToolStripButton1_Click(sender As System.Object, e As System.EventArgs) Handles ToolStripButton1.Click

        MsgBox("パレットを初期化します" & vbCrLf & "一旦ウインドウを閉じます")
        ' The dialog is hidden before the reset event is raised, so handlers run with the window
        ' already closed.
        Me.Visible = False
        RaiseEvent イベントパレット初期化()
    End Sub
End Class
