<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class _MForm
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.B工程追加 = New System.Windows.Forms.ToolStripButton()
        Me.B用紙と行列 = New System.Windows.Forms.ToolStripButton()
        Me.Bよく使う線 = New System.Windows.Forms.ToolStripButton()
        Me.Bペンパレット = New System.Windows.Forms.ToolStripButton()
        Me.L現在ペン = New System.Windows.Forms.ToolStripLabel()
        Me.L一覧 = New System.Windows.Forms.ListView()
        Me.C番号 = New System.Windows.Forms.ColumnHeader()
        Me.C種類 = New System.Windows.Forms.ColumnHeader()
        Me.C文字 = New System.Windows.Forms.ColumnHeader()
        Me.C開始日 = New System.Windows.Forms.ColumnHeader()
        Me.C終了日 = New System.Windows.Forms.ColumnHeader()
        Me.C行 = New System.Windows.Forms.ColumnHeader()
        Me.M右クリック = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.Mプロパティ = New System.Windows.Forms.ToolStripMenuItem()
        Me.Mペンに登録 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStrip1.SuspendLayout()
        Me.M右クリック.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.B工程追加, Me.B用紙と行列, Me.Bよく使う線, Me.Bペンパレット, Me.L現在ペン})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(784, 25)
        Me.ToolStrip1.TabIndex = 0
        Me.ToolStrip1.Text = "ToolStrip1"
        '
        'B工程追加
        '
        Me.B工程追加.Name = "B工程追加"
        Me.B工程追加.Text = "工程追加"
        '
        'B用紙と行列
        '
        Me.B用紙と行列.Name = "B用紙と行列"
        Me.B用紙と行列.Text = "用紙と行列"
        '
        'Bよく使う線
        '
        Me.Bよく使う線.Name = "Bよく使う線"
        Me.Bよく使う線.Text = "よく使う線"
        '
        'Bペンパレット
        '
        Me.Bペンパレット.Name = "Bペンパレット"
        Me.Bペンパレット.Text = "ペンパレット"
        '
        'L現在ペン
        '
        Me.L現在ペン.Name = "L現在ペン"
        Me.L現在ペン.Text = "ペン: 0"
        '
        'L一覧
        '
        Me.L一覧.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.C番号, Me.C種類, Me.C文字, Me.C開始日, Me.C終了日, Me.C行})
        Me.L一覧.ContextMenuStrip = Me.M右クリック
        Me.L一覧.Dock = System.Windows.Forms.DockStyle.Fill
        Me.L一覧.FullRowSelect = True
        Me.L一覧.HideSelection = False
        Me.L一覧.Location = New System.Drawing.Point(0, 25)
        Me.L一覧.MultiSelect = False
        Me.L一覧.Name = "L一覧"
        Me.L一覧.Size = New System.Drawing.Size(784, 436)
        Me.L一覧.TabIndex = 1
        Me.L一覧.UseCompatibleStateImageBehavior = False
        Me.L一覧.View = System.Windows.Forms.View.Details
        '
        'C番号
        '
        Me.C番号.Text = "ID"
        Me.C番号.Width = 50
        '
        'C種類
        '
        Me.C種類.Text = "種類"
        Me.C種類.Width = 90
        '
        'C文字
        '
        Me.C文字.Text = "文字"
        Me.C文字.Width = 250
        '
        'C開始日
        '
        Me.C開始日.Text = "開始日"
        Me.C開始日.Width = 120
        '
        'C終了日
        '
        Me.C終了日.Text = "終了日"
        Me.C終了日.Width = 120
        '
        'C行
        '
        Me.C行.Text = "行"
        Me.C行.Width = 50
        '
        'M右クリック
        '
        Me.M右クリック.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.Mプロパティ, Me.Mペンに登録})
        Me.M右クリック.Name = "M右クリック"
        Me.M右クリック.Size = New System.Drawing.Size(140, 48)
        '
        'Mプロパティ
        '
        Me.Mプロパティ.Name = "Mプロパティ"
        Me.Mプロパティ.Size = New System.Drawing.Size(139, 22)
        Me.Mプロパティ.Text = "プロパティ"
        '
        'Mペンに登録
        '
        Me.Mペンに登録.Name = "Mペンに登録"
        Me.Mペンに登録.Size = New System.Drawing.Size(139, 22)
        Me.Mペンに登録.Text = "ペンに登録"
        '
        '_MForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 461)
        Me.Controls.Add(Me.L一覧)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Name = "_MForm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRABENIX 工程表"
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.M右クリック.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents B工程追加 As System.Windows.Forms.ToolStripButton
    Friend WithEvents B用紙と行列 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Bよく使う線 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Bペンパレット As System.Windows.Forms.ToolStripButton
    Friend WithEvents L現在ペン As System.Windows.Forms.ToolStripLabel
    Friend WithEvents L一覧 As System.Windows.Forms.ListView
    Friend WithEvents C番号 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C種類 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C文字 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C開始日 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C終了日 As System.Windows.Forms.ColumnHeader
    Friend WithEvents C行 As System.Windows.Forms.ColumnHeader
    Friend WithEvents M右クリック As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents Mプロパティ As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Mペンに登録 As System.Windows.Forms.ToolStripMenuItem
End Class
