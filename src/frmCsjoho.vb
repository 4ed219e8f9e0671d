' Windows Forms form declared as a partial class: the constructor builds its controls through
' InitializeComponent, and Dispose releases the component container before the base form. Private
' arrays and a counter are kept as per-instance state beside the text boxes, list boxes, picture
' boxes and close button.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmCsjoho
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Visual Basic array bounds are upper indices, so this holds 101 strings (indices 0 to 100),
    ''' each Nothing until assigned.
    ''' </summary>
    Private club_mei(100) As String
    ''' <summary>
    ''' Holds 11 strings, indices 0 to 10.
    ''' </summary>
    Private half_mei(10) As String
    ''' <summary>
    ''' Holds 13 integers, indices 0 to 12, all starting at zero.
    ''' </summary>
    Private ss(12) As Integer
    Private clubsu As Integer

    ''' <summary>
    ''' InitializeComponent must run first so the WithEvents fields refer to live controls.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the container
        ' throws.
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

    ''' <summary>
    ''' WithEvents lets methods of this class attach to these controls' events through Handles
    ''' clauses.
    ''' </summary>
    Friend WithEvents TextBox165 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox166 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox167 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox168 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox169 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox170 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox171 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox172 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox173 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox174 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox175 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox176 As System.Windows.Forms.TextBox
    Friend WithEvents gy6 As System.Windows.Forms.TextBox
    Friend WithEvents gy5 As System.Windows.Forms.TextBox
    Friend WithEvents gy4 As System.Windows.Forms.TextBox
    Friend WithEvents gy3 As System.Windows.Forms.TextBox
    Friend WithEvents gy2 As System.Windows.Forms.TextBox
    Friend WithEvents gy1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox184 As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents lbClub As System.Windows.Forms.ListBox
    Friend WithEvents pbHalf1 As System.Windows.Forms.PictureBox
    Friend WithEvents pbHalf2 As System.Windows.Forms.PictureBox
    Friend WithEvents lbCourse1 As System.Windows.Forms.ListBox
    Friend WithEvents lbCourse2 As System.Windows.Forms.ListBox
End Class
