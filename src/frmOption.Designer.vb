<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmOption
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmOption))
        Me.btnOk = New System.Windows.Forms.Button
        Me.btnClose = New System.Windows.Forms.Button
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.rbOld = New System.Windows.Forms.RadioButton
        Me.rbNew = New System.Windows.Forms.RadioButton
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.nudSco = New System.Windows.Forms.NumericUpDown
        Me.Label1 = New System.Windows.Forms.Label
        Me.cbSco = New System.Windows.Forms.CheckBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.rbScore = New System.Windows.Forms.RadioButton
        Me.rbPar = New System.Windows.Forms.RadioButton
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.nudSco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'btnOk
        '
        Me.btnOk.Location = New System.Drawing.Point(233, 9)
        Me.btnOk.Name = "btnOk"
        Me.btnOk.Size = New System.Drawing.Size(87, 27)
        Me.btnOk.TabIndex = 0
        Me.btnOk.Text = "OK"
        Me.btnOk.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(233, 40)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(87, 27)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "キャンセル"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.rbOld)
        Me.GroupBox1.Controls.Add(Me.rbNew)
        Me.GroupBox1.Location = New System.Drawing.Point(23, 19)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(169, 84)
        Me.GroupBox1.TabIndex = 2
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "データの並び順"
        '
        'rbOld
        '
        Me.rbOld.AutoSize = True
        Me.rbOld.Checked = True
        Me.rbOld.Location = New System.Drawing.Point(28, 27)
        Me.rbOld.Name = "rbOld"
        Me.rbOld.Size = New System.Drawing.Size(91, 16)
        Me.rbOld.TabIndex = 1
        Me.rbOld.TabStop = True
        Me.rbOld.Text = "日付の古い順"
        Me.rbOld.UseVisualStyleBackColor = True
        '
        'rbNew
        '
        Me.rbNew.AutoSize = True
        Me.rbNew.Location = New System.Drawing.Point(28, 49)
        Me.rbNew.Name = "rbNew"
        Me.rbNew.Size = New System.Drawing.Size(100, 16)
        Me.rbNew.TabIndex = 0
        Me.rbNew.Text = "日付の新しい順"
        Me.rbNew.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.nudSco)
        Me.GroupBox2.Controls.Add(Me.Label1)
        Me.GroupBox2.Controls.Add(Me.cbSco)
        Me.GroupBox2.Location = New System.Drawing.Point(23, 119)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(203, 62)
        Me.GroupBox2.TabIndex = 3
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "コース別分析の撃墜マーク表示基準"
        '
        'nudSco
        '
        Me.nudSco.Location = New System.Drawing.Point(80, 29)
        Me.nudSco.Maximum = New Decimal(New Integer() {160, 0, 0, 0})
        Me.nudSco.Minimum = New Decimal(New Integer() {50, 0, 0, 0})
        Me.nudSco.Name = "nudSco"
        Me.nudSco.Size = New System.Drawing.Size(49, 19)
        Me.nudSco.TabIndex = 3
        Me.nudSco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSco.Value = New Decimal(New Integer() {99, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(135, 34)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(29, 12)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "以下"
        '
        'cbSco
        '
        Me.cbSco.AutoSize = True
        Me.cbSco.Location = New System.Drawing.Point(17, 31)
        Me.cbSco.Name = "cbSco"
        Me.cbSco.Size = New System.Drawing.Size(50, 16)
        Me.cbSco.TabIndex = 0
        Me.cbSco.Text = "スコア"
        Me.cbSco.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.rbPar)
        Me.GroupBox3.Controls.Add(Me.rbScore)
        Me.GroupBox3.Location = New System.Drawing.Point(22, 192)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(204, 73)
        Me.GroupBox3.TabIndex = 4
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "最新スコアと平均スコアの比較"
        '
        'rbScore
        '
        Me.rbScore.AutoSize = True
        Me.rbScore.Location = New System.Drawing.Point(29, 23)
        Me.rbScore.Name = "rbScore"
        Me.rbScore.Size = New System.Drawing.Size(73, 16)
        Me.rbScore.TabIndex = 0
        Me.rbScore.TabStop = True
        Me.rbScore.Text = "スコア基準"
        Me.rbScore.UseVisualStyleBackColor = True
        '
        'rbPar
        '
        Me.rbPar.AutoSize = True
        Me.rbPar.Location = New System.Drawing.Point(29, 45)
        Me.rbPar.Name = "rbPar"
        Me.rbPar.Size = New System.Drawing.Size(67, 16)
        Me.rbPar.TabIndex = 1
        Me.rbPar.TabStop = True
        Me.rbPar.Text = "パー基準"
        Me.rbPar.UseVisualStyleBackColor = True
        '
        'frmOption
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(327, 288)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnOk)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmOption"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmOption"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.nudSco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents btnOk As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents rbOld As System.Windows.Forms.RadioButton
    Friend WithEvents rbNew As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cbSco As System.Windows.Forms.CheckBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents nudSco As System.Windows.Forms.NumericUpDown
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents rbPar As System.Windows.Forms.RadioButton
    Friend WithEvents rbScore As System.Windows.Forms.RadioButton
End Class
