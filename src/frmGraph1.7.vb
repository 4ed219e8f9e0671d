' Draws three bar charts of average round scores into bitmaps on picture boxes, and places text
' boxes near the bars to show each value. Every score is read the same way: p_id is set to a round
' number from 1 to playct, syosai and CalcSco are called in that order, and then ggs is read, so
' these members share state through p_id and ggs. The first chart compares the overall average
' with the last 5, 10 and 20 rounds. The second averages consecutive blocks of 5 rounds counting
' back from the latest, and the third groups rounds by a month number read from pData. Each
' chart's vertical scale starts at 60 and ends at the next multiple of 10 above its highest
' average.
Option Strict On
Option Explicit On

Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds all three charts from scratch on each call, replacing each picture box image with a
    ''' new bitmap and disposing each Graphics object before the next chart reuses the variable g.
    ''' </summary>
    Private Sub Ave2()
        '棒グラフ作成用クラス
        Dim sb1 As New SolidBrush(Color.FromArgb(128, 128, 255))
        Dim sb2 As New SolidBrush(Color.FromArgb(255, 77, 77))
        Dim pen1 As New Pen(Color.AliceBlue, 1.0!) '水平線用
        Dim pen2 As New Pen(Color.Black, 1.0!) '点線用
        pen1.Color = Color.FromArgb(0, 0, 0)
        pen2.DashStyle = Drawing2D.DashStyle.Dot

        ' kk starts at 0 and first collects the highest average, then becomes the scale top; jj is
        ' the fixed baseline of 60.
        Dim i, jj, kk As Integer
        Dim jj2, jj3, xOfs As Integer
        Dim j() As Integer
        Dim AveSco() As Single
        Dim w As Integer
        Dim Point As Single
        Dim g As Graphics '設定用

        '過去ラウンド数別グラフ作成
        ReDim AveSco(4)
        ' Indices 1 to 4 are used: 1 is the overall average, 2 the last 5 rounds, 3 the last 10
        ' and 4 the last 20, matching the bar order left to right.
        ReDim j(4)

        ' With SizeMode Normal the bitmap is shown unscaled from the top-left corner, so the pixel
        ' coordinates below land on screen exactly as written.
        pbAve2_1.Image = New Bitmap(pbAve2_1.Size.Width, pbAve2_1.Size.Height)
        pbAve2_1.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve2_1.Image)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        For i = 1 To playct
            p_id = i
            Call syosai()
            Call CalcSco()
            AveSco(1) += ggs
        Next
        AveSco(1) = AveSco(1) / playct
        ' With 20 or fewer rounds the last-20 window would cover every round, so the overall
        ' average is reused instead of summing again.
        If playct <= 20 Then
            AveSco(4) = AveSco(1)
        Else
            ' The window is the newest 20 rounds; for example, playct = 25 sums rounds 6 to 25.
            For i = playct - 19 To playct
                p_id = i
                Call syosai()
                Call CalcSco()
                AveSco(4) += ggs
            Next
            AveSco(4) = AveSco(4) / 20
        End If
        If playct <= 10 Then
            AveSco(3) = AveSco(1)
        Else
            For i = playct - 9 To playct
                p_id = i
                Call syosai()
                Call CalcSco()
                AveSco(3) += ggs
            Next
            AveSco(3) = AveSco(3) / 10
        End If
        If playct <= 5 Then
            AveSco(2) = AveSco(1)
        Else
            For i = playct - 4 To playct
                p_id = i
                Call syosai()
                Call CalcSco()
                AveSco(2) += ggs
            Next
            AveSco(2) = AveSco(2) / 5
        End If
        '描画部分

        For i = 1 To 4
            ' CInt rounds to the nearest integer, so a highest average of 93.4 gives kk = 93.
            If kk < AveSco(i) Then kk = CInt(AveSco(i))
        Next

        jj = 60
        ' Rounds up to the next multiple of 10, strictly above an exact multiple: 93 gives
        ' Fix(10.3) * 10 = 100, and 90 also gives 100.
        kk = CInt(Fix((kk + 10) / 10)) : kk = kk * 10
        ' Point is pixels per stroke, so that the span from 60 to the top fills 120 pixels; with
        ' kk = 100, Point = 120 / 40 = 3.
        Point = CType(120 / (kk - jj), Single)
        w = kk - jj

        g.DrawString("過去ラウンド数別平均スコア".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(5), CSng(5))

        ' Draws a gridline and scale label every 20 strokes above the baseline; with w = 40 the
        ' lines fall at y = 180, 120 and 60 for 60, 80 and 100.
        For i = 0 To w Step 20
            g.DrawLine(pen1, CType(30, Single), CType(180 - i * Point, Single), CType(320, Single), CType(180 - i * Point, Single))
            ' Two-digit labels are shifted 5 pixels right so they line up with three-digit ones.
            If jj + i < 100 Then
                xOfs = 5
            Else
                xOfs = 0
            End If
            g.DrawString(CStr(jj + CDbl(i.ToString)), New Font("MS UI Gothic", 9), Brushes.Black, CType(0 + xOfs, Single), CType(170 - i * Point, Single))
        Next

        g.DrawString("全体".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(50), CSng(190))
        g.DrawString("直近5".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(115), CSng(190))
        g.DrawString("直近10".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(185), CSng(190))
        g.DrawString("直近20".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(257), CSng(190))

        '描画部分
        '####################################################################
        For i = 1 To 4
            ' Bar height is the distance above 60 in pixels; an average of 93.4 with Point = 3
            ' gives CInt(100.2) = 100, so the bar runs from y = 80 down to the baseline at 180.
            j(i) = CInt(((AveSco(i) - jj) * Point))
            g.FillRectangle(sb1, 55 + (i - 1) * 65, 180 - j(i), 20, j(i))
        Next
        '####################################################################
        '********************************************************************

        txtTl.Top = 160 - j(1)
        ' Each value box is placed 20 pixels above its bar top (180 minus the height), at the
        ' bar's x position, and shows the average to one decimal.
        txtTl.Left = 55
        txtTl.Width = 35
        txtTl.Text = Format(AveSco(1), "##0.0")

        txtT20.Top = 160 - j(2)
        txtT20.Left = 120
        txtT20.Width = 35
        txtT20.Text = Format(AveSco(2), "##0.0")

        txtT10.Top = 160 - j(3)
        txtT10.Left = 185
        txtT10.Width = 35
        txtT10.Text = Format(AveSco(3), "##0.0")

        txtT5.Top = 160 - j(4)
        txtT5.Left = 250
        txtT5.Width = 35
        txtT5.Text = Format(AveSco(4), "##0.0")
        '********************************************************************

        g.Dispose()


        ' The second chart reuses AveSco after a ReDim, which clears it, so each 5-round block
        ' starts its sum at 0.
        pbAve2_3.Image = New Bitmap(pbAve2_3.Size.Width, pbAve2_3.Size.Height)
        pbAve2_3.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve2_3.Image)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ReDim AveSco(5)
        ' Fewer than 5 rounds shows a message in place of the chart.
        If playct >= 5 Then
            ' A block is averaged only when its oldest round is at least 1, so all five rounds
            ' exist; otherwise it stays 0. For example, playct = 12 fills block 1 (rounds 8 to 12)
            ' and block 2 (rounds 3 to 7) only.
            If playct - 4 > 0 Then
                For i = playct - 4 To playct
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    AveSco(1) += ggs
                Next
                AveSco(1) = AveSco(1) / 5
            End If
            If playct - 9 > 0 Then
                For i = playct - 9 To playct - 5
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    AveSco(2) += ggs
                Next
                AveSco(2) = AveSco(2) / 5
            End If
            If playct - 14 > 0 Then
                For i = playct - 14 To playct - 10
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    AveSco(3) += ggs
                Next
                AveSco(3) = AveSco(3) / 5
            End If
            If playct - 19 > 0 Then
                For i = playct - 19 To playct - 15
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    AveSco(4) += ggs
                Next
                AveSco(4) = AveSco(4) / 5
            End If
            If playct - 24 > 0 Then
                For i = playct - 24 To playct - 20
                    p_id = i
                    Call syosai()
                    Call CalcSco()
                    AveSco(5) += ggs
                Next
                AveSco(5) = AveSco(5) / 5
            End If
            '描画部分

            For i = 1 To 5
                ' Scaling works as in the first chart, but here jj2 holds the top and kk the
                ' baseline of 60.
                If jj2 < AveSco(i) Then jj2 = CInt(AveSco(i))
            Next

            kk = 60
            jj2 = CInt(Fix((jj2 + 10) / 10)) : jj2 = jj2 * 10
            Point = CType(120 / (jj2 - kk), Single)
            w = jj2 - kk

            g.DrawString("過去5ラウンド毎平均スコア".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(5), CSng(5))

            For i = 0 To w Step 20
                g.DrawLine(pen1, CType(30, Single), CType(180 - i * Point, Single), CType(320, Single), CType(180 - i * Point, Single))
                If kk + i < 100 Then
                    g.DrawString(CStr(kk + CDbl(i.ToString)), New Font("MS UI Gothic", 9), Brushes.Black, CType(5, Single), CType(170 - i * Point, Single))
                Else
                    g.DrawString(CStr(kk + CDbl(i.ToString)), New Font("MS UI Gothic", 9), Brushes.Black, CType(0, Single), CType(170 - i * Point, Single))
                End If
            Next

            ' Category labels alternate between y = 180 and y = 190 so that neighbouring labels
            ' with wider text do not overlap.
            g.DrawString("前1～5".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(40), CSng(180))
            g.DrawString("前6～10".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(95), CSng(190))
            g.DrawString("前11～15".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(150), CSng(180))
            g.DrawString("前16～20".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(205), CSng(190))
            g.DrawString("前21～25".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(260), CSng(180))

            '描画部分
            '####################################################################
            For i = 1 To 5
                ' Bars are spaced 55 pixels apart here, and the height is computed in Single
                ' without rounding.
                g.FillRectangle(sb1, CType(55 + (i - 1) * 55, Single), CType(180 - ((AveSco(i) - kk) * Point), Single), CType(20, Single), CType((AveSco(i) - kk) * Point, Single))
            Next
            '####################################################################
            '********************************************************************
            If AveSco(1) <> 0 Then
                goto1.Visible = True
                goto1.Top = CInt(160 - ((AveSco(1) - kk) * Point))
                goto1.Left = 405
                goto1.Width = 35
                goto1.Text = Format(AveSco(1), "##0.0")
            Else
                goto1.Visible = False
            End If
            If AveSco(2) <> 0 Then
                goto2.Visible = True
                goto2.Top = CInt(160 - ((AveSco(2) - kk) * Point))
                goto2.Left = 460
                goto2.Width = 35
                goto2.Text = Format(AveSco(2), "##0.0")
            Else
                goto2.Visible = False
            End If
            If AveSco(3) <> 0 Then
                goto3.Visible = True
                goto3.Top = CInt(160 - ((AveSco(3) - kk) * Point))
                goto3.Left = 515
                goto3.Width = 35
                goto3.Text = Format(AveSco(3), "##0.0")
            Else
                goto3.Visible = False
            End If
            If AveSco(4) <> 0 Then
                goto4.Visible = True
                goto4.Top = CInt(160 - ((AveSco(4) - kk) * Point))
                goto4.Left = 570
                goto4.Width = 35
                goto4.Text = Format(AveSco(4), "##0.0")
            Else
                goto4.Visible = False
            End If
            If AveSco(5) <> 0 Then
                goto5.Visible = True
                goto5.Top = CInt(160 - ((AveSco(5) - kk) * Point))
                goto5.Left = 625
                goto5.Width = 35
                goto5.Text = Format(AveSco(5), "##0.0")
            Else
                goto5.Visible = False
            End If
            '********************************************************************
        Else
            ' The two message lines are drawn 10 pixels apart at font size 12.
            g.DrawString("5ラウンド以上記入されてから".ToString(), New Font("MS UI Gothic", 12), Brushes.Black, CSng(10), CSng(60))
            g.DrawString("　　　　表示されます。".ToString(), New Font("MS UI Gothic", 12), Brushes.Black, CSng(10), CSng(70))
        End If

        g.Dispose()

        '月別平均
        '==========================================================================================
        '描画部分
        '==========================================================================================

        pbAve2_2.Image = New Bitmap(pbAve2_2.Size.Width, pbAve2_2.Size.Height)
        ' The third chart shows the average score per calendar month across all rounds.
        pbAve2_2.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve2_2.Image)
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        '月別平均スコアを求める。
        Dim YY As Integer
        Dim roundAve(,) As Integer
        Dim a() As Single
        Dim AveSco2() As Integer
        ' Row index is the month number (0 to 12). Column 1 accumulates the scores and column 2
        ' counts the rounds, so the average is column 1 divided by column 2.
        ReDim roundAve(12, 2)
        ReDim a(12)
        ReDim AveSco2(12)

        'データを集計する。
        For i = 1 To playct
            p_id = i
            Call syosai()
            Call CalcSco()
            ' The month is taken from characters 6 and 7 of pData(2, 1) after syosai runs. Val
            ' gives 0 for non-numeric text, which goes to row 0 and is never drawn; a value above
            ' 12 would be out of range.
            YY = CInt(Val(Mid(pData(2, 1), 6, 2)))
            roundAve(YY, 1) += ggs
            roundAve(YY, 2) += 1
        Next

        For i = 1 To 12
            If roundAve(i, 2) <> 0 Then
                ' Months with no rounds are skipped, so they keep a() and AveSco2() at 0 and avoid
                ' dividing by zero.
                a(i) = CType(roundAve(i, 1) / roundAve(i, 2), Single)

                ' The rounded integer sets the bar height and label position, while a(i) keeps the
                ' fractional average for the displayed text.
                AveSco2(i) = CInt(a(i))
            End If
        Next

        For i = 1 To 12
            If jj3 < a(i) Then jj3 = CInt(a(i))
        Next

        kk = 60
        jj3 = CInt(Fix((jj3 + 10) / 10)) : jj3 = jj3 * 10
        Point = CType(120 / (jj3 - kk), Single)
        w = jj3 - kk

        g.DrawString("月別平均スコア".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CSng(5), CSng(5))

        For i = 0 To w Step 20
            g.DrawLine(pen1, CType(30, Single), CType(180 - i * Point, Single), CType(680, Single), CType(180 - i * Point, Single))
            ' Since kk is 60 here, 60 + i is the same value as the printed label kk + i.
            If 60 + i < 100 Then
                g.DrawString(CStr(kk + CDbl(i.ToString)), New Font("MS UI Gothic", 9), Brushes.Black, CType(5, Single), CType(170 - i * Point, Single))
            Else
                g.DrawString(CStr(kk + CDbl(i.ToString)), New Font("MS UI Gothic", 9), Brushes.Black, CType(0, Single), CType(170 - i * Point, Single))
            End If
        Next

        For i = 1 To 12

            ' Month captions and bars share the x position 20 + i * 50, so month 1 sits at 70 and
            ' month 12 at 620.
            g.DrawString(i & "月".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, CType(20 + i * 50, Single), CSng(185))

            '描画部分
            '####################################################################
            g.FillRectangle(sb1, CType(20 + i * 50, Single), CType(180 - ((AveSco2(i) - kk) * Point), Single), CType(20, Single), CType((AveSco2(i) - kk) * Point, Single))
        Next

        ' Value boxes are hidden for months with no rounds. Their Top uses 370 minus the bar
        ' height in place of the 160 used for the first chart.
        If AveSco2(1) <> 0 Then
            txtTk1.Top = CInt(370 - ((AveSco2(1) - kk) * Point))
            txtTk1.Left = 68
            txtTk1.Width = 35
            txtTk1.Text = Format(a(1), "##0.0")
        Else
            txtTk1.Visible = False
        End If
        If AveSco2(2) <> 0 Then
            txtTk2.Top = CInt(370 - ((AveSco2(2) - kk) * Point))
            txtTk2.Left = 118
            txtTk2.Width = 35
            txtTk2.Text = Format(a(2), "##0.0")
        Else
            txtTk2.Visible = False
        End If
        If AveSco2(3) <> 0 Then
            txtTk3.Top = CInt(370 - ((AveSco2(3) - kk) * Point))
            txtTk3.Left = 168
            txtTk3.Width = 35
            txtTk3.Text = Format(a(3), "##0.0")
        Else
            txtTk3.Visible = False
        End If
        If AveSco2(4) <> 0 Then
            txtTk4.Top = CInt(370 - ((AveSco2(4) - kk) * Point))
            txtTk4.Left = 218
            txtTk4.Width = 35
            txtTk4.Text = Format(a(4), "##0.0")
        Else
            txtTk4.Visible = False
        End If
        If AveSco2(5) <> 0 Then
            txtTk5.Top = CInt(370 - ((AveSco2(5) - kk) * Point))
            txtTk5.Left = 268
            txtTk5.Width = 35
            txtTk5.Text = Format(a(5), "##0.0")
        Else
            txtTk5.Visible = False
        End If
        If AveSco2(6) <> 0 Then
            txtTk6.Top = CInt(370 - ((AveSco2(6) - kk) * Point))
            txtTk6.Left = 318
            txtTk6.Width = 35
            txtTk6.Text = Format(a(6), "##0.0")
        Else
            txtTk6.Visible = False
        End If
        If AveSco2(7) <> 0 Then
            txtTk7.Top = CInt(370 - ((AveSco2(7) - kk) * Point))
            txtTk7.Left = 368
            txtTk7.Width = 35
            txtTk7.Text = Format(a(7), "##0.0")
        Else
            txtTk7.Visible = False
        End If
        If AveSco2(8) <> 0 Then
            txtTk8.Top = CInt(370 - ((AveSco2(8) - kk) * Point))
            txtTk8.Left = 418
            txtTk8.Width = 35
            txtTk8.Text = Format(a(8), "##0.0")
        Else
            txtTk8.Visible = False
        End If
        If AveSco2(9) <> 0 Then
            txtTk9.Top = CInt(370 - ((AveSco2(9) - kk) * Point))
            txtTk9.Left = 468
            txtTk9.Width = 35
            txtTk9.Text = Format(a(9), "##0.0")
        Else
            txtTk9.Visible = False
        End If
        If AveSco2(10) <> 0 Then
            txtTk10.Top = CInt(370 - ((AveSco2(10) - kk) * Point))
            txtTk10.Left = 518
            txtTk10.Width = 35
            txtTk10.Text = Format(a(10), "##0.0")
        Else
            txtTk10.Visible = False
        End If
        If AveSco2(11) <> 0 Then
            txtTk11.Top = CInt(370 - ((AveSco2(11) - kk) * Point))
            txtTk11.Left = 568
            txtTk11.Width = 35
            txtTk11.Text = Format(a(11), "##0.0")
        Else
            txtTk11.Visible = False
        End If
        If AveSco2(12) <> 0 Then
            txtTk12.Top = CInt(370 - ((AveSco2(12) - kk) * Point))
            txtTk12.Left = 618
            txtTk12.Width = 35
            txtTk12.Text = Format(a(12), "##0.0")
        Else
            txtTk12.Visible = False
        End If

        '********************************************************************
        txtRn1.Text = CStr(roundAve(1, 2))
        ' Each txtRn box shows the number of rounds counted for its month from column 2 of
        ' roundAve, and a month with no rounds shows 0.
        txtRn2.Text = CStr(roundAve(2, 2))
        txtRn3.Text = CStr(roundAve(3, 2))
        txtRn4.Text = CStr(roundAve(4, 2))
        txtRn5.Text = CStr(roundAve(5, 2))
        txtRn6.Text = CStr(roundAve(6, 2))
        txtRn7.Text = CStr(roundAve(7, 2))
        txtRn8.Text = CStr(roundAve(8, 2))
        txtRn9.Text = CStr(roundAve(9, 2))
        txtRn10.Text = CStr(roundAve(10, 2))
        txtRn11.Text = CStr(roundAve(11, 2))
        txtRn12.Text = CStr(roundAve(12, 2))

    End Sub
End Class
