''' <summary>
''' Draws a line chart of running totals over 18 holes for the row chosen by csMei and shows it in
''' pbSaisin when the form loads. The load handler sets the caption and calls Saisin. Saisin copies
''' the last matching ppData row into pro, builds four cumulative series from ppData and ccData, and
''' draws them onto a new bitmap. The latest row's column-3 values make one line, the averages of
''' other matching ppData rows make a second, ccData column-3 values make a third, and those values
''' plus one per hole make a fourth. All four lines share one vertical scale, and only the first two
''' set it.
''' </summary>
Public Class frmSaisin

    ''' <summary>
    ''' The caption reads the globals Dai and csMei, so their values at load time are what the title
    ''' shows.
    ''' </summary>
    Private Sub frmSaisin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Dai & " - " & csMei & " 最新スコアグラフ"
        Saisin()

    End Sub

    ''' <summary>
    ''' Everything is computed and drawn in one pass with no state kept between calls, and each call
    ''' replaces pbSaisin's image with a fresh bitmap.
    ''' </summary>
    Private Sub Saisin()
        Dim pen3, pen, pen1, pen2 As Pen
        Dim Paa, pab, pabogi As Color
        pen3 = New Pen(Color.Black, 1)
        pen3.DashStyle = Drawing2D.DashStyle.Dot
        Paa = Color.FromArgb(100, 100, 255)
        pen = New Pen(Paa, 3)
        pab = Color.FromArgb(255, 100, 100)
        pen1 = New Pen(pab, 3)
        pabogi = Color.FromArgb(255, 150, 100)
        pen2 = New Pen(pabogi, 3)

        Dim par As Color

        par = Color.FromArgb(150, 255, 150)
        Dim pen22 As New Pen(par, 2)

        Dim spb, sparb As SolidBrush
        Dim spa, spara As Color
        spa = Color.FromArgb(128, 128, 255)
        spb = New SolidBrush(spa)
        spara = Color.FromArgb(255, 77, 77)
        sparb = New SolidBrush(spara)

        Dim g As Graphics
        Dim sp, j, k, minus, maxscore, i As Integer
        Dim spinc As Single
        Dim aveco(), season1() As Integer
        Dim seasonave(), season2() As Single
        Dim pro(,) As String
        Dim ccprotok(), ccprotokave() As Integer
        Dim toksum(18) As Integer
        ' Indices start at 1 throughout, so slot 0 of each array stays unused.
        ReDim pro(27, 6)
        ' The loop does not stop at the first hit, so when several ppData rows carry csMei in
        ' column 4 of group 1, the last one wins.
        For i = 1 To playct
            If csMei = ppData(i, 4, 1) Then
                For j = 1 To 6
                    For k = 1 To 27
                        pro(k, j) = ppData(i, k, j)
                    Next
                Next
            End If
        Next

        ' toksum(j) is the running total of pro(1..j,3); for example, 5, 4, 6 on the first holes
        ' give 5, 9, 15.
        For j = 1 To 18

            sp = sp + 1
            For i = 1 To sp
                toksum(j) = toksum(j) + CDbl(pro(i, 3))
            Next

        Next

        ' ck2 and ck3 count how many nine-hole blocks fed the first and second halves of the
        ' average.
        Dim ck2, ck3 As Integer

        ReDim season1(18)
        ReDim seasonave(18)
        ReDim season2(18)

        ' A row must match the name and pro's columns 5 and 6 of group 1. If its group-2 column 1
        ' equals pro(1,2), its values 1–9 are added; if its column 2 equals pro(1,2), its values
        ' 10–18 are added, so either nine of another row can fill holes 1–9.
        For i = 1 To playct
            If csMei = ppData(i, 4, 1) And pro(5, 1) = ppData(i, 5, 1) And pro(6, 1) = ppData(i, 6, 1) And _
            pro(1, 2) = ppData(i, 1, 2) Then
                ck2 = ck2 + 1
                For j = 1 To 9
                    season1(j) = season1(j) + Val(ppData(i, j, 3))
                Next
            End If
            If csMei = ppData(i, 4, 1) And pro(5, 1) = ppData(i, 5, 1) And pro(6, 1) = ppData(i, 6, 1) And _
            pro(1, 2) = ppData(i, 2, 2) Then
                ck2 = ck2 + 1
                For j = 1 To 9
                    season1(j) = season1(j) + Val(ppData(i, j + 9, 3))
                Next
            End If
        Next

        ' Per-hole mean, e.g. a sum of 40 over ck2 = 8 blocks gives 5.
        For j = 1 To 9
            seasonave(j) = season1(j) / ck2
        Next

        ' The same matching for the second nine, keyed on pro(2,2) and stored in slots 10–18.
        For i = 1 To playct
            If csMei = ppData(i, 4, 1) And pro(5, 1) = ppData(i, 5, 1) And pro(6, 1) = ppData(i, 6, 1) And _
            pro(2, 2) = ppData(i, 1, 2) Then
                ck3 = ck3 + 1
                For j = 1 To 9
                    season1(j + 9) = season1(j + 9) + Val(ppData(i, j, 3))
                Next
            End If
            If csMei = ppData(i, 4, 1) And pro(5, 1) = ppData(i, 5, 1) And pro(6, 1) = ppData(i, 6, 1) And _
            pro(2, 2) = ppData(i, 2, 2) Then
                ck3 = ck3 + 1
                For j = 1 To 9
                    season1(j + 9) = season1(j + 9) + Val(ppData(i, j + 9, 3))
                Next
            End If
        Next

        For j = 1 To 9
            seasonave(j + 9) = season1(j + 9) / ck3
        Next

        ' sp must be reset here because the earlier running-total loop left it at 18.
        sp = 0
        For j = 1 To 18

            sp = sp + 1
            For i = 1 To sp
                season2(j) = season2(j) + seasonave(i)
            Next
        Next

        ReDim ccprotokave(18)
        ReDim ccprotok(18)

        ' First-nine values come from the ccData row matching pro's columns 4–6 of group 1 and
        ' pro(1,2); a later matching row overwrites an earlier one, and with no match the slots
        ' stay 0.
        For i = 1 To clubct
            If pro(4, 1) = ccData(i, 1, 0) And pro(5, 1) = ccData(i, 2, 1) And _
            pro(6, 1) = ccData(i, 3, 1) And pro(1, 2) = ccData(i, 1, 1) Then
                For j = 1 To 9
                    ccprotokave(j) = CInt(ccData(i, j, 3))
                Next
            End If
        Next

        ' The same lookup, keyed on pro(2,2), fills slots 10–18 from that row's values 1–9.
        For i = 1 To clubct
            If pro(4, 1) = ccData(i, 1, 0) And pro(5, 1) = ccData(i, 2, 1) And _
            pro(6, 1) = ccData(i, 3, 1) And pro(2, 2) = ccData(i, 1, 1) Then
                For j = 1 To 9
                    ccprotokave(j + 9) = CInt(ccData(i, j, 3))
                Next
            End If
        Next

        sp = 0
        For j = 1 To 18

            sp = sp + 1
            For i = 1 To sp
                ccprotok(j) = ccprotok(j) + ccprotokave(i)
            Next
        Next

        ' One is added to each hole before accumulating, so values 4, 3, 5 give 5, 9, 15 here,
        ' against 4, 7, 12 in ccprotok.
        ReDim aveco(18)
        sp = 0
        For j = 1 To 18
            sp = sp + 1
            For i = 1 To sp
                aveco(j) = aveco(j) + ccprotokave(i) + 1
            Next
        Next

        ' The bitmap matches the picture box size, and Normal mode draws it unscaled from the
        ' top-left, so the pixel coordinates below land exactly.
        With Me.pbSaisin
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            g = Graphics.FromImage(.Image)
        End With

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Only toksum and season2 set the scale, so a ccprotok or aveco line that ends higher runs
        ' above the top gridline.
        For i = 1 To 18

            If toksum(i) > minus Then
                minus = toksum(i)
            End If
            If season2(i) > minus Then
                minus = season2(i)
            End If
        Next

        ' Rounds up to the next ten: 94 gives 100 and 90 stays 90, so the top line sits at or
        ' above the highest point.
        minus = Math.Ceiling(minus / 10)

        minus = minus * 10

        maxscore = minus

        ' 360 pixels span 0 to maxscore, and y = 400 − value × spinc; with maxscore 100, spinc is
        ' 3.6 and a total of 50 sits at y 220.
        spinc = CDbl(360 / maxscore)

        Dim fnt As New Font("MS UI Gothic", 9)
        g.DrawString("最新スコア".ToString, fnt, Brushes.Black, 330, 7)
        g.DrawString("Aveスコア".ToString, fnt, Brushes.Black, 430, 7)
        g.DrawString("パーペース".ToString, fnt, Brushes.Black, 530, 7)
        g.DrawString("ボギーペース".ToString, fnt, Brushes.Black, 630, 7)

        ' Wide strokes draw the legend swatches beside each caption, and the widths drop back to 2
        ' for the chart lines.
        pen.Width = 6
        pen1.Width = 6
        pen22.Width = 6
        pen2.Width = 6
        g.DrawLine(pen, 300, 12, 320, 12)
        g.DrawLine(pen1, 400, 12, 420, 12)
        g.DrawLine(pen22, 500, 12, 520, 12)
        g.DrawLine(pen2, 600, 12, 620, 12)

        pen.Width = 2
        pen1.Width = 2
        pen22.Width = 2
        pen2.Width = 2

        g.DrawString("スコア".ToString, fnt, Brushes.Black, 7, 12)

        g.DrawString("ホール".ToString, fnt, Brushes.Black, 680, 423)

        ' One dotted gridline and label every 10 units, and three-digit labels start 3 pixels
        ' further left.
        For sp = 0 To maxscore Step 10
            g.DrawLine(pen3, 35, 400 - sp * spinc, 690, 400 - sp * spinc)
            If sp < 0 Or sp > 90 Then
                g.DrawString(sp.ToString, fnt, Brushes.Black, 12, 392 - sp * spinc)
            Else
                g.DrawString(sp.ToString, fnt, Brushes.Black, 15, 392 - sp * spinc)
            End If
        Next sp
        g.DrawLine(pen3, 35, 400, 600, 400)
        ' Hole n sits at x = 20 + 37n, so holes 1 to 18 span x 57 to 686.
        For sp = 1 To 18
            g.DrawLine(pen3, 20 + sp * 37, 40, 20 + sp * 37, 400)
            g.DrawString(sp.ToString, fnt, Brushes.Black, 16 + sp * 37, 410)
        Next sp
        ' Each series joins its 17 adjacent hole pairs. The par and bogey lines go first, so the
        ' average line and then the latest line are drawn on top.
        For sp = 1 To 17
            g.DrawLine(pen22, 20 + sp * 37, 400 - ccprotok(sp) * spinc, 20 + (sp + 1) * 37, 400 - ccprotok(sp + 1) * spinc)
        Next sp
        For sp = 1 To 17
            g.DrawLine(pen2, 20 + sp * 37, 400 - aveco(sp) * spinc, 20 + (sp + 1) * 37, 400 - aveco(sp + 1) * spinc)
        Next sp
        For sp = 1 To 17
            g.DrawLine(pen1, 20 + sp * 37, 400 - season2(sp) * spinc, 20 + (sp + 1) * 37, 400 - season2(sp + 1) * spinc)
        Next sp
        For sp = 1 To 17
            g.DrawLine(pen, 20 + sp * 37, 400 - toksum(sp) * spinc, 20 + (sp + 1) * 37, 400 - toksum(sp + 1) * spinc)
        Next sp

        ' Every drawing object created above is released here; g only wraps the bitmap, which
        ' stays with pbSaisin.
        g.Dispose()
        fnt.Dispose()
        pen.Dispose()
        pen1.Dispose()
        pen2.Dispose()
        pen3.Dispose()
        pen22.Dispose()
        spb.Dispose()
        sparb.Dispose()
    End Sub
End Class
