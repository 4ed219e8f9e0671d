<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmClub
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmClub))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.y3 = New System.Windows.Forms.TextBox
        Me.h1 = New System.Windows.Forms.TextBox
        Me.y1 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.y6 = New System.Windows.Forms.TextBox
        Me.y5 = New System.Windows.Forms.TextBox
        Me.p1 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.y7 = New System.Windows.Forms.TextBox
        Me.p5 = New System.Windows.Forms.TextBox
        Me.y2 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.y9 = New System.Windows.Forms.TextBox
        Me.h5 = New System.Windows.Forms.TextBox
        Me.p2 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.p9 = New System.Windows.Forms.TextBox
        Me.p6 = New System.Windows.Forms.TextBox
        Me.h2 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.h9 = New System.Windows.Forms.TextBox
        Me.h6 = New System.Windows.Forms.TextBox
        Me.y4 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.yt = New System.Windows.Forms.TextBox
        Me.p7 = New System.Windows.Forms.TextBox
        Me.p3 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.pt = New System.Windows.Forms.TextBox
        Me.h7 = New System.Windows.Forms.TextBox
        Me.h3 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.ht = New System.Windows.Forms.TextBox
        Me.y8 = New System.Windows.Forms.TextBox
        Me.p4 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.h8 = New System.Windows.Forms.TextBox
        Me.p8 = New System.Windows.Forms.TextBox
        Me.h4 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.btnCancel = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtRate = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.lboClub = New System.Windows.Forms.ListBox
        Me.lboHalf = New System.Windows.Forms.ListBox
        Me.lboTee = New System.Windows.Forms.ListBox
        Me.lboGreen = New System.Windows.Forms.ListBox
        Me.txtClub = New System.Windows.Forms.TextBox
        Me.cboHalf = New System.Windows.Forms.ComboBox
        Me.cboTee = New System.Windows.Forms.ComboBox
        Me.cboGreen = New System.Windows.Forms.ComboBox
        Me.btnToroku = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.btnKosin6 = New System.Windows.Forms.Button
        Me.btnKosin5 = New System.Windows.Forms.Button
        Me.btnKosin4 = New System.Windows.Forms.Button
        Me.btnKosin3 = New System.Windows.Forms.Button
        Me.btnKosin2 = New System.Windows.Forms.Button
        Me.btnKosin1 = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        Me.btnSakujo = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox1.Location = New System.Drawing.Point(48, 180)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(59, 19)
        Me.TextBox1.TabIndex = 40
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "HOLE"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox2.Location = New System.Drawing.Point(106, 180)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(59, 19)
        Me.TextBox2.TabIndex = 40
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "YARD"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox3.Location = New System.Drawing.Point(222, 180)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(59, 19)
        Me.TextBox3.TabIndex = 40
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "HDCP"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox4.Location = New System.Drawing.Point(164, 180)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(59, 19)
        Me.TextBox4.TabIndex = 40
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "PAR"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y3
        '
        Me.y3.Location = New System.Drawing.Point(106, 234)
        Me.y3.MaxLength = 3
        Me.y3.Name = "y3"
        Me.y3.Size = New System.Drawing.Size(59, 19)
        Me.y3.TabIndex = 12
        Me.y3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h1
        '
        Me.h1.Location = New System.Drawing.Point(222, 198)
        Me.h1.MaxLength = 2
        Me.h1.Name = "h1"
        Me.h1.Size = New System.Drawing.Size(59, 19)
        Me.h1.TabIndex = 28
        Me.h1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y1
        '
        Me.y1.Location = New System.Drawing.Point(106, 198)
        Me.y1.MaxLength = 3
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(59, 19)
        Me.y1.TabIndex = 10
        Me.y1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox8.Location = New System.Drawing.Point(48, 198)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.ReadOnly = True
        Me.TextBox8.Size = New System.Drawing.Size(59, 19)
        Me.TextBox8.TabIndex = 40
        Me.TextBox8.TabStop = False
        Me.TextBox8.Text = "1"
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y6
        '
        Me.y6.Location = New System.Drawing.Point(106, 288)
        Me.y6.MaxLength = 3
        Me.y6.Name = "y6"
        Me.y6.Size = New System.Drawing.Size(59, 19)
        Me.y6.TabIndex = 15
        Me.y6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y5
        '
        Me.y5.Location = New System.Drawing.Point(106, 270)
        Me.y5.MaxLength = 3
        Me.y5.Name = "y5"
        Me.y5.Size = New System.Drawing.Size(59, 19)
        Me.y5.TabIndex = 14
        Me.y5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p1
        '
        Me.p1.Location = New System.Drawing.Point(164, 198)
        Me.p1.MaxLength = 2
        Me.p1.Name = "p1"
        Me.p1.Size = New System.Drawing.Size(59, 19)
        Me.p1.TabIndex = 19
        Me.p1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox12.Location = New System.Drawing.Point(48, 216)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.Size = New System.Drawing.Size(59, 19)
        Me.TextBox12.TabIndex = 40
        Me.TextBox12.TabStop = False
        Me.TextBox12.Text = "2"
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y7
        '
        Me.y7.Location = New System.Drawing.Point(106, 306)
        Me.y7.MaxLength = 3
        Me.y7.Name = "y7"
        Me.y7.Size = New System.Drawing.Size(59, 19)
        Me.y7.TabIndex = 16
        Me.y7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p5
        '
        Me.p5.Location = New System.Drawing.Point(164, 270)
        Me.p5.MaxLength = 2
        Me.p5.Name = "p5"
        Me.p5.Size = New System.Drawing.Size(59, 19)
        Me.p5.TabIndex = 23
        Me.p5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y2
        '
        Me.y2.Location = New System.Drawing.Point(106, 216)
        Me.y2.MaxLength = 3
        Me.y2.Name = "y2"
        Me.y2.Size = New System.Drawing.Size(59, 19)
        Me.y2.TabIndex = 11
        Me.y2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox16.Location = New System.Drawing.Point(48, 234)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.ReadOnly = True
        Me.TextBox16.Size = New System.Drawing.Size(59, 19)
        Me.TextBox16.TabIndex = 40
        Me.TextBox16.TabStop = False
        Me.TextBox16.Text = "3"
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y9
        '
        Me.y9.Location = New System.Drawing.Point(106, 342)
        Me.y9.MaxLength = 3
        Me.y9.Name = "y9"
        Me.y9.Size = New System.Drawing.Size(59, 19)
        Me.y9.TabIndex = 18
        Me.y9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h5
        '
        Me.h5.Location = New System.Drawing.Point(222, 270)
        Me.h5.MaxLength = 2
        Me.h5.Name = "h5"
        Me.h5.Size = New System.Drawing.Size(59, 19)
        Me.h5.TabIndex = 32
        Me.h5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p2
        '
        Me.p2.Location = New System.Drawing.Point(164, 216)
        Me.p2.MaxLength = 2
        Me.p2.Name = "p2"
        Me.p2.Size = New System.Drawing.Size(59, 19)
        Me.p2.TabIndex = 20
        Me.p2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox20.Location = New System.Drawing.Point(48, 252)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ReadOnly = True
        Me.TextBox20.Size = New System.Drawing.Size(59, 19)
        Me.TextBox20.TabIndex = 40
        Me.TextBox20.TabStop = False
        Me.TextBox20.Text = "4"
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p9
        '
        Me.p9.Location = New System.Drawing.Point(164, 342)
        Me.p9.MaxLength = 2
        Me.p9.Name = "p9"
        Me.p9.Size = New System.Drawing.Size(59, 19)
        Me.p9.TabIndex = 27
        Me.p9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p6
        '
        Me.p6.Location = New System.Drawing.Point(164, 288)
        Me.p6.MaxLength = 2
        Me.p6.Name = "p6"
        Me.p6.Size = New System.Drawing.Size(59, 19)
        Me.p6.TabIndex = 24
        Me.p6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h2
        '
        Me.h2.Location = New System.Drawing.Point(222, 216)
        Me.h2.MaxLength = 2
        Me.h2.Name = "h2"
        Me.h2.Size = New System.Drawing.Size(59, 19)
        Me.h2.TabIndex = 29
        Me.h2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox24
        '
        Me.TextBox24.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox24.Location = New System.Drawing.Point(48, 270)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(59, 19)
        Me.TextBox24.TabIndex = 40
        Me.TextBox24.TabStop = False
        Me.TextBox24.Text = "5"
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h9
        '
        Me.h9.Location = New System.Drawing.Point(222, 342)
        Me.h9.MaxLength = 2
        Me.h9.Name = "h9"
        Me.h9.Size = New System.Drawing.Size(59, 19)
        Me.h9.TabIndex = 36
        Me.h9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h6
        '
        Me.h6.Location = New System.Drawing.Point(222, 288)
        Me.h6.MaxLength = 2
        Me.h6.Name = "h6"
        Me.h6.Size = New System.Drawing.Size(59, 19)
        Me.h6.TabIndex = 33
        Me.h6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y4
        '
        Me.y4.Location = New System.Drawing.Point(106, 252)
        Me.y4.MaxLength = 3
        Me.y4.Name = "y4"
        Me.y4.Size = New System.Drawing.Size(59, 19)
        Me.y4.TabIndex = 13
        Me.y4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox28
        '
        Me.TextBox28.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox28.Location = New System.Drawing.Point(48, 288)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(59, 19)
        Me.TextBox28.TabIndex = 40
        Me.TextBox28.TabStop = False
        Me.TextBox28.Text = "6"
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'yt
        '
        Me.yt.Location = New System.Drawing.Point(106, 360)
        Me.yt.MaxLength = 3
        Me.yt.Name = "yt"
        Me.yt.Size = New System.Drawing.Size(59, 19)
        Me.yt.TabIndex = 40
        Me.yt.TabStop = False
        Me.yt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p7
        '
        Me.p7.Location = New System.Drawing.Point(164, 306)
        Me.p7.MaxLength = 2
        Me.p7.Name = "p7"
        Me.p7.Size = New System.Drawing.Size(59, 19)
        Me.p7.TabIndex = 25
        Me.p7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p3
        '
        Me.p3.Location = New System.Drawing.Point(164, 234)
        Me.p3.MaxLength = 2
        Me.p3.Name = "p3"
        Me.p3.Size = New System.Drawing.Size(59, 19)
        Me.p3.TabIndex = 21
        Me.p3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox32
        '
        Me.TextBox32.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox32.Location = New System.Drawing.Point(48, 306)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(59, 19)
        Me.TextBox32.TabIndex = 40
        Me.TextBox32.TabStop = False
        Me.TextBox32.Text = "7"
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pt
        '
        Me.pt.Location = New System.Drawing.Point(164, 360)
        Me.pt.MaxLength = 2
        Me.pt.Name = "pt"
        Me.pt.Size = New System.Drawing.Size(59, 19)
        Me.pt.TabIndex = 40
        Me.pt.TabStop = False
        Me.pt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h7
        '
        Me.h7.Location = New System.Drawing.Point(222, 306)
        Me.h7.MaxLength = 2
        Me.h7.Name = "h7"
        Me.h7.Size = New System.Drawing.Size(59, 19)
        Me.h7.TabIndex = 34
        Me.h7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h3
        '
        Me.h3.Location = New System.Drawing.Point(222, 234)
        Me.h3.MaxLength = 2
        Me.h3.Name = "h3"
        Me.h3.Size = New System.Drawing.Size(59, 19)
        Me.h3.TabIndex = 30
        Me.h3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox36
        '
        Me.TextBox36.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox36.Location = New System.Drawing.Point(48, 324)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.ReadOnly = True
        Me.TextBox36.Size = New System.Drawing.Size(59, 19)
        Me.TextBox36.TabIndex = 4
        Me.TextBox36.TabStop = False
        Me.TextBox36.Text = "8"
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'ht
        '
        Me.ht.Location = New System.Drawing.Point(222, 360)
        Me.ht.MaxLength = 2
        Me.ht.Name = "ht"
        Me.ht.Size = New System.Drawing.Size(59, 19)
        Me.ht.TabIndex = 40
        Me.ht.TabStop = False
        Me.ht.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'y8
        '
        Me.y8.Location = New System.Drawing.Point(106, 324)
        Me.y8.MaxLength = 3
        Me.y8.Name = "y8"
        Me.y8.Size = New System.Drawing.Size(59, 19)
        Me.y8.TabIndex = 17
        Me.y8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p4
        '
        Me.p4.Location = New System.Drawing.Point(164, 252)
        Me.p4.MaxLength = 2
        Me.p4.Name = "p4"
        Me.p4.Size = New System.Drawing.Size(59, 19)
        Me.p4.TabIndex = 22
        Me.p4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox40
        '
        Me.TextBox40.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox40.Location = New System.Drawing.Point(48, 342)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.ReadOnly = True
        Me.TextBox40.Size = New System.Drawing.Size(59, 19)
        Me.TextBox40.TabIndex = 40
        Me.TextBox40.TabStop = False
        Me.TextBox40.Text = "9"
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h8
        '
        Me.h8.Location = New System.Drawing.Point(222, 324)
        Me.h8.MaxLength = 2
        Me.h8.Name = "h8"
        Me.h8.Size = New System.Drawing.Size(59, 19)
        Me.h8.TabIndex = 35
        Me.h8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'p8
        '
        Me.p8.Location = New System.Drawing.Point(164, 324)
        Me.p8.MaxLength = 2
        Me.p8.Name = "p8"
        Me.p8.Size = New System.Drawing.Size(59, 19)
        Me.p8.TabIndex = 26
        Me.p8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'h4
        '
        Me.h4.Location = New System.Drawing.Point(222, 252)
        Me.h4.MaxLength = 2
        Me.h4.Name = "h4"
        Me.h4.Size = New System.Drawing.Size(59, 19)
        Me.h4.TabIndex = 31
        Me.h4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox44
        '
        Me.TextBox44.BackColor = System.Drawing.Color.GhostWhite
        Me.TextBox44.Location = New System.Drawing.Point(48, 360)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.ReadOnly = True
        Me.TextBox44.Size = New System.Drawing.Size(59, 19)
        Me.TextBox44.TabIndex = 40
        Me.TextBox44.TabStop = False
        Me.TextBox44.Text = "TOTAL"
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(13, 74)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 12)
        Me.Label1.TabIndex = 46
        Me.Label1.Text = "ハーフ名"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(13, 104)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(31, 12)
        Me.Label2.TabIndex = 47
        Me.Label2.Text = "ティー"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(13, 131)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(40, 12)
        Me.Label3.TabIndex = 48
        Me.Label3.Text = "グリーン"
        '
        'btnCancel
        '
        Me.btnCancel.Location = New System.Drawing.Point(836, 100)
        Me.btnCancel.Name = "btnCancel"
        Me.btnCancel.Size = New System.Drawing.Size(88, 24)
        Me.btnCancel.TabIndex = 51
        Me.btnCancel.Text = "閉じる"
        Me.btnCancel.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(13, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 12)
        Me.Label4.TabIndex = 55
        Me.Label4.Text = "ｺｰｽﾚｰﾄ"
        '
        'txtRate
        '
        Me.txtRate.Location = New System.Drawing.Point(71, 45)
        Me.txtRate.Name = "txtRate"
        Me.txtRate.Size = New System.Drawing.Size(65, 19)
        Me.txtRate.TabIndex = 2
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(13, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 12)
        Me.Label5.TabIndex = 58
        Me.Label5.Text = "ゴルフ場"
        '
        'lboClub
        '
        Me.lboClub.FormattingEnabled = True
        Me.lboClub.ItemHeight = 12
        Me.lboClub.Location = New System.Drawing.Point(75, 17)
        Me.lboClub.Name = "lboClub"
        Me.lboClub.Size = New System.Drawing.Size(266, 184)
        Me.lboClub.TabIndex = 59
        Me.lboClub.TabStop = False
        '
        'lboHalf
        '
        Me.lboHalf.FormattingEnabled = True
        Me.lboHalf.ItemHeight = 12
        Me.lboHalf.Location = New System.Drawing.Point(75, 213)
        Me.lboHalf.Name = "lboHalf"
        Me.lboHalf.Size = New System.Drawing.Size(185, 76)
        Me.lboHalf.TabIndex = 60
        Me.lboHalf.TabStop = False
        '
        'lboTee
        '
        Me.lboTee.FormattingEnabled = True
        Me.lboTee.ItemHeight = 12
        Me.lboTee.Location = New System.Drawing.Point(75, 300)
        Me.lboTee.Name = "lboTee"
        Me.lboTee.Size = New System.Drawing.Size(185, 40)
        Me.lboTee.TabIndex = 61
        Me.lboTee.TabStop = False
        '
        'lboGreen
        '
        Me.lboGreen.FormattingEnabled = True
        Me.lboGreen.ItemHeight = 12
        Me.lboGreen.Location = New System.Drawing.Point(75, 350)
        Me.lboGreen.Name = "lboGreen"
        Me.lboGreen.Size = New System.Drawing.Size(186, 40)
        Me.lboGreen.TabIndex = 62
        Me.lboGreen.TabStop = False
        '
        'txtClub
        '
        Me.txtClub.Location = New System.Drawing.Point(71, 17)
        Me.txtClub.Name = "txtClub"
        Me.txtClub.Size = New System.Drawing.Size(242, 19)
        Me.txtClub.TabIndex = 1
        '
        'cboHalf
        '
        Me.cboHalf.FormattingEnabled = True
        Me.cboHalf.Location = New System.Drawing.Point(71, 70)
        Me.cboHalf.Name = "cboHalf"
        Me.cboHalf.Size = New System.Drawing.Size(225, 20)
        Me.cboHalf.TabIndex = 3
        '
        'cboTee
        '
        Me.cboTee.FormattingEnabled = True
        Me.cboTee.Location = New System.Drawing.Point(71, 99)
        Me.cboTee.Name = "cboTee"
        Me.cboTee.Size = New System.Drawing.Size(141, 20)
        Me.cboTee.TabIndex = 4
        '
        'cboGreen
        '
        Me.cboGreen.FormattingEnabled = True
        Me.cboGreen.Location = New System.Drawing.Point(71, 126)
        Me.cboGreen.Name = "cboGreen"
        Me.cboGreen.Size = New System.Drawing.Size(141, 20)
        Me.cboGreen.TabIndex = 5
        '
        'btnToroku
        '
        Me.btnToroku.Location = New System.Drawing.Point(836, 12)
        Me.btnToroku.Name = "btnToroku"
        Me.btnToroku.Size = New System.Drawing.Size(88, 24)
        Me.btnToroku.TabIndex = 37
        Me.btnToroku.Text = "登録"
        Me.btnToroku.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(19, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(44, 12)
        Me.Label6.TabIndex = 74
        Me.Label6.Text = "ゴルフ場"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(19, 217)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(45, 12)
        Me.Label7.TabIndex = 75
        Me.Label7.Text = "ハーフ名"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(19, 305)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 12)
        Me.Label8.TabIndex = 76
        Me.Label8.Text = "ティー"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(19, 355)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(40, 12)
        Me.Label9.TabIndex = 77
        Me.Label9.Text = "グリーン"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.lboGreen)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.lboClub)
        Me.GroupBox1.Controls.Add(Me.lboHalf)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.lboTee)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Me.Label6)
        Me.GroupBox1.Location = New System.Drawing.Point(20, 8)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(356, 400)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "変更するコースの選択"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.btnKosin6)
        Me.GroupBox2.Controls.Add(Me.btnKosin5)
        Me.GroupBox2.Controls.Add(Me.btnKosin4)
        Me.GroupBox2.Controls.Add(Me.btnKosin3)
        Me.GroupBox2.Controls.Add(Me.btnKosin2)
        Me.GroupBox2.Controls.Add(Me.btnKosin1)
        Me.GroupBox2.Controls.Add(Me.cboGreen)
        Me.GroupBox2.Controls.Add(Me.cboTee)
        Me.GroupBox2.Controls.Add(Me.cboHalf)
        Me.GroupBox2.Controls.Add(Me.txtClub)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.txtRate)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.h8)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.p8)
        Me.GroupBox2.Controls.Add(Me.Label2)
        Me.GroupBox2.Controls.Add(Me.h4)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.TextBox44)
        Me.GroupBox2.Controls.Add(Me.ht)
        Me.GroupBox2.Controls.Add(Me.y8)
        Me.GroupBox2.Controls.Add(Me.p4)
        Me.GroupBox2.Controls.Add(Me.TextBox40)
        Me.GroupBox2.Controls.Add(Me.pt)
        Me.GroupBox2.Controls.Add(Me.h7)
        Me.GroupBox2.Controls.Add(Me.h3)
        Me.GroupBox2.Controls.Add(Me.TextBox36)
        Me.GroupBox2.Controls.Add(Me.yt)
        Me.GroupBox2.Controls.Add(Me.p7)
        Me.GroupBox2.Controls.Add(Me.p3)
        Me.GroupBox2.Controls.Add(Me.TextBox32)
        Me.GroupBox2.Controls.Add(Me.h9)
        Me.GroupBox2.Controls.Add(Me.h6)
        Me.GroupBox2.Controls.Add(Me.y4)
        Me.GroupBox2.Controls.Add(Me.TextBox28)
        Me.GroupBox2.Controls.Add(Me.p9)
        Me.GroupBox2.Controls.Add(Me.p6)
        Me.GroupBox2.Controls.Add(Me.h2)
        Me.GroupBox2.Controls.Add(Me.TextBox24)
        Me.GroupBox2.Controls.Add(Me.y9)
        Me.GroupBox2.Controls.Add(Me.h5)
        Me.GroupBox2.Controls.Add(Me.p2)
        Me.GroupBox2.Controls.Add(Me.TextBox20)
        Me.GroupBox2.Controls.Add(Me.y7)
        Me.GroupBox2.Controls.Add(Me.p5)
        Me.GroupBox2.Controls.Add(Me.y2)
        Me.GroupBox2.Controls.Add(Me.TextBox16)
        Me.GroupBox2.Controls.Add(Me.y6)
        Me.GroupBox2.Controls.Add(Me.y5)
        Me.GroupBox2.Controls.Add(Me.p1)
        Me.GroupBox2.Controls.Add(Me.TextBox12)
        Me.GroupBox2.Controls.Add(Me.y3)
        Me.GroupBox2.Controls.Add(Me.h1)
        Me.GroupBox2.Controls.Add(Me.y1)
        Me.GroupBox2.Controls.Add(Me.TextBox8)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.TextBox4)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(386, 8)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(418, 400)
        Me.GroupBox2.TabIndex = 79
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コースの登録及び更新"
        '
        'btnKosin6
        '
        Me.btnKosin6.Location = New System.Drawing.Point(288, 179)
        Me.btnKosin6.Name = "btnKosin6"
        Me.btnKosin6.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin6.TabIndex = 87
        Me.btnKosin6.Text = "更新"
        Me.btnKosin6.UseVisualStyleBackColor = True
        '
        'btnKosin5
        '
        Me.btnKosin5.Location = New System.Drawing.Point(219, 124)
        Me.btnKosin5.Name = "btnKosin5"
        Me.btnKosin5.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin5.TabIndex = 86
        Me.btnKosin5.Text = "更新"
        Me.btnKosin5.UseVisualStyleBackColor = True
        '
        'btnKosin4
        '
        Me.btnKosin4.Location = New System.Drawing.Point(219, 97)
        Me.btnKosin4.Name = "btnKosin4"
        Me.btnKosin4.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin4.TabIndex = 85
        Me.btnKosin4.Text = "更新"
        Me.btnKosin4.UseVisualStyleBackColor = True
        '
        'btnKosin3
        '
        Me.btnKosin3.Location = New System.Drawing.Point(304, 68)
        Me.btnKosin3.Name = "btnKosin3"
        Me.btnKosin3.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin3.TabIndex = 84
        Me.btnKosin3.Text = "更新"
        Me.btnKosin3.UseVisualStyleBackColor = True
        '
        'btnKosin2
        '
        Me.btnKosin2.Location = New System.Drawing.Point(141, 42)
        Me.btnKosin2.Name = "btnKosin2"
        Me.btnKosin2.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin2.TabIndex = 83
        Me.btnKosin2.Text = "更新"
        Me.btnKosin2.UseVisualStyleBackColor = True
        '
        'btnKosin1
        '
        Me.btnKosin1.Location = New System.Drawing.Point(324, 14)
        Me.btnKosin1.Name = "btnKosin1"
        Me.btnKosin1.Size = New System.Drawing.Size(88, 24)
        Me.btnKosin1.TabIndex = 82
        Me.btnKosin1.Text = "更新"
        Me.btnKosin1.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(841, 137)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 12)
        Me.LinkLabel1.TabIndex = 80
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "オンラインヘルプ"
        '
        'btnSakujo
        '
        Me.btnSakujo.Location = New System.Drawing.Point(836, 195)
        Me.btnSakujo.Name = "btnSakujo"
        Me.btnSakujo.Size = New System.Drawing.Size(88, 24)
        Me.btnSakujo.TabIndex = 81
        Me.btnSakujo.Text = "削除"
        Me.btnSakujo.UseVisualStyleBackColor = True
        '
        'frmClub
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(940, 422)
        Me.Controls.Add(Me.btnSakujo)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnToroku)
        Me.Controls.Add(Me.btnCancel)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmClub"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "ゴルフコース登録"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents y3 As System.Windows.Forms.TextBox
    Friend WithEvents h1 As System.Windows.Forms.TextBox
    Friend WithEvents y1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents y6 As System.Windows.Forms.TextBox
    Friend WithEvents y5 As System.Windows.Forms.TextBox
    Friend WithEvents p1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents y7 As System.Windows.Forms.TextBox
    Friend WithEvents p5 As System.Windows.Forms.TextBox
    Friend WithEvents y2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents y9 As System.Windows.Forms.TextBox
    Friend WithEvents h5 As System.Windows.Forms.TextBox
    Friend WithEvents p2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents p9 As System.Windows.Forms.TextBox
    Friend WithEvents p6 As System.Windows.Forms.TextBox
    Friend WithEvents h2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents h9 As System.Windows.Forms.TextBox
    Friend WithEvents h6 As System.Windows.Forms.TextBox
    Friend WithEvents y4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents yt As System.Windows.Forms.TextBox
    Friend WithEvents p7 As System.Windows.Forms.TextBox
    Friend WithEvents p3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents pt As System.Windows.Forms.TextBox
    Friend WithEvents h7 As System.Windows.Forms.TextBox
    Friend WithEvents h3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents ht As System.Windows.Forms.TextBox
    Friend WithEvents y8 As System.Windows.Forms.TextBox
    Friend WithEvents p4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents h8 As System.Windows.Forms.TextBox
    Friend WithEvents p8 As System.Windows.Forms.TextBox
    Friend WithEvents h4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents btnCancel As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lboClub As System.Windows.Forms.ListBox
    Friend WithEvents lboHalf As System.Windows.Forms.ListBox
    Friend WithEvents lboTee As System.Windows.Forms.ListBox
    Friend WithEvents lboGreen As System.Windows.Forms.ListBox
    Friend WithEvents txtClub As System.Windows.Forms.TextBox
    Friend WithEvents cboHalf As System.Windows.Forms.ComboBox
    Friend WithEvents cboTee As System.Windows.Forms.ComboBox
    Friend WithEvents cboGreen As System.Windows.Forms.ComboBox
    Friend WithEvents btnToroku As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents btnSakujo As System.Windows.Forms.Button
    Friend WithEvents btnKosin1 As System.Windows.Forms.Button
    Friend WithEvents btnKosin6 As System.Windows.Forms.Button
    Friend WithEvents btnKosin5 As System.Windows.Forms.Button
    Friend WithEvents btnKosin4 As System.Windows.Forms.Button
    Friend WithEvents btnKosin3 As System.Windows.Forms.Button
    Friend WithEvents btnKosin2 As System.Windows.Forms.Button
End Class
