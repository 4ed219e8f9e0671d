Partial Class frmTuika
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTuika))
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(33, 502)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(80, 19)
        Me.TextBox4.TabIndex = 164
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "PUTT"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ygg
        '
        Me.ygg.BackColor = System.Drawing.SystemColors.Window
        Me.ygg.Location = New System.Drawing.Point(112, 449)
        Me.ygg.Name = "ygg"
        Me.ygg.ReadOnly = True
        Me.ygg.Size = New System.Drawing.Size(80, 19)
        Me.ygg.TabIndex = 165
        Me.ygg.TabStop = False
        Me.ygg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pgg
        '
        Me.pgg.BackColor = System.Drawing.SystemColors.Window
        Me.pgg.Location = New System.Drawing.Point(112, 467)
        Me.pgg.Name = "pgg"
        Me.pgg.ReadOnly = True
        Me.pgg.Size = New System.Drawing.Size(80, 19)
        Me.pgg.TabIndex = 166
        Me.pgg.TabStop = False
        Me.pgg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sgg
        '
        Me.sgg.BackColor = System.Drawing.SystemColors.Window
        Me.sgg.Location = New System.Drawing.Point(112, 485)
        Me.sgg.Name = "sgg"
        Me.sgg.ReadOnly = True
        Me.sgg.Size = New System.Drawing.Size(80, 19)
        Me.sgg.TabIndex = 167
        Me.sgg.TabStop = False
        Me.sgg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pugg
        '
        Me.pugg.BackColor = System.Drawing.SystemColors.Window
        Me.pugg.Location = New System.Drawing.Point(112, 502)
        Me.pugg.Name = "pugg"
        Me.pugg.ReadOnly = True
        Me.pugg.Size = New System.Drawing.Size(80, 19)
        Me.pugg.TabIndex = 168
        Me.pugg.TabStop = False
        Me.pugg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'DataGridView2
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle3.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle3.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView2.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle3
        Me.DataGridView2.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5})
        Me.DataGridView2.Location = New System.Drawing.Point(429, 48)
        Me.DataGridView2.Name = "DataGridView2"
        Me.DataGridView2.RowHeadersVisible = False
        Me.DataGridView2.RowTemplate.Height = 21
        Me.DataGridView2.Size = New System.Drawing.Size(353, 198)
        Me.DataGridView2.TabIndex = 143
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "名前"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.Width = 110
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "FRONT9"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.HeaderText = "BACK9"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 60
        '
        'DataGridViewTextBoxColumn4
        '
        Me.DataGridViewTextBoxColumn4.HeaderText = "EXTRA9"
        Me.DataGridViewTextBoxColumn4.Name = "DataGridViewTextBoxColumn4"
        Me.DataGridViewTextBoxColumn4.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "TOTAL"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.Width = 60
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(729, 12)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(65, 21)
        Me.Button1.TabIndex = 142
        Me.Button1.Text = "登録"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(562, 13)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(48, 19)
        Me.TextBox5.TabIndex = 141
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(428, 12)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(128, 20)
        Me.ComboBox1.TabIndex = 140
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(29, 12)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(200, 20)
        Me.ComboBox2.TabIndex = 72
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(24, 48)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(53, 19)
        Me.TextBox6.TabIndex = 73
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "HOLE"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(234, 16)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(32, 12)
        Me.Label11.TabIndex = 74
        Me.Label11.Text = "コース"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(74, 48)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(58, 19)
        Me.TextBox8.TabIndex = 75
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "YARD"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(130, 48)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(42, 19)
        Me.TextBox9.TabIndex = 76
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "PAR"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(170, 48)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(58, 19)
        Me.TextBox10.TabIndex = 77
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "SCORE"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(226, 48)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(40, 19)
        Me.TextBox11.TabIndex = 78
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "PUTT"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(24, 66)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(53, 19)
        Me.TextBox12.TabIndex = 79
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "1"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(74, 66)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(58, 19)
        Me.TextBox13.TabIndex = 80
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(130, 66)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(42, 19)
        Me.TextBox14.TabIndex = 81
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(170, 66)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(58, 19)
        Me.TextBox15.TabIndex = 82
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(226, 66)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(40, 19)
        Me.TextBox16.TabIndex = 83
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(24, 83)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(53, 19)
        Me.TextBox17.TabIndex = 84
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "2"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(74, 83)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(58, 19)
        Me.TextBox18.TabIndex = 85
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(130, 83)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(42, 19)
        Me.TextBox19.TabIndex = 86
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(170, 83)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(58, 19)
        Me.TextBox20.TabIndex = 87
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(226, 83)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(40, 19)
        Me.TextBox21.TabIndex = 88
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(24, 101)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(53, 19)
        Me.TextBox22.TabIndex = 89
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "3"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(74, 101)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(58, 19)
        Me.TextBox23.TabIndex = 90
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(130, 101)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(42, 19)
        Me.TextBox24.TabIndex = 91
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(170, 101)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(58, 19)
        Me.TextBox25.TabIndex = 92
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(226, 101)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(40, 19)
        Me.TextBox26.TabIndex = 93
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(24, 119)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(53, 19)
        Me.TextBox27.TabIndex = 94
        Me.TextBox27.TabStop = False
        Me.TextBox27.Text = "4"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(74, 119)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(58, 19)
        Me.TextBox28.TabIndex = 95
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(130, 119)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(42, 19)
        Me.TextBox29.TabIndex = 96
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(170, 119)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(58, 19)
        Me.TextBox30.TabIndex = 97
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(226, 119)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(40, 19)
        Me.TextBox31.TabIndex = 98
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(265, 48)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(123, 19)
        Me.TextBox32.TabIndex = 99
        Me.TextBox32.TabStop = False
        Me.TextBox32.Text = "メモ"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(265, 66)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(123, 19)
        Me.TextBox33.TabIndex = 100
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(265, 83)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(123, 19)
        Me.TextBox34.TabIndex = 101
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(265, 101)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(123, 19)
        Me.TextBox35.TabIndex = 102
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(265, 119)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(123, 19)
        Me.TextBox36.TabIndex = 103
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(24, 137)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(53, 19)
        Me.TextBox37.TabIndex = 104
        Me.TextBox37.TabStop = False
        Me.TextBox37.Text = "5"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(74, 137)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(58, 19)
        Me.TextBox38.TabIndex = 105
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(130, 137)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(42, 19)
        Me.TextBox39.TabIndex = 106
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(170, 137)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(58, 19)
        Me.TextBox40.TabIndex = 107
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(226, 137)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(40, 19)
        Me.TextBox41.TabIndex = 108
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(265, 137)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(123, 19)
        Me.TextBox42.TabIndex = 109
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(24, 155)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(53, 19)
        Me.TextBox43.TabIndex = 110
        Me.TextBox43.TabStop = False
        Me.TextBox43.Text = "6"
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(74, 155)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(58, 19)
        Me.TextBox44.TabIndex = 111
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(130, 155)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(42, 19)
        Me.TextBox45.TabIndex = 112
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(170, 155)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(58, 19)
        Me.TextBox46.TabIndex = 113
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(226, 155)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(40, 19)
        Me.TextBox47.TabIndex = 114
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(265, 155)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(123, 19)
        Me.TextBox48.TabIndex = 115
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(24, 173)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(53, 19)
        Me.TextBox50.TabIndex = 116
        Me.TextBox50.TabStop = False
        Me.TextBox50.Text = "7"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(74, 173)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(58, 19)
        Me.TextBox51.TabIndex = 117
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(130, 173)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(42, 19)
        Me.TextBox52.TabIndex = 118
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(170, 173)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(58, 19)
        Me.TextBox53.TabIndex = 119
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(226, 173)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(40, 19)
        Me.TextBox54.TabIndex = 120
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(265, 173)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(123, 19)
        Me.TextBox55.TabIndex = 121
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(24, 191)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(53, 19)
        Me.TextBox56.TabIndex = 122
        Me.TextBox56.TabStop = False
        Me.TextBox56.Text = "8"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(74, 191)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(58, 19)
        Me.TextBox57.TabIndex = 123
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(130, 191)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(42, 19)
        Me.TextBox58.TabIndex = 124
        Me.TextBox58.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(170, 191)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(58, 19)
        Me.TextBox59.TabIndex = 125
        Me.TextBox59.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(226, 191)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(40, 19)
        Me.TextBox61.TabIndex = 126
        Me.TextBox61.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(265, 191)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(123, 19)
        Me.TextBox62.TabIndex = 127
        Me.TextBox62.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(24, 209)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(53, 19)
        Me.TextBox63.TabIndex = 128
        Me.TextBox63.TabStop = False
        Me.TextBox63.Text = "9"
        Me.TextBox63.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(74, 209)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(58, 19)
        Me.TextBox64.TabIndex = 129
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(130, 209)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(42, 19)
        Me.TextBox65.TabIndex = 130
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(170, 209)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(58, 19)
        Me.TextBox66.TabIndex = 131
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(226, 209)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(40, 19)
        Me.TextBox67.TabIndex = 132
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(265, 209)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(123, 19)
        Me.TextBox68.TabIndex = 133
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(24, 227)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(53, 19)
        Me.TextBox69.TabIndex = 134
        Me.TextBox69.TabStop = False
        Me.TextBox69.Text = "EXTRA9"
        Me.TextBox69.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox70
        '
        Me.TextBox70.Location = New System.Drawing.Point(74, 227)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(58, 19)
        Me.TextBox70.TabIndex = 135
        Me.TextBox70.TabStop = False
        Me.TextBox70.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox71
        '
        Me.TextBox71.Location = New System.Drawing.Point(130, 227)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(42, 19)
        Me.TextBox71.TabIndex = 136
        Me.TextBox71.TabStop = False
        Me.TextBox71.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox82
        '
        Me.TextBox82.Location = New System.Drawing.Point(170, 227)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(58, 19)
        Me.TextBox82.TabIndex = 137
        Me.TextBox82.TabStop = False
        Me.TextBox82.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox83
        '
        Me.TextBox83.Location = New System.Drawing.Point(226, 227)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(40, 19)
        Me.TextBox83.TabIndex = 138
        Me.TextBox83.TabStop = False
        Me.TextBox83.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(265, 227)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(123, 19)
        Me.TextBox84.TabIndex = 139
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox87.Location = New System.Drawing.Point(233, 449)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(81, 19)
        Me.TextBox87.TabIndex = 169
        Me.TextBox87.TabStop = False
        Me.TextBox87.Text = "PS率"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox88.Location = New System.Drawing.Point(233, 467)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(81, 19)
        Me.TextBox88.TabIndex = 170
        Me.TextBox88.TabStop = False
        Me.TextBox88.Text = "BS率"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox89.Location = New System.Drawing.Point(233, 485)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(81, 19)
        Me.TextBox89.TabIndex = 171
        Me.TextBox89.TabStop = False
        Me.TextBox89.Text = "PO率"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox90.Location = New System.Drawing.Point(233, 503)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(81, 19)
        Me.TextBox90.TabIndex = 172
        Me.TextBox90.TabStop = False
        Me.TextBox90.Text = "BO率"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps
        '
        Me.ps.BackColor = System.Drawing.SystemColors.Window
        Me.ps.Location = New System.Drawing.Point(313, 449)
        Me.ps.Name = "ps"
        Me.ps.ReadOnly = True
        Me.ps.Size = New System.Drawing.Size(80, 19)
        Me.ps.TabIndex = 173
        Me.ps.TabStop = False
        Me.ps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bs
        '
        Me.bs.BackColor = System.Drawing.SystemColors.Window
        Me.bs.Location = New System.Drawing.Point(313, 467)
        Me.bs.Name = "bs"
        Me.bs.ReadOnly = True
        Me.bs.Size = New System.Drawing.Size(80, 19)
        Me.bs.TabIndex = 174
        Me.bs.TabStop = False
        Me.bs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'po
        '
        Me.po.BackColor = System.Drawing.SystemColors.Window
        Me.po.Location = New System.Drawing.Point(313, 485)
        Me.po.Name = "po"
        Me.po.ReadOnly = True
        Me.po.Size = New System.Drawing.Size(80, 19)
        Me.po.TabIndex = 175
        Me.po.TabStop = False
        Me.po.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bo
        '
        Me.bo.BackColor = System.Drawing.SystemColors.Window
        Me.bo.Location = New System.Drawing.Point(313, 503)
        Me.bo.Name = "bo"
        Me.bo.ReadOnly = True
        Me.bo.Size = New System.Drawing.Size(80, 19)
        Me.bo.TabIndex = 176
        Me.bo.TabStop = False
        Me.bo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wbg
        '
        Me.wbg.BackColor = System.Drawing.SystemColors.Window
        Me.wbg.Location = New System.Drawing.Point(647, 467)
        Me.wbg.Name = "wbg"
        Me.wbg.ReadOnly = True
        Me.wbg.Size = New System.Drawing.Size(57, 19)
        Me.wbg.TabIndex = 184
        Me.wbg.TabStop = False
        Me.wbg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bog
        '
        Me.bog.BackColor = System.Drawing.SystemColors.Window
        Me.bog.Location = New System.Drawing.Point(591, 467)
        Me.bog.Name = "bog"
        Me.bog.ReadOnly = True
        Me.bog.Size = New System.Drawing.Size(57, 19)
        Me.bog.TabIndex = 183
        Me.bog.TabStop = False
        Me.bog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par
        '
        Me.par.BackColor = System.Drawing.SystemColors.Window
        Me.par.Location = New System.Drawing.Point(535, 467)
        Me.par.Name = "par"
        Me.par.ReadOnly = True
        Me.par.Size = New System.Drawing.Size(57, 19)
        Me.par.TabIndex = 182
        Me.par.TabStop = False
        Me.par.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bar
        '
        Me.bar.BackColor = System.Drawing.SystemColors.Window
        Me.bar.Location = New System.Drawing.Point(479, 467)
        Me.bar.Name = "bar"
        Me.bar.ReadOnly = True
        Me.bar.Size = New System.Drawing.Size(57, 19)
        Me.bar.TabIndex = 181
        Me.bar.TabStop = False
        Me.bar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox95.Location = New System.Drawing.Point(647, 449)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(57, 19)
        Me.TextBox95.TabIndex = 180
        Me.TextBox95.TabStop = False
        Me.TextBox95.Text = "D.BOGEY"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox96.Location = New System.Drawing.Point(591, 449)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(57, 19)
        Me.TextBox96.TabIndex = 179
        Me.TextBox96.TabStop = False
        Me.TextBox96.Text = "BOGEY"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox97.Location = New System.Drawing.Point(535, 449)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(57, 19)
        Me.TextBox97.TabIndex = 178
        Me.TextBox97.TabStop = False
        Me.TextBox97.Text = "PAR"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox98.Location = New System.Drawing.Point(479, 449)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(57, 19)
        Me.TextBox98.TabIndex = 177
        Me.TextBox98.TabStop = False
        Me.TextBox98.Text = "BARDIE"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRate
        '
        Me.txtRate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtRate.Location = New System.Drawing.Point(431, 107)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(65, 19)
        Me.txtRate.TabIndex = 9
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(375, 111)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(48, 12)
        Me.Label13.TabIndex = 186
        Me.Label13.Text = "ｺｰｽﾚｰﾄ"
        '
        'tbo
        '
        Me.tbo.BackColor = System.Drawing.SystemColors.Window
        Me.tbo.Location = New System.Drawing.Point(703, 467)
        Me.tbo.Name = "tbo"
        Me.tbo.ReadOnly = True
        Me.tbo.Size = New System.Drawing.Size(57, 19)
        Me.tbo.TabIndex = 188
        Me.tbo.TabStop = False
        Me.tbo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox93
        '
        Me.TextBox93.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox93.Location = New System.Drawing.Point(703, 449)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.ReadOnly = True
        Me.TextBox93.Size = New System.Drawing.Size(57, 19)
        Me.TextBox93.TabIndex = 187
        Me.TextBox93.TabStop = False
        Me.TextBox93.Text = "T.B.OVER"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tboP
        '
        Me.tboP.BackColor = System.Drawing.SystemColors.Window
        Me.tboP.Location = New System.Drawing.Point(703, 485)
        Me.tboP.Name = "tboP"
        Me.tboP.ReadOnly = True
        Me.tboP.Size = New System.Drawing.Size(57, 19)
        Me.tboP.TabIndex = 193
        Me.tboP.TabStop = False
        Me.tboP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'wbgP
        '
        Me.wbgP.BackColor = System.Drawing.SystemColors.Window
        Me.wbgP.Location = New System.Drawing.Point(647, 485)
        Me.wbgP.Name = "wbgP"
        Me.wbgP.ReadOnly = True
        Me.wbgP.Size = New System.Drawing.Size(57, 19)
        Me.wbgP.TabIndex = 192
        Me.wbgP.TabStop = False
        Me.wbgP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bogP
        '
        Me.bogP.BackColor = System.Drawing.SystemColors.Window
        Me.bogP.Location = New System.Drawing.Point(591, 485)
        Me.bogP.Name = "bogP"
        Me.bogP.ReadOnly = True
        Me.bogP.Size = New System.Drawing.Size(57, 19)
        Me.bogP.TabIndex = 191
        Me.bogP.TabStop = False
        Me.bogP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'parP
        '
        Me.parP.BackColor = System.Drawing.SystemColors.Window
        Me.parP.Location = New System.Drawing.Point(535, 485)
        Me.parP.Name = "parP"
        Me.parP.ReadOnly = True
        Me.parP.Size = New System.Drawing.Size(57, 19)
        Me.parP.TabIndex = 190
        Me.parP.TabStop = False
        Me.parP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'barP
        '
        Me.barP.BackColor = System.Drawing.SystemColors.Window
        Me.barP.Location = New System.Drawing.Point(479, 485)
        Me.barP.Name = "barP"
        Me.barP.ReadOnly = True
        Me.barP.Size = New System.Drawing.Size(57, 19)
        Me.barP.TabIndex = 189
        Me.barP.TabStop = False
        Me.barP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cbOb
        '
        Me.cbOb.AutoSize = True
        Me.cbOb.Location = New System.Drawing.Point(530, 109)
        Me.cbOb.Name = "cbOb"
        Me.cbOb.Size = New System.Drawing.Size(64, 16)
        Me.cbOb.TabIndex = 238
        Me.cbOb.Text = "OB記入"
        Me.cbOb.UseVisualStyleBackColor = True
        '
        'btnKensaku
        '
        Me.btnKensaku.Location = New System.Drawing.Point(363, 78)
        Me.btnKensaku.Name = "btnKensaku"
        Me.btnKensaku.Size = New System.Drawing.Size(58, 22)
        Me.btnKensaku.TabIndex = 6
        Me.btnKensaku.Text = "検索"
        Me.btnKensaku.UseVisualStyleBackColor = True
        '
        'eglP
        '
        Me.eglP.BackColor = System.Drawing.SystemColors.Window
        Me.eglP.Location = New System.Drawing.Point(411, 485)
        Me.eglP.Name = "eglP"
        Me.eglP.ReadOnly = True
        Me.eglP.Size = New System.Drawing.Size(69, 19)
        Me.eglP.TabIndex = 243
        Me.eglP.TabStop = False
        Me.eglP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'egl
        '
        Me.egl.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.egl.Location = New System.Drawing.Point(411, 467)
        Me.egl.Name = "egl"
        Me.egl.ReadOnly = True
        Me.egl.Size = New System.Drawing.Size(69, 19)
        Me.egl.TabIndex = 242
        Me.egl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox92.Location = New System.Drawing.Point(411, 449)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.ReadOnly = True
        Me.TextBox92.Size = New System.Drawing.Size(69, 19)
        Me.TextBox92.TabIndex = 241
        Me.TextBox92.Text = "EGL.UNDER"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(789, 12)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 12)
        Me.LinkLabel1.TabIndex = 244
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "オンラインヘルプ"
        '
        'frmTuika
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(882, 536)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.eglP)
        Me.Controls.Add(Me.egl)
        Me.Controls.Add(Me.TextBox92)
        Me.Controls.Add(Me.btnKensaku)
        Me.Controls.Add(Me.cbOb)
        Me.Controls.Add(Me.tboP)
        Me.Controls.Add(Me.wbgP)
        Me.Controls.Add(Me.bogP)
        Me.Controls.Add(Me.parP)
        Me.Controls.Add(Me.barP)
        Me.Controls.Add(Me.tbo)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.txtRate)
        Me.Controls.Add(Me.wbg)
        Me.Controls.Add(Me.bog)
        Me.Controls.Add(Me.par)
        Me.Controls.Add(Me.bar)
        Me.Controls.Add(Me.TextBox95)
        Me.Controls.Add(Me.TextBox96)
        Me.Controls.Add(Me.TextBox97)
        Me.Controls.Add(Me.TextBox98)
        Me.Controls.Add(Me.bo)
        Me.Controls.Add(Me.po)
        Me.Controls.Add(Me.bs)
        Me.Controls.Add(Me.ps)
        Me.Controls.Add(Me.TextBox90)
        Me.Controls.Add(Me.TextBox89)
        Me.Controls.Add(Me.TextBox88)
        Me.Controls.Add(Me.TextBox87)
        Me.Controls.Add(Me.cboGreen)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.pugg)
        Me.Controls.Add(Me.cboTee)
        Me.Controls.Add(Me.sgg)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.pgg)
        Me.Controls.Add(Me.ygg)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.txtMemo)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.cancel)
        Me.Controls.Add(Me.ok)
        Me.Controls.Add(Me.cboWind)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.p_day)
        Me.Controls.Add(Me.cboWeather)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cboClub)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTuika"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "スコア新規登録"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvDohan, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
