<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEnd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEnd))
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.btnHozon = New System.Windows.Forms.Button
        Me.btnEnd = New System.Windows.Forms.Button
        Me.btnEndHP = New System.Windows.Forms.Button
        Me.btnHozonHP = New System.Windows.Forms.Button
        Me.lblHozn = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(545, 360)
        Me.WebBrowser1.TabIndex = 0
        '
        'btnHozon
        '
        Me.btnHozon.Location = New System.Drawing.Point(146, 412)
        Me.btnHozon.Name = "btnHozon"
        Me.btnHozon.Size = New System.Drawing.Size(111, 21)
        Me.btnHozon.TabIndex = 3
        Me.btnHozon.Text = "保存して終了"
        Me.btnHozon.UseVisualStyleBackColor = True
        '
        'btnEnd
        '
        Me.btnEnd.Location = New System.Drawing.Point(281, 412)
        Me.btnEnd.Name = "btnEnd"
        Me.btnEnd.Size = New System.Drawing.Size(111, 21)
        Me.btnEnd.TabIndex = 4
        Me.btnEnd.Text = "保存しないで終了"
        Me.btnEnd.UseVisualStyleBackColor = True
        '
        'btnEndHP
        '
        Me.btnEndHP.Location = New System.Drawing.Point(282, 390)
        Me.btnEndHP.Name = "btnEndHP"
        Me.btnEndHP.Size = New System.Drawing.Size(213, 21)
        Me.btnEndHP.TabIndex = 5
        Me.btnEndHP.Text = "保存しないで終了してホームページに移動"
        Me.btnEndHP.UseVisualStyleBackColor = True
        '
        'btnHozonHP
        '
        Me.btnHozonHP.Location = New System.Drawing.Point(55, 390)
        Me.btnHozonHP.Name = "btnHozonHP"
        Me.btnHozonHP.Size = New System.Drawing.Size(201, 21)
        Me.btnHozonHP.TabIndex = 6
        Me.btnHozonHP.Text = "保存して終了してホームページして移動"
        Me.btnHozonHP.UseVisualStyleBackColor = True
        '
        'lblHozn
        '
        Me.lblHozn.AutoSize = True
        Me.lblHozn.Font = New System.Drawing.Font("MS UI Gothic", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.lblHozn.ForeColor = System.Drawing.Color.Red
        Me.lblHozn.Location = New System.Drawing.Point(5, 368)
        Me.lblHozn.Name = "lblHozn"
        Me.lblHozn.Size = New System.Drawing.Size(303, 12)
        Me.lblHozn.TabIndex = 7
        Me.lblHozn.Text = "※保存されていません！！　保存することをお勧めします。"
        '
        'frmEnd
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.InactiveCaptionText
        Me.ClientSize = New System.Drawing.Size(542, 446)
        Me.Controls.Add(Me.lblHozn)
        Me.Controls.Add(Me.btnHozonHP)
        Me.Controls.Add(Me.btnEndHP)
        Me.Controls.Add(Me.btnEnd)
        Me.Controls.Add(Me.btnHozon)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmEnd"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "frmEnd"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents btnHozon As System.Windows.Forms.Button
    Friend WithEvents btnEnd As System.Windows.Forms.Button
    Friend WithEvents btnEndHP As System.Windows.Forms.Button
    Friend WithEvents btnHozonHP As System.Windows.Forms.Button
    Friend WithEvents lblHozn As System.Windows.Forms.Label
End Class
