''' <summary>
''' An options dialog that loads the shared values jun, CsGekiSco, CsGekiScoChk and pkOp into its
''' controls when opened. OK writes them back, re-sorts the main form's grid, saves with WriteSettei
''' and closes. Closing any other way leaves the shared values untouched.
''' </summary>
Public Class frmOption

    Private Sub frmOption_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dai & " - ｵﾌﾟｼｮﾝ"

        ' Only 0 selects rbOld, and any other value selects rbNew.
        If jun = 0 Then
            rbOld.Checked = True
            rbNew.Checked = False
        Else
            rbOld.Checked = False
            rbNew.Checked = True
        End If

        ' NumericUpDown throws if CsGekiSco lies outside the control's Minimum and Maximum.
        Me.nudSco.Value = CsGekiSco
        If CsGekiScoChk = True Then
            Me.cbSco.Checked = True
            Me.nudSco.Enabled = True
        Else
            Me.cbSco.Checked = False
            Me.nudSco.Enabled = False
        End If

        ' Only 0 selects rbScore, and any other value selects rbPar.
        If pkOp = 0 Then
            rbScore.Checked = True
            rbPar.Checked = False
        Else
            rbScore.Checked = False
            rbPar.Checked = True
        End If
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnOk.Click
        ' jun becomes 0 only when rbOld alone is checked, and every other combination gives 1.
        If Me.rbOld.Checked And Me.rbNew.Checked = False Then
            jun = 0
        Else
            jun = 1
        End If

        If jun = 0 Then
            ' The grid is sorted on its second column: ascending for jun 0, descending otherwise.
            My.Forms.frmMain.DataGridView1.Sort(My.Forms.frmMain.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Else
            My.Forms.frmMain.DataGridView1.Sort(My.Forms.frmMain.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        End If

        ' CInt rounds half to even, so 2.5 becomes 2.
        CsGekiSco = CInt(nudSco.Value)
        CsGekiScoChk = Me.cbSco.Checked
        If Me.rbScore.Checked = True And Me.rbPar.Checked = False Then
            pkOp = 0
        Else
            pkOp = 1
        End If

        ' This runs after jun, CsGekiSco, CsGekiScoChk and pkOp are updated, so the new values are
        ' the ones saved.
        Call WriteSettei()

        Me.Close()

    End Sub

    ''' <summary>
    ''' CsGekiScoChk is set in btnOk_Click, not here when the box changes.
    ''' </summary>
    Private Sub cbSco_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbSco.CheckedChanged
        If Me.cbSco.Checked = True Then
            nudSco.Enabled = True
        Else
            nudSco.Enabled = False
        End If
    End Sub

End Class
