<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ダイアログプロパティ_布袋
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
        Me.BTNOK = New System.Windows.Forms.Button
        Me.BTNキャンセル = New System.Windows.Forms.Button
        Me.D終了日 = New System.Windows.Forms.DateTimePicker
        Me.Ch終了日半日 = New System.Windows.Forms.CheckBox
        Me.N絶対日数 = New System.Windows.Forms.NumericUpDown
        Me.N実働日数 = New System.Windows.Forms.NumericUpDown
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Ch開始日半日 = New System.Windows.Forms.CheckBox
        Me.D開始日 = New System.Windows.Forms.DateTimePicker
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.L行ID = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.N図形ID = New System.Windows.Forms.NumericUpDown
        Me.Chサブ文字 = New System.Windows.Forms.CheckBox
        Me.Ch枠線 = New System.Windows.Forms.CheckBox
        Me.Chメイン文字 = New System.Windows.Forms.CheckBox
        Me.Ch線色 = New System.Windows.Forms.CheckBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Ch背景色 = New System.Windows.Forms.CheckBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Ch工程線 = New System.Windows.Forms.CheckBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.R塗り_透明 = New System.Windows.Forms.RadioButton
        Me.R塗り_白 = New System.Windows.Forms.RadioButton
        Me.R塗り_黒 = New System.Windows.Forms.RadioButton
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.R起点円_半円引出 = New System.Windows.Forms.RadioButton
        Me.R起点円_円 = New System.Windows.Forms.RadioButton
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.R終点円_半円引出 = New System.Windows.Forms.RadioButton
        Me.R終点円_円 = New System.Windows.Forms.RadioButton
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Rネットたて_垂直 = New System.Windows.Forms.RadioButton
        Me.Rネットたて_斜め = New System.Windows.Forms.RadioButton
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Gネット = New System.Windows.Forms.GroupBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Nバー既定高 = New System.Windows.Forms.NumericUpDown
        Me.Nバー倍率 = New System.Windows.Forms.NumericUpDown
        Me.Label8 = New System.Windows.Forms.Label
        Me.Gバー = New System.Windows.Forms.GroupBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Nブロ倍率 = New System.Windows.Forms.NumericUpDown
        Me.Nブロ既定高 = New System.Windows.Forms.NumericUpDown
        Me.Gブロ = New System.Windows.Forms.GroupBox
        Me.Rバ5角矢 = New System.Windows.Forms.RadioButton
        Me.Rバ4片面 = New System.Windows.Forms.RadioButton
        Me.Rバ3面 = New System.Windows.Forms.RadioButton
        Me.Rバ2角 = New System.Windows.Forms.RadioButton
        Me.Rバ1矢 = New System.Windows.Forms.RadioButton
        Me.Rバ6ブロ = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        CType(Me.N絶対日数, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.N実働日数, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.N図形ID, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.Gネット.SuspendLayout()
        CType(Me.Nバー既定高, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nバー倍率, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gバー.SuspendLayout()
        CType(Me.Nブロ倍率, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Nブロ既定高, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gブロ.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'BTNOK
        '
        Me.BTNOK.Location = New System.Drawing.Point(12, 462)
        Me.BTNOK.Name = "BTNOK"
        Me.BTNOK.Size = New System.Drawing.Size(79, 31)
        Me.BTNOK.TabIndex = 0
        Me.BTNOK.Text = "OK"
        Me.BTNOK.UseVisualStyleBackColor = True
        '
        'BTNキャンセル
        '
        Me.BTNキャンセル.Location = New System.Drawing.Point(95, 462)
        Me.BTNキャンセル.Name = "BTNキャンセル"
        Me.BTNキャンセル.Size = New System.Drawing.Size(72, 31)
        Me.BTNキャンセル.TabIndex = 1
        Me.BTNキャンセル.Text = "キャンセル"
        Me.BTNキャンセル.UseVisualStyleBackColor = True
        '
        'D終了日
        '
        Me.D終了日.Location = New System.Drawing.Point(27, 127)
        Me.D終了日.Name = "D終了日"
        Me.D終了日.Size = New System.Drawing.Size(114, 19)
        Me.D終了日.TabIndex = 16
        '
        'Ch終了日半日
        '
        Me.Ch終了日半日.AutoCheck = False
        Me.Ch終了日半日.AutoSize = True
        Me.Ch終了日半日.Location = New System.Drawing.Point(28, 152)
        Me.Ch終了日半日.Name = "Ch終了日半日"
        Me.Ch終了日半日.Size = New System.Drawing.Size(85, 16)
        Me.Ch終了日半日.TabIndex = 12
        Me.Ch終了日半日.Text = "マイナス半日"
        Me.Ch終了日半日.UseVisualStyleBackColor = True
        '
        'N絶対日数
        '
        Me.N絶対日数.DecimalPlaces = 1
        Me.N絶対日数.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.N絶対日数.Location = New System.Drawing.Point(66, 209)
        Me.N絶対日数.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.N絶対日数.Name = "N絶対日数"
        Me.N絶対日数.Size = New System.Drawing.Size(75, 19)
        Me.N絶対日数.TabIndex = 7
        '
        'N実働日数
        '
        Me.N実働日数.DecimalPlaces = 1
        Me.N実働日数.Increment = New Decimal(New Integer() {5, 0, 0, 65536})
        Me.N実働日数.Location = New System.Drawing.Point(66, 268)
        Me.N実働日数.Maximum = New Decimal(New Integer() {10000, 0, 0, 0})
        Me.N実働日数.Name = "N実働日数"
        Me.N実働日数.Size = New System.Drawing.Size(75, 19)
        Me.N実働日数.TabIndex = 6
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.N実働日数)
        Me.GroupBox3.Controls.Add(Me.N絶対日数)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.Controls.Add(Me.D終了日)
        Me.GroupBox3.Controls.Add(Me.Ch終了日半日)
        Me.GroupBox3.Controls.Add(Me.Ch開始日半日)
        Me.GroupBox3.Controls.Add(Me.D開始日)
        Me.GroupBox3.Controls.Add(Me.Label12)
        Me.GroupBox3.Controls.Add(Me.Label13)
        Me.GroupBox3.Enabled = False
        Me.GroupBox3.Location = New System.Drawing.Point(196, 158)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(171, 315)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "期間"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 243)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 19
        Me.Label14.Text = "実働日数"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(16, 189)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(51, 12)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "述べ日数"
        '
        'Ch開始日半日
        '
        Me.Ch開始日半日.AutoCheck = False
        Me.Ch開始日半日.AutoSize = True
        Me.Ch開始日半日.Location = New System.Drawing.Point(27, 68)
        Me.Ch開始日半日.Name = "Ch開始日半日"
        Me.Ch開始日半日.Size = New System.Drawing.Size(74, 16)
        Me.Ch開始日半日.TabIndex = 18
        Me.Ch開始日半日.Text = "プラス半日"
        Me.Ch開始日半日.UseVisualStyleBackColor = True
        '
        'D開始日
        '
        Me.D開始日.Location = New System.Drawing.Point(27, 43)
        Me.D開始日.Name = "D開始日"
        Me.D開始日.Size = New System.Drawing.Size(114, 19)
        Me.D開始日.TabIndex = 17
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 23)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(41, 12)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "開始日"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 101)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(41, 12)
        Me.Label13.TabIndex = 18
        Me.Label13.Text = "終了日"
        '
        'L行ID
        '
        Me.L行ID.AutoSize = True
        Me.L行ID.Location = New System.Drawing.Point(10, 26)
        Me.L行ID.Name = "L行ID"
        Me.L行ID.Size = New System.Drawing.Size(52, 12)
        Me.L行ID.TabIndex = 94
        Me.L行ID.Text = "所属行ID"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.L行ID)
        Me.GroupBox4.Enabled = False
        Me.GroupBox4.Location = New System.Drawing.Point(196, 54)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(171, 89)
        Me.GroupBox4.TabIndex = 95
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "行ID"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Enabled = False
        Me.Label3.Location = New System.Drawing.Point(207, 15)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 97
        Me.Label3.Text = "図形ID"
        '
        'N図形ID
        '
        Me.N図形ID.BackColor = System.Drawing.SystemColors.Control
        Me.N図形ID.Enabled = False
        Me.N図形ID.Location = New System.Drawing.Point(262, 12)
        Me.N図形ID.Maximum = New Decimal(New Integer() {1000000, 0, 0, 0})
        Me.N図形ID.Minimum = New Decimal(New Integer() {1, 0, 0, -2147483648})
        Me.N図形ID.Name = "N図形ID"
        Me.N図形ID.Size = New System.Drawing.Size(75, 19)
        Me.N図形ID.TabIndex = 96
        '
        'Chサブ文字
        '
        Me.Chサブ文字.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chサブ文字.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chサブ文字.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chサブ文字.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chサブ文字.Location = New System.Drawing.Point(30, 267)
        Me.Chサブ文字.Name = "Chサブ文字"
        Me.Chサブ文字.Size = New System.Drawing.Size(111, 42)
        Me.Chサブ文字.TabIndex = 107
        Me.Chサブ文字.UseVisualStyleBackColor = True
        '
        'Ch枠線
        '
        Me.Ch枠線.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ch枠線.BackColor = System.Drawing.Color.White
        Me.Ch枠線.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ch枠線.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Ch枠線.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ch枠線.Location = New System.Drawing.Point(63, 128)
        Me.Ch枠線.Name = "Ch枠線"
        Me.Ch枠線.Size = New System.Drawing.Size(77, 30)
        Me.Ch枠線.TabIndex = 106
        Me.Ch枠線.UseVisualStyleBackColor = False
        '
        'Chメイン文字
        '
        Me.Chメイン文字.Appearance = System.Windows.Forms.Appearance.Button
        Me.Chメイン文字.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Chメイン文字.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Chメイン文字.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Chメイン文字.Location = New System.Drawing.Point(30, 196)
        Me.Chメイン文字.Name = "Chメイン文字"
        Me.Chメイン文字.Size = New System.Drawing.Size(111, 42)
        Me.Chメイン文字.TabIndex = 0
        Me.Chメイン文字.UseVisualStyleBackColor = True
        '
        'Ch線色
        '
        Me.Ch線色.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ch線色.BackColor = System.Drawing.Color.Blue
        Me.Ch線色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ch線色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Ch線色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ch線色.Location = New System.Drawing.Point(64, 92)
        Me.Ch線色.Name = "Ch線色"
        Me.Ch線色.Size = New System.Drawing.Size(77, 30)
        Me.Ch線色.TabIndex = 105
        Me.Ch線色.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 252)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(94, 12)
        Me.Label1.TabIndex = 39
        Me.Label1.Text = "下の文字のフォント"
        '
        'Ch背景色
        '
        Me.Ch背景色.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ch背景色.BackColor = System.Drawing.Color.Red
        Me.Ch背景色.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ch背景色.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Ch背景色.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ch背景色.Location = New System.Drawing.Point(64, 56)
        Me.Ch背景色.Name = "Ch背景色"
        Me.Ch背景色.Size = New System.Drawing.Size(77, 30)
        Me.Ch背景色.TabIndex = 40
        Me.Ch背景色.UseVisualStyleBackColor = False
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 181)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(72, 12)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "文字のフォント"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(28, 101)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "線色"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(28, 137)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 37
        Me.Label5.Text = "枠線"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(28, 65)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 35
        Me.Label6.Text = "背景"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Ch工程線)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Chサブ文字)
        Me.GroupBox5.Controls.Add(Me.Ch枠線)
        Me.GroupBox5.Controls.Add(Me.Chメイン文字)
        Me.GroupBox5.Controls.Add(Me.Ch線色)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Ch背景色)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Location = New System.Drawing.Point(12, 12)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(155, 318)
        Me.GroupBox5.TabIndex = 104
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "図形の書式設定"
        '
        'Ch工程線
        '
        Me.Ch工程線.Appearance = System.Windows.Forms.Appearance.Button
        Me.Ch工程線.BackColor = System.Drawing.Color.White
        Me.Ch工程線.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Ch工程線.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Yellow
        Me.Ch工程線.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Ch工程線.Location = New System.Drawing.Point(63, 20)
        Me.Ch工程線.Name = "Ch工程線"
        Me.Ch工程線.Size = New System.Drawing.Size(77, 30)
        Me.Ch工程線.TabIndex = 109
        Me.Ch工程線.UseVisualStyleBackColor = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 29)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(41, 12)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "工程線"
        '
        'R塗り_透明
        '
        Me.R塗り_透明.AutoSize = True
        Me.R塗り_透明.Location = New System.Drawing.Point(6, 62)
        Me.R塗り_透明.Name = "R塗り_透明"
        Me.R塗り_透明.Size = New System.Drawing.Size(47, 16)
        Me.R塗り_透明.TabIndex = 4
        Me.R塗り_透明.TabStop = True
        Me.R塗り_透明.Text = "透明"
        Me.R塗り_透明.UseVisualStyleBackColor = True
        '
        'R塗り_白
        '
        Me.R塗り_白.AutoSize = True
        Me.R塗り_白.Location = New System.Drawing.Point(6, 40)
        Me.R塗り_白.Name = "R塗り_白"
        Me.R塗り_白.Size = New System.Drawing.Size(35, 16)
        Me.R塗り_白.TabIndex = 3
        Me.R塗り_白.TabStop = True
        Me.R塗り_白.Text = "白"
        Me.R塗り_白.UseVisualStyleBackColor = True
        '
        'R塗り_黒
        '
        Me.R塗り_黒.AutoSize = True
        Me.R塗り_黒.Location = New System.Drawing.Point(6, 18)
        Me.R塗り_黒.Name = "R塗り_黒"
        Me.R塗り_黒.Size = New System.Drawing.Size(35, 16)
        Me.R塗り_黒.TabIndex = 2
        Me.R塗り_黒.TabStop = True
        Me.R塗り_黒.Text = "黒"
        Me.R塗り_黒.UseVisualStyleBackColor = True
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.R塗り_透明)
        Me.GroupBox6.Controls.Add(Me.R塗り_白)
        Me.GroupBox6.Controls.Add(Me.R塗り_黒)
        Me.GroupBox6.Location = New System.Drawing.Point(18, 20)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(88, 89)
        Me.GroupBox6.TabIndex = 86
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "　塗潰し"
        '
        'R起点円_半円引出
        '
        Me.R起点円_半円引出.AutoSize = True
        Me.R起点円_半円引出.Location = New System.Drawing.Point(6, 40)
        Me.R起点円_半円引出.Name = "R起点円_半円引出"
        Me.R起点円_半円引出.Size = New System.Drawing.Size(47, 16)
        Me.R起点円_半円引出.TabIndex = 3
        Me.R起点円_半円引出.TabStop = True
        Me.R起点円_半円引出.Text = "半円"
        Me.R起点円_半円引出.UseVisualStyleBackColor = True
        '
        'R起点円_円
        '
        Me.R起点円_円.AutoSize = True
        Me.R起点円_円.Location = New System.Drawing.Point(6, 18)
        Me.R起点円_円.Name = "R起点円_円"
        Me.R起点円_円.Size = New System.Drawing.Size(35, 16)
        Me.R起点円_円.TabIndex = 2
        Me.R起点円_円.TabStop = True
        Me.R起点円_円.Text = "円"
        Me.R起点円_円.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.R起点円_半円引出)
        Me.GroupBox7.Controls.Add(Me.R起点円_円)
        Me.GroupBox7.Location = New System.Drawing.Point(12, 345)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(68, 78)
        Me.GroupBox7.TabIndex = 87
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "起点円"
        '
        'R終点円_半円引出
        '
        Me.R終点円_半円引出.AutoSize = True
        Me.R終点円_半円引出.Location = New System.Drawing.Point(6, 40)
        Me.R終点円_半円引出.Name = "R終点円_半円引出"
        Me.R終点円_半円引出.Size = New System.Drawing.Size(47, 16)
        Me.R終点円_半円引出.TabIndex = 3
        Me.R終点円_半円引出.TabStop = True
        Me.R終点円_半円引出.Text = "半円"
        Me.R終点円_半円引出.UseVisualStyleBackColor = True
        '
        'R終点円_円
        '
        Me.R終点円_円.AutoSize = True
        Me.R終点円_円.Location = New System.Drawing.Point(6, 18)
        Me.R終点円_円.Name = "R終点円_円"
        Me.R終点円_円.Size = New System.Drawing.Size(35, 16)
        Me.R終点円_円.TabIndex = 2
        Me.R終点円_円.TabStop = True
        Me.R終点円_円.Text = "円"
        Me.R終点円_円.UseVisualStyleBackColor = True
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.R終点円_半円引出)
        Me.GroupBox8.Controls.Add(Me.R終点円_円)
        Me.GroupBox8.Location = New System.Drawing.Point(86, 345)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(67, 78)
        Me.GroupBox8.TabIndex = 88
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "終点円"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.GroupBox6)
        Me.GroupBox9.Enabled = False
        Me.GroupBox9.Location = New System.Drawing.Point(378, 54)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(383, 125)
        Me.GroupBox9.TabIndex = 94
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "端部円の設定"
        '
        'Rネットたて_垂直
        '
        Me.Rネットたて_垂直.AutoSize = True
        Me.Rネットたて_垂直.Location = New System.Drawing.Point(12, 42)
        Me.Rネットたて_垂直.Name = "Rネットたて_垂直"
        Me.Rネットたて_垂直.Size = New System.Drawing.Size(47, 16)
        Me.Rネットたて_垂直.TabIndex = 1
        Me.Rネットたて_垂直.Text = "垂直"
        Me.Rネットたて_垂直.UseVisualStyleBackColor = True
        '
        'Rネットたて_斜め
        '
        Me.Rネットたて_斜め.AutoSize = True
        Me.Rネットたて_斜め.Location = New System.Drawing.Point(12, 20)
        Me.Rネットたて_斜め.Name = "Rネットたて_斜め"
        Me.Rネットたて_斜め.Size = New System.Drawing.Size(45, 16)
        Me.Rネットたて_斜め.TabIndex = 0
        Me.Rネットたて_斜め.Text = "斜め"
        Me.Rネットたて_斜め.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Rネットたて_垂直)
        Me.GroupBox10.Controls.Add(Me.Rネットたて_斜め)
        Me.GroupBox10.Location = New System.Drawing.Point(6, 25)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(100, 68)
        Me.GroupBox10.TabIndex = 92
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "たて線"
        '
        'Gネット
        '
        Me.Gネット.Controls.Add(Me.GroupBox10)
        Me.Gネット.Enabled = False
        Me.Gネット.Location = New System.Drawing.Point(378, 194)
        Me.Gネット.Name = "Gネット"
        Me.Gネット.Size = New System.Drawing.Size(116, 135)
        Me.Gネット.TabIndex = 93
        Me.Gネット.TabStop = False
        Me.Gネット.Text = "ネットワーク"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(14, 71)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(69, 12)
        Me.Label7.TabIndex = 79
        Me.Label7.Text = "高さ倍率(倍)"
        '
        'Nバー既定高
        '
        Me.Nバー既定高.Enabled = False
        Me.Nバー既定高.Location = New System.Drawing.Point(16, 44)
        Me.Nバー既定高.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Nバー既定高.Name = "Nバー既定高"
        Me.Nバー既定高.Size = New System.Drawing.Size(75, 19)
        Me.Nバー既定高.TabIndex = 7
        Me.Nバー既定高.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Nバー倍率
        '
        Me.Nバー倍率.DecimalPlaces = 1
        Me.Nバー倍率.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.Nバー倍率.Location = New System.Drawing.Point(16, 88)
        Me.Nバー倍率.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Nバー倍率.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.Nバー倍率.Name = "Nバー倍率"
        Me.Nバー倍率.Size = New System.Drawing.Size(75, 19)
        Me.Nバー倍率.TabIndex = 78
        Me.Nバー倍率.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(14, 25)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(75, 12)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "標準高さ（ミリ）"
        '
        'Gバー
        '
        Me.Gバー.Controls.Add(Me.Label7)
        Me.Gバー.Controls.Add(Me.Nバー既定高)
        Me.Gバー.Controls.Add(Me.Nバー倍率)
        Me.Gバー.Controls.Add(Me.Label8)
        Me.Gバー.Enabled = False
        Me.Gバー.Location = New System.Drawing.Point(500, 194)
        Me.Gバー.Name = "Gバー"
        Me.Gバー.Size = New System.Drawing.Size(123, 135)
        Me.Gバー.TabIndex = 89
        Me.Gバー.TabStop = False
        Me.Gバー.Text = "バーチャート"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(17, 71)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(69, 12)
        Me.Label9.TabIndex = 83
        Me.Label9.Text = "高さ倍率(倍)"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(17, 26)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(75, 12)
        Me.Label10.TabIndex = 81
        Me.Label10.Text = "標準高さ（ミリ）"
        '
        'Nブロ倍率
        '
        Me.Nブロ倍率.DecimalPlaces = 1
        Me.Nブロ倍率.Increment = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.Nブロ倍率.Location = New System.Drawing.Point(19, 88)
        Me.Nブロ倍率.Maximum = New Decimal(New Integer() {10, 0, 0, 0})
        Me.Nブロ倍率.Minimum = New Decimal(New Integer() {2, 0, 0, 65536})
        Me.Nブロ倍率.Name = "Nブロ倍率"
        Me.Nブロ倍率.Size = New System.Drawing.Size(75, 19)
        Me.Nブロ倍率.TabIndex = 82
        Me.Nブロ倍率.Value = New Decimal(New Integer() {2, 0, 0, 65536})
        '
        'Nブロ既定高
        '
        Me.Nブロ既定高.Enabled = False
        Me.Nブロ既定高.Location = New System.Drawing.Point(19, 45)
        Me.Nブロ既定高.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Nブロ既定高.Name = "Nブロ既定高"
        Me.Nブロ既定高.Size = New System.Drawing.Size(75, 19)
        Me.Nブロ既定高.TabIndex = 80
        Me.Nブロ既定高.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Gブロ
        '
        Me.Gブロ.Controls.Add(Me.Label9)
        Me.Gブロ.Controls.Add(Me.Label10)
        Me.Gブロ.Controls.Add(Me.Nブロ倍率)
        Me.Gブロ.Controls.Add(Me.Nブロ既定高)
        Me.Gブロ.Enabled = False
        Me.Gブロ.Location = New System.Drawing.Point(632, 194)
        Me.Gブロ.Name = "Gブロ"
        Me.Gブロ.Size = New System.Drawing.Size(129, 135)
        Me.Gブロ.TabIndex = 90
        Me.Gブロ.TabStop = False
        Me.Gブロ.Text = "ブロック線"
        '
        'Rバ5角矢
        '
        Me.Rバ5角矢.AutoCheck = False
        Me.Rバ5角矢.AutoSize = True
        Me.Rバ5角矢.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ5角矢.Location = New System.Drawing.Point(107, 40)
        Me.Rバ5角矢.Name = "Rバ5角矢"
        Me.Rバ5角矢.Size = New System.Drawing.Size(57, 16)
        Me.Rバ5角矢.TabIndex = 102
        Me.Rバ5角矢.TabStop = True
        Me.Rバ5角矢.Text = "[　　　〉"
        Me.Rバ5角矢.UseVisualStyleBackColor = True
        '
        'Rバ4片面
        '
        Me.Rバ4片面.AutoCheck = False
        Me.Rバ4片面.AutoSize = True
        Me.Rバ4片面.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ4片面.Location = New System.Drawing.Point(107, 18)
        Me.Rバ4片面.Name = "Rバ4片面"
        Me.Rバ4片面.Size = New System.Drawing.Size(59, 16)
        Me.Rバ4片面.TabIndex = 101
        Me.Rバ4片面.TabStop = True
        Me.Rバ4片面.Text = "「　　　」"
        Me.Rバ4片面.UseVisualStyleBackColor = True
        '
        'Rバ3面
        '
        Me.Rバ3面.AutoCheck = False
        Me.Rバ3面.AutoSize = True
        Me.Rバ3面.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ3面.Location = New System.Drawing.Point(30, 62)
        Me.Rバ3面.Name = "Rバ3面"
        Me.Rバ3面.Size = New System.Drawing.Size(59, 16)
        Me.Rバ3面.TabIndex = 100
        Me.Rバ3面.TabStop = True
        Me.Rバ3面.Text = "〔　　　〕"
        Me.Rバ3面.UseVisualStyleBackColor = True
        '
        'Rバ2角
        '
        Me.Rバ2角.AutoCheck = False
        Me.Rバ2角.AutoSize = True
        Me.Rバ2角.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ2角.Location = New System.Drawing.Point(30, 40)
        Me.Rバ2角.Name = "Rバ2角"
        Me.Rバ2角.Size = New System.Drawing.Size(55, 16)
        Me.Rバ2角.TabIndex = 99
        Me.Rバ2角.TabStop = True
        Me.Rバ2角.Text = "[　　　]"
        Me.Rバ2角.UseVisualStyleBackColor = True
        '
        'Rバ1矢
        '
        Me.Rバ1矢.AutoCheck = False
        Me.Rバ1矢.AutoSize = True
        Me.Rバ1矢.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ1矢.Location = New System.Drawing.Point(30, 18)
        Me.Rバ1矢.Name = "Rバ1矢"
        Me.Rバ1矢.Size = New System.Drawing.Size(59, 16)
        Me.Rバ1矢.TabIndex = 98
        Me.Rバ1矢.TabStop = True
        Me.Rバ1矢.Text = "〈　　　〉"
        Me.Rバ1矢.UseVisualStyleBackColor = True
        '
        'Rバ6ブロ
        '
        Me.Rバ6ブロ.AutoCheck = False
        Me.Rバ6ブロ.AutoSize = True
        Me.Rバ6ブロ.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Rバ6ブロ.Location = New System.Drawing.Point(107, 62)
        Me.Rバ6ブロ.Name = "Rバ6ブロ"
        Me.Rバ6ブロ.Size = New System.Drawing.Size(68, 16)
        Me.Rバ6ブロ.TabIndex = 99
        Me.Rバ6ブロ.TabStop = True
        Me.Rバ6ブロ.Text = "ブロック線"
        Me.Rバ6ブロ.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Rバ6ブロ)
        Me.GroupBox1.Controls.Add(Me.Rバ5角矢)
        Me.GroupBox1.Controls.Add(Me.Rバ1矢)
        Me.GroupBox1.Controls.Add(Me.Rバ4片面)
        Me.GroupBox1.Controls.Add(Me.Rバ2角)
        Me.GroupBox1.Controls.Add(Me.Rバ3面)
        Me.GroupBox1.Enabled = False
        Me.GroupBox1.Location = New System.Drawing.Point(500, 335)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(261, 88)
        Me.GroupBox1.TabIndex = 106
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "バーチャートの形状"
        '
        'ダイアログプロパティ_布袋
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(788, 505)
        Me.ControlBox = False
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.N図形ID)
        Me.Controls.Add(Me.Gネット)
        Me.Controls.Add(Me.Gブロ)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.Gバー)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.BTNキャンセル)
        Me.Controls.Add(Me.BTNOK)
        Me.Name = "ダイアログプロパティ_布袋"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "工程線のプロパティ"
        CType(Me.N絶対日数, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.N実働日数, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.N図形ID, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        Me.Gネット.ResumeLayout(False)
        CType(Me.Nバー既定高, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nバー倍率, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gバー.ResumeLayout(False)
        Me.Gバー.PerformLayout()
        CType(Me.Nブロ倍率, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Nブロ既定高, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Gブロ.ResumeLayout(False)
        Me.Gブロ.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BTNOK As System.Windows.Forms.Button
    Friend WithEvents BTNキャンセル As System.Windows.Forms.Button
    Friend WithEvents Ch終了日半日 As System.Windows.Forms.CheckBox
    Friend WithEvents N絶対日数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents N実働日数 As System.Windows.Forms.NumericUpDown
    Friend WithEvents D終了日 As System.Windows.Forms.DateTimePicker
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Ch開始日半日 As System.Windows.Forms.CheckBox
    Friend WithEvents D開始日 As System.Windows.Forms.DateTimePicker
    Friend WithEvents L行ID As System.Windows.Forms.Label
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents N図形ID As System.Windows.Forms.NumericUpDown
    Friend WithEvents Chサブ文字 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch枠線 As System.Windows.Forms.CheckBox
    Friend WithEvents Chメイン文字 As System.Windows.Forms.CheckBox
    Friend WithEvents Ch線色 As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Ch背景色 As System.Windows.Forms.CheckBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents R塗り_透明 As System.Windows.Forms.RadioButton
    Friend WithEvents R塗り_白 As System.Windows.Forms.RadioButton
    Friend WithEvents R塗り_黒 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents R起点円_半円引出 As System.Windows.Forms.RadioButton
    Friend WithEvents R起点円_円 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents R終点円_半円引出 As System.Windows.Forms.RadioButton
    Friend WithEvents R終点円_円 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Rネットたて_垂直 As System.Windows.Forms.RadioButton
    Friend WithEvents Rネットたて_斜め As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox10 As System.Windows.Forms.GroupBox
    Friend WithEvents Gネット As System.Windows.Forms.GroupBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Nバー既定高 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Nバー倍率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Gバー As System.Windows.Forms.GroupBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Nブロ倍率 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Nブロ既定高 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Gブロ As System.Windows.Forms.GroupBox
    Friend WithEvents Ch工程線 As System.Windows.Forms.CheckBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Rバ5角矢 As System.Windows.Forms.RadioButton
    Friend WithEvents Rバ4片面 As System.Windows.Forms.RadioButton
    Friend WithEvents Rバ3面 As System.Windows.Forms.RadioButton
    Friend WithEvents Rバ2角 As System.Windows.Forms.RadioButton
    Friend WithEvents Rバ1矢 As System.Windows.Forms.RadioButton
    Friend WithEvents Rバ6ブロ As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
End Class
