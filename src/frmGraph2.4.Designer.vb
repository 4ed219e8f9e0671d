Partial Class frmGraph2
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmGraph2))
        Me.ave1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin9.Location = New System.Drawing.Point(598, 167)
        Me.sin9.Name = "sin9"
        Me.sin9.Size = New System.Drawing.Size(31, 19)
        Me.sin9.TabIndex = 33
        Me.sin9.Text = "9"
        Me.sin9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin8.Location = New System.Drawing.Point(538, 167)
        Me.sin8.Name = "sin8"
        Me.sin8.Size = New System.Drawing.Size(31, 19)
        Me.sin8.TabIndex = 32
        Me.sin8.Text = "8"
        Me.sin8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin7.Location = New System.Drawing.Point(478, 167)
        Me.sin7.Name = "sin7"
        Me.sin7.Size = New System.Drawing.Size(31, 19)
        Me.sin7.TabIndex = 31
        Me.sin7.Text = "7"
        Me.sin7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin6.Location = New System.Drawing.Point(418, 167)
        Me.sin6.Name = "sin6"
        Me.sin6.Size = New System.Drawing.Size(31, 19)
        Me.sin6.TabIndex = 30
        Me.sin6.Text = "6"
        Me.sin6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin5.Location = New System.Drawing.Point(358, 167)
        Me.sin5.Name = "sin5"
        Me.sin5.Size = New System.Drawing.Size(31, 19)
        Me.sin5.TabIndex = 29
        Me.sin5.Text = "5"
        Me.sin5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin4.Location = New System.Drawing.Point(298, 167)
        Me.sin4.Name = "sin4"
        Me.sin4.Size = New System.Drawing.Size(31, 19)
        Me.sin4.TabIndex = 28
        Me.sin4.Text = "4"
        Me.sin4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin3.Location = New System.Drawing.Point(238, 167)
        Me.sin3.Name = "sin3"
        Me.sin3.Size = New System.Drawing.Size(31, 19)
        Me.sin3.TabIndex = 27
        Me.sin3.Text = "3"
        Me.sin3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin2.Location = New System.Drawing.Point(178, 167)
        Me.sin2.Name = "sin2"
        Me.sin2.Size = New System.Drawing.Size(31, 19)
        Me.sin2.TabIndex = 26
        Me.sin2.Text = "2"
        Me.sin2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.sin1.Location = New System.Drawing.Point(118, 167)
        Me.sin1.Name = "sin1"
        Me.sin1.Size = New System.Drawing.Size(31, 19)
        Me.sin1.TabIndex = 25
        Me.sin1.Text = "1"
        Me.sin1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par.Location = New System.Drawing.Point(74, 185)
        Me.par.Name = "par"
        Me.par.Size = New System.Drawing.Size(45, 19)
        Me.par.TabIndex = 24
        Me.par.Text = "PAR"
        Me.par.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par9.Location = New System.Drawing.Point(598, 185)
        Me.par9.Name = "par9"
        Me.par9.Size = New System.Drawing.Size(61, 19)
        Me.par9.TabIndex = 23
        Me.par9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par8.Location = New System.Drawing.Point(538, 185)
        Me.par8.Name = "par8"
        Me.par8.Size = New System.Drawing.Size(61, 19)
        Me.par8.TabIndex = 22
        Me.par8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par7.Location = New System.Drawing.Point(478, 185)
        Me.par7.Name = "par7"
        Me.par7.Size = New System.Drawing.Size(61, 19)
        Me.par7.TabIndex = 21
        Me.par7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par6.Location = New System.Drawing.Point(418, 185)
        Me.par6.Name = "par6"
        Me.par6.Size = New System.Drawing.Size(61, 19)
        Me.par6.TabIndex = 20
        Me.par6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par5.Location = New System.Drawing.Point(358, 185)
        Me.par5.Name = "par5"
        Me.par5.Size = New System.Drawing.Size(61, 19)
        Me.par5.TabIndex = 19
        Me.par5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par4.Location = New System.Drawing.Point(298, 185)
        Me.par4.Name = "par4"
        Me.par4.Size = New System.Drawing.Size(61, 19)
        Me.par4.TabIndex = 18
        Me.par4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par3.Location = New System.Drawing.Point(238, 185)
        Me.par3.Name = "par3"
        Me.par3.Size = New System.Drawing.Size(61, 19)
        Me.par3.TabIndex = 17
        Me.par3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par2.Location = New System.Drawing.Point(178, 185)
        Me.par2.Name = "par2"
        Me.par2.Size = New System.Drawing.Size(61, 19)
        Me.par2.TabIndex = 16
        Me.par2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.par1.Location = New System.Drawing.Point(118, 185)
        Me.par1.Name = "par1"
        Me.par1.Size = New System.Drawing.Size(61, 19)
        Me.par1.TabIndex = 15
        Me.par1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole.Location = New System.Drawing.Point(74, 203)
        Me.hole.Name = "hole"
        Me.hole.Size = New System.Drawing.Size(45, 19)
        Me.hole.TabIndex = 14
        Me.hole.Text = "HOLE"
        Me.hole.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole9.Location = New System.Drawing.Point(598, 203)
        Me.hole9.Name = "hole9"
        Me.hole9.Size = New System.Drawing.Size(61, 19)
        Me.hole9.TabIndex = 13
        Me.hole9.Text = "9"
        Me.hole9.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole8.Location = New System.Drawing.Point(538, 203)
        Me.hole8.Name = "hole8"
        Me.hole8.Size = New System.Drawing.Size(61, 19)
        Me.hole8.TabIndex = 12
        Me.hole8.Text = "8"
        Me.hole8.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole7.Location = New System.Drawing.Point(478, 203)
        Me.hole7.Name = "hole7"
        Me.hole7.Size = New System.Drawing.Size(61, 19)
        Me.hole7.TabIndex = 11
        Me.hole7.Text = "7"
        Me.hole7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole6.Location = New System.Drawing.Point(418, 203)
        Me.hole6.Name = "hole6"
        Me.hole6.Size = New System.Drawing.Size(61, 19)
        Me.hole6.TabIndex = 10
        Me.hole6.Text = "6"
        Me.hole6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole5.Location = New System.Drawing.Point(358, 203)
        Me.hole5.Name = "hole5"
        Me.hole5.Size = New System.Drawing.Size(61, 19)
        Me.hole5.TabIndex = 9
        Me.hole5.Text = "5"
        Me.hole5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole4.Location = New System.Drawing.Point(298, 203)
        Me.hole4.Name = "hole4"
        Me.hole4.Size = New System.Drawing.Size(61, 19)
        Me.hole4.TabIndex = 8
        Me.hole4.Text = "4"
        Me.hole4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole3.Location = New System.Drawing.Point(238, 203)
        Me.hole3.Name = "hole3"
        Me.hole3.Size = New System.Drawing.Size(61, 19)
        Me.hole3.TabIndex = 7
        Me.hole3.Text = "3"
        Me.hole3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole2.Location = New System.Drawing.Point(178, 203)
        Me.hole2.Name = "hole2"
        Me.hole2.Size = New System.Drawing.Size(61, 19)
        Me.hole2.TabIndex = 6
        Me.hole2.Text = "2"
        Me.hole2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.hole1.Location = New System.Drawing.Point(118, 203)
        Me.hole1.Name = "hole1"
        Me.hole1.Size = New System.Drawing.Size(61, 19)
        Me.hole1.TabIndex = 5
        Me.hole1.Text = "1"
        Me.hole1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.lblTeeGreen.AutoSize = True
        Me.lblTeeGreen.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblTeeGreen.Location = New System.Drawing.Point(11, 9)
        Me.lblTeeGreen.Name = "lblTeeGreen"
        Me.lblTeeGreen.Size = New System.Drawing.Size(58, 16)
        Me.lblTeeGreen.TabIndex = 4
        Me.lblTeeGreen.Text = "Label3"
        Me.lblBack.AutoSize = True
        Me.lblBack.BackColor = System.Drawing.SystemColors.Window
        Me.lblBack.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblBack.Location = New System.Drawing.Point(69, 240)
        Me.lblBack.Name = "lblBack"
        Me.lblBack.Size = New System.Drawing.Size(52, 16)
        Me.lblBack.TabIndex = 3
        Me.lblBack.Text = "Label3"
        Me.lblFront.AutoSize = True
        Me.lblFront.BackColor = System.Drawing.SystemColors.Window
        Me.lblFront.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblFront.Location = New System.Drawing.Point(69, 28)
        Me.lblFront.Name = "lblFront"
        Me.lblFront.Size = New System.Drawing.Size(52, 16)
        Me.lblFront.TabIndex = 2
        Me.lblFront.Text = "Label3"
        Me.pbBack.BackColor = System.Drawing.SystemColors.Window
        Me.pbBack.Location = New System.Drawing.Point(68, 239)
        Me.pbBack.Name = "pbBack"
        Me.pbBack.Size = New System.Drawing.Size(625, 210)
        Me.pbBack.TabIndex = 1
        Me.pbBack.TabStop = False
        Me.pbFront.BackColor = System.Drawing.SystemColors.Window
        Me.pbFront.Location = New System.Drawing.Point(68, 27)
        Me.pbFront.Name = "pbFront"
        Me.pbFront.Size = New System.Drawing.Size(625, 210)
        Me.pbFront.TabIndex = 0
        Me.pbFront.TabStop = False
        Me.pbScGeki.Location = New System.Drawing.Point(16, 3)
        Me.pbScGeki.Name = "pbScGeki"
        Me.pbScGeki.Size = New System.Drawing.Size(715, 19)
        Me.pbScGeki.TabIndex = 89
        Me.pbScGeki.TabStop = False
        Me.lblParSco.AutoSize = True
        Me.lblParSco.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblParSco.Location = New System.Drawing.Point(339, 5)
        Me.lblParSco.Name = "lblParSco"
        Me.lblParSco.Size = New System.Drawing.Size(58, 16)
        Me.lblParSco.TabIndex = 85
        Me.lblParSco.Text = "Label3"
        Me.lblParSco.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(742, 516)
        Me.Controls.Add(Me.pbScGeki)
        Me.Controls.Add(Me.tbcGraph2)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmGraph2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Graph2"
        Me.tbcGraph2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.pbCsScore, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.pbCsScosho3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsScosho2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsScosho1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.pbCsSave2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsSave1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        CType(Me.pbCsShut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsShut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage5.PerformLayout()
        CType(Me.pbCsPut3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsPut2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbCsPut1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        CType(Me.pbHoleSuii, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbHalf, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage7.ResumeLayout(False)
        Me.TabPage7.PerformLayout()
        CType(Me.pbBack, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbFront, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.pbScGeki, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
