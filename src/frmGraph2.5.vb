' Builds two charts of the player's par-save and bogey-save rates and fills the matching text
' boxes with the raw counts. For every entry in ppData whose (i, 4, 1) field equals csMei, it sets
' p_id and calls syosai(), then reads the shared cData and pData arrays. It first draws pie charts
' onto a new bitmap in pbCsSave1: overall rates from allRitu, then one pie per par (3, 4, 5). It
' then draws bar charts onto a new bitmap in pbCsSave2, grouped into nine yardage bands. Counts
' add up across all matching entries, so every rate pools every hole found.
Option Strict Off
Option Explicit On

Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' Does the counting and drawing in one pass, so the chart images and text boxes always show
    ''' the same totals. Each counter array is sized with ReDim, so its cells start at zero whenever
    ''' the method runs again.
    ''' </summary>
    Private Sub CsSave()

        Dim PieBrush As System.Drawing.SolidBrush
        Dim P_Plus As System.Drawing.Pen
        Dim Gra As Graphics
        Dim i, j, k, l As Integer
        Dim Res() As Integer
        ' Res holds pie sweep angles in whole degrees. Only indexes 1 and 2 are used: par save and
        ' bogey save.
        ReDim Res(4)
        Dim Ritu As Single
        Dim pnum(,) As Single
        Dim pnum2(,) As Integer
        Dim pnum3(,) As Single
        Dim num(,) As Single
        Dim num2(,) As Integer
        Dim num3(,) As Single
        Dim PCol As System.Drawing.Pen
        Dim BCol As System.Drawing.Pen
        Dim Pbrush As System.Drawing.SolidBrush
        Dim Bbrush As System.Drawing.SolidBrush
        Dim PFill As System.Drawing.Color
        Dim BFill As System.Drawing.Color

        '// 円グラフおよび枠線の色
        P_Plus = New System.Drawing.Pen(Color.AliceBlue, 1)
        ' One pen and one fill colour serve every pie, so each pie has a solid wedge inside an
        ' outline of the same colour.
        P_Plus.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        '// 塗りつぶしの色
        PFill = System.Drawing.Color.FromArgb(128, 128, 255)
        '// 塗りつぶし用のブラシを作成
        PieBrush = New System.Drawing.SolidBrush(PFill)


        Dim a As Integer

        ' A new bitmap the size of the picture box replaces the old image, so earlier charts never
        ' show through. Normal size mode draws it 1:1.
        With pbCsSave1
            '// pbCsSave1の画像に描画するためのGraphicsオブジェクトを取得
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
            Gra = Graphics.FromImage(.Image)
        End With
        Gra.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias

        '// 初期化
        For i = 1 To 4
            ' allRitu is read after CalcSaveOn and CalcTotalSaveOn run for each matching entry, so
            ' it is cleared first to keep an earlier call's values out of the average.
            allRitu(i) = 0
        Next

        '// 自分の名前かをチェック
        For i = 1 To playct
            ' Only entries whose (i, 4, 1) field equals csMei are counted. a records how many
            ' matched so the totals can be averaged.
            If csMei = ppData(i, 4, 1) Then
                a = a + 1
                ' p_id is set to the matching index before syosai() and the two calc routines run,
                ' so they act on this entry.
                p_id = i
                syosai()
                CalcSaveOn()
                CalcTotalSaveOn()
            End If
        Next
        ' Only the two rates that are drawn are averaged. For example, with three matches summing
        ' to 1.8, the par-save total becomes 0.6.
        For i = 1 To 2
            '// 該当ラウンドの数で割る
            allRitu(i) = allRitu(i) / a
        Next

        '// タイトルを描画
        Gra.DrawString("ﾊﾟｰｾｰﾌﾞ率".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 140, 5)
        Gra.DrawString("TOTAL".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 47, 20)

        Gra.DrawString("PAR3".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 130, 20)
        Gra.DrawString("PAR4".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 198, 20)
        Gra.DrawString("PAR5".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 268, 20)

        'Ｂ
        Gra.DrawString("ﾎﾞｷﾞｰｾｰﾌﾞ率".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 490, 5)
        Gra.DrawString("TOTAL".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 392, 20)


        Gra.DrawString("PAR3".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 473, 20)
        Gra.DrawString("PAR4".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 543, 20)
        Gra.DrawString("PAR5".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 615, 20)

        '// TOTALの円グラフの描画
        For i = 1 To 2
            ' Converts a fraction to degrees for FillPie. A rate of 0.6 becomes 216 degrees,
            ' stored as an Integer.
            Res(i) = (allRitu(i) * 360)
            ' The start angle of 270 is twelve o'clock and the sweep runs clockwise, so a 25% rate
            ' fills the top-right quarter. The bogey pie sits 345 px to the right (x = 385) to
            ' line up under its title.
            Gra.FillPie(PieBrush, 40 + (i - 1) * 345, 40, 50, 50, 270, Res(i))
            Gra.DrawEllipse(P_Plus, 40 + (i - 1) * 345, 40, 50, 50)
            ' The label sits 15 px right of the pie's left edge, just below the 50 px pie (y =
            ' 95).
            Gra.DrawString(Format(allRitu(i), "##0.0%").ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 55 + (i - 1) * 345, 95)

        Next

        '// パー別セーブ率の描画
        ReDim pnum(2, 3)
        ' pnum rows are 0 = holes with a score, 1 = scored par or better, 2 = scored par+1 or
        ' better. Columns 1 to 3 are par 3, 4 and 5 (index = par - 2). pnum3 holds rates and pnum2
        ' holds sweep angles.
        ReDim pnum3(2, 3)
        ReDim pnum2(2, 3)

        ' This scans the same matching entries again, this time reading hole-by-hole data.
        ' syosai() runs before cData and pData are read for each entry.
        For i = 1 To playct
            '// 自分の名前かをチェック
            If csMei = ppData(i, 4, 1) Then
                p_id = i
                syosai()

                '// パーごとのループ(3,4,5)
                '// ホールの集計
                For j = 3 To 5

                    '// ホール1～9のループ
                    For k = 1 To 9

                        '// OUTの場合
                        '// ホールのパーがjで、スコアが記入されている場合カウント
                        If cData(k, 3) = j AndAlso pData(k, 3) <> "" Then

                            ' For an OUT hole k, the par is in cData(k, 3) and the score in
                            ' pData(k, 3). A hole counts only when its par equals the current j
                            ' and its score is not blank. For example, a par-4 hole scored 5 adds
                            ' to pnum(0, 2) and pnum(2, 2) but not pnum(1, 2).
                            pnum(0, j - 2) = pnum(0, j - 2) + 1

                            '// スコアがパー以下の場合カウント
                            If pData(k, 3) <= j Then
                                pnum(1, j - 2) = pnum(1, j - 2) + 1
                            End If

                            '// スコアがパー+1以下の場合カウント
                            If Val(pData(k, 3)) <= j + 1 Then
                                pnum(2, j - 2) = pnum(2, j - 2) + 1
                            End If
                        End If

                        '// INの場合
                        If Val(cData(k, 8)) = j AndAlso pData(k + 9, 3) <> "" Then

                            ' The IN nine keeps its par in cData(k, 8) (five columns after the OUT
                            ' par) and its scores at pData rows 10 to 18.
                            pnum(0, j - 2) = pnum(0, j - 2) + 1

                            '// パー
                            If Val(pData(k + 9, 3)) <= j Then
                                pnum(1, j - 2) = pnum(1, j - 2) + 1
                            End If

                            '// ボギー
                            If Val(pData(k + 9, 3)) <= j + 1 Then
                                pnum(2, j - 2) = pnum(2, j - 2) + 1
                            End If
                        End If

                        '// 19～27ホールの場合
                        If Val(cData(k, 13)) = j AndAlso pData(k + 18, 3) <> "" Then

                            ' The third nine keeps its par in cData(k, 13) and its scores at pData
                            ' rows 19 to 27, following the same five-column and nine-row steps.
                            pnum(0, j - 2) = pnum(0, j - 2) + 1

                            '// パー
                            If Val(pData(k + 18, 3)) <= j Then
                                pnum(1, j - 2) = pnum(1, j - 2) + 1
                            End If

                            '// ボギー
                            If Val(pData(k + 18, 3)) <= j + 1 Then
                                pnum(2, j - 2) = pnum(2, j - 2) + 1
                            End If
                        End If
                    Next
                Next
            End If
        Next

        '// パーセーブ率・ボギーセーブ率の計算
        For j = 1 To 2
            ' j picks the rate (1 = par save, 2 = bogey save) and i picks the par. When no hole of
            ' a par was scored, the rate and angle stay 0, so an empty pie outline and "0.0%" are
            ' still drawn.
            For i = 1 To 3
                If pnum(0, i) <> 0 Then
                    ' Example: 6 par-4 holes with 3 at par or better gives pnum3(1, 2) = 0.5 and
                    ' pnum2(1, 2) = 180 degrees.
                    pnum3(j, i) = pnum(j, i) / pnum(0, i)

                    '// 角度を計算
                    pnum2(j, i) = pnum3(j, i) * 360
                End If

                '// 円グラフの描画
                Gra.FillPie(PieBrush, 120 + (i - 1) * 70 + (j - 1) * 345, 40, 50, 50, 270, pnum2(j, i))
                Gra.DrawEllipse(P_Plus, 120 + (i - 1) * 70 + (j - 1) * 345, 40, 50, 50)
                ' The pie for par index i starts at x = 120 + (i - 1) * 70, and its label at 60 +
                ' i * 70, which is the same x plus 10. So the par-3 label sits at 130, under the
                ' first pie.
                Gra.DrawString(Format(pnum3(j, i), "##0.0%").ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 60 + i * 70 + (j - 1) * 345, 95)
            Next
        Next

        '//************************************************ヤード別セーブ率

        With pbCsSave2
            '// pbCsSave2の画像に描画するためのGraphicsオブジェクトを取得
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = System.Windows.Forms.PictureBoxSizeMode.Normal
            Gra = Graphics.FromImage(.Image)
        End With
        Gra.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias
        ' num rows 1 to 9 are yardage bands. Columns are 0 = holes with a score, 1 = par or
        ' better, 2 = bogey or better. num3 holds rates and num2 holds bar heights in pixels.
        ReDim num(9, 4)
        ReDim num2(9, 4)
        ReDim num3(9, 4)

        ' Blue marks par save and red marks bogey save. The pens draw the legend swatches and the
        ' brushes fill the bars.
        PCol = New System.Drawing.Pen(Color.FromArgb(100, 100, 255), 3)
        BCol = New System.Drawing.Pen(Color.FromArgb(255, 100, 100), 3)
        PFill = System.Drawing.Color.FromArgb(128, 128, 255)
        BFill = System.Drawing.Color.FromArgb(255, 77, 77)
        Pbrush = New System.Drawing.SolidBrush(PFill)
        Bbrush = New System.Drawing.SolidBrush(BFill)

        '// 自分の名前かをチェック
        For i = 1 To playct
            ' j walks the three nines. For nine j, hole k's yardage is cData(k, 2 + j * 5), its
            ' par is cData(k, 3 + j * 5), and its score is pData(k + j * 9, 3).
            If csMei = ppData(i, 4, 1) Then
                p_id = i
                syosai()

                '// OUT INの計算
                For j = 0 To 2
                    '// ホール1～9のループ
                    For k = 1 To 9

                        '// ホールの距離が150ヤード以下の場合
                        '// スコアが記入されていればカウント
                        If Val(cData(k, 2 + j * 5)) <= 150 Then
                            If pData(k + j * 9, 3) <> "" Then

                                ' Bands are 50 yards wide, with the upper bound inclusive: up to
                                ' 150, then over 150 up to 200, and so on up to 500, then over
                                ' 500. A 380-yard hole falls in band 6. Because Val of a blank
                                ' yardage gives 0, a hole with no yardage lands in band 1 if it
                                ' has a score.
                                num(1, 0) = num(1, 0) + 1

                                ' Par save here compares against the hole's own par from cData,
                                ' not a fixed par. A score of 4 on a par-4 hole counts as a save.
                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(1, 1) = num(1, 1) + 1
                                End If

                                ' Bogey save allows one stroke over par, so a 5 on a par 4 still
                                ' counts.
                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(1, 2) = num(1, 2) + 1
                                End If
                            End If
                            '// ホールの距離が150ヤード超200ヤード以下の場合
                        ElseIf Val(cData(k, 2 + j * 5)) > 150 And Val(cData(k, 2 + j * 5)) <= 200 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(2, 0) = num(2, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(2, 1) = num(2, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(2, 2) = num(2, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(k, 2 + j * 5)) > 200 And Val(cData(k, 2 + j * 5)) <= 250 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(3, 0) = num(3, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(3, 1) = num(3, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(3, 2) = num(3, 2) + 1
                                End If
                            End If


                        ElseIf Val(cData(k, 2 + j * 5)) > 250 And Val(cData(k, 2 + j * 5)) <= 300 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(4, 0) = num(4, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(4, 1) = num(4, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(4, 2) = num(4, 2) + 1
                                End If
                            End If
                        ElseIf Val(cData(k, 2 + j * 5)) > 300 And Val(cData(k, 2 + j * 5)) <= 350 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(5, 0) = num(5, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(5, 1) = num(5, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(5, 2) = num(5, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(k, 2 + j * 5)) > 350 And Val(cData(k, 2 + j * 5)) <= 400 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(6, 0) = num(6, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(6, 1) = num(6, 1) + 1
                                End If

                                If pData(k + j * 9, 3) <= cData(k, 3 + j * 5) + 1 Then
                                    num(6, 2) = num(6, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(k, 2 + j * 5)) > 400 And Val(cData(k, 2 + j * 5)) <= 450 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(7, 0) = num(7, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(7, 1) = num(7, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(7, 2) = num(7, 2) + 1
                                End If
                            End If
                        ElseIf Val(cData(k, 2 + j * 5)) > 450 And Val(cData(k, 2 + j * 5)) <= 500 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(8, 0) = num(8, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(8, 1) = num(8, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(8, 2) = num(8, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(k, 2 + j * 5)) > 500 Then
                            If pData(k + j * 9, 3) <> "" Then

                                num(9, 0) = num(9, 0) + 1

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) Then
                                    num(9, 1) = num(9, 1) + 1
                                End If

                                If Val(pData(k + j * 9, 3)) <= Val(cData(k, 3 + j * 5)) + 1 Then
                                    num(9, 2) = num(9, 2) + 1
                                End If
                            End If

                        End If

                    Next
                Next
            End If
        Next

        ' The chart title is drawn at the top left, and the legend text is placed to the right of
        ' its colour swatches.
        Gra.DrawString("ヤード別セーブ率".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 5, 5)

        Gra.DrawString("パーセーブ率".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 475, 10)
        Gra.DrawString("ボギーセーブ率".ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 585, 10)

        ' The pens are widened to 6 only while the legend swatches are drawn, then set back to 3.
        PCol.Width = 6
        BCol.Width = 6
        Gra.DrawLine(PCol, 440, 15, 470, 15)
        Gra.DrawLine(BCol, 550, 15, 580, 15)
        PCol.Width = 3
        BCol.Width = 3

        ' The axes put 0% at y = 180 with bars standing above it. The x-axis runs to 690 to cover
        ' nine 74 px band slots.
        Gra.DrawLine(System.Drawing.Pens.Black, 20, 20, 20, 180)
        Gra.DrawLine(System.Drawing.Pens.Black, 20, 180, 690, 180)

        Dim f As Integer
        Dim g As Single
        f = 100
        ' g is the pixel height per percentage point: 150 px spread over 0 to 100 gives 1.5. So
        ' 100% reaches y = 30.
        g = 150 / f
        '// 目盛りの表示
        For i = 0 To f Step 20
            ' Gridlines are drawn every 20%. For example, 40% sits at y = 180 - 40 * 1.5 = 120.
            Gra.DrawLine(System.Drawing.Pens.Black, 20, 180 - i * g, 690, 180 - i * g)
            ' Labels with fewer digits are shifted right (x = 0, 5 or 10) so their right edges
            ' line up. The y is 5 px above the line to centre the text on it.
            If i >= 100 Then
                Gra.DrawString(i, New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 0, 175 - i * g)
            ElseIf i >= 10 And i < 100 Then
                Gra.DrawString(i, New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 5, 175 - i * g)
            Else
                Gra.DrawString(i, New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 10, 175 - i * g)
            End If
        Next

        ' When a band has no scored holes, its rates and heights stay 0, so only a "0.0%" label
        ' shows for it.
        For i = 1 To 9
            '// OUT INの合算のデータが存在する場合
            If num(i, 0) <> 0 Then
                '// パーセーブの計算
                num3(i, 1) = num(i, 1) / num(i, 0)
                ' A rate becomes a bar height in the axis scale. A 60% rate gives 0.6 * 1.5 * 100
                ' = 90 px, so the bar spans y = 90 to 180.
                num2(i, 1) = num3(i, 1) * g * 100
                '// ボギーセーブの計算
                num3(i, 2) = num(i, 2) / num(i, 0)
                num2(i, 2) = num3(i, 2) * g * 100
            End If

            '// パーセーブの棒グラフ
            Gra.FillRectangle(Pbrush, 42 + (i - 1) * 74, 180 - num2(i, 1), 20, num2(i, 1))
            ' Each band takes a 74 px slot: the par bar at offset 42 and the bogey bar at 75, both
            ' 20 px wide. Each label is placed under its own bar at y = 185.
            Gra.DrawString(Format(num3(i, 1), "##0.0%").ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 42 + (i - 1) * 74, 185)

            '// ボギーセーブの棒グラフ
            Gra.FillRectangle(Bbrush, 75 + (i - 1) * 74, 180 - num2(i, 2), 20, num2(i, 2))
            ' The bogey-save label is placed below the red bar, so each band shows its two rates
            ' side by side.
            Gra.DrawString(Format(num3(i, 2), "##0.0%").ToString(), New System.Drawing.Font("MS UI Gothic", 9), Brushes.Black, 75 + (i - 1) * 74, 185)

        Next


        ' Releases the Graphics object drawing on the pbCsSave2 bitmap. Drawing on either image is
        ' finished by this point.
        Gra.Dispose()

        ' The hole-count boxes join the number with the "ホール中" suffix. The first box sums par 3, 4
        ' and 5, and the two sets of boxes show the same counts.
        txtHole1.Text = pnum(0, 1) + pnum(0, 2) + pnum(0, 3) & "ホール中"
        txtHole2.Text = pnum(0, 1) & "ホール中"
        txtHole3.Text = pnum(0, 2) & "ホール中"
        txtHole4.Text = pnum(0, 3) & "ホール中"
        txtHole1_1.Text = pnum(0, 1) + pnum(0, 2) + pnum(0, 3) & "ホール中"
        txtHole2_1.Text = pnum(0, 1) & "ホール中"
        txtHole3_1.Text = pnum(0, 2) & "ホール中"
        txtHole4_1.Text = pnum(0, 3) & "ホール中"

        ' The save boxes get bare counts with no suffix. Box 1 holds the total over all pars, and
        ' boxes 2 to 4 hold par 3, 4 and 5 in order.
        txtPs1.Text = pnum(1, 1) + pnum(1, 2) + pnum(1, 3)
        txtBs1.Text = pnum(2, 1) + pnum(2, 2) + pnum(2, 3)
        txtPs2.Text = pnum(1, 1)
        txtBs2.Text = pnum(2, 1)
        txtPs3.Text = pnum(1, 2)
        txtBs3.Text = pnum(2, 2)
        txtPs4.Text = pnum(1, 3)
        txtBs4.Text = pnum(2, 3)

        ' Text boxes 5 to 13 match yardage bands 1 to 9 in order, from the shortest band to over
        ' 500 yards.
        txtHole5.Text = num(1, 0) & "ホール中"
        txtHole6.Text = num(2, 0) & "ホール中"
        txtHole7.Text = num(3, 0) & "ホール中"
        txtHole8.Text = num(4, 0) & "ホール中"
        txtHole9.Text = num(5, 0) & "ホール中"
        txtHole10.Text = num(6, 0) & "ホール中"
        txtHole11.Text = num(7, 0) & "ホール中"
        txtHole12.Text = num(8, 0) & "ホール中"
        txtHole13.Text = num(9, 0) & "ホール中"

        ' Par-save counts per yardage band, in the same order as the hole-count boxes above.
        txtPs5.Text = num(1, 1)
        txtPs6.Text = num(2, 1)
        txtPs7.Text = num(3, 1)
        txtPs8.Text = num(4, 1)
        txtPs9.Text = num(5, 1)
        txtPs10.Text = num(6, 1)
        txtPs11.Text = num(7, 1)
        txtPs12.Text = num(8, 1)
        txtPs13.Text = num(9, 1)

        ' Bogey-save counts per yardage band. A count here is never smaller than the par-save
        ' count for the same band.
        txtBs5.Text = num(1, 2)
        txtBs6.Text = num(2, 2)
        txtBs7.Text = num(3, 2)
        txtBs8.Text = num(4, 2)
        txtBs9.Text = num(5, 2)
        txtBs10.Text = num(6, 2)
        txtBs11.Text = num(7, 2)
        txtBs12.Text = num(8, 2)
        txtBs13.Text = num(9, 2)

    End Sub
End Class
