' Draws a per-year bar chart into the pbNenji picture box and places value labels over the bars.
' Nenji3 loops over every player from 1 to playct, setting the shared p_id and calling syosai and
' then CalcSaveOn before reading pData and ritu, so those calls must come first for each player.
' It sums ritu(3) and ritu(4) as percentages into twelve year slots and averages them. It then
' paints axes, gridlines, a legend and paired bars, and moves the sv and so labels onto them.
' Three radio buttons each redraw the box with a different chart routine.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

    Private Sub Nenji3()

        Dim g As Graphics
        Dim pen As Pen '主にゴルフ補助線
        Dim brush As SolidBrush '主に得点割合
        Dim hen2, hen3 As Pen
        Dim Color1, Color2 As System.Drawing.Color

        Dim Val1, Val2 As Integer '値を一時保管する変数
        Const BarKan As Integer = 12
        ' Row 0 is unused. Rows 1 to 12 are year slots: column 0 holds the year, 1 and 2 the
        ' summed and then averaged percentages, and 3 the count of matching players.
        Dim Kazu(BarKan, 3) As Single
        Dim MaxVal As Integer
        Dim Bairitu As Single


        pen = New Pen(Color.Black, 1) '黒い細線
        pen.DashStyle = Drawing2D.DashStyle.Dot


        Color1 = System.Drawing.Color.FromArgb(100, 100, 255)
        hen2 = New Pen(Color1, 3)


        Color2 = System.Drawing.Color.FromArgb(255, 100, 100)
        hen3 = New Pen(Color2, 3)

        Dim Ocol As System.Drawing.Color = System.Drawing.Color.FromArgb(128, 128, 255)
        brush = New SolidBrush(Ocol)

        Dim Ocol2 As System.Drawing.Color = System.Drawing.Color.FromArgb(255, 77, 77)
        Dim brush2 As New SolidBrush(Ocol2)
        Dim fnt As New Font("MS UI Gothic", 9)

        Dim nnn As Integer
        Dim kkk As Integer
        Dim xxx As Integer
        Dim yyy As Integer

        Dim Wnen1 As Integer

        With pbNenji
            Dim oldImage As Image = .Image
            ' The new bitmap is sized to the box, and the previous image is disposed only after it
            ' has been replaced, so repeated redraws do not keep old bitmaps alive.
            .Image = New Bitmap(.Size.Width, .Size.Height) 'PictureBox上に描画する新規画像を作成
            If oldImage IsNot Nothing Then oldImage.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal
            g = Graphics.FromImage(.Image) 'Graphicsオブジェクトを作成
        End With
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        ' Val reads the leading digits of the first four characters, and a non-numeric start gives
        ' 0. If this year is later than the current year, the loop below does not run, every slot
        ' keeps year 0, and no bars are drawn.
        Dim NenIn1 As Integer = Val(Mid(ppData(1, 2, 1), 1, 4))
        Dim NenIn2 As Integer = Year(Now)

        ' nnn starts at 0, so slot 1 holds NenIn1 and each following slot holds the next year, up
        ' to the current one or until slot BarKan is filled.
        For xxx = NenIn1 To Math.Min(NenIn2, NenIn1 + BarKan - 1)
            nnn += 1
            Kazu(nnn, 0) = xxx
        Next

        For yyy = 1 To playct
            p_id = yyy
            Call syosai()
            Call CalcSaveOn()
            ' All 12 year slots are matched, as in Nenji1 and Nenji2.
            For xxx = 1 To BarKan
                ' The year of the current player's record comes from the first four characters of
                ' pData(2, 1). A year outside the filled slots matches none of them and is
                ' dropped.
                Wnen1 = CInt(Mid(pData(2, 1), 1, 4))
                If Wnen1 = Kazu(xxx, 0) Then
                    ' The ratios are scaled to percent before summing. For example, two players in
                    ' the same year with ritu(3) of 0.5 and 0.3 add 50 and 30, giving 80 with a
                    ' count of 2.
                    Kazu(xxx, 1) = Kazu(xxx, 1) + (ritu(3) * 100)
                    Kazu(xxx, 2) = Kazu(xxx, 2) + (ritu(4) * 100)
                    Kazu(xxx, 3) = Kazu(xxx, 3) + 1
                End If
            Next
        Next

        For xxx = 1 To BarKan
            If Kazu(xxx, 3) <> 0 Then
                ' Dividing by the count turns the sums into averages, so the example becomes 40.
                ' Slots with a count of 0 keep their zero sums and are skipped later.
                Kazu(xxx, 1) = Kazu(xxx, 1) / Kazu(xxx, 3)
                Kazu(xxx, 2) = Kazu(xxx, 2) / Kazu(xxx, 3)
            End If
        Next

        MaxVal = 100
        ' The fixed 0 to 100 percent range maps onto 280 pixels, or 2.8 pixels per percent, above
        ' the baseline at y = 300. An average of 100 therefore reaches y = 20.
        Bairitu = 280 / MaxVal

        g.DrawLine(pen, 50, 10, 50, 300)
        g.DrawLine(pen, 50, 300, 700, 300)

        g.DrawString("平均ﾊﾟｰｵﾝ率".ToString(), fnt, Brushes.Black, 475, 5)
        g.DrawString("平均ﾎﾞｷﾞｰｵﾝ率".ToString(), fnt, Brushes.Black, 610, 5)

        hen2.Width = 6
        hen3.Width = 6
        ' These short thick strokes are the legend swatches. The blue pen matches the blue bars,
        ' and the red pen matches the red bars.
        g.DrawLine(hen2, 440, 10, 470, 10)
        g.DrawLine(hen3, 575, 10, 605, 10)
        hen2.Width = 3
        hen3.Width = 3

        nnn = 0
        For kkk = 0 To 5
            nnn += 1
            ' The gridlines are 20 percent or 56 pixels apart, at y = 300, 244, 188, 132, 76 and
            ' 20.
            g.DrawLine(pen, 50, 300 - Bairitu * 20 * (nnn - 1), 700, 300 - Bairitu * 20 * (nnn - 1))
            ' Only kkk = 5 reaches 100, and its three-digit text starts further left at x = 20.
            ' The single-digit 0 starts at x = 30, and the two-digit labels start at x = 25, so
            ' the labels end near the axis.
            If 100 <= kkk * 20 Then
                g.DrawString(kkk * 20 & "%".ToString(), fnt, Brushes.Black, 20, 295 - Bairitu * 20 * (nnn - 1))
            ElseIf kkk = 0 Then
                g.DrawString(kkk * 20 & "%".ToString(), fnt, Brushes.Black, 30, 295 - Bairitu * 20 * (nnn - 1))
            Else
                g.DrawString(kkk * 20 & "%".ToString(), fnt, Brushes.Black, 25, 295 - Bairitu * 20 * (nnn - 1))
            End If
        Next

        For xxx = 1 To BarKan
            ' Only years that had at least one player get a year caption and bars. Empty slots
            ' leave a gap at their position.
            If Kazu(xxx, 3) <> 0 Then
                g.DrawString(Kazu(xxx, 0).ToString(), fnt, Brushes.Black, 22 + xxx * 55, 310)
                Val2 = CInt(Bairitu * Kazu(xxx, 2))
                ' Each slot is 55 pixels wide. The red bar starts 10 pixels right of the blue one
                ' and is drawn first, so the blue bar overlaps its left half. For slot 1 the red
                ' bar spans x 85 to 105, and the blue bar spans 75 to 95. An average of 40 gives a
                ' height of CInt(112) and a top at y = 188.
                g.FillRectangle(brush2, 30 + xxx * 55, 300 - Val2, 20, Val2)
                Val1 = CInt(Bairitu * Kazu(xxx, 1))
                g.FillRectangle(brush, 20 + xxx * 55, 300 - Val1, 20, Val1)
            End If
        Next

        ' The Graphics object and all drawing tools are released here. The label updates below do
        ' not touch the bitmap.
        g.Dispose()
        pen.Dispose()
        hen2.Dispose()
        hen3.Dispose()
        brush.Dispose()
        brush2.Dispose()
        fnt.Dispose()

        ' Each blue label's Left of 75 + 55 × (slot − 1) equals the blue bar's x of 20 + 55 ×
        ' slot. Top is 320 − 2.8 × average, which is 20 pixels below the bar top computed in the
        ' bitmap. An average that is exactly 0 hides the label, even when that year had players.
        If Kazu(1, 1) <> 0 Then
            sv1.Text = Format(Kazu(1, 1), "##0.0")
            ' For an average of 40, Top = CInt(320 − 112) = 208.
            sv1.Top = CInt(320 - Bairitu * Kazu(1, 1))
            sv1.Left = 75
            sv1.BackColor = Color.LightBlue
            sv1.Visible = True
        Else
            sv1.Visible = False
        End If
        If Kazu(2, 1) <> 0 Then
            sv2.Text = Format(Kazu(2, 1), "##0.0")
            sv2.Top = CInt(320 - Bairitu * Kazu(2, 1))
            sv2.Left = 130
            sv2.BackColor = Color.LightBlue
            sv2.Visible = True
        Else
            sv2.Visible = False
        End If
        If Kazu(3, 1) <> 0 Then
            sv3.Text = Format(Kazu(3, 1), "##0.0")
            sv3.Top = CInt(320 - Bairitu * Kazu(3, 1))
            sv3.Left = 185
            sv3.BackColor = Color.LightBlue
            sv3.Visible = True
        Else
            sv3.Visible = False
        End If
        If Kazu(4, 1) <> 0 Then
            sv4.Text = Format(Kazu(4, 1), "##0.0")
            sv4.Top = CInt(320 - Bairitu * Kazu(4, 1))
            sv4.Left = 240
            sv4.BackColor = Color.LightBlue
            sv4.Visible = True
        Else
            sv4.Visible = False
        End If
        If Kazu(5, 1) <> 0 Then
            sv5.Text = Format(Kazu(5, 1), "##0.0")
            sv5.Top = CInt(320 - Bairitu * Kazu(5, 1))
            sv5.Left = 295
            sv5.BackColor = Color.LightBlue
            sv5.Visible = True
        Else
            sv5.Visible = False
        End If
        If Kazu(6, 1) <> 0 Then
            sv6.Text = Format(Kazu(6, 1), "##0.0")
            sv6.Top = CInt(320 - Bairitu * Kazu(6, 1))
            sv6.Left = 350
            sv6.BackColor = Color.LightBlue
            sv6.Visible = True
        Else
            sv6.Visible = False
        End If
        If Kazu(7, 1) <> 0 Then
            sv7.Text = Format(Kazu(7, 1), "##0.0")
            sv7.Top = CInt(320 - Bairitu * Kazu(7, 1))
            sv7.Left = 405
            sv7.BackColor = Color.LightBlue
            sv7.Visible = True
        Else
            sv7.Visible = False
        End If
        If Kazu(8, 1) <> 0 Then
            sv8.Text = Format(Kazu(8, 1), "##0.0")
            sv8.Top = CInt(320 - Bairitu * Kazu(8, 1))
            sv8.Left = 460
            sv8.BackColor = Color.LightBlue
            sv8.Visible = True
        Else
            sv8.Visible = False
        End If
        If Kazu(9, 1) <> 0 Then
            sv9.Text = Format(Kazu(9, 1), "##0.0")
            sv9.Top = CInt(320 - Bairitu * Kazu(9, 1))
            sv9.Left = 515
            sv9.BackColor = Color.LightBlue
            sv9.Visible = True
        Else
            sv9.Visible = False
        End If
        If Kazu(10, 1) <> 0 Then
            sv10.Text = Format(Kazu(10, 1), "##0.0")
            sv10.Top = CInt(320 - Bairitu * Kazu(10, 1))
            sv10.Left = 570
            sv10.BackColor = Color.LightBlue
            sv10.Visible = True
        Else
            sv10.Visible = False
        End If
        If Kazu(11, 1) <> 0 Then
            sv11.Text = Format(Kazu(11, 1), "##0.0")
            sv11.Top = CInt(320 - Bairitu * Kazu(11, 1))
            sv11.Left = 625
            sv11.BackColor = Color.LightBlue
            sv11.Visible = True
        Else
            sv11.Visible = False
        End If
        If Kazu(12, 1) <> 0 Then
            sv12.Text = Format(Kazu(12, 1), "##0.0")
            sv12.Top = CInt(320 - Bairitu * Kazu(12, 1))
            sv12.Left = 680
            sv12.BackColor = Color.LightBlue
            sv12.Visible = True
        Else
            sv12.Visible = False
        End If

        ' The red labels use the same rule with the column 2 averages. Their Left of 105 + 55 ×
        ' (slot − 1) lines up with the right edge of the red bar, which lies at 30 + 55 × slot +
        ' 20.
        If Kazu(1, 2) <> 0 Then
            so1.Text = Format(Kazu(1, 2), "##0.0")
            so1.Top = CInt(320 - Bairitu * Kazu(1, 2))
            so1.Left = 105
            so1.BackColor = Color.LightPink
            so1.Visible = True
        Else
            so1.Visible = False
        End If
        If Kazu(2, 2) <> 0 Then
            so2.Text = Format(Kazu(2, 2), "##0.0")
            so2.Top = CInt(320 - Bairitu * Kazu(2, 2))
            so2.Left = 160
            so2.BackColor = Color.LightPink
            so2.Visible = True
        Else
            so2.Visible = False
        End If
        If Kazu(3, 2) <> 0 Then
            so3.Text = Format(Kazu(3, 2), "##0.0")
            so3.Top = CInt(320 - Bairitu * Kazu(3, 2))
            so3.Left = 215
            so3.BackColor = Color.LightPink
            so3.Visible = True
        Else
            so3.Visible = False
        End If
        If Kazu(4, 2) <> 0 Then
            so4.Text = Format(Kazu(4, 2), "##0.0")
            so4.Top = CInt(320 - Bairitu * Kazu(4, 2))
            so4.Left = 270
            so4.BackColor = Color.LightPink
            so4.Visible = True
        Else
            so4.Visible = False
        End If
        If Kazu(5, 2) <> 0 Then
            so5.Text = Format(Kazu(5, 2), "##0.0")
            so5.Top = CInt(320 - Bairitu * Kazu(5, 2))
            so5.Left = 325
            so5.BackColor = Color.LightPink
            so5.Visible = True
        Else
            so5.Visible = False
        End If
        If Kazu(6, 2) <> 0 Then
            so6.Text = Format(Kazu(6, 2), "##0.0")
            so6.Top = CInt(320 - Bairitu * Kazu(6, 2))
            so6.Left = 380
            so6.BackColor = Color.LightPink
            so6.Visible = True
        Else
            so6.Visible = False
        End If
        If Kazu(7, 2) <> 0 Then
            so7.Text = Format(Kazu(7, 2), "##0.0")
            so7.Top = CInt(320 - Bairitu * Kazu(7, 2))
            so7.Left = 435
            so7.BackColor = Color.LightPink
            so7.Visible = True
        Else
            so7.Visible = False
        End If
        If Kazu(8, 2) <> 0 Then
            so8.Text = Format(Kazu(8, 2), "##0.0")
            so8.Top = CInt(320 - Bairitu * Kazu(8, 2))
            so8.Left = 490
            so8.BackColor = Color.LightPink
            so8.Visible = True
        Else
            so8.Visible = False
        End If
        If Kazu(9, 2) <> 0 Then
            so9.Text = Format(Kazu(9, 2), "##0.0")
            so9.Top = CInt(320 - Bairitu * Kazu(9, 2))
            so9.Left = 545
            so9.BackColor = Color.LightPink
            so9.Visible = True
        Else
            so9.Visible = False
        End If
        If Kazu(10, 2) <> 0 Then
            so10.Text = Format(Kazu(10, 2), "##0.0")
            so10.Top = CInt(320 - Bairitu * Kazu(10, 2))
            so10.Left = 600
            so10.BackColor = Color.LightPink
            so10.Visible = True
        Else
            so10.Visible = False
        End If
        If Kazu(11, 2) <> 0 Then
            so11.Text = Format(Kazu(11, 2), "##0.0")
            so11.Top = CInt(320 - Bairitu * Kazu(11, 2))
            so11.Left = 655
            so11.BackColor = Color.LightPink
            so11.Visible = True
        Else
            so11.Visible = False
        End If
        If Kazu(12, 2) <> 0 Then
            so12.Text = Format(Kazu(12, 2), "##0.0")
            so12.Top = CInt(320 - Bairitu * Kazu(12, 2))
            so12.Left = 710
            so12.BackColor = Color.LightPink
            so12.Visible = True
        Else
            so12.Visible = False
        End If

    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button becomes checked and when it becomes unchecked.
    ''' Switching between options can therefore run both the old and the new chart routine, and the
    ''' newly checked one runs second.
    ''' </summary>
    Private Sub rbnNen1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnNen1.CheckedChanged
        Call Nenji1()
    End Sub

    Private Sub rbnNen2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnNen2.CheckedChanged
        Call Nenji2()
    End Sub

    ''' <summary>
    ''' This handler draws the per-year chart above, so selecting this button replaces whatever
    ''' image the other two routines left in the box.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Call Nenji3()
    End Sub


End Class
