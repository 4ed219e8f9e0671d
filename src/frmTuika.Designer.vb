Partial Class frmTuika
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.ob_bg = New System.Windows.Forms.TextBox()
        Me.o18 = New System.Windows.Forms.TextBox()
        Me.o17 = New System.Windows.Forms.TextBox()
        Me.o16 = New System.Windows.Forms.TextBox()
        Me.o15 = New System.Windows.Forms.TextBox()
        Me.o14 = New System.Windows.Forms.TextBox()
        Me.o13 = New System.Windows.Forms.TextBox()
        Me.o12 = New System.Windows.Forms.TextBox()
        Me.o11 = New System.Windows.Forms.TextBox()
        Me.o10 = New System.Windows.Forms.TextBox()
        Me.TextBox135 = New System.Windows.Forms.TextBox()
        Me.h18 = New System.Windows.Forms.TextBox()
        Me.h17 = New System.Windows.Forms.TextBox()
        Me.h16 = New System.Windows.Forms.TextBox()
        Me.h15 = New System.Windows.Forms.TextBox()
        Me.h14 = New System.Windows.Forms.TextBox()
        Me.h13 = New System.Windows.Forms.TextBox()
        Me.h12 = New System.Windows.Forms.TextBox()
        Me.h11 = New System.Windows.Forms.TextBox()
        Me.h10 = New System.Windows.Forms.TextBox()
        Me.TextBox124 = New System.Windows.Forms.TextBox()
        Me.TextBox85 = New System.Windows.Forms.TextBox()
        Me.o1 = New System.Windows.Forms.TextBox()
        Me.o2 = New System.Windows.Forms.TextBox()
        Me.o3 = New System.Windows.Forms.TextBox()
        Me.o4 = New System.Windows.Forms.TextBox()
        Me.o5 = New System.Windows.Forms.TextBox()
        Me.o6 = New System.Windows.Forms.TextBox()
        Me.o7 = New System.Windows.Forms.TextBox()
        Me.o8 = New System.Windows.Forms.TextBox()
        Me.o9 = New System.Windows.Forms.TextBox()
        Me.ob_fg = New System.Windows.Forms.TextBox()
        Me.TextBox86 = New System.Windows.Forms.TextBox()
        Me.h1 = New System.Windows.Forms.TextBox()
        Me.h2 = New System.Windows.Forms.TextBox()
        Me.h3 = New System.Windows.Forms.TextBox()
        Me.h4 = New System.Windows.Forms.TextBox()
        Me.h5 = New System.Windows.Forms.TextBox()
        Me.h6 = New System.Windows.Forms.TextBox()
        Me.h7 = New System.Windows.Forms.TextBox()
        Me.h8 = New System.Windows.Forms.TextBox()
        Me.h9 = New System.Windows.Forms.TextBox()
        Me.TextBox75 = New System.Windows.Forms.TextBox()
        Me.course1 = New System.Windows.Forms.ComboBox()
        Me.course2 = New System.Windows.Forms.ComboBox()
        Me.hole = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.yard = New System.Windows.Forms.TextBox()
        Me.p = New System.Windows.Forms.TextBox()
        Me.score = New System.Windows.Forms.TextBox()
        Me.patt = New System.Windows.Forms.TextBox()
        Me.put_bg = New System.Windows.Forms.TextBox()
        Me.hol1 = New System.Windows.Forms.TextBox()
        Me.sco_bg = New System.Windows.Forms.TextBox()
        Me.yard1 = New System.Windows.Forms.TextBox()
        Me.par_bg = New System.Windows.Forms.TextBox()
        Me.par1 = New System.Windows.Forms.TextBox()
        Me.yard_bg = New System.Windows.Forms.TextBox()
        Me.sco1 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.put1 = New System.Windows.Forms.TextBox()
        Me.memo18 = New System.Windows.Forms.TextBox()
        Me.hol2 = New System.Windows.Forms.TextBox()
        Me.put18 = New System.Windows.Forms.TextBox()
        Me.yard2 = New System.Windows.Forms.TextBox()
        Me.sco18 = New System.Windows.Forms.TextBox()
        Me.par2 = New System.Windows.Forms.TextBox()
        Me.par18 = New System.Windows.Forms.TextBox()
        Me.sco2 = New System.Windows.Forms.TextBox()
        Me.yard18 = New System.Windows.Forms.TextBox()
        Me.put2 = New System.Windows.Forms.TextBox()
        Me.hol18 = New System.Windows.Forms.TextBox()
        Me.hol3 = New System.Windows.Forms.TextBox()
        Me.memo17 = New System.Windows.Forms.TextBox()
        Me.yard3 = New System.Windows.Forms.TextBox()
        Me.put17 = New System.Windows.Forms.TextBox()
        Me.par3 = New System.Windows.Forms.TextBox()
        Me.sco17 = New System.Windows.Forms.TextBox()
        Me.sco3 = New System.Windows.Forms.TextBox()
        Me.par17 = New System.Windows.Forms.TextBox()
        Me.put3 = New System.Windows.Forms.TextBox()
        Me.yard17 = New System.Windows.Forms.TextBox()
        Me.hol4 = New System.Windows.Forms.TextBox()
        Me.hol17 = New System.Windows.Forms.TextBox()
        Me.yard4 = New System.Windows.Forms.TextBox()
        Me.memo16 = New System.Windows.Forms.TextBox()
        Me.par4 = New System.Windows.Forms.TextBox()
        Me.put16 = New System.Windows.Forms.TextBox()
        Me.sco4 = New System.Windows.Forms.TextBox()
        Me.sco16 = New System.Windows.Forms.TextBox()
        Me.put4 = New System.Windows.Forms.TextBox()
        Me.par16 = New System.Windows.Forms.TextBox()
        Me.memo = New System.Windows.Forms.TextBox()
        Me.yard16 = New System.Windows.Forms.TextBox()
        Me.memo1 = New System.Windows.Forms.TextBox()
        Me.hol16 = New System.Windows.Forms.TextBox()
        Me.memo2 = New System.Windows.Forms.TextBox()
        Me.memo15 = New System.Windows.Forms.TextBox()
        Me.memo3 = New System.Windows.Forms.TextBox()
        Me.put15 = New System.Windows.Forms.TextBox()
        Me.memo4 = New System.Windows.Forms.TextBox()
        Me.sco15 = New System.Windows.Forms.TextBox()
        Me.hol5 = New System.Windows.Forms.TextBox()
        Me.par15 = New System.Windows.Forms.TextBox()
        Me.yard5 = New System.Windows.Forms.TextBox()
        Me.yard15 = New System.Windows.Forms.TextBox()
        Me.par5 = New System.Windows.Forms.TextBox()
        Me.hol15 = New System.Windows.Forms.TextBox()
        Me.sco5 = New System.Windows.Forms.TextBox()
        Me.memo14 = New System.Windows.Forms.TextBox()
        Me.put5 = New System.Windows.Forms.TextBox()
        Me.put14 = New System.Windows.Forms.TextBox()
        Me.memo5 = New System.Windows.Forms.TextBox()
        Me.sco14 = New System.Windows.Forms.TextBox()
        Me.hol6 = New System.Windows.Forms.TextBox()
        Me.par14 = New System.Windows.Forms.TextBox()
        Me.yard6 = New System.Windows.Forms.TextBox()
        Me.yard14 = New System.Windows.Forms.TextBox()
        Me.par6 = New System.Windows.Forms.TextBox()
        Me.hol14 = New System.Windows.Forms.TextBox()
        Me.sco6 = New System.Windows.Forms.TextBox()
        Me.memo13 = New System.Windows.Forms.TextBox()
        Me.put6 = New System.Windows.Forms.TextBox()
        Me.memo12 = New System.Windows.Forms.TextBox()
        Me.memo6 = New System.Windows.Forms.TextBox()
        Me.memo11 = New System.Windows.Forms.TextBox()
        Me.hol7 = New System.Windows.Forms.TextBox()
        Me.memo10 = New System.Windows.Forms.TextBox()
        Me.yard7 = New System.Windows.Forms.TextBox()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.par7 = New System.Windows.Forms.TextBox()
        Me.put13 = New System.Windows.Forms.TextBox()
        Me.sco7 = New System.Windows.Forms.TextBox()
        Me.sco13 = New System.Windows.Forms.TextBox()
        Me.put7 = New System.Windows.Forms.TextBox()
        Me.par13 = New System.Windows.Forms.TextBox()
        Me.memo7 = New System.Windows.Forms.TextBox()
        Me.yard13 = New System.Windows.Forms.TextBox()
        Me.hol8 = New System.Windows.Forms.TextBox()
        Me.hol13 = New System.Windows.Forms.TextBox()
        Me.yard8 = New System.Windows.Forms.TextBox()
        Me.put12 = New System.Windows.Forms.TextBox()
        Me.par8 = New System.Windows.Forms.TextBox()
        Me.sco12 = New System.Windows.Forms.TextBox()
        Me.sco8 = New System.Windows.Forms.TextBox()
        Me.par12 = New System.Windows.Forms.TextBox()
        Me.put8 = New System.Windows.Forms.TextBox()
        Me.yard12 = New System.Windows.Forms.TextBox()
        Me.memo8 = New System.Windows.Forms.TextBox()
        Me.hol12 = New System.Windows.Forms.TextBox()
        Me.hol9 = New System.Windows.Forms.TextBox()
        Me.put11 = New System.Windows.Forms.TextBox()
        Me.yard9 = New System.Windows.Forms.TextBox()
        Me.sco11 = New System.Windows.Forms.TextBox()
        Me.par9 = New System.Windows.Forms.TextBox()
        Me.par11 = New System.Windows.Forms.TextBox()
        Me.sco9 = New System.Windows.Forms.TextBox()
        Me.yard11 = New System.Windows.Forms.TextBox()
        Me.put9 = New System.Windows.Forms.TextBox()
        Me.hol11 = New System.Windows.Forms.TextBox()
        Me.memo9 = New System.Windows.Forms.TextBox()
        Me.put10 = New System.Windows.Forms.TextBox()
        Me.TextBox60 = New System.Windows.Forms.TextBox()
        Me.sco10 = New System.Windows.Forms.TextBox()
        Me.yard_fg = New System.Windows.Forms.TextBox()
        Me.par10 = New System.Windows.Forms.TextBox()
        Me.par_fg = New System.Windows.Forms.TextBox()
        Me.yard10 = New System.Windows.Forms.TextBox()
        Me.sco_fg = New System.Windows.Forms.TextBox()
        Me.hol10 = New System.Windows.Forms.TextBox()
        Me.put_fg = New System.Windows.Forms.TextBox()
        Me.TextBox72 = New System.Windows.Forms.TextBox()
        Me.TextBox73 = New System.Windows.Forms.TextBox()
        Me.TextBox76 = New System.Windows.Forms.TextBox()
        Me.TextBox74 = New System.Windows.Forms.TextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.btnDClear = New System.Windows.Forms.Button()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.txtPt = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox106 = New System.Windows.Forms.TextBox()
        Me.o19 = New System.Windows.Forms.TextBox()
        Me.o20 = New System.Windows.Forms.TextBox()
        Me.o21 = New System.Windows.Forms.TextBox()
        Me.o22 = New System.Windows.Forms.TextBox()
        Me.o23 = New System.Windows.Forms.TextBox()
        Me.o24 = New System.Windows.Forms.TextBox()
        Me.o25 = New System.Windows.Forms.TextBox()
        Me.o26 = New System.Windows.Forms.TextBox()
        Me.o27 = New System.Windows.Forms.TextBox()
        Me.ob_eg = New System.Windows.Forms.TextBox()
        Me.TextBox91 = New System.Windows.Forms.TextBox()
        Me.h19 = New System.Windows.Forms.TextBox()
        Me.h20 = New System.Windows.Forms.TextBox()
        Me.h21 = New System.Windows.Forms.TextBox()
        Me.h22 = New System.Windows.Forms.TextBox()
        Me.h23 = New System.Windows.Forms.TextBox()
        Me.h24 = New System.Windows.Forms.TextBox()
        Me.h25 = New System.Windows.Forms.TextBox()
        Me.h26 = New System.Windows.Forms.TextBox()
        Me.h27 = New System.Windows.Forms.TextBox()
        Me.txtDext = New System.Windows.Forms.TextBox()
        Me.txtDbac = New System.Windows.Forms.TextBox()
        Me.dgvDohan = New System.Windows.Forms.DataGridView()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnDtoroku = New System.Windows.Forms.Button()
        Me.txtDfro = New System.Windows.Forms.TextBox()
        Me.cboDname = New System.Windows.Forms.ComboBox()
        Me.course3 = New System.Windows.Forms.ComboBox()
        Me.TextBox77 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox78 = New System.Windows.Forms.TextBox()
        Me.TextBox79 = New System.Windows.Forms.TextBox()
        Me.TextBox80 = New System.Windows.Forms.TextBox()
        Me.TextBox81 = New System.Windows.Forms.TextBox()
        Me.hol19 = New System.Windows.Forms.TextBox()
        Me.yard19 = New System.Windows.Forms.TextBox()
        Me.par19 = New System.Windows.Forms.TextBox()
        Me.sco19 = New System.Windows.Forms.TextBox()
        Me.put19 = New System.Windows.Forms.TextBox()
        Me.hol20 = New System.Windows.Forms.TextBox()
        Me.yard20 = New System.Windows.Forms.TextBox()
        Me.par20 = New System.Windows.Forms.TextBox()
        Me.sco20 = New System.Windows.Forms.TextBox()
        Me.put20 = New System.Windows.Forms.TextBox()
        Me.hol21 = New System.Windows.Forms.TextBox()
        Me.yard21 = New System.Windows.Forms.TextBox()
        Me.par21 = New System.Windows.Forms.TextBox()
        Me.sco21 = New System.Windows.Forms.TextBox()
        Me.put21 = New System.Windows.Forms.TextBox()
        Me.hol22 = New System.Windows.Forms.TextBox()
        Me.yard22 = New System.Windows.Forms.TextBox()
        Me.par22 = New System.Windows.Forms.TextBox()
        Me.sco22 = New System.Windows.Forms.TextBox()
        Me.put22 = New System.Windows.Forms.TextBox()
        Me.TextBox102 = New System.Windows.Forms.TextBox()
        Me.memo19 = New System.Windows.Forms.TextBox()
        Me.memo20 = New System.Windows.Forms.TextBox()
        Me.memo21 = New System.Windows.Forms.TextBox()
        Me.memo22 = New System.Windows.Forms.TextBox()
        Me.hol23 = New System.Windows.Forms.TextBox()
        Me.yard23 = New System.Windows.Forms.TextBox()
        Me.par23 = New System.Windows.Forms.TextBox()
        Me.sco23 = New System.Windows.Forms.TextBox()
        Me.put23 = New System.Windows.Forms.TextBox()
        Me.memo23 = New System.Windows.Forms.TextBox()
        Me.hol24 = New System.Windows.Forms.TextBox()
        Me.yard24 = New System.Windows.Forms.TextBox()
        Me.par24 = New System.Windows.Forms.TextBox()
        Me.sco24 = New System.Windows.Forms.TextBox()
        Me.put24 = New System.Windows.Forms.TextBox()
        Me.memo24 = New System.Windows.Forms.TextBox()
        Me.hol25 = New System.Windows.Forms.TextBox()
        Me.yard25 = New System.Windows.Forms.TextBox()
        Me.par25 = New System.Windows.Forms.TextBox()
        Me.sco25 = New System.Windows.Forms.TextBox()
        Me.put25 = New System.Windows.Forms.TextBox()
        Me.memo25 = New System.Windows.Forms.TextBox()
        Me.hol26 = New System.Windows.Forms.TextBox()
        Me.yard26 = New System.Windows.Forms.TextBox()
        Me.par26 = New System.Windows.Forms.TextBox()
        Me.sco26 = New System.Windows.Forms.TextBox()
        Me.put26 = New System.Windows.Forms.TextBox()
        Me.memo26 = New System.Windows.Forms.TextBox()
        Me.hol27 = New System.Windows.Forms.TextBox()
        Me.yard27 = New System.Windows.Forms.TextBox()
        Me.par27 = New System.Windows.Forms.TextBox()
        Me.sco27 = New System.Windows.Forms.TextBox()
        Me.put27 = New System.Windows.Forms.TextBox()
        Me.memo27 = New System.Windows.Forms.TextBox()
        Me.TextBox137 = New System.Windows.Forms.TextBox()
        Me.yard_eg = New System.Windows.Forms.TextBox()
        Me.par_eg = New System.Windows.Forms.TextBox()
        Me.sco_eg = New System.Windows.Forms.TextBox()
        Me.put_eg = New System.Windows.Forms.TextBox()
        Me.cboGreen = New System.Windows.Forms.ComboBox()
        Me.cboTee = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.cancel = New System.Windows.Forms.Button()
        Me.ok = New System.Windows.Forms.Button()
        Me.cboWind = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.p_day = New System.Windows.Forms.DateTimePicker()
        Me.cboWeather = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cboClub = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtMemo = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.ygg = New System.Windows.Forms.TextBox()
        Me.pgg = New System.Windows.Forms.TextBox()
        Me.sgg = New System.Windows.Forms.TextBox()
        Me.pugg = New System.Windows.Forms.TextBox()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.TextBox24 = New System.Windows.Forms.TextBox()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.TextBox26 = New System.Windows.Forms.TextBox()
        Me.TextBox27 = New System.Windows.Forms.TextBox()
        Me.TextBox28 = New System.Windows.Forms.TextBox()
        Me.TextBox29 = New System.Windows.Forms.TextBox()
        Me.TextBox30 = New System.Windows.Forms.TextBox()
        Me.TextBox31 = New System.Windows.Forms.TextBox()
        Me.TextBox32 = New System.Windows.Forms.TextBox()
        Me.TextBox33 = New System.Windows.Forms.TextBox()
        Me.TextBox34 = New System.Windows.Forms.TextBox()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox36 = New System.Windows.Forms.TextBox()
        Me.TextBox37 = New System.Windows.Forms.TextBox()
        Me.TextBox38 = New System.Windows.Forms.TextBox()
        Me.TextBox39 = New System.Windows.Forms.TextBox()
        Me.TextBox40 = New System.Windows.Forms.TextBox()
        Me.TextBox41 = New System.Windows.Forms.TextBox()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.TextBox45 = New System.Windows.Forms.TextBox()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.TextBox51 = New System.Windows.Forms.TextBox()
        Me.TextBox52 = New System.Windows.Forms.TextBox()
        Me.TextBox53 = New System.Windows.Forms.TextBox()
        Me.TextBox54 = New System.Windows.Forms.TextBox()
        Me.TextBox55 = New System.Windows.Forms.TextBox()
        Me.TextBox56 = New System.Windows.Forms.TextBox()
        Me.TextBox57 = New System.Windows.Forms.TextBox()
        Me.TextBox58 = New System.Windows.Forms.TextBox()
        Me.TextBox59 = New System.Windows.Forms.TextBox()
        Me.TextBox61 = New System.Windows.Forms.TextBox()
        Me.TextBox62 = New System.Windows.Forms.TextBox()
        Me.TextBox63 = New System.Windows.Forms.TextBox()
        Me.TextBox64 = New System.Windows.Forms.TextBox()
        Me.TextBox65 = New System.Windows.Forms.TextBox()
        Me.TextBox66 = New System.Windows.Forms.TextBox()
        Me.TextBox67 = New System.Windows.Forms.TextBox()
        Me.TextBox68 = New System.Windows.Forms.TextBox()
        Me.TextBox69 = New System.Windows.Forms.TextBox()
        Me.TextBox70 = New System.Windows.Forms.TextBox()
        Me.TextBox71 = New System.Windows.Forms.TextBox()
        Me.TextBox82 = New System.Windows.Forms.TextBox()
        Me.TextBox83 = New System.Windows.Forms.TextBox()
        Me.TextBox84 = New System.Windows.Forms.TextBox()
        Me.TextBox87 = New System.Windows.Forms.TextBox()
        Me.TextBox88 = New System.Windows.Forms.TextBox()
        Me.TextBox89 = New System.Windows.Forms.TextBox()
        Me.TextBox90 = New System.Windows.Forms.TextBox()
        Me.ps = New System.Windows.Forms.TextBox()
        Me.bs = New System.Windows.Forms.TextBox()
        Me.po = New System.Windows.Forms.TextBox()
        Me.bo = New System.Windows.Forms.TextBox()
        Me.wbg = New System.Windows.Forms.TextBox()
        Me.bog = New System.Windows.Forms.TextBox()
        Me.par = New System.Windows.Forms.TextBox()
        Me.bar = New System.Windows.Forms.TextBox()
        Me.TextBox95 = New System.Windows.Forms.TextBox()
        Me.TextBox96 = New System.Windows.Forms.TextBox()
        Me.TextBox97 = New System.Windows.Forms.TextBox()
        Me.TextBox98 = New System.Windows.Forms.TextBox()
        Me.txtRate = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.tbo = New System.Windows.Forms.TextBox()
        Me.TextBox93 = New System.Windows.Forms.TextBox()
        Me.tboP = New System.Windows.Forms.TextBox()
        Me.wbgP = New System.Windows.Forms.TextBox()
        Me.bogP = New System.Windows.Forms.TextBox()
        Me.parP = New System.Windows.Forms.TextBox()
        Me.barP = New System.Windows.Forms.TextBox()
        Me.cbOb = New System.Windows.Forms.CheckBox()
        Me.btnKensaku = New System.Windows.Forms.Button()
        Me.eglP = New System.Windows.Forms.TextBox()
        Me.egl = New System.Windows.Forms.TextBox()
        Me.TextBox92 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvDohan, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(14, 146)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(854, 287)
        Me.TabControl1.TabIndex = 157
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.TabPage1.Controls.Add(Me.ob_bg)
        Me.TabPage1.Controls.Add(Me.o18)
        Me.TabPage1.Controls.Add(Me.o17)
        Me.TabPage1.Controls.Add(Me.o16)
        Me.TabPage1.Controls.Add(Me.o15)
        Me.TabPage1.Controls.Add(Me.o14)
        Me.TabPage1.Controls.Add(Me.o13)
        Me.TabPage1.Controls.Add(Me.o12)
        Me.TabPage1.Controls.Add(Me.o11)
        Me.TabPage1.Controls.Add(Me.o10)
        Me.TabPage1.Controls.Add(Me.TextBox135)
        Me.TabPage1.Controls.Add(Me.h18)
        Me.TabPage1.Controls.Add(Me.h17)
        Me.TabPage1.Controls.Add(Me.h16)
        Me.TabPage1.Controls.Add(Me.h15)
        Me.TabPage1.Controls.Add(Me.h14)
        Me.TabPage1.Controls.Add(Me.h13)
        Me.TabPage1.Controls.Add(Me.h12)
        Me.TabPage1.Controls.Add(Me.h11)
        Me.TabPage1.Controls.Add(Me.h10)
        Me.TabPage1.Controls.Add(Me.TextBox124)
        Me.TabPage1.Controls.Add(Me.TextBox85)
        Me.TabPage1.Controls.Add(Me.o1)
        Me.TabPage1.Controls.Add(Me.o2)
        Me.TabPage1.Controls.Add(Me.o3)
        Me.TabPage1.Controls.Add(Me.o4)
        Me.TabPage1.Controls.Add(Me.o5)
        Me.TabPage1.Controls.Add(Me.o6)
        Me.TabPage1.Controls.Add(Me.o7)
        Me.TabPage1.Controls.Add(Me.o8)
        Me.TabPage1.Controls.Add(Me.o9)
        Me.TabPage1.Controls.Add(Me.ob_fg)
        Me.TabPage1.Controls.Add(Me.TextBox86)
        Me.TabPage1.Controls.Add(Me.h1)
        Me.TabPage1.Controls.Add(Me.h2)
        Me.TabPage1.Controls.Add(Me.h3)
        Me.TabPage1.Controls.Add(Me.h4)
        Me.TabPage1.Controls.Add(Me.h5)
        Me.TabPage1.Controls.Add(Me.h6)
        Me.TabPage1.Controls.Add(Me.h7)
        Me.TabPage1.Controls.Add(Me.h8)
        Me.TabPage1.Controls.Add(Me.h9)
        Me.TabPage1.Controls.Add(Me.TextBox75)
        Me.TabPage1.Controls.Add(Me.course1)
        Me.TabPage1.Controls.Add(Me.course2)
        Me.TabPage1.Controls.Add(Me.hole)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.yard)
        Me.TabPage1.Controls.Add(Me.p)
        Me.TabPage1.Controls.Add(Me.score)
        Me.TabPage1.Controls.Add(Me.patt)
        Me.TabPage1.Controls.Add(Me.put_bg)
        Me.TabPage1.Controls.Add(Me.hol1)
        Me.TabPage1.Controls.Add(Me.sco_bg)
        Me.TabPage1.Controls.Add(Me.yard1)
        Me.TabPage1.Controls.Add(Me.par_bg)
        Me.TabPage1.Controls.Add(Me.par1)
        Me.TabPage1.Controls.Add(Me.yard_bg)
        Me.TabPage1.Controls.Add(Me.sco1)
        Me.TabPage1.Controls.Add(Me.TextBox7)
        Me.TabPage1.Controls.Add(Me.put1)
        Me.TabPage1.Controls.Add(Me.memo18)
        Me.TabPage1.Controls.Add(Me.hol2)
        Me.TabPage1.Controls.Add(Me.put18)
        Me.TabPage1.Controls.Add(Me.yard2)
        Me.TabPage1.Controls.Add(Me.sco18)
        Me.TabPage1.Controls.Add(Me.par2)
        Me.TabPage1.Controls.Add(Me.par18)
        Me.TabPage1.Controls.Add(Me.sco2)
        Me.TabPage1.Controls.Add(Me.yard18)
        Me.TabPage1.Controls.Add(Me.put2)
        Me.TabPage1.Controls.Add(Me.hol18)
        Me.TabPage1.Controls.Add(Me.hol3)
        Me.TabPage1.Controls.Add(Me.memo17)
        Me.TabPage1.Controls.Add(Me.yard3)
        Me.TabPage1.Controls.Add(Me.put17)
        Me.TabPage1.Controls.Add(Me.par3)
        Me.TabPage1.Controls.Add(Me.sco17)
        Me.TabPage1.Controls.Add(Me.sco3)
        Me.TabPage1.Controls.Add(Me.par17)
        Me.TabPage1.Controls.Add(Me.put3)
        Me.TabPage1.Controls.Add(Me.yard17)
        Me.TabPage1.Controls.Add(Me.hol4)
        Me.TabPage1.Controls.Add(Me.hol17)
        Me.TabPage1.Controls.Add(Me.yard4)
        Me.TabPage1.Controls.Add(Me.memo16)
        Me.TabPage1.Controls.Add(Me.par4)
        Me.TabPage1.Controls.Add(Me.put16)
        Me.TabPage1.Controls.Add(Me.sco4)
        Me.TabPage1.Controls.Add(Me.sco16)
        Me.TabPage1.Controls.Add(Me.put4)
        Me.TabPage1.Controls.Add(Me.par16)
        Me.TabPage1.Controls.Add(Me.memo)
        Me.TabPage1.Controls.Add(Me.yard16)
        Me.TabPage1.Controls.Add(Me.memo1)
        Me.TabPage1.Controls.Add(Me.hol16)
        Me.TabPage1.Controls.Add(Me.memo2)
        Me.TabPage1.Controls.Add(Me.memo15)
        Me.TabPage1.Controls.Add(Me.memo3)
        Me.TabPage1.Controls.Add(Me.put15)
        Me.TabPage1.Controls.Add(Me.memo4)
        Me.TabPage1.Controls.Add(Me.sco15)
        Me.TabPage1.Controls.Add(Me.hol5)
        Me.TabPage1.Controls.Add(Me.par15)
        Me.TabPage1.Controls.Add(Me.yard5)
        Me.TabPage1.Controls.Add(Me.yard15)
        Me.TabPage1.Controls.Add(Me.par5)
        Me.TabPage1.Controls.Add(Me.hol15)
        Me.TabPage1.Controls.Add(Me.sco5)
        Me.TabPage1.Controls.Add(Me.memo14)
        Me.TabPage1.Controls.Add(Me.put5)
        Me.TabPage1.Controls.Add(Me.put14)
        Me.TabPage1.Controls.Add(Me.memo5)
        Me.TabPage1.Controls.Add(Me.sco14)
        Me.TabPage1.Controls.Add(Me.hol6)
        Me.TabPage1.Controls.Add(Me.par14)
        Me.TabPage1.Controls.Add(Me.yard6)
        Me.TabPage1.Controls.Add(Me.yard14)
        Me.TabPage1.Controls.Add(Me.par6)
        Me.TabPage1.Controls.Add(Me.hol14)
        Me.TabPage1.Controls.Add(Me.sco6)
        Me.TabPage1.Controls.Add(Me.memo13)
        Me.TabPage1.Controls.Add(Me.put6)
        Me.TabPage1.Controls.Add(Me.memo12)
        Me.TabPage1.Controls.Add(Me.memo6)
        Me.TabPage1.Controls.Add(Me.memo11)
        Me.TabPage1.Controls.Add(Me.hol7)
        Me.TabPage1.Controls.Add(Me.memo10)
        Me.TabPage1.Controls.Add(Me.yard7)
        Me.TabPage1.Controls.Add(Me.TextBox49)
        Me.TabPage1.Controls.Add(Me.par7)
        Me.TabPage1.Controls.Add(Me.put13)
        Me.TabPage1.Controls.Add(Me.sco7)
        Me.TabPage1.Controls.Add(Me.sco13)
        Me.TabPage1.Controls.Add(Me.put7)
        Me.TabPage1.Controls.Add(Me.par13)
        Me.TabPage1.Controls.Add(Me.memo7)
        Me.TabPage1.Controls.Add(Me.yard13)
        Me.TabPage1.Controls.Add(Me.hol8)
        Me.TabPage1.Controls.Add(Me.hol13)
        Me.TabPage1.Controls.Add(Me.yard8)
        Me.TabPage1.Controls.Add(Me.put12)
        Me.TabPage1.Controls.Add(Me.par8)
        Me.TabPage1.Controls.Add(Me.sco12)
        Me.TabPage1.Controls.Add(Me.sco8)
        Me.TabPage1.Controls.Add(Me.par12)
        Me.TabPage1.Controls.Add(Me.put8)
        Me.TabPage1.Controls.Add(Me.yard12)
        Me.TabPage1.Controls.Add(Me.memo8)
        Me.TabPage1.Controls.Add(Me.hol12)
        Me.TabPage1.Controls.Add(Me.hol9)
        Me.TabPage1.Controls.Add(Me.put11)
        Me.TabPage1.Controls.Add(Me.yard9)
        Me.TabPage1.Controls.Add(Me.sco11)
        Me.TabPage1.Controls.Add(Me.par9)
        Me.TabPage1.Controls.Add(Me.par11)
        Me.TabPage1.Controls.Add(Me.sco9)
        Me.TabPage1.Controls.Add(Me.yard11)
        Me.TabPage1.Controls.Add(Me.put9)
        Me.TabPage1.Controls.Add(Me.hol11)
        Me.TabPage1.Controls.Add(Me.memo9)
        Me.TabPage1.Controls.Add(Me.put10)
        Me.TabPage1.Controls.Add(Me.TextBox60)
        Me.TabPage1.Controls.Add(Me.sco10)
        Me.TabPage1.Controls.Add(Me.yard_fg)
        Me.TabPage1.Controls.Add(Me.par10)
        Me.TabPage1.Controls.Add(Me.par_fg)
        Me.TabPage1.Controls.Add(Me.yard10)
        Me.TabPage1.Controls.Add(Me.sco_fg)
        Me.TabPage1.Controls.Add(Me.hol10)
        Me.TabPage1.Controls.Add(Me.put_fg)
        Me.TabPage1.Controls.Add(Me.TextBox72)
        Me.TabPage1.Controls.Add(Me.TextBox73)
        Me.TabPage1.Controls.Add(Me.TextBox76)
        Me.TabPage1.Controls.Add(Me.TextBox74)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(846, 262)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "FRONT9/BACK9"
        '
        'ob_bg
        '
        Me.ob_bg.BackColor = System.Drawing.SystemColors.Window
        Me.ob_bg.Enabled = False
        Me.ob_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_bg.Location = New System.Drawing.Point(678, 228)
        Me.ob_bg.Name = "ob_bg"
        Me.ob_bg.ReadOnly = True
        Me.ob_bg.Size = New System.Drawing.Size(40, 19)
        Me.ob_bg.TabIndex = 180
        Me.ob_bg.TabStop = False
        Me.ob_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o18
        '
        Me.o18.Enabled = False
        Me.o18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o18.Location = New System.Drawing.Point(678, 210)
        Me.o18.MaxLength = 2
        Me.o18.Name = "o18"
        Me.o18.Size = New System.Drawing.Size(40, 19)
        Me.o18.TabIndex = 133
        Me.o18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o17
        '
        Me.o17.Enabled = False
        Me.o17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o17.Location = New System.Drawing.Point(678, 192)
        Me.o17.MaxLength = 2
        Me.o17.Name = "o17"
        Me.o17.Size = New System.Drawing.Size(40, 19)
        Me.o17.TabIndex = 132
        Me.o17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o16
        '
        Me.o16.Enabled = False
        Me.o16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o16.Location = New System.Drawing.Point(678, 174)
        Me.o16.MaxLength = 2
        Me.o16.Name = "o16"
        Me.o16.Size = New System.Drawing.Size(40, 19)
        Me.o16.TabIndex = 131
        Me.o16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o15
        '
        Me.o15.Enabled = False
        Me.o15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o15.Location = New System.Drawing.Point(678, 156)
        Me.o15.MaxLength = 2
        Me.o15.Name = "o15"
        Me.o15.Size = New System.Drawing.Size(40, 19)
        Me.o15.TabIndex = 130
        Me.o15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o14
        '
        Me.o14.Enabled = False
        Me.o14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o14.Location = New System.Drawing.Point(678, 138)
        Me.o14.MaxLength = 2
        Me.o14.Name = "o14"
        Me.o14.Size = New System.Drawing.Size(40, 19)
        Me.o14.TabIndex = 129
        Me.o14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o13
        '
        Me.o13.Enabled = False
        Me.o13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o13.Location = New System.Drawing.Point(678, 120)
        Me.o13.MaxLength = 2
        Me.o13.Name = "o13"
        Me.o13.Size = New System.Drawing.Size(40, 19)
        Me.o13.TabIndex = 128
        Me.o13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o12
        '
        Me.o12.Enabled = False
        Me.o12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o12.Location = New System.Drawing.Point(678, 102)
        Me.o12.MaxLength = 2
        Me.o12.Name = "o12"
        Me.o12.Size = New System.Drawing.Size(40, 19)
        Me.o12.TabIndex = 127
        Me.o12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o11
        '
        Me.o11.Enabled = False
        Me.o11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o11.Location = New System.Drawing.Point(678, 84)
        Me.o11.MaxLength = 2
        Me.o11.Name = "o11"
        Me.o11.Size = New System.Drawing.Size(40, 19)
        Me.o11.TabIndex = 126
        Me.o11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o10
        '
        Me.o10.Enabled = False
        Me.o10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o10.Location = New System.Drawing.Point(678, 67)
        Me.o10.MaxLength = 2
        Me.o10.Name = "o10"
        Me.o10.Size = New System.Drawing.Size(40, 19)
        Me.o10.TabIndex = 125
        Me.o10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox135.Location = New System.Drawing.Point(678, 49)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(40, 19)
        Me.TextBox135.TabIndex = 170
        Me.TextBox135.TabStop = False
        Me.TextBox135.Text = "OB"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h18
        '
        Me.h18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h18.Location = New System.Drawing.Point(467, 210)
        Me.h18.Name = "h18"
        Me.h18.Size = New System.Drawing.Size(36, 19)
        Me.h18.TabIndex = 69
        Me.h18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h17
        '
        Me.h17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h17.Location = New System.Drawing.Point(467, 192)
        Me.h17.Name = "h17"
        Me.h17.Size = New System.Drawing.Size(36, 19)
        Me.h17.TabIndex = 68
        Me.h17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h16
        '
        Me.h16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h16.Location = New System.Drawing.Point(467, 174)
        Me.h16.Name = "h16"
        Me.h16.Size = New System.Drawing.Size(36, 19)
        Me.h16.TabIndex = 67
        Me.h16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h15
        '
        Me.h15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h15.Location = New System.Drawing.Point(467, 156)
        Me.h15.Name = "h15"
        Me.h15.Size = New System.Drawing.Size(36, 19)
        Me.h15.TabIndex = 66
        Me.h15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h14
        '
        Me.h14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h14.Location = New System.Drawing.Point(467, 138)
        Me.h14.Name = "h14"
        Me.h14.Size = New System.Drawing.Size(36, 19)
        Me.h14.TabIndex = 65
        Me.h14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h13
        '
        Me.h13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h13.Location = New System.Drawing.Point(467, 120)
        Me.h13.Name = "h13"
        Me.h13.Size = New System.Drawing.Size(36, 19)
        Me.h13.TabIndex = 64
        Me.h13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h12
        '
        Me.h12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h12.Location = New System.Drawing.Point(467, 102)
        Me.h12.Name = "h12"
        Me.h12.Size = New System.Drawing.Size(36, 19)
        Me.h12.TabIndex = 63
        Me.h12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h11
        '
        Me.h11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h11.Location = New System.Drawing.Point(467, 84)
        Me.h11.Name = "h11"
        Me.h11.Size = New System.Drawing.Size(36, 19)
        Me.h11.TabIndex = 62
        Me.h11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h10
        '
        Me.h10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h10.Location = New System.Drawing.Point(467, 67)
        Me.h10.Name = "h10"
        Me.h10.Size = New System.Drawing.Size(36, 19)
        Me.h10.TabIndex = 61
        Me.h10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox124.Location = New System.Drawing.Point(467, 49)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(36, 19)
        Me.TextBox124.TabIndex = 160
        Me.TextBox124.TabStop = False
        Me.TextBox124.Text = "HDCP"
        Me.TextBox124.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox85
        '
        Me.TextBox85.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox85.Location = New System.Drawing.Point(255, 49)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.ReadOnly = True
        Me.TextBox85.Size = New System.Drawing.Size(40, 19)
        Me.TextBox85.TabIndex = 149
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "OB"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o1
        '
        Me.o1.Enabled = False
        Me.o1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o1.Location = New System.Drawing.Point(255, 67)
        Me.o1.MaxLength = 2
        Me.o1.Name = "o1"
        Me.o1.Size = New System.Drawing.Size(40, 19)
        Me.o1.TabIndex = 106
        Me.o1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o2
        '
        Me.o2.Enabled = False
        Me.o2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o2.Location = New System.Drawing.Point(255, 84)
        Me.o2.MaxLength = 2
        Me.o2.Name = "o2"
        Me.o2.Size = New System.Drawing.Size(40, 19)
        Me.o2.TabIndex = 107
        Me.o2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o3
        '
        Me.o3.Enabled = False
        Me.o3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o3.Location = New System.Drawing.Point(255, 102)
        Me.o3.MaxLength = 2
        Me.o3.Name = "o3"
        Me.o3.Size = New System.Drawing.Size(40, 19)
        Me.o3.TabIndex = 108
        Me.o3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o4
        '
        Me.o4.Enabled = False
        Me.o4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o4.Location = New System.Drawing.Point(255, 120)
        Me.o4.MaxLength = 2
        Me.o4.Name = "o4"
        Me.o4.Size = New System.Drawing.Size(40, 19)
        Me.o4.TabIndex = 109
        Me.o4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o5
        '
        Me.o5.Enabled = False
        Me.o5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o5.Location = New System.Drawing.Point(255, 138)
        Me.o5.MaxLength = 2
        Me.o5.Name = "o5"
        Me.o5.Size = New System.Drawing.Size(40, 19)
        Me.o5.TabIndex = 110
        Me.o5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o6
        '
        Me.o6.Enabled = False
        Me.o6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o6.Location = New System.Drawing.Point(255, 156)
        Me.o6.MaxLength = 2
        Me.o6.Name = "o6"
        Me.o6.Size = New System.Drawing.Size(40, 19)
        Me.o6.TabIndex = 111
        Me.o6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o7
        '
        Me.o7.Enabled = False
        Me.o7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o7.Location = New System.Drawing.Point(255, 174)
        Me.o7.MaxLength = 2
        Me.o7.Name = "o7"
        Me.o7.Size = New System.Drawing.Size(40, 19)
        Me.o7.TabIndex = 112
        Me.o7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o8
        '
        Me.o8.Enabled = False
        Me.o8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o8.Location = New System.Drawing.Point(255, 192)
        Me.o8.MaxLength = 2
        Me.o8.Name = "o8"
        Me.o8.Size = New System.Drawing.Size(40, 19)
        Me.o8.TabIndex = 113
        Me.o8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o9
        '
        Me.o9.Enabled = False
        Me.o9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o9.Location = New System.Drawing.Point(255, 210)
        Me.o9.MaxLength = 2
        Me.o9.Name = "o9"
        Me.o9.Size = New System.Drawing.Size(40, 19)
        Me.o9.TabIndex = 114
        Me.o9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ob_fg
        '
        Me.ob_fg.BackColor = System.Drawing.SystemColors.Window
        Me.ob_fg.Enabled = False
        Me.ob_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_fg.Location = New System.Drawing.Point(255, 228)
        Me.ob_fg.Name = "ob_fg"
        Me.ob_fg.ReadOnly = True
        Me.ob_fg.Size = New System.Drawing.Size(40, 19)
        Me.ob_fg.TabIndex = 159
        Me.ob_fg.TabStop = False
        Me.ob_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox86
        '
        Me.TextBox86.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox86.Location = New System.Drawing.Point(43, 49)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.ReadOnly = True
        Me.TextBox86.Size = New System.Drawing.Size(36, 19)
        Me.TextBox86.TabIndex = 139
        Me.TextBox86.TabStop = False
        Me.TextBox86.Text = "HDCP"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h1
        '
        Me.h1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h1.Location = New System.Drawing.Point(43, 67)
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(36, 19)
        Me.h1.TabIndex = 12
        Me.h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h2
        '
        Me.h2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h2.Location = New System.Drawing.Point(43, 84)
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(36, 19)
        Me.h2.TabIndex = 13
        Me.h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h3
        '
        Me.h3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h3.Location = New System.Drawing.Point(43, 102)
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(36, 19)
        Me.h3.TabIndex = 14
        Me.h3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h4
        '
        Me.h4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h4.Location = New System.Drawing.Point(43, 120)
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(36, 19)
        Me.h4.TabIndex = 15
        Me.h4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h5
        '
        Me.h5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h5.Location = New System.Drawing.Point(43, 138)
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(36, 19)
        Me.h5.TabIndex = 16
        Me.h5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h6
        '
        Me.h6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h6.Location = New System.Drawing.Point(43, 156)
        Me.h6.Name = "h6"
        Me.h6.Size = New System.Drawing.Size(36, 19)
        Me.h6.TabIndex = 17
        Me.h6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h7
        '
        Me.h7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h7.Location = New System.Drawing.Point(43, 174)
        Me.h7.Name = "h7"
        Me.h7.Size = New System.Drawing.Size(36, 19)
        Me.h7.TabIndex = 18
        Me.h7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h8
        '
        Me.h8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h8.Location = New System.Drawing.Point(43, 192)
        Me.h8.Name = "h8"
        Me.h8.Size = New System.Drawing.Size(36, 19)
        Me.h8.TabIndex = 19
        Me.h8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h9
        '
        Me.h9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h9.Location = New System.Drawing.Point(43, 210)
        Me.h9.Name = "h9"
        Me.h9.Size = New System.Drawing.Size(36, 19)
        Me.h9.TabIndex = 20
        Me.h9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox75.Location = New System.Drawing.Point(502, 49)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(50, 19)
        Me.TextBox75.TabIndex = 73
        Me.TextBox75.TabStop = False
        Me.TextBox75.Text = "YARD"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'course1
        '
        Me.course1.FormattingEnabled = True
        Me.course1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.course1.Location = New System.Drawing.Point(29, 12)
        Me.course1.Name = "course1"
        Me.course1.Size = New System.Drawing.Size(200, 20)
        Me.course1.TabIndex = 10
        '
        'course2
        '
        Me.course2.FormattingEnabled = True
        Me.course2.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.course2.Location = New System.Drawing.Point(452, 12)
        Me.course2.Name = "course2"
        Me.course2.Size = New System.Drawing.Size(200, 20)
        Me.course2.TabIndex = 11
        '
        'hole
        '
        Me.hole.BackColor = System.Drawing.SystemColors.Window
        Me.hole.Location = New System.Drawing.Point(8, 49)
        Me.hole.Name = "hole"
        Me.hole.ReadOnly = True
        Me.hole.Size = New System.Drawing.Size(36, 19)
        Me.hole.TabIndex = 4
        Me.hole.TabStop = False
        Me.hole.Text = "HOLE"
        Me.hole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(234, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 12)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "コース"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(655, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "コース"
        '
        'yard
        '
        Me.yard.BackColor = System.Drawing.SystemColors.Window
        Me.yard.Location = New System.Drawing.Point(78, 49)
        Me.yard.Name = "yard"
        Me.yard.ReadOnly = True
        Me.yard.Size = New System.Drawing.Size(50, 19)
        Me.yard.TabIndex = 7
        Me.yard.TabStop = False
        Me.yard.Text = "YARD"
        Me.yard.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p
        '
        Me.p.BackColor = System.Drawing.SystemColors.Window
        Me.p.Location = New System.Drawing.Point(127, 49)
        Me.p.Name = "p"
        Me.p.ReadOnly = True
        Me.p.Size = New System.Drawing.Size(42, 19)
        Me.p.TabIndex = 8
        Me.p.TabStop = False
        Me.p.Text = "PAR"
        Me.p.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'score
        '
        Me.score.BackColor = System.Drawing.SystemColors.Window
        Me.score.Location = New System.Drawing.Point(167, 49)
        Me.score.Name = "score"
        Me.score.ReadOnly = True
        Me.score.Size = New System.Drawing.Size(50, 19)
        Me.score.TabIndex = 9
        Me.score.TabStop = False
        Me.score.Text = "SCORE"
        Me.score.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'patt
        '
        Me.patt.BackColor = System.Drawing.SystemColors.Window
        Me.patt.Location = New System.Drawing.Point(216, 49)
        Me.patt.Name = "patt"
        Me.patt.ReadOnly = True
        Me.patt.Size = New System.Drawing.Size(40, 19)
        Me.patt.TabIndex = 10
        Me.patt.TabStop = False
        Me.patt.Text = "PUTT"
        Me.patt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put_bg
        '
        Me.put_bg.BackColor = System.Drawing.SystemColors.Window
        Me.put_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put_bg.Location = New System.Drawing.Point(639, 228)
        Me.put_bg.Name = "put_bg"
        Me.put_bg.ReadOnly = True
        Me.put_bg.Size = New System.Drawing.Size(40, 19)
        Me.put_bg.TabIndex = 136
        Me.put_bg.TabStop = False
        Me.put_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol1
        '
        Me.hol1.BackColor = System.Drawing.SystemColors.Window
        Me.hol1.Location = New System.Drawing.Point(8, 67)
        Me.hol1.Name = "hol1"
        Me.hol1.ReadOnly = True
        Me.hol1.Size = New System.Drawing.Size(36, 19)
        Me.hol1.TabIndex = 11
        Me.hol1.TabStop = False
        Me.hol1.Text = "1"
        Me.hol1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco_bg
        '
        Me.sco_bg.BackColor = System.Drawing.SystemColors.Window
        Me.sco_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco_bg.Location = New System.Drawing.Point(590, 228)
        Me.sco_bg.Name = "sco_bg"
        Me.sco_bg.ReadOnly = True
        Me.sco_bg.Size = New System.Drawing.Size(50, 19)
        Me.sco_bg.TabIndex = 135
        Me.sco_bg.TabStop = False
        Me.sco_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard1
        '
        Me.yard1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.InitializeComponentPart2()
        Me.InitializeComponentPart3()
        Me.InitializeComponentPart4()
    End Sub
End Class
