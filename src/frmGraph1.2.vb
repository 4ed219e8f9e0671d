' Summarises all recorded rounds into two pie charts and a set of averages on the form. The first
' chart sums seven per-round counters obtained through syosai and CalcPar. The second sorts each
' round's s1 value into seven ranges. Each chart shows counts, shares, and the change the latest
' round (number playct) made against the rounds before it. Both charts share one font, the same
' seven colours and the same slice-angle logic. A final pass walks every round's pData and cData
' to average values by a 3/4/5 category, comparing each average with the mean ggpu divided by 18.
Imports System.Drawing.Drawing2D

Partial Class frmGraph1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Expects playct to be at least 1, since the latest round is always read through s1(playct)
    ''' and divided by playct; p_id is overwritten as a side effect and ends equal to playct.
    ''' </summary>
    Private Sub Scosho()
        Dim Gr3 As System.Drawing.Graphics
        Dim CurrentInt As Integer

        'グラフィックス初期化1
        With pbScosho1
            ' The old bitmap is disposed before a new one replaces it so each redraw does not keep
            ' the previous one's GDI memory; the new bitmap matches the box size and Normal mode
            ' draws it unscaled from the top-left corner.
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            Gr3 = Graphics.FromImage(.Image)
        End With
        Gr3.SmoothingMode = SmoothingMode.AntiAlias

        Dim S1ct(7), P1ct(7) As Integer
        Dim HariArray(7) As Single
        Dim YariArray(7) As Single
        Dim H1ct(7) As Integer
        Dim worit3, purit3, harit3, orit3, yorit3, pyrit3, royrit3 As SolidBrush
        Dim worit4, purit4, harit4, orit4, yorit4, pyrit4, royrit4 As SolidBrush
        Dim i, YoutoDr5 As Integer
        Dim CalcHP1_sum As Integer

        ' Only the earlier rounds are summed here, so P1ct stays the "before" total; with a single
        ' round the loop is skipped and CalcHP1_sum stays 0.
        If playct > 1 Then
            For i = 1 To playct - 1
                ' p_id is set first, then syosai and CalcPar are called in this order, and ea1 to
                ' ij1 are read right after, so at this point those seven values must describe
                ' round i.
                p_id = i
                syosai()
                CalcPar()

                P1ct(1) = P1ct(1) + ea1
                P1ct(2) = P1ct(2) + ba1
                P1ct(3) = P1ct(3) + pa1
                P1ct(4) = P1ct(4) + bo1
                P1ct(5) = P1ct(5) + wb1
                P1ct(6) = P1ct(6) + tb1
                P1ct(7) = P1ct(7) + ij1
            Next
            CalcHP1_sum = P1ct(1) + P1ct(2) + P1ct(3) + P1ct(4) + P1ct(5) + P1ct(6) + P1ct(7)
        End If

        p_id = playct
        syosai()
        CalcPar()
        ' S1ct is the cumulative total including the latest round, built on top of P1ct rather
        ' than replacing it.
        S1ct(1) = P1ct(1) + ea1
        S1ct(2) = P1ct(2) + ba1
        S1ct(3) = P1ct(3) + pa1
        S1ct(4) = P1ct(4) + bo1
        S1ct(5) = P1ct(5) + wb1
        S1ct(6) = P1ct(6) + tb1
        S1ct(7) = P1ct(7) + ij1
        YoutoDr5 = S1ct(1) + S1ct(2) + S1ct(3) + S1ct(4) + S1ct(5) + S1ct(6) + S1ct(7)

        For i = 1 To 7
            ' HariArray is each category's share of all rounds; when the total is 0 it stays 0 and
            ' every slice angle becomes 0. Converting share times 360 to Integer rounds to whole
            ' degrees, e.g. a share of 0.125 gives 45.
            If YoutoDr5 > 0 Then HariArray(i) = S1ct(i) / YoutoDr5
            H1ct(i) = HariArray(i) * 360
            If CalcHP1_sum > 0 Then
                ' YariArray is the earlier share minus the cumulative share, so a category the
                ' latest round pushed up shows negative; e.g. earlier 2 of 10 (0.2) and now 5 of
                ' 20 (0.25) gives -5.0%.
                YariArray(i) = P1ct(i) / CalcHP1_sum
                YariArray(i) = YariArray(i) - HariArray(i)
            End If
        Next
        txtS1.Text = CStr(S1ct(1))
        txtS2.Text = CStr(S1ct(2))
        txtS3.Text = CStr(S1ct(3))
        txtS4.Text = CStr(S1ct(4))
        txtS5.Text = CStr(S1ct(5))
        txtS6.Text = CStr(S1ct(6))
        txtS7.Text = CStr(S1ct(7))

        txtH1.Text = Format(HariArray(1), "##0.0%")
        txtH2.Text = Format(HariArray(2), "##0.0%")
        txtH3.Text = Format(HariArray(3), "##0.0%")
        txtH4.Text = Format(HariArray(4), "##0.0%")
        txtH5.Text = Format(HariArray(5), "##0.0%")
        txtH6.Text = Format(HariArray(6), "##0.0%")
        txtH7.Text = Format(HariArray(7), "##0.0%")

        ' A zero difference, including the single-round case, leaves the box's previous text as it
        ' was rather than clearing it.
        If YariArray(1) <> 0 Then txtP1.Text = Format(YariArray(1), "##0.0%")
        If YariArray(2) <> 0 Then txtP2.Text = Format(YariArray(2), "##0.0%")
        If YariArray(3) <> 0 Then txtP3.Text = Format(YariArray(3), "##0.0%")
        If YariArray(4) <> 0 Then txtP4.Text = Format(YariArray(4), "##0.0%")
        If YariArray(5) <> 0 Then txtP5.Text = Format(YariArray(5), "##0.0%")
        If YariArray(6) <> 0 Then txtP6.Text = Format(YariArray(6), "##0.0%")
        If YariArray(7) <> 0 Then txtP7.Text = Format(YariArray(7), "##0.0%")

        Dim Col(7) As Color
        For i = 1 To 7
            ' The colours shade from (225,30,255) for i=1 to (45,210,255) for i=7; the same
            ' formula is repeated for the second chart so slices in the same position share a
            ' colour.
            Col(i) = Color.FromArgb(255 - i * 30, i * 30, 255)
        Next

        worit3 = New SolidBrush(Col(1))
        purit3 = New SolidBrush(Col(2))
        harit3 = New SolidBrush(Col(3))
        orit3 = New SolidBrush(Col(4))
        yorit3 = New SolidBrush(Col(5))
        pyrit3 = New SolidBrush(Col(6))
        royrit3 = New SolidBrush(Col(7))

        ' The first slice starts at 270 degrees, the top of the circle, and slices run clockwise.
        ' Each later slice starts at 270 plus the sum of the earlier angles, but once that sum
        ' reaches 90 the code uses sum minus 90, the same direction kept below 360; e.g. earlier
        ' angles totalling 100 start the next slice at 10 rather than 370.
        Gr3.FillPie(worit3, 0, 0, 140, 140, 270, H1ct(1))
        If H1ct(1) >= 90 Then
            Gr3.FillPie(purit3, 0, 0, 140, 140, H1ct(1) - 90, H1ct(2))
        Else
            Gr3.FillPie(purit3, 0, 0, 140, 140, 270 + H1ct(1), H1ct(2))
        End If
        If H1ct(1) + H1ct(2) >= 90 Then
            Gr3.FillPie(harit3, 0, 0, 140, 140, H1ct(1) + H1ct(2) - 90, H1ct(3))
        Else
            Gr3.FillPie(harit3, 0, 0, 140, 140, 270 + H1ct(1) + H1ct(2), H1ct(3))
        End If
        If H1ct(1) + H1ct(2) + H1ct(3) >= 90 Then
            Gr3.FillPie(orit3, 0, 0, 140, 140, H1ct(1) + H1ct(2) + H1ct(3) - 90, H1ct(4))
        Else
            Gr3.FillPie(orit3, 0, 0, 140, 140, 270 + H1ct(1) + H1ct(2) + H1ct(3), H1ct(4))
        End If
        If H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) >= 90 Then
            Gr3.FillPie(yorit3, 0, 0, 140, 140, H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) - 90, H1ct(5))
        Else
            Gr3.FillPie(yorit3, 0, 0, 140, 140, 270 + H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4), H1ct(5))
        End If
        If H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5) >= 90 Then
            Gr3.FillPie(pyrit3, 0, 0, 140, 140, H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5) - 90, H1ct(6))
        Else
            Gr3.FillPie(pyrit3, 0, 0, 140, 140, 270 + H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5), H1ct(6))
        End If
        If H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5) + H1ct(6) >= 90 Then
            Gr3.FillPie(royrit3, 0, 0, 140, 140, H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5) + H1ct(6) - 90, H1ct(7))
        Else
            Gr3.FillPie(royrit3, 0, 0, 140, 140, 270 + H1ct(1) + H1ct(2) + H1ct(3) + H1ct(4) + H1ct(5) + H1ct(6), H1ct(7))
        End If

        ' Legend swatches sit right of the 140-pixel pie, one every 15 pixels from y 40 in slice
        ' order, with each label drawn 20 pixels further right at the same y.
        Gr3.FillRectangle(worit3, 150, 40, 20, 10)
        Gr3.FillRectangle(purit3, 150, 55, 20, 10)
        Gr3.FillRectangle(harit3, 150, 70, 20, 10)
        Gr3.FillRectangle(orit3, 150, 85, 20, 10)
        Gr3.FillRectangle(yorit3, 150, 100, 20, 10)
        Gr3.FillRectangle(pyrit3, 150, 115, 20, 10)
        Gr3.FillRectangle(royrit3, 150, 130, 20, 10)
        ' This font stays open and is reused for the second chart's legend, and is disposed only
        ' after that.
        Dim lblFont As New Font("MS UI Gothic", 9)
        Gr3.DrawString("EGL.UNDER".ToString, lblFont, Brushes.Black, 170, 40)
        Gr3.DrawString("BARDER".ToString, lblFont, Brushes.Black, 170, 55)
        Gr3.DrawString("PAR".ToString, lblFont, Brushes.Black, 170, 70)
        Gr3.DrawString("BOGEY".ToString, lblFont, Brushes.Black, 170, 85)
        Gr3.DrawString("D.BOGEY".ToString, lblFont, Brushes.Black, 170, 100)
        Gr3.DrawString("T.BOGEY".ToString, lblFont, Brushes.Black, 170, 115)
        Gr3.DrawString("T.B.OVER".ToString, lblFont, Brushes.Black, 170, 130)
        worit3.Dispose() : purit3.Dispose() : harit3.Dispose() : orit3.Dispose()
        yorit3.Dispose() : pyrit3.Dispose() : royrit3.Dispose()
        Gr3.Dispose()


        'グラフィックス初期化2
        With pbScosho2
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            Gr3 = Graphics.FromImage(.Image)
        End With
        Gr3.SmoothingMode = SmoothingMode.AntiAlias

        ' S2 counts earlier rounds per range and S1tot adds the latest round; index 0 of these
        ' arrays is unused, as elsewhere in this routine.
        Dim S1tot(7), S2(7) As Integer
        Dim P2(6) As Integer
        Dim Col2(7) As Color

        For i = 1 To 7
            Col2(i) = Color.FromArgb(255 - i * 30, i * 30, 255)
        Next

        worit4 = New SolidBrush(Col2(1))
        purit4 = New SolidBrush(Col2(2))
        harit4 = New SolidBrush(Col2(3))
        orit4 = New SolidBrush(Col2(4))
        yorit4 = New SolidBrush(Col2(5))
        pyrit4 = New SolidBrush(Col2(6))
        royrit4 = New SolidBrush(Col2(7))

        For i = 1 To 6
            ' The boundaries come out as 71, 81, 91, 101, 111 and 121, so the seven ranges are
            ' below 71, five bands of ten, and 121 or more.
            P2(i) = 61 + i * 10
        Next

        If playct > 1 Then
            For i = 1 To playct - 1
                ' Exactly one of these seven tests holds for any value, so each earlier round is
                ' counted once; e.g. an s1 of 95 meets 91 <= 95 < 101 and lands in S2(4).
                If P2(1) > s1(i) Then S2(1) = S2(1) + 1
                If P2(1) <= s1(i) And P2(2) > s1(i) Then S2(2) = S2(2) + 1
                If P2(2) <= s1(i) And P2(3) > s1(i) Then S2(3) = S2(3) + 1
                If P2(3) <= s1(i) And P2(4) > s1(i) Then S2(4) = S2(4) + 1
                If P2(4) <= s1(i) And P2(5) > s1(i) Then S2(5) = S2(5) + 1
                If P2(5) <= s1(i) And P2(6) > s1(i) Then S2(6) = S2(6) + 1
                If P2(6) <= s1(i) Then S2(7) = S2(7) + 1
            Next
        End If

        ' i is reused as the index of the latest round; its range gets S2 plus 1 in S1tot and
        ' every other range copies S2 unchanged.
        i = playct

        If P2(1) > s1(i) Then
            S1tot(1) = S2(1) + 1
        Else : S1tot(1) = S2(1)
        End If
        If P2(1) <= s1(i) And P2(2) > s1(i) Then
            S1tot(2) = S2(2) + 1
        Else : S1tot(2) = S2(2)
        End If
        If P2(2) <= s1(i) And P2(3) > s1(i) Then
            S1tot(3) = S2(3) + 1
        Else : S1tot(3) = S2(3)
        End If
        If P2(3) <= s1(i) And P2(4) > s1(i) Then
            S1tot(4) = S2(4) + 1
        Else : S1tot(4) = S2(4)
        End If
        If P2(4) <= s1(i) And P2(5) > s1(i) Then
            S1tot(5) = S2(5) + 1
        Else : S1tot(5) = S2(5)
        End If
        If P2(5) <= s1(i) And P2(6) > s1(i) Then
            S1tot(6) = S2(6) + 1
        Else : S1tot(6) = S2(6)
        End If

        If P2(6) <= s1(i) Then
            S1tot(7) = S2(7) + 1
        Else : S1tot(7) = S2(7)
        End If

        Dim HariArray2(7), SaArray2(7), YariArray2(7) As Single
        Dim YkArray2(7) As Integer
        For i = 1 To 7
            ' HariArray2 is each range's share of all rounds and YkArray2 its angle in whole
            ' degrees. SaArray2 is the cumulative share minus the earlier share, the reverse sign
            ' of the first chart's difference; e.g. earlier 1 of 4 rounds (25%) and now 2 of 5
            ' (40%) gives +15.0%.
            HariArray2(i) = S1tot(i) / playct
            YkArray2(i) = HariArray2(i) * 360

            If playct > 1 Then
                YariArray2(i) = S2(i) / (playct - 1)
                SaArray2(i) = HariArray2(i) - YariArray2(i)
            End If
        Next

        txtS11.Text = CStr(S1tot(1))
        txtS12.Text = CStr(S1tot(2))
        txtS13.Text = CStr(S1tot(3))
        txtS14.Text = CStr(S1tot(4))
        txtS15.Text = CStr(S1tot(5))
        txtS16.Text = CStr(S1tot(6))
        txtS17.Text = CStr(S1tot(7))

        txtH11.Text = Format(HariArray2(1), "##0.0%")
        txtH12.Text = Format(HariArray2(2), "##0.0%")
        txtH13.Text = Format(HariArray2(3), "##0.0%")
        txtH14.Text = Format(HariArray2(4), "##0.0%")
        txtH15.Text = Format(HariArray2(5), "##0.0%")
        txtH16.Text = Format(HariArray2(6), "##0.0%")
        txtH17.Text = Format(HariArray2(7), "##0.0%")

        If SaArray2(1) <> 0 Then txtP11.Text = Format(SaArray2(1), "##0.0%")
        If SaArray2(2) <> 0 Then txtP12.Text = Format(SaArray2(2), "##0.0%")
        If SaArray2(3) <> 0 Then txtP13.Text = Format(SaArray2(3), "##0.0%")
        If SaArray2(4) <> 0 Then txtP14.Text = Format(SaArray2(4), "##0.0%")
        If SaArray2(5) <> 0 Then txtP15.Text = Format(SaArray2(5), "##0.0%")
        If SaArray2(6) <> 0 Then txtP16.Text = Format(SaArray2(6), "##0.0%")
        If SaArray2(7) <> 0 Then txtP17.Text = Format(SaArray2(7), "##0.0%")

        ' Slices are placed exactly as in the first chart, starting at the top and wrapping the
        ' start angle below 360.
        Gr3.FillPie(worit4, 0, 0, 140, 140, 270, YkArray2(1))
        If YkArray2(1) >= 90 Then
            Gr3.FillPie(purit4, 0, 0, 140, 140, YkArray2(1) - 90, YkArray2(2))
        Else
            Gr3.FillPie(purit4, 0, 0, 140, 140, 270 + YkArray2(1), YkArray2(2))
        End If
        If YkArray2(1) + YkArray2(2) >= 90 Then
            Gr3.FillPie(harit4, 0, 0, 140, 140, YkArray2(1) + YkArray2(2) - 90, YkArray2(3))
        Else
            Gr3.FillPie(harit4, 0, 0, 140, 140, 270 + YkArray2(1) + YkArray2(2), YkArray2(3))
        End If
        If YkArray2(1) + YkArray2(2) + YkArray2(3) >= 90 Then
            Gr3.FillPie(orit4, 0, 0, 140, 140, YkArray2(1) + YkArray2(2) + YkArray2(3) - 90, YkArray2(4))
        Else
            Gr3.FillPie(orit4, 0, 0, 140, 140, 270 + YkArray2(1) + YkArray2(2) + YkArray2(3), YkArray2(4))
        End If
        If YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) >= 90 Then
            Gr3.FillPie(yorit4, 0, 0, 140, 140, YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) - 90, YkArray2(5))
        Else
            Gr3.FillPie(yorit4, 0, 0, 140, 140, 270 + YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4), YkArray2(5))
        End If
        If YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5) >= 90 Then
            Gr3.FillPie(pyrit4, 0, 0, 140, 140, YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5) - 90, YkArray2(6))
        Else
            Gr3.FillPie(pyrit4, 0, 0, 140, 140, 270 + YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5), YkArray2(6))
        End If
        If YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5) + YkArray2(6) >= 90 Then
            Gr3.FillPie(royrit4, 0, 0, 140, 140, YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5) + YkArray2(6) - 90, YkArray2(7))
        Else
            Gr3.FillPie(royrit4, 0, 0, 140, 140, 270 + YkArray2(1) + YkArray2(2) + YkArray2(3) + YkArray2(4) + YkArray2(5) + YkArray2(6), YkArray2(7))
        End If

        Gr3.FillRectangle(worit4, 150, 40, 20, 10)
        Gr3.FillRectangle(purit4, 150, 55, 20, 10)
        Gr3.FillRectangle(harit4, 150, 70, 20, 10)
        Gr3.FillRectangle(orit4, 150, 85, 20, 10)
        Gr3.FillRectangle(yorit4, 150, 100, 20, 10)
        Gr3.FillRectangle(pyrit4, 150, 115, 20, 10)
        Gr3.FillRectangle(royrit4, 150, 130, 20, 10)
        ' Because - binds tighter than &, P2(1) - 1.ToString is evaluated as the number 70 before
        ' joining. The labels therefore read "～70", "71～80" and so on up to "121～", matching the
        ' ranges counted above.
        Gr3.DrawString("～" & P2(1) - 1.ToString, lblFont, Brushes.Black, 170, 40)
        Gr3.DrawString(P2(1) & "～" & P2(2) - 1.ToString, lblFont, Brushes.Black, 170, 55)
        Gr3.DrawString(P2(2) & "～" & P2(3) - 1.ToString, lblFont, Brushes.Black, 170, 70)
        Gr3.DrawString(P2(3) & "～" & P2(4) - 1.ToString, lblFont, Brushes.Black, 170, 85)
        Gr3.DrawString(P2(4) & "～" & P2(5) - 1.ToString, lblFont, Brushes.Black, 170, 100)
        Gr3.DrawString(P2(5) & "～" & P2(6) - 1.ToString, lblFont, Brushes.Black, 170, 115)
        Gr3.DrawString(P2(6) & "～".ToString, lblFont, Brushes.Black, 170, 130)
        lblFont.Dispose()
        worit4.Dispose() : purit4.Dispose() : harit4.Dispose() : orit4.Dispose()
        yorit4.Dispose() : pyrit4.Dispose() : royrit4.Dispose()
        Gr3.Dispose()

        Dim X_S As Integer
        Dim Y_ins As Integer
        Dim scoP(3), scoS(3) As Integer
        Dim Col_H(3), Col_P(3) As Single
        Dim g_sco As Single

        ' Every round, including the latest, is reloaded with syosai and CalcSco; ggpu is summed
        ' into g_sco, and the counts and sums below accumulate across all rounds.
        For i = 1 To playct
            p_id = i
            syosai()
            CalcSco()
            g_sco = g_sco + ggpu

            ' X_S runs from 1 to 27 across the three blocks of nine and always equals CurrentInt +
            ' 9*(Y_ins-1), so the emptiness test and the value read use the same pData row.
            X_S = 0
            For Y_ins = 1 To 3
                CurrentInt = 1
                Do
                    X_S = X_S + 1
                    If pData(CurrentInt + 9 * (Y_ins - 1), 3) <> "" Then
                        ' The value in cData column 3, 8 or 13 (one per block) picks the bucket;
                        ' only 3, 4 and 5 are counted, and any other value is skipped.
                        If Val(cData(CurrentInt, 5 * (Y_ins - 1) + 3)) = 3 Then
                            scoP(1) = scoP(1) + 1
                            scoS(1) = scoS(1) + Val(pData(X_S, 3))
                        ElseIf Val(cData(CurrentInt, 5 * (Y_ins - 1) + 3)) = 4 Then
                            scoP(2) = scoP(2) + 1
                            scoS(2) = scoS(2) + Val(pData(X_S, 3))
                        ElseIf Val(cData(CurrentInt, 5 * (Y_ins - 1) + 3)) = 5 Then
                            scoP(3) = scoP(3) + 1
                            scoS(3) = scoS(3) + Val(pData(X_S, 3))
                        End If
                    End If
                    CurrentInt = CurrentInt + 1
                Loop Until CurrentInt > 9
            Next
        Next

        For i = 1 To 3
            ' This is an average per bucket; a bucket with no entries gives 0/0, which the /
            ' operator turns into NaN rather than an exception.
            Col_P(i) = scoS(i) / scoP(i)
        Next

        pls3.Text = Format(Col_P(1), "#0.00")
        pls4.Text = Format(Col_P(2), "#0.00")
        pls5.Text = Format(Col_P(3), "#0.00")
        ' g_sco becomes the mean ggpu per round, and that mean divided by 18 is the baseline each
        ' bucket average is compared against.
        g_sco = g_sco / playct

        hkp.Text = Format(g_sco / 18, "0.00")
        sh3.Text = Format(Col_P(1) - g_sco / 18, "#0.00")
        sh4.Text = Format(Col_P(2) - g_sco / 18, "#0.00")
        sh5.Text = Format(Col_P(3) - g_sco / 18, "#0.00")
    End Sub
End Class
