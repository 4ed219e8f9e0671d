' Computes per-round statistics from the shared round table ppData and the club table ccData, and
' fills the main form's grid and summary boxes. For each round, syosai copies the round into pData
' and its three 9-row club blocks into cData. CalcSco, CalcPar and CalcSaveOn then derive totals,
' counts relative to par, and four ratios into module fields, which GyoHyoji writes out as one
' grid row. CalcBeswos and CalcTotalSaveOn add each round into running summary fields, and
' totalHyoji averages those over playct, so callers must reset them before a full pass, as
' ScoreSakujo does. The sort and delete routines reorder and renumber ppData and dData in place.
Option Explicit On

Module modCalc
    ''' <summary>
    ''' Per-block sums, indexed 1 to 3 with one entry per 9-row block; index 0 is never written. gs
    ''' and gpu come from pData columns 3 and 4, and gy and gp from cData columns i*5+2 and i*5+3.
    ''' </summary>
    Public gy(3) As Short
    Public gp(3) As Short
    Public gs(3) As Short
    Public gpu(3) As Short
    ''' <summary>
    ''' ritu(1) to ritu(4) hold the current round's four ratios from CalcSaveOn, each between 0 and
    ''' 1; index 0 is unused.
    ''' </summary>
    Public ritu(4) As Single
    ''' <summary>
    ''' Element 0 holds pData(2,1) and element 1 holds pData(4,1) of the round that set the matching
    ''' best or worst value in CalcBeswos.
    ''' </summary>
    Public bscoData(1) As String
    Public wscoData(1) As String
    Public bputData(1) As String
    Public wputData(1) As String
    ''' <summary>
    ''' Sum of ritu over every round passed through CalcTotalSaveOn; totalHyoji divides it by
    ''' playct, which gives a mean of the per-round ratios rather than one pooled ratio.
    ''' </summary>
    Public allRitu(4) As Single
    ''' <summary>
    ''' Totals of blocks 1 and 2 only; block 3 is summed into the index-3 entries but left out of
    ''' these.
    ''' </summary>
    Public ggy As Integer
    Public ggp As Integer
    Public ggs As Integer
    Public ggpu As Integer
    ''' <summary>
    ''' Numerator and denominator pairs for the four ratios: the t-prefixed fields count rows with a
    ''' nonzero score, and the others count rows that pass each test.
    ''' </summary>
    Public tpsco As Integer
    Public psco As Integer
    Public tbsco As Integer
    Public bsco As Integer
    Public tpoco As Integer
    Public poco As Integer
    Public tboco As Integer
    Public boco As Integer
    ''' <summary>
    ''' Counts from CalcPar of rows whose score differs from par by a set amount; for whole-number
    ''' values, each counted row lands in exactly one of the seven.
    ''' </summary>
    Public ea1 As Short
    Public ba1 As Short
    Public pa1 As Short
    Public bo1 As Short
    Public wb1 As Short
    Public tb1 As Short
    Public ij1 As Short
    ''' <summary>
    ''' Running sums across rounds: each CalcBeswos call adds ggs to allscore and ggpu to allput.
    ''' </summary>
    Public allscore As Integer
    Public allput As Integer
    ''' <summary>
    ''' Best is the lowest total and worst the highest; ScoreSakujo seeds them at 200/100 and 0, so
    ''' the first round replaces all four.
    ''' </summary>
    Public bessco As Integer
    Public wossco As Integer
    Public besput As Integer
    Public wosput As Integer

    ''' <summary>
    ''' s1(n) holds round n's total ggs and s2(n) holds the mean of s1(1) to s1(n); both are written
    ''' by CalcSco.
    ''' </summary>
    Public s1(1000) As Single
    Public s2(1000) As Single

    ''' <summary>
    ''' Matches a club entry to each of three slots when ccData(q,1,0) equals pData(4,1),
    ''' ccData(q,1,1) equals pData(1,2), (2,2) or (3,2), and ccData(q,2,1) and (q,3,1) equal
    ''' pData(5,1) and (6,1). Each match's rows 1-9, columns 0-4 go to cData columns 0-4, 5-9 or
    ''' 10-14. If several entries match, the last one wins; if none matches, that block keeps what
    ''' cData held before.
    ''' </summary>
    Sub syosai()                                                            'データ詳細読込
        Dim i, j, q As Integer

        ' All 28 rows and 7 columns are copied, including index 0, so no field of the previous
        ' round survives in pData.
        For i = 0 To 6
            For j = 0 To 27
                pData(j, i) = ppData(p_id, j, i)
            Next j
        Next i

        For q = 1 To clubct
            If ccData(q, 1, 0) = pData(4, 1) And ccData(q, 1, 1) = pData(1, 2) And ccData(q, 2, 1) = pData(5, 1) And ccData(q, 3, 1) = pData(6, 1) Then
                For i = 0 To 4
                    For j = 1 To 9
                        cData(j, i) = ccData(q, j, i)
                    Next j
                Next i
            End If
        Next q

        ' Same match on the second slot key pData(2,2); i - 5 maps cData columns 5-9 back to
        ' ccData columns 0-4.
        For q = 1 To clubct
            If ccData(q, 1, 0) = pData(4, 1) And ccData(q, 1, 1) = pData(2, 2) And ccData(q, 2, 1) = pData(5, 1) And ccData(q, 3, 1) = pData(6, 1) Then
                For i = 5 To 9
                    For j = 1 To 9
                        cData(j, i) = ccData(q, j, i - 5)
                    Next j
                Next i
            End If
        Next q

        For q = 1 To clubct
            If ccData(q, 1, 0) = pData(4, 1) And ccData(q, 1, 1) = pData(3, 2) And ccData(q, 2, 1) = pData(5, 1) And ccData(q, 3, 1) = pData(6, 1) Then
                For i = 10 To 14
                    For j = 1 To 9
                        cData(j, i) = ccData(q, j, i - 10)
                    Next j
                Next i
            End If
        Next q

    End Sub

    ''' <summary>
    ''' Val turns blank cells into 0, so missing rows add nothing. Example: blocks with scores 45,
    ''' 43 and 0 give gs = 45, 43, 0 and ggs = 88.
    ''' </summary>
    Sub CalcSco()                                                           '娯楽詳細計算 

        Dim i, j As Integer

        ' The reset is needed because the loop below only adds.
        For i = 1 To 3
            gy(i) = 0
            gp(i) = 0
            gs(i) = 0
            gpu(i) = 0
        Next i

        For i = 0 To 2
            For j = 1 To 9
                gy(i + 1) = gy(i + 1) + Val(cData(j, i * 5 + 2))
                gp(i + 1) = gp(i + 1) + Val(cData(j, i * 5 + 3))
                ' Row j + 9*i walks pData rows 1-9, 10-18 and 19-27 for blocks 1, 2 and 3, pairing
                ' with cData rows 1-9 of the same block.
                gs(i + 1) = gs(i + 1) + Val(pData(j + 9 * i, 3))
                gpu(i + 1) = gpu(i + 1) + Val(pData(j + 9 * i, 4))
            Next j
        Next i

        ggy = gy(1) + gy(2)
        ggp = gp(1) + gp(2)
        ggs = gs(1) + gs(2)
        ggpu = gpu(1) + gpu(2)

        s1(p_id) = ggs

        ' s3 starts at 0 on each call. The running mean relies on s1(1) to s1(p_id - 1) already
        ' being set, which holds when rounds go through in ascending p_id, as in MainHyoji.
        Dim s3 As Integer
        If p_id <> 0 Then
            For i = 1 To p_id
                s3 = s3 + s1(i)
            Next i

            ' The / operator yields a fractional result kept in Single: s1 values of 90 and 87
            ' give s2(2) = 88.5.
            s2(p_id) = s3 / p_id
        End If

    End Sub

    ''' <summary>
    ''' Works over all 27 rows, including block 3, unlike ggs. With a nonzero score, ritu(1) is the
    ''' share with score &lt;= par, ritu(2) score &lt;= par + 1, ritu(3) score minus putts &lt;= par
    ''' - 2, and ritu(4) score minus putts &lt;= par - 1. Rows whose par is not 3, 4 or 5 enter the
    ''' last two denominators but never their numerators.
    ''' </summary>
    Sub CalcSaveOn()                                                        '成功率集計
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        tpsco = 0
        psco = 0
        tbsco = 0
        bsco = 0
        tpoco = 0
        poco = 0
        boco = 0
        tboco = 0
        For i = 1 To 4
            ritu(i) = 0
        Next i

        boco = 0

        ' j runs 1 to 27 and always equals k + i*9, so pData(j, …) and pData(k + i*9, …) below
        ' name the same row.
        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                ' Any nonzero Val is taken as True, so blank or 0 scores are left out of both
                ' numerator and denominator.
                If Val(pData(j, 3)) Then
                    tpsco = tpsco + 1
                    If Val(cData(k, i * 5 + 3)) >= Val(pData(j, 3)) Then
                        psco = psco + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    tbsco = tbsco + 1
                    If Val(cData(k, i * 5 + 3)) + 1 >= Val(pData(j, 3)) Then
                        bsco = bsco + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    tpoco = tpoco + 1
                    ' Example: par 4, score 5, putts 2 gives 5 - 2 = 3, which fails the <= 2 test
                    ' here but passes the <= 3 test in the next loop.
                    If Val(cData(k, i * 5 + 3)) = 5 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 3 Then
                        poco = poco + 1
                    ElseIf Val(cData(k, i * 5 + 3)) = 4 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 2 Then
                        poco = poco + 1
                    ElseIf Val(cData(k, i * 5 + 3)) = 3 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 1 Then
                        poco = poco + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    tboco = tboco + 1
                    If Val(cData(k, i * 5 + 3)) = 5 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 4 Then
                        boco = boco + 1
                    ElseIf Val(cData(k, i * 5 + 3)) = 4 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 3 Then
                        boco = boco + 1
                    ElseIf Val(cData(k, i * 5 + 3)) = 3 And Val(pData(k + i * 9, 3)) - Val(pData(k + i * 9, 4)) <= 2 Then
                        boco = boco + 1
                    End If
                End If
            Next k
        Next i

        ' Each ratio stays 0 when no row had a score, instead of dividing by zero.
        If tpsco <> 0 Then
            ritu(1) = psco / tpsco
        End If

        If tbsco <> 0 Then
            ritu(2) = bsco / tbsco
        End If

        If tpoco <> 0 Then
            ritu(3) = poco / tpoco
        End If

        If tboco <> 0 Then
            ritu(4) = boco / tboco
        End If

    End Sub
    ''' <summary>
    ''' Sorts each scored row by score minus par: ea1 for -2 or less, ba1 for -1, pa1 for 0, bo1 for
    ''' +1, wb1 for +2, tb1 for +3, and ij1 for more than +3. Example: par 4 and score 6 adds 1 to
    ''' wb1.
    ''' </summary>
    Sub CalcPar()                                                           'パーター表示用計算
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer

        ' All counts are reset first because every pass below only increments.
        ea1 = 0
        ba1 = 0
        pa1 = 0
        bo1 = 0
        wb1 = 0
        tb1 = 0
        ij1 = 0

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) - 2 >= Val(pData(k + i * 9, 3)) Then
                        ea1 = ea1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) - 1 = Val(pData(k + i * 9, 3)) Then
                        ba1 = ba1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) = Val(pData(k + i * 9, 3)) Then
                        pa1 = pa1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) + 1 = Val(pData(k + i * 9, 3)) Then
                        bo1 = bo1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) + 2 = Val(pData(k + i * 9, 3)) Then
                        wb1 = wb1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) + 3 = Val(pData(k + i * 9, 3)) Then
                        tb1 = tb1 + 1
                    End If
                End If
            Next k
        Next i

        j = 0
        For i = 0 To 2
            For k = 1 To 9
                j = j + 1
                If Val(pData(j, 3)) Then
                    If Val(cData(k, i * 5 + 3)) + 3 < Val(pData(k + i * 9, 3)) Then
                        ij1 = ij1 + 1
                    End If
                End If
            Next k
        Next i

    End Sub

    ''' <summary>
    ''' Needs ggs and ggpu from CalcSco for the same round, and must run once per round in a pass.
    ''' The comparisons are strict, so on a tie the earlier round keeps the record: totals of 92 and
    ''' then 92 leave the first round as both best and worst.
    ''' </summary>
    Sub CalcBeswos()                                                        'ベストワーズト
        allscore = allscore + ggs
        allput = allput + ggpu

        If ggs < bessco Then
            bessco = ggs
            bscoData(0) = pData(2, 1)
            bscoData(1) = pData(4, 1)
        End If
        If ggs > wossco Then
            wossco = ggs
            wscoData(0) = pData(2, 1)
            wscoData(1) = pData(4, 1)
        End If

        If ggpu < besput Then
            besput = ggpu
            bputData(0) = pData(2, 1)
            bputData(1) = pData(4, 1)
        End If
        If ggpu > wosput Then
            wosput = ggpu
            wputData(0) = pData(2, 1)
            wputData(1) = pData(4, 1)
        End If
    End Sub

    ''' <summary>
    ''' Needs CalcSaveOn to have run for the same round, otherwise the previous round's ratios are
    ''' added again.
    ''' </summary>
    Sub CalcTotalSaveOn()                                                   '合計達成率計算
        Dim i As Integer

        For i = 1 To 4
            allRitu(i) = allRitu(i) + ritu(i)
        Next i
    End Sub
    ''' <summary>
    ''' Shows what the last full pass gathered. It divides by playct, so callers skip it when no
    ''' rounds remain.
    ''' </summary>
    Sub totalHyoji()                                                        '達成率テキスト表示
        frmMain.txtAveSco.Text = Format(allscore / playct, "##0.0")
        ' txtPts shows how the running mean s2 moved with the newest round, with a suffix chosen
        ' by the sign. Example: s2 values of 89.0 and then 88.4 give -0.6 with (^o^)/. With one
        ' round or none there is no earlier mean, so dashes are shown.
        If playct > 1 Then
            If s2(CInt(playct)) - s2(playct - 1) > 0 Then
                frmMain.txtPts.Text = Format(s2(CInt(playct)) - s2(playct - 1), "+##0.0 (T_T)")
            ElseIf s2(CInt(playct)) - s2(playct - 1) < 0 Then
                frmMain.txtPts.Text = Format(s2(CInt(playct)) - s2(playct - 1), "##0.0 (^o^)/")
            ElseIf s2(CInt(playct)) - s2(playct - 1) = 0 Then
                frmMain.txtPts.Text = Format(s2(CInt(playct)) - s2(playct - 1), "0.0 (-。-)y-゜")
            End If
        Else
            frmMain.txtPts.Text = "-----"
        End If

        frmMain.txtAvePut.Text = Format(allput / playct, "##0.0")                   'ベストワーストパッテイング追加

        frmMain.txtBestSco.Text = CStr(bessco)
        frmMain.txtBestDay.Text = bscoData(0)
        frmMain.txtBestClub.Text = bscoData(1)

        frmMain.txtWosSco.Text = CStr(wossco)
        frmMain.txtWosDay.Text = wscoData(0)
        frmMain.txtWosClub.Text = wscoData(1)

        frmMain.txtBestPut.Text = CStr(besput)
        frmMain.txtBPDay.Text = bputData(0)
        frmMain.txtBPClub.Text = bputData(1)

        frmMain.txtWosPut.Text = CStr(wosput)
        frmMain.txtWPDay.Text = wputData(0)
        frmMain.txtWPClub.Text = wputData(1)

        ' Format's % multiplies by 100, so a mean ratio of 0.25 shows as 25.0%.
        frmMain.txtPs.Text = Format(allRitu(1) / playct, "##0.0%")
        frmMain.txtBs.Text = Format(allRitu(2) / playct, "##0.0%")
        frmMain.txtPo.Text = Format(allRitu(3) / playct, "##0.0%")
        frmMain.txtBo.Text = Format(allRitu(4) / playct, "##0.0%")

    End Sub
    ''' <summary>
    ''' Call order matters: syosai fills pData and cData for all the others, CalcSco must precede
    ''' CalcBeswos, and CalcSaveOn must precede CalcTotalSaveOn and GyoHyoji. The summary fields are
    ''' only added to here, so they must be reset beforehand.
    ''' </summary>
    Sub MainHyoji()                                             'サブシステムまとめ
        Dim yc As Integer
        Dim ct As Integer

        For ct = 1 To playct
            p_id = ct
            syosai()                                            '詳細データ設定
            CalcSco()                                           '娯楽計算
            CalcPar()                                           'パーディー計算
            CalcSaveOn()                                        '成功率計算
            CalcBeswos()                                        'ワーストベストスコア計算
            CalcTotalSaveOn()                                   '全体成功率計算

            Call GyoHyoji()                                     'ループ反復データグリッド設定
        Next ct

        ' The grid is ordered on column 1 (pData(2,1)): ascending when jun is 0, descending
        ' otherwise.
        If jun = 0 Then
            frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Else
            frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Descending)
        End If
    End Sub

    ''' <summary>
    ''' Adds one row to the main list for the round just calculated (pData and the Calc values), in
    ''' the 17 columns of its headers.
    ''' </summary>
    Sub GyoHyoji()
        Dim yc As Integer
        ' Rows.Add returns the index of the new row, and every cell below is addressed through it.
        yc = frmMain.DataGridView1.Rows.Add()                                                           'ループ反復データグリッド設定
        frmMain.DataGridView1.Item(0, yc).Value = Val(pData(1, 1))
        frmMain.DataGridView1.Item(1, yc).Value = pData(2, 1)
        frmMain.DataGridView1.Item(2, yc).Value = pData(3, 1)
        frmMain.DataGridView1.Item(3, yc).Value = pData(4, 1)
        frmMain.DataGridView1.Item(4, yc).Value = Val(gs(1))
        frmMain.DataGridView1.Item(5, yc).Value = Val(gs(2))
        frmMain.DataGridView1.Item(6, yc).Value = Val(gs(3))
        frmMain.DataGridView1.Item(7, yc).Value = Val(ggs)
        frmMain.DataGridView1.Item(8, yc).Value = Val(ggpu)
        ' The ratios go in as formatted text, so a sort on these columns compares strings.
        frmMain.DataGridView1.Item(9, yc).Value = Format(ritu(1), "##0.0%")
        frmMain.DataGridView1.Item(10, yc).Value = Format(ritu(2), "##0.0%")
        frmMain.DataGridView1.Item(11, yc).Value = Format(ritu(3), "##0.0%")
        frmMain.DataGridView1.Item(12, yc).Value = Format(ritu(4), "##0.0%")
        frmMain.DataGridView1.Item(13, yc).Value = Val(ba1)
        frmMain.DataGridView1.Item(14, yc).Value = Val(pa1)
        frmMain.DataGridView1.Item(15, yc).Value = Val(bo1)
        frmMain.DataGridView1.Item(16, yc).Value = Val(wb1)
    End Sub

    ''' <summary>
    ''' Blanks rows 0-21 of all 15 columns, so afterwards Val reads every cell as 0.
    ''' </summary>
    Sub cDataClear()                                            'クラブデータ詳細クリア
        Dim i As Integer, j As Integer
        For j = 0 To 14
            For i = 0 To 21
                cData(i, j) = ""
            Next i
        Next j
    End Sub

    ''' <summary>
    ''' Exchange sort of rounds 1 to playct, earliest first, by row 2, column 1 read as a Date;
    ''' equal dates are not swapped. Row 1, column 1 is then renumbered to each round's new
    ''' position, which GyoHyoji shows in grid column 0.
    ''' </summary>
    Sub pSort()                                                 'ソートインデックス末尾に再設定
        Dim w1, w2 As Date
        Dim wa(27, 6) As String
        Dim i, j, a1, a2 As Integer

        For i = 1 To playct - 1
            For j = i + 1 To playct
                ' A value that cannot convert to Date raises an exception here.
                w1 = ppData(i, 2, 1)
                w2 = ppData(j, 2, 1)
                If w1 > w2 Then
                    For a1 = 1 To 6
                        For a2 = 1 To 27
                            wa(a2, a1) = ppData(i, a2, a1)
                            ppData(i, a2, a1) = ppData(j, a2, a1)
                            ppData(j, a2, a1) = wa(a2, a1)
                        Next a2
                    Next a1
                End If
            Next j
        Next i

        For i = 1 To playct
            ppData(i, 1, 1) = i
        Next i

    End Sub
    ''' <summary>
    ''' Same exchange sort for dData rows 1 to dohanct, keyed on column 2 and moving columns 1-8.
    ''' Column 1 is then renumbered so that dData(i, 1) = i, which ScoreSakujo relies on.
    ''' </summary>
    Sub dSort()                                                 'データを日付順ソート
        Dim w1, w2 As Date
        Dim wa(8) As String
        Dim i, j, a1 As Integer

        For i = 1 To dohanct - 1
            For j = i + 1 To dohanct
                w1 = dData(i, 2)
                w2 = dData(j, 2)
                If w1 > w2 Then
                    For a1 = 1 To 8
                        wa(a1) = dData(i, a1)
                        dData(i, a1) = dData(j, a1)
                        dData(j, a1) = wa(a1)
                    Next a1
                End If
            Next j
        Next i

        For i = 1 To dohanct
            dData(i, 1) = i
        Next i

    End Sub
    ''' <summary>
    ''' Deletes round sakujo1 and every dData row with the same date (ppData row 2) and place (row
    ''' 4), then rebuilds the grid and summary.
    ''' </summary>
    Sub ScoreSakujo()
        Dim wa(27, 6), s1 As String
        Dim wc(100) As Integer
        Dim i, j, k As Integer
        Dim wk1, wk2 As Integer
        Dim q As String
        Dim n As Integer
        Dim w As Integer

        wk1 = sakujo1
        q = ppData(wk1, 2, 1)
        s1 = ppData(wk1, 4, 1)

        ' Collects the row numbers of the matching dData rows into wc.
        For j = 1 To dohanct
            If q = dData(j, 2) And s1 = dData(j, 3) Then
                wk2 = wk2 + 1
                wc(wk2) = dData(j, 1)
            End If
        Next j

        ' Sorts the row numbers in descending order so deletions run from the bottom up. With rows
        ' 3 and 7, deleting 3 first would shift row 7 to 6, and removing 7 next would drop the
        ' wrong row.
        For j = 1 To wk2 - 1
            For k = j + 1 To wk2
                If wc(j) < wc(k) Then
                    w = wc(j)
                    wc(j) = wc(k)
                    wc(k) = w
                End If
            Next k
        Next j

        For j = 1 To wk2
            n = wc(j)
            ' Shifts the rows after n up by one, blanks the last row and shrinks dohanct.
            For i = n To dohanct - 1
                For a = 1 To 8
                    dData(i, a) = dData(i + 1, a)
                Next a
            Next i
            For b = 1 To 8
                dData(dohanct, b) = ""
            Next b

            dohanct = dohanct - 1
        Next j

        Call dSort()

        ' Moves later rounds up one slot over wk1 and blanks the last slot; playct still holds the
        ' old count here.
        For i = wk1 To playct - 1
            For a1 = 1 To 6
                For a2 = 1 To 27
                    ppData(i, a2, a1) = ppData(i + 1, a2, a1)
                Next a2
            Next a1
        Next i

        For a1 = 1 To 6
            For a2 = 1 To 27
                ppData(playct, a2, a1) = ""
            Next a2
        Next a1

        ' Recomputes s1 and s2 in ascending order so each running mean uses the shifted totals;
        ' the loop includes the blanked last slot, because playct is decremented only afterwards.
        For n = 1 To playct
            p_id = n
            Call syosai()
            Call CalcSco()
        Next n

        playct = playct - 1

        Call pSort()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True

        ' The summary is rebuilt from the rounds left, as frmHensyu's 登録 does.
        bessco = 200
        besput = 100
        wossco = 0
        wosput = 0
        allscore = 0
        allput = 0
        For a1 = 1 To 4
            allRitu(a1) = 0
        Next a1
        frmMain.DataGridView1.Rows.Clear()
        Call MainHyoji()
        ' With no rounds left, totalHyoji would divide by zero, so the summary boxes are left as
        ' they are.
        If playct <> 0 Then
            Call totalHyoji()
        End If

    End Sub
    ''' <summary>
    ''' Lists only rounds whose date, place or weather text contains key. For an empty key or the
    ''' placeholder 検索 nothing is searched, but the grid is still re-sorted and the box text
    ''' selected. Each search adds key to the drop-down again, even if it is already there.
    ''' </summary>
    Sub KeyKensaku()
        Dim p As Integer
        Dim iFound As Boolean
        Dim key_col(3) As String
        Dim yc As Integer

        If key = "検索" Or key = "" Then
        Else
            frmMain.tscKensaku.Items.Add(key)                   '検索項目に追加
            frmMain.DataGridView1.Rows.Clear()


            For i = 1 To playct

                iFound = False
                key_col(1) = ppData(i, 2, 1)                     '日付
                key_col(2) = ppData(i, 4, 1)                     '場所目的
                key_col(3) = ppData(i, 3, 1)                     '天候
                For j = 1 To 3
                    ' IndexOf starts at p, which is back at 0 after every field, so each field is
                    ' searched from its start with a case-sensitive, current-culture comparison.
                    p = key_col(j).IndexOf(key, p)
                    If p = -1 Then                               'なし
                        p = 0
                    Else
                        iFound = True
                        p = 0
                    End If
                Next

                If iFound Then
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    Call CalcPar()
                    Call CalcSaveOn()

                    ' The row is laid out as MainHyoji lays it. CalcBeswos and CalcTotalSaveOn are not
                    ' called, so the summary fields keep their values from the full list.
                    Call GyoHyoji()

                End If
            Next i
        End If

        If jun = 0 Then
            frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns(1), System.ComponentModel.ListSortDirection.Ascending)
        Else
            frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns(1), _
                                         System.ComponentModel.ListSortDirection.Descending)
        End If

        ' Selects the whole key text in the search box, then returns focus to the form.
        frmMain.tscKensaku.SelectionStart = 0
        frmMain.tscKensaku.SelectionLength = key.Length
        frmMain.Focus()

    End Sub
    ''' <summary>
    ''' Lists in the main list the rounds whose total is the score (のみ), at least it (以上) or at
    ''' most it (以下), as KeyKensaku lists its hits.
    ''' </summary>
    Sub ScoKensaku(ByVal sco As Integer, ByVal joken As String)
        frmMain.DataGridView1.Rows.Clear()
        ' Every round goes through syosai and CalcSco to get ggs; CalcPar and CalcSaveOn run only
        ' for rounds that pass the test.
        For i As Integer = 1 To playct
            p_id = i
            Call syosai()
            Call CalcSco()
            ' Example: sco 90 with 以上 matches totals of 90 and 95 but not 89. A joken other than
            ' the three listed matches no round.
            If (joken = "のみ" And ggs = sco) Or (joken = "以上" And ggs >= sco) Or (joken = "以下" And ggs <= sco) Then
                Call CalcPar()
                Call CalcSaveOn()
                Call GyoHyoji()
            End If
        Next i
        frmMain.DataGridView1.Sort(frmMain.DataGridView1.Columns(1), If(jun = 0, System.ComponentModel.ListSortDirection.Ascending, System.ComponentModel.ListSortDirection.Descending))
    End Sub
End Module
