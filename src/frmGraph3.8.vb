' Draws one year's monthly chart on the pbGetuji picture box and fills month-by-month boxes for
' the year held in kinen. Both routines loop over every record from 1 to playct, set the shared
' p_id, call syosai and then a calculation routine, and only after that read pData, ritu, ggs or
' ggpu, so that call order must be kept. The year buttons shift kinen and redraw with whichever of
' getuji1, getuji2 or getuji3 radioB selects, then refresh the counts. The radio buttons set
' radioB and redraw.
Option Strict Off
Option Explicit On 
Partial Public Class frmGraph3
	Inherits System.Windows.Forms.Form
	
	''' <summary>
	''' Builds the average bars for two rates in four steps: sum each month's rates, average them,
	''' draw the axes, legend, gridlines and bars, then place value labels over the bars.
	''' </summary>
	Private Sub getuji3()
		
		Dim pen1 As Pen
		Dim pen2 As Pen
		Dim penP As Pen
		Dim myBrush1, myBrush2 As SolidBrush
		Dim myColor1, myColor2, myColorC As Color
		Dim graphObj As Graphics
		Dim font1 As Font
		Dim graphYmax As Integer
		Dim graphYmV As Single
		
		Dim i, j, k As Integer
		Dim w_ct, m_m As Integer
		' Rows 1 to 12 are months and row and column 0 are unused. Column 1 sums ritu(3)*100,
		' column 2 sums ritu(4)*100, and column 3 counts matching records. The array is Integer,
		' so the averages are rounded, e.g. 250 over 3 records is stored as 83.
		Dim tukihyou(12, 3) As Integer
		
		'グラフ用のペン
		
		pen1 = New Pen(Color.Black, 1)
		pen1.DashStyle = Drawing2D.DashStyle.Dot
		myColorC = Color.FromArgb(100, 100, 255)
		pen2 = New Pen(myColorC, 3)
		penP = New Pen(Color.FromArgb(255, 100, 100), 3)
		font1 = New Font("MS UI Gothic", 9)
		
		'グラフ用のブラシ
		
		myColor1 = Color.FromArgb(128, 128, 255)
		myBrush1 = New SolidBrush(myColor1)
		
		myColor2 = Color.FromArgb(255, 77, 77)
		myBrush2 = New SolidBrush(myColor2)
		
		With pbGetuji
			Dim oldImage As Image = .Image
			' The new bitmap is set before the old one is disposed, so the box never shows an
			' image that has already been freed. The graphics object draws on this new bitmap.
			.Image = New Bitmap(.Size.Width, .Size.Height)
			If oldImage IsNot Nothing Then oldImage.Dispose()
			.SizeMode = PictureBoxSizeMode.Normal
			graphObj = Graphics.FromImage(.Image)
		End With
		
		graphObj.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias
		
		txtTuki.Text = Format(kinen & "年", "")
		
		For k = 1 To playct
			p_id = k
			Call syosai()
			Call CalcSaveOn()
			For w_ct = 1 To 12
				' Characters 1 to 4 of pData(2, 1) are compared with kinen as the year, and
				' characters 6 to 7 index the month row. Text that isn't numeric makes CInt throw,
				' and a month above 12 throws when it indexes the array.
				m_m = CInt(Mid(pData(2, 1), 1, 4))
				If m_m = kinen Then
					i = CInt(Mid(pData(2, 1), 6, 2))
					tukihyou(i, 1) = tukihyou(i, 1) + ritu(3) * 100
					tukihyou(i, 2) = tukihyou(i, 2) + ritu(4) * 100
					tukihyou(i, 3) = tukihyou(i, 3) + 1
				End If
			Next w_ct
		Next k
		
		' Months with no records keep 0 in every column, which is how the drawing and label code
		' below tells them apart.
		For i = 1 To 12
			If tukihyou(i, 3) <> 0 Then
				tukihyou(i, 1) = tukihyou(i, 1) / tukihyou(i, 3)
				tukihyou(i, 2) = tukihyou(i, 2) / tukihyou(i, 3)
			End If
		Next 
		
		' The plot scale is 280 px for 100%, so 2.8 px per percent above the baseline at y = 300,
		' and 100% lands at y = 20.
		graphYmax = 100
		graphYmV = 280 / graphYmax
		
		'ｸﾞﾗﾌ枠の描画
		
		graphObj.DrawLine(pen1, 50, 10, 50, 300)
		graphObj.DrawLine(pen1, 50, 300, 700, 300)
		graphObj.DrawString(("平均ﾊﾟｰｵﾝ率").ToString, font1, Brushes.Black, 475, 5)
		graphObj.DrawString(("平均ﾎﾞｷﾞｰｵﾝ率").ToString, font1, Brushes.Black, 610, 5)
		
		' The pens are widened only to draw the thick legend swatches, then set back to width 3.
		pen2.Width = 6
		penP.Width = 6
		graphObj.DrawLine(pen2, 440, 10, 470, 10)
		graphObj.DrawLine(penP, 575, 10, 605, 10)
		pen2.Width = 3
		penP.Width = 3
		
		' Each gridline steps 20% up, since i equals j + 1: y = 300 - 2.8*20*j = 300 - 56j, from
		' 300 for 0% up to 20 for 100%.
		i = 0
		For j = 0 To 5
			i = i + 1
			graphObj.DrawLine(pen1, 50, 300 - (graphYmV * 20 * (i - 1)), 700, 300 - (graphYmV * 20 * (i - 1)))
			' The label's x is moved left as the text gets wider: "100%" at 20, "0%" at 30, and
			' the two-digit values at 25.
			If 100 <= j * 20 Then
				graphObj.DrawString((j * 20 & "%").ToString, font1, Brushes.Black, 20, 295 - (graphYmV * 20 * (i - 1)))
			ElseIf j = 0 Then 
				graphObj.DrawString((j * 20 & "%").ToString, font1, Brushes.Black, 30, 295 - (graphYmV * 20 * (i - 1)))
			Else
				graphObj.DrawString((j * 20 & "%").ToString, font1, Brushes.Black, 25, 295 - (graphYmV * 20 * (i - 1)))
			End If
		Next j
		
		' Month columns are 54 px apart, e.g. month 1 has its label at x = 79. The red column-2
		' bar is drawn first at 30 + 54i and the blue column-1 bar at 20 + 54i, so they overlap by
		' 10 px with blue on top. The height is CInt(2.8 * average), e.g. 50% gives 140 px with
		' its top at y = 160.
		For i = 1 To 12
			graphObj.DrawString((i & "月").ToString, font1, Brushes.Black, 25 + i * 54, 310)
			If tukihyou(i, 3) <> 0 Then
				j = CInt(graphYmV * tukihyou(i, 2))
				graphObj.FillRectangle(myBrush2, 30 + (i * 54), 300 - j, 20, j)
				j = CInt(graphYmV * tukihyou(i, 1))
				graphObj.FillRectangle(myBrush1, 20 + (i * 54), 300 - j, 20, j)
			End If
		Next 
		' The Graphics and drawing tools are released; the drawing stays in pbGetuji.Image.
		graphObj.Dispose()
		font1.Dispose()
		pen1.Dispose()
		pen2.Dispose()
		penP.Dispose()
		myBrush1.Dispose()
		myBrush2.Dispose()
		
		' Each value label's top is 320 - 2.8 * average, e.g. 50 gives 180. Lefts step by 54 from
		' 75, in line with the bar spacing. A zero average hides the label, so a month whose
		' records average 0 shows no label either.
		If tukihyou(1, 1) <> 0 Then
			sva1.Text = Format(tukihyou(1, 1), "##0.0")
			sva1.Top = 320 - (graphYmV * tukihyou(1, 1))
			sva1.Left = 75
			sva1.BackColor = Color.LightBlue
			sva1.Visible = True
		Else
			sva1.Visible = False
		End If
		If tukihyou(2, 1) <> 0 Then
			sva2.Text = Format(tukihyou(2, 1), "##0.0")
			sva2.Top = 320 - (graphYmV * tukihyou(2, 1))
			sva2.Left = 129
			sva2.BackColor = Color.LightBlue
			sva2.Visible = True
		Else
			sva2.Visible = False
		End If
		If tukihyou(3, 1) <> 0 Then
			sva3.Text = Format(tukihyou(3, 1), "##0.0")
			sva3.Top = 320 - (graphYmV * tukihyou(3, 1))
			sva3.Left = 183
			sva3.BackColor = Color.LightBlue
			sva3.Visible = True
		Else
			sva3.Visible = False
		End If
		If tukihyou(4, 1) <> 0 Then
			sva4.Text = Format(tukihyou(4, 1), "##0.0")
			sva4.Top = 320 - (graphYmV * tukihyou(4, 1))
			sva4.Left = 237
			sva4.BackColor = Color.LightBlue
			sva4.Visible = True
		Else
			sva4.Visible = False
		End If
		If tukihyou(5, 1) <> 0 Then
			sva5.Text = Format(tukihyou(5, 1), "##0.0")
			sva5.Top = 320 - (graphYmV * tukihyou(5, 1))
			sva5.Left = 291
			sva5.BackColor = Color.LightBlue
			sva5.Visible = True
		Else
			sva5.Visible = False
		End If
		If tukihyou(6, 1) <> 0 Then
			sva6.Text = Format(tukihyou(6, 1), "##0.0")
			sva6.Top = 320 - (graphYmV * tukihyou(6, 1))
			sva6.Left = 345
			sva6.BackColor = Color.LightBlue
			sva6.Visible = True
		Else
			sva6.Visible = False
		End If
		If tukihyou(7, 1) <> 0 Then
			sva7.Text = Format(tukihyou(7, 1), "##0.0")
			sva7.Top = 320 - (graphYmV * tukihyou(7, 1))
			sva7.Left = 399
			sva7.BackColor = Color.LightBlue
			sva7.Visible = True
		Else
			sva7.Visible = False
		End If
		If tukihyou(8, 1) <> 0 Then
			sva8.Text = Format(tukihyou(8, 1), "##0.0")
			sva8.Top = 320 - (graphYmV * tukihyou(8, 1))
			sva8.Left = 453
			sva8.BackColor = Color.LightBlue
			sva8.Visible = True
		Else
			sva8.Visible = False
		End If
		If tukihyou(9, 1) <> 0 Then
			sva9.Text = Format(tukihyou(9, 1), "##0.0")
			sva9.Top = 320 - (graphYmV * tukihyou(9, 1))
			sva9.Left = 507
			sva9.BackColor = Color.LightBlue
			sva9.Visible = True
		Else
			sva9.Visible = False
		End If
		If tukihyou(10, 1) <> 0 Then
			sva10.Text = Format(tukihyou(10, 1), "##0.0")
			sva10.Top = 320 - (graphYmV * tukihyou(10, 1))
			sva10.Left = 561
			sva10.BackColor = Color.LightBlue
			sva10.Visible = True
		Else
			sva10.Visible = False
		End If
		If tukihyou(11, 1) <> 0 Then
			sva11.Text = Format(tukihyou(11, 1), "##0.0")
			sva11.Top = 320 - (graphYmV * tukihyou(11, 1))
			sva11.Left = 615
			sva11.BackColor = Color.LightBlue
			sva11.Visible = True
		Else
			sva11.Visible = False
		End If
		If tukihyou(12, 1) <> 0 Then
			sva12.Text = Format(tukihyou(12, 1), "##0.0")
			sva12.Top = 320 - (graphYmV * tukihyou(12, 1))
			sva12.Left = 669
			sva12.BackColor = Color.LightBlue
			sva12.Visible = True
		Else
			sva12.Visible = False
		End If
		
		' The column-2 labels repeat the same pattern, with lefts starting at 105, which is 30 px
		' right of the matching column-1 labels.
		If tukihyou(1, 2) <> 0 Then
			soa1.Text = Format(tukihyou(1, 2), "##0.0")
			soa1.Top = 320 - (graphYmV * tukihyou(1, 2))
			soa1.Left = 105
			soa1.BackColor = Color.LightPink
			soa1.Visible = True
		Else
			soa1.Visible = False
		End If
		If tukihyou(2, 2) <> 0 Then
			soa2.Text = Format(tukihyou(2, 2), "##0.0")
			soa2.Top = 320 - (graphYmV * tukihyou(2, 2))
			soa2.Left = 159
			soa2.BackColor = Color.LightPink
			soa2.Visible = True
		Else
			soa2.Visible = False
		End If
		If tukihyou(3, 2) <> 0 Then
			soa3.Text = Format(tukihyou(3, 2), "##0.0")
			soa3.Top = 320 - (graphYmV * tukihyou(3, 2))
			soa3.Left = 213
			soa3.BackColor = Color.LightPink
			soa3.Visible = True
		Else
			soa3.Visible = False
		End If
		If tukihyou(4, 2) <> 0 Then
			soa4.Text = Format(tukihyou(4, 2), "##0.0")
			soa4.Top = 320 - (graphYmV * tukihyou(4, 2))
			soa4.Left = 267
			soa4.BackColor = Color.LightPink
			soa4.Visible = True
		Else
			soa4.Visible = False
		End If
		If tukihyou(5, 2) <> 0 Then
			soa5.Text = Format(tukihyou(5, 2), "##0.0")
			soa5.Top = 320 - (graphYmV * tukihyou(5, 2))
			soa5.Left = 321
			soa5.BackColor = Color.LightPink
			soa5.Visible = True
		Else
			soa5.Visible = False
		End If
		If tukihyou(6, 2) <> 0 Then
			soa6.Text = Format(tukihyou(6, 2), "##0.0")
			soa6.Top = 320 - (graphYmV * tukihyou(6, 2))
			soa6.Left = 375
			soa6.BackColor = Color.LightPink
			soa6.Visible = True
		Else
			soa6.Visible = False
		End If
		If tukihyou(7, 2) <> 0 Then
			soa7.Text = Format(tukihyou(7, 2), "##0.0")
			soa7.Top = 320 - (graphYmV * tukihyou(7, 2))
			soa7.Left = 429
			soa7.BackColor = Color.LightPink
			soa7.Visible = True
		Else
			soa7.Visible = False
		End If
		If tukihyou(8, 2) <> 0 Then
			soa8.Text = Format(tukihyou(8, 2), "##0.0")
			soa8.Top = 320 - (graphYmV * tukihyou(8, 2))
			soa8.Left = 483
			soa8.BackColor = Color.LightPink
			soa8.Visible = True
		Else
			soa8.Visible = False
		End If
		If tukihyou(9, 2) <> 0 Then
			soa9.Text = Format(tukihyou(9, 2), "##0.0")
			soa9.Top = 320 - (graphYmV * tukihyou(9, 2))
			soa9.Left = 537
			soa9.BackColor = Color.LightPink
			soa9.Visible = True
		Else
			soa9.Visible = False
		End If
		If tukihyou(10, 2) <> 0 Then
			soa10.Text = Format(tukihyou(10, 2), "##0.0")
			soa10.Top = 320 - (graphYmV * tukihyou(10, 2))
			soa10.Left = 591
			soa10.BackColor = Color.LightPink
			soa10.Visible = True
		Else
			soa10.Visible = False
		End If
		If tukihyou(11, 2) <> 0 Then
			soa11.Text = Format(tukihyou(11, 2), "##0.0")
			soa11.Top = 320 - (graphYmV * tukihyou(11, 2))
			soa11.Left = 645
			soa11.BackColor = Color.LightPink
			soa11.Visible = True
		Else
			soa11.Visible = False
		End If
		If tukihyou(12, 2) <> 0 Then
			soa12.Text = Format(tukihyou(12, 2), "##0.0")
			soa12.Top = 320 - (graphYmV * tukihyou(12, 2))
			soa12.Left = 699
			soa12.BackColor = Color.LightPink
			soa12.Visible = True
		Else
			soa12.Visible = False
		End If
		
		
	End Sub
	
	''' <summary>
	''' Clears the shared arrays rr1 to rr3 for months 1 to 12. For records in year kinen it then
	''' sums ggs into rr2 and ggpu into rr3, counts records in rr1, and averages rr2 and rr3. Only
	''' the counts in rr1 are written to the rt boxes here.
	''' </summary>
	Private Sub flrHyoji()
		Dim r, i, j As Integer
		
		For i = 1 To 12
			rr1(i) = 0
			rr2(i) = 0
			rr3(i) = 0
		Next 
		
		For i = 1 To playct
			p_id = i
			Call syosai()
			Call CalcSco()
			
			' The year and month are cut from pData(2, 1) in the same way as in getuji3. The same
			' throwing cases apply.
			j = CInt(Mid(pData(2, 1), 1, 4))
			If j = kinen Then
				r = CInt(Mid(pData(2, 1), 6, 2))
				rr2(r) = rr2(r) + ggs
				rr3(r) = rr3(r) + ggpu
				rr1(r) = rr1(r) + 1
			End If
		Next 
		
		For i = 1 To 12
			If rr1(i) <> 0 Then
				rr2(i) = rr2(i) / rr1(i)
				rr3(i) = rr3(i) / rr1(i)
			End If
		Next 
		
		' A month with no records gets an empty box rather than "0".
		If rr1(1) <> 0 Then
			rt1.Text = CStr(rr1(1))
		Else
			rt1.Text = ""
		End If
		If rr1(2) <> 0 Then
			rt2.Text = CStr(rr1(2))
		Else
			rt2.Text = ""
		End If
		If rr1(3) <> 0 Then
			rt3.Text = CStr(rr1(3))
		Else
			rt3.Text = ""
		End If
		If rr1(4) <> 0 Then
			rt4.Text = CStr(rr1(4))
		Else
			rt4.Text = ""
		End If
		If rr1(5) <> 0 Then
			rt5.Text = CStr(rr1(5))
		Else
			rt5.Text = ""
		End If
		If rr1(6) <> 0 Then
			rt6.Text = CStr(rr1(6))
		Else
			rt6.Text = ""
		End If
		If rr1(7) <> 0 Then
			rt7.Text = CStr(rr1(7))
		Else
			rt7.Text = ""
		End If
		If rr1(8) <> 0 Then
			rt8.Text = CStr(rr1(8))
		Else
			rt8.Text = ""
		End If
		If rr1(9) <> 0 Then
			rt9.Text = CStr(rr1(9))
		Else
			rt9.Text = ""
		End If
		If rr1(10) <> 0 Then
			rt10.Text = CStr(rr1(10))
		Else
			rt10.Text = ""
		End If
		If rr1(11) <> 0 Then
			rt11.Text = CStr(rr1(11))
		Else
			rt11.Text = ""
		End If
		If rr1(12) <> 0 Then
			rt12.Text = CStr(rr1(12))
		Else
			rt12.Text = ""
		End If
		
	End Sub
	
	Private Sub btnTuki1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTuki1.Click
		' kinen is changed with no bounds check. Any radioB value other than 1 or 2 falls through
		' to getuji3, and flrHyoji runs after the chart so the counts follow the new year.
		kinen = kinen - 1
		
		If radioB = 1 Then
			Call getuji1()
		ElseIf radioB = 2 Then 
			Call getuji2()
		Else
			Call getuji3()
		End If
		
		Call flrHyoji()
		
	End Sub
	
	Private Sub btnTuki2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnTuki2.Click
		' Mirrors the previous-year handler, with kinen going up by one instead.
		kinen = kinen + 1
		
		If radioB = 1 Then
			Call getuji1()
		ElseIf radioB = 2 Then 
			Call getuji2()
		Else
			Call getuji3()
		End If
		
		Call flrHyoji()
		
	End Sub
	
	''' <summary>
	''' Checked is not tested here, so this handler also runs when its button becomes unchecked,
	''' setting radioB and redrawing with that chart.
	''' </summary>
	Private Sub rbnGetuji1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnGetuji1.CheckedChanged
		radioB = 1
		Call getuji1()
		
	End Sub
	
	Private Sub rbnGetuji2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnGetuji2.CheckedChanged
		' Like the other radio handlers, this one does not call flrHyoji, so the counts stay as
		' they were.
		radioB = 2
		Call getuji2()
		
	End Sub
	
	Private Sub rbnGetuji3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rbnGetuji3.CheckedChanged
		' Selecting the third button draws through getuji3 and sets radioB = 3, which the year
		' buttons then keep using.
		radioB = 3
		Call getuji3()
		
	End Sub
	
	Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
		Me.Close()
	End Sub
End Class
