' Builds a monthly bar chart for the year held in kinen. getuji1 loads each record in turn by
' setting p_id and calling syosai and CalcSco. It then reads ggs, ggpu and the date in pData(2, 1)
' from shared state and sums them by month into patto, with a count, for records from that year.
' The sums become averages, are copied into rr1, rr2 and rr3, and are drawn as two bars per month
' on a fresh bitmap in pbGetuji. The sva and soa labels are then placed over the bars, and the y
' scale follows the largest ggs across all records.
Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

    Private Sub getuji1()

        Dim p As Single, goukei As Integer
        Dim pen As System.Drawing.Pen, pen2 As System.Drawing.Pen, pen3 As System.Drawing.Pen
        Dim jj As System.Drawing.Graphics
        Dim fnt As New System.Drawing.Font("MS UI Gothic", 9)
        ' Rows 1 to 12 of patto are months. Column 1 sums and later averages ggs, column 2 does
        ' the same for ggpu, and column 3 counts records. Row 0 and column 0 stay unused.
        Dim ic, patto(12, 3) As Single, c1, c2, c3 As Color
        Dim brs As SolidBrush, brs2 As SolidBrush, sankaku As Single, stheight, pheight As Integer, nn As Single
        Dim mymax, w, mido As Integer
        Dim month As Integer
        Dim i, index1, kari As Integer

        pen = New Pen(Color.Black, 1)
        pen.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        c1 = System.Drawing.Color.FromArgb(100, 100, 255)
        pen2 = New System.Drawing.Pen(c1, 3)
        c2 = System.Drawing.Color.FromArgb(255, 100, 100)
        pen3 = New System.Drawing.Pen(c2, 3)

        c1 = Color.FromArgb(128, 128, 255)
        brs = New SolidBrush(c1)
        c2 = Color.FromArgb(255, 77, 77)
        brs2 = New SolidBrush(c2)

        With pbGetuji
            ' The previous bitmap is freed before it is replaced, so repeated calls do not pile up
            ' images. The new one matches the box size, so the fixed pixel layout below is drawn
            ' 1:1 in Normal mode.
            If .Image IsNot Nothing Then .Image.Dispose()
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
        End With
        jj = Graphics.FromImage(pbGetuji.Image)
        jj.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        txtTuki.Text = Format(kinen & "年")

        ' goukei tracks the highest ggs over every record, whatever its year, so the scale can be
        ' taller than the bars for kinen need.
        For i = 1 To playct
            ' p_id must be set before syosai and CalcSco, since the values read below (pData, ggs,
            ' ggpu) belong to the current record.
            p_id = i
            syosai()
            CalcSco()
            If ggs > goukei Then
                goukei = ggs
            End If

            ' The date is expected with the year in characters 1 to 4 and the month in characters
            ' 6 and 7, as in yyyy/mm. A month above 12 indexes outside patto and throws
            ' IndexOutOfRangeException.
            kari = Mid(pData(2, 1), 1, 4)
            If kari = kinen Then
                mido = Mid(pData(2, 1), 6, 2)
                patto(mido, 1) = patto(mido, 1) + ggs
                patto(mido, 2) = patto(mido, 2) + ggpu
                patto(mido, 3) = patto(mido, 3) + 1
            End If

        Next

        ' The averages replace the sums in place. Months with no records stay 0 and leave their
        ' rr1, rr2 and rr3 entries untouched.
        For i = 1 To 12
            If patto(i, 3) <> 0 Then
                patto(i, 1) = patto(i, 1) / patto(i, 3)
                patto(i, 2) = patto(i, 2) / patto(i, 3)
                rr1(i) = patto(i, 3)
                rr2(i) = patto(i, 1)
                rr3(i) = patto(i, 2)
            End If
        Next

        ' This rounds the maximum up to a multiple of ten. Assigning the Double to an Integer
        ' rounds half to even: ggs 93 gives 10.3, then 10, then 100; ggs 96 gives 11, then 110.
        ' With no records, goukei becomes 10, which keeps nn from dividing by zero.
        goukei = (goukei + 10) / 10
        goukei = goukei * 10
        mymax = goukei
        ' nn is pixels per unit. The tallest possible bar spans 280 px up from the baseline at y
        ' 300.
        nn = 280 / mymax
        jj.DrawLine(pen, 50, 10, 50, 300)
        jj.DrawLine(pen, 50, 300, 700, 300)

        jj.DrawString("平均スコア".ToString, fnt, Brushes.Black, 630, 5)
        jj.DrawString("平均パット".ToString, fnt, Brushes.Black, 630, 25)
        pen2.Width = 6 : pen3.Width = 6
        jj.DrawLine(pen2, 595, 10, 625, 10)
        jj.DrawLine(pen3, 595, 30, 625, 30)
        pen2.Width = 3 : pen3.Width = 3

        ' Gridlines are drawn every 20 units. For example, mymax 100 gives w 10, so i runs 0, 2
        ' and so on up to 10, and with nn 2.8 the lines fall at y 300, 244, 188, 132, 76 and 20.
        w = goukei / 10
        ic = 0
        For i = 0 To w Step 2
            ic = ic + 1
            jj.DrawLine(pen, 50, 300 - nn * 10 * (ic - 1) * 2, 700, 300 - nn * 10 * (ic - 1) * 2)
            ' Three-digit labels start 5 px further left so their right edges roughly line up with
            ' two-digit ones.
            If 100 <= i * 10 Then
                jj.DrawString(i * 10.ToString, fnt, Brushes.Black, 25, 295 - nn * 10 * (ic - 1) * 2)
            Else
                jj.DrawString(i * 10.ToString, fnt, Brushes.Black, 30, 295 - nn * 10 * (ic - 1) * 2)
            End If

        Next


        ' Each month gets a 54 px slot, with its name drawn under the baseline at y 310.
        For i = 1 To 12

            jj.DrawString(i & "月".ToString, fnt, Brushes.Black, 25 + i * 54, 310)

            If patto(i, 3) <> 0 Then

                ' The bar height is nn times the average, rounded to an Integer. For example, an
                ' average of 90 with nn 2.8 gives 252 px, with its top at y 48.
                sankaku = nn * patto(i, 1)
                stheight = sankaku : pheight = 300 - stheight
                jj.FillRectangle(brs, 20 + i * 54, pheight, 20, stheight)

                ' The second bar starts 10 px to the right of the first, so the two overlap by 10
                ' px and the later one covers the shared strip.
                sankaku = nn * patto(i, 2)
                stheight = sankaku : pheight = 300 - stheight
                jj.FillRectangle(brs2, 30 + i * 54, pheight, 20, stheight)
            End If

        Next

        ' Only the drawing objects are released here. The bitmap stays with pbGetuji and keeps
        ' showing the chart.
        jj.Dispose()
        fnt.Dispose() : pen.Dispose() : pen2.Dispose() : pen3.Dispose() : brs.Dispose() : brs2.Dispose()

        ' Each sva label shows a month's column-1 average. Its Left is 21 plus 54 times the month,
        ' and its Top is 320 minus the bar height, 20 px below the bar's top in drawing
        ' coordinates. A label is hidden whenever its average is exactly 0.
        If patto(1, 1) <> 0 Then
            sva1.Text = Format(patto(1, 1), "##0.0")
            sva1.Top = 320 - nn * patto(1, 1) : sva1.Left = 75 : sva1.BackColor = Color.LightBlue : sva1.Visible = True
        Else
            sva1.Visible = False
        End If

        If patto(2, 1) <> 0 Then
            sva2.Text = Format(patto(2, 1), "##0.0")
            sva2.Top = 320 - nn * patto(2, 1) : sva2.Left = 129 : sva2.BackColor = Color.LightBlue : sva2.Visible = True
        Else
            sva2.Visible = False
        End If

        If patto(3, 1) <> 0 Then
            sva3.Text = Format(patto(3, 1), "##0.0")
            sva3.Top = 320 - nn * patto(3, 1) : sva3.Left = 183 : sva3.BackColor = Color.LightBlue : sva3.Visible = True
        Else
            sva3.Visible = False
        End If

        If patto(4, 1) <> 0 Then
            sva4.Text = Format(patto(4, 1), "##0.0")
            sva4.Top = 320 - nn * patto(4, 1) : sva4.Left = 237 : sva4.BackColor = Color.LightBlue : sva4.Visible = True
        Else
            sva4.Visible = False
        End If

        If patto(5, 1) <> 0 Then
            sva5.Text = Format(patto(5, 1), "##0.0")
            sva5.Top = 320 - nn * patto(5, 1) : sva5.Left = 291 : sva5.BackColor = Color.LightBlue : sva5.Visible = True
        Else
            sva5.Visible = False
        End If

        If patto(6, 1) <> 0 Then
            sva6.Text = Format(patto(6, 1), "##0.0")
            sva6.Top = 320 - nn * patto(6, 1) : sva6.Left = 345 : sva6.BackColor = Color.LightBlue : sva6.Visible = True
        Else
            sva6.Visible = False
        End If

        If patto(7, 1) <> 0 Then
            sva7.Text = Format(patto(7, 1), "##0.0")
            sva7.Top = 320 - nn * patto(7, 1) : sva7.Left = 399 : sva7.BackColor = Color.LightBlue : sva7.Visible = True
        Else
            sva7.Visible = False
        End If

        If patto(8, 1) <> 0 Then
            sva8.Text = Format(patto(8, 1), "##0.0")
            sva8.Top = 320 - nn * patto(8, 1) : sva8.Left = 453 : sva8.BackColor = Color.LightBlue : sva8.Visible = True
        Else
            sva8.Visible = False
        End If

        If patto(9, 1) <> 0 Then
            sva9.Text = Format(patto(9, 1), "##0.0")
            sva9.Top = 320 - nn * patto(9, 1) : sva9.Left = 507 : sva9.BackColor = Color.LightBlue : sva9.Visible = True
        Else
            sva9.Visible = False
        End If

        If patto(10, 1) <> 0 Then
            sva10.Text = Format(patto(10, 1), "##0.0")
            sva10.Top = 320 - nn * patto(10, 1) : sva10.Left = 561 : sva10.BackColor = Color.LightBlue : sva10.Visible = True
        Else
            sva10.Visible = False
        End If

        If patto(11, 1) <> 0 Then
            sva11.Text = Format(patto(11, 1), "##0.0")
            sva11.Top = 320 - nn * patto(11, 1) : sva11.Left = 615 : sva11.BackColor = Color.LightBlue : sva11.Visible = True
        Else
            sva11.Visible = False
        End If

        If patto(12, 1) <> 0 Then
            sva12.Text = Format(patto(12, 1), "##0.0")
            sva12.Top = 320 - nn * patto(12, 1) : sva12.Left = 669 : sva12.BackColor = Color.LightBlue : sva12.Visible = True
        Else
            sva12.Visible = False
        End If

        ' The soa labels repeat the same pattern for the column-2 averages. Their Left is 51 plus
        ' 54 times the month, so each sits 30 px right of its sva partner, on a pink background.
        If patto(1, 2) <> 0 Then
            soa1.Text = Format(patto(1, 2), "##0.0")
            soa1.Top = 320 - nn * patto(1, 2) : soa1.Left = 105 : soa1.BackColor = Color.LightPink : soa1.Visible = True
        Else
            soa1.Visible = False
        End If

        If patto(2, 2) <> 0 Then
            soa2.Text = Format(patto(2, 2), "##0.0")
            soa2.Top = 320 - nn * patto(2, 2) : soa2.Left = 159 : soa2.BackColor = Color.LightPink : soa2.Visible = True
        Else
            soa2.Visible = False
        End If

        If patto(3, 2) <> 0 Then
            soa3.Text = Format(patto(3, 2), "##0.0")
            soa3.Top = 320 - nn * patto(3, 2) : soa3.Left = 213 : soa3.BackColor = Color.LightPink : soa3.Visible = True
        Else
            soa3.Visible = False
        End If

        If patto(4, 2) <> 0 Then
            soa4.Text = Format(patto(4, 2), "##0.0")
            soa4.Top = 320 - nn * patto(4, 2) : soa4.Left = 267 : soa4.BackColor = Color.LightPink : soa4.Visible = True
        Else
            soa4.Visible = False
        End If

        If patto(5, 2) <> 0 Then
            soa5.Text = Format(patto(5, 2), "##0.0")
            soa5.Top = 320 - nn * patto(5, 2) : soa5.Left = 321 : soa5.BackColor = Color.LightPink : soa5.Visible = True
        Else
            soa5.Visible = False
        End If

        If patto(6, 2) <> 0 Then
            soa6.Text = Format(patto(6, 2), "##0.0")
            soa6.Top = 320 - nn * patto(6, 2) : soa6.Left = 375 : soa6.BackColor = Color.LightPink : soa6.Visible = True
        Else
            soa6.Visible = False
        End If

        If patto(7, 2) <> 0 Then
            soa7.Text = Format(patto(7, 2), "##0.0")
            soa7.Top = 320 - nn * patto(7, 2) : soa7.Left = 429 : soa7.BackColor = Color.LightPink : soa7.Visible = True
        Else
            soa7.Visible = False
        End If

        If patto(8, 2) <> 0 Then
            soa8.Text = Format(patto(8, 2), "##0.0")
            soa8.Top = 320 - nn * patto(8, 2) : soa8.Left = 483 : soa8.BackColor = Color.LightPink : soa8.Visible = True
        Else
            soa8.Visible = False
        End If

        If patto(9, 2) <> 0 Then
            soa9.Text = Format(patto(9, 2), "##0.0")
            soa9.Top = 320 - nn * patto(9, 2) : soa9.Left = 537 : soa9.BackColor = Color.LightPink : soa9.Visible = True
        Else
            soa9.Visible = False
        End If

        If patto(10, 2) <> 0 Then
            soa10.Text = Format(patto(10, 2), "##0.0")
            soa10.Top = 320 - nn * patto(10, 2) : soa10.Left = 591 : soa10.BackColor = Color.LightPink : soa10.Visible = True
        Else
            soa10.Visible = False
        End If

        If patto(11, 2) <> 0 Then
            soa11.Text = Format(patto(11, 2), "##0.0")
            soa11.Top = 320 - nn * patto(11, 2) : soa11.Left = 645 : soa11.BackColor = Color.LightPink : soa11.Visible = True
        Else
            soa11.Visible = False
        End If

        If patto(12, 2) <> 0 Then
            soa12.Text = Format(patto(12, 2), "##0.0")
            soa12.Top = 320 - nn * patto(12, 2) : soa12.Left = 699 : soa12.BackColor = Color.LightPink : soa12.Visible = True
        Else
            soa12.Visible = False
        End If

    End Sub

End Class
