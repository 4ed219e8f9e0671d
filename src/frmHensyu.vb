' Declares a Windows Forms form whose fields hold its text boxes, three grid text columns and two
' buttons, along with three integers and a flag kept per form instance. Every control field is
' Friend WithEvents, so other code in the same assembly can reach the controls directly, and event
' handlers bound with Handles clauses follow whatever control the field currently holds. The
' DesignerGenerated attribute marks the class for the Windows Forms designer, and Partial lets
' other declarations of frmHensyu add members to this same class.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Container for components; the field starts as Nothing, so any code that uses or disposes it
    ''' must handle that case.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    ''' <summary>
    ''' WithEvents means reassigning one of these fields moves every Handles-bound handler from the
    ''' old control to the new one, while a field left at Nothing raises no events.
    ''' </summary>
    Friend WithEvents o5 As System.Windows.Forms.TextBox
    Friend WithEvents o6 As System.Windows.Forms.TextBox
    Friend WithEvents o7 As System.Windows.Forms.TextBox
    Friend WithEvents o8 As System.Windows.Forms.TextBox
    Friend WithEvents o9 As System.Windows.Forms.TextBox
    Friend WithEvents ob_fg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents h1 As System.Windows.Forms.TextBox
    Friend WithEvents h2 As System.Windows.Forms.TextBox
    Friend WithEvents h3 As System.Windows.Forms.TextBox
    Friend WithEvents h4 As System.Windows.Forms.TextBox
    Friend WithEvents h5 As System.Windows.Forms.TextBox
    Friend WithEvents h6 As System.Windows.Forms.TextBox
    Friend WithEvents h7 As System.Windows.Forms.TextBox
    Friend WithEvents h8 As System.Windows.Forms.TextBox
    Friend WithEvents h9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents hole As System.Windows.Forms.TextBox
    Friend WithEvents yard As System.Windows.Forms.TextBox
    Friend WithEvents p As System.Windows.Forms.TextBox
    Friend WithEvents score As System.Windows.Forms.TextBox
    Friend WithEvents patt As System.Windows.Forms.TextBox
    Friend WithEvents put_bg As System.Windows.Forms.TextBox
    Friend WithEvents hol1 As System.Windows.Forms.TextBox
    Friend WithEvents sco_bg As System.Windows.Forms.TextBox
    Friend WithEvents yard1 As System.Windows.Forms.TextBox
    Friend WithEvents par_bg As System.Windows.Forms.TextBox
    Friend WithEvents par1 As System.Windows.Forms.TextBox
    Friend WithEvents yard_bg As System.Windows.Forms.TextBox
    Friend WithEvents sco1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents put1 As System.Windows.Forms.TextBox
    Friend WithEvents memo18 As System.Windows.Forms.TextBox
    Friend WithEvents hol2 As System.Windows.Forms.TextBox
    Friend WithEvents put18 As System.Windows.Forms.TextBox
    Friend WithEvents yard2 As System.Windows.Forms.TextBox
    Friend WithEvents sco18 As System.Windows.Forms.TextBox
    Friend WithEvents par2 As System.Windows.Forms.TextBox
    Friend WithEvents par18 As System.Windows.Forms.TextBox
    Friend WithEvents sco2 As System.Windows.Forms.TextBox
    Friend WithEvents yard18 As System.Windows.Forms.TextBox
    Friend WithEvents put2 As System.Windows.Forms.TextBox
    Friend WithEvents hol18 As System.Windows.Forms.TextBox
    Friend WithEvents hol3 As System.Windows.Forms.TextBox
    Friend WithEvents memo17 As System.Windows.Forms.TextBox
    Friend WithEvents yard3 As System.Windows.Forms.TextBox
    Friend WithEvents put17 As System.Windows.Forms.TextBox
    Friend WithEvents par3 As System.Windows.Forms.TextBox
    Friend WithEvents sco17 As System.Windows.Forms.TextBox
    Friend WithEvents sco3 As System.Windows.Forms.TextBox
    Friend WithEvents par17 As System.Windows.Forms.TextBox
    Friend WithEvents put3 As System.Windows.Forms.TextBox
    Friend WithEvents yard17 As System.Windows.Forms.TextBox
    Friend WithEvents hol4 As System.Windows.Forms.TextBox
    Friend WithEvents hol17 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These columns are plain definitions and appear only once they are added to a DataGridView's
    ''' Columns collection.
    ''' </summary>
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Both buttons are declared WithEvents, like the text boxes, so Click handlers can bind to
    ''' them with Handles clauses.
    ''' </summary>
    Friend WithEvents btnDClear As System.Windows.Forms.Button
    Friend WithEvents btnKensaku As System.Windows.Forms.Button
    Friend WithEvents eglP As System.Windows.Forms.TextBox
    Friend WithEvents egl As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Dim at class level makes these Private instance fields, so each open form keeps its own
    ''' values, and each integer starts at 0.
    ''' </summary>
    Dim dsu As Integer
    Dim DoClesu As Integer
    Dim clubsu As Integer
    ''' <summary>
    ''' Starts as False for every new instance of the form.
    ''' </summary>
    Dim datachk As Boolean
End Class
