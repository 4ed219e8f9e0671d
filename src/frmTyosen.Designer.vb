<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmTyosen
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

    'Windows フォーム デザイナで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmTyosen))
        Me.pbGekitui1 = New System.Windows.Forms.PictureBox
        Me.pbGekitui2 = New System.Windows.Forms.PictureBox
        Me.gbHeikin = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Jikai = New System.Windows.Forms.TextBox
        Me.moku = New System.Windows.Forms.TextBox
        Me.gokei = New System.Windows.Forms.TextBox
        Me.g5 = New System.Windows.Forms.TextBox
        Me.g4 = New System.Windows.Forms.TextBox
        Me.g3 = New System.Windows.Forms.TextBox
        Me.g2 = New System.Windows.Forms.TextBox
        Me.g1 = New System.Windows.Forms.TextBox
        Me.pbGekitui4 = New System.Windows.Forms.PictureBox
        Me.pbGekitui3 = New System.Windows.Forms.PictureBox
        Me.btnClose = New System.Windows.Forms.Button
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel
        CType(Me.pbGekitui1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGekitui2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.gbHeikin.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        CType(Me.pbGekitui4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.pbGekitui3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbGekitui1
        '
        Me.pbGekitui1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGekitui1.Location = New System.Drawing.Point(7, 20)
        Me.pbGekitui1.Name = "pbGekitui1"
        Me.pbGekitui1.Size = New System.Drawing.Size(310, 392)
        Me.pbGekitui1.TabIndex = 0
        Me.pbGekitui1.TabStop = False
        '
        'pbGekitui2
        '
        Me.pbGekitui2.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGekitui2.Location = New System.Drawing.Point(7, 415)
        Me.pbGekitui2.Name = "pbGekitui2"
        Me.pbGekitui2.Size = New System.Drawing.Size(311, 65)
        Me.pbGekitui2.TabIndex = 2
        Me.pbGekitui2.TabStop = False
        '
        'gbHeikin
        '
        Me.gbHeikin.Controls.Add(Me.pbGekitui1)
        Me.gbHeikin.Controls.Add(Me.pbGekitui2)
        Me.gbHeikin.Location = New System.Drawing.Point(7, 10)
        Me.gbHeikin.Name = "gbHeikin"
        Me.gbHeikin.Size = New System.Drawing.Size(327, 488)
        Me.gbHeikin.TabIndex = 3
        Me.gbHeikin.TabStop = False
        Me.gbHeikin.Text = "連続で平均スコア以下にせよ！"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Jikai)
        Me.GroupBox1.Controls.Add(Me.moku)
        Me.GroupBox1.Controls.Add(Me.gokei)
        Me.GroupBox1.Controls.Add(Me.g5)
        Me.GroupBox1.Controls.Add(Me.g4)
        Me.GroupBox1.Controls.Add(Me.g3)
        Me.GroupBox1.Controls.Add(Me.g2)
        Me.GroupBox1.Controls.Add(Me.g1)
        Me.GroupBox1.Controls.Add(Me.pbGekitui4)
        Me.GroupBox1.Controls.Add(Me.pbGekitui3)
        Me.GroupBox1.Location = New System.Drawing.Point(349, 10)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(327, 488)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "5回で目標をクリアせよ！！"
        '
        'Jikai
        '
        Me.Jikai.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.Jikai.Location = New System.Drawing.Point(142, 235)
        Me.Jikai.Name = "Jikai"
        Me.Jikai.ReadOnly = True
        Me.Jikai.Size = New System.Drawing.Size(43, 19)
        Me.Jikai.TabIndex = 9
        Me.Jikai.TabStop = False
        Me.Jikai.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'moku
        '
        Me.moku.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.moku.Location = New System.Drawing.Point(182, 275)
        Me.moku.Name = "moku"
        Me.moku.ReadOnly = True
        Me.moku.Size = New System.Drawing.Size(43, 19)
        Me.moku.TabIndex = 8
        Me.moku.TabStop = False
        Me.moku.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'gokei
        '
        Me.gokei.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.gokei.Location = New System.Drawing.Point(174, 267)
        Me.gokei.Name = "gokei"
        Me.gokei.ReadOnly = True
        Me.gokei.Size = New System.Drawing.Size(43, 19)
        Me.gokei.TabIndex = 7
        Me.gokei.TabStop = False
        Me.gokei.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g5
        '
        Me.g5.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.g5.Location = New System.Drawing.Point(166, 259)
        Me.g5.Name = "g5"
        Me.g5.ReadOnly = True
        Me.g5.Size = New System.Drawing.Size(43, 19)
        Me.g5.TabIndex = 6
        Me.g5.TabStop = False
        Me.g5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g4
        '
        Me.g4.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.g4.Location = New System.Drawing.Point(158, 251)
        Me.g4.Name = "g4"
        Me.g4.ReadOnly = True
        Me.g4.Size = New System.Drawing.Size(43, 19)
        Me.g4.TabIndex = 5
        Me.g4.TabStop = False
        Me.g4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g3
        '
        Me.g3.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.g3.Location = New System.Drawing.Point(150, 243)
        Me.g3.Name = "g3"
        Me.g3.ReadOnly = True
        Me.g3.Size = New System.Drawing.Size(43, 19)
        Me.g3.TabIndex = 4
        Me.g3.TabStop = False
        Me.g3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g2
        '
        Me.g2.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.g2.Location = New System.Drawing.Point(181, 188)
        Me.g2.Name = "g2"
        Me.g2.ReadOnly = True
        Me.g2.Size = New System.Drawing.Size(43, 19)
        Me.g2.TabIndex = 3
        Me.g2.TabStop = False
        Me.g2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'g1
        '
        Me.g1.BackColor = System.Drawing.SystemColors.ActiveCaptionText
        Me.g1.Location = New System.Drawing.Point(167, 82)
        Me.g1.Name = "g1"
        Me.g1.ReadOnly = True
        Me.g1.Size = New System.Drawing.Size(43, 19)
        Me.g1.TabIndex = 2
        Me.g1.TabStop = False
        Me.g1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'pbGekitui4
        '
        Me.pbGekitui4.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGekitui4.Location = New System.Drawing.Point(8, 415)
        Me.pbGekitui4.Name = "pbGekitui4"
        Me.pbGekitui4.Size = New System.Drawing.Size(310, 65)
        Me.pbGekitui4.TabIndex = 1
        Me.pbGekitui4.TabStop = False
        '
        'pbGekitui3
        '
        Me.pbGekitui3.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.pbGekitui3.Location = New System.Drawing.Point(8, 20)
        Me.pbGekitui3.Name = "pbGekitui3"
        Me.pbGekitui3.Size = New System.Drawing.Size(310, 392)
        Me.pbGekitui3.TabIndex = 0
        Me.pbGekitui3.TabStop = False
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(593, 504)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(75, 24)
        Me.btnClose.TabIndex = 5
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(500, 511)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(78, 12)
        Me.LinkLabel1.TabIndex = 6
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "オンラインヘルプ"
        '
        'frmTyosen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(684, 531)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.gbHeikin)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmTyosen"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmTyosen"
        CType(Me.pbGekitui1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGekitui2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.gbHeikin.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.pbGekitui4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbGekitui3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents pbGekitui1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbGekitui2 As System.Windows.Forms.PictureBox
    Friend WithEvents gbHeikin As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents pbGekitui4 As System.Windows.Forms.PictureBox
    Friend WithEvents pbGekitui3 As System.Windows.Forms.PictureBox
    Friend WithEvents moku As System.Windows.Forms.TextBox
    Friend WithEvents gokei As System.Windows.Forms.TextBox
    Friend WithEvents g5 As System.Windows.Forms.TextBox
    Friend WithEvents g4 As System.Windows.Forms.TextBox
    Friend WithEvents g3 As System.Windows.Forms.TextBox
    Friend WithEvents g2 As System.Windows.Forms.TextBox
    Friend WithEvents g1 As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents Jikai As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
End Class
