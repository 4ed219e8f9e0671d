Partial Class frmGraph3
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows Form デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph3))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.so12 = New System.Windows.Forms.TextBox
        Me.so11 = New System.Windows.Forms.TextBox
        Me.so10 = New System.Windows.Forms.TextBox
        Me.so9 = New System.Windows.Forms.TextBox
        Me.so8 = New System.Windows.Forms.TextBox
        Me.so7 = New System.Windows.Forms.TextBox
        Me.so6 = New System.Windows.Forms.TextBox
        Me.so5 = New System.Windows.Forms.TextBox
        Me.so4 = New System.Windows.Forms.TextBox
        Me.so3 = New System.Windows.Forms.TextBox
        Me.so2 = New System.Windows.Forms.TextBox
        Me.so1 = New System.Windows.Forms.TextBox
        Me.sv12 = New System.Windows.Forms.TextBox
        Me.sv11 = New System.Windows.Forms.TextBox
        Me.sv10 = New System.Windows.Forms.TextBox
        Me.sv9 = New System.Windows.Forms.TextBox
        Me.sv6 = New System.Windows.Forms.TextBox
        Me.sv8 = New System.Windows.Forms.TextBox
        Me.sv7 = New System.Windows.Forms.TextBox
        Me.sv5 = New System.Windows.Forms.TextBox
        Me.sv4 = New System.Windows.Forms.TextBox
        Me.sv3 = New System.Windows.Forms.TextBox
        Me.sv2 = New System.Windows.Forms.TextBox
        Me.sv1 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.ps10 = New System.Windows.Forms.TextBox
        Me.ps9 = New System.Windows.Forms.TextBox
        Me.ps8 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.ps7 = New System.Windows.Forms.TextBox
        Me.ps6 = New System.Windows.Forms.TextBox
        Me.ps5 = New System.Windows.Forms.TextBox
        Me.ps4 = New System.Windows.Forms.TextBox
        Me.ps3 = New System.Windows.Forms.TextBox
        Me.ps1 = New System.Windows.Forms.TextBox
        Me.ps2 = New System.Windows.Forms.TextBox
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.rbnNen2 = New System.Windows.Forms.RadioButton
        Me.rbnNen1 = New System.Windows.Forms.RadioButton
        Me.pbNenji = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.soa12 = New System.Windows.Forms.TextBox
        Me.soa11 = New System.Windows.Forms.TextBox
        Me.soa10 = New System.Windows.Forms.TextBox
        Me.soa9 = New System.Windows.Forms.TextBox
        Me.soa8 = New System.Windows.Forms.TextBox
        Me.soa7 = New System.Windows.Forms.TextBox
        Me.soa6 = New System.Windows.Forms.TextBox
        Me.soa5 = New System.Windows.Forms.TextBox
        Me.soa4 = New System.Windows.Forms.TextBox
        Me.soa3 = New System.Windows.Forms.TextBox
        Me.soa2 = New System.Windows.Forms.TextBox
        Me.soa1 = New System.Windows.Forms.TextBox
        Me.sva12 = New System.Windows.Forms.TextBox
        Me.sva11 = New System.Windows.Forms.TextBox
        Me.sva10 = New System.Windows.Forms.TextBox
        Me.sva9 = New System.Windows.Forms.TextBox
        Me.sva6 = New System.Windows.Forms.TextBox
        Me.sva8 = New System.Windows.Forms.TextBox
        Me.sva7 = New System.Windows.Forms.TextBox
        Me.sva5 = New System.Windows.Forms.TextBox
        Me.sva4 = New System.Windows.Forms.TextBox
        Me.sva3 = New System.Windows.Forms.TextBox
        Me.sva2 = New System.Windows.Forms.TextBox
        Me.sva1 = New System.Windows.Forms.TextBox
        Me.rt12 = New System.Windows.Forms.TextBox
        Me.rt11 = New System.Windows.Forms.TextBox
        Me.rt10 = New System.Windows.Forms.TextBox
        Me.rt9 = New System.Windows.Forms.TextBox
        Me.rt8 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.rt7 = New System.Windows.Forms.TextBox
        Me.rt6 = New System.Windows.Forms.TextBox
        Me.rt5 = New System.Windows.Forms.TextBox
        Me.rt4 = New System.Windows.Forms.TextBox
        Me.rt3 = New System.Windows.Forms.TextBox
        Me.rt1 = New System.Windows.Forms.TextBox
        Me.rt2 = New System.Windows.Forms.TextBox
        Me.btnTuki2 = New System.Windows.Forms.Button
        Me.btnTuki1 = New System.Windows.Forms.Button
        Me.txtTuki = New System.Windows.Forms.TextBox
        Me.rbnGetuji3 = New System.Windows.Forms.RadioButton
        Me.rbnGetuji2 = New System.Windows.Forms.RadioButton
        Me.rbnGetuji1 = New System.Windows.Forms.RadioButton
        Me.pbGetuji = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pbNenji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.pbGetuji, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(5, 5)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(753, 436)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage1.Controls.Add(Me.so12)
        Me.TabPage1.Controls.Add(Me.so11)
        Me.TabPage1.Controls.Add(Me.so10)
        Me.TabPage1.Controls.Add(Me.so9)
        Me.TabPage1.Controls.Add(Me.so8)
        Me.TabPage1.Controls.Add(Me.so7)
        Me.TabPage1.Controls.Add(Me.so6)
        Me.TabPage1.Controls.Add(Me.so5)
        Me.TabPage1.Controls.Add(Me.so4)
        Me.TabPage1.Controls.Add(Me.so3)
        Me.TabPage1.Controls.Add(Me.so2)
        Me.TabPage1.Controls.Add(Me.so1)
        Me.TabPage1.Controls.Add(Me.sv12)
        Me.TabPage1.Controls.Add(Me.sv11)
        Me.TabPage1.Controls.Add(Me.sv10)
        Me.TabPage1.Controls.Add(Me.sv9)
        Me.TabPage1.Controls.Add(Me.sv6)
        Me.TabPage1.Controls.Add(Me.sv8)
        Me.TabPage1.Controls.Add(Me.sv7)
        Me.TabPage1.Controls.Add(Me.sv5)
        Me.TabPage1.Controls.Add(Me.sv4)
        Me.TabPage1.Controls.Add(Me.sv3)
        Me.TabPage1.Controls.Add(Me.sv2)
        Me.TabPage1.Controls.Add(Me.sv1)
        Me.TabPage1.Controls.Add(Me.TextBox39)
        Me.TabPage1.Controls.Add(Me.TextBox40)
        Me.TabPage1.Controls.Add(Me.ps10)
        Me.TabPage1.Controls.Add(Me.ps9)
        Me.TabPage1.Controls.Add(Me.ps8)
        Me.TabPage1.Controls.Add(Me.TextBox15)
        Me.TabPage1.Controls.Add(Me.ps7)
        Me.TabPage1.Controls.Add(Me.ps6)
        Me.TabPage1.Controls.Add(Me.ps5)
        Me.TabPage1.Controls.Add(Me.ps4)
        Me.TabPage1.Controls.Add(Me.ps3)
        Me.TabPage1.Controls.Add(Me.ps1)
        Me.TabPage1.Controls.Add(Me.ps2)
        Me.TabPage1.Controls.Add(Me.RadioButton1)
        Me.TabPage1.Controls.Add(Me.rbnNen2)
        Me.TabPage1.Controls.Add(Me.rbnNen1)
        Me.TabPage1.Controls.Add(Me.pbNenji)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(745, 411)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "年次"
        '
        'so12
        '
        Me.so12.Location = New System.Drawing.Point(61, 266)
        Me.so12.Name = "so12"
        Me.so12.Size = New System.Drawing.Size(27, 19)
        Me.so12.TabIndex = 136
        Me.so12.Text = "100"
        Me.so12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so11
        '
        Me.so11.Location = New System.Drawing.Point(61, 248)
        Me.so11.Name = "so11"
        Me.so11.Size = New System.Drawing.Size(27, 19)
        Me.so11.TabIndex = 135
        Me.so11.Text = "100"
        Me.so11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so10
        '
        Me.so10.Location = New System.Drawing.Point(61, 230)
        Me.so10.Name = "so10"
        Me.so10.Size = New System.Drawing.Size(27, 19)
        Me.so10.TabIndex = 134
        Me.so10.Text = "100"
        Me.so10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so9
        '
        Me.so9.Location = New System.Drawing.Point(61, 212)
        Me.so9.Name = "so9"
        Me.so9.Size = New System.Drawing.Size(27, 19)
        Me.so9.TabIndex = 133
        Me.so9.Text = "100"
        Me.so9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so8
        '
        Me.so8.Location = New System.Drawing.Point(61, 194)
        Me.so8.Name = "so8"
        Me.so8.Size = New System.Drawing.Size(27, 19)
        Me.so8.TabIndex = 132
        Me.so8.Text = "100"
        Me.so8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so7
        '
        Me.so7.Location = New System.Drawing.Point(61, 176)
        Me.so7.Name = "so7"
        Me.so7.Size = New System.Drawing.Size(27, 19)
        Me.so7.TabIndex = 131
        Me.so7.Text = "100"
        Me.so7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so6
        '
        Me.so6.Location = New System.Drawing.Point(61, 158)
        Me.so6.Name = "so6"
        Me.so6.Size = New System.Drawing.Size(27, 19)
        Me.so6.TabIndex = 130
        Me.so6.Text = "100"
        Me.so6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so5
        '
        Me.so5.Location = New System.Drawing.Point(61, 140)
        Me.so5.Name = "so5"
        Me.so5.Size = New System.Drawing.Size(27, 19)
        Me.so5.TabIndex = 129
        Me.so5.Text = "100"
        Me.so5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so4
        '
        Me.so4.Location = New System.Drawing.Point(61, 123)
        Me.so4.Name = "so4"
        Me.so4.Size = New System.Drawing.Size(27, 19)
        Me.so4.TabIndex = 128
        Me.so4.Text = "100"
        Me.so4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so3
        '
        Me.so3.Location = New System.Drawing.Point(61, 105)
        Me.so3.Name = "so3"
        Me.so3.Size = New System.Drawing.Size(27, 19)
        Me.so3.TabIndex = 127
        Me.so3.Text = "100"
        Me.so3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so2
        '
        Me.so2.Location = New System.Drawing.Point(61, 87)
        Me.so2.Name = "so2"
        Me.so2.Size = New System.Drawing.Size(27, 19)
        Me.so2.TabIndex = 126
        Me.so2.Text = "100"
        Me.so2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'so1
        '
        Me.so1.Location = New System.Drawing.Point(61, 69)
        Me.so1.Name = "so1"
        Me.so1.Size = New System.Drawing.Size(27, 19)
        Me.so1.TabIndex = 125
        Me.so1.Text = "100"
        Me.so1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv12
        '
        Me.sv12.Location = New System.Drawing.Point(35, 266)
        Me.sv12.Name = "sv12"
        Me.sv12.Size = New System.Drawing.Size(35, 19)
        Me.sv12.TabIndex = 124
        Me.sv12.Text = "100"
        Me.sv12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv11
        '
        Me.sv11.Location = New System.Drawing.Point(35, 248)
        Me.sv11.Name = "sv11"
        Me.sv11.Size = New System.Drawing.Size(35, 19)
        Me.sv11.TabIndex = 123
        Me.sv11.Text = "100"
        Me.sv11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv10
        '
        Me.sv10.Location = New System.Drawing.Point(35, 230)
        Me.sv10.Name = "sv10"
        Me.sv10.Size = New System.Drawing.Size(35, 19)
        Me.sv10.TabIndex = 122
        Me.sv10.Text = "100"
        Me.sv10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv9
        '
        Me.sv9.Location = New System.Drawing.Point(35, 212)
        Me.sv9.Name = "sv9"
        Me.sv9.Size = New System.Drawing.Size(35, 19)
        Me.sv9.TabIndex = 121
        Me.sv9.Text = "100"
        Me.sv9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv6
        '
        Me.sv6.Location = New System.Drawing.Point(35, 158)
        Me.sv6.Name = "sv6"
        Me.sv6.Size = New System.Drawing.Size(35, 19)
        Me.sv6.TabIndex = 120
        Me.sv6.Text = "100"
        Me.sv6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv8
        '
        Me.sv8.Location = New System.Drawing.Point(35, 194)
        Me.sv8.Name = "sv8"
        Me.sv8.Size = New System.Drawing.Size(35, 19)
        Me.sv8.TabIndex = 119
        Me.sv8.Text = "100"
        Me.sv8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv7
        '
        Me.sv7.Location = New System.Drawing.Point(35, 176)
        Me.sv7.Name = "sv7"
        Me.sv7.Size = New System.Drawing.Size(35, 19)
        Me.sv7.TabIndex = 118
        Me.sv7.Text = "100"
        Me.sv7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv5
        '
        Me.sv5.Location = New System.Drawing.Point(35, 140)
        Me.sv5.Name = "sv5"
        Me.sv5.Size = New System.Drawing.Size(35, 19)
        Me.sv5.TabIndex = 117
        Me.sv5.Text = "100"
        Me.sv5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv4
        '
        Me.sv4.Location = New System.Drawing.Point(35, 123)
        Me.sv4.Name = "sv4"
        Me.sv4.Size = New System.Drawing.Size(35, 19)
        Me.sv4.TabIndex = 116
        Me.sv4.Text = "100"
        Me.sv4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv3
        '
        Me.sv3.Location = New System.Drawing.Point(35, 105)
        Me.sv3.Name = "sv3"
        Me.sv3.Size = New System.Drawing.Size(35, 19)
        Me.sv3.TabIndex = 115
        Me.sv3.Text = "100"
        Me.sv3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv2
        '
        Me.sv2.Location = New System.Drawing.Point(35, 87)
        Me.sv2.Name = "sv2"
        Me.sv2.Size = New System.Drawing.Size(35, 19)
        Me.sv2.TabIndex = 114
        Me.sv2.Text = "100"
        Me.sv2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sv1
        '
        Me.sv1.Location = New System.Drawing.Point(35, 69)
        Me.sv1.Name = "sv1"
        Me.sv1.Size = New System.Drawing.Size(35, 19)
        Me.sv1.TabIndex = 113
        Me.sv1.Text = "100"
        Me.sv1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(676, 380)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(55, 19)
        Me.TextBox39.TabIndex = 110
        Me.TextBox39.TabStop = False
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(622, 380)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(55, 19)
        Me.TextBox40.TabIndex = 109
        Me.TextBox40.TabStop = False
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps10
        '
        Me.ps10.Location = New System.Drawing.Point(568, 380)
        Me.ps10.Name = "ps10"
        Me.ps10.Size = New System.Drawing.Size(55, 19)
        Me.ps10.TabIndex = 95
        Me.ps10.TabStop = False
        Me.ps10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps9
        '
        Me.ps9.Location = New System.Drawing.Point(514, 380)
        Me.ps9.Name = "ps9"
        Me.ps9.Size = New System.Drawing.Size(55, 19)
        Me.ps9.TabIndex = 94
        Me.ps9.TabStop = False
        Me.ps9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps8
        '
        Me.ps8.Location = New System.Drawing.Point(460, 380)
        Me.ps8.Name = "ps8"
        Me.ps8.Size = New System.Drawing.Size(55, 19)
        Me.ps8.TabIndex = 93
        Me.ps8.TabStop = False
        Me.ps8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(16, 380)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(67, 19)
        Me.TextBox15.TabIndex = 91
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "ラウンド数"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps7
        '
        Me.ps7.Location = New System.Drawing.Point(406, 380)
        Me.ps7.Name = "ps7"
        Me.ps7.Size = New System.Drawing.Size(55, 19)
        Me.ps7.TabIndex = 80
        Me.ps7.TabStop = False
        Me.ps7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps6
        '
        Me.ps6.Location = New System.Drawing.Point(352, 380)
        Me.ps6.Name = "ps6"
        Me.ps6.Size = New System.Drawing.Size(55, 19)
        Me.ps6.TabIndex = 79
        Me.ps6.TabStop = False
        Me.ps6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps5
        '
        Me.ps5.Location = New System.Drawing.Point(298, 380)
        Me.ps5.Name = "ps5"
        Me.ps5.Size = New System.Drawing.Size(55, 19)
        Me.ps5.TabIndex = 78
        Me.ps5.TabStop = False
        Me.ps5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps4
        '
        Me.ps4.Location = New System.Drawing.Point(244, 380)
        Me.ps4.Name = "ps4"
        Me.ps4.Size = New System.Drawing.Size(55, 19)
        Me.ps4.TabIndex = 77
        Me.ps4.TabStop = False
        Me.ps4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps3
        '
        Me.ps3.Location = New System.Drawing.Point(190, 380)
        Me.ps3.Name = "ps3"
        Me.ps3.Size = New System.Drawing.Size(55, 19)
        Me.ps3.TabIndex = 76
        Me.ps3.TabStop = False
        Me.ps3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps1
        '
        Me.ps1.Location = New System.Drawing.Point(82, 380)
        Me.ps1.Name = "ps1"
        Me.ps1.Size = New System.Drawing.Size(55, 19)
        Me.ps1.TabIndex = 75
        Me.ps1.TabStop = False
        Me.ps1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps2
        '
        Me.ps2.Location = New System.Drawing.Point(136, 380)
        Me.ps2.Name = "ps2"
        Me.ps2.Size = New System.Drawing.Size(55, 19)
        Me.ps2.TabIndex = 74
        Me.ps2.TabStop = False
        Me.ps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton1
        '
        Me.RadioButton1.Appearance = System.Windows.Forms.Appearance.Button
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Location = New System.Drawing.Point(153, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(45, 22)
        Me.RadioButton1.TabIndex = 4
        Me.RadioButton1.Text = "オン率"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'rbnNen2
        '
        Me.rbnNen2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbnNen2.AutoSize = True
        Me.rbnNen2.Location = New System.Drawing.Point(96, 20)
        Me.rbnNen2.Name = "rbnNen2"
        Me.rbnNen2.Size = New System.Drawing.Size(56, 22)
        Me.rbnNen2.TabIndex = 3
        Me.rbnNen2.Text = "セーブ率"
        Me.rbnNen2.UseVisualStyleBackColor = True
        '
        'rbnNen1
        '
        Me.rbnNen1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbnNen1.AutoSize = True
        Me.rbnNen1.Checked = True
        Me.rbnNen1.Location = New System.Drawing.Point(23, 20)
        Me.rbnNen1.Name = "rbnNen1"
        Me.rbnNen1.Size = New System.Drawing.Size(72, 22)
        Me.rbnNen1.TabIndex = 2
        Me.rbnNen1.TabStop = True
        Me.rbnNen1.Text = "スコア/パット"
        Me.rbnNen1.UseVisualStyleBackColor = True
        '
        'pbNenji
        '
        Me.pbNenji.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbNenji.Location = New System.Drawing.Point(15, 47)
        Me.pbNenji.Name = "pbNenji"
        Me.pbNenji.Size = New System.Drawing.Size(716, 329)
        Me.pbNenji.TabIndex = 1
        Me.pbNenji.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage2.Controls.Add(Me.soa12)
        Me.TabPage2.Controls.Add(Me.soa11)
        Me.TabPage2.Controls.Add(Me.soa10)
        Me.TabPage2.Controls.Add(Me.soa9)
        Me.TabPage2.Controls.Add(Me.soa8)
        Me.TabPage2.Controls.Add(Me.soa7)
        Me.TabPage2.Controls.Add(Me.soa6)
        Me.TabPage2.Controls.Add(Me.soa5)
        Me.TabPage2.Controls.Add(Me.soa4)
        Me.TabPage2.Controls.Add(Me.soa3)
        Me.TabPage2.Controls.Add(Me.soa2)
        Me.TabPage2.Controls.Add(Me.soa1)
        Me.TabPage2.Controls.Add(Me.sva12)
        Me.TabPage2.Controls.Add(Me.sva11)
        Me.TabPage2.Controls.Add(Me.sva10)
        Me.TabPage2.Controls.Add(Me.sva9)
        Me.TabPage2.Controls.Add(Me.sva6)
        Me.TabPage2.Controls.Add(Me.sva8)
        Me.TabPage2.Controls.Add(Me.sva7)
        Me.TabPage2.Controls.Add(Me.sva5)
        Me.TabPage2.Controls.Add(Me.sva4)
        Me.TabPage2.Controls.Add(Me.sva3)
        Me.TabPage2.Controls.Add(Me.sva2)
        Me.TabPage2.Controls.Add(Me.sva1)
        Me.TabPage2.Controls.Add(Me.rt12)
        Me.TabPage2.Controls.Add(Me.rt11)
        Me.TabPage2.Controls.Add(Me.rt10)
        Me.TabPage2.Controls.Add(Me.rt9)
        Me.TabPage2.Controls.Add(Me.rt8)
        Me.TabPage2.Controls.Add(Me.TextBox19)
        Me.TabPage2.Controls.Add(Me.rt7)
        Me.TabPage2.Controls.Add(Me.rt6)
        Me.TabPage2.Controls.Add(Me.rt5)
        Me.TabPage2.Controls.Add(Me.rt4)
        Me.TabPage2.Controls.Add(Me.rt3)
        Me.TabPage2.Controls.Add(Me.rt1)
        Me.TabPage2.Controls.Add(Me.rt2)
        Me.TabPage2.Controls.Add(Me.btnTuki2)
        Me.TabPage2.Controls.Add(Me.btnTuki1)
        Me.TabPage2.Controls.Add(Me.txtTuki)
        Me.TabPage2.Controls.Add(Me.rbnGetuji3)
        Me.TabPage2.Controls.Add(Me.rbnGetuji2)
        Me.TabPage2.Controls.Add(Me.rbnGetuji1)
        Me.TabPage2.Controls.Add(Me.pbGetuji)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(745, 410)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "月次"
        '
        'soa12
        '
        Me.soa12.Location = New System.Drawing.Point(372, 311)
        Me.soa12.Name = "soa12"
        Me.soa12.Size = New System.Drawing.Size(27, 19)
        Me.soa12.TabIndex = 160
        Me.soa12.Text = "100"
        Me.soa12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa11
        '
        Me.soa11.Location = New System.Drawing.Point(372, 293)
        Me.soa11.Name = "soa11"
        Me.soa11.Size = New System.Drawing.Size(27, 19)
        Me.soa11.TabIndex = 159
        Me.soa11.Text = "100"
        Me.soa11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa10
        '
        Me.soa10.Location = New System.Drawing.Point(372, 275)
        Me.soa10.Name = "soa10"
        Me.soa10.Size = New System.Drawing.Size(27, 19)
        Me.soa10.TabIndex = 158
        Me.soa10.Text = "100"
        Me.soa10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa9
        '
        Me.soa9.Location = New System.Drawing.Point(372, 257)
        Me.soa9.Name = "soa9"
        Me.soa9.Size = New System.Drawing.Size(27, 19)
        Me.soa9.TabIndex = 157
        Me.soa9.Text = "100"
        Me.soa9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa8
        '
        Me.soa8.Location = New System.Drawing.Point(372, 239)
        Me.soa8.Name = "soa8"
        Me.soa8.Size = New System.Drawing.Size(27, 19)
        Me.soa8.TabIndex = 156
        Me.soa8.Text = "100"
        Me.soa8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa7
        '
        Me.soa7.Location = New System.Drawing.Point(372, 221)
        Me.soa7.Name = "soa7"
        Me.soa7.Size = New System.Drawing.Size(27, 19)
        Me.soa7.TabIndex = 155
        Me.soa7.Text = "100"
        Me.soa7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa6
        '
        Me.soa6.Location = New System.Drawing.Point(372, 203)
        Me.soa6.Name = "soa6"
        Me.soa6.Size = New System.Drawing.Size(27, 19)
        Me.soa6.TabIndex = 154
        Me.soa6.Text = "100"
        Me.soa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa5
        '
        Me.soa5.Location = New System.Drawing.Point(372, 185)
        Me.soa5.Name = "soa5"
        Me.soa5.Size = New System.Drawing.Size(27, 19)
        Me.soa5.TabIndex = 153
        Me.soa5.Text = "100"
        Me.soa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa4
        '
        Me.soa4.Location = New System.Drawing.Point(372, 168)
        Me.soa4.Name = "soa4"
        Me.soa4.Size = New System.Drawing.Size(27, 19)
        Me.soa4.TabIndex = 152
        Me.soa4.Text = "100"
        Me.soa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa3
        '
        Me.soa3.Location = New System.Drawing.Point(372, 150)
        Me.soa3.Name = "soa3"
        Me.soa3.Size = New System.Drawing.Size(27, 19)
        Me.soa3.TabIndex = 151
        Me.soa3.Text = "100"
        Me.soa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa2
        '
        Me.soa2.Location = New System.Drawing.Point(372, 132)
        Me.soa2.Name = "soa2"
        Me.soa2.Size = New System.Drawing.Size(27, 19)
        Me.soa2.TabIndex = 150
        Me.soa2.Text = "100"
        Me.soa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'soa1
        '
        Me.soa1.Location = New System.Drawing.Point(372, 114)
        Me.soa1.Name = "soa1"
        Me.soa1.Size = New System.Drawing.Size(27, 19)
        Me.soa1.TabIndex = 149
        Me.soa1.Text = "100"
        Me.soa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva12
        '
        Me.sva12.Location = New System.Drawing.Point(346, 311)
        Me.sva12.Name = "sva12"
        Me.sva12.Size = New System.Drawing.Size(35, 19)
        Me.sva12.TabIndex = 148
        Me.sva12.Text = "100"
        Me.sva12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva11
        '
        Me.sva11.Location = New System.Drawing.Point(346, 293)
        Me.sva11.Name = "sva11"
        Me.sva11.Size = New System.Drawing.Size(35, 19)
        Me.sva11.TabIndex = 147
        Me.sva11.Text = "100"
        Me.sva11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva10
        '
        Me.sva10.Location = New System.Drawing.Point(346, 275)
        Me.sva10.Name = "sva10"
        Me.sva10.Size = New System.Drawing.Size(35, 19)
        Me.sva10.TabIndex = 146
        Me.sva10.Text = "100"
        Me.sva10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva9
        '
        Me.sva9.Location = New System.Drawing.Point(346, 257)
        Me.sva9.Name = "sva9"
        Me.sva9.Size = New System.Drawing.Size(35, 19)
        Me.sva9.TabIndex = 145
        Me.sva9.Text = "100"
        Me.sva9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva6
        '
        Me.sva6.Location = New System.Drawing.Point(346, 203)
        Me.sva6.Name = "sva6"
        Me.sva6.Size = New System.Drawing.Size(35, 19)
        Me.sva6.TabIndex = 144
        Me.sva6.Text = "100"
        Me.sva6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva8
        '
        Me.sva8.Location = New System.Drawing.Point(346, 239)
        Me.sva8.Name = "sva8"
        Me.sva8.Size = New System.Drawing.Size(35, 19)
        Me.sva8.TabIndex = 143
        Me.sva8.Text = "100"
        Me.sva8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva7
        '
        Me.sva7.Location = New System.Drawing.Point(346, 221)
        Me.sva7.Name = "sva7"
        Me.sva7.Size = New System.Drawing.Size(35, 19)
        Me.sva7.TabIndex = 142
        Me.sva7.Text = "100"
        Me.sva7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva5
        '
        Me.sva5.Location = New System.Drawing.Point(346, 185)
        Me.sva5.Name = "sva5"
        Me.sva5.Size = New System.Drawing.Size(35, 19)
        Me.sva5.TabIndex = 141
        Me.sva5.Text = "100"
        Me.sva5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva4
        '
        Me.sva4.Location = New System.Drawing.Point(346, 168)
        Me.sva4.Name = "sva4"
        Me.sva4.Size = New System.Drawing.Size(35, 19)
        Me.sva4.TabIndex = 140
        Me.sva4.Text = "100"
        Me.sva4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva3
        '
        Me.sva3.Location = New System.Drawing.Point(346, 150)
        Me.sva3.Name = "sva3"
        Me.sva3.Size = New System.Drawing.Size(35, 19)
        Me.sva3.TabIndex = 139
        Me.sva3.Text = "100"
        Me.sva3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva2
        '
        Me.sva2.Location = New System.Drawing.Point(346, 132)
        Me.sva2.Name = "sva2"
        Me.sva2.Size = New System.Drawing.Size(35, 19)
        Me.sva2.TabIndex = 138
        Me.sva2.Text = "100"
        Me.sva2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sva1
        '
        Me.sva1.Location = New System.Drawing.Point(346, 114)
        Me.sva1.Name = "sva1"
        Me.sva1.Size = New System.Drawing.Size(35, 19)
        Me.sva1.TabIndex = 137
        Me.sva1.Text = "100"
        Me.sva1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt12
        '
        Me.rt12.Location = New System.Drawing.Point(676, 380)
        Me.rt12.Name = "rt12"
        Me.rt12.Size = New System.Drawing.Size(55, 19)
        Me.rt12.TabIndex = 110
        Me.rt12.TabStop = False
        Me.rt12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt11
        '
        Me.rt11.Location = New System.Drawing.Point(622, 380)
        Me.rt11.Name = "rt11"
        Me.rt11.Size = New System.Drawing.Size(55, 19)
        Me.rt11.TabIndex = 109
        Me.rt11.TabStop = False
        Me.rt11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt10
        '
        Me.rt10.Location = New System.Drawing.Point(568, 380)
        Me.rt10.Name = "rt10"
        Me.rt10.Size = New System.Drawing.Size(55, 19)
        Me.rt10.TabIndex = 95
        Me.rt10.TabStop = False
        Me.rt10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt9
        '
        Me.rt9.Location = New System.Drawing.Point(514, 380)
        Me.rt9.Name = "rt9"
        Me.rt9.Size = New System.Drawing.Size(55, 19)
        Me.rt9.TabIndex = 94
        Me.rt9.TabStop = False
        Me.rt9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt8
        '
        Me.rt8.Location = New System.Drawing.Point(460, 380)
        Me.rt8.Name = "rt8"
        Me.rt8.Size = New System.Drawing.Size(55, 19)
        Me.rt8.TabIndex = 93
        Me.rt8.TabStop = False
        Me.rt8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(16, 380)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(67, 19)
        Me.TextBox19.TabIndex = 91
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "ラウンド数"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt7
        '
        Me.rt7.Location = New System.Drawing.Point(406, 380)
        Me.rt7.Name = "rt7"
        Me.rt7.Size = New System.Drawing.Size(55, 19)
        Me.rt7.TabIndex = 80
        Me.rt7.TabStop = False
        Me.rt7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt6
        '
        Me.rt6.Location = New System.Drawing.Point(352, 380)
        Me.rt6.Name = "rt6"
        Me.rt6.Size = New System.Drawing.Size(55, 19)
        Me.rt6.TabIndex = 79
        Me.rt6.TabStop = False
        Me.rt6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt5
        '
        Me.rt5.Location = New System.Drawing.Point(298, 380)
        Me.rt5.Name = "rt5"
        Me.rt5.Size = New System.Drawing.Size(55, 19)
        Me.rt5.TabIndex = 78
        Me.rt5.TabStop = False
        Me.rt5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt4
        '
        Me.rt4.Location = New System.Drawing.Point(244, 380)
        Me.rt4.Name = "rt4"
        Me.rt4.Size = New System.Drawing.Size(55, 19)
        Me.rt4.TabIndex = 77
        Me.rt4.TabStop = False
        Me.rt4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt3
        '
        Me.rt3.Location = New System.Drawing.Point(190, 380)
        Me.rt3.Name = "rt3"
        Me.rt3.Size = New System.Drawing.Size(55, 19)
        Me.rt3.TabIndex = 76
        Me.rt3.TabStop = False
        Me.rt3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt1
        '
        Me.rt1.Location = New System.Drawing.Point(82, 380)
        Me.rt1.Name = "rt1"
        Me.rt1.Size = New System.Drawing.Size(55, 19)
        Me.rt1.TabIndex = 75
        Me.rt1.TabStop = False
        Me.rt1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rt2
        '
        Me.rt2.Location = New System.Drawing.Point(136, 380)
        Me.rt2.Name = "rt2"
        Me.rt2.Size = New System.Drawing.Size(55, 19)
        Me.rt2.TabIndex = 74
        Me.rt2.TabStop = False
        Me.rt2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnTuki2
        '
        Me.btnTuki2.Location = New System.Drawing.Point(299, 21)
        Me.btnTuki2.Name = "btnTuki2"
        Me.btnTuki2.Size = New System.Drawing.Size(20, 19)
        Me.btnTuki2.TabIndex = 10
        Me.btnTuki2.Text = ">"
        Me.btnTuki2.UseVisualStyleBackColor = True
        '
        'btnTuki1
        '
        Me.btnTuki1.Location = New System.Drawing.Point(206, 21)
        Me.btnTuki1.Name = "btnTuki1"
        Me.btnTuki1.Size = New System.Drawing.Size(20, 19)
        Me.btnTuki1.TabIndex = 9
        Me.btnTuki1.Text = "<"
        Me.btnTuki1.UseVisualStyleBackColor = True
        '
        'txtTuki
        '
        Me.txtTuki.Location = New System.Drawing.Point(230, 21)
        Me.txtTuki.Name = "txtTuki"
        Me.txtTuki.Size = New System.Drawing.Size(65, 19)
        Me.txtTuki.TabIndex = 8
        Me.txtTuki.TabStop = False
        Me.txtTuki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbnGetuji3
        '
        Me.rbnGetuji3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbnGetuji3.AutoSize = True
        Me.rbnGetuji3.Location = New System.Drawing.Point(153, 20)
        Me.rbnGetuji3.Name = "rbnGetuji3"
        Me.rbnGetuji3.Size = New System.Drawing.Size(45, 22)
        Me.rbnGetuji3.TabIndex = 7
        Me.rbnGetuji3.Text = "オン率"
        Me.rbnGetuji3.UseVisualStyleBackColor = True
        '
        'rbnGetuji2
        '
        Me.rbnGetuji2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbnGetuji2.AutoSize = True
        Me.rbnGetuji2.Location = New System.Drawing.Point(96, 20)
        Me.rbnGetuji2.Name = "rbnGetuji2"
        Me.rbnGetuji2.Size = New System.Drawing.Size(56, 22)
        Me.rbnGetuji2.TabIndex = 6
        Me.rbnGetuji2.Text = "セーブ率"
        Me.rbnGetuji2.UseVisualStyleBackColor = True
        '
        'rbnGetuji1
        '
        Me.rbnGetuji1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbnGetuji1.AutoSize = True
        Me.rbnGetuji1.Checked = True
        Me.rbnGetuji1.Location = New System.Drawing.Point(23, 20)
        Me.rbnGetuji1.Name = "rbnGetuji1"
        Me.rbnGetuji1.Size = New System.Drawing.Size(72, 22)
        Me.rbnGetuji1.TabIndex = 5
        Me.rbnGetuji1.TabStop = True
        Me.rbnGetuji1.Text = "スコア/パット"
        Me.rbnGetuji1.UseVisualStyleBackColor = True
        '
        'pbGetuji
        '
        Me.pbGetuji.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGetuji.Location = New System.Drawing.Point(15, 47)
        Me.pbGetuji.Name = "pbGetuji"
        Me.pbGetuji.Size = New System.Drawing.Size(715, 329)
        Me.pbGetuji.TabIndex = 2
        Me.pbGetuji.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(679, 448)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 24)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmGraph3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(766, 480)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraph3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGraph3"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.pbNenji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pbGetuji, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
