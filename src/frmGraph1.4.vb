' Draws two statistics graphs and fills text boxes with the counts behind them, pooling every
' player from 1 to playct. pbShut1 gets pie charts for the パーオン and ボギーオン rates. The TOTAL pies
' use allRitu(3) and allRitu(4), which CalcSaveOn and CalcTotalSaveOn build up per player. The
' PAR3/4/5 pies use counts taken directly from cData and pData. pbShut2 then gets a bar chart of
' the same two rates split into nine yardage bands, and the counts go to the text boxes. Each
' per-player pass sets p_id and calls syosai before reading cData and pData, and all counters are
' local arrays that add up across players.
Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

    Private Sub Shut()
        Dim gPen1 As System.Drawing.Pen
        Dim gco1 As System.Drawing.Color
        Dim gBru1 As System.Drawing.SolidBrush
        Dim gPen2 As System.Drawing.Pen
        Dim gco2 As System.Drawing.Color
        Dim gBru2 As System.Drawing.SolidBrush
        Dim gPen3 As System.Drawing.Pen
        Dim gBru3 As System.Drawing.SolidBrush
        ' The font, pens and brushes made here are disposed together at the end of the method,
        ' after both graphs are drawn.
        Dim gFont As New System.Drawing.Font("MS UI Gothic", 9)

        Dim gr As System.Drawing.Graphics
        Dim i, k, j As Integer
        Dim sngT As Single
        Dim intMax As Integer

        ' Only pai(1) and pai(2) are written: pai(j - 2) for j = 3 and 4 holds the sweep angles of
        ' the two TOTAL pies.
        Dim pai(4) As Integer
        '==== グラフ:パーオン率 ====

        gPen1 = New System.Drawing.Pen(Color.AliceBlue, 1)
        gPen1.Color = System.Drawing.Color.FromArgb(128, 128, 255)

        gco1 = System.Drawing.Color.FromArgb(128, 128, 255)
        gBru1 = New System.Drawing.SolidBrush(gco1)

        With pbShut1
            ' The previous bitmap is disposed before a new one of the box's current size replaces
            ' it, so repeated calls do not pile up images; the new bitmap stays owned by the
            ' PictureBox.
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            gr = Graphics.FromImage(.Image)
        End With

        'アンチエイリアシング(ギザギザをなくす)
        gr.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


        '線の色・太さを設定
        gco1 = System.Drawing.Color.FromArgb(100, 100, 255)
        gPen2 = New System.Drawing.Pen(gco1, 3)
        gco2 = System.Drawing.Color.FromArgb(255, 100, 100)
        gPen3 = New System.Drawing.Pen(gco2, 3)
        '青色
        gco1 = System.Drawing.Color.FromArgb(128, 128, 255)
        gBru2 = New System.Drawing.SolidBrush(gco1)
        '赤色
        gco2 = System.Drawing.Color.FromArgb(255, 77, 77)
        gBru3 = New System.Drawing.SolidBrush(gco2)

        ' allRitu is shared with the Calc routines, so it is cleared here before they add to it
        ' for each player.
        For j = 1 To 4
            allRitu(j) = 0
        Next

        ' The order per player matters: p_id, then syosai, then the two Calc routines, which add
        ' into allRitu.
        For j = 1 To playct
            p_id = j
            Call syosai()
            Call CalcSaveOn()
            Call CalcTotalSaveOn()
        Next

        ' Turns the per-player sums in allRitu(3) and allRitu(4) into an average over playct
        ' players; for example, sums of 1.2 over 2 players give 0.6.
        For j = 3 To 4
            allRitu(j) = allRitu(j) / (playct)
        Next

        'ラベル表示
        gr.DrawString("ﾊﾟｰｵﾝ率".ToString, gFont, _
                   System.Drawing.Brushes.Black, 140, 5)
        gr.DrawString("TOTAL".ToString, gFont, _
                   System.Drawing.Brushes.Black, 47, 20)
        gr.DrawString("PAR3".ToString, gFont, _
                   System.Drawing.Brushes.Black, 130, 20)
        gr.DrawString("PAR4".ToString, gFont, _
                   System.Drawing.Brushes.Black, 198, 20)
        gr.DrawString("PAR5".ToString, gFont, _
                   System.Drawing.Brushes.Black, 268, 20)

        gr.DrawString("ﾎﾞｷﾞｰｵﾝ率".ToString, gFont, _
                    System.Drawing.Brushes.Black, 490, 5)
        gr.DrawString("TOTAL".ToString, gFont, _
                   System.Drawing.Brushes.Black, 392, 20)
        gr.DrawString("PAR3".ToString, gFont, _
                   System.Drawing.Brushes.Black, 473, 20)
        gr.DrawString("PAR4".ToString, gFont, _
                   System.Drawing.Brushes.Black, 543, 20)
        gr.DrawString("PAR5".ToString, gFont, _
                   System.Drawing.Brushes.Black, 615, 20)

        ' j = 3 draws the パーオン TOTAL pie at x = 40 and j = 4 draws the ボギーオン pie 345 pixels to the
        ' right at x = 385.
        For j = 3 To 4
            '開始角度（スタート位置）
            pai(j - 2) = allRitu(j) * 360

            ' Start angle 270 is the top of the circle and the sweep runs clockwise, so a rate of
            ' 0.25 gives a sweep of 90 and fills the top-right quarter; the outline drawn next
            ' shows the unfilled part.
            gr.FillPie(gBru1, 40 + (j - 3) * 345, 40, 50, 50, 270, pai(j - 2))

            gr.DrawEllipse(gPen1, 40 + (j - 3) * 345, 40, 50, 50)

            'なお、第1引数に凡例のX座標
            'を、第2引数にY座標をそれ
            'ぞれセットする。
            gr.DrawString(Format(allRitu(j), "##0.0%").ToString, _
                         gFont, _
                         System.Drawing.Brushes.Black, 55 + (j - 3) * 345, 95)
        Next

        ' Pa(row, col): col 1 to 3 are par 3, 4 and 5. Row 0 counts holes with a filled pData
        ' column 3, row 1 the パーオン holes, and row 2 the ボギーオン holes. Index 0 of the column is not
        ' used, and nothing resets the counts between players.
        Dim Pa(2, 3) As Single
        Dim ritu(2, 3) As Single
        Dim pai1(2, 3) As Integer

        ' cData and pData are read right after syosai, so the counts depend on those arrays
        ' holding player j's data after the call.
        For j = 1 To playct
            p_id = j
            Call syosai()

            ' パー3,4,5の数
            For k = 3 To 5
                ' The three checks below cover three nine-hole blocks. The par comes from cData
                ' columns 3, 8 and 13, and the player rows are i, i + 9 and i + 18, so 27 holes
                ' are scanned. Val of an empty par gives 0, which matches no k from 3 to 5.
                For i = 1 To 9
                    If Val(cData(i, 3)) = k Then
                        If pData(i, 3) <> "" Then
                            Pa(0, k - 2) = Pa(0, k - 2) + 1
                            ' The hole counts as パーオン when pData column 3 minus column 4 is at
                            ' most par − 2. On a par 4 with 5 and 2, 5 − 2 = 3 is more than 2, so
                            ' row 1 is not counted.
                            If Val(pData(i, 3)) - Val(pData(i, 4)) <= k - 2 Then
                                Pa(1, k - 2) = Pa(1, k - 2) + 1
                            End If
                            ' The limit here is par − 1, so every パーオン hole is also counted in row
                            ' 2. In the par 4 example, 3 ≤ 3 counts it here even though it missed
                            ' row 1.
                            If Val(pData(i, 3)) - Val(pData(i, 4)) <= k - 1 Then
                                Pa(2, k - 2) = Pa(2, k - 2) + 1
                            End If
                        End If
                    End If

                    ' Second nine-hole block: the par is in cData column 8 and the player data
                    ' starts at pData row 10.
                    If Val(cData(i, 8)) = k Then
                        If pData(i + 9, 3) <> "" Then
                            Pa(0, k - 2) = Pa(0, k - 2) + 1
                            If Val(pData(i + 9, 3)) - Val(pData(i + 9, 4)) <= k - 2 Then
                                Pa(1, k - 2) = Pa(1, k - 2) + 1
                            End If
                            If Val(pData(i + 9, 3)) - Val(pData(i + 9, 4)) <= k - 1 Then
                                Pa(2, k - 2) = Pa(2, k - 2) + 1
                            End If
                        End If
                    End If

                    ' Third nine-hole block: the par is in cData column 13 and the player data
                    ' starts at pData row 19.
                    If Val(cData(i, 13)) = k Then
                        If pData(i + 18, 3) <> "" Then
                            Pa(0, k - 2) = Pa(0, k - 2) + 1
                            If Val(pData(i + 18, 3)) - Val(pData(i + 18, 4)) <= k - 2 Then
                                Pa(1, k - 2) = Pa(1, k - 2) + 1
                            End If
                            If Val(pData(i + 18, 3)) - Val(pData(i + 18, 4)) <= k - 1 Then
                                Pa(2, k - 2) = Pa(2, k - 2) + 1
                            End If
                        End If
                    End If
                Next
            Next
        Next

        ' k = 1 is the パーオン row and k = 2 the ボギーオン row, drawn 345 pixels apart. j steps across
        ' par 3, 4 and 5 in 70-pixel columns starting at x = 120.
        For k = 1 To 2
            For j = 1 To 3

                ' When a par type has no counted holes, ritu and pai1 keep their default 0, so an
                ' empty pie and "0.0%" are drawn instead of dividing by zero.
                If Pa(0, j) <> 0 Then
                    ritu(k, j) = Pa(k, j) / Pa(0, j)

                    pai1(k, j) = ritu(k, j) * 360
                End If

                '開始角度（スタート位置）

                gr.FillPie(gBru1, 120 + (j - 1) * 70 + (k - 1) * 345, 40, 50, 50, 270, pai1(k, j))

                ' The text x of 60 + j * 70 sits 10 pixels right of the pie's left edge (120 + (j
                ' − 1) * 70). Format "##0.0%" multiplies by 100, so 0.375 shows as "37.5%".
                gr.DrawEllipse(gPen1, 120 + (j - 1) * 70 + (k - 1) * 345, 40, 50, 50)

                'なお、第1引数に凡例のX座標
                'を、第2引数にY座標をそれ
                'ぞれセットする。
                gr.DrawString(Format(ritu(k, j), "##0.0%").ToString, _
                             gFont, _
                             System.Drawing.Brushes.Black, 60 + j * 70 + (k - 1) * 345, 95)
            Next
        Next

        'グラフ描画終了
        gr.Dispose()

        '******** グラフ:ヤード別オン率 ********
        Dim Pao(9, 4) As Single
        ' Pao uses the same layout as Pa, but its first index is a yardage band from 1 to 9
        ' instead of a par type. paoGr holds bar heights in pixels, and ritu_o holds the rates.
        Dim paoGr(9, 4) As Integer
        Dim ritu_o(9, 4) As Single

        ' The second graph reuses gr for a fresh bitmap in pbShut2, after the first graphics
        ' object has been disposed above.
        With pbShut2
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            gr = Graphics.FromImage(.Image)
        End With
        'アンチエイリアシング(ギザギザをなくす)
        gr.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        '**********************************

        For j = 1 To playct
            p_id = j
            Call syosai()

            ' k picks the nine-hole block. The yardage is in cData column 2 + k * 5 (2, 7, 12),
            ' the par is in column 3 + k * 5, and the player row is i + k * 9.
            For k = 0 To 2
                For i = 1 To 9
                    ' The bands are 50 yards wide with the top of each band included: ≤150 is band
                    ' 1, 151–200 band 2, up to 451–500 band 8, and over 500 band 9. A 180-yard
                    ' hole goes to band 2. An empty yardage reads as 0 and lands in band 1.
                    If Val(cData(i, 2 + k * 5)) <= 150 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(1, 0) = Pao(1, 0) + 1
                            ' The same パーオン test as above, but the limit uses this hole's own par
                            ' from cData, so a par 5 allows column 3 minus column 4 up to 3.
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(1, 1) = Pao(1, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(1, 2) = Pao(1, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 150 And Val(cData(i, 2 + k * 5)) <= 200 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(2, 0) = Pao(2, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(2, 1) = Pao(2, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(2, 2) = Pao(2, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 200 And Val(cData(i, 2 + k * 5)) <= 250 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(3, 0) = Pao(3, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(3, 1) = Pao(3, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(3, 2) = Pao(3, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 250 And Val(cData(i, 2 + k * 5)) <= 300 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(4, 0) = Pao(4, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(4, 1) = Pao(4, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(4, 2) = Pao(4, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 300 And Val(cData(i, 2 + k * 5)) <= 350 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(5, 0) = Pao(5, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(5, 1) = Pao(5, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(5, 2) = Pao(5, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 350 And Val(cData(i, 2 + k * 5)) <= 400 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(6, 0) = Pao(6, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(6, 1) = Pao(6, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(6, 2) = Pao(6, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 400 And Val(cData(i, 2 + k * 5)) <= 450 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(7, 0) = Pao(7, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(7, 1) = Pao(7, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(7, 2) = Pao(7, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 450 And Val(cData(i, 2 + k * 5)) <= 500 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(8, 0) = Pao(8, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(8, 1) = Pao(8, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(8, 2) = Pao(8, 2) + 1
                            End If
                        End If

                    ElseIf Val(cData(i, 2 + k * 5)) > 500 Then
                        If pData(i + k * 9, 3) <> "" Then
                            Pao(9, 0) = Pao(9, 0) + 1
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 2 Then
                                Pao(9, 1) = Pao(9, 1) + 1
                            End If
                            If Val(pData(i + k * 9, 3)) - Val(pData(i + k * 9, 4)) <= Val(cData(i, 3 + k * 5)) - 1 Then
                                Pao(9, 2) = Pao(9, 2) + 1
                            End If
                        End If

                    End If
                Next
            Next
        Next

        'ラベル表示
        gr.DrawString("ヤード別オン率".ToString, gFont, _
                   System.Drawing.Brushes.Black, 5, 5)

        gr.DrawString("パーオン率".ToString, gFont, _
                  System.Drawing.Brushes.Black, 475, 10)
        gr.DrawString("ボギーオン率".ToString, gFont, _
           System.Drawing.Brushes.Black, 585, 10)

        ' The legend swatches are drawn 6 pixels thick, then the pens go back to width 3.
        gPen2.Width = 6
        gPen3.Width = 6
        gr.DrawLine(gPen2, 440, 15, 470, 15)
        gr.DrawLine(gPen3, 550, 15, 580, 15)

        gPen2.Width = 3
        gPen3.Width = 3

        ' The vertical axis at x = 20 and the baseline at y = 180 frame the bars; 0% sits on the
        ' baseline.
        gr.DrawLine(System.Drawing.Pens.Black, 20, 20, 20, 180)
        gr.DrawLine(System.Drawing.Pens.Black, 20, 180, 690, 180)

        '目盛り
        '１目盛りの量
        intMax = 100
        ' sngT is pixels per percent: 150 / 100 = 1.5, so 100% is 150 pixels tall and reaches y =
        ' 30.
        sngT = 150 / intMax

        ' Gridlines every 20%: j = 40 gives y = 180 − 60 = 120. The integer j is converted to text
        ' when drawn.
        For j = 0 To intMax Step 20
            gr.DrawLine(System.Drawing.Pens.Black, 20, 180 - (j * sngT), 690, 180 - (j * sngT))

            ' The label x moves left as the number gains digits (10, 5 or 0), which roughly
            ' right-aligns "0", "20" and "100" against the axis.
            If j >= 100 Then
                gr.DrawString(j, gFont, _
                       System.Drawing.Brushes.Black, 0, 175 - (j * sngT))
            ElseIf j >= 10 And j < 100 Then
                gr.DrawString(j, gFont, _
                      System.Drawing.Brushes.Black, 5, 175 - (j * sngT))
            Else
                gr.DrawString(j, gFont, _
                      System.Drawing.Brushes.Black, 10, 175 - (j * sngT))
            End If
        Next

        ' A band with no counted holes keeps a height and rate of 0, so its bars are flat and
        ' labelled "0.0%".
        For k = 1 To 9
            If Pao(k, 0) <> 0 Then
                ritu_o(k, 1) = Pao(k, 1) / Pao(k, 0)
                ' The height is rate × 1.5 × 100, rounded when stored in the Integer array; a rate
                ' of 0.4 gives 60 pixels.
                paoGr(k, 1) = ritu_o(k, 1) * sngT * 100

                ritu_o(k, 2) = Pao(k, 2) / Pao(k, 0)
                paoGr(k, 2) = ritu_o(k, 2) * sngT * 100
            End If

            ' Each band takes a 74-pixel slot starting at x = 42. The blue パーオン bar is on the left
            ' and rises from y = 180 − height down to the baseline.
            gr.FillRectangle(gBru2, 42 + (k - 1) * 74, 180 - paoGr(k, 1), 20, paoGr(k, 1))
            gr.DrawString(Format(ritu_o(k, 1), "##0.0%").ToString, _
                         gFont, _
                         System.Drawing.Brushes.Black, 42 + (k - 1) * 74, 185)

            ' The red ボギーオン bar sits 33 pixels to the right in the same slot. Its label goes below
            ' the baseline at y = 185.
            gr.FillRectangle(gBru3, 75 + (k - 1) * 74, 180 - paoGr(k, 2), 20, paoGr(k, 2))
            gr.DrawString(Format(ritu_o(k, 2), "##0.0%").ToString, _
                         gFont, _
                         System.Drawing.Brushes.Black, 75 + (k - 1) * 74, 185)
        Next

        'グラフ描画終了
        gr.Dispose()

        ' Both graphics objects are already disposed; the bitmaps stay in the PictureBoxes while
        ' these drawing objects are released.
        gFont.Dispose()
        gPen1.Dispose()
        gPen2.Dispose()
        gPen3.Dispose()
        gBru1.Dispose()
        gBru2.Dispose()
        gBru3.Dispose()

        '===== テキストに值を設定 =====
        txtHole21.Text = Pa(0, 1) + Pa(0, 2) + Pa(0, 3) & "ホール中"
        ' The per-par hole counts get the "ホール中" suffix, and the total is the sum of the three par
        ' types.
        txtHole22.Text = Pa(0, 1) & "ホール中"
        txtHole23.Text = Pa(0, 2) & "ホール中"
        txtHole24.Text = Pa(0, 3) & "ホール中"

        ' The second set of hole-count boxes shows the same values as the first.
        txtHole21_1.Text = Pa(0, 1) + Pa(0, 2) + Pa(0, 3) & "ホール中"
        txtHole22_1.Text = Pa(0, 1) & "ホール中"
        txtHole23_1.Text = Pa(0, 2) & "ホール中"
        txtHole24_1.Text = Pa(0, 3) & "ホール中"

        ' Row 1 totals are パーオン hole counts and row 2 totals are ボギーオン hole counts. The boxes get
        ' the numbers as text without a suffix.
        txtPs21.Text = Pa(1, 1) + Pa(1, 2) + Pa(1, 3)
        txtBs21.Text = Pa(2, 1) + Pa(2, 2) + Pa(2, 3)
        txtPs22.Text = Pa(1, 1)
        txtBs22.Text = Pa(2, 1)
        txtPs23.Text = Pa(1, 2)
        txtBs23.Text = Pa(2, 2)
        txtPs24.Text = Pa(1, 3)
        txtBs24.Text = Pa(2, 3)

        ' Boxes 25 to 33 match yardage bands 1 to 9, from ≤150 up to over 500 yards.
        txtHole25.Text = Pao(1, 0) & "ホール中"
        txtHole26.Text = Pao(2, 0) & "ホール中"
        txtHole27.Text = Pao(3, 0) & "ホール中"
        txtHole28.Text = Pao(4, 0) & "ホール中"
        txtHole29.Text = Pao(5, 0) & "ホール中"
        txtHole30.Text = Pao(6, 0) & "ホール中"
        txtHole31.Text = Pao(7, 0) & "ホール中"
        txtHole32.Text = Pao(8, 0) & "ホール中"
        txtHole33.Text = Pao(9, 0) & "ホール中"

        txtPs25.Text = Pao(1, 1)
        txtPs26.Text = Pao(2, 1)
        txtPs27.Text = Pao(3, 1)
        txtPs28.Text = Pao(4, 1)
        txtPs29.Text = Pao(5, 1)
        txtPs30.Text = Pao(6, 1)
        txtPs31.Text = Pao(7, 1)
        txtPs32.Text = Pao(8, 1)
        txtPs33.Text = Pao(9, 1)
        txtBs25.Text = Pao(1, 2)
        txtBs26.Text = Pao(2, 2)
        txtBs27.Text = Pao(3, 2)
        txtBs28.Text = Pao(4, 2)
        txtBs29.Text = Pao(5, 2)
        txtBs30.Text = Pao(6, 2)
        txtBs31.Text = Pao(7, 2)
        txtBs32.Text = Pao(8, 2)
        txtBs33.Text = Pao(9, 2)
    End Sub
End Class
