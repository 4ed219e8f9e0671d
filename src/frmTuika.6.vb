' Handles three form actions: deleting a companion row from the dgvDohan grid, narrowing the club
' list to names that contain the typed text and rebuilding the tee list, and opening a link.
' Deletion relies on the shared counter dsu matching the grid's row count, and keeps it in step by
' rebuilding the grid. The club search reads club_mei and ccData, refills cboTee, then calls
' GolfjoSen.
Imports CSV = Microsoft.VisualBasic.FileIO
Imports System.Data.OleDb

Partial Public Class frmTuika
    Inherits System.Windows.Forms.Form

    Private Sub btnDClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDClear.Click
        Dim MeBox2 As String
        Dim MeBox3 As MessageBoxButtons
        Dim DoCheAns As System.Windows.Forms.DialogResult
        ' One-based row buffer with slot 0 unused, so at most 50 rows fit.
        Dim dohan_bu(50, 4) As String
        Dim n_r As Integer
        Dim sant As String = "さん" & "　" & "を削除しようとしています。よろしいですか？"
        MeBox2 = "同伴者削除"
        MeBox3 = MessageBoxButtons.YesNo
        If dgvDohan.CurrentCell Is Nothing Then Exit Sub
        n_r = dgvDohan.CurrentCell.RowIndex + 1
        DoCheAns = MessageBox.Show(dgvDohan.Item(0, n_r - 1).Value & sant, MeBox2, MeBox3, MessageBoxIcon.Warning)
        If DoCheAns = Windows.Forms.DialogResult.Yes Then
            If dsu <> 1 Then
                For ls = 1 To dsu
                    dohan_bu(ls, 0) = dgvDohan.Item(0, ls - 1).Value
                    dohan_bu(ls, 1) = dgvDohan.Item(1, ls - 1).Value
                    dohan_bu(ls, 2) = dgvDohan.Item(2, ls - 1).Value
                    dohan_bu(ls, 3) = dgvDohan.Item(3, ls - 1).Value
                    dohan_bu(ls, 4) = dgvDohan.Item(5, ls - 1).Value
                Next
                ' Shift later rows up over the deleted one; with dsu=3 and the second row selected
                ' (n_r=2), row 3 moves into slot 2 and dsu becomes 2.
                For la = n_r To dsu - 1
                    For lk = 0 To 4
                        dohan_bu(la, lk) = dohan_bu(la + 1, lk)
                    Next
                Next
                dsu = dsu - 1
                dgvDohan.Rows.Clear()
                For ls = 1 To dsu
                    Dim add_s As Integer = dgvDohan.Rows.Add
                    dgvDohan.Item(0, add_s).Value = dohan_bu(ls, 0)
                    dgvDohan.Item(1, add_s).Value = dohan_bu(ls, 1)
                    dgvDohan.Item(2, add_s).Value = dohan_bu(ls, 2)
                    dgvDohan.Item(3, add_s).Value = dohan_bu(ls, 3)
                    ' Column 4 is rebuilt as the numeric sum of columns 1 to 3 rather than copied
                    ' from the buffer.
                    dgvDohan.Item(4, add_s).Value = Val(dohan_bu(ls, 1)) + Val(dohan_bu(ls, 2)) + Val(dohan_bu(ls, 3))
                    dgvDohan.Item(5, add_s).Value = dohan_bu(ls, 4)
                Next
            Else
                ' Only one row existed, so clearing the grid is the whole deletion.
                dgvDohan.Rows.Clear()
                dsu = 0
            End If

        End If

    End Sub

    '//検索キー押し

	Private Sub btnKensaku_Click(sender As Object, e As EventArgs) Handles btnKensaku.Click
		Dim ii As Integer, c_ct As Integer

		Dim jj As Integer
		Dim kensakuKey As String = cboClub.Text
		If clubsu = 0 Or kensakuKey = "" Then Exit Sub
		cboClub.Items.Clear()
		For ii = 1 To clubsu
			' jj is reset to 0 after every test, so each name is searched from its start; the
			' first matching name becomes the combo text.
			jj = club_mei(ii).IndexOf(kensakuKey, jj)
			If jj = -1 Then
				jj = 0
			ElseIf jj <> -1 Then
				jj = 0
				c_ct = c_ct + 1
				If c_ct = 1 Then
					cboClub.Text = club_mei(ii)
				End If
				cboClub.Items.Add(club_mei(ii))
			End If
		Next

		cboTee.Items.Clear()
		Dim ba As Integer = 0
		Dim find As Boolean
		For n = 1 To clubct
			find = False
			If ccData(n, 1, 0) = cboClub.Text Then
				Me.txtRate.Text = ccData(n, 2, 0)
				' ba counts tees already added for this club, so each tee name appears once;
				' txtRate ends with the last matching row's value.
				For hfa = 1 To ba '再追

					If tee_mei(hfa) = ccData(n, 2, 1) Then
						find = True
					End If
				Next

                If find = False Then '再追
                    ba = ba + 1
                    tee_mei(ba) = ccData(n, 2, 1)
                    cboTee.Items.Add(ccData(n, 2, 1))
                End If


			End If
		Next
		GolfjoSen()

	End Sub


	Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
		Dim stUrl As String
		' Only the first link's LinkData is used.
		stUrl = Me.LinkLabel1.Links(0).LinkData.ToString()
		System.Diagnostics.Process.Start(stUrl)
	End Sub


End Class
