Partial Class frmHensyu
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle31 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle32 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle33 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle34 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle35 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle36 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmHensyu))
        Me.wbg = New System.Windows.Forms.TextBox
        Me.bog = New System.Windows.Forms.TextBox
        Me.par = New System.Windows.Forms.TextBox
        Me.bar = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.bo = New System.Windows.Forms.TextBox
        Me.po = New System.Windows.Forms.TextBox
        Me.bs = New System.Windows.Forms.TextBox
        Me.ps = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.cboGreen = New System.Windows.Forms.ComboBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.pugg = New System.Windows.Forms.TextBox
        Me.cboTee = New System.Windows.Forms.ComboBox
        Me.sgg = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.pgg = New System.Windows.Forms.TextBox
        Me.ygg = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.txtMemo = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.ob_bg = New System.Windows.Forms.TextBox
        Me.o18 = New System.Windows.Forms.TextBox
        Me.o17 = New System.Windows.Forms.TextBox
        Me.o16 = New System.Windows.Forms.TextBox
        Me.o15 = New System.Windows.Forms.TextBox
        Me.o14 = New System.Windows.Forms.TextBox
        Me.o13 = New System.Windows.Forms.TextBox
        Me.o12 = New System.Windows.Forms.TextBox
        Me.o11 = New System.Windows.Forms.TextBox
        Me.o10 = New System.Windows.Forms.TextBox
        Me.TextBox135 = New System.Windows.Forms.TextBox
        Me.h18 = New System.Windows.Forms.TextBox
        Me.h17 = New System.Windows.Forms.TextBox
        Me.h16 = New System.Windows.Forms.TextBox
        Me.h15 = New System.Windows.Forms.TextBox
        Me.h14 = New System.Windows.Forms.TextBox
        Me.h13 = New System.Windows.Forms.TextBox
        Me.h12 = New System.Windows.Forms.TextBox
        Me.h11 = New System.Windows.Forms.TextBox
        Me.h10 = New System.Windows.Forms.TextBox
        Me.TextBox124 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.o1 = New System.Windows.Forms.TextBox
        Me.o2 = New System.Windows.Forms.TextBox
        Me.o3 = New System.Windows.Forms.TextBox
        Me.o4 = New System.Windows.Forms.TextBox
        Me.o5 = New System.Windows.Forms.TextBox
        Me.o6 = New System.Windows.Forms.TextBox
        Me.o7 = New System.Windows.Forms.TextBox
        Me.o8 = New System.Windows.Forms.TextBox
        Me.o9 = New System.Windows.Forms.TextBox
        Me.ob_fg = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.h1 = New System.Windows.Forms.TextBox
        Me.h2 = New System.Windows.Forms.TextBox
        Me.h3 = New System.Windows.Forms.TextBox
        Me.h4 = New System.Windows.Forms.TextBox
        Me.h5 = New System.Windows.Forms.TextBox
        Me.h6 = New System.Windows.Forms.TextBox
        Me.h7 = New System.Windows.Forms.TextBox
        Me.h8 = New System.Windows.Forms.TextBox
        Me.h9 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.hole = New System.Windows.Forms.TextBox
        Me.yard = New System.Windows.Forms.TextBox
        Me.p = New System.Windows.Forms.TextBox
        Me.score = New System.Windows.Forms.TextBox
        Me.patt = New System.Windows.Forms.TextBox
        Me.put_bg = New System.Windows.Forms.TextBox
        Me.hol1 = New System.Windows.Forms.TextBox
        Me.sco_bg = New System.Windows.Forms.TextBox
        Me.yard1 = New System.Windows.Forms.TextBox
        Me.par_bg = New System.Windows.Forms.TextBox
        Me.par1 = New System.Windows.Forms.TextBox
        Me.yard_bg = New System.Windows.Forms.TextBox
        Me.sco1 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.put1 = New System.Windows.Forms.TextBox
        Me.memo18 = New System.Windows.Forms.TextBox
        Me.hol2 = New System.Windows.Forms.TextBox
        Me.put18 = New System.Windows.Forms.TextBox
        Me.yard2 = New System.Windows.Forms.TextBox
        Me.sco18 = New System.Windows.Forms.TextBox
        Me.par2 = New System.Windows.Forms.TextBox
        Me.par18 = New System.Windows.Forms.TextBox
        Me.sco2 = New System.Windows.Forms.TextBox
        Me.yard18 = New System.Windows.Forms.TextBox
        Me.put2 = New System.Windows.Forms.TextBox
        Me.hol18 = New System.Windows.Forms.TextBox
        Me.hol3 = New System.Windows.Forms.TextBox
        Me.memo17 = New System.Windows.Forms.TextBox
        Me.yard3 = New System.Windows.Forms.TextBox
        Me.put17 = New System.Windows.Forms.TextBox
        Me.par3 = New System.Windows.Forms.TextBox
        Me.sco17 = New System.Windows.Forms.TextBox
        Me.sco3 = New System.Windows.Forms.TextBox
        Me.par17 = New System.Windows.Forms.TextBox
        Me.put3 = New System.Windows.Forms.TextBox
        Me.yard17 = New System.Windows.Forms.TextBox
        Me.hol4 = New System.Windows.Forms.TextBox
        Me.hol17 = New System.Windows.Forms.TextBox
        Me.yard4 = New System.Windows.Forms.TextBox
        Me.memo16 = New System.Windows.Forms.TextBox
        Me.par4 = New System.Windows.Forms.TextBox
        Me.put16 = New System.Windows.Forms.TextBox
        Me.sco4 = New System.Windows.Forms.TextBox
        Me.sco16 = New System.Windows.Forms.TextBox
        Me.put4 = New System.Windows.Forms.TextBox
        Me.par16 = New System.Windows.Forms.TextBox
        Me.memo = New System.Windows.Forms.TextBox
        Me.yard16 = New System.Windows.Forms.TextBox
        Me.memo1 = New System.Windows.Forms.TextBox
        Me.hol16 = New System.Windows.Forms.TextBox
        Me.memo2 = New System.Windows.Forms.TextBox
        Me.memo15 = New System.Windows.Forms.TextBox
        Me.memo3 = New System.Windows.Forms.TextBox
        Me.put15 = New System.Windows.Forms.TextBox
        Me.memo4 = New System.Windows.Forms.TextBox
        Me.sco15 = New System.Windows.Forms.TextBox
        Me.hol5 = New System.Windows.Forms.TextBox
        Me.par15 = New System.Windows.Forms.TextBox
        Me.yard5 = New System.Windows.Forms.TextBox
        Me.yard15 = New System.Windows.Forms.TextBox
        Me.par5 = New System.Windows.Forms.TextBox
        Me.hol15 = New System.Windows.Forms.TextBox
        Me.sco5 = New System.Windows.Forms.TextBox
        Me.memo14 = New System.Windows.Forms.TextBox
        Me.put5 = New System.Windows.Forms.TextBox
        Me.put14 = New System.Windows.Forms.TextBox
        Me.memo5 = New System.Windows.Forms.TextBox
        Me.sco14 = New System.Windows.Forms.TextBox
        Me.hol6 = New System.Windows.Forms.TextBox
        Me.par14 = New System.Windows.Forms.TextBox
        Me.yard6 = New System.Windows.Forms.TextBox
        Me.yard14 = New System.Windows.Forms.TextBox
        Me.par6 = New System.Windows.Forms.TextBox
        Me.hol14 = New System.Windows.Forms.TextBox
        Me.sco6 = New System.Windows.Forms.TextBox
        Me.memo13 = New System.Windows.Forms.TextBox
        Me.put6 = New System.Windows.Forms.TextBox
        Me.memo12 = New System.Windows.Forms.TextBox
        Me.memo6 = New System.Windows.Forms.TextBox
        Me.memo11 = New System.Windows.Forms.TextBox
        Me.hol7 = New System.Windows.Forms.TextBox
        Me.memo10 = New System.Windows.Forms.TextBox
        Me.yard7 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.par7 = New System.Windows.Forms.TextBox
        Me.put13 = New System.Windows.Forms.TextBox
        Me.sco7 = New System.Windows.Forms.TextBox
        Me.sco13 = New System.Windows.Forms.TextBox
        Me.put7 = New System.Windows.Forms.TextBox
        Me.par13 = New System.Windows.Forms.TextBox
        Me.memo7 = New System.Windows.Forms.TextBox
        Me.yard13 = New System.Windows.Forms.TextBox
        Me.hol8 = New System.Windows.Forms.TextBox
        Me.hol13 = New System.Windows.Forms.TextBox
        Me.yard8 = New System.Windows.Forms.TextBox
        Me.put12 = New System.Windows.Forms.TextBox
        Me.par8 = New System.Windows.Forms.TextBox
        Me.sco12 = New System.Windows.Forms.TextBox
        Me.sco8 = New System.Windows.Forms.TextBox
        Me.par12 = New System.Windows.Forms.TextBox
        Me.put8 = New System.Windows.Forms.TextBox
        Me.yard12 = New System.Windows.Forms.TextBox
        Me.memo8 = New System.Windows.Forms.TextBox
        Me.hol12 = New System.Windows.Forms.TextBox
        Me.hol9 = New System.Windows.Forms.TextBox
        Me.put11 = New System.Windows.Forms.TextBox
        Me.yard9 = New System.Windows.Forms.TextBox
        Me.sco11 = New System.Windows.Forms.TextBox
        Me.par9 = New System.Windows.Forms.TextBox
        Me.par11 = New System.Windows.Forms.TextBox
        Me.sco9 = New System.Windows.Forms.TextBox
        Me.yard11 = New System.Windows.Forms.TextBox
        Me.put9 = New System.Windows.Forms.TextBox
        Me.hol11 = New System.Windows.Forms.TextBox
        Me.memo9 = New System.Windows.Forms.TextBox
        Me.put10 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.sco10 = New System.Windows.Forms.TextBox
        Me.yard_fg = New System.Windows.Forms.TextBox
        Me.par10 = New System.Windows.Forms.TextBox
        Me.par_fg = New System.Windows.Forms.TextBox
        Me.yard10 = New System.Windows.Forms.TextBox
        Me.sco_fg = New System.Windows.Forms.TextBox
        Me.hol10 = New System.Windows.Forms.TextBox
        Me.put_fg = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.course1 = New System.Windows.Forms.ComboBox
        Me.course2 = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.btnDClear = New System.Windows.Forms.Button
        Me.Label18 = New System.Windows.Forms.Label
        Me.txtPt = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.txtDext = New System.Windows.Forms.TextBox
        Me.txtDbac = New System.Windows.Forms.TextBox
        Me.btnDtoroku = New System.Windows.Forms.Button
        Me.txtDfro = New System.Windows.Forms.TextBox
        Me.cboDname = New System.Windows.Forms.ComboBox
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.o19 = New System.Windows.Forms.TextBox
        Me.o20 = New System.Windows.Forms.TextBox
        Me.o21 = New System.Windows.Forms.TextBox
        Me.o22 = New System.Windows.Forms.TextBox
        Me.o23 = New System.Windows.Forms.TextBox
        Me.o24 = New System.Windows.Forms.TextBox
        Me.o25 = New System.Windows.Forms.TextBox
        Me.o26 = New System.Windows.Forms.TextBox
        Me.o27 = New System.Windows.Forms.TextBox
        Me.ob_eg = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.h19 = New System.Windows.Forms.TextBox
        Me.h20 = New System.Windows.Forms.TextBox
        Me.h21 = New System.Windows.Forms.TextBox
        Me.h22 = New System.Windows.Forms.TextBox
        Me.h23 = New System.Windows.Forms.TextBox
        Me.h24 = New System.Windows.Forms.TextBox
        Me.h25 = New System.Windows.Forms.TextBox
        Me.h26 = New System.Windows.Forms.TextBox
        Me.h27 = New System.Windows.Forms.TextBox
        Me.dgvDohan = New System.Windows.Forms.DataGridView
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.course3 = New System.Windows.Forms.ComboBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.hol19 = New System.Windows.Forms.TextBox
        Me.yard19 = New System.Windows.Forms.TextBox
        Me.par19 = New System.Windows.Forms.TextBox
        Me.sco19 = New System.Windows.Forms.TextBox
        Me.put19 = New System.Windows.Forms.TextBox
        Me.hol20 = New System.Windows.Forms.TextBox
        Me.yard20 = New System.Windows.Forms.TextBox
        Me.par20 = New System.Windows.Forms.TextBox
        Me.sco20 = New System.Windows.Forms.TextBox
        Me.put20 = New System.Windows.Forms.TextBox
        Me.hol21 = New System.Windows.Forms.TextBox
        Me.yard21 = New System.Windows.Forms.TextBox
        Me.par21 = New System.Windows.Forms.TextBox
        Me.sco21 = New System.Windows.Forms.TextBox
        Me.put21 = New System.Windows.Forms.TextBox
        Me.hol22 = New System.Windows.Forms.TextBox
        Me.yard22 = New System.Windows.Forms.TextBox
        Me.par22 = New System.Windows.Forms.TextBox
        Me.sco22 = New System.Windows.Forms.TextBox
        Me.put22 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.memo19 = New System.Windows.Forms.TextBox
        Me.memo20 = New System.Windows.Forms.TextBox
        Me.memo21 = New System.Windows.Forms.TextBox
        Me.memo22 = New System.Windows.Forms.TextBox
        Me.hol23 = New System.Windows.Forms.TextBox
        Me.yard23 = New System.Windows.Forms.TextBox
        Me.par23 = New System.Windows.Forms.TextBox
        Me.sco23 = New System.Windows.Forms.TextBox
        Me.put23 = New System.Windows.Forms.TextBox
        Me.memo23 = New System.Windows.Forms.TextBox
        Me.hol24 = New System.Windows.Forms.TextBox
        Me.yard24 = New System.Windows.Forms.TextBox
        Me.par24 = New System.Windows.Forms.TextBox
        Me.sco24 = New System.Windows.Forms.TextBox
        Me.put24 = New System.Windows.Forms.TextBox
        Me.memo24 = New System.Windows.Forms.TextBox
        Me.hol25 = New System.Windows.Forms.TextBox
        Me.yard25 = New System.Windows.Forms.TextBox
        Me.par25 = New System.Windows.Forms.TextBox
        Me.sco25 = New System.Windows.Forms.TextBox
        Me.put25 = New System.Windows.Forms.TextBox
        Me.memo25 = New System.Windows.Forms.TextBox
        Me.hol26 = New System.Windows.Forms.TextBox
        Me.yard26 = New System.Windows.Forms.TextBox
        Me.par26 = New System.Windows.Forms.TextBox
        Me.sco26 = New System.Windows.Forms.TextBox
        Me.put26 = New System.Windows.Forms.TextBox
        Me.memo26 = New System.Windows.Forms.TextBox
        Me.hol27 = New System.Windows.Forms.TextBox
        Me.yard27 = New System.Windows.Forms.TextBox
        Me.par27 = New System.Windows.Forms.TextBox
        Me.sco27 = New System.Windows.Forms.TextBox
        Me.put27 = New System.Windows.Forms.TextBox
        Me.memo27 = New System.Windows.Forms.TextBox
        Me.TextBox137 = New System.Windows.Forms.TextBox
        Me.yard_eg = New System.Windows.Forms.TextBox
        Me.par_eg = New System.Windows.Forms.TextBox
        Me.sco_eg = New System.Windows.Forms.TextBox
        Me.put_eg = New System.Windows.Forms.TextBox
        Me.cancel = New System.Windows.Forms.Button
        Me.ok = New System.Windows.Forms.Button
        Me.cboWind = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.p_day = New System.Windows.Forms.DateTimePicker
        Me.cboWeather = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.cboClub = New System.Windows.Forms.ComboBox
        Me.txtrate = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.tboP = New System.Windows.Forms.TextBox
        Me.wbgP = New System.Windows.Forms.TextBox
        Me.bogP = New System.Windows.Forms.TextBox
        Me.parP = New System.Windows.Forms.TextBox
        Me.barP = New System.Windows.Forms.TextBox
        Me.tbo = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.cbOb = New System.Windows.Forms.CheckBox
        Me.btnKensaku = New System.Windows.Forms.Button
        Me.eglP = New System.Windows.Forms.TextBox
        Me.egl = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.dgvDohan, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'wbg
        '
        Me.wbg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.wbg.Location = New System.Drawing.Point(647, 467)
        Me.wbg.Name = "wbg"
        Me.wbg.ReadOnly = True
        Me.wbg.Size = New System.Drawing.Size(57, 19)
        Me.wbg.TabIndex = 226
        Me.wbg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bog
        '
        Me.bog.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bog.Location = New System.Drawing.Point(591, 467)
        Me.bog.Name = "bog"
        Me.bog.ReadOnly = True
        Me.bog.Size = New System.Drawing.Size(57, 19)
        Me.bog.TabIndex = 225
        Me.bog.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par
        '
        Me.par.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.par.Location = New System.Drawing.Point(535, 467)
        Me.par.Name = "par"
        Me.par.ReadOnly = True
        Me.par.Size = New System.Drawing.Size(57, 19)
        Me.par.TabIndex = 224
        Me.par.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bar
        '
        Me.bar.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bar.Location = New System.Drawing.Point(479, 467)
        Me.bar.Name = "bar"
        Me.bar.ReadOnly = True
        Me.bar.Size = New System.Drawing.Size(57, 19)
        Me.bar.TabIndex = 223
        Me.bar.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox95
        '
        Me.TextBox95.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox95.Location = New System.Drawing.Point(647, 449)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.ReadOnly = True
        Me.TextBox95.Size = New System.Drawing.Size(57, 19)
        Me.TextBox95.TabIndex = 222
        Me.TextBox95.Text = "D.BOGEY"
        Me.TextBox95.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox96
        '
        Me.TextBox96.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox96.Location = New System.Drawing.Point(591, 449)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.ReadOnly = True
        Me.TextBox96.Size = New System.Drawing.Size(57, 19)
        Me.TextBox96.TabIndex = 221
        Me.TextBox96.Text = "BOGEY"
        Me.TextBox96.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox97
        '
        Me.TextBox97.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox97.Location = New System.Drawing.Point(535, 449)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.ReadOnly = True
        Me.TextBox97.Size = New System.Drawing.Size(57, 19)
        Me.TextBox97.TabIndex = 220
        Me.TextBox97.Text = "PAR"
        Me.TextBox97.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox98
        '
        Me.TextBox98.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox98.Location = New System.Drawing.Point(479, 449)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.ReadOnly = True
        Me.TextBox98.Size = New System.Drawing.Size(57, 19)
        Me.TextBox98.TabIndex = 219
        Me.TextBox98.Text = "BARDIE"
        Me.TextBox98.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bo
        '
        Me.bo.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bo.Location = New System.Drawing.Point(313, 503)
        Me.bo.Name = "bo"
        Me.bo.ReadOnly = True
        Me.bo.Size = New System.Drawing.Size(80, 19)
        Me.bo.TabIndex = 218
        Me.bo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'po
        '
        Me.po.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.po.Location = New System.Drawing.Point(313, 485)
        Me.po.Name = "po"
        Me.po.ReadOnly = True
        Me.po.Size = New System.Drawing.Size(80, 19)
        Me.po.TabIndex = 217
        Me.po.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'bs
        '
        Me.bs.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.bs.Location = New System.Drawing.Point(313, 467)
        Me.bs.Name = "bs"
        Me.bs.ReadOnly = True
        Me.bs.Size = New System.Drawing.Size(80, 19)
        Me.bs.TabIndex = 216
        Me.bs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ps
        '
        Me.ps.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ps.Location = New System.Drawing.Point(313, 449)
        Me.ps.Name = "ps"
        Me.ps.ReadOnly = True
        Me.ps.Size = New System.Drawing.Size(80, 19)
        Me.ps.TabIndex = 215
        Me.ps.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox90
        '
        Me.TextBox90.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox90.Location = New System.Drawing.Point(233, 503)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.ReadOnly = True
        Me.TextBox90.Size = New System.Drawing.Size(81, 19)
        Me.TextBox90.TabIndex = 214
        Me.TextBox90.Text = "BO率"
        Me.TextBox90.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox89
        '
        Me.TextBox89.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox89.Location = New System.Drawing.Point(233, 485)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.ReadOnly = True
        Me.TextBox89.Size = New System.Drawing.Size(81, 19)
        Me.TextBox89.TabIndex = 213
        Me.TextBox89.Text = "PO率"
        Me.TextBox89.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox88
        '
        Me.TextBox88.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox88.Location = New System.Drawing.Point(233, 467)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.ReadOnly = True
        Me.TextBox88.Size = New System.Drawing.Size(81, 19)
        Me.TextBox88.TabIndex = 212
        Me.TextBox88.Text = "BS率"
        Me.TextBox88.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox87
        '
        Me.TextBox87.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox87.Location = New System.Drawing.Point(233, 449)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.ReadOnly = True
        Me.TextBox87.Size = New System.Drawing.Size(81, 19)
        Me.TextBox87.TabIndex = 211
        Me.TextBox87.Text = "PS率"
        Me.TextBox87.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(189, 111)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(40, 12)
        Me.Label12.TabIndex = 193
        Me.Label12.Text = "グリーン"
        '
        'pugg
        '
        Me.pugg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pugg.Location = New System.Drawing.Point(112, 502)
        Me.pugg.Name = "pugg"
        Me.pugg.ReadOnly = True
        Me.pugg.Size = New System.Drawing.Size(80, 19)
        Me.pugg.TabIndex = 210
        Me.pugg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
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
        'sgg
        '
        Me.sgg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.sgg.Location = New System.Drawing.Point(112, 485)
        Me.sgg.Name = "sgg"
        Me.sgg.ReadOnly = True
        Me.sgg.Size = New System.Drawing.Size(80, 19)
        Me.sgg.TabIndex = 209
        Me.sgg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 111)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 12)
        Me.Label10.TabIndex = 192
        Me.Label10.Text = "ティー"
        '
        'pgg
        '
        Me.pgg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.pgg.Location = New System.Drawing.Point(112, 467)
        Me.pgg.Name = "pgg"
        Me.pgg.ReadOnly = True
        Me.pgg.Size = New System.Drawing.Size(80, 19)
        Me.pgg.TabIndex = 208
        Me.pgg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ygg
        '
        Me.ygg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ygg.Location = New System.Drawing.Point(112, 449)
        Me.ygg.Name = "ygg"
        Me.ygg.ReadOnly = True
        Me.ygg.Size = New System.Drawing.Size(80, 19)
        Me.ygg.TabIndex = 207
        Me.ygg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox4.Location = New System.Drawing.Point(33, 502)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(80, 19)
        Me.TextBox4.TabIndex = 206
        Me.TextBox4.Text = "PUTT"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox3.Location = New System.Drawing.Point(33, 485)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(80, 19)
        Me.TextBox3.TabIndex = 205
        Me.TextBox3.Text = "SCORE"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox2.Location = New System.Drawing.Point(33, 467)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(80, 19)
        Me.TextBox2.TabIndex = 204
        Me.TextBox2.Text = "PAR"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox1.Location = New System.Drawing.Point(33, 449)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(80, 19)
        Me.TextBox1.TabIndex = 203
        Me.TextBox1.Text = "YARS"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(346, 55)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(73, 12)
        Me.Label9.TabIndex = 202
        Me.Label9.Text = "（○○杯　等）"
        '
        'txtMemo
        '
        Me.txtMemo.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.txtMemo.Location = New System.Drawing.Point(65, 52)
        Me.txtMemo.Name = "txtMemo"
        Me.txtMemo.Size = New System.Drawing.Size(273, 19)
        Me.txtMemo.TabIndex = 4
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(22, 12)
        Me.Label8.TabIndex = 201
        Me.Label8.Text = "メモ"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Location = New System.Drawing.Point(14, 146)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(854, 287)
        Me.TabControl1.TabIndex = 200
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
        Me.TabPage1.Controls.Add(Me.hole)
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
        Me.TabPage1.Controls.Add(Me.course1)
        Me.TabPage1.Controls.Add(Me.course2)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(846, 262)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "FRONT9/BACK9"
        '
        'ob_bg
        '
        Me.ob_bg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.ob_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_bg.Location = New System.Drawing.Point(678, 228)
        Me.ob_bg.Name = "ob_bg"
        Me.ob_bg.ReadOnly = True
        Me.ob_bg.Size = New System.Drawing.Size(40, 19)
        Me.ob_bg.TabIndex = 354
        Me.ob_bg.TabStop = False
        Me.ob_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o18
        '
        Me.o18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o18.Location = New System.Drawing.Point(678, 210)
        Me.o18.MaxLength = 2
        Me.o18.Name = "o18"
        Me.o18.Size = New System.Drawing.Size(40, 19)
        Me.o18.TabIndex = 335
        Me.o18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o17
        '
        Me.o17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o17.Location = New System.Drawing.Point(678, 192)
        Me.o17.MaxLength = 2
        Me.o17.Name = "o17"
        Me.o17.Size = New System.Drawing.Size(40, 19)
        Me.o17.TabIndex = 332
        Me.o17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o16
        '
        Me.o16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o16.Location = New System.Drawing.Point(678, 174)
        Me.o16.MaxLength = 2
        Me.o16.Name = "o16"
        Me.o16.Size = New System.Drawing.Size(40, 19)
        Me.o16.TabIndex = 331
        Me.o16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o15
        '
        Me.o15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o15.Location = New System.Drawing.Point(678, 156)
        Me.o15.MaxLength = 2
        Me.o15.Name = "o15"
        Me.o15.Size = New System.Drawing.Size(40, 19)
        Me.o15.TabIndex = 330
        Me.o15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o14
        '
        Me.o14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o14.Location = New System.Drawing.Point(678, 138)
        Me.o14.MaxLength = 2
        Me.o14.Name = "o14"
        Me.o14.Size = New System.Drawing.Size(40, 19)
        Me.o14.TabIndex = 329
        Me.o14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o13
        '
        Me.o13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o13.Location = New System.Drawing.Point(678, 120)
        Me.o13.MaxLength = 2
        Me.o13.Name = "o13"
        Me.o13.Size = New System.Drawing.Size(40, 19)
        Me.o13.TabIndex = 328
        Me.o13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o12
        '
        Me.o12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o12.Location = New System.Drawing.Point(678, 102)
        Me.o12.MaxLength = 2
        Me.o12.Name = "o12"
        Me.o12.Size = New System.Drawing.Size(40, 19)
        Me.o12.TabIndex = 327
        Me.o12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o11
        '
        Me.o11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o11.Location = New System.Drawing.Point(678, 84)
        Me.o11.MaxLength = 2
        Me.o11.Name = "o11"
        Me.o11.Size = New System.Drawing.Size(40, 19)
        Me.o11.TabIndex = 325
        Me.o11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o10
        '
        Me.o10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o10.Location = New System.Drawing.Point(678, 67)
        Me.o10.MaxLength = 2
        Me.o10.Name = "o10"
        Me.o10.Size = New System.Drawing.Size(40, 19)
        Me.o10.TabIndex = 324
        Me.o10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox135
        '
        Me.TextBox135.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox135.Location = New System.Drawing.Point(678, 49)
        Me.TextBox135.Name = "TextBox135"
        Me.TextBox135.ReadOnly = True
        Me.TextBox135.Size = New System.Drawing.Size(40, 19)
        Me.TextBox135.TabIndex = 353
        Me.TextBox135.TabStop = False
        Me.TextBox135.Text = "OB"
        Me.TextBox135.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h18
        '
        Me.h18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h18.Location = New System.Drawing.Point(467, 210)
        Me.h18.MaxLength = 2
        Me.h18.Name = "h18"
        Me.h18.ReadOnly = True
        Me.h18.Size = New System.Drawing.Size(36, 19)
        Me.h18.TabIndex = 252
        Me.h18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h17
        '
        Me.h17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h17.Location = New System.Drawing.Point(467, 192)
        Me.h17.MaxLength = 2
        Me.h17.Name = "h17"
        Me.h17.ReadOnly = True
        Me.h17.Size = New System.Drawing.Size(36, 19)
        Me.h17.TabIndex = 251
        Me.h17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h16
        '
        Me.h16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h16.Location = New System.Drawing.Point(467, 174)
        Me.h16.MaxLength = 2
        Me.h16.Name = "h16"
        Me.h16.ReadOnly = True
        Me.h16.Size = New System.Drawing.Size(36, 19)
        Me.h16.TabIndex = 248
        Me.h16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h15
        '
        Me.h15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h15.Location = New System.Drawing.Point(467, 156)
        Me.h15.MaxLength = 2
        Me.h15.Name = "h15"
        Me.h15.ReadOnly = True
        Me.h15.Size = New System.Drawing.Size(36, 19)
        Me.h15.TabIndex = 247
        Me.h15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h14
        '
        Me.h14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h14.Location = New System.Drawing.Point(467, 138)
        Me.h14.MaxLength = 2
        Me.h14.Name = "h14"
        Me.h14.ReadOnly = True
        Me.h14.Size = New System.Drawing.Size(36, 19)
        Me.h14.TabIndex = 245
        Me.h14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h13
        '
        Me.h13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h13.Location = New System.Drawing.Point(467, 120)
        Me.h13.MaxLength = 2
        Me.h13.Name = "h13"
        Me.h13.ReadOnly = True
        Me.h13.Size = New System.Drawing.Size(36, 19)
        Me.h13.TabIndex = 244
        Me.h13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h12
        '
        Me.h12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h12.Location = New System.Drawing.Point(467, 102)
        Me.h12.MaxLength = 2
        Me.h12.Name = "h12"
        Me.h12.ReadOnly = True
        Me.h12.Size = New System.Drawing.Size(36, 19)
        Me.h12.TabIndex = 243
        Me.h12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h11
        '
        Me.h11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h11.Location = New System.Drawing.Point(467, 84)
        Me.h11.MaxLength = 2
        Me.h11.Name = "h11"
        Me.h11.ReadOnly = True
        Me.h11.Size = New System.Drawing.Size(36, 19)
        Me.h11.TabIndex = 242
        Me.h11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h10
        '
        Me.h10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h10.Location = New System.Drawing.Point(467, 67)
        Me.h10.MaxLength = 2
        Me.h10.Name = "h10"
        Me.h10.ReadOnly = True
        Me.h10.Size = New System.Drawing.Size(36, 19)
        Me.h10.TabIndex = 241
        Me.h10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox124
        '
        Me.TextBox124.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox124.Location = New System.Drawing.Point(467, 49)
        Me.TextBox124.Name = "TextBox124"
        Me.TextBox124.ReadOnly = True
        Me.TextBox124.Size = New System.Drawing.Size(36, 19)
        Me.TextBox124.TabIndex = 352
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
        Me.TextBox85.TabIndex = 350
        Me.TextBox85.TabStop = False
        Me.TextBox85.Text = "OB"
        Me.TextBox85.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o1
        '
        Me.o1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o1.Location = New System.Drawing.Point(255, 67)
        Me.o1.MaxLength = 2
        Me.o1.Name = "o1"
        Me.o1.Size = New System.Drawing.Size(40, 19)
        Me.o1.TabIndex = 302
        Me.o1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o2
        '
        Me.o2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o2.Location = New System.Drawing.Point(255, 84)
        Me.o2.MaxLength = 2
        Me.o2.Name = "o2"
        Me.o2.Size = New System.Drawing.Size(40, 19)
        Me.o2.TabIndex = 303
        Me.o2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o3
        '
        Me.o3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o3.Location = New System.Drawing.Point(255, 102)
        Me.o3.MaxLength = 2
        Me.o3.Name = "o3"
        Me.o3.Size = New System.Drawing.Size(40, 19)
        Me.o3.TabIndex = 305
        Me.o3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o4
        '
        Me.o4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o4.Location = New System.Drawing.Point(255, 120)
        Me.o4.MaxLength = 2
        Me.o4.Name = "o4"
        Me.o4.Size = New System.Drawing.Size(40, 19)
        Me.o4.TabIndex = 306
        Me.o4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o5
        '
        Me.o5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o5.Location = New System.Drawing.Point(255, 138)
        Me.o5.MaxLength = 2
        Me.o5.Name = "o5"
        Me.o5.Size = New System.Drawing.Size(40, 19)
        Me.o5.TabIndex = 307
        Me.o5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o6
        '
        Me.o6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o6.Location = New System.Drawing.Point(255, 156)
        Me.o6.MaxLength = 2
        Me.o6.Name = "o6"
        Me.o6.Size = New System.Drawing.Size(40, 19)
        Me.o6.TabIndex = 308
        Me.o6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o7
        '
        Me.o7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o7.Location = New System.Drawing.Point(255, 174)
        Me.o7.MaxLength = 2
        Me.o7.Name = "o7"
        Me.o7.Size = New System.Drawing.Size(40, 19)
        Me.o7.TabIndex = 309
        Me.o7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o8
        '
        Me.o8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o8.Location = New System.Drawing.Point(255, 192)
        Me.o8.MaxLength = 2
        Me.o8.Name = "o8"
        Me.o8.Size = New System.Drawing.Size(40, 19)
        Me.o8.TabIndex = 310
        Me.o8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o9
        '
        Me.o9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o9.Location = New System.Drawing.Point(255, 210)
        Me.o9.MaxLength = 2
        Me.o9.Name = "o9"
        Me.o9.Size = New System.Drawing.Size(40, 19)
        Me.o9.TabIndex = 311
        Me.o9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ob_fg
        '
        Me.ob_fg.BackColor = System.Drawing.SystemColors.Window
        Me.ob_fg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_fg.Location = New System.Drawing.Point(255, 228)
        Me.ob_fg.Name = "ob_fg"
        Me.ob_fg.ReadOnly = True
        Me.ob_fg.Size = New System.Drawing.Size(40, 19)
        Me.ob_fg.TabIndex = 351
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
        Me.TextBox86.TabIndex = 345
        Me.TextBox86.TabStop = False
        Me.TextBox86.Text = "HDCP"
        Me.TextBox86.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h1
        '
        Me.h1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h1.Location = New System.Drawing.Point(43, 67)
        Me.h1.MaxLength = 2
        Me.h1.Name = "h1"
        Me.h1.ReadOnly = True
        Me.h1.Size = New System.Drawing.Size(36, 19)
        Me.h1.TabIndex = 186
        Me.h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h2
        '
        Me.h2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h2.Location = New System.Drawing.Point(43, 84)
        Me.h2.MaxLength = 2
        Me.h2.Name = "h2"
        Me.h2.ReadOnly = True
        Me.h2.Size = New System.Drawing.Size(36, 19)
        Me.h2.TabIndex = 188
        Me.h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h3
        '
        Me.h3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h3.Location = New System.Drawing.Point(43, 102)
        Me.h3.MaxLength = 2
        Me.h3.Name = "h3"
        Me.h3.ReadOnly = True
        Me.h3.Size = New System.Drawing.Size(36, 19)
        Me.h3.TabIndex = 189
        Me.h3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h4
        '
        Me.h4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h4.Location = New System.Drawing.Point(43, 120)
        Me.h4.MaxLength = 2
        Me.h4.Name = "h4"
        Me.h4.ReadOnly = True
        Me.h4.Size = New System.Drawing.Size(36, 19)
        Me.h4.TabIndex = 190
        Me.h4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h5
        '
        Me.h5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h5.Location = New System.Drawing.Point(43, 138)
        Me.h5.MaxLength = 2
        Me.h5.Name = "h5"
        Me.h5.ReadOnly = True
        Me.h5.Size = New System.Drawing.Size(36, 19)
        Me.h5.TabIndex = 191
        Me.h5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h6
        '
        Me.h6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h6.Location = New System.Drawing.Point(43, 156)
        Me.h6.MaxLength = 2
        Me.h6.Name = "h6"
        Me.h6.ReadOnly = True
        Me.h6.Size = New System.Drawing.Size(36, 19)
        Me.h6.TabIndex = 192
        Me.h6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h7
        '
        Me.h7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h7.Location = New System.Drawing.Point(43, 174)
        Me.h7.MaxLength = 2
        Me.h7.Name = "h7"
        Me.h7.ReadOnly = True
        Me.h7.Size = New System.Drawing.Size(36, 19)
        Me.h7.TabIndex = 194
        Me.h7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h8
        '
        Me.h8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h8.Location = New System.Drawing.Point(43, 192)
        Me.h8.MaxLength = 2
        Me.h8.Name = "h8"
        Me.h8.ReadOnly = True
        Me.h8.Size = New System.Drawing.Size(36, 19)
        Me.h8.TabIndex = 195
        Me.h8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h9
        '
        Me.h9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h9.Location = New System.Drawing.Point(43, 210)
        Me.h9.MaxLength = 2
        Me.h9.Name = "h9"
        Me.h9.ReadOnly = True
        Me.h9.Size = New System.Drawing.Size(36, 19)
        Me.h9.TabIndex = 196
        Me.h9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox75
        '
        Me.TextBox75.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox75.Location = New System.Drawing.Point(502, 49)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.ReadOnly = True
        Me.TextBox75.Size = New System.Drawing.Size(50, 19)
        Me.TextBox75.TabIndex = 259
        Me.TextBox75.TabStop = False
        Me.TextBox75.Text = "YARD"
        Me.TextBox75.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hole
        '
        Me.hole.BackColor = System.Drawing.SystemColors.Window
        Me.hole.Location = New System.Drawing.Point(8, 49)
        Me.hole.Name = "hole"
        Me.hole.ReadOnly = True
        Me.hole.Size = New System.Drawing.Size(36, 19)
        Me.hole.TabIndex = 181
        Me.hole.TabStop = False
        Me.hole.Text = "HOLE"
        Me.hole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard
        '
        Me.yard.BackColor = System.Drawing.SystemColors.Window
        Me.yard.Location = New System.Drawing.Point(78, 49)
        Me.yard.Name = "yard"
        Me.yard.ReadOnly = True
        Me.yard.Size = New System.Drawing.Size(50, 19)
        Me.yard.TabIndex = 182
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
        Me.p.TabIndex = 183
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
        Me.score.TabIndex = 184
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
        Me.patt.TabIndex = 185
        Me.patt.TabStop = False
        Me.patt.Text = "PUTT"
        Me.patt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put_bg
        '
        Me.put_bg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.put_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put_bg.Location = New System.Drawing.Point(639, 228)
        Me.put_bg.Name = "put_bg"
        Me.put_bg.ReadOnly = True
        Me.put_bg.Size = New System.Drawing.Size(40, 19)
        Me.put_bg.TabIndex = 340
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
        Me.hol1.TabIndex = 187
        Me.hol1.TabStop = False
        Me.hol1.Text = "1"
        Me.hol1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco_bg
        '
        Me.sco_bg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.sco_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco_bg.Location = New System.Drawing.Point(590, 228)
        Me.sco_bg.Name = "sco_bg"
        Me.sco_bg.ReadOnly = True
        Me.sco_bg.Size = New System.Drawing.Size(50, 19)
        Me.sco_bg.TabIndex = 339
        Me.sco_bg.TabStop = False
        Me.sco_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard1
        '
        Me.yard1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard1.Location = New System.Drawing.Point(78, 67)
        Me.yard1.MaxLength = 3
        Me.yard1.Name = "yard1"
        Me.yard1.ReadOnly = True
        Me.yard1.Size = New System.Drawing.Size(50, 19)
        Me.yard1.TabIndex = 198
        Me.yard1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par_bg
        '
        Me.par_bg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.par_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par_bg.Location = New System.Drawing.Point(551, 228)
        Me.par_bg.Name = "par_bg"
        Me.par_bg.ReadOnly = True
        Me.par_bg.Size = New System.Drawing.Size(42, 19)
        Me.par_bg.TabIndex = 336
        Me.par_bg.TabStop = False
        Me.par_bg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par1
        '
        Me.par1.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par1.Location = New System.Drawing.Point(127, 67)
        Me.par1.MaxLength = 2
        Me.par1.Name = "par1"
        Me.par1.ReadOnly = True
        Me.par1.Size = New System.Drawing.Size(42, 19)
        Me.par1.TabIndex = 209
        Me.par1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard_bg
        '
        Me.yard_bg.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.yard_bg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard_bg.Location = New System.Drawing.Point(502, 228)
        Me.yard_bg.Name = "yard_bg"
        Me.yard_bg.ReadOnly = True
        Me.yard_bg.Size = New System.Drawing.Size(50, 19)
        Me.yard_bg.TabIndex = 334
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
        Me.sco1.TabIndex = 219
        Me.sco1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox7.Location = New System.Drawing.Point(432, 228)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.ReadOnly = True
        Me.TextBox7.Size = New System.Drawing.Size(71, 19)
        Me.TextBox7.TabIndex = 333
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
        Me.put1.TabIndex = 230
        Me.put1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo18
        '
        Me.memo18.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo18.Location = New System.Drawing.Point(716, 210)
        Me.memo18.Name = "memo18"
        Me.memo18.Size = New System.Drawing.Size(123, 19)
        Me.memo18.TabIndex = 348
        '
        'hol2
        '
        Me.hol2.BackColor = System.Drawing.SystemColors.Window
        Me.hol2.Location = New System.Drawing.Point(8, 84)
        Me.hol2.Name = "hol2"
        Me.hol2.ReadOnly = True
        Me.hol2.Size = New System.Drawing.Size(36, 19)
        Me.hol2.TabIndex = 193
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
        Me.put18.TabIndex = 301
        Me.put18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard2
        '
        Me.yard2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard2.Location = New System.Drawing.Point(78, 84)
        Me.yard2.MaxLength = 3
        Me.yard2.Name = "yard2"
        Me.yard2.ReadOnly = True
        Me.yard2.Size = New System.Drawing.Size(50, 19)
        Me.yard2.TabIndex = 199
        Me.yard2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco18
        '
        Me.sco18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco18.Location = New System.Drawing.Point(590, 210)
        Me.sco18.MaxLength = 2
        Me.sco18.Name = "sco18"
        Me.sco18.Size = New System.Drawing.Size(50, 19)
        Me.sco18.TabIndex = 290
        Me.sco18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par2
        '
        Me.par2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par2.Location = New System.Drawing.Point(127, 84)
        Me.par2.MaxLength = 2
        Me.par2.Name = "par2"
        Me.par2.ReadOnly = True
        Me.par2.Size = New System.Drawing.Size(42, 19)
        Me.par2.TabIndex = 210
        Me.par2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par18
        '
        Me.par18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par18.Location = New System.Drawing.Point(551, 210)
        Me.par18.MaxLength = 2
        Me.par18.Name = "par18"
        Me.par18.ReadOnly = True
        Me.par18.Size = New System.Drawing.Size(42, 19)
        Me.par18.TabIndex = 279
        Me.par18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco2
        '
        Me.sco2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco2.Location = New System.Drawing.Point(167, 84)
        Me.sco2.MaxLength = 2
        Me.sco2.Name = "sco2"
        Me.sco2.Size = New System.Drawing.Size(50, 19)
        Me.sco2.TabIndex = 220
        Me.sco2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard18
        '
        Me.yard18.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard18.Location = New System.Drawing.Point(502, 210)
        Me.yard18.MaxLength = 3
        Me.yard18.Name = "yard18"
        Me.yard18.ReadOnly = True
        Me.yard18.Size = New System.Drawing.Size(50, 19)
        Me.yard18.TabIndex = 269
        Me.yard18.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put2
        '
        Me.put2.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put2.Location = New System.Drawing.Point(216, 84)
        Me.put2.MaxLength = 2
        Me.put2.Name = "put2"
        Me.put2.Size = New System.Drawing.Size(40, 19)
        Me.put2.TabIndex = 231
        Me.put2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol18
        '
        Me.hol18.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol18.Location = New System.Drawing.Point(432, 210)
        Me.hol18.Name = "hol18"
        Me.hol18.ReadOnly = True
        Me.hol18.Size = New System.Drawing.Size(36, 19)
        Me.hol18.TabIndex = 326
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
        Me.hol3.TabIndex = 197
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
        Me.memo17.TabIndex = 347
        '
        'yard3
        '
        Me.yard3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard3.Location = New System.Drawing.Point(78, 102)
        Me.yard3.MaxLength = 3
        Me.yard3.Name = "yard3"
        Me.yard3.ReadOnly = True
        Me.yard3.Size = New System.Drawing.Size(50, 19)
        Me.yard3.TabIndex = 200
        Me.yard3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put17
        '
        Me.put17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put17.Location = New System.Drawing.Point(639, 192)
        Me.put17.MaxLength = 2
        Me.put17.Name = "put17"
        Me.put17.Size = New System.Drawing.Size(40, 19)
        Me.put17.TabIndex = 300
        Me.put17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par3
        '
        Me.par3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par3.Location = New System.Drawing.Point(127, 102)
        Me.par3.MaxLength = 2
        Me.par3.Name = "par3"
        Me.par3.ReadOnly = True
        Me.par3.Size = New System.Drawing.Size(42, 19)
        Me.par3.TabIndex = 211
        Me.par3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco17
        '
        Me.sco17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco17.Location = New System.Drawing.Point(590, 192)
        Me.sco17.MaxLength = 2
        Me.sco17.Name = "sco17"
        Me.sco17.Size = New System.Drawing.Size(50, 19)
        Me.sco17.TabIndex = 289
        Me.sco17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco3
        '
        Me.sco3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco3.Location = New System.Drawing.Point(167, 102)
        Me.sco3.MaxLength = 2
        Me.sco3.Name = "sco3"
        Me.sco3.Size = New System.Drawing.Size(50, 19)
        Me.sco3.TabIndex = 222
        Me.sco3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par17
        '
        Me.par17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par17.Location = New System.Drawing.Point(551, 192)
        Me.par17.MaxLength = 2
        Me.par17.Name = "par17"
        Me.par17.ReadOnly = True
        Me.par17.Size = New System.Drawing.Size(42, 19)
        Me.par17.TabIndex = 278
        Me.par17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put3
        '
        Me.put3.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put3.Location = New System.Drawing.Point(216, 102)
        Me.put3.MaxLength = 2
        Me.put3.Name = "put3"
        Me.put3.Size = New System.Drawing.Size(40, 19)
        Me.put3.TabIndex = 232
        Me.put3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard17
        '
        Me.yard17.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard17.Location = New System.Drawing.Point(502, 192)
        Me.yard17.MaxLength = 3
        Me.yard17.Name = "yard17"
        Me.yard17.ReadOnly = True
        Me.yard17.Size = New System.Drawing.Size(50, 19)
        Me.yard17.TabIndex = 268
        Me.yard17.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol4
        '
        Me.hol4.BackColor = System.Drawing.SystemColors.Window
        Me.hol4.Location = New System.Drawing.Point(8, 120)
        Me.hol4.Name = "hol4"
        Me.hol4.ReadOnly = True
        Me.hol4.Size = New System.Drawing.Size(36, 19)
        Me.hol4.TabIndex = 204
        Me.hol4.TabStop = False
        Me.hol4.Text = "4"
        Me.hol4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol17
        '
        Me.hol17.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol17.Location = New System.Drawing.Point(432, 192)
        Me.hol17.Name = "hol17"
        Me.hol17.ReadOnly = True
        Me.hol17.Size = New System.Drawing.Size(36, 19)
        Me.hol17.TabIndex = 319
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
        Me.yard4.ReadOnly = True
        Me.yard4.Size = New System.Drawing.Size(50, 19)
        Me.yard4.TabIndex = 201
        Me.yard4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo16
        '
        Me.memo16.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo16.Location = New System.Drawing.Point(716, 174)
        Me.memo16.Name = "memo16"
        Me.memo16.Size = New System.Drawing.Size(123, 19)
        Me.memo16.TabIndex = 346
        '
        'par4
        '
        Me.par4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par4.Location = New System.Drawing.Point(127, 120)
        Me.par4.MaxLength = 2
        Me.par4.Name = "par4"
        Me.par4.ReadOnly = True
        Me.par4.Size = New System.Drawing.Size(42, 19)
        Me.par4.TabIndex = 212
        Me.par4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put16
        '
        Me.put16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put16.Location = New System.Drawing.Point(639, 174)
        Me.put16.MaxLength = 2
        Me.put16.Name = "put16"
        Me.put16.Size = New System.Drawing.Size(40, 19)
        Me.put16.TabIndex = 299
        Me.put16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco4
        '
        Me.sco4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco4.Location = New System.Drawing.Point(167, 120)
        Me.sco4.MaxLength = 2
        Me.sco4.Name = "sco4"
        Me.sco4.Size = New System.Drawing.Size(50, 19)
        Me.sco4.TabIndex = 223
        Me.sco4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco16
        '
        Me.sco16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco16.Location = New System.Drawing.Point(590, 174)
        Me.sco16.MaxLength = 2
        Me.sco16.Name = "sco16"
        Me.sco16.Size = New System.Drawing.Size(50, 19)
        Me.sco16.TabIndex = 288
        Me.sco16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put4
        '
        Me.put4.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put4.Location = New System.Drawing.Point(216, 120)
        Me.put4.MaxLength = 2
        Me.put4.Name = "put4"
        Me.put4.Size = New System.Drawing.Size(40, 19)
        Me.put4.TabIndex = 233
        Me.put4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par16
        '
        Me.par16.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par16.Location = New System.Drawing.Point(551, 174)
        Me.par16.MaxLength = 2
        Me.par16.Name = "par16"
        Me.par16.ReadOnly = True
        Me.par16.Size = New System.Drawing.Size(42, 19)
        Me.par16.TabIndex = 277
        Me.par16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo
        '
        Me.memo.BackColor = System.Drawing.SystemColors.Window
        Me.memo.Location = New System.Drawing.Point(294, 49)
        Me.memo.Name = "memo"
        Me.memo.ReadOnly = True
        Me.memo.Size = New System.Drawing.Size(123, 19)
        Me.memo.TabIndex = 208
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
        Me.yard16.ReadOnly = True
        Me.yard16.Size = New System.Drawing.Size(50, 19)
        Me.yard16.TabIndex = 266
        Me.yard16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo1
        '
        Me.memo1.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo1.Location = New System.Drawing.Point(294, 67)
        Me.memo1.Name = "memo1"
        Me.memo1.Size = New System.Drawing.Size(123, 19)
        Me.memo1.TabIndex = 313
        '
        'hol16
        '
        Me.hol16.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol16.Location = New System.Drawing.Point(432, 174)
        Me.hol16.Name = "hol16"
        Me.hol16.ReadOnly = True
        Me.hol16.Size = New System.Drawing.Size(36, 19)
        Me.hol16.TabIndex = 312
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
        Me.memo2.TabIndex = 314
        '
        'memo15
        '
        Me.memo15.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo15.Location = New System.Drawing.Point(716, 156)
        Me.memo15.Name = "memo15"
        Me.memo15.Size = New System.Drawing.Size(123, 19)
        Me.memo15.TabIndex = 344
        '
        'memo3
        '
        Me.memo3.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo3.Location = New System.Drawing.Point(294, 102)
        Me.memo3.Name = "memo3"
        Me.memo3.Size = New System.Drawing.Size(123, 19)
        Me.memo3.TabIndex = 315
        '
        'put15
        '
        Me.put15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put15.Location = New System.Drawing.Point(639, 156)
        Me.put15.MaxLength = 2
        Me.put15.Name = "put15"
        Me.put15.Size = New System.Drawing.Size(40, 19)
        Me.put15.TabIndex = 298
        Me.put15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo4
        '
        Me.memo4.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo4.Location = New System.Drawing.Point(294, 120)
        Me.memo4.Name = "memo4"
        Me.memo4.Size = New System.Drawing.Size(123, 19)
        Me.memo4.TabIndex = 316
        '
        'sco15
        '
        Me.sco15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco15.Location = New System.Drawing.Point(590, 156)
        Me.sco15.MaxLength = 2
        Me.sco15.Name = "sco15"
        Me.sco15.Size = New System.Drawing.Size(50, 19)
        Me.sco15.TabIndex = 287
        Me.sco15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol5
        '
        Me.hol5.BackColor = System.Drawing.SystemColors.Window
        Me.hol5.Location = New System.Drawing.Point(8, 138)
        Me.hol5.Name = "hol5"
        Me.hol5.ReadOnly = True
        Me.hol5.Size = New System.Drawing.Size(36, 19)
        Me.hol5.TabIndex = 214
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
        Me.par15.ReadOnly = True
        Me.par15.Size = New System.Drawing.Size(42, 19)
        Me.par15.TabIndex = 276
        Me.par15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard5
        '
        Me.yard5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard5.Location = New System.Drawing.Point(78, 138)
        Me.yard5.MaxLength = 3
        Me.yard5.Name = "yard5"
        Me.yard5.ReadOnly = True
        Me.yard5.Size = New System.Drawing.Size(50, 19)
        Me.yard5.TabIndex = 202
        Me.yard5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard15
        '
        Me.yard15.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard15.Location = New System.Drawing.Point(502, 156)
        Me.yard15.MaxLength = 3
        Me.yard15.Name = "yard15"
        Me.yard15.ReadOnly = True
        Me.yard15.Size = New System.Drawing.Size(50, 19)
        Me.yard15.TabIndex = 264
        Me.yard15.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par5
        '
        Me.par5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par5.Location = New System.Drawing.Point(127, 138)
        Me.par5.MaxLength = 2
        Me.par5.Name = "par5"
        Me.par5.ReadOnly = True
        Me.par5.Size = New System.Drawing.Size(42, 19)
        Me.par5.TabIndex = 213
        Me.par5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol15
        '
        Me.hol15.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol15.Location = New System.Drawing.Point(432, 156)
        Me.hol15.Name = "hol15"
        Me.hol15.ReadOnly = True
        Me.hol15.Size = New System.Drawing.Size(36, 19)
        Me.hol15.TabIndex = 304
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
        Me.sco5.TabIndex = 224
        Me.sco5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo14
        '
        Me.memo14.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo14.Location = New System.Drawing.Point(716, 138)
        Me.memo14.Name = "memo14"
        Me.memo14.Size = New System.Drawing.Size(123, 19)
        Me.memo14.TabIndex = 343
        '
        'put5
        '
        Me.put5.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put5.Location = New System.Drawing.Point(216, 138)
        Me.put5.MaxLength = 2
        Me.put5.Name = "put5"
        Me.put5.Size = New System.Drawing.Size(40, 19)
        Me.put5.TabIndex = 235
        Me.put5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put14
        '
        Me.put14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put14.Location = New System.Drawing.Point(639, 138)
        Me.put14.MaxLength = 2
        Me.put14.Name = "put14"
        Me.put14.Size = New System.Drawing.Size(40, 19)
        Me.put14.TabIndex = 296
        Me.put14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo5
        '
        Me.memo5.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo5.Location = New System.Drawing.Point(294, 138)
        Me.memo5.Name = "memo5"
        Me.memo5.Size = New System.Drawing.Size(123, 19)
        Me.memo5.TabIndex = 317
        '
        'sco14
        '
        Me.sco14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco14.Location = New System.Drawing.Point(590, 138)
        Me.sco14.MaxLength = 2
        Me.sco14.Name = "sco14"
        Me.sco14.Size = New System.Drawing.Size(50, 19)
        Me.sco14.TabIndex = 285
        Me.sco14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol6
        '
        Me.hol6.BackColor = System.Drawing.SystemColors.Window
        Me.hol6.Location = New System.Drawing.Point(8, 156)
        Me.hol6.Name = "hol6"
        Me.hol6.ReadOnly = True
        Me.hol6.Size = New System.Drawing.Size(36, 19)
        Me.hol6.TabIndex = 221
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
        Me.par14.ReadOnly = True
        Me.par14.Size = New System.Drawing.Size(42, 19)
        Me.par14.TabIndex = 275
        Me.par14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard6
        '
        Me.yard6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard6.Location = New System.Drawing.Point(78, 156)
        Me.yard6.MaxLength = 3
        Me.yard6.Name = "yard6"
        Me.yard6.ReadOnly = True
        Me.yard6.Size = New System.Drawing.Size(50, 19)
        Me.yard6.TabIndex = 203
        Me.yard6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard14
        '
        Me.yard14.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard14.Location = New System.Drawing.Point(502, 138)
        Me.yard14.MaxLength = 3
        Me.yard14.Name = "yard14"
        Me.yard14.ReadOnly = True
        Me.yard14.Size = New System.Drawing.Size(50, 19)
        Me.yard14.TabIndex = 261
        Me.yard14.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par6
        '
        Me.par6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par6.Location = New System.Drawing.Point(127, 156)
        Me.par6.MaxLength = 2
        Me.par6.Name = "par6"
        Me.par6.ReadOnly = True
        Me.par6.Size = New System.Drawing.Size(42, 19)
        Me.par6.TabIndex = 215
        Me.par6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol14
        '
        Me.hol14.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol14.Location = New System.Drawing.Point(432, 138)
        Me.hol14.Name = "hol14"
        Me.hol14.ReadOnly = True
        Me.hol14.Size = New System.Drawing.Size(36, 19)
        Me.hol14.TabIndex = 297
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
        Me.sco6.TabIndex = 225
        Me.sco6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo13
        '
        Me.memo13.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo13.Location = New System.Drawing.Point(716, 120)
        Me.memo13.Name = "memo13"
        Me.memo13.Size = New System.Drawing.Size(123, 19)
        Me.memo13.TabIndex = 342
        '
        'put6
        '
        Me.put6.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put6.Location = New System.Drawing.Point(216, 156)
        Me.put6.MaxLength = 2
        Me.put6.Name = "put6"
        Me.put6.Size = New System.Drawing.Size(40, 19)
        Me.put6.TabIndex = 236
        Me.put6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo12
        '
        Me.memo12.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo12.Location = New System.Drawing.Point(716, 102)
        Me.memo12.Name = "memo12"
        Me.memo12.Size = New System.Drawing.Size(123, 19)
        Me.memo12.TabIndex = 341
        '
        'memo6
        '
        Me.memo6.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo6.Location = New System.Drawing.Point(294, 156)
        Me.memo6.Name = "memo6"
        Me.memo6.Size = New System.Drawing.Size(123, 19)
        Me.memo6.TabIndex = 318
        '
        'memo11
        '
        Me.memo11.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo11.Location = New System.Drawing.Point(716, 84)
        Me.memo11.Name = "memo11"
        Me.memo11.Size = New System.Drawing.Size(123, 19)
        Me.memo11.TabIndex = 338
        '
        'hol7
        '
        Me.hol7.BackColor = System.Drawing.SystemColors.Window
        Me.hol7.Location = New System.Drawing.Point(8, 174)
        Me.hol7.Name = "hol7"
        Me.hol7.ReadOnly = True
        Me.hol7.Size = New System.Drawing.Size(36, 19)
        Me.hol7.TabIndex = 227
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
        Me.memo10.TabIndex = 337
        '
        'yard7
        '
        Me.yard7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard7.Location = New System.Drawing.Point(78, 174)
        Me.yard7.MaxLength = 3
        Me.yard7.Name = "yard7"
        Me.yard7.ReadOnly = True
        Me.yard7.Size = New System.Drawing.Size(50, 19)
        Me.yard7.TabIndex = 205
        Me.yard7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox49
        '
        Me.TextBox49.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox49.Location = New System.Drawing.Point(716, 49)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.ReadOnly = True
        Me.TextBox49.Size = New System.Drawing.Size(123, 19)
        Me.TextBox49.TabIndex = 292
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
        Me.par7.ReadOnly = True
        Me.par7.Size = New System.Drawing.Size(42, 19)
        Me.par7.TabIndex = 216
        Me.par7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put13
        '
        Me.put13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put13.Location = New System.Drawing.Point(639, 120)
        Me.put13.MaxLength = 2
        Me.put13.Name = "put13"
        Me.put13.Size = New System.Drawing.Size(40, 19)
        Me.put13.TabIndex = 295
        Me.put13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco7
        '
        Me.sco7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco7.Location = New System.Drawing.Point(167, 174)
        Me.sco7.MaxLength = 2
        Me.sco7.Name = "sco7"
        Me.sco7.Size = New System.Drawing.Size(50, 19)
        Me.sco7.TabIndex = 226
        Me.sco7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco13
        '
        Me.sco13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco13.Location = New System.Drawing.Point(590, 120)
        Me.sco13.MaxLength = 2
        Me.sco13.Name = "sco13"
        Me.sco13.Size = New System.Drawing.Size(50, 19)
        Me.sco13.TabIndex = 284
        Me.sco13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put7
        '
        Me.put7.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put7.Location = New System.Drawing.Point(216, 174)
        Me.put7.MaxLength = 2
        Me.put7.Name = "put7"
        Me.put7.Size = New System.Drawing.Size(40, 19)
        Me.put7.TabIndex = 237
        Me.put7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par13
        '
        Me.par13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par13.Location = New System.Drawing.Point(551, 120)
        Me.par13.MaxLength = 2
        Me.par13.Name = "par13"
        Me.par13.ReadOnly = True
        Me.par13.Size = New System.Drawing.Size(42, 19)
        Me.par13.TabIndex = 274
        Me.par13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo7
        '
        Me.memo7.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo7.Location = New System.Drawing.Point(294, 174)
        Me.memo7.Name = "memo7"
        Me.memo7.Size = New System.Drawing.Size(123, 19)
        Me.memo7.TabIndex = 320
        '
        'yard13
        '
        Me.yard13.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard13.Location = New System.Drawing.Point(502, 120)
        Me.yard13.MaxLength = 3
        Me.yard13.Name = "yard13"
        Me.yard13.ReadOnly = True
        Me.yard13.Size = New System.Drawing.Size(50, 19)
        Me.yard13.TabIndex = 260
        Me.yard13.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol8
        '
        Me.hol8.BackColor = System.Drawing.SystemColors.Window
        Me.hol8.Location = New System.Drawing.Point(8, 192)
        Me.hol8.Name = "hol8"
        Me.hol8.ReadOnly = True
        Me.hol8.Size = New System.Drawing.Size(36, 19)
        Me.hol8.TabIndex = 234
        Me.hol8.TabStop = False
        Me.hol8.Text = "8"
        Me.hol8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol13
        '
        Me.hol13.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol13.Location = New System.Drawing.Point(432, 120)
        Me.hol13.Name = "hol13"
        Me.hol13.ReadOnly = True
        Me.hol13.Size = New System.Drawing.Size(36, 19)
        Me.hol13.TabIndex = 286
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
        Me.yard8.ReadOnly = True
        Me.yard8.Size = New System.Drawing.Size(50, 19)
        Me.yard8.TabIndex = 206
        Me.yard8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put12
        '
        Me.put12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put12.Location = New System.Drawing.Point(639, 102)
        Me.put12.MaxLength = 2
        Me.put12.Name = "put12"
        Me.put12.Size = New System.Drawing.Size(40, 19)
        Me.put12.TabIndex = 294
        Me.put12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par8
        '
        Me.par8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par8.Location = New System.Drawing.Point(127, 192)
        Me.par8.MaxLength = 2
        Me.par8.Name = "par8"
        Me.par8.ReadOnly = True
        Me.par8.Size = New System.Drawing.Size(42, 19)
        Me.par8.TabIndex = 217
        Me.par8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco12
        '
        Me.sco12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco12.Location = New System.Drawing.Point(590, 102)
        Me.sco12.MaxLength = 2
        Me.sco12.Name = "sco12"
        Me.sco12.Size = New System.Drawing.Size(50, 19)
        Me.sco12.TabIndex = 283
        Me.sco12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco8
        '
        Me.sco8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco8.Location = New System.Drawing.Point(167, 192)
        Me.sco8.MaxLength = 2
        Me.sco8.Name = "sco8"
        Me.sco8.Size = New System.Drawing.Size(50, 19)
        Me.sco8.TabIndex = 228
        Me.sco8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par12
        '
        Me.par12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par12.Location = New System.Drawing.Point(551, 102)
        Me.par12.MaxLength = 2
        Me.par12.Name = "par12"
        Me.par12.ReadOnly = True
        Me.par12.Size = New System.Drawing.Size(42, 19)
        Me.par12.TabIndex = 272
        Me.par12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put8
        '
        Me.put8.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put8.Location = New System.Drawing.Point(216, 192)
        Me.put8.MaxLength = 2
        Me.put8.Name = "put8"
        Me.put8.Size = New System.Drawing.Size(40, 19)
        Me.put8.TabIndex = 238
        Me.put8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard12
        '
        Me.yard12.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard12.Location = New System.Drawing.Point(502, 102)
        Me.yard12.MaxLength = 3
        Me.yard12.Name = "yard12"
        Me.yard12.ReadOnly = True
        Me.yard12.Size = New System.Drawing.Size(50, 19)
        Me.yard12.TabIndex = 257
        Me.yard12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo8
        '
        Me.memo8.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo8.Location = New System.Drawing.Point(294, 192)
        Me.memo8.Name = "memo8"
        Me.memo8.Size = New System.Drawing.Size(123, 19)
        Me.memo8.TabIndex = 321
        '
        'hol12
        '
        Me.hol12.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol12.Location = New System.Drawing.Point(432, 102)
        Me.hol12.Name = "hol12"
        Me.hol12.ReadOnly = True
        Me.hol12.Size = New System.Drawing.Size(36, 19)
        Me.hol12.TabIndex = 280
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
        Me.hol9.TabIndex = 240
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
        Me.put11.TabIndex = 293
        Me.put11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard9
        '
        Me.yard9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard9.Location = New System.Drawing.Point(78, 210)
        Me.yard9.MaxLength = 3
        Me.yard9.Name = "yard9"
        Me.yard9.ReadOnly = True
        Me.yard9.Size = New System.Drawing.Size(50, 19)
        Me.yard9.TabIndex = 207
        Me.yard9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco11
        '
        Me.sco11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco11.Location = New System.Drawing.Point(590, 84)
        Me.sco11.MaxLength = 2
        Me.sco11.Name = "sco11"
        Me.sco11.Size = New System.Drawing.Size(50, 19)
        Me.sco11.TabIndex = 282
        Me.sco11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par9
        '
        Me.par9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par9.Location = New System.Drawing.Point(127, 210)
        Me.par9.MaxLength = 2
        Me.par9.Name = "par9"
        Me.par9.ReadOnly = True
        Me.par9.Size = New System.Drawing.Size(42, 19)
        Me.par9.TabIndex = 218
        Me.par9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par11
        '
        Me.par11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par11.Location = New System.Drawing.Point(551, 84)
        Me.par11.MaxLength = 2
        Me.par11.Name = "par11"
        Me.par11.ReadOnly = True
        Me.par11.Size = New System.Drawing.Size(42, 19)
        Me.par11.TabIndex = 271
        Me.par11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco9
        '
        Me.sco9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco9.Location = New System.Drawing.Point(167, 210)
        Me.sco9.MaxLength = 2
        Me.sco9.Name = "sco9"
        Me.sco9.Size = New System.Drawing.Size(50, 19)
        Me.sco9.TabIndex = 229
        Me.sco9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard11
        '
        Me.yard11.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard11.Location = New System.Drawing.Point(502, 84)
        Me.yard11.MaxLength = 3
        Me.yard11.Name = "yard11"
        Me.yard11.ReadOnly = True
        Me.yard11.Size = New System.Drawing.Size(50, 19)
        Me.yard11.TabIndex = 256
        Me.yard11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put9
        '
        Me.put9.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put9.Location = New System.Drawing.Point(216, 210)
        Me.put9.MaxLength = 2
        Me.put9.Name = "put9"
        Me.put9.Size = New System.Drawing.Size(40, 19)
        Me.put9.TabIndex = 239
        Me.put9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol11
        '
        Me.hol11.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol11.Location = New System.Drawing.Point(432, 84)
        Me.hol11.Name = "hol11"
        Me.hol11.ReadOnly = True
        Me.hol11.Size = New System.Drawing.Size(36, 19)
        Me.hol11.TabIndex = 273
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
        Me.memo9.TabIndex = 322
        '
        'put10
        '
        Me.put10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put10.Location = New System.Drawing.Point(639, 67)
        Me.put10.MaxLength = 2
        Me.put10.Name = "put10"
        Me.put10.Size = New System.Drawing.Size(40, 19)
        Me.put10.TabIndex = 291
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
        Me.TextBox60.TabIndex = 246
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
        Me.sco10.TabIndex = 281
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
        Me.yard_fg.TabIndex = 249
        Me.yard_fg.TabStop = False
        Me.yard_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par10
        '
        Me.par10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par10.Location = New System.Drawing.Point(551, 67)
        Me.par10.MaxLength = 2
        Me.par10.Name = "par10"
        Me.par10.ReadOnly = True
        Me.par10.Size = New System.Drawing.Size(42, 19)
        Me.par10.TabIndex = 270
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
        Me.par_fg.TabIndex = 250
        Me.par_fg.TabStop = False
        Me.par_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard10
        '
        Me.yard10.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard10.Location = New System.Drawing.Point(502, 67)
        Me.yard10.MaxLength = 3
        Me.yard10.Name = "yard10"
        Me.yard10.ReadOnly = True
        Me.yard10.Size = New System.Drawing.Size(50, 19)
        Me.yard10.TabIndex = 255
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
        Me.sco_fg.TabIndex = 253
        Me.sco_fg.TabStop = False
        Me.sco_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol10
        '
        Me.hol10.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.hol10.Location = New System.Drawing.Point(432, 67)
        Me.hol10.Name = "hol10"
        Me.hol10.ReadOnly = True
        Me.hol10.Size = New System.Drawing.Size(36, 19)
        Me.hol10.TabIndex = 267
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
        Me.put_fg.TabIndex = 254
        Me.put_fg.TabStop = False
        Me.put_fg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox72
        '
        Me.TextBox72.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox72.Location = New System.Drawing.Point(639, 49)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.ReadOnly = True
        Me.TextBox72.Size = New System.Drawing.Size(40, 19)
        Me.TextBox72.TabIndex = 265
        Me.TextBox72.TabStop = False
        Me.TextBox72.Text = "PUTT"
        Me.TextBox72.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox73
        '
        Me.TextBox73.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox73.Location = New System.Drawing.Point(590, 49)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.ReadOnly = True
        Me.TextBox73.Size = New System.Drawing.Size(50, 19)
        Me.TextBox73.TabIndex = 263
        Me.TextBox73.TabStop = False
        Me.TextBox73.Text = "SCORE"
        Me.TextBox73.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox76
        '
        Me.TextBox76.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox76.Location = New System.Drawing.Point(432, 49)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.ReadOnly = True
        Me.TextBox76.Size = New System.Drawing.Size(36, 19)
        Me.TextBox76.TabIndex = 258
        Me.TextBox76.TabStop = False
        Me.TextBox76.Text = "HOLE"
        Me.TextBox76.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox74
        '
        Me.TextBox74.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox74.Location = New System.Drawing.Point(550, 49)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.ReadOnly = True
        Me.TextBox74.Size = New System.Drawing.Size(42, 19)
        Me.TextBox74.TabIndex = 262
        Me.TextBox74.TabStop = False
        Me.TextBox74.Text = "PAR"
        Me.TextBox74.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'course1
        '
        Me.course1.FormattingEnabled = True
        Me.course1.Location = New System.Drawing.Point(29, 12)
        Me.course1.Name = "course1"
        Me.course1.Size = New System.Drawing.Size(200, 20)
        Me.course1.TabIndex = 10
        '
        'course2
        '
        Me.course2.FormattingEnabled = True
        Me.course2.Location = New System.Drawing.Point(453, 12)
        Me.course2.Name = "course2"
        Me.course2.Size = New System.Drawing.Size(200, 20)
        Me.course2.TabIndex = 11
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
        Me.Label3.Location = New System.Drawing.Point(656, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 12)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "コース"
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
        Me.TabPage2.Controls.Add(Me.txtDext)
        Me.TabPage2.Controls.Add(Me.txtDbac)
        Me.TabPage2.Controls.Add(Me.btnDtoroku)
        Me.TabPage2.Controls.Add(Me.txtDfro)
        Me.TabPage2.Controls.Add(Me.cboDname)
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
        Me.TabPage2.Controls.Add(Me.dgvDohan)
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
        Me.btnDClear.TabIndex = 312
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
        Me.Label18.TabIndex = 311
        Me.Label18.Text = "収支pt."
        '
        'txtPt
        '
        Me.txtPt.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtPt.Location = New System.Drawing.Point(719, 39)
        Me.txtPt.MaxLength = 6
        Me.txtPt.Name = "txtPt"
        Me.txtPt.Size = New System.Drawing.Size(53, 19)
        Me.txtPt.TabIndex = 424
        Me.txtPt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(663, 19)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(48, 12)
        Me.Label17.TabIndex = 309
        Me.Label17.Text = "EXTRA9"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(617, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(42, 12)
        Me.Label16.TabIndex = 308
        Me.Label16.Text = "BACK9"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(563, 19)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(49, 12)
        Me.Label15.TabIndex = 307
        Me.Label15.Text = "FRONT9"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(466, 19)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 306
        Me.Label14.Text = "同伴者名"
        '
        'txtDext
        '
        Me.txtDext.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDext.Location = New System.Drawing.Point(664, 39)
        Me.txtDext.MaxLength = 3
        Me.txtDext.Name = "txtDext"
        Me.txtDext.Size = New System.Drawing.Size(48, 19)
        Me.txtDext.TabIndex = 423
        Me.txtDext.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'txtDbac
        '
        Me.txtDbac.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtDbac.Location = New System.Drawing.Point(614, 39)
        Me.txtDbac.MaxLength = 3
        Me.txtDbac.Name = "txtDbac"
        Me.txtDbac.Size = New System.Drawing.Size(48, 19)
        Me.txtDbac.TabIndex = 422
        Me.txtDbac.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'btnDtoroku
        '
        Me.btnDtoroku.Location = New System.Drawing.Point(783, 38)
        Me.btnDtoroku.Name = "btnDtoroku"
        Me.btnDtoroku.Size = New System.Drawing.Size(51, 21)
        Me.btnDtoroku.TabIndex = 425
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
        Me.txtDfro.TabIndex = 421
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
        Me.cboDname.TabIndex = 420
        '
        'TextBox106
        '
        Me.TextBox106.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox106.Location = New System.Drawing.Point(255, 48)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.ReadOnly = True
        Me.TextBox106.Size = New System.Drawing.Size(40, 19)
        Me.TextBox106.TabIndex = 290
        Me.TextBox106.TabStop = False
        Me.TextBox106.Text = "OB"
        Me.TextBox106.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o19
        '
        Me.o19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o19.Location = New System.Drawing.Point(255, 66)
        Me.o19.MaxLength = 2
        Me.o19.Name = "o19"
        Me.o19.Size = New System.Drawing.Size(40, 19)
        Me.o19.TabIndex = 400
        Me.o19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o20
        '
        Me.o20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o20.Location = New System.Drawing.Point(255, 83)
        Me.o20.MaxLength = 2
        Me.o20.Name = "o20"
        Me.o20.Size = New System.Drawing.Size(40, 19)
        Me.o20.TabIndex = 401
        Me.o20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o21
        '
        Me.o21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o21.Location = New System.Drawing.Point(255, 101)
        Me.o21.MaxLength = 2
        Me.o21.Name = "o21"
        Me.o21.Size = New System.Drawing.Size(40, 19)
        Me.o21.TabIndex = 402
        Me.o21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o22
        '
        Me.o22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o22.Location = New System.Drawing.Point(255, 119)
        Me.o22.MaxLength = 2
        Me.o22.Name = "o22"
        Me.o22.Size = New System.Drawing.Size(40, 19)
        Me.o22.TabIndex = 403
        Me.o22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o23
        '
        Me.o23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o23.Location = New System.Drawing.Point(255, 137)
        Me.o23.MaxLength = 2
        Me.o23.Name = "o23"
        Me.o23.Size = New System.Drawing.Size(40, 19)
        Me.o23.TabIndex = 404
        Me.o23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o24
        '
        Me.o24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o24.Location = New System.Drawing.Point(255, 155)
        Me.o24.MaxLength = 2
        Me.o24.Name = "o24"
        Me.o24.Size = New System.Drawing.Size(40, 19)
        Me.o24.TabIndex = 405
        Me.o24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o25
        '
        Me.o25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o25.Location = New System.Drawing.Point(255, 173)
        Me.o25.MaxLength = 2
        Me.o25.Name = "o25"
        Me.o25.Size = New System.Drawing.Size(40, 19)
        Me.o25.TabIndex = 406
        Me.o25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o26
        '
        Me.o26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o26.Location = New System.Drawing.Point(255, 191)
        Me.o26.MaxLength = 2
        Me.o26.Name = "o26"
        Me.o26.Size = New System.Drawing.Size(40, 19)
        Me.o26.TabIndex = 407
        Me.o26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'o27
        '
        Me.o27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.o27.Location = New System.Drawing.Point(255, 209)
        Me.o27.MaxLength = 2
        Me.o27.Name = "o27"
        Me.o27.Size = New System.Drawing.Size(40, 19)
        Me.o27.TabIndex = 408
        Me.o27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ob_eg
        '
        Me.ob_eg.BackColor = System.Drawing.SystemColors.Window
        Me.ob_eg.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.ob_eg.Location = New System.Drawing.Point(255, 227)
        Me.ob_eg.Name = "ob_eg"
        Me.ob_eg.ReadOnly = True
        Me.ob_eg.Size = New System.Drawing.Size(40, 19)
        Me.ob_eg.TabIndex = 291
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
        Me.TextBox91.TabIndex = 280
        Me.TextBox91.TabStop = False
        Me.TextBox91.Text = "HDCP"
        Me.TextBox91.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h19
        '
        Me.h19.BackColor = System.Drawing.SystemColors.Control
        Me.h19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h19.Location = New System.Drawing.Point(43, 66)
        Me.h19.MaxLength = 2
        Me.h19.Name = "h19"
        Me.h19.Size = New System.Drawing.Size(36, 19)
        Me.h19.TabIndex = 350
        Me.h19.TabStop = False
        Me.h19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h20
        '
        Me.h20.BackColor = System.Drawing.SystemColors.Control
        Me.h20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h20.Location = New System.Drawing.Point(43, 83)
        Me.h20.MaxLength = 2
        Me.h20.Name = "h20"
        Me.h20.Size = New System.Drawing.Size(36, 19)
        Me.h20.TabIndex = 351
        Me.h20.TabStop = False
        Me.h20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h21
        '
        Me.h21.BackColor = System.Drawing.SystemColors.Control
        Me.h21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h21.Location = New System.Drawing.Point(43, 101)
        Me.h21.MaxLength = 2
        Me.h21.Name = "h21"
        Me.h21.Size = New System.Drawing.Size(36, 19)
        Me.h21.TabIndex = 352
        Me.h21.TabStop = False
        Me.h21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h22
        '
        Me.h22.BackColor = System.Drawing.SystemColors.Control
        Me.h22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h22.Location = New System.Drawing.Point(43, 119)
        Me.h22.MaxLength = 2
        Me.h22.Name = "h22"
        Me.h22.Size = New System.Drawing.Size(36, 19)
        Me.h22.TabIndex = 353
        Me.h22.TabStop = False
        Me.h22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h23
        '
        Me.h23.BackColor = System.Drawing.SystemColors.Control
        Me.h23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h23.Location = New System.Drawing.Point(43, 137)
        Me.h23.MaxLength = 2
        Me.h23.Name = "h23"
        Me.h23.Size = New System.Drawing.Size(36, 19)
        Me.h23.TabIndex = 354
        Me.h23.TabStop = False
        Me.h23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h24
        '
        Me.h24.BackColor = System.Drawing.SystemColors.Control
        Me.h24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h24.Location = New System.Drawing.Point(43, 155)
        Me.h24.MaxLength = 2
        Me.h24.Name = "h24"
        Me.h24.Size = New System.Drawing.Size(36, 19)
        Me.h24.TabIndex = 355
        Me.h24.TabStop = False
        Me.h24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h25
        '
        Me.h25.BackColor = System.Drawing.SystemColors.Control
        Me.h25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h25.Location = New System.Drawing.Point(43, 173)
        Me.h25.MaxLength = 2
        Me.h25.Name = "h25"
        Me.h25.Size = New System.Drawing.Size(36, 19)
        Me.h25.TabIndex = 356
        Me.h25.TabStop = False
        Me.h25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h26
        '
        Me.h26.BackColor = System.Drawing.SystemColors.Control
        Me.h26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h26.Location = New System.Drawing.Point(43, 191)
        Me.h26.MaxLength = 2
        Me.h26.Name = "h26"
        Me.h26.Size = New System.Drawing.Size(36, 19)
        Me.h26.TabIndex = 357
        Me.h26.TabStop = False
        Me.h26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h27
        '
        Me.h27.BackColor = System.Drawing.SystemColors.Control
        Me.h27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.h27.Location = New System.Drawing.Point(43, 209)
        Me.h27.MaxLength = 2
        Me.h27.Name = "h27"
        Me.h27.Size = New System.Drawing.Size(36, 19)
        Me.h27.TabIndex = 358
        Me.h27.TabStop = False
        Me.h27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'dgvDohan
        '
        Me.dgvDohan.AllowUserToAddRows = False
        Me.dgvDohan.AllowUserToResizeRows = False
        DataGridViewCellStyle31.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle31.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle31.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle31.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle31.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle31.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle31.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.dgvDohan.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle31
        Me.dgvDohan.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvDohan.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.Column6})
        Me.dgvDohan.Location = New System.Drawing.Point(428, 65)
        Me.dgvDohan.Name = "dgvDohan"
        Me.dgvDohan.RowHeadersVisible = False
        Me.dgvDohan.RowTemplate.Height = 21
        Me.dgvDohan.Size = New System.Drawing.Size(406, 172)
        Me.dgvDohan.TabIndex = 243
        '
        'Column1
        '
        Me.Column1.HeaderText = "名前"
        Me.Column1.Name = "Column1"
        Me.Column1.Width = 93
        '
        'Column2
        '
        DataGridViewCellStyle32.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle32.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle32
        Me.Column2.HeaderText = "FRONT9"
        Me.Column2.Name = "Column2"
        Me.Column2.Width = 60
        '
        'Column3
        '
        DataGridViewCellStyle33.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle33.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle33
        Me.Column3.HeaderText = "BACK9"
        Me.Column3.Name = "Column3"
        Me.Column3.Width = 60
        '
        'Column4
        '
        DataGridViewCellStyle34.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle34.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle34
        Me.Column4.HeaderText = "EXTRA9"
        Me.Column4.Name = "Column4"
        Me.Column4.Width = 60
        '
        'Column5
        '
        DataGridViewCellStyle35.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle35.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle35
        Me.Column5.HeaderText = "TOTAL"
        Me.Column5.Name = "Column5"
        Me.Column5.Width = 60
        '
        'Column6
        '
        DataGridViewCellStyle36.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle36
        Me.Column6.HeaderText = "収支Pt."
        Me.Column6.Name = "Column6"
        Me.Column6.Width = 70
        '
        'course3
        '
        Me.course3.FormattingEnabled = True
        Me.course3.Location = New System.Drawing.Point(29, 12)
        Me.course3.Name = "course3"
        Me.course3.Size = New System.Drawing.Size(200, 20)
        Me.course3.TabIndex = 222
        '
        'TextBox77
        '
        Me.TextBox77.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox77.Location = New System.Drawing.Point(8, 48)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.ReadOnly = True
        Me.TextBox77.Size = New System.Drawing.Size(36, 19)
        Me.TextBox77.TabIndex = 206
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
        Me.Label7.TabIndex = 207
        Me.Label7.Text = "コース"
        '
        'TextBox78
        '
        Me.TextBox78.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox78.Location = New System.Drawing.Point(78, 48)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.ReadOnly = True
        Me.TextBox78.Size = New System.Drawing.Size(50, 19)
        Me.TextBox78.TabIndex = 208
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
        Me.TextBox79.TabIndex = 209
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
        Me.TextBox80.TabIndex = 210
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
        Me.TextBox81.TabIndex = 211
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
        Me.hol19.TabIndex = 212
        Me.hol19.TabStop = False
        Me.hol19.Text = "1"
        Me.hol19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard19
        '
        Me.yard19.BackColor = System.Drawing.SystemColors.Control
        Me.yard19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard19.Location = New System.Drawing.Point(78, 66)
        Me.yard19.MaxLength = 3
        Me.yard19.Name = "yard19"
        Me.yard19.Size = New System.Drawing.Size(50, 19)
        Me.yard19.TabIndex = 360
        Me.yard19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par19
        '
        Me.par19.BackColor = System.Drawing.SystemColors.Control
        Me.par19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par19.Location = New System.Drawing.Point(127, 66)
        Me.par19.MaxLength = 1
        Me.par19.Name = "par19"
        Me.par19.Size = New System.Drawing.Size(42, 19)
        Me.par19.TabIndex = 370
        Me.par19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco19
        '
        Me.sco19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco19.Location = New System.Drawing.Point(167, 66)
        Me.sco19.MaxLength = 2
        Me.sco19.Name = "sco19"
        Me.sco19.Size = New System.Drawing.Size(50, 19)
        Me.sco19.TabIndex = 380
        Me.sco19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put19
        '
        Me.put19.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put19.Location = New System.Drawing.Point(216, 66)
        Me.put19.MaxLength = 2
        Me.put19.Name = "put19"
        Me.put19.Size = New System.Drawing.Size(40, 19)
        Me.put19.TabIndex = 390
        Me.put19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol20
        '
        Me.hol20.BackColor = System.Drawing.SystemColors.Window
        Me.hol20.Location = New System.Drawing.Point(8, 83)
        Me.hol20.Name = "hol20"
        Me.hol20.ReadOnly = True
        Me.hol20.Size = New System.Drawing.Size(36, 19)
        Me.hol20.TabIndex = 213
        Me.hol20.TabStop = False
        Me.hol20.Text = "2"
        Me.hol20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard20
        '
        Me.yard20.BackColor = System.Drawing.SystemColors.Control
        Me.yard20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard20.Location = New System.Drawing.Point(78, 83)
        Me.yard20.MaxLength = 3
        Me.yard20.Name = "yard20"
        Me.yard20.Size = New System.Drawing.Size(50, 19)
        Me.yard20.TabIndex = 361
        Me.yard20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par20
        '
        Me.par20.BackColor = System.Drawing.SystemColors.Control
        Me.par20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par20.Location = New System.Drawing.Point(127, 83)
        Me.par20.MaxLength = 1
        Me.par20.Name = "par20"
        Me.par20.Size = New System.Drawing.Size(42, 19)
        Me.par20.TabIndex = 371
        Me.par20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco20
        '
        Me.sco20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco20.Location = New System.Drawing.Point(167, 83)
        Me.sco20.MaxLength = 2
        Me.sco20.Name = "sco20"
        Me.sco20.Size = New System.Drawing.Size(50, 19)
        Me.sco20.TabIndex = 381
        Me.sco20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put20
        '
        Me.put20.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put20.Location = New System.Drawing.Point(216, 83)
        Me.put20.MaxLength = 2
        Me.put20.Name = "put20"
        Me.put20.Size = New System.Drawing.Size(40, 19)
        Me.put20.TabIndex = 391
        Me.put20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol21
        '
        Me.hol21.BackColor = System.Drawing.SystemColors.Window
        Me.hol21.Location = New System.Drawing.Point(8, 101)
        Me.hol21.Name = "hol21"
        Me.hol21.ReadOnly = True
        Me.hol21.Size = New System.Drawing.Size(36, 19)
        Me.hol21.TabIndex = 214
        Me.hol21.TabStop = False
        Me.hol21.Text = "3"
        Me.hol21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard21
        '
        Me.yard21.BackColor = System.Drawing.SystemColors.Control
        Me.yard21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard21.Location = New System.Drawing.Point(78, 101)
        Me.yard21.MaxLength = 3
        Me.yard21.Name = "yard21"
        Me.yard21.Size = New System.Drawing.Size(50, 19)
        Me.yard21.TabIndex = 362
        Me.yard21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par21
        '
        Me.par21.BackColor = System.Drawing.SystemColors.Control
        Me.par21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par21.Location = New System.Drawing.Point(127, 101)
        Me.par21.MaxLength = 1
        Me.par21.Name = "par21"
        Me.par21.Size = New System.Drawing.Size(42, 19)
        Me.par21.TabIndex = 372
        Me.par21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco21
        '
        Me.sco21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco21.Location = New System.Drawing.Point(167, 101)
        Me.sco21.MaxLength = 2
        Me.sco21.Name = "sco21"
        Me.sco21.Size = New System.Drawing.Size(50, 19)
        Me.sco21.TabIndex = 382
        Me.sco21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put21
        '
        Me.put21.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put21.Location = New System.Drawing.Point(216, 101)
        Me.put21.MaxLength = 2
        Me.put21.Name = "put21"
        Me.put21.Size = New System.Drawing.Size(40, 19)
        Me.put21.TabIndex = 392
        Me.put21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hol22
        '
        Me.hol22.BackColor = System.Drawing.SystemColors.Window
        Me.hol22.Location = New System.Drawing.Point(8, 119)
        Me.hol22.Name = "hol22"
        Me.hol22.ReadOnly = True
        Me.hol22.Size = New System.Drawing.Size(36, 19)
        Me.hol22.TabIndex = 215
        Me.hol22.TabStop = False
        Me.hol22.Text = "4"
        Me.hol22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard22
        '
        Me.yard22.BackColor = System.Drawing.SystemColors.Control
        Me.yard22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard22.Location = New System.Drawing.Point(78, 119)
        Me.yard22.MaxLength = 3
        Me.yard22.Name = "yard22"
        Me.yard22.Size = New System.Drawing.Size(50, 19)
        Me.yard22.TabIndex = 363
        Me.yard22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par22
        '
        Me.par22.BackColor = System.Drawing.SystemColors.Control
        Me.par22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par22.Location = New System.Drawing.Point(127, 119)
        Me.par22.MaxLength = 1
        Me.par22.Name = "par22"
        Me.par22.Size = New System.Drawing.Size(42, 19)
        Me.par22.TabIndex = 373
        Me.par22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco22
        '
        Me.sco22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco22.Location = New System.Drawing.Point(167, 119)
        Me.sco22.MaxLength = 2
        Me.sco22.Name = "sco22"
        Me.sco22.Size = New System.Drawing.Size(50, 19)
        Me.sco22.TabIndex = 383
        Me.sco22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put22
        '
        Me.put22.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put22.Location = New System.Drawing.Point(216, 119)
        Me.put22.MaxLength = 2
        Me.put22.Name = "put22"
        Me.put22.Size = New System.Drawing.Size(40, 19)
        Me.put22.TabIndex = 393
        Me.put22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox102
        '
        Me.TextBox102.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox102.Location = New System.Drawing.Point(294, 48)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.ReadOnly = True
        Me.TextBox102.Size = New System.Drawing.Size(123, 19)
        Me.TextBox102.TabIndex = 216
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
        Me.memo19.TabIndex = 410
        '
        'memo20
        '
        Me.memo20.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo20.Location = New System.Drawing.Point(294, 83)
        Me.memo20.Name = "memo20"
        Me.memo20.Size = New System.Drawing.Size(123, 19)
        Me.memo20.TabIndex = 411
        '
        'memo21
        '
        Me.memo21.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo21.Location = New System.Drawing.Point(294, 101)
        Me.memo21.Name = "memo21"
        Me.memo21.Size = New System.Drawing.Size(123, 19)
        Me.memo21.TabIndex = 412
        '
        'memo22
        '
        Me.memo22.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo22.Location = New System.Drawing.Point(294, 119)
        Me.memo22.Name = "memo22"
        Me.memo22.Size = New System.Drawing.Size(123, 19)
        Me.memo22.TabIndex = 413
        '
        'hol23
        '
        Me.hol23.BackColor = System.Drawing.SystemColors.Window
        Me.hol23.Location = New System.Drawing.Point(8, 137)
        Me.hol23.Name = "hol23"
        Me.hol23.ReadOnly = True
        Me.hol23.Size = New System.Drawing.Size(36, 19)
        Me.hol23.TabIndex = 217
        Me.hol23.TabStop = False
        Me.hol23.Text = "5"
        Me.hol23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard23
        '
        Me.yard23.BackColor = System.Drawing.SystemColors.Control
        Me.yard23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard23.Location = New System.Drawing.Point(78, 137)
        Me.yard23.MaxLength = 3
        Me.yard23.Name = "yard23"
        Me.yard23.Size = New System.Drawing.Size(50, 19)
        Me.yard23.TabIndex = 364
        Me.yard23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par23
        '
        Me.par23.BackColor = System.Drawing.SystemColors.Control
        Me.par23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par23.Location = New System.Drawing.Point(127, 137)
        Me.par23.MaxLength = 1
        Me.par23.Name = "par23"
        Me.par23.Size = New System.Drawing.Size(42, 19)
        Me.par23.TabIndex = 374
        Me.par23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco23
        '
        Me.sco23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco23.Location = New System.Drawing.Point(167, 137)
        Me.sco23.MaxLength = 2
        Me.sco23.Name = "sco23"
        Me.sco23.Size = New System.Drawing.Size(50, 19)
        Me.sco23.TabIndex = 384
        Me.sco23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put23
        '
        Me.put23.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put23.Location = New System.Drawing.Point(216, 137)
        Me.put23.MaxLength = 2
        Me.put23.Name = "put23"
        Me.put23.Size = New System.Drawing.Size(40, 19)
        Me.put23.TabIndex = 394
        Me.put23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo23
        '
        Me.memo23.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo23.Location = New System.Drawing.Point(294, 137)
        Me.memo23.Name = "memo23"
        Me.memo23.Size = New System.Drawing.Size(123, 19)
        Me.memo23.TabIndex = 414
        '
        'hol24
        '
        Me.hol24.BackColor = System.Drawing.SystemColors.Window
        Me.hol24.Location = New System.Drawing.Point(8, 155)
        Me.hol24.Name = "hol24"
        Me.hol24.ReadOnly = True
        Me.hol24.Size = New System.Drawing.Size(36, 19)
        Me.hol24.TabIndex = 218
        Me.hol24.TabStop = False
        Me.hol24.Text = "6"
        Me.hol24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard24
        '
        Me.yard24.BackColor = System.Drawing.SystemColors.Control
        Me.yard24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard24.Location = New System.Drawing.Point(78, 155)
        Me.yard24.MaxLength = 3
        Me.yard24.Name = "yard24"
        Me.yard24.Size = New System.Drawing.Size(50, 19)
        Me.yard24.TabIndex = 365
        Me.yard24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par24
        '
        Me.par24.BackColor = System.Drawing.SystemColors.Control
        Me.par24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par24.Location = New System.Drawing.Point(127, 155)
        Me.par24.MaxLength = 1
        Me.par24.Name = "par24"
        Me.par24.Size = New System.Drawing.Size(42, 19)
        Me.par24.TabIndex = 375
        Me.par24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco24
        '
        Me.sco24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco24.Location = New System.Drawing.Point(167, 155)
        Me.sco24.MaxLength = 2
        Me.sco24.Name = "sco24"
        Me.sco24.Size = New System.Drawing.Size(50, 19)
        Me.sco24.TabIndex = 385
        Me.sco24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put24
        '
        Me.put24.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put24.Location = New System.Drawing.Point(216, 155)
        Me.put24.MaxLength = 2
        Me.put24.Name = "put24"
        Me.put24.Size = New System.Drawing.Size(40, 19)
        Me.put24.TabIndex = 395
        Me.put24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo24
        '
        Me.memo24.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo24.Location = New System.Drawing.Point(294, 155)
        Me.memo24.Name = "memo24"
        Me.memo24.Size = New System.Drawing.Size(123, 19)
        Me.memo24.TabIndex = 415
        '
        'hol25
        '
        Me.hol25.BackColor = System.Drawing.SystemColors.Window
        Me.hol25.Location = New System.Drawing.Point(8, 173)
        Me.hol25.Name = "hol25"
        Me.hol25.ReadOnly = True
        Me.hol25.Size = New System.Drawing.Size(36, 19)
        Me.hol25.TabIndex = 219
        Me.hol25.TabStop = False
        Me.hol25.Text = "7"
        Me.hol25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard25
        '
        Me.yard25.BackColor = System.Drawing.SystemColors.Control
        Me.yard25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard25.Location = New System.Drawing.Point(78, 173)
        Me.yard25.MaxLength = 3
        Me.yard25.Name = "yard25"
        Me.yard25.Size = New System.Drawing.Size(50, 19)
        Me.yard25.TabIndex = 366
        Me.yard25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par25
        '
        Me.par25.BackColor = System.Drawing.SystemColors.Control
        Me.par25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par25.Location = New System.Drawing.Point(127, 173)
        Me.par25.MaxLength = 1
        Me.par25.Name = "par25"
        Me.par25.Size = New System.Drawing.Size(42, 19)
        Me.par25.TabIndex = 376
        Me.par25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco25
        '
        Me.sco25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco25.Location = New System.Drawing.Point(167, 173)
        Me.sco25.MaxLength = 2
        Me.sco25.Name = "sco25"
        Me.sco25.Size = New System.Drawing.Size(50, 19)
        Me.sco25.TabIndex = 386
        Me.sco25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put25
        '
        Me.put25.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put25.Location = New System.Drawing.Point(216, 173)
        Me.put25.MaxLength = 2
        Me.put25.Name = "put25"
        Me.put25.Size = New System.Drawing.Size(40, 19)
        Me.put25.TabIndex = 396
        Me.put25.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo25
        '
        Me.memo25.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo25.Location = New System.Drawing.Point(294, 173)
        Me.memo25.Name = "memo25"
        Me.memo25.Size = New System.Drawing.Size(123, 19)
        Me.memo25.TabIndex = 416
        '
        'hol26
        '
        Me.hol26.BackColor = System.Drawing.SystemColors.Window
        Me.hol26.Location = New System.Drawing.Point(8, 191)
        Me.hol26.Name = "hol26"
        Me.hol26.ReadOnly = True
        Me.hol26.Size = New System.Drawing.Size(36, 19)
        Me.hol26.TabIndex = 220
        Me.hol26.TabStop = False
        Me.hol26.Text = "8"
        Me.hol26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard26
        '
        Me.yard26.BackColor = System.Drawing.SystemColors.Control
        Me.yard26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard26.Location = New System.Drawing.Point(78, 191)
        Me.yard26.MaxLength = 3
        Me.yard26.Name = "yard26"
        Me.yard26.Size = New System.Drawing.Size(50, 19)
        Me.yard26.TabIndex = 367
        Me.yard26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par26
        '
        Me.par26.BackColor = System.Drawing.SystemColors.Control
        Me.par26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par26.Location = New System.Drawing.Point(127, 191)
        Me.par26.MaxLength = 1
        Me.par26.Name = "par26"
        Me.par26.Size = New System.Drawing.Size(42, 19)
        Me.par26.TabIndex = 377
        Me.par26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco26
        '
        Me.sco26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco26.Location = New System.Drawing.Point(167, 191)
        Me.sco26.MaxLength = 2
        Me.sco26.Name = "sco26"
        Me.sco26.Size = New System.Drawing.Size(50, 19)
        Me.sco26.TabIndex = 387
        Me.sco26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put26
        '
        Me.put26.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put26.Location = New System.Drawing.Point(216, 191)
        Me.put26.MaxLength = 2
        Me.put26.Name = "put26"
        Me.put26.Size = New System.Drawing.Size(40, 19)
        Me.put26.TabIndex = 397
        Me.put26.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo26
        '
        Me.memo26.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo26.Location = New System.Drawing.Point(294, 191)
        Me.memo26.Name = "memo26"
        Me.memo26.Size = New System.Drawing.Size(123, 19)
        Me.memo26.TabIndex = 417
        '
        'hol27
        '
        Me.hol27.BackColor = System.Drawing.SystemColors.Window
        Me.hol27.Location = New System.Drawing.Point(8, 209)
        Me.hol27.Name = "hol27"
        Me.hol27.ReadOnly = True
        Me.hol27.Size = New System.Drawing.Size(36, 19)
        Me.hol27.TabIndex = 221
        Me.hol27.TabStop = False
        Me.hol27.Text = "9"
        Me.hol27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yard27
        '
        Me.yard27.BackColor = System.Drawing.SystemColors.Control
        Me.yard27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.yard27.Location = New System.Drawing.Point(78, 209)
        Me.yard27.MaxLength = 3
        Me.yard27.Name = "yard27"
        Me.yard27.Size = New System.Drawing.Size(50, 19)
        Me.yard27.TabIndex = 368
        Me.yard27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'par27
        '
        Me.par27.BackColor = System.Drawing.SystemColors.Control
        Me.par27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.par27.Location = New System.Drawing.Point(127, 209)
        Me.par27.MaxLength = 1
        Me.par27.Name = "par27"
        Me.par27.Size = New System.Drawing.Size(42, 19)
        Me.par27.TabIndex = 378
        Me.par27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sco27
        '
        Me.sco27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.sco27.Location = New System.Drawing.Point(167, 209)
        Me.sco27.MaxLength = 2
        Me.sco27.Name = "sco27"
        Me.sco27.Size = New System.Drawing.Size(50, 19)
        Me.sco27.TabIndex = 388
        Me.sco27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'put27
        '
        Me.put27.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.put27.Location = New System.Drawing.Point(216, 209)
        Me.put27.MaxLength = 2
        Me.put27.Name = "put27"
        Me.put27.Size = New System.Drawing.Size(40, 19)
        Me.put27.TabIndex = 398
        Me.put27.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'memo27
        '
        Me.memo27.ImeMode = System.Windows.Forms.ImeMode.[On]
        Me.memo27.Location = New System.Drawing.Point(294, 209)
        Me.memo27.Name = "memo27"
        Me.memo27.Size = New System.Drawing.Size(123, 19)
        Me.memo27.TabIndex = 418
        '
        'TextBox137
        '
        Me.TextBox137.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox137.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.TextBox137.Location = New System.Drawing.Point(8, 227)
        Me.TextBox137.Name = "TextBox137"
        Me.TextBox137.ReadOnly = True
        Me.TextBox137.Size = New System.Drawing.Size(71, 19)
        Me.TextBox137.TabIndex = 227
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
        Me.yard_eg.TabIndex = 229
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
        Me.par_eg.TabIndex = 231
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
        Me.sco_eg.TabIndex = 233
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
        Me.put_eg.TabIndex = 235
        Me.put_eg.TabStop = False
        Me.put_eg.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cancel
        '
        Me.cancel.Location = New System.Drawing.Point(781, 494)
        Me.cancel.Name = "cancel"
        Me.cancel.Size = New System.Drawing.Size(82, 25)
        Me.cancel.TabIndex = 199
        Me.cancel.Text = "キャンセル"
        Me.cancel.UseVisualStyleBackColor = True
        '
        'ok
        '
        Me.ok.Location = New System.Drawing.Point(782, 456)
        Me.ok.Name = "ok"
        Me.ok.Size = New System.Drawing.Size(82, 25)
        Me.ok.TabIndex = 198
        Me.ok.Text = "登録"
        Me.ok.UseVisualStyleBackColor = True
        '
        'cboWind
        '
        Me.cboWind.FormattingEnabled = True
        Me.cboWind.ImeMode = System.Windows.Forms.ImeMode.[On]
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
        Me.Label6.TabIndex = 197
        Me.Label6.Text = "風"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 25)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 196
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
        Me.cboWeather.ImeMode = System.Windows.Forms.ImeMode.[On]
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
        Me.Label4.TabIndex = 195
        Me.Label4.Text = "天候"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 83)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(44, 12)
        Me.Label1.TabIndex = 194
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
        'txtrate
        '
        Me.txtrate.ImeMode = System.Windows.Forms.ImeMode.Off
        Me.txtrate.Location = New System.Drawing.Point(431, 107)
        Me.txtrate.Name = "txtrate"
        Me.txtrate.Size = New System.Drawing.Size(65, 19)
        Me.txtrate.TabIndex = 9
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(375, 111)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 12)
        Me.Label11.TabIndex = 228
        Me.Label11.Text = "ｺｰｽﾚｰﾄ"
        '
        'tboP
        '
        Me.tboP.BackColor = System.Drawing.SystemColors.Window
        Me.tboP.Location = New System.Drawing.Point(703, 485)
        Me.tboP.Name = "tboP"
        Me.tboP.ReadOnly = True
        Me.tboP.Size = New System.Drawing.Size(57, 19)
        Me.tboP.TabIndex = 236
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
        Me.wbgP.TabIndex = 235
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
        Me.bogP.TabIndex = 234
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
        Me.parP.TabIndex = 233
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
        Me.barP.TabIndex = 232
        Me.barP.TabStop = False
        Me.barP.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tbo
        '
        Me.tbo.BackColor = System.Drawing.SystemColors.Window
        Me.tbo.Location = New System.Drawing.Point(703, 467)
        Me.tbo.Name = "tbo"
        Me.tbo.ReadOnly = True
        Me.tbo.Size = New System.Drawing.Size(57, 19)
        Me.tbo.TabIndex = 231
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
        Me.TextBox93.TabIndex = 230
        Me.TextBox93.TabStop = False
        Me.TextBox93.Text = "T.B.OVER"
        Me.TextBox93.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(818, 488)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(0, 0)
        Me.Button1.TabIndex = 229
        Me.Button1.TabStop = False
        Me.Button1.Text = "キャンセル"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'cbOb
        '
        Me.cbOb.AutoSize = True
        Me.cbOb.Location = New System.Drawing.Point(530, 109)
        Me.cbOb.Name = "cbOb"
        Me.cbOb.Size = New System.Drawing.Size(64, 16)
        Me.cbOb.TabIndex = 237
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
        Me.eglP.TabIndex = 240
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
        Me.egl.TabIndex = 239
        Me.egl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox8.Location = New System.Drawing.Point(411, 449)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(69, 19)
        Me.TextBox8.TabIndex = 238
        Me.TextBox8.Text = "EGL.UNDER"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'frmHensyu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(882, 536)
        Me.Controls.Add(Me.eglP)
        Me.Controls.Add(Me.egl)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.btnKensaku)
        Me.Controls.Add(Me.cbOb)
        Me.Controls.Add(Me.tboP)
        Me.Controls.Add(Me.wbgP)
        Me.Controls.Add(Me.bogP)
        Me.Controls.Add(Me.parP)
        Me.Controls.Add(Me.barP)
        Me.Controls.Add(Me.tbo)
        Me.Controls.Add(Me.TextBox93)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label11)
        Me.Controls.Add(Me.txtrate)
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
        Me.Name = "frmHensyu"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "スコア編集"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.dgvDohan, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
