Partial Public Class frmGraph2
	Inherits System.Windows.Forms.Form
	
#Region "Windows フォーム デザイナで生成されたコード "
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart2()
		'
		'txtSs11
		'
		Me.txtSs11.TabStop = False
		Me.txtSs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox50
		'
		Me.TextBox50.Location = New System.Drawing.Point(401, 124)
		Me.TextBox50.Name = "TextBox50"
		Me.TextBox50.Size = New System.Drawing.Size(60, 19)
		Me.TextBox50.TabIndex = 91
		Me.TextBox50.TabStop = False
		Me.TextBox50.Text = "121～"
		Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox51
		'
		Me.TextBox51.Location = New System.Drawing.Point(401, 106)
		Me.TextBox51.Name = "TextBox51"
		Me.TextBox51.Size = New System.Drawing.Size(60, 19)
		Me.TextBox51.TabIndex = 90
		Me.TextBox51.TabStop = False
		Me.TextBox51.Text = "111～120"
		Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox52
		'
		Me.TextBox52.Location = New System.Drawing.Point(401, 88)
		Me.TextBox52.Name = "TextBox52"
		Me.TextBox52.Size = New System.Drawing.Size(60, 19)
		Me.TextBox52.TabIndex = 89
		Me.TextBox52.TabStop = False
		Me.TextBox52.Text = "101～110"
		Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox53
		'
		Me.TextBox53.Location = New System.Drawing.Point(401, 71)
		Me.TextBox53.Name = "TextBox53"
		Me.TextBox53.Size = New System.Drawing.Size(60, 19)
		Me.TextBox53.TabIndex = 88
		Me.TextBox53.TabStop = False
		Me.TextBox53.Text = "91～100"
		Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox54
		'
		Me.TextBox54.Location = New System.Drawing.Point(401, 53)
		Me.TextBox54.Name = "TextBox54"
		Me.TextBox54.Size = New System.Drawing.Size(60, 19)
		Me.TextBox54.TabIndex = 87
		Me.TextBox54.TabStop = False
		Me.TextBox54.Text = "81～90"
		Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox55
		'
		Me.TextBox55.Location = New System.Drawing.Point(401, 35)
		Me.TextBox55.Name = "TextBox55"
		Me.TextBox55.Size = New System.Drawing.Size(60, 19)
		Me.TextBox55.TabIndex = 86
		Me.TextBox55.TabStop = False
		Me.TextBox55.Text = "71～80"
		Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox56
		'
		Me.TextBox56.Location = New System.Drawing.Point(401, 17)
		Me.TextBox56.Name = "TextBox56"
		Me.TextBox56.Size = New System.Drawing.Size(60, 19)
		Me.TextBox56.TabIndex = 85
		Me.TextBox56.TabStop = False
		Me.TextBox56.Text = "～70"
		Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH7
		'
		Me.txtH7.Location = New System.Drawing.Point(216, 124)
		Me.txtH7.Name = "txtH7"
		Me.txtH7.Size = New System.Drawing.Size(60, 19)
		Me.txtH7.TabIndex = 77
		Me.txtH7.TabStop = False
		Me.txtH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH6
		'
		Me.txtH6.Location = New System.Drawing.Point(216, 106)
		Me.txtH6.Name = "txtH6"
		Me.txtH6.Size = New System.Drawing.Size(60, 19)
		Me.txtH6.TabIndex = 76
		Me.txtH6.TabStop = False
		Me.txtH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH5
		'
		Me.txtH5.Location = New System.Drawing.Point(216, 88)
		Me.txtH5.Name = "txtH5"
		Me.txtH5.Size = New System.Drawing.Size(60, 19)
		Me.txtH5.TabIndex = 75
		Me.txtH5.TabStop = False
		Me.txtH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH4
		'
		Me.txtH4.Location = New System.Drawing.Point(216, 71)
		Me.txtH4.Name = "txtH4"
		Me.txtH4.Size = New System.Drawing.Size(60, 19)
		Me.txtH4.TabIndex = 74
		Me.txtH4.TabStop = False
		Me.txtH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH3
		'
		Me.txtH3.Location = New System.Drawing.Point(216, 53)
		Me.txtH3.Name = "txtH3"
		Me.txtH3.Size = New System.Drawing.Size(60, 19)
		Me.txtH3.TabIndex = 73
		Me.txtH3.TabStop = False
		Me.txtH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH2
		'
		Me.txtH2.Location = New System.Drawing.Point(216, 35)
		Me.txtH2.Name = "txtH2"
		Me.txtH2.Size = New System.Drawing.Size(60, 19)
		Me.txtH2.TabIndex = 72
		Me.txtH2.TabStop = False
		Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtH1
		'
		Me.txtH1.Location = New System.Drawing.Point(216, 17)
		Me.txtH1.Name = "txtH1"
		Me.txtH1.Size = New System.Drawing.Size(60, 19)
		Me.txtH1.TabIndex = 71
		Me.txtH1.TabStop = False
		Me.txtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs7
		'
		Me.txtSs7.Location = New System.Drawing.Point(157, 124)
		Me.txtSs7.Name = "txtSs7"
		Me.txtSs7.Size = New System.Drawing.Size(60, 19)
		Me.txtSs7.TabIndex = 70
		Me.txtSs7.TabStop = False
		Me.txtSs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs6
		'
		Me.txtSs6.Location = New System.Drawing.Point(157, 106)
		Me.txtSs6.Name = "txtSs6"
		Me.txtSs6.Size = New System.Drawing.Size(60, 19)
		Me.txtSs6.TabIndex = 69
		Me.txtSs6.TabStop = False
		Me.txtSs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs5
		'
		Me.txtSs5.Location = New System.Drawing.Point(157, 88)
		Me.txtSs5.Name = "txtSs5"
		Me.txtSs5.Size = New System.Drawing.Size(60, 19)
		Me.txtSs5.TabIndex = 68
		Me.txtSs5.TabStop = False
		Me.txtSs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs4
		'
		Me.txtSs4.Location = New System.Drawing.Point(157, 71)
		Me.txtSs4.Name = "txtSs4"
		Me.txtSs4.Size = New System.Drawing.Size(60, 19)
		Me.txtSs4.TabIndex = 67
		Me.txtSs4.TabStop = False
		Me.txtSs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs3
		'
		Me.txtSs3.Location = New System.Drawing.Point(157, 53)
		Me.txtSs3.Name = "txtSs3"
		Me.txtSs3.Size = New System.Drawing.Size(60, 19)
		Me.txtSs3.TabIndex = 66
		Me.txtSs3.TabStop = False
		Me.txtSs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs2
		'
		Me.txtSs2.Location = New System.Drawing.Point(157, 35)
		Me.txtSs2.Name = "txtSs2"
		Me.txtSs2.Size = New System.Drawing.Size(60, 19)
		Me.txtSs2.TabIndex = 65
		Me.txtSs2.TabStop = False
		Me.txtSs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtSs1
		'
		Me.txtSs1.Location = New System.Drawing.Point(157, 17)
		Me.txtSs1.Name = "txtSs1"
		Me.txtSs1.Size = New System.Drawing.Size(60, 19)
		Me.txtSs1.TabIndex = 64
		Me.txtSs1.TabStop = False
		Me.txtSs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox8
		'
		Me.TextBox8.Location = New System.Drawing.Point(88, 124)
		Me.TextBox8.Name = "TextBox8"
		Me.TextBox8.Size = New System.Drawing.Size(70, 19)
		Me.TextBox8.TabIndex = 63
		Me.TextBox8.TabStop = False
		Me.TextBox8.Text = "T.B.OVER"
		'
		'TextBox9
		'
		Me.TextBox9.Location = New System.Drawing.Point(88, 106)
		Me.TextBox9.Name = "TextBox9"
		Me.TextBox9.Size = New System.Drawing.Size(70, 19)
		Me.TextBox9.TabIndex = 62
		Me.TextBox9.TabStop = False
		Me.TextBox9.Text = "T.BOGEY"
		'
		'TextBox10
		'
		Me.TextBox10.Location = New System.Drawing.Point(88, 88)
		Me.TextBox10.Name = "TextBox10"
		Me.TextBox10.Size = New System.Drawing.Size(70, 19)
		Me.TextBox10.TabIndex = 61
		Me.TextBox10.TabStop = False
		Me.TextBox10.Text = "D.BOGEY"
		'
		'TextBox11
		'
		Me.TextBox11.Location = New System.Drawing.Point(88, 71)
		Me.TextBox11.Name = "TextBox11"
		Me.TextBox11.Size = New System.Drawing.Size(70, 19)
		Me.TextBox11.TabIndex = 60
		Me.TextBox11.TabStop = False
		Me.TextBox11.Text = "BOGEY"
		'
		'TextBox12
		'
		Me.TextBox12.Location = New System.Drawing.Point(88, 53)
		Me.TextBox12.Name = "TextBox12"
		Me.TextBox12.Size = New System.Drawing.Size(70, 19)
		Me.TextBox12.TabIndex = 59
		Me.TextBox12.TabStop = False
		Me.TextBox12.Text = "PAR"
		'
		'TextBox13
		'
		Me.TextBox13.Location = New System.Drawing.Point(88, 35)
		Me.TextBox13.Name = "TextBox13"
		Me.TextBox13.Size = New System.Drawing.Size(70, 19)
		Me.TextBox13.TabIndex = 58
		Me.TextBox13.TabStop = False
		Me.TextBox13.Text = "BARDER"
		'
		'TextBox14
		'
		Me.TextBox14.Location = New System.Drawing.Point(88, 17)
		Me.TextBox14.Name = "TextBox14"
		Me.TextBox14.Size = New System.Drawing.Size(70, 19)
		Me.TextBox14.TabIndex = 57
		Me.TextBox14.TabStop = False
		Me.TextBox14.Text = "EGL.UNDER"
		'
		'pbCsScosho1
		'
		Me.pbCsScosho1.Location = New System.Drawing.Point(94, 146)
		Me.pbCsScosho1.Name = "pbCsScosho1"
		Me.pbCsScosho1.Size = New System.Drawing.Size(250, 155)
		Me.pbCsScosho1.TabIndex = 0
		Me.pbCsScosho1.TabStop = False
		'
		'TabPage3
		'
		Me.TabPage3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
		Me.TabPage3.Controls.Add(Me.pbCsSave2)
		Me.TabPage3.Controls.Add(Me.TextBox38)
		Me.TabPage3.Controls.Add(Me.TextBox39)
		Me.TabPage3.Controls.Add(Me.TextBox42)
		Me.TabPage3.Controls.Add(Me.TextBox46)
		Me.TabPage3.Controls.Add(Me.txtHole4_1)
		Me.TabPage3.Controls.Add(Me.txtHole3_1)
		Me.TabPage3.Controls.Add(Me.txtHole2_1)
		Me.TabPage3.Controls.Add(Me.txtHole1_1)
		Me.TabPage3.Controls.Add(Me.txtBs13)
		Me.TabPage3.Controls.Add(Me.txtPs13)
		Me.TabPage3.Controls.Add(Me.txtHole13)
		Me.TabPage3.Controls.Add(Me.TextBox72)
		Me.TabPage3.Controls.Add(Me.txtBs12)
		Me.TabPage3.Controls.Add(Me.txtPs12)
		Me.TabPage3.Controls.Add(Me.txtHole12)
		Me.TabPage3.Controls.Add(Me.TextBox76)
		Me.TabPage3.Controls.Add(Me.txtBs11)
		Me.TabPage3.Controls.Add(Me.txtPs11)
		Me.TabPage3.Controls.Add(Me.txtHole11)
		Me.TabPage3.Controls.Add(Me.TextBox80)
		Me.TabPage3.Controls.Add(Me.txtBs10)
		Me.TabPage3.Controls.Add(Me.txtPs10)
		Me.TabPage3.Controls.Add(Me.txtHole10)
		Me.TabPage3.Controls.Add(Me.TextBox84)
		Me.TabPage3.Controls.Add(Me.txtBs9)
		Me.TabPage3.Controls.Add(Me.txtPs9)
		Me.TabPage3.Controls.Add(Me.txtHole9)
		Me.TabPage3.Controls.Add(Me.TextBox88)
		Me.TabPage3.Controls.Add(Me.txtBs8)
		Me.TabPage3.Controls.Add(Me.txtPs8)
		Me.TabPage3.Controls.Add(Me.txtHole8)
		Me.TabPage3.Controls.Add(Me.TextBox92)
		Me.TabPage3.Controls.Add(Me.txtBs7)
		Me.TabPage3.Controls.Add(Me.txtPs7)
		Me.TabPage3.Controls.Add(Me.txtHole7)
		Me.TabPage3.Controls.Add(Me.TextBox96)
		Me.TabPage3.Controls.Add(Me.txtBs6)
		Me.TabPage3.Controls.Add(Me.txtPs6)
		Me.TabPage3.Controls.Add(Me.txtHole6)
		Me.TabPage3.Controls.Add(Me.TextBox100)
		Me.TabPage3.Controls.Add(Me.txtBs5)
		Me.TabPage3.Controls.Add(Me.txtPs5)
		Me.TabPage3.Controls.Add(Me.txtHole5)
		Me.TabPage3.Controls.Add(Me.TextBox104)
		Me.TabPage3.Controls.Add(Me.txtBs4)
		Me.TabPage3.Controls.Add(Me.txtPs4)
		Me.TabPage3.Controls.Add(Me.txtHole4)
		Me.TabPage3.Controls.Add(Me.txtBs3)
		Me.TabPage3.Controls.Add(Me.txtPs3)
		Me.TabPage3.Controls.Add(Me.txtHole3)
		Me.TabPage3.Controls.Add(Me.txtBs2)
		Me.TabPage3.Controls.Add(Me.txtPs2)
		Me.TabPage3.Controls.Add(Me.txtHole2)
		Me.TabPage3.Controls.Add(Me.txtBs1)
		Me.TabPage3.Controls.Add(Me.txtPs1)
		Me.TabPage3.Controls.Add(Me.txtHole1)
		Me.TabPage3.Controls.Add(Me.pbCsSave1)
		Me.TabPage3.Location = New System.Drawing.Point(4, 21)
		Me.TabPage3.Name = "TabPage3"
		Me.TabPage3.Size = New System.Drawing.Size(717, 455)
		Me.TabPage3.TabIndex = 2
		Me.TabPage3.Text = "セーブ率"
		'
		'pbCsSave2
		'
		Me.pbCsSave2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.pbCsSave2.Location = New System.Drawing.Point(9, 173)
		Me.pbCsSave2.Name = "pbCsSave2"
		Me.pbCsSave2.Size = New System.Drawing.Size(699, 201)
		Me.pbCsSave2.TabIndex = 172
		Me.pbCsSave2.TabStop = False
		'
		'TextBox38
		'
		Me.TextBox38.Location = New System.Drawing.Point(5, 430)
		Me.TextBox38.Name = "TextBox38"
		Me.TextBox38.Size = New System.Drawing.Size(46, 19)
		Me.TextBox38.TabIndex = 171
		Me.TextBox38.Text = "ボギー"
		Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox39
		'
		Me.TextBox39.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
		Me.TextBox39.Location = New System.Drawing.Point(5, 412)
		Me.TextBox39.Name = "TextBox39"
		Me.TextBox39.Size = New System.Drawing.Size(46, 19)
		Me.TextBox39.TabIndex = 170
		Me.TextBox39.Text = "ﾊﾟｰ"
		Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox42
		'
		Me.TextBox42.Location = New System.Drawing.Point(5, 394)
		Me.TextBox42.Name = "TextBox42"
		Me.TextBox42.Size = New System.Drawing.Size(46, 19)
		Me.TextBox42.TabIndex = 169
		Me.TextBox42.Text = "回数"
		Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox46
		'
		Me.TextBox46.Location = New System.Drawing.Point(5, 376)
		Me.TextBox46.Name = "TextBox46"
		Me.TextBox46.Size = New System.Drawing.Size(46, 19)
		Me.TextBox46.TabIndex = 168
		Me.TextBox46.Text = "ヤード"
		Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole4_1
		'
		Me.txtHole4_1.Location = New System.Drawing.Point(612, 129)
		Me.txtHole4_1.Name = "txtHole4_1"
		Me.txtHole4_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole4_1.TabIndex = 167
		Me.txtHole4_1.TabStop = False
		Me.txtHole4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole3_1
		'
		Me.txtHole3_1.Location = New System.Drawing.Point(541, 129)
		Me.txtHole3_1.Name = "txtHole3_1"
		Me.txtHole3_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole3_1.TabIndex = 166
		Me.txtHole3_1.TabStop = False
		Me.txtHole3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole2_1
		'
		Me.txtHole2_1.Location = New System.Drawing.Point(470, 129)
		Me.txtHole2_1.Name = "txtHole2_1"
		Me.txtHole2_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole2_1.TabIndex = 165
		Me.txtHole2_1.TabStop = False
		Me.txtHole2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole1_1
		'
		Me.txtHole1_1.Location = New System.Drawing.Point(377, 129)
		Me.txtHole1_1.Name = "txtHole1_1"
		Me.txtHole1_1.Size = New System.Drawing.Size(94, 19)
		Me.txtHole1_1.TabIndex = 164
		Me.txtHole1_1.TabStop = False
		Me.txtHole1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs13
		'
		Me.txtBs13.Location = New System.Drawing.Point(634, 430)
		Me.txtBs13.Name = "txtBs13"
		Me.txtBs13.Size = New System.Drawing.Size(74, 19)
		Me.txtBs13.TabIndex = 163
		Me.txtBs13.TabStop = False
		Me.txtBs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs13
		'
		Me.txtPs13.Location = New System.Drawing.Point(634, 412)
		Me.txtPs13.Name = "txtPs13"
		Me.txtPs13.Size = New System.Drawing.Size(74, 19)
		Me.txtPs13.TabIndex = 162
		Me.txtPs13.TabStop = False
		Me.txtPs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole13
		'
		Me.txtHole13.Location = New System.Drawing.Point(634, 394)
		Me.txtHole13.Name = "txtHole13"
		Me.txtHole13.Size = New System.Drawing.Size(74, 19)
		Me.txtHole13.TabIndex = 161
		Me.txtHole13.TabStop = False
		Me.txtHole13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox72
		'
		Me.TextBox72.Location = New System.Drawing.Point(634, 376)
		Me.TextBox72.Name = "TextBox72"
		Me.TextBox72.Size = New System.Drawing.Size(74, 19)
		Me.TextBox72.TabIndex = 160
		Me.TextBox72.TabStop = False
		Me.TextBox72.Text = "501～"
		Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs12
		'
		Me.txtBs12.Location = New System.Drawing.Point(561, 430)
		Me.txtBs12.Name = "txtBs12"
		Me.txtBs12.Size = New System.Drawing.Size(74, 19)
		Me.txtBs12.TabIndex = 159
		Me.txtBs12.TabStop = False
		Me.txtBs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs12
		'
		Me.txtPs12.Location = New System.Drawing.Point(561, 412)
		Me.txtPs12.Name = "txtPs12"
		Me.txtPs12.Size = New System.Drawing.Size(74, 19)
		Me.txtPs12.TabIndex = 158
		Me.txtPs12.TabStop = False
		Me.txtPs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole12
		'
		Me.txtHole12.Location = New System.Drawing.Point(561, 394)
		Me.txtHole12.Name = "txtHole12"
		Me.txtHole12.Size = New System.Drawing.Size(74, 19)
		Me.txtHole12.TabIndex = 157
		Me.txtHole12.TabStop = False
		Me.txtHole12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox76
		'
		Me.TextBox76.Location = New System.Drawing.Point(561, 376)
		Me.TextBox76.Name = "TextBox76"
		Me.TextBox76.Size = New System.Drawing.Size(74, 19)
		Me.TextBox76.TabIndex = 156
		Me.TextBox76.TabStop = False
		Me.TextBox76.Text = "451～500"
		Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs11
		'
		Me.txtBs11.Location = New System.Drawing.Point(488, 430)
		Me.txtBs11.Name = "txtBs11"
		Me.txtBs11.Size = New System.Drawing.Size(74, 19)
		Me.txtBs11.TabIndex = 155
		Me.txtBs11.TabStop = False
		Me.txtBs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs11
		'
		Me.txtPs11.Location = New System.Drawing.Point(488, 412)
		Me.txtPs11.Name = "txtPs11"
		Me.txtPs11.Size = New System.Drawing.Size(74, 19)
		Me.txtPs11.TabIndex = 154
		Me.txtPs11.TabStop = False
		Me.txtPs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole11
		'
		Me.txtHole11.Location = New System.Drawing.Point(488, 394)
		Me.txtHole11.Name = "txtHole11"
		Me.txtHole11.Size = New System.Drawing.Size(74, 19)
		Me.txtHole11.TabIndex = 153
		Me.txtHole11.TabStop = False
		Me.txtHole11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox80
		'
		Me.TextBox80.Location = New System.Drawing.Point(488, 376)
		Me.TextBox80.Name = "TextBox80"
		Me.TextBox80.Size = New System.Drawing.Size(74, 19)
		Me.TextBox80.TabIndex = 152
		Me.TextBox80.TabStop = False
		Me.TextBox80.Text = "401～450"
		Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs10
		'
		Me.txtBs10.Location = New System.Drawing.Point(415, 430)
		Me.txtBs10.Name = "txtBs10"
		Me.txtBs10.Size = New System.Drawing.Size(74, 19)
		Me.txtBs10.TabIndex = 151
		Me.txtBs10.TabStop = False
		Me.txtBs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs10
		'
		Me.txtPs10.Location = New System.Drawing.Point(415, 412)
		Me.txtPs10.Name = "txtPs10"
		Me.txtPs10.Size = New System.Drawing.Size(74, 19)
		Me.txtPs10.TabIndex = 150
		Me.txtPs10.TabStop = False
		Me.txtPs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole10
		'
		Me.txtHole10.Location = New System.Drawing.Point(415, 394)
		Me.txtHole10.Name = "txtHole10"
		Me.txtHole10.Size = New System.Drawing.Size(74, 19)
		Me.txtHole10.TabIndex = 149
		Me.txtHole10.TabStop = False
		Me.txtHole10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox84
		'
		Me.TextBox84.Location = New System.Drawing.Point(415, 376)
		Me.TextBox84.Name = "TextBox84"
		Me.TextBox84.Size = New System.Drawing.Size(74, 19)
		Me.TextBox84.TabIndex = 148
		Me.TextBox84.TabStop = False
		Me.TextBox84.Text = "351～400"
		Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs9
		'
		Me.txtBs9.Location = New System.Drawing.Point(342, 430)
		Me.txtBs9.Name = "txtBs9"
		Me.txtBs9.Size = New System.Drawing.Size(74, 19)
		Me.txtBs9.TabIndex = 147
		Me.txtBs9.TabStop = False
		Me.txtBs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs9
		'
		Me.txtPs9.Location = New System.Drawing.Point(342, 412)
		Me.txtPs9.Name = "txtPs9"
		Me.txtPs9.Size = New System.Drawing.Size(74, 19)
		Me.txtPs9.TabIndex = 146
		Me.txtPs9.TabStop = False
		Me.txtPs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole9
		'
		Me.txtHole9.Location = New System.Drawing.Point(342, 394)
		Me.txtHole9.Name = "txtHole9"
		Me.txtHole9.Size = New System.Drawing.Size(74, 19)
		Me.txtHole9.TabIndex = 145
		Me.txtHole9.TabStop = False
		Me.txtHole9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox88
		'
		Me.TextBox88.Location = New System.Drawing.Point(342, 376)
		Me.TextBox88.Name = "TextBox88"
		Me.TextBox88.Size = New System.Drawing.Size(74, 19)
		Me.TextBox88.TabIndex = 144
		Me.TextBox88.TabStop = False
		Me.TextBox88.Text = "301～350"
		Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs8
		'
		Me.txtBs8.Location = New System.Drawing.Point(269, 430)
		Me.txtBs8.Name = "txtBs8"
		Me.txtBs8.Size = New System.Drawing.Size(74, 19)
		Me.txtBs8.TabIndex = 143
		Me.txtBs8.TabStop = False
		Me.txtBs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs8
		'
		Me.txtPs8.Location = New System.Drawing.Point(269, 412)
		Me.txtPs8.Name = "txtPs8"
		Me.txtPs8.Size = New System.Drawing.Size(74, 19)
		Me.txtPs8.TabIndex = 142
		Me.txtPs8.TabStop = False
		Me.txtPs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole8
		'
		Me.txtHole8.Location = New System.Drawing.Point(269, 394)
		Me.txtHole8.Name = "txtHole8"
		Me.txtHole8.Size = New System.Drawing.Size(74, 19)
		Me.txtHole8.TabIndex = 141
		Me.txtHole8.TabStop = False
		Me.txtHole8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox92
		'
		Me.TextBox92.Location = New System.Drawing.Point(269, 376)
		Me.TextBox92.Name = "TextBox92"
		Me.TextBox92.Size = New System.Drawing.Size(74, 19)
		Me.TextBox92.TabIndex = 140
		Me.TextBox92.TabStop = False
		Me.TextBox92.Text = "251～300"
		Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs7
		'
		Me.txtBs7.Location = New System.Drawing.Point(196, 430)
		Me.txtBs7.Name = "txtBs7"
		Me.txtBs7.Size = New System.Drawing.Size(74, 19)
		Me.txtBs7.TabIndex = 139
		Me.txtBs7.TabStop = False
		Me.txtBs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs7
		'
		Me.txtPs7.Location = New System.Drawing.Point(196, 412)
		Me.txtPs7.Name = "txtPs7"
		Me.txtPs7.Size = New System.Drawing.Size(74, 19)
		Me.txtPs7.TabIndex = 138
		Me.txtPs7.TabStop = False
		Me.txtPs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole7
		'
		Me.txtHole7.Location = New System.Drawing.Point(196, 394)
		Me.txtHole7.Name = "txtHole7"
		Me.txtHole7.Size = New System.Drawing.Size(74, 19)
		Me.txtHole7.TabIndex = 137
		Me.txtHole7.TabStop = False
		Me.txtHole7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox96
		'
		Me.TextBox96.Location = New System.Drawing.Point(196, 376)
		Me.TextBox96.Name = "TextBox96"
		Me.TextBox96.Size = New System.Drawing.Size(74, 19)
		Me.TextBox96.TabIndex = 136
		Me.TextBox96.TabStop = False
		Me.TextBox96.Text = "201～250"
		Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs6
		'
		Me.txtBs6.Location = New System.Drawing.Point(123, 430)
		Me.txtBs6.Name = "txtBs6"
		Me.txtBs6.Size = New System.Drawing.Size(74, 19)
		Me.txtBs6.TabIndex = 135
		Me.txtBs6.TabStop = False
		Me.txtBs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs6
		'
		Me.txtPs6.Location = New System.Drawing.Point(123, 412)
		Me.txtPs6.Name = "txtPs6"
		Me.txtPs6.Size = New System.Drawing.Size(74, 19)
		Me.txtPs6.TabIndex = 134
		Me.txtPs6.TabStop = False
		Me.txtPs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole6
		'
		Me.txtHole6.Location = New System.Drawing.Point(123, 394)
		Me.txtHole6.Name = "txtHole6"
		Me.txtHole6.Size = New System.Drawing.Size(74, 19)
		Me.txtHole6.TabIndex = 133
		Me.txtHole6.TabStop = False
		Me.txtHole6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox100
		'
		Me.TextBox100.Location = New System.Drawing.Point(123, 376)
		Me.TextBox100.Name = "TextBox100"
		Me.TextBox100.Size = New System.Drawing.Size(74, 19)
		Me.TextBox100.TabIndex = 132
		Me.TextBox100.TabStop = False
		Me.TextBox100.Text = "151～200"
		Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs5
		'
		Me.txtBs5.Location = New System.Drawing.Point(50, 430)
		Me.txtBs5.Name = "txtBs5"
		Me.txtBs5.Size = New System.Drawing.Size(74, 19)
		Me.txtBs5.TabIndex = 131
		Me.txtBs5.TabStop = False
		Me.txtBs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs5
		'
		Me.txtPs5.Location = New System.Drawing.Point(50, 412)
		Me.txtPs5.Name = "txtPs5"
		Me.txtPs5.Size = New System.Drawing.Size(74, 19)
		Me.txtPs5.TabIndex = 130
		Me.txtPs5.TabStop = False
		Me.txtPs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole5
		'
		Me.txtHole5.Location = New System.Drawing.Point(50, 394)
		Me.txtHole5.Name = "txtHole5"
		Me.txtHole5.Size = New System.Drawing.Size(74, 19)
		Me.txtHole5.TabIndex = 129
		Me.txtHole5.TabStop = False
		Me.txtHole5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox104
		'
		Me.TextBox104.Location = New System.Drawing.Point(50, 376)
		Me.TextBox104.Name = "TextBox104"
		Me.TextBox104.Size = New System.Drawing.Size(74, 19)
		Me.TextBox104.TabIndex = 128
		Me.TextBox104.TabStop = False
		Me.TextBox104.Text = "～150"
		Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs4
		'
		Me.txtBs4.Location = New System.Drawing.Point(612, 147)
		Me.txtBs4.Name = "txtBs4"
		Me.txtBs4.Size = New System.Drawing.Size(72, 19)
		Me.txtBs4.TabIndex = 127
		Me.txtBs4.TabStop = False
		Me.txtBs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs4
		'
		Me.txtPs4.Location = New System.Drawing.Point(263, 147)
		Me.txtPs4.Name = "txtPs4"
		Me.txtPs4.Size = New System.Drawing.Size(72, 19)
		Me.txtPs4.TabIndex = 126
		Me.txtPs4.TabStop = False
		Me.txtPs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole4
		'
		Me.txtHole4.Location = New System.Drawing.Point(263, 129)
		Me.txtHole4.Name = "txtHole4"
		Me.txtHole4.Size = New System.Drawing.Size(72, 19)
		Me.txtHole4.TabIndex = 125
		Me.txtHole4.TabStop = False
		Me.txtHole4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs3
		'
		Me.txtBs3.Location = New System.Drawing.Point(541, 147)
		Me.txtBs3.Name = "txtBs3"
		Me.txtBs3.Size = New System.Drawing.Size(72, 19)
		Me.txtBs3.TabIndex = 123
		Me.txtBs3.TabStop = False
		Me.txtBs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs3
		'
		Me.txtPs3.Location = New System.Drawing.Point(192, 147)
		Me.txtPs3.Name = "txtPs3"
		Me.txtPs3.Size = New System.Drawing.Size(72, 19)
		Me.txtPs3.TabIndex = 122
		Me.txtPs3.TabStop = False
		Me.txtPs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole3
		'
		Me.txtHole3.Location = New System.Drawing.Point(192, 129)
		Me.txtHole3.Name = "txtHole3"
		Me.txtHole3.Size = New System.Drawing.Size(72, 19)
		Me.txtHole3.TabIndex = 121
		Me.txtHole3.TabStop = False
		Me.txtHole3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs2
		'
		Me.txtBs2.Location = New System.Drawing.Point(470, 147)
		Me.txtBs2.Name = "txtBs2"
		Me.txtBs2.Size = New System.Drawing.Size(72, 19)
		Me.txtBs2.TabIndex = 119
		Me.txtBs2.TabStop = False
		Me.txtBs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs2
		'
		Me.txtPs2.Location = New System.Drawing.Point(121, 147)
		Me.txtPs2.Name = "txtPs2"
		Me.txtPs2.Size = New System.Drawing.Size(72, 19)
		Me.txtPs2.TabIndex = 118
		Me.txtPs2.TabStop = False
		Me.txtPs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole2
		'
		Me.txtHole2.Location = New System.Drawing.Point(121, 129)
		Me.txtHole2.Name = "txtHole2"
		Me.txtHole2.Size = New System.Drawing.Size(72, 19)
		Me.txtHole2.TabIndex = 117
		Me.txtHole2.TabStop = False
		Me.txtHole2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs1
		'
		Me.txtBs1.Location = New System.Drawing.Point(377, 147)
		Me.txtBs1.Name = "txtBs1"
		Me.txtBs1.Size = New System.Drawing.Size(94, 19)
		Me.txtBs1.TabIndex = 114
		Me.txtBs1.TabStop = False
		Me.txtBs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs1
		'
		Me.txtPs1.Location = New System.Drawing.Point(28, 147)
		Me.txtPs1.Name = "txtPs1"
		Me.txtPs1.Size = New System.Drawing.Size(94, 19)
		Me.txtPs1.TabIndex = 112
		Me.txtPs1.TabStop = False
		Me.txtPs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole1
		'
		Me.txtHole1.Location = New System.Drawing.Point(28, 129)
		Me.txtHole1.Name = "txtHole1"
		Me.txtHole1.Size = New System.Drawing.Size(94, 19)
		Me.txtHole1.TabIndex = 111
		Me.txtHole1.TabStop = False
		Me.txtHole1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'pbCsSave1
		'
		Me.pbCsSave1.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.pbCsSave1.Location = New System.Drawing.Point(14, 14)
		Me.pbCsSave1.Name = "pbCsSave1"
		Me.pbCsSave1.Size = New System.Drawing.Size(688, 110)
		Me.pbCsSave1.TabIndex = 0
		Me.pbCsSave1.TabStop = False
		'
		'TabPage4
		'
		Me.TabPage4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
		Me.TabPage4.Controls.Add(Me.pbCsShut2)
		Me.TabPage4.Controls.Add(Me.TextBox21)
		Me.TabPage4.Controls.Add(Me.TextBox25)
		Me.TabPage4.Controls.Add(Me.TextBox30)
		Me.TabPage4.Controls.Add(Me.TextBox31)
		Me.TabPage4.Controls.Add(Me.txtHole24_1)
		Me.TabPage4.Controls.Add(Me.txtHole23_1)
		Me.TabPage4.Controls.Add(Me.txtHole22_1)
		Me.TabPage4.Controls.Add(Me.txtHole21_1)
		Me.TabPage4.Controls.Add(Me.txtBs33)
		Me.TabPage4.Controls.Add(Me.txtPs33)
		Me.TabPage4.Controls.Add(Me.txtHole33)
		Me.TabPage4.Controls.Add(Me.TextBox68)
		Me.TabPage4.Controls.Add(Me.txtBs32)
		Me.TabPage4.Controls.Add(Me.txtPs32)
		Me.TabPage4.Controls.Add(Me.txtHole32)
		Me.TabPage4.Controls.Add(Me.TextBox45)
		Me.TabPage4.Controls.Add(Me.txtBs31)
		Me.TabPage4.Controls.Add(Me.txtPs31)
		Me.TabPage4.Controls.Add(Me.txtHole31)
		Me.TabPage4.Controls.Add(Me.TextBox49)
		Me.TabPage4.Controls.Add(Me.txtBs30)
		Me.TabPage4.Controls.Add(Me.txtPs30)
		Me.TabPage4.Controls.Add(Me.txtHole30)
		Me.TabPage4.Controls.Add(Me.TextBox60)
		Me.TabPage4.Controls.Add(Me.txtBs29)
		Me.TabPage4.Controls.Add(Me.txtPs29)
		Me.TabPage4.Controls.Add(Me.txtHole29)
		Me.TabPage4.Controls.Add(Me.TextBox64)
		Me.TabPage4.Controls.Add(Me.txtBs28)
		Me.TabPage4.Controls.Add(Me.txtPs28)
		Me.TabPage4.Controls.Add(Me.txtHole28)
		Me.TabPage4.Controls.Add(Me.TextBox29)
		Me.TabPage4.Controls.Add(Me.txtBs27)
		Me.TabPage4.Controls.Add(Me.txtPs27)
		Me.TabPage4.Controls.Add(Me.txtHole27)
		Me.TabPage4.Controls.Add(Me.TextBox33)
		Me.TabPage4.Controls.Add(Me.txtBs26)
		Me.TabPage4.Controls.Add(Me.txtPs26)
		Me.TabPage4.Controls.Add(Me.txtHole26)
		Me.TabPage4.Controls.Add(Me.TextBox37)
		Me.TabPage4.Controls.Add(Me.txtBs25)
		Me.TabPage4.Controls.Add(Me.txtPs25)
		Me.TabPage4.Controls.Add(Me.txtHole25)
		Me.TabPage4.Controls.Add(Me.TextBox41)
		Me.TabPage4.Controls.Add(Me.txtBs24)
		Me.TabPage4.Controls.Add(Me.txtPs24)
		Me.TabPage4.Controls.Add(Me.txtHole24)
		Me.TabPage4.Controls.Add(Me.txtBs23)
		Me.TabPage4.Controls.Add(Me.txtPs23)
		Me.TabPage4.Controls.Add(Me.txtHole23)
		Me.TabPage4.Controls.Add(Me.txtBs22)
		Me.TabPage4.Controls.Add(Me.txtPs22)
		Me.TabPage4.Controls.Add(Me.txtHole22)
		Me.TabPage4.Controls.Add(Me.txtBs21)
		Me.TabPage4.Controls.Add(Me.txtPs21)
		Me.TabPage4.Controls.Add(Me.txtHole21)
		Me.TabPage4.Controls.Add(Me.pbCsShut1)
		Me.TabPage4.Location = New System.Drawing.Point(4, 21)
		Me.TabPage4.Name = "TabPage4"
		Me.TabPage4.Size = New System.Drawing.Size(717, 455)
		Me.TabPage4.TabIndex = 3
		Me.TabPage4.Text = "ショット"
		'
		'pbCsShut2
		'
		Me.pbCsShut2.BackColor = System.Drawing.SystemColors.ControlLightLight
		Me.pbCsShut2.Location = New System.Drawing.Point(9, 173)
		Me.pbCsShut2.Name = "pbCsShut2"
		Me.pbCsShut2.Size = New System.Drawing.Size(699, 201)
		Me.pbCsShut2.TabIndex = 133
		Me.pbCsShut2.TabStop = False
		'
		'TextBox21
		'
		Me.TextBox21.Location = New System.Drawing.Point(5, 430)
		Me.TextBox21.Name = "TextBox21"
		Me.TextBox21.Size = New System.Drawing.Size(46, 19)
		Me.TextBox21.TabIndex = 132
		Me.TextBox21.Text = "ﾎﾞｷﾞｰｵﾝ"
		Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox25
		'
		Me.TextBox25.Location = New System.Drawing.Point(5, 412)
		Me.TextBox25.Name = "TextBox25"
		Me.TextBox25.Size = New System.Drawing.Size(46, 19)
		Me.TextBox25.TabIndex = 131
		Me.TextBox25.Text = "パーオン"
		Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox30
		'
		Me.TextBox30.Location = New System.Drawing.Point(5, 394)
		Me.TextBox30.Name = "TextBox30"
		Me.TextBox30.Size = New System.Drawing.Size(46, 19)
		Me.TextBox30.TabIndex = 130
		Me.TextBox30.Text = "回数"
		Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox31
		'
		Me.TextBox31.Location = New System.Drawing.Point(5, 376)
		Me.TextBox31.Name = "TextBox31"
		Me.TextBox31.Size = New System.Drawing.Size(46, 19)
		Me.TextBox31.TabIndex = 129
		Me.TextBox31.Text = "ヤード"
		Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole24_1
		'
		Me.txtHole24_1.Location = New System.Drawing.Point(612, 129)
		Me.txtHole24_1.Name = "txtHole24_1"
		Me.txtHole24_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole24_1.TabIndex = 113
		Me.txtHole24_1.TabStop = False
		Me.txtHole24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole23_1
		'
		Me.txtHole23_1.Location = New System.Drawing.Point(541, 129)
		Me.txtHole23_1.Name = "txtHole23_1"
		Me.txtHole23_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole23_1.TabIndex = 112
		Me.txtHole23_1.TabStop = False
		Me.txtHole23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole22_1
		'
		Me.txtHole22_1.Location = New System.Drawing.Point(470, 129)
		Me.txtHole22_1.Name = "txtHole22_1"
		Me.txtHole22_1.Size = New System.Drawing.Size(72, 19)
		Me.txtHole22_1.TabIndex = 111
		Me.txtHole22_1.TabStop = False
		Me.txtHole22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole21_1
		'
		Me.txtHole21_1.Location = New System.Drawing.Point(377, 129)
		Me.txtHole21_1.Name = "txtHole21_1"
		Me.txtHole21_1.Size = New System.Drawing.Size(94, 19)
		Me.txtHole21_1.TabIndex = 110
		Me.txtHole21_1.TabStop = False
		Me.txtHole21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs33
		'
		Me.txtBs33.Location = New System.Drawing.Point(634, 430)
		Me.txtBs33.Name = "txtBs33"
		Me.txtBs33.Size = New System.Drawing.Size(74, 19)
		Me.txtBs33.TabIndex = 109
		Me.txtBs33.TabStop = False
		Me.txtBs33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs33
		'
		Me.txtPs33.Location = New System.Drawing.Point(634, 412)
		Me.txtPs33.Name = "txtPs33"
		Me.txtPs33.Size = New System.Drawing.Size(74, 19)
		Me.txtPs33.TabIndex = 108
		Me.txtPs33.TabStop = False
		Me.txtPs33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole33
		'
		Me.txtHole33.Location = New System.Drawing.Point(634, 394)
		Me.txtHole33.Name = "txtHole33"
		Me.txtHole33.Size = New System.Drawing.Size(74, 19)
		Me.txtHole33.TabIndex = 107
		Me.txtHole33.TabStop = False
		Me.txtHole33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox68
		'
		Me.TextBox68.Location = New System.Drawing.Point(634, 376)
		Me.TextBox68.Name = "TextBox68"
		Me.TextBox68.Size = New System.Drawing.Size(74, 19)
		Me.TextBox68.TabIndex = 106
		Me.TextBox68.TabStop = False
		Me.TextBox68.Text = "501～"
		Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs32
		'
		Me.txtBs32.Location = New System.Drawing.Point(561, 430)
		Me.txtBs32.Name = "txtBs32"
		Me.txtBs32.Size = New System.Drawing.Size(74, 19)
		Me.txtBs32.TabIndex = 105
		Me.txtBs32.TabStop = False
		Me.txtBs32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs32
		'
		Me.txtPs32.Location = New System.Drawing.Point(561, 412)
		Me.txtPs32.Name = "txtPs32"
		Me.txtPs32.Size = New System.Drawing.Size(74, 19)
		Me.txtPs32.TabIndex = 104
		Me.txtPs32.TabStop = False
		Me.txtPs32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole32
		'
		Me.txtHole32.Location = New System.Drawing.Point(561, 394)
		Me.txtHole32.Name = "txtHole32"
		Me.txtHole32.Size = New System.Drawing.Size(74, 19)
		Me.txtHole32.TabIndex = 103
		Me.txtHole32.TabStop = False
		Me.txtHole32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox45
		'
		Me.TextBox45.Location = New System.Drawing.Point(561, 376)
		Me.TextBox45.Name = "TextBox45"
		Me.TextBox45.Size = New System.Drawing.Size(74, 19)
		Me.TextBox45.TabIndex = 102
		Me.TextBox45.TabStop = False
		Me.TextBox45.Text = "451～500"
		Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs31
		'
		Me.txtBs31.Location = New System.Drawing.Point(488, 430)
		Me.txtBs31.Name = "txtBs31"
		Me.txtBs31.Size = New System.Drawing.Size(74, 19)
		Me.txtBs31.TabIndex = 101
		Me.txtBs31.TabStop = False
		Me.txtBs31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs31
		'
		Me.txtPs31.Location = New System.Drawing.Point(488, 412)
		Me.txtPs31.Name = "txtPs31"
		Me.txtPs31.Size = New System.Drawing.Size(74, 19)
		Me.txtPs31.TabIndex = 100
		Me.txtPs31.TabStop = False
		Me.txtPs31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole31
		'
		Me.txtHole31.Location = New System.Drawing.Point(488, 394)
		Me.txtHole31.Name = "txtHole31"
		Me.txtHole31.Size = New System.Drawing.Size(74, 19)
		Me.txtHole31.TabIndex = 99
		Me.txtHole31.TabStop = False
		Me.txtHole31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox49
		'
		Me.TextBox49.Location = New System.Drawing.Point(488, 376)
		Me.TextBox49.Name = "TextBox49"
		Me.TextBox49.Size = New System.Drawing.Size(74, 19)
		Me.TextBox49.TabIndex = 98
		Me.TextBox49.TabStop = False
		Me.TextBox49.Text = "401～450"
		Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs30
		'
		Me.txtBs30.Location = New System.Drawing.Point(415, 430)
		Me.txtBs30.Name = "txtBs30"
		Me.txtBs30.Size = New System.Drawing.Size(74, 19)
		Me.txtBs30.TabIndex = 97
		Me.txtBs30.TabStop = False
		Me.txtBs30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs30
		'
		Me.txtPs30.Location = New System.Drawing.Point(415, 412)
		Me.txtPs30.Name = "txtPs30"
		Me.txtPs30.Size = New System.Drawing.Size(74, 19)
		Me.txtPs30.TabIndex = 96
		Me.txtPs30.TabStop = False
		Me.txtPs30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole30
		'
		Me.txtHole30.Location = New System.Drawing.Point(415, 394)
		Me.txtHole30.Name = "txtHole30"
		Me.txtHole30.Size = New System.Drawing.Size(74, 19)
		Me.txtHole30.TabIndex = 95
		Me.txtHole30.TabStop = False
		Me.txtHole30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox60
		'
		Me.TextBox60.Location = New System.Drawing.Point(415, 376)
		Me.TextBox60.Name = "TextBox60"
		Me.TextBox60.Size = New System.Drawing.Size(74, 19)
		Me.TextBox60.TabIndex = 94
		Me.TextBox60.TabStop = False
		Me.TextBox60.Text = "351～400"
		Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs29
		'
		Me.txtBs29.Location = New System.Drawing.Point(342, 430)
		Me.txtBs29.Name = "txtBs29"
		Me.txtBs29.Size = New System.Drawing.Size(74, 19)
		Me.txtBs29.TabIndex = 93
		Me.txtBs29.TabStop = False
		Me.txtBs29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs29
		'
		Me.txtPs29.Location = New System.Drawing.Point(342, 412)
		Me.txtPs29.Name = "txtPs29"
		Me.txtPs29.Size = New System.Drawing.Size(74, 19)
		Me.txtPs29.TabIndex = 92
		Me.txtPs29.TabStop = False
		Me.txtPs29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole29
		'
		Me.txtHole29.Location = New System.Drawing.Point(342, 394)
		Me.txtHole29.Name = "txtHole29"
		Me.txtHole29.Size = New System.Drawing.Size(74, 19)
		Me.txtHole29.TabIndex = 91
		Me.txtHole29.TabStop = False
		Me.txtHole29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'TextBox64
		'
		Me.TextBox64.Location = New System.Drawing.Point(342, 376)
		Me.TextBox64.Name = "TextBox64"
		Me.TextBox64.Size = New System.Drawing.Size(74, 19)
		Me.TextBox64.TabIndex = 90
		Me.TextBox64.TabStop = False
		Me.TextBox64.Text = "301～350"
		Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtBs28
		'
		Me.txtBs28.Location = New System.Drawing.Point(269, 430)
		Me.txtBs28.Name = "txtBs28"
		Me.txtBs28.Size = New System.Drawing.Size(74, 19)
		Me.txtBs28.TabIndex = 89
		Me.txtBs28.TabStop = False
		Me.txtBs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtPs28
		'
		Me.txtPs28.Location = New System.Drawing.Point(269, 412)
		Me.txtPs28.Name = "txtPs28"
		Me.txtPs28.Size = New System.Drawing.Size(74, 19)
		Me.txtPs28.TabIndex = 88
		Me.txtPs28.TabStop = False
		Me.txtPs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'
		'txtHole28
		'
		Me.txtHole28.Location = New System.Drawing.Point(269, 394)
		Me.txtHole28.Name = "txtHole28"
		Me.txtHole28.Size = New System.Drawing.Size(74, 19)
		Me.txtHole28.TabIndex = 87
		Me.txtHole28.TabStop = False
		Me.txtHole28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
	End Sub
#End Region 
	
End Class
