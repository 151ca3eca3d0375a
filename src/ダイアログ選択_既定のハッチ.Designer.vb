<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログ選択_既定のハッチ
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
        Me.Fハッチ = New System.Windows.Forms.FlowLayoutPanel()
        Me.B標準設定 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Fハッチ
        '
        Me.Fハッチ.Location = New System.Drawing.Point(9, 9)
        Me.Fハッチ.Name = "Fハッチ"
        Me.Fハッチ.Size = New System.Drawing.Size(440, 100)
        Me.Fハッチ.TabIndex = 0
        '
        'B標準設定
        '
        Me.B標準設定.Location = New System.Drawing.Point(12, 118)
        Me.B標準設定.Name = "B標準設定"
        Me.B標準設定.Size = New System.Drawing.Size(155, 34)
        Me.B標準設定.TabIndex = 1
        Me.B標準設定.Text = "標準ハッチの設定"
        Me.B標準設定.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(291, 118)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 34)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'ダイアログ選択_既定のハッチ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(458, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.Fハッチ)
        Me.Controls.Add(Me.B標準設定)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ダイアログ選択_既定のハッチ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ハッチを選択"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Fハッチ As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents B標準設定 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
