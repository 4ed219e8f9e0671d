' Computes par-save and bogey-save rates from every player's scores, draws them as charts, then
' writes the underlying counts into text boxes. Save first repaints pbSave1 with pies. Each rate
' gets a TOTAL pie, averaged from allRitu after CalcSaveOn and CalcTotalSaveOn run for each
' player, plus PAR3, PAR4 and PAR5 pies counted here from cData and pData. It then repaints
' pbSave2 as a bar chart with one pair of bars per yardage band. Every player loop sets p_id and
' calls syosai before reading that shared data, and the counts from both passes feed the txtHole,
' txtPs and txtBs boxes.
Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "
#End Region

    ''' <summary>
    ''' All counters are local arrays, so each call recounts from zero and repaints both picture
    ''' boxes from scratch.
    ''' </summary>
    Private Sub Save()
        Dim myPen As Pen
        Dim myBrush As SolidBrush
        Dim myColor As Color
        Dim g As Graphics
        Dim n As Integer
        Dim pAngle(4) As Integer
        Dim i As Integer
        Dim iPar As Integer
        Dim icol As Integer

        '★パイグラフの色設定
        myPen = New Pen(Color.AliceBlue, 1)
        myPen.Color = Color.FromArgb(128, 128, 255)
        myColor = Color.FromArgb(128, 128, 255)
        myBrush = New SolidBrush(myColor)
        Dim myFont As New Font("MS UI Gothic", 9)

        '★パイグラフ描写
        With pbSave1
            ' Bitmap オブジェクトを作成し PictureBox に対応付ける
            If .Image IsNot Nothing Then .Image.Dispose()
            ' Disposing the previous image first stops repeated calls from piling up bitmaps; the
            ' new bitmap is exactly the box size, so every coordinate below is a pixel inside
            ' pbSave1.
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal

            '描画するグラフィックスオブジェクトの取得
            g = Graphics.FromImage(.Image)
        End With

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias


        '値のクリア
        For i = 1 To 4
            ' allRitu(1) and allRitu(2) are later divided by playct, which treats them as sums
            ' over players, so they start from zero on every call.
            allRitu(i) = 0
        Next i

        For i = 1 To playct
            ' For each index, p_id is set before syosai, CalcSaveOn and CalcTotalSaveOn run, in
            ' that order.
            p_id = i
            Call syosai()
            CalcSaveOn()
            CalcTotalSaveOn()
        Next i

        For i = 1 To 2
            ' Only entries 1 and 2 are averaged. Example: two players with 0.5 and 0.7 sum to 1.2,
            ' and 1.2 / 2 = 0.6.
            allRitu(i) = allRitu(i) / playct
        Next i

        ' The par-save group takes the left side, and the bogey-save group repeats the same layout
        ' 345 pixels to the right, matching the (n - 1) * 345 and (i - 1) * 345 offsets below.
        g.DrawString("ﾊﾟｰｾｰﾌﾞ率".ToString, myFont, Brushes.Black, 140, 5)
        g.DrawString("TOTAL".ToString, myFont, Brushes.Black, 47, 20)
        g.DrawString("PAR3".ToString, myFont, Brushes.Black, 130, 20)
        g.DrawString("PAR4".ToString, myFont, Brushes.Black, 198, 20)
        g.DrawString("PAR5".ToString, myFont, Brushes.Black, 268, 20)

        g.DrawString("ﾎﾞｷﾞｰｾｰﾌﾞ率".ToString, myFont, Brushes.Black, 490, 5)
        g.DrawString("TOTAL".ToString, myFont, Brushes.Black, 392, 20)
        g.DrawString("PAR3".ToString, myFont, Brushes.Black, 473, 20)
        g.DrawString("PAR4".ToString, myFont, Brushes.Black, 543, 20)
        g.DrawString("PAR5".ToString, myFont, Brushes.Black, 615, 20)

        For n = 1 To 2
            ' A rate from 0 to 1 becomes a sweep in whole degrees, so 0.6 gives 216. The slice
            ' starts at 270 degrees, the top of the circle, because GDI+ measures angles clockwise
            ' from the positive x-axis.
            pAngle(n) = allRitu(n) * 360
            g.FillPie(myBrush, 40 + (n - 1) * 345, 40, 50, 50, 270, pAngle(n))
            g.DrawEllipse(myPen, 40 + (n - 1) * 345, 40, 50, 50)
            ' The percent format multiplies by 100, so 0.6 prints as 60.0%.
            g.DrawString(Format(allRitu(n), "##0.0%").ToString, myFont, Brushes.Black, 55 + (n - 1) * 345, 95)
        Next

        'パー・ボギー率計算
        Dim par(2, 3) As Single
        ' In par, row 0 counts holes played, row 1 holes at par or better and row 2 holes at par
        ' plus one or better. Columns 1 to 3 stand for par 3, 4 and 5 (iPar - 2); column 0 stays
        ' unused.
        Dim pr(2, 3) As Single
        Dim sr(2, 3) As Integer

        For i = 1 To playct
            p_id = i
            Call syosai()
            For iPar = 3 To 5
                ' Each icol is checked in three nine-hole blocks: par in cData columns 3, 8 and
                ' 13, score in pData column 3 at rows icol, icol + 9 and icol + 18. A hole with
                ' empty score text is left out of every count.
                For icol = 1 To 9
                    '合計
                    If cData(icol, 3) = iPar And pData(icol, 3) <> "" Then
                        par(0, iPar - 2) = par(0, iPar - 2) + 1
                        ' Example: a par 4 scored 5 raises row 0 and row 2 of column 2, but not
                        ' row 1.
                        If Val(pData(icol, 3)) <= iPar Then
                            par(1, iPar - 2) = par(1, iPar - 2) + 1
                        End If
                        If Val(pData(icol, 3)) <= iPar + 1 Then
                            par(2, iPar - 2) = par(2, iPar - 2) + 1
                        End If
                    End If
                    If cData(icol, 8) = iPar And pData(icol + 9, 3) <> "" Then
                        par(0, iPar - 2) = par(0, iPar - 2) + 1
                        If Val(pData(icol + 9, 3)) <= iPar Then
                            par(1, iPar - 2) = par(1, iPar - 2) + 1
                        End If
                        If Val(pData(icol + 9, 3)) <= iPar + 1 Then
                            par(2, iPar - 2) = par(2, iPar - 2) + 1
                        End If
                    End If
                    If Val(cData(icol, 13)) = iPar And pData(icol + 18, 3) <> "" Then
                        par(0, iPar - 2) = par(0, iPar - 2) + 1
                        If Val(pData(icol + 18, 3)) <= iPar Then
                            par(1, iPar - 2) = par(1, iPar - 2) + 1
                        End If
                        If Val(pData(icol + 18, 3)) <= iPar + 1 Then
                            par(2, iPar - 2) = par(2, iPar - 2) + 1
                        End If
                    End If

                Next icol
            Next iPar
        Next i

        For i = 1 To 2
            For iPar = 1 To 3
                If par(0, iPar) <> 0 Then
                    ' A par value with no played holes keeps a rate of 0 instead of dividing by
                    ' zero, so its pie is drawn empty and labelled 0.0%.
                    pr(i, iPar) = par(i, iPar) / par(0, iPar)
                End If
                sr(i, iPar) = pr(i, iPar) * 360
                ' On the left, the PAR3, PAR4 and PAR5 pies sit at x = 120, 190 and 260, and each
                ' label sits at 60 + iPar * 70 (130, 200, 270). The bogey group is shifted 345
                ' pixels right.
                g.FillPie(myBrush, 120 + (iPar - 1) * 70 + (i - 1) * 345, 40, 50, 50, 270, sr(i, iPar))
                g.DrawEllipse(myPen, 120 + (iPar - 1) * 70 + (i - 1) * 345, 40, 50, 50)
                g.DrawString(Format(pr(i, iPar), "##0.0%").ToString, myFont, Brushes.Black, 60 + iPar * 70 + (i - 1) * 345, 95)
            Next iPar
        Next i

        g.Dispose()


        '★ヤーセーブ描写
        With pbSave2
            ' Bitmap オブジェクトを作成し PictureBox に対応付ける
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal

            '描画するグラフィックスオブジェクトの取得
            g = Graphics.FromImage(.Image)
        End With

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        'パー率
        Dim myColorP As Color = Color.FromArgb(100, 100, 255)
        ' Blue marks the par-save rate and red the bogey-save rate, in both the legend lines and
        ' the bars.
        Dim myPenP As New Pen(myColorP, 3)
        'ボギー率
        Dim myColorB As Color = Color.FromArgb(255, 100, 100)
        Dim myPenB As New Pen(myColorB, 3)
        'パー率
        Dim myColorP2 As Color = Color.FromArgb(128, 128, 255)
        Dim myBrushP As New SolidBrush(myColorP2)
        'ボギー率
        Dim myColorB2 As Color = Color.FromArgb(255, 77, 77)
        Dim myBrushB As New SolidBrush(myColorB2)

        ' Rows 1 to 9 of yardPar are yardage bands. Columns 0 to 2 mean the same as in par: holes
        ' played, at par or better, and at par plus one or better.
        Dim yardPar(9, 4) As Single
        Dim yardSr(9, 4) As Integer
        Dim yardPr(9, 4) As Single
        'パー
        For n = 1 To playct
            p_id = n
            Call syosai()
            ' i picks the nine-hole block: yardage comes from cData column 2 + i * 5 (2, 7, 12),
            ' par from column 3 + i * 5 (3, 8, 13), and the score from pData row icol + i * 9.
            For i = 0 To 2
                For icol = 1 To 9
                    ' Holes fall into nine bands: up to 150 yards, then 50-yard steps up to 500,
                    ' then above 500. Val of empty text is 0, so a blank yardage lands in band 1.
                    If Val(cData(icol, 2 + i * 5)) <= 150 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(1, 0) = yardPar(1, 0) + 1
                            ' Par here is the hole's own value from cData, so a par 4 scored 5
                            ' counts in column 2 only.
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(1, 1) = yardPar(1, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(1, 2) = yardPar(1, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 150 And Val(cData(icol, 2 + i * 5)) <= 200 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(2, 0) = yardPar(2, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(2, 1) = yardPar(2, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(2, 2) = yardPar(2, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 200 And Val(cData(icol, 2 + i * 5)) <= 250 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(3, 0) = yardPar(3, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(3, 1) = yardPar(3, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(3, 2) = yardPar(3, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 250 And Val(cData(icol, 2 + i * 5)) <= 300 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(4, 0) = yardPar(4, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(4, 1) = yardPar(4, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(4, 2) = yardPar(4, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 300 And Val(cData(icol, 2 + i * 5)) <= 350 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(5, 0) = yardPar(5, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(5, 1) = yardPar(5, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(5, 2) = yardPar(5, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 350 And Val(cData(icol, 2 + i * 5)) <= 400 Then
                        ' Example: a 375-yard hole passes the > 350 and <= 400 test and is counted
                        ' in band 6.
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(6, 0) = yardPar(6, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(6, 1) = yardPar(6, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(6, 2) = yardPar(6, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 400 And Val(cData(icol, 2 + i * 5)) <= 450 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(7, 0) = yardPar(7, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(7, 1) = yardPar(7, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(7, 2) = yardPar(7, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 450 And Val(cData(icol, 2 + i * 5)) <= 500 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(8, 0) = yardPar(8, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(8, 1) = yardPar(8, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(8, 2) = yardPar(8, 2) + 1
                            End If
                        End If
                    ElseIf Val(cData(icol, 2 + i * 5)) > 500 Then
                        If pData(icol + i * 9, 3) <> "" Then
                            yardPar(9, 0) = yardPar(9, 0) + 1
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) Then
                                yardPar(9, 1) = yardPar(9, 1) + 1
                            End If
                            If Val(pData(icol + i * 9, 3)) <= Val(cData(icol, 3 + i * 5)) + 1 Then
                                yardPar(9, 2) = yardPar(9, 2) + 1
                            End If
                        End If
                    End If
                Next icol
            Next i

        Next n

        g.DrawString("ヤード別セーブ率".ToString, myFont, Brushes.Black, 5, 5)
        g.DrawString("パーセーブ率".ToString, myFont, Brushes.Black, 475, 10)
        g.DrawString("ボギーセーブ率".ToString, myFont, Brushes.Black, 585, 10)

        myPenP.Width = 6
        myPenB.Width = 6
        ' The legend pairs each series with a 6-pixel-wide line in its colour.
        g.DrawLine(myPenP, 440, 15, 470, 15)
        g.DrawLine(myPenB, 550, 15, 580, 15)

        myPenP.Width = 3
        myPenB.Width = 3
        ' The y-axis runs along x = 20 and the baseline along y = 180; bars grow upward from the
        ' baseline.
        g.DrawLine(Pens.Black, 20, 20, 20, 180)
        g.DrawLine(Pens.Black, 20, 180, 690, 180)

        Dim ymax As Integer
        Dim dans As Single
        ymax = 100
        ' dans is pixels per percentage point: 150 / 100 = 1.5, so 100% reaches y = 30.
        dans = 150 / ymax

        For iPar = 0 To ymax Step 20
            ' Grid lines fall every 20 points, at y = 180, 150, 120, 90, 60 and 30. The label x
            ' moves left as the number gains digits, so the labels end at about the same right
            ' edge.
            g.DrawLine(Pens.Black, 20, 180 - iPar * dans, 690, 180 - iPar * dans)
            If iPar >= 100 Then
                g.DrawString(iPar, myFont, Brushes.Black, 0, 175 - iPar * dans)
            ElseIf iPar >= 10 And iPar < 100 Then
                g.DrawString(iPar, myFont, Brushes.Black, 5, 175 - iPar * dans)
            Else
                g.DrawString(iPar, myFont, Brushes.Black, 10, 175 - iPar * dans)
            End If
        Next iPar
        For i = 1 To 9
            ' A band with no played holes keeps zero rates and heights, giving an empty bar
            ' labelled 0.0%.
            If yardPar(i, 0) <> 0 Then
                yardPr(i, 1) = yardPar(i, 1) / yardPar(i, 0)
                ' Bar height is rate * 1.5 * 100 pixels, stored as Integer. A 0.6 rate gives 90,
                ' so the bar spans y = 90 to 180.
                yardSr(i, 1) = yardPr(i, 1) * dans * 100
                yardPr(i, 2) = yardPar(i, 2) / yardPar(i, 0)
                yardSr(i, 2) = yardPr(i, 2) * dans * 100
            End If
            ' Bands are 74 pixels apart. In each band the par bar starts at 42 + (i - 1) * 74 and
            ' the bogey bar 33 pixels to its right, both 20 pixels wide.
            g.FillRectangle(myBrushP, 42 + (i - 1) * 74, 180 - yardSr(i, 1), 20, yardSr(i, 1))
            g.DrawString(Format(yardPr(i, 1), "##0.0%").ToString, myFont, Brushes.Black, 42 + (i - 1) * 74, 185)
            g.FillRectangle(myBrushB, 75 + (i - 1) * 74, 180 - yardSr(i, 2), 20, yardSr(i, 2))
            g.DrawString(Format(yardPr(i, 2), "##0.0%").ToString, myFont, Brushes.Black, 75 + (i - 1) * 74, 185)
        Next i

        g.Dispose()
        myPen.Dispose()
        myBrush.Dispose()
        myPenP.Dispose()
        myPenB.Dispose()
        myBrushP.Dispose()
        myBrushB.Dispose()
        myFont.Dispose()

        '各値設定
        txtHole1.Text = par(0, 1) + par(0, 2) + par(0, 3) & "ホール中"
        ' + binds tighter than &, so the three par counts are summed first and then joined to the
        ' suffix. txtHole1_1 to txtHole4_1 repeat the same four values.
        txtHole2.Text = par(0, 1) & "ホール中"
        txtHole3.Text = par(0, 2) & "ホール中"
        txtHole4.Text = par(0, 3) & "ホール中"

        txtHole1_1.Text = par(0, 1) + par(0, 2) + par(0, 3) & "ホール中"
        txtHole2_1.Text = par(0, 1) & "ホール中"
        txtHole3_1.Text = par(0, 2) & "ホール中"
        txtHole4_1.Text = par(0, 3) & "ホール中"

        ' Boxes ending in 1 hold totals over par 3, 4 and 5, while 2, 3 and 4 hold par 3, par 4
        ' and par 5. Ps boxes take row 1 and Bs boxes take row 2.
        txtPs1.Text = par(1, 1) + par(1, 2) + par(1, 3)
        txtBs1.Text = par(2, 1) + par(2, 2) + par(2, 3)
        txtPs2.Text = par(1, 1)
        txtBs2.Text = par(2, 1)
        txtPs3.Text = par(1, 2)
        txtBs3.Text = par(2, 2)
        txtPs4.Text = par(1, 3)
        txtBs4.Text = par(2, 3)

        ' Boxes 5 to 13 follow yardage bands 1 to 9 in order. txtPs and txtBs take columns 1 and 2
        ' of the same bands.
        txtHole5.Text = yardPar(1, 0) & "ホール中"
        txtHole6.Text = yardPar(2, 0) & "ホール中"
        txtHole7.Text = yardPar(3, 0) & "ホール中"
        txtHole8.Text = yardPar(4, 0) & "ホール中"
        txtHole9.Text = yardPar(5, 0) & "ホール中"
        txtHole10.Text = yardPar(6, 0) & "ホール中"
        txtHole11.Text = yardPar(7, 0) & "ホール中"
        txtHole12.Text = yardPar(8, 0) & "ホール中"
        txtHole13.Text = yardPar(9, 0) & "ホール中"

        txtPs5.Text = yardPar(1, 1)
        txtPs6.Text = yardPar(2, 1)
        txtPs7.Text = yardPar(3, 1)
        txtPs8.Text = yardPar(4, 1)
        txtPs9.Text = yardPar(5, 1)
        txtPs10.Text = yardPar(6, 1)
        txtPs11.Text = yardPar(7, 1)
        txtPs12.Text = yardPar(8, 1)
        txtPs13.Text = yardPar(9, 1)
        txtBs5.Text = yardPar(1, 2)
        txtBs6.Text = yardPar(2, 2)
        txtBs7.Text = yardPar(3, 2)
        txtBs8.Text = yardPar(4, 2)
        txtBs9.Text = yardPar(5, 2)
        txtBs10.Text = yardPar(6, 2)
        txtBs11.Text = yardPar(7, 2)
        txtBs12.Text = yardPar(8, 2)
        txtBs13.Text = yardPar(9, 2)

    End Sub

End Class
