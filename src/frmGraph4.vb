''' <summary>
''' Shows the 対戦成績 for the name held in doMei as win/loss/draw totals, an average difference and a
''' two-line chart. Taisen does all the work and runs on load and again after each scroll button. It
''' scans dData for rows whose column 4 equals doMei and pairs each with a ppData entry to get a ggs
''' value. It then fills the summary boxes, draws up to ten rounds on a new bitmap, and fills and
''' colours the sc1–sc10 and hs1–hs10 boxes. atai6 is the only state kept between calls, and it
''' picks which ten rounds appear.
''' </summary>
Public Class frmGraph4

    ''' <summary>
    ''' Offset of the last shown round from the newest one: 0 shows the latest window, and each step
    ''' below 0 moves the window one round earlier.
    ''' </summary>
    Dim atai6 As Integer
    ''' <summary>
    ''' Sets the caption and name box, then draws with atai6 still at its default of 0, so the
    ''' newest rounds show first.
    ''' </summary>
    Private Sub frmGraph4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = modCommon.Dai & " - 対戦成績 - " & doMei
        txtDoMei.Text = doMei
        Call Taisen()
    End Sub
    Private Sub Taisen()

        Dim i As Integer
        Dim j As Integer
        Dim arSyo(4) As Integer
        ' Rows 1..retu hold one round each: column 1 is the dData score sum and column 2 is ggs.
        ' Row 0 is never used, and arSyo uses only indices 2, 3 and 4.
        Dim arData(1000, 2) As Integer
        Dim grap As Graphics
        Dim yAtai As Single
        Dim gosa As Single
        Dim ke As Single
        Dim SyoMm(10) As String
        Dim arMm(1000) As String
        Dim maxData, minData As Integer
        Dim retu, retu1 As Integer
        Dim taisen As Integer
        Dim jibun As Integer
        Dim syori As Single
        Dim Win, Lose, Rin As String
        Dim max As Integer
        Dim arSco(10) As Integer
        Dim arHs(10) As Integer
        Dim penHP As New Pen(System.Drawing.Color.Black, 1)
        Dim fntLbl As New Font("MS UI Gothic", 9)
        Dim pt As Single

        penHP.DashStyle = Drawing2D.DashStyle.Dot
        Dim Wn As System.Drawing.Color
        Wn = System.Drawing.Color.FromArgb(CByte(100), CByte(100), CByte(255))
        Dim penWin As New Pen(Wn, 3)

        Dim Ls As System.Drawing.Color
        Ls = System.Drawing.Color.FromArgb(CByte(255), CByte(100), CByte(100))
        Dim penLose As New Pen(Ls, 3)

        '描画先とするImageオブジェクトを作成する
        With pbGraph4
            ' The old bitmap is disposed only after the new one is assigned, so repeated redraws
            ' from the scroll buttons do not pile up undisposed images.
            Dim oldImage As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImage IsNot Nothing Then oldImage.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal

            'ImageオブジェクトのGraphicsオブジェクトを作成する
            grap = Graphics.FromImage(.Image)
        End With

        grap.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
        ' retu counts the matching rows in dData order, and pt adds up column 8 of those rows.
        For i = 1 To dohanct
            If doMei = dData(i, 4) Then
                retu = retu + 1
                pt = pt + Val(dData(i, 8))
                ' p_id must be set before syosai and CalcSco run, because ggs is read right after
                ' them. If more than one ppData row matches, each match adds to the tally and the
                ' last one sets arData. If none matches, column 2 stays 0.
                For kk = 1 To playct
                    If dData(i, 2) = ppData(kk, 2, 1) And dData(i, 3) = ppData(kk, 4, 1) Then
                        p_id = kk
                        Call syosai()
                        Call CalcSco()
                        arData(retu, 2) = ggs
                        ' A lower ggs than the dData sum counts as 勝 in arSyo(2), a higher one as
                        ' 敗 in arSyo(3), and equal as 分 in arSyo(4).
                        If ggs < Val(dData(i, 5)) + Val(dData(i, 6)) Then
                            arSyo(2) = arSyo(2) + 1
                        ElseIf ggs > Val(dData(i, 5)) + Val(dData(i, 6)) Then
                            arSyo(3) = arSyo(3) + 1
                        Else
                            arSyo(4) = arSyo(4) + 1
                        End If
                    End If

                Next kk
                arData(retu, 1) = Val(dData(i, 5)) + Val(dData(i, 6))
                arMm(retu) = Mid(dData(i, 2), 6, 5)
            End If
        Next i
        txtRound.Text = retu
        txtPt.Text = pt
        txtSeiseki.Text = arSyo(2) & "勝" & arSyo(3) & "敗" & arSyo(4) & "分"
        ' The uniform results 全勝, 全敗 and 全分 are handled first, because syori would then print as
        ' "1" or "0", which has no digits after the point.
        syori = arSyo(2) / (arSyo(2) + arSyo(3) + arSyo(4))
        If arSyo(2) <> 0 And arSyo(3) = 0 And arSyo(4) = 0 Then
            txtSyoritu.Text = "全勝"
        ElseIf arSyo(3) <> 0 And arSyo(4) = 0 And arSyo(2) = 0 Then
            txtSyoritu.Text = "全敗"
        ElseIf arSyo(4) <> 0 And arSyo(2) = 0 And arSyo(3) = 0 Then
            txtSyoritu.Text = "全分"
        Else
            ' Reads the win rate digit by digit from its text form. With 5 wins and 3 losses,
            ' syori is 0.625, so Win is "6割", Lose is "2分" and Rin is "5厘". A rate of 0.5 gives
            ' only "5割".
            Win = Mid(syori, 3, 1)
            If Win = "" Then Win = "0"
            Win = Win & "割"
            Lose = Mid(syori, 4, 1)
            If Lose <> "" Then Lose = Lose & "分"
            Rin = Mid(syori, 5, 1)
            If Rin <> "" Then Rin = Rin & "厘"
            txtSyoritu.Text = Win & Lose & Rin
        End If

        ' gosa is the average of the dData sums and ke is the average ggs over all rounds. If ke
        ' is 82.5 and gosa is 80, the box shows "+2.5".
        For k = 1 To retu
            taisen = taisen + arData(k, 1)
            jibun = jibun + arData(k, 2)
        Next k
        gosa = taisen / retu
        ke = jibun / retu
        If ke - gosa > 0 Then
            txtSa.Text = Format((ke - gosa), "+#0.0")
        ElseIf ke - gosa = 0 Then
            txtSa.Text = "±0.0"
        Else
            txtSa.Text = Format((ke - gosa), "#0.0")

        End If


        ' Ten or fewer rounds are all shown and both scroll buttons are disabled. With more
        ' rounds, the window covers the ten rounds ending at retu+atai6. For example, with retu=15
        ' and atai6=0 it shows rounds 6..15. With atai6=-5 it shows rounds 1..10, and Left is
        ' disabled.
        If retu < 11 Then
            For m = 1 To retu
                arSco(m) = arData(m, 2)
                arHs(m) = arData(m, 1)
                SyoMm(m) = arMm(m)
            Next m
            btnLeft.Enabled = False
            btnRight.Enabled = False
            max = retu
        Else
            j = 0
            For m = retu + atai6 - 9 To retu + atai6
                j = j + 1
                arSco(j) = arData(m, 2)
                arHs(j) = arData(m, 1)
                SyoMm(j) = arMm(m)
            Next m
            If retu + atai6 <= 10 Then
                btnLeft.Enabled = False
            Else
                btnLeft.Enabled = True
            End If
            ' Right is allowed only while the window is behind the newest round (atai6 below 0).
            If atai6 > -1 Then
                btnRight.Enabled = False
            Else
                btnRight.Enabled = True
            End If

            max = 10
        End If
        ' The extremes are taken over every round, not just the ten shown, so the scale stays the
        ' same while scrolling. maxData starts at 0 and minData at 100.
        For p = 1 To retu
            If arData(p, 1) > maxData Then
                maxData = arData(p, 1)
            End If
            If arData(p, 2) > maxData Then
                maxData = arData(p, 2)
            End If
        Next p
        minData = 100
        For p2 = 1 To retu
            If arData(p2, 1) < minData Then
                minData = arData(p2, 1)
            End If
            If arData(p2, 2) < minData Then
                minData = arData(p2, 2)
            End If
        Next p2
        ' Pads the range out to multiples of ten. If the maximum is 87, Fix(97/10)*10 gives 90. If
        ' the minimum is 72, Fix(62/10)*10 gives 60. Then retu1 is 30, and yAtai is 220/30, about
        ' 7.33 pixels per point.
        maxData = Fix((maxData + 10) / 10)
        maxData = maxData * 10
        minData = Fix((minData - 10) / 10)
        minData = minData * 10
        retu1 = maxData - minData
        yAtai = 220 / retu1

        grap.DrawLine(Pens.Black, 50, 20, 50, 250)
        grap.DrawLine(Pens.Black, 50, 250, 610, 250)
        grap.DrawString("あなた".ToString, fntLbl, Brushes.Black, 420, 3)
        grap.DrawString(doMei.ToString, fntLbl, Brushes.Black, 520, 3)
        penWin.Width = 6
        penLose.Width = 6
        grap.DrawLine(penWin, 380, 9, 410, 9)
        grap.DrawLine(penLose, 480, 9, 510, 9)
        penWin.Width = 3
        penLose.Width = 3
        ' Draws a dotted gridline every 20 points above minData at y = 250 - nn*yAtai, labelled
        ' with minData+nn. Labels of 100 or more start further left to make room for the third
        ' digit.
        For nn = 0 To retu1 Step 20

            grap.DrawLine(penHP, 50, 250 - (nn * yAtai), 610, 250 - (nn * yAtai))
            If nn + minData >= 100 Then
                grap.DrawString(minData + nn.ToString, fntLbl, Brushes.Black, 23, 242 - (nn * yAtai))
            Else
                grap.DrawString(minData + nn.ToString, fntLbl, Brushes.Black, 30, 242 - (nn * yAtai))
            End If
        Next nn
        ' Column l is centred at x = 48+53*l, and its label is the five characters of dData column
        ' 2 starting at position 6.
        For l = 1 To max
            grap.DrawLine(penHP, 48 + (53 * l), 20, 48 + (53 * l), 250)
            grap.DrawString(SyoMm(l).ToString, fntLbl, Brushes.Black, 85 + ((l - 1) * 53), 255)
        Next l
        ' A single round cannot make a line, so a 4-pixel dash is drawn around the first column at
        ' x 101. Both checks agree because max equals retu whenever retu is below 11.
        If retu = 1 Then
            grap.DrawLine(penLose, 99, 250 - ((arHs(1) - minData) * yAtai), 103, 250 - ((arHs(1) - minData) * yAtai))
        Else
            For n = 1 To max - 1
                ' Each value maps to y = 250 - (value - minData)*yAtai, so minData sits on the
                ' x-axis at y 250.
                grap.DrawLine(penLose, 48 + (53 * n), 250 - ((arHs(n) - minData) * yAtai), 48 + (53 * (n + 1)), 250 - ((arHs(n + 1) - minData) * yAtai))
            Next n
        End If
        If max = 1 Then
            grap.DrawLine(penWin, 99, 250 - ((arSco(1) - minData) * yAtai), 103, 250 - ((arSco(1) - minData) * yAtai))
        Else
            For m = 1 To max - 1
                grap.DrawLine(penWin, 48 + (53 * m), 250 - ((arSco(m) - minData) * yAtai), 48 + (53 * (m + 1)), 250 - ((arSco(m + 1) - minData) * yAtai))
            Next m
        End If
        ' A zero means the slot was never filled, because the arrays start at 0, so those boxes
        ' are left as they are.
        If arSco(1) <> 0 Then sc1.Text = arSco(1)
        If arSco(2) <> 0 Then sc2.Text = arSco(2)
        If arSco(3) <> 0 Then sc3.Text = arSco(3)
        If arSco(4) <> 0 Then sc4.Text = arSco(4)
        If arSco(5) <> 0 Then sc5.Text = arSco(5)
        If arSco(6) <> 0 Then sc6.Text = arSco(6)
        If arSco(7) <> 0 Then sc7.Text = arSco(7)
        If arSco(8) <> 0 Then sc8.Text = arSco(8)
        If arSco(9) <> 0 Then sc9.Text = arSco(9)
        If arSco(10) <> 0 Then sc10.Text = arSco(10)

        If arHs(1) <> 0 Then hs1.Text = arHs(1)
        If arHs(2) <> 0 Then hs2.Text = arHs(2)
        If arHs(3) <> 0 Then hs3.Text = arHs(3)
        If arHs(4) <> 0 Then hs4.Text = arHs(4)
        If arHs(5) <> 0 Then hs5.Text = arHs(5)
        If arHs(6) <> 0 Then hs6.Text = arHs(6)
        If arHs(7) <> 0 Then hs7.Text = arHs(7)
        If arHs(8) <> 0 Then hs8.Text = arHs(8)
        If arHs(9) <> 0 Then hs9.Text = arHs(9)
        If arHs(10) <> 0 Then hs10.Text = arHs(10)
        ' In each of the ten slot pairs, the box with the higher value turns LightPink, and both
        ' stay white on a tie.
        If arSco(1) > arHs(1) Then
            sc1.BackColor = Color.LightPink
            hs1.BackColor = Color.White
        ElseIf arSco(1) < arHs(1) Then
            sc1.BackColor = Color.White
            hs1.BackColor = Color.LightPink
        Else
            sc1.BackColor = Color.White
            hs1.BackColor = Color.White
        End If
        If arSco(2) > arHs(2) Then
            sc2.BackColor = Color.LightPink
            hs2.BackColor = Color.White
        ElseIf arSco(2) < arHs(2) Then
            sc2.BackColor = Color.White
            hs2.BackColor = Color.LightPink
        Else
            sc2.BackColor = Color.White
            hs2.BackColor = Color.White
        End If
        If arSco(3) > arHs(3) Then
            sc3.BackColor = Color.LightPink
            hs3.BackColor = Color.White
        ElseIf arSco(3) < arHs(3) Then
            sc3.BackColor = Color.White
            hs3.BackColor = Color.LightPink
        Else
            sc3.BackColor = Color.White
            hs3.BackColor = Color.White
        End If
        If arSco(4) > arHs(4) Then
            sc4.BackColor = Color.LightPink
            hs4.BackColor = Color.White
        ElseIf arSco(4) < arHs(4) Then
            sc4.BackColor = Color.White
            hs4.BackColor = Color.LightPink
        Else
            sc4.BackColor = Color.White
            hs4.BackColor = Color.White
        End If
        If arSco(5) > arHs(5) Then
            sc5.BackColor = Color.LightPink
            hs5.BackColor = Color.White
        ElseIf arSco(5) < arHs(5) Then
            sc5.BackColor = Color.White
            hs5.BackColor = Color.LightPink
        Else
            sc5.BackColor = Color.White
            hs5.BackColor = Color.White
        End If
        If arSco(6) > arHs(6) Then
            sc6.BackColor = Color.LightPink
            hs6.BackColor = Color.White
        ElseIf arSco(6) < arHs(6) Then
            sc6.BackColor = Color.White
            hs6.BackColor = Color.LightPink
        Else
            sc6.BackColor = Color.White
            hs6.BackColor = Color.White
        End If
        If arSco(7) > arHs(7) Then
            sc7.BackColor = Color.LightPink
            hs7.BackColor = Color.White
        ElseIf arSco(7) < arHs(7) Then
            sc7.BackColor = Color.White
            hs7.BackColor = Color.LightPink
        Else
            sc7.BackColor = Color.White
            hs7.BackColor = Color.White
        End If
        If arSco(8) > arHs(8) Then
            sc8.BackColor = Color.LightPink
            hs8.BackColor = Color.White
        ElseIf arSco(8) < arHs(8) Then
            sc8.BackColor = Color.White
            hs8.BackColor = Color.LightPink
        Else
            sc8.BackColor = Color.White
            hs8.BackColor = Color.White
        End If
        If arSco(9) > arHs(9) Then
            sc9.BackColor = Color.LightPink
            hs9.BackColor = Color.White
        ElseIf arSco(9) < arHs(9) Then
            sc9.BackColor = Color.White
            hs9.BackColor = Color.LightPink
        Else
            sc9.BackColor = Color.White
            hs9.BackColor = Color.White
        End If
        If arSco(10) > arHs(10) Then
            sc10.BackColor = Color.LightPink
            hs10.BackColor = Color.White
        ElseIf arSco(10) < arHs(10) Then
            sc10.BackColor = Color.White
            hs10.BackColor = Color.LightPink
        Else
            sc10.BackColor = Color.White
            hs10.BackColor = Color.White
        End If

        ' Only the drawing tools are disposed here. The bitmap stays with pbGraph4 until the next
        ' redraw replaces it.
        penHP.Dispose()
        penWin.Dispose()
        penLose.Dispose()
        fntLbl.Dispose()
        grap.Dispose()
    End Sub

    ''' <summary>
    ''' Moves the window one round earlier and redraws. Taisen disables this button once round 1 is
    ''' in view.
    ''' </summary>
    Private Sub btnLeft_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft.Click
        atai6 = atai6 - 1
        Call Taisen()

    End Sub

    ''' <summary>
    ''' Moves the window one round later and redraws. Taisen disables this button once the newest
    ''' round is in view.
    ''' </summary>
    Private Sub btnRight_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight.Click
        atai6 = atai6 + 1
        Call Taisen()

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()

    End Sub
End Class
