<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmDataimport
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmDataimport))
        Me.gdata = New System.Windows.Forms.TextBox
        Me.import = New System.Windows.Forms.Button
        Me.Cancel = New System.Windows.Forms.Button
        Me.clear = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.SuspendLayout()
        '
        'gdata
        '
        Me.gdata.Location = New System.Drawing.Point(24, 73)
        Me.gdata.Multiline = True
        Me.gdata.Name = "gdata"
        Me.gdata.Size = New System.Drawing.Size(566, 432)
        Me.gdata.TabIndex = 0
        '
        'import
        '
        Me.import.Location = New System.Drawing.Point(655, 34)
        Me.import.Name = "import"
        Me.import.Size = New System.Drawing.Size(104, 26)
        Me.import.TabIndex = 1
        Me.import.Text = "インポート"
        Me.import.UseVisualStyleBackColor = True
        '
        'Cancel
        '
        Me.Cancel.Location = New System.Drawing.Point(655, 118)
        Me.Cancel.Name = "Cancel"
        Me.Cancel.Size = New System.Drawing.Size(104, 26)
        Me.Cancel.TabIndex = 2
        Me.Cancel.Text = "キャンセル"
        Me.Cancel.UseVisualStyleBackColor = True
        '
        'clear
        '
        Me.clear.Location = New System.Drawing.Point(655, 76)
        Me.clear.Name = "clear"
        Me.clear.Size = New System.Drawing.Size(104, 26)
        Me.clear.TabIndex = 3
        Me.clear.Text = "クリア"
        Me.clear.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(655, 174)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(104, 26)
        Me.Button1.TabIndex = 4
        Me.Button1.Text = "ホームページ"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.Location = New System.Drawing.Point(80, 13)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(419, 16)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "下の白い部分にインターネットからコピーしてきたデータを貼り付けて"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.Location = New System.Drawing.Point(80, 35)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(283, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "右の『インポート』ボタンをクリックしてください。"
        '
        'frmDataimport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(774, 526)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.clear)
        Me.Controls.Add(Me.Cancel)
        Me.Controls.Add(Me.import)
        Me.Controls.Add(Me.gdata)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmDataimport"
        Me.Text = "frmDatainport"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents gdata As System.Windows.Forms.TextBox
    Friend WithEvents import As System.Windows.Forms.Button
    Friend WithEvents Cancel As System.Windows.Forms.Button
    Friend WithEvents clear As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
