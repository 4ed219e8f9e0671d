' Builds the half-by-half statistics view for one half of a course: per-hole averages of score and
' putts over every matching round as a bar chart, then the selected hole's score and putts round
' by round as a line chart, with counts and shares of each result against par. CsHalf reads the
' shared arrays ccData and ppData, filtered by csMei and the three keys in half_mei(si + 1, …),
' and reads form-level state hsi (the hole, 1 to 9) and atai3 (the offset of the ten-round
' window). The button and radio handlers only change hsi or atai3 and call CsHalf again, which
' redraws both bitmaps from scratch. All counters and arrays are locals, so each call starts from
' zero.
Option Strict Off
Option Explicit On
Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form

#Region "プロセス：CsHalf ハーフ別成績のグラフ"
    Private Sub CsHalf()
        ' Added to the highest value before the axis top is computed, so the tallest bar or point
        ' sits one unit below the top gridline.
        Const ZURE As Integer = 1
        ' Row 0 holds the par of each hole; rows 1 to jigyo hold one round each. Columns 1 to 9
        ' are holes and column 0 stays unused.
        Dim tok(0 To 1000, 0 To 9) As Integer
        Dim sar(0 To 1000, 0 To 9) As Integer
        Dim wsc(9), ysc(9), buf(9), ypt(9), wpt(9) As Single
        Dim yd(9), hc(9) As Integer
        Dim jmei(1000) As String
        Dim jkj(0 To 1000, 0 To 9) As Integer
        Dim jigyo, jk As Integer
        Dim kes As Integer
        Dim max_y, min_y As Integer ' 縦軸
        Dim keta As Integer
        Dim srt, putt As Single
        Dim kuraba2 As Single
        Dim purb2 As Integer
        '**************************************************
        Dim awkscred, awkpcred As Pen
        Dim awkwhite2 As Pen
        Dim max As Integer
        Dim ccmax As Integer
        Dim jz As Integer
        Dim count4 As Integer
        Dim i, j, count, count2 As Integer

        ' A course record matches only if the name and all three half_mei keys agree. If several
        ' match, the last one wins. If none match, every par, yard and HC stays 0.
        For count = 1 To clubct
            If csMei = ccData(count, 1, 0) And half_mei(si + 1, 1) = ccData(count, 1, 1) And half_mei(si + 1, 2) = ccData(count, 2, 1) And half_mei(si + 1, 3) = ccData(count, 3, 1) Then
                For i = 1 To 9
                    tok(0, i) = ccData(count, i, 3)
                    yd(i) = ccData(count, i, 2)
                    hc(i) = ccData(count, i, 4)
                Next
            End If
        Next

        jigyo = 0
        For count = 1 To playct
            ' Play records are filtered on the name and two of the keys only; the remaining key is
            ' checked against each of the three slots below.
            If csMei = ppData(count, 4, 1) And half_mei(si + 1, 2) = ppData(count, 5, 1) And half_mei(si + 1, 3) = ppData(count, 6, 1) Then
                ' A record carries three nine-hole blocks. Block kes uses columns (kes - 1) * 9 +
                ' 1 to kes * 9, e.g. kes = 2 uses columns 10 to 18, and each matching block
                ' becomes its own round.
                For kes = 1 To 3
                    If half_mei(si + 1, 1) = ppData(count, kes, 2) Then
                        jigyo = jigyo + 1
                        ' Characters 6 to 10 of the field become the round's label under the line
                        ' chart.
                        jmei(jigyo) = Mid(ppData(count, 2, 1), 6, 5)
                        For j = 1 To 9
                            tok(jigyo, j) = Val(ppData(count, j + (kes - 1) * 9, 3))
                            sar(jigyo, j) = Val(ppData(count, j + (kes - 1) * 9, 4))
                            ' The value from field 6 is stored only when field 10 of the record is
                            ' filled in. Otherwise it stays 0 and is not counted later.
                            If ppData(count, 10, 1) <> "" Then
                                jkj(jigyo, j) = Val(ppData(count, j + (kes - 1) * 9, 6))
                            End If
                        Next
                    End If
                Next
                ' purb2 counts matching records with field 10 filled in, once per record, however
                ' many blocks matched. It is the denominator on poa8.
                If ppData(count, 10, 1) <> "" Then
                    purb2 = purb2 + 1
                End If
            End If
        Next

        paa1.Text = tok(0, 1)
        paa2.Text = tok(0, 2)
        paa3.Text = tok(0, 3)
        paa4.Text = tok(0, 4)
        paa5.Text = tok(0, 5)
        paa6.Text = tok(0, 6)
        paa7.Text = tok(0, 7)
        paa8.Text = tok(0, 8)
        paa9.Text = tok(0, 9)

        For count = 1 To jigyo
            For j = 1 To 9
                ysc(j) = ysc(j) + tok(count, j)
                ypt(j) = ypt(j) + sar(count, j)
            Next
        Next
        ' With no rounds, jigyo is 0 and these Single divisions give NaN instead of raising an
        ' error.
        For j = 1 To 9
            wsc(j) = ysc(j) / jigyo
            wpt(j) = ypt(j) / jigyo
        Next

        sca1.Text = Format(wsc(1), "#0.0")
        sca2.Text = Format(wsc(2), "#0.0")
        sca3.Text = Format(wsc(3), "#0.0")
        sca4.Text = Format(wsc(4), "#0.0")
        sca5.Text = Format(wsc(5), "#0.0")
        sca6.Text = Format(wsc(6), "#0.0")
        sca7.Text = Format(wsc(7), "#0.0")
        sca8.Text = Format(wsc(8), "#0.0")
        sca9.Text = Format(wsc(9), "#0.0")

        pua1.Text = Format(wpt(1), "#0.0")
        pua2.Text = Format(wpt(2), "#0.0")
        pua3.Text = Format(wpt(3), "#0.0")
        pua4.Text = Format(wpt(4), "#0.0")
        pua5.Text = Format(wpt(5), "#0.0")
        pua6.Text = Format(wpt(6), "#0.0")
        pua7.Text = Format(wpt(7), "#0.0")
        pua8.Text = Format(wpt(8), "#0.0")
        pua9.Text = Format(wpt(9), "#0.0")

        '**************************************************
        Dim schcolor1, schcolor2 As Color
        Dim scrColor1, scrColor2 As SolidBrush
        awkwhite2 = New Pen(Color.Black, 1)
        awkwhite2.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot
        Dim code, code2 As Color
        code = Color.FromArgb(100, 100, 255)
        awkscred = New Pen(code, 3) 'スコア
        code2 = Color.FromArgb(255, 100, 100)
        awkpcred = New Pen(code2, 3) 'パット
        schcolor1 = Color.FromArgb(128, 128, 255)
        scrColor1 = New SolidBrush(schcolor1)
        schcolor2 = Color.FromArgb(255, 77, 77)
        scrColor2 = New SolidBrush(schcolor2)
        Dim aa As System.Drawing.Graphics
        Dim lblFont As New System.Drawing.Font("MS UI Gothic", 9)
        With pbHalf
            ' The new bitmap is assigned before the old image is disposed, so the PictureBox never
            ' holds a disposed image.
            Dim oldImg As System.Drawing.Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImg IsNot Nothing Then oldImg.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal
            aa = System.Drawing.Graphics.FromImage(.Image)
        End With
        '************************
        aa.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim graph_csc2() As Single
        ReDim graph_csc2(9)

        ' Tracks the largest average score. Storing a Single in the Integer max rounds it, e.g.
        ' 4.6 becomes 5.
        For ccmax = 1 To 9
            graph_csc2(ccmax) = wsc(ccmax)
            If graph_csc2(ccmax) < min_y Then
                min_y = graph_csc2(ccmax)
            End If
            If graph_csc2(ccmax) > max Then
                max = graph_csc2(ccmax)
            End If
        Next ccmax
        ' The axis always starts at 0, whatever the loop found for min_y.
        min_y = 0
        ' `/` is floating division here, so (5 + 1) / 10 * 10 gives 6, not a multiple of ten. The
        ' top is simply the rounded maximum plus one.
        max = (max + ZURE) / 10 * 10
        '***********************************************************
        jk = max - min_y
        ' Pixels per unit, rounded to an Integer. With jk = 6, 100 / 6 = 16.67 becomes 17, so six
        ' units span 102 pixels above the baseline at y = 130.
        count4 = 100 / (jk)
        ' Baseline offset; since min_y is 0 it is 0 and bars start at y = 130.
        jz = 0 - min_y * count4

        aa.DrawString("スコア".ToString, lblFont, System.Drawing.Brushes.Black, 345, 7)
        aa.DrawString("パット".ToString, lblFont, System.Drawing.Brushes.Black, 415, 7)

        awkscred.Width = 6
        awkpcred.Width = 6
        aa.DrawLine(awkscred, 330 - 20, 12, 360 - 20, 12)
        aa.DrawLine(awkpcred, 400 - 20, 12, 430 - 20, 12)
        awkscred.Width = 3
        awkpcred.Width = 3

        ' Dotted gridline every two units. min_y + i.ToString converts the string back to a
        ' number, so the label is the plain value.
        For i = 0 To jk Step 2
            aa.DrawLine(awkwhite2, 30, 130 - i * count4, 460, 130 - i * count4)

            ' Values outside 0 to 9 have two digits and start 3 pixels further left, so the labels
            ' line up on the right.
            If min_y + i < 0 Or min_y + i > 9 Then
                aa.DrawString((min_y + (i.ToString)), lblFont, System.Drawing.Brushes.Black, 12, 122 - i * count4)
            Else
                aa.DrawString((min_y + (i.ToString)), lblFont, System.Drawing.Brushes.Black, 15, 122 - i * count4)
            End If
        Next

        aa.DrawLine(awkwhite2, 30, 130 - jz, 460, 130 - jz)

        For j = 1 To 9
            buf(j) = graph_csc2(j) * count4
            ' Score bar for hole j starts at x = 18 + 45j and is 20 wide. For hole 1 it covers 63
            ' to 83.
            aa.FillRectangle(scrColor1, 28 - 10 + j * 45, 130 - jz - buf(j), 20, buf(j))
        Next

        For j = 1 To 9
            graph_csc2(j) = wpt(j)
        Next
        For j = 1 To 9
            buf(j) = graph_csc2(j) * count4
            ' The putt bar is shifted 10 pixels right and overlaps the right half of the score
            ' bar, e.g. 73 to 93 for hole 1.
            aa.FillRectangle(scrColor2, 28 - 10 + j * 45 + 10, 130 - jz - buf(j), 20, buf(j))
        Next

        '*************************************************
        aa.Dispose()
        With pbHoleSuii
            Dim oldImg As System.Drawing.Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImg IsNot Nothing Then oldImg.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal
            ' The second bitmap gets the same swap-then-dispose treatment for the selected hole's
            ' chart.
            aa = System.Drawing.Graphics.FromImage(.Image)
        End With
        '*************************
        aa.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        Dim kesug(10), kyug(10) As Integer
        Dim jimei(10) As String
        holemei.Text = hsi & "番ホール"
        parNo.Text = "Par" & " " & tok(0, hsi)

        ' Par 3 is labelled short and par 4 middle; any other par, including 0 when no course
        ' record matched, is labelled long.
        If tok(0, hsi) = 3 Then
            parmei.Text = "ショートホール"
        ElseIf tok(0, hsi) = 4 Then
            parmei.Text = "ミドルホール"
        Else
            parmei.Text = "ロングホール"
        End If

        yardmei.Text = yd(hsi) & "yard"
        hcmei.Text = "HC " & hc(hsi)

        ' Highest score on this hole over all rounds; it sets the line chart's axis top.
        For count = 1 To jigyo
            If tok(count, hsi) > max_y Then
                max_y = tok(count, hsi)
            End If
        Next
        ' Up to ten rounds fit. With fewer than 11 all are shown in order and scrolling is
        ' switched off.
        If jigyo < 11 Then
            For count2 = 1 To jigyo
                kesug(count2) = tok(count2, hsi)
                kyug(count2) = sar(count2, hsi)
                jimei(count2) = jmei(count2)
            Next
            btnLeft3.Enabled = False
            btnRight3.Enabled = False
            keta = jigyo
        Else
            count2 = 0
            ' Ten consecutive rounds ending at jigyo + atai3. With jigyo = 15 and atai3 = 0 it
            ' shows rounds 6 to 15; with atai3 = -2 it shows 4 to 13.
            For count = jigyo - 9 + atai3 To jigyo + atai3
                count2 = count2 + 1
                kesug(count2) = tok(count, hsi)
                kyug(count2) = sar(count, hsi)
                jimei(count2) = jmei(count)
            Next
            ' Left stays enabled while the window's first round is 2 or later (jigyo + atai3 - 9 >
            ' 1), so one more step left still starts at round 1 or later.
            If jigyo + atai3 > 10 Then btnLeft3.Enabled = True Else btnLeft3.Enabled = False
            ' Right is enabled only while the window has been moved away from the latest rounds.
            If atai3 <= -1 Then btnRight3.Enabled = True Else btnRight3.Enabled = False
            keta = 10
        End If
        '*************************************************

        'グラフ枠作成
        max_y = (max_y + ZURE) / 10 * 10
        ' max_y was raised just above the same way as the bar chart's top, so it equals the
        ' highest score plus one.
        jk = max_y
        count4 = 100 / (jk)

        aa.DrawLine(awkwhite2, 30, 130, 30 + 445, 130)
        aa.DrawLine(awkwhite2, 30, 130 - 110, 30, 130)

        aa.DrawString("スコア".ToString, lblFont, System.Drawing.Brushes.Black, 375, 7)
        aa.DrawString("パット".ToString, lblFont, System.Drawing.Brushes.Black, 445, 7)

        awkscred.Width = 6
        awkpcred.Width = 6
        aa.DrawLine(awkscred, 372 - 32, 12, 402 - 32, 12)
        aa.DrawLine(awkpcred, 442 - 32, 12, 472 - 32, 12)
        awkscred.Width = 3
        awkpcred.Width = 3

        For i = 0 To jk Step 2
            aa.DrawLine(awkwhite2, 30, 130 - i * count4, 30 + 445, 130 - i * count4)
            If min_y + i < 0 Or min_y + i > 9 Then
                aa.DrawString((min_y + (i.ToString)), lblFont, System.Drawing.Brushes.Black, 12, 122 - i * count4)
            Else
                aa.DrawString((min_y + (i.ToString)), lblFont, System.Drawing.Brushes.Black, 15, 122 - i * count4)
            End If
        Next
        ' Labels and dotted column lines sit at x = 20 + 45j, the same x the line points use.
        For j = 1 To keta
            aa.DrawString(jimei(j).ToString, lblFont, System.Drawing.Brushes.Black, 2 + 45 * j, 135)
            aa.DrawLine(awkwhite2, 30 - 10 + (j * 45), 20, 30 - 10 + (j * 45), 130)
        Next

        ' A single round cannot form a segment, so a short 4-pixel tick centred on x = 65 marks
        ' it. With keta = 0 nothing is drawn.
        If keta = 1 Then
            aa.DrawLine(awkscred, 63, 130 - kesug(1) * count4, 67, 130 - kesug(1) * count4)
            aa.DrawLine(awkpcred, 63, 130 - kyug(1) * count4, 67, 130 - kyug(1) * count4)
        Else
            ' Connects round j to round j + 1, giving keta - 1 segments per series.
            For j = 1 To keta - 1
                aa.DrawLine(awkscred, 30 - 10 + 45 * j, 130 - kesug(j) * count4, 30 - 10 + 45 * (j + 1), 130 - kesug(j + 1) * count4)
                aa.DrawLine(awkpcred, 30 - 10 + 45 * j, 130 - kyug(j) * count4, 30 - 10 + 45 * (j + 1), 130 - kyug(j + 1) * count4)
            Next
        End If

        ' Zero slots are shown as empty boxes.
        If kesug(1) <> 0 Then txtScs1.Text = kesug(1) Else txtScs1.Text = ""
        If kesug(2) <> 0 Then txtScs2.Text = kesug(2) Else txtScs2.Text = ""
        If kesug(3) <> 0 Then txtScs3.Text = kesug(3) Else txtScs3.Text = ""
        If kesug(4) <> 0 Then txtScs4.Text = kesug(4) Else txtScs4.Text = ""
        If kesug(5) <> 0 Then txtScs5.Text = kesug(5) Else txtScs5.Text = ""
        If kesug(6) <> 0 Then txtScs6.Text = kesug(6) Else txtScs6.Text = ""
        If kesug(7) <> 0 Then txtScs7.Text = kesug(7) Else txtScs7.Text = ""
        If kesug(8) <> 0 Then txtScs8.Text = kesug(8) Else txtScs8.Text = ""
        If kesug(9) <> 0 Then txtScs9.Text = kesug(9) Else txtScs9.Text = ""
        If kesug(10) <> 0 Then txtScs10.Text = kesug(10) Else txtScs10.Text = ""

        If kyug(1) <> 0 Then txtPcs1.Text = kyug(1) Else txtPcs1.Text = ""
        If kyug(2) <> 0 Then txtPcs2.Text = kyug(2) Else txtPcs2.Text = ""
        If kyug(3) <> 0 Then txtPcs3.Text = kyug(3) Else txtPcs3.Text = ""
        If kyug(4) <> 0 Then txtPcs4.Text = kyug(4) Else txtPcs4.Text = ""
        If kyug(5) <> 0 Then txtPcs5.Text = kyug(5) Else txtPcs5.Text = ""
        If kyug(6) <> 0 Then txtPcs6.Text = kyug(6) Else txtPcs6.Text = ""
        If kyug(7) <> 0 Then txtPcs7.Text = kyug(7) Else txtPcs7.Text = ""
        If kyug(8) <> 0 Then txtPcs8.Text = kyug(8) Else txtPcs8.Text = ""
        If kyug(9) <> 0 Then txtPcs9.Text = kyug(9) Else txtPcs9.Text = ""
        If kyug(10) <> 0 Then txtPcs10.Text = kyug(10) Else txtPcs10.Text = ""

        ' Frees the drawing objects created in this call; the bitmaps stay with the PictureBoxes.
        aa.Dispose()
        lblFont.Dispose()
        awkscred.Dispose()
        awkpcred.Dispose()
        awkwhite2.Dispose()
        scrColor1.Dispose()
        scrColor2.Dispose()

        '******************************************************************************
        Dim srhsu(6) As Integer
        Dim srhai(6) As Single
        Dim knts As Integer

        '----------------------------------------------------

        For count = 1 To jigyo
            ' Sums this hole's scores and putts for the averages shown in hesc and hepu.
            srt += tok(count, hsi)
            putt += sar(count, hsi)
            ' Buckets by score minus par: -2 or better, -1, 0, +1, +2, and +3 or worse. E.g. 6 on
            ' a par 4 is +2 and goes to srhsu(5).
            Select Case tok(count, hsi) - tok(0, hsi)
                Case Is <= -2 : srhsu(1) = srhsu(1) + 1
                Case -1 : srhsu(2) = srhsu(2) + 1
                Case 0 : srhsu(3) = srhsu(3) + 1
                Case 1 : srhsu(4) = srhsu(4) + 1
                Case 2 : srhsu(5) = srhsu(5) + 1
                Case Is >= 3 : srhsu(6) = srhsu(6) + 1
            End Select
        Next

        srt = srt / jigyo
        putt = putt / jigyo

        ' Every round falls in exactly one bucket, so knts equals jigyo.
        For count = 1 To 6
            knts = knts + srhsu(count)
        Next

        ' Shares are fractions; the "%" format below multiplies by 100, e.g. 3 of 12 shows as
        ' 25.0%.
        For count = 1 To 6
            srhai(count) = srhsu(count) / knts
        Next

        ' Counts rounds whose stored value on this hole is above 0; the result is divided by
        ' purb2, not by jigyo.
        For count = 1 To jigyo
            If jkj(count, hsi) > 0 Then kuraba2 = kuraba2 + 1
        Next
        If purb2 <> 0 Then
            kuraba2 = kuraba2 / purb2
            poa8.Text = Format(kuraba2, "##0.0%")
        Else
            poa8.Text = "未記入"
        End If

        ' Two decimals. A value below 1 shows with no leading digit, since "##" allows none.
        hesc.Text = Format(srt, "##.00")
        hepu.Text = Format(putt, "##.00")

        poa1.Text = srhsu(1)
        poa2.Text = srhsu(2)
        poa3.Text = srhsu(3)
        poa4.Text = srhsu(4)
        poa5.Text = srhsu(5)
        poa6.Text = srhsu(6)

        pob1.Text = Format(srhai(1), "##0.0%")
        pob2.Text = Format(srhai(2), "##0.0%")
        pob3.Text = Format(srhai(3), "##0.0%")
        pob4.Text = Format(srhai(4), "##0.0%")
        pob5.Text = Format(srhai(5), "##0.0%")
        pob6.Text = Format(srhai(6), "##0.0%")

    End Sub
#End Region

    ''' <summary>
    ''' Moves the ten-round window one round earlier and redraws everything.
    ''' </summary>
    Private Sub btnLeft3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft3.Click
        atai3 = atai3 - 1
        CsHalf()
    End Sub

    ''' <summary>
    ''' Moves the window one round later and redraws.
    ''' </summary>
    Private Sub btnRight3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight3.Click
        atai3 = atai3 + 1
        CsHalf()
    End Sub

    ''' <summary>
    ''' Runs without testing Checked, so it also fires when this button is cleared. Each hole
    ''' handler sets hsi and redraws.
    ''' </summary>
    Private Sub rbHole1_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole1.CheckedChanged
        hsi = 1
        CsHalf()
    End Sub

    Private Sub rbHole2_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole2.CheckedChanged
        hsi = 2
        CsHalf()
    End Sub

    Private Sub rbHole3_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole3.CheckedChanged
        hsi = 3
        CsHalf()
    End Sub

    Private Sub rbHole4_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole4.CheckedChanged
        hsi = 4
        CsHalf()
    End Sub

    Private Sub rbHole5_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole5.CheckedChanged
        hsi = 5
        CsHalf()
    End Sub

    Private Sub rbHole6_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole6.CheckedChanged
        hsi = 6
        CsHalf()
    End Sub

    Private Sub rbHole7_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole7.CheckedChanged
        hsi = 7
        CsHalf()
    End Sub

    Private Sub rbHole8_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole8.CheckedChanged
        hsi = 8
        CsHalf()
    End Sub

    Private Sub rbHole9_CheckedChanged(ByVal eventSender As System.Object, ByVal eventArgs As System.EventArgs) Handles rbHole9.CheckedChanged
        hsi = 9
        CsHalf()
    End Sub
End Class
