<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph4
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph4))
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.txtRound = New System.Windows.Forms.TextBox
        Me.txtSeiseki = New System.Windows.Forms.TextBox
        Me.txtSyoritu = New System.Windows.Forms.TextBox
        Me.txtSa = New System.Windows.Forms.TextBox
        Me.pbGraph4 = New System.Windows.Forms.PictureBox
        Me.btnRight = New System.Windows.Forms.Button
        Me.btnLeft = New System.Windows.Forms.Button
        Me.txtPt = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.sc10 = New System.Windows.Forms.TextBox
        Me.sc9 = New System.Windows.Forms.TextBox
        Me.sc8 = New System.Windows.Forms.TextBox
        Me.txtDoMei = New System.Windows.Forms.TextBox
        Me.txtPlMei = New System.Windows.Forms.TextBox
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
        Me.sc7 = New System.Windows.Forms.TextBox
        Me.sc6 = New System.Windows.Forms.TextBox
        Me.sc5 = New System.Windows.Forms.TextBox
        Me.sc4 = New System.Windows.Forms.TextBox
        Me.sc3 = New System.Windows.Forms.TextBox
        Me.sc1 = New System.Windows.Forms.TextBox
        Me.sc2 = New System.Windows.Forms.TextBox
        Me.btnClose = New System.Windows.Forms.Button
        CType(Me.pbGraph4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox1.Location = New System.Drawing.Point(39, 7)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(84, 19)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        Me.TextBox1.Text = "対戦ラウンド"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox2.Location = New System.Drawing.Point(39, 25)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(84, 19)
        Me.TextBox2.TabIndex = 1
        Me.TextBox2.TabStop = False
        Me.TextBox2.Text = "成績"
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox3.Location = New System.Drawing.Point(39, 43)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(84, 19)
        Me.TextBox3.TabIndex = 2
        Me.TextBox3.TabStop = False
        Me.TextBox3.Text = "勝率"
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox4.Location = New System.Drawing.Point(39, 61)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.ReadOnly = True
        Me.TextBox4.Size = New System.Drawing.Size(84, 19)
        Me.TextBox4.TabIndex = 3
        Me.TextBox4.TabStop = False
        Me.TextBox4.Text = "平均スコア差"
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtRound
        '
        Me.txtRound.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtRound.Location = New System.Drawing.Point(122, 7)
        Me.txtRound.Name = "txtRound"
        Me.txtRound.ReadOnly = True
        Me.txtRound.Size = New System.Drawing.Size(118, 19)
        Me.txtRound.TabIndex = 4
        Me.txtRound.TabStop = False
        Me.txtRound.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSeiseki
        '
        Me.txtSeiseki.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtSeiseki.Location = New System.Drawing.Point(122, 25)
        Me.txtSeiseki.Name = "txtSeiseki"
        Me.txtSeiseki.ReadOnly = True
        Me.txtSeiseki.Size = New System.Drawing.Size(118, 19)
        Me.txtSeiseki.TabIndex = 5
        Me.txtSeiseki.TabStop = False
        Me.txtSeiseki.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSyoritu
        '
        Me.txtSyoritu.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtSyoritu.Location = New System.Drawing.Point(122, 43)
        Me.txtSyoritu.Name = "txtSyoritu"
        Me.txtSyoritu.ReadOnly = True
        Me.txtSyoritu.Size = New System.Drawing.Size(118, 19)
        Me.txtSyoritu.TabIndex = 6
        Me.txtSyoritu.TabStop = False
        Me.txtSyoritu.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtSa
        '
        Me.txtSa.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtSa.Location = New System.Drawing.Point(122, 61)
        Me.txtSa.Name = "txtSa"
        Me.txtSa.ReadOnly = True
        Me.txtSa.Size = New System.Drawing.Size(118, 19)
        Me.txtSa.TabIndex = 7
        Me.txtSa.TabStop = False
        Me.txtSa.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbGraph4
        '
        Me.pbGraph4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGraph4.Location = New System.Drawing.Point(18, 109)
        Me.pbGraph4.Name = "pbGraph4"
        Me.pbGraph4.Size = New System.Drawing.Size(618, 278)
        Me.pbGraph4.TabIndex = 8
        Me.pbGraph4.TabStop = False
        '
        'btnRight
        '
        Me.btnRight.Location = New System.Drawing.Point(605, 85)
        Me.btnRight.Name = "btnRight"
        Me.btnRight.Size = New System.Drawing.Size(29, 21)
        Me.btnRight.TabIndex = 24
        Me.btnRight.Text = "→"
        Me.btnRight.UseVisualStyleBackColor = True
        '
        'btnLeft
        '
        Me.btnLeft.Location = New System.Drawing.Point(576, 85)
        Me.btnLeft.Name = "btnLeft"
        Me.btnLeft.Size = New System.Drawing.Size(29, 21)
        Me.btnLeft.TabIndex = 23
        Me.btnLeft.Text = "←"
        Me.btnLeft.UseVisualStyleBackColor = True
        '
        'txtPt
        '
        Me.txtPt.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.txtPt.Location = New System.Drawing.Point(122, 79)
        Me.txtPt.Name = "txtPt"
        Me.txtPt.ReadOnly = True
        Me.txtPt.Size = New System.Drawing.Size(118, 19)
        Me.txtPt.TabIndex = 26
        Me.txtPt.TabStop = False
        Me.txtPt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.TextBox6.Location = New System.Drawing.Point(39, 79)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.ReadOnly = True
        Me.TextBox6.Size = New System.Drawing.Size(84, 19)
        Me.TextBox6.TabIndex = 25
        Me.TextBox6.TabStop = False
        Me.TextBox6.Text = "トータルPt."
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc10
        '
        Me.sc10.Location = New System.Drawing.Point(574, 391)
        Me.sc10.Name = "sc10"
        Me.sc10.Size = New System.Drawing.Size(55, 19)
        Me.sc10.TabIndex = 59
        Me.sc10.TabStop = False
        Me.sc10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc9
        '
        Me.sc9.Location = New System.Drawing.Point(520, 391)
        Me.sc9.Name = "sc9"
        Me.sc9.Size = New System.Drawing.Size(55, 19)
        Me.sc9.TabIndex = 58
        Me.sc9.TabStop = False
        Me.sc9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc8
        '
        Me.sc8.Location = New System.Drawing.Point(466, 391)
        Me.sc8.Name = "sc8"
        Me.sc8.Size = New System.Drawing.Size(55, 19)
        Me.sc8.TabIndex = 57
        Me.sc8.TabStop = False
        Me.sc8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtDoMei
        '
        Me.txtDoMei.Location = New System.Drawing.Point(22, 409)
        Me.txtDoMei.Name = "txtDoMei"
        Me.txtDoMei.Size = New System.Drawing.Size(67, 19)
        Me.txtDoMei.TabIndex = 56
        Me.txtDoMei.TabStop = False
        Me.txtDoMei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtPlMei
        '
        Me.txtPlMei.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtPlMei.Location = New System.Drawing.Point(22, 391)
        Me.txtPlMei.Name = "txtPlMei"
        Me.txtPlMei.Size = New System.Drawing.Size(67, 19)
        Me.txtPlMei.TabIndex = 55
        Me.txtPlMei.TabStop = False
        Me.txtPlMei.Text = "あなた"
        Me.txtPlMei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs10
        '
        Me.hs10.Location = New System.Drawing.Point(574, 409)
        Me.hs10.Name = "hs10"
        Me.hs10.Size = New System.Drawing.Size(55, 19)
        Me.hs10.TabIndex = 54
        Me.hs10.TabStop = False
        Me.hs10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs9
        '
        Me.hs9.Location = New System.Drawing.Point(520, 409)
        Me.hs9.Name = "hs9"
        Me.hs9.Size = New System.Drawing.Size(55, 19)
        Me.hs9.TabIndex = 53
        Me.hs9.TabStop = False
        Me.hs9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs8
        '
        Me.hs8.Location = New System.Drawing.Point(466, 409)
        Me.hs8.Name = "hs8"
        Me.hs8.Size = New System.Drawing.Size(55, 19)
        Me.hs8.TabIndex = 52
        Me.hs8.TabStop = False
        Me.hs8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs7
        '
        Me.hs7.Location = New System.Drawing.Point(412, 409)
        Me.hs7.Name = "hs7"
        Me.hs7.Size = New System.Drawing.Size(55, 19)
        Me.hs7.TabIndex = 51
        Me.hs7.TabStop = False
        Me.hs7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs6
        '
        Me.hs6.Location = New System.Drawing.Point(358, 409)
        Me.hs6.Name = "hs6"
        Me.hs6.Size = New System.Drawing.Size(55, 19)
        Me.hs6.TabIndex = 50
        Me.hs6.TabStop = False
        Me.hs6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs5
        '
        Me.hs5.Location = New System.Drawing.Point(304, 409)
        Me.hs5.Name = "hs5"
        Me.hs5.Size = New System.Drawing.Size(55, 19)
        Me.hs5.TabIndex = 49
        Me.hs5.TabStop = False
        Me.hs5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs4
        '
        Me.hs4.Location = New System.Drawing.Point(250, 409)
        Me.hs4.Name = "hs4"
        Me.hs4.Size = New System.Drawing.Size(55, 19)
        Me.hs4.TabIndex = 48
        Me.hs4.TabStop = False
        Me.hs4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs3
        '
        Me.hs3.Location = New System.Drawing.Point(196, 409)
        Me.hs3.Name = "hs3"
        Me.hs3.Size = New System.Drawing.Size(55, 19)
        Me.hs3.TabIndex = 47
        Me.hs3.TabStop = False
        Me.hs3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs1
        '
        Me.hs1.Location = New System.Drawing.Point(88, 409)
        Me.hs1.Name = "hs1"
        Me.hs1.Size = New System.Drawing.Size(55, 19)
        Me.hs1.TabIndex = 46
        Me.hs1.TabStop = False
        Me.hs1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'hs2
        '
        Me.hs2.Location = New System.Drawing.Point(142, 409)
        Me.hs2.Name = "hs2"
        Me.hs2.Size = New System.Drawing.Size(55, 19)
        Me.hs2.TabIndex = 45
        Me.hs2.TabStop = False
        Me.hs2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc7
        '
        Me.sc7.Location = New System.Drawing.Point(412, 391)
        Me.sc7.Name = "sc7"
        Me.sc7.Size = New System.Drawing.Size(55, 19)
        Me.sc7.TabIndex = 44
        Me.sc7.TabStop = False
        Me.sc7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc6
        '
        Me.sc6.Location = New System.Drawing.Point(358, 391)
        Me.sc6.Name = "sc6"
        Me.sc6.Size = New System.Drawing.Size(55, 19)
        Me.sc6.TabIndex = 43
        Me.sc6.TabStop = False
        Me.sc6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc5
        '
        Me.sc5.Location = New System.Drawing.Point(304, 391)
        Me.sc5.Name = "sc5"
        Me.sc5.Size = New System.Drawing.Size(55, 19)
        Me.sc5.TabIndex = 42
        Me.sc5.TabStop = False
        Me.sc5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc4
        '
        Me.sc4.Location = New System.Drawing.Point(250, 391)
        Me.sc4.Name = "sc4"
        Me.sc4.Size = New System.Drawing.Size(55, 19)
        Me.sc4.TabIndex = 41
        Me.sc4.TabStop = False
        Me.sc4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc3
        '
        Me.sc3.Location = New System.Drawing.Point(196, 391)
        Me.sc3.Name = "sc3"
        Me.sc3.Size = New System.Drawing.Size(55, 19)
        Me.sc3.TabIndex = 40
        Me.sc3.TabStop = False
        Me.sc3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc1
        '
        Me.sc1.Location = New System.Drawing.Point(88, 391)
        Me.sc1.Name = "sc1"
        Me.sc1.Size = New System.Drawing.Size(55, 19)
        Me.sc1.TabIndex = 39
        Me.sc1.TabStop = False
        Me.sc1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'sc2
        '
        Me.sc2.Location = New System.Drawing.Point(142, 391)
        Me.sc2.Name = "sc2"
        Me.sc2.Size = New System.Drawing.Size(55, 19)
        Me.sc2.TabIndex = 38
        Me.sc2.TabStop = False
        Me.sc2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(560, 18)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(77, 25)
        Me.btnClose.TabIndex = 60
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'frmGraph4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(655, 440)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.sc10)
        Me.Controls.Add(Me.sc9)
        Me.Controls.Add(Me.sc8)
        Me.Controls.Add(Me.txtDoMei)
        Me.Controls.Add(Me.txtPlMei)
        Me.Controls.Add(Me.hs10)
        Me.Controls.Add(Me.hs9)
        Me.Controls.Add(Me.hs8)
        Me.Controls.Add(Me.hs7)
        Me.Controls.Add(Me.hs6)
        Me.Controls.Add(Me.hs5)
        Me.Controls.Add(Me.hs4)
        Me.Controls.Add(Me.hs3)
        Me.Controls.Add(Me.hs1)
        Me.Controls.Add(Me.hs2)
        Me.Controls.Add(Me.sc7)
        Me.Controls.Add(Me.sc6)
        Me.Controls.Add(Me.sc5)
        Me.Controls.Add(Me.sc4)
        Me.Controls.Add(Me.sc3)
        Me.Controls.Add(Me.sc1)
        Me.Controls.Add(Me.sc2)
        Me.Controls.Add(Me.txtPt)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.pbGraph4)
        Me.Controls.Add(Me.btnRight)
        Me.Controls.Add(Me.btnLeft)
        Me.Controls.Add(Me.txtSa)
        Me.Controls.Add(Me.txtSyoritu)
        Me.Controls.Add(Me.txtSeiseki)
        Me.Controls.Add(Me.txtRound)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraph4"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmGraph4"
        CType(Me.pbGraph4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents txtRound As System.Windows.Forms.TextBox
    Friend WithEvents txtSeiseki As System.Windows.Forms.TextBox
    Friend WithEvents txtSyoritu As System.Windows.Forms.TextBox
    Friend WithEvents txtSa As System.Windows.Forms.TextBox
    Friend WithEvents pbGraph4 As System.Windows.Forms.PictureBox
    Friend WithEvents btnRight As System.Windows.Forms.Button
    Friend WithEvents btnLeft As System.Windows.Forms.Button
    Friend WithEvents txtPt As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents sc10 As System.Windows.Forms.TextBox
    Friend WithEvents sc9 As System.Windows.Forms.TextBox
    Friend WithEvents sc8 As System.Windows.Forms.TextBox
    Friend WithEvents txtDoMei As System.Windows.Forms.TextBox
    Friend WithEvents txtPlMei As System.Windows.Forms.TextBox
    Friend WithEvents hs10 As System.Windows.Forms.TextBox
    Friend WithEvents hs9 As System.Windows.Forms.TextBox
    Friend WithEvents hs8 As System.Windows.Forms.TextBox
    Friend WithEvents hs7 As System.Windows.Forms.TextBox
    Friend WithEvents hs6 As System.Windows.Forms.TextBox
    Friend WithEvents hs5 As System.Windows.Forms.TextBox
    Friend WithEvents hs4 As System.Windows.Forms.TextBox
    Friend WithEvents hs3 As System.Windows.Forms.TextBox
    Friend WithEvents hs1 As System.Windows.Forms.TextBox
    Friend WithEvents hs2 As System.Windows.Forms.TextBox
    Friend WithEvents sc7 As System.Windows.Forms.TextBox
    Friend WithEvents sc6 As System.Windows.Forms.TextBox
    Friend WithEvents sc5 As System.Windows.Forms.TextBox
    Friend WithEvents sc4 As System.Windows.Forms.TextBox
    Friend WithEvents sc3 As System.Windows.Forms.TextBox
    Friend WithEvents sc1 As System.Windows.Forms.TextBox
    Friend WithEvents sc2 As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
End Class
