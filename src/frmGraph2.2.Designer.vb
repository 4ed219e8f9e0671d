Partial Class frmGraph2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()

        Me.TextBox29.Location = New System.Drawing.Point(269, 376)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(74, 19)
        Me.TextBox29.TabIndex = 86
        Me.TextBox29.TabStop = False
        Me.TextBox29.Text = "251～300"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs27.Location = New System.Drawing.Point(196, 430)
        Me.txtBs27.Name = "txtBs27"
        Me.txtBs27.Size = New System.Drawing.Size(74, 19)
        Me.txtBs27.TabIndex = 85
        Me.txtBs27.TabStop = False
        Me.txtBs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs27.Location = New System.Drawing.Point(196, 412)
        Me.txtPs27.Name = "txtPs27"
        Me.txtPs27.Size = New System.Drawing.Size(74, 19)
        Me.txtPs27.TabIndex = 84
        Me.txtPs27.TabStop = False
        Me.txtPs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole27.Location = New System.Drawing.Point(196, 394)
        Me.txtHole27.Name = "txtHole27"
        Me.txtHole27.Size = New System.Drawing.Size(74, 19)
        Me.txtHole27.TabIndex = 83
        Me.txtHole27.TabStop = False
        Me.txtHole27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.TextBox33.Location = New System.Drawing.Point(196, 376)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(74, 19)
        Me.TextBox33.TabIndex = 82
        Me.TextBox33.TabStop = False
        Me.TextBox33.Text = "201～250"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs26.Location = New System.Drawing.Point(123, 430)
        Me.txtBs26.Name = "txtBs26"
        Me.txtBs26.Size = New System.Drawing.Size(74, 19)
        Me.txtBs26.TabIndex = 81
        Me.txtBs26.TabStop = False
        Me.txtBs26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs26.Location = New System.Drawing.Point(123, 412)
        Me.txtPs26.Name = "txtPs26"
        Me.txtPs26.Size = New System.Drawing.Size(74, 19)
        Me.txtPs26.TabIndex = 80
        Me.txtPs26.TabStop = False
        Me.txtPs26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole26.Location = New System.Drawing.Point(123, 394)
        Me.txtHole26.Name = "txtHole26"
        Me.txtHole26.Size = New System.Drawing.Size(74, 19)
        Me.txtHole26.TabIndex = 79
        Me.txtHole26.TabStop = False
        Me.txtHole26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.TextBox37.Location = New System.Drawing.Point(123, 376)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(74, 19)
        Me.TextBox37.TabIndex = 78
        Me.TextBox37.TabStop = False
        Me.TextBox37.Text = "151～200"
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs25.Location = New System.Drawing.Point(50, 430)
        Me.txtBs25.Name = "txtBs25"
        Me.txtBs25.Size = New System.Drawing.Size(74, 19)
        Me.txtBs25.TabIndex = 77
        Me.txtBs25.TabStop = False
        Me.txtBs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs25.Location = New System.Drawing.Point(50, 412)
        Me.txtPs25.Name = "txtPs25"
        Me.txtPs25.Size = New System.Drawing.Size(74, 19)
        Me.txtPs25.TabIndex = 76
        Me.txtPs25.TabStop = False
        Me.txtPs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole25.Location = New System.Drawing.Point(50, 394)
        Me.txtHole25.Name = "txtHole25"
        Me.txtHole25.Size = New System.Drawing.Size(74, 19)
        Me.txtHole25.TabIndex = 75
        Me.txtHole25.TabStop = False
        Me.txtHole25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.TextBox41.Location = New System.Drawing.Point(50, 376)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(74, 19)
        Me.TextBox41.TabIndex = 74
        Me.TextBox41.TabStop = False
        Me.TextBox41.Text = "～150"
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs24.Location = New System.Drawing.Point(612, 147)
        Me.txtBs24.Name = "txtBs24"
        Me.txtBs24.Size = New System.Drawing.Size(72, 19)
        Me.txtBs24.TabIndex = 73
        Me.txtBs24.TabStop = False
        Me.txtBs24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs24.Location = New System.Drawing.Point(263, 147)
        Me.txtPs24.Name = "txtPs24"
        Me.txtPs24.Size = New System.Drawing.Size(72, 19)
        Me.txtPs24.TabIndex = 72
        Me.txtPs24.TabStop = False
        Me.txtPs24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole24.Location = New System.Drawing.Point(263, 129)
        Me.txtHole24.Name = "txtHole24"
        Me.txtHole24.Size = New System.Drawing.Size(72, 19)
        Me.txtHole24.TabIndex = 71
        Me.txtHole24.TabStop = False
        Me.txtHole24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs23.Location = New System.Drawing.Point(541, 147)
        Me.txtBs23.Name = "txtBs23"
        Me.txtBs23.Size = New System.Drawing.Size(72, 19)
        Me.txtBs23.TabIndex = 69
        Me.txtBs23.TabStop = False
        Me.txtBs23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs23.Location = New System.Drawing.Point(192, 147)
        Me.txtPs23.Name = "txtPs23"
        Me.txtPs23.Size = New System.Drawing.Size(72, 19)
        Me.txtPs23.TabIndex = 68
        Me.txtPs23.TabStop = False
        Me.txtPs23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole23.Location = New System.Drawing.Point(192, 129)
        Me.txtHole23.Name = "txtHole23"
        Me.txtHole23.Size = New System.Drawing.Size(72, 19)
        Me.txtHole23.TabIndex = 67
        Me.txtHole23.TabStop = False
        Me.txtHole23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs22.Location = New System.Drawing.Point(470, 147)
        Me.txtBs22.Name = "txtBs22"
        Me.txtBs22.Size = New System.Drawing.Size(72, 19)
        Me.txtBs22.TabIndex = 65
        Me.txtBs22.TabStop = False
        Me.txtBs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs22.Location = New System.Drawing.Point(121, 147)
        Me.txtPs22.Name = "txtPs22"
        Me.txtPs22.Size = New System.Drawing.Size(72, 19)
        Me.txtPs22.TabIndex = 64
        Me.txtPs22.TabStop = False
        Me.txtPs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole22.Location = New System.Drawing.Point(121, 129)
        Me.txtHole22.Name = "txtHole22"
        Me.txtHole22.Size = New System.Drawing.Size(72, 19)
        Me.txtHole22.TabIndex = 63
        Me.txtHole22.TabStop = False
        Me.txtHole22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtBs21.Location = New System.Drawing.Point(377, 147)
        Me.txtBs21.Name = "txtBs21"
        Me.txtBs21.Size = New System.Drawing.Size(94, 19)
        Me.txtBs21.TabIndex = 60
        Me.txtBs21.TabStop = False
        Me.txtBs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtPs21.Location = New System.Drawing.Point(28, 147)
        Me.txtPs21.Name = "txtPs21"
        Me.txtPs21.Size = New System.Drawing.Size(94, 19)
        Me.txtPs21.TabIndex = 58
        Me.txtPs21.TabStop = False
        Me.txtPs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.txtHole21.Location = New System.Drawing.Point(28, 129)
        Me.txtHole21.Name = "txtHole21"
        Me.txtHole21.Size = New System.Drawing.Size(94, 19)
        Me.txtHole21.TabIndex = 57
        Me.txtHole21.TabStop = False
        Me.txtHole21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center

        Me.pbCsShut1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbCsShut1.Location = New System.Drawing.Point(14, 14)
        Me.pbCsShut1.Name = "pbCsShut1"
        Me.pbCsShut1.Size = New System.Drawing.Size(688, 110)
        Me.pbCsShut1.TabIndex = 0
        Me.pbCsShut1.TabStop = False

        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage5.Controls.Add(Me.Label4)
        Me.TabPage5.Controls.Add(Me.Label2)
        Me.TabPage5.Controls.Add(Me.Label1)
        Me.TabPage5.Controls.Add(Me.txtHolePut)
        Me.TabPage5.Controls.Add(Me.puthi1)
        Me.TabPage5.Controls.Add(Me.shuthi1)
        Me.TabPage5.Controls.Add(Me.pbCsPut3)
        Me.TabPage5.Controls.Add(Me.TextBox28)
        Me.TabPage5.Controls.Add(Me.hpp10)
        Me.TabPage5.Controls.Add(Me.hpp9)
        Me.TabPage5.Controls.Add(Me.hpp8)
        Me.TabPage5.Controls.Add(Me.hpp7)
        Me.TabPage5.Controls.Add(Me.hpp6)
        Me.TabPage5.Controls.Add(Me.hpp5)
        Me.TabPage5.Controls.Add(Me.hpp4)
        Me.TabPage5.Controls.Add(Me.hpp3)
        Me.TabPage5.Controls.Add(Me.hpp1)
        Me.TabPage5.Controls.Add(Me.hpp2)
        Me.TabPage5.Controls.Add(Me.pbCsPut2)
        Me.TabPage5.Controls.Add(Me.btnRight2)
        Me.TabPage5.Controls.Add(Me.btnLeft2)
        Me.TabPage5.Controls.Add(Me.ps10)
        Me.TabPage5.Controls.Add(Me.ps9)
        Me.TabPage5.Controls.Add(Me.ps8)
        Me.TabPage5.Controls.Add(Me.TextBox4)
        Me.TabPage5.Controls.Add(Me.TextBox15)
        Me.TabPage5.Controls.Add(Me.hp10)
        Me.TabPage5.Controls.Add(Me.hp9)
        Me.TabPage5.Controls.Add(Me.hp8)
        Me.TabPage5.Controls.Add(Me.hp7)
        Me.TabPage5.Controls.Add(Me.hp6)
        Me.TabPage5.Controls.Add(Me.hp5)
        Me.TabPage5.Controls.Add(Me.hp4)
        Me.TabPage5.Controls.Add(Me.hp3)
        Me.TabPage5.Controls.Add(Me.hp1)
        Me.TabPage5.Controls.Add(Me.hp2)
        Me.TabPage5.Controls.Add(Me.ps7)
        Me.TabPage5.Controls.Add(Me.ps6)
        Me.TabPage5.Controls.Add(Me.ps5)
        Me.TabPage5.Controls.Add(Me.ps4)
        Me.TabPage5.Controls.Add(Me.ps3)
        Me.TabPage5.Controls.Add(Me.ps1)
        Me.TabPage5.Controls.Add(Me.ps2)
        Me.TabPage5.Controls.Add(Me.TextBox18)
        Me.TabPage5.Controls.Add(Me.txtPpp5)
        Me.TabPage5.Controls.Add(Me.txtPpp4)
        Me.TabPage5.Controls.Add(Me.txtPpp3)
        Me.TabPage5.Controls.Add(Me.txtPpp2)
        Me.TabPage5.Controls.Add(Me.txtPpp1)
        Me.TabPage5.Controls.Add(Me.TextBox16)
        Me.TabPage5.Controls.Add(Me.txtPus5)
        Me.TabPage5.Controls.Add(Me.txtPus4)
        Me.TabPage5.Controls.Add(Me.txtPus3)
        Me.TabPage5.Controls.Add(Me.txtPus2)
        Me.TabPage5.Controls.Add(Me.txtPus1)
        Me.TabPage5.Controls.Add(Me.txtPp5)
        Me.TabPage5.Controls.Add(Me.txtPp4)
        Me.TabPage5.Controls.Add(Me.txtPp3)
        Me.TabPage5.Controls.Add(Me.txtPp2)
        Me.TabPage5.Controls.Add(Me.txtPp1)
        Me.TabPage5.Controls.Add(Me.pbCsPut1)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(717, 455)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "パット"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 12)
        Me.Label4.TabIndex = 102
        Me.Label4.Text = "平均パット数"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 12)
        Me.Label2.TabIndex = 101
        Me.Label2.Text = "パット数比率"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(507, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 12)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "ショットとパットの比率"
        '
        'txtHolePut
        '
        Me.txtHolePut.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHolePut.Location = New System.Drawing.Point(42, 304)
        Me.txtHolePut.Name = "txtHolePut"
        Me.txtHolePut.Size = New System.Drawing.Size(78, 31)
        Me.txtHolePut.TabIndex = 99
        Me.txtHolePut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'puthi1
        '
        Me.puthi1.Location = New System.Drawing.Point(521, 325)
        Me.puthi1.Name = "puthi1"
        Me.puthi1.Size = New System.Drawing.Size(41, 19)
        Me.puthi1.TabIndex = 98
        Me.puthi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'shuthi1
        '
        Me.shuthi1.Location = New System.Drawing.Point(627, 325)
        Me.shuthi1.Name = "shuthi1"
        Me.shuthi1.Size = New System.Drawing.Size(41, 19)
        Me.shuthi1.TabIndex = 97
        Me.shuthi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbCsPut3
        '
        Me.pbCsPut3.Location = New System.Drawing.Point(524, 300)
        Me.pbCsPut3.Name = "pbCsPut3"
        Me.pbCsPut3.Size = New System.Drawing.Size(144, 144)
        Me.pbCsPut3.TabIndex = 96
        Me.pbCsPut3.TabStop = False
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(55, 243)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(67, 19)
        Me.TextBox28.TabIndex = 95
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "パット/HL"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp10
        '
        Me.hpp10.Location = New System.Drawing.Point(607, 243)
        Me.hpp10.Name = "hpp10"
        Me.hpp10.Size = New System.Drawing.Size(55, 19)
        Me.hpp10.TabIndex = 94
        Me.hpp10.TabStop = False
        Me.hpp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp9
        '
        Me.hpp9.Location = New System.Drawing.Point(553, 243)
        Me.hpp9.Name = "hpp9"
        Me.hpp9.Size = New System.Drawing.Size(55, 19)
        Me.hpp9.TabIndex = 93
        Me.hpp9.TabStop = False
        Me.hpp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp8
        '
        Me.hpp8.Location = New System.Drawing.Point(499, 243)
        Me.hpp8.Name = "hpp8"
        Me.hpp8.Size = New System.Drawing.Size(55, 19)
        Me.hpp8.TabIndex = 92
        Me.hpp8.TabStop = False
        Me.hpp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp7
        '
        Me.hpp7.Location = New System.Drawing.Point(445, 243)
        Me.hpp7.Name = "hpp7"
        Me.hpp7.Size = New System.Drawing.Size(55, 19)
        Me.hpp7.TabIndex = 91
        Me.hpp7.TabStop = False
        Me.hpp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp6
        '
        Me.hpp6.Location = New System.Drawing.Point(391, 243)
        Me.hpp6.Name = "hpp6"
        Me.hpp6.Size = New System.Drawing.Size(55, 19)
        Me.hpp6.TabIndex = 90
        Me.hpp6.TabStop = False
        Me.hpp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp5
        '
        Me.hpp5.Location = New System.Drawing.Point(337, 243)
        Me.hpp5.Name = "hpp5"
        Me.hpp5.Size = New System.Drawing.Size(55, 19)
        Me.hpp5.TabIndex = 89
        Me.hpp5.TabStop = False
        Me.hpp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp4
        '
        Me.hpp4.Location = New System.Drawing.Point(283, 243)
        Me.hpp4.Name = "hpp4"
        Me.hpp4.Size = New System.Drawing.Size(55, 19)
        Me.hpp4.TabIndex = 88
        Me.hpp4.TabStop = False
        Me.hpp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp3
        '
        Me.hpp3.Location = New System.Drawing.Point(229, 243)
        Me.hpp3.Name = "hpp3"
        Me.hpp3.Size = New System.Drawing.Size(55, 19)
        Me.hpp3.TabIndex = 87
        Me.hpp3.TabStop = False
        Me.hpp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp1
        '
        Me.hpp1.Location = New System.Drawing.Point(121, 243)
        Me.hpp1.Name = "hpp1"
        Me.hpp1.Size = New System.Drawing.Size(55, 19)
        Me.hpp1.TabIndex = 86
        Me.hpp1.TabStop = False
        Me.hpp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp2
        '
        Me.hpp2.Location = New System.Drawing.Point(175, 243)
        Me.hpp2.Name = "hpp2"
        Me.hpp2.Size = New System.Drawing.Size(55, 19)
        Me.hpp2.TabIndex = 85
        Me.hpp2.TabStop = False
        Me.hpp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbCsPut2
        '
        Me.pbCsPut2.Location = New System.Drawing.Point(169, 301)
        Me.pbCsPut2.Name = "pbCsPut2"
        Me.pbCsPut2.Size = New System.Drawing.Size(176, 151)
        Me.pbCsPut2.TabIndex = 84
        Me.pbCsPut2.TabStop = False
        '
        'btnRight2
        '
        Me.btnRight2.Location = New System.Drawing.Point(632, 10)
        Me.btnRight2.Name = "btnRight2"
        Me.btnRight2.Size = New System.Drawing.Size(29, 21)
        Me.btnRight2.TabIndex = 83
        Me.btnRight2.Text = "→"
        Me.btnRight2.UseVisualStyleBackColor = True
        '
        'btnLeft2
        '
        Me.btnLeft2.Location = New System.Drawing.Point(603, 10)
        Me.btnLeft2.Name = "btnLeft2"
        Me.btnLeft2.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft2.TabIndex = 82
        Me.btnLeft2.Text = "←"
        Me.btnLeft2.UseVisualStyleBackColor = True
        '
        'ps10
        '
        Me.ps10.Location = New System.Drawing.Point(607, 207)
        Me.ps10.Name = "ps10"
        Me.ps10.Size = New System.Drawing.Size(55, 19)
        Me.ps10.TabIndex = 81
        Me.ps10.TabStop = False
        Me.ps10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps9
        '
        Me.ps9.Location = New System.Drawing.Point(553, 207)
        Me.ps9.Name = "ps9"
        Me.ps9.Size = New System.Drawing.Size(55, 19)
        Me.ps9.TabIndex = 80
        Me.ps9.TabStop = False
        Me.ps9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps8
        '
        Me.ps8.Location = New System.Drawing.Point(499, 207)
        Me.ps8.Name = "ps8"
        Me.ps8.Size = New System.Drawing.Size(55, 19)
        Me.ps8.TabIndex = 79
        Me.ps8.TabStop = False
        Me.ps8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(55, 225)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(67, 19)
        Me.TextBox4.TabIndex = 78
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "平均パット"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(55, 207)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(67, 19)
        Me.TextBox15.TabIndex = 77
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "パット"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp10
        '
        Me.hp10.Location = New System.Drawing.Point(607, 225)
        Me.hp10.Name = "hp10"
        Me.hp10.Size = New System.Drawing.Size(55, 19)
        Me.hp10.TabIndex = 76
        Me.hp10.TabStop = False
        Me.hp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp9
        '
        Me.hp9.Location = New System.Drawing.Point(553, 225)
        Me.hp9.Name = "hp9"
        Me.hp9.Size = New System.Drawing.Size(55, 19)
        Me.hp9.TabIndex = 75
        Me.hp9.TabStop = False
        Me.hp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp8
        '
        Me.hp8.Location = New System.Drawing.Point(499, 225)
        Me.hp8.Name = "hp8"
        Me.hp8.Size = New System.Drawing.Size(55, 19)
        Me.hp8.TabIndex = 74
        Me.hp8.TabStop = False
        Me.hp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp7
        '
        Me.hp7.Location = New System.Drawing.Point(445, 225)
        Me.hp7.Name = "hp7"
        Me.hp7.Size = New System.Drawing.Size(55, 19)
        Me.hp7.TabIndex = 73
        Me.hp7.TabStop = False
        Me.hp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp6
        '
        Me.hp6.Location = New System.Drawing.Point(391, 225)
        Me.hp6.Name = "hp6"
        Me.hp6.Size = New System.Drawing.Size(55, 19)
        Me.hp6.TabIndex = 72
        Me.hp6.TabStop = False
        Me.hp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp5
        '
        Me.hp5.Location = New System.Drawing.Point(337, 225)
        Me.hp5.Name = "hp5"
        Me.hp5.Size = New System.Drawing.Size(55, 19)
        Me.hp5.TabIndex = 71
        Me.hp5.TabStop = False
        Me.hp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp4
        '
        Me.hp4.Location = New System.Drawing.Point(283, 225)
        Me.hp4.Name = "hp4"
        Me.hp4.Size = New System.Drawing.Size(55, 19)
        Me.hp4.TabIndex = 70
        Me.hp4.TabStop = False
        Me.hp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp3
        '
        Me.hp3.Location = New System.Drawing.Point(229, 225)
        Me.hp3.Name = "hp3"
        Me.hp3.Size = New System.Drawing.Size(55, 19)
        Me.hp3.TabIndex = 69
        Me.hp3.TabStop = False
        Me.hp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp1
        '
        Me.hp1.Location = New System.Drawing.Point(121, 225)
        Me.hp1.Name = "hp1"
        Me.hp1.Size = New System.Drawing.Size(55, 19)
        Me.hp1.TabIndex = 68
        Me.hp1.TabStop = False
        Me.hp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp2
        '
        Me.hp2.Location = New System.Drawing.Point(175, 225)
        Me.hp2.Name = "hp2"
        Me.hp2.Size = New System.Drawing.Size(55, 19)
        Me.hp2.TabIndex = 67
        Me.hp2.TabStop = False
        Me.hp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps7
        '
        Me.ps7.Location = New System.Drawing.Point(445, 207)
        Me.ps7.Name = "ps7"
        Me.ps7.Size = New System.Drawing.Size(55, 19)
        Me.ps7.TabIndex = 66
        Me.ps7.TabStop = False
        Me.ps7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps6
        '
        Me.ps6.Location = New System.Drawing.Point(391, 207)
        Me.ps6.Name = "ps6"
        Me.ps6.Size = New System.Drawing.Size(55, 19)
        Me.ps6.TabIndex = 65
        Me.ps6.TabStop = False
        Me.ps6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps5
        '
        Me.ps5.Location = New System.Drawing.Point(337, 207)
        Me.ps5.Name = "ps5"
        Me.ps5.Size = New System.Drawing.Size(55, 19)
        Me.ps5.TabIndex = 64
        Me.ps5.TabStop = False
        Me.ps5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps4
        '
        Me.ps4.Location = New System.Drawing.Point(283, 207)
        Me.ps4.Name = "ps4"
        Me.ps4.Size = New System.Drawing.Size(55, 19)
        Me.ps4.TabIndex = 63
        Me.ps4.TabStop = False
        Me.ps4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps3
        '
        Me.ps3.Location = New System.Drawing.Point(229, 207)
        Me.ps3.Name = "ps3"
        Me.ps3.Size = New System.Drawing.Size(55, 19)
        Me.ps3.TabIndex = 62
        Me.ps3.TabStop = False
        Me.ps3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps1
        '
        Me.ps1.Location = New System.Drawing.Point(121, 207)
        Me.ps1.Name = "ps1"
        Me.ps1.Size = New System.Drawing.Size(55, 19)
        Me.ps1.TabIndex = 61
        Me.ps1.TabStop = False
        Me.ps1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps2
        '
        Me.ps2.Location = New System.Drawing.Point(175, 207)
        Me.ps2.Name = "ps2"
        Me.ps2.Size = New System.Drawing.Size(55, 19)
        Me.ps2.TabIndex = 60
        Me.ps2.TabStop = False
        Me.ps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(444, 330)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(43, 19)
        Me.TextBox18.TabIndex = 36
        Me.TextBox18.TabStop = False
        Me.TextBox18.Text = "率"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPpp5
        '
        Me.txtPpp5.Location = New System.Drawing.Point(444, 420)
        Me.txtPpp5.Name = "txtPpp5"
        Me.txtPpp5.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp5.TabIndex = 35
        Me.txtPpp5.TabStop = False
        Me.txtPpp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp4
        '
        Me.txtPpp4.Location = New System.Drawing.Point(444, 402)
        Me.txtPpp4.Name = "txtPpp4"
        Me.txtPpp4.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp4.TabIndex = 34
        Me.txtPpp4.TabStop = False
        Me.txtPpp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp3
        '
        Me.txtPpp3.Location = New System.Drawing.Point(444, 384)
        Me.txtPpp3.Name = "txtPpp3"
        Me.txtPpp3.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp3.TabIndex = 33
        Me.txtPpp3.TabStop = False
        Me.txtPpp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp2
        '
        Me.txtPpp2.Location = New System.Drawing.Point(444, 366)
        Me.txtPpp2.Name = "txtPpp2"
        Me.txtPpp2.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp2.TabIndex = 32
        Me.txtPpp2.TabStop = False
        Me.txtPpp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp1
        '
        Me.txtPpp1.Location = New System.Drawing.Point(444, 348)
        Me.txtPpp1.Name = "txtPpp1"
        Me.txtPpp1.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp1.TabIndex = 31
        Me.txtPpp1.TabStop = False
        Me.txtPpp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(402, 330)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(43, 19)
        Me.TextBox16.TabIndex = 30
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "回数"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPus5
        '
        Me.txtPus5.Location = New System.Drawing.Point(402, 420)
        Me.txtPus5.Name = "txtPus5"
        Me.txtPus5.Size = New System.Drawing.Size(43, 19)
        Me.txtPus5.TabIndex = 29
        Me.txtPus5.TabStop = False
        Me.txtPus5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus4
        '
        Me.txtPus4.Location = New System.Drawing.Point(402, 402)
        Me.txtPus4.Name = "txtPus4"
        Me.txtPus4.Size = New System.Drawing.Size(43, 19)
        Me.txtPus4.TabIndex = 28
        Me.txtPus4.TabStop = False
        Me.txtPus4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus3
        '
        Me.txtPus3.Location = New System.Drawing.Point(402, 384)
        Me.txtPus3.Name = "txtPus3"
        Me.txtPus3.Size = New System.Drawing.Size(43, 19)
        Me.txtPus3.TabIndex = 27
        Me.txtPus3.TabStop = False
        Me.txtPus3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus2
        '
        Me.txtPus2.Location = New System.Drawing.Point(402, 366)
        Me.txtPus2.Name = "txtPus2"
        Me.txtPus2.Size = New System.Drawing.Size(43, 19)
        Me.txtPus2.TabIndex = 26
        Me.txtPus2.TabStop = False
        Me.txtPus2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus1
        '
        Me.txtPus1.Location = New System.Drawing.Point(402, 348)
        Me.txtPus1.Name = "txtPus1"
        Me.txtPus1.Size = New System.Drawing.Size(43, 19)
        Me.txtPus1.TabIndex = 25
        Me.txtPus1.TabStop = False
        Me.txtPus1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPp5
        '
        Me.txtPp5.Location = New System.Drawing.Point(347, 420)
        Me.txtPp5.Name = "txtPp5"
        Me.txtPp5.Size = New System.Drawing.Size(56, 19)
        Me.txtPp5.TabIndex = 23
        Me.txtPp5.TabStop = False
        Me.txtPp5.Text = "4パット～"
        '
        'txtPp4
        '
        Me.txtPp4.Location = New System.Drawing.Point(347, 402)
        Me.txtPp4.Name = "txtPp4"
        Me.txtPp4.Size = New System.Drawing.Size(56, 19)
        Me.txtPp4.TabIndex = 22
        Me.txtPp4.TabStop = False
        Me.txtPp4.Text = "3パット"
        '
        'txtPp3
        '
        Me.txtPp3.Location = New System.Drawing.Point(347, 384)
        Me.txtPp3.Name = "txtPp3"
        Me.txtPp3.Size = New System.Drawing.Size(56, 19)
        Me.txtPp3.TabIndex = 21
        Me.txtPp3.TabStop = False
        Me.txtPp3.Text = "2パット"
        '
        'txtPp2
        '
        Me.txtPp2.Location = New System.Drawing.Point(347, 366)
        Me.txtPp2.Name = "txtPp2"
        Me.txtPp2.Size = New System.Drawing.Size(56, 19)
        Me.txtPp2.TabIndex = 20
        Me.txtPp2.TabStop = False
        Me.txtPp2.Text = "1パット"
        '
        'txtPp1
        '
        Me.txtPp1.Location = New System.Drawing.Point(347, 348)
        Me.txtPp1.Name = "txtPp1"
        Me.txtPp1.Size = New System.Drawing.Size(56, 19)
        Me.txtPp1.TabIndex = 19
        Me.txtPp1.TabStop = False
        Me.txtPp1.Text = "Chipin"
        '
        'pbCsPut1
        '
        Me.pbCsPut1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbCsPut1.Location = New System.Drawing.Point(55, 32)
        Me.pbCsPut1.Name = "pbCsPut1"
        Me.pbCsPut1.Size = New System.Drawing.Size(607, 172)
        Me.pbCsPut1.TabIndex = 0
        Me.pbCsPut1.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage6.Controls.Add(Me.hepu)
        Me.TabPage6.Controls.Add(Me.TextBox57)
        Me.TabPage6.Controls.Add(Me.hesc)
        Me.TabPage6.Controls.Add(Me.TextBox34)
        Me.TabPage6.Controls.Add(Me.poa8)
        Me.TabPage6.Controls.Add(Me.TextBox85)
        Me.TabPage6.Controls.Add(Me.pob6)
        Me.TabPage6.Controls.Add(Me.pob5)
        Me.TabPage6.Controls.Add(Me.pob4)
        Me.TabPage6.Controls.Add(Me.pob3)
        Me.TabPage6.Controls.Add(Me.pob2)
        Me.TabPage6.Controls.Add(Me.pob1)
        Me.TabPage6.Controls.Add(Me.poa6)
        Me.TabPage6.Controls.Add(Me.poa5)
        Me.TabPage6.Controls.Add(Me.poa4)
        Me.TabPage6.Controls.Add(Me.poa3)
        Me.TabPage6.Controls.Add(Me.poa2)
        Me.TabPage6.Controls.Add(Me.poa1)
        Me.TabPage6.Controls.Add(Me.TextBox74)
        Me.TabPage6.Controls.Add(Me.TextBox75)
        Me.TabPage6.Controls.Add(Me.TextBox77)
        Me.TabPage6.Controls.Add(Me.TextBox78)
        Me.TabPage6.Controls.Add(Me.TextBox79)
        Me.TabPage6.Controls.Add(Me.TextBox81)
        Me.TabPage6.Controls.Add(Me.txtPcs10)
        Me.TabPage6.Controls.Add(Me.TextBox47)
        Me.TabPage6.Controls.Add(Me.txtPcs9)
        Me.TabPage6.Controls.Add(Me.txtPcs8)
        Me.TabPage6.Controls.Add(Me.txtPcs7)
        Me.TabPage6.Controls.Add(Me.txtPcs6)
        Me.TabPage6.Controls.Add(Me.txtPcs5)
        Me.TabPage6.Controls.Add(Me.txtPcs4)
        Me.TabPage6.Controls.Add(Me.txtPcs3)
        Me.TabPage6.Controls.Add(Me.txtPcs2)
        Me.TabPage6.Controls.Add(Me.txtPcs1)
        Me.TabPage6.Controls.Add(Me.txtScs10)
        Me.TabPage6.Controls.Add(Me.TextBox40)
        Me.TabPage6.Controls.Add(Me.txtScs9)
        Me.TabPage6.Controls.Add(Me.txtScs8)
        Me.TabPage6.Controls.Add(Me.txtScs7)
        Me.TabPage6.Controls.Add(Me.txtScs6)
        Me.TabPage6.Controls.Add(Me.txtScs5)
        Me.TabPage6.Controls.Add(Me.txtScs4)
        Me.TabPage6.Controls.Add(Me.txtScs3)
        Me.TabPage6.Controls.Add(Me.txtScs2)
        Me.TabPage6.Controls.Add(Me.txtScs1)
        Me.TabPage6.Controls.Add(Me.btnRight3)
        Me.TabPage6.Controls.Add(Me.btnLeft3)
        Me.TabPage6.Controls.Add(Me.pbHoleSuii)
        Me.TabPage6.Controls.Add(Me.parNo)
        Me.TabPage6.Controls.Add(Me.hcmei)
        Me.TabPage6.Controls.Add(Me.yardmei)
        Me.TabPage6.Controls.Add(Me.parmei)
        Me.TabPage6.Controls.Add(Me.holemei)
        Me.TabPage6.Controls.Add(Me.rbHole9)
        Me.TabPage6.Controls.Add(Me.rbHole8)
        Me.TabPage6.Controls.Add(Me.rbHole7)
        Me.TabPage6.Controls.Add(Me.rbHole6)
        Me.TabPage6.Controls.Add(Me.rbHole5)
        Me.TabPage6.Controls.Add(Me.rbHole4)
        Me.TabPage6.Controls.Add(Me.rbHole3)
        Me.TabPage6.Controls.Add(Me.rbHole2)
        Me.TabPage6.Controls.Add(Me.rbHole1)
        Me.TabPage6.Controls.Add(Me.paa9)
        Me.TabPage6.Controls.Add(Me.paa8)
        Me.TabPage6.Controls.Add(Me.paa7)
        Me.TabPage6.Controls.Add(Me.paa6)
        Me.TabPage6.Controls.Add(Me.paa5)
        Me.TabPage6.Controls.Add(Me.paa4)
        Me.TabPage6.Controls.Add(Me.paa3)
        Me.TabPage6.Controls.Add(Me.paa2)
        Me.TabPage6.Controls.Add(Me.paa1)
        Me.TabPage6.Controls.Add(Me.TextBox44)
        Me.TabPage6.Controls.Add(Me.pua9)
        Me.TabPage6.Controls.Add(Me.pua8)
        Me.TabPage6.Controls.Add(Me.pua7)
        Me.TabPage6.Controls.Add(Me.pua6)
        Me.TabPage6.Controls.Add(Me.pua5)
        Me.TabPage6.Controls.Add(Me.pua4)
        Me.TabPage6.Controls.Add(Me.pua3)
        Me.TabPage6.Controls.Add(Me.pua2)
        Me.TabPage6.Controls.Add(Me.pua1)
        Me.TabPage6.Controls.Add(Me.TextBox65)
        Me.TabPage6.Controls.Add(Me.sca9)
        Me.TabPage6.Controls.Add(Me.sca8)
        Me.TabPage6.Controls.Add(Me.sca7)
        Me.TabPage6.Controls.Add(Me.sca6)
        Me.TabPage6.Controls.Add(Me.sca5)
        Me.TabPage6.Controls.Add(Me.sca4)
        Me.TabPage6.Controls.Add(Me.sca3)
        Me.TabPage6.Controls.Add(Me.sca2)
        Me.TabPage6.Controls.Add(Me.sca1)
        Me.TabPage6.Controls.Add(Me.TextBox43)
        Me.TabPage6.Controls.Add(Me.TextBox27)
        Me.TabPage6.Controls.Add(Me.TextBox26)
        Me.TabPage6.Controls.Add(Me.TextBox24)
        Me.TabPage6.Controls.Add(Me.TextBox23)
        Me.TabPage6.Controls.Add(Me.TextBox22)
        Me.TabPage6.Controls.Add(Me.TextBox20)
        Me.TabPage6.Controls.Add(Me.TextBox19)
        Me.TabPage6.Controls.Add(Me.TextBox7)
        Me.TabPage6.Controls.Add(Me.TextBox6)
        Me.TabPage6.Controls.Add(Me.TextBox5)
        Me.TabPage6.Controls.Add(Me.lbHalf)
        Me.TabPage6.Controls.Add(Me.pbHalf)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(717, 455)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "ハーフ"
        '
        'hepu
        '
        Me.hepu.Location = New System.Drawing.Point(603, 260)
        Me.hepu.Name = "hepu"
        Me.hepu.Size = New System.Drawing.Size(99, 19)
        Me.hepu.TabIndex = 113
        Me.hepu.TabStop = False
        Me.hepu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(513, 260)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(91, 19)
        Me.TextBox57.TabIndex = 112
        Me.TextBox57.TabStop = False
        Me.TextBox57.Text = "平均パット"
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hesc
        '
        Me.hesc.Location = New System.Drawing.Point(603, 242)
        Me.hesc.Name = "hesc"
        Me.hesc.Size = New System.Drawing.Size(99, 19)
        Me.hesc.TabIndex = 111
        Me.hesc.TabStop = False
        Me.hesc.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(513, 242)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(91, 19)
        Me.TextBox34.TabIndex = 110
        Me.TextBox34.TabStop = False
        Me.TextBox34.Text = "平均スコア"
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa8
        '
        Me.poa8.Location = New System.Drawing.Point(603, 424)
        Me.poa8.Name = "poa8"
        Me.poa8.Size = New System.Drawing.Size(99, 19)
        Me.poa8.TabIndex = 109
        Me.poa8.TabStop = False
        Me.poa8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.Location = New System.Drawing.Point(513, 424)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(91, 19)
        Me.TextBox85.TabIndex = 108
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "OB発生率"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob6
        '
        Me.pob6.Location = New System.Drawing.Point(642, 386)
        Me.pob6.Name = "pob6"
        Me.pob6.Size = New System.Drawing.Size(60, 19)
        Me.pob6.TabIndex = 106
        Me.pob6.TabStop = False
        Me.pob6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob5
        '
        Me.pob5.Location = New System.Drawing.Point(642, 368)
        Me.pob5.Name = "pob5"
        Me.pob5.Size = New System.Drawing.Size(60, 19)
        Me.pob5.TabIndex = 105
        Me.pob5.TabStop = False
        Me.pob5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob4
        '
        Me.pob4.Location = New System.Drawing.Point(642, 351)
        Me.pob4.Name = "pob4"
        Me.pob4.Size = New System.Drawing.Size(60, 19)
        Me.pob4.TabIndex = 104
        Me.pob4.TabStop = False
        Me.pob4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob3
        '
        Me.pob3.Location = New System.Drawing.Point(642, 333)
        Me.pob3.Name = "pob3"
        Me.pob3.Size = New System.Drawing.Size(60, 19)
        Me.pob3.TabIndex = 103
        Me.pob3.TabStop = False
        Me.pob3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob2
        '
        Me.pob2.Location = New System.Drawing.Point(642, 315)
        Me.pob2.Name = "pob2"
        Me.pob2.Size = New System.Drawing.Size(60, 19)
        Me.pob2.TabIndex = 102
        Me.pob2.TabStop = False
        Me.pob2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pob1
        '
        Me.pob1.Location = New System.Drawing.Point(642, 297)
        Me.pob1.Name = "pob1"
        Me.pob1.Size = New System.Drawing.Size(60, 19)
        Me.pob1.TabIndex = 101
        Me.pob1.TabStop = False
        Me.pob1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa6
        '
        Me.poa6.Location = New System.Drawing.Point(583, 386)
        Me.poa6.Name = "poa6"
        Me.poa6.Size = New System.Drawing.Size(60, 19)
        Me.poa6.TabIndex = 99
        Me.poa6.TabStop = False
        Me.poa6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa5
        '
        Me.poa5.Location = New System.Drawing.Point(583, 368)
        Me.poa5.Name = "poa5"
        Me.poa5.Size = New System.Drawing.Size(60, 19)
        Me.poa5.TabIndex = 98
        Me.poa5.TabStop = False
        Me.poa5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa4
        '
        Me.poa4.Location = New System.Drawing.Point(583, 351)
        Me.poa4.Name = "poa4"
        Me.poa4.Size = New System.Drawing.Size(60, 19)
        Me.poa4.TabIndex = 97
        Me.poa4.TabStop = False
        Me.poa4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa3
        '
        Me.poa3.Location = New System.Drawing.Point(583, 333)
        Me.poa3.Name = "poa3"
        Me.poa3.Size = New System.Drawing.Size(60, 19)
        Me.poa3.TabIndex = 96
        Me.poa3.TabStop = False
        Me.poa3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa2
        '
        Me.poa2.Location = New System.Drawing.Point(583, 315)
        Me.poa2.Name = "poa2"
        Me.poa2.Size = New System.Drawing.Size(60, 19)
        Me.poa2.TabIndex = 95
        Me.poa2.TabStop = False
        Me.poa2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'poa1
        '
        Me.poa1.Location = New System.Drawing.Point(583, 297)
        Me.poa1.Name = "poa1"
        Me.poa1.Size = New System.Drawing.Size(60, 19)
        Me.poa1.TabIndex = 94
        Me.poa1.TabStop = False
        Me.poa1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.Location = New System.Drawing.Point(513, 386)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(71, 19)
        Me.TextBox74.TabIndex = 92
        Me.TextBox74.TabStop = False
        Me.TextBox74.Text = "T.B.OVER"
        '
        'TextBox75
        '
        Me.TextBox75.Location = New System.Drawing.Point(513, 368)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(71, 19)
        Me.TextBox75.TabIndex = 91
        Me.TextBox75.TabStop = False
        Me.TextBox75.Text = "D.BOGEY"
        '
        'TextBox77
        '
        Me.TextBox77.Location = New System.Drawing.Point(513, 351)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(71, 19)
        Me.TextBox77.TabIndex = 90
        Me.TextBox77.TabStop = False
        Me.TextBox77.Text = "BOGEY"
        '
        'TextBox78
        '
        Me.TextBox78.Location = New System.Drawing.Point(513, 333)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(71, 19)
        Me.TextBox78.TabIndex = 89
        Me.TextBox78.TabStop = False
        Me.TextBox78.Text = "PAR"
        '
        'TextBox79
        '
        Me.TextBox79.Location = New System.Drawing.Point(513, 315)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(71, 19)
        Me.TextBox79.TabIndex = 88
        Me.TextBox79.TabStop = False
        Me.TextBox79.Text = "BARDER"
        '
        'TextBox81
        '
        Me.TextBox81.Location = New System.Drawing.Point(513, 297)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(71, 19)
        Me.TextBox81.TabIndex = 87
        Me.TextBox81.TabStop = False
        Me.TextBox81.Text = "EGL.UNDER"
        '
        'txtPcs10
        '
        Me.txtPcs10.Location = New System.Drawing.Point(444, 427)
        Me.txtPcs10.Name = "txtPcs10"
        Me.txtPcs10.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs10.TabIndex = 86
        Me.txtPcs10.TabStop = False
        Me.txtPcs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(5, 427)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(44, 19)
        Me.TextBox47.TabIndex = 85
        Me.TextBox47.TabStop = False
        Me.TextBox47.Text = "パット"
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs9
        '
        Me.txtPcs9.Location = New System.Drawing.Point(400, 427)
        Me.txtPcs9.Name = "txtPcs9"
        Me.txtPcs9.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs9.TabIndex = 84
        Me.txtPcs9.TabStop = False
        Me.txtPcs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs8
        '
        Me.txtPcs8.Location = New System.Drawing.Point(356, 427)
        Me.txtPcs8.Name = "txtPcs8"
        Me.txtPcs8.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs8.TabIndex = 83
        Me.txtPcs8.TabStop = False
        Me.txtPcs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs7
        '
        Me.txtPcs7.Location = New System.Drawing.Point(312, 427)
        Me.txtPcs7.Name = "txtPcs7"
        Me.txtPcs7.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs7.TabIndex = 82
        Me.txtPcs7.TabStop = False
        Me.txtPcs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPcs6
        '
        Me.txtPcs6.Location = New System.Drawing.Point(268, 427)
        Me.txtPcs6.Name = "txtPcs6"
        Me.txtPcs6.Size = New System.Drawing.Size(45, 19)
        Me.txtPcs6.TabIndex = 81
        Me.txtPcs6.TabStop = False
        Me.txtPcs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
    End Sub

End Class
