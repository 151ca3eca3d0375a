<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログ選択_バーの形状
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
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Chバ1矢 = New System.Windows.Forms.CheckBox()
        Me.Chバ2角 = New System.Windows.Forms.CheckBox()
        Me.Chバ3面 = New System.Windows.Forms.CheckBox()
        Me.Chバ4片面 = New System.Windows.Forms.CheckBox()
        Me.Chバ5角矢 = New System.Windows.Forms.CheckBox()
        Me.Chバ6ブロ = New System.Windows.Forms.CheckBox()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(21, 390)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(155, 34)
        Me.Button1.TabIndex = 0
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Chバ1矢
        '
        Me.Chバ1矢.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ1矢.BackColor = System.Drawing.Color.White
        Me.Chバ1矢.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ1矢.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ1矢.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ1矢.Location = New System.Drawing.Point(12, 12)
        Me.Chバ1矢.Name = "Chバ1矢"
        Me.Chバ1矢.Size = New System.Drawing.Size(174, 52)
        Me.Chバ1矢.TabIndex = 110
        Me.Chバ1矢.Text = "<>"
        Me.Chバ1矢.UseVisualStyleBackColor = False
        '
        'Chバ2角
        '
        Me.Chバ2角.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ2角.BackColor = System.Drawing.Color.White
        Me.Chバ2角.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ2角.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ2角.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ2角.Location = New System.Drawing.Point(12, 70)
        Me.Chバ2角.Name = "Chバ2角"
        Me.Chバ2角.Size = New System.Drawing.Size(174, 52)
        Me.Chバ2角.TabIndex = 111
        Me.Chバ2角.Text = "[]"
        Me.Chバ2角.UseVisualStyleBackColor = False
        '
        'Chバ3面
        '
        Me.Chバ3面.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ3面.BackColor = System.Drawing.Color.White
        Me.Chバ3面.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ3面.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ3面.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ3面.Location = New System.Drawing.Point(12, 128)
        Me.Chバ3面.Name = "Chバ3面"
        Me.Chバ3面.Size = New System.Drawing.Size(174, 52)
        Me.Chバ3面.TabIndex = 112
        Me.Chバ3面.Text = "〔〕"
        Me.Chバ3面.UseVisualStyleBackColor = False
        '
        'Chバ4片面
        '
        Me.Chバ4片面.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ4片面.BackColor = System.Drawing.Color.White
        Me.Chバ4片面.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ4片面.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ4片面.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ4片面.Location = New System.Drawing.Point(12, 186)
        Me.Chバ4片面.Name = "Chバ4片面"
        Me.Chバ4片面.Size = New System.Drawing.Size(174, 52)
        Me.Chバ4片面.TabIndex = 113
        Me.Chバ4片面.Text = "「」"
        Me.Chバ4片面.UseVisualStyleBackColor = False
        '
        'Chバ5角矢
        '
        Me.Chバ5角矢.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ5角矢.BackColor = System.Drawing.Color.White
        Me.Chバ5角矢.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ5角矢.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ5角矢.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ5角矢.Location = New System.Drawing.Point(12, 244)
        Me.Chバ5角矢.Name = "Chバ5角矢"
        Me.Chバ5角矢.Size = New System.Drawing.Size(174, 52)
        Me.Chバ5角矢.TabIndex = 114
        Me.Chバ5角矢.Text = "[＞"
        Me.Chバ5角矢.UseVisualStyleBackColor = False
        '
        'Chバ6ブロ
        '
        Me.Chバ6ブロ.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chバ6ブロ.BackColor = System.Drawing.Color.White
        Me.Chバ6ブロ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chバ6ブロ.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chバ6ブロ.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chバ6ブロ.Location = New System.Drawing.Point(12, 302)
        Me.Chバ6ブロ.Name = "Chバ6ブロ"
        Me.Chバ6ブロ.Size = New System.Drawing.Size(174, 52)
        Me.Chバ6ブロ.TabIndex = 115
        Me.Chバ6ブロ.Text = "ブロック"
        Me.Chバ6ブロ.UseVisualStyleBackColor = False
        '
        'ダイアログ選択_バーの形状
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(198, 436)
        Me.ControlBox = False
        Me.Controls.Add(Me.Chバ6ブロ)
        Me.Controls.Add(Me.Chバ5角矢)
        Me.Controls.Add(Me.Chバ4片面)
        Me.Controls.Add(Me.Chバ3面)
        Me.Controls.Add(Me.Chバ2角)
        Me.Controls.Add(Me.Chバ1矢)
        Me.Controls.Add(Me.Button1)
        Me.Name = "ダイアログ選択_バーの形状"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "ダイアログ_バーの形状選択vb"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Chバ1矢 As System.Windows.Forms.CheckBox
    Friend WithEvents Chバ2角 As System.Windows.Forms.CheckBox
    Friend WithEvents Chバ3面 As System.Windows.Forms.CheckBox
    Friend WithEvents Chバ4片面 As System.Windows.Forms.CheckBox
    Friend WithEvents Chバ5角矢 As System.Windows.Forms.CheckBox
    Friend WithEvents Chバ6ブロ As System.Windows.Forms.CheckBox
End Class
