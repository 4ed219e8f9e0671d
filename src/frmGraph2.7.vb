' Draws a course's putting statistics into three picture boxes and fills the matching text boxes.
' For each stored round whose course equals csMei, it sets p_id and calls syosai and CalcSco, then
' reads the shared results (ggpu, ggs, pData). The first picture box gets a line chart of putts
' and running average for up to ten rounds. The window of rounds is shifted by atai4, which the
' two arrow buttons change before redrawing. The second picture box gets a pie of putts per hole,
' and the third a pie of non-putt shots against putts.
Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form

    Private Sub CsPutt()

        ' Index 0 is never used; round k of this course is stored at index k, so the buffers hold
        ' up to 1000 matching rounds.
        Dim aryCsPut(1000) As Integer   'パット数
        Dim aryCsPutAvr(1000) As Single   '平均パット数
        Dim aryCsPutTano(1000) As Single    '1打当たりのパット数
        Dim sayo(1000) As String
        ' The draw arrays hold only the shown window, in slots 1 to 10.
        Dim aryDraw(10) As Integer
        Dim aryDrawAvr(10) As Single    '平均
        Dim aryDrawTano(10) As Single   '1打当たりのパット数

        Dim sayo2(1000) As String


        Dim n, i2 As Integer
        Dim bn As Integer   '表示項目数

        Dim cColor As Color = Color.FromArgb(100, 100, 255) 'パット数用
        Dim cColor2 As Color = Color.FromArgb(255, 100, 100)    '平均用
        Dim p4 As New Pen(Color.Black, 1)   '目盛線用
        p4.DashStyle = Drawing2D.DashStyle.Dot
        Dim p1 As New Pen(cColor, 3)
        Dim pAve As New Pen(cColor2, 3)

        Dim exg As Graphics

        'PictureBoxの内容を消去
        With pbCsPut1
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            exg = Graphics.FromImage(.Image)
        End With

        exg.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' syosai must run after p_id is set and before CalcSco, because ggpu is read only after
        ' both calls.
        For n = 1 To playct
            If csMei = ppData(n, 4, 1) Then
                i2 = i2 + 1
                p_id = n
                syosai()
                CalcSco()
                aryCsPut(i2) = ggpu
                ' Putts are divided by the 18 holes of a round, so 36 putts gives 2.0.
                aryCsPutTano(i2) = ggpu / 18
                ' Mid is 1-based, so this takes characters 6 through 10 of column 2 as the axis
                ' label.
                sayo2(i2) = Mid(ppData(n, 2, 1), 6, 5)
                Dim i3 As Integer
                ' The running average is rebuilt from scratch for each round. For putts of 30, 34
                ' and 32, it gives 30, 32 and 32.
                For i3 = 1 To i2
                    aryCsPutAvr(i2) = aryCsPutAvr(i2) + aryCsPut(i3)
                Next i3
                aryCsPutAvr(i2) = aryCsPutAvr(i2) / i2
            End If

        Next n

        ' Ten or fewer rounds fit on the chart, so all are shown and no paging is possible.
        If i2 < 11 Then
            For n = 1 To i2
                aryDraw(n) = aryCsPut(n)    'パット数の配列にセット
                aryDrawAvr(n) = aryCsPutAvr(n)  'パット数-平均の配列にセット
                aryDrawTano(n) = aryCsPutTano(n)    '１打当たりのパット数の配列にセット
                sayo(n) = sayo2(n)
            Next n
            bn = i2
            btnLeft2.Enabled = False
            btnRight2.Enabled = False
        Else    '11件以上ある時

            Dim n2 As Integer = 0
            Dim n3 As Integer
            ' atai4 is zero or negative and shifts the window back. With 15 rounds, atai4 = 0
            ' shows rounds 6 to 15, and atai4 = -5 shows rounds 1 to 10.
            For n3 = i2 - 9 + atai4 To i2 + atai4   '10件
                n2 = n2 + 1

                aryDraw(n2) = aryCsPut(n3)    'パット数の配列にセット
                aryDrawAvr(n2) = aryCsPutAvr(n3)  'パット数-平均の配列にセット
                aryDrawTano(n2) = aryCsPutTano(n3)    '１打当たりのパット数の配列にセット
                sayo(n2) = sayo2(n3)
            Next n3

            ' i2 + atai4 <= 10 means the window already starts at round 1, so the left button is
            ' turned off.
            If i2 + atai4 <= 10 Then
                btnLeft2.Enabled = False
            Else
                btnLeft2.Enabled = True
            End If

            ' Any atai4 of 0 or more means the newest round is already shown.
            If atai4 > -1 Then
                btnRight2.Enabled = False
            Else
                btnRight2.Enabled = True
            End If

            bn = 10
        End If

        '以下、最初行の分でグラフ表示----------------------------------------------
        exg.DrawLine(Pens.Black, 40, 25, 40, 150)   '縦軸
        ' The plot area runs from x 40 to 600 and from y 25 down to the axis at y 150.
        exg.DrawLine(Pens.Black, 40, 150, 600, 150) '横軸
        exg.DrawString("パット".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 475, 10)
        exg.DrawString("平均パット".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 545, 10)
        ' The pens are widened only to draw the legend swatches, then set back to 3 for the chart
        ' lines.
        p1.Width = 6
        pAve.Width = 6
        exg.DrawLine(p1, 440, 15, 470, 15)
        exg.DrawLine(pAve, 510, 15, 540, 15)
        p1.Width = 3
        pAve.Width = 3

        For j As Integer = 1 To 4   '目盛値
            ' Gridlines are 30 pixels apart. With the y = 180 - 3v mapping used below, each step
            ' is 10 putts.
            exg.DrawLine(p4, 40, 150 - j * 30, 600, 150 - j * 30)   '目盛線用
            exg.DrawString(j * 10.ToString, New Font("MS UI Gothic", 9), Brushes.Black, 20, 172 - j * 30)
        Next j
        For j As Integer = 1 To bn
            ' Column j sits at x = 90 + (j - 1) * 54, so the tenth column lands at 576, inside the
            ' 600 axis.
            exg.DrawLine(p4, 90 + (j - 1) * 54, 25, 90 + (j - 1) * 54, 150)
        Next j
        For j As Integer = 1 To bn
            exg.DrawString(sayo(j).ToString, New Font("MS UI Gothic", 9), Brushes.Black, 75 + (j - 1) * 54, 157)
        Next j
        ' A putt count v is plotted at y = 180 - 3v, so 30 putts sits at y 90.
        If bn = 1 Then

            '値を1つしか持たない場合、直線は描けない為、点のみを描く
            '平均
            exg.DrawLine(pAve, 88, 180 - aryDrawAvr(1) * 3, 92, 180 - aryDrawAvr(1) * 3)
            '値
            exg.DrawLine(p1, 88, 180 - aryDraw(1) * 3, 92, 180 - aryDraw(1) * 3)
        Else
            ' Each segment joins column j to column j + 1, so bn points give bn - 1 segments.
            For j As Integer = 1 To bn - 1
                '平均
                exg.DrawLine(pAve, 90 + (j - 1) * 54, 180 - aryDrawAvr(j) * 3, 90 + (j) * 54, 180 - aryDrawAvr(j + 1) * 3)
                '値
                exg.DrawLine(p1, 90 + (j - 1) * 54, 180 - aryDraw(j) * 3, 90 + (j) * 54, 180 - aryDraw(j + 1) * 3)
            Next j
        End If

        'パット数
        If aryDraw(1) <> 0 Then
            ' Slots past bn stay zero, so their text boxes are not written.
            ps1.Text = aryDraw(1)
        End If
        If aryDraw(2) <> 0 Then
            ps2.Text = aryDraw(2)
        End If
        If aryDraw(3) <> 0 Then
            ps3.Text = aryDraw(3)
        End If
        If aryDraw(4) <> 0 Then
            ps4.Text = aryDraw(4)
        End If
        If aryDraw(5) <> 0 Then
            ps5.Text = aryDraw(5)
        End If
        If aryDraw(6) <> 0 Then
            ps6.Text = aryDraw(6)
        End If
        If aryDraw(7) <> 0 Then
            ps7.Text = aryDraw(7)
        End If
        If aryDraw(8) <> 0 Then
            ps8.Text = aryDraw(8)
        End If
        If aryDraw(9) <> 0 Then
            ps9.Text = aryDraw(9)
        End If
        If aryDraw(10) <> 0 Then
            ps10.Text = aryDraw(10)
        End If
        'パット数-平均
        If aryDraw(1) <> 0 Then
            ' The average boxes use the same zero test on the putt count, not on the average
            ' itself.
            hp1.Text = CStr(Format(aryDrawAvr(1), "##0.0"))
        End If
        If aryDraw(2) <> 0 Then
            hp2.Text = CStr(Format(aryDrawAvr(2), "##0.0"))
        End If
        If aryDraw(3) <> 0 Then
            hp3.Text = CStr(Format(aryDrawAvr(3), "##0.0"))
        End If
        If aryDraw(4) <> 0 Then
            hp4.Text = CStr(Format(aryDrawAvr(4), "##0.0"))
        End If
        If aryDraw(5) <> 0 Then
            hp5.Text = CStr(Format(aryDrawAvr(5), "##0.0"))
        End If
        If aryDraw(6) <> 0 Then
            hp6.Text = CStr(Format(aryDrawAvr(6), "##0.0"))
        End If
        If aryDraw(7) <> 0 Then
            hp7.Text = CStr(Format(aryDrawAvr(7), "##0.0"))
        End If
        If aryDraw(8) <> 0 Then
            hp8.Text = CStr(Format(aryDrawAvr(8), "##0.0"))
        End If
        If aryDraw(9) <> 0 Then
            hp9.Text = CStr(Format(aryDrawAvr(9), "##0.0"))
        End If
        If aryDraw(10) <> 0 Then
            hp10.Text = CStr(Format(aryDrawAvr(10), "##0.0"))
        End If
        '１打当たりのパット数
        If aryDraw(1) <> 0 Then
            hpp1.Text = CStr(Format(aryDrawTano(1), "##0.0"))
        End If
        If aryDraw(2) <> 0 Then
            hpp2.Text = CStr(Format(aryDrawTano(2), "##0.0"))
        End If
        If aryDraw(3) <> 0 Then
            hpp3.Text = CStr(Format(aryDrawTano(3), "##0.0"))
        End If
        If aryDraw(4) <> 0 Then
            hpp4.Text = CStr(Format(aryDrawTano(4), "##0.0"))
        End If
        If aryDraw(5) <> 0 Then
            hpp5.Text = CStr(Format(aryDrawTano(5), "##0.0"))
        End If
        If aryDraw(6) <> 0 Then
            hpp6.Text = CStr(Format(aryDrawTano(6), "##0.0"))
        End If
        If aryDraw(7) <> 0 Then
            hpp7.Text = CStr(Format(aryDrawTano(7), "##0.0"))
        End If
        If aryDraw(8) <> 0 Then
            hpp8.Text = CStr(Format(aryDrawTano(8), "##0.0"))
        End If
        If aryDraw(9) <> 0 Then
            hpp9.Text = CStr(Format(aryDrawTano(9), "##0.0"))
        End If
        If aryDraw(10) <> 0 Then
            hpp10.Text = CStr(Format(aryDrawTano(10), "##0.0"))
        End If

        'PictureBoxの内容を消去
        With pbCsPut2
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            exg = Graphics.FromImage(.Image)
        End With

        exg.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim aryKaisu(7) As Integer
        Dim aryPer(7) As Single
        Dim aryPie(7) As Integer
        Dim totalpu As Integer

        ' Like the counts above, only rounds at csMei are taken. Rows 1 to 27 with a blank column
        ' 4 are skipped. A value below 0 fits no bucket and is left out of totalpu.
        For kaisu As Integer = 1 To playct
            p_id = kaisu
            ' syosai runs before the course test, so pData is loaded for every round, including
            ' skipped ones.
            syosai()
            If csMei <> ppData(kaisu, 4, 1) Then Continue For
            For i As Integer = 1 To 27
                If pData(i, 4) <> "" Then
                    If Val(pData(i, 4)) = 0 Then
                        aryKaisu(1) += 1
                    End If
                    If Val(pData(i, 4)) = 1 Then
                        aryKaisu(2) += 1
                    End If
                    If Val(pData(i, 4)) = 2 Then
                        aryKaisu(3) += 1
                    End If
                    If Val(pData(i, 4)) = 3 Then
                        aryKaisu(4) += 1
                    End If
                    If Val(pData(i, 4)) > 3 Then
                        aryKaisu(5) += 1
                    End If
                End If
            Next i
        Next kaisu

        totalpu = aryKaisu(1) + aryKaisu(2) + aryKaisu(3) + aryKaisu(4) + aryKaisu(5)
        For i As Integer = 1 To 5
            ' When no hole qualified, the percentages stay 0 and every slice is zero degrees.
            If totalpu > 0 Then
                aryPer(i) = aryKaisu(i) / totalpu
            End If
            ' Assigning to an Integer rounds the angle. A 50% share gives 180 degrees, but the
            ' rounded slices may not add up to exactly 360.
            aryPie(i) = aryPer(i) * 360
        Next i
        txtPus1.Text = aryKaisu(1)
        txtPus2.Text = aryKaisu(2)
        txtPus3.Text = aryKaisu(3)
        txtPus4.Text = aryKaisu(4)
        txtPus5.Text = aryKaisu(5)
        txtPpp1.Text = Format(aryPer(1), "##0.0%")
        txtPpp2.Text = Format(aryPer(2), "##0.0%")
        txtPpp3.Text = Format(aryPer(3), "##0.0%")
        txtPpp4.Text = Format(aryPer(4), "##0.0%")
        txtPpp5.Text = Format(aryPer(5), "##0.0%")

        Dim aryColor(5) As Color
        Dim aryB(5) As SolidBrush
        For i As Integer = 1 To 5
            ' The five slice colours shade from (215,40,255) to (55,200,255).
            aryColor(i) = Color.FromArgb(255 - i * 40, i * 40, 255)
        Next i
        For i As Integer = 1 To 5
            aryB(i) = New SolidBrush(aryColor(i))
        Next i
        ' GDI+ measures angles clockwise from 3 o'clock, so 270 starts the first slice at 12
        ' o'clock.
        exg.FillPie(aryB(1), 0, 0, 140, 140, 270, aryPie(1))
        ' Each later slice starts where the earlier ones end, at 270 plus their total. When that
        ' total reaches 90, it uses total - 90, the same direction reduced below 360. For example,
        ' a first slice of 120 starts the second at 30.
        If aryPie(1) >= 90 Then
            exg.FillPie(aryB(2), 0, 0, 140, 140, aryPie(1) - 90, aryPie(2))
        Else
            exg.FillPie(aryB(2), 0, 0, 140, 140, 270 + aryPie(1), aryPie(2))
        End If
        If aryPie(1) + aryPie(2) >= 90 Then
            exg.FillPie(aryB(3), 0, 0, 140, 140, aryPie(1) + aryPie(2) - 90, aryPie(3))
        Else
            exg.FillPie(aryB(3), 0, 0, 140, 140, 270 + aryPie(1) + aryPie(2), aryPie(3))
        End If
        If aryPie(1) + aryPie(2) + aryPie(3) >= 90 Then
            exg.FillPie(aryB(4), 0, 0, 140, 140, aryPie(1) + aryPie(2) + aryPie(3) - 90, aryPie(4))
        Else
            exg.FillPie(aryB(4), 0, 0, 140, 140, 270 + aryPie(1) + aryPie(2) + aryPie(3), aryPie(4))
        End If
        If aryPie(1) + aryPie(2) + aryPie(3) + aryPie(4) >= 90 Then
            exg.FillPie(aryB(5), 0, 0, 140, 140, aryPie(1) + aryPie(2) + aryPie(3) + aryPie(4) - 90, aryPie(5))
        Else
            exg.FillPie(aryB(5), 0, 0, 140, 140, 270 + aryPie(1) + aryPie(2) + aryPie(3) + aryPie(4), aryPie(5))
        End If

        ' The legend squares are 18 pixels apart and use the same brushes as the slices, in bucket
        ' order.
        exg.FillRectangle(aryB(1), 150, 50, 20, 10)
        exg.FillRectangle(aryB(2), 150, 68, 20, 10)
        exg.FillRectangle(aryB(3), 150, 86, 20, 10)
        exg.FillRectangle(aryB(4), 150, 104, 20, 10)
        exg.FillRectangle(aryB(5), 150, 122, 20, 10)

        exg.Dispose()


        '------------------一打当たりのパット数
        'PictureBoxの内容を消去
        With pbCsPut3
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            exg = Graphics.FromImage(.Image)
        End With

        exg.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        Dim sb1 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(cColor)
        Dim sb2 As System.Drawing.SolidBrush = New System.Drawing.SolidBrush(cColor2)

        Dim cn2 As Integer
        Dim totalsho As Single
        Dim totalpms As Single

        For n = 1 To playct
            If csMei = ppData(n, 4, 1) Then
                cn2 = cn2 + 1
                p_id = n
                syosai()
                CalcSco()
                ' Shots minus putts gives the strokes taken off the green for that round, summed
                ' over this course's rounds.
                totalsho = totalsho + (ggs - ggpu)
                totalpms = totalpms + ggpu
            End If
        Next n

        ' Both totals become per-round averages here. Since they share a divisor, the shares below
        ' depend only on their ratio.
        totalsho /= cn2
        totalpms /= cn2

        Dim csflo1 As Single
        Dim csflo2 As Single
        ' The two shares add up to 1. For example, 54 other shots and 36 putts give 60% and 40%.
        csflo1 = totalsho / (totalsho + totalpms)
        csflo2 = totalpms / (totalsho + totalpms)

        Dim pie1 As Single
        Dim pie2 As Single
        pie1 = csflo1 * 360
        pie2 = csflo2 * 360

        ' The second slice starts where the first ends, using the same wrap below 360 as the putts
        ' pie.
        exg.FillPie(sb1, 0, 0, 140, 140, 270, pie1)
        If pie1 >= 90 Then
            exg.FillPie(sb2, 0, 0, 140, 140, pie1 - 90, pie2)
        Else
            exg.FillPie(sb2, 0, 0, 140, 140, 270 + pie1, pie2)
        End If

        exg.Dispose()
        shuthi1.Text = Format(csflo1, "##0.0%")
        puthi1.Text = Format(csflo2, "##0.0%")
        ' The average putts per round divided by 18 gives the average putts per hole.
        txtHolePut.Text = Format(totalpms / 18, "#.00")


    End Sub

    Private Sub btnLeft2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft2.Click
        ' Lowering atai4 moves the ten-round window one round earlier, then the whole display is
        ' redrawn.
        atai4 = atai4 - 1
        CsPutt()
    End Sub

    Private Sub btnRight2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight2.Click
        ' Raising atai4 moves the window one round later. The right button is off once atai4
        ' reaches 0.
        atai4 = atai4 + 1
        CsPutt()
    End Sub

    Private Sub lbHalf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbHalf.SelectedIndexChanged
        ' The selected index is kept in si before CsHalf is called.
        si = lbHalf.SelectedIndex
        CsHalf()
    End Sub
End Class
