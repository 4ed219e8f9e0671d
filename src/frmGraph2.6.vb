' Draws par-on and bogey-on rate charts for the records whose ppData(rit, 4, 1) equals csMei,
' paints them onto new bitmaps in pbCsShut1 and pbCsShut2, and then writes the raw counts into
' text boxes. CsShot makes three passes over records 1 to playct, and in each pass it sets p_id to
' the matching index and calls syosai() before reading cData and pData, so that order must be
' kept. The first pass also calls CalcSaveOn and CalcTotalSaveOn, after which allRitu(3) and
' allRitu(4) are averaged and drawn as two pies. The second pass counts holes by par into allData
' for six smaller pies. The third pass counts holes by yardage band into allData2 for a bar chart.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form

    'NO1044 ADD START
    'パーオン率グラフ描画
    Private Sub CsShot()

        Dim chColor As System.Drawing.Color 'カラー
        Dim chColor2 As System.Drawing.Color 'カラー
        Dim chColor3 As System.Drawing.Color 'カラー
        Dim pen As System.Drawing.Pen
        Dim pen2 As System.Drawing.Pen
        Dim pen3 As System.Drawing.Pen

        '塗りつぶし色を取得
        Dim sb As System.Drawing.SolidBrush
        Dim sb2 As System.Drawing.SolidBrush
        Dim sb4 As System.Drawing.SolidBrush


        '描画先とするImageオブジェクトを作成する
        Dim canvas As System.Drawing.Graphics

        '円グラフの描画
        Dim rit As Integer
        Dim ct As Integer
        Dim i As Integer
        Dim Pari(4) As Integer
        Dim parCt As Integer

        'ROUND数配列
        Dim allData(,) As Single
        ' Rate per cell of allData, using the same (row, par column) layout.
        Dim allDataRitu(,) As Single
        ' Pie sweep angle in degrees for each rate in allDataRitu.
        Dim allDataritXY(,) As Integer

        ' Rows 1 to 9 are yardage bands. Column 0 is holes counted, column 1 is par-on and column
        ' 2 is bogey-on.
        Dim allData2(,) As Single
        ' Rate per band, which is drawn as a percentage label.
        Dim allData2Format(,) As Single
        ' Bar height in pixels per band.
        Dim allData2ritXY(,) As Integer


        '背景色を取得
        chColor = System.Drawing.Color.FromArgb(128, 128, 255)

        'オブジェクトおよび塗りつぶし色を作成
        pen = New System.Drawing.Pen(System.Drawing.Color.AliceBlue, 1)
        ' The AliceBlue given to the constructor is replaced here, so the circle outline has the
        ' same colour as the pie fill.
        pen.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        sb = New System.Drawing.SolidBrush(chColor)

        ' A new bitmap sized to the control is made on every call, so anything drawn by an earlier
        ' call is discarded.
        With pbCsShut1
            'パーオン率を描画する
            .Image = New System.Drawing.Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal

            'ImageオブジェクトのGraphicsオブジェクトを作成する
            canvas = System.Drawing.Graphics.FromImage(.Image)
        End With

        'アンチエイリアス
        canvas.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias


        'ROUND数用の配列を初期化
        For ct = 1 To 4
            ' Reset so that values from a previous call do not carry into the averages below.
            allRitu(ct) = 0
        Next

        ' Number of records matching csMei, used below as the divisor for the averages.
        parCt = 0

        'データ件数分繰り返す
        For rit = 1 To playct '答えた件数分ループ

            'ﾒｲﾝのREC_ID判断
            If csMei = ppData(rit, 4, 1) Then

                parCt = parCt + 1

                ' p_id is set to the record index just before syosai(), and the same pair is
                ' repeated in all three loops.
                p_id = CDbl(rit)
                Call syosai()

                CalcSaveOn()
                CalcTotalSaveOn()

            End If

        Next

        For ct = 3 To 4
            ' Only slots 3 and 4 are averaged over the matching records, and these are the only
            ' ones drawn. For example, a sum of 1.5 over 3 records gives 0.5.
            allRitu(ct) = allRitu(ct) / parCt
        Next

        ' The left group of labels (x 47 to 268) sits over the par-on pies. The right group,
        ' shifted by about 345, sits over the bogey-on pies.
        canvas.DrawString("ﾊﾟｰｵﾝ率".ToString, _
                         New Font("MS UI Gothic", 9), _
                         Brushes.Black, 140, 5)

        canvas.DrawString("TOTAL".ToString, _
                      New Font("MS UI Gothic", 9), _
                      Brushes.Black, 47, 20)

        canvas.DrawString("PAR3".ToString, _
                     New Font("MS UI Gothic", 9), _
                     Brushes.Black, 130, 20)

        canvas.DrawString("PAR4".ToString, _
                    New Font("MS UI Gothic", 9), _
                    Brushes.Black, 198, 20)

        canvas.DrawString("PAR5".ToString, _
                     New Font("MS UI Gothic", 9), _
                     Brushes.Black, 268, 20)

        canvas.DrawString("ﾎﾞｷﾞｰｵﾝ率".ToString, _
                        New Font("MS UI Gothic", 9), _
                        Brushes.Black, 490, 5)

        canvas.DrawString("TOTAL".ToString, _
                   New Font("MS UI Gothic", 9), _
                   Brushes.Black, 392, 20)

        canvas.DrawString("PAR3".ToString, _
                    New Font("MS UI Gothic", 9), _
                    Brushes.Black, 473, 20)

        canvas.DrawString("PAR4".ToString, _
                    New Font("MS UI Gothic", 9), _
                    Brushes.Black, 543, 20)

        canvas.DrawString("PAR5".ToString, _
                    New Font("MS UI Gothic", 9), _
                    Brushes.Black, 615, 20)


        'パーオン率グラフ
        For rit = 1 To 2

            ' Turns a rate into a sweep angle, so 0.25 becomes 90 degrees and 1.0 becomes a full
            ' circle.
            Pari(rit) = CInt(allRitu(rit + 2) * 360)
            ' GDI+ measures angles clockwise from 3 o'clock, so a start angle of 270 makes each
            ' slice grow clockwise from 12 o'clock. The two total pies sit at x 40 and x 385.
            canvas.FillPie(sb, 40 + ((rit - 1) * 345), 40, 50, 50, 270, Pari(rit))
            canvas.DrawEllipse(pen, 40 + ((rit - 1) * 345), 40, 50, 50)

            ' The "%" in the format multiplies by 100, so 0.25 is shown as "25.0%".
            canvas.DrawString(VB.Format(allRitu(rit + 2), "##0.0%").ToString, _
                     New Font("MS UI Gothic", 9), _
                     Brushes.Black, 55 + ((rit - 1) * 345), 95)

        Next

        'オン率グラフ表示
        'データ用配列を初期化
        ReDim allData(2, 3)
        ' ReDim gives zero-filled arrays. Row 0 counts holes, row 1 par-on and row 2 bogey-on. The
        ' column is par − 2, so par 3, 4 and 5 map to columns 1, 2 and 3, and column 0 is left at
        ' zero.
        ReDim allDataRitu(2, 3)
        ReDim allDataritXY(2, 3)


        'データ件数分繰り返す
        For rit = 1 To playct '答えた件数分ループ

            'ﾒｲﾝのREC_ID判断
            If csMei = ppData(rit, 4, 1) Then
                p_id = CDbl(rit)
                Call syosai()

                'パー数分繰り返す
                For ct = 3 To 5

                    'ホール数分繰り返す
                    For i = 1 To 9
                        '1コース目
                        If Val(cData(i, 3)) = ct Then
                            ' A hole whose pData column 3 is blank is left out of every count. A
                            ' hole is par-on when column 3 minus column 4 is at most par − 2, and
                            ' bogey-on when it is at most par − 1, so every par-on hole is also
                            ' bogey-on. For example, par 4 with values 5 and 2 gives 3, which
                            ' counts as bogey-on only.
                            If pData(i, 3) <> "" Then
                                '合計
                                allData(0, ct - 2) = allData(0, ct - 2) + 1
                                'パーオン
                                If Val(pData(i, 3)) - Val(pData(i, 4)) <= ct - 2 Then
                                    allData(1, ct - 2) = allData(1, ct - 2) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i, 3)) - Val(pData(i, 4)) <= ct - 1 Then
                                    allData(2, ct - 2) = allData(2, ct - 2) + 1
                                End If
                            End If
                        End If

                        '2コース目
                        If Val(cData(i, 8)) = ct Then
                            ' The second nine uses pData rows 10 to 18 and the par in cData column
                            ' 8. The third nine uses rows 19 to 27 and column 13, so the steps are
                            ' 9 rows and 5 columns.
                            If pData(i + 9, 3) <> "" Then
                                '合計
                                allData(0, ct - 2) = allData(0, ct - 2) + 1
                                'パーオン
                                If Val(pData(i + 9, 3)) - Val(pData(i + 9, 4)) <= ct - 2 Then
                                    allData(1, ct - 2) = allData(1, ct - 2) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + 9, 3)) - Val(pData(i + 9, 4)) <= ct - 1 Then
                                    allData(2, ct - 2) = allData(2, ct - 2) + 1
                                End If
                            End If
                        End If

                        '3コース目
                        If Val(cData(i, 13)) = ct Then
                            If pData(i + 18, 3) <> "" Then
                                '合計
                                allData(0, ct - 2) = allData(0, ct - 2) + 1
                                'パーオン
                                If Val(pData(i + 18, 3)) - Val(pData(i + 18, 4)) <= ct - 2 Then
                                    allData(1, ct - 2) = allData(1, ct - 2) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + 18, 3)) - Val(pData(i + 18, 4)) <= ct - 1 Then
                                    allData(2, ct - 2) = allData(2, ct - 2) + 1
                                End If
                            End If
                        End If

                    Next

                Next

            End If

        Next


        ' ct picks par-on (1) or bogey-on (2) and rit picks the par column. When no holes of a par
        ' were counted, the rate and angle stay 0, and only the empty circle and "0.0%" are drawn.
        For ct = 1 To 2

            For rit = 1 To 3

                If allData(0, rit) <> 0 Then
                    allDataRitu(ct, rit) = allData(ct, rit) / allData(0, rit)
                    ' Same rate-to-degrees conversion as the total pies. For example, 3 of 4 holes
                    ' gives 0.75 and 270 degrees.
                    allDataritXY(ct, rit) = CInt(allDataRitu(ct, rit) * 360)
                End If

                'パーオン率グラフ
                canvas.FillPie(sb, 120 + ((rit - 1) * 70) + ((ct - 1) * 345), 40, 50, 50, 270, allDataritXY(ct, rit))
                ' The par 3, 4 and 5 pies sit at x 120, 190 and 260, and the bogey-on set is
                ' shifted to 465, 535 and 605.
                canvas.DrawEllipse(pen, 120 + ((rit - 1) * 70) + ((ct - 1) * 345), 40, 50, 50)

                ' The label x is 60 + rit × 70, which gives 130, 200 and 270. That is 10 pixels
                ' right of each pie's left edge, matching the total pies' 40 → 55 offset.
                canvas.DrawString(VB.Format(allDataRitu(ct, rit), "##0.0%").ToString, _
                                New Font("MS UI Gothic", 9), _
                                Brushes.Black, 60 + ((rit) * 70) + ((ct - 1) * 345), 95)

            Next

        Next


        ' canvas is reassigned to the second bitmap, and all drawing from here on goes to
        ' pbCsShut2.
        With pbCsShut2
            .Image = New System.Drawing.Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal

            'ImageオブジェクトのGraphicsオブジェクトを作成する
            canvas = System.Drawing.Graphics.FromImage(.Image)
        End With

        'アンチエイリアス
        canvas.SmoothingMode = System.Drawing.Drawing2D.SmoothingMode.AntiAlias


        ' pen2 and pen3 take these slightly darker shades for the legend lines.
        chColor2 = System.Drawing.Color.FromArgb(100, 100, 255)
        pen2 = New System.Drawing.Pen(chColor2, 3)

        chColor3 = System.Drawing.Color.FromArgb(255, 100, 100)
        pen3 = New System.Drawing.Pen(chColor3, 3)

        ' The colour variables are then reassigned, so the bar brushes made below use different
        ' shades from the legend pens.
        chColor2 = System.Drawing.Color.FromArgb(128, 128, 255)
        chColor3 = System.Drawing.Color.FromArgb(255, 77, 77)

        'オブジェクトおよび塗りつぶし色を作成

        sb2 = New System.Drawing.SolidBrush(chColor2)
        sb4 = New System.Drawing.SolidBrush(chColor3)


        ' Zero-filled tallies for nine yardage bands. Row 0 and columns 3 and 4 are not written.
        ReDim allData2(9, 4)
        ReDim allData2ritXY(9, 4)
        ReDim allData2Format(9, 4)


        ' Third pass over the same matching records, again setting p_id and calling syosai()
        ' before reading per-hole data.
        For rit = 1 To playct '答えた件数分ループ

            'ﾒｲﾝのREC_ID判断
            If csMei = ppData(rit, 4, 1) Then
                p_id = CDbl(rit)
                Call syosai()

                'コース数分繰り返す
                For ct = 0 To 2

                    'ホール数分繰り返す
                    For i = 1 To 9
                        ' For nine ct, yardage is read from cData column 2 + ct × 5 (2, 7, 12) and
                        ' par from column 3 + ct × 5. Scores are read from pData row i + ct × 9.
                        ' Val of a blank or non-numeric yardage is 0, so such holes fall into band
                        ' 1 (≤ 150). For example, 380 yards lands in band 6 (over 350 and up to
                        ' 400).
                        If Val(cData(i, 2 + (ct * 5))) <= 150 Then
                            ' Blank scores are skipped, as in the par pass. Here the par comes
                            ' from cData rather than from the loop variable.
                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(1, 0) = allData2(1, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(1, 1) = allData2(1, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(1, 2) = allData2(1, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 150 And Val(cData(i, 2 + (ct * 5))) <= 200 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(2, 0) = allData2(2, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(2, 1) = allData2(2, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(2, 2) = allData2(2, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 200 And Val(cData(i, 2 + (ct * 5))) <= 250 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(3, 0) = allData2(3, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(3, 1) = allData2(3, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(3, 2) = allData2(3, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 250 And Val(cData(i, 2 + (ct * 5))) <= 300 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(4, 0) = allData2(4, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(4, 1) = allData2(4, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(4, 2) = allData2(4, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 300 And Val(cData(i, 2 + (ct * 5))) <= 350 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(5, 0) = allData2(5, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(5, 1) = allData2(5, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(5, 2) = allData2(5, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 350 And Val(cData(i, 2 + (ct * 5))) <= 400 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(6, 0) = allData2(6, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(6, 1) = allData2(6, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(6, 2) = allData2(6, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 400 And Val(cData(i, 2 + (ct * 5))) <= 450 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(7, 0) = allData2(7, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(7, 1) = allData2(7, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(7, 2) = allData2(7, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 450 And Val(cData(i, 2 + (ct * 5))) <= 500 Then

                            If pData(i + (ct * 9), 3) <> "" Then
                                '合計
                                allData2(8, 0) = allData2(8, 0) + 1
                                'パーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                    allData2(8, 1) = allData2(8, 1) + 1
                                End If
                                'ボギーオン
                                If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                    allData2(8, 2) = allData2(8, 2) + 1
                                End If
                            End If

                        ElseIf Val(cData(i, 2 + (ct * 5))) > 500 AndAlso pData(i + (ct * 9), 3) <> "" Then

                            '合計
                            allData2(9, 0) = allData2(9, 0) + 1
                            'パーオン
                            If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 2 Then
                                ' Band 9 (over 500) folds the blank-score test into its ElseIf
                                ' with AndAlso. A blank hole over 500 therefore matches no branch
                                ' and is not counted, which gives the same result as the other
                                ' bands.
                                allData2(9, 1) = allData2(9, 1) + 1
                            End If
                            'ボギーオン
                            If Val(pData(i + (ct * 9), 3)) - Val(pData(i + (ct * 9), 4)) <= Val(cData(i, 3 + (ct * 5))) - 1 Then
                                allData2(9, 2) = allData2(9, 2) + 1
                            End If

                        End If

                    Next

                Next

            End If

        Next

        'キャプションを表示
        canvas.DrawString("ヤード別オン率".ToString, _
                                New Font("MS UI Gothic", 9), _
                                Brushes.Black, 5, 5)
        ' Legend captions, each placed just right of its coloured swatch drawn below.
        canvas.DrawString("パーオン率".ToString, _
                                New Font("MS UI Gothic", 9), _
                                Brushes.Black, 475, 10)
        canvas.DrawString("ボギーオン率".ToString, _
                                        New Font("MS UI Gothic", 9), _
                                        Brushes.Black, 585, 10)


        'アイコンを表示
        pen2.Width = 6
        pen3.Width = 6
        ' Legend swatches are 30-pixel lines at width 6, blue for par-on and red for bogey-on.
        canvas.DrawLine(pen2, 440, 15, 470, 15)
        canvas.DrawLine(pen3, 550, 15, 580, 15)

        'グリット線幅を3に設定
        pen2.Width = 3
        pen3.Width = 3

        '縦軸を描画
        canvas.DrawLine(Pens.Black, 20, 20, 20, 180)

        '横軸を描画
        canvas.DrawLine(Pens.Black, 20, 180, 690, 180)
        ' The axis covers 0 to 100 percent. With a 150-pixel plot height, tatesetti = 150 / 100 =
        ' 1.5 pixels per percent, so 100% reaches y 30 from the baseline at y 180.
        Dim tatewari As Integer = 100
        Dim tatesetti As Single

        tatesetti = 150 / tatewari
        ' Gridlines are drawn at 0, 20, 40, 60, 80 and 100 percent, which puts them at y 180, 150,
        ' 120, 90, 60 and 30.
        For rit = 0 To tatewari Step 20

            canvas.DrawLine(Pens.Black, 20, 180 - (rit * tatesetti), 690, 180 - (rit * tatesetti))

            ' The label x depends on digit count (0 for "100", 5 for two digits, 10 for "0"),
            ' which right-aligns the numbers. The y is 5 above the line to centre the text on it.
            ' Option Strict Off lets the Integer rit be passed where DrawString expects a string.
            If rit >= 100 Then
                canvas.DrawString(rit, _
                       New Font("MS UI Gothic", 9), _
                       Brushes.Black, 0, 175 - (rit * tatesetti))
            ElseIf rit >= 10 And rit < 100 Then
                canvas.DrawString(rit, _
                       New Font("MS UI Gothic", 9), _
                       Brushes.Black, 5, 175 - (rit * tatesetti))

            Else
                canvas.DrawString(rit, _
                       New Font("MS UI Gothic", 9), _
                       Brushes.Black, 10, 175 - (rit * tatesetti))

            End If
        Next

        '数量を表示
        'データ件数分繰り返す
        For rit = 1 To 9

            ' Bands with no counted holes keep a zero rate and zero height, so they show "0.0%"
            ' with no bar.
            If allData2(rit, 0) <> 0 Then

                allData2Format(rit, 1) = allData2(rit, 1) / allData2(rit, 0)

                ' Height = rate × 1.5 × 100. A rate of 0.6 gives 90 pixels, so the bar top lands
                ' at y 90, on the 60% gridline.
                allData2ritXY(rit, 1) = CInt(allData2Format(rit, 1) * tatesetti * 100)

                allData2Format(rit, 2) = allData2(rit, 2) / allData2(rit, 0)

                allData2ritXY(rit, 2) = CInt(allData2Format(rit, 2) * tatesetti * 100)

            End If

            ' Band k has its par-on bar at x 42 + (k − 1) × 74 and its bogey-on bar 33 pixels to
            ' the right, each 20 wide. Band 9's bogey-on bar ends at 687, inside the axis end at
            ' 690.
            canvas.FillRectangle(sb2, 42 + ((rit - 1) * 74), 180 - allData2ritXY(rit, 1), 20, allData2ritXY(rit, 1))
            canvas.DrawString(VB.Format(allData2Format(rit, 1), "##0.0%").ToString, _
                                         New Font("MS UI Gothic", 9), _
                                         Brushes.Black, 42 + ((rit - 1) * 74), 185)

            canvas.FillRectangle(sb4, 75 + ((rit - 1) * 74), 180 - allData2ritXY(rit, 2), 20, allData2ritXY(rit, 2))
            canvas.DrawString(VB.Format(allData2Format(rit, 2), "##0.0%").ToString, _
                     New Font("MS UI Gothic", 9), _
                     Brushes.Black, 75 + ((rit - 1) * 74), 185)
        Next

        ' Disposes the Graphics drawing on the second bitmap. The bitmaps stay assigned to the
        ' picture boxes.
        canvas.Dispose()


        ' The + runs before &, so the three par counts are summed as numbers before the text is
        ' appended. For example, 4, 10 and 4 give "18ホール中".
        txtHole21.Text = allData(0, 1) + allData(0, 2) + allData(0, 3) & "ホール中"
        txtHole22.Text = allData(0, 1) & "ホール中"
        txtHole23.Text = allData(0, 2) & "ホール中"
        txtHole24.Text = allData(0, 3) & "ホール中"
        ' The same hole counts are written a second time into the _1 text boxes.
        txtHole21_1.Text = allData(0, 1) + allData(0, 2) + allData(0, 3) & "ホール中"
        txtHole22_1.Text = allData(0, 1) & "ホール中"
        txtHole23_1.Text = allData(0, 2) & "ホール中"
        txtHole24_1.Text = allData(0, 3) & "ホール中"

        ' Par-on (Ps) and bogey-on (Bs) counts, first summed over all pars and then per par 3, 4
        ' and 5.
        txtPs21.Text = CStr(allData(1, 1) + allData(1, 2) + allData(1, 3))
        txtBs21.Text = CStr(allData(2, 1) + allData(2, 2) + allData(2, 3))
        txtPs22.Text = CStr(allData(1, 1))
        txtBs22.Text = CStr(allData(2, 1))
        txtPs23.Text = CStr(allData(1, 2))
        txtBs23.Text = CStr(allData(2, 2))
        txtPs24.Text = CStr(allData(1, 3))
        txtBs24.Text = CStr(allData(2, 3))

        ' Holes, par-on and bogey-on counts for yardage bands 1 to 9, in band order across text
        ' boxes 25 to 33.
        txtHole25.Text = CStr(allData2(1, 0)) & "ホール中"
        txtHole26.Text = CStr(allData2(2, 0)) & "ホール中"
        txtHole27.Text = CStr(allData2(3, 0)) & "ホール中"
        txtHole28.Text = CStr(allData2(4, 0)) & "ホール中"
        txtHole29.Text = CStr(allData2(5, 0)) & "ホール中"
        txtHole30.Text = CStr(allData2(6, 0)) & "ホール中"
        txtHole31.Text = CStr(allData2(7, 0)) & "ホール中"
        txtHole32.Text = CStr(allData2(8, 0)) & "ホール中"
        txtHole33.Text = CStr(allData2(9, 0)) & "ホール中"
        txtPs25.Text = CStr(allData2(1, 1))
        txtPs26.Text = CStr(allData2(2, 1))
        txtPs27.Text = CStr(allData2(3, 1))
        txtPs28.Text = CStr(allData2(4, 1))
        txtPs29.Text = CStr(allData2(5, 1))
        txtPs30.Text = CStr(allData2(6, 1))
        txtPs31.Text = CStr(allData2(7, 1))
        txtPs32.Text = CStr(allData2(8, 1))
        txtPs33.Text = CStr(allData2(9, 1))

        txtBs25.Text = CStr(allData2(1, 2))
        txtBs26.Text = CStr(allData2(2, 2))
        txtBs27.Text = CStr(allData2(3, 2))
        txtBs28.Text = CStr(allData2(4, 2))
        txtBs29.Text = CStr(allData2(5, 2))
        txtBs30.Text = CStr(allData2(6, 2))
        txtBs31.Text = CStr(allData2(7, 2))
        txtBs32.Text = CStr(allData2(8, 2))
        txtBs33.Text = CStr(allData2(9, 2))

    End Sub
    'NO1044 ADD END

End Class
