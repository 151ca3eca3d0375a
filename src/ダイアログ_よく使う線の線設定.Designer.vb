<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログ_よく使う線の線設定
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
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.L33 = New System.Windows.Forms.Label()
        Me.L55 = New System.Windows.Forms.Label()
        Me.L66 = New System.Windows.Forms.Label()
        Me.L44 = New System.Windows.Forms.Label()
        Me.L6端部円 = New System.Windows.Forms.Label()
        Me.L3点線 = New System.Windows.Forms.Label()
        Me.L4バー = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.L1普通 = New System.Windows.Forms.Label()
        Me.L5連結 = New System.Windows.Forms.Label()
        Me.L11 = New System.Windows.Forms.Label()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(156, 255)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(106, 25)
        Me.Button1.TabIndex = 103
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(44, 255)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(106, 25)
        Me.Button2.TabIndex = 104
        Me.Button2.Text = "OK"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("メイリオ", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label10.Location = New System.Drawing.Point(12, 9)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(138, 24)
        Me.Label10.TabIndex = 109
        Me.Label10.Text = "工程線の基本設定"
        '
        'L33
        '
        Me.L33.BackColor = System.Drawing.Color.Silver
        Me.L33.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L33.Location = New System.Drawing.Point(3, 30)
        Me.L33.Name = "L33"
        Me.L33.Size = New System.Drawing.Size(106, 19)
        Me.L33.TabIndex = 103
        Me.L33.Text = "工程線　点線"
        Me.L33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L55
        '
        Me.L55.BackColor = System.Drawing.Color.Silver
        Me.L55.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L55.Location = New System.Drawing.Point(3, 90)
        Me.L55.Name = "L55"
        Me.L55.Size = New System.Drawing.Size(106, 19)
        Me.L55.TabIndex = 115
        Me.L55.Text = "工程線　連結線"
        Me.L55.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L66
        '
        Me.L66.BackColor = System.Drawing.Color.Silver
        Me.L66.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L66.Location = New System.Drawing.Point(3, 120)
        Me.L66.Name = "L66"
        Me.L66.Size = New System.Drawing.Size(106, 19)
        Me.L66.TabIndex = 91
        Me.L66.Text = "工程線の端部円"
        Me.L66.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L44
        '
        Me.L44.BackColor = System.Drawing.Color.Silver
        Me.L44.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L44.Location = New System.Drawing.Point(3, 60)
        Me.L44.Name = "L44"
        Me.L44.Size = New System.Drawing.Size(106, 19)
        Me.L44.TabIndex = 109
        Me.L44.Text = "バーチャートの枠線"
        Me.L44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'L6端部円
        '
        Me.L6端部円.BackColor = System.Drawing.Color.White
        Me.L6端部円.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L6端部円.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L6端部円.Location = New System.Drawing.Point(115, 120)
        Me.L6端部円.Name = "L6端部円"
        Me.L6端部円.Size = New System.Drawing.Size(131, 30)
        Me.L6端部円.TabIndex = 124
        Me.L6端部円.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L3点線
        '
        Me.L3点線.BackColor = System.Drawing.Color.White
        Me.L3点線.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L3点線.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L3点線.Location = New System.Drawing.Point(115, 30)
        Me.L3点線.Name = "L3点線"
        Me.L3点線.Size = New System.Drawing.Size(131, 30)
        Me.L3点線.TabIndex = 125
        Me.L3点線.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L4バー
        '
        Me.L4バー.BackColor = System.Drawing.Color.White
        Me.L4バー.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L4バー.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L4バー.Location = New System.Drawing.Point(115, 60)
        Me.L4バー.Name = "L4バー"
        Me.L4バー.Size = New System.Drawing.Size(131, 30)
        Me.L4バー.TabIndex = 126
        Me.L4バー.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.L11)
        Me.FlowLayoutPanel1.Controls.Add(Me.L1普通)
        Me.FlowLayoutPanel1.Controls.Add(Me.L33)
        Me.FlowLayoutPanel1.Controls.Add(Me.L3点線)
        Me.FlowLayoutPanel1.Controls.Add(Me.L44)
        Me.FlowLayoutPanel1.Controls.Add(Me.L4バー)
        Me.FlowLayoutPanel1.Controls.Add(Me.L55)
        Me.FlowLayoutPanel1.Controls.Add(Me.L5連結)
        Me.FlowLayoutPanel1.Controls.Add(Me.L66)
        Me.FlowLayoutPanel1.Controls.Add(Me.L6端部円)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(16, 36)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(253, 195)
        Me.FlowLayoutPanel1.TabIndex = 128
        '
        'L1普通
        '
        Me.L1普通.BackColor = System.Drawing.Color.White
        Me.L1普通.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L1普通.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L1普通.Location = New System.Drawing.Point(115, 0)
        Me.L1普通.Name = "L1普通"
        Me.L1普通.Size = New System.Drawing.Size(131, 30)
        Me.L1普通.TabIndex = 130
        Me.L1普通.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L5連結
        '
        Me.L5連結.BackColor = System.Drawing.Color.White
        Me.L5連結.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.L5連結.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L5連結.Location = New System.Drawing.Point(115, 90)
        Me.L5連結.Name = "L5連結"
        Me.L5連結.Size = New System.Drawing.Size(131, 30)
        Me.L5連結.TabIndex = 129
        Me.L5連結.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'L11
        '
        Me.L11.BackColor = System.Drawing.Color.Silver
        Me.L11.Cursor = System.Windows.Forms.Cursors.Hand
        Me.L11.Location = New System.Drawing.Point(3, 0)
        Me.L11.Name = "L11"
        Me.L11.Size = New System.Drawing.Size(106, 19)
        Me.L11.TabIndex = 105
        Me.L11.Text = "工程線　普通"
        Me.L11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ダイアログ_よく使う線の線設定
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(279, 292)
        Me.ControlBox = False
        Me.Controls.Add(Me.FlowLayoutPanel1)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ダイアログ_よく使う線の線設定"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ダイアログ基本線太さ"
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents L33 As System.Windows.Forms.Label
    Friend WithEvents L55 As System.Windows.Forms.Label
    Friend WithEvents L66 As System.Windows.Forms.Label
    Friend WithEvents L44 As System.Windows.Forms.Label
    Friend WithEvents L6端部円 As System.Windows.Forms.Label
    Friend WithEvents L3点線 As System.Windows.Forms.Label
    Friend WithEvents L4バー As System.Windows.Forms.Label
    Friend WithEvents FlowLayoutPanel1 As System.Windows.Forms.FlowLayoutPanel
    Friend WithEvents L1普通 As System.Windows.Forms.Label
    Friend WithEvents L5連結 As System.Windows.Forms.Label
    Friend WithEvents L11 As System.Windows.Forms.Label
End Class
