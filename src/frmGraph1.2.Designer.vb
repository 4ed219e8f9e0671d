Partial Class frmGraph1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph1))
        Me.tbcGraph1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.sc10 = New System.Windows.Forms.TextBox
        Me.sc9 = New System.Windows.Forms.TextBox
        Me.sc8 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.hs10 = New System.Windows.Forms.TextBox
        Me.hs9 = New System.Windows.Forms.TextBox
        Me.hs8 = New System.Windows.Forms.TextBox
        Me.hs7 = New System.Windows.Forms.TextBox
        Me.hs6 = New System.Windows.Forms.TextBox
        Me.hs5 = New System.Windows.Forms.TextBox
        Me.hs4 = New System.Windows.Forms.TextBox
        Me.hs3 = New System.Windows.Forms.TextBox
        Me.hs1 = New System.Windows.Forms.TextBox
        Me.hs2 = New System.Windows.Forms.TextBox
        Me.btnRight = New System.Windows.Forms.Button
        Me.btnLeft = New System.Windows.Forms.Button
        Me.sc7 = New System.Windows.Forms.TextBox
        Me.sc6 = New System.Windows.Forms.TextBox
        Me.sc5 = New System.Windows.Forms.TextBox
        Me.sc4 = New System.Windows.Forms.TextBox
        Me.sc3 = New System.Windows.Forms.TextBox
        Me.sc1 = New System.Windows.Forms.TextBox
        Me.sc2 = New System.Windows.Forms.TextBox
        Me.pbScore = New System.Windows.Forms.PictureBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.pls5 = New System.Windows.Forms.TextBox
        Me.pls4 = New System.Windows.Forms.TextBox
        Me.pls3 = New System.Windows.Forms.TextBox
        Me.hkp = New System.Windows.Forms.TextBox
        Me.sh5 = New System.Windows.Forms.TextBox
        Me.sh4 = New System.Windows.Forms.TextBox
        Me.sh3 = New System.Windows.Forms.TextBox
        Me.pbScosho3 = New System.Windows.Forms.PictureBox
        Me.pbScosho2 = New System.Windows.Forms.PictureBox
        Me.txtP17 = New System.Windows.Forms.TextBox
        Me.txtP16 = New System.Windows.Forms.TextBox
        Me.txtP15 = New System.Windows.Forms.TextBox
        Me.txtP14 = New System.Windows.Forms.TextBox
        Me.txtP13 = New System.Windows.Forms.TextBox
        Me.txtP12 = New System.Windows.Forms.TextBox
        Me.txtP11 = New System.Windows.Forms.TextBox
        Me.txtH17 = New System.Windows.Forms.TextBox
        Me.txtH16 = New System.Windows.Forms.TextBox
        Me.txtH15 = New System.Windows.Forms.TextBox
        Me.txtH14 = New System.Windows.Forms.TextBox
        Me.txtH13 = New System.Windows.Forms.TextBox
        Me.txtH12 = New System.Windows.Forms.TextBox
        Me.txtH11 = New System.Windows.Forms.TextBox
        Me.txtS17 = New System.Windows.Forms.TextBox
        Me.txtS16 = New System.Windows.Forms.TextBox
        Me.txtS15 = New System.Windows.Forms.TextBox
        Me.txtS14 = New System.Windows.Forms.TextBox
        Me.txtS13 = New System.Windows.Forms.TextBox
        Me.txtS12 = New System.Windows.Forms.TextBox
        Me.txtS11 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.txtP7 = New System.Windows.Forms.TextBox
        Me.txtP6 = New System.Windows.Forms.TextBox
        Me.txtP5 = New System.Windows.Forms.TextBox
        Me.txtP4 = New System.Windows.Forms.TextBox
        Me.txtP3 = New System.Windows.Forms.TextBox
        Me.txtP2 = New System.Windows.Forms.TextBox
        Me.txtP1 = New System.Windows.Forms.TextBox
        Me.txtH7 = New System.Windows.Forms.TextBox
        Me.txtH6 = New System.Windows.Forms.TextBox
        Me.txtH5 = New System.Windows.Forms.TextBox
        Me.txtH4 = New System.Windows.Forms.TextBox
        Me.txtH3 = New System.Windows.Forms.TextBox
        Me.txtH2 = New System.Windows.Forms.TextBox
        Me.txtH1 = New System.Windows.Forms.TextBox
        Me.txtS7 = New System.Windows.Forms.TextBox
        Me.txtS6 = New System.Windows.Forms.TextBox
        Me.txtS5 = New System.Windows.Forms.TextBox
        Me.txtS4 = New System.Windows.Forms.TextBox
        Me.txtS3 = New System.Windows.Forms.TextBox
        Me.txtS2 = New System.Windows.Forms.TextBox
        Me.txtS1 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.pbScosho1 = New System.Windows.Forms.PictureBox
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.txtHole4_1 = New System.Windows.Forms.TextBox
        Me.txtHole3_1 = New System.Windows.Forms.TextBox
        Me.txtHole2_1 = New System.Windows.Forms.TextBox
        Me.txtHole1_1 = New System.Windows.Forms.TextBox
        Me.pbSave2 = New System.Windows.Forms.PictureBox
        Me.txtBs13 = New System.Windows.Forms.TextBox
        Me.txtPs13 = New System.Windows.Forms.TextBox
        Me.txtHole13 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.txtBs12 = New System.Windows.Forms.TextBox
        Me.txtPs12 = New System.Windows.Forms.TextBox
        Me.txtHole12 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.txtBs11 = New System.Windows.Forms.TextBox
        Me.txtPs11 = New System.Windows.Forms.TextBox
        Me.txtHole11 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.txtBs10 = New System.Windows.Forms.TextBox
        Me.txtPs10 = New System.Windows.Forms.TextBox
        Me.txtHole10 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.txtBs9 = New System.Windows.Forms.TextBox
        Me.txtPs9 = New System.Windows.Forms.TextBox
        Me.txtHole9 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.txtBs8 = New System.Windows.Forms.TextBox
        Me.txtPs8 = New System.Windows.Forms.TextBox
        Me.txtHole8 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.txtBs7 = New System.Windows.Forms.TextBox
        Me.txtPs7 = New System.Windows.Forms.TextBox
        Me.txtHole7 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.txtBs6 = New System.Windows.Forms.TextBox
        Me.txtPs6 = New System.Windows.Forms.TextBox
        Me.txtHole6 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.txtBs5 = New System.Windows.Forms.TextBox
        Me.txtPs5 = New System.Windows.Forms.TextBox
        Me.txtHole5 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.txtBs4 = New System.Windows.Forms.TextBox
        Me.txtPs4 = New System.Windows.Forms.TextBox
        Me.txtHole4 = New System.Windows.Forms.TextBox
        Me.txtBs3 = New System.Windows.Forms.TextBox
        Me.txtPs3 = New System.Windows.Forms.TextBox
        Me.txtHole3 = New System.Windows.Forms.TextBox
        Me.txtBs2 = New System.Windows.Forms.TextBox
        Me.txtPs2 = New System.Windows.Forms.TextBox
        Me.txtHole2 = New System.Windows.Forms.TextBox
        Me.txtBs1 = New System.Windows.Forms.TextBox
        Me.txtPs1 = New System.Windows.Forms.TextBox
        Me.txtHole1 = New System.Windows.Forms.TextBox
        Me.pbSave1 = New System.Windows.Forms.PictureBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.pbShut2 = New System.Windows.Forms.PictureBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.txtHole24_1 = New System.Windows.Forms.TextBox
        Me.txtHole23_1 = New System.Windows.Forms.TextBox
        Me.txtHole22_1 = New System.Windows.Forms.TextBox
        Me.txtHole21_1 = New System.Windows.Forms.TextBox
        Me.txtBs33 = New System.Windows.Forms.TextBox
        Me.txtPs33 = New System.Windows.Forms.TextBox
        Me.txtHole33 = New System.Windows.Forms.TextBox
        Me.txtBs32 = New System.Windows.Forms.TextBox
        Me.txtPs32 = New System.Windows.Forms.TextBox
        Me.txtHole32 = New System.Windows.Forms.TextBox
        Me.txtBs31 = New System.Windows.Forms.TextBox
        Me.txtPs31 = New System.Windows.Forms.TextBox
        Me.txtHole31 = New System.Windows.Forms.TextBox
        Me.txtBs30 = New System.Windows.Forms.TextBox
        Me.txtPs30 = New System.Windows.Forms.TextBox
        Me.txtHole30 = New System.Windows.Forms.TextBox
        Me.txtBs29 = New System.Windows.Forms.TextBox
        Me.txtPs29 = New System.Windows.Forms.TextBox
        Me.txtHole29 = New System.Windows.Forms.TextBox
        Me.txtBs28 = New System.Windows.Forms.TextBox
        Me.txtPs28 = New System.Windows.Forms.TextBox
        Me.txtHole28 = New System.Windows.Forms.TextBox
        Me.txtBs27 = New System.Windows.Forms.TextBox
        Me.txtPs27 = New System.Windows.Forms.TextBox
        Me.txtHole27 = New System.Windows.Forms.TextBox
        Me.txtBs26 = New System.Windows.Forms.TextBox
        Me.txtPs26 = New System.Windows.Forms.TextBox
        Me.txtHole26 = New System.Windows.Forms.TextBox
        Me.txtBs25 = New System.Windows.Forms.TextBox
        Me.txtPs25 = New System.Windows.Forms.TextBox
        Me.txtHole25 = New System.Windows.Forms.TextBox
        Me.txtBs24 = New System.Windows.Forms.TextBox
        Me.txtPs24 = New System.Windows.Forms.TextBox
        Me.txtHole24 = New System.Windows.Forms.TextBox
        Me.txtBs23 = New System.Windows.Forms.TextBox
        Me.txtPs23 = New System.Windows.Forms.TextBox
        Me.txtHole23 = New System.Windows.Forms.TextBox
        Me.txtBs22 = New System.Windows.Forms.TextBox
        Me.txtPs22 = New System.Windows.Forms.TextBox
        Me.txtHole22 = New System.Windows.Forms.TextBox
        Me.txtBs21 = New System.Windows.Forms.TextBox
        Me.txtPs21 = New System.Windows.Forms.TextBox
        Me.txtHole21 = New System.Windows.Forms.TextBox
        Me.pbShut1 = New System.Windows.Forms.PictureBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.txtPpp5 = New System.Windows.Forms.TextBox
        Me.txtPpp4 = New System.Windows.Forms.TextBox
        Me.txtPpp3 = New System.Windows.Forms.TextBox
        Me.txtPpp2 = New System.Windows.Forms.TextBox
        Me.txtPpp1 = New System.Windows.Forms.TextBox
        Me.txtPus5 = New System.Windows.Forms.TextBox
        Me.txtPus4 = New System.Windows.Forms.TextBox
        Me.txtPus3 = New System.Windows.Forms.TextBox
        Me.txtPus2 = New System.Windows.Forms.TextBox
        Me.txtPus1 = New System.Windows.Forms.TextBox
        Me.txtPp5 = New System.Windows.Forms.TextBox
        Me.txtPp4 = New System.Windows.Forms.TextBox
        Me.txtPp3 = New System.Windows.Forms.TextBox
        Me.txtPp2 = New System.Windows.Forms.TextBox
        Me.txtPp1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHolePut = New System.Windows.Forms.TextBox
        Me.puthi1 = New System.Windows.Forms.TextBox
        Me.shuthi1 = New System.Windows.Forms.TextBox
        Me.pbPut3 = New System.Windows.Forms.PictureBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.hpp10 = New System.Windows.Forms.TextBox
        Me.hpp9 = New System.Windows.Forms.TextBox
        Me.hpp8 = New System.Windows.Forms.TextBox
        Me.hpp7 = New System.Windows.Forms.TextBox
        Me.hpp6 = New System.Windows.Forms.TextBox
        Me.hpp5 = New System.Windows.Forms.TextBox
        Me.hpp4 = New System.Windows.Forms.TextBox
        Me.hpp3 = New System.Windows.Forms.TextBox
        Me.hpp1 = New System.Windows.Forms.TextBox
        Me.hpp2 = New System.Windows.Forms.TextBox
        Me.btnRight1 = New System.Windows.Forms.Button
        Me.btnLeft1 = New System.Windows.Forms.Button
        Me.pbPut2 = New System.Windows.Forms.PictureBox
        Me.ps10 = New System.Windows.Forms.TextBox
        Me.ps9 = New System.Windows.Forms.TextBox
        Me.ps8 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.hp10 = New System.Windows.Forms.TextBox
        Me.hp9 = New System.Windows.Forms.TextBox
        Me.hp8 = New System.Windows.Forms.TextBox
        Me.hp7 = New System.Windows.Forms.TextBox
        Me.hp6 = New System.Windows.Forms.TextBox
        Me.hp5 = New System.Windows.Forms.TextBox
        Me.hp4 = New System.Windows.Forms.TextBox
        Me.hp3 = New System.Windows.Forms.TextBox
        Me.hp1 = New System.Windows.Forms.TextBox
        Me.hp2 = New System.Windows.Forms.TextBox
        Me.ps7 = New System.Windows.Forms.TextBox
        Me.ps6 = New System.Windows.Forms.TextBox
        Me.ps5 = New System.Windows.Forms.TextBox
        Me.ps4 = New System.Windows.Forms.TextBox
        Me.ps3 = New System.Windows.Forms.TextBox
        Me.ps1 = New System.Windows.Forms.TextBox
        Me.ps2 = New System.Windows.Forms.TextBox
        Me.pbPut1 = New System.Windows.Forms.PictureBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.txtHo18 = New System.Windows.Forms.TextBox
        Me.txtHo17 = New System.Windows.Forms.TextBox
        Me.txtHo16 = New System.Windows.Forms.TextBox
        Me.txtHo15 = New System.Windows.Forms.TextBox
        Me.txtHo14 = New System.Windows.Forms.TextBox
        Me.txtHo13 = New System.Windows.Forms.TextBox
        Me.txtHo12 = New System.Windows.Forms.TextBox
        Me.txtHo11 = New System.Windows.Forms.TextBox
        Me.txtHo10 = New System.Windows.Forms.TextBox
        Me.txtHo9 = New System.Windows.Forms.TextBox
        Me.txtHo2 = New System.Windows.Forms.TextBox
        Me.txtHo8 = New System.Windows.Forms.TextBox
        Me.txtHo7 = New System.Windows.Forms.TextBox
        Me.txtHo6 = New System.Windows.Forms.TextBox
        Me.txtHo5 = New System.Windows.Forms.TextBox
        Me.txtHo4 = New System.Windows.Forms.TextBox
        Me.txtHo3 = New System.Windows.Forms.TextBox
        Me.txtHo1 = New System.Windows.Forms.TextBox
        Me.win6 = New System.Windows.Forms.TextBox
        Me.win5 = New System.Windows.Forms.TextBox
        Me.win4 = New System.Windows.Forms.TextBox
        Me.win3 = New System.Windows.Forms.TextBox
        Me.win2 = New System.Windows.Forms.TextBox
        Me.win1 = New System.Windows.Forms.TextBox
        Me.ten7 = New System.Windows.Forms.TextBox
        Me.ten6 = New System.Windows.Forms.TextBox
        Me.ten5 = New System.Windows.Forms.TextBox
        Me.ten4 = New System.Windows.Forms.TextBox
        Me.ten3 = New System.Windows.Forms.TextBox
        Me.ten2 = New System.Windows.Forms.TextBox
        Me.ten1 = New System.Windows.Forms.TextBox
        Me.pbAve1_1 = New System.Windows.Forms.PictureBox
        Me.pbAve1_2 = New System.Windows.Forms.PictureBox
        Me.pbAve1_3 = New System.Windows.Forms.PictureBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.goto5 = New System.Windows.Forms.TextBox
        Me.goto4 = New System.Windows.Forms.TextBox
        Me.goto2 = New System.Windows.Forms.TextBox
        Me.goto3 = New System.Windows.Forms.TextBox
        Me.goto1 = New System.Windows.Forms.TextBox
        Me.pbAve2_3 = New System.Windows.Forms.PictureBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.txtRn12 = New System.Windows.Forms.TextBox
        Me.txtRn11 = New System.Windows.Forms.TextBox
        Me.txtRn10 = New System.Windows.Forms.TextBox
        Me.txtRn9 = New System.Windows.Forms.TextBox
        Me.txtRn8 = New System.Windows.Forms.TextBox
        Me.txtRn7 = New System.Windows.Forms.TextBox
        Me.txtRn6 = New System.Windows.Forms.TextBox
        Me.txtRn5 = New System.Windows.Forms.TextBox
        Me.txtRn4 = New System.Windows.Forms.TextBox
        Me.txtRn3 = New System.Windows.Forms.TextBox
        Me.txtRn2 = New System.Windows.Forms.TextBox
        Me.txtRn1 = New System.Windows.Forms.TextBox
        Me.txtTk12 = New System.Windows.Forms.TextBox
        Me.txtTk9 = New System.Windows.Forms.TextBox
        Me.txtTk11 = New System.Windows.Forms.TextBox
        Me.txtTk7 = New System.Windows.Forms.TextBox
        Me.txtTk8 = New System.Windows.Forms.TextBox
        Me.txtTk10 = New System.Windows.Forms.TextBox
        Me.txtTk6 = New System.Windows.Forms.TextBox
        Me.txtTk5 = New System.Windows.Forms.TextBox
        Me.txtTk4 = New System.Windows.Forms.TextBox
        Me.txtTk3 = New System.Windows.Forms.TextBox
        Me.txtTk2 = New System.Windows.Forms.TextBox
        Me.txtTk1 = New System.Windows.Forms.TextBox
        Me.txtT5 = New System.Windows.Forms.TextBox
        Me.txtT10 = New System.Windows.Forms.TextBox
        Me.txtT20 = New System.Windows.Forms.TextBox
        Me.txtTl = New System.Windows.Forms.TextBox
        Me.pbAve2_1 = New System.Windows.Forms.PictureBox
        Me.pbAve2_2 = New System.Windows.Forms.PictureBox
        Me.tbcGraph1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.pbScore, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.pbScosho3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbScosho2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbScosho1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.pbSave2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbSave1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage9.SuspendLayout()
        CType(Me.pbShut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbShut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage6.SuspendLayout()
        CType(Me.pbPut3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPut2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbPut1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        CType(Me.pbAve1_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAve1_2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAve1_3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage5.SuspendLayout()
        CType(Me.pbAve2_3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAve2_1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbAve2_2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'tbcGraph1
        '
        Me.tbcGraph1.Controls.Add(Me.TabPage1)
        Me.tbcGraph1.Controls.Add(Me.TabPage2)
        Me.tbcGraph1.Controls.Add(Me.TabPage3)
        Me.tbcGraph1.Controls.Add(Me.TabPage9)
        Me.tbcGraph1.Controls.Add(Me.TabPage6)
        Me.tbcGraph1.Controls.Add(Me.TabPage4)
        Me.tbcGraph1.Controls.Add(Me.TabPage5)
        Me.tbcGraph1.Location = New System.Drawing.Point(10, 25)
        Me.tbcGraph1.Name = "tbcGraph1"
        Me.tbcGraph1.SelectedIndex = 0
        Me.tbcGraph1.Size = New System.Drawing.Size(725, 480)
        Me.tbcGraph1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage1.Controls.Add(Me.sc10)
        Me.TabPage1.Controls.Add(Me.sc9)
        Me.TabPage1.Controls.Add(Me.sc8)
        Me.TabPage1.Controls.Add(Me.TextBox35)
        Me.TabPage1.Controls.Add(Me.TextBox36)
        Me.TabPage1.Controls.Add(Me.hs10)
        Me.TabPage1.Controls.Add(Me.hs9)
        Me.TabPage1.Controls.Add(Me.hs8)
        Me.TabPage1.Controls.Add(Me.hs7)
        Me.TabPage1.Controls.Add(Me.hs6)
        Me.TabPage1.Controls.Add(Me.hs5)
        Me.TabPage1.Controls.Add(Me.hs4)
        Me.TabPage1.Controls.Add(Me.hs3)
        Me.TabPage1.Controls.Add(Me.hs1)
        Me.TabPage1.Controls.Add(Me.hs2)
        Me.TabPage1.Controls.Add(Me.btnRight)
        Me.TabPage1.Controls.Add(Me.btnLeft)
        Me.TabPage1.Controls.Add(Me.sc7)
        Me.TabPage1.Controls.Add(Me.sc6)
        Me.TabPage1.Controls.Add(Me.sc5)
        Me.TabPage1.Controls.Add(Me.sc4)
        Me.TabPage1.Controls.Add(Me.sc3)
        Me.TabPage1.Controls.Add(Me.sc1)
        Me.TabPage1.Controls.Add(Me.sc2)
        Me.TabPage1.Controls.Add(Me.pbScore)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(717, 455)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "スコア推移"
        '
        'sc10
        '
        Me.sc10.Location = New System.Drawing.Point(606, 396)
        Me.sc10.Name = "sc10"
        Me.sc10.Size = New System.Drawing.Size(55, 19)
        Me.sc10.TabIndex = 37
        Me.sc10.TabStop = False
        Me.sc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc9
        '
        Me.sc9.Location = New System.Drawing.Point(552, 396)
        Me.sc9.Name = "sc9"
        Me.sc9.Size = New System.Drawing.Size(55, 19)
        Me.sc9.TabIndex = 36
        Me.sc9.TabStop = False
        Me.sc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc8
        '
        Me.sc8.Location = New System.Drawing.Point(498, 396)
        Me.sc8.Name = "sc8"
        Me.sc8.Size = New System.Drawing.Size(55, 19)
        Me.sc8.TabIndex = 35
        Me.sc8.TabStop = False
        Me.sc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(54, 414)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(67, 19)
        Me.TextBox35.TabIndex = 34
        Me.TextBox35.TabStop = False
        Me.TextBox35.Text = "平均スコア"
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(54, 396)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(67, 19)
        Me.TextBox36.TabIndex = 33
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = "スコア"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs10
        '
        Me.hs10.Location = New System.Drawing.Point(606, 414)
        Me.hs10.Name = "hs10"
        Me.hs10.Size = New System.Drawing.Size(55, 19)
        Me.hs10.TabIndex = 32
        Me.hs10.TabStop = False
        Me.hs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs9
        '
        Me.hs9.Location = New System.Drawing.Point(552, 414)
        Me.hs9.Name = "hs9"
        Me.hs9.Size = New System.Drawing.Size(55, 19)
        Me.hs9.TabIndex = 31
        Me.hs9.TabStop = False
        Me.hs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs8
        '
        Me.hs8.Location = New System.Drawing.Point(498, 414)
        Me.hs8.Name = "hs8"
        Me.hs8.Size = New System.Drawing.Size(55, 19)
        Me.hs8.TabIndex = 30
        Me.hs8.TabStop = False
        Me.hs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs7
        '
        Me.hs7.Location = New System.Drawing.Point(444, 414)
        Me.hs7.Name = "hs7"
        Me.hs7.Size = New System.Drawing.Size(55, 19)
        Me.hs7.TabIndex = 29
        Me.hs7.TabStop = False
        Me.hs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs6
        '
        Me.hs6.Location = New System.Drawing.Point(390, 414)
        Me.hs6.Name = "hs6"
        Me.hs6.Size = New System.Drawing.Size(55, 19)
        Me.hs6.TabIndex = 28
        Me.hs6.TabStop = False
        Me.hs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs5
        '
        Me.hs5.Location = New System.Drawing.Point(336, 414)
        Me.hs5.Name = "hs5"
        Me.hs5.Size = New System.Drawing.Size(55, 19)
        Me.hs5.TabIndex = 27
        Me.hs5.TabStop = False
        Me.hs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs4
        '
        Me.hs4.Location = New System.Drawing.Point(282, 414)
        Me.hs4.Name = "hs4"
        Me.hs4.Size = New System.Drawing.Size(55, 19)
        Me.hs4.TabIndex = 26
        Me.hs4.TabStop = False
        Me.hs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs3
        '
        Me.hs3.Location = New System.Drawing.Point(228, 414)
        Me.hs3.Name = "hs3"
        Me.hs3.Size = New System.Drawing.Size(55, 19)
        Me.hs3.TabIndex = 25
        Me.hs3.TabStop = False
        Me.hs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs1
        '
        Me.hs1.Location = New System.Drawing.Point(120, 414)
        Me.hs1.Name = "hs1"
        Me.hs1.Size = New System.Drawing.Size(55, 19)
        Me.hs1.TabIndex = 24
        Me.hs1.TabStop = False
        Me.hs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs2
        '
        Me.hs2.Location = New System.Drawing.Point(174, 414)
        Me.hs2.Name = "hs2"
        Me.hs2.Size = New System.Drawing.Size(55, 19)
        Me.hs2.TabIndex = 23
        Me.hs2.TabStop = False
        Me.hs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRight
        '
        Me.btnRight.Location = New System.Drawing.Point(634, 17)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(29, 21)
        Me.btnRight.TabIndex = 22
        Me.btnRight.Text = "→"
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'btnLeft
        '
        Me.btnLeft.Location = New System.Drawing.Point(605, 17)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft.TabIndex = 21
        Me.btnLeft.Text = "←"
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'sc7
        '
        Me.sc7.Location = New System.Drawing.Point(444, 396)
        Me.sc7.Name = "sc7"
        Me.sc7.Size = New System.Drawing.Size(55, 19)
        Me.sc7.TabIndex = 17
        Me.sc7.TabStop = False
        Me.sc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc6
        '
        Me.sc6.Location = New System.Drawing.Point(390, 396)
        Me.sc6.Name = "sc6"
        Me.sc6.Size = New System.Drawing.Size(55, 19)
        Me.sc6.TabIndex = 16
        Me.sc6.TabStop = False
        Me.sc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc5
        '
        Me.sc5.Location = New System.Drawing.Point(336, 396)
        Me.sc5.Name = "sc5"
        Me.sc5.Size = New System.Drawing.Size(55, 19)
        Me.sc5.TabIndex = 15
        Me.sc5.TabStop = False
        Me.sc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc4
        '
        Me.sc4.Location = New System.Drawing.Point(282, 396)
        Me.sc4.Name = "sc4"
        Me.sc4.Size = New System.Drawing.Size(55, 19)
        Me.sc4.TabIndex = 14
        Me.sc4.TabStop = False
        Me.sc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc3
        '
        Me.sc3.Location = New System.Drawing.Point(228, 396)
        Me.sc3.Name = "sc3"
        Me.sc3.Size = New System.Drawing.Size(55, 19)
        Me.sc3.TabIndex = 13
        Me.sc3.TabStop = False
        Me.sc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc1
        '
        Me.sc1.Location = New System.Drawing.Point(120, 396)
        Me.sc1.Name = "sc1"
        Me.sc1.Size = New System.Drawing.Size(55, 19)
        Me.sc1.TabIndex = 12
        Me.sc1.TabStop = False
        Me.sc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc2
        '
        Me.sc2.Location = New System.Drawing.Point(174, 396)
        Me.sc2.Name = "sc2"
        Me.sc2.Size = New System.Drawing.Size(55, 19)
        Me.sc2.TabIndex = 11
        Me.sc2.TabStop = False
        Me.sc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbScore
        '
        Me.pbScore.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbScore.Location = New System.Drawing.Point(53, 40)
        Me.pbScore.Name = "pbScore"
        Me.pbScore.Size = New System.Drawing.Size(610, 350)
        Me.pbScore.TabIndex = 0
        Me.pbScore.TabStop = False
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage2.Controls.Add(Me.Label15)
        Me.TabPage2.Controls.Add(Me.Label14)
        Me.TabPage2.Controls.Add(Me.Label13)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Label11)
        Me.TabPage2.Controls.Add(Me.Label12)
        Me.TabPage2.Controls.Add(Me.Label9)
        Me.TabPage2.Controls.Add(Me.Label8)
        Me.TabPage2.Controls.Add(Me.Label7)
        Me.TabPage2.Controls.Add(Me.Label6)
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.pls5)
        Me.TabPage2.Controls.Add(Me.pls4)
        Me.TabPage2.Controls.Add(Me.pls3)
        Me.TabPage2.Controls.Add(Me.hkp)
        Me.TabPage2.Controls.Add(Me.sh5)
        Me.TabPage2.Controls.Add(Me.sh4)
        Me.TabPage2.Controls.Add(Me.sh3)
        Me.TabPage2.Controls.Add(Me.pbScosho3)
        Me.TabPage2.Controls.Add(Me.pbScosho2)
        Me.TabPage2.Controls.Add(Me.txtP17)
        Me.TabPage2.Controls.Add(Me.txtP16)
        Me.TabPage2.Controls.Add(Me.txtP15)
        Me.TabPage2.Controls.Add(Me.txtP14)
        Me.TabPage2.Controls.Add(Me.txtP13)
        Me.TabPage2.Controls.Add(Me.txtP12)
        Me.TabPage2.Controls.Add(Me.txtP11)
        Me.TabPage2.Controls.Add(Me.txtH17)
        Me.TabPage2.Controls.Add(Me.txtH16)
        Me.TabPage2.Controls.Add(Me.txtH15)
        Me.TabPage2.Controls.Add(Me.txtH14)
        Me.TabPage2.Controls.Add(Me.txtH13)
        Me.TabPage2.Controls.Add(Me.txtH12)
        Me.TabPage2.Controls.Add(Me.txtH11)
        Me.TabPage2.Controls.Add(Me.txtS17)
        Me.TabPage2.Controls.Add(Me.txtS16)
        Me.TabPage2.Controls.Add(Me.txtS15)
        Me.TabPage2.Controls.Add(Me.txtS14)
        Me.TabPage2.Controls.Add(Me.txtS13)
        Me.TabPage2.Controls.Add(Me.txtS12)
        Me.TabPage2.Controls.Add(Me.txtS11)
        Me.TabPage2.Controls.Add(Me.TextBox50)
        Me.TabPage2.Controls.Add(Me.TextBox51)
        Me.TabPage2.Controls.Add(Me.TextBox52)
        Me.TabPage2.Controls.Add(Me.TextBox53)
        Me.TabPage2.Controls.Add(Me.TextBox54)
        Me.TabPage2.Controls.Add(Me.TextBox55)
        Me.TabPage2.Controls.Add(Me.TextBox56)
        Me.TabPage2.Controls.Add(Me.txtP7)
        Me.TabPage2.Controls.Add(Me.txtP6)
        Me.TabPage2.Controls.Add(Me.txtP5)
        Me.TabPage2.Controls.Add(Me.txtP4)
        Me.TabPage2.Controls.Add(Me.txtP3)
        Me.TabPage2.Controls.Add(Me.txtP2)
        Me.TabPage2.Controls.Add(Me.txtP1)
        Me.TabPage2.Controls.Add(Me.txtH7)
        Me.TabPage2.Controls.Add(Me.txtH6)
        Me.TabPage2.Controls.Add(Me.txtH5)
        Me.TabPage2.Controls.Add(Me.txtH4)
        Me.TabPage2.Controls.Add(Me.txtH3)
        Me.TabPage2.Controls.Add(Me.txtH2)
        Me.TabPage2.Controls.Add(Me.txtH1)
        Me.TabPage2.Controls.Add(Me.txtS7)
        Me.TabPage2.Controls.Add(Me.txtS6)
        Me.TabPage2.Controls.Add(Me.txtS5)
        Me.TabPage2.Controls.Add(Me.txtS4)
        Me.TabPage2.Controls.Add(Me.txtS3)
        Me.TabPage2.Controls.Add(Me.txtS2)
        Me.TabPage2.Controls.Add(Me.txtS1)
        Me.TabPage2.Controls.Add(Me.TextBox7)
        Me.TabPage2.Controls.Add(Me.TextBox6)
        Me.TabPage2.Controls.Add(Me.TextBox5)
        Me.TabPage2.Controls.Add(Me.TextBox4)
        Me.TabPage2.Controls.Add(Me.TextBox3)
        Me.TabPage2.Controls.Add(Me.TextBox2)
        Me.TabPage2.Controls.Add(Me.TextBox1)
        Me.TabPage2.Controls.Add(Me.pbScosho1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(717, 455)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "スコア詳細"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label15.Location = New System.Drawing.Point(557, 333)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(67, 12)
        Me.Label15.TabIndex = 76
        Me.Label15.Text = "平均スコア数"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label14.Location = New System.Drawing.Point(329, 333)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(66, 12)
        Me.Label14.TabIndex = 75
        Me.Label14.Text = "平均パット数"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label13.Location = New System.Drawing.Point(160, 333)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(72, 12)
        Me.Label13.TabIndex = 74
        Me.Label13.Text = "平均ショット数"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label10.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label10.Location = New System.Drawing.Point(507, 413)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(51, 21)
        Me.Label10.TabIndex = 73
        Me.Label10.Text = "Par5"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label11.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label11.Location = New System.Drawing.Point(507, 386)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(51, 21)
        Me.Label11.TabIndex = 72
        Me.Label11.Text = "Par4"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label12.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label12.Location = New System.Drawing.Point(507, 359)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 21)
        Me.Label12.TabIndex = 71
        Me.Label12.Text = "Par3"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label9.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label9.Location = New System.Drawing.Point(109, 413)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(51, 21)
        Me.Label9.TabIndex = 70
        Me.Label9.Text = "Par5"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label8.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label8.Location = New System.Drawing.Point(109, 386)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(51, 21)
        Me.Label8.TabIndex = 69
        Me.Label8.Text = "Par4"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label7.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label7.Location = New System.Drawing.Point(109, 359)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(51, 21)
        Me.Label7.TabIndex = 68
        Me.Label7.Text = "Par3"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label6.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label6.Location = New System.Drawing.Point(443, 386)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(26, 27)
        Me.Label6.TabIndex = 67
        Me.Label6.Text = "="
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label5.Font = New System.Drawing.Font("MS UI Gothic", 20.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label5.Location = New System.Drawing.Point(267, 386)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(26, 27)
        Me.Label5.TabIndex = 66
        Me.Label5.Text = "+"
        '
        'pls5
        '
        Me.pls5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls5.Location = New System.Drawing.Point(561, 410)
        Me.pls5.Name = "pls5"
        Me.pls5.Size = New System.Drawing.Size(65, 28)
        Me.pls5.TabIndex = 65
        Me.pls5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pls4
        '
        Me.pls4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls4.Location = New System.Drawing.Point(561, 383)
        Me.pls4.Name = "pls4"
        Me.pls4.Size = New System.Drawing.Size(65, 28)
        Me.pls4.TabIndex = 64
        Me.pls4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pls3
        '
        Me.pls3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.pls3.Location = New System.Drawing.Point(561, 356)
        Me.pls3.Name = "pls3"
        Me.pls3.Size = New System.Drawing.Size(65, 28)
        Me.pls3.TabIndex = 63
        Me.pls3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hkp
        '
        Me.hkp.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.hkp.Location = New System.Drawing.Point(330, 383)
        Me.hkp.Name = "hkp"
        Me.hkp.Size = New System.Drawing.Size(65, 28)
        Me.hkp.TabIndex = 62
        Me.hkp.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh5
        '
        Me.sh5.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh5.Location = New System.Drawing.Point(162, 410)
        Me.sh5.Name = "sh5"
        Me.sh5.Size = New System.Drawing.Size(65, 28)
        Me.sh5.TabIndex = 61
        Me.sh5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh4
        '
        Me.sh4.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh4.Location = New System.Drawing.Point(162, 383)
        Me.sh4.Name = "sh4"
        Me.sh4.Size = New System.Drawing.Size(65, 28)
        Me.sh4.TabIndex = 60
        Me.sh4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sh3
        '
        Me.sh3.Font = New System.Drawing.Font("MS UI Gothic", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.sh3.Location = New System.Drawing.Point(162, 356)
        Me.sh3.Name = "sh3"
        Me.sh3.Size = New System.Drawing.Size(65, 28)
        Me.sh3.TabIndex = 59
        Me.sh3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbScosho3
        '
        Me.pbScosho3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbScosho3.Location = New System.Drawing.Point(53, 312)
        Me.pbScosho3.Name = "pbScosho3"
        Me.pbScosho3.Size = New System.Drawing.Size(607, 135)
        Me.pbScosho3.TabIndex = 58
        Me.pbScosho3.TabStop = False
        '
        'pbScosho2
        '
        Me.pbScosho2.Location = New System.Drawing.Point(399, 146)
        Me.pbScosho2.Name = "pbScosho2"
        Me.pbScosho2.Size = New System.Drawing.Size(223, 155)
        Me.pbScosho2.TabIndex = 57
        Me.pbScosho2.TabStop = False
        '
        'txtP17
        '
        Me.txtP17.Location = New System.Drawing.Point(578, 124)
        Me.txtP17.Name = "txtP17"
        Me.txtP17.Size = New System.Drawing.Size(41, 19)
        Me.txtP17.TabIndex = 56
        Me.txtP17.TabStop = False
        Me.txtP17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP16
        '
        Me.txtP16.Location = New System.Drawing.Point(578, 106)
        Me.txtP16.Name = "txtP16"
        Me.txtP16.Size = New System.Drawing.Size(41, 19)
        Me.txtP16.TabIndex = 55
        Me.txtP16.TabStop = False
        Me.txtP16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP15
        '
        Me.txtP15.Location = New System.Drawing.Point(578, 88)
        Me.txtP15.Name = "txtP15"
        Me.txtP15.Size = New System.Drawing.Size(41, 19)
        Me.txtP15.TabIndex = 54
        Me.txtP15.TabStop = False
        Me.txtP15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP14
        '
        Me.txtP14.Location = New System.Drawing.Point(578, 71)
        Me.txtP14.Name = "txtP14"
        Me.txtP14.Size = New System.Drawing.Size(41, 19)
        Me.txtP14.TabIndex = 53
        Me.txtP14.TabStop = False
        Me.txtP14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP13
        '
        Me.txtP13.Location = New System.Drawing.Point(578, 53)
        Me.txtP13.Name = "txtP13"
        Me.txtP13.Size = New System.Drawing.Size(41, 19)
        Me.txtP13.TabIndex = 52
        Me.txtP13.TabStop = False
        Me.txtP13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP12
        '
        Me.txtP12.Location = New System.Drawing.Point(578, 35)
        Me.txtP12.Name = "txtP12"
        Me.txtP12.Size = New System.Drawing.Size(41, 19)
        Me.txtP12.TabIndex = 51
        Me.txtP12.TabStop = False
        Me.txtP12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP11
        '
        Me.txtP11.Location = New System.Drawing.Point(578, 17)
        Me.txtP11.Name = "txtP11"
        Me.txtP11.Size = New System.Drawing.Size(41, 19)
        Me.txtP11.TabIndex = 50
        Me.txtP11.TabStop = False
        Me.txtP11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH17
        '
        Me.txtH17.Location = New System.Drawing.Point(519, 124)
        Me.txtH17.Name = "txtH17"
        Me.txtH17.Size = New System.Drawing.Size(60, 19)
        Me.txtH17.TabIndex = 49
        Me.txtH17.TabStop = False
        Me.txtH17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH16
        '
        Me.txtH16.Location = New System.Drawing.Point(519, 106)
        Me.txtH16.Name = "txtH16"
        Me.txtH16.Size = New System.Drawing.Size(60, 19)
        Me.txtH16.TabIndex = 48
        Me.txtH16.TabStop = False
        Me.txtH16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH15
        '
        Me.txtH15.Location = New System.Drawing.Point(519, 88)
        Me.txtH15.Name = "txtH15"
        Me.txtH15.Size = New System.Drawing.Size(60, 19)
        Me.txtH15.TabIndex = 47
        Me.txtH15.TabStop = False
        Me.txtH15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH14
        '
        Me.txtH14.Location = New System.Drawing.Point(519, 71)
        Me.txtH14.Name = "txtH14"
        Me.txtH14.Size = New System.Drawing.Size(60, 19)
        Me.txtH14.TabIndex = 46
        Me.txtH14.TabStop = False
        Me.txtH14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH13
        '
        Me.txtH13.Location = New System.Drawing.Point(519, 53)
        Me.txtH13.Name = "txtH13"
        Me.txtH13.Size = New System.Drawing.Size(60, 19)
        Me.txtH13.TabIndex = 45
        Me.txtH13.TabStop = False
        Me.txtH13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH12
        '
        Me.txtH12.Location = New System.Drawing.Point(519, 35)
        Me.txtH12.Name = "txtH12"
        Me.txtH12.Size = New System.Drawing.Size(60, 19)
        Me.txtH12.TabIndex = 44
        Me.txtH12.TabStop = False
        Me.txtH12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH11
        '
        Me.txtH11.Location = New System.Drawing.Point(519, 17)
        Me.txtH11.Name = "txtH11"
        Me.txtH11.Size = New System.Drawing.Size(60, 19)
        Me.txtH11.TabIndex = 43
        Me.txtH11.TabStop = False
        Me.txtH11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS17
        '
        Me.txtS17.Location = New System.Drawing.Point(460, 124)
        Me.txtS17.Name = "txtS17"
        Me.txtS17.Size = New System.Drawing.Size(60, 19)
        Me.txtS17.TabIndex = 42
        Me.txtS17.TabStop = False
        Me.txtS17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS16
        '
        Me.txtS16.Location = New System.Drawing.Point(460, 106)
        Me.txtS16.Name = "txtS16"
        Me.txtS16.Size = New System.Drawing.Size(60, 19)
        Me.txtS16.TabIndex = 41
        Me.txtS16.TabStop = False
        Me.txtS16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS15
        '
        Me.txtS15.Location = New System.Drawing.Point(460, 88)
        Me.txtS15.Name = "txtS15"
        Me.txtS15.Size = New System.Drawing.Size(60, 19)
        Me.txtS15.TabIndex = 40
        Me.txtS15.TabStop = False
        Me.txtS15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS14
        '
        Me.txtS14.Location = New System.Drawing.Point(460, 71)
        Me.txtS14.Name = "txtS14"
        Me.txtS14.Size = New System.Drawing.Size(60, 19)
        Me.txtS14.TabIndex = 39
        Me.txtS14.TabStop = False
        Me.txtS14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS13
        '
        Me.txtS13.Location = New System.Drawing.Point(460, 53)
        Me.txtS13.Name = "txtS13"
        Me.txtS13.Size = New System.Drawing.Size(60, 19)
        Me.txtS13.TabIndex = 38
        Me.txtS13.TabStop = False
        Me.txtS13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS12
        '
        Me.txtS12.Location = New System.Drawing.Point(460, 35)
        Me.txtS12.Name = "txtS12"
        Me.txtS12.Size = New System.Drawing.Size(60, 19)
        Me.txtS12.TabIndex = 37
        Me.txtS12.TabStop = False
        Me.txtS12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS11
        '
        Me.txtS11.Location = New System.Drawing.Point(460, 17)
        Me.txtS11.Name = "txtS11"
        Me.txtS11.Size = New System.Drawing.Size(60, 19)
        Me.txtS11.TabIndex = 36
        Me.txtS11.TabStop = False
        Me.txtS11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(401, 124)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(60, 19)
        Me.TextBox50.TabIndex = 35
        Me.TextBox50.TabStop = False
        Me.TextBox50.Text = "121～"
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(401, 106)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(60, 19)
        Me.TextBox51.TabIndex = 34
        Me.TextBox51.TabStop = False
        Me.TextBox51.Text = "111～120"
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(401, 88)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(60, 19)
        Me.TextBox52.TabIndex = 33
        Me.TextBox52.TabStop = False
        Me.TextBox52.Text = "101～110"
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(401, 71)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(60, 19)
        Me.TextBox53.TabIndex = 32
        Me.TextBox53.TabStop = False
        Me.TextBox53.Text = "91～100"
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(401, 53)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(60, 19)
        Me.TextBox54.TabIndex = 31
        Me.TextBox54.TabStop = False
        Me.TextBox54.Text = "81～90"
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(401, 35)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(60, 19)
        Me.TextBox55.TabIndex = 30
        Me.TextBox55.TabStop = False
        Me.TextBox55.Text = "71～80"
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(401, 17)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(60, 19)
        Me.TextBox56.TabIndex = 29
        Me.TextBox56.TabStop = False
        Me.TextBox56.Text = "～70"
        Me.TextBox56.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP7
        '
        Me.txtP7.Location = New System.Drawing.Point(275, 124)
        Me.txtP7.Name = "txtP7"
        Me.txtP7.Size = New System.Drawing.Size(40, 19)
        Me.txtP7.TabIndex = 28
        Me.txtP7.TabStop = False
        Me.txtP7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP6
        '
        Me.txtP6.Location = New System.Drawing.Point(275, 106)
        Me.txtP6.Name = "txtP6"
        Me.txtP6.Size = New System.Drawing.Size(40, 19)
        Me.txtP6.TabIndex = 27
        Me.txtP6.TabStop = False
        Me.txtP6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP5
        '
        Me.txtP5.Location = New System.Drawing.Point(275, 88)
        Me.txtP5.Name = "txtP5"
        Me.txtP5.Size = New System.Drawing.Size(40, 19)
        Me.txtP5.TabIndex = 26
        Me.txtP5.TabStop = False
        Me.txtP5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP4
        '
        Me.txtP4.Location = New System.Drawing.Point(275, 71)
        Me.txtP4.Name = "txtP4"
        Me.txtP4.Size = New System.Drawing.Size(40, 19)
        Me.txtP4.TabIndex = 25
        Me.txtP4.TabStop = False
        Me.txtP4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP3
        '
        Me.txtP3.Location = New System.Drawing.Point(275, 53)
        Me.txtP3.Name = "txtP3"
        Me.txtP3.Size = New System.Drawing.Size(40, 19)
        Me.txtP3.TabIndex = 24
        Me.txtP3.TabStop = False
        Me.txtP3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP2
        '
        Me.txtP2.Location = New System.Drawing.Point(275, 35)
        Me.txtP2.Name = "txtP2"
        Me.txtP2.Size = New System.Drawing.Size(40, 19)
        Me.txtP2.TabIndex = 23
        Me.txtP2.TabStop = False
        Me.txtP2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtP1
        '
        Me.txtP1.Location = New System.Drawing.Point(275, 17)
        Me.txtP1.Name = "txtP1"
        Me.txtP1.Size = New System.Drawing.Size(40, 19)
        Me.txtP1.TabIndex = 22
        Me.txtP1.TabStop = False
        Me.txtP1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH7
        '
        Me.txtH7.Location = New System.Drawing.Point(216, 124)
        Me.txtH7.Name = "txtH7"
        Me.txtH7.Size = New System.Drawing.Size(60, 19)
        Me.txtH7.TabIndex = 21
        Me.txtH7.TabStop = False
        Me.txtH7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH6
        '
        Me.txtH6.Location = New System.Drawing.Point(216, 106)
        Me.txtH6.Name = "txtH6"
        Me.txtH6.Size = New System.Drawing.Size(60, 19)
        Me.txtH6.TabIndex = 20
        Me.txtH6.TabStop = False
        Me.txtH6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH5
        '
        Me.txtH5.Location = New System.Drawing.Point(216, 88)
        Me.txtH5.Name = "txtH5"
        Me.txtH5.Size = New System.Drawing.Size(60, 19)
        Me.txtH5.TabIndex = 19
        Me.txtH5.TabStop = False
        Me.txtH5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH4
        '
        Me.txtH4.Location = New System.Drawing.Point(216, 71)
        Me.txtH4.Name = "txtH4"
        Me.txtH4.Size = New System.Drawing.Size(60, 19)
        Me.txtH4.TabIndex = 18
        Me.txtH4.TabStop = False
        Me.txtH4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH3
        '
        Me.txtH3.Location = New System.Drawing.Point(216, 53)
        Me.txtH3.Name = "txtH3"
        Me.txtH3.Size = New System.Drawing.Size(60, 19)
        Me.txtH3.TabIndex = 17
        Me.txtH3.TabStop = False
        Me.txtH3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH2
        '
        Me.txtH2.Location = New System.Drawing.Point(216, 35)
        Me.txtH2.Name = "txtH2"
        Me.txtH2.Size = New System.Drawing.Size(60, 19)
        Me.txtH2.TabIndex = 16
        Me.txtH2.TabStop = False
        Me.txtH2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtH1
        '
        Me.txtH1.Location = New System.Drawing.Point(216, 17)
        Me.txtH1.Name = "txtH1"
        Me.txtH1.Size = New System.Drawing.Size(60, 19)
        Me.txtH1.TabIndex = 15
        Me.txtH1.TabStop = False
        Me.txtH1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS7
        '
        Me.txtS7.Location = New System.Drawing.Point(157, 124)
        Me.txtS7.Name = "txtS7"
        Me.txtS7.Size = New System.Drawing.Size(60, 19)
        Me.txtS7.TabIndex = 14
        Me.txtS7.TabStop = False
        Me.txtS7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS6
        '
        Me.txtS6.Location = New System.Drawing.Point(157, 106)
        Me.txtS6.Name = "txtS6"
        Me.txtS6.Size = New System.Drawing.Size(60, 19)
        Me.txtS6.TabIndex = 13
        Me.txtS6.TabStop = False
        Me.txtS6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS5
        '
        Me.txtS5.Location = New System.Drawing.Point(157, 88)
        Me.txtS5.Name = "txtS5"
        Me.txtS5.Size = New System.Drawing.Size(60, 19)
        Me.txtS5.TabIndex = 12
        Me.txtS5.TabStop = False
        Me.txtS5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS4
        '
        Me.txtS4.Location = New System.Drawing.Point(157, 71)
        Me.txtS4.Name = "txtS4"
        Me.txtS4.Size = New System.Drawing.Size(60, 19)
        Me.txtS4.TabIndex = 11
        Me.txtS4.TabStop = False
        Me.txtS4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS3
        '
        Me.txtS3.Location = New System.Drawing.Point(157, 53)
        Me.txtS3.Name = "txtS3"
        Me.txtS3.Size = New System.Drawing.Size(60, 19)
        Me.txtS3.TabIndex = 10
        Me.txtS3.TabStop = False
        Me.txtS3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS2
        '
        Me.txtS2.Location = New System.Drawing.Point(157, 35)
        Me.txtS2.Name = "txtS2"
        Me.txtS2.Size = New System.Drawing.Size(60, 19)
        Me.txtS2.TabIndex = 9
        Me.txtS2.TabStop = False
        Me.txtS2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtS1
        '
        Me.txtS1.Location = New System.Drawing.Point(157, 17)
        Me.txtS1.Name = "txtS1"
        Me.txtS1.Size = New System.Drawing.Size(60, 19)
        Me.txtS1.TabIndex = 8
        Me.txtS1.TabStop = False
        Me.txtS1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(87, 124)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(71, 19)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.TabStop = False
        Me.TextBox7.Text = "T.B.OVER"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(87, 106)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(71, 19)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "T.BOGEY"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(87, 88)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(71, 19)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.TabStop = False
        Me.TextBox5.Text = "D.BOGEY"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(87, 71)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(71, 19)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "BOGEY"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(87, 53)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(71, 19)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "PAR"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(87, 35)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(71, 19)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "BARDER"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(87, 17)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(71, 19)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "EGL.UNDER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'pbScosho1
        '
        Me.pbScosho1.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.pbScosho1.Location = New System.Drawing.Point(96, 146)
        Me.pbScosho1.Name = "pbScosho1"
        Me.pbScosho1.Size = New System.Drawing.Size(245, 155)
        Me.pbScosho1.TabIndex = 0
        Me.pbScosho1.TabStop = False
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage3.Controls.Add(Me.TextBox19)
        Me.TabPage3.Controls.Add(Me.TextBox20)
        Me.TabPage3.Controls.Add(Me.TextBox18)
        Me.TabPage3.Controls.Add(Me.TextBox16)
        Me.TabPage3.Controls.Add(Me.txtHole4_1)
        Me.TabPage3.Controls.Add(Me.txtHole3_1)
        Me.TabPage3.Controls.Add(Me.txtHole2_1)
        Me.TabPage3.Controls.Add(Me.txtHole1_1)
        Me.TabPage3.Controls.Add(Me.pbSave2)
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
        Me.TabPage3.Controls.Add(Me.pbSave1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(717, 455)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "セーブ率"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(5, 430)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(46, 19)
        Me.TextBox19.TabIndex = 118
        Me.TextBox19.Text = "ボギー"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(5, 412)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(46, 19)
        Me.TextBox20.TabIndex = 117
        Me.TextBox20.Text = "ﾊﾟｰ"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(5, 394)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(46, 19)
        Me.TextBox18.TabIndex = 116
        Me.TextBox18.Text = "回数"
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(5, 376)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(46, 19)
        Me.TextBox16.TabIndex = 115
        Me.TextBox16.Text = "ヤード"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole4_1
        '
        Me.txtHole4_1.Location = New System.Drawing.Point(612, 129)
        Me.txtHole4_1.Name = "txtHole4_1"
        Me.txtHole4_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole4_1.TabIndex = 114
        Me.txtHole4_1.TabStop = False
        Me.txtHole4_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole3_1
        '
        Me.txtHole3_1.Location = New System.Drawing.Point(541, 129)
        Me.txtHole3_1.Name = "txtHole3_1"
        Me.txtHole3_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole3_1.TabIndex = 113
        Me.txtHole3_1.TabStop = False
        Me.txtHole3_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole2_1
        '
        Me.txtHole2_1.Location = New System.Drawing.Point(470, 129)
        Me.txtHole2_1.Name = "txtHole2_1"
        Me.txtHole2_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole2_1.TabIndex = 112
        Me.txtHole2_1.TabStop = False
        Me.txtHole2_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole1_1
        '
        Me.txtHole1_1.Location = New System.Drawing.Point(377, 129)
        Me.txtHole1_1.Name = "txtHole1_1"
        Me.txtHole1_1.Size = New System.Drawing.Size(94, 19)
        Me.txtHole1_1.TabIndex = 111
        Me.txtHole1_1.TabStop = False
        Me.txtHole1_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbSave2
        '
        Me.pbSave2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbSave2.Location = New System.Drawing.Point(9, 173)
        Me.pbSave2.Name = "pbSave2"
        Me.pbSave2.Size = New System.Drawing.Size(699, 201)
        Me.pbSave2.TabIndex = 110
        Me.pbSave2.TabStop = False
        '
        'txtBs13
        '
        Me.txtBs13.Location = New System.Drawing.Point(634, 430)
        Me.txtBs13.Name = "txtBs13"
        Me.txtBs13.Size = New System.Drawing.Size(74, 19)
        Me.txtBs13.TabIndex = 109
        Me.txtBs13.TabStop = False
        Me.txtBs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs13
        '
        Me.txtPs13.Location = New System.Drawing.Point(634, 412)
        Me.txtPs13.Name = "txtPs13"
        Me.txtPs13.Size = New System.Drawing.Size(74, 19)
        Me.txtPs13.TabIndex = 108
        Me.txtPs13.TabStop = False
        Me.txtPs13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole13
        '
        Me.txtHole13.Location = New System.Drawing.Point(634, 394)
        Me.txtHole13.Name = "txtHole13"
        Me.txtHole13.Size = New System.Drawing.Size(74, 19)
        Me.txtHole13.TabIndex = 107
        Me.txtHole13.TabStop = False
        Me.txtHole13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.Location = New System.Drawing.Point(634, 376)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(74, 19)
        Me.TextBox72.TabIndex = 106
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = "501～"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs12
        '
        Me.txtBs12.Location = New System.Drawing.Point(561, 430)
        Me.txtBs12.Name = "txtBs12"
        Me.txtBs12.Size = New System.Drawing.Size(74, 19)
        Me.txtBs12.TabIndex = 105
        Me.txtBs12.TabStop = False
        Me.txtBs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs12
        '
        Me.txtPs12.Location = New System.Drawing.Point(561, 412)
        Me.txtPs12.Name = "txtPs12"
        Me.txtPs12.Size = New System.Drawing.Size(74, 19)
        Me.txtPs12.TabIndex = 104
        Me.txtPs12.TabStop = False
        Me.txtPs12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole12
        '
        Me.txtHole12.Location = New System.Drawing.Point(561, 394)
        Me.txtHole12.Name = "txtHole12"
        Me.txtHole12.Size = New System.Drawing.Size(74, 19)
        Me.txtHole12.TabIndex = 103
        Me.txtHole12.TabStop = False
        Me.txtHole12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.Location = New System.Drawing.Point(561, 376)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(74, 19)
        Me.TextBox76.TabIndex = 102
        Me.TextBox76.TabStop = False
        Me.TextBox76.Text = "451～500"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs11
        '
        Me.txtBs11.Location = New System.Drawing.Point(488, 430)
        Me.txtBs11.Name = "txtBs11"
        Me.txtBs11.Size = New System.Drawing.Size(74, 19)
        Me.txtBs11.TabIndex = 101
        Me.txtBs11.TabStop = False
        Me.txtBs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs11
        '
        Me.txtPs11.Location = New System.Drawing.Point(488, 412)
        Me.txtPs11.Name = "txtPs11"
        Me.txtPs11.Size = New System.Drawing.Size(74, 19)
        Me.txtPs11.TabIndex = 100
        Me.txtPs11.TabStop = False
        Me.txtPs11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole11
        '
        Me.txtHole11.Location = New System.Drawing.Point(488, 394)
        Me.txtHole11.Name = "txtHole11"
        Me.txtHole11.Size = New System.Drawing.Size(74, 19)
        Me.txtHole11.TabIndex = 99
        Me.txtHole11.TabStop = False
        Me.txtHole11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox80
        '
        Me.TextBox80.Location = New System.Drawing.Point(488, 376)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(74, 19)
        Me.TextBox80.TabIndex = 98
        Me.TextBox80.TabStop = False
        Me.TextBox80.Text = "401～450"
        Me.TextBox80.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs10
        '
        Me.txtBs10.Location = New System.Drawing.Point(415, 430)
        Me.txtBs10.Name = "txtBs10"
        Me.txtBs10.Size = New System.Drawing.Size(74, 19)
        Me.txtBs10.TabIndex = 97
        Me.txtBs10.TabStop = False
        Me.txtBs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs10
        '
        Me.txtPs10.Location = New System.Drawing.Point(415, 412)
        Me.txtPs10.Name = "txtPs10"
        Me.txtPs10.Size = New System.Drawing.Size(74, 19)
        Me.txtPs10.TabIndex = 96
        Me.txtPs10.TabStop = False
        Me.txtPs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole10
        '
        Me.txtHole10.Location = New System.Drawing.Point(415, 394)
        Me.txtHole10.Name = "txtHole10"
        Me.txtHole10.Size = New System.Drawing.Size(74, 19)
        Me.txtHole10.TabIndex = 95
        Me.txtHole10.TabStop = False
        Me.txtHole10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox84
        '
        Me.TextBox84.Location = New System.Drawing.Point(415, 376)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(74, 19)
        Me.TextBox84.TabIndex = 94
        Me.TextBox84.TabStop = False
        Me.TextBox84.Text = "351～400"
        Me.TextBox84.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs9
        '
        Me.txtBs9.Location = New System.Drawing.Point(342, 430)
        Me.txtBs9.Name = "txtBs9"
        Me.txtBs9.Size = New System.Drawing.Size(74, 19)
        Me.txtBs9.TabIndex = 93
        Me.txtBs9.TabStop = False
        Me.txtBs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs9
        '
        Me.txtPs9.Location = New System.Drawing.Point(342, 412)
        Me.txtPs9.Name = "txtPs9"
        Me.txtPs9.Size = New System.Drawing.Size(74, 19)
        Me.txtPs9.TabIndex = 92
        Me.txtPs9.TabStop = False
        Me.txtPs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole9
        '
        Me.txtHole9.Location = New System.Drawing.Point(342, 394)
        Me.txtHole9.Name = "txtHole9"
        Me.txtHole9.Size = New System.Drawing.Size(74, 19)
        Me.txtHole9.TabIndex = 91
        Me.txtHole9.TabStop = False
        Me.txtHole9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.Location = New System.Drawing.Point(342, 376)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(74, 19)
        Me.TextBox88.TabIndex = 90
        Me.TextBox88.TabStop = False
        Me.TextBox88.Text = "301～350"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs8
        '
        Me.txtBs8.Location = New System.Drawing.Point(269, 430)
        Me.txtBs8.Name = "txtBs8"
        Me.txtBs8.Size = New System.Drawing.Size(74, 19)
        Me.txtBs8.TabIndex = 89
        Me.txtBs8.TabStop = False
        Me.txtBs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs8
        '
        Me.txtPs8.Location = New System.Drawing.Point(269, 412)
        Me.txtPs8.Name = "txtPs8"
        Me.txtPs8.Size = New System.Drawing.Size(74, 19)
        Me.txtPs8.TabIndex = 88
        Me.txtPs8.TabStop = False
        Me.txtPs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole8
        '
        Me.txtHole8.Location = New System.Drawing.Point(269, 394)
        Me.txtHole8.Name = "txtHole8"
        Me.txtHole8.Size = New System.Drawing.Size(74, 19)
        Me.txtHole8.TabIndex = 87
        Me.txtHole8.TabStop = False
        Me.txtHole8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(269, 376)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(74, 19)
        Me.TextBox92.TabIndex = 86
        Me.TextBox92.TabStop = False
        Me.TextBox92.Text = "251～300"
        Me.TextBox92.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs7
        '
        Me.txtBs7.Location = New System.Drawing.Point(196, 430)
        Me.txtBs7.Name = "txtBs7"
        Me.txtBs7.Size = New System.Drawing.Size(74, 19)
        Me.txtBs7.TabIndex = 85
        Me.txtBs7.TabStop = False
        Me.txtBs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs7
        '
        Me.txtPs7.Location = New System.Drawing.Point(196, 412)
        Me.txtPs7.Name = "txtPs7"
        Me.txtPs7.Size = New System.Drawing.Size(74, 19)
        Me.txtPs7.TabIndex = 84
        Me.txtPs7.TabStop = False
        Me.txtPs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole7
        '
        Me.txtHole7.Location = New System.Drawing.Point(196, 394)
        Me.txtHole7.Name = "txtHole7"
        Me.txtHole7.Size = New System.Drawing.Size(74, 19)
        Me.txtHole7.TabIndex = 83
        Me.txtHole7.TabStop = False
        Me.txtHole7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(196, 376)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(74, 19)
        Me.TextBox96.TabIndex = 82
        Me.TextBox96.TabStop = False
        Me.TextBox96.Text = "201～250"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs6
        '
        Me.txtBs6.Location = New System.Drawing.Point(123, 430)
        Me.txtBs6.Name = "txtBs6"
        Me.txtBs6.Size = New System.Drawing.Size(74, 19)
        Me.txtBs6.TabIndex = 81
        Me.txtBs6.TabStop = False
        Me.txtBs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs6
        '
        Me.txtPs6.Location = New System.Drawing.Point(123, 412)
        Me.txtPs6.Name = "txtPs6"
        Me.txtPs6.Size = New System.Drawing.Size(74, 19)
        Me.txtPs6.TabIndex = 80
        Me.txtPs6.TabStop = False
        Me.txtPs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole6
        '
        Me.txtHole6.Location = New System.Drawing.Point(123, 394)
        Me.txtHole6.Name = "txtHole6"
        Me.txtHole6.Size = New System.Drawing.Size(74, 19)
        Me.txtHole6.TabIndex = 79
        Me.txtHole6.TabStop = False
        Me.txtHole6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(123, 376)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(74, 19)
        Me.TextBox100.TabIndex = 78
        Me.TextBox100.TabStop = False
        Me.TextBox100.Text = "151～200"
        Me.TextBox100.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs5
        '
        Me.txtBs5.Location = New System.Drawing.Point(50, 430)
        Me.txtBs5.Name = "txtBs5"
        Me.txtBs5.Size = New System.Drawing.Size(74, 19)
        Me.txtBs5.TabIndex = 77
        Me.txtBs5.TabStop = False
        Me.txtBs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs5
        '
        Me.txtPs5.Location = New System.Drawing.Point(50, 412)
        Me.txtPs5.Name = "txtPs5"
        Me.txtPs5.Size = New System.Drawing.Size(74, 19)
        Me.txtPs5.TabIndex = 76
        Me.txtPs5.TabStop = False
        Me.txtPs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole5
        '
        Me.txtHole5.Location = New System.Drawing.Point(50, 394)
        Me.txtHole5.Name = "txtHole5"
        Me.txtHole5.Size = New System.Drawing.Size(74, 19)
        Me.txtHole5.TabIndex = 75
        Me.txtHole5.TabStop = False
        Me.txtHole5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(50, 376)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(74, 19)
        Me.TextBox104.TabIndex = 74
        Me.TextBox104.TabStop = False
        Me.TextBox104.Text = "～150"
        Me.TextBox104.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs4
        '
        Me.txtBs4.Location = New System.Drawing.Point(612, 147)
        Me.txtBs4.Name = "txtBs4"
        Me.txtBs4.Size = New System.Drawing.Size(72, 19)
        Me.txtBs4.TabIndex = 73
        Me.txtBs4.TabStop = False
        Me.txtBs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs4
        '
        Me.txtPs4.Location = New System.Drawing.Point(263, 147)
        Me.txtPs4.Name = "txtPs4"
        Me.txtPs4.Size = New System.Drawing.Size(72, 19)
        Me.txtPs4.TabIndex = 72
        Me.txtPs4.TabStop = False
        Me.txtPs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole4
        '
        Me.txtHole4.Location = New System.Drawing.Point(263, 129)
        Me.txtHole4.Name = "txtHole4"
        Me.txtHole4.Size = New System.Drawing.Size(72, 19)
        Me.txtHole4.TabIndex = 71
        Me.txtHole4.TabStop = False
        Me.txtHole4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs3
        '
        Me.txtBs3.Location = New System.Drawing.Point(541, 147)
        Me.txtBs3.Name = "txtBs3"
        Me.txtBs3.Size = New System.Drawing.Size(72, 19)
        Me.txtBs3.TabIndex = 69
        Me.txtBs3.TabStop = False
        Me.txtBs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs3
        '
        Me.txtPs3.Location = New System.Drawing.Point(192, 147)
        Me.txtPs3.Name = "txtPs3"
        Me.txtPs3.Size = New System.Drawing.Size(72, 19)
        Me.txtPs3.TabIndex = 68
        Me.txtPs3.TabStop = False
        Me.txtPs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole3
        '
        Me.txtHole3.Location = New System.Drawing.Point(192, 129)
        Me.txtHole3.Name = "txtHole3"
        Me.txtHole3.Size = New System.Drawing.Size(72, 19)
        Me.txtHole3.TabIndex = 67
        Me.txtHole3.TabStop = False
        Me.txtHole3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs2
        '
        Me.txtBs2.Location = New System.Drawing.Point(470, 147)
        Me.txtBs2.Name = "txtBs2"
        Me.txtBs2.Size = New System.Drawing.Size(72, 19)
        Me.txtBs2.TabIndex = 65
        Me.txtBs2.TabStop = False
        Me.txtBs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs2
        '
        Me.txtPs2.Location = New System.Drawing.Point(121, 147)
        Me.txtPs2.Name = "txtPs2"
        Me.txtPs2.Size = New System.Drawing.Size(72, 19)
        Me.txtPs2.TabIndex = 64
        Me.txtPs2.TabStop = False
        Me.txtPs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole2
        '
        Me.txtHole2.Location = New System.Drawing.Point(121, 129)
        Me.txtHole2.Name = "txtHole2"
        Me.txtHole2.Size = New System.Drawing.Size(72, 19)
        Me.txtHole2.TabIndex = 63
        Me.txtHole2.TabStop = False
        Me.txtHole2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs1
        '
        Me.txtBs1.Location = New System.Drawing.Point(377, 147)
        Me.txtBs1.Name = "txtBs1"
        Me.txtBs1.Size = New System.Drawing.Size(94, 19)
        Me.txtBs1.TabIndex = 60
        Me.txtBs1.TabStop = False
        Me.txtBs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs1
        '
        Me.txtPs1.Location = New System.Drawing.Point(28, 147)
        Me.txtPs1.Name = "txtPs1"
        Me.txtPs1.Size = New System.Drawing.Size(94, 19)
        Me.txtPs1.TabIndex = 58
        Me.txtPs1.TabStop = False
        Me.txtPs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole1
        '
        Me.txtHole1.Location = New System.Drawing.Point(28, 129)
        Me.txtHole1.Name = "txtHole1"
        Me.txtHole1.Size = New System.Drawing.Size(94, 19)
        Me.txtHole1.TabIndex = 57
        Me.txtHole1.TabStop = False
        Me.txtHole1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbSave1
        '
        Me.pbSave1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbSave1.Location = New System.Drawing.Point(14, 14)
        Me.pbSave1.Name = "pbSave1"
        Me.pbSave1.Size = New System.Drawing.Size(688, 110)
        Me.pbSave1.TabIndex = 0
        Me.pbSave1.TabStop = False
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage9.Controls.Add(Me.pbShut2)
        Me.TabPage9.Controls.Add(Me.TextBox29)
        Me.TabPage9.Controls.Add(Me.TextBox28)
        Me.TabPage9.Controls.Add(Me.TextBox27)
        Me.TabPage9.Controls.Add(Me.TextBox8)
        Me.TabPage9.Controls.Add(Me.TextBox11)
        Me.TabPage9.Controls.Add(Me.TextBox13)
        Me.TabPage9.Controls.Add(Me.TextBox17)
        Me.TabPage9.Controls.Add(Me.TextBox21)
        Me.TabPage9.Controls.Add(Me.TextBox22)
        Me.TabPage9.Controls.Add(Me.TextBox23)
        Me.TabPage9.Controls.Add(Me.TextBox24)
        Me.TabPage9.Controls.Add(Me.TextBox25)
        Me.TabPage9.Controls.Add(Me.TextBox26)
        Me.TabPage9.Controls.Add(Me.txtHole24_1)
        Me.TabPage9.Controls.Add(Me.txtHole23_1)
        Me.TabPage9.Controls.Add(Me.txtHole22_1)
        Me.TabPage9.Controls.Add(Me.txtHole21_1)
        Me.TabPage9.Controls.Add(Me.txtBs33)
        Me.TabPage9.Controls.Add(Me.txtPs33)
        Me.TabPage9.Controls.Add(Me.txtHole33)
        Me.TabPage9.Controls.Add(Me.txtBs32)
        Me.TabPage9.Controls.Add(Me.txtPs32)
        Me.TabPage9.Controls.Add(Me.txtHole32)
        Me.TabPage9.Controls.Add(Me.txtBs31)
        Me.TabPage9.Controls.Add(Me.txtPs31)
        Me.TabPage9.Controls.Add(Me.txtHole31)
        Me.TabPage9.Controls.Add(Me.txtBs30)
        Me.TabPage9.Controls.Add(Me.txtPs30)
        Me.TabPage9.Controls.Add(Me.txtHole30)
        Me.TabPage9.Controls.Add(Me.txtBs29)
        Me.TabPage9.Controls.Add(Me.txtPs29)
        Me.TabPage9.Controls.Add(Me.txtHole29)
        Me.TabPage9.Controls.Add(Me.txtBs28)
        Me.TabPage9.Controls.Add(Me.txtPs28)
        Me.TabPage9.Controls.Add(Me.txtHole28)
        Me.TabPage9.Controls.Add(Me.txtBs27)
        Me.TabPage9.Controls.Add(Me.txtPs27)
        Me.TabPage9.Controls.Add(Me.txtHole27)
        Me.TabPage9.Controls.Add(Me.txtBs26)
        Me.TabPage9.Controls.Add(Me.txtPs26)
        Me.TabPage9.Controls.Add(Me.txtHole26)
        Me.TabPage9.Controls.Add(Me.txtBs25)
        Me.TabPage9.Controls.Add(Me.txtPs25)
        Me.TabPage9.Controls.Add(Me.txtHole25)
        Me.TabPage9.Controls.Add(Me.txtBs24)
        Me.TabPage9.Controls.Add(Me.txtPs24)
        Me.TabPage9.Controls.Add(Me.txtHole24)
        Me.TabPage9.Controls.Add(Me.txtBs23)
        Me.TabPage9.Controls.Add(Me.txtPs23)
        Me.TabPage9.Controls.Add(Me.txtHole23)
        Me.TabPage9.Controls.Add(Me.txtBs22)
        Me.TabPage9.Controls.Add(Me.txtPs22)
        Me.TabPage9.Controls.Add(Me.txtHole22)
        Me.TabPage9.Controls.Add(Me.txtBs21)
        Me.TabPage9.Controls.Add(Me.txtPs21)
        Me.TabPage9.Controls.Add(Me.txtHole21)
        Me.TabPage9.Controls.Add(Me.pbShut1)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Size = New System.Drawing.Size(717, 455)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "ショット"
        '
        'pbShut2
        '
        Me.pbShut2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbShut2.Location = New System.Drawing.Point(9, 173)
        Me.pbShut2.Name = "pbShut2"
        Me.pbShut2.Size = New System.Drawing.Size(699, 201)
        Me.pbShut2.TabIndex = 129
        Me.pbShut2.TabStop = False
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(5, 430)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(46, 19)
        Me.TextBox29.TabIndex = 128
        Me.TextBox29.Text = "ﾎﾞｷﾞｰｵﾝ"
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(5, 412)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(46, 19)
        Me.TextBox28.TabIndex = 127
        Me.TextBox28.Text = "パーオン"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(5, 394)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(46, 19)
        Me.TextBox27.TabIndex = 126
        Me.TextBox27.Text = "回数"
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(5, 376)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(46, 19)
        Me.TextBox8.TabIndex = 125
        Me.TextBox8.Text = "ヤード"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(634, 376)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(74, 19)
        Me.TextBox11.TabIndex = 124
        Me.TextBox11.TabStop = False
        Me.TextBox11.Text = "501～"
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(561, 376)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(74, 19)
        Me.TextBox13.TabIndex = 123
        Me.TextBox13.TabStop = False
        Me.TextBox13.Text = "451～500"
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(488, 376)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(74, 19)
        Me.TextBox17.TabIndex = 122
        Me.TextBox17.TabStop = False
        Me.TextBox17.Text = "401～450"
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(415, 376)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(74, 19)
        Me.TextBox21.TabIndex = 121
        Me.TextBox21.TabStop = False
        Me.TextBox21.Text = "351～400"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(342, 376)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(74, 19)
        Me.TextBox22.TabIndex = 120
        Me.TextBox22.TabStop = False
        Me.TextBox22.Text = "301～350"
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(269, 376)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(74, 19)
        Me.TextBox23.TabIndex = 119
        Me.TextBox23.TabStop = False
        Me.TextBox23.Text = "251～300"
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(196, 376)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(74, 19)
        Me.TextBox24.TabIndex = 118
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "201～250"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(123, 376)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(74, 19)
        Me.TextBox25.TabIndex = 117
        Me.TextBox25.TabStop = False
        Me.TextBox25.Text = "151～200"
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(50, 376)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(74, 19)
        Me.TextBox26.TabIndex = 116
        Me.TextBox26.TabStop = False
        Me.TextBox26.Text = "～150"
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole24_1
        '
        Me.txtHole24_1.Location = New System.Drawing.Point(611, 129)
        Me.txtHole24_1.Name = "txtHole24_1"
        Me.txtHole24_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole24_1.TabIndex = 59
        Me.txtHole24_1.TabStop = False
        Me.txtHole24_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole23_1
        '
        Me.txtHole23_1.Location = New System.Drawing.Point(541, 129)
        Me.txtHole23_1.Name = "txtHole23_1"
        Me.txtHole23_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole23_1.TabIndex = 58
        Me.txtHole23_1.TabStop = False
        Me.txtHole23_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole22_1
        '
        Me.txtHole22_1.Location = New System.Drawing.Point(470, 129)
        Me.txtHole22_1.Name = "txtHole22_1"
        Me.txtHole22_1.Size = New System.Drawing.Size(72, 19)
        Me.txtHole22_1.TabIndex = 57
        Me.txtHole22_1.TabStop = False
        Me.txtHole22_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole21_1
        '
        Me.txtHole21_1.Location = New System.Drawing.Point(377, 129)
        Me.txtHole21_1.Name = "txtHole21_1"
        Me.txtHole21_1.Size = New System.Drawing.Size(94, 19)
        Me.txtHole21_1.TabIndex = 56
        Me.txtHole21_1.TabStop = False
        Me.txtHole21_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs33
        '
        Me.txtBs33.Location = New System.Drawing.Point(634, 430)
        Me.txtBs33.Name = "txtBs33"
        Me.txtBs33.Size = New System.Drawing.Size(74, 19)
        Me.txtBs33.TabIndex = 55
        Me.txtBs33.TabStop = False
        Me.txtBs33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs33
        '
        Me.txtPs33.Location = New System.Drawing.Point(634, 412)
        Me.txtPs33.Name = "txtPs33"
        Me.txtPs33.Size = New System.Drawing.Size(74, 19)
        Me.txtPs33.TabIndex = 54
        Me.txtPs33.TabStop = False
        Me.txtPs33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole33
        '
        Me.txtHole33.Location = New System.Drawing.Point(634, 394)
        Me.txtHole33.Name = "txtHole33"
        Me.txtHole33.Size = New System.Drawing.Size(74, 19)
        Me.txtHole33.TabIndex = 53
        Me.txtHole33.TabStop = False
        Me.txtHole33.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs32
        '
        Me.txtBs32.Location = New System.Drawing.Point(561, 430)
        Me.txtBs32.Name = "txtBs32"
        Me.txtBs32.Size = New System.Drawing.Size(74, 19)
        Me.txtBs32.TabIndex = 51
        Me.txtBs32.TabStop = False
        Me.txtBs32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs32
        '
        Me.txtPs32.Location = New System.Drawing.Point(561, 412)
        Me.txtPs32.Name = "txtPs32"
        Me.txtPs32.Size = New System.Drawing.Size(74, 19)
        Me.txtPs32.TabIndex = 50
        Me.txtPs32.TabStop = False
        Me.txtPs32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole32
        '
        Me.txtHole32.Location = New System.Drawing.Point(561, 394)
        Me.txtHole32.Name = "txtHole32"
        Me.txtHole32.Size = New System.Drawing.Size(74, 19)
        Me.txtHole32.TabIndex = 49
        Me.txtHole32.TabStop = False
        Me.txtHole32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs31
        '
        Me.txtBs31.Location = New System.Drawing.Point(488, 430)
        Me.txtBs31.Name = "txtBs31"
        Me.txtBs31.Size = New System.Drawing.Size(74, 19)
        Me.txtBs31.TabIndex = 47
        Me.txtBs31.TabStop = False
        Me.txtBs31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs31
        '
        Me.txtPs31.Location = New System.Drawing.Point(488, 412)
        Me.txtPs31.Name = "txtPs31"
        Me.txtPs31.Size = New System.Drawing.Size(74, 19)
        Me.txtPs31.TabIndex = 46
        Me.txtPs31.TabStop = False
        Me.txtPs31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole31
        '
        Me.txtHole31.Location = New System.Drawing.Point(488, 394)
        Me.txtHole31.Name = "txtHole31"
        Me.txtHole31.Size = New System.Drawing.Size(74, 19)
        Me.txtHole31.TabIndex = 45
        Me.txtHole31.TabStop = False
        Me.txtHole31.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs30
        '
        Me.txtBs30.Location = New System.Drawing.Point(415, 430)
        Me.txtBs30.Name = "txtBs30"
        Me.txtBs30.Size = New System.Drawing.Size(74, 19)
        Me.txtBs30.TabIndex = 43
        Me.txtBs30.TabStop = False
        Me.txtBs30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs30
        '
        Me.txtPs30.Location = New System.Drawing.Point(415, 412)
        Me.txtPs30.Name = "txtPs30"
        Me.txtPs30.Size = New System.Drawing.Size(74, 19)
        Me.txtPs30.TabIndex = 42
        Me.txtPs30.TabStop = False
        Me.txtPs30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole30
        '
        Me.txtHole30.Location = New System.Drawing.Point(415, 394)
        Me.txtHole30.Name = "txtHole30"
        Me.txtHole30.Size = New System.Drawing.Size(74, 19)
        Me.txtHole30.TabIndex = 41
        Me.txtHole30.TabStop = False
        Me.txtHole30.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs29
        '
        Me.txtBs29.Location = New System.Drawing.Point(342, 430)
        Me.txtBs29.Name = "txtBs29"
        Me.txtBs29.Size = New System.Drawing.Size(74, 19)
        Me.txtBs29.TabIndex = 39
        Me.txtBs29.TabStop = False
        Me.txtBs29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs29
        '
        Me.txtPs29.Location = New System.Drawing.Point(342, 412)
        Me.txtPs29.Name = "txtPs29"
        Me.txtPs29.Size = New System.Drawing.Size(74, 19)
        Me.txtPs29.TabIndex = 38
        Me.txtPs29.TabStop = False
        Me.txtPs29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole29
        '
        Me.txtHole29.Location = New System.Drawing.Point(342, 394)
        Me.txtHole29.Name = "txtHole29"
        Me.txtHole29.Size = New System.Drawing.Size(74, 19)
        Me.txtHole29.TabIndex = 37
        Me.txtHole29.TabStop = False
        Me.txtHole29.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs28
        '
        Me.txtBs28.Location = New System.Drawing.Point(269, 430)
        Me.txtBs28.Name = "txtBs28"
        Me.txtBs28.Size = New System.Drawing.Size(74, 19)
        Me.txtBs28.TabIndex = 35
        Me.txtBs28.TabStop = False
        Me.txtBs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs28
        '
        Me.txtPs28.Location = New System.Drawing.Point(269, 412)
        Me.txtPs28.Name = "txtPs28"
        Me.txtPs28.Size = New System.Drawing.Size(74, 19)
        Me.txtPs28.TabIndex = 34
        Me.txtPs28.TabStop = False
        Me.txtPs28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole28
        '
        Me.txtHole28.Location = New System.Drawing.Point(269, 394)
        Me.txtHole28.Name = "txtHole28"
        Me.txtHole28.Size = New System.Drawing.Size(74, 19)
        Me.txtHole28.TabIndex = 33
        Me.txtHole28.TabStop = False
        Me.txtHole28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs27
        '
        Me.txtBs27.Location = New System.Drawing.Point(196, 430)
        Me.txtBs27.Name = "txtBs27"
        Me.txtBs27.Size = New System.Drawing.Size(74, 19)
        Me.txtBs27.TabIndex = 31
        Me.txtBs27.TabStop = False
        Me.txtBs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs27
        '
        Me.txtPs27.Location = New System.Drawing.Point(196, 412)
        Me.txtPs27.Name = "txtPs27"
        Me.txtPs27.Size = New System.Drawing.Size(74, 19)
        Me.txtPs27.TabIndex = 30
        Me.txtPs27.TabStop = False
        Me.txtPs27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole27
        '
        Me.txtHole27.Location = New System.Drawing.Point(196, 394)
        Me.txtHole27.Name = "txtHole27"
        Me.txtHole27.Size = New System.Drawing.Size(74, 19)
        Me.txtHole27.TabIndex = 29
        Me.txtHole27.TabStop = False
        Me.txtHole27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs26
        '
        Me.txtBs26.Location = New System.Drawing.Point(123, 430)
        Me.txtBs26.Name = "txtBs26"
        Me.txtBs26.Size = New System.Drawing.Size(74, 19)
        Me.txtBs26.TabIndex = 27
        Me.txtBs26.TabStop = False
        Me.txtBs26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs26
        '
        Me.txtPs26.Location = New System.Drawing.Point(123, 412)
        Me.txtPs26.Name = "txtPs26"
        Me.txtPs26.Size = New System.Drawing.Size(74, 19)
        Me.txtPs26.TabIndex = 26
        Me.txtPs26.TabStop = False
        Me.txtPs26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole26
        '
        Me.txtHole26.Location = New System.Drawing.Point(123, 394)
        Me.txtHole26.Name = "txtHole26"
        Me.txtHole26.Size = New System.Drawing.Size(74, 19)
        Me.txtHole26.TabIndex = 25
        Me.txtHole26.TabStop = False
        Me.txtHole26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs25
        '
        Me.txtBs25.Location = New System.Drawing.Point(50, 430)
        Me.txtBs25.Name = "txtBs25"
        Me.txtBs25.Size = New System.Drawing.Size(74, 19)
        Me.txtBs25.TabIndex = 23
        Me.txtBs25.TabStop = False
        Me.txtBs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs25
        '
        Me.txtPs25.Location = New System.Drawing.Point(50, 412)
        Me.txtPs25.Name = "txtPs25"
        Me.txtPs25.Size = New System.Drawing.Size(74, 19)
        Me.txtPs25.TabIndex = 22
        Me.txtPs25.TabStop = False
        Me.txtPs25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole25
        '
        Me.txtHole25.Location = New System.Drawing.Point(50, 394)
        Me.txtHole25.Name = "txtHole25"
        Me.txtHole25.Size = New System.Drawing.Size(74, 19)
        Me.txtHole25.TabIndex = 21
        Me.txtHole25.TabStop = False
        Me.txtHole25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs24
        '
        Me.txtBs24.Location = New System.Drawing.Point(611, 147)
        Me.txtBs24.Name = "txtBs24"
        Me.txtBs24.Size = New System.Drawing.Size(72, 19)
        Me.txtBs24.TabIndex = 19
        Me.txtBs24.TabStop = False
        Me.txtBs24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs24
        '
        Me.txtPs24.Location = New System.Drawing.Point(263, 147)
        Me.txtPs24.Name = "txtPs24"
        Me.txtPs24.Size = New System.Drawing.Size(72, 19)
        Me.txtPs24.TabIndex = 18
        Me.txtPs24.TabStop = False
        Me.txtPs24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole24
        '
        Me.txtHole24.Location = New System.Drawing.Point(263, 129)
        Me.txtHole24.Name = "txtHole24"
        Me.txtHole24.Size = New System.Drawing.Size(72, 19)
        Me.txtHole24.TabIndex = 17
        Me.txtHole24.TabStop = False
        Me.txtHole24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs23
        '
        Me.txtBs23.Location = New System.Drawing.Point(541, 147)
        Me.txtBs23.Name = "txtBs23"
        Me.txtBs23.Size = New System.Drawing.Size(72, 19)
        Me.txtBs23.TabIndex = 15
        Me.txtBs23.TabStop = False
        Me.txtBs23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs23
        '
        Me.txtPs23.Location = New System.Drawing.Point(192, 147)
        Me.txtPs23.Name = "txtPs23"
        Me.txtPs23.Size = New System.Drawing.Size(72, 19)
        Me.txtPs23.TabIndex = 14
        Me.txtPs23.TabStop = False
        Me.txtPs23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole23
        '
        Me.txtHole23.Location = New System.Drawing.Point(192, 129)
        Me.txtHole23.Name = "txtHole23"
        Me.txtHole23.Size = New System.Drawing.Size(72, 19)
        Me.txtHole23.TabIndex = 13
        Me.txtHole23.TabStop = False
        Me.txtHole23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs22
        '
        Me.txtBs22.Location = New System.Drawing.Point(470, 147)
        Me.txtBs22.Name = "txtBs22"
        Me.txtBs22.Size = New System.Drawing.Size(72, 19)
        Me.txtBs22.TabIndex = 11
        Me.txtBs22.TabStop = False
        Me.txtBs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs22
        '
        Me.txtPs22.Location = New System.Drawing.Point(121, 147)
        Me.txtPs22.Name = "txtPs22"
        Me.txtPs22.Size = New System.Drawing.Size(72, 19)
        Me.txtPs22.TabIndex = 10
        Me.txtPs22.TabStop = False
        Me.txtPs22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole22
        '
        Me.txtHole22.Location = New System.Drawing.Point(121, 129)
        Me.txtHole22.Name = "txtHole22"
        Me.txtHole22.Size = New System.Drawing.Size(72, 19)
        Me.txtHole22.TabIndex = 9
        Me.txtHole22.TabStop = False
        Me.txtHole22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs21
        '
        Me.txtBs21.Location = New System.Drawing.Point(377, 147)
        Me.txtBs21.Name = "txtBs21"
        Me.txtBs21.Size = New System.Drawing.Size(94, 19)
        Me.txtBs21.TabIndex = 6
        Me.txtBs21.TabStop = False
        Me.txtBs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs21
        '
        Me.txtPs21.Location = New System.Drawing.Point(28, 147)
        Me.txtPs21.Name = "txtPs21"
        Me.txtPs21.Size = New System.Drawing.Size(94, 19)
        Me.txtPs21.TabIndex = 3
        Me.txtPs21.TabStop = False
        Me.txtPs21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHole21
        '
        Me.txtHole21.Location = New System.Drawing.Point(28, 129)
        Me.txtHole21.Name = "txtHole21"
        Me.txtHole21.Size = New System.Drawing.Size(94, 19)
        Me.txtHole21.TabIndex = 2
        Me.txtHole21.TabStop = False
        Me.txtHole21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbShut1
        '
        Me.pbShut1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbShut1.Location = New System.Drawing.Point(14, 14)
        Me.pbShut1.Name = "pbShut1"
        Me.pbShut1.Size = New System.Drawing.Size(688, 110)
        Me.pbShut1.TabIndex = 0
        Me.pbShut1.TabStop = False
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage6.Controls.Add(Me.Label4)
        Me.TabPage6.Controls.Add(Me.Label3)
        Me.TabPage6.Controls.Add(Me.TextBox10)
        Me.TabPage6.Controls.Add(Me.TextBox12)
        Me.TabPage6.Controls.Add(Me.txtPpp5)
        Me.TabPage6.Controls.Add(Me.txtPpp4)
        Me.TabPage6.Controls.Add(Me.txtPpp3)
        Me.TabPage6.Controls.Add(Me.txtPpp2)
        Me.TabPage6.Controls.Add(Me.txtPpp1)
        Me.TabPage6.Controls.Add(Me.txtPus5)
        Me.TabPage6.Controls.Add(Me.txtPus4)
        Me.TabPage6.Controls.Add(Me.txtPus3)
        Me.TabPage6.Controls.Add(Me.txtPus2)
        Me.TabPage6.Controls.Add(Me.txtPus1)
        Me.TabPage6.Controls.Add(Me.txtPp5)
        Me.TabPage6.Controls.Add(Me.txtPp4)
        Me.TabPage6.Controls.Add(Me.txtPp3)
        Me.TabPage6.Controls.Add(Me.txtPp2)
        Me.TabPage6.Controls.Add(Me.txtPp1)
        Me.TabPage6.Controls.Add(Me.Label2)
        Me.TabPage6.Controls.Add(Me.Label1)
        Me.TabPage6.Controls.Add(Me.txtHolePut)
        Me.TabPage6.Controls.Add(Me.puthi1)
        Me.TabPage6.Controls.Add(Me.shuthi1)
        Me.TabPage6.Controls.Add(Me.pbPut3)
        Me.TabPage6.Controls.Add(Me.TextBox9)
        Me.TabPage6.Controls.Add(Me.hpp10)
        Me.TabPage6.Controls.Add(Me.hpp9)
        Me.TabPage6.Controls.Add(Me.hpp8)
        Me.TabPage6.Controls.Add(Me.hpp7)
        Me.TabPage6.Controls.Add(Me.hpp6)
        Me.TabPage6.Controls.Add(Me.hpp5)
        Me.TabPage6.Controls.Add(Me.hpp4)
        Me.TabPage6.Controls.Add(Me.hpp3)
        Me.TabPage6.Controls.Add(Me.hpp1)
        Me.TabPage6.Controls.Add(Me.hpp2)
        Me.TabPage6.Controls.Add(Me.btnRight1)
        Me.TabPage6.Controls.Add(Me.btnLeft1)
        Me.TabPage6.Controls.Add(Me.pbPut2)
        Me.TabPage6.Controls.Add(Me.ps10)
        Me.TabPage6.Controls.Add(Me.ps9)
        Me.TabPage6.Controls.Add(Me.ps8)
        Me.TabPage6.Controls.Add(Me.TextBox14)
        Me.TabPage6.Controls.Add(Me.TextBox15)
        Me.TabPage6.Controls.Add(Me.hp10)
        Me.TabPage6.Controls.Add(Me.hp9)
        Me.TabPage6.Controls.Add(Me.hp8)
        Me.TabPage6.Controls.Add(Me.hp7)
        Me.TabPage6.Controls.Add(Me.hp6)
        Me.TabPage6.Controls.Add(Me.hp5)
        Me.TabPage6.Controls.Add(Me.hp4)
        Me.TabPage6.Controls.Add(Me.hp3)
        Me.TabPage6.Controls.Add(Me.hp1)
        Me.TabPage6.Controls.Add(Me.hp2)
        Me.TabPage6.Controls.Add(Me.ps7)
        Me.TabPage6.Controls.Add(Me.ps6)
        Me.TabPage6.Controls.Add(Me.ps5)
        Me.TabPage6.Controls.Add(Me.ps4)
        Me.TabPage6.Controls.Add(Me.ps3)
        Me.TabPage6.Controls.Add(Me.ps1)
        Me.TabPage6.Controls.Add(Me.ps2)
        Me.TabPage6.Controls.Add(Me.pbPut1)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(717, 455)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "パット"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(42, 285)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 12)
        Me.Label4.TabIndex = 83
        Me.Label4.Text = "平均パット数"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(59, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(76, 12)
        Me.Label3.TabIndex = 82
        Me.Label3.Text = "パット数の推移"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(444, 330)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(43, 19)
        Me.TextBox10.TabIndex = 75
        Me.TextBox10.TabStop = False
        Me.TextBox10.Text = "率"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(402, 330)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(43, 19)
        Me.TextBox12.TabIndex = 74
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "回数"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPpp5
        '
        Me.txtPpp5.Location = New System.Drawing.Point(444, 420)
        Me.txtPpp5.Name = "txtPpp5"
        Me.txtPpp5.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp5.TabIndex = 17
        Me.txtPpp5.TabStop = False
        Me.txtPpp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp4
        '
        Me.txtPpp4.Location = New System.Drawing.Point(444, 402)
        Me.txtPpp4.Name = "txtPpp4"
        Me.txtPpp4.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp4.TabIndex = 16
        Me.txtPpp4.TabStop = False
        Me.txtPpp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp3
        '
        Me.txtPpp3.Location = New System.Drawing.Point(444, 384)
        Me.txtPpp3.Name = "txtPpp3"
        Me.txtPpp3.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp3.TabIndex = 15
        Me.txtPpp3.TabStop = False
        Me.txtPpp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp2
        '
        Me.txtPpp2.Location = New System.Drawing.Point(444, 366)
        Me.txtPpp2.Name = "txtPpp2"
        Me.txtPpp2.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp2.TabIndex = 14
        Me.txtPpp2.TabStop = False
        Me.txtPpp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPpp1
        '
        Me.txtPpp1.Location = New System.Drawing.Point(444, 348)
        Me.txtPpp1.Name = "txtPpp1"
        Me.txtPpp1.Size = New System.Drawing.Size(43, 19)
        Me.txtPpp1.TabIndex = 13
        Me.txtPpp1.TabStop = False
        Me.txtPpp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus5
        '
        Me.txtPus5.Location = New System.Drawing.Point(402, 420)
        Me.txtPus5.Name = "txtPus5"
        Me.txtPus5.Size = New System.Drawing.Size(43, 19)
        Me.txtPus5.TabIndex = 11
        Me.txtPus5.TabStop = False
        Me.txtPus5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus4
        '
        Me.txtPus4.Location = New System.Drawing.Point(402, 402)
        Me.txtPus4.Name = "txtPus4"
        Me.txtPus4.Size = New System.Drawing.Size(43, 19)
        Me.txtPus4.TabIndex = 10
        Me.txtPus4.TabStop = False
        Me.txtPus4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus3
        '
        Me.txtPus3.Location = New System.Drawing.Point(402, 384)
        Me.txtPus3.Name = "txtPus3"
        Me.txtPus3.Size = New System.Drawing.Size(43, 19)
        Me.txtPus3.TabIndex = 9
        Me.txtPus3.TabStop = False
        Me.txtPus3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus2
        '
        Me.txtPus2.Location = New System.Drawing.Point(402, 366)
        Me.txtPus2.Name = "txtPus2"
        Me.txtPus2.Size = New System.Drawing.Size(43, 19)
        Me.txtPus2.TabIndex = 8
        Me.txtPus2.TabStop = False
        Me.txtPus2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPus1
        '
        Me.txtPus1.Location = New System.Drawing.Point(402, 348)
        Me.txtPus1.Name = "txtPus1"
        Me.txtPus1.Size = New System.Drawing.Size(43, 19)
        Me.txtPus1.TabIndex = 7
        Me.txtPus1.TabStop = False
        Me.txtPus1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtPp5
        '
        Me.txtPp5.Location = New System.Drawing.Point(347, 420)
        Me.txtPp5.Name = "txtPp5"
        Me.txtPp5.Size = New System.Drawing.Size(56, 19)
        Me.txtPp5.TabIndex = 5
        Me.txtPp5.TabStop = False
        Me.txtPp5.Text = "4パット～"
        '
        'txtPp4
        '
        Me.txtPp4.Location = New System.Drawing.Point(347, 402)
        Me.txtPp4.Name = "txtPp4"
        Me.txtPp4.Size = New System.Drawing.Size(56, 19)
        Me.txtPp4.TabIndex = 4
        Me.txtPp4.TabStop = False
        Me.txtPp4.Text = "3パット"
        '
        'txtPp3
        '
        Me.txtPp3.Location = New System.Drawing.Point(347, 384)
        Me.txtPp3.Name = "txtPp3"
        Me.txtPp3.Size = New System.Drawing.Size(56, 19)
        Me.txtPp3.TabIndex = 3
        Me.txtPp3.TabStop = False
        Me.txtPp3.Text = "2パット"
        '
        'txtPp2
        '
        Me.txtPp2.Location = New System.Drawing.Point(347, 366)
        Me.txtPp2.Name = "txtPp2"
        Me.txtPp2.Size = New System.Drawing.Size(56, 19)
        Me.txtPp2.TabIndex = 2
        Me.txtPp2.TabStop = False
        Me.txtPp2.Text = "1パット"
        '
        'txtPp1
        '
        Me.txtPp1.Location = New System.Drawing.Point(347, 348)
        Me.txtPp1.Name = "txtPp1"
        Me.txtPp1.Size = New System.Drawing.Size(56, 19)
        Me.txtPp1.TabIndex = 1
        Me.txtPp1.TabStop = False
        Me.txtPp1.Text = "Chipin"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(168, 285)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 12)
        Me.Label2.TabIndex = 81
        Me.Label2.Text = "パット数比率"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(507, 285)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 12)
        Me.Label1.TabIndex = 80
        Me.Label1.Text = "ショットとパットの比率"
        '
        'txtHolePut
        '
        Me.txtHolePut.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtHolePut.Location = New System.Drawing.Point(42, 304)
        Me.txtHolePut.Name = "txtHolePut"
        Me.txtHolePut.Size = New System.Drawing.Size(78, 31)
        Me.txtHolePut.TabIndex = 79
        Me.txtHolePut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'puthi1
        '
        Me.puthi1.Location = New System.Drawing.Point(521, 325)
        Me.puthi1.Name = "puthi1"
        Me.puthi1.Size = New System.Drawing.Size(41, 19)
        Me.puthi1.TabIndex = 78
        Me.puthi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'shuthi1
        '
        Me.shuthi1.Location = New System.Drawing.Point(627, 325)
        Me.shuthi1.Name = "shuthi1"
        Me.shuthi1.Size = New System.Drawing.Size(41, 19)
        Me.shuthi1.TabIndex = 77
        Me.shuthi1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbPut3
        '
        Me.pbPut3.Location = New System.Drawing.Point(524, 300)
        Me.pbPut3.Name = "pbPut3"
        Me.pbPut3.Size = New System.Drawing.Size(144, 144)
        Me.pbPut3.TabIndex = 76
        Me.pbPut3.TabStop = False
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(55, 253)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(67, 19)
        Me.TextBox9.TabIndex = 73
        Me.TextBox9.TabStop = False
        Me.TextBox9.Text = "パット/HL"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp10
        '
        Me.hpp10.Location = New System.Drawing.Point(607, 253)
        Me.hpp10.Name = "hpp10"
        Me.hpp10.Size = New System.Drawing.Size(55, 19)
        Me.hpp10.TabIndex = 72
        Me.hpp10.TabStop = False
        Me.hpp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp9
        '
        Me.hpp9.Location = New System.Drawing.Point(553, 253)
        Me.hpp9.Name = "hpp9"
        Me.hpp9.Size = New System.Drawing.Size(55, 19)
        Me.hpp9.TabIndex = 71
        Me.hpp9.TabStop = False
        Me.hpp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp8
        '
        Me.hpp8.Location = New System.Drawing.Point(499, 253)
        Me.hpp8.Name = "hpp8"
        Me.hpp8.Size = New System.Drawing.Size(55, 19)
        Me.hpp8.TabIndex = 70
        Me.hpp8.TabStop = False
        Me.hpp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp7
        '
        Me.hpp7.Location = New System.Drawing.Point(445, 253)
        Me.hpp7.Name = "hpp7"
        Me.hpp7.Size = New System.Drawing.Size(55, 19)
        Me.hpp7.TabIndex = 69
        Me.hpp7.TabStop = False
        Me.hpp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp6
        '
        Me.hpp6.Location = New System.Drawing.Point(391, 253)
        Me.hpp6.Name = "hpp6"
        Me.hpp6.Size = New System.Drawing.Size(55, 19)
        Me.hpp6.TabIndex = 68
        Me.hpp6.TabStop = False
        Me.hpp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp5
        '
        Me.hpp5.Location = New System.Drawing.Point(337, 253)
        Me.hpp5.Name = "hpp5"
        Me.hpp5.Size = New System.Drawing.Size(55, 19)
        Me.hpp5.TabIndex = 67
        Me.hpp5.TabStop = False
        Me.hpp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp4
        '
        Me.hpp4.Location = New System.Drawing.Point(283, 253)
        Me.hpp4.Name = "hpp4"
        Me.hpp4.Size = New System.Drawing.Size(55, 19)
        Me.hpp4.TabIndex = 66
        Me.hpp4.TabStop = False
        Me.hpp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp3
        '
        Me.hpp3.Location = New System.Drawing.Point(229, 253)
        Me.hpp3.Name = "hpp3"
        Me.hpp3.Size = New System.Drawing.Size(55, 19)
        Me.hpp3.TabIndex = 65
        Me.hpp3.TabStop = False
        Me.hpp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp1
        '
        Me.hpp1.Location = New System.Drawing.Point(121, 253)
        Me.hpp1.Name = "hpp1"
        Me.hpp1.Size = New System.Drawing.Size(55, 19)
        Me.hpp1.TabIndex = 64
        Me.hpp1.TabStop = False
        Me.hpp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hpp2
        '
        Me.hpp2.Location = New System.Drawing.Point(175, 253)
        Me.hpp2.Name = "hpp2"
        Me.hpp2.Size = New System.Drawing.Size(55, 19)
        Me.hpp2.TabIndex = 63
        Me.hpp2.TabStop = False
        Me.hpp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnRight1
        '
        Me.btnRight1.Location = New System.Drawing.Point(631, 13)
        Me.btnRight1.Name = "btnRight1"
        Me.btnRight1.Size = New System.Drawing.Size(29, 21)
        Me.btnRight1.TabIndex = 62
        Me.btnRight1.Text = "→"
        Me.btnRight1.UseVisualStyleBackColor = True
        '
        'btnLeft1
        '
        Me.btnLeft1.Location = New System.Drawing.Point(602, 13)
        Me.btnLeft1.Name = "btnLeft1"
        Me.btnLeft1.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft1.TabIndex = 61
        Me.btnLeft1.Text = "←"
        Me.btnLeft1.UseVisualStyleBackColor = True
        '
        'pbPut2
        '
        Me.pbPut2.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.pbPut2.Location = New System.Drawing.Point(169, 301)
        Me.pbPut2.Name = "pbPut2"
        Me.pbPut2.Size = New System.Drawing.Size(176, 151)
        Me.pbPut2.TabIndex = 60
        Me.pbPut2.TabStop = False
        '
        'ps10
        '
        Me.ps10.Location = New System.Drawing.Point(607, 217)
        Me.ps10.Name = "ps10"
        Me.ps10.Size = New System.Drawing.Size(55, 19)
        Me.ps10.TabIndex = 59
        Me.ps10.TabStop = False
        Me.ps10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps9
        '
        Me.ps9.Location = New System.Drawing.Point(553, 217)
        Me.ps9.Name = "ps9"
        Me.ps9.Size = New System.Drawing.Size(55, 19)
        Me.ps9.TabIndex = 58
        Me.ps9.TabStop = False
        Me.ps9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps8
        '
        Me.ps8.Location = New System.Drawing.Point(499, 217)
        Me.ps8.Name = "ps8"
        Me.ps8.Size = New System.Drawing.Size(55, 19)
        Me.ps8.TabIndex = 57
        Me.ps8.TabStop = False
        Me.ps8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(55, 235)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(67, 19)
        Me.TextBox14.TabIndex = 56
        Me.TextBox14.TabStop = False
        Me.TextBox14.Text = "平均パット"
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(55, 217)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(67, 19)
        Me.TextBox15.TabIndex = 55
        Me.TextBox15.TabStop = False
        Me.TextBox15.Text = "パット"
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp10
        '
        Me.hp10.Location = New System.Drawing.Point(607, 235)
        Me.hp10.Name = "hp10"
        Me.hp10.Size = New System.Drawing.Size(55, 19)
        Me.hp10.TabIndex = 54
        Me.hp10.TabStop = False
        Me.hp10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp9
        '
        Me.hp9.Location = New System.Drawing.Point(553, 235)
        Me.hp9.Name = "hp9"
        Me.hp9.Size = New System.Drawing.Size(55, 19)
        Me.hp9.TabIndex = 53
        Me.hp9.TabStop = False
        Me.hp9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp8
        '
        Me.hp8.Location = New System.Drawing.Point(499, 235)
        Me.hp8.Name = "hp8"
        Me.hp8.Size = New System.Drawing.Size(55, 19)
        Me.hp8.TabIndex = 52
        Me.hp8.TabStop = False
        Me.hp8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp7
        '
        Me.hp7.Location = New System.Drawing.Point(445, 235)
        Me.hp7.Name = "hp7"
        Me.hp7.Size = New System.Drawing.Size(55, 19)
        Me.hp7.TabIndex = 51
        Me.hp7.TabStop = False
        Me.hp7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp6
        '
        Me.hp6.Location = New System.Drawing.Point(391, 235)
        Me.hp6.Name = "hp6"
        Me.hp6.Size = New System.Drawing.Size(55, 19)
        Me.hp6.TabIndex = 50
        Me.hp6.TabStop = False
        Me.hp6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp5
        '
        Me.hp5.Location = New System.Drawing.Point(337, 235)
        Me.hp5.Name = "hp5"
        Me.hp5.Size = New System.Drawing.Size(55, 19)
        Me.hp5.TabIndex = 49
        Me.hp5.TabStop = False
        Me.hp5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp4
        '
        Me.hp4.Location = New System.Drawing.Point(283, 235)
        Me.hp4.Name = "hp4"
        Me.hp4.Size = New System.Drawing.Size(55, 19)
        Me.hp4.TabIndex = 48
        Me.hp4.TabStop = False
        Me.hp4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp3
        '
        Me.hp3.Location = New System.Drawing.Point(229, 235)
        Me.hp3.Name = "hp3"
        Me.hp3.Size = New System.Drawing.Size(55, 19)
        Me.hp3.TabIndex = 47
        Me.hp3.TabStop = False
        Me.hp3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp1
        '
        Me.hp1.Location = New System.Drawing.Point(121, 235)
        Me.hp1.Name = "hp1"
        Me.hp1.Size = New System.Drawing.Size(55, 19)
        Me.hp1.TabIndex = 46
        Me.hp1.TabStop = False
        Me.hp1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hp2
        '
        Me.hp2.Location = New System.Drawing.Point(175, 235)
        Me.hp2.Name = "hp2"
        Me.hp2.Size = New System.Drawing.Size(55, 19)
        Me.hp2.TabIndex = 45
        Me.hp2.TabStop = False
        Me.hp2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps7
        '
        Me.ps7.Location = New System.Drawing.Point(445, 217)
        Me.ps7.Name = "ps7"
        Me.ps7.Size = New System.Drawing.Size(55, 19)
        Me.ps7.TabIndex = 44
        Me.ps7.TabStop = False
        Me.ps7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps6
        '
        Me.ps6.Location = New System.Drawing.Point(391, 217)
        Me.ps6.Name = "ps6"
        Me.ps6.Size = New System.Drawing.Size(55, 19)
        Me.ps6.TabIndex = 43
        Me.ps6.TabStop = False
        Me.ps6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps5
        '
        Me.ps5.Location = New System.Drawing.Point(337, 217)
        Me.ps5.Name = "ps5"
        Me.ps5.Size = New System.Drawing.Size(55, 19)
        Me.ps5.TabIndex = 42
        Me.ps5.TabStop = False
        Me.ps5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps4
        '
        Me.ps4.Location = New System.Drawing.Point(283, 217)
        Me.ps4.Name = "ps4"
        Me.ps4.Size = New System.Drawing.Size(55, 19)
        Me.ps4.TabIndex = 41
        Me.ps4.TabStop = False
        Me.ps4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps3
        '
        Me.ps3.Location = New System.Drawing.Point(229, 217)
        Me.ps3.Name = "ps3"
        Me.ps3.Size = New System.Drawing.Size(55, 19)
        Me.ps3.TabIndex = 40
        Me.ps3.TabStop = False
        Me.ps3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps1
        '
        Me.ps1.Location = New System.Drawing.Point(121, 217)
        Me.ps1.Name = "ps1"
        Me.ps1.Size = New System.Drawing.Size(55, 19)
        Me.ps1.TabIndex = 39
        Me.ps1.TabStop = False
        Me.ps1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps2
        '
        Me.ps2.Location = New System.Drawing.Point(175, 217)
        Me.ps2.Name = "ps2"
        Me.ps2.Size = New System.Drawing.Size(55, 19)
        Me.ps2.TabIndex = 38
        Me.ps2.TabStop = False
        Me.ps2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbPut1
        '
        Me.pbPut1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbPut1.Location = New System.Drawing.Point(56, 38)
        Me.pbPut1.Name = "pbPut1"
        Me.pbPut1.Size = New System.Drawing.Size(606, 175)
        Me.pbPut1.TabIndex = 0
        Me.pbPut1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage4.Controls.Add(Me.txtHo18)
        Me.TabPage4.Controls.Add(Me.txtHo17)
        Me.TabPage4.Controls.Add(Me.txtHo16)
        Me.TabPage4.Controls.Add(Me.txtHo15)
        Me.TabPage4.Controls.Add(Me.txtHo14)
        Me.TabPage4.Controls.Add(Me.txtHo13)
        Me.TabPage4.Controls.Add(Me.txtHo12)
        Me.TabPage4.Controls.Add(Me.txtHo11)
        Me.TabPage4.Controls.Add(Me.txtHo10)
        Me.TabPage4.Controls.Add(Me.txtHo9)
        Me.TabPage4.Controls.Add(Me.txtHo2)
        Me.TabPage4.Controls.Add(Me.txtHo8)
        Me.TabPage4.Controls.Add(Me.txtHo7)
        Me.TabPage4.Controls.Add(Me.txtHo6)
        Me.TabPage4.Controls.Add(Me.txtHo5)
        Me.TabPage4.Controls.Add(Me.txtHo4)
        Me.TabPage4.Controls.Add(Me.txtHo3)
        Me.TabPage4.Controls.Add(Me.txtHo1)
        Me.TabPage4.Controls.Add(Me.win6)
        Me.TabPage4.Controls.Add(Me.win5)
        Me.TabPage4.Controls.Add(Me.win4)
        Me.TabPage4.Controls.Add(Me.win3)
        Me.TabPage4.Controls.Add(Me.win2)
        Me.TabPage4.Controls.Add(Me.win1)
        Me.TabPage4.Controls.Add(Me.ten7)
        Me.TabPage4.Controls.Add(Me.ten6)
        Me.TabPage4.Controls.Add(Me.ten5)
        Me.TabPage4.Controls.Add(Me.ten4)
        Me.TabPage4.Controls.Add(Me.ten3)
        Me.TabPage4.Controls.Add(Me.ten2)
        Me.TabPage4.Controls.Add(Me.ten1)
        Me.TabPage4.Controls.Add(Me.pbAve1_1)
        Me.TabPage4.Controls.Add(Me.pbAve1_2)
        Me.TabPage4.Controls.Add(Me.pbAve1_3)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(717, 455)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "Ave.1"
        '
        'txtHo18
        '
        Me.txtHo18.Location = New System.Drawing.Point(14, 20)
        Me.txtHo18.Name = "txtHo18"
        Me.txtHo18.Size = New System.Drawing.Size(25, 19)
        Me.txtHo18.TabIndex = 31
        Me.txtHo18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo17
        '
        Me.txtHo17.Location = New System.Drawing.Point(19, 21)
        Me.txtHo17.Name = "txtHo17"
        Me.txtHo17.Size = New System.Drawing.Size(25, 19)
        Me.txtHo17.TabIndex = 30
        Me.txtHo17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo16
        '
        Me.txtHo16.Location = New System.Drawing.Point(17, 22)
        Me.txtHo16.Name = "txtHo16"
        Me.txtHo16.Size = New System.Drawing.Size(25, 19)
        Me.txtHo16.TabIndex = 29
        Me.txtHo16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo15
        '
        Me.txtHo15.Location = New System.Drawing.Point(12, 23)
        Me.txtHo15.Name = "txtHo15"
        Me.txtHo15.Size = New System.Drawing.Size(25, 19)
        Me.txtHo15.TabIndex = 28
        Me.txtHo15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo14
        '
        Me.txtHo14.Location = New System.Drawing.Point(21, 24)
        Me.txtHo14.Name = "txtHo14"
        Me.txtHo14.Size = New System.Drawing.Size(25, 19)
        Me.txtHo14.TabIndex = 27
        Me.txtHo14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo13
        '
        Me.txtHo13.Location = New System.Drawing.Point(16, 26)
        Me.txtHo13.Name = "txtHo13"
        Me.txtHo13.Size = New System.Drawing.Size(25, 19)
        Me.txtHo13.TabIndex = 26
        Me.txtHo13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo12
        '
        Me.txtHo12.Location = New System.Drawing.Point(22, 26)
        Me.txtHo12.Name = "txtHo12"
        Me.txtHo12.Size = New System.Drawing.Size(25, 19)
        Me.txtHo12.TabIndex = 25
        Me.txtHo12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo11
        '
        Me.txtHo11.Location = New System.Drawing.Point(14, 21)
        Me.txtHo11.Name = "txtHo11"
        Me.txtHo11.Size = New System.Drawing.Size(25, 19)
        Me.txtHo11.TabIndex = 24
        Me.txtHo11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo10
        '
        Me.txtHo10.Location = New System.Drawing.Point(18, 23)
        Me.txtHo10.Name = "txtHo10"
        Me.txtHo10.Size = New System.Drawing.Size(25, 19)
        Me.txtHo10.TabIndex = 23
        Me.txtHo10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo9
        '
        Me.txtHo9.Location = New System.Drawing.Point(20, 28)
        Me.txtHo9.Name = "txtHo9"
        Me.txtHo9.Size = New System.Drawing.Size(25, 19)
        Me.txtHo9.TabIndex = 22
        Me.txtHo9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo2
        '
        Me.txtHo2.Location = New System.Drawing.Point(12, 25)
        Me.txtHo2.Name = "txtHo2"
        Me.txtHo2.Size = New System.Drawing.Size(25, 19)
        Me.txtHo2.TabIndex = 21
        Me.txtHo2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo8
        '
        Me.txtHo8.Location = New System.Drawing.Point(12, 20)
        Me.txtHo8.Name = "txtHo8"
        Me.txtHo8.Size = New System.Drawing.Size(25, 19)
        Me.txtHo8.TabIndex = 20
        Me.txtHo8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo7
        '
        Me.txtHo7.Location = New System.Drawing.Point(18, 20)
        Me.txtHo7.Name = "txtHo7"
        Me.txtHo7.Size = New System.Drawing.Size(25, 19)
        Me.txtHo7.TabIndex = 19
        Me.txtHo7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo6
        '
        Me.txtHo6.Location = New System.Drawing.Point(17, 21)
        Me.txtHo6.Name = "txtHo6"
        Me.txtHo6.Size = New System.Drawing.Size(25, 19)
        Me.txtHo6.TabIndex = 18
        Me.txtHo6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo5
        '
        Me.txtHo5.Location = New System.Drawing.Point(14, 23)
        Me.txtHo5.Name = "txtHo5"
        Me.txtHo5.Size = New System.Drawing.Size(25, 19)
        Me.txtHo5.TabIndex = 17
        Me.txtHo5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo4
        '
        Me.txtHo4.Location = New System.Drawing.Point(13, 21)
        Me.txtHo4.Name = "txtHo4"
        Me.txtHo4.Size = New System.Drawing.Size(25, 19)
        Me.txtHo4.TabIndex = 16
        Me.txtHo4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo3
        '
        Me.txtHo3.Location = New System.Drawing.Point(15, 22)
        Me.txtHo3.Name = "txtHo3"
        Me.txtHo3.Size = New System.Drawing.Size(25, 19)
        Me.txtHo3.TabIndex = 15
        Me.txtHo3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHo1
        '
        Me.txtHo1.Location = New System.Drawing.Point(18, 22)
        Me.txtHo1.Name = "txtHo1"
        Me.txtHo1.Size = New System.Drawing.Size(25, 19)
        Me.txtHo1.TabIndex = 14
        Me.txtHo1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win6
        '
        Me.win6.Location = New System.Drawing.Point(12, 18)
        Me.win6.Name = "win6"
        Me.win6.Size = New System.Drawing.Size(25, 19)
        Me.win6.TabIndex = 13
        Me.win6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win5
        '
        Me.win5.Location = New System.Drawing.Point(12, 18)
        Me.win5.Name = "win5"
        Me.win5.Size = New System.Drawing.Size(25, 19)
        Me.win5.TabIndex = 12
        Me.win5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win4
        '
        Me.win4.Location = New System.Drawing.Point(10, 17)
        Me.win4.Name = "win4"
        Me.win4.Size = New System.Drawing.Size(25, 19)
        Me.win4.TabIndex = 11
        Me.win4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win3
        '
        Me.win3.Location = New System.Drawing.Point(11, 19)
        Me.win3.Name = "win3"
        Me.win3.Size = New System.Drawing.Size(25, 19)
        Me.win3.TabIndex = 10
        Me.win3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win2
        '
        Me.win2.Location = New System.Drawing.Point(11, 18)
        Me.win2.Name = "win2"
        Me.win2.Size = New System.Drawing.Size(25, 19)
        Me.win2.TabIndex = 9
        Me.win2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'win1
        '
        Me.win1.Location = New System.Drawing.Point(13, 22)
        Me.win1.Name = "win1"
        Me.win1.Size = New System.Drawing.Size(25, 19)
        Me.win1.TabIndex = 8
        Me.win1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten7
        '
        Me.ten7.Location = New System.Drawing.Point(12, 17)
        Me.ten7.Name = "ten7"
        Me.ten7.Size = New System.Drawing.Size(25, 19)
        Me.ten7.TabIndex = 7
        Me.ten7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten6
        '
        Me.ten6.Location = New System.Drawing.Point(11, 19)
        Me.ten6.Name = "ten6"
        Me.ten6.Size = New System.Drawing.Size(25, 19)
        Me.ten6.TabIndex = 6
        Me.ten6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten5
        '
        Me.ten5.Location = New System.Drawing.Point(11, 16)
        Me.ten5.Name = "ten5"
        Me.ten5.Size = New System.Drawing.Size(25, 19)
        Me.ten5.TabIndex = 5
        Me.ten5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten4
        '
        Me.ten4.Location = New System.Drawing.Point(13, 20)
        Me.ten4.Name = "ten4"
        Me.ten4.Size = New System.Drawing.Size(25, 19)
        Me.ten4.TabIndex = 4
        Me.ten4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten3
        '
        Me.ten3.Location = New System.Drawing.Point(11, 18)
        Me.ten3.Name = "ten3"
        Me.ten3.Size = New System.Drawing.Size(25, 19)
        Me.ten3.TabIndex = 3
        Me.ten3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten2
        '
        Me.ten2.Location = New System.Drawing.Point(10, 19)
        Me.ten2.Name = "ten2"
        Me.ten2.Size = New System.Drawing.Size(25, 19)
        Me.ten2.TabIndex = 2
        Me.ten2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ten1
        '
        Me.ten1.Location = New System.Drawing.Point(10, 17)
        Me.ten1.Name = "ten1"
        Me.ten1.Size = New System.Drawing.Size(25, 19)
        Me.ten1.TabIndex = 1
        Me.ten1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbAve1_1
        '
        Me.pbAve1_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve1_1.Location = New System.Drawing.Point(7, 7)
        Me.pbAve1_1.Name = "pbAve1_1"
        Me.pbAve1_1.Size = New System.Drawing.Size(340, 225)
        Me.pbAve1_1.TabIndex = 0
        Me.pbAve1_1.TabStop = False
        '
        'pbAve1_2
        '
        Me.pbAve1_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve1_2.Location = New System.Drawing.Point(365, 7)
        Me.pbAve1_2.Name = "pbAve1_2"
        Me.pbAve1_2.Size = New System.Drawing.Size(340, 225)
        Me.pbAve1_2.TabIndex = 32
        Me.pbAve1_2.TabStop = False
        '
        'pbAve1_3
        '
        Me.pbAve1_3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve1_3.Location = New System.Drawing.Point(5, 240)
        Me.pbAve1_3.Name = "pbAve1_3"
        Me.pbAve1_3.Size = New System.Drawing.Size(700, 195)
        Me.pbAve1_3.TabIndex = 33
        Me.pbAve1_3.TabStop = False
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.TabPage5.Controls.Add(Me.goto5)
        Me.TabPage5.Controls.Add(Me.goto4)
        Me.TabPage5.Controls.Add(Me.goto2)
        Me.TabPage5.Controls.Add(Me.goto3)
        Me.TabPage5.Controls.Add(Me.goto1)
        Me.TabPage5.Controls.Add(Me.pbAve2_3)
        Me.TabPage5.Controls.Add(Me.TextBox32)
        Me.TabPage5.Controls.Add(Me.txtRn12)
        Me.TabPage5.Controls.Add(Me.txtRn11)
        Me.TabPage5.Controls.Add(Me.txtRn10)
        Me.TabPage5.Controls.Add(Me.txtRn9)
        Me.TabPage5.Controls.Add(Me.txtRn8)
        Me.TabPage5.Controls.Add(Me.txtRn7)
        Me.TabPage5.Controls.Add(Me.txtRn6)
        Me.TabPage5.Controls.Add(Me.txtRn5)
        Me.TabPage5.Controls.Add(Me.txtRn4)
        Me.TabPage5.Controls.Add(Me.txtRn3)
        Me.TabPage5.Controls.Add(Me.txtRn2)
        Me.TabPage5.Controls.Add(Me.txtRn1)
        Me.TabPage5.Controls.Add(Me.txtTk12)
        Me.TabPage5.Controls.Add(Me.txtTk9)
        Me.TabPage5.Controls.Add(Me.txtTk11)
        Me.TabPage5.Controls.Add(Me.txtTk7)
        Me.TabPage5.Controls.Add(Me.txtTk8)
        Me.TabPage5.Controls.Add(Me.txtTk10)
        Me.TabPage5.Controls.Add(Me.txtTk6)
        Me.TabPage5.Controls.Add(Me.txtTk5)
        Me.TabPage5.Controls.Add(Me.txtTk4)
        Me.TabPage5.Controls.Add(Me.txtTk3)
        Me.TabPage5.Controls.Add(Me.txtTk2)
        Me.TabPage5.Controls.Add(Me.txtTk1)
        Me.TabPage5.Controls.Add(Me.txtT5)
        Me.TabPage5.Controls.Add(Me.txtT10)
        Me.TabPage5.Controls.Add(Me.txtT20)
        Me.TabPage5.Controls.Add(Me.txtTl)
        Me.TabPage5.Controls.Add(Me.pbAve2_1)
        Me.TabPage5.Controls.Add(Me.pbAve2_2)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Size = New System.Drawing.Size(717, 455)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Ave.2"
        '
        'goto5
        '
        Me.goto5.Location = New System.Drawing.Point(403, 62)
        Me.goto5.Name = "goto5"
        Me.goto5.Size = New System.Drawing.Size(25, 19)
        Me.goto5.TabIndex = 50
        Me.goto5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goto4
        '
        Me.goto4.Location = New System.Drawing.Point(399, 59)
        Me.goto4.Name = "goto4"
        Me.goto4.Size = New System.Drawing.Size(25, 19)
        Me.goto4.TabIndex = 49
        Me.goto4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goto2
        '
        Me.goto2.Location = New System.Drawing.Point(390, 59)
        Me.goto2.Name = "goto2"
        Me.goto2.Size = New System.Drawing.Size(25, 19)
        Me.goto2.TabIndex = 48
        Me.goto2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goto3
        '
        Me.goto3.Location = New System.Drawing.Point(393, 58)
        Me.goto3.Name = "goto3"
        Me.goto3.Size = New System.Drawing.Size(25, 19)
        Me.goto3.TabIndex = 47
        Me.goto3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'goto1
        '
        Me.goto1.Location = New System.Drawing.Point(388, 60)
        Me.goto1.Name = "goto1"
        Me.goto1.Size = New System.Drawing.Size(25, 19)
        Me.goto1.TabIndex = 45
        Me.goto1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbAve2_3
        '
        Me.pbAve2_3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve2_3.Location = New System.Drawing.Point(356, 7)
        Me.pbAve2_3.Name = "pbAve2_3"
        Me.pbAve2_3.Size = New System.Drawing.Size(351, 215)
        Me.pbAve2_3.TabIndex = 44
        Me.pbAve2_3.TabStop = False
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(6, 431)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(52, 19)
        Me.TextBox32.TabIndex = 43
        Me.TextBox32.Text = "ラウンド数"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn12
        '
        Me.txtRn12.Location = New System.Drawing.Point(618, 431)
        Me.txtRn12.Name = "txtRn12"
        Me.txtRn12.Size = New System.Drawing.Size(52, 19)
        Me.txtRn12.TabIndex = 42
        Me.txtRn12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn11
        '
        Me.txtRn11.Location = New System.Drawing.Point(567, 431)
        Me.txtRn11.Name = "txtRn11"
        Me.txtRn11.Size = New System.Drawing.Size(52, 19)
        Me.txtRn11.TabIndex = 41
        Me.txtRn11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn10
        '
        Me.txtRn10.Location = New System.Drawing.Point(516, 431)
        Me.txtRn10.Name = "txtRn10"
        Me.txtRn10.Size = New System.Drawing.Size(52, 19)
        Me.txtRn10.TabIndex = 40
        Me.txtRn10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn9
        '
        Me.txtRn9.Location = New System.Drawing.Point(465, 431)
        Me.txtRn9.Name = "txtRn9"
        Me.txtRn9.Size = New System.Drawing.Size(52, 19)
        Me.txtRn9.TabIndex = 39
        Me.txtRn9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn8
        '
        Me.txtRn8.Location = New System.Drawing.Point(414, 431)
        Me.txtRn8.Name = "txtRn8"
        Me.txtRn8.Size = New System.Drawing.Size(52, 19)
        Me.txtRn8.TabIndex = 38
        Me.txtRn8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn7
        '
        Me.txtRn7.Location = New System.Drawing.Point(363, 431)
        Me.txtRn7.Name = "txtRn7"
        Me.txtRn7.Size = New System.Drawing.Size(52, 19)
        Me.txtRn7.TabIndex = 37
        Me.txtRn7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn6
        '
        Me.txtRn6.Location = New System.Drawing.Point(312, 431)
        Me.txtRn6.Name = "txtRn6"
        Me.txtRn6.Size = New System.Drawing.Size(52, 19)
        Me.txtRn6.TabIndex = 36
        Me.txtRn6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn5
        '
        Me.txtRn5.Location = New System.Drawing.Point(261, 431)
        Me.txtRn5.Name = "txtRn5"
        Me.txtRn5.Size = New System.Drawing.Size(52, 19)
        Me.txtRn5.TabIndex = 35
        Me.txtRn5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn4
        '
        Me.txtRn4.Location = New System.Drawing.Point(210, 431)
        Me.txtRn4.Name = "txtRn4"
        Me.txtRn4.Size = New System.Drawing.Size(52, 19)
        Me.txtRn4.TabIndex = 34
        Me.txtRn4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn3
        '
        Me.txtRn3.Location = New System.Drawing.Point(159, 431)
        Me.txtRn3.Name = "txtRn3"
        Me.txtRn3.Size = New System.Drawing.Size(52, 19)
        Me.txtRn3.TabIndex = 33
        Me.txtRn3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn2
        '
        Me.txtRn2.Location = New System.Drawing.Point(108, 431)
        Me.txtRn2.Name = "txtRn2"
        Me.txtRn2.Size = New System.Drawing.Size(52, 19)
        Me.txtRn2.TabIndex = 32
        Me.txtRn2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRn1
        '
        Me.txtRn1.Location = New System.Drawing.Point(57, 431)
        Me.txtRn1.Name = "txtRn1"
        Me.txtRn1.Size = New System.Drawing.Size(52, 19)
        Me.txtRn1.TabIndex = 31
        Me.txtRn1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk12
        '
        Me.txtTk12.Location = New System.Drawing.Point(14, 18)
        Me.txtTk12.Name = "txtTk12"
        Me.txtTk12.Size = New System.Drawing.Size(25, 19)
        Me.txtTk12.TabIndex = 29
        Me.txtTk12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk9
        '
        Me.txtTk9.Location = New System.Drawing.Point(13, 16)
        Me.txtTk9.Name = "txtTk9"
        Me.txtTk9.Size = New System.Drawing.Size(25, 19)
        Me.txtTk9.TabIndex = 28
        Me.txtTk9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk11
        '
        Me.txtTk11.Location = New System.Drawing.Point(16, 18)
        Me.txtTk11.Name = "txtTk11"
        Me.txtTk11.Size = New System.Drawing.Size(25, 19)
        Me.txtTk11.TabIndex = 27
        Me.txtTk11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk7
        '
        Me.txtTk7.Location = New System.Drawing.Point(17, 17)
        Me.txtTk7.Name = "txtTk7"
        Me.txtTk7.Size = New System.Drawing.Size(25, 19)
        Me.txtTk7.TabIndex = 26
        Me.txtTk7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk8
        '
        Me.txtTk8.Location = New System.Drawing.Point(15, 19)
        Me.txtTk8.Name = "txtTk8"
        Me.txtTk8.Size = New System.Drawing.Size(25, 19)
        Me.txtTk8.TabIndex = 25
        Me.txtTk8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk10
        '
        Me.txtTk10.Location = New System.Drawing.Point(18, 18)
        Me.txtTk10.Name = "txtTk10"
        Me.txtTk10.Size = New System.Drawing.Size(25, 19)
        Me.txtTk10.TabIndex = 24
        Me.txtTk10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk6
        '
        Me.txtTk6.Location = New System.Drawing.Point(16, 18)
        Me.txtTk6.Name = "txtTk6"
        Me.txtTk6.Size = New System.Drawing.Size(25, 19)
        Me.txtTk6.TabIndex = 23
        Me.txtTk6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk5
        '
        Me.txtTk5.Location = New System.Drawing.Point(16, 18)
        Me.txtTk5.Name = "txtTk5"
        Me.txtTk5.Size = New System.Drawing.Size(25, 19)
        Me.txtTk5.TabIndex = 22
        Me.txtTk5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk4
        '
        Me.txtTk4.Location = New System.Drawing.Point(14, 16)
        Me.txtTk4.Name = "txtTk4"
        Me.txtTk4.Size = New System.Drawing.Size(25, 19)
        Me.txtTk4.TabIndex = 21
        Me.txtTk4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk3
        '
        Me.txtTk3.Location = New System.Drawing.Point(16, 18)
        Me.txtTk3.Name = "txtTk3"
        Me.txtTk3.Size = New System.Drawing.Size(25, 19)
        Me.txtTk3.TabIndex = 20
        Me.txtTk3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk2
        '
        Me.txtTk2.Location = New System.Drawing.Point(16, 19)
        Me.txtTk2.Name = "txtTk2"
        Me.txtTk2.Size = New System.Drawing.Size(25, 19)
        Me.txtTk2.TabIndex = 19
        Me.txtTk2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTk1
        '
        Me.txtTk1.Location = New System.Drawing.Point(16, 17)
        Me.txtTk1.Name = "txtTk1"
        Me.txtTk1.Size = New System.Drawing.Size(25, 19)
        Me.txtTk1.TabIndex = 18
        Me.txtTk1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT5
        '
        Me.txtT5.Location = New System.Drawing.Point(15, 17)
        Me.txtT5.Name = "txtT5"
        Me.txtT5.Size = New System.Drawing.Size(25, 19)
        Me.txtT5.TabIndex = 17
        Me.txtT5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT10
        '
        Me.txtT10.Location = New System.Drawing.Point(16, 18)
        Me.txtT10.Name = "txtT10"
        Me.txtT10.Size = New System.Drawing.Size(25, 19)
        Me.txtT10.TabIndex = 16
        Me.txtT10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtT20
        '
        Me.txtT20.Location = New System.Drawing.Point(17, 17)
        Me.txtT20.Name = "txtT20"
        Me.txtT20.Size = New System.Drawing.Size(25, 19)
        Me.txtT20.TabIndex = 15
        Me.txtT20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtTl
        '
        Me.txtTl.Location = New System.Drawing.Point(15, 17)
        Me.txtTl.Name = "txtTl"
        Me.txtTl.Size = New System.Drawing.Size(25, 19)
        Me.txtTl.TabIndex = 14
        Me.txtTl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbAve2_1
        '
        Me.pbAve2_1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve2_1.Location = New System.Drawing.Point(7, 7)
        Me.pbAve2_1.Name = "pbAve2_1"
        Me.pbAve2_1.Size = New System.Drawing.Size(340, 215)
        Me.pbAve2_1.TabIndex = 0
        Me.pbAve2_1.TabStop = False
        '
        'pbAve2_2
        '
        Me.pbAve2_2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbAve2_2.Location = New System.Drawing.Point(5, 227)
        Me.pbAve2_2.Name = "pbAve2_2"
        Me.pbAve2_2.Size = New System.Drawing.Size(702, 200)
        Me.pbAve2_2.TabIndex = 30
        Me.pbAve2_2.TabStop = False
        '
        'frmGraph1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(742, 516)
        Me.Controls.Add(Me.tbcGraph1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraph1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGraph"
        Me.tbcGraph1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.pbScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pbScosho3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbScosho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbScosho1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.pbSave2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbSave1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage9.ResumeLayout(False)
        Me.TabPage9.PerformLayout()
        CType(Me.pbShut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbShut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.pbPut3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbPut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.pbAve1_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAve1_2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAve1_3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.pbAve2_3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAve2_1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbAve2_2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
