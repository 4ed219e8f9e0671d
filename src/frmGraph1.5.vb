' A partial Windows Forms class that draws three putting charts from every round and shows the
' figures beside them. Putt loops over rounds 1 to playct, and each time sets p_id and calls
' syosai and CalcSco, which fill the shared values it reads (ggpu, ggs, pData, ppData). It then
' draws a line chart of putts per round, a pie of how many holes took 0, 1, 2, 3 or more putts,
' and a pie of putts against the rest of the score. The shared offset atai2 chooses which 10
' rounds the line chart shows, and the two buttons shift it by one round and redraw.
Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Redraws all three picture boxes and their text boxes from scratch, so it can be called again
    ''' at any time, such as after atai2 changes.
    ''' </summary>
    Private Sub Putt()
        '配列の追加
        Dim SuStart As Color = Color.FromArgb(100, 100, 255)
        Dim SuEnd As Color = Color.FromArgb(255, 100, 100)

        Dim DrawPen1 As New Pen(Color.Black, 1)

        DrawPen1.DashStyle = Drawing2D.DashStyle.Dot ''スタイルをドットに設定

        Dim DrawPen3 As New Pen(SuStart, 3)
        Dim DrawPen4 As New Pen(SuEnd, 3)
        ' These arrays are 1-based and indexed by round number, and slot 0 is never used.
        Dim pu(1000) As Integer
        Dim ppu(1000) As Single
        Dim su(1000) As Single
        ' The "2" arrays hold at most 10 rounds, and slot n is plotted in column n, so unused
        ' slots stay 0.
        Dim pu2(10) As Integer
        Dim ppu2(10) As Single
        Dim su2(10) As Single
        Dim PlayerName(10) As String


        Dim mins As Integer
        Dim fot As Integer
        Dim tate As Integer
        Dim tate3 As Single
        Dim minus As Integer

        Dim A1 As Single
        Dim B1 As Single
        Dim C1 As Single

        'グラフ領域
        With Me.pbPut1
            ' A new bitmap on each call throws away the previous drawing.
            .Image = New Bitmap(CType(.Size.Width, Integer), _
            CType(.Size.Height, Integer))
            .SizeMode = PictureBoxSizeMode.Normal
        End With

        'グラフィックスコンテナ作成
        Dim g As Drawing.Graphics
        g = Drawing.Graphics.FromImage(Me.pbPut1.Image)

        'グラフィックス領域
        g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias


        For plac = 1 To playct
            p_id = CType(plac, Integer)
            Call syosai()
            Call CalcSco()
            pu(plac) = ggpu
            su(plac) = ggpu / 18
            ' ppu(plac) is the running average of rounds 1..plac, e.g. putts 34 then 30 give
            ' ppu(1)=34 and ppu(2)=32.
            For plac2 = 1 To plac
                ppu(plac) = ppu(plac) + pu(plac2)
            Next
            ppu(plac) = ppu(plac) / plac
        Next

        If playct < 11 Then
            For plac = 1 To playct
                pu2(plac) = pu(plac)
                ppu2(plac) = ppu(plac)
                su2(plac) = su(plac)
                PlayerName(plac) = Mid(ppData(plac, 2, 1), 6, 5)
            Next
            tate = playct
            btnLeft1.Enabled = False
            btnRight1.Enabled = False
        Else
            Dim plac2 As Integer
            plac2 = 0
            ' Takes 10 consecutive rounds ending at playct+atai2; with playct=15, atai2=0 shows
            ' rounds 6..15, and atai2=-2 shows rounds 4..13.
            For plac = playct - 9 + atai2 To playct + atai2
                plac2 = plac2 + 1
                pu2(plac2) = pu(plac)
                ppu2(plac2) = ppu(plac)
                su2(plac2) = su(plac)
                PlayerName(plac2) = Mid(ppData(plac, 2, 1), 6, 5)
            Next

            ' Left stays enabled only while an earlier round exists (first shown round above 1),
            ' and Right only while atai2 is below 0, so the window never leaves 1..playct.
            If playct + atai2 <= 10 Then
                btnLeft1.Enabled = False
            Else
                btnLeft1.Enabled = True
            End If
            If atai2 > -1 Then
                btnRight1.Enabled = False
            Else
                btnRight1.Enabled = True
            End If
            tate = 10
        End If

        ' The maximum is taken over every round, not only the window, so the vertical scale stays
        ' the same while scrolling.
        For plac = 1 To playct
            If mins < pu(plac) Then
                mins = pu(plac)
            End If
        Next

        ' Starting at 70 caps the minimum at 70 even if every round has more putts.
        minus = 70
        For plac = 1 To playct
            If minus > pu(plac) Then
                minus = pu(plac)
            End If
        Next

        ' Rounds the maximum up and the minimum down to tens, e.g. max 36 gives 40 and min 28
        ' gives Fix(1.8)*10 = 10.
        mins = Fix((mins + 10) / 10)
        mins = mins * 10

        minus = Fix((minus - 10) / 10)
        minus = minus * 10

        ' The plot area is 120 pixels high (y 150 up to 30), so tate3 is pixels per putt; a range
        ' of 10..40 gives 4.
        tate3 = 120 / (mins - minus)   ''タテ参考
        fot = mins - minus ''ゲームのタテ

        g.DrawLine(System.Drawing.Pens.Black, 40, 25, 40, 150)
        g.DrawLine(System.Drawing.Pens.Black, 40, 150, 600, 150)

        g.DrawString("パット".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 475, 10)
        g.DrawString("平均パット".ToString, New Font("MS UI Gothic", 9), Brushes.Black, 545, 10)

        ' Thick pens draw the legend samples (blue for putts, red for average), and the width goes
        ' back to 3 for the data lines.
        DrawPen3.Width = 6
        DrawPen4.Width = 6

        g.DrawLine(DrawPen3, 440, 15, 470, 15)
        g.DrawLine(DrawPen4, 510, 15, 540, 15)

        'ペンの太さを3に戻しておく
        DrawPen3.Width = 3
        DrawPen4.Width = 3

        For plac = 0 To fot Step 10
            g.DrawLine(DrawPen1, 40, 150 - plac * tate3, 600, 150 - plac * tate3)
            ' Because one operand is numeric, + adds rather than joins, so the labels read minus,
            ' minus+10, and so on up to mins.
            g.DrawString(CType(minus + plac.ToString, String), New Font("MS UI Gothic", 9), Brushes.Black, 20, 142 - plac * tate3)

        Next
        For plac = 1 To tate
            ' Columns are 54 pixels apart, starting at x=90, one per shown round.
            g.DrawLine(DrawPen1, 90 + (plac - 1) * 54, 25, 90 + (plac - 1) * 54, 150)
        Next
        For plac = 1 To tate
            g.DrawString(PlayerName(plac).ToString, New Font("MS UI Gothic", 9), Brushes.Black, CType(75 + (plac - 1) * 54, Single), 157)
        Next

        ' With a single round there is no segment to draw, so a 4-pixel dash at the column marks
        ' each value.
        If tate = 1 Then
            g.DrawLine(DrawPen4, 88, CType(150 - (ppu2(1) - minus) * tate3, Single), _
            92, CType(150 - (ppu2(1) - minus) * tate3, Single))
            g.DrawLine(DrawPen3, 88, CType(150 - (pu2(1) - minus) * tate3, Single), _
            92, CType(150 - (pu2(1) - minus) * tate3, Single))


        Else
            ' Each value v maps to y = 150 - (v - minus) * tate3, e.g. 34 putts with minus 10 and
            ' tate3 4 gives y 54.
            For plac = 1 To tate - 1
                g.DrawLine(DrawPen4, CType(90 + (plac - 1) * 54, Single),
                           CType(150 - (ppu2(plac) - minus) * tate3, Single), _
                           CType(90 + (plac) * 54, Single), _
                           CType(150 - (ppu2(plac + 1) - minus) * tate3, Single))

                g.DrawLine(DrawPen3, CType(90 + (plac - 1) * 54, Single), _
                        CType(150 - (pu2(plac) - minus) * tate3, Single), _
                           CType(90 + plac * 54, Single), _
                         CType(150 - (pu2(plac + 1) - minus) * tate3, Single))
            Next
        End If

        ' Nothing for an Integer is 0, so a slot with 0 putts or with no round is skipped, and its
        ' box keeps its previous text.
        If pu2(1) <> Nothing Then ps1.Text = CType(pu2(1), String)
        If pu2(2) <> Nothing Then ps2.Text = CType(pu2(2), String)
        If pu2(3) <> Nothing Then ps3.Text = CType(pu2(3), String)
        If pu2(4) <> Nothing Then ps4.Text = CType(pu2(4), String)
        If pu2(5) <> Nothing Then ps5.Text = CType(pu2(5), String)
        If pu2(6) <> Nothing Then ps6.Text = CType(pu2(6), String)
        If pu2(7) <> Nothing Then ps7.Text = CType(pu2(7), String)
        If pu2(8) <> Nothing Then ps8.Text = CType(pu2(8), String)
        If pu2(9) <> Nothing Then ps9.Text = CType(pu2(9), String)
        If pu2(10) <> Nothing Then ps10.Text = CType(pu2(10), String)

        If pu2(1) <> Nothing Then hp1.Text = Format(ppu2(1), "##0.0")
        If pu2(2) <> Nothing Then hp2.Text = Format(ppu2(2), "##0.0")
        If pu2(3) <> Nothing Then hp3.Text = Format(ppu2(3), "##0.0")
        If pu2(4) <> Nothing Then hp4.Text = Format(ppu2(4), "##0.0")
        If pu2(5) <> Nothing Then hp5.Text = Format(ppu2(5), "##0.0")
        If pu2(6) <> Nothing Then hp6.Text = Format(ppu2(6), "##0.0")
        If pu2(7) <> Nothing Then hp7.Text = Format(ppu2(7), "##0.0")
        If pu2(8) <> Nothing Then hp8.Text = Format(ppu2(8), "##0.0")
        If pu2(9) <> Nothing Then hp9.Text = Format(ppu2(9), "##0.0")
        If pu2(10) <> Nothing Then hp10.Text = Format(ppu2(10), "##0.0")

        ' These boxes show putts per hole (round putts divided by 18).
        If pu2(1) <> Nothing Then hpp1.Text = Format(su2(1), "##0.0")
        If pu2(2) <> Nothing Then hpp2.Text = Format(su2(2), "##0.0")
        If pu2(3) <> Nothing Then hpp3.Text = Format(su2(3), "##0.0")
        If pu2(4) <> Nothing Then hpp4.Text = Format(su2(4), "##0.0")
        If pu2(5) <> Nothing Then hpp5.Text = Format(su2(5), "##0.0")
        If pu2(6) <> Nothing Then hpp6.Text = Format(su2(6), "##0.0")
        If pu2(7) <> Nothing Then hpp7.Text = Format(su2(7), "##0.0")
        If pu2(8) <> Nothing Then hpp8.Text = Format(su2(8), "##0.0")
        If pu2(9) <> Nothing Then hpp9.Text = Format(su2(9), "##0.0")
        If pu2(10) <> Nothing Then hpp10.Text = Format(su2(10), "##0.0")


        g.Dispose()

        '******************************************************************************
        'グラフ領域
        With Me.pbPut2
            .Image = New Bitmap(CType(.Size.Width, Integer), _
            CType(.Size.Height, Integer))
            .SizeMode = PictureBoxSizeMode.Normal
        End With

        'グラフィックスコンテナ作成
        g = Drawing.Graphics.FromImage(Me.pbPut2.Image)

        'グラフィックス領域
        g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias

        ' Slots 1 to 5 count holes with 0, 1, 2, 3 and more than 3 putts, summed over all rounds.
        Dim myPt(7) As Integer
        Dim myPc(7) As Single
        Dim myAng(7) As Single
        Dim myDg(7) As Integer
        Dim myLen As Integer

        For plac = 1 To playct
            p_id = CType(plac, Integer)
            Call syosai()
            ' Rows 1 to 27 of pData column 4 are read, and blank entries are skipped.
            For plac2 = 1 To 27
                If pData(plac2, 4) <> "" Then
                    If Val(pData(plac2, 4)) = 0 Then myPt(1) = myPt(1) + 1
                    If Val(pData(plac2, 4)) = 1 Then myPt(2) = myPt(2) + 1
                    If Val(pData(plac2, 4)) = 2 Then myPt(3) = myPt(3) + 1
                    If Val(pData(plac2, 4)) = 3 Then myPt(4) = myPt(4) + 1
                    If Val(pData(plac2, 4)) > 3 Then myPt(5) = myPt(5) + 1
                End If
            Next
        Next

        myLen = myPt(1) + myPt(2) + myPt(3) + myPt(4) + myPt(5)

        For plac = 1 To 5
            ' Integer / Integer gives a floating result here, and each angle is rounded on its
            ' own, so the five slices can add up to a degree or two more or less than 360.
            myPc(plac) = myPt(plac) / myLen
            myDg(plac) = CType(myPc(plac) * 360, Integer)
        Next
        txtPus1.Text = CType(myPt(1), String)
        txtPus2.Text = CType(myPt(2), String)
        txtPus3.Text = CType(myPt(3), String)
        txtPus4.Text = CType(myPt(4), String)
        txtPus5.Text = CType(myPt(5), String)
        txtPpp1.Text = Format(myPc(1), "##0.0%")
        txtPpp2.Text = Format(myPc(2), "##0.0%")
        txtPpp3.Text = Format(myPc(3), "##0.0%")
        txtPpp4.Text = Format(myPc(4), "##0.0%")
        txtPpp5.Text = Format(myPc(5), "##0.0%")

        Dim mycolor(5) As Color
        For plac = 1 To 5
            ' Colours run from (215,40,255) for slot 1 to (55,200,255) for slot 5.
            mycolor(plac) = Color.FromArgb(255 - plac * 40, plac * 40, 255)
        Next
        Dim myBrush1 As New SolidBrush(mycolor(1))
        Dim myBrush2 As New SolidBrush(mycolor(2))
        Dim myBrush3 As New SolidBrush(mycolor(3))
        Dim myBrush4 As New SolidBrush(mycolor(4))
        Dim myBrush5 As New SolidBrush(mycolor(5))
        ' GDI+ measures angles clockwise from 3 o'clock, so 270 starts the first slice at 12
        ' o'clock.
        g.FillPie(myBrush1, 0, 0, 140, 140, 270, myDg(1))
        ' Each slice starts at 270 plus the angle already used, and subtracting 90 instead once
        ' that sum reaches 90 is the same angle kept under 360, e.g. a first slice of 120 puts the
        ' second start at 30.
        If myDg(1) >= 90 Then
            g.FillPie(myBrush2, 0, 0, 140, 140, myDg(1) - 90, myDg(2))
        Else
            g.FillPie(myBrush2, 0, 0, 140, 140, 270 + myDg(1), myDg(2))
        End If
        If myDg(1) + myDg(2) >= 90 Then
            g.FillPie(myBrush3, 0, 0, 140, 140, myDg(1) + myDg(2) - 90, myDg(3))
        Else
            g.FillPie(myBrush3, 0, 0, 140, 140, 270 + myDg(1) + myDg(2), myDg(3))
        End If
        If myDg(1) + myDg(2) + myDg(3) >= 90 Then
            g.FillPie(myBrush4, 0, 0, 140, 140, myDg(1) + myDg(2) + myDg(3) - 90, myDg(4))
        Else
            g.FillPie(myBrush4, 0, 0, 140, 140, 270 + myDg(1) + myDg(2) + myDg(3), myDg(4))
        End If
        If myDg(1) + myDg(2) + myDg(3) + myDg(4) >= 90 Then
            g.FillPie(myBrush5, 0, 0, 140, 140, myDg(1) + myDg(2) + myDg(3) + myDg(4) - 90, myDg(5))
        Else
            g.FillPie(myBrush5, 0, 0, 140, 140, 270 + myDg(1) + myDg(2) + myDg(3) + myDg(4), myDg(5))
        End If

        ' Legend swatches, top to bottom, match the five buckets in order.
        g.FillRectangle(myBrush1, 150, 50, 20, 10)
        g.FillRectangle(myBrush2, 150, 68, 20, 10)
        g.FillRectangle(myBrush3, 150, 86, 20, 10)
        g.FillRectangle(myBrush4, 150, 104, 20, 10)
        g.FillRectangle(myBrush5, 150, 121, 20, 10)

        g.Dispose()

        '*******************************************************
        'グラフ領域
        With Me.pbPut3
            .Image = New Bitmap(CType(.Size.Width, Integer), _
            CType(.Size.Height, Integer))
            .SizeMode = PictureBoxSizeMode.Normal
        End With

        'グラフィックスコンテナ作成
        g = Drawing.Graphics.FromImage(Me.pbPut3.Image)

        'グラフィックス領域
        g.SmoothingMode = Drawing.Drawing2D.SmoothingMode.AntiAlias


        Dim backDouble As Single
        Dim forDouble As Single
        Dim shuta As Single

        Dim listBrush As New SolidBrush(SuStart)
        Dim listBrush2 As New SolidBrush(SuEnd)
        For plac = 1 To playct
            p_id = CType(plac, Integer)
            Call syosai()
            Call CalcSco()
            ' Adds up ggs minus ggpu and ggpu over all rounds, and both become per-round averages
            ' below.
            shuta = shuta + (ggs - ggpu)
            backDouble = backDouble + ggpu
        Next

        shuta = shuta / playct
        backDouble = backDouble / playct

        ' The two shares add up to 1, so the two slices fill the circle.
        forDouble = shuta / (shuta + backDouble)
        B1 = backDouble / (shuta + backDouble)

        A1 = forDouble * 360
        C1 = B1 * 360

        g.FillPie(listBrush, 0, 0, 140, 140, 270, A1)
        ' Uses the same start-angle wrapping as the distribution pie.
        If A1 >= 90 Then
            g.FillPie(listBrush2, 0, 0, 140, 140, A1 - 90, C1)
        Else
            g.FillPie(listBrush2, 0, 0, 140, 140, 270 + A1, C1)
        End If

        g.Dispose()

        shuthi1.Text = Format(forDouble, "##0.0%")
        puthi1.Text = Format(B1, "##0.0%")
        ' Average putts per hole, e.g. 32 per round gives 1.78, and "#.00" prints no leading zero
        ' below 1.
        txtHolePut.Text = Format(backDouble / 18, "#.00")

    End Sub
    ''' <summary>
    ''' Moves the line-chart window one round earlier, and the button is enabled only when such a
    ''' round exists.
    ''' </summary>
    Private Sub btnLeft1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft1.Click
        atai2 = atai2 - 1
        Call Putt()
    End Sub

    ''' <summary>
    ''' Moves the window one round later, and the button is enabled only while atai2 is below 0.
    ''' </summary>
    Private Sub btnRight1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight1.Click
        atai2 = atai2 + 1

        Call Putt()

    End Sub
End Class
