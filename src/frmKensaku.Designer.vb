<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmKensaku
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmKensaku))
        Me.btnKensaku = New System.Windows.Forms.Button()
        Me.btnClose = New System.Windows.Forms.Button()
        Me.txtKeyWord = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.cboMemoKen = New System.Windows.Forms.ComboBox()
        Me.cboClubKen = New System.Windows.Forms.ComboBox()
        Me.txtjoken = New System.Windows.Forms.ComboBox()
        Me.nudSco = New System.Windows.Forms.NumericUpDown()
        CType(Me.nudSco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btnKensaku
        '
        Me.btnKensaku.Location = New System.Drawing.Point(422, 15)
        Me.btnKensaku.Name = "btnKensaku"
        Me.btnKensaku.Size = New System.Drawing.Size(88, 23)
        Me.btnKensaku.TabIndex = 0
        Me.btnKensaku.Text = "検索"
        Me.btnKensaku.UseVisualStyleBackColor = True
        '
        'btnClose
        '
        Me.btnClose.Location = New System.Drawing.Point(422, 43)
        Me.btnClose.Name = "btnClose"
        Me.btnClose.Size = New System.Drawing.Size(88, 23)
        Me.btnClose.TabIndex = 1
        Me.btnClose.Text = "閉じる"
        Me.btnClose.UseVisualStyleBackColor = True
        '
        'txtKeyWord
        '
        Me.txtKeyWord.Location = New System.Drawing.Point(115, 28)
        Me.txtKeyWord.Name = "txtKeyWord"
        Me.txtKeyWord.Size = New System.Drawing.Size(267, 19)
        Me.txtKeyWord.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(31, 31)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(77, 12)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "検索キーワード"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(38, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 12)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "メモキーワード"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(64, 102)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(44, 12)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "ゴルフ場"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(76, 135)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(31, 12)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "スコア"
        '
        'cboMemoKen
        '
        Me.cboMemoKen.FormattingEnabled = True
        Me.cboMemoKen.Location = New System.Drawing.Point(115, 62)
        Me.cboMemoKen.Name = "cboMemoKen"
        Me.cboMemoKen.Size = New System.Drawing.Size(267, 20)
        Me.cboMemoKen.TabIndex = 7
        '
        'cboClubKen
        '
        Me.cboClubKen.FormattingEnabled = True
        Me.cboClubKen.Location = New System.Drawing.Point(115, 97)
        Me.cboClubKen.Name = "cboClubKen"
        Me.cboClubKen.Size = New System.Drawing.Size(267, 20)
        Me.cboClubKen.TabIndex = 8
        '
        'txtjoken
        '
        Me.txtjoken.FormattingEnabled = True
        Me.txtjoken.Items.AddRange(New Object() {"のみ", "以上", "以下"})
        Me.txtjoken.Location = New System.Drawing.Point(179, 132)
        Me.txtjoken.Name = "txtjoken"
        Me.txtjoken.Size = New System.Drawing.Size(59, 20)
        Me.txtjoken.TabIndex = 10
        '
        'nudSco
        '
        Me.nudSco.Location = New System.Drawing.Point(127, 132)
        Me.nudSco.Maximum = New Decimal(New Integer() {150, 0, 0, 0})
        Me.nudSco.Minimum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.nudSco.Name = "nudSco"
        Me.nudSco.Size = New System.Drawing.Size(43, 19)
        Me.nudSco.TabIndex = 11
        Me.nudSco.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.nudSco.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'frmKensaku
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(517, 189)
        Me.Controls.Add(Me.nudSco)
        Me.Controls.Add(Me.txtjoken)
        Me.Controls.Add(Me.cboClubKen)
        Me.Controls.Add(Me.cboMemoKen)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtKeyWord)
        Me.Controls.Add(Me.btnClose)
        Me.Controls.Add(Me.btnKensaku)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmKensaku"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmKensaku"
        CType(Me.nudSco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btnKensaku As System.Windows.Forms.Button
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents txtKeyWord As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cboMemoKen As System.Windows.Forms.ComboBox
    Friend WithEvents cboClubKen As System.Windows.Forms.ComboBox
    Friend WithEvents txtjoken As System.Windows.Forms.ComboBox
    Friend WithEvents nudSco As System.Windows.Forms.NumericUpDown
End Class
