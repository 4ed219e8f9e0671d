' Draws three summary charts into the picture boxes pbAve1_1, pbAve1_2 and pbAve1_3, and moves
' form controls into place as value labels for them. Ave1 walks rounds 1 to playct. For each round
' it sets the shared p_id and calls syosai (plus CalcSco for the first two charts) before it reads
' the shared pData, cData and ggs. The first two charts group rounds by the text in pData(7,1) or
' pData(8,1) and plot the mean ggs per group on a scale that starts at 60. The third chart plots
' per-hole means of a column-3 difference around a zero line. One Graphics variable is reused for
' all three and is disposed after each chart before the next is created.
Imports System.Drawing.Drawing2D

Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

    '******************************************
    '  天候平均スコアのグラフを作る
    '******************************************
    Private Sub Ave1()
        '描画オブジェクト　
        Dim g As Graphics
        Dim brushBlue As SolidBrush
        Dim brushRed As SolidBrush
        Dim brushBlue2 As Color
        Dim brushRed2 As Color
        Dim penWhite As Pen
        Dim penBlack As Pen

        penWhite = New Pen(Color.AliceBlue, 1)
        penBlack = New Pen(Color.Black, 1)
        ' penWhite is recoloured to opaque black here, so the solid grid lines and the hole
        ' chart's zero line come out black.
        penWhite.Color = Color.FromArgb(0, 0, 0)
        ' The dotted pen is used only for the hole chart's grid.
        penBlack.DashStyle = System.Drawing.Drawing2D.DashStyle.Dot

        brushBlue2 = Color.FromArgb(128, 128, 255)
        brushRed2 = Color.FromArgb(255, 77, 77)
        brushBlue = New SolidBrush(brushBlue2)
        brushRed = New SolidBrush(brushRed2)
        Dim hajimeY() As Integer
        Dim j As Integer
        Dim max2 As Integer
        Dim i As Integer
        Dim min As Integer
        Dim max As Integer
        Dim sa As Integer
        Dim mb() As Single
        Dim mpointy() As Single
        Dim y As Single
        Dim yy As Integer
        '天候・風別数計
        Dim gensu_f(7, 2) As Integer
        ' gensu_f(j,1) counts rounds and gensu_f(j,2) sums ggs for weather label j. Row 0 and
        ' column 0 are unused, and f(j) stays 0 for a label with no rounds, which later hides that
        ' label's text control.
        Dim gana_f(8) As String
        Dim f(7) As Single
        Dim fpointy(7) As Integer


        ' A new bitmap sized to the box replaces the old image on every call, and Normal size mode
        ' shows it unscaled, so the pixel coordinates below map directly onto the box.
        pbAve1_1.Image = New Bitmap(pbAve1_1.Size.Width, pbAve1_1.Size.Height)
        pbAve1_1.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve1_1.Image)
        'アンチエイリアス
        g.SmoothingMode = SmoothingMode.AntiAlias

        gana_f(1) = "晴れ"
        gana_f(2) = "曇り"
        gana_f(3) = "雨"
        gana_f(4) = "小雨"
        gana_f(5) = "雪"
        gana_f(6) = "霧"
        gana_f(7) = "不明"
        ' Index 8 is never drawn; it exists only so that an empty weather value can be matched
        ' below.
        gana_f(8) = ""                           ' 天気が空白時の対策

        ' Each pass must set p_id and call syosai and CalcSco before reading pData(7,1) and ggs,
        ' because those shared values are read as belonging to round i.
        For i = 1 To playct
            p_id = i
            syosai()
            CalcSco()

            For j = 1 To 7
                ' Matching is exact text equality, so a weather value that equals none of the
                ' eight entries adds nothing to any bucket.
                If pData(7, 1) = gana_f(j) Then
                    gensu_f(j, 1) = gensu_f(j, 1) + 1
                    gensu_f(j, 2) = gensu_f(j, 2) + ggs 'スコア計
                End If
            Next j
            ' A blank weather value is counted under index 7, so it shares the label shown for
            ' index 7.
            If pData(7, 1) = gana_f(8) Then ' 天気が空白時の対策
                gensu_f(7, 1) = gensu_f(7, 1) + 1
                gensu_f(7, 2) = gensu_f(7, 2) + ggs
            End If
        Next i

        For j = 1 To 7
            If gensu_f(j, 1) <> 0 Then
                ' Example: three rounds with scores summing to 261 give f(j) = 87.0.
                f(j) = gensu_f(j, 2) / gensu_f(j, 1)
            End If
        Next j

        For j = 1 To 7
            ' max is an Integer, so each f(j) is rounded when stored here; 87.4 becomes 87.
            If max < f(j) Then
                max = f(j)
            End If
        Next j
        min = 60
        ' Rounds the top of the scale up to the next multiple of ten, always above max. For 87:
        ' Fix(97/10) = 9, so max = 90. For 90: Fix(100/10) = 10, so max = 100.
        max2 = Fix((max + 10) / 10)
        max = max2 * 10

        sa = max - min
        ' y is pixels per score point over a 120-pixel tall area whose baseline at pixel 180
        ' stands for 60. With max 90, sa is 30 and y is 4.
        y = 120 / sa
        yy = max - min

        g.DrawString("天気別平均スコア".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 5, 5)
        '縦軸目盛り線
        For j = 0 To yy Step 20
            g.DrawLine(penWhite, 30, 180 - j * y, 320, 180 - j * y)
            ' The label is min + j as a number, and three-digit values start 5 pixels further
            ' left.
            If (min + j) < 100 Then
                g.DrawString(CStr(min + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 5, 170 - j * y)
            Else
                g.DrawString(CStr(min + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 0, 170 - j * y)
            End If
        Next j

        For j = 1 To 7
            '累計棒グラフ
            If gensu_f(j, 1) <> 0 Then
                ' Bars are 20 pixels wide and 40 apart starting at x 40, and grow up from pixel
                ' 180. f = 80 with y = 4 gives a bar 80 tall with its top at pixel 100.
                g.FillRectangle(brushBlue, 40 + (j - 1) * 40, 180 - (f(j) - min) * y, 20, (f(j) - min) * y)
            End If
            '実数配置
            g.DrawString(gana_f(j).ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 40 + (j - 1) * 40, 190)
        Next j
        '数値表示
        For j = 1 To 7
            ' Assigning to an Integer rounds the bar height to whole pixels for placing the text
            ' labels.
            fpointy(j) = (f(j) - min) * y
        Next j

        ' A label whose average is 0 (no rounds) is hidden. Otherwise its Top is 20 pixels above
        ' the bar top in bitmap units, and its Left (38, 78, … 278) is 2 pixels left of the bar.
        If f(1) = 0 Then
            ten1.Visible = False
        Else
            ten1.Top = 160 - fpointy(1)
            ten1.Left = 38
            ten1.Width = 35
            ten1.Text = Format(f(1), "##0.0")
        End If
        If f(2) = 0 Then
            ten2.Visible = False
        Else
            ten2.Top = 160 - fpointy(2)
            ten2.Left = 78
            ten2.Width = 35
            ten2.Text = Format(f(2), "##0.0")
        End If
        If f(3) = 0 Then
            ten3.Visible = False
        Else
            ten3.Top = 160 - fpointy(3)
            ten3.Left = 118
            ten3.Width = 35
            ten3.Text = Format(f(3), "##0.0")
        End If
        If f(4) = 0 Then
            ten4.Visible = False
        Else
            ten4.Top = 160 - fpointy(4)
            ten4.Left = 158
            ten4.Width = 35
            ten4.Text = Format(f(4), "##0.0")
        End If
        If f(5) = 0 Then
            ten5.Visible = False
        Else
            ten5.Top = 160 - fpointy(5)
            ten5.Left = 198
            ten5.Width = 35
            ten5.Text = Format(f(5), "##0.0")
        End If
        If f(6) = 0 Then
            ten6.Visible = False
        Else
            ten6.Top = 160 - fpointy(6)
            ten6.Left = 238
            ten6.Width = 35
            ten6.Text = Format(f(6), "##0.0")
        End If
        If f(7) = 0 Then
            ten7.Visible = False
        Else
            ten7.Top = 160 - fpointy(7)
            ten7.Left = 278
            ten7.Width = 35
            ten7.Text = Format(f(7), "##0.0")
        End If


        ' The Graphics must be disposed before g is reassigned to the next bitmap.
        g.Dispose()
        '   風別
        Dim gensu_w(6, 2) As Integer
        ' gana_w mirrors gana_f for wind: five labels plus index 7, the empty string, which is
        ' folded into index 6.
        Dim gana_w(7) As String
        Dim w(6) As Single
        Dim wpoint(6) As Integer
        Dim y_w As Single
        Dim min_w As Integer
        Dim max_w As Integer
        Dim yy_w As Integer

        pbAve1_2.Image = New Bitmap(pbAve1_2.Size.Width, pbAve1_2.Size.Height)
        pbAve1_2.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve1_2.Image)
        'アンチエイリアス
        g.SmoothingMode = SmoothingMode.AntiAlias

        gana_w(1) = "無風"
        gana_w(2) = "微風"
        gana_w(3) = "弱風"
        gana_w(4) = "中風"
        gana_w(5) = "強風"
        gana_w(6) = "不明"
        gana_w(7) = ""                           ' 風が空白時の対策

        ' The loop sets p_id and calls syosai and CalcSco again for every round, since the wind
        ' tally needs pData(8,1) and ggs per round.
        For i = 1 To playct
            p_id = i
            syosai()
            CalcSco()

            For j = 1 To 6
                If pData(8, 1) = gana_w(j) Then
                    gensu_w(j, 1) = gensu_w(j, 1) + 1
                    gensu_w(j, 2) = gensu_w(j, 2) + ggs 'スコア計
                End If
            Next j

            ' A blank wind value is counted under index 6, the same bucket as the sixth label.
            If pData(8, 1) = gana_w(7) Then ' 風が空白時の対策
                gensu_w(6, 1) = gensu_w(6, 1) + 1
                gensu_w(6, 2) = gensu_w(6, 2) + ggs
            End If
        Next i

        For j = 1 To 6
            If gensu_w(j, 1) <> 0 Then
                w(j) = gensu_w(j, 2) / gensu_w(j, 1)
            End If
        Next j

        For j = 1 To 6
            If max_w < w(j) Then
                max_w = w(j)
            End If
        Next j
        min_w = 60
        ' Same scale rounding as the weather chart; max2 and sa are reused here.
        max2 = Fix((max_w + 10) / 10)
        max_w = max2 * 10

        sa = max_w - min_w
        y_w = 120 / sa
        yy_w = max_w - min_w

        g.DrawString("風別平均スコア".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 5, 5)
        '縦軸目盛り線
        For j = 0 To yy_w Step 20
            g.DrawLine(penWhite, 30, 180 - j * y_w, 320, 180 - j * y_w)
            If (min_w + j) < 100 Then
                g.DrawString(CStr(min_w + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 5, 170 - j * y_w)
            Else
                g.DrawString(CStr(min_w + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 0, 170 - j * y_w)
            End If
        Next j

        For j = 1 To 6
            '累計棒グラフ
            If gensu_w(j, 1) <> 0 Then
                ' wpoint is set only for buckets that have rounds. Empty buckets keep 0, and their
                ' w value is also 0, so their labels are hidden below.
                wpoint(j) = (w(j) - min_w) * y_w
                g.FillRectangle(brushBlue, 40 + (j - 1) * 40, 180 - wpoint(j), 20, wpoint(j))
            End If
            '実数配置
            g.DrawString(gana_w(j).ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 40 + (j - 1) * 40, 190)
        Next j

        ' Wind labels use Left values of 398 to 598, which is 358 more than each bar's x in the
        ' bitmap.
        If w(1) = 0 Then
            win1.Visible = False
        Else
            win1.Top = 160 - wpoint(1)
            win1.Left = 398
            win1.Width = 35
            win1.Text = Format(w(1), "##0.0")
        End If
        If w(2) = 0 Then
            win2.Visible = False
        Else
            win2.Top = 160 - wpoint(2)
            win2.Left = 438
            win2.Width = 35
            win2.Text = Format(w(2), "##0.0")
        End If
        If w(3) = 0 Then
            win3.Visible = False
        Else
            win3.Top = 160 - wpoint(3)
            win3.Left = 478
            win3.Width = 35
            win3.Text = Format(w(3), "##0.0")
        End If
        If w(4) = 0 Then
            win4.Visible = False
        Else
            win4.Top = 160 - wpoint(4)
            win4.Left = 518
            win4.Width = 35
            win4.Text = Format(w(4), "##0.0")
        End If
        If w(5) = 0 Then
            win5.Visible = False
        Else
            win5.Top = 160 - wpoint(5)
            win5.Left = 558
            win5.Width = 35
            win5.Text = Format(w(5), "##0.0")
        End If
        If w(6) = 0 Then
            win6.Visible = False
        Else
            win6.Top = 160 - wpoint(6)
            win6.Left = 598
            win6.Width = 35
            win6.Text = Format(w(6), "##0.0")
        End If
        g.Dispose()

        '  ホール別平均
        Dim min_h As Integer
        Dim max_h As Integer
        ' y_h is an Integer, so the hole chart's pixels per unit are rounded, e.g. 120/7 gives 17.
        Dim y_h As Integer

        pbAve1_3.Image = New Bitmap(pbAve1_3.Size.Width, pbAve1_3.Size.Height)
        pbAve1_3.SizeMode = PictureBoxSizeMode.Normal
        g = Graphics.FromImage(pbAve1_3.Image)
        'アンチエイリアス
        g.SmoothingMode = SmoothingMode.AntiAlias
        '複数組配列の宣言
        ReDim hajimeY(18)
        ' Index 0 is unused; indexes 1–9 are the first nine holes and 10–18 the second nine.
        ReDim mb(18)
        ReDim mpointy(18)

        ' Only syosai is called here; this chart reads pData and cData but not ggs.
        For i = 1 To playct
            p_id = i
            syosai()

            For j = 1 To 9
                ' Val turns non-numeric text into 0. The per-round difference is added into an
                ' Integer, so each running sum is rounded.
                hajimeY(j) = hajimeY(j) + Val(pData(j, 3)) - Val(cData(j, 3))    'オモテ
                ' The second nine take pData rows 10–18, but cData rows 1–9 from column 8.
                hajimeY(j + 9) = hajimeY(j + 9) + Val(pData(j + 9, 3)) - Val(cData(j, 8))    'ウラ
            Next j

        Next i

        For j = 1 To 18 'ホール数の計算
            ' mb(j) is the mean difference per round over all playct rounds.
            mb(j) = (hajimeY(j) / playct)

            ' min_h and max_h start at 0, so the plotted range always includes zero. Values are
            ' rounded as they are stored, so -0.4 leaves min_h at 0.
            If mb(j) < min_h Then
                min_h = mb(j)
            End If

            If mb(j) > max_h Then
                max_h = mb(j)
            End If
        Next j

        ' Because / is floating-point division, these lines widen the range by one unit on each
        ' side. Means from -0.4 to 1.6 give min_h -1 and max_h 3.
        min_h = (min_h - 1) / 10 * 10
        max_h = (max_h + 1) / 10 * 10

        sa = max_h - min_h
        y_h = CInt(120 / sa)
        ' yy is the pixel rise of the zero line above the bottom grid line at 150. In the example
        ' sa = 4, y_h = 30, and yy = 30, so zero sits at pixel 120.
        yy = -min_h * y_h

        '縦軸目盛り線
        g.DrawString("各ホール別平均スコア".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 5, 5)

        ' One dotted line per unit. In the example they fall at pixels 150, 120, 90, 60 and 30,
        ' labelled -1 to 3.
        For j = 0 To sa Step 1
            g.DrawLine(penBlack, 30, 150 - j * y_h, 680, 150 - j * y_h)
            ' Negative and two-digit labels start 3 pixels further left to fit the extra
            ' character.
            If (min_h + j) < 0 Or (min_h + j) > 9 Then
                g.DrawString(CStr(min_h + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 12, 143 - j * y_h)
            Else
                g.DrawString(CStr(min_h + j.ToString), New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 15, 143 - j * y_h)
            End If
        Next j

        ' The solid line marks zero, the level each bar starts from.
        g.DrawLine(penWhite, 30, 150 - yy, 680, 150 - yy)

        '数値点を結ぶ線の表示
        For j = 1 To 18
            If j > 9 Then       '10番から
                ' Hole numbers sit under bars spaced 35 pixels apart, and one-digit numbers are
                ' nudged 3 pixels right.
                g.DrawString(j.ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 20 + j * 35, 160)
            Else
                g.DrawString(j.ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 20 + j * 35 + 3, 160)
            End If
        Next j
        g.DrawString("出だしホール".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 55, 175)
        g.DrawString("折り返しホール".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 370, 175)
        g.DrawString("上がりホール".ToString, New System.Drawing.Font("MS UI Gothic", 9), System.Drawing.Brushes.Black, 620, 175)

        '累計棒グラフ
        For j = 1 To 18
            ' A negative mean draws a blue bar down from the zero line. A zero or positive mean
            ' draws a red bar up, and a zero mean gives a bar of height 0.
            If mb(j) < 0 Then
                mpointy(j) = -mb(j) * y_h
                g.FillRectangle(brushBlue, 20 + j * 35, 150 - yy, 20, mpointy(j))
            Else
                mpointy(j) = mb(j) * y_h
                g.FillRectangle(brushRed, 20 + j * 35, 150 - yy - mpointy(j), 20, mpointy(j))
            End If
        Next j

        ' Positive means put the text box level with the bar top, the others at the zero line,
        ' both 215 pixels lower than the bitmap coordinates. Lefts of 58 to 653 sit 3 pixels right
        ' of each bar.
        If mb(1) > 0 Then
            txtHo1.Top = 365 - yy - mpointy(1)
        Else
            txtHo1.Top = 365 - yy
        End If
        txtHo1.Left = 58
        txtHo1.Width = 25
        txtHo1.Text = Format(mb(1), "#0.0")

        If mb(2) > 0 Then
            txtHo2.Top = 365 - yy - mpointy(2)
        Else
            txtHo2.Top = 365 - yy
        End If
        txtHo2.Left = 93
        txtHo2.Width = 25
        txtHo2.Text = Format(mb(2), "#0.0")

        If mb(3) > 0 Then
            txtHo3.Top = 365 - yy - mpointy(3)
        Else
            txtHo3.Top = 365 - yy
        End If
        txtHo3.Left = 128
        txtHo3.Width = 25
        txtHo3.Text = Format(mb(3), "#0.0")

        If mb(4) > 0 Then
            txtHo4.Top = 365 - yy - mpointy(4)
        Else
            txtHo4.Top = 365 - yy
        End If
        txtHo4.Left = 163
        txtHo4.Width = 25
        txtHo4.Text = Format(mb(4), "#0.0")

        If mb(5) > 0 Then
            txtHo5.Top = 365 - yy - mpointy(5)
        Else
            txtHo5.Top = 365 - yy
        End If
        txtHo5.Left = 198
        txtHo5.Width = 25
        txtHo5.Text = Format(mb(5), "#0.0")

        If mb(6) > 0 Then
            txtHo6.Top = 365 - yy - mpointy(6)
        Else
            txtHo6.Top = 365 - yy
        End If
        txtHo6.Left = 233
        txtHo6.Width = 25
        txtHo6.Text = Format(mb(6), "#0.0")

        If mb(7) > 0 Then
            txtHo7.Top = 365 - yy - mpointy(7)
        Else
            txtHo7.Top = 365 - yy
        End If
        txtHo7.Left = 268
        txtHo7.Width = 25
        txtHo7.Text = Format(mb(7), "#0.0")

        If mb(8) > 0 Then
            txtHo8.Top = 365 - yy - mpointy(8)
        Else
            txtHo8.Top = 365 - yy
        End If
        txtHo8.Left = 303
        txtHo8.Width = 25
        txtHo8.Text = Format(mb(8), "#0.0")

        If mb(9) > 0 Then
            txtHo9.Top = 365 - yy - mpointy(9)
        Else
            txtHo9.Top = 365 - yy
        End If
        txtHo9.Left = 338
        txtHo9.Width = 25
        txtHo9.Text = Format(mb(9), "#0.0")

        If mb(10) > 0 Then
            txtHo10.Top = 365 - yy - mpointy(10)
        Else
            txtHo10.Top = 365 - yy
        End If
        txtHo10.Left = 373
        txtHo10.Width = 25
        txtHo10.Text = Format(mb(10), "#0.0")

        If mb(11) > 0 Then
            txtHo11.Top = 365 - yy - mpointy(11)
        Else
            txtHo11.Top = 365 - yy
        End If
        txtHo11.Left = 408
        txtHo11.Width = 25
        txtHo11.Text = Format(mb(11), "#0.0")

        If mb(12) > 0 Then
            txtHo12.Top = 365 - yy - mpointy(12)
        Else
            txtHo12.Top = 365 - yy
        End If
        txtHo12.Left = 443
        txtHo12.Width = 25
        txtHo12.Text = Format(mb(12), "#0.0")

        If mb(13) > 0 Then
            txtHo13.Top = 365 - yy - mpointy(13)
        Else
            txtHo13.Top = 365 - yy
        End If
        txtHo13.Left = 478
        txtHo13.Width = 25
        txtHo13.Text = Format(mb(13), "#0.0")

        If mb(14) > 0 Then
            txtHo14.Top = 365 - yy - mpointy(14)
        Else
            txtHo14.Top = 365 - yy
        End If
        txtHo14.Left = 513
        txtHo14.Width = 25
        txtHo14.Text = Format(mb(14), "#0.0")

        If mb(15) > 0 Then
            txtHo15.Top = 365 - yy - mpointy(15)
        Else
            txtHo15.Top = 365 - yy
        End If
        txtHo15.Left = 548
        txtHo15.Width = 25
        txtHo15.Text = Format(mb(15), "#0.0")

        If mb(16) > 0 Then
            txtHo16.Top = 365 - yy - mpointy(16)
        Else
            txtHo16.Top = 365 - yy
        End If
        txtHo16.Left = 583
        txtHo16.Width = 25
        txtHo16.Text = Format(mb(16), "#0.0")

        If mb(17) > 0 Then
            txtHo17.Top = 365 - yy - mpointy(17)
        Else
            txtHo17.Top = 365 - yy
        End If
        txtHo17.Left = 618
        txtHo17.Width = 25
        txtHo17.Text = Format(mb(17), "#0.0")

        If mb(18) > 0 Then
            txtHo18.Top = 365 - yy - mpointy(18)
        Else
            txtHo18.Top = 365 - yy
        End If
        txtHo18.Left = 653
        txtHo18.Width = 25
        txtHo18.Text = Format(mb(18), "#0.0")

        ' Releases the last Graphics; the bitmaps stay attached to their picture boxes.
        g.Dispose()
    End Sub

End Class
