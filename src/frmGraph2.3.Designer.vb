Partial Class frmGraph2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Me.txtPcs5.Location = New System.Drawing.Point(224, 427)
        Me.txtPcs5.Name = "txtPcs5"
        Me.txtPcs5.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs5.TabIndex = 80
        Me.txtPcs5.TabStop = False
        Me.txtPcs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs4
        '
        Me.txtPcs4.Location = New System.Drawing.Point(180, 427)
        Me.txtPcs4.Name = "txtPcs4"
        Me.txtPcs4.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs4.TabIndex = 79
        Me.txtPcs4.TabStop = False
        Me.txtPcs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs3
        '
        Me.txtPcs3.Location = New System.Drawing.Point(136, 427)
        Me.txtPcs3.Name = "txtPcs3"
        Me.txtPcs3.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs3.TabIndex = 78
        Me.txtPcs3.TabStop = False
        Me.txtPcs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs2
        '
        Me.txtPcs2.Location = New System.Drawing.Point(92, 427)
        Me.txtPcs2.Name = "txtPcs2"
        Me.txtPcs2.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs2.TabIndex = 77
        Me.txtPcs2.TabStop = False
        Me.txtPcs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs1
        '
        Me.txtPcs1.Location = New System.Drawing.Point(48, 427)
        Me.txtPcs1.Name = "txtPcs1"
        Me.txtPcs1.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs1.TabIndex = 76
        Me.txtPcs1.TabStop = False
        Me.txtPcs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs10
        '
        Me.txtScs10.Location = New System.Drawing.Point(444, 409)
        Me.txtScs10.Name = "txtScs10"
        Me.txtScs10.Size = New System.Drawing.Size(45, 19)
        Me.txtScs10.TabIndex = 75
        Me.txtScs10.TabStop = False
        Me.txtScs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(5, 409)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(44, 19)
        Me.TextBox40.TabIndex = 74
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = "スコア"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs9
        '
        Me.txtScs9.Location = New System.Drawing.Point(400, 409)
        Me.txtScs9.Name = "txtScs9"
        Me.txtScs9.Size = New System.Drawing.Size(45, 19)
        Me.txtScs9.TabIndex = 73
        Me.txtScs9.TabStop = False
        Me.txtScs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs8
        '
        Me.txtScs8.Location = New System.Drawing.Point(356, 409)
        Me.txtScs8.Name = "txtScs8"
        Me.txtScs8.Size = New System.Drawing.Size(45, 19)
        Me.txtScs8.TabIndex = 72
        Me.txtScs8.TabStop = False
        Me.txtScs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs7
        '
        Me.txtScs7.Location = New System.Drawing.Point(312, 409)
        Me.txtScs7.Name = "txtScs7"
        Me.txtScs7.Size = New System.Drawing.Size(45, 19)
        Me.txtScs7.TabIndex = 71
        Me.txtScs7.TabStop = False
        Me.txtScs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs6
        '
        Me.txtScs6.Location = New System.Drawing.Point(268, 409)
        Me.txtScs6.Name = "txtScs6"
        Me.txtScs6.Size = New System.Drawing.Size(45, 19)
        Me.txtScs6.TabIndex = 70
        Me.txtScs6.TabStop = False
        Me.txtScs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs5
        '
        Me.txtScs5.Location = New System.Drawing.Point(224, 409)
        Me.txtScs5.Name = "txtScs5"
        Me.txtScs5.Size = New System.Drawing.Size(45, 19)
        Me.txtScs5.TabIndex = 69
        Me.txtScs5.TabStop = False
        Me.txtScs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs4
        '
        Me.txtScs4.Location = New System.Drawing.Point(180, 409)
        Me.txtScs4.Name = "txtScs4"
        Me.txtScs4.Size = New System.Drawing.Size(45, 19)
        Me.txtScs4.TabIndex = 68
        Me.txtScs4.TabStop = False
        Me.txtScs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs3
        '
        Me.txtScs3.Location = New System.Drawing.Point(136, 409)
        Me.txtScs3.Name = "txtScs3"
        Me.txtScs3.Size = New System.Drawing.Size(45, 19)
        Me.txtScs3.TabIndex = 67
        Me.txtScs3.TabStop = False
        Me.txtScs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs2
        '
        Me.txtScs2.Location = New System.Drawing.Point(92, 409)
        Me.txtScs2.Name = "txtScs2"
        Me.txtScs2.Size = New System.Drawing.Size(45, 19)
        Me.txtScs2.TabIndex = 66
        Me.txtScs2.TabStop = False
        Me.txtScs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtScs1
        '
        Me.txtScs1.Location = New System.Drawing.Point(48, 409)
        Me.txtScs1.Name = "txtScs1"
        Me.txtScs1.Size = New System.Drawing.Size(45, 19)
        Me.txtScs1.TabIndex = 65
        Me.txtScs1.TabStop = False
        Me.txtScs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRight3
        '
        Me.btnRight3.Location = New System.Drawing.Point(400, 230)
        Me.btnRight3.Name = "btnRight3"
        Me.btnRight3.Size = New System.Drawing.Size(29, 21)
        Me.btnRight3.TabIndex = 64
        Me.btnRight3.Text = "→"
        Me.btnRight3.UseVisualStyleBackColor = True
        '
        'btnLeft3
        '
        Me.btnLeft3.Location = New System.Drawing.Point(371, 230)
        Me.btnLeft3.Name = "btnLeft3"
        Me.btnLeft3.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft3.TabIndex = 63
        Me.btnLeft3.Text = "←"
        Me.btnLeft3.UseVisualStyleBackColor = True
        '
        'pbHoleSuii
        '
        Me.pbHoleSuii.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbHoleSuii.Location = New System.Drawing.Point(5, 252)
        Me.pbHoleSuii.Name = "pbHoleSuii"
        Me.pbHoleSuii.Size = New System.Drawing.Size(484, 154)
        Me.pbHoleSuii.TabIndex = 59
        Me.pbHoleSuii.TabStop = False
        '
        'parNo
        '
        Me.parNo.Location = New System.Drawing.Point(77, 232)
        Me.parNo.Name = "parNo"
        Me.parNo.Size = New System.Drawing.Size(57, 19)
        Me.parNo.TabIndex = 58
        Me.parNo.TabStop = False
        Me.parNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hcmei
        '
        Me.hcmei.Location = New System.Drawing.Point(290, 232)
        Me.hcmei.Name = "hcmei"
        Me.hcmei.Size = New System.Drawing.Size(57, 19)
        Me.hcmei.TabIndex = 57
        Me.hcmei.TabStop = False
        Me.hcmei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yardmei
        '
        Me.yardmei.Location = New System.Drawing.Point(227, 232)
        Me.yardmei.Name = "yardmei"
        Me.yardmei.Size = New System.Drawing.Size(65, 19)
        Me.yardmei.TabIndex = 56
        Me.yardmei.TabStop = False
        Me.yardmei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'parmei
        '
        Me.parmei.Location = New System.Drawing.Point(133, 232)
        Me.parmei.Name = "parmei"
        Me.parmei.Size = New System.Drawing.Size(95, 19)
        Me.parmei.TabIndex = 55
        Me.parmei.TabStop = False
        Me.parmei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'holemei
        '
        Me.holemei.Location = New System.Drawing.Point(22, 232)
        Me.holemei.Name = "holemei"
        Me.holemei.Size = New System.Drawing.Size(57, 19)
        Me.holemei.TabIndex = 54
        Me.holemei.TabStop = False
        Me.holemei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'rbHole9
        '
        Me.rbHole9.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole9.AutoSize = True
        Me.rbHole9.Location = New System.Drawing.Point(180, 206)
        Me.rbHole9.Name = "rbHole9"
        Me.rbHole9.Size = New System.Drawing.Size(21, 22)
        Me.rbHole9.TabIndex = 53
        Me.rbHole9.TabStop = True
        Me.rbHole9.Tag = "9"
        Me.rbHole9.Text = "9"
        Me.rbHole9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole9.UseVisualStyleBackColor = True
        '
        'rbHole8
        '
        Me.rbHole8.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole8.AutoSize = True
        Me.rbHole8.Location = New System.Drawing.Point(160, 206)
        Me.rbHole8.Name = "rbHole8"
        Me.rbHole8.Size = New System.Drawing.Size(21, 22)
        Me.rbHole8.TabIndex = 52
        Me.rbHole8.TabStop = True
        Me.rbHole8.Tag = "8"
        Me.rbHole8.Text = "8"
        Me.rbHole8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole8.UseVisualStyleBackColor = True
        '
        'rbHole7
        '
        Me.rbHole7.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole7.AutoSize = True
        Me.rbHole7.Location = New System.Drawing.Point(140, 206)
        Me.rbHole7.Name = "rbHole7"
        Me.rbHole7.Size = New System.Drawing.Size(21, 22)
        Me.rbHole7.TabIndex = 51
        Me.rbHole7.TabStop = True
        Me.rbHole7.Tag = "7"
        Me.rbHole7.Text = "7"
        Me.rbHole7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole7.UseVisualStyleBackColor = True
        '
        'rbHole6
        '
        Me.rbHole6.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole6.AutoSize = True
        Me.rbHole6.Location = New System.Drawing.Point(120, 206)
        Me.rbHole6.Name = "rbHole6"
        Me.rbHole6.Size = New System.Drawing.Size(21, 22)
        Me.rbHole6.TabIndex = 50
        Me.rbHole6.TabStop = True
        Me.rbHole6.Tag = "6"
        Me.rbHole6.Text = "6"
        Me.rbHole6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole6.UseVisualStyleBackColor = True
        '
        'rbHole5
        '
        Me.rbHole5.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole5.AutoSize = True
        Me.rbHole5.Location = New System.Drawing.Point(100, 206)
        Me.rbHole5.Name = "rbHole5"
        Me.rbHole5.Size = New System.Drawing.Size(21, 22)
        Me.rbHole5.TabIndex = 49
        Me.rbHole5.TabStop = True
        Me.rbHole5.Tag = "5"
        Me.rbHole5.Text = "5"
        Me.rbHole5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole5.UseVisualStyleBackColor = True
        '
        'rbHole4
        '
        Me.rbHole4.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole4.AutoSize = True
        Me.rbHole4.Location = New System.Drawing.Point(80, 206)
        Me.rbHole4.Name = "rbHole4"
        Me.rbHole4.Size = New System.Drawing.Size(21, 22)
        Me.rbHole4.TabIndex = 48
        Me.rbHole4.TabStop = True
        Me.rbHole4.Tag = "4"
        Me.rbHole4.Text = "4"
        Me.rbHole4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole4.UseVisualStyleBackColor = True
        '
        'rbHole3
        '
        Me.rbHole3.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole3.AutoSize = True
        Me.rbHole3.Location = New System.Drawing.Point(60, 206)
        Me.rbHole3.Name = "rbHole3"
        Me.rbHole3.Size = New System.Drawing.Size(21, 22)
        Me.rbHole3.TabIndex = 47
        Me.rbHole3.TabStop = True
        Me.rbHole3.Tag = "3"
        Me.rbHole3.Text = "3"
        Me.rbHole3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole3.UseVisualStyleBackColor = True
        '
        'rbHole2
        '
        Me.rbHole2.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole2.AutoSize = True
        Me.rbHole2.Location = New System.Drawing.Point(40, 206)
        Me.rbHole2.Name = "rbHole2"
        Me.rbHole2.Size = New System.Drawing.Size(21, 22)
        Me.rbHole2.TabIndex = 46
        Me.rbHole2.TabStop = True
        Me.rbHole2.Tag = "2"
        Me.rbHole2.Text = "2"
        Me.rbHole2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole2.UseVisualStyleBackColor = True
        '
        'rbHole1
        '
        Me.rbHole1.Appearance = System.Windows.Forms.Appearance.Button
        Me.rbHole1.AutoSize = True
        Me.rbHole1.Checked = True
        Me.rbHole1.Location = New System.Drawing.Point(20, 206)
        Me.rbHole1.Name = "rbHole1"
        Me.rbHole1.Size = New System.Drawing.Size(21, 22)
        Me.rbHole1.TabIndex = 45
        Me.rbHole1.TabStop = True
        Me.rbHole1.Tag = "1"
        Me.rbHole1.Text = "1"
        Me.rbHole1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.rbHole1.UseVisualStyleBackColor = True
        '
        'paa9
        '
        Me.paa9.Location = New System.Drawing.Point(651, 166)
        Me.paa9.Name = "paa9"
        Me.paa9.Size = New System.Drawing.Size(47, 19)
        Me.paa9.TabIndex = 44
        Me.paa9.TabStop = False
        Me.paa9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa8
        '
        Me.paa8.Location = New System.Drawing.Point(605, 166)
        Me.paa8.Name = "paa8"
        Me.paa8.Size = New System.Drawing.Size(47, 19)
        Me.paa8.TabIndex = 43
        Me.paa8.TabStop = False
        Me.paa8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa7
        '
        Me.paa7.Location = New System.Drawing.Point(559, 166)
        Me.paa7.Name = "paa7"
        Me.paa7.Size = New System.Drawing.Size(47, 19)
        Me.paa7.TabIndex = 42
        Me.paa7.TabStop = False
        Me.paa7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa6
        '
        Me.paa6.Location = New System.Drawing.Point(513, 166)
        Me.paa6.Name = "paa6"
        Me.paa6.Size = New System.Drawing.Size(47, 19)
        Me.paa6.TabIndex = 41
        Me.paa6.TabStop = False
        Me.paa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa5
        '
        Me.paa5.Location = New System.Drawing.Point(467, 166)
        Me.paa5.Name = "paa5"
        Me.paa5.Size = New System.Drawing.Size(47, 19)
        Me.paa5.TabIndex = 40
        Me.paa5.TabStop = False
        Me.paa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa4
        '
        Me.paa4.Location = New System.Drawing.Point(421, 166)
        Me.paa4.Name = "paa4"
        Me.paa4.Size = New System.Drawing.Size(47, 19)
        Me.paa4.TabIndex = 39
        Me.paa4.TabStop = False
        Me.paa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa3
        '
        Me.paa3.Location = New System.Drawing.Point(376, 166)
        Me.paa3.Name = "paa3"
        Me.paa3.Size = New System.Drawing.Size(47, 19)
        Me.paa3.TabIndex = 38
        Me.paa3.TabStop = False
        Me.paa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa2
        '
        Me.paa2.Location = New System.Drawing.Point(331, 166)
        Me.paa2.Name = "paa2"
        Me.paa2.Size = New System.Drawing.Size(47, 19)
        Me.paa2.TabIndex = 37
        Me.paa2.TabStop = False
        Me.paa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'paa1
        '
        Me.paa1.Location = New System.Drawing.Point(285, 166)
        Me.paa1.Name = "paa1"
        Me.paa1.Size = New System.Drawing.Size(47, 19)
        Me.paa1.TabIndex = 36
        Me.paa1.TabStop = False
        Me.paa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(234, 166)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(52, 19)
        Me.TextBox44.TabIndex = 35
        Me.TextBox44.TabStop = False
        Me.TextBox44.Text = "PAR"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua9
        '
        Me.pua9.Location = New System.Drawing.Point(651, 202)
        Me.pua9.Name = "pua9"
        Me.pua9.Size = New System.Drawing.Size(47, 19)
        Me.pua9.TabIndex = 33
        Me.pua9.TabStop = False
        Me.pua9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua8
        '
        Me.pua8.Location = New System.Drawing.Point(605, 202)
        Me.pua8.Name = "pua8"
        Me.pua8.Size = New System.Drawing.Size(47, 19)
        Me.pua8.TabIndex = 32
        Me.pua8.TabStop = False
        Me.pua8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua7
        '
        Me.pua7.Location = New System.Drawing.Point(559, 202)
        Me.pua7.Name = "pua7"
        Me.pua7.Size = New System.Drawing.Size(47, 19)
        Me.pua7.TabIndex = 31
        Me.pua7.TabStop = False
        Me.pua7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua6
        '
        Me.pua6.Location = New System.Drawing.Point(513, 202)
        Me.pua6.Name = "pua6"
        Me.pua6.Size = New System.Drawing.Size(47, 19)
        Me.pua6.TabIndex = 30
        Me.pua6.TabStop = False
        Me.pua6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua5
        '
        Me.pua5.Location = New System.Drawing.Point(467, 202)
        Me.pua5.Name = "pua5"
        Me.pua5.Size = New System.Drawing.Size(47, 19)
        Me.pua5.TabIndex = 29
        Me.pua5.TabStop = False
        Me.pua5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua4
        '
        Me.pua4.Location = New System.Drawing.Point(421, 202)
        Me.pua4.Name = "pua4"
        Me.pua4.Size = New System.Drawing.Size(47, 19)
        Me.pua4.TabIndex = 28
        Me.pua4.TabStop = False
        Me.pua4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua3
        '
        Me.pua3.Location = New System.Drawing.Point(376, 202)
        Me.pua3.Name = "pua3"
        Me.pua3.Size = New System.Drawing.Size(47, 19)
        Me.pua3.TabIndex = 27
        Me.pua3.TabStop = False
        Me.pua3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua2
        '
        Me.pua2.Location = New System.Drawing.Point(331, 202)
        Me.pua2.Name = "pua2"
        Me.pua2.Size = New System.Drawing.Size(47, 19)
        Me.pua2.TabIndex = 26
        Me.pua2.TabStop = False
        Me.pua2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pua1
        '
        Me.pua1.Location = New System.Drawing.Point(285, 202)
        Me.pua1.Name = "pua1"
        Me.pua1.Size = New System.Drawing.Size(47, 19)
        Me.pua1.TabIndex = 25
        Me.pua1.TabStop = False
        Me.pua1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(234, 202)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(52, 19)
        Me.TextBox65.TabIndex = 24
        Me.TextBox65.TabStop = False
        Me.TextBox65.Text = "PUTT"
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca9
        '
        Me.sca9.Location = New System.Drawing.Point(651, 184)
        Me.sca9.Name = "sca9"
        Me.sca9.Size = New System.Drawing.Size(47, 19)
        Me.sca9.TabIndex = 22
        Me.sca9.TabStop = False
        Me.sca9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca8
        '
        Me.sca8.Location = New System.Drawing.Point(605, 184)
        Me.sca8.Name = "sca8"
        Me.sca8.Size = New System.Drawing.Size(47, 19)
        Me.sca8.TabIndex = 21
        Me.sca8.TabStop = False
        Me.sca8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca7
        '
        Me.sca7.Location = New System.Drawing.Point(559, 184)
        Me.sca7.Name = "sca7"
        Me.sca7.Size = New System.Drawing.Size(47, 19)
        Me.sca7.TabIndex = 20
        Me.sca7.TabStop = False
        Me.sca7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca6
        '
        Me.sca6.Location = New System.Drawing.Point(513, 184)
        Me.sca6.Name = "sca6"
        Me.sca6.Size = New System.Drawing.Size(47, 19)
        Me.sca6.TabIndex = 19
        Me.sca6.TabStop = False
        Me.sca6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca5
        '
        Me.sca5.Location = New System.Drawing.Point(467, 184)
        Me.sca5.Name = "sca5"
        Me.sca5.Size = New System.Drawing.Size(47, 19)
        Me.sca5.TabIndex = 18
        Me.sca5.TabStop = False
        Me.sca5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca4
        '
        Me.sca4.Location = New System.Drawing.Point(421, 184)
        Me.sca4.Name = "sca4"
        Me.sca4.Size = New System.Drawing.Size(47, 19)
        Me.sca4.TabIndex = 17
        Me.sca4.TabStop = False
        Me.sca4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca3
        '
        Me.sca3.Location = New System.Drawing.Point(376, 184)
        Me.sca3.Name = "sca3"
        Me.sca3.Size = New System.Drawing.Size(47, 19)
        Me.sca3.TabIndex = 16
        Me.sca3.TabStop = False
        Me.sca3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca2
        '
        Me.sca2.Location = New System.Drawing.Point(331, 184)
        Me.sca2.Name = "sca2"
        Me.sca2.Size = New System.Drawing.Size(47, 19)
        Me.sca2.TabIndex = 15
        Me.sca2.TabStop = False
        Me.sca2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sca1
        '
        Me.sca1.Location = New System.Drawing.Point(285, 184)
        Me.sca1.Name = "sca1"
        Me.sca1.Size = New System.Drawing.Size(47, 19)
        Me.sca1.TabIndex = 14
        Me.sca1.TabStop = False
        Me.sca1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(234, 184)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(52, 19)
        Me.TextBox43.TabIndex = 13
        Me.TextBox43.TabStop = False
        Me.TextBox43.Text = "SCORE"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(651, 148)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(47, 19)
        Me.TextBox27.TabIndex = 11
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = "9"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(605, 148)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(47, 19)
        Me.TextBox26.TabIndex = 10
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "8"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(559, 148)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(47, 19)
        Me.TextBox24.TabIndex = 9
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "7"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(513, 148)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(47, 19)
        Me.TextBox23.TabIndex = 8
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "6"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(467, 148)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(47, 19)
        Me.TextBox22.TabIndex = 7
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "5"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(421, 148)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(47, 19)
        Me.TextBox20.TabIndex = 6
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "4"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(376, 148)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(47, 19)
        Me.TextBox19.TabIndex = 5
        Me.TextBox19.TabStop = False
        Me.TextBox19.Text = "3"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(331, 148)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(47, 19)
        Me.TextBox7.TabIndex = 4
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "2"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(285, 148)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(47, 19)
        Me.TextBox6.TabIndex = 3
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "1"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(234, 148)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(52, 19)
        Me.TextBox5.TabIndex = 2
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "HOLE"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'lbHalf
        '
        Me.lbHalf.FormattingEnabled = True
        Me.lbHalf.ItemHeight = 12
        Me.lbHalf.Location = New System.Drawing.Point(9, 5)
        Me.lbHalf.Name = "lbHalf"
        Me.lbHalf.Size = New System.Drawing.Size(204, 196)
        Me.lbHalf.TabIndex = 1
        '
        'pbHalf
        '
        Me.pbHalf.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbHalf.Location = New System.Drawing.Point(234, 6)
        Me.pbHalf.Name = "pbHalf"
        Me.pbHalf.Size = New System.Drawing.Size(464, 139)
        Me.pbHalf.TabIndex = 0
        Me.pbHalf.TabStop = False
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage7.Controls.Add(Me.lblParSco)
        Me.TabPage7.Controls.Add(Me.parkijun)
        Me.TabPage7.Controls.Add(Me.btnSaisin)
        Me.TabPage7.Controls.Add(Me.sint2)
        Me.TabPage7.Controls.Add(Me.sint1)
        Me.TabPage7.Controls.Add(Me.ave18)
        Me.TabPage7.Controls.Add(Me.ave17)
        Me.TabPage7.Controls.Add(Me.ave16)
        Me.TabPage7.Controls.Add(Me.ave15)
        Me.TabPage7.Controls.Add(Me.ave14)
        Me.TabPage7.Controls.Add(Me.ave13)
        Me.TabPage7.Controls.Add(Me.ave12)
        Me.TabPage7.Controls.Add(Me.ave11)
        Me.TabPage7.Controls.Add(Me.ave10)
        Me.TabPage7.Controls.Add(Me.sin18)
        Me.TabPage7.Controls.Add(Me.sin17)
        Me.TabPage7.Controls.Add(Me.sin16)
        Me.TabPage7.Controls.Add(Me.sin15)
        Me.TabPage7.Controls.Add(Me.sin14)
        Me.TabPage7.Controls.Add(Me.sin13)
        Me.TabPage7.Controls.Add(Me.sin12)
        Me.TabPage7.Controls.Add(Me.sin11)
        Me.TabPage7.Controls.Add(Me.sin10)
        Me.TabPage7.Controls.Add(Me.TextBox83)
        Me.TabPage7.Controls.Add(Me.par18)
        Me.TabPage7.Controls.Add(Me.par17)
        Me.TabPage7.Controls.Add(Me.par16)
        Me.TabPage7.Controls.Add(Me.par15)
        Me.TabPage7.Controls.Add(Me.par14)
        Me.TabPage7.Controls.Add(Me.par13)
        Me.TabPage7.Controls.Add(Me.par12)
        Me.TabPage7.Controls.Add(Me.par11)
        Me.TabPage7.Controls.Add(Me.par10)
        Me.TabPage7.Controls.Add(Me.TextBox98)
        Me.TabPage7.Controls.Add(Me.hole18)
        Me.TabPage7.Controls.Add(Me.hole17)
        Me.TabPage7.Controls.Add(Me.hole16)
        Me.TabPage7.Controls.Add(Me.hole15)
        Me.TabPage7.Controls.Add(Me.hole14)
        Me.TabPage7.Controls.Add(Me.hole13)
        Me.TabPage7.Controls.Add(Me.hole12)
        Me.TabPage7.Controls.Add(Me.hole11)
        Me.TabPage7.Controls.Add(Me.hole10)
        Me.TabPage7.Controls.Add(Me.ave9)
        Me.TabPage7.Controls.Add(Me.ave8)
        Me.TabPage7.Controls.Add(Me.ave7)
        Me.TabPage7.Controls.Add(Me.ave6)
        Me.TabPage7.Controls.Add(Me.ave5)
        Me.TabPage7.Controls.Add(Me.ave4)
        Me.TabPage7.Controls.Add(Me.ave3)
        Me.TabPage7.Controls.Add(Me.ave2)
        Me.TabPage7.Controls.Add(Me.ave1)
        Me.TabPage7.Controls.Add(Me.sin9)
        Me.TabPage7.Controls.Add(Me.sin8)
        Me.TabPage7.Controls.Add(Me.sin7)
        Me.TabPage7.Controls.Add(Me.sin6)
        Me.TabPage7.Controls.Add(Me.sin5)
        Me.TabPage7.Controls.Add(Me.sin4)
        Me.TabPage7.Controls.Add(Me.sin3)
        Me.TabPage7.Controls.Add(Me.sin2)
        Me.TabPage7.Controls.Add(Me.sin1)
        Me.TabPage7.Controls.Add(Me.par)
        Me.TabPage7.Controls.Add(Me.par9)
        Me.TabPage7.Controls.Add(Me.par8)
        Me.TabPage7.Controls.Add(Me.par7)
        Me.TabPage7.Controls.Add(Me.par6)
        Me.TabPage7.Controls.Add(Me.par5)
        Me.TabPage7.Controls.Add(Me.par4)
        Me.TabPage7.Controls.Add(Me.par3)
        Me.TabPage7.Controls.Add(Me.par2)
        Me.TabPage7.Controls.Add(Me.par1)
        Me.TabPage7.Controls.Add(Me.hole)
        Me.TabPage7.Controls.Add(Me.hole9)
        Me.TabPage7.Controls.Add(Me.hole8)
        Me.TabPage7.Controls.Add(Me.hole7)
        Me.TabPage7.Controls.Add(Me.hole6)
        Me.TabPage7.Controls.Add(Me.hole5)
        Me.TabPage7.Controls.Add(Me.hole4)
        Me.TabPage7.Controls.Add(Me.hole3)
        Me.TabPage7.Controls.Add(Me.hole2)
        Me.TabPage7.Controls.Add(Me.hole1)
        Me.TabPage7.Controls.Add(Me.lblTeeGreen)
        Me.TabPage7.Controls.Add(Me.lblBack)
        Me.TabPage7.Controls.Add(Me.lblFront)
        Me.TabPage7.Controls.Add(Me.pbBack)
        Me.TabPage7.Controls.Add(Me.pbFront)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Size = New System.Drawing.Size(717, 455)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "最新スコア"
        '
        'parkijun
        '
        Me.parkijun.Location = New System.Drawing.Point(529, 4)
        Me.parkijun.Name = "parkijun"
        Me.parkijun.Size = New System.Drawing.Size(79, 21)
        Me.parkijun.TabIndex = 84
        Me.parkijun.Text = "パー基準"
        Me.parkijun.UseVisualStyleBackColor = True
        '
        'btnSaisin
        '
        Me.btnSaisin.Location = New System.Drawing.Point(613, 4)
        Me.btnSaisin.Name = "btnSaisin"
        Me.btnSaisin.Size = New System.Drawing.Size(79, 21)
        Me.btnSaisin.TabIndex = 83
        Me.btnSaisin.Text = "推移グラフ"
        Me.btnSaisin.UseVisualStyleBackColor = True
        '
        'sint2
        '
        Me.sint2.Location = New System.Drawing.Point(658, 382)
        Me.sint2.Name = "sint2"
        Me.sint2.Size = New System.Drawing.Size(31, 19)
        Me.sint2.TabIndex = 82
        Me.sint2.Text = "9"
        Me.sint2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sint1
        '
        Me.sint1.Location = New System.Drawing.Point(658, 167)
        Me.sint1.Name = "sint1"
        Me.sint1.Size = New System.Drawing.Size(31, 19)
        Me.sint1.TabIndex = 81
        Me.sint1.Text = "9"
        Me.sint1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave18
        '
        Me.ave18.Location = New System.Drawing.Point(628, 382)
        Me.ave18.Name = "ave18"
        Me.ave18.Size = New System.Drawing.Size(31, 19)
        Me.ave18.TabIndex = 80
        Me.ave18.Text = "9"
        Me.ave18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave17
        '
        Me.ave17.Location = New System.Drawing.Point(568, 382)
        Me.ave17.Name = "ave17"
        Me.ave17.Size = New System.Drawing.Size(31, 19)
        Me.ave17.TabIndex = 79
        Me.ave17.Text = "8"
        Me.ave17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave16
        '
        Me.ave16.Location = New System.Drawing.Point(508, 382)
        Me.ave16.Name = "ave16"
        Me.ave16.Size = New System.Drawing.Size(31, 19)
        Me.ave16.TabIndex = 78
        Me.ave16.Text = "7"
        Me.ave16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave15
        '
        Me.ave15.Location = New System.Drawing.Point(448, 382)
        Me.ave15.Name = "ave15"
        Me.ave15.Size = New System.Drawing.Size(31, 19)
        Me.ave15.TabIndex = 77
        Me.ave15.Text = "6"
        Me.ave15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave14
        '
        Me.ave14.Location = New System.Drawing.Point(388, 382)
        Me.ave14.Name = "ave14"
        Me.ave14.Size = New System.Drawing.Size(31, 19)
        Me.ave14.TabIndex = 76
        Me.ave14.Text = "5"
        Me.ave14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave13
        '
        Me.ave13.Location = New System.Drawing.Point(328, 382)
        Me.ave13.Name = "ave13"
        Me.ave13.Size = New System.Drawing.Size(31, 19)
        Me.ave13.TabIndex = 75
        Me.ave13.Text = "4"
        Me.ave13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave12
        '
        Me.ave12.Location = New System.Drawing.Point(268, 382)
        Me.ave12.Name = "ave12"
        Me.ave12.Size = New System.Drawing.Size(31, 19)
        Me.ave12.TabIndex = 74
        Me.ave12.Text = "3"
        Me.ave12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave11
        '
        Me.ave11.Location = New System.Drawing.Point(208, 382)
        Me.ave11.Name = "ave11"
        Me.ave11.Size = New System.Drawing.Size(31, 19)
        Me.ave11.TabIndex = 73
        Me.ave11.Text = "2"
        Me.ave11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave10
        '
        Me.ave10.Location = New System.Drawing.Point(148, 382)
        Me.ave10.Name = "ave10"
        Me.ave10.Size = New System.Drawing.Size(31, 19)
        Me.ave10.TabIndex = 72
        Me.ave10.Text = "1"
        Me.ave10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin18
        '
        Me.sin18.Location = New System.Drawing.Point(598, 382)
        Me.sin18.Name = "sin18"
        Me.sin18.Size = New System.Drawing.Size(31, 19)
        Me.sin18.TabIndex = 71
        Me.sin18.Text = "9"
        Me.sin18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin17
        '
        Me.sin17.Location = New System.Drawing.Point(538, 382)
        Me.sin17.Name = "sin17"
        Me.sin17.Size = New System.Drawing.Size(31, 19)
        Me.sin17.TabIndex = 70
        Me.sin17.Text = "8"
        Me.sin17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin16
        '
        Me.sin16.Location = New System.Drawing.Point(478, 382)
        Me.sin16.Name = "sin16"
        Me.sin16.Size = New System.Drawing.Size(31, 19)
        Me.sin16.TabIndex = 69
        Me.sin16.Text = "7"
        Me.sin16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin15
        '
        Me.sin15.Location = New System.Drawing.Point(418, 382)
        Me.sin15.Name = "sin15"
        Me.sin15.Size = New System.Drawing.Size(31, 19)
        Me.sin15.TabIndex = 68
        Me.sin15.Text = "6"
        Me.sin15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin14
        '
        Me.sin14.Location = New System.Drawing.Point(358, 382)
        Me.sin14.Name = "sin14"
        Me.sin14.Size = New System.Drawing.Size(31, 19)
        Me.sin14.TabIndex = 67
        Me.sin14.Text = "5"
        Me.sin14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin13
        '
        Me.sin13.Location = New System.Drawing.Point(298, 382)
        Me.sin13.Name = "sin13"
        Me.sin13.Size = New System.Drawing.Size(31, 19)
        Me.sin13.TabIndex = 66
        Me.sin13.Text = "4"
        Me.sin13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin12
        '
        Me.sin12.Location = New System.Drawing.Point(238, 382)
        Me.sin12.Name = "sin12"
        Me.sin12.Size = New System.Drawing.Size(31, 19)
        Me.sin12.TabIndex = 65
        Me.sin12.Text = "3"
        Me.sin12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin11
        '
        Me.sin11.Location = New System.Drawing.Point(178, 382)
        Me.sin11.Name = "sin11"
        Me.sin11.Size = New System.Drawing.Size(31, 19)
        Me.sin11.TabIndex = 64
        Me.sin11.Text = "2"
        Me.sin11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sin10
        '
        Me.sin10.Location = New System.Drawing.Point(118, 382)
        Me.sin10.Name = "sin10"
        Me.sin10.Size = New System.Drawing.Size(31, 19)
        Me.sin10.TabIndex = 63
        Me.sin10.Text = "1"
        Me.sin10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(74, 400)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(45, 19)
        Me.TextBox83.TabIndex = 62
        Me.TextBox83.Text = "PAR"
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par18
        '
        Me.par18.Location = New System.Drawing.Point(598, 400)
        Me.par18.Name = "par18"
        Me.par18.Size = New System.Drawing.Size(61, 19)
        Me.par18.TabIndex = 61
        Me.par18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par17
        '
        Me.par17.Location = New System.Drawing.Point(538, 400)
        Me.par17.Name = "par17"
        Me.par17.Size = New System.Drawing.Size(61, 19)
        Me.par17.TabIndex = 60
        Me.par17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par16
        '
        Me.par16.Location = New System.Drawing.Point(478, 400)
        Me.par16.Name = "par16"
        Me.par16.Size = New System.Drawing.Size(61, 19)
        Me.par16.TabIndex = 59
        Me.par16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par15
        '
        Me.par15.Location = New System.Drawing.Point(418, 400)
        Me.par15.Name = "par15"
        Me.par15.Size = New System.Drawing.Size(61, 19)
        Me.par15.TabIndex = 58
        Me.par15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par14
        '
        Me.par14.Location = New System.Drawing.Point(358, 400)
        Me.par14.Name = "par14"
        Me.par14.Size = New System.Drawing.Size(61, 19)
        Me.par14.TabIndex = 57
        Me.par14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par13
        '
        Me.par13.Location = New System.Drawing.Point(298, 400)
        Me.par13.Name = "par13"
        Me.par13.Size = New System.Drawing.Size(61, 19)
        Me.par13.TabIndex = 56
        Me.par13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par12
        '
        Me.par12.Location = New System.Drawing.Point(238, 400)
        Me.par12.Name = "par12"
        Me.par12.Size = New System.Drawing.Size(61, 19)
        Me.par12.TabIndex = 55
        Me.par12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par11
        '
        Me.par11.Location = New System.Drawing.Point(178, 400)
        Me.par11.Name = "par11"
        Me.par11.Size = New System.Drawing.Size(61, 19)
        Me.par11.TabIndex = 54
        Me.par11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par10
        '
        Me.par10.Location = New System.Drawing.Point(118, 400)
        Me.par10.Name = "par10"
        Me.par10.Size = New System.Drawing.Size(61, 19)
        Me.par10.TabIndex = 53
        Me.par10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(74, 418)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(45, 19)
        Me.TextBox98.TabIndex = 52
        Me.TextBox98.Text = "HOLE"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole18
        '
        Me.hole18.Location = New System.Drawing.Point(598, 418)
        Me.hole18.Name = "hole18"
        Me.hole18.Size = New System.Drawing.Size(61, 19)
        Me.hole18.TabIndex = 51
        Me.hole18.Text = "18"
        Me.hole18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole17
        '
        Me.hole17.Location = New System.Drawing.Point(538, 418)
        Me.hole17.Name = "hole17"
        Me.hole17.Size = New System.Drawing.Size(61, 19)
        Me.hole17.TabIndex = 50
        Me.hole17.Text = "17"
        Me.hole17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole16
        '
        Me.hole16.Location = New System.Drawing.Point(478, 418)
        Me.hole16.Name = "hole16"
        Me.hole16.Size = New System.Drawing.Size(61, 19)
        Me.hole16.TabIndex = 49
        Me.hole16.Text = "16"
        Me.hole16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole15
        '
        Me.hole15.Location = New System.Drawing.Point(418, 418)
        Me.hole15.Name = "hole15"
        Me.hole15.Size = New System.Drawing.Size(61, 19)
        Me.hole15.TabIndex = 48
        Me.hole15.Text = "15"
        Me.hole15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole14
        '
        Me.hole14.Location = New System.Drawing.Point(358, 418)
        Me.hole14.Name = "hole14"
        Me.hole14.Size = New System.Drawing.Size(61, 19)
        Me.hole14.TabIndex = 47
        Me.hole14.Text = "14"
        Me.hole14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole13
        '
        Me.hole13.Location = New System.Drawing.Point(298, 418)
        Me.hole13.Name = "hole13"
        Me.hole13.Size = New System.Drawing.Size(61, 19)
        Me.hole13.TabIndex = 46
        Me.hole13.Text = "13"
        Me.hole13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole12
        '
        Me.hole12.Location = New System.Drawing.Point(238, 418)
        Me.hole12.Name = "hole12"
        Me.hole12.Size = New System.Drawing.Size(61, 19)
        Me.hole12.TabIndex = 45
        Me.hole12.Text = "12"
        Me.hole12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole11
        '
        Me.hole11.Location = New System.Drawing.Point(178, 418)
        Me.hole11.Name = "hole11"
        Me.hole11.Size = New System.Drawing.Size(61, 19)
        Me.hole11.TabIndex = 44
        Me.hole11.Text = "11"
        Me.hole11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole10
        '
        Me.hole10.Location = New System.Drawing.Point(118, 418)
        Me.hole10.Name = "hole10"
        Me.hole10.Size = New System.Drawing.Size(61, 19)
        Me.hole10.TabIndex = 43
        Me.hole10.Text = "10"
        Me.hole10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave9
        '
        Me.ave9.Location = New System.Drawing.Point(628, 167)
        Me.ave9.Name = "ave9"
        Me.ave9.Size = New System.Drawing.Size(31, 19)
        Me.ave9.TabIndex = 42
        Me.ave9.Text = "9"
        Me.ave9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave8
        '
        Me.ave8.Location = New System.Drawing.Point(568, 167)
        Me.ave8.Name = "ave8"
        Me.ave8.Size = New System.Drawing.Size(31, 19)
        Me.ave8.TabIndex = 41
        Me.ave8.Text = "8"
        Me.ave8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave7
        '
        Me.ave7.Location = New System.Drawing.Point(508, 167)
        Me.ave7.Name = "ave7"
        Me.ave7.Size = New System.Drawing.Size(31, 19)
        Me.ave7.TabIndex = 40
        Me.ave7.Text = "7"
        Me.ave7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave6
        '
        Me.ave6.Location = New System.Drawing.Point(448, 167)
        Me.ave6.Name = "ave6"
        Me.ave6.Size = New System.Drawing.Size(31, 19)
        Me.ave6.TabIndex = 39
        Me.ave6.Text = "6"
        Me.ave6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave5
        '
        Me.ave5.Location = New System.Drawing.Point(388, 167)
        Me.ave5.Name = "ave5"
        Me.ave5.Size = New System.Drawing.Size(31, 19)
        Me.ave5.TabIndex = 38
        Me.ave5.Text = "5"
        Me.ave5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave4
        '
        Me.ave4.Location = New System.Drawing.Point(328, 167)
        Me.ave4.Name = "ave4"
        Me.ave4.Size = New System.Drawing.Size(31, 19)
        Me.ave4.TabIndex = 37
        Me.ave4.Text = "4"
        Me.ave4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave3
        '
        Me.ave3.Location = New System.Drawing.Point(268, 167)
        Me.ave3.Name = "ave3"
        Me.ave3.Size = New System.Drawing.Size(31, 19)
        Me.ave3.TabIndex = 36
        Me.ave3.Text = "3"
        Me.ave3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave2
        '
        Me.ave2.Location = New System.Drawing.Point(208, 167)
        Me.ave2.Name = "ave2"
        Me.ave2.Size = New System.Drawing.Size(31, 19)
        Me.ave2.TabIndex = 35
        Me.ave2.Text = "2"
        Me.ave2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ave1
        '
        Me.ave1.Location = New System.Drawing.Point(148, 167)
        Me.ave1.Name = "ave1"
        Me.ave1.Size = New System.Drawing.Size(31, 19)
        Me.ave1.TabIndex = 34
        Me.ave1.Text = "1"
        '
    End Sub

End Class
