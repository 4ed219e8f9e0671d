<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSaisin
    Inherits System.Windows.Forms.Form

    'Form は dispose をオーバーライドしてコンポーネントの一覧をクリーンアップします。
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
        Me.pbSaisin = New System.Windows.Forms.PictureBox
        CType(Me.pbSaisin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'pbSaisin
        '
        Me.pbSaisin.BackColor = System.Drawing.SystemColors.Window
        Me.pbSaisin.Location = New System.Drawing.Point(18, 52)
        Me.pbSaisin.Name = "pbSaisin"
        Me.pbSaisin.Size = New System.Drawing.Size(715, 439)
        Me.pbSaisin.TabIndex = 0
        Me.pbSaisin.TabStop = False
        '
        'frmSaisin
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(752, 515)
        Me.Controls.Add(Me.pbSaisin)
        Me.Name = "frmSaisin"
        Me.Text = "frmSaisin"
        CType(Me.pbSaisin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents pbSaisin As System.Windows.Forms.PictureBox
End Class
