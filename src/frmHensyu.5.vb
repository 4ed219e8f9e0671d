' Clicking the register button appends a grid row from the input fields, with column 4 holding
' their sum, and then clears the inputs; a key release in the grid recomputes that sum for each
' counted row, so dsu must grow once per added row.
Option Explicit On
Option Strict On

Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form


    Private Sub btnDtoroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDtoroku.Click

        dsu = dsu + 1   '登録数+１
        ' Rows.Add returns the new row's index, which addresses the cells below.
        Dim musu As Integer = dgvDohan.Rows.Add '行追加

        dgvDohan(0, musu).Value = cboDname.Text
        dgvDohan(1, musu).Value = txtDfro.Text
        dgvDohan(2, musu).Value = txtDbac.Text
        dgvDohan(3, musu).Value = txtDext.Text
        ' Val reads leading digits and gives 0 otherwise, e.g. "12", "3a" and "" sum to 15.
        dgvDohan(4, musu).Value = Val(txtDfro.Text) + Val(txtDbac.Text) + Val(txtDext.Text)
        dgvDohan(5, musu).Value = txtPt.Text

        cboDname.Text = ""
        txtDfro.Text = ""
        txtDbac.Text = ""
        txtDext.Text = ""
        txtPt.Text = ""

    End Sub

    Private Sub dgvDohan_Keyup(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles dgvDohan.KeyUp

        ' Every row is recomputed: the dohanNo(0) loaded ones and the dsu added in this session.
        For i As Integer = 1 To dohanNo(0) + dsu Step 1

            ' Grid rows are 0-based, hence i - 1, and the loop count must not exceed the grid's
            ' row count.
            dgvDohan(4, (i - 1)).Value = Val(dgvDohan(1, (i - 1)).Value) + Val(dgvDohan(2, (i - 1)).Value) + Val(dgvDohan(3, (i - 1)).Value)

        Next

    End Sub
End Class
