<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds nothing until code assigns a container to it, so any cleanup that walks it has to
    ''' check for Nothing first.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents parkijun As System.Windows.Forms.Button
    Friend WithEvents lblParSco As System.Windows.Forms.Label

    ''' <summary>
    ''' A class-level Dim is Private. It holds (nine, tee, green) for each lbHalf row at index row
    ''' + 1, one row for each course row of the club, so it is sized for every course row.
    ''' </summary>
    Dim half_mei(500, 3) As String

    ''' <summary>
    ''' These are instance fields, so each open copy of this form keeps its own values. Both start
    ''' at 0 until code sets them.
    ''' </summary>
    Private si As Integer
    Private hsi As Integer

    ''' <summary>
    ''' These also start at 0 for each new form instance and are not shared between instances, so
    ''' any value they carry lasts only as long as this window.
    ''' </summary>
    Private atai3 As Integer
    Private atai4 As Integer
    Private atai5 As Integer
    Private pk As Integer

End Class
