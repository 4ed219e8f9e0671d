Partial Class frmTuika
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.yard23)
        Me.TabPage2.Controls.Add(Me.par23)
        Me.TabPage2.Controls.Add(Me.sco23)
        Me.TabPage2.Controls.Add(Me.put23)
        Me.TabPage2.Controls.Add(Me.memo23)
        Me.TabPage2.Controls.Add(Me.hol24)
        Me.TabPage2.Controls.Add(Me.yard24)
        Me.TabPage2.Controls.Add(Me.par24)
        Me.TabPage2.Controls.Add(Me.sco24)
        Me.TabPage2.Controls.Add(Me.put24)
        Me.TabPage2.Controls.Add(Me.memo24)
        Me.TabPage2.Controls.Add(Me.hol25)
        Me.TabPage2.Controls.Add(Me.yard25)
        Me.TabPage2.Controls.Add(Me.par25)
        Me.TabPage2.Controls.Add(Me.sco25)
        Me.TabPage2.Controls.Add(Me.put25)
        Me.TabPage2.Controls.Add(Me.memo25)
        Me.TabPage2.Controls.Add(Me.hol26)
        Me.TabPage2.Controls.Add(Me.yard26)
        Me.TabPage2.Controls.Add(Me.par26)
        Me.TabPage2.Controls.Add(Me.sco26)
        Me.TabPage2.Controls.Add(Me.put26)
        Me.TabPage2.Controls.Add(Me.memo26)
        Me.TabPage2.Controls.Add(Me.hol27)
        Me.TabPage2.Controls.Add(Me.yard27)
        Me.TabPage2.Controls.Add(Me.par27)
        Me.TabPage2.Controls.Add(Me.sco27)
        Me.TabPage2.Controls.Add(Me.put27)
        Me.TabPage2.Controls.Add(Me.memo27)
        Me.TabPage2.Controls.Add(Me.TextBox137)
        Me.TabPage2.Controls.Add(Me.yard_eg)
        Me.TabPage2.Controls.Add(Me.par_eg)
        Me.TabPage2.Controls.Add(Me.sco_eg)
        Me.TabPage2.Controls.Add(Me.put_eg)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(846, 262)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "EXTRA9/同伴者"
        '
        'btnDClear
        '
        Me.btnDClear.Location = New System.Drawing.Point(783, 239)
        Me.btnDClear.Name = "btnDClear"
        Me.btnDClear.Size = New System.Drawing.Size(51, 21)
        Me.btnDClear.TabIndex = 300
        Me.btnDClear.TabStop = False
        Me.btnDClear.Text = "削除"
        Me.btnDClear.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(726, 19)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 211
        Me.Label18.Text = "収支pt."
        '
        'txtPt
        '
        Me.txtPt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPt.Location = New System.Drawing.Point(719, 39)
        Me.txtPt.MaxLength = 6
        Me.txtPt.Name = "txtPt"
        Me.txtPt.Size = New System.Drawing.Size(53, 19)
        Me.txtPt.TabIndex = 224
        Me.txtPt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(663, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 12)
        Me.Label17.TabIndex = 209
        Me.Label17.Text = "EXTRA9"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(617, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 12)
        Me.Label16.TabIndex = 208
        Me.Label16.Text = "BACK9"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(563, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 12)
        Me.Label15.TabIndex = 207
        Me.Label15.Text = "FRONT9"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(466, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 206
        Me.Label14.Text = "同伴者名"
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox106.Location = New System.Drawing.Point(255, 48)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(40, 19)
        Me.TextBox106.TabIndex = 195
        Me.TextBox106.TabStop = False
        Me.TextBox106.Text = "OB"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o19
        '
        Me.o19.Enabled = False
        Me.o19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o19.Location = New System.Drawing.Point(255, 66)
        Me.o19.MaxLength = 2
        Me.o19.Name = "o19"
        Me.o19.Size = New System.Drawing.Size(40, 19)
        Me.o19.TabIndex = 200
        Me.o19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o20
        '
        Me.o20.Enabled = False
        Me.o20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o20.Location = New System.Drawing.Point(255, 83)
        Me.o20.MaxLength = 2
        Me.o20.Name = "o20"
        Me.o20.Size = New System.Drawing.Size(40, 19)
        Me.o20.TabIndex = 201
        Me.o20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o21
        '
        Me.o21.Enabled = False
        Me.o21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o21.Location = New System.Drawing.Point(255, 101)
        Me.o21.MaxLength = 2
        Me.o21.Name = "o21"
        Me.o21.Size = New System.Drawing.Size(40, 19)
        Me.o21.TabIndex = 202
        Me.o21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o22
        '
        Me.o22.Enabled = False
        Me.o22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o22.Location = New System.Drawing.Point(255, 119)
        Me.o22.MaxLength = 2
        Me.o22.Name = "o22"
        Me.o22.Size = New System.Drawing.Size(40, 19)
        Me.o22.TabIndex = 203
        Me.o22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o23
        '
        Me.o23.Enabled = False
        Me.o23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o23.Location = New System.Drawing.Point(255, 137)
        Me.o23.MaxLength = 2
        Me.o23.Name = "o23"
        Me.o23.Size = New System.Drawing.Size(40, 19)
        Me.o23.TabIndex = 204
        Me.o23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o24
        '
        Me.o24.Enabled = False
        Me.o24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o24.Location = New System.Drawing.Point(255, 155)
        Me.o24.MaxLength = 2
        Me.o24.Name = "o24"
        Me.o24.Size = New System.Drawing.Size(40, 19)
        Me.o24.TabIndex = 205
        Me.o24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o25
        '
        Me.o25.Enabled = False
        Me.o25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o25.Location = New System.Drawing.Point(255, 173)
        Me.o25.MaxLength = 2
        Me.o25.Name = "o25"
        Me.o25.Size = New System.Drawing.Size(40, 19)
        Me.o25.TabIndex = 206
        Me.o25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o26
        '
        Me.o26.Enabled = False
        Me.o26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o26.Location = New System.Drawing.Point(255, 191)
        Me.o26.MaxLength = 2
        Me.o26.Name = "o26"
        Me.o26.Size = New System.Drawing.Size(40, 19)
        Me.o26.TabIndex = 207
        Me.o26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o27
        '
        Me.o27.Enabled = False
        Me.o27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o27.Location = New System.Drawing.Point(255, 209)
        Me.o27.MaxLength = 2
        Me.o27.Name = "o27"
        Me.o27.Size = New System.Drawing.Size(40, 19)
        Me.o27.TabIndex = 208
        Me.o27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ob_eg
        '
        Me.ob_eg.BackColor = System.Drawing.SystemColors.Window
        Me.ob_eg.Enabled = False
        Me.ob_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_eg.Location = New System.Drawing.Point(255, 227)
        Me.ob_eg.Name = "ob_eg"
        Me.ob_eg.ReadOnly = True
        Me.ob_eg.Size = New System.Drawing.Size(40, 19)
        Me.ob_eg.TabIndex = 196
        Me.ob_eg.TabStop = False
        Me.ob_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox91
        '
        Me.TextBox91.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox91.Location = New System.Drawing.Point(43, 48)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.ReadOnly = True
        Me.TextBox91.Size = New System.Drawing.Size(36, 19)
        Me.TextBox91.TabIndex = 185
        Me.TextBox91.TabStop = False
        Me.TextBox91.Text = "HDCP"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h19
        '
        Me.h19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h19.Location = New System.Drawing.Point(43, 66)
        Me.h19.MaxLength = 2
        Me.h19.Name = "h19"
        Me.h19.Size = New System.Drawing.Size(36, 19)
        Me.h19.TabIndex = 150
        Me.h19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h20
        '
        Me.h20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h20.Location = New System.Drawing.Point(43, 83)
        Me.h20.MaxLength = 2
        Me.h20.Name = "h20"
        Me.h20.Size = New System.Drawing.Size(36, 19)
        Me.h20.TabIndex = 151
        Me.h20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h21
        '
        Me.h21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h21.Location = New System.Drawing.Point(43, 101)
        Me.h21.MaxLength = 2
        Me.h21.Name = "h21"
        Me.h21.Size = New System.Drawing.Size(36, 19)
        Me.h21.TabIndex = 152
        Me.h21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h22
        '
        Me.h22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h22.Location = New System.Drawing.Point(43, 119)
        Me.h22.MaxLength = 2
        Me.h22.Name = "h22"
        Me.h22.Size = New System.Drawing.Size(36, 19)
        Me.h22.TabIndex = 153
        Me.h22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h23
        '
        Me.h23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h23.Location = New System.Drawing.Point(43, 137)
        Me.h23.MaxLength = 2
        Me.h23.Name = "h23"
        Me.h23.Size = New System.Drawing.Size(36, 19)
        Me.h23.TabIndex = 154
        Me.h23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h24
        '
        Me.h24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h24.Location = New System.Drawing.Point(43, 155)
        Me.h24.MaxLength = 2
        Me.h24.Name = "h24"
        Me.h24.Size = New System.Drawing.Size(36, 19)
        Me.h24.TabIndex = 155
        Me.h24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h25
        '
        Me.h25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h25.Location = New System.Drawing.Point(43, 173)
        Me.h25.MaxLength = 2
        Me.h25.Name = "h25"
        Me.h25.Size = New System.Drawing.Size(36, 19)
        Me.h25.TabIndex = 156
        Me.h25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h26
        '
        Me.h26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h26.Location = New System.Drawing.Point(43, 191)
        Me.h26.MaxLength = 2
        Me.h26.Name = "h26"
        Me.h26.Size = New System.Drawing.Size(36, 19)
        Me.h26.TabIndex = 157
        Me.h26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h27
        '
        Me.h27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h27.Location = New System.Drawing.Point(43, 209)
        Me.h27.MaxLength = 2
        Me.h27.Name = "h27"
        Me.h27.Size = New System.Drawing.Size(36, 19)
        Me.h27.TabIndex = 158
        Me.h27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDext
        '
        Me.txtDext.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDext.Location = New System.Drawing.Point(664, 39)
        Me.txtDext.MaxLength = 3
        Me.txtDext.Name = "txtDext"
        Me.txtDext.Size = New System.Drawing.Size(48, 19)
        Me.txtDext.TabIndex = 223
        Me.txtDext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDbac
        '
        Me.txtDbac.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDbac.Location = New System.Drawing.Point(614, 39)
        Me.txtDbac.MaxLength = 3
        Me.txtDbac.Name = "txtDbac"
        Me.txtDbac.Size = New System.Drawing.Size(48, 19)
        Me.txtDbac.TabIndex = 222
        Me.txtDbac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'dgvDohan
        '
        Me.dgvDohan.AllowUserToAddRows = False
        Me.dgvDohan.AllowUserToResizeRows = False
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle11.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle11.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDohan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.dgvDohan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDohan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.dgvDohan.Location = New System.Drawing.Point(428, 65)
        Me.dgvDohan.Name = "dgvDohan"
        Me.dgvDohan.RowHeadersVisible = False
        Me.dgvDohan.RowTemplate.Height = 21
        Me.dgvDohan.Size = New System.Drawing.Size(406, 172)
        Me.dgvDohan.TabIndex = 143
        '
        'Column1
        '
        Me.Column1.HeaderText = "名前"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 93
        '
        'Column2
        '
        Me.Column2.HeaderText = "FRONT9"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        Me.Column3.HeaderText = "BACK9"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'Column4
        '
        Me.Column4.HeaderText = "EXTRA9"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 60
        '
        'Column5
        '
        Me.Column5.HeaderText = "TOTAL"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 60
        '
        'Column6
        '
        Me.Column6.HeaderText = "収支Pt."
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 70
        '
        'btnDtoroku
        '
        Me.btnDtoroku.Location = New System.Drawing.Point(783, 38)
        Me.btnDtoroku.Name = "btnDtoroku"
        Me.btnDtoroku.Size = New System.Drawing.Size(51, 21)
        Me.btnDtoroku.TabIndex = 226
        Me.btnDtoroku.Text = "登録"
        Me.btnDtoroku.UseVisualStyleBackColor = True
        '
        'txtDfro
        '
        Me.txtDfro.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDfro.Location = New System.Drawing.Point(564, 39)
        Me.txtDfro.MaxLength = 3
        Me.txtDfro.Name = "txtDfro"
        Me.txtDfro.Size = New System.Drawing.Size(48, 19)
        Me.txtDfro.TabIndex = 221
        Me.txtDfro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'cboDname
        '
        Me.cboDname.FormattingEnabled = True
        Me.cboDname.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.cboDname.Location = New System.Drawing.Point(430, 38)
        Me.cboDname.MaxDropDownItems = 20
        Me.cboDname.Name = "cboDname"
        Me.cboDname.Size = New System.Drawing.Size(128, 20)
        Me.cboDname.TabIndex = 220
        '
        'course3
        '
        Me.course3.FormattingEnabled = True
        Me.course3.Location = New System.Drawing.Point(29, 12)
        Me.course3.Name = "course3"
        Me.course3.Size = New System.Drawing.Size(200, 20)
        Me.course3.TabIndex = 129
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox77.Location = New System.Drawing.Point(8, 48)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(36, 19)
        Me.TextBox77.TabIndex = 73
        Me.TextBox77.TabStop = False
        Me.TextBox77.Text = "HOLE"
        Me.TextBox77.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(234, 16)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(32, 12)
        Me.Label7.TabIndex = 74
        Me.Label7.Text = "コース"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox78.Location = New System.Drawing.Point(78, 48)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(50, 19)
        Me.TextBox78.TabIndex = 75
        Me.TextBox78.TabStop = False
        Me.TextBox78.Text = "YARD"
        Me.TextBox78.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox79
        '
        Me.TextBox79.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox79.Location = New System.Drawing.Point(127, 48)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.ReadOnly = True
        Me.TextBox79.Size = New System.Drawing.Size(42, 19)
        Me.TextBox79.TabIndex = 76
        Me.TextBox79.TabStop = False
        Me.TextBox79.Text = "PAR"
        Me.TextBox79.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox80.Location = New System.Drawing.Point(167, 48)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.ReadOnly = True
        Me.TextBox80.Size = New System.Drawing.Size(50, 19)
        Me.TextBox80.TabIndex = 77
        Me.TextBox80.TabStop = False
        Me.TextBox80.Text = "SCORE"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox81
        '
        Me.TextBox81.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox81.Location = New System.Drawing.Point(216, 48)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.ReadOnly = True
        Me.TextBox81.Size = New System.Drawing.Size(40, 19)
        Me.TextBox81.TabIndex = 78
        Me.TextBox81.TabStop = False
        Me.TextBox81.Text = "PUTT"
        Me.TextBox81.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol19
        '
        Me.hol19.BackColor = System.Drawing.SystemColors.Window
        Me.hol19.Location = New System.Drawing.Point(8, 66)
        Me.hol19.Name = "hol19"
        Me.hol19.ReadOnly = True
        Me.hol19.Size = New System.Drawing.Size(36, 19)
        Me.hol19.TabIndex = 79
        Me.hol19.TabStop = False
        Me.hol19.Text = "1"
        Me.hol19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard19
        '
        Me.yard19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard19.Location = New System.Drawing.Point(78, 66)
        Me.yard19.MaxLength = 3
        Me.yard19.Name = "yard19"
        Me.yard19.Size = New System.Drawing.Size(50, 19)
        Me.yard19.TabIndex = 160
        Me.yard19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par19
        '
        Me.par19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par19.Location = New System.Drawing.Point(127, 66)
        Me.par19.MaxLength = 1
        Me.par19.Name = "par19"
        Me.par19.Size = New System.Drawing.Size(42, 19)
        Me.par19.TabIndex = 170
        Me.par19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco19
        '
        Me.sco19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco19.Location = New System.Drawing.Point(167, 66)
        Me.sco19.MaxLength = 2
        Me.sco19.Name = "sco19"
        Me.sco19.Size = New System.Drawing.Size(50, 19)
        Me.sco19.TabIndex = 180
        Me.sco19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put19
        '
        Me.put19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put19.Location = New System.Drawing.Point(216, 66)
        Me.put19.MaxLength = 2
        Me.put19.Name = "put19"
        Me.put19.Size = New System.Drawing.Size(40, 19)
        Me.put19.TabIndex = 190
        Me.put19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol20
        '
        Me.hol20.BackColor = System.Drawing.SystemColors.Window
        Me.hol20.Location = New System.Drawing.Point(8, 83)
        Me.hol20.Name = "hol20"
        Me.hol20.ReadOnly = True
        Me.hol20.Size = New System.Drawing.Size(36, 19)
        Me.hol20.TabIndex = 84
        Me.hol20.TabStop = False
        Me.hol20.Text = "2"
        Me.hol20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard20
        '
        Me.yard20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard20.Location = New System.Drawing.Point(78, 83)
        Me.yard20.MaxLength = 3
        Me.yard20.Name = "yard20"
        Me.yard20.Size = New System.Drawing.Size(50, 19)
        Me.yard20.TabIndex = 161
        Me.yard20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par20
        '
        Me.par20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par20.Location = New System.Drawing.Point(127, 83)
        Me.par20.MaxLength = 1
        Me.par20.Name = "par20"
        Me.par20.Size = New System.Drawing.Size(42, 19)
        Me.par20.TabIndex = 171
        Me.par20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco20
        '
        Me.sco20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco20.Location = New System.Drawing.Point(167, 83)
        Me.sco20.MaxLength = 2
        Me.sco20.Name = "sco20"
        Me.sco20.Size = New System.Drawing.Size(50, 19)
        Me.sco20.TabIndex = 181
        Me.sco20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put20
        '
        Me.put20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put20.Location = New System.Drawing.Point(216, 83)
        Me.put20.MaxLength = 2
        Me.put20.Name = "put20"
        Me.put20.Size = New System.Drawing.Size(40, 19)
        Me.put20.TabIndex = 191
        Me.put20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol21
        '
        Me.hol21.BackColor = System.Drawing.SystemColors.Window
        Me.hol21.Location = New System.Drawing.Point(8, 101)
        Me.hol21.Name = "hol21"
        Me.hol21.ReadOnly = True
        Me.hol21.Size = New System.Drawing.Size(36, 19)
        Me.hol21.TabIndex = 89
        Me.hol21.TabStop = False
        Me.hol21.Text = "3"
        Me.hol21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard21
        '
        Me.yard21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard21.Location = New System.Drawing.Point(78, 101)
        Me.yard21.MaxLength = 3
        Me.yard21.Name = "yard21"
        Me.yard21.Size = New System.Drawing.Size(50, 19)
        Me.yard21.TabIndex = 162
        Me.yard21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par21
        '
        Me.par21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par21.Location = New System.Drawing.Point(127, 101)
        Me.par21.MaxLength = 1
        Me.par21.Name = "par21"
        Me.par21.Size = New System.Drawing.Size(42, 19)
        Me.par21.TabIndex = 172
        Me.par21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco21
        '
        Me.sco21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco21.Location = New System.Drawing.Point(167, 101)
        Me.sco21.MaxLength = 2
        Me.sco21.Name = "sco21"
        Me.sco21.Size = New System.Drawing.Size(50, 19)
        Me.sco21.TabIndex = 182
        Me.sco21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put21
        '
        Me.put21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put21.Location = New System.Drawing.Point(216, 101)
        Me.put21.MaxLength = 2
        Me.put21.Name = "put21"
        Me.put21.Size = New System.Drawing.Size(40, 19)
        Me.put21.TabIndex = 192
        Me.put21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol22
        '
        Me.hol22.BackColor = System.Drawing.SystemColors.Window
        Me.hol22.Location = New System.Drawing.Point(8, 119)
        Me.hol22.Name = "hol22"
        Me.hol22.ReadOnly = True
        Me.hol22.Size = New System.Drawing.Size(36, 19)
        Me.hol22.TabIndex = 94
        Me.hol22.TabStop = False
        Me.hol22.Text = "4"
        Me.hol22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard22
        '
        Me.yard22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard22.Location = New System.Drawing.Point(78, 119)
        Me.yard22.MaxLength = 3
        Me.yard22.Name = "yard22"
        Me.yard22.Size = New System.Drawing.Size(50, 19)
        Me.yard22.TabIndex = 163
        Me.yard22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par22
        '
        Me.par22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par22.Location = New System.Drawing.Point(127, 119)
        Me.par22.MaxLength = 1
        Me.par22.Name = "par22"
        Me.par22.Size = New System.Drawing.Size(42, 19)
        Me.par22.TabIndex = 173
        Me.par22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco22
        '
        Me.sco22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco22.Location = New System.Drawing.Point(167, 119)
        Me.sco22.MaxLength = 2
        Me.sco22.Name = "sco22"
        Me.sco22.Size = New System.Drawing.Size(50, 19)
        Me.sco22.TabIndex = 183
        Me.sco22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put22
        '
        Me.put22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put22.Location = New System.Drawing.Point(216, 119)
        Me.put22.MaxLength = 2
        Me.put22.Name = "put22"
        Me.put22.Size = New System.Drawing.Size(40, 19)
        Me.put22.TabIndex = 193
        Me.put22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox102.Location = New System.Drawing.Point(294, 48)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(123, 19)
        Me.TextBox102.TabIndex = 99
        Me.TextBox102.TabStop = False
        Me.TextBox102.Text = "メモ"
        Me.TextBox102.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo19
        '
        Me.memo19.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo19.Location = New System.Drawing.Point(294, 66)
        Me.memo19.Name = "memo19"
        Me.memo19.Size = New System.Drawing.Size(123, 19)
        Me.memo19.TabIndex = 210
        '
        'memo20
        '
        Me.memo20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo20.Location = New System.Drawing.Point(294, 83)
        Me.memo20.Name = "memo20"
        Me.memo20.Size = New System.Drawing.Size(123, 19)
        Me.memo20.TabIndex = 211
        '
        'memo21
        '
        Me.memo21.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo21.Location = New System.Drawing.Point(294, 101)
        Me.memo21.Name = "memo21"
        Me.memo21.Size = New System.Drawing.Size(123, 19)
        Me.memo21.TabIndex = 212
        '
        'memo22
        '
        Me.memo22.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo22.Location = New System.Drawing.Point(294, 119)
        Me.memo22.Name = "memo22"
        Me.memo22.Size = New System.Drawing.Size(123, 19)
        Me.memo22.TabIndex = 213
        '
        'hol23
        '
        Me.hol23.BackColor = System.Drawing.SystemColors.Window
        Me.hol23.Location = New System.Drawing.Point(8, 137)
        Me.hol23.Name = "hol23"
        Me.hol23.ReadOnly = True
        Me.hol23.Size = New System.Drawing.Size(36, 19)
        Me.hol23.TabIndex = 104
        Me.hol23.TabStop = False
        Me.hol23.Text = "5"
        Me.hol23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard23
        '
        Me.yard23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard23.Location = New System.Drawing.Point(78, 137)
        Me.yard23.MaxLength = 3
        Me.yard23.Name = "yard23"
        Me.yard23.Size = New System.Drawing.Size(50, 19)
        Me.yard23.TabIndex = 164
        Me.yard23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par23
        '
        Me.par23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par23.Location = New System.Drawing.Point(127, 137)
        Me.par23.MaxLength = 1
        Me.par23.Name = "par23"
        Me.par23.Size = New System.Drawing.Size(42, 19)
        Me.par23.TabIndex = 174
        Me.par23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco23
        '
        Me.sco23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco23.Location = New System.Drawing.Point(167, 137)
        Me.sco23.MaxLength = 2
        Me.sco23.Name = "sco23"
        Me.sco23.Size = New System.Drawing.Size(50, 19)
        Me.sco23.TabIndex = 184
        Me.sco23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put23
        '
        Me.put23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put23.Location = New System.Drawing.Point(216, 137)
        Me.put23.MaxLength = 2
        Me.put23.Name = "put23"
        Me.put23.Size = New System.Drawing.Size(40, 19)
        Me.put23.TabIndex = 194
        Me.put23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo23
        '
        Me.memo23.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo23.Location = New System.Drawing.Point(294, 137)
        Me.memo23.Name = "memo23"
        Me.memo23.Size = New System.Drawing.Size(123, 19)
        Me.memo23.TabIndex = 214
        '
        'hol24
        '
        Me.hol24.BackColor = System.Drawing.SystemColors.Window
        Me.hol24.Location = New System.Drawing.Point(8, 155)
        Me.hol24.Name = "hol24"
        Me.hol24.ReadOnly = True
        Me.hol24.Size = New System.Drawing.Size(36, 19)
        Me.hol24.TabIndex = 110
        Me.hol24.TabStop = False
        Me.hol24.Text = "6"
        Me.hol24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard24
        '
        Me.yard24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard24.Location = New System.Drawing.Point(78, 155)
        Me.yard24.MaxLength = 3
        Me.yard24.Name = "yard24"
        Me.yard24.Size = New System.Drawing.Size(50, 19)
        Me.yard24.TabIndex = 165
        Me.yard24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par24
        '
        Me.par24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par24.Location = New System.Drawing.Point(127, 155)
        Me.par24.MaxLength = 1
        Me.par24.Name = "par24"
        Me.par24.Size = New System.Drawing.Size(42, 19)
        Me.par24.TabIndex = 175
        Me.par24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco24
        '
        Me.sco24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco24.Location = New System.Drawing.Point(167, 155)
        Me.sco24.MaxLength = 2
        Me.sco24.Name = "sco24"
        Me.sco24.Size = New System.Drawing.Size(50, 19)
        Me.sco24.TabIndex = 185
        Me.sco24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put24
        '
        Me.put24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put24.Location = New System.Drawing.Point(216, 155)
        Me.put24.MaxLength = 2
        Me.put24.Name = "put24"
        Me.put24.Size = New System.Drawing.Size(40, 19)
        Me.put24.TabIndex = 195
        Me.put24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo24
        '
        Me.memo24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo24.Location = New System.Drawing.Point(294, 155)
        Me.memo24.Name = "memo24"
        Me.memo24.Size = New System.Drawing.Size(123, 19)
        Me.memo24.TabIndex = 215
        '
        'hol25
        '
        Me.hol25.BackColor = System.Drawing.SystemColors.Window
        Me.hol25.Location = New System.Drawing.Point(8, 173)
        Me.hol25.Name = "hol25"
        Me.hol25.ReadOnly = True
        Me.hol25.Size = New System.Drawing.Size(36, 19)
        Me.hol25.TabIndex = 116
        Me.hol25.TabStop = False
        Me.hol25.Text = "7"
        Me.hol25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard25
        '
        Me.yard25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard25.Location = New System.Drawing.Point(78, 173)
        Me.yard25.MaxLength = 3
        Me.yard25.Name = "yard25"
        Me.yard25.Size = New System.Drawing.Size(50, 19)
        Me.yard25.TabIndex = 166
        Me.yard25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par25
        '
        Me.par25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par25.Location = New System.Drawing.Point(127, 173)
        Me.par25.MaxLength = 1
        Me.par25.Name = "par25"
        Me.par25.Size = New System.Drawing.Size(42, 19)
        Me.par25.TabIndex = 176
        Me.par25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco25
        '
        Me.sco25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco25.Location = New System.Drawing.Point(167, 173)
        Me.sco25.MaxLength = 2
        Me.sco25.Name = "sco25"
        Me.sco25.Size = New System.Drawing.Size(50, 19)
        Me.sco25.TabIndex = 186
        Me.sco25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put25
        '
        Me.put25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put25.Location = New System.Drawing.Point(216, 173)
        Me.put25.MaxLength = 2
        Me.put25.Name = "put25"
        Me.put25.Size = New System.Drawing.Size(40, 19)
        Me.put25.TabIndex = 196
        Me.put25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo25
        '
        Me.memo25.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo25.Location = New System.Drawing.Point(294, 173)
        Me.memo25.Name = "memo25"
        Me.memo25.Size = New System.Drawing.Size(123, 19)
        Me.memo25.TabIndex = 216
        '
        'hol26
        '
        Me.hol26.BackColor = System.Drawing.SystemColors.Window
        Me.hol26.Location = New System.Drawing.Point(8, 191)
        Me.hol26.Name = "hol26"
        Me.hol26.ReadOnly = True
        Me.hol26.Size = New System.Drawing.Size(36, 19)
        Me.hol26.TabIndex = 122
        Me.hol26.TabStop = False
        Me.hol26.Text = "8"
        Me.hol26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard26
        '
        Me.yard26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard26.Location = New System.Drawing.Point(78, 191)
        Me.yard26.MaxLength = 3
        Me.yard26.Name = "yard26"
        Me.yard26.Size = New System.Drawing.Size(50, 19)
        Me.yard26.TabIndex = 167
        Me.yard26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par26
        '
        Me.par26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par26.Location = New System.Drawing.Point(127, 191)
        Me.par26.MaxLength = 1
        Me.par26.Name = "par26"
        Me.par26.Size = New System.Drawing.Size(42, 19)
        Me.par26.TabIndex = 177
        Me.par26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco26
        '
        Me.sco26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco26.Location = New System.Drawing.Point(167, 191)
        Me.sco26.MaxLength = 2
        Me.sco26.Name = "sco26"
        Me.sco26.Size = New System.Drawing.Size(50, 19)
        Me.sco26.TabIndex = 187
        Me.sco26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put26
        '
        Me.put26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put26.Location = New System.Drawing.Point(216, 191)
        Me.put26.MaxLength = 2
        Me.put26.Name = "put26"
        Me.put26.Size = New System.Drawing.Size(40, 19)
        Me.put26.TabIndex = 197
        Me.put26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo26
        '
        Me.memo26.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo26.Location = New System.Drawing.Point(294, 191)
        Me.memo26.Name = "memo26"
        Me.memo26.Size = New System.Drawing.Size(123, 19)
        Me.memo26.TabIndex = 217
        '
        'hol27
        '
        Me.hol27.BackColor = System.Drawing.SystemColors.Window
        Me.hol27.Location = New System.Drawing.Point(8, 209)
        Me.hol27.Name = "hol27"
        Me.hol27.ReadOnly = True
        Me.hol27.Size = New System.Drawing.Size(36, 19)
        Me.hol27.TabIndex = 128
        Me.hol27.TabStop = False
        Me.hol27.Text = "9"
        Me.hol27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard27
        '
        Me.yard27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard27.Location = New System.Drawing.Point(78, 209)
        Me.yard27.MaxLength = 3
        Me.yard27.Name = "yard27"
        Me.yard27.Size = New System.Drawing.Size(50, 19)
        Me.yard27.TabIndex = 168
        Me.yard27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par27
        '
        Me.par27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par27.Location = New System.Drawing.Point(127, 209)
        Me.par27.MaxLength = 1
        Me.par27.Name = "par27"
        Me.par27.Size = New System.Drawing.Size(42, 19)
        Me.par27.TabIndex = 178
        Me.par27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco27
        '
        Me.sco27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco27.Location = New System.Drawing.Point(167, 209)
        Me.sco27.MaxLength = 2
        Me.sco27.Name = "sco27"
        Me.sco27.Size = New System.Drawing.Size(50, 19)
        Me.sco27.TabIndex = 188
        Me.sco27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put27
        '
        Me.put27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put27.Location = New System.Drawing.Point(216, 209)
        Me.put27.MaxLength = 2
        Me.put27.Name = "put27"
        Me.put27.Size = New System.Drawing.Size(40, 19)
        Me.put27.TabIndex = 198
        Me.put27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo27
        '
        Me.memo27.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo27.Location = New System.Drawing.Point(294, 209)
        Me.memo27.Name = "memo27"
        Me.memo27.Size = New System.Drawing.Size(123, 19)
        Me.memo27.TabIndex = 218
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox137.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox137.Location = New System.Drawing.Point(8, 227)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(71, 19)
        Me.TextBox137.TabIndex = 134
        Me.TextBox137.TabStop = False
        Me.TextBox137.Text = "EXTRA9"
        Me.TextBox137.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard_eg
        '
        Me.yard_eg.BackColor = System.Drawing.SystemColors.Window
        Me.yard_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard_eg.Location = New System.Drawing.Point(78, 227)
        Me.yard_eg.Name = "yard_eg"
        Me.yard_eg.ReadOnly = True
        Me.yard_eg.Size = New System.Drawing.Size(50, 19)
        Me.yard_eg.TabIndex = 135
        Me.yard_eg.TabStop = False
        Me.yard_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par_eg
        '
        Me.par_eg.BackColor = System.Drawing.SystemColors.Window
        Me.par_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par_eg.Location = New System.Drawing.Point(127, 227)
        Me.par_eg.Name = "par_eg"
        Me.par_eg.ReadOnly = True
        Me.par_eg.Size = New System.Drawing.Size(42, 19)
        Me.par_eg.TabIndex = 136
        Me.par_eg.TabStop = False
        Me.par_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco_eg
        '
        Me.sco_eg.BackColor = System.Drawing.SystemColors.Window
        Me.sco_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco_eg.Location = New System.Drawing.Point(167, 227)
        Me.sco_eg.Name = "sco_eg"
        Me.sco_eg.ReadOnly = True
        Me.sco_eg.Size = New System.Drawing.Size(50, 19)
        Me.sco_eg.TabIndex = 137
        Me.sco_eg.TabStop = False
        Me.sco_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put_eg
        '
        Me.put_eg.BackColor = System.Drawing.SystemColors.Window
        Me.put_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put_eg.Location = New System.Drawing.Point(216, 227)
        Me.put_eg.Name = "put_eg"
        Me.put_eg.ReadOnly = True
        Me.put_eg.Size = New System.Drawing.Size(40, 19)
        Me.put_eg.TabIndex = 138
        Me.put_eg.TabStop = False
        Me.put_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboGreen
        '
        Me.cboGreen.FormattingEnabled = True
        Me.cboGreen.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.cboGreen.Items.AddRange(New Object() {"ベント", "コーライ"})
        Me.cboGreen.Location = New System.Drawing.Point(236, 107)
        Me.cboGreen.Name = "cboGreen"
        Me.cboGreen.Size = New System.Drawing.Size(111, 20)
        Me.cboGreen.TabIndex = 8
        '
        'cboTee
        '
        Me.cboTee.FormattingEnabled = True
        Me.cboTee.ImeMode = System.Windows.Forms.ImeMode.Katakana
        Me.cboTee.Items.AddRange(New Object() {"レディース", "フロント", "レギュラー", "バック", "フルバック"})
        Me.cboTee.Location = New System.Drawing.Point(65, 107)
        Me.cboTee.Name = "cboTee"
        Me.cboTee.Size = New System.Drawing.Size(111, 20)
        Me.cboTee.TabIndex = 7
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(189, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 12)
        Me.Label12.TabIndex = 140
        Me.Label12.Text = "グリーン"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 12)
        Me.Label10.TabIndex = 138
        Me.Label10.Text = "ティー"
        '
        'cancel
        '
        Me.cancel.Location = New System.Drawing.Point(781, 494)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(82, 25)
        Me.cancel.TabIndex = 156
        Me.cancel.TabStop = False
        Me.cancel.Text = "キャンセル"
        Me.cancel.UseVisualStyleBackColor = True
        '
        'ok
        '
        Me.ok.Location = New System.Drawing.Point(782, 456)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(82, 25)
        Me.ok.TabIndex = 155
        Me.ok.TabStop = False
        Me.ok.Text = "登録"
        Me.ok.UseVisualStyleBackColor = True
        '
        'cboWind
        '
        Me.cboWind.FormattingEnabled = True
        Me.cboWind.Items.AddRange(New Object() {"無風", "微風", "弱風", "中風", "強風", "不明"})
        Me.cboWind.Location = New System.Drawing.Point(476, 21)
        Me.cboWind.Name = "cboWind"
        Me.cboWind.Size = New System.Drawing.Size(80, 20)
        Me.cboWind.TabIndex = 3
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(439, 25)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(17, 12)
        Me.Label6.TabIndex = 153
        Me.Label6.Text = "風"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 152
        Me.Label5.Text = "日付"
        '
        'p_day
        '
        Me.p_day.Location = New System.Drawing.Point(65, 22)
        Me.p_day.Name = "p_day"
        Me.p_day.Size = New System.Drawing.Size(112, 19)
        Me.p_day.TabIndex = 1
        '
        'cboWeather
        '
        Me.cboWeather.FormattingEnabled = True
        Me.cboWeather.Items.AddRange(New Object() {"晴れ", "曇り", "雨", "小雨", "雪", "霧", "不明"})
        Me.cboWeather.Location = New System.Drawing.Point(286, 21)
        Me.cboWeather.Name = "cboWeather"
        Me.cboWeather.Size = New System.Drawing.Size(96, 20)
        Me.cboWeather.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(232, 25)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 149
        Me.Label4.Text = "天候"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 148
        Me.Label1.Text = "コース名"
        '
        'cboClub
        '
        Me.cboClub.FormattingEnabled = True
        Me.cboClub.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.cboClub.Location = New System.Drawing.Point(65, 79)
        Me.cboClub.MaxDropDownItems = 20
        Me.cboClub.Name = "cboClub"
        Me.cboClub.Size = New System.Drawing.Size(290, 20)
        Me.cboClub.TabIndex = 5
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 12)
        Me.Label8.TabIndex = 158
        Me.Label8.Text = "メモ"
        '
        'txtMemo
        '
        Me.txtMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtMemo.Location = New System.Drawing.Point(65, 52)
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(273, 19)
        Me.txtMemo.TabIndex = 4
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(346, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 12)
        Me.Label9.TabIndex = 160
        Me.Label9.Text = "（○○杯　等）"
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(33, 449)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(80, 19)
        Me.TextBox1.TabIndex = 161
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "YARS"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(33, 467)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(80, 19)
        Me.TextBox2.TabIndex = 162
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "PAR"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(33, 485)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(80, 19)
        Me.TextBox3.TabIndex = 163
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "SCORE"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

    End Sub

End Class
