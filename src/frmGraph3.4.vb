' Draws a yearly bar chart of two averaged percentages into a fresh bitmap on pbNenji, then places
' one value label above each bar. Up to 12 year slots are built from the start year held in
' ppData. Each play from 1 to playct is then run through syosai and CalcSaveOn. Its ritu(1) and
' ritu(2), scaled by 100, are added to the slot whose year matches the first four characters of
' pData(2,1). The sums are divided by the play count of each slot and drawn as overlapping blue
' and red bars on a 0–100% grid. The sv1–sv12 and so1–so12 controls are then shown or hidden to
' match.
Option Explicit On
Imports System.Math
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Blue (sbrush1, sv labels) always shows column 1 of tData and red (sbrush2, so labels) always
    ''' shows column 2; each slot n sits 55 pixels further right than slot n-1.
    ''' </summary>
    Private Sub Nenji2()

        'パーセント表示

        Dim bPen1 As New Pen(Color.Black, 1.0F)                 '点線
        bPen1.DashStyle = Drawing2D.DashStyle.Dot

        Dim PB01 As Color = Color.FromArgb(100, 100, 255)       '青ペン
        Dim bPen2 As New Pen(PB01, 3)

        Dim PR01 As Color = Color.FromArgb(255, 100, 100)       '赤ペン
        Dim bPen3 As New Pen(PR01, 3)

        Dim PB02 As Color = Color.FromArgb(128, 128, 255)       '青ブラシ
        Dim sbrush1 As New SolidBrush(PB02)

        Dim PR02 As Color = Color.FromArgb(255, 77, 77)         '赤ブラシ
        Dim sbrush2 As New SolidBrush(PR02)

        Dim fnt As New System.Drawing.Font("MS UI Gothic", 9)

        ' The new bitmap is set before the old image is disposed, so the picture box never holds a
        ' disposed image; Normal size mode keeps the drawing's pixel coordinates unscaled.
        With pbNenji
            Dim oldImg As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImg IsNot Nothing Then oldImg.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal
        End With

        Dim g As Graphics
        ' Everything below is drawn into the bitmap, not onto the screen; g must be disposed once
        ' drawing is done.
        g = Graphics.FromImage(pbNenji.Image)               '画像に描画

        g.SmoothingMode = SmoothingMode.AntiAlias           'グラフ画像を滑らかにする

        ' sYear comes from the first four characters of that date string. The 12 slots of tData
        ' take the years from sYear up to the current year, at most 12 of them.
        Dim sYear As Integer = Val(Mid(ppData(1, 2, 1), 1, 4))              '開始年
        ' The end year caps the slots, so a start year of 2015 in 2024 fills slots 1–10, and slots
        ' 11–12 keep year 0 and a count of 0.
        Dim eYear As Integer = Year(Now)                                    '終了年
        Dim year2 As Integer                                                '取得年
        Dim x As Integer
        ' Row 0 is unused. For rows 1–12, column 0 holds the slot year, columns 1 and 2 hold
        ' summed and then averaged percentages, and column 3 holds the number of plays counted.
        Dim tData(12, 3) As Single
        Dim tpt As Integer
        Dim pct As Integer

        ' A start year after the current year fills no slot, and then nothing is charted.
        For year2 = sYear To Math.Min(eYear, sYear + 11)
            tpt = tpt + 1
            tData(tpt, 0) = year2
        Next

        ' p_id must be set before syosai and CalcSaveOn run, because ritu and pData are only read
        ' after both calls for that play.
        For pct = 1 To playct
            p_id = pct
            syosai()                            '詳細統計計算メインルーチン
            CalcSaveOn()                        '主データに計算結果の統計を追加　初回データが入っている(indexData())状態で呼ばれ、計算した結果を追加

            For tpt = 1 To 12
                ' A play whose year matches no slot adds to no sum and no count.
                x = Mid(pData(2, 1), 1, 4)
                If x = tData(tpt, 0) Then
                    tData(tpt, 1) = tData(tpt, 1) + ritu(1) * 100
                    tData(tpt, 2) = tData(tpt, 2) + ritu(2) * 100
                    tData(tpt, 3) = tData(tpt, 3) + 1
                End If
            Next
        Next

        ' Slots with no plays are skipped, which avoids dividing by zero; two plays with ritu(1)
        ' of 0.75 and 0.85 sum to 160 and average to 80.
        For tpt = 1 To 12
            If tData(tpt, 3) <> 0 Then
                tData(tpt, 1) = tData(tpt, 1) / tData(tpt, 3)
                tData(tpt, 2) = tData(tpt, 2) / tData(tpt, 3)
            End If
        Next

        Dim tSeki As Integer = 100
        ' 2.8 pixels per percentage point, so 100% sits 280 pixels above the baseline at y=300,
        ' that is at y=20.
        Dim tSeki2 As Single = 280 / tSeki

        'X軸、Y軸
        g.DrawLine(bPen1, 50, 10, 50, 300)
        g.DrawLine(bPen1, 50, 300, 700, 300)

        g.DrawString("平均ﾊﾟｰｾｰﾌﾞ率".ToString, fnt, Brushes.Black, 475, 5)      '文字表示
        g.DrawString("平均ﾎﾞｷﾞｰｾｰﾌﾞ率".ToString, fnt, Brushes.Black, 610, 5)      '文字表示

        bPen2.Width = 6
        bPen3.Width = 6
        ' The legend swatches are drawn 6 pixels thick; the widths are set back to 3 afterwards.
        g.DrawLine(bPen2, 440, 10, 470, 10)
        g.DrawLine(bPen3, 575, 10, 605, 10)

        bPen2.Width = 3
        bPen3.Width = 3

        Dim ct As Integer = 0
        Dim ct1 As Integer = 0
        ' ct1 runs from 0 to 5, with ct always one ahead, so six dotted lines fall 56 pixels
        ' apart: 0% at y=300 up to 100% at y=20.
        Do
            ct = ct + 1

            '横点線
            g.DrawLine(bPen1, 50, 300 - tSeki2 * 20 * (ct - 1), 700, 300 - tSeki2 * 20 * (ct - 1))
            ' The x offsets right-align labels of different lengths against the axis: "100%"
            ' starts at 20, "20%"–"80%" at 25 and "0%" at 30.
            If ct1 * 20 >= 100 Then
                g.DrawString(ct1 * 20 & "%".ToString, fnt, Brushes.Black, 20, 295 - tSeki2 * 20 * (ct - 1))      '文字表示
            ElseIf ct1 = 0 Then
                g.DrawString(ct1 * 20 & "%".ToString, fnt, Brushes.Black, 30, 295 - tSeki2 * 20 * (ct - 1))      '文字表示
            Else
                g.DrawString(ct1 * 20 & "%".ToString, fnt, Brushes.Black, 25, 295 - tSeki2 * 20 * (ct - 1))      '文字表示
            End If

            ct1 = ct1 + 1
        Loop Until ct1 > 5

        Dim wk2, wk3 As Integer

        ' Only slots with at least one play get a year label and bars, so empty years leave a gap
        ' at their fixed position.
        For tpt = 1 To 12
            If tData(tpt, 3) <> 0 Then              '年間プレイ数があれば
                g.DrawString(tData(tpt, 0).ToString, fnt, Brushes.Black, 22 + tpt * 55, 310)      '文字表示
                ' updateする点数を計算

                wk3 = tSeki2 * tData(tpt, 2)
                ' Bar heights are the average times 2.8, converted to Integer, so 80% gives 224
                ' pixels and a top at y=76. The red bar starts 10 pixels right of the blue one,
                ' and the blue bar, drawn second, covers the red bar's left half.
                g.FillRectangle(sbrush2, 30 + tpt * 55, 300 - wk3, 20, wk3)

                wk2 = tSeki2 * tData(tpt, 1)
                g.FillRectangle(sbrush1, 20 + tpt * 55, 300 - wk2, 20, wk2)
            End If
        Next

        ' The pens, brushes, font and graphics are released here; the labels below need only tData
        ' and tSeki2.
        g.Dispose()                 'リソースの解放
        bPen1.Dispose()
        bPen2.Dispose()
        bPen3.Dispose()
        sbrush1.Dispose()
        sbrush2.Dispose()
        fnt.Dispose()

        ' A label is hidden whenever its average is 0, even if the slot had plays. Each sv label's
        ' Left is 20 + 55 × slot, just above the left edge of its blue bar.
        If tData(1, 1) <> 0 Then
            sv1.Text = Format(tData(1, 1), "##0.0")
            ' The label top sits 20 pixels below the bar top, so an 80.0 average gives 320 − 224 =
            ' 96.
            sv1.Top = 320 - tSeki2 * tData(1, 1)
            sv1.Left = 75
            sv1.BackColor = Color.LightBlue
            sv1.Visible = True
        Else : sv1.Visible = False
        End If

        If tData(2, 1) <> 0 Then
            sv2.Text = Format(tData(2, 1), "##0.0")
            sv2.Top = 320 - tSeki2 * tData(2, 1)
            sv2.Left = 130
            sv2.BackColor = Color.LightBlue
            sv2.Visible = True
        Else : sv2.Visible = False
        End If

        If tData(3, 1) <> 0 Then
            sv3.Text = Format(tData(3, 1), "##0.0")
            sv3.Top = 320 - tSeki2 * tData(3, 1)
            sv3.Left = 185
            sv3.BackColor = Color.LightBlue
            sv3.Visible = True
        Else : sv3.Visible = False
        End If

        If tData(4, 1) <> 0 Then
            sv4.Text = Format(tData(4, 1), "##0.0")
            sv4.Top = 320 - tSeki2 * tData(4, 1)
            sv4.Left = 240
            sv4.BackColor = Color.LightBlue
            sv4.Visible = True
        Else : sv4.Visible = False
        End If

        If tData(5, 1) <> 0 Then
            sv5.Text = Format(tData(5, 1), "##0.0")
            sv5.Top = 320 - tSeki2 * tData(5, 1)
            sv5.Left = 295
            sv5.BackColor = Color.LightBlue
            sv5.Visible = True
        Else : sv5.Visible = False
        End If

        If tData(6, 1) <> 0 Then
            sv6.Text = Format(tData(6, 1), "##0.0")
            sv6.Top = 320 - tSeki2 * tData(6, 1)
            sv6.Left = 350
            sv6.BackColor = Color.LightBlue
            sv6.Visible = True
        Else : sv6.Visible = False
        End If

        If tData(7, 1) <> 0 Then
            sv7.Text = Format(tData(7, 1), "##0.0")
            sv7.Top = 320 - tSeki2 * tData(7, 1)
            sv7.Left = 405
            sv7.BackColor = Color.LightBlue
            sv7.Visible = True
        Else : sv7.Visible = False
        End If

        If tData(8, 1) <> 0 Then
            sv8.Text = Format(tData(8, 1), "##0.0")
            sv8.Top = 320 - tSeki2 * tData(8, 1)
            sv8.Left = 460
            sv8.BackColor = Color.LightBlue
            sv8.Visible = True
        Else : sv8.Visible = False
        End If

        If tData(9, 1) <> 0 Then
            sv9.Text = Format(tData(9, 1), "##0.0")
            sv9.Top = 320 - tSeki2 * tData(9, 1)
            sv9.Left = 515
            sv9.BackColor = Color.LightBlue
            sv9.Visible = True
        Else : sv9.Visible = False
        End If

        If tData(10, 1) <> 0 Then
            sv10.Text = Format(tData(10, 1), "##0.0")
            sv10.Top = 320 - tSeki2 * tData(10, 1)
            sv10.Left = 570
            sv10.BackColor = Color.LightBlue
            sv10.Visible = True
        Else : sv10.Visible = False
        End If

        If tData(11, 1) <> 0 Then
            sv11.Text = Format(tData(11, 1), "##0.0")
            sv11.Top = 320 - tSeki2 * tData(11, 1)
            sv11.Left = 625
            sv11.BackColor = Color.LightBlue
            sv11.Visible = True
        Else : sv11.Visible = False
        End If

        If tData(12, 1) <> 0 Then
            sv12.Text = Format(tData(12, 1), "##0.0")
            sv12.Top = 320 - tSeki2 * tData(12, 1)
            sv12.Left = 680
            sv12.BackColor = Color.LightBlue
            sv12.Visible = True
        Else : sv12.Visible = False
        End If

        ' The so labels follow the same rule for column 2; each Left is 50 + 55 × slot, 30 pixels
        ' right of the matching sv label, over the red bar's right half.
        If tData(1, 2) <> 0 Then
            so1.Text = Format(tData(1, 2), "##0.0")
            so1.Top = 320 - tSeki2 * tData(1, 2)
            so1.Left = 105
            so1.BackColor = Color.LightPink
            so1.Visible = True
        Else : so1.Visible = False
        End If

        If tData(2, 2) <> 0 Then
            so2.Text = Format(tData(2, 2), "##0.0")
            so2.Top = 320 - tSeki2 * tData(2, 2)
            so2.Left = 160
            so2.BackColor = Color.LightPink
            so2.Visible = True
        Else : so2.Visible = False
        End If

        If tData(3, 2) <> 0 Then
            so3.Text = Format(tData(3, 2), "##0.0")
            so3.Top = 320 - tSeki2 * tData(3, 2)
            so3.Left = 215
            so3.BackColor = Color.LightPink
            so3.Visible = True
        Else : so3.Visible = False
        End If

        If tData(4, 2) <> 0 Then
            so4.Text = Format(tData(4, 2), "##0.0")
            so4.Top = 320 - tSeki2 * tData(4, 2)
            so4.Left = 270
            so4.BackColor = Color.LightPink
            so4.Visible = True
        Else : so4.Visible = False
        End If

        If tData(5, 2) <> 0 Then
            so5.Text = Format(tData(5, 2), "##0.0")
            so5.Top = 320 - tSeki2 * tData(5, 2)
            so5.Left = 325
            so5.BackColor = Color.LightPink
            so5.Visible = True
        Else : so5.Visible = False
        End If

        If tData(6, 2) <> 0 Then
            so6.Text = Format(tData(6, 2), "##0.0")
            so6.Top = 320 - tSeki2 * tData(6, 2)
            so6.Left = 380
            so6.BackColor = Color.LightPink
            so6.Visible = True
        Else : so6.Visible = False
        End If

        If tData(7, 2) <> 0 Then
            so7.Text = Format(tData(7, 2), "##0.0")
            so7.Top = 320 - tSeki2 * tData(7, 2)
            so7.Left = 435
            so7.BackColor = Color.LightPink
            so7.Visible = True
        Else : so7.Visible = False
        End If

        If tData(8, 2) <> 0 Then
            so8.Text = Format(tData(8, 2), "##0.0")
            so8.Top = 320 - tSeki2 * tData(8, 2)
            so8.Left = 490
            so8.BackColor = Color.LightPink
            so8.Visible = True
        Else : so8.Visible = False
        End If

        If tData(9, 2) <> 0 Then
            so9.Text = Format(tData(9, 2), "##0.0")
            so9.Top = 320 - tSeki2 * tData(9, 2)
            so9.Left = 545
            so9.BackColor = Color.LightPink
            so9.Visible = True
        Else : so9.Visible = False
        End If

        If tData(10, 2) <> 0 Then
            so10.Text = Format(tData(10, 2), "##0.0")
            so10.Top = 320 - tSeki2 * tData(10, 2)
            so10.Left = 600
            so10.BackColor = Color.LightPink
            so10.Visible = True
        Else : so10.Visible = False
        End If

        If tData(11, 2) <> 0 Then
            so11.Text = Format(tData(11, 2), "##0.0")
            so11.Top = 320 - tSeki2 * tData(11, 2)
            so11.Left = 655
            so11.BackColor = Color.LightPink
            so11.Visible = True
        Else : so11.Visible = False
        End If

        If tData(12, 2) <> 0 Then
            so12.Text = Format(tData(12, 2), "##0.0")
            so12.Top = 320 - tSeki2 * tData(12, 2)
            so12.Left = 710
            so12.BackColor = Color.LightPink
            so12.Visible = True
        Else : so12.Visible = False
        End If

    End Sub

End Class
