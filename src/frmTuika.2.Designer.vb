Partial Class frmTuika
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        '
        'yard1
        '
        Me.yard1.Location = New System.Drawing.Point(78, 67)
        Me.yard1.MaxLength = 3
        Me.yard1.Name = "yard1"
        Me.yard1.Size = New System.Drawing.Size(50, 19)
        Me.yard1.TabIndex = 21
        Me.yard1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par_bg
        '
        Me.par_bg.BackColor = System.Drawing.SystemColors.Window
        Me.par_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par_bg.Location = New System.Drawing.Point(551, 228)
        Me.par_bg.Name = "par_bg"
        Me.par_bg.ReadOnly = True
        Me.par_bg.Size = New System.Drawing.Size(42, 19)
        Me.par_bg.TabIndex = 134
        Me.par_bg.TabStop = False
        Me.par_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par1
        '
        Me.par1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par1.Location = New System.Drawing.Point(127, 67)
        Me.par1.MaxLength = 2
        Me.par1.Name = "par1"
        Me.par1.Size = New System.Drawing.Size(42, 19)
        Me.par1.TabIndex = 31
        Me.par1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard_bg
        '
        Me.yard_bg.BackColor = System.Drawing.SystemColors.Window
        Me.yard_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard_bg.Location = New System.Drawing.Point(502, 228)
        Me.yard_bg.Name = "yard_bg"
        Me.yard_bg.ReadOnly = True
        Me.yard_bg.Size = New System.Drawing.Size(50, 19)
        Me.yard_bg.TabIndex = 133
        Me.yard_bg.TabStop = False
        Me.yard_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco1
        '
        Me.sco1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco1.Location = New System.Drawing.Point(167, 67)
        Me.sco1.MaxLength = 2
        Me.sco1.Name = "sco1"
        Me.sco1.Size = New System.Drawing.Size(50, 19)
        Me.sco1.TabIndex = 41
        Me.sco1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox7.Location = New System.Drawing.Point(432, 228)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(71, 19)
        Me.TextBox7.TabIndex = 132
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "BACK9"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put1
        '
        Me.put1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put1.Location = New System.Drawing.Point(216, 67)
        Me.put1.MaxLength = 2
        Me.put1.Name = "put1"
        Me.put1.Size = New System.Drawing.Size(40, 19)
        Me.put1.TabIndex = 51
        Me.put1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo18
        '
        Me.memo18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo18.Location = New System.Drawing.Point(716, 210)
        Me.memo18.Name = "memo18"
        Me.memo18.Size = New System.Drawing.Size(123, 19)
        Me.memo18.TabIndex = 142
        '
        'hol2
        '
        Me.hol2.BackColor = System.Drawing.SystemColors.Window
        Me.hol2.Location = New System.Drawing.Point(8, 84)
        Me.hol2.Name = "hol2"
        Me.hol2.ReadOnly = True
        Me.hol2.Size = New System.Drawing.Size(36, 19)
        Me.hol2.TabIndex = 16
        Me.hol2.TabStop = False
        Me.hol2.Text = "2"
        Me.hol2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put18
        '
        Me.put18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put18.Location = New System.Drawing.Point(639, 210)
        Me.put18.MaxLength = 2
        Me.put18.Name = "put18"
        Me.put18.Size = New System.Drawing.Size(40, 19)
        Me.put18.TabIndex = 105
        Me.put18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard2
        '
        Me.yard2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard2.Location = New System.Drawing.Point(78, 84)
        Me.yard2.MaxLength = 3
        Me.yard2.Name = "yard2"
        Me.yard2.Size = New System.Drawing.Size(50, 19)
        Me.yard2.TabIndex = 22
        Me.yard2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco18
        '
        Me.sco18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco18.Location = New System.Drawing.Point(590, 210)
        Me.sco18.MaxLength = 2
        Me.sco18.Name = "sco18"
        Me.sco18.Size = New System.Drawing.Size(50, 19)
        Me.sco18.TabIndex = 96
        Me.sco18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par2
        '
        Me.par2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par2.Location = New System.Drawing.Point(127, 84)
        Me.par2.MaxLength = 2
        Me.par2.Name = "par2"
        Me.par2.Size = New System.Drawing.Size(42, 19)
        Me.par2.TabIndex = 32
        Me.par2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par18
        '
        Me.par18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par18.Location = New System.Drawing.Point(551, 210)
        Me.par18.MaxLength = 2
        Me.par18.Name = "par18"
        Me.par18.Size = New System.Drawing.Size(42, 19)
        Me.par18.TabIndex = 87
        Me.par18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco2
        '
        Me.sco2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco2.Location = New System.Drawing.Point(167, 84)
        Me.sco2.MaxLength = 2
        Me.sco2.Name = "sco2"
        Me.sco2.Size = New System.Drawing.Size(50, 19)
        Me.sco2.TabIndex = 42
        Me.sco2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard18
        '
        Me.yard18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard18.Location = New System.Drawing.Point(502, 210)
        Me.yard18.MaxLength = 3
        Me.yard18.Name = "yard18"
        Me.yard18.Size = New System.Drawing.Size(50, 19)
        Me.yard18.TabIndex = 78
        Me.yard18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put2
        '
        Me.put2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put2.Location = New System.Drawing.Point(216, 84)
        Me.put2.MaxLength = 2
        Me.put2.Name = "put2"
        Me.put2.Size = New System.Drawing.Size(40, 19)
        Me.put2.TabIndex = 52
        Me.put2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol18
        '
        Me.hol18.BackColor = System.Drawing.SystemColors.Window
        Me.hol18.Location = New System.Drawing.Point(432, 210)
        Me.hol18.Name = "hol18"
        Me.hol18.ReadOnly = True
        Me.hol18.Size = New System.Drawing.Size(36, 19)
        Me.hol18.TabIndex = 126
        Me.hol18.TabStop = False
        Me.hol18.Text = "9"
        Me.hol18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol3
        '
        Me.hol3.BackColor = System.Drawing.SystemColors.Window
        Me.hol3.Location = New System.Drawing.Point(8, 102)
        Me.hol3.Name = "hol3"
        Me.hol3.ReadOnly = True
        Me.hol3.Size = New System.Drawing.Size(36, 19)
        Me.hol3.TabIndex = 21
        Me.hol3.TabStop = False
        Me.hol3.Text = "3"
        Me.hol3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo17
        '
        Me.memo17.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo17.Location = New System.Drawing.Point(716, 192)
        Me.memo17.Name = "memo17"
        Me.memo17.Size = New System.Drawing.Size(123, 19)
        Me.memo17.TabIndex = 141
        '
        'yard3
        '
        Me.yard3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard3.Location = New System.Drawing.Point(78, 102)
        Me.yard3.MaxLength = 3
        Me.yard3.Name = "yard3"
        Me.yard3.Size = New System.Drawing.Size(50, 19)
        Me.yard3.TabIndex = 23
        Me.yard3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put17
        '
        Me.put17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put17.Location = New System.Drawing.Point(639, 192)
        Me.put17.MaxLength = 2
        Me.put17.Name = "put17"
        Me.put17.Size = New System.Drawing.Size(40, 19)
        Me.put17.TabIndex = 104
        Me.put17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par3
        '
        Me.par3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par3.Location = New System.Drawing.Point(127, 102)
        Me.par3.MaxLength = 2
        Me.par3.Name = "par3"
        Me.par3.Size = New System.Drawing.Size(42, 19)
        Me.par3.TabIndex = 33
        Me.par3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco17
        '
        Me.sco17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco17.Location = New System.Drawing.Point(590, 192)
        Me.sco17.MaxLength = 2
        Me.sco17.Name = "sco17"
        Me.sco17.Size = New System.Drawing.Size(50, 19)
        Me.sco17.TabIndex = 95
        Me.sco17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco3
        '
        Me.sco3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco3.Location = New System.Drawing.Point(167, 102)
        Me.sco3.MaxLength = 2
        Me.sco3.Name = "sco3"
        Me.sco3.Size = New System.Drawing.Size(50, 19)
        Me.sco3.TabIndex = 43
        Me.sco3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par17
        '
        Me.par17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par17.Location = New System.Drawing.Point(551, 192)
        Me.par17.MaxLength = 2
        Me.par17.Name = "par17"
        Me.par17.Size = New System.Drawing.Size(42, 19)
        Me.par17.TabIndex = 86
        Me.par17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put3
        '
        Me.put3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put3.Location = New System.Drawing.Point(216, 102)
        Me.put3.MaxLength = 2
        Me.put3.Name = "put3"
        Me.put3.Size = New System.Drawing.Size(40, 19)
        Me.put3.TabIndex = 53
        Me.put3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard17
        '
        Me.yard17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard17.Location = New System.Drawing.Point(502, 192)
        Me.yard17.MaxLength = 3
        Me.yard17.Name = "yard17"
        Me.yard17.Size = New System.Drawing.Size(50, 19)
        Me.yard17.TabIndex = 77
        Me.yard17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol4
        '
        Me.hol4.BackColor = System.Drawing.SystemColors.Window
        Me.hol4.Location = New System.Drawing.Point(8, 120)
        Me.hol4.Name = "hol4"
        Me.hol4.ReadOnly = True
        Me.hol4.Size = New System.Drawing.Size(36, 19)
        Me.hol4.TabIndex = 26
        Me.hol4.TabStop = False
        Me.hol4.Text = "4"
        Me.hol4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol17
        '
        Me.hol17.BackColor = System.Drawing.SystemColors.Window
        Me.hol17.Location = New System.Drawing.Point(432, 192)
        Me.hol17.Name = "hol17"
        Me.hol17.ReadOnly = True
        Me.hol17.Size = New System.Drawing.Size(36, 19)
        Me.hol17.TabIndex = 120
        Me.hol17.TabStop = False
        Me.hol17.Text = "8"
        Me.hol17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard4
        '
        Me.yard4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard4.Location = New System.Drawing.Point(78, 120)
        Me.yard4.MaxLength = 3
        Me.yard4.Name = "yard4"
        Me.yard4.Size = New System.Drawing.Size(50, 19)
        Me.yard4.TabIndex = 24
        Me.yard4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo16
        '
        Me.memo16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo16.Location = New System.Drawing.Point(716, 174)
        Me.memo16.Name = "memo16"
        Me.memo16.Size = New System.Drawing.Size(123, 19)
        Me.memo16.TabIndex = 140
        '
        'par4
        '
        Me.par4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par4.Location = New System.Drawing.Point(127, 120)
        Me.par4.MaxLength = 2
        Me.par4.Name = "par4"
        Me.par4.Size = New System.Drawing.Size(42, 19)
        Me.par4.TabIndex = 34
        Me.par4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put16
        '
        Me.put16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put16.Location = New System.Drawing.Point(639, 174)
        Me.put16.MaxLength = 2
        Me.put16.Name = "put16"
        Me.put16.Size = New System.Drawing.Size(40, 19)
        Me.put16.TabIndex = 103
        Me.put16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco4
        '
        Me.sco4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco4.Location = New System.Drawing.Point(167, 120)
        Me.sco4.MaxLength = 2
        Me.sco4.Name = "sco4"
        Me.sco4.Size = New System.Drawing.Size(50, 19)
        Me.sco4.TabIndex = 44
        Me.sco4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco16
        '
        Me.sco16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco16.Location = New System.Drawing.Point(590, 174)
        Me.sco16.MaxLength = 2
        Me.sco16.Name = "sco16"
        Me.sco16.Size = New System.Drawing.Size(50, 19)
        Me.sco16.TabIndex = 94
        Me.sco16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put4
        '
        Me.put4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put4.Location = New System.Drawing.Point(216, 120)
        Me.put4.MaxLength = 2
        Me.put4.Name = "put4"
        Me.put4.Size = New System.Drawing.Size(40, 19)
        Me.put4.TabIndex = 54
        Me.put4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par16
        '
        Me.par16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par16.Location = New System.Drawing.Point(551, 174)
        Me.par16.MaxLength = 2
        Me.par16.Name = "par16"
        Me.par16.Size = New System.Drawing.Size(42, 19)
        Me.par16.TabIndex = 85
        Me.par16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo
        '
        Me.memo.BackColor = System.Drawing.SystemColors.Window
        Me.memo.Location = New System.Drawing.Point(294, 49)
        Me.memo.Name = "memo"
        Me.memo.ReadOnly = True
        Me.memo.Size = New System.Drawing.Size(123, 19)
        Me.memo.TabIndex = 31
        Me.memo.TabStop = False
        Me.memo.Text = "メモ"
        Me.memo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard16
        '
        Me.yard16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard16.Location = New System.Drawing.Point(502, 174)
        Me.yard16.MaxLength = 3
        Me.yard16.Name = "yard16"
        Me.yard16.Size = New System.Drawing.Size(50, 19)
        Me.yard16.TabIndex = 76
        Me.yard16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo1
        '
        Me.memo1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo1.Location = New System.Drawing.Point(294, 67)
        Me.memo1.Name = "memo1"
        Me.memo1.Size = New System.Drawing.Size(123, 19)
        Me.memo1.TabIndex = 115
        '
        'hol16
        '
        Me.hol16.BackColor = System.Drawing.SystemColors.Window
        Me.hol16.Location = New System.Drawing.Point(432, 174)
        Me.hol16.Name = "hol16"
        Me.hol16.ReadOnly = True
        Me.hol16.Size = New System.Drawing.Size(36, 19)
        Me.hol16.TabIndex = 114
        Me.hol16.TabStop = False
        Me.hol16.Text = "7"
        Me.hol16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo2
        '
        Me.memo2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo2.Location = New System.Drawing.Point(294, 84)
        Me.memo2.Name = "memo2"
        Me.memo2.Size = New System.Drawing.Size(123, 19)
        Me.memo2.TabIndex = 116
        '
        'memo15
        '
        Me.memo15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo15.Location = New System.Drawing.Point(716, 156)
        Me.memo15.Name = "memo15"
        Me.memo15.Size = New System.Drawing.Size(123, 19)
        Me.memo15.TabIndex = 139
        '
        'memo3
        '
        Me.memo3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo3.Location = New System.Drawing.Point(294, 102)
        Me.memo3.Name = "memo3"
        Me.memo3.Size = New System.Drawing.Size(123, 19)
        Me.memo3.TabIndex = 117
        '
        'put15
        '
        Me.put15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put15.Location = New System.Drawing.Point(639, 156)
        Me.put15.MaxLength = 2
        Me.put15.Name = "put15"
        Me.put15.Size = New System.Drawing.Size(40, 19)
        Me.put15.TabIndex = 102
        Me.put15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo4
        '
        Me.memo4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo4.Location = New System.Drawing.Point(294, 120)
        Me.memo4.Name = "memo4"
        Me.memo4.Size = New System.Drawing.Size(123, 19)
        Me.memo4.TabIndex = 118
        '
        'sco15
        '
        Me.sco15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco15.Location = New System.Drawing.Point(590, 156)
        Me.sco15.MaxLength = 2
        Me.sco15.Name = "sco15"
        Me.sco15.Size = New System.Drawing.Size(50, 19)
        Me.sco15.TabIndex = 93
        Me.sco15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol5
        '
        Me.hol5.BackColor = System.Drawing.SystemColors.Window
        Me.hol5.Location = New System.Drawing.Point(8, 138)
        Me.hol5.Name = "hol5"
        Me.hol5.ReadOnly = True
        Me.hol5.Size = New System.Drawing.Size(36, 19)
        Me.hol5.TabIndex = 36
        Me.hol5.TabStop = False
        Me.hol5.Text = "5"
        Me.hol5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par15
        '
        Me.par15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par15.Location = New System.Drawing.Point(551, 156)
        Me.par15.MaxLength = 2
        Me.par15.Name = "par15"
        Me.par15.Size = New System.Drawing.Size(42, 19)
        Me.par15.TabIndex = 84
        Me.par15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard5
        '
        Me.yard5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard5.Location = New System.Drawing.Point(78, 138)
        Me.yard5.MaxLength = 3
        Me.yard5.Name = "yard5"
        Me.yard5.Size = New System.Drawing.Size(50, 19)
        Me.yard5.TabIndex = 25
        Me.yard5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard15
        '
        Me.yard15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard15.Location = New System.Drawing.Point(502, 156)
        Me.yard15.MaxLength = 3
        Me.yard15.Name = "yard15"
        Me.yard15.Size = New System.Drawing.Size(50, 19)
        Me.yard15.TabIndex = 75
        Me.yard15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par5
        '
        Me.par5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par5.Location = New System.Drawing.Point(127, 138)
        Me.par5.MaxLength = 2
        Me.par5.Name = "par5"
        Me.par5.Size = New System.Drawing.Size(42, 19)
        Me.par5.TabIndex = 35
        Me.par5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol15
        '
        Me.hol15.BackColor = System.Drawing.SystemColors.Window
        Me.hol15.Location = New System.Drawing.Point(432, 156)
        Me.hol15.Name = "hol15"
        Me.hol15.ReadOnly = True
        Me.hol15.Size = New System.Drawing.Size(36, 19)
        Me.hol15.TabIndex = 108
        Me.hol15.TabStop = False
        Me.hol15.Text = "6"
        Me.hol15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco5
        '
        Me.sco5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco5.Location = New System.Drawing.Point(167, 138)
        Me.sco5.MaxLength = 2
        Me.sco5.Name = "sco5"
        Me.sco5.Size = New System.Drawing.Size(50, 19)
        Me.sco5.TabIndex = 45
        Me.sco5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo14
        '
        Me.memo14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo14.Location = New System.Drawing.Point(716, 138)
        Me.memo14.Name = "memo14"
        Me.memo14.Size = New System.Drawing.Size(123, 19)
        Me.memo14.TabIndex = 138
        '
        'put5
        '
        Me.put5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put5.Location = New System.Drawing.Point(216, 138)
        Me.put5.MaxLength = 2
        Me.put5.Name = "put5"
        Me.put5.Size = New System.Drawing.Size(40, 19)
        Me.put5.TabIndex = 55
        Me.put5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put14
        '
        Me.put14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put14.Location = New System.Drawing.Point(639, 138)
        Me.put14.MaxLength = 2
        Me.put14.Name = "put14"
        Me.put14.Size = New System.Drawing.Size(40, 19)
        Me.put14.TabIndex = 101
        Me.put14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo5
        '
        Me.memo5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo5.Location = New System.Drawing.Point(294, 138)
        Me.memo5.Name = "memo5"
        Me.memo5.Size = New System.Drawing.Size(123, 19)
        Me.memo5.TabIndex = 119
        '
        'sco14
        '
        Me.sco14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco14.Location = New System.Drawing.Point(590, 138)
        Me.sco14.MaxLength = 2
        Me.sco14.Name = "sco14"
        Me.sco14.Size = New System.Drawing.Size(50, 19)
        Me.sco14.TabIndex = 92
        Me.sco14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol6
        '
        Me.hol6.BackColor = System.Drawing.SystemColors.Window
        Me.hol6.Location = New System.Drawing.Point(8, 156)
        Me.hol6.Name = "hol6"
        Me.hol6.ReadOnly = True
        Me.hol6.Size = New System.Drawing.Size(36, 19)
        Me.hol6.TabIndex = 42
        Me.hol6.TabStop = False
        Me.hol6.Text = "6"
        Me.hol6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par14
        '
        Me.par14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par14.Location = New System.Drawing.Point(551, 138)
        Me.par14.MaxLength = 2
        Me.par14.Name = "par14"
        Me.par14.Size = New System.Drawing.Size(42, 19)
        Me.par14.TabIndex = 83
        Me.par14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard6
        '
        Me.yard6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard6.Location = New System.Drawing.Point(78, 156)
        Me.yard6.MaxLength = 3
        Me.yard6.Name = "yard6"
        Me.yard6.Size = New System.Drawing.Size(50, 19)
        Me.yard6.TabIndex = 26
        Me.yard6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard14
        '
        Me.yard14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard14.Location = New System.Drawing.Point(502, 138)
        Me.yard14.MaxLength = 3
        Me.yard14.Name = "yard14"
        Me.yard14.Size = New System.Drawing.Size(50, 19)
        Me.yard14.TabIndex = 74
        Me.yard14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par6
        '
        Me.par6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par6.Location = New System.Drawing.Point(127, 156)
        Me.par6.MaxLength = 2
        Me.par6.Name = "par6"
        Me.par6.Size = New System.Drawing.Size(42, 19)
        Me.par6.TabIndex = 36
        Me.par6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol14
        '
        Me.hol14.BackColor = System.Drawing.SystemColors.Window
        Me.hol14.Location = New System.Drawing.Point(432, 138)
        Me.hol14.Name = "hol14"
        Me.hol14.ReadOnly = True
        Me.hol14.Size = New System.Drawing.Size(36, 19)
        Me.hol14.TabIndex = 102
        Me.hol14.TabStop = False
        Me.hol14.Text = "5"
        Me.hol14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco6
        '
        Me.sco6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco6.Location = New System.Drawing.Point(167, 156)
        Me.sco6.MaxLength = 2
        Me.sco6.Name = "sco6"
        Me.sco6.Size = New System.Drawing.Size(50, 19)
        Me.sco6.TabIndex = 46
        Me.sco6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo13
        '
        Me.memo13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo13.Location = New System.Drawing.Point(716, 120)
        Me.memo13.Name = "memo13"
        Me.memo13.Size = New System.Drawing.Size(123, 19)
        Me.memo13.TabIndex = 137
        '
        'put6
        '
        Me.put6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put6.Location = New System.Drawing.Point(216, 156)
        Me.put6.MaxLength = 2
        Me.put6.Name = "put6"
        Me.put6.Size = New System.Drawing.Size(40, 19)
        Me.put6.TabIndex = 56
        Me.put6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo12
        '
        Me.memo12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo12.Location = New System.Drawing.Point(716, 102)
        Me.memo12.Name = "memo12"
        Me.memo12.Size = New System.Drawing.Size(123, 19)
        Me.memo12.TabIndex = 136
        '
        'memo6
        '
        Me.memo6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo6.Location = New System.Drawing.Point(294, 156)
        Me.memo6.Name = "memo6"
        Me.memo6.Size = New System.Drawing.Size(123, 19)
        Me.memo6.TabIndex = 120
        '
        'memo11
        '
        Me.memo11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo11.Location = New System.Drawing.Point(716, 84)
        Me.memo11.Name = "memo11"
        Me.memo11.Size = New System.Drawing.Size(123, 19)
        Me.memo11.TabIndex = 135
        '
        'hol7
        '
        Me.hol7.BackColor = System.Drawing.SystemColors.Window
        Me.hol7.Location = New System.Drawing.Point(8, 174)
        Me.hol7.Name = "hol7"
        Me.hol7.ReadOnly = True
        Me.hol7.Size = New System.Drawing.Size(36, 19)
        Me.hol7.TabIndex = 48
        Me.hol7.TabStop = False
        Me.hol7.Text = "7"
        Me.hol7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo10
        '
        Me.memo10.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo10.Location = New System.Drawing.Point(716, 67)
        Me.memo10.Name = "memo10"
        Me.memo10.Size = New System.Drawing.Size(123, 19)
        Me.memo10.TabIndex = 134
        '
        'yard7
        '
        Me.yard7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard7.Location = New System.Drawing.Point(78, 174)
        Me.yard7.MaxLength = 3
        Me.yard7.Name = "yard7"
        Me.yard7.Size = New System.Drawing.Size(50, 19)
        Me.yard7.TabIndex = 27
        Me.yard7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox49.Location = New System.Drawing.Point(716, 49)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(123, 19)
        Me.TextBox49.TabIndex = 97
        Me.TextBox49.TabStop = False
        Me.TextBox49.Text = "メモ"
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par7
        '
        Me.par7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par7.Location = New System.Drawing.Point(127, 174)
        Me.par7.MaxLength = 2
        Me.par7.Name = "par7"
        Me.par7.Size = New System.Drawing.Size(42, 19)
        Me.par7.TabIndex = 37
        Me.par7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put13
        '
        Me.put13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put13.Location = New System.Drawing.Point(639, 120)
        Me.put13.MaxLength = 2
        Me.put13.Name = "put13"
        Me.put13.Size = New System.Drawing.Size(40, 19)
        Me.put13.TabIndex = 100
        Me.put13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco7
        '
        Me.sco7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco7.Location = New System.Drawing.Point(167, 174)
        Me.sco7.MaxLength = 2
        Me.sco7.Name = "sco7"
        Me.sco7.Size = New System.Drawing.Size(50, 19)
        Me.sco7.TabIndex = 47
        Me.sco7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco13
        '
        Me.sco13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco13.Location = New System.Drawing.Point(590, 120)
        Me.sco13.MaxLength = 2
        Me.sco13.Name = "sco13"
        Me.sco13.Size = New System.Drawing.Size(50, 19)
        Me.sco13.TabIndex = 91
        Me.sco13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put7
        '
        Me.put7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put7.Location = New System.Drawing.Point(216, 174)
        Me.put7.MaxLength = 2
        Me.put7.Name = "put7"
        Me.put7.Size = New System.Drawing.Size(40, 19)
        Me.put7.TabIndex = 57
        Me.put7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par13
        '
        Me.par13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par13.Location = New System.Drawing.Point(551, 120)
        Me.par13.MaxLength = 2
        Me.par13.Name = "par13"
        Me.par13.Size = New System.Drawing.Size(42, 19)
        Me.par13.TabIndex = 82
        Me.par13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo7
        '
        Me.memo7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo7.Location = New System.Drawing.Point(294, 174)
        Me.memo7.Name = "memo7"
        Me.memo7.Size = New System.Drawing.Size(123, 19)
        Me.memo7.TabIndex = 121
        '
        'yard13
        '
        Me.yard13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard13.Location = New System.Drawing.Point(502, 120)
        Me.yard13.MaxLength = 3
        Me.yard13.Name = "yard13"
        Me.yard13.Size = New System.Drawing.Size(50, 19)
        Me.yard13.TabIndex = 73
        Me.yard13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol8
        '
        Me.hol8.BackColor = System.Drawing.SystemColors.Window
        Me.hol8.Location = New System.Drawing.Point(8, 192)
        Me.hol8.Name = "hol8"
        Me.hol8.ReadOnly = True
        Me.hol8.Size = New System.Drawing.Size(36, 19)
        Me.hol8.TabIndex = 54
        Me.hol8.TabStop = False
        Me.hol8.Text = "8"
        Me.hol8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol13
        '
        Me.hol13.BackColor = System.Drawing.SystemColors.Window
        Me.hol13.Location = New System.Drawing.Point(432, 120)
        Me.hol13.Name = "hol13"
        Me.hol13.ReadOnly = True
        Me.hol13.Size = New System.Drawing.Size(36, 19)
        Me.hol13.TabIndex = 92
        Me.hol13.TabStop = False
        Me.hol13.Text = "4"
        Me.hol13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard8
        '
        Me.yard8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard8.Location = New System.Drawing.Point(78, 192)
        Me.yard8.MaxLength = 3
        Me.yard8.Name = "yard8"
        Me.yard8.Size = New System.Drawing.Size(50, 19)
        Me.yard8.TabIndex = 28
        Me.yard8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put12
        '
        Me.put12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put12.Location = New System.Drawing.Point(639, 102)
        Me.put12.MaxLength = 2
        Me.put12.Name = "put12"
        Me.put12.Size = New System.Drawing.Size(40, 19)
        Me.put12.TabIndex = 99
        Me.put12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par8
        '
        Me.par8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par8.Location = New System.Drawing.Point(127, 192)
        Me.par8.MaxLength = 2
        Me.par8.Name = "par8"
        Me.par8.Size = New System.Drawing.Size(42, 19)
        Me.par8.TabIndex = 38
        Me.par8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco12
        '
        Me.sco12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco12.Location = New System.Drawing.Point(590, 102)
        Me.sco12.MaxLength = 2
        Me.sco12.Name = "sco12"
        Me.sco12.Size = New System.Drawing.Size(50, 19)
        Me.sco12.TabIndex = 90
        Me.sco12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco8
        '
        Me.sco8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco8.Location = New System.Drawing.Point(167, 192)
        Me.sco8.MaxLength = 2
        Me.sco8.Name = "sco8"
        Me.sco8.Size = New System.Drawing.Size(50, 19)
        Me.sco8.TabIndex = 48
        Me.sco8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par12
        '
        Me.par12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par12.Location = New System.Drawing.Point(551, 102)
        Me.par12.MaxLength = 2
        Me.par12.Name = "par12"
        Me.par12.Size = New System.Drawing.Size(42, 19)
        Me.par12.TabIndex = 81
        Me.par12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put8
        '
        Me.put8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put8.Location = New System.Drawing.Point(216, 192)
        Me.put8.MaxLength = 2
        Me.put8.Name = "put8"
        Me.put8.Size = New System.Drawing.Size(40, 19)
        Me.put8.TabIndex = 58
        Me.put8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard12
        '
        Me.yard12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard12.Location = New System.Drawing.Point(502, 102)
        Me.yard12.MaxLength = 3
        Me.yard12.Name = "yard12"
        Me.yard12.Size = New System.Drawing.Size(50, 19)
        Me.yard12.TabIndex = 72
        Me.yard12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo8
        '
        Me.memo8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo8.Location = New System.Drawing.Point(294, 192)
        Me.memo8.Name = "memo8"
        Me.memo8.Size = New System.Drawing.Size(123, 19)
        Me.memo8.TabIndex = 122
        '
        'hol12
        '
        Me.hol12.BackColor = System.Drawing.SystemColors.Window
        Me.hol12.Location = New System.Drawing.Point(432, 102)
        Me.hol12.Name = "hol12"
        Me.hol12.ReadOnly = True
        Me.hol12.Size = New System.Drawing.Size(36, 19)
        Me.hol12.TabIndex = 87
        Me.hol12.TabStop = False
        Me.hol12.Text = "3"
        Me.hol12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol9
        '
        Me.hol9.BackColor = System.Drawing.SystemColors.Window
        Me.hol9.Location = New System.Drawing.Point(8, 210)
        Me.hol9.Name = "hol9"
        Me.hol9.ReadOnly = True
        Me.hol9.Size = New System.Drawing.Size(36, 19)
        Me.hol9.TabIndex = 60
        Me.hol9.TabStop = False
        Me.hol9.Text = "9"
        Me.hol9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put11
        '
        Me.put11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put11.Location = New System.Drawing.Point(639, 84)
        Me.put11.MaxLength = 2
        Me.put11.Name = "put11"
        Me.put11.Size = New System.Drawing.Size(40, 19)
        Me.put11.TabIndex = 98
        Me.put11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard9
        '
        Me.yard9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard9.Location = New System.Drawing.Point(78, 210)
        Me.yard9.MaxLength = 3
        Me.yard9.Name = "yard9"
        Me.yard9.Size = New System.Drawing.Size(50, 19)
        Me.yard9.TabIndex = 29
        Me.yard9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco11
        '
        Me.sco11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco11.Location = New System.Drawing.Point(590, 84)
        Me.sco11.MaxLength = 2
        Me.sco11.Name = "sco11"
        Me.sco11.Size = New System.Drawing.Size(50, 19)
        Me.sco11.TabIndex = 89
        Me.sco11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par9
        '
        Me.par9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par9.Location = New System.Drawing.Point(127, 210)
        Me.par9.MaxLength = 2
        Me.par9.Name = "par9"
        Me.par9.Size = New System.Drawing.Size(42, 19)
        Me.par9.TabIndex = 39
        Me.par9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par11
        '
        Me.par11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par11.Location = New System.Drawing.Point(551, 84)
        Me.par11.MaxLength = 2
        Me.par11.Name = "par11"
        Me.par11.Size = New System.Drawing.Size(42, 19)
        Me.par11.TabIndex = 80
        Me.par11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco9
        '
        Me.sco9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco9.Location = New System.Drawing.Point(167, 210)
        Me.sco9.MaxLength = 2
        Me.sco9.Name = "sco9"
        Me.sco9.Size = New System.Drawing.Size(50, 19)
        Me.sco9.TabIndex = 49
        Me.sco9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard11
        '
        Me.yard11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard11.Location = New System.Drawing.Point(502, 84)
        Me.yard11.MaxLength = 3
        Me.yard11.Name = "yard11"
        Me.yard11.Size = New System.Drawing.Size(50, 19)
        Me.yard11.TabIndex = 71
        Me.yard11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put9
        '
        Me.put9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put9.Location = New System.Drawing.Point(216, 210)
        Me.put9.MaxLength = 2
        Me.put9.Name = "put9"
        Me.put9.Size = New System.Drawing.Size(40, 19)
        Me.put9.TabIndex = 59
        Me.put9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol11
        '
        Me.hol11.BackColor = System.Drawing.SystemColors.Window
        Me.hol11.Location = New System.Drawing.Point(432, 84)
        Me.hol11.Name = "hol11"
        Me.hol11.ReadOnly = True
        Me.hol11.Size = New System.Drawing.Size(36, 19)
        Me.hol11.TabIndex = 82
        Me.hol11.TabStop = False
        Me.hol11.Text = "2"
        Me.hol11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo9
        '
        Me.memo9.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo9.Location = New System.Drawing.Point(294, 210)
        Me.memo9.Name = "memo9"
        Me.memo9.Size = New System.Drawing.Size(123, 19)
        Me.memo9.TabIndex = 123
        '
        'put10
        '
        Me.put10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put10.Location = New System.Drawing.Point(639, 67)
        Me.put10.MaxLength = 2
        Me.put10.Name = "put10"
        Me.put10.Size = New System.Drawing.Size(40, 19)
        Me.put10.TabIndex = 97
        Me.put10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox60
        '
        Me.TextBox60.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox60.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox60.Location = New System.Drawing.Point(8, 228)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.ReadOnly = True
        Me.TextBox60.Size = New System.Drawing.Size(71, 19)
        Me.TextBox60.TabIndex = 66
        Me.TextBox60.TabStop = False
        Me.TextBox60.Text = "FRONT9"
        Me.TextBox60.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco10
        '
        Me.sco10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco10.Location = New System.Drawing.Point(590, 67)
        Me.sco10.MaxLength = 2
        Me.sco10.Name = "sco10"
        Me.sco10.Size = New System.Drawing.Size(50, 19)
        Me.sco10.TabIndex = 88
        Me.sco10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard_fg
        '
        Me.yard_fg.BackColor = System.Drawing.SystemColors.Window
        Me.yard_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard_fg.Location = New System.Drawing.Point(78, 228)
        Me.yard_fg.Name = "yard_fg"
        Me.yard_fg.ReadOnly = True
        Me.yard_fg.Size = New System.Drawing.Size(50, 19)
        Me.yard_fg.TabIndex = 67
        Me.yard_fg.TabStop = False
        Me.yard_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par10
        '
        Me.par10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par10.Location = New System.Drawing.Point(551, 67)
        Me.par10.MaxLength = 2
        Me.par10.Name = "par10"
        Me.par10.Size = New System.Drawing.Size(42, 19)
        Me.par10.TabIndex = 79
        Me.par10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par_fg
        '
        Me.par_fg.BackColor = System.Drawing.SystemColors.Window
        Me.par_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par_fg.Location = New System.Drawing.Point(127, 228)
        Me.par_fg.Name = "par_fg"
        Me.par_fg.ReadOnly = True
        Me.par_fg.Size = New System.Drawing.Size(42, 19)
        Me.par_fg.TabIndex = 68
        Me.par_fg.TabStop = False
        Me.par_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard10
        '
        Me.yard10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard10.Location = New System.Drawing.Point(502, 67)
        Me.yard10.MaxLength = 3
        Me.yard10.Name = "yard10"
        Me.yard10.Size = New System.Drawing.Size(50, 19)
        Me.yard10.TabIndex = 70
        Me.yard10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco_fg
        '
        Me.sco_fg.BackColor = System.Drawing.SystemColors.Window
        Me.sco_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco_fg.Location = New System.Drawing.Point(167, 228)
        Me.sco_fg.Name = "sco_fg"
        Me.sco_fg.ReadOnly = True
        Me.sco_fg.Size = New System.Drawing.Size(50, 19)
        Me.sco_fg.TabIndex = 69
        Me.sco_fg.TabStop = False
        Me.sco_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol10
        '
        Me.hol10.BackColor = System.Drawing.SystemColors.Window
        Me.hol10.Location = New System.Drawing.Point(432, 67)
        Me.hol10.Name = "hol10"
        Me.hol10.ReadOnly = True
        Me.hol10.Size = New System.Drawing.Size(36, 19)
        Me.hol10.TabIndex = 77
        Me.hol10.TabStop = False
        Me.hol10.Text = "1"
        Me.hol10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put_fg
        '
        Me.put_fg.BackColor = System.Drawing.SystemColors.Window
        Me.put_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put_fg.Location = New System.Drawing.Point(216, 228)
        Me.put_fg.Name = "put_fg"
        Me.put_fg.ReadOnly = True
        Me.put_fg.Size = New System.Drawing.Size(40, 19)
        Me.put_fg.TabIndex = 70
        Me.put_fg.TabStop = False
        Me.put_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox72.Location = New System.Drawing.Point(639, 49)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(40, 19)
        Me.TextBox72.TabIndex = 76
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = "PUTT"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox73.Location = New System.Drawing.Point(590, 49)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(50, 19)
        Me.TextBox73.TabIndex = 75
        Me.TextBox73.TabStop = False
        Me.TextBox73.Text = "SCORE"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox76.Location = New System.Drawing.Point(432, 49)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(36, 19)
        Me.TextBox76.TabIndex = 72
        Me.TextBox76.TabStop = False
        Me.TextBox76.Text = "HOLE"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox74.Location = New System.Drawing.Point(550, 49)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(42, 19)
        Me.TextBox74.TabIndex = 74
        Me.TextBox74.TabStop = False
        Me.TextBox74.Text = "PAR"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage2.Controls.Add(Me.btnDClear)
        Me.TabPage2.Controls.Add(Me.Label18)
        Me.TabPage2.Controls.Add(Me.txtPt)
        Me.TabPage2.Controls.Add(Me.Label17)
        Me.TabPage2.Controls.Add(Me.Label16)
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.TextBox106)
        Me.TabPage2.Controls.Add(Me.o19)
        Me.TabPage2.Controls.Add(Me.o20)
        Me.TabPage2.Controls.Add(Me.o21)
        Me.TabPage2.Controls.Add(Me.o22)
        Me.TabPage2.Controls.Add(Me.o23)
        Me.TabPage2.Controls.Add(Me.o24)
        Me.TabPage2.Controls.Add(Me.o25)
        Me.TabPage2.Controls.Add(Me.o26)
        Me.TabPage2.Controls.Add(Me.o27)
        Me.TabPage2.Controls.Add(Me.ob_eg)
        Me.TabPage2.Controls.Add(Me.TextBox91)
        Me.TabPage2.Controls.Add(Me.h19)
        Me.TabPage2.Controls.Add(Me.h20)
        Me.TabPage2.Controls.Add(Me.h21)
        Me.TabPage2.Controls.Add(Me.h22)
        Me.TabPage2.Controls.Add(Me.h23)
        Me.TabPage2.Controls.Add(Me.h24)
        Me.TabPage2.Controls.Add(Me.h25)
        Me.TabPage2.Controls.Add(Me.h26)
        Me.TabPage2.Controls.Add(Me.h27)
        Me.TabPage2.Controls.Add(Me.txtDext)
        Me.TabPage2.Controls.Add(Me.txtDbac)
        Me.TabPage2.Controls.Add(Me.dgvDohan)
        Me.TabPage2.Controls.Add(Me.btnDtoroku)
        Me.TabPage2.Controls.Add(Me.txtDfro)
        Me.TabPage2.Controls.Add(Me.cboDname)
        Me.TabPage2.Controls.Add(Me.course3)
        Me.TabPage2.Controls.Add(Me.TextBox77)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.TextBox78)
        Me.TabPage2.Controls.Add(Me.TextBox79)
        Me.TabPage2.Controls.Add(Me.TextBox80)
        Me.TabPage2.Controls.Add(Me.TextBox81)
        Me.TabPage2.Controls.Add(Me.hol19)
        Me.TabPage2.Controls.Add(Me.yard19)
        Me.TabPage2.Controls.Add(Me.par19)
        Me.TabPage2.Controls.Add(Me.sco19)
        Me.TabPage2.Controls.Add(Me.put19)
        Me.TabPage2.Controls.Add(Me.hol20)
        Me.TabPage2.Controls.Add(Me.yard20)
        Me.TabPage2.Controls.Add(Me.par20)
        Me.TabPage2.Controls.Add(Me.sco20)
        Me.TabPage2.Controls.Add(Me.put20)
        Me.TabPage2.Controls.Add(Me.hol21)
        Me.TabPage2.Controls.Add(Me.yard21)
        Me.TabPage2.Controls.Add(Me.par21)
        Me.TabPage2.Controls.Add(Me.sco21)
        Me.TabPage2.Controls.Add(Me.put21)
        Me.TabPage2.Controls.Add(Me.hol22)
        Me.TabPage2.Controls.Add(Me.yard22)
        Me.TabPage2.Controls.Add(Me.par22)
        Me.TabPage2.Controls.Add(Me.sco22)
        Me.TabPage2.Controls.Add(Me.put22)
        Me.TabPage2.Controls.Add(Me.TextBox102)
        Me.TabPage2.Controls.Add(Me.memo19)
        Me.TabPage2.Controls.Add(Me.memo20)
        Me.TabPage2.Controls.Add(Me.memo21)
        Me.TabPage2.Controls.Add(Me.memo22)
        Me.TabPage2.Controls.Add(Me.hol23)
    End Sub

End Class
