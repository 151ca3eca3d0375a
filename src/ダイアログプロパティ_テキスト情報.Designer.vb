<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログプロパティ_テキスト情報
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.T文字 = New System.Windows.Forms.TextBox()
        Me.Bフォント = New System.Windows.Forms.Button()
        Me.B全体フォント = New System.Windows.Forms.Button()
        Me.BTNOK = New System.Windows.Forms.Button()
        Me.BTNキャンセル = New System.Windows.Forms.Button()
        Me.G基点 = New System.Windows.Forms.GroupBox()
        Me.R基点左 = New System.Windows.Forms.RadioButton()
        Me.R基点中 = New System.Windows.Forms.RadioButton()
        Me.R基点右 = New System.Windows.Forms.RadioButton()
        Me.G基点.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "文字"
        '
        'T文字
        '
        Me.T文字.Location = New System.Drawing.Point(12, 30)
        Me.T文字.Multiline = True
        Me.T文字.Name = "T文字"
        Me.T文字.Size = New System.Drawing.Size(146, 60)
        Me.T文字.TabIndex = 1
        '
        'Bフォント
        '
        Me.Bフォント.Location = New System.Drawing.Point(12, 98)
        Me.Bフォント.Name = "Bフォント"
        Me.Bフォント.Size = New System.Drawing.Size(146, 28)
        Me.Bフォント.TabIndex = 2
        Me.Bフォント.Text = "フォントと色"
        Me.Bフォント.UseVisualStyleBackColor = True
        '
        'B全体フォント
        '
        Me.B全体フォント.Location = New System.Drawing.Point(12, 132)
        Me.B全体フォント.Name = "B全体フォント"
        Me.B全体フォント.Size = New System.Drawing.Size(146, 28)
        Me.B全体フォント.TabIndex = 3
        Me.B全体フォント.Text = "全ての文字のフォント"
        Me.B全体フォント.UseVisualStyleBackColor = True
        '
        'BTNOK
        '
        Me.BTNOK.Location = New System.Drawing.Point(12, 172)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(70, 31)
        Me.BTNOK.TabIndex = 4
        Me.BTNOK.Text = "OK"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNキャンセル
        '
        Me.BTNキャンセル.Location = New System.Drawing.Point(88, 172)
        Me.BTNキャンセル.Name = "BTNキャンセル"
        Me.BTNキャンセル.Size = New System.Drawing.Size(70, 31)
        Me.BTNキャンセル.TabIndex = 5
        Me.BTNキャンセル.Text = "キャンセル"
        Me.BTNキャンセル.UseVisualStyleBackColor = True
        '
        'G基点
        '
        Me.G基点.Controls.Add(Me.R基点左)
        Me.G基点.Controls.Add(Me.R基点中)
        Me.G基点.Controls.Add(Me.R基点右)
        Me.G基点.Location = New System.Drawing.Point(196, 12)
        Me.G基点.Name = "G基点"
        Me.G基点.Size = New System.Drawing.Size(110, 96)
        Me.G基点.TabIndex = 6
        Me.G基点.TabStop = False
        Me.G基点.Text = "基点"
        '
        'R基点左
        '
        Me.R基点左.AutoSize = True
        Me.R基点左.Location = New System.Drawing.Point(12, 20)
        Me.R基点左.Name = "R基点左"
        Me.R基点左.Size = New System.Drawing.Size(35, 16)
        Me.R基点左.TabIndex = 0
        Me.R基点左.Text = "左"
        Me.R基点左.UseVisualStyleBackColor = True
        '
        'R基点中
        '
        Me.R基点中.AutoSize = True
        Me.R基点中.Location = New System.Drawing.Point(12, 44)
        Me.R基点中.Name = "R基点中"
        Me.R基点中.Size = New System.Drawing.Size(47, 16)
        Me.R基点中.TabIndex = 1
        Me.R基点中.Text = "中央"
        Me.R基点中.UseVisualStyleBackColor = True
        '
        'R基点右
        '
        Me.R基点右.AutoSize = True
        Me.R基点右.Location = New System.Drawing.Point(12, 68)
        Me.R基点右.Name = "R基点右"
        Me.R基点右.Size = New System.Drawing.Size(35, 16)
        Me.R基点右.TabIndex = 2
        Me.R基点右.Text = "右"
        Me.R基点右.UseVisualStyleBackColor = True
        '
        'ダイアログプロパティ_テキスト情報
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(318, 215)
        Me.ControlBox = False
        Me.Controls.Add(Me.G基点)
        Me.Controls.Add(Me.BTNキャンセル)
        Me.Controls.Add(Me.BTNOK)
        Me.Controls.Add(Me.B全体フォント)
        Me.Controls.Add(Me.Bフォント)
        Me.Controls.Add(Me.T文字)
        Me.Controls.Add(Me.Label1)
        Me.Name = "ダイアログプロパティ_テキスト情報"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "文字の設定"
        Me.G基点.ResumeLayout(False)
        Me.G基点.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents T文字 As System.Windows.Forms.TextBox
    Friend WithEvents Bフォント As System.Windows.Forms.Button
    Friend WithEvents B全体フォント As System.Windows.Forms.Button
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNキャンセル As System.Windows.Forms.Button
    Friend WithEvents G基点 As System.Windows.Forms.GroupBox
    Friend WithEvents R基点左 As System.Windows.Forms.RadioButton
    Friend WithEvents R基点中 As System.Windows.Forms.RadioButton
    Friend WithEvents R基点右 As System.Windows.Forms.RadioButton
End Class
