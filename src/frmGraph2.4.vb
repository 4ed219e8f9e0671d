' Summarises every record whose ppData(p, 4, 1) equals csMei and draws the results as two pie
' charts plus several text boxes. The first chart adds up seven per-record counters that syosai
' and CalcPar leave in ea1 to ij1. The second sorts each record's s1 value into seven bands ten
' wide. A last pass runs syosai and CalcSco per record and averages pData column 3 per hole,
' grouped by the cData value 3, 4 or 5, against a per-hole mean of ggpu. The passes share playct,
' csMei, p_id and the sp and ka arrays, which are re-dimensioned between passes.
Imports System
Imports System.Drawing.Imaging
Imports System.Drawing.Drawing2D

Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Fills pbCsScosho1, pbCsScosho2 and their text boxes, then the pls, hkp and sh boxes, in one
    ''' pass over the records each time; ddoc and ddoc_io start at zero and count only matching
    ''' records.
    ''' </summary>
    Private Sub CsScosho()
        Dim i, ddoc As Integer
        Dim dg() As Integer
        Dim dsho() As Integer


        Dim sWid() As Integer
        Dim sdc() As Integer
        Dim sp() As Single
        Dim spp() As Single
        Dim ka() As Integer

        ' A fresh bitmap the size of the PictureBox replaces the old image, so each call redraws
        ' from a blank canvas instead of painting over the last chart.
        pbCsScosho1.Image = New Bitmap(pbCsScosho1.Size.Width, pbCsScosho1.Size.Height)
        pbCsScosho1.SizeMode = PictureBoxSizeMode.Normal
        Dim grfx As Graphics = Graphics.FromImage(pbCsScosho1.Image)

        grfx.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


        ' Slots 1 to 7 are used and slot 0 stays unused, so each index lines up with a legend row.
        ReDim dg(7)
        ReDim dsho(7)

        ReDim sp(7)
        ReDim spp(7)
        ReDim ka(7)
        ' p_id is set to the matching index before syosai and CalcPar run, and ea1 to ij1 are read
        ' only after both calls, once per matching record.
        For p As Integer = 1 To playct
            If csMei = ppData(p, 4, 1) Then
                p_id = p
                '詳細データを取得
                Call syosai()
                CalcPar()
                dg(1) += ea1
                dg(2) += ba1
                dg(3) += pa1
                dg(4) += bo1
                dg(5) += wb1
                dg(6) += tb1
                dg(7) += ij1
            End If
        Next

        Dim dd As Integer
        ' dd is the total of all seven counters, so the shares below add up to about 1.
        dd = dg(1) + dg(2) + dg(3) + dg(4) + dg(5) + dg(6) + dg(7)

        For i = 1 To 7
            ' The share is turned into whole degrees: for example, a count of 9 out of dd = 72
            ' gives 0.125 and 45 degrees. Each angle is rounded on its own, so the seven slices
            ' can cover a few degrees more or less than 360.
            sp(i) = CType(dg(i) / dd, Single)
            ka(i) = CType((sp(i) * 360), Integer)
        Next

        txtSs1.Text = CStr(dg(1))
        txtSs2.Text = CStr(dg(2))
        txtSs3.Text = CStr(dg(3))
        txtSs4.Text = CStr(dg(4))
        txtSs5.Text = CStr(dg(5))
        txtSs6.Text = CStr(dg(6))
        txtSs7.Text = CStr(dg(7))

        ' The percent sign in the format multiplies by 100, so 0.125 shows as "12.5%".
        txtH1.Text = Format(sp(1), "##0.0%")
        txtH2.Text = Format(sp(2), "##0.0%")
        txtH3.Text = Format(sp(3), "##0.0%")
        txtH4.Text = Format(sp(4), "##0.0%")
        txtH5.Text = Format(sp(5), "##0.0%")
        txtH6.Text = Format(sp(6), "##0.0%")
        txtH7.Text = Format(sp(7), "##0.0%")

        Dim clrPai(7) As Color
        For i = 1 To 7
            ' The colour steps from violet toward sky blue: red drops 30 per slice and green rises
            ' 30, while blue stays 255. For example, i = 1 gives (225, 30, 255) and i = 7 gives
            ' (45, 210, 255).
            clrPai(i) = Color.FromArgb(255 - i * 30, i * 30, &HFF)

        Next

        Dim brush1 As New SolidBrush(clrPai(1))
        Dim brush2 As New SolidBrush(clrPai(2))
        Dim brush3 As New SolidBrush(clrPai(3))
        Dim brush4 As New SolidBrush(clrPai(4))
        Dim brush5 As New SolidBrush(clrPai(5))
        Dim brush6 As New SolidBrush(clrPai(6))
        Dim brush7 As New SolidBrush(clrPai(7))

        ' GDI+ measures angles clockwise from the positive x axis, so 270 starts the first slice
        ' at twelve o'clock, inside a 140 by 140 box at the origin.
        grfx.FillPie(brush1, 0, 0, 140, 140, 270, ka(1))
        ' Each later slice starts at 270 plus the sum of the earlier sweeps. Once that sum reaches
        ' 90 the start would pass 360, so 360 is taken off. For example, ka(1) = 100 starts slice
        ' 2 at 10 rather than 370, and ka(1) = 40 starts it at 310.
        If ka(1) >= 90 Then
            grfx.FillPie(brush2, 0, 0, 140, 140, ka(1) - 90, ka(2))
        Else
            grfx.FillPie(brush2, 0, 0, 140, 140, 270 + ka(1), ka(2))
        End If
        If ka(1) + ka(2) >= 90 Then
            grfx.FillPie(brush3, 0, 0, 140, 140, ka(1) + ka(2) - 90, ka(3))
        Else
            grfx.FillPie(brush3, 0, 0, 140, 140, 270 + ka(1) + ka(2), ka(3))
        End If
        If ka(1) + ka(2) + ka(3) >= 90 Then
            grfx.FillPie(brush4, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) - 90, ka(4))
        Else
            grfx.FillPie(brush4, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3), ka(4))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) >= 90 Then
            grfx.FillPie(brush5, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) - 90, ka(5))
        Else
            grfx.FillPie(brush5, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4), ka(5))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) + ka(5) >= 90 Then
            grfx.FillPie(brush6, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) + ka(5) - 90, ka(6))
        Else
            grfx.FillPie(brush6, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4) + ka(5), ka(6))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6) >= 90 Then
            grfx.FillPie(brush7, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6) - 90, ka(7))
        Else
            grfx.FillPie(brush7, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6), ka(7))

        End If

        ' The legend swatches sit right of the pie, 15 pixels apart from y = 40, and use the same
        ' brushes so each row matches its slice.
        grfx.FillRectangle(brush1, 150, 40, 20, 10)
        grfx.FillRectangle(brush2, 150, 55, 20, 10)
        grfx.FillRectangle(brush3, 150, 70, 20, 10)
        grfx.FillRectangle(brush4, 150, 85, 20, 10)
        grfx.FillRectangle(brush5, 150, 100, 20, 10)
        grfx.FillRectangle(brush6, 150, 115, 20, 10)
        grfx.FillRectangle(brush7, 150, 130, 20, 10)

        ' The labels are drawn 20 pixels right of the swatches in the same row order as dg(1) to
        ' dg(7).
        grfx.DrawString("EGL.UNDER".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 40)
        grfx.DrawString("BARDER".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 55)
        grfx.DrawString("PAR".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 70)
        grfx.DrawString("BOGEY".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 85)
        grfx.DrawString("D.BOGEY".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 100)
        grfx.DrawString("T.BOGEY".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 115)
        grfx.DrawString("T.B.OVER".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 170, 130)

        ' The Graphics is released before grfx is pointed at the second bitmap.
        grfx.Dispose()

        '*********************
        'コース2面目
        pbCsScosho2.Image = New Bitmap(pbCsScosho2.Size.Width, pbCsScosho2.Size.Height)
        pbCsScosho2.SizeMode = PictureBoxSizeMode.Normal
        grfx = Graphics.FromImage(pbCsScosho2.Image)

        grfx.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim sc() As Integer, jj As Integer, ddoc_io As Integer
        ' ReDim clears sp and ka, so no angle from the first chart carries into the second.
        ReDim sWid(7)
        ReDim sdc(7)
        ReDim sc(6)
        ReDim sp(7)
        ReDim ka(7)


        Dim clrPai2(7) As Color
        For i = 1 To 7
            clrPai2(i) = Color.FromArgb(255 - i * 30, i * 30, &HFF)
        Next

        Dim brush11 As New SolidBrush(clrPai2(1))
        Dim brush12 As New SolidBrush(clrPai2(2))
        Dim brush13 As New SolidBrush(clrPai2(3))
        Dim brush14 As New SolidBrush(clrPai2(4))
        Dim brush15 As New SolidBrush(clrPai2(5))
        Dim brush16 As New SolidBrush(clrPai2(6))
        Dim brush17 As New SolidBrush(clrPai2(7))

        'scの中身をセット
        For i = 1 To 6
            ' The band edges come out as 71, 81, 91, 101, 111 and 121.
            sc(i) = 61 + i * 10
        Next

        For p As Integer = 1 To playct
            If csMei = ppData(p, 4, 1) Then
                ' ddoc counts matching records and is the divisor for the shares below. The bands
                ' join end to end, so each record adds 1 to exactly one sdc slot. For example,
                ' s1(p) = 85 meets sc(2) = 81 <= 85 < 91 = sc(3) and goes to sdc(3), the "81～90"
                ' row.
                ddoc += 1
                'グラフ用
                If sc(1) > s1(p) Then
                    sdc(1) += 1
                End If
                If sc(1) <= s1(p) And sc(2) > s1(p) Then
                    sdc(2) += 1
                End If
                If sc(2) <= s1(p) And sc(3) > s1(p) Then
                    sdc(3) += 1
                End If
                If sc(3) <= s1(p) And sc(4) > s1(p) Then
                    sdc(4) += 1
                End If
                If sc(4) <= s1(p) And sc(5) > s1(p) Then
                    sdc(5) += 1
                End If
                If sc(5) <= s1(p) And sc(6) > s1(p) Then
                    sdc(6) += 1
                End If

                ' The last band counts totals from sc(6) up; the legend below labels it from sc(6).
                If sc(6) <= s1(p) Then
                    sdc(7) += 1
                End If

            End If
        Next

        For i = 1 To 7
            ' The share is per record, and the degrees are rounded in the same way as in the first
            ' chart.
            sp(i) = CType(sdc(i) / ddoc, Single)
            ka(i) = CType((sp(i) * 360), Integer)
        Next

        txtSs11.Text = CStr(sdc(1))
        txtSs12.Text = CStr(sdc(2))
        txtSs13.Text = CStr(sdc(3))
        txtSs14.Text = CStr(sdc(4))
        txtSs15.Text = CStr(sdc(5))
        txtSs16.Text = CStr(sdc(6))
        txtSs17.Text = CStr(sdc(7))

        txtH11.Text = Format(sp(1), "##0.0%")
        txtH12.Text = Format(sp(2), "##0.0%")
        txtH13.Text = Format(sp(3), "##0.0%")
        txtH14.Text = Format(sp(4), "##0.0%")
        txtH15.Text = Format(sp(5), "##0.0%")
        txtH16.Text = Format(sp(6), "##0.0%")
        txtH17.Text = Format(sp(7), "##0.0%")

        ' The slices are laid out with the same twelve o'clock start and 360-degree wrap as the
        ' first chart.
        grfx.FillPie(brush11, 0, 0, 140, 140, 270, ka(1))
        If ka(1) >= 90 Then
            grfx.FillPie(brush12, 0, 0, 140, 140, ka(1) - 90, ka(2))
        Else
            grfx.FillPie(brush12, 0, 0, 140, 140, 270 + ka(1), ka(2))
        End If
        If ka(1) + ka(2) >= 90 Then
            grfx.FillPie(brush13, 0, 0, 140, 140, ka(1) + ka(2) - 90, ka(3))
        Else
            grfx.FillPie(brush13, 0, 0, 140, 140, 270 + ka(1) + ka(2), ka(3))
        End If
        If ka(1) + ka(2) + ka(3) >= 90 Then
            grfx.FillPie(brush14, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) - 90, ka(4))
        Else
            grfx.FillPie(brush14, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3), ka(4))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) >= 90 Then
            grfx.FillPie(brush15, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) - 90, ka(5))
        Else
            grfx.FillPie(brush15, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4), ka(5))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) + ka(5) >= 90 Then
            grfx.FillPie(brush16, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) + ka(5) - 90, ka(6))
        Else
            grfx.FillPie(brush16, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4) + ka(5), ka(6))
        End If
        If ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6) >= 90 Then
            grfx.FillPie(brush17, 0, 0, 140, 140, ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6) - 90, ka(7))
        Else
            grfx.FillPie(brush17, 0, 0, 140, 140, 270 + ka(1) + ka(2) + ka(3) + ka(4) + ka(5) + ka(6), ka(7))
        End If

        grfx.FillRectangle(brush11, 150, 40, 20, 10)
        grfx.FillRectangle(brush12, 150, 55, 20, 10)
        grfx.FillRectangle(brush13, 150, 70, 20, 10)
        grfx.FillRectangle(brush14, 150, 85, 20, 10)
        grfx.FillRectangle(brush15, 150, 100, 20, 10)
        grfx.FillRectangle(brush16, 150, 115, 20, 10)
        grfx.FillRectangle(brush17, 150, 130, 20, 10)

        ' Each label runs from a lower edge to the next edge minus 1, which matches the half-open
        ' test above. The first row has no lower bound, so it reads "～70".
        grfx.DrawString("～" & CStr(sc(1) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 40)
        grfx.DrawString(CStr(sc(1)) & "～" & CStr(sc(2) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 55)
        grfx.DrawString(CStr(sc(2)) & "～" & CStr(sc(3) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 70)
        grfx.DrawString(CStr(sc(3)) & "～" & CStr(sc(4) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 85)
        grfx.DrawString(CStr(sc(4)) & "～" & CStr(sc(5) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 100)
        grfx.DrawString(CStr(sc(5)) & "～" & CStr(sc(6) - 1), New Font("MS UI Gothic", 9), Brushes.Black, 170, 115)
        ' The top band has no upper bound and reads "121～".
        grfx.DrawString(CStr(sc(6)) & "～", New Font("MS UI Gothic", 9), Brushes.Black, 170, 130)

        grfx.Dispose()

        'インパクト

        Dim s0_0() As Integer
        Dim s1_1() As Integer
        ' Slot k (1 to 3) holds the count and the sum for holes whose cData value is k + 2.
        ReDim s0_0(3)
        ReDim s1_1(3)
        ReDim sp(3)
        ReDim spp(3)

        Dim wgp As Single

        For p As Integer = 1 To playct
            If csMei = ppData(p, 4, 1) Then
                ' ddoc_io counts the same matching records as ddoc and is the divisor for wgp.
                ' p_id is set before syosai and CalcSco, and ggpu is read after them.
                ddoc_io += 1

                p_id = p
                '詳細データを取得
                Call syosai()
                'スコア計算
                Call CalcSco()

                'HKP
                wgp += ggpu

                ' jj runs from 1 to 27 across the three nines and always equals ms + 9 * (ns - 1),
                ' so both pData lookups use the same row.
                jj = 0
                For ns As Integer = 1 To 3
                    For ms As Integer = 1 To 9
                        jj = jj + 1

                        ' Holes whose pData column 3 is blank are skipped, so they add to neither
                        ' the count nor the sum.
                        If pData(ms + 9 * (ns - 1), 3) <> "" Then

                            ' Nine ns reads cData column 5 * (ns - 1) + 3, that is column 3, 8 or
                            ' 13, for hole ms. A value other than 3, 4 or 5, including text that
                            ' Val turns into 0, puts the hole in no group.
                            If Val(cData(ms, 5 * (ns - 1) + 3)) = 3 Then
                                s0_0(1) += 1
                                s1_1(1) += Val(pData(jj, 3))

                            ElseIf Val(cData(ms, 5 * (ns - 1) + 3)) = 4 Then
                                s0_0(2) += 1
                                s1_1(2) += Val(pData(jj, 3))

                            ElseIf Val(cData(ms, 5 * (ns - 1) + 3)) = 5 Then
                                s0_0(3) += 1
                                s1_1(3) += Val(pData(jj, 3))

                            End If
                        End If

                    Next
                Next

            End If
        Next

        For i = 1 To 3
            ' spp(i) is the mean of pData column 3 over the holes in group i: for example, a sum
            ' of 42 over 12 holes gives 3.50.
            spp(i) = CType(s1_1(i) / s0_0(i), Single)
        Next

        pls3.Text = Format(spp(1), "#0.00")
        pls4.Text = Format(spp(2), "#0.00")
        pls5.Text = Format(spp(3), "#0.00")

        ' Dividing by ddoc_io gives the mean ggpu per matching record.
        wgp /= ddoc_io
        ' Dividing that mean by 18 gives a per-hole figure. For example, a mean of 36 shows as
        ' "2.00".
        hkp.Text = Format(wgp / 18, "0.00")
        ' Each box shows the group mean minus the per-hole figure: for example, spp(1) = 3.5 with
        ' wgp = 36 shows "1.50".
        sh3.Text = Format(spp(1) - (wgp / 18), "#0.00")
        sh4.Text = Format(spp(2) - (wgp / 18), "#0.00")
        sh5.Text = Format(spp(3) - (wgp / 18), "#0.00")

    End Sub

End Class
