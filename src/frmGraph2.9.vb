' Draws two bar charts and a score table for one player and course, comparing the player's most
' recent round with their average on each nine. The method reads shared form state: the player
' name csMei, the rounds in ppData with count playct, the course rows in ccData with count clubct,
' and the mode pk. It copies one round into p33 and looks up each nine's per-hole kijun in ccData.
' It then averages every matching round hole by hole, for the front course and then the back.
' Finally it paints pbFront and pbBack and fills the par, sin, sint and ave labels, either as raw
' strokes (pk = 0) or as strokes over kijun (pk = 1).
Partial Public Class frmGraph2
    Inherits Form

    ''' <summary>
    ''' Rebuilds both chart bitmaps and all score labels from scratch on each call, so it can be
    ''' called again after csMei, ppData or pk changes.
    ''' </summary>
    Private Sub CsHikaku()

        Dim pnクラブ名 As String
        Dim pnINOUT As String
        Dim pnコース名 As String

        Dim pn最高打数 As Integer

        Dim mx As Integer

        Dim pnX As Integer
        Dim pnGcntF1 As Integer
        Dim pnGcntF2 As Integer

        Dim pnGcntF4 As Integer
        Dim pnGcntF5 As Integer

        Dim pnGcntB1 As Integer
        Dim pnGcntB2 As Integer

        Dim pnGcntB4 As Integer
        Dim pnGcntB5 As Integer

        ' Per-hole stroke sums over matching rounds, with index 1 to 9 as the hole within the
        ' nine. They are Int32, so each Val result is converted as it is added.
        Dim pnAveF(9) As Int32
        Dim pnAveB(9) As Int32

        Dim pnSinF(9) As Single
        Dim pnSinB(9) As Single

        Dim pnkijun(9) As Int32

        Dim pnkijunb(9) As Int32

        Dim pnAve2F(9) As Single
        Dim pnAve2B(9) As Single


        'グラフ作成□

        Dim gFront As Graphics
        Dim gBack As Graphics

        '◇スコア基準
        Dim scoreZ As Pen = New Pen(Color.Black, 1)
        scoreZ.DashStyle =
    System.Drawing.Drawing2D.DashStyle.Dot

        ' インスタンスを生成
        Dim color1 As Color      ' CorAave
        color1 = Color.FromArgb(100, 100, 255)
        ' ave draws only the legend swatch beside 最新スコア, in the same blue family as the
        ' latest-score bars.
        Dim ave As Pen = New Pen(color1, 3)

        Dim color12 As Color      ' CorAve
        color12 = Color.FromArgb(255, 100, 100)
        ' avePen2 draws the legend swatch beside Aveスコア and, in par mode, the kijun line over each
        ' hole.
        Dim avePen2 As Pen = New Pen(color12, 3)

        ' SolidBrushクラスからインスタンス生成　CorB
        Dim color2 As Color = Color.FromArgb(128, 128, 255)
        Dim brush2 As New SolidBrush(color2)

        'Aveスコア
        Dim color31 As Color = Color.FromArgb(255, 77, 77)
        Dim brush1 As New SolidBrush(color31)


        'データー格納（Aveや基準その他データーを含む）

        Dim p33(27, 6) As String
        For z As Integer = 1 To playct

            'もし名前が同じスコアだったら、データー格納
            If csMei = ppData(z, 4, 1) Then
                For x As Integer = 1 To 6
                    For y As Integer = 1 To 27
                        p33(y, x) = ppData(z, y, x)

                    Next
                Next

            End If
        Next

        '最後の数字更新

        lblTeeGreen.Text = p33(5, 1) + " " + p33(6, 1)
        lblFront.Text = p33(1, 2)
        lblBack.Text = p33(2, 2)

        '========================================

        '基準値を求める
        Dim kijun1(9) As Integer

        ' A ccData row must match four keys from p33 to supply the kijun. A later match overwrites
        ' an earlier one, and with no match kijun1 stays all 0. Index 0 is never written, so
        ' kijun1.Sum() totals only holes 1 to 9.
        For c As Integer = 1 To clubct
            If p33(4, 1) = ccData(c, 1, 0) And p33(5, 1) = ccData(c, 2, 1) And p33(6, 1) = ccData(c, 3, 1) And p33(1, 2) = ccData(c, 1, 1) Then

                For y As Integer = 1 To 9
                    kijun1(y) = ccData(c, y, 3)

                Next
            End If
        Next

        ' i counts nine-hole samples for the front course. Because p33 came from a ppData row with
        ' the same name and keys, the copied round always matches here through its front side, so
        ' i is at least 1 once p33 is filled.
        Dim i As Int32 = 0

        For c As Integer = 1 To playct

            '前半　Ave作り用
            If csMei = ppData(c, 4, 1) And p33(5, 1) = ppData(c, 5, 1) And p33(6, 1) = ppData(c, 6, 1) And p33(1, 2) = ppData(c, 1, 2) Then
                i = i + 1

                For y1 = 1 To 9
                    pnAveF(y1) += Val(ppData(c, y1, 3))
                Next
            End If

            'もし名前が同じスコアだったら、データー格納
            If csMei = ppData(c, 4, 1) And p33(5, 1) = ppData(c, 5, 1) And p33(6, 1) = ppData(c, 6, 1) And p33(1, 2) = ppData(c, 2, 2) Then
                i = i + 1

                For y1 = 1 To 9
                    pnAveF(y1) = pnAveF(y1) + Val(ppData(c, y1 + 9, 3))
                Next

            End If

            'Ave計算しよう
        Next

        '================================================================

        'Ave計算

        For j1 As Integer = 1 To 9
            ' For example, hole 1 played in 5 and 6 strokes gives 11 / 2 = 5.5. In VB, / on two
            ' integers yields a Double, so the fraction is kept in the Single.
            pnAve2F(j1) = pnAveF(j1) / i

        Next

        '================================================================

        'グラフ素材データー　作成

        Dim kijun2(9) As Integer

        ' Same lookup as kijun1, but keyed on the back course p33(2, 2).
        For c As Integer = 1 To clubct
            If p33(4, 1) = ccData(c, 1, 0) And p33(5, 1) = ccData(c, 2, 1) And p33(6, 1) = ccData(c, 3, 1) And p33(2, 2) = ccData(c, 1, 1) Then

                For y As Integer = 1 To 9
                    kijun2(y) = ccData(c, y, 3)


                Next
            End If
        Next
        '後半　Aveの数が(tyuke作成用エリア)

        Dim k As Int32 = 0
        For c As Integer = 1 To playct
            If csMei = ppData(c, 4, 1) And p33(5, 1) = ppData(c, 5, 1) And p33(6, 1) = ppData(c, 6, 1) And p33(2, 2) = ppData(c, 1, 2) Then

                k = k + 1
                For y1 = 1 To 9
                    pnAveB(y1) += Val(ppData(c, y1, 3))

                Next
            End If

            'もし名前が同じスコアだったら、データー格納
            If csMei = ppData(c, 4, 1) And p33(5, 1) = ppData(c, 5, 1) And p33(6, 1) = ppData(c, 6, 1) And p33(2, 2) = ppData(c, 2, 2) Then
                k = k + 1
                For y1 = 1 To 9
                    pnAveB(y1) = pnAveB(y1) + Val(ppData(c, y1 + 9, 3))

                Next
            End If


        Next

        '================================================================

        'Ave計算

        For j1 As Integer = 1 To 9
            ' Per-hole average for the back course, computed the same way as for the front.
            pnAve2B(j1) = pnAveB(j1) / k

        Next

        '================================================================

        Select Case pk
            Case 0
                parkijun.Text = "パー基準"
                lblParSco.Text = "スコア基準"

            Case 1
                parkijun.Text = "スコア基準"
                lblParSco.Text = "パー基準"
        End Select


        If pk = 0 Then
            With pbFront
                ' Each call replaces the box's image with a fresh bitmap of the box's current
                ' size.
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                gFront = Graphics.FromImage(.Image)
            End With
            gFront.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

            Dim max As Integer
            ' The scale comes from the averages only. Assigning a Single to the Integer max rounds
            ' to the nearest whole number.
            For mx = 1 To 9

                If pnAve2F(mx) > max Then max = pnAve2F(mx)
            Next
            ' (max + 1) / 10 is a Double, and multiplying by 10 gives back max + 1. Averages
            ' topping out at 5.4 round to 5, so the scale top becomes 6.
            max = (max + 1) / 10 * 10
            pn最高打数 = max

            Dim mxi As Integer
            ' Pixels per stroke, rounded to an Integer: 100 / 6 = 16.67 becomes 17, so a 6-stroke
            ' bar rises 102 pixels above the baseline at y = 130.
            mxi = 100 / pn最高打数

            ' フォントの作成
            gFront.DrawString("最新スコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 400.0!, 7.0!)
            gFront.DrawString("Aveスコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 500.0!, 7.0!)
            Dim z2 As Integer
            ' The pens are widened to 6 for the legend swatches and reset to 2 before they are
            ' used for the kijun lines.
            ave.Width = 6
            avePen2.Width = 6
            gFront.DrawLine(ave, 370, 12, 390, 12)
            gFront.DrawLine(avePen2, 470, 12, 490, 12)

            ave.Width = 2
            avePen2.Width = 2
            ' A grid line is drawn every 2 strokes from 0 to the top, with its label 8 pixels
            ' above it. Labels above 9 or below 0 start 3 pixels further left to make room for the
            ' extra character.
            For z2 = 0 To pn最高打数 Step 2

                gFront.DrawLine(scoreZ, 30, 130 - z2 * mxi, 600, 130 - z2 * mxi)

                If z2 < 0 Or z2 > 9 Then
                    gFront.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 12.0!, CType(122 - z2 * mxi, Single))
                Else
                    gFront.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 15.0!, CType(122 - z2 * mxi, Single))
                End If
            Next

            gFront.DrawLine(scoreZ, 30, 130, 600, 130)

            For j As Integer = 1 To 9

                ' Average bars sit at x = 15 + 60j with width 20 and are drawn first. The
                ' latest-score bars at x = 60j then overlap their left 5 pixels on top.
                gFront.FillRectangle(brush1, CType(15 + j * 60, Single), 130 - (pnAve2F(j) * mxi), 20, (pnAve2F(j) * mxi))

            Next

            For j2 As Integer = 1 To 9

                ' Val turns a blank stroke cell into 0, which gives a zero-height bar.
                pnGcntF2 = Val(p33(j2, 3)) * mxi

                gFront.FillRectangle(brush2, j2 * 60, 130 - pnGcntF2, 20, pnGcntF2)
            Next


            For a As Integer = 1 To 9

                ' The line spans x = 60a - 9 to 60a + 45, across both bars. With par 4 and mxi 17,
                ' it lies at y = 130 - 68 = 62.
                pnGcntF1 = CInt(130 - (kijun1(a)) * mxi)

                gFront.DrawLine(avePen2, a * 60 - 9, pnGcntF1, (a + 1) * 60 - 15, pnGcntF1)
            Next


            ' Only the Graphics is released; the bitmap stays as the box's image.
            gFront.Dispose()


            ' PictureBox1のサイズをコントロールする
            ' BOXへ描画してみる

            '========================================================


            With pbBack
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                gBack = Graphics.FromImage(.Image)
            End With
            gBack.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

            ' max is not reset, so it still holds the front scale top. The back scale is never
            ' lower than the front's: a front top of 6 with back averages up to 5 gives 7.
            For mx = 1 To 9

                If pnAve2B(mx) > max Then max = pnAve2B(mx)
            Next

            max = (max + 1) / 10 * 10
            pn最高打数 = max

            mxi = 100 / pn最高打数

            ' フォントの作成
            gBack.DrawString("最新スコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 400.0!, 7.0!)
            gBack.DrawString("Aveスコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 500.0!, 7.0!)

            ave.Width = 6
            avePen2.Width = 6
            gBack.DrawLine(ave, 370, 12, 390, 12)
            gBack.DrawLine(avePen2, 470, 12, 490, 12)


            ave.Width = 2
            avePen2.Width = 2
            For z2 = 0 To pn最高打数 Step 2
                gBack.DrawLine(scoreZ, 30, 130 - z2 * mxi, 600, 130 - z2 * mxi)
                If z2 < 0 Or z2 > 9 Then
                    gBack.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 12.0!, CType(122 - z2 * mxi, Single))
                Else
                    gBack.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 15.0!, CType(122 - z2 * mxi, Single))
                End If
            Next

            gBack.DrawLine(scoreZ, 30, 130, 600, 130)


            For j As Integer = 1 To 9

                gBack.FillRectangle(brush1, CType(15 + j * 60, Single), 130 - (pnAve2B(j) * mxi), 20, (pnAve2B(j) * mxi))

            Next


            For j2 As Integer = 1 To 9

                ' The back chart reads holes 10 to 18 of the copied round.
                pnGcntF5 = Val(p33(j2 + 9, 3)) * mxi

                gBack.FillRectangle(brush2, j2 * 60, 130 - pnGcntF5, 20, pnGcntF5)
            Next


            For a As Integer = 1 To 9

                ' pnGcntF2 is reused here to hold the y position of the back kijun line.
                pnGcntF2 = CInt(130 - (kijun2(a)) * mxi)

                gBack.DrawLine(avePen2, a * 60 - 9, pnGcntF2, (a + 1) * 60 - 15, pnGcntF2)
            Next

            gBack.Dispose()



        Else
            'スコア基準開始場所

            '=================================================================================

            With pbFront
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                gFront = Graphics.FromImage(.Image)
            End With
            gFront.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

            ' Over-kijun charts: the zero line is at y = 100, with bars above it for strokes over
            ' kijun and below it for strokes under. This max is local to the Else block and starts
            ' at 0, so the scale is the largest positive difference, or 1 when none is positive.
            Dim max As Integer
            For mx = 1 To 9

                If pnAve2F(mx) - kijun1(mx) > max Then max = pnAve2F(mx) - kijun1(mx)
                If Val(p33(mx, 3)) - kijun1(mx) > max Then max = Val(p33(mx, 3)) - kijun1(mx)
            Next
            ' Dividing by 10 and multiplying back returns the same value, so unlike par mode no
            ' extra stroke is added to the top.
            max = max / 10 * 10
            If max < 1 Then max = 1
            pn最高打数 = max

            Dim mxi As Integer
            ' With a top of 3, mxi is 70 / 3, rounded to 23 pixels per stroke; with the minimum
            ' top of 1, it is 70.
            mxi = 70 / pn最高打数


            gFront.DrawString("最新スコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 400.0!, 7.0!)
            gFront.DrawString("Aveスコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 500.0!, 7.0!)
            ave.Width = 6
            avePen2.Width = 6
            gFront.DrawLine(ave, 370, 12, 390, 12)
            gFront.DrawLine(avePen2, 470, 12, 490, 12)

            ave.Width = 2
            avePen2.Width = 2
            ' One grid line per stroke, from two under kijun upward. The -2 line lies at y = 100 +
            ' 2 × mxi, which is 146 when mxi is 23.
            For z2 = -2 To pn最高打数

                gFront.DrawLine(scoreZ, 30, 100 - z2 * mxi, 600, 100 - z2 * mxi)

                If z2 < 0 Or z2 > 9 Then
                    gFront.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 12.0!, CType(92 - z2 * mxi, Single))
                Else
                    gFront.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 15.0!, CType(92 - z2 * mxi, Single))
                End If
            Next

            gFront.DrawLine(scoreZ, 30, 100, 600, 100)

            'Aveスコア
            For j As Integer = 1 To 9
                ' A bar under kijun is drawn downward from the zero line with a negated height, so
                ' the rectangle's height is never negative.
                If pnAve2F(j) - kijun1(j) >= 0 Then
                    gFront.FillRectangle(brush1, CType(15 + j * 60, Single), 100 - ((pnAve2F(j) - kijun1(j)) * mxi), 20, ((pnAve2F(j) - kijun1(j)) * mxi))
                Else
                    gFront.FillRectangle(brush1, CType(15 + j * 60, Single), 100, 20, -((pnAve2F(j) - kijun1(j)) * mxi))
                End If
            Next

            '最新スコア
            For j2 As Integer = 1 To 9

                ' CInt rounds the pixel offset: 6 strokes on a par 4 with mxi 23 gives 46 pixels
                ' above the zero line.
                pnGcntF2 = CInt((Val(p33(j2, 3)) - kijun1(j2)) * mxi)


                If pnGcntF2 >= 0 Then
                    gFront.FillRectangle(brush2, j2 * 60, 100 - pnGcntF2, 20, pnGcntF2)
                Else
                    gFront.FillRectangle(brush2, j2 * 60, 100, 20, -pnGcntF2)
                End If
            Next


            gFront.Dispose()






            '=================================================================================
            '裏BackBack　BACK
            '=================================================================================

            ' PictureBox1のサイズをコントロールする
            ' BOXへ描画してみる
            With pbBack
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                gBack = Graphics.FromImage(.Image)
            End With
            gBack.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

            ' max carries over from the front chart, where it was already clamped to at least 1,
            ' so mxi below never divides by zero.
            For mx = 1 To 9

                If pnAve2B(mx) - kijun2(mx) > max Then max = pnAve2B(mx) - kijun2(mx)
                If Val(p33(mx + 9, 3)) - kijun2(mx) > max Then max = Val(p33(mx + 9, 3)) - kijun2(mx)
            Next
            max = max / 10 * 10
            pn最高打数 = max

            mxi = 70 / pn最高打数

            ' フォントの作成
            gBack.DrawString("最新スコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 400.0!, 7.0!)
            gBack.DrawString("Aveスコア".ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 500.0!, 7.0!)
            ave.Width = 6
            avePen2.Width = 6
            gBack.DrawLine(ave, 370, 12, 390, 12)
            gBack.DrawLine(avePen2, 470, 12, 490, 12)
            ave.Width = 2
            avePen2.Width = 2

            For z2 = -2 To pn最高打数
                gBack.DrawLine(scoreZ, 30, 100 - z2 * mxi, 600, 100 - z2 * mxi)
                If z2 < 0 Or z2 > 9 Then
                    gBack.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 12.0!, CType(92 - z2 * mxi, Single))
                Else
                    gBack.DrawString(z2.ToString(), New Font("MS UI Gothic", 9.0!), Brushes.Black, 15.0!, CType(92 - z2 * mxi, Single))
                End If
            Next

            gBack.DrawLine(scoreZ, 30, 100, 600, 100)

            'Aveスコア
            For j As Integer = 1 To 9
                If pnAve2B(j) - kijun2(j) >= 0 Then
                    gBack.FillRectangle(brush1, CType(15 + j * 60, Single), CType(100 - ((pnAve2B(j) - kijun2(j)) * mxi), Single), CType(20, Single), CType(((pnAve2B(j) - kijun2(j)) * mxi), Single))
                Else
                    gBack.FillRectangle(brush1, CType(15 + j * 60, Single), 100, 20, -((pnAve2B(j) - kijun2(j)) * mxi))
                End If
            Next

            For j2 As Integer = 1 To 9
                pnGcntF5 = CInt(((Val(p33(j2 + 9, 3)) - kijun2(j2)) * mxi))
                If pnGcntF5 >= 0 Then
                    gBack.FillRectangle(brush2, j2 * 60, 100 - pnGcntF5, 20, pnGcntF5)
                Else
                    gBack.FillRectangle(brush2, j2 * 60, 100, 20, -pnGcntF5)
                End If
            Next

            gBack.Dispose()


            ' pbBack
            '============================================================================================

        End If

        ' Each hole's result is shown as a symbol for -2 to +2 strokes against kijun and as the
        ' plain difference otherwise. For example, 3 on a par 4 gives ○ and 8 gives 4.
        Dim pnChar(9) As String
        For pnSco = 1 To 9
            ' Unlike Val, this subtraction converts the stroke string directly, so a cell that is
            ' not numeric raises a conversion error instead of counting as 0.
            If (p33(pnSco, 3) - kijun1(pnSco) = -2) Then
                pnChar(pnSco) = "◎"
            ElseIf (p33(pnSco, 3) - kijun1(pnSco) = -1) Then
                pnChar(pnSco) = "○"
            ElseIf (p33(pnSco, 3) - kijun1(pnSco) = 0) Then
                pnChar(pnSco) = "－"
            ElseIf (p33(pnSco, 3) - kijun1(pnSco) = 1) Then
                pnChar(pnSco) = "△"
            ElseIf (p33(pnSco, 3) - kijun1(pnSco) = 2) Then
                pnChar(pnSco) = "□"
            Else
                pnChar(pnSco) = p33(pnSco, 3) - kijun1(pnSco)
            End If
        Next
        ' Each label shows the kijun followed by the symbol, for example "4( ○ )".
        par1.Text = kijun1(1) & "( " & pnChar(1) & " )"
        par2.Text = kijun1(2) & "( " & pnChar(2) & " )"
        par3.Text = kijun1(3) & "( " & pnChar(3) & " )"
        par4.Text = kijun1(4) & "( " & pnChar(4) & " )"
        par5.Text = kijun1(5) & "( " & pnChar(5) & " )"
        par6.Text = kijun1(6) & "( " & pnChar(6) & " )"
        par7.Text = kijun1(7) & "( " & pnChar(7) & " )"
        par8.Text = kijun1(8) & "( " & pnChar(8) & " )"
        par9.Text = kijun1(9) & "( " & pnChar(9) & " )"


        If pk = 0 Then

            ' Par mode shows raw strokes as stored, and the nine's total is summed with Val so
            ' blank holes add 0.
            sin1.Text = p33(1, 3)
            sin2.Text = p33(2, 3)
            sin3.Text = p33(3, 3)
            sin4.Text = p33(4, 3)
            sin5.Text = p33(5, 3)
            sin6.Text = p33(6, 3)
            sin7.Text = p33(7, 3)
            sin8.Text = p33(8, 3)
            sin9.Text = p33(9, 3)
            sint1.Text = Val(p33(1, 3)) + Val(p33(2, 3)) + Val(p33(3, 3)) + Val(p33(4, 3)) + Val(p33(5, 3)) + Val(p33(6, 3)) + Val(p33(7, 3)) + Val(p33(8, 3)) + Val(p33(9, 3))


            ' The "#.00" format has no required integer digit, so 0.5 shows as ".50" and 5.5 as
            ' "5.50".
            ave1.Text = Format(pnAve2F(1), "#.00")
            ave2.Text = Format(pnAve2F(2), "#.00")
            ave3.Text = Format(pnAve2F(3), "#.00")
            ave4.Text = Format(pnAve2F(4), "#.00")
            ave5.Text = Format(pnAve2F(5), "#.00")
            ave6.Text = Format(pnAve2F(6), "#.00")
            ave7.Text = Format(pnAve2F(7), "#.00")
            ave8.Text = Format(pnAve2F(8), "#.00")
            ave9.Text = Format(pnAve2F(9), "#.00")
        Else
            ' Score mode shows each hole's strokes minus kijun, for example 5 on a par 4 shows as
            ' 1.
            sin1.Text = p33(1, 3) - kijun1(1)
            sin2.Text = p33(2, 3) - kijun1(2)
            sin3.Text = p33(3, 3) - kijun1(3)
            sin4.Text = p33(4, 3) - kijun1(4)
            sin5.Text = p33(5, 3) - kijun1(5)
            sin6.Text = p33(6, 3) - kijun1(6)
            sin7.Text = p33(7, 3) - kijun1(7)
            sin8.Text = p33(8, 3) - kijun1(8)
            sin9.Text = p33(9, 3) - kijun1(9)
            ' The over-kijun total subtracts the nine's par, the sum of kijun1: 45 strokes on a
            ' par-36 nine show as 9.
            sint1.Text = Val(p33(1, 3)) + Val(p33(2, 3)) + Val(p33(3, 3)) + Val(p33(4, 3)) + Val(p33(5, 3)) + Val(p33(6, 3)) + Val(p33(7, 3)) + Val(p33(8, 3)) + Val(p33(9, 3)) - kijun1.Sum()

            ' The averages are shown relative to kijun: 5.5 on a par 4 shows as "1.50" and 3.8 as
            ' "-.20".
            ave1.Text = Format(pnAve2F(1) - kijun1(1), "#.00")
            ave2.Text = Format(pnAve2F(2) - kijun1(2), "#.00")
        ave3.Text = Format(pnAve2F(3) - kijun1(3), "#.00")
        ave4.Text = Format(pnAve2F(4) - kijun1(4), "#.00")
        ave5.Text = Format(pnAve2F(5) - kijun1(5), "#.00")
        ave6.Text = Format(pnAve2F(6) - kijun1(6), "#.00")
        ave7.Text = Format(pnAve2F(7) - kijun1(7), "#.00")
        ave8.Text = Format(pnAve2F(8) - kijun1(8), "#.00")
            ave9.Text = Format(pnAve2F(9) - kijun1(9), "#.00")

        End If

        ' The table colours follow the charts: blue for the latest round and pink for the
        ' averages.
        sin1.BackColor = Color.LightBlue
        sin2.BackColor = Color.LightBlue
        sin3.BackColor = Color.LightBlue
        sin4.BackColor = Color.LightBlue
        sin5.BackColor = Color.LightBlue
        sin6.BackColor = Color.LightBlue
        sin7.BackColor = Color.LightBlue
        sin8.BackColor = Color.LightBlue
        sin9.BackColor = Color.LightBlue
        sint1.BackColor = Color.LightBlue


        ave1.BackColor = Color.LightPink
        ave2.BackColor = Color.LightPink
        ave3.BackColor = Color.LightPink
        ave4.BackColor = Color.LightPink
        ave5.BackColor = Color.LightPink
        ave6.BackColor = Color.LightPink
        ave7.BackColor = Color.LightPink
        ave8.BackColor = Color.LightPink
        ave9.BackColor = Color.LightPink


        '-------------------------------------------------------------------------------------------------------

        For pnSco = 1 To 9
            If (p33(pnSco + 9, 3) - kijun2(pnSco) = -2) Then
                pnChar(pnSco) = "◎"
            ElseIf (p33(pnSco + 9, 3) - kijun2(pnSco) = -1) Then
                pnChar(pnSco) = "○"
            ElseIf (p33(pnSco + 9, 3) - kijun2(pnSco) = 0) Then
                pnChar(pnSco) = "－"
            ElseIf (p33(pnSco + 9, 3) - kijun2(pnSco) = 1) Then
                pnChar(pnSco) = "△"
            ElseIf (p33(pnSco + 9, 3) - kijun2(pnSco) = 2) Then
                pnChar(pnSco) = "□"
            Else
                pnChar(pnSco) = p33(pnSco + 9, 3) - kijun2(pnSco)
            End If
        Next
        ' Back-nine labels pair kijun2 with each hole's symbol in the same "par( symbol )" form.
        par10.Text = kijun2(1) & "( " & pnChar(1) & " )"
        par11.Text = kijun2(2) & "( " & pnChar(2) & " )"
        par12.Text = kijun2(3) & "( " & pnChar(3) & " )"
        par13.Text = kijun2(4) & "( " & pnChar(4) & " )"
        par14.Text = kijun2(5) & "( " & pnChar(5) & " )"
        par15.Text = kijun2(6) & "( " & pnChar(6) & " )"
        par16.Text = kijun2(7) & "( " & pnChar(7) & " )"
        par17.Text = kijun2(8) & "( " & pnChar(8) & " )"
        par18.Text = kijun2(9) & "( " & pnChar(9) & " )"

        If pk = 0 Then
            ' The back-nine table mirrors the front: raw strokes for holes 10 to 18 and their Val
            ' total.
            sin10.Text = p33(10, 3)
            sin11.Text = p33(11, 3)
            sin12.Text = p33(12, 3)
            sin13.Text = p33(13, 3)
            sin14.Text = p33(14, 3)
            sin15.Text = p33(15, 3)
            sin16.Text = p33(16, 3)
            sin17.Text = p33(17, 3)
            sin18.Text = p33(18, 3)
            sint2.Text = Val(p33(10, 3)) + Val(p33(11, 3)) + Val(p33(12, 3)) + Val(p33(13, 3)) + Val(p33(14, 3)) + Val(p33(15, 3)) + Val(p33(16, 3)) + Val(p33(17, 3)) + Val(p33(18, 3))


            ave10.Text = Format(pnAve2B(1), "#.00")
            ave11.Text = Format(pnAve2B(2), "#.00")
            ave12.Text = Format(pnAve2B(3), "#.00")
            ave13.Text = Format(pnAve2B(4), "#.00")
            ave14.Text = Format(pnAve2B(5), "#.00")
            ave15.Text = Format(pnAve2B(6), "#.00")
            ave16.Text = Format(pnAve2B(7), "#.00")
            ave17.Text = Format(pnAve2B(8), "#.00")
            ave18.Text = Format(pnAve2B(9), "#.00")
        Else

            ' Back-nine strokes minus kijun2, hole by hole.
            sin10.Text = p33(10, 3) - kijun2(1)
            sin11.Text = p33(11, 3) - kijun2(2)
            sin12.Text = p33(12, 3) - kijun2(3)
            sin13.Text = p33(13, 3) - kijun2(4)
            sin14.Text = p33(14, 3) - kijun2(5)
            sin15.Text = p33(15, 3) - kijun2(6)
            sin16.Text = p33(16, 3) - kijun2(7)
            sin17.Text = p33(17, 3) - kijun2(8)
            sin18.Text = p33(18, 3) - kijun2(9)

            ' Less this nine's par, as for the front total.
            sint2.Text = Val(p33(10, 3)) + Val(p33(11, 3)) + Val(p33(12, 3)) + Val(p33(13, 3)) + Val(p33(14, 3)) + Val(p33(15, 3)) + Val(p33(16, 3)) + Val(p33(17, 3)) + Val(p33(18, 3)) - kijun2.Sum()

            ' Back-course averages relative to kijun2, in the same "#.00" format.
            ave10.Text = Format(pnAve2B(1) - kijun2(1), "#.00")
            ave11.Text = Format(pnAve2B(2) - kijun2(2), "#.00")
            ave12.Text = Format(pnAve2B(3) - kijun2(3), "#.00")
            ave13.Text = Format(pnAve2B(4) - kijun2(4), "#.00")
            ave14.Text = Format(pnAve2B(5) - kijun2(5), "#.00")
            ave15.Text = Format(pnAve2B(6) - kijun2(6), "#.00")
            ave16.Text = Format(pnAve2B(7) - kijun2(7), "#.00")
            ave17.Text = Format(pnAve2B(8) - kijun2(8), "#.00")
            ave18.Text = Format(pnAve2B(9) - kijun2(9), "#.00")

        End If

        ' Back-nine table colours, matching the front-nine table.
        sin10.BackColor = Color.LightBlue
        sin11.BackColor = Color.LightBlue
        sin12.BackColor = Color.LightBlue
        sin13.BackColor = Color.LightBlue
        sin14.BackColor = Color.LightBlue
        sin15.BackColor = Color.LightBlue
        sin16.BackColor = Color.LightBlue
        sin17.BackColor = Color.LightBlue
        sin18.BackColor = Color.LightBlue
        sint2.BackColor = Color.LightBlue

        ave10.BackColor = Color.LightPink
        ave11.BackColor = Color.LightPink
        ave12.BackColor = Color.LightPink
        ave13.BackColor = Color.LightPink
        ave14.BackColor = Color.LightPink
        ave15.BackColor = Color.LightPink
        ave16.BackColor = Color.LightPink
        ave17.BackColor = Color.LightPink
        ave18.BackColor = Color.LightPink
    End Sub
End Class
