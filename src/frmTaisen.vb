''' <summary>
''' On load, the form groups the round records in dData by the companion name in field 4 and shows
''' one grid row per companion. Each row has the round count, wins, losses and ties, the average gap
''' between ggs and the companion's total, and the companion's average, best and worst totals. ggs
''' is found per round by setting p_id to the matching ppData player and then calling syosai and
''' CalcSco, in that order. Double-clicking a row or pressing the detail button stores that row's
''' name in doMei and reopens frmGraph4.
''' </summary>
Public Class frmTaisen
    Private Sub frmTaisen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim fFlag As Boolean
        ' Distinct companion names, filled from index 1 in first-seen order; index 0 is unused.
        Dim doData(100) As String
        ' Per companion: 1 rounds, 2 wins, 3 losses, 4 ties, 5 average gap, 6 sum and then average
        ' of totals, 7 lowest total, 8 highest total.
        Dim dohanData(100, 8) As Single
        Dim w_ggs As Single

        Me.Text = Dai & " - 同伴者一覧"

        dgvDohan.Columns(5).ValueType = System.Type.GetType("system.single")
        dgvDohan.Columns(6).ValueType = System.Type.GetType("system.single")

        Dim i As Integer
        Dim m As Integer
        Dim n As Integer
        Dim doctr As Integer
        Dim rowno As Integer

        ' doctr starts at 0, so the first record always adds its name, and later records add
        ' theirs only if no earlier entry matches.
        For i = 1 To dohanct
            fFlag = False
            For m = 1 To doctr
                If dData(i, 4) = doData(m) Then
                    fFlag = True
                End If
            Next
            If fFlag = False Then
                doctr += 1
                doData(doctr) = dData(i, 4)
            End If
        Next

        If dohanct <> 0 Then
            For m = 1 To doctr
                ' Starting at 200 lets the first total replace the lowest value; the highest value
                ' in column 8 starts at 0.
                dohanData(m, 7) = 200
                w_ggs = 0
                For i = 1 To dohanct
                    If doData(m) = dData(i, 4) Then
                        dohanData(m, 1) = dohanData(m, 1) + 1
                        For n = 1 To playct
                            ' A record matches a player when fields 2 and 3 equal that player's
                            ' ppData entries; each matching player adds to w_ggs and to the
                            ' tallies.
                            If dData(i, 2) = ppData(n, 2, 1) And dData(i, 3) = ppData(n, 4, 1) Then
                                p_id = n
                                syosai()
                                CalcSco()
                                w_ggs = w_ggs + ggs
                                ' A lower ggs than the partner's 5+6 total (FRONT9 + BACK9)
                                ' counts as a win, as in frmGraph4. Best, worst and average use
                                ' fields 5+6 too.
                                If ggs < Val(dData(i, 5)) + Val(dData(i, 6)) Then
                                    dohanData(m, 2) = dohanData(m, 2) + 1
                                ElseIf ggs > Val(dData(i, 5)) + Val(dData(i, 6)) Then
                                    dohanData(m, 3) = dohanData(m, 3) + 1
                                Else
                                    dohanData(m, 4) = dohanData(m, 4) + 1
                                End If
                            End If
                        Next
                        If dohanData(m, 7) > Val(dData(i, 5)) + Val(dData(i, 6)) Then
                            dohanData(m, 7) = Val(dData(i, 5)) + Val(dData(i, 6))
                        End If
                        If dohanData(m, 8) < Val(dData(i, 5)) + Val(dData(i, 6)) Then
                            dohanData(m, 8) = Val(dData(i, 5)) + Val(dData(i, 6))
                        End If
                        dohanData(m, 6) = dohanData(m, 6) + (Val(dData(i, 5)) + Val(dData(i, 6)))
                    End If
                Next

                ' Dividing by the round count never divides by zero, because every name came from
                ' at least one record. For example, totals of 90 and 100 average 95, and summed
                ' ggs of 188 gives 94, so the gap is -1.0.
                dohanData(m, 6) = dohanData(m, 6) / dohanData(m, 1)
                w_ggs = w_ggs / dohanData(m, 1)
                dohanData(m, 5) = w_ggs - dohanData(m, 6)

                rowno = dgvDohan.Rows.Add()
                dgvDohan.Item(0, rowno).Value = doData(m)
                dgvDohan.Item(1, rowno).Value = dohanData(m, 1)
                dgvDohan.Item(2, rowno).Value = dohanData(m, 2)
                dgvDohan.Item(3, rowno).Value = dohanData(m, 3)
                dgvDohan.Item(4, rowno).Value = dohanData(m, 4)
                ' Format rounds to one decimal and Val turns it back into a number, so the Single
                ' columns set on load sort by numeric value.
                dgvDohan.Item(5, rowno).Value = Val(Format(dohanData(m, 5), "##0.0"))
                dgvDohan.Item(6, rowno).Value = Val(Format(dohanData(m, 6), "##0.0"))
                dgvDohan.Item(7, rowno).Value = dohanData(m, 7)
                dgvDohan.Item(8, rowno).Value = dohanData(m, 8)

            Next
        End If

    End Sub

    Private Sub dgvDohan_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvDohan.DoubleClick
        If dgvDohan.CurrentCell Is Nothing Then Exit Sub
        ' crrentrow and doMei are shared values set here before frmGraph4 is shown.
        crrentrow = (dgvDohan.CurrentCell.RowIndex)

        doMei = dgvDohan.Item(0, crrentrow).Value

        ' An open chart is closed, so the new one loads for the companion chosen now.
        frmGraph4.Close()
        frmGraph4.Show()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSyosai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyosai.Click
        If dgvDohan.CurrentCell Is Nothing Then Exit Sub
        crrentrow = (dgvDohan.CurrentCell.RowIndex)

        doMei = dgvDohan.Item(0, crrentrow).Value

        ' An open chart is closed, so the new one loads for the companion chosen now.
        frmGraph4.Close()
        frmGraph4.Show()
    End Sub
End Class
