<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmMain
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle10 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle14 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle15 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle16 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle17 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle18 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle19 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmMain))
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.Column15 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EXTRA9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column16 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column11 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column12 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column13 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column14 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.txtAveSco = New System.Windows.Forms.TextBox()
        Me.txtBestSco = New System.Windows.Forms.TextBox()
        Me.txtWosSco = New System.Windows.Forms.TextBox()
        Me.txtBestDay = New System.Windows.Forms.TextBox()
        Me.txtWosDay = New System.Windows.Forms.TextBox()
        Me.txtBestClub = New System.Windows.Forms.TextBox()
        Me.txtWosClub = New System.Windows.Forms.TextBox()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtPts = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.txtWPClub = New System.Windows.Forms.TextBox()
        Me.txtBPClub = New System.Windows.Forms.TextBox()
        Me.txtWPDay = New System.Windows.Forms.TextBox()
        Me.txtBPDay = New System.Windows.Forms.TextBox()
        Me.txtWosPut = New System.Windows.Forms.TextBox()
        Me.txtBestPut = New System.Windows.Forms.TextBox()
        Me.txtAvePut = New System.Windows.Forms.TextBox()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.tsbToroku = New System.Windows.Forms.ToolStripButton()
        Me.tsbEdit = New System.Windows.Forms.ToolStripButton()
        Me.tsbSave = New System.Windows.Forms.ToolStripButton()
        Me.tsbDel = New System.Windows.Forms.ToolStripButton()
        Me.toolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.tscKensaku = New System.Windows.Forms.ToolStripComboBox()
        Me.tsbKensaku = New System.Windows.Forms.ToolStripButton()
        Me.tsbKaijo = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbClub = New System.Windows.Forms.ToolStripButton()
        Me.tsbGraph1 = New System.Windows.Forms.ToolStripButton()
        Me.tsbGraph2 = New System.Windows.Forms.ToolStripButton()
        Me.tsbGraph3 = New System.Windows.Forms.ToolStripButton()
        Me.tsbDohan = New System.Windows.Forms.ToolStripButton()
        Me.tsbTyosen = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.tsbHelp = New System.Windows.Forms.ToolStripButton()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.popupFile = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupSave = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.popupInport = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupExport = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.popupExit = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupScoreToroku = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupScoreEdit = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupVisual = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupKensaku = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupKaijo = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupDate = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupClub = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupDohan = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupA = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupCsjoho = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupGraph1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupGraph2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupGraph3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupDhan = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupTool = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupOption = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupHome = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupHelp = New System.Windows.Forms.ToolStripMenuItem()
        Me.popupAbout = New System.Windows.Forms.ToolStripMenuItem()
        Me.txtBo = New System.Windows.Forms.TextBox()
        Me.txtPo = New System.Windows.Forms.TextBox()
        Me.txtBs = New System.Windows.Forms.TextBox()
        Me.txtPs = New System.Windows.Forms.TextBox()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.popupCourse = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToResizeRows = False
        Me.DataGridView1.BackgroundColor = System.Drawing.Color.LightSteelBlue
        DataGridViewCellStyle4.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle4.BackColor = System.Drawing.SystemColors.GradientInactiveCaption
        DataGridViewCellStyle4.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle4.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle4.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle4.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle4.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DataGridView1.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle4
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column15, Me.Column1, Me.Column2, Me.Column3, Me.Column4, Me.Column5, Me.EXTRA9, Me.Column6, Me.Column16, Me.Column7, Me.Column9, Me.Column8, Me.Column10, Me.Column11, Me.Column12, Me.Column13, Me.Column14})
        Me.DataGridView1.Cursor = System.Windows.Forms.Cursors.Arrow
        DataGridViewCellStyle5.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle5.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle5.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        DataGridViewCellStyle5.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle5.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle5.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle5.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridView1.DefaultCellStyle = DataGridViewCellStyle5
        Me.DataGridView1.Location = New System.Drawing.Point(11, 196)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.RowHeadersVisible = False
        Me.DataGridView1.RowTemplate.Height = 21
        Me.DataGridView1.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.DataGridView1.Size = New System.Drawing.Size(970, 456)
        Me.DataGridView1.TabIndex = 4
        '
        'Column15
        '
        DataGridViewCellStyle6.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column15.DefaultCellStyle = DataGridViewCellStyle6
        Me.Column15.HeaderText = "id"
        Me.Column15.Name = "Column15"
        Me.Column15.ReadOnly = True
        Me.Column15.Width = 40
        '
        'Column1
        '
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column1.DefaultCellStyle = DataGridViewCellStyle7
        Me.Column1.HeaderText = "日付"
        Me.Column1.Name = "Column1"
        Me.Column1.ReadOnly = True
        Me.Column1.Width = 70
        '
        'Column2
        '
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column2.DefaultCellStyle = DataGridViewCellStyle8
        Me.Column2.HeaderText = "メモ"
        Me.Column2.Name = "Column2"
        Me.Column2.ReadOnly = True
        '
        'Column3
        '
        DataGridViewCellStyle9.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        Me.Column3.DefaultCellStyle = DataGridViewCellStyle9
        Me.Column3.HeaderText = "ゴルフ場"
        Me.Column3.Name = "Column3"
        Me.Column3.ReadOnly = True
        Me.Column3.Width = 200
        '
        'Column4
        '
        DataGridViewCellStyle10.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle10.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column4.DefaultCellStyle = DataGridViewCellStyle10
        Me.Column4.HeaderText = "FRONT9"
        Me.Column4.Name = "Column4"
        Me.Column4.ReadOnly = True
        Me.Column4.Width = 60
        '
        'Column5
        '
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle11.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column5.DefaultCellStyle = DataGridViewCellStyle11
        Me.Column5.HeaderText = "BACK9"
        Me.Column5.Name = "Column5"
        Me.Column5.ReadOnly = True
        Me.Column5.Width = 60
        '
        'EXTRA9
        '
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle12.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.EXTRA9.DefaultCellStyle = DataGridViewCellStyle12
        Me.EXTRA9.HeaderText = "EXTRA9"
        Me.EXTRA9.Name = "EXTRA9"
        Me.EXTRA9.ReadOnly = True
        Me.EXTRA9.Width = 60
        '
        'Column6
        '
        DataGridViewCellStyle13.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle13.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column6.DefaultCellStyle = DataGridViewCellStyle13
        Me.Column6.FillWeight = 50.0!
        Me.Column6.HeaderText = "TOTAL"
        Me.Column6.Name = "Column6"
        Me.Column6.ReadOnly = True
        Me.Column6.Width = 60
        '
        'Column16
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        Me.Column16.DefaultCellStyle = DataGridViewCellStyle1
        Me.Column16.HeaderText = "PUTT"
        Me.Column16.Name = "Column16"
        Me.Column16.ReadOnly = True
        Me.Column16.Width = 60
        '
        'Column7
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column7.DefaultCellStyle = DataGridViewCellStyle2
        Me.Column7.HeaderText = "PS率"
        Me.Column7.Name = "Column7"
        Me.Column7.ReadOnly = True
        Me.Column7.ToolTipText = "パーセーブ率"
        Me.Column7.Width = 70
        '
        'Column9
        '
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle3.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column9.DefaultCellStyle = DataGridViewCellStyle3
        Me.Column9.HeaderText = "BS率"
        Me.Column9.Name = "Column9"
        Me.Column9.ReadOnly = True
        Me.Column9.ToolTipText = "ボギーセーブ率"
        Me.Column9.Width = 70
        '
        'Column8
        '
        DataGridViewCellStyle14.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle14.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column8.DefaultCellStyle = DataGridViewCellStyle14
        Me.Column8.HeaderText = "PO率"
        Me.Column8.Name = "Column8"
        Me.Column8.ReadOnly = True
        Me.Column8.ToolTipText = "パーオン率"
        Me.Column8.Width = 70
        '
        'Column10
        '
        DataGridViewCellStyle15.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle15.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column10.DefaultCellStyle = DataGridViewCellStyle15
        Me.Column10.HeaderText = "BO率"
        Me.Column10.Name = "Column10"
        Me.Column10.ReadOnly = True
        Me.Column10.ToolTipText = "ボギーオン率"
        Me.Column10.Width = 70
        '
        'Column11
        '
        DataGridViewCellStyle16.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle16.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column11.DefaultCellStyle = DataGridViewCellStyle16
        Me.Column11.HeaderText = "BIRDIE"
        Me.Column11.Name = "Column11"
        Me.Column11.ReadOnly = True
        Me.Column11.ToolTipText = "バーディ"
        Me.Column11.Width = 60
        '
        'Column12
        '
        DataGridViewCellStyle17.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle17.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column12.DefaultCellStyle = DataGridViewCellStyle17
        Me.Column12.HeaderText = "PAR"
        Me.Column12.Name = "Column12"
        Me.Column12.ReadOnly = True
        Me.Column12.ToolTipText = "パー"
        Me.Column12.Width = 60
        '
        'Column13
        '
        DataGridViewCellStyle18.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle18.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column13.DefaultCellStyle = DataGridViewCellStyle18
        Me.Column13.HeaderText = "BOGEY"
        Me.Column13.Name = "Column13"
        Me.Column13.ReadOnly = True
        Me.Column13.Width = 60
        '
        'Column14
        '
        DataGridViewCellStyle19.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle19.Padding = New System.Windows.Forms.Padding(0, 0, 20, 0)
        Me.Column14.DefaultCellStyle = DataGridViewCellStyle19
        Me.Column14.HeaderText = "D.BOGEY"
        Me.Column14.Name = "Column14"
        Me.Column14.ReadOnly = True
        Me.Column14.ToolTipText = "ダブルボギー"
        Me.Column14.Width = 60
        '
        'txtAveSco
        '
        Me.txtAveSco.Location = New System.Drawing.Point(72, 26)
        Me.txtAveSco.Name = "txtAveSco"
        Me.txtAveSco.Size = New System.Drawing.Size(64, 20)
        Me.txtAveSco.TabIndex = 5
        Me.txtAveSco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBestSco
        '
        Me.txtBestSco.Location = New System.Drawing.Point(72, 45)
        Me.txtBestSco.Name = "txtBestSco"
        Me.txtBestSco.Size = New System.Drawing.Size(64, 20)
        Me.txtBestSco.TabIndex = 6
        Me.txtBestSco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWosSco
        '
        Me.txtWosSco.Location = New System.Drawing.Point(72, 64)
        Me.txtWosSco.Name = "txtWosSco"
        Me.txtWosSco.Size = New System.Drawing.Size(64, 20)
        Me.txtWosSco.TabIndex = 7
        Me.txtWosSco.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBestDay
        '
        Me.txtBestDay.Location = New System.Drawing.Point(135, 45)
        Me.txtBestDay.Name = "txtBestDay"
        Me.txtBestDay.Size = New System.Drawing.Size(98, 20)
        Me.txtBestDay.TabIndex = 8
        Me.txtBestDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWosDay
        '
        Me.txtWosDay.Location = New System.Drawing.Point(135, 64)
        Me.txtWosDay.Name = "txtWosDay"
        Me.txtWosDay.Size = New System.Drawing.Size(98, 20)
        Me.txtWosDay.TabIndex = 9
        Me.txtWosDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBestClub
        '
        Me.txtBestClub.Location = New System.Drawing.Point(232, 45)
        Me.txtBestClub.Name = "txtBestClub"
        Me.txtBestClub.Size = New System.Drawing.Size(155, 20)
        Me.txtBestClub.TabIndex = 10
        '
        'txtWosClub
        '
        Me.txtWosClub.Location = New System.Drawing.Point(232, 64)
        Me.txtWosClub.Name = "txtWosClub"
        Me.txtWosClub.Size = New System.Drawing.Size(155, 20)
        Me.txtWosClub.TabIndex = 11
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.txtPts)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.txtWosClub)
        Me.GroupBox1.Controls.Add(Me.txtBestClub)
        Me.GroupBox1.Controls.Add(Me.txtWosDay)
        Me.GroupBox1.Controls.Add(Me.txtBestDay)
        Me.GroupBox1.Controls.Add(Me.txtWosSco)
        Me.GroupBox1.Controls.Add(Me.txtBestSco)
        Me.GroupBox1.Controls.Add(Me.txtAveSco)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox1.Location = New System.Drawing.Point(11, 78)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(395, 105)
        Me.GroupBox1.TabIndex = 12
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "SCORE"
        '
        'txtPts
        '
        Me.txtPts.Location = New System.Drawing.Point(135, 26)
        Me.txtPts.Name = "txtPts"
        Me.txtPts.Size = New System.Drawing.Size(98, 20)
        Me.txtPts.TabIndex = 15
        Me.txtPts.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(9, 64)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(64, 20)
        Me.TextBox3.TabIndex = 14
        Me.TextBox3.Text = "Worst"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(9, 45)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(64, 20)
        Me.TextBox2.TabIndex = 13
        Me.TextBox2.Text = "Best"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox1
        '
        Me.TextBox1.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(9, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(64, 20)
        Me.TextBox1.TabIndex = 12
        Me.TextBox1.Text = "Ave."
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.TextBox9)
        Me.GroupBox2.Controls.Add(Me.TextBox10)
        Me.GroupBox2.Controls.Add(Me.TextBox11)
        Me.GroupBox2.Controls.Add(Me.txtWPClub)
        Me.GroupBox2.Controls.Add(Me.txtBPClub)
        Me.GroupBox2.Controls.Add(Me.txtWPDay)
        Me.GroupBox2.Controls.Add(Me.txtBPDay)
        Me.GroupBox2.Controls.Add(Me.txtWosPut)
        Me.GroupBox2.Controls.Add(Me.txtBestPut)
        Me.GroupBox2.Controls.Add(Me.txtAvePut)
        Me.GroupBox2.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox2.Location = New System.Drawing.Point(414, 78)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(395, 105)
        Me.GroupBox2.TabIndex = 15
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "PUTT"
        '
        'TextBox9
        '
        Me.TextBox9.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox9.Location = New System.Drawing.Point(9, 64)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(64, 20)
        Me.TextBox9.TabIndex = 14
        Me.TextBox9.Text = "Worst"
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox10
        '
        Me.TextBox10.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox10.Location = New System.Drawing.Point(9, 45)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(64, 20)
        Me.TextBox10.TabIndex = 13
        Me.TextBox10.Text = "Best"
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox11
        '
        Me.TextBox11.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox11.Location = New System.Drawing.Point(9, 26)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(64, 20)
        Me.TextBox11.TabIndex = 12
        Me.TextBox11.Text = "Ave."
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWPClub
        '
        Me.txtWPClub.Location = New System.Drawing.Point(232, 64)
        Me.txtWPClub.Name = "txtWPClub"
        Me.txtWPClub.Size = New System.Drawing.Size(156, 20)
        Me.txtWPClub.TabIndex = 11
        '
        'txtBPClub
        '
        Me.txtBPClub.Location = New System.Drawing.Point(232, 45)
        Me.txtBPClub.Name = "txtBPClub"
        Me.txtBPClub.Size = New System.Drawing.Size(156, 20)
        Me.txtBPClub.TabIndex = 10
        '
        'txtWPDay
        '
        Me.txtWPDay.Location = New System.Drawing.Point(135, 64)
        Me.txtWPDay.Name = "txtWPDay"
        Me.txtWPDay.Size = New System.Drawing.Size(98, 20)
        Me.txtWPDay.TabIndex = 9
        Me.txtWPDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBPDay
        '
        Me.txtBPDay.Location = New System.Drawing.Point(135, 45)
        Me.txtBPDay.Name = "txtBPDay"
        Me.txtBPDay.Size = New System.Drawing.Size(98, 20)
        Me.txtBPDay.TabIndex = 8
        Me.txtBPDay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtWosPut
        '
        Me.txtWosPut.Location = New System.Drawing.Point(72, 64)
        Me.txtWosPut.Name = "txtWosPut"
        Me.txtWosPut.Size = New System.Drawing.Size(64, 20)
        Me.txtWosPut.TabIndex = 7
        Me.txtWosPut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBestPut
        '
        Me.txtBestPut.Location = New System.Drawing.Point(72, 45)
        Me.txtBestPut.Name = "txtBestPut"
        Me.txtBestPut.Size = New System.Drawing.Size(64, 20)
        Me.txtBestPut.TabIndex = 6
        Me.txtBestPut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtAvePut
        '
        Me.txtAvePut.Location = New System.Drawing.Point(72, 26)
        Me.txtAvePut.Name = "txtAvePut"
        Me.txtAvePut.Size = New System.Drawing.Size(64, 20)
        Me.txtAvePut.TabIndex = 5
        Me.txtAvePut.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.tsbToroku, Me.tsbEdit, Me.tsbSave, Me.tsbDel, Me.toolStripSeparator1, Me.tscKensaku, Me.tsbKensaku, Me.tsbKaijo, Me.ToolStripSeparator2, Me.tsbClub, Me.tsbGraph1, Me.tsbGraph2, Me.tsbGraph3, Me.tsbDohan, Me.tsbTyosen, Me.ToolStripSeparator3, Me.tsbHelp})
        Me.ToolStrip1.Location = New System.Drawing.Point(0, 24)
        Me.ToolStrip1.Name = "ToolStrip1"
        Me.ToolStrip1.Size = New System.Drawing.Size(990, 25)
        Me.ToolStrip1.TabIndex = 18
        Me.ToolStrip1.Text = "ToolStrip2"
        '
        'tsbToroku
        '
        Me.tsbToroku.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbToroku.Image = CType(resources.GetObject("tsbToroku.Image"), System.Drawing.Image)
        Me.tsbToroku.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbToroku.Name = "tsbToroku"
        Me.tsbToroku.Size = New System.Drawing.Size(23, 22)
        Me.tsbToroku.Text = "スコア登録"
        '
        'tsbEdit
        '
        Me.tsbEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbEdit.Image = CType(resources.GetObject("tsbEdit.Image"), System.Drawing.Image)
        Me.tsbEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbEdit.Name = "tsbEdit"
        Me.tsbEdit.Size = New System.Drawing.Size(23, 22)
        Me.tsbEdit.Text = "スコア編集"
        '
        'tsbSave
        '
        Me.tsbSave.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbSave.Image = CType(resources.GetObject("tsbSave.Image"), System.Drawing.Image)
        Me.tsbSave.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbSave.Name = "tsbSave"
        Me.tsbSave.Size = New System.Drawing.Size(23, 22)
        Me.tsbSave.Text = "保存"
        '
        'tsbDel
        '
        Me.tsbDel.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDel.Image = CType(resources.GetObject("tsbDel.Image"), System.Drawing.Image)
        Me.tsbDel.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDel.Name = "tsbDel"
        Me.tsbDel.Size = New System.Drawing.Size(23, 22)
        Me.tsbDel.Text = "削除"
        '
        'toolStripSeparator1
        '
        Me.toolStripSeparator1.Name = "toolStripSeparator1"
        Me.toolStripSeparator1.Size = New System.Drawing.Size(6, 25)
        '
        'tscKensaku
        '
        Me.tscKensaku.Name = "tscKensaku"
        Me.tscKensaku.Size = New System.Drawing.Size(121, 25)
        Me.tscKensaku.Text = "検索"
        '
        'tsbKensaku
        '
        Me.tsbKensaku.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbKensaku.Image = CType(resources.GetObject("tsbKensaku.Image"), System.Drawing.Image)
        Me.tsbKensaku.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbKensaku.Name = "tsbKensaku"
        Me.tsbKensaku.Size = New System.Drawing.Size(23, 22)
        Me.tsbKensaku.Text = "検索"
        '
        'tsbKaijo
        '
        Me.tsbKaijo.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbKaijo.Image = CType(resources.GetObject("tsbKaijo.Image"), System.Drawing.Image)
        Me.tsbKaijo.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbKaijo.Name = "tsbKaijo"
        Me.tsbKaijo.Size = New System.Drawing.Size(23, 22)
        Me.tsbKaijo.Text = "一覧に戻る"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 25)
        '
        'tsbClub
        '
        Me.tsbClub.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbClub.Image = CType(resources.GetObject("tsbClub.Image"), System.Drawing.Image)
        Me.tsbClub.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbClub.Name = "tsbClub"
        Me.tsbClub.Size = New System.Drawing.Size(23, 22)
        Me.tsbClub.Text = "コース情報"
        '
        'tsbGraph1
        '
        Me.tsbGraph1.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGraph1.Image = CType(resources.GetObject("tsbGraph1.Image"), System.Drawing.Image)
        Me.tsbGraph1.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGraph1.Name = "tsbGraph1"
        Me.tsbGraph1.Size = New System.Drawing.Size(23, 22)
        Me.tsbGraph1.Text = "全般分析"
        '
        'tsbGraph2
        '
        Me.tsbGraph2.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGraph2.Image = CType(resources.GetObject("tsbGraph2.Image"), System.Drawing.Image)
        Me.tsbGraph2.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGraph2.Name = "tsbGraph2"
        Me.tsbGraph2.Size = New System.Drawing.Size(23, 22)
        Me.tsbGraph2.Text = "コース別分析"
        '
        'tsbGraph3
        '
        Me.tsbGraph3.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbGraph3.Image = CType(resources.GetObject("tsbGraph3.Image"), System.Drawing.Image)
        Me.tsbGraph3.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbGraph3.Name = "tsbGraph3"
        Me.tsbGraph3.Size = New System.Drawing.Size(23, 22)
        Me.tsbGraph3.Text = "年間分析"
        '
        'tsbDohan
        '
        Me.tsbDohan.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbDohan.Image = CType(resources.GetObject("tsbDohan.Image"), System.Drawing.Image)
        Me.tsbDohan.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbDohan.Name = "tsbDohan"
        Me.tsbDohan.Size = New System.Drawing.Size(23, 22)
        Me.tsbDohan.Text = "対戦成績"
        '
        'tsbTyosen
        '
        Me.tsbTyosen.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbTyosen.Image = CType(resources.GetObject("tsbTyosen.Image"), System.Drawing.Image)
        Me.tsbTyosen.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbTyosen.Name = "tsbTyosen"
        Me.tsbTyosen.Size = New System.Drawing.Size(23, 22)
        Me.tsbTyosen.Text = "挑戦！"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 25)
        '
        'tsbHelp
        '
        Me.tsbHelp.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.tsbHelp.Image = CType(resources.GetObject("tsbHelp.Image"), System.Drawing.Image)
        Me.tsbHelp.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.tsbHelp.Name = "tsbHelp"
        Me.tsbHelp.Size = New System.Drawing.Size(23, 22)
        Me.tsbHelp.Text = "ヘルプ"
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupFile, Me.popupEdit, Me.popupVisual, Me.popupDate, Me.popupA, Me.popupTool, Me.popupHome, Me.popupHelp})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(990, 24)
        Me.MenuStrip1.TabIndex = 19
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'popupFile
        '
        Me.popupFile.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupSave, Me.ToolStripSeparator4, Me.popupInport, Me.popupExport, Me.ToolStripSeparator5, Me.popupExit})
        Me.popupFile.Name = "popupFile"
        Me.popupFile.Size = New System.Drawing.Size(66, 20)
        Me.popupFile.Text = "ファイル(&F)"
        '
        'popupSave
        '
        Me.popupSave.Name = "popupSave"
        Me.popupSave.Size = New System.Drawing.Size(139, 22)
        Me.popupSave.Text = "保存(&S)"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(136, 6)
        '
        'popupInport
        '
        Me.popupInport.Name = "popupInport"
        Me.popupInport.Size = New System.Drawing.Size(139, 22)
        Me.popupInport.Text = "インポート(&I)"
        '
        'popupExport
        '
        Me.popupExport.Name = "popupExport"
        Me.popupExport.Size = New System.Drawing.Size(139, 22)
        Me.popupExport.Text = "エクスポート(&E)"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(136, 6)
        '
        'popupExit
        '
        Me.popupExit.Name = "popupExit"
        Me.popupExit.Size = New System.Drawing.Size(139, 22)
        Me.popupExit.Text = "終了(&X)"
        '
        'popupEdit
        '
        Me.popupEdit.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupScoreToroku, Me.popupScoreEdit})
        Me.popupEdit.Name = "popupEdit"
        Me.popupEdit.Size = New System.Drawing.Size(56, 20)
        Me.popupEdit.Text = "編集(&E)"
        '
        'popupScoreToroku
        '
        Me.popupScoreToroku.Name = "popupScoreToroku"
        Me.popupScoreToroku.Size = New System.Drawing.Size(142, 22)
        Me.popupScoreToroku.Text = "スコア登録(&N)..."
        '
        'popupScoreEdit
        '
        Me.popupScoreEdit.Name = "popupScoreEdit"
        Me.popupScoreEdit.Size = New System.Drawing.Size(142, 22)
        Me.popupScoreEdit.Text = "スコア編集(&E)..."
        '
        'popupVisual
        '
        Me.popupVisual.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupKensaku, Me.popupKaijo})
        Me.popupVisual.Name = "popupVisual"
        Me.popupVisual.Size = New System.Drawing.Size(57, 20)
        Me.popupVisual.Text = "表示(&V)"
        '
        'popupKensaku
        '
        Me.popupKensaku.Name = "popupKensaku"
        Me.popupKensaku.Size = New System.Drawing.Size(152, 22)
        Me.popupKensaku.Text = "検索(&S)..."
        '
        'popupKaijo
        '
        Me.popupKaijo.Name = "popupKaijo"
        Me.popupKaijo.Size = New System.Drawing.Size(152, 22)
        Me.popupKaijo.Text = "一覧に戻る"
        '
        'popupDate
        '
        Me.popupDate.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupClub, Me.popupCourse, Me.ToolStripSeparator6, Me.popupDohan})
        Me.popupDate.Name = "popupDate"
        Me.popupDate.Size = New System.Drawing.Size(63, 20)
        Me.popupDate.Text = "データ（&D)"
        '
        'popupClub
        '
        Me.popupClub.Name = "popupClub"
        Me.popupClub.Size = New System.Drawing.Size(199, 22)
        Me.popupClub.Text = "ゴルフ場(&G)"
        '
        'popupDohan
        '
        Me.popupDohan.Name = "popupDohan"
        Me.popupDohan.Size = New System.Drawing.Size(199, 22)
        Me.popupDohan.Text = "同伴者(&M)"
        '
        'popupA
        '
        Me.popupA.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupCsjoho, Me.popupGraph1, Me.popupGraph2, Me.popupGraph3, Me.popupDhan})
        Me.popupA.Name = "popupA"
        Me.popupA.Size = New System.Drawing.Size(57, 20)
        Me.popupA.Text = "分析(&A)"
        '
        'popupCsjoho
        '
        Me.popupCsjoho.Name = "popupCsjoho"
        Me.popupCsjoho.Size = New System.Drawing.Size(152, 22)
        Me.popupCsjoho.Text = "コース情報"
        '
        'popupGraph1
        '
        Me.popupGraph1.Name = "popupGraph1"
        Me.popupGraph1.Size = New System.Drawing.Size(152, 22)
        Me.popupGraph1.Text = "全般分析"
        '
        'popupGraph2
        '
        Me.popupGraph2.Name = "popupGraph2"
        Me.popupGraph2.Size = New System.Drawing.Size(152, 22)
        Me.popupGraph2.Text = "コース別分析"
        '
        'popupGraph3
        '
        Me.popupGraph3.Name = "popupGraph3"
        Me.popupGraph3.Size = New System.Drawing.Size(152, 22)
        Me.popupGraph3.Text = "年間分析"
        '
        'popupDhan
        '
        Me.popupDhan.Name = "popupDhan"
        Me.popupDhan.Size = New System.Drawing.Size(152, 22)
        Me.popupDhan.Text = "対戦成績"
        '
        'popupTool
        '
        Me.popupTool.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupOption})
        Me.popupTool.Name = "popupTool"
        Me.popupTool.Size = New System.Drawing.Size(61, 20)
        Me.popupTool.Text = "ツール(&T)"
        '
        'popupOption
        '
        Me.popupOption.Name = "popupOption"
        Me.popupOption.Size = New System.Drawing.Size(152, 22)
        Me.popupOption.Text = "ｵﾌﾟｼｮﾝ(&O)..."
        '
        'popupHome
        '
        Me.popupHome.Name = "popupHome"
        Me.popupHome.Size = New System.Drawing.Size(92, 20)
        Me.popupHome.Text = "ホームページ(&S)"
        '
        'popupHelp
        '
        Me.popupHelp.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.popupAbout})
        Me.popupHelp.Name = "popupHelp"
        Me.popupHelp.Size = New System.Drawing.Size(62, 20)
        Me.popupHelp.Text = "ヘルプ(&H)"
        '
        'popupAbout
        '
        Me.popupAbout.Name = "popupAbout"
        Me.popupAbout.Size = New System.Drawing.Size(161, 22)
        Me.popupAbout.Text = "バージョン情報(&A)..."
        '
        'txtBo
        '
        Me.txtBo.BackColor = System.Drawing.SystemColors.Window
        Me.txtBo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBo.Location = New System.Drawing.Point(81, 76)
        Me.txtBo.Name = "txtBo"
        Me.txtBo.ReadOnly = True
        Me.txtBo.Size = New System.Drawing.Size(64, 20)
        Me.txtBo.TabIndex = 25
        Me.txtBo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPo
        '
        Me.txtPo.BackColor = System.Drawing.SystemColors.Window
        Me.txtPo.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPo.Location = New System.Drawing.Point(81, 57)
        Me.txtPo.Name = "txtPo"
        Me.txtPo.ReadOnly = True
        Me.txtPo.Size = New System.Drawing.Size(64, 20)
        Me.txtPo.TabIndex = 24
        Me.txtPo.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtBs
        '
        Me.txtBs.BackColor = System.Drawing.SystemColors.Window
        Me.txtBs.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtBs.Location = New System.Drawing.Point(81, 38)
        Me.txtBs.Name = "txtBs"
        Me.txtBs.ReadOnly = True
        Me.txtBs.Size = New System.Drawing.Size(64, 20)
        Me.txtBs.TabIndex = 23
        Me.txtBs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPs
        '
        Me.txtPs.BackColor = System.Drawing.SystemColors.Window
        Me.txtPs.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.txtPs.Location = New System.Drawing.Point(81, 19)
        Me.txtPs.Name = "txtPs"
        Me.txtPs.ReadOnly = True
        Me.txtPs.Size = New System.Drawing.Size(64, 20)
        Me.txtPs.TabIndex = 22
        Me.txtPs.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox21.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox21.Location = New System.Drawing.Point(18, 76)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.ReadOnly = True
        Me.TextBox21.Size = New System.Drawing.Size(64, 20)
        Me.TextBox21.TabIndex = 21
        Me.TextBox21.Text = "BO率"
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.txtBo)
        Me.GroupBox3.Controls.Add(Me.txtPo)
        Me.GroupBox3.Controls.Add(Me.txtBs)
        Me.GroupBox3.Controls.Add(Me.txtPs)
        Me.GroupBox3.Controls.Add(Me.TextBox21)
        Me.GroupBox3.Controls.Add(Me.TextBox8)
        Me.GroupBox3.Controls.Add(Me.TextBox19)
        Me.GroupBox3.Controls.Add(Me.TextBox20)
        Me.GroupBox3.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.GroupBox3.Location = New System.Drawing.Point(817, 78)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(160, 105)
        Me.GroupBox3.TabIndex = 27
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "RATE"
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox8.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(18, 57)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(64, 20)
        Me.TextBox8.TabIndex = 20
        Me.TextBox8.Text = "PO率"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox19.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(18, 38)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.ReadOnly = True
        Me.TextBox19.Size = New System.Drawing.Size(64, 20)
        Me.TextBox19.TabIndex = 19
        Me.TextBox19.Text = "BS率"
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox20.Font = New System.Drawing.Font("MS UI Gothic", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.TextBox20.Location = New System.Drawing.Point(18, 19)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(64, 20)
        Me.TextBox20.TabIndex = 18
        Me.TextBox20.Text = "PS率"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.Title = "ゴルフやろうよ！ - エクスポート"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "ゴルフやろうよデータ"
        Me.OpenFileDialog1.Title = "ゴルフやろうよ！ - インポート"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(903, 56)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 12)
        Me.LinkLabel1.TabIndex = 28
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "オンラインヘルプ"
        '
        'popupCourse
        '
        Me.popupCourse.Name = "popupCourse"
        Me.popupCourse.Size = New System.Drawing.Size(199, 22)
        Me.popupCourse.Text = "ゴルフ場データインポート(&C)"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(196, 6)
        '
        'frmMain
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(990, 666)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.ToolStrip1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.DataGridView1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "GOLFSCORE"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents txtAveSco As System.Windows.Forms.TextBox
    Friend WithEvents txtBestSco As System.Windows.Forms.TextBox
    Friend WithEvents txtWosSco As System.Windows.Forms.TextBox
    Friend WithEvents txtBestDay As System.Windows.Forms.TextBox
    Friend WithEvents txtWosDay As System.Windows.Forms.TextBox
    Friend WithEvents txtBestClub As System.Windows.Forms.TextBox
    Friend WithEvents txtWosClub As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents txtWPClub As System.Windows.Forms.TextBox
    Friend WithEvents txtBPClub As System.Windows.Forms.TextBox
    Friend WithEvents txtWPDay As System.Windows.Forms.TextBox
    Friend WithEvents txtBPDay As System.Windows.Forms.TextBox
    Friend WithEvents txtWosPut As System.Windows.Forms.TextBox
    Friend WithEvents txtBestPut As System.Windows.Forms.TextBox
    Friend WithEvents txtAvePut As System.Windows.Forms.TextBox
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents popupFile As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupScoreToroku As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupScoreEdit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupTool As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupHelp As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupAbout As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbToroku As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbSave As System.Windows.Forms.ToolStripButton
    Friend WithEvents toolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbHelp As System.Windows.Forms.ToolStripButton
    Friend WithEvents popupSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupExit As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tscKensaku As System.Windows.Forms.ToolStripComboBox
    Friend WithEvents tsbKensaku As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents tsbEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbGraph1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents txtBo As System.Windows.Forms.TextBox
    Friend WithEvents txtPo As System.Windows.Forms.TextBox
    Friend WithEvents txtBs As System.Windows.Forms.TextBox
    Friend WithEvents txtPs As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents popupVisual As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbDel As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents popupDate As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupClub As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupA As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupDohan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupGraph1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupHome As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents txtPts As System.Windows.Forms.TextBox
    Friend WithEvents tsbGraph2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents popupGraph2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupGraph3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupDhan As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents tsbGraph3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbDohan As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbTyosen As System.Windows.Forms.ToolStripButton
    Friend WithEvents tsbKaijo As System.Windows.Forms.ToolStripButton
    Friend WithEvents popupKensaku As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupKaijo As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupCsjoho As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupInport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents popupExport As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Column15 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EXTRA9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column16 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column10 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column11 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column12 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column13 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column14 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents tsbClub As System.Windows.Forms.ToolStripButton
    Friend WithEvents popupCourse As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator

End Class
