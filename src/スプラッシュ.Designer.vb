<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class スプラッシュ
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
        Me.L名前 = New System.Windows.Forms.Label()
        Me.L説明 = New System.Windows.Forms.Label()
        Me.SuspendLayout()
        '
        'L名前
        '
        Me.L名前.Font = New System.Drawing.Font("メイリオ", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L名前.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L名前.Location = New System.Drawing.Point(12, 30)
        Me.L名前.Name = "L名前"
        Me.L名前.Size = New System.Drawing.Size(336, 50)
        Me.L名前.Text = "DRABENIX"
        Me.L名前.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L説明
        '
        Me.L説明.Location = New System.Drawing.Point(12, 90)
        Me.L説明.Name = "L説明"
        Me.L説明.Size = New System.Drawing.Size(336, 30)
        Me.L説明.Text = "工程表を作成します　起動中..."
        Me.L説明.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'スプラッシュ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(360, 160)
        Me.Controls.Add(Me.L説明)
        Me.Controls.Add(Me.L名前)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Name = "スプラッシュ"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "DRABENIX"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents L名前 As System.Windows.Forms.Label
    Friend WithEvents L説明 As System.Windows.Forms.Label
End Class
