<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログ_作成期間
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
        Me.Label12 = New System.Windows.Forms.Label()
        Me.D開始日 = New System.Windows.Forms.DateTimePicker()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.D終了日 = New System.Windows.Forms.DateTimePicker()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNキャンセル = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(12, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "開始日"
        '
        'D開始日
        '
        Me.D開始日.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.D開始日.Location = New System.Drawing.Point(70, 12)
        Me.D開始日.Name = "D開始日"
        Me.D開始日.Size = New System.Drawing.Size(140, 19)
        Me.D開始日.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(12, 45)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "終了日"
        '
        'D終了日
        '
        Me.D終了日.Format = System.Windows.Forms.DateTimePickerFormat.Short
        Me.D終了日.Location = New System.Drawing.Point(70, 42)
        Me.D終了日.Name = "D終了日"
        Me.D終了日.Size = New System.Drawing.Size(140, 19)
        Me.D終了日.TabIndex = 3
        '
        'BTNOK
        '
        Me.BTNOK.Location = New System.Drawing.Point(50, 80)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(79, 31)
        Me.BTNOK.TabIndex = 4
        Me.BTNOK.Text = "OK"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNキャンセル
        '
        Me.BTNキャンセル.Location = New System.Drawing.Point(135, 80)
        Me.BTNキャンセル.Name = "BTNキャンセル"
        Me.BTNキャンセル.Size = New System.Drawing.Size(77, 31)
        Me.BTNキャンセル.TabIndex = 5
        Me.BTNキャンセル.Text = "キャンセル"
        Me.BTNキャンセル.UseVisualStyleBackColor = True
        '
        'ダイアログ_作成期間
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(226, 124)
        Me.ControlBox = False
        Me.Controls.Add(Me.BTNキャンセル)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.D終了日)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.D開始日)
        Me.Controls.Add(Me.Label12)
        Me.Name = "ダイアログ_作成期間"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "作成期間の設定"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents D開始日 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents D終了日 As System.Windows.Forms.DateTimePicker
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNキャンセル As System.Windows.Forms.Button
End Class
