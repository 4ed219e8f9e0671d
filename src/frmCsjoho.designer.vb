Partial Class frmCsjoho
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmCsjoho))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.h9 = New System.Windows.Forms.TextBox
        Me.h8 = New System.Windows.Forms.TextBox
        Me.h7 = New System.Windows.Forms.TextBox
        Me.h6 = New System.Windows.Forms.TextBox
        Me.h5 = New System.Windows.Forms.TextBox
        Me.h4 = New System.Windows.Forms.TextBox
        Me.h3 = New System.Windows.Forms.TextBox
        Me.h2 = New System.Windows.Forms.TextBox
        Me.h1 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.g1 = New System.Windows.Forms.TextBox
        Me.p9 = New System.Windows.Forms.TextBox
        Me.p8 = New System.Windows.Forms.TextBox
        Me.p7 = New System.Windows.Forms.TextBox
        Me.p6 = New System.Windows.Forms.TextBox
        Me.p5 = New System.Windows.Forms.TextBox
        Me.p4 = New System.Windows.Forms.TextBox
        Me.p3 = New System.Windows.Forms.TextBox
        Me.p2 = New System.Windows.Forms.TextBox
        Me.p1 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.g2 = New System.Windows.Forms.TextBox
        Me.y9 = New System.Windows.Forms.TextBox
        Me.y8 = New System.Windows.Forms.TextBox
        Me.y7 = New System.Windows.Forms.TextBox
        Me.y6 = New System.Windows.Forms.TextBox
        Me.y5 = New System.Windows.Forms.TextBox
        Me.y4 = New System.Windows.Forms.TextBox
        Me.y3 = New System.Windows.Forms.TextBox
        Me.y2 = New System.Windows.Forms.TextBox
        Me.y1 = New System.Windows.Forms.TextBox
        Me.yy1 = New System.Windows.Forms.TextBox
        Me.g3 = New System.Windows.Forms.TextBox
        Me.y18 = New System.Windows.Forms.TextBox
        Me.y17 = New System.Windows.Forms.TextBox
        Me.y16 = New System.Windows.Forms.TextBox
        Me.y15 = New System.Windows.Forms.TextBox
        Me.y14 = New System.Windows.Forms.TextBox
        Me.y13 = New System.Windows.Forms.TextBox
        Me.y12 = New System.Windows.Forms.TextBox
        Me.y11 = New System.Windows.Forms.TextBox
        Me.y10 = New System.Windows.Forms.TextBox
        Me.yy2 = New System.Windows.Forms.TextBox
        Me.g4 = New System.Windows.Forms.TextBox
        Me.y27 = New System.Windows.Forms.TextBox
        Me.y26 = New System.Windows.Forms.TextBox
        Me.y25 = New System.Windows.Forms.TextBox
        Me.y24 = New System.Windows.Forms.TextBox
        Me.y23 = New System.Windows.Forms.TextBox
        Me.y22 = New System.Windows.Forms.TextBox
        Me.y21 = New System.Windows.Forms.TextBox
        Me.y20 = New System.Windows.Forms.TextBox
        Me.y19 = New System.Windows.Forms.TextBox
        Me.yy3 = New System.Windows.Forms.TextBox
        Me.g5 = New System.Windows.Forms.TextBox
        Me.y36 = New System.Windows.Forms.TextBox
        Me.y35 = New System.Windows.Forms.TextBox
        Me.y34 = New System.Windows.Forms.TextBox
        Me.y33 = New System.Windows.Forms.TextBox
        Me.y32 = New System.Windows.Forms.TextBox
        Me.y31 = New System.Windows.Forms.TextBox
        Me.y30 = New System.Windows.Forms.TextBox
        Me.y29 = New System.Windows.Forms.TextBox
        Me.y28 = New System.Windows.Forms.TextBox
        Me.yy4 = New System.Windows.Forms.TextBox
        Me.g6 = New System.Windows.Forms.TextBox
        Me.y45 = New System.Windows.Forms.TextBox
        Me.y44 = New System.Windows.Forms.TextBox
        Me.y43 = New System.Windows.Forms.TextBox
        Me.y42 = New System.Windows.Forms.TextBox
        Me.y41 = New System.Windows.Forms.TextBox
        Me.y40 = New System.Windows.Forms.TextBox
        Me.y39 = New System.Windows.Forms.TextBox
        Me.y38 = New System.Windows.Forms.TextBox
        Me.y37 = New System.Windows.Forms.TextBox
        Me.yy5 = New System.Windows.Forms.TextBox
        Me.g12 = New System.Windows.Forms.TextBox
        Me.ya45 = New System.Windows.Forms.TextBox
        Me.ya44 = New System.Windows.Forms.TextBox
        Me.ya43 = New System.Windows.Forms.TextBox
        Me.ya42 = New System.Windows.Forms.TextBox
        Me.ya41 = New System.Windows.Forms.TextBox
        Me.ya40 = New System.Windows.Forms.TextBox
        Me.ya39 = New System.Windows.Forms.TextBox
        Me.ya38 = New System.Windows.Forms.TextBox
        Me.ya37 = New System.Windows.Forms.TextBox
        Me.yy10 = New System.Windows.Forms.TextBox
        Me.g11 = New System.Windows.Forms.TextBox
        Me.ya36 = New System.Windows.Forms.TextBox
        Me.ya35 = New System.Windows.Forms.TextBox
        Me.ya34 = New System.Windows.Forms.TextBox
        Me.ya33 = New System.Windows.Forms.TextBox
        Me.ya32 = New System.Windows.Forms.TextBox
        Me.ya31 = New System.Windows.Forms.TextBox
        Me.ya30 = New System.Windows.Forms.TextBox
        Me.ya29 = New System.Windows.Forms.TextBox
        Me.ya28 = New System.Windows.Forms.TextBox
        Me.yy9 = New System.Windows.Forms.TextBox
        Me.g10 = New System.Windows.Forms.TextBox
        Me.ya27 = New System.Windows.Forms.TextBox
        Me.ya26 = New System.Windows.Forms.TextBox
        Me.ya25 = New System.Windows.Forms.TextBox
        Me.ya24 = New System.Windows.Forms.TextBox
        Me.ya23 = New System.Windows.Forms.TextBox
        Me.ya22 = New System.Windows.Forms.TextBox
        Me.ya21 = New System.Windows.Forms.TextBox
        Me.ya20 = New System.Windows.Forms.TextBox
        Me.ya19 = New System.Windows.Forms.TextBox
        Me.yy8 = New System.Windows.Forms.TextBox
        Me.g9 = New System.Windows.Forms.TextBox
        Me.ya18 = New System.Windows.Forms.TextBox
        Me.ya17 = New System.Windows.Forms.TextBox
        Me.ya16 = New System.Windows.Forms.TextBox
        Me.ya15 = New System.Windows.Forms.TextBox
        Me.ya14 = New System.Windows.Forms.TextBox
        Me.ya13 = New System.Windows.Forms.TextBox
        Me.ya12 = New System.Windows.Forms.TextBox
        Me.ya11 = New System.Windows.Forms.TextBox
        Me.ya10 = New System.Windows.Forms.TextBox
        Me.yy7 = New System.Windows.Forms.TextBox
        Me.g8 = New System.Windows.Forms.TextBox
        Me.ya9 = New System.Windows.Forms.TextBox
        Me.ya8 = New System.Windows.Forms.TextBox
        Me.ya7 = New System.Windows.Forms.TextBox
        Me.ya6 = New System.Windows.Forms.TextBox
        Me.ya5 = New System.Windows.Forms.TextBox
        Me.ya4 = New System.Windows.Forms.TextBox
        Me.ya3 = New System.Windows.Forms.TextBox
        Me.ya2 = New System.Windows.Forms.TextBox
        Me.ya1 = New System.Windows.Forms.TextBox
        Me.yy6 = New System.Windows.Forms.TextBox
        Me.g7 = New System.Windows.Forms.TextBox
        Me.p18 = New System.Windows.Forms.TextBox
        Me.p17 = New System.Windows.Forms.TextBox
        Me.p16 = New System.Windows.Forms.TextBox
        Me.p15 = New System.Windows.Forms.TextBox
        Me.p14 = New System.Windows.Forms.TextBox
        Me.p13 = New System.Windows.Forms.TextBox
        Me.p12 = New System.Windows.Forms.TextBox
        Me.p11 = New System.Windows.Forms.TextBox
        Me.p10 = New System.Windows.Forms.TextBox
        Me.TextBox154 = New System.Windows.Forms.TextBox
        Me.h18 = New System.Windows.Forms.TextBox
        Me.h17 = New System.Windows.Forms.TextBox
        Me.h16 = New System.Windows.Forms.TextBox
        Me.h15 = New System.Windows.Forms.TextBox
        Me.h14 = New System.Windows.Forms.TextBox
        Me.h13 = New System.Windows.Forms.TextBox
        Me.h12 = New System.Windows.Forms.TextBox
        Me.h11 = New System.Windows.Forms.TextBox
        Me.h10 = New System.Windows.Forms.TextBox
        Me.TextBox165 = New System.Windows.Forms.TextBox
        Me.TextBox166 = New System.Windows.Forms.TextBox
        Me.TextBox167 = New System.Windows.Forms.TextBox
        Me.TextBox168 = New System.Windows.Forms.TextBox
        Me.TextBox169 = New System.Windows.Forms.TextBox
        Me.TextBox170 = New System.Windows.Forms.TextBox
        Me.TextBox171 = New System.Windows.Forms.TextBox
        Me.TextBox172 = New System.Windows.Forms.TextBox
        Me.TextBox173 = New System.Windows.Forms.TextBox
        Me.TextBox174 = New System.Windows.Forms.TextBox
        Me.TextBox175 = New System.Windows.Forms.TextBox
        Me.TextBox176 = New System.Windows.Forms.TextBox
        Me.gy6 = New System.Windows.Forms.TextBox
        Me.gy5 = New System.Windows.Forms.TextBox
        Me.gy4 = New System.Windows.Forms.TextBox
        Me.gy3 = New System.Windows.Forms.TextBox
        Me.gy2 = New System.Windows.Forms.TextBox
        Me.gy1 = New System.Windows.Forms.TextBox
        Me.TextBox184 = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.lbClub = New System.Windows.Forms.ListBox
        Me.pbHalf1 = New System.Windows.Forms.PictureBox
        Me.pbHalf2 = New System.Windows.Forms.PictureBox
        Me.lbCourse1 = New System.Windows.Forms.ListBox
        Me.lbCourse2 = New System.Windows.Forms.ListBox
        CType(Me.pbHalf1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbHalf2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(303, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(138, 19)
        Me.TextBox1.TabIndex = 3
        Me.TextBox1.Text = "HOLE"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(440, 7)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(45, 19)
        Me.TextBox2.TabIndex = 4
        Me.TextBox2.Text = "1"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(484, 7)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(45, 19)
        Me.TextBox3.TabIndex = 5
        Me.TextBox3.Text = "2"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Location = New System.Drawing.Point(528, 7)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(45, 19)
        Me.TextBox4.TabIndex = 6
        Me.TextBox4.Text = "3"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox5.Location = New System.Drawing.Point(660, 7)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.ReadOnly = True
        Me.TextBox5.Size = New System.Drawing.Size(45, 19)
        Me.TextBox5.TabIndex = 9
        Me.TextBox5.Text = "6"
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox6.Location = New System.Drawing.Point(616, 7)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(45, 19)
        Me.TextBox6.TabIndex = 8
        Me.TextBox6.Text = "5"
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox7.Location = New System.Drawing.Point(572, 7)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(45, 19)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.Text = "4"
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Location = New System.Drawing.Point(792, 7)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(45, 19)
        Me.TextBox8.TabIndex = 12
        Me.TextBox8.Text = "9"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox9.Location = New System.Drawing.Point(748, 7)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ReadOnly = True
        Me.TextBox9.Size = New System.Drawing.Size(45, 19)
        Me.TextBox9.TabIndex = 11
        Me.TextBox9.Text = "8"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox10.Location = New System.Drawing.Point(704, 7)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.ReadOnly = True
        Me.TextBox10.Size = New System.Drawing.Size(45, 19)
        Me.TextBox10.TabIndex = 10
        Me.TextBox10.Text = "7"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox11.Location = New System.Drawing.Point(836, 7)
        Me.TextBox11.Multiline = True
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.ReadOnly = True
        Me.TextBox11.Size = New System.Drawing.Size(50, 38)
        Me.TextBox11.TabIndex = 13
        Me.TextBox11.Text = "合計"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h9
        '
        Me.h9.BackColor = System.Drawing.SystemColors.Window
        Me.h9.Location = New System.Drawing.Point(792, 25)
        Me.h9.Name = "h9"
        Me.h9.ReadOnly = True
        Me.h9.Size = New System.Drawing.Size(45, 19)
        Me.h9.TabIndex = 23
        Me.h9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h8
        '
        Me.h8.BackColor = System.Drawing.SystemColors.Window
        Me.h8.Location = New System.Drawing.Point(748, 25)
        Me.h8.Name = "h8"
        Me.h8.ReadOnly = True
        Me.h8.Size = New System.Drawing.Size(45, 19)
        Me.h8.TabIndex = 22
        Me.h8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h7
        '
        Me.h7.BackColor = System.Drawing.SystemColors.Window
        Me.h7.Location = New System.Drawing.Point(704, 25)
        Me.h7.Name = "h7"
        Me.h7.ReadOnly = True
        Me.h7.Size = New System.Drawing.Size(45, 19)
        Me.h7.TabIndex = 21
        Me.h7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h6
        '
        Me.h6.BackColor = System.Drawing.SystemColors.Window
        Me.h6.Location = New System.Drawing.Point(660, 25)
        Me.h6.Name = "h6"
        Me.h6.ReadOnly = True
        Me.h6.Size = New System.Drawing.Size(45, 19)
        Me.h6.TabIndex = 20
        Me.h6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h5
        '
        Me.h5.BackColor = System.Drawing.SystemColors.Window
        Me.h5.Location = New System.Drawing.Point(616, 25)
        Me.h5.Name = "h5"
        Me.h5.ReadOnly = True
        Me.h5.Size = New System.Drawing.Size(45, 19)
        Me.h5.TabIndex = 19
        Me.h5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h4
        '
        Me.h4.BackColor = System.Drawing.SystemColors.Window
        Me.h4.Location = New System.Drawing.Point(572, 25)
        Me.h4.Name = "h4"
        Me.h4.ReadOnly = True
        Me.h4.Size = New System.Drawing.Size(45, 19)
        Me.h4.TabIndex = 18
        Me.h4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h3
        '
        Me.h3.BackColor = System.Drawing.SystemColors.Window
        Me.h3.Location = New System.Drawing.Point(528, 25)
        Me.h3.Name = "h3"
        Me.h3.ReadOnly = True
        Me.h3.Size = New System.Drawing.Size(45, 19)
        Me.h3.TabIndex = 17
        Me.h3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h2
        '
        Me.h2.BackColor = System.Drawing.SystemColors.Window
        Me.h2.Location = New System.Drawing.Point(484, 25)
        Me.h2.Name = "h2"
        Me.h2.ReadOnly = True
        Me.h2.Size = New System.Drawing.Size(45, 19)
        Me.h2.TabIndex = 16
        Me.h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h1
        '
        Me.h1.BackColor = System.Drawing.SystemColors.Window
        Me.h1.Location = New System.Drawing.Point(440, 25)
        Me.h1.Name = "h1"
        Me.h1.ReadOnly = True
        Me.h1.Size = New System.Drawing.Size(45, 19)
        Me.h1.TabIndex = 15
        Me.h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox22.Location = New System.Drawing.Point(303, 25)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(138, 19)
        Me.TextBox22.TabIndex = 14
        Me.TextBox22.Text = "H/C"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.SystemColors.Window
        Me.g1.Location = New System.Drawing.Point(836, 43)
        Me.g1.Name = "g1"
        Me.g1.ReadOnly = True
        Me.g1.Size = New System.Drawing.Size(50, 19)
        Me.g1.TabIndex = 35
        Me.g1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p9
        '
        Me.p9.BackColor = System.Drawing.SystemColors.Window
        Me.p9.Location = New System.Drawing.Point(792, 43)
        Me.p9.Name = "p9"
        Me.p9.ReadOnly = True
        Me.p9.Size = New System.Drawing.Size(45, 19)
        Me.p9.TabIndex = 34
        Me.p9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p8
        '
        Me.p8.BackColor = System.Drawing.SystemColors.Window
        Me.p8.Location = New System.Drawing.Point(748, 43)
        Me.p8.Name = "p8"
        Me.p8.ReadOnly = True
        Me.p8.Size = New System.Drawing.Size(45, 19)
        Me.p8.TabIndex = 33
        Me.p8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p7
        '
        Me.p7.BackColor = System.Drawing.SystemColors.Window
        Me.p7.Location = New System.Drawing.Point(704, 43)
        Me.p7.Name = "p7"
        Me.p7.ReadOnly = True
        Me.p7.Size = New System.Drawing.Size(45, 19)
        Me.p7.TabIndex = 32
        Me.p7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p6
        '
        Me.p6.BackColor = System.Drawing.SystemColors.Window
        Me.p6.Location = New System.Drawing.Point(660, 43)
        Me.p6.Name = "p6"
        Me.p6.ReadOnly = True
        Me.p6.Size = New System.Drawing.Size(45, 19)
        Me.p6.TabIndex = 31
        Me.p6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p5
        '
        Me.p5.BackColor = System.Drawing.SystemColors.Window
        Me.p5.Location = New System.Drawing.Point(616, 43)
        Me.p5.Name = "p5"
        Me.p5.ReadOnly = True
        Me.p5.Size = New System.Drawing.Size(45, 19)
        Me.p5.TabIndex = 30
        Me.p5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p4
        '
        Me.p4.BackColor = System.Drawing.SystemColors.Window
        Me.p4.Location = New System.Drawing.Point(572, 43)
        Me.p4.Name = "p4"
        Me.p4.ReadOnly = True
        Me.p4.Size = New System.Drawing.Size(45, 19)
        Me.p4.TabIndex = 29
        Me.p4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p3
        '
        Me.p3.BackColor = System.Drawing.SystemColors.Window
        Me.p3.Location = New System.Drawing.Point(528, 43)
        Me.p3.Name = "p3"
        Me.p3.ReadOnly = True
        Me.p3.Size = New System.Drawing.Size(45, 19)
        Me.p3.TabIndex = 28
        Me.p3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p2
        '
        Me.p2.BackColor = System.Drawing.SystemColors.Window
        Me.p2.Location = New System.Drawing.Point(484, 43)
        Me.p2.Name = "p2"
        Me.p2.ReadOnly = True
        Me.p2.Size = New System.Drawing.Size(45, 19)
        Me.p2.TabIndex = 27
        Me.p2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p1
        '
        Me.p1.BackColor = System.Drawing.SystemColors.Window
        Me.p1.Location = New System.Drawing.Point(440, 43)
        Me.p1.Name = "p1"
        Me.p1.ReadOnly = True
        Me.p1.Size = New System.Drawing.Size(45, 19)
        Me.p1.TabIndex = 26
        Me.p1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox33
        '
        Me.TextBox33.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox33.Location = New System.Drawing.Point(303, 43)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(138, 19)
        Me.TextBox33.TabIndex = 25
        Me.TextBox33.Text = "PAR"
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.SystemColors.Window
        Me.g2.Location = New System.Drawing.Point(836, 61)
        Me.g2.Name = "g2"
        Me.g2.ReadOnly = True
        Me.g2.Size = New System.Drawing.Size(50, 19)
        Me.g2.TabIndex = 46
        Me.g2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y9
        '
        Me.y9.BackColor = System.Drawing.SystemColors.Window
        Me.y9.Location = New System.Drawing.Point(792, 61)
        Me.y9.Name = "y9"
        Me.y9.ReadOnly = True
        Me.y9.Size = New System.Drawing.Size(45, 19)
        Me.y9.TabIndex = 45
        Me.y9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y8
        '
        Me.y8.BackColor = System.Drawing.SystemColors.Window
        Me.y8.Location = New System.Drawing.Point(748, 61)
        Me.y8.Name = "y8"
        Me.y8.ReadOnly = True
        Me.y8.Size = New System.Drawing.Size(45, 19)
        Me.y8.TabIndex = 44
        Me.y8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y7
        '
        Me.y7.BackColor = System.Drawing.SystemColors.Window
        Me.y7.Location = New System.Drawing.Point(704, 61)
        Me.y7.Name = "y7"
        Me.y7.ReadOnly = True
        Me.y7.Size = New System.Drawing.Size(45, 19)
        Me.y7.TabIndex = 43
        Me.y7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y6
        '
        Me.y6.BackColor = System.Drawing.SystemColors.Window
        Me.y6.Location = New System.Drawing.Point(660, 61)
        Me.y6.Name = "y6"
        Me.y6.ReadOnly = True
        Me.y6.Size = New System.Drawing.Size(45, 19)
        Me.y6.TabIndex = 42
        Me.y6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y5
        '
        Me.y5.BackColor = System.Drawing.SystemColors.Window
        Me.y5.Location = New System.Drawing.Point(616, 61)
        Me.y5.Name = "y5"
        Me.y5.ReadOnly = True
        Me.y5.Size = New System.Drawing.Size(45, 19)
        Me.y5.TabIndex = 41
        Me.y5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y4
        '
        Me.y4.BackColor = System.Drawing.SystemColors.Window
        Me.y4.Location = New System.Drawing.Point(572, 61)
        Me.y4.Name = "y4"
        Me.y4.ReadOnly = True
        Me.y4.Size = New System.Drawing.Size(45, 19)
        Me.y4.TabIndex = 40
        Me.y4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y3
        '
        Me.y3.BackColor = System.Drawing.SystemColors.Window
        Me.y3.Location = New System.Drawing.Point(528, 61)
        Me.y3.Name = "y3"
        Me.y3.ReadOnly = True
        Me.y3.Size = New System.Drawing.Size(45, 19)
        Me.y3.TabIndex = 39
        Me.y3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y2
        '
        Me.y2.BackColor = System.Drawing.SystemColors.Window
        Me.y2.Location = New System.Drawing.Point(484, 61)
        Me.y2.Name = "y2"
        Me.y2.ReadOnly = True
        Me.y2.Size = New System.Drawing.Size(45, 19)
        Me.y2.TabIndex = 38
        Me.y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y1
        '
        Me.y1.BackColor = System.Drawing.SystemColors.Window
        Me.y1.Location = New System.Drawing.Point(440, 61)
        Me.y1.Name = "y1"
        Me.y1.ReadOnly = True
        Me.y1.Size = New System.Drawing.Size(45, 19)
        Me.y1.TabIndex = 37
        Me.y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy1
        '
        Me.yy1.BackColor = System.Drawing.SystemColors.Window
        Me.yy1.Location = New System.Drawing.Point(303, 61)
        Me.yy1.Name = "yy1"
        Me.yy1.ReadOnly = True
        Me.yy1.Size = New System.Drawing.Size(138, 19)
        Me.yy1.TabIndex = 36
        Me.yy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g3
        '
        Me.g3.BackColor = System.Drawing.SystemColors.Window
        Me.g3.Location = New System.Drawing.Point(836, 79)
        Me.g3.Name = "g3"
        Me.g3.ReadOnly = True
        Me.g3.Size = New System.Drawing.Size(50, 19)
        Me.g3.TabIndex = 57
        Me.g3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y18
        '
        Me.y18.BackColor = System.Drawing.SystemColors.Window
        Me.y18.Location = New System.Drawing.Point(792, 79)
        Me.y18.Name = "y18"
        Me.y18.ReadOnly = True
        Me.y18.Size = New System.Drawing.Size(45, 19)
        Me.y18.TabIndex = 56
        Me.y18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y17
        '
        Me.y17.BackColor = System.Drawing.SystemColors.Window
        Me.y17.Location = New System.Drawing.Point(748, 79)
        Me.y17.Name = "y17"
        Me.y17.ReadOnly = True
        Me.y17.Size = New System.Drawing.Size(45, 19)
        Me.y17.TabIndex = 55
        Me.y17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y16
        '
        Me.y16.BackColor = System.Drawing.SystemColors.Window
        Me.y16.Location = New System.Drawing.Point(704, 79)
        Me.y16.Name = "y16"
        Me.y16.ReadOnly = True
        Me.y16.Size = New System.Drawing.Size(45, 19)
        Me.y16.TabIndex = 54
        Me.y16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y15
        '
        Me.y15.BackColor = System.Drawing.SystemColors.Window
        Me.y15.Location = New System.Drawing.Point(660, 79)
        Me.y15.Name = "y15"
        Me.y15.ReadOnly = True
        Me.y15.Size = New System.Drawing.Size(45, 19)
        Me.y15.TabIndex = 53
        Me.y15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y14
        '
        Me.y14.BackColor = System.Drawing.SystemColors.Window
        Me.y14.Location = New System.Drawing.Point(616, 79)
        Me.y14.Name = "y14"
        Me.y14.ReadOnly = True
        Me.y14.Size = New System.Drawing.Size(45, 19)
        Me.y14.TabIndex = 52
        Me.y14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y13
        '
        Me.y13.BackColor = System.Drawing.SystemColors.Window
        Me.y13.Location = New System.Drawing.Point(572, 79)
        Me.y13.Name = "y13"
        Me.y13.ReadOnly = True
        Me.y13.Size = New System.Drawing.Size(45, 19)
        Me.y13.TabIndex = 51
        Me.y13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y12
        '
        Me.y12.BackColor = System.Drawing.SystemColors.Window
        Me.y12.Location = New System.Drawing.Point(528, 79)
        Me.y12.Name = "y12"
        Me.y12.ReadOnly = True
        Me.y12.Size = New System.Drawing.Size(45, 19)
        Me.y12.TabIndex = 50
        Me.y12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y11
        '
        Me.y11.BackColor = System.Drawing.SystemColors.Window
        Me.y11.Location = New System.Drawing.Point(484, 79)
        Me.y11.Name = "y11"
        Me.y11.ReadOnly = True
        Me.y11.Size = New System.Drawing.Size(45, 19)
        Me.y11.TabIndex = 49
        Me.y11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y10
        '
        Me.y10.BackColor = System.Drawing.SystemColors.Window
        Me.y10.Location = New System.Drawing.Point(440, 79)
        Me.y10.Name = "y10"
        Me.y10.ReadOnly = True
        Me.y10.Size = New System.Drawing.Size(45, 19)
        Me.y10.TabIndex = 48
        Me.y10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy2
        '
        Me.yy2.BackColor = System.Drawing.SystemColors.Window
        Me.yy2.Location = New System.Drawing.Point(303, 79)
        Me.yy2.Name = "yy2"
        Me.yy2.ReadOnly = True
        Me.yy2.Size = New System.Drawing.Size(138, 19)
        Me.yy2.TabIndex = 47
        Me.yy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g4
        '
        Me.g4.BackColor = System.Drawing.SystemColors.Window
        Me.g4.Location = New System.Drawing.Point(836, 97)
        Me.g4.Name = "g4"
        Me.g4.ReadOnly = True
        Me.g4.Size = New System.Drawing.Size(50, 19)
        Me.g4.TabIndex = 68
        Me.g4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y27
        '
        Me.y27.BackColor = System.Drawing.SystemColors.Window
        Me.y27.Location = New System.Drawing.Point(792, 97)
        Me.y27.Name = "y27"
        Me.y27.ReadOnly = True
        Me.y27.Size = New System.Drawing.Size(45, 19)
        Me.y27.TabIndex = 67
        Me.y27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y26
        '
        Me.y26.BackColor = System.Drawing.SystemColors.Window
        Me.y26.Location = New System.Drawing.Point(748, 97)
        Me.y26.Name = "y26"
        Me.y26.ReadOnly = True
        Me.y26.Size = New System.Drawing.Size(45, 19)
        Me.y26.TabIndex = 66
        Me.y26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y25
        '
        Me.y25.BackColor = System.Drawing.SystemColors.Window
        Me.y25.Location = New System.Drawing.Point(704, 97)
        Me.y25.Name = "y25"
        Me.y25.ReadOnly = True
        Me.y25.Size = New System.Drawing.Size(45, 19)
        Me.y25.TabIndex = 65
        Me.y25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y24
        '
        Me.y24.BackColor = System.Drawing.SystemColors.Window
        Me.y24.Location = New System.Drawing.Point(660, 97)
        Me.y24.Name = "y24"
        Me.y24.ReadOnly = True
        Me.y24.Size = New System.Drawing.Size(45, 19)
        Me.y24.TabIndex = 64
        Me.y24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y23
        '
        Me.y23.BackColor = System.Drawing.SystemColors.Window
        Me.y23.Location = New System.Drawing.Point(616, 97)
        Me.y23.Name = "y23"
        Me.y23.ReadOnly = True
        Me.y23.Size = New System.Drawing.Size(45, 19)
        Me.y23.TabIndex = 63
        Me.y23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y22
        '
        Me.y22.BackColor = System.Drawing.SystemColors.Window
        Me.y22.Location = New System.Drawing.Point(572, 97)
        Me.y22.Name = "y22"
        Me.y22.ReadOnly = True
        Me.y22.Size = New System.Drawing.Size(45, 19)
        Me.y22.TabIndex = 62
        Me.y22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y21
        '
        Me.y21.BackColor = System.Drawing.SystemColors.Window
        Me.y21.Location = New System.Drawing.Point(528, 97)
        Me.y21.Name = "y21"
        Me.y21.ReadOnly = True
        Me.y21.Size = New System.Drawing.Size(45, 19)
        Me.y21.TabIndex = 61
        Me.y21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y20
        '
        Me.y20.BackColor = System.Drawing.SystemColors.Window
        Me.y20.Location = New System.Drawing.Point(484, 97)
        Me.y20.Name = "y20"
        Me.y20.ReadOnly = True
        Me.y20.Size = New System.Drawing.Size(45, 19)
        Me.y20.TabIndex = 60
        Me.y20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y19
        '
        Me.y19.BackColor = System.Drawing.SystemColors.Window
        Me.y19.Location = New System.Drawing.Point(440, 97)
        Me.y19.Name = "y19"
        Me.y19.ReadOnly = True
        Me.y19.Size = New System.Drawing.Size(45, 19)
        Me.y19.TabIndex = 59
        Me.y19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy3
        '
        Me.yy3.BackColor = System.Drawing.SystemColors.Window
        Me.yy3.Location = New System.Drawing.Point(303, 97)
        Me.yy3.Name = "yy3"
        Me.yy3.ReadOnly = True
        Me.yy3.Size = New System.Drawing.Size(138, 19)
        Me.yy3.TabIndex = 58
        Me.yy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g5
        '
        Me.g5.BackColor = System.Drawing.SystemColors.Window
        Me.g5.Location = New System.Drawing.Point(836, 115)
        Me.g5.Name = "g5"
        Me.g5.ReadOnly = True
        Me.g5.Size = New System.Drawing.Size(50, 19)
        Me.g5.TabIndex = 79
        Me.g5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y36
        '
        Me.y36.BackColor = System.Drawing.SystemColors.Window
        Me.y36.Location = New System.Drawing.Point(792, 115)
        Me.y36.Name = "y36"
        Me.y36.ReadOnly = True
        Me.y36.Size = New System.Drawing.Size(45, 19)
        Me.y36.TabIndex = 78
        Me.y36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y35
        '
        Me.y35.BackColor = System.Drawing.SystemColors.Window
        Me.y35.Location = New System.Drawing.Point(748, 115)
        Me.y35.Name = "y35"
        Me.y35.ReadOnly = True
        Me.y35.Size = New System.Drawing.Size(45, 19)
        Me.y35.TabIndex = 77
        Me.y35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y34
        '
        Me.y34.BackColor = System.Drawing.SystemColors.Window
        Me.y34.Location = New System.Drawing.Point(704, 115)
        Me.y34.Name = "y34"
        Me.y34.ReadOnly = True
        Me.y34.Size = New System.Drawing.Size(45, 19)
        Me.y34.TabIndex = 76
        Me.y34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y33
        '
        Me.y33.BackColor = System.Drawing.SystemColors.Window
        Me.y33.Location = New System.Drawing.Point(660, 115)
        Me.y33.Name = "y33"
        Me.y33.ReadOnly = True
        Me.y33.Size = New System.Drawing.Size(45, 19)
        Me.y33.TabIndex = 75
        Me.y33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y32
        '
        Me.y32.BackColor = System.Drawing.SystemColors.Window
        Me.y32.Location = New System.Drawing.Point(616, 115)
        Me.y32.Name = "y32"
        Me.y32.ReadOnly = True
        Me.y32.Size = New System.Drawing.Size(45, 19)
        Me.y32.TabIndex = 74
        Me.y32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y31
        '
        Me.y31.BackColor = System.Drawing.SystemColors.Window
        Me.y31.Location = New System.Drawing.Point(572, 115)
        Me.y31.Name = "y31"
        Me.y31.ReadOnly = True
        Me.y31.Size = New System.Drawing.Size(45, 19)
        Me.y31.TabIndex = 73
        Me.y31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y30
        '
        Me.y30.BackColor = System.Drawing.SystemColors.Window
        Me.y30.Location = New System.Drawing.Point(528, 115)
        Me.y30.Name = "y30"
        Me.y30.ReadOnly = True
        Me.y30.Size = New System.Drawing.Size(45, 19)
        Me.y30.TabIndex = 72
        Me.y30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y29
        '
        Me.y29.BackColor = System.Drawing.SystemColors.Window
        Me.y29.Location = New System.Drawing.Point(484, 115)
        Me.y29.Name = "y29"
        Me.y29.ReadOnly = True
        Me.y29.Size = New System.Drawing.Size(45, 19)
        Me.y29.TabIndex = 71
        Me.y29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y28
        '
        Me.y28.BackColor = System.Drawing.SystemColors.Window
        Me.y28.Location = New System.Drawing.Point(440, 115)
        Me.y28.Name = "y28"
        Me.y28.ReadOnly = True
        Me.y28.Size = New System.Drawing.Size(45, 19)
        Me.y28.TabIndex = 70
        Me.y28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy4
        '
        Me.yy4.BackColor = System.Drawing.SystemColors.Window
        Me.yy4.Location = New System.Drawing.Point(303, 115)
        Me.yy4.Name = "yy4"
        Me.yy4.ReadOnly = True
        Me.yy4.Size = New System.Drawing.Size(138, 19)
        Me.yy4.TabIndex = 69
        Me.yy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g6
        '
        Me.g6.BackColor = System.Drawing.SystemColors.Window
        Me.g6.Location = New System.Drawing.Point(836, 133)
        Me.g6.Name = "g6"
        Me.g6.ReadOnly = True
        Me.g6.Size = New System.Drawing.Size(50, 19)
        Me.g6.TabIndex = 90
        Me.g6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y45
        '
        Me.y45.BackColor = System.Drawing.SystemColors.Window
        Me.y45.Location = New System.Drawing.Point(792, 133)
        Me.y45.Name = "y45"
        Me.y45.ReadOnly = True
        Me.y45.Size = New System.Drawing.Size(45, 19)
        Me.y45.TabIndex = 89
        Me.y45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y44
        '
        Me.y44.BackColor = System.Drawing.SystemColors.Window
        Me.y44.Location = New System.Drawing.Point(748, 133)
        Me.y44.Name = "y44"
        Me.y44.ReadOnly = True
        Me.y44.Size = New System.Drawing.Size(45, 19)
        Me.y44.TabIndex = 88
        Me.y44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y43
        '
        Me.y43.BackColor = System.Drawing.SystemColors.Window
        Me.y43.Location = New System.Drawing.Point(704, 133)
        Me.y43.Name = "y43"
        Me.y43.ReadOnly = True
        Me.y43.Size = New System.Drawing.Size(45, 19)
        Me.y43.TabIndex = 87
        Me.y43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y42
        '
        Me.y42.BackColor = System.Drawing.SystemColors.Window
        Me.y42.Location = New System.Drawing.Point(660, 133)
        Me.y42.Name = "y42"
        Me.y42.ReadOnly = True
        Me.y42.Size = New System.Drawing.Size(45, 19)
        Me.y42.TabIndex = 86
        Me.y42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y41
        '
        Me.y41.BackColor = System.Drawing.SystemColors.Window
        Me.y41.Location = New System.Drawing.Point(616, 133)
        Me.y41.Name = "y41"
        Me.y41.ReadOnly = True
        Me.y41.Size = New System.Drawing.Size(45, 19)
        Me.y41.TabIndex = 85
        Me.y41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y40
        '
        Me.y40.BackColor = System.Drawing.SystemColors.Window
        Me.y40.Location = New System.Drawing.Point(572, 133)
        Me.y40.Name = "y40"
        Me.y40.ReadOnly = True
        Me.y40.Size = New System.Drawing.Size(45, 19)
        Me.y40.TabIndex = 84
        Me.y40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y39
        '
        Me.y39.BackColor = System.Drawing.SystemColors.Window
        Me.y39.Location = New System.Drawing.Point(528, 133)
        Me.y39.Name = "y39"
        Me.y39.ReadOnly = True
        Me.y39.Size = New System.Drawing.Size(45, 19)
        Me.y39.TabIndex = 83
        Me.y39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y38
        '
        Me.y38.BackColor = System.Drawing.SystemColors.Window
        Me.y38.Location = New System.Drawing.Point(484, 133)
        Me.y38.Name = "y38"
        Me.y38.ReadOnly = True
        Me.y38.Size = New System.Drawing.Size(45, 19)
        Me.y38.TabIndex = 82
        Me.y38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y37
        '
        Me.y37.BackColor = System.Drawing.SystemColors.Window
        Me.y37.Location = New System.Drawing.Point(440, 133)
        Me.y37.Name = "y37"
        Me.y37.ReadOnly = True
        Me.y37.Size = New System.Drawing.Size(45, 19)
        Me.y37.TabIndex = 81
        Me.y37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy5
        '
        Me.yy5.BackColor = System.Drawing.SystemColors.Window
        Me.yy5.Location = New System.Drawing.Point(303, 133)
        Me.yy5.Name = "yy5"
        Me.yy5.ReadOnly = True
        Me.yy5.Size = New System.Drawing.Size(138, 19)
        Me.yy5.TabIndex = 80
        Me.yy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g12
        '
        Me.g12.BackColor = System.Drawing.SystemColors.Window
        Me.g12.Location = New System.Drawing.Point(836, 445)
        Me.g12.Name = "g12"
        Me.g12.ReadOnly = True
        Me.g12.Size = New System.Drawing.Size(50, 19)
        Me.g12.TabIndex = 179
        Me.g12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya45
        '
        Me.ya45.BackColor = System.Drawing.SystemColors.Window
        Me.ya45.Location = New System.Drawing.Point(792, 445)
        Me.ya45.Name = "ya45"
        Me.ya45.ReadOnly = True
        Me.ya45.Size = New System.Drawing.Size(45, 19)
        Me.ya45.TabIndex = 178
        Me.ya45.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya44
        '
        Me.ya44.BackColor = System.Drawing.SystemColors.Window
        Me.ya44.Location = New System.Drawing.Point(748, 445)
        Me.ya44.Name = "ya44"
        Me.ya44.ReadOnly = True
        Me.ya44.Size = New System.Drawing.Size(45, 19)
        Me.ya44.TabIndex = 177
        Me.ya44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya43
        '
        Me.ya43.BackColor = System.Drawing.SystemColors.Window
        Me.ya43.Location = New System.Drawing.Point(704, 445)
        Me.ya43.Name = "ya43"
        Me.ya43.ReadOnly = True
        Me.ya43.Size = New System.Drawing.Size(45, 19)
        Me.ya43.TabIndex = 176
        Me.ya43.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya42
        '
        Me.ya42.BackColor = System.Drawing.SystemColors.Window
        Me.ya42.Location = New System.Drawing.Point(660, 445)
        Me.ya42.Name = "ya42"
        Me.ya42.ReadOnly = True
        Me.ya42.Size = New System.Drawing.Size(45, 19)
        Me.ya42.TabIndex = 175
        Me.ya42.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya41
        '
        Me.ya41.BackColor = System.Drawing.SystemColors.Window
        Me.ya41.Location = New System.Drawing.Point(616, 445)
        Me.ya41.Name = "ya41"
        Me.ya41.ReadOnly = True
        Me.ya41.Size = New System.Drawing.Size(45, 19)
        Me.ya41.TabIndex = 174
        Me.ya41.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya40
        '
        Me.ya40.BackColor = System.Drawing.SystemColors.Window
        Me.ya40.Location = New System.Drawing.Point(572, 445)
        Me.ya40.Name = "ya40"
        Me.ya40.ReadOnly = True
        Me.ya40.Size = New System.Drawing.Size(45, 19)
        Me.ya40.TabIndex = 173
        Me.ya40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya39
        '
        Me.ya39.BackColor = System.Drawing.SystemColors.Window
        Me.ya39.Location = New System.Drawing.Point(528, 445)
        Me.ya39.Name = "ya39"
        Me.ya39.ReadOnly = True
        Me.ya39.Size = New System.Drawing.Size(45, 19)
        Me.ya39.TabIndex = 172
        Me.ya39.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya38
        '
        Me.ya38.BackColor = System.Drawing.SystemColors.Window
        Me.ya38.Location = New System.Drawing.Point(484, 445)
        Me.ya38.Name = "ya38"
        Me.ya38.ReadOnly = True
        Me.ya38.Size = New System.Drawing.Size(45, 19)
        Me.ya38.TabIndex = 171
        Me.ya38.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya37
        '
        Me.ya37.BackColor = System.Drawing.SystemColors.Window
        Me.ya37.Location = New System.Drawing.Point(440, 445)
        Me.ya37.Name = "ya37"
        Me.ya37.ReadOnly = True
        Me.ya37.Size = New System.Drawing.Size(45, 19)
        Me.ya37.TabIndex = 170
        Me.ya37.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy10
        '
        Me.yy10.BackColor = System.Drawing.SystemColors.Window
        Me.yy10.Location = New System.Drawing.Point(303, 445)
        Me.yy10.Name = "yy10"
        Me.yy10.ReadOnly = True
        Me.yy10.Size = New System.Drawing.Size(138, 19)
        Me.yy10.TabIndex = 169
        Me.yy10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g11
        '
        Me.g11.BackColor = System.Drawing.SystemColors.Window
        Me.g11.Location = New System.Drawing.Point(836, 427)
        Me.g11.Name = "g11"
        Me.g11.ReadOnly = True
        Me.g11.Size = New System.Drawing.Size(50, 19)
        Me.g11.TabIndex = 168
        Me.g11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya36
        '
        Me.ya36.BackColor = System.Drawing.SystemColors.Window
        Me.ya36.Location = New System.Drawing.Point(792, 427)
        Me.ya36.Name = "ya36"
        Me.ya36.ReadOnly = True
        Me.ya36.Size = New System.Drawing.Size(45, 19)
        Me.ya36.TabIndex = 167
        Me.ya36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya35
        '
        Me.ya35.BackColor = System.Drawing.SystemColors.Window
        Me.ya35.Location = New System.Drawing.Point(748, 427)
        Me.ya35.Name = "ya35"
        Me.ya35.ReadOnly = True
        Me.ya35.Size = New System.Drawing.Size(45, 19)
        Me.ya35.TabIndex = 166
        Me.ya35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya34
        '
        Me.ya34.BackColor = System.Drawing.SystemColors.Window
        Me.ya34.Location = New System.Drawing.Point(704, 427)
        Me.ya34.Name = "ya34"
        Me.ya34.ReadOnly = True
        Me.ya34.Size = New System.Drawing.Size(45, 19)
        Me.ya34.TabIndex = 165
        Me.ya34.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya33
        '
        Me.ya33.BackColor = System.Drawing.SystemColors.Window
        Me.ya33.Location = New System.Drawing.Point(660, 427)
        Me.ya33.Name = "ya33"
        Me.ya33.ReadOnly = True
        Me.ya33.Size = New System.Drawing.Size(45, 19)
        Me.ya33.TabIndex = 164
        Me.ya33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya32
        '
        Me.ya32.BackColor = System.Drawing.SystemColors.Window
        Me.ya32.Location = New System.Drawing.Point(616, 427)
        Me.ya32.Name = "ya32"
        Me.ya32.ReadOnly = True
        Me.ya32.Size = New System.Drawing.Size(45, 19)
        Me.ya32.TabIndex = 163
        Me.ya32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya31
        '
        Me.ya31.BackColor = System.Drawing.SystemColors.Window
        Me.ya31.Location = New System.Drawing.Point(572, 427)
        Me.ya31.Name = "ya31"
        Me.ya31.ReadOnly = True
        Me.ya31.Size = New System.Drawing.Size(45, 19)
        Me.ya31.TabIndex = 162
        Me.ya31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya30
        '
        Me.ya30.BackColor = System.Drawing.SystemColors.Window
        Me.ya30.Location = New System.Drawing.Point(528, 427)
        Me.ya30.Name = "ya30"
        Me.ya30.ReadOnly = True
        Me.ya30.Size = New System.Drawing.Size(45, 19)
        Me.ya30.TabIndex = 161
        Me.ya30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya29
        '
        Me.ya29.BackColor = System.Drawing.SystemColors.Window
        Me.ya29.Location = New System.Drawing.Point(484, 427)
        Me.ya29.Name = "ya29"
        Me.ya29.ReadOnly = True
        Me.ya29.Size = New System.Drawing.Size(45, 19)
        Me.ya29.TabIndex = 160
        Me.ya29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya28
        '
        Me.ya28.BackColor = System.Drawing.SystemColors.Window
        Me.ya28.Location = New System.Drawing.Point(440, 427)
        Me.ya28.Name = "ya28"
        Me.ya28.ReadOnly = True
        Me.ya28.Size = New System.Drawing.Size(45, 19)
        Me.ya28.TabIndex = 159
        Me.ya28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy9
        '
        Me.yy9.BackColor = System.Drawing.SystemColors.Window
        Me.yy9.Location = New System.Drawing.Point(303, 427)
        Me.yy9.Name = "yy9"
        Me.yy9.ReadOnly = True
        Me.yy9.Size = New System.Drawing.Size(138, 19)
        Me.yy9.TabIndex = 158
        Me.yy9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g10
        '
        Me.g10.BackColor = System.Drawing.SystemColors.Window
        Me.g10.Location = New System.Drawing.Point(836, 409)
        Me.g10.Name = "g10"
        Me.g10.ReadOnly = True
        Me.g10.Size = New System.Drawing.Size(50, 19)
        Me.g10.TabIndex = 157
        Me.g10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya27
        '
        Me.ya27.BackColor = System.Drawing.SystemColors.Window
        Me.ya27.Location = New System.Drawing.Point(792, 409)
        Me.ya27.Name = "ya27"
        Me.ya27.ReadOnly = True
        Me.ya27.Size = New System.Drawing.Size(45, 19)
        Me.ya27.TabIndex = 156
        Me.ya27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya26
        '
        Me.ya26.BackColor = System.Drawing.SystemColors.Window
        Me.ya26.Location = New System.Drawing.Point(748, 409)
        Me.ya26.Name = "ya26"
        Me.ya26.ReadOnly = True
        Me.ya26.Size = New System.Drawing.Size(45, 19)
        Me.ya26.TabIndex = 155
        Me.ya26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya25
        '
        Me.ya25.BackColor = System.Drawing.SystemColors.Window
        Me.ya25.Location = New System.Drawing.Point(704, 409)
        Me.ya25.Name = "ya25"
        Me.ya25.ReadOnly = True
        Me.ya25.Size = New System.Drawing.Size(45, 19)
        Me.ya25.TabIndex = 154
        Me.ya25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya24
        '
        Me.ya24.BackColor = System.Drawing.SystemColors.Window
        Me.ya24.Location = New System.Drawing.Point(660, 409)
        Me.ya24.Name = "ya24"
        Me.ya24.ReadOnly = True
        Me.ya24.Size = New System.Drawing.Size(45, 19)
        Me.ya24.TabIndex = 153
        Me.ya24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya23
        '
        Me.ya23.BackColor = System.Drawing.SystemColors.Window
        Me.ya23.Location = New System.Drawing.Point(616, 409)
        Me.ya23.Name = "ya23"
        Me.ya23.ReadOnly = True
        Me.ya23.Size = New System.Drawing.Size(45, 19)
        Me.ya23.TabIndex = 152
        Me.ya23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya22
        '
        Me.ya22.BackColor = System.Drawing.SystemColors.Window
        Me.ya22.Location = New System.Drawing.Point(572, 409)
        Me.ya22.Name = "ya22"
        Me.ya22.ReadOnly = True
        Me.ya22.Size = New System.Drawing.Size(45, 19)
        Me.ya22.TabIndex = 151
        Me.ya22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya21
        '
        Me.ya21.BackColor = System.Drawing.SystemColors.Window
        Me.ya21.Location = New System.Drawing.Point(528, 409)
        Me.ya21.Name = "ya21"
        Me.ya21.ReadOnly = True
        Me.ya21.Size = New System.Drawing.Size(45, 19)
        Me.ya21.TabIndex = 150
        Me.ya21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya20
        '
        Me.ya20.BackColor = System.Drawing.SystemColors.Window
        Me.ya20.Location = New System.Drawing.Point(484, 409)
        Me.ya20.Name = "ya20"
        Me.ya20.ReadOnly = True
        Me.ya20.Size = New System.Drawing.Size(45, 19)
        Me.ya20.TabIndex = 149
        Me.ya20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya19
        '
        Me.ya19.BackColor = System.Drawing.SystemColors.Window
        Me.ya19.Location = New System.Drawing.Point(440, 409)
        Me.ya19.Name = "ya19"
        Me.ya19.ReadOnly = True
        Me.ya19.Size = New System.Drawing.Size(45, 19)
        Me.ya19.TabIndex = 148
        Me.ya19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy8
        '
        Me.yy8.BackColor = System.Drawing.SystemColors.Window
        Me.yy8.Location = New System.Drawing.Point(303, 409)
        Me.yy8.Name = "yy8"
        Me.yy8.ReadOnly = True
        Me.yy8.Size = New System.Drawing.Size(138, 19)
        Me.yy8.TabIndex = 147
        Me.yy8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g9
        '
        Me.g9.BackColor = System.Drawing.SystemColors.Window
        Me.g9.Location = New System.Drawing.Point(836, 391)
        Me.g9.Name = "g9"
        Me.g9.ReadOnly = True
        Me.g9.Size = New System.Drawing.Size(50, 19)
        Me.g9.TabIndex = 146
        Me.g9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya18
        '
        Me.ya18.BackColor = System.Drawing.SystemColors.Window
        Me.ya18.Location = New System.Drawing.Point(792, 391)
        Me.ya18.Name = "ya18"
        Me.ya18.ReadOnly = True
        Me.ya18.Size = New System.Drawing.Size(45, 19)
        Me.ya18.TabIndex = 145
        Me.ya18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya17
        '
        Me.ya17.BackColor = System.Drawing.SystemColors.Window
        Me.ya17.Location = New System.Drawing.Point(748, 391)
        Me.ya17.Name = "ya17"
        Me.ya17.ReadOnly = True
        Me.ya17.Size = New System.Drawing.Size(45, 19)
        Me.ya17.TabIndex = 144
        Me.ya17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya16
        '
        Me.ya16.BackColor = System.Drawing.SystemColors.Window
        Me.ya16.Location = New System.Drawing.Point(704, 391)
        Me.ya16.Name = "ya16"
        Me.ya16.ReadOnly = True
        Me.ya16.Size = New System.Drawing.Size(45, 19)
        Me.ya16.TabIndex = 143
        Me.ya16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya15
        '
        Me.ya15.BackColor = System.Drawing.SystemColors.Window
        Me.ya15.Location = New System.Drawing.Point(660, 391)
        Me.ya15.Name = "ya15"
        Me.ya15.ReadOnly = True
        Me.ya15.Size = New System.Drawing.Size(45, 19)
        Me.ya15.TabIndex = 142
        Me.ya15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya14
        '
        Me.ya14.BackColor = System.Drawing.SystemColors.Window
        Me.ya14.Location = New System.Drawing.Point(616, 391)
        Me.ya14.Name = "ya14"
        Me.ya14.ReadOnly = True
        Me.ya14.Size = New System.Drawing.Size(45, 19)
        Me.ya14.TabIndex = 141
        Me.ya14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya13
        '
        Me.ya13.BackColor = System.Drawing.SystemColors.Window
        Me.ya13.Location = New System.Drawing.Point(572, 391)
        Me.ya13.Name = "ya13"
        Me.ya13.ReadOnly = True
        Me.ya13.Size = New System.Drawing.Size(45, 19)
        Me.ya13.TabIndex = 140
        Me.ya13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya12
        '
        Me.ya12.BackColor = System.Drawing.SystemColors.Window
        Me.ya12.Location = New System.Drawing.Point(528, 391)
        Me.ya12.Name = "ya12"
        Me.ya12.ReadOnly = True
        Me.ya12.Size = New System.Drawing.Size(45, 19)
        Me.ya12.TabIndex = 139
        Me.ya12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya11
        '
        Me.ya11.BackColor = System.Drawing.SystemColors.Window
        Me.ya11.Location = New System.Drawing.Point(484, 391)
        Me.ya11.Name = "ya11"
        Me.ya11.ReadOnly = True
        Me.ya11.Size = New System.Drawing.Size(45, 19)
        Me.ya11.TabIndex = 138
        Me.ya11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya10
        '
        Me.ya10.BackColor = System.Drawing.SystemColors.Window
        Me.ya10.Location = New System.Drawing.Point(440, 391)
        Me.ya10.Name = "ya10"
        Me.ya10.ReadOnly = True
        Me.ya10.Size = New System.Drawing.Size(45, 19)
        Me.ya10.TabIndex = 137
        Me.ya10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy7
        '
        Me.yy7.BackColor = System.Drawing.SystemColors.Window
        Me.yy7.Location = New System.Drawing.Point(303, 391)
        Me.yy7.Name = "yy7"
        Me.yy7.ReadOnly = True
        Me.yy7.Size = New System.Drawing.Size(138, 19)
        Me.yy7.TabIndex = 136
        Me.yy7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g8
        '
        Me.g8.BackColor = System.Drawing.SystemColors.Window
        Me.g8.Location = New System.Drawing.Point(836, 373)
        Me.g8.Name = "g8"
        Me.g8.ReadOnly = True
        Me.g8.Size = New System.Drawing.Size(50, 19)
        Me.g8.TabIndex = 135
        Me.g8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya9
        '
        Me.ya9.BackColor = System.Drawing.SystemColors.Window
        Me.ya9.Location = New System.Drawing.Point(792, 373)
        Me.ya9.Name = "ya9"
        Me.ya9.ReadOnly = True
        Me.ya9.Size = New System.Drawing.Size(45, 19)
        Me.ya9.TabIndex = 134
        Me.ya9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya8
        '
        Me.ya8.BackColor = System.Drawing.SystemColors.Window
        Me.ya8.Location = New System.Drawing.Point(748, 373)
        Me.ya8.Name = "ya8"
        Me.ya8.ReadOnly = True
        Me.ya8.Size = New System.Drawing.Size(45, 19)
        Me.ya8.TabIndex = 133
        Me.ya8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya7
        '
        Me.ya7.BackColor = System.Drawing.SystemColors.Window
        Me.ya7.Location = New System.Drawing.Point(704, 373)
        Me.ya7.Name = "ya7"
        Me.ya7.ReadOnly = True
        Me.ya7.Size = New System.Drawing.Size(45, 19)
        Me.ya7.TabIndex = 132
        Me.ya7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya6
        '
        Me.ya6.BackColor = System.Drawing.SystemColors.Window
        Me.ya6.Location = New System.Drawing.Point(660, 373)
        Me.ya6.Name = "ya6"
        Me.ya6.ReadOnly = True
        Me.ya6.Size = New System.Drawing.Size(45, 19)
        Me.ya6.TabIndex = 131
        Me.ya6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya5
        '
        Me.ya5.BackColor = System.Drawing.SystemColors.Window
        Me.ya5.Location = New System.Drawing.Point(616, 373)
        Me.ya5.Name = "ya5"
        Me.ya5.ReadOnly = True
        Me.ya5.Size = New System.Drawing.Size(45, 19)
        Me.ya5.TabIndex = 130
        Me.ya5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya4
        '
        Me.ya4.BackColor = System.Drawing.SystemColors.Window
        Me.ya4.Location = New System.Drawing.Point(572, 373)
        Me.ya4.Name = "ya4"
        Me.ya4.ReadOnly = True
        Me.ya4.Size = New System.Drawing.Size(45, 19)
        Me.ya4.TabIndex = 129
        Me.ya4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya3
        '
        Me.ya3.BackColor = System.Drawing.SystemColors.Window
        Me.ya3.Location = New System.Drawing.Point(528, 373)
        Me.ya3.Name = "ya3"
        Me.ya3.ReadOnly = True
        Me.ya3.Size = New System.Drawing.Size(45, 19)
        Me.ya3.TabIndex = 128
        Me.ya3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya2
        '
        Me.ya2.BackColor = System.Drawing.SystemColors.Window
        Me.ya2.Location = New System.Drawing.Point(484, 373)
        Me.ya2.Name = "ya2"
        Me.ya2.ReadOnly = True
        Me.ya2.Size = New System.Drawing.Size(45, 19)
        Me.ya2.TabIndex = 127
        Me.ya2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ya1
        '
        Me.ya1.BackColor = System.Drawing.SystemColors.Window
        Me.ya1.Location = New System.Drawing.Point(440, 373)
        Me.ya1.Name = "ya1"
        Me.ya1.ReadOnly = True
        Me.ya1.Size = New System.Drawing.Size(45, 19)
        Me.ya1.TabIndex = 126
        Me.ya1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yy6
        '
        Me.yy6.BackColor = System.Drawing.SystemColors.Window
        Me.yy6.Location = New System.Drawing.Point(303, 373)
        Me.yy6.Name = "yy6"
        Me.yy6.ReadOnly = True
        Me.yy6.Size = New System.Drawing.Size(138, 19)
        Me.yy6.TabIndex = 125
        Me.yy6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g7
        '
        Me.g7.BackColor = System.Drawing.SystemColors.Window
        Me.g7.Location = New System.Drawing.Point(836, 355)
        Me.g7.Name = "g7"
        Me.g7.ReadOnly = True
        Me.g7.Size = New System.Drawing.Size(50, 19)
        Me.g7.TabIndex = 124
        Me.g7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p18
        '
        Me.p18.BackColor = System.Drawing.SystemColors.Window
        Me.p18.Location = New System.Drawing.Point(792, 355)
        Me.p18.Name = "p18"
        Me.p18.ReadOnly = True
        Me.p18.Size = New System.Drawing.Size(45, 19)
        Me.p18.TabIndex = 123
        Me.p18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p17
        '
        Me.p17.BackColor = System.Drawing.SystemColors.Window
        Me.p17.Location = New System.Drawing.Point(748, 355)
        Me.p17.Name = "p17"
        Me.p17.ReadOnly = True
        Me.p17.Size = New System.Drawing.Size(45, 19)
        Me.p17.TabIndex = 122
        Me.p17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p16
        '
        Me.p16.BackColor = System.Drawing.SystemColors.Window
        Me.p16.Location = New System.Drawing.Point(704, 355)
        Me.p16.Name = "p16"
        Me.p16.ReadOnly = True
        Me.p16.Size = New System.Drawing.Size(45, 19)
        Me.p16.TabIndex = 121
        Me.p16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p15
        '
        Me.p15.BackColor = System.Drawing.SystemColors.Window
        Me.p15.Location = New System.Drawing.Point(660, 355)
        Me.p15.Name = "p15"
        Me.p15.ReadOnly = True
        Me.p15.Size = New System.Drawing.Size(45, 19)
        Me.p15.TabIndex = 120
        Me.p15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p14
        '
        Me.p14.BackColor = System.Drawing.SystemColors.Window
        Me.p14.Location = New System.Drawing.Point(616, 355)
        Me.p14.Name = "p14"
        Me.p14.ReadOnly = True
        Me.p14.Size = New System.Drawing.Size(45, 19)
        Me.p14.TabIndex = 119
        Me.p14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p13
        '
        Me.p13.BackColor = System.Drawing.SystemColors.Window
        Me.p13.Location = New System.Drawing.Point(572, 355)
        Me.p13.Name = "p13"
        Me.p13.ReadOnly = True
        Me.p13.Size = New System.Drawing.Size(45, 19)
        Me.p13.TabIndex = 118
        Me.p13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p12
        '
        Me.p12.BackColor = System.Drawing.SystemColors.Window
        Me.p12.Location = New System.Drawing.Point(528, 355)
        Me.p12.Name = "p12"
        Me.p12.ReadOnly = True
        Me.p12.Size = New System.Drawing.Size(45, 19)
        Me.p12.TabIndex = 117
        Me.p12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p11
        '
        Me.p11.BackColor = System.Drawing.SystemColors.Window
        Me.p11.Location = New System.Drawing.Point(484, 355)
        Me.p11.Name = "p11"
        Me.p11.ReadOnly = True
        Me.p11.Size = New System.Drawing.Size(45, 19)
        Me.p11.TabIndex = 116
        Me.p11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p10
        '
        Me.p10.BackColor = System.Drawing.SystemColors.Window
        Me.p10.Location = New System.Drawing.Point(440, 355)
        Me.p10.Name = "p10"
        Me.p10.ReadOnly = True
        Me.p10.Size = New System.Drawing.Size(45, 19)
        Me.p10.TabIndex = 115
        Me.p10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox154
        '
        Me.TextBox154.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox154.Location = New System.Drawing.Point(303, 355)
        Me.TextBox154.Name = "TextBox154"
        Me.TextBox154.ReadOnly = True
        Me.TextBox154.Size = New System.Drawing.Size(138, 19)
        Me.TextBox154.TabIndex = 114
        Me.TextBox154.Text = "PAR"
        Me.TextBox154.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h18
        '
        Me.h18.BackColor = System.Drawing.SystemColors.Window
        Me.h18.Location = New System.Drawing.Point(792, 337)
        Me.h18.Name = "h18"
        Me.h18.ReadOnly = True
        Me.h18.Size = New System.Drawing.Size(45, 19)
        Me.h18.TabIndex = 112
        Me.h18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h17
        '
        Me.h17.BackColor = System.Drawing.SystemColors.Window
        Me.h17.Location = New System.Drawing.Point(748, 337)
        Me.h17.Name = "h17"
        Me.h17.ReadOnly = True
        Me.h17.Size = New System.Drawing.Size(45, 19)
        Me.h17.TabIndex = 111
        Me.h17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h16
        '
        Me.h16.BackColor = System.Drawing.SystemColors.Window
        Me.h16.Location = New System.Drawing.Point(704, 337)
        Me.h16.Name = "h16"
        Me.h16.ReadOnly = True
        Me.h16.Size = New System.Drawing.Size(45, 19)
        Me.h16.TabIndex = 110
        Me.h16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h15
        '
        Me.h15.BackColor = System.Drawing.SystemColors.Window
        Me.h15.Location = New System.Drawing.Point(660, 337)
        Me.h15.Name = "h15"
        Me.h15.ReadOnly = True
        Me.h15.Size = New System.Drawing.Size(45, 19)
        Me.h15.TabIndex = 109
        Me.h15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h14
        '
        Me.h14.BackColor = System.Drawing.SystemColors.Window
        Me.h14.Location = New System.Drawing.Point(616, 337)
        Me.h14.Name = "h14"
        Me.h14.ReadOnly = True
        Me.h14.Size = New System.Drawing.Size(45, 19)
        Me.h14.TabIndex = 108
        Me.h14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h13
        '
        Me.h13.BackColor = System.Drawing.SystemColors.Window
        Me.h13.Location = New System.Drawing.Point(572, 337)
        Me.h13.Name = "h13"
        Me.h13.ReadOnly = True
        Me.h13.Size = New System.Drawing.Size(45, 19)
        Me.h13.TabIndex = 107
        Me.h13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h12
        '
        Me.h12.BackColor = System.Drawing.SystemColors.Window
        Me.h12.Location = New System.Drawing.Point(528, 337)
        Me.h12.Name = "h12"
        Me.h12.ReadOnly = True
        Me.h12.Size = New System.Drawing.Size(45, 19)
        Me.h12.TabIndex = 106
        Me.h12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h11
        '
        Me.h11.BackColor = System.Drawing.SystemColors.Window
        Me.h11.Location = New System.Drawing.Point(484, 337)
        Me.h11.Name = "h11"
        Me.h11.ReadOnly = True
        Me.h11.Size = New System.Drawing.Size(45, 19)
        Me.h11.TabIndex = 105
        Me.h11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h10
        '
        Me.h10.BackColor = System.Drawing.SystemColors.Window
        Me.h10.Location = New System.Drawing.Point(440, 337)
        Me.h10.Name = "h10"
        Me.h10.ReadOnly = True
        Me.h10.Size = New System.Drawing.Size(45, 19)
        Me.h10.TabIndex = 104
        Me.h10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox165
        '
        Me.TextBox165.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox165.Location = New System.Drawing.Point(303, 337)
        Me.TextBox165.Name = "TextBox165"
        Me.TextBox165.ReadOnly = True
        Me.TextBox165.Size = New System.Drawing.Size(138, 19)
        Me.TextBox165.TabIndex = 103
        Me.TextBox165.Text = "H/C"
        Me.TextBox165.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox166
        '
        Me.TextBox166.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox166.Location = New System.Drawing.Point(836, 319)
        Me.TextBox166.Multiline = True
        Me.TextBox166.Name = "TextBox166"
        Me.TextBox166.ReadOnly = True
        Me.TextBox166.Size = New System.Drawing.Size(50, 37)
        Me.TextBox166.TabIndex = 102
        Me.TextBox166.Text = "合計"
        Me.TextBox166.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox167
        '
        Me.TextBox167.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox167.Location = New System.Drawing.Point(792, 319)
        Me.TextBox167.Name = "TextBox167"
        Me.TextBox167.ReadOnly = True
        Me.TextBox167.Size = New System.Drawing.Size(45, 19)
        Me.TextBox167.TabIndex = 101
        Me.TextBox167.Text = "9"
        Me.TextBox167.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox168
        '
        Me.TextBox168.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox168.Location = New System.Drawing.Point(748, 319)
        Me.TextBox168.Name = "TextBox168"
        Me.TextBox168.ReadOnly = True
        Me.TextBox168.Size = New System.Drawing.Size(45, 19)
        Me.TextBox168.TabIndex = 100
        Me.TextBox168.Text = "8"
        Me.TextBox168.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox169
        '
        Me.TextBox169.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox169.Location = New System.Drawing.Point(704, 319)
        Me.TextBox169.Name = "TextBox169"
        Me.TextBox169.ReadOnly = True
        Me.TextBox169.Size = New System.Drawing.Size(45, 19)
        Me.TextBox169.TabIndex = 99
        Me.TextBox169.Text = "7"
        Me.TextBox169.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox170
        '
        Me.TextBox170.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox170.Location = New System.Drawing.Point(660, 319)
        Me.TextBox170.Name = "TextBox170"
        Me.TextBox170.ReadOnly = True
        Me.TextBox170.Size = New System.Drawing.Size(45, 19)
        Me.TextBox170.TabIndex = 98
        Me.TextBox170.Text = "6"
        Me.TextBox170.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox171
        '
        Me.TextBox171.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox171.Location = New System.Drawing.Point(616, 319)
        Me.TextBox171.Name = "TextBox171"
        Me.TextBox171.ReadOnly = True
        Me.TextBox171.Size = New System.Drawing.Size(45, 19)
        Me.TextBox171.TabIndex = 97
        Me.TextBox171.Text = "5"
        Me.TextBox171.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox172
        '
        Me.TextBox172.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox172.Location = New System.Drawing.Point(572, 319)
        Me.TextBox172.Name = "TextBox172"
        Me.TextBox172.ReadOnly = True
        Me.TextBox172.Size = New System.Drawing.Size(45, 19)
        Me.TextBox172.TabIndex = 96
        Me.TextBox172.Text = "4"
        Me.TextBox172.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox173
        '
        Me.TextBox173.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox173.Location = New System.Drawing.Point(528, 319)
        Me.TextBox173.Name = "TextBox173"
        Me.TextBox173.ReadOnly = True
        Me.TextBox173.Size = New System.Drawing.Size(45, 19)
        Me.TextBox173.TabIndex = 95
        Me.TextBox173.Text = "3"
        Me.TextBox173.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox174
        '
        Me.TextBox174.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox174.Location = New System.Drawing.Point(484, 319)
        Me.TextBox174.Name = "TextBox174"
        Me.TextBox174.ReadOnly = True
        Me.TextBox174.Size = New System.Drawing.Size(45, 19)
        Me.TextBox174.TabIndex = 94
        Me.TextBox174.Text = "2"
        Me.TextBox174.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox175
        '
        Me.TextBox175.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox175.Location = New System.Drawing.Point(440, 319)
        Me.TextBox175.Name = "TextBox175"
        Me.TextBox175.ReadOnly = True
        Me.TextBox175.Size = New System.Drawing.Size(45, 19)
        Me.TextBox175.TabIndex = 93
        Me.TextBox175.Text = "1"
        Me.TextBox175.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox176
        '
        Me.TextBox176.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox176.Location = New System.Drawing.Point(303, 319)
        Me.TextBox176.Name = "TextBox176"
        Me.TextBox176.ReadOnly = True
        Me.TextBox176.Size = New System.Drawing.Size(138, 19)
        Me.TextBox176.TabIndex = 92
        Me.TextBox176.Text = "HOLE"
        Me.TextBox176.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy6
        '
        Me.gy6.BackColor = System.Drawing.SystemColors.Window
        Me.gy6.Location = New System.Drawing.Point(893, 445)
        Me.gy6.Name = "gy6"
        Me.gy6.ReadOnly = True
        Me.gy6.Size = New System.Drawing.Size(65, 19)
        Me.gy6.TabIndex = 187
        Me.gy6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy5
        '
        Me.gy5.BackColor = System.Drawing.SystemColors.Window
        Me.gy5.Location = New System.Drawing.Point(893, 427)
        Me.gy5.Name = "gy5"
        Me.gy5.ReadOnly = True
        Me.gy5.Size = New System.Drawing.Size(65, 19)
        Me.gy5.TabIndex = 186
        Me.gy5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy4
        '
        Me.gy4.BackColor = System.Drawing.SystemColors.Window
        Me.gy4.Location = New System.Drawing.Point(893, 409)
        Me.gy4.Name = "gy4"
        Me.gy4.ReadOnly = True
        Me.gy4.Size = New System.Drawing.Size(65, 19)
        Me.gy4.TabIndex = 185
        Me.gy4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy3
        '
        Me.gy3.BackColor = System.Drawing.SystemColors.Window
        Me.gy3.Location = New System.Drawing.Point(893, 391)
        Me.gy3.Name = "gy3"
        Me.gy3.ReadOnly = True
        Me.gy3.Size = New System.Drawing.Size(65, 19)
        Me.gy3.TabIndex = 184
        Me.gy3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy2
        '
        Me.gy2.BackColor = System.Drawing.SystemColors.Window
        Me.gy2.Location = New System.Drawing.Point(893, 373)
        Me.gy2.Name = "gy2"
        Me.gy2.ReadOnly = True
        Me.gy2.Size = New System.Drawing.Size(65, 19)
        Me.gy2.TabIndex = 183
        Me.gy2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gy1
        '
        Me.gy1.BackColor = System.Drawing.SystemColors.Window
        Me.gy1.Location = New System.Drawing.Point(893, 355)
        Me.gy1.Name = "gy1"
        Me.gy1.ReadOnly = True
        Me.gy1.Size = New System.Drawing.Size(65, 19)
        Me.gy1.TabIndex = 182
        Me.gy1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox184
        '
        Me.TextBox184.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox184.Location = New System.Drawing.Point(893, 319)
        Me.TextBox184.Multiline = True
        Me.TextBox184.Name = "TextBox184"
        Me.TextBox184.ReadOnly = True
        Me.TextBox184.Size = New System.Drawing.Size(65, 37)
        Me.TextBox184.TabIndex = 180
        Me.TextBox184.Text = "総合計"
        Me.TextBox184.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(895, 589)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(70, 22)
        Me.btnClose.TabIndex = 188
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'lbClub
        '
        Me.lbClub.FormattingEnabled = True
        Me.lbClub.ItemHeight = 12
        Me.lbClub.Location = New System.Drawing.Point(7, 7)
        Me.lbClub.Name = "lbClub"
        Me.lbClub.Size = New System.Drawing.Size(186, 616)
        Me.lbClub.TabIndex = 190
        '
        'pbHalf1
        '
        Me.pbHalf1.BackColor = System.Drawing.SystemColors.Menu
        Me.pbHalf1.Location = New System.Drawing.Point(303, 155)
        Me.pbHalf1.Name = "pbHalf1"
        Me.pbHalf1.Size = New System.Drawing.Size(583, 160)
        Me.pbHalf1.TabIndex = 191
        Me.pbHalf1.TabStop = False
        '
        'pbHalf2
        '
        Me.pbHalf2.BackColor = System.Drawing.SystemColors.Menu
        Me.pbHalf2.Location = New System.Drawing.Point(303, 467)
        Me.pbHalf2.Name = "pbHalf2"
        Me.pbHalf2.Size = New System.Drawing.Size(583, 160)
        Me.pbHalf2.TabIndex = 192
        Me.pbHalf2.TabStop = False
        '
        'lbCourse1
        '
        Me.lbCourse1.FormattingEnabled = True
        Me.lbCourse1.ItemHeight = 12
        Me.lbCourse1.Location = New System.Drawing.Point(201, 7)
        Me.lbCourse1.Name = "lbCourse1"
        Me.lbCourse1.Size = New System.Drawing.Size(92, 112)
        Me.lbCourse1.TabIndex = 193
        '
        'lbCourse2
        '
        Me.lbCourse2.FormattingEnabled = True
        Me.lbCourse2.ItemHeight = 12
        Me.lbCourse2.Location = New System.Drawing.Point(201, 319)
        Me.lbCourse2.Name = "lbCourse2"
        Me.lbCourse2.Size = New System.Drawing.Size(92, 112)
        Me.lbCourse2.TabIndex = 194
        '
        'frmCsjoho
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(971, 632)
        Me.Controls.Add(Me.lbCourse2)
        Me.Controls.Add(Me.lbCourse1)
        Me.Controls.Add(Me.pbHalf2)
        Me.Controls.Add(Me.pbHalf1)
        Me.Controls.Add(Me.lbClub)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.gy6)
        Me.Controls.Add(Me.gy5)
        Me.Controls.Add(Me.gy4)
        Me.Controls.Add(Me.gy3)
        Me.Controls.Add(Me.gy2)
        Me.Controls.Add(Me.gy1)
        Me.Controls.Add(Me.TextBox184)
        Me.Controls.Add(Me.g12)
        Me.Controls.Add(Me.ya45)
        Me.Controls.Add(Me.ya44)
        Me.Controls.Add(Me.ya43)
        Me.Controls.Add(Me.ya42)
        Me.Controls.Add(Me.ya41)
        Me.Controls.Add(Me.ya40)
        Me.Controls.Add(Me.ya39)
        Me.Controls.Add(Me.ya38)
        Me.Controls.Add(Me.ya37)
        Me.Controls.Add(Me.yy10)
        Me.Controls.Add(Me.g11)
        Me.Controls.Add(Me.ya36)
        Me.Controls.Add(Me.ya35)
        Me.Controls.Add(Me.ya34)
        Me.Controls.Add(Me.ya33)
        Me.Controls.Add(Me.ya32)
        Me.Controls.Add(Me.ya31)
        Me.Controls.Add(Me.ya30)
        Me.Controls.Add(Me.ya29)
        Me.Controls.Add(Me.ya28)
        Me.Controls.Add(Me.yy9)
        Me.Controls.Add(Me.g10)
        Me.Controls.Add(Me.ya27)
        Me.Controls.Add(Me.ya26)
        Me.Controls.Add(Me.ya25)
        Me.Controls.Add(Me.ya24)
        Me.Controls.Add(Me.ya23)
        Me.Controls.Add(Me.ya22)
        Me.Controls.Add(Me.ya21)
        Me.Controls.Add(Me.ya20)
        Me.Controls.Add(Me.ya19)
        Me.Controls.Add(Me.yy8)
        Me.Controls.Add(Me.g9)
        Me.Controls.Add(Me.ya18)
        Me.Controls.Add(Me.ya17)
        Me.Controls.Add(Me.ya16)
        Me.Controls.Add(Me.ya15)
        Me.Controls.Add(Me.ya14)
        Me.Controls.Add(Me.ya13)
        Me.Controls.Add(Me.ya12)
        Me.Controls.Add(Me.ya11)
        Me.Controls.Add(Me.ya10)
        Me.Controls.Add(Me.yy7)
        Me.Controls.Add(Me.g8)
        Me.Controls.Add(Me.ya9)
        Me.Controls.Add(Me.ya8)
        Me.Controls.Add(Me.ya7)
        Me.Controls.Add(Me.ya6)
        Me.Controls.Add(Me.ya5)
        Me.Controls.Add(Me.ya4)
        Me.Controls.Add(Me.ya3)
        Me.Controls.Add(Me.ya2)
        Me.Controls.Add(Me.ya1)
        Me.Controls.Add(Me.yy6)
        Me.Controls.Add(Me.g7)
        Me.Controls.Add(Me.p18)
        Me.Controls.Add(Me.p17)
        Me.Controls.Add(Me.p16)
        Me.Controls.Add(Me.p15)
        Me.Controls.Add(Me.p14)
        Me.Controls.Add(Me.p13)
        Me.Controls.Add(Me.p12)
        Me.Controls.Add(Me.p11)
        Me.Controls.Add(Me.p10)
        Me.Controls.Add(Me.TextBox154)
        Me.Controls.Add(Me.h18)
        Me.Controls.Add(Me.h17)
        Me.Controls.Add(Me.h16)
        Me.Controls.Add(Me.h15)
        Me.Controls.Add(Me.h14)
        Me.Controls.Add(Me.h13)
        Me.Controls.Add(Me.h12)
        Me.Controls.Add(Me.h11)
        Me.Controls.Add(Me.h10)
        Me.Controls.Add(Me.TextBox165)
        Me.Controls.Add(Me.TextBox166)
        Me.Controls.Add(Me.TextBox167)
        Me.Controls.Add(Me.TextBox168)
        Me.Controls.Add(Me.TextBox169)
        Me.Controls.Add(Me.TextBox170)
        Me.Controls.Add(Me.TextBox171)
        Me.Controls.Add(Me.TextBox172)
        Me.Controls.Add(Me.TextBox173)
        Me.Controls.Add(Me.TextBox174)
        Me.Controls.Add(Me.TextBox175)
        Me.Controls.Add(Me.TextBox176)
        Me.Controls.Add(Me.g6)
        Me.Controls.Add(Me.y45)
        Me.Controls.Add(Me.y44)
        Me.Controls.Add(Me.y43)
        Me.Controls.Add(Me.y42)
        Me.Controls.Add(Me.y41)
        Me.Controls.Add(Me.y40)
        Me.Controls.Add(Me.y39)
        Me.Controls.Add(Me.y38)
        Me.Controls.Add(Me.y37)
        Me.Controls.Add(Me.yy5)
        Me.Controls.Add(Me.g5)
        Me.Controls.Add(Me.y36)
        Me.Controls.Add(Me.y35)
        Me.Controls.Add(Me.y34)
        Me.Controls.Add(Me.y33)
        Me.Controls.Add(Me.y32)
        Me.Controls.Add(Me.y31)
        Me.Controls.Add(Me.y30)
        Me.Controls.Add(Me.y29)
        Me.Controls.Add(Me.y28)
        Me.Controls.Add(Me.yy4)
        Me.Controls.Add(Me.g4)
        Me.Controls.Add(Me.y27)
        Me.Controls.Add(Me.y26)
        Me.Controls.Add(Me.y25)
        Me.Controls.Add(Me.y24)
        Me.Controls.Add(Me.y23)
        Me.Controls.Add(Me.y22)
        Me.Controls.Add(Me.y21)
        Me.Controls.Add(Me.y20)
        Me.Controls.Add(Me.y19)
        Me.Controls.Add(Me.yy3)
        Me.Controls.Add(Me.g3)
        Me.Controls.Add(Me.y18)
        Me.Controls.Add(Me.y17)
        Me.Controls.Add(Me.y16)
        Me.Controls.Add(Me.y15)
        Me.Controls.Add(Me.y14)
        Me.Controls.Add(Me.y13)
        Me.Controls.Add(Me.y12)
        Me.Controls.Add(Me.y11)
        Me.Controls.Add(Me.y10)
        Me.Controls.Add(Me.yy2)
        Me.Controls.Add(Me.g2)
        Me.Controls.Add(Me.y9)
        Me.Controls.Add(Me.y8)
        Me.Controls.Add(Me.y7)
        Me.Controls.Add(Me.y6)
        Me.Controls.Add(Me.y5)
        Me.Controls.Add(Me.y4)
        Me.Controls.Add(Me.y3)
        Me.Controls.Add(Me.y2)
        Me.Controls.Add(Me.y1)
        Me.Controls.Add(Me.yy1)
        Me.Controls.Add(Me.g1)
        Me.Controls.Add(Me.p9)
        Me.Controls.Add(Me.p8)
        Me.Controls.Add(Me.p7)
        Me.Controls.Add(Me.p6)
        Me.Controls.Add(Me.p5)
        Me.Controls.Add(Me.p4)
        Me.Controls.Add(Me.p3)
        Me.Controls.Add(Me.p2)
        Me.Controls.Add(Me.p1)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.h9)
        Me.Controls.Add(Me.h8)
        Me.Controls.Add(Me.h7)
        Me.Controls.Add(Me.h6)
        Me.Controls.Add(Me.h5)
        Me.Controls.Add(Me.h4)
        Me.Controls.Add(Me.h3)
        Me.Controls.Add(Me.h2)
        Me.Controls.Add(Me.h1)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmCsjoho"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmCsjoho"
        CType(Me.pbHalf1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHalf2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
