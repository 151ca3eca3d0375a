<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログ_印刷用紙と行列サイズ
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

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.L想定サイズ = New System.Windows.Forms.Label()
        Me.N行高さ = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.N日幅 = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.RA2タテ = New System.Windows.Forms.RadioButton()
        Me.RA2ヨコ = New System.Windows.Forms.RadioButton()
        Me.RA1タテ = New System.Windows.Forms.RadioButton()
        Me.RA1ヨコ = New System.Windows.Forms.RadioButton()
        Me.RA4タテ = New System.Windows.Forms.RadioButton()
        Me.RA4ヨコ = New System.Windows.Forms.RadioButton()
        Me.RA3タテ = New System.Windows.Forms.RadioButton()
        Me.RA3ヨコ = New System.Windows.Forms.RadioButton()
        Me.N月幅 = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.N行数 = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.L印刷範囲と日数 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        CType(Me.N行高さ, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N日幅, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.N月幅, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N行数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Button6
        '
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button6.Location = New System.Drawing.Point(587, 484)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(133, 48)
        Me.Button6.TabIndex = 52
        Me.Button6.Text = "ＯＫ"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'L想定サイズ
        '
        Me.L想定サイズ.AutoSize = True
        Me.L想定サイズ.ForeColor = System.Drawing.Color.Gray
        Me.L想定サイズ.Location = New System.Drawing.Point(164, 22)
        Me.L想定サイズ.Name = "L想定サイズ"
        Me.L想定サイズ.Size = New System.Drawing.Size(155, 12)
        Me.L想定サイズ.TabIndex = 51
        Me.L想定サイズ.Text = "作図想定サイズ　W400×H190"
        '
        'N行高さ
        '
        Me.N行高さ.DecimalPlaces = 2
        Me.N行高さ.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N行高さ.Location = New System.Drawing.Point(59, 322)
        Me.N行高さ.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N行高さ.Name = "N行高さ"
        Me.N行高さ.Size = New System.Drawing.Size(91, 19)
        Me.N行高さ.TabIndex = 48
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label19.Location = New System.Drawing.Point(55, 296)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(99, 23)
        Me.Label19.TabIndex = 41
        Me.Label19.Text = "行高さ(ミリ)"
        '
        'N日幅
        '
        Me.N日幅.DecimalPlaces = 2
        Me.N日幅.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N日幅.Location = New System.Drawing.Point(362, 159)
        Me.N日幅.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N日幅.Name = "N日幅"
        Me.N日幅.Size = New System.Drawing.Size(91, 19)
        Me.N日幅.TabIndex = 42
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label25.Location = New System.Drawing.Point(358, 133)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(129, 23)
        Me.Label25.TabIndex = 45
        Me.Label25.Text = "１日の列幅(ミリ)"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RA2タテ)
        Me.GroupBox10.Controls.Add(Me.RA2ヨコ)
        Me.GroupBox10.Controls.Add(Me.RA1タテ)
        Me.GroupBox10.Controls.Add(Me.RA1ヨコ)
        Me.GroupBox10.Controls.Add(Me.RA4タテ)
        Me.GroupBox10.Controls.Add(Me.L想定サイズ)
        Me.GroupBox10.Controls.Add(Me.RA4ヨコ)
        Me.GroupBox10.Controls.Add(Me.RA3タテ)
        Me.GroupBox10.Controls.Add(Me.RA3ヨコ)
        Me.GroupBox10.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(492, 110)
        Me.GroupBox10.TabIndex = 54
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "用紙サイズ"
        '
        'RA2タテ
        '
        Me.RA2タテ.AutoCheck = False
        Me.RA2タテ.AutoSize = True
        Me.RA2タテ.Location = New System.Drawing.Point(78, 62)
        Me.RA2タテ.Name = "RA2タテ"
        Me.RA2タテ.Size = New System.Drawing.Size(54, 16)
        Me.RA2タテ.TabIndex = 7
        Me.RA2タテ.TabStop = True
        Me.RA2タテ.Text = "A2タテ"
        Me.RA2タテ.UseVisualStyleBackColor = True
        '
        'RA2ヨコ
        '
        Me.RA2ヨコ.AutoCheck = False
        Me.RA2ヨコ.AutoSize = True
        Me.RA2ヨコ.Location = New System.Drawing.Point(19, 62)
        Me.RA2ヨコ.Name = "RA2ヨコ"
        Me.RA2ヨコ.Size = New System.Drawing.Size(53, 16)
        Me.RA2ヨコ.TabIndex = 6
        Me.RA2ヨコ.TabStop = True
        Me.RA2ヨコ.Text = "A2ヨコ"
        Me.RA2ヨコ.UseVisualStyleBackColor = True
        '
        'RA1タテ
        '
        Me.RA1タテ.AutoCheck = False
        Me.RA1タテ.AutoSize = True
        Me.RA1タテ.Location = New System.Drawing.Point(78, 84)
        Me.RA1タテ.Name = "RA1タテ"
        Me.RA1タテ.Size = New System.Drawing.Size(54, 16)
        Me.RA1タテ.TabIndex = 5
        Me.RA1タテ.TabStop = True
        Me.RA1タテ.Text = "A1タテ"
        Me.RA1タテ.UseVisualStyleBackColor = True
        '
        'RA1ヨコ
        '
        Me.RA1ヨコ.AutoCheck = False
        Me.RA1ヨコ.AutoSize = True
        Me.RA1ヨコ.Location = New System.Drawing.Point(19, 84)
        Me.RA1ヨコ.Name = "RA1ヨコ"
        Me.RA1ヨコ.Size = New System.Drawing.Size(53, 16)
        Me.RA1ヨコ.TabIndex = 4
        Me.RA1ヨコ.TabStop = True
        Me.RA1ヨコ.Text = "A1ヨコ"
        Me.RA1ヨコ.UseVisualStyleBackColor = True
        '
        'RA4タテ
        '
        Me.RA4タテ.AutoCheck = False
        Me.RA4タテ.AutoSize = True
        Me.RA4タテ.Location = New System.Drawing.Point(78, 18)
        Me.RA4タテ.Name = "RA4タテ"
        Me.RA4タテ.Size = New System.Drawing.Size(54, 16)
        Me.RA4タテ.TabIndex = 3
        Me.RA4タテ.TabStop = True
        Me.RA4タテ.Text = "A4タテ"
        Me.RA4タテ.UseVisualStyleBackColor = True
        '
        'RA4ヨコ
        '
        Me.RA4ヨコ.AutoCheck = False
        Me.RA4ヨコ.AutoSize = True
        Me.RA4ヨコ.Location = New System.Drawing.Point(19, 18)
        Me.RA4ヨコ.Name = "RA4ヨコ"
        Me.RA4ヨコ.Size = New System.Drawing.Size(53, 16)
        Me.RA4ヨコ.TabIndex = 2
        Me.RA4ヨコ.TabStop = True
        Me.RA4ヨコ.Text = "A4ヨコ"
        Me.RA4ヨコ.UseVisualStyleBackColor = True
        '
        'RA3タテ
        '
        Me.RA3タテ.AutoCheck = False
        Me.RA3タテ.AutoSize = True
        Me.RA3タテ.Location = New System.Drawing.Point(78, 40)
        Me.RA3タテ.Name = "RA3タテ"
        Me.RA3タテ.Size = New System.Drawing.Size(54, 16)
        Me.RA3タテ.TabIndex = 1
        Me.RA3タテ.TabStop = True
        Me.RA3タテ.Text = "A3タテ"
        Me.RA3タテ.UseVisualStyleBackColor = True
        '
        'RA3ヨコ
        '
        Me.RA3ヨコ.AutoCheck = False
        Me.RA3ヨコ.AutoSize = True
        Me.RA3ヨコ.Location = New System.Drawing.Point(19, 40)
        Me.RA3ヨコ.Name = "RA3ヨコ"
        Me.RA3ヨコ.Size = New System.Drawing.Size(53, 16)
        Me.RA3ヨコ.TabIndex = 0
        Me.RA3ヨコ.TabStop = True
        Me.RA3ヨコ.Text = "A3ヨコ"
        Me.RA3ヨコ.UseVisualStyleBackColor = True
        '
        'N月幅
        '
        Me.N月幅.BackColor = System.Drawing.SystemColors.Control
        Me.N月幅.DecimalPlaces = 2
        Me.N月幅.Enabled = False
        Me.N月幅.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.N月幅.Location = New System.Drawing.Point(889, 91)
        Me.N月幅.Maximum = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.N月幅.Name = "N月幅"
        Me.N月幅.Size = New System.Drawing.Size(91, 19)
        Me.N月幅.TabIndex = 60
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(887, 67)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 12)
        Me.Label4.TabIndex = 61
        Me.Label4.Text = "１カ月の列幅(ミリ)"
        '
        'N行数
        '
        Me.N行数.Location = New System.Drawing.Point(619, 310)
        Me.N行数.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.N行数.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.N行数.Name = "N行数"
        Me.N行数.Size = New System.Drawing.Size(62, 19)
        Me.N行数.TabIndex = 65
        Me.N行数.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(615, 284)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 23)
        Me.Label5.TabIndex = 64
        Me.Label5.Text = "行数"
        '
        'Label8
        '
        Me.Label8.BackColor = System.Drawing.Color.Maroon
        Me.Label8.Image = My.Resources.Resources._012用紙行列2
        Me.Label8.Location = New System.Drawing.Point(151, 172)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(462, 262)
        Me.Label8.TabIndex = 72
        '
        'L印刷範囲と日数
        '
        Me.L印刷範囲と日数.AutoSize = True
        Me.L印刷範囲と日数.BackColor = System.Drawing.Color.White
        Me.L印刷範囲と日数.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.L印刷範囲と日数.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.L印刷範囲と日数.Location = New System.Drawing.Point(283, 502)
        Me.L印刷範囲と日数.Name = "L印刷範囲と日数"
        Me.L印刷範囲と日数.Size = New System.Drawing.Size(85, 12)
        Me.L印刷範囲と日数.TabIndex = 74
        Me.L印刷範囲と日数.Text = "想定日数　45日"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(294, 434)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(145, 23)
        Me.Label2.TabIndex = 75
        Me.Label2.Text = "現在の印刷範囲設定"
        '
        'Button2
        '
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.Button2.Font = New System.Drawing.Font("メイリオ", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Button2.Location = New System.Drawing.Point(285, 434)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(168, 54)
        Me.Button2.TabIndex = 76
        Me.Button2.Text = "作成期間の設定"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'ダイアログ_印刷用紙と行列サイズ
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(732, 544)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.L印刷範囲と日数)
        Me.Controls.Add(Me.N行数)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.N月幅)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.N行高さ)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.N日幅)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label8)
        Me.Name = "ダイアログ_印刷用紙と行列サイズ"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "印刷用紙と行幅と列幅"
        CType(Me.N行高さ, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N日幅, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.N月幅, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N行数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents L想定サイズ As System.Windows.Forms.Label
    Friend WithEvents N行高さ As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents N日幅 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents RA4タテ As System.Windows.Forms.RadioButton
    Friend WithEvents RA4ヨコ As System.Windows.Forms.RadioButton
    Friend WithEvents RA3タテ As System.Windows.Forms.RadioButton
    Friend WithEvents RA3ヨコ As System.Windows.Forms.RadioButton
    Friend WithEvents N月幅 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RA2タテ As System.Windows.Forms.RadioButton
    Friend WithEvents RA2ヨコ As System.Windows.Forms.RadioButton
    Friend WithEvents RA1タテ As System.Windows.Forms.RadioButton
    Friend WithEvents RA1ヨコ As System.Windows.Forms.RadioButton
    Friend WithEvents N行数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents L印刷範囲と日数 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
