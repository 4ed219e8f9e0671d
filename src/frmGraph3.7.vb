' Draws a yearly chart of monthly averages into the pbGetuji picture box and places value labels
' over the bars. getuji2 walks every player index and lets syosai and CalcSaveOn fill the shared
' pData and ritu. It sums two percentages per month for records whose year matches kinen, then
' divides each sum by its count. It then draws the axes, legend, 20% grid lines and month
' captions, fills the blue and red bars, and finally moves the sva and soa labels onto the bars.
' The scale h set during drawing is reused for placing the labels, so that order must hold.
Imports System.Drawing.Drawing2D
Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds the chart from scratch on each call; it depends on kinen, playct and the values
    ''' left in pData and ritu by syosai and CalcSaveOn for the current p_id.
    ''' </summary>
    Private Sub getuji2()         '過去月別の集計表

        ' Dotted 1-pixel pen shared by the axes and the horizontal grid lines.
        Dim pm1 As New Pen(Color.Black, 1)     '目盛り線色指定
        pm1.DashStyle = Drawing2D.DashStyle.Dot   '目盛り線種指定
        Dim cp1 As Color = Color.FromArgb(100, 100, 255)  '線の色
        ' pn1 and pn2 are only stroked for the two legend swatches; the bars themselves are filled
        ' with the brushes bs1 and bs2.
        Dim pn1 As New Pen(cp1, 3.0)    '拡張色を使用し詳細な色指定
        Dim cp2 As Color = Color.FromArgb(255, 100, 100)  '線の色
        Dim pn2 As New Pen(cp2, 3.0)    '拡張色を使用し詳細な色指定
        Dim cb1 As Color = Color.FromArgb(128, 128, 255)
        Dim bs1 As New SolidBrush(cb1)
        Dim cb2 As Color = Color.FromArgb(255, 77, 77)
        Dim bs2 As New SolidBrush(cb2)
        Dim fnt As New Font("MS UI Gothic", 9)
        '---------------------↑色指定--------------------------------
        '※色については16進数だと関数のオーバーロードでなくなるためエラーに
        '---------------------------------
        If pbGetuji.Image IsNot Nothing Then pbGetuji.Image.Dispose()
        ' A fresh bitmap the size of the picture box replaces the one disposed just above, so each
        ' redraw starts blank and the old image's memory is released.
        pbGetuji.Image = New Bitmap(pbGetuji.Size.Width, pbGetuji.Size.Height) 'サイズの設定
        ' Normal mode shows the bitmap unscaled from the top-left corner, so the pixel coordinates
        ' used below line up with the label controls placed at the end.
        pbGetuji.SizeMode = PictureBoxSizeMode.Normal                          'PictureBoxの表示形式
        Dim g As Graphics = Graphics.FromImage(pbGetuji.Image)       '<<描画先Get
        g.SmoothingMode = SmoothingMode.AntiAlias                    'スムージング
        '-----------------------------------------------------
        Dim i As Integer
        Dim k As Integer
        Dim m As Integer
        Dim j As Integer
        Dim u As Integer
        Dim w As Integer
        Dim h As Single
        Dim p As Integer

        Dim au(,) As Integer
        ' Rows 1 to 12 are months; column 1 accumulates the first rate, column 2 the second, and
        ' column 3 counts additions, while row 0 and column 0 stay unused. Because the array is
        ' Integer, each added percentage is rounded on assignment.
        ReDim au(12, 3)

        Dim iArray As Integer
        Dim iArray2 As Integer

        ' Shows the selected year followed by 年.
        txtTuki.Text = Format(kinen & "年", "")

        ' p_id is not declared in this method, so it is shared state that syosai and CalcSaveOn
        ' read; both must run before pData and ritu are read.
        For p_id = 1 To playct
            syosai()
            CalcSaveOn()
            For iArray = 1 To 12
                ' The first four characters of pData(2, 1) are taken as the year and converted to
                ' Integer for the comparison with kinen.
                j = Mid(pData(2, 1), 1, 4)
                If j = kinen Then
                    ' Characters 6 and 7 give the month, so "05" selects row 5; ritu values are
                    ' scaled by 100, so 0.75 adds 75.
                    iArray2 = Mid(pData(2, 1), 6, 2)
                    au(iArray2, 1) = au(iArray2, 1) + (ritu(1) * 100)
                    au(iArray2, 2) = au(iArray2, 2) + (ritu(2) * 100)
                    au(iArray2, 3) = au(iArray2, 3) + 1
                End If
            Next iArray
        Next p_id

        For iArray = 1 To 12
            ' Months with no matching record keep a zero count and are skipped, which avoids
            ' division by zero and leaves their averages at 0. The quotient is rounded back into
            ' Integer, so 150 over 2 gives 75.
            If au(iArray, 3) <> 0 Then
                au(iArray, 1) = au(iArray, 1) / au(iArray, 3)
                au(iArray, 2) = au(iArray, 2) / au(iArray, 3)
            End If
        Next

        m = 100
        ' h is pixels per percent: 280 / 100 = 2.8, so the 0 to 100% range spans 280 pixels above
        ' the baseline at y = 300.
        h = 280 / m
        g.DrawLine(pm1, 50, 10, 50, 280 + 20)              '(x1,y1)と(x2,y2)を結ぶ直線
        g.DrawLine(pm1, 50, 280 + 20, 700, 280 + 20)
        g.DrawString("平均ﾊﾟｰｾｰﾌﾞ率".ToString, fnt, Brushes.Black, 475, 5)    '目盛り値
        g.DrawString("平均ﾎﾞｷﾞｰｾｰﾌﾞ率".ToString, fnt, Brushes.Black, 610, 5)    '目盛り値
        pn1.Width = 6
        pn2.Width = 6
        ' Thick 6-pixel strokes serve as legend swatches to the left of each caption; the widths
        ' are reset to 3 afterwards.
        g.DrawLine(pn1, 440, 10, 470, 10)
        g.DrawLine(pn2, 575, 10, 605, 10)

        pn1.Width = 3
        pn2.Width = 3

        i = 0
        For k = 0 To 5
            i = i + 1
            ' Grid lines fall every 20%, which is 56 pixels: k = 0 draws at y = 300 and k = 5 at y
            ' = 20.
            g.DrawLine(pm1, 50, ((280 + 20)) - (h * 20) * (i - 1), 700, ((280 + 20)) - (h * 20) * (i - 1))
            ' The x offset roughly right-aligns each caption: 100% (three digits) starts at 20, 0%
            ' (one digit) at 30, and two-digit values at 25.
            If k * 20 >= 100 Then
                g.DrawString((k * 20) & "%".ToString, fnt, Brushes.Black, 20, 295 - (h * 20) * (i - 1))    '目盛り値
            ElseIf k = 0 Then
                g.DrawString((k * 20) & "%".ToString, fnt, Brushes.Black, 30, 295 - (h * 20) * (i - 1))    '目盛り値
            Else
                g.DrawString((k * 20) & "%".ToString, fnt, Brushes.Black, 25, 295 - (h * 20) * (i - 1))    '目盛り値
            End If
        Next


        For i = 1 To 12
            ' Each month occupies a 54-pixel slot; the caption for month i starts at 25 + 54i,
            ' below the baseline.
            g.DrawString(i & "月".ToString, fnt, Brushes.Black, 25 + i * 54, 300 + 10)    '目盛り値

            If au(i, 3) <> 0 Then

                ' Bar heights are the averages times h, rounded into Integer; an average of 75
                ' gives 210 pixels, so that bar runs from y = 90 to 300.
                w = (h * au(i, 2))
                ' The red bar starts at 30 + 54i and the blue one at 20 + 54i, both 20 wide;
                ' drawing blue second puts it on top where the two overlap by 10 pixels.
                g.FillRectangle(bs2, 30 + i * 54, (280 + 20) - w, 20, w)

                u = (h * au(i, 1))
                g.FillRectangle(bs1, 20 + i * 54, (280 + 20) - u, 20, u)

            End If
        Next
        ' Only the drawing objects are released here; h stays valid for the label placement below.
        g.Dispose()
        pm1.Dispose() : pn1.Dispose() : pn2.Dispose() : bs1.Dispose() : bs2.Dispose() : fnt.Dispose()

        ' Each blue label shows the first average for its month and is hidden when that average is
        ' 0, which includes months with no records. Its top is 320 minus the bar height, 20 pixels
        ' below the bar top, so it sits inside the bar.
        If au(1, 1) <> 0 Then
            ' The averages are whole numbers, so the format shows them with a trailing .0, for
            ' example 75.0.
            sva1.Text = Format(au(1, 1), "##0.0")
            sva1.Top = (280 + 40) - (h * au(1, 1))
            ' Left positions step by 54 from 75, one pixel inside the blue bar that starts at 20 +
            ' 54i.
            sva1.Left = 75
            sva1.BackColor = Color.LightBlue
            sva1.Visible = True
        Else
            sva1.Visible = False
        End If
        If au(2, 1) <> 0 Then
            sva2.Text = Format(au(2, 1), "##0.0")
            sva2.Top = (280 + 40) - (h * au(2, 1))
            sva2.Left = 129
            sva2.BackColor = Color.LightBlue
            sva2.Visible = True
        Else
            sva2.Visible = False
        End If
        If au(3, 1) <> 0 Then
            sva3.Text = Format(au(3, 1), "##0.0")
            sva3.Top = (280 + 40) - (h * au(3, 1))
            sva3.Left = 183
            sva3.BackColor = Color.LightBlue
            sva3.Visible = True
        Else
            sva3.Visible = False
        End If
        If au(4, 1) <> 0 Then
            sva4.Text = Format(au(4, 1), "##0.0")
            sva4.Top = (280 + 40) - (h * au(4, 1))
            sva4.Left = 237
            sva4.BackColor = Color.LightBlue
            sva4.Visible = True
        Else
            sva4.Visible = False
        End If
        If au(5, 1) <> 0 Then
            sva5.Text = Format(au(5, 1), "##0.0")
            sva5.Top = (280 + 40) - (h * au(5, 1))
            sva5.Left = 291
            sva5.BackColor = Color.LightBlue
            sva5.Visible = True
        Else
            sva5.Visible = False
        End If
        If au(6, 1) <> 0 Then
            sva6.Text = Format(au(6, 1), "##0.0")
            sva6.Top = (280 + 40) - (h * au(6, 1))
            sva6.Left = 345
            sva6.BackColor = Color.LightBlue
            sva6.Visible = True
        Else
            sva6.Visible = False
        End If
        If au(7, 1) <> 0 Then
            sva7.Text = Format(au(7, 1), "##0.0")
            sva7.Top = (280 + 40) - (h * au(7, 1))
            sva7.Left = 399
            sva7.BackColor = Color.LightBlue
            sva7.Visible = True
        Else
            sva7.Visible = False
        End If
        If au(8, 1) <> 0 Then
            sva8.Text = Format(au(8, 1), "##0.0")
            sva8.Top = (280 + 40) - (h * au(8, 1))
            sva8.Left = 453
            sva8.BackColor = Color.LightBlue
            sva8.Visible = True
        Else
            sva8.Visible = False
        End If
        If au(9, 1) <> 0 Then
            sva9.Text = Format(au(9, 1), "##0.0")
            sva9.Top = (280 + 40) - (h * au(9, 1))
            sva9.Left = 507
            sva9.BackColor = Color.LightBlue
            sva9.Visible = True
        Else
            sva9.Visible = False
        End If
        If au(10, 1) <> 0 Then
            sva10.Text = Format(au(10, 1), "##0.0")
            sva10.Top = (280 + 40) - (h * au(10, 1))
            sva10.Left = 561
            sva10.BackColor = Color.LightBlue
            sva10.Visible = True
        Else
            sva10.Visible = False
        End If
        If au(11, 1) <> 0 Then
            sva11.Text = Format(au(11, 1), "##0.0")
            sva11.Top = (280 + 40) - (h * au(11, 1))
            sva11.Left = 615
            sva11.BackColor = Color.LightBlue
            sva11.Visible = True
        Else
            sva11.Visible = False
        End If
        If au(12, 1) <> 0 Then
            sva12.Text = Format(au(12, 1), "##0.0")
            sva12.Top = (280 + 40) - (h * au(12, 1))
            ' The last blue label sits at 669, one pixel inside the December bar that starts at
            ' 668.
            sva12.Left = 669
            sva12.BackColor = Color.LightBlue
            sva12.Visible = True
        Else
            sva12.Visible = False
        End If

        ' The red labels follow the same pattern for column 2; their left positions step by 54
        ' from 105, just to the right of the red bar, which ends at 50 + 54i.
        If au(1, 2) <> 0 Then
            soa1.Text = Format(au(1, 2), "##0.0")
            soa1.Top = (280 + 40) - (h * au(1, 2))
            soa1.Left = 105
            soa1.BackColor = Color.LightPink
            soa1.Visible = True
        Else
            soa1.Visible = False
        End If
        If au(2, 2) <> 0 Then
            soa2.Text = Format(au(2, 2), "##0.0")
            soa2.Top = (280 + 40) - (h * au(2, 2))
            soa2.Left = 159
            soa2.BackColor = Color.LightPink
            soa2.Visible = True
        Else
            soa2.Visible = False
        End If
        If au(3, 2) <> 0 Then
            soa3.Text = Format(au(3, 2), "##0.0")
            soa3.Top = (280 + 40) - (h * au(3, 2))
            soa3.Left = 213
            soa3.BackColor = Color.LightPink
            soa3.Visible = True
        Else
            soa3.Visible = False
        End If
        If au(4, 2) <> 0 Then
            soa4.Text = Format(au(4, 2), "##0.0")
            soa4.Top = (280 + 40) - (h * au(4, 2))
            soa4.Left = 267
            soa4.BackColor = Color.LightPink
            soa4.Visible = True
        Else
            soa4.Visible = False
        End If
        If au(5, 2) <> 0 Then
            soa5.Text = Format(au(5, 2), "##0.0")
            soa5.Top = (280 + 40) - (h * au(5, 2))
            soa5.Left = 321
            soa5.BackColor = Color.LightPink
            soa5.Visible = True
        Else
            soa5.Visible = False
        End If
        If au(6, 2) <> 0 Then
            soa6.Text = Format(au(6, 2), "##0.0")
            soa6.Top = (280 + 40) - (h * au(6, 2))
            soa6.Left = 375
            soa6.BackColor = Color.LightPink
            soa6.Visible = True
        Else
            soa6.Visible = False
        End If
        If au(7, 2) <> 0 Then
            soa7.Text = Format(au(7, 2), "##0.0")
            soa7.Top = (280 + 40) - (h * au(7, 2))
            soa7.Left = 429
            soa7.BackColor = Color.LightPink
            soa7.Visible = True
        Else
            soa7.Visible = False
        End If
        If au(8, 2) <> 0 Then
            soa8.Text = Format(au(8, 2), "##0.0")
            soa8.Top = (280 + 40) - (h * au(8, 2))
            soa8.Left = 483
            soa8.BackColor = Color.LightPink
            soa8.Visible = True
        Else
            soa8.Visible = False
        End If
        If au(9, 2) <> 0 Then
            soa9.Text = Format(au(9, 2), "##0.0")
            soa9.Top = (280 + 40) - (h * au(9, 2))
            soa9.Left = 537
            soa9.BackColor = Color.LightPink
            soa9.Visible = True
        Else
            soa9.Visible = False
        End If
        If au(10, 2) <> 0 Then
            soa10.Text = Format(au(10, 2), "##0.0")
            soa10.Top = (280 + 40) - (h * au(10, 2))
            soa10.Left = 591
            soa10.BackColor = Color.LightPink
            soa10.Visible = True
        Else
            soa10.Visible = False
        End If
        If au(11, 2) <> 0 Then
            soa11.Text = Format(au(11, 2), "##0.0")
            soa11.Top = (280 + 40) - (h * au(11, 2))
            soa11.Left = 645
            soa11.BackColor = Color.LightPink
            soa11.Visible = True
        Else
            soa11.Visible = False
        End If
        If au(12, 2) <> 0 Then
            soa12.Text = Format(au(12, 2), "##0.0")
            soa12.Top = (280 + 40) - (h * au(12, 2))
            ' The last red label starts at 699, next to the 700-pixel right end of the axis and
            ' grid lines.
            soa12.Left = 699
            soa12.BackColor = Color.LightPink
            soa12.Visible = True
        Else
            soa12.Visible = False
        End If

    End Sub

End Class
