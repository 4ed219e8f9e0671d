' Windows Forms designer half of the frmGraph3 form. It declares the controls: a TabControl with
' two pages, two PictureBoxes, RadioButtons, Buttons and numbered TextBox series, plus a few
' private fields and a constructor. The constructor calls InitializeComponent first, so the
' control fields, which have no initializers here, are Nothing until it runs. Dispose releases the
' components container on explicit disposal and always chains to the Form base.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmGraph3
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Try/Finally makes MyBase.Dispose run even if disposing the components container throws,
        ' so the form's own handle and resources are still released.
        Try
            ' disposing is False on the finalizer path, where other managed objects must not be
            ' touched. The Nothing check covers a form whose container was never created.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' This is passed the same disposing flag so the Form base class can apply the same
            ' managed/unmanaged split.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets Handles clauses in the other half of this partial class bind to these
    ''' controls' events. Reassigning a field rewires those handlers to the new instance.
    ''' </summary>
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    ''' <summary>
    ''' There are two PictureBox fields, pbNenji and pbGetuji, each paired with its own group of
    ''' rbnNen* or rbnGetuji* radio buttons.
    ''' </summary>
    Friend WithEvents pbNenji As System.Windows.Forms.PictureBox
    Friend WithEvents rbnNen1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnNen2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnGetuji3 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnGetuji2 As System.Windows.Forms.RadioButton
    Friend WithEvents rbnGetuji1 As System.Windows.Forms.RadioButton
    Friend WithEvents pbGetuji As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' btnTuki1 and btnTuki2 sit beside txtTuki in the declarations. Any logic tying them together
    ''' lives in code outside this declaration block.
    ''' </summary>
    Friend WithEvents btnTuki2 As System.Windows.Forms.Button
    Friend WithEvents btnTuki1 As System.Windows.Forms.Button
    Friend WithEvents txtTuki As System.Windows.Forms.TextBox
    Friend WithEvents btnClose As System.Windows.Forms.Button
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The ps series runs only 1 to 10, while rt, so, sv, soa and sva each run 1 to 12. Code that
    ''' loops over these boxes by number must respect the shorter range.
    ''' </summary>
    Friend WithEvents ps10 As System.Windows.Forms.TextBox
    Friend WithEvents ps9 As System.Windows.Forms.TextBox
    Friend WithEvents ps8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents ps7 As System.Windows.Forms.TextBox
    Friend WithEvents ps6 As System.Windows.Forms.TextBox
    Friend WithEvents ps5 As System.Windows.Forms.TextBox
    Friend WithEvents ps4 As System.Windows.Forms.TextBox
    Friend WithEvents ps3 As System.Windows.Forms.TextBox
    Friend WithEvents ps1 As System.Windows.Forms.TextBox
    Friend WithEvents ps2 As System.Windows.Forms.TextBox
    Friend WithEvents rt12 As System.Windows.Forms.TextBox
    Friend WithEvents rt11 As System.Windows.Forms.TextBox
    Friend WithEvents rt10 As System.Windows.Forms.TextBox
    Friend WithEvents rt9 As System.Windows.Forms.TextBox
    Friend WithEvents rt8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents rt7 As System.Windows.Forms.TextBox
    Friend WithEvents rt6 As System.Windows.Forms.TextBox
    Friend WithEvents rt5 As System.Windows.Forms.TextBox
    Friend WithEvents rt4 As System.Windows.Forms.TextBox
    Friend WithEvents rt3 As System.Windows.Forms.TextBox
    Friend WithEvents rt1 As System.Windows.Forms.TextBox
    Friend WithEvents rt2 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Field declaration order (sv1 here, sv6 before sv8 below) has no effect on layout or tab
    ''' order. Those come from properties set when the controls are built.
    ''' </summary>
    Friend WithEvents sv1 As System.Windows.Forms.TextBox
    Friend WithEvents so9 As System.Windows.Forms.TextBox
    Friend WithEvents so8 As System.Windows.Forms.TextBox
    Friend WithEvents so7 As System.Windows.Forms.TextBox
    Friend WithEvents so6 As System.Windows.Forms.TextBox
    Friend WithEvents so5 As System.Windows.Forms.TextBox
    Friend WithEvents so4 As System.Windows.Forms.TextBox
    Friend WithEvents so3 As System.Windows.Forms.TextBox
    Friend WithEvents so2 As System.Windows.Forms.TextBox
    Friend WithEvents so1 As System.Windows.Forms.TextBox
    Friend WithEvents sv12 As System.Windows.Forms.TextBox
    Friend WithEvents sv11 As System.Windows.Forms.TextBox
    Friend WithEvents sv10 As System.Windows.Forms.TextBox
    Friend WithEvents sv9 As System.Windows.Forms.TextBox
    Friend WithEvents sv6 As System.Windows.Forms.TextBox
    Friend WithEvents sv8 As System.Windows.Forms.TextBox
    Friend WithEvents sv7 As System.Windows.Forms.TextBox
    Friend WithEvents sv5 As System.Windows.Forms.TextBox
    Friend WithEvents sv4 As System.Windows.Forms.TextBox
    Friend WithEvents sv3 As System.Windows.Forms.TextBox
    Friend WithEvents sv2 As System.Windows.Forms.TextBox
    Friend WithEvents so12 As System.Windows.Forms.TextBox
    Friend WithEvents so11 As System.Windows.Forms.TextBox
    Friend WithEvents so10 As System.Windows.Forms.TextBox
    Friend WithEvents soa12 As System.Windows.Forms.TextBox
    Friend WithEvents soa11 As System.Windows.Forms.TextBox
    Friend WithEvents soa10 As System.Windows.Forms.TextBox
    Friend WithEvents soa9 As System.Windows.Forms.TextBox
    Friend WithEvents soa8 As System.Windows.Forms.TextBox
    Friend WithEvents soa7 As System.Windows.Forms.TextBox
    Friend WithEvents soa6 As System.Windows.Forms.TextBox
    Friend WithEvents soa5 As System.Windows.Forms.TextBox
    Friend WithEvents soa4 As System.Windows.Forms.TextBox
    Friend WithEvents soa3 As System.Windows.Forms.TextBox
    Friend WithEvents soa2 As System.Windows.Forms.TextBox
    Friend WithEvents soa1 As System.Windows.Forms.TextBox
    Friend WithEvents sva12 As System.Windows.Forms.TextBox
    Friend WithEvents sva11 As System.Windows.Forms.TextBox
    Friend WithEvents sva10 As System.Windows.Forms.TextBox
    Friend WithEvents sva9 As System.Windows.Forms.TextBox
    Friend WithEvents sva6 As System.Windows.Forms.TextBox
    Friend WithEvents sva8 As System.Windows.Forms.TextBox
    Friend WithEvents sva7 As System.Windows.Forms.TextBox
    Friend WithEvents sva5 As System.Windows.Forms.TextBox
    Friend WithEvents sva4 As System.Windows.Forms.TextBox
    Friend WithEvents sva3 As System.Windows.Forms.TextBox
    Friend WithEvents sva2 As System.Windows.Forms.TextBox
    Friend WithEvents sva1 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' A bare Dim at class level declares a Private field. kinen and radioB both start at 0 until
    ''' assigned.
    ''' </summary>
    Dim kinen As Integer
    Dim radioB As Integer

    ''' <summary>
    ''' In VB the number is the upper bound, so each of rr1, rr2 and rr3 has 13 elements with
    ''' indexes 0 to 12. Index 12 is valid, and index 13 throws IndexOutOfRangeException.
    ''' </summary>
    Dim rr2(12) As Single
    Dim rr3(12) As Single
    ''' <summary>
    ''' rr1 holds Integer values, while rr2 and rr3 hold Single. Assigning a fractional value to rr1
    ''' rounds it (banker's rounding under VB conversion rules).
    ''' </summary>
    Dim rr1(12) As Integer

    ''' <summary>
    ''' InitializeComponent must stay the first call. Any setup added here that touches a control
    ''' has to come after it, or it will hit a Nothing reference.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
