<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class frmTuika
    Inherits System.Windows.Forms.Form

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' cboClub, cboTee and cboGreen are separate ComboBoxes. While nothing is chosen in one of
    ''' them, its SelectedIndex is -1 and its SelectedItem is Nothing, so code that reads a choice
    ''' has to handle that case before it uses the value.
    ''' </summary>
    Friend WithEvents cboClub As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' A Label takes no keyboard focus and is passed over in tab order. It still raises Click and
    ''' TextChanged, so a Handles clause can attach to Label8 like any other control here.
    ''' </summary>
    Friend WithEvents Label8 As System.Windows.Forms.Label
    ''' <summary>
    ''' txtMemo is declared WithEvents, so a Sub in this partial class with a Handles clause on
    ''' txtMemo is wired to whatever TextBox the field holds. Assigning a new TextBox moves the
    ''' handlers to that object, and assigning Nothing detaches them.
    ''' </summary>
    Friend WithEvents txtMemo As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    ''' <summary>
    ''' When DropDownStyle is DropDown, which is the default, the user can type text that matches no
    ''' item. Text can then differ from SelectedItem while SelectedIndex stays -1.
    ''' </summary>
    Friend WithEvents cboTee As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cboGreen As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ygg, pgg, sgg and pugg follow the same yard, par, sco, put order as the _fg, _bg and _eg
    ''' boxes, with no ob or h box beside them.
    ''' </summary>
    Friend WithEvents ygg As System.Windows.Forms.TextBox
    Friend WithEvents pgg As System.Windows.Forms.TextBox
    Friend WithEvents sgg As System.Windows.Forms.TextBox
    Friend WithEvents pugg As System.Windows.Forms.TextBox
    ''' <summary>
    ''' If code reads a number from txtDext or txtDbac, CInt or CDbl on empty or non-numeric Text
    ''' throws InvalidCastException. Double.TryParse instead returns False and leaves its result at
    ''' 0.
    ''' </summary>
    Friend WithEvents txtDext As System.Windows.Forms.TextBox
    Friend WithEvents txtDbac As System.Windows.Forms.TextBox
    ''' <summary>
    ''' DataGridView2 is the one grid field in this class. The eleven column fields
    ''' (DataGridViewTextBoxColumn1 to 5 and Column1 to 6) can each sit in only one grid's Columns
    ''' collection at a time, because adding a column that already belongs to a grid throws
    ''' InvalidOperationException.
    ''' </summary>
    Friend WithEvents DataGridView2 As System.Windows.Forms.DataGridView
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' Button1 raises Click both for a mouse click and for a call to PerformClick. A handler
    ''' attached through WithEvents therefore runs the same way whether the user or code triggers
    ''' it.
    ''' </summary>
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' SelectedIndexChanged on ComboBox1 and ComboBox2 fires when code sets SelectedIndex or
    ''' SelectedItem, not only when the user picks an item. Handlers on it also run while code fills
    ''' or resets the list.
    ''' </summary>
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    ''' <summary>
    ''' TextChanged fires on every assignment to Text by code as well as on typing. A handler that
    ''' writes to a box it also handles can therefore re-enter itself.
    ''' </summary>
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox48 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox53 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' ps, bs, po, bo, wbg, bog, par, bar, tbo and egl are independent TextBox fields, not elements
    ''' of one array. Code that updates them together must name each one.
    ''' </summary>
    Friend WithEvents ps As System.Windows.Forms.TextBox
    Friend WithEvents bs As System.Windows.Forms.TextBox
    Friend WithEvents po As System.Windows.Forms.TextBox
    Friend WithEvents bo As System.Windows.Forms.TextBox
    Friend WithEvents wbg As System.Windows.Forms.TextBox
    Friend WithEvents bog As System.Windows.Forms.TextBox
    ''' <summary>
    ''' The field par is a single TextBox, distinct from par1 to par27 and from the par_ boxes.
    ''' Inside this class the bare name par always refers to this control.
    ''' </summary>
    Friend WithEvents par As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Visual Basic implements each WithEvents field as a property. Passing bar or any other field
    ''' here to a ByRef parameter passes a temporary copy, so a callee that reassigns the parameter
    ''' leaves the field unchanged.
    ''' </summary>
    Friend WithEvents bar As System.Windows.Forms.TextBox
    Friend WithEvents TextBox95 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox96 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox97 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox98 As System.Windows.Forms.TextBox
    Friend WithEvents txtRate As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' o1 to o9 are followed by ob_fg, o10 to o18 by ob_bg, and o19 to o27 by ob_eg. That gives
    ''' three sets of nine o boxes, 27 in all, each set with one ob_ box declared after it.
    ''' </summary>
    Friend WithEvents o1 As System.Windows.Forms.TextBox
    Friend WithEvents o2 As System.Windows.Forms.TextBox
    Friend WithEvents o3 As System.Windows.Forms.TextBox
    Friend WithEvents o4 As System.Windows.Forms.TextBox
    Friend WithEvents o5 As System.Windows.Forms.TextBox
    Friend WithEvents o6 As System.Windows.Forms.TextBox
    Friend WithEvents o7 As System.Windows.Forms.TextBox
    Friend WithEvents o8 As System.Windows.Forms.TextBox
    Friend WithEvents o9 As System.Windows.Forms.TextBox
    Friend WithEvents ob_fg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' h1 to h9, h10 to h18 and h19 to h27 form three more sets of nine. That makes 27 h boxes, the
    ''' same count as the o boxes.
    ''' </summary>
    Friend WithEvents h1 As System.Windows.Forms.TextBox
    Friend WithEvents h2 As System.Windows.Forms.TextBox
    Friend WithEvents h3 As System.Windows.Forms.TextBox
    Friend WithEvents h4 As System.Windows.Forms.TextBox
    Friend WithEvents h5 As System.Windows.Forms.TextBox
    Friend WithEvents h6 As System.Windows.Forms.TextBox
    Friend WithEvents h7 As System.Windows.Forms.TextBox
    Friend WithEvents h8 As System.Windows.Forms.TextBox
    Friend WithEvents h9 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Field declaration order has no effect at run time. Tab order follows each control's
    ''' TabIndex, and overlap follows the order controls were added to their container, so h18 to
    ''' h10 listed downward, like o18 to o10, changes nothing.
    ''' </summary>
    Friend WithEvents h18 As System.Windows.Forms.TextBox
    Friend WithEvents h17 As System.Windows.Forms.TextBox
    Friend WithEvents h16 As System.Windows.Forms.TextBox
    Friend WithEvents h15 As System.Windows.Forms.TextBox
    Friend WithEvents h14 As System.Windows.Forms.TextBox
    Friend WithEvents h13 As System.Windows.Forms.TextBox
    Friend WithEvents h12 As System.Windows.Forms.TextBox
    Friend WithEvents h11 As System.Windows.Forms.TextBox
    Friend WithEvents h10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox124 As System.Windows.Forms.TextBox
    Friend WithEvents ob_bg As System.Windows.Forms.TextBox
    Friend WithEvents o18 As System.Windows.Forms.TextBox
    Friend WithEvents o17 As System.Windows.Forms.TextBox
    Friend WithEvents o16 As System.Windows.Forms.TextBox
    Friend WithEvents o15 As System.Windows.Forms.TextBox
    Friend WithEvents o14 As System.Windows.Forms.TextBox
    Friend WithEvents o13 As System.Windows.Forms.TextBox
    Friend WithEvents o12 As System.Windows.Forms.TextBox
    Friend WithEvents o11 As System.Windows.Forms.TextBox
    Friend WithEvents o10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox135 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox106 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' Each o and h box is its own field rather than an array element, so a loop over them must
    ''' build an array of the fields or look them up by name. Controls.Find(name, True) also
    ''' searches nested containers. The Controls(name) indexer checks only direct children and
    ''' returns Nothing when no match is there.
    ''' </summary>
    Friend WithEvents o19 As System.Windows.Forms.TextBox
    Friend WithEvents o20 As System.Windows.Forms.TextBox
    Friend WithEvents o21 As System.Windows.Forms.TextBox
    Friend WithEvents o22 As System.Windows.Forms.TextBox
    Friend WithEvents o23 As System.Windows.Forms.TextBox
    Friend WithEvents o24 As System.Windows.Forms.TextBox
    Friend WithEvents o25 As System.Windows.Forms.TextBox
    Friend WithEvents o26 As System.Windows.Forms.TextBox
    Friend WithEvents o27 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A control's Name property and its field name are separate. The compiler catches a renamed
    ''' field only where code refers to it through the field, so a lookup by Name string breaks
    ''' silently if one is renamed without the other.
    ''' </summary>
    Friend WithEvents ob_eg As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents h19 As System.Windows.Forms.TextBox
    Friend WithEvents h20 As System.Windows.Forms.TextBox
    Friend WithEvents h21 As System.Windows.Forms.TextBox
    Friend WithEvents h22 As System.Windows.Forms.TextBox
    Friend WithEvents h23 As System.Windows.Forms.TextBox
    Friend WithEvents h24 As System.Windows.Forms.TextBox
    Friend WithEvents h25 As System.Windows.Forms.TextBox
    Friend WithEvents h26 As System.Windows.Forms.TextBox
    Friend WithEvents h27 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' These fields are Friend, so any code in the same assembly that holds a frmTuika reference
    ''' can read or change them. Renaming or removing one can break those callers as well as this
    ''' class.
    ''' </summary>
    Friend WithEvents tbo As System.Windows.Forms.TextBox
    Friend WithEvents TextBox93 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' tboP, wbgP, bogP, parP, barP and eglP each share a name, apart from the trailing P, with
    ''' tbo, wbg, bog, par, bar and egl. ps, bs, po and bo have no such P counterpart.
    ''' </summary>
    Friend WithEvents tboP As System.Windows.Forms.TextBox
    Friend WithEvents wbgP As System.Windows.Forms.TextBox
    Friend WithEvents bogP As System.Windows.Forms.TextBox
    Friend WithEvents parP As System.Windows.Forms.TextBox
    Friend WithEvents barP As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents txtPt As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A cell in a text box column holds whatever object was stored in its Value. A cell that was
    ''' never filled can hold Nothing, or DBNull.Value when the grid is data-bound, so code should
    ''' check before converting.
    ''' </summary>
    Friend WithEvents Column1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Column6 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' cbOb raises CheckedChanged when code sets Checked as well as on a click. It does not raise
    ''' it when the new value equals the old one. With ThreeState off, Checked is only True or
    ''' False.
    ''' </summary>
    Friend WithEvents cbOb As System.Windows.Forms.CheckBox
    ''' <summary>
    ''' btnDClear and btnKensaku raise Click like Button1. A single Sub may list several buttons in
    ''' its Handles clause, so a change to one handler can affect more than one button.
    ''' </summary>
    Friend WithEvents btnDClear As System.Windows.Forms.Button
    Friend WithEvents btnKensaku As System.Windows.Forms.Button
    Friend WithEvents eglP As System.Windows.Forms.TextBox
    Friend WithEvents egl As System.Windows.Forms.TextBox
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' LinkLabel1 reports a click on its link area through LinkClicked. Clicking does not mark the
    ''' link visited unless code sets LinkVisited, or Visited on the matching Links entry, to True.
    ''' </summary>
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel

    ''' <summary>
    ''' dsu is kept apart from the grid, so it must be changed whenever rows are added or removed,
    ''' or it drifts from the grid. When AllowUserToAddRows is True, Rows.Count also includes the
    ''' blank new row, so it can be one higher than the number of filled rows.
    ''' </summary>
    Private dsu As Integer          'データグリッド件数
    ''' <summary>
    ''' Like every Boolean field, datachk starts False and stays False until code sets it.
    ''' </summary>
    Private datachk As Boolean      'データグリッドのデータ編集を行ったかチェック

    ''' <summary>
    ''' clubsu is a separate count, not read from club_mei, so it must be reset after every ReDim of
    ''' club_mei. If it is not, loops bounded by it stop short or run past the end with
    ''' IndexOutOfRangeException. For example, ReDim club_mei(9) gives 10 elements, indices 0 to 9,
    ''' so clubsu should be 10 and the last index is clubsu - 1.
    ''' </summary>
    Dim clubsu As Integer           'クラブの種類数（配列の要素数）

End Class
