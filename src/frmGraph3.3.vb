' Shows a yearly analysis of rounds by drawing a bar chart of average score and average putts per
' calendar year into the pbNenji picture box when the form loads, then sets kinen to the current
' year and radioB to 1 and runs getuji1 and flrHyoji. Nenji1 groups rounds into up to twelve year
' slots by the four-digit year at the start of their date text, then averages each slot. It scales
' the axis to the largest single-round score, then paints the grid, legend and bars, fills
' per-year round counts and positions value labels over each bar. Per-round values come from the
' shared state that syosai and CalcSco leave in pData, ggs and ggpu after p_id is set, so that
' order of calls matters for each round.
Partial Public Class frmGraph3
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' 起動時
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub frmGraph3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dai & " - 年間分析"
        ' Nenji1 runs before kinen and radioB are set, and its code reads neither of them.
        Nenji1()

        kinen = Year(Now)
        radioB = 1
        getuji1()
        flrHyoji()
    End Sub

    ''' <summary>
    ''' グラフ作成
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Nenji1()
        Dim i, j As Integer
        Dim tenki As Integer
        Dim yd As Single

        Dim uw, uwp As Integer
        Dim fn As Single
        Dim fm, gs As Integer
        ' ng has one row per year slot 1 to 12, and row 0 is unused. Column 0 holds the year,
        ' column 1 the score total and later its average, column 2 the putt total and later its
        ' average, and column 3 the round count.
        Dim ng(12, 3) As Single
        Dim sy, ey, y As Integer


        Dim gl(12), gpl(12) As Single
        Dim nc(12) As Integer
        Dim g As Graphics

        'ペン設定
        'グレー（格子用）
        Dim gPen As New Pen(Color.Black, 1)
        ' The dotted black pen draws the axes and gridlines.
        gPen.DashStyle = Drawing2D.DashStyle.Dot
        'ライトブルー
        Dim colorl As Color = Color.FromArgb(100, 100, 255)
        Dim lblPen As New Pen(colorl, 3)
        'ピンク
        Dim cord = Color.FromArgb(255, 100, 100)
        Dim pnkPen As New Pen(cord, 3)

        'ブラシ設定
        '半透明にしたライトブルー
        Dim color4 = Color.FromArgb(128, 128, 255)
        ' Score is drawn in blue and putts in pink-red, matching the legend swatches drawn below.
        Dim myBrush4 As New SolidBrush(color4)
        Dim col As Color = Color.FromArgb(255, 77, 77)
        Dim Brush1_col As New SolidBrush(col)


        'Windowsの描画機能を使って描く部分
        With pbNenji
            '描画先とするImageオブジェクトを作成する

            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            'ImageオブジェクトのGraphicsオブジェクトを作成する
            g = Graphics.FromImage(.Image)
        End With
        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        '年の一覧を作成
        sy = Val(Mid(ppData(1, 2, 1), 1, 4))
        ey = Year(Now)
        For y = sy To Math.Min(ey, sy + 11)
            fn += 1
            ng(fn, 0) = y
        Next y

        ''最大値を求める
        For i = 1 To playct 'ラウンド数(ゲーム数)


            ' p_id must be set before syosai and CalcSco run. After they run, ggs and ggpu are
            ' read as this round's score and putt values, and pData(2, 1) as its date text.
            p_id = i

            'データ読込み
            syosai()
            CalcSco()

            ' gs keeps the largest single-round ggs, not the largest average, so every averaged
            ' bar fits below the axis top.
            If ggs > gs Then gs = ggs

            ' Each round is compared with all twelve slots. A round whose year matches no slot is
            ' counted nowhere.
            fn = 1
            Do
                fm = CInt(Mid(pData(2, 1), 1, 4))

                If fm = ng(fn, 0) Then
                    ng(fn, 1) += ggs
                    ng(fn, 2) += ggpu
                    ng(fn, 3) += 1
                End If
                fn = fn + 1
            Loop Until fn > 12
        Next i
        Dim sets As Integer

        For i = 1 To 12
            ' A nonzero count converts to True. Empty slots keep zero sums and are skipped here
            ' and when drawing, so no division by zero occurs.
            If ng(i, 3) Then
                ng(i, 1) = ng(i, 1) / ng(i, 3)
                ng(i, 2) = ng(i, 2) / ng(i, 3)
                nc(i) = ng(i, 3)
                gl(i) = ng(i, 1)
                gpl(i) = ng(i, 2)
            End If
        Next

        ' Rounds the axis maximum up to the next multiple of 10 strictly above the top score. For
        ' example, 97 gives Fix(10.7) = 10, so 100, and 100 gives Fix(11) = 11, so 110.
        gs = Fix((gs + 10) / 10)
        gs = gs * 10


        tenki = gs   'MAXスコア
        ' yd is pixels per score point over the 280-pixel plot height, from y 300 up to y 20. With
        ' tenki at 110, yd is about 2.55.
        yd = 280 / tenki '目盛り

        'x軸、y軸のかき込み

        g.DrawLine(gPen, 50, 10, 50, 300)
        g.DrawLine(gPen, 50, 300, 700, 300)

        g.DrawString("平均スコア".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, 630, 5)
        g.DrawString("平均パット".ToString(), New Font("MS UI Gothic", 9), Brushes.Black, 630, 25)

        lblPen.Width = 6
        pnkPen.Width = 6
        'ライン
        g.DrawLine(lblPen, 595, 10, 625, 10)
        g.DrawLine(pnkPen, 595, 30, 625, 30)
        lblPen.Width = 3
        pnkPen.Width = 3

        ' sets is the number of 10-point steps, and stepping j by 2 gives a gridline every 20
        ' points. With gs at 110, sets is 11 and lines fall at 0, 20 and so on up to 100. The line
        ' height 300 - yd*10*(fn-1)*2 equals 300 - yd*j*10.
        sets = gs / 10
        fn = 0
        For j = 0 To sets Step 2 'グラフの目盛り
            fn += 1
            g.DrawLine(gPen, 50, 300 - yd * 10 * (fn - 1) * 2, 700, 300 - yd * 10 * (fn - 1) * 2)
            '文字のかき込み
            If j * 10 >= 100 Then
                g.DrawString(j * (10).ToString(), New Font("MS UI Gothic", 9), Brushes.Black, 25, 295 - yd * 10 * (fn - 1) * 2)
            Else
                g.DrawString(j * (10).ToString(), New Font("MS UI Gothic", 9), Brushes.Black, 30, 295 - yd * 10 * (fn - 1) * 2)

            End If
        Next j

        'データのかき込み


        '年数分
        For i = 1 To 12
            If ng(i, 3) Then
                ' Each slot is 55 pixels wide. The year label and the 20-pixel score bar start
                ' near x 20 + i*55, and the putt bar starts 10 pixels further right, overlapping
                ' it. For slot 1, the score bar covers x 75 to 95 and the putt bar x 85 to 105.
                g.DrawString(ng(i, 0).ToString(), New Font("MS UI Gothic", 9), Brushes.Black, 22 + i * 55, 310)
                ' uw and uwp are Integers, so bar heights are rounded to whole pixels before
                ' drawing.
                uw = yd * (ng(i, 1))

                g.FillRectangle(myBrush4, 20 + i * 55, 300 - uw, 20, uw)
                uwp = yd * (ng(i, 2))

                g.FillRectangle(Brush1_col, 30 + i * 55, 300 - uwp, 20, uwp)
            End If
        Next i

        ' Once the Graphics is disposed, the finished Bitmap stays in pbNenji.Image.
        g.Dispose()
        ' The count boxes ps1 to ps10, TextBox40 and TextBox39 match year slots 1 to 12. A box
        ' whose count is zero keeps its previous text.
        If nc(1) Then ps1.Text = nc(1)
        If nc(2) Then ps2.Text = nc(2)
        If nc(3) Then ps3.Text = nc(3)
        If nc(4) Then ps4.Text = nc(4)
        If nc(5) Then ps5.Text = nc(5)
        If nc(6) Then ps6.Text = nc(6)
        If nc(7) Then ps7.Text = nc(7)
        If nc(8) Then ps8.Text = nc(8)
        If nc(9) Then ps9.Text = nc(9)
        If nc(10) Then ps10.Text = nc(10)
        If nc(11) Then TextBox40.Text = nc(11)
        If nc(12) Then TextBox39.Text = nc(12)

        ' Each sv label shows a slot's average score to one decimal. Its Left matches the left
        ' edge of that slot's score bar, 75 plus 55 per slot, and its Top is 320 minus the bar
        ' height, so the label moves with the bar. A slot with no average hides its label.
        If ng(1, 1) Then
            sv1.Text = Format(ng(1, 1), "##0.0")
            sv1.Top = CInt(320 - yd * ng(1, 1))
            sv1.Left = 75
            sv1.BackColor = Color.LightBlue
            sv1.Width = 35
            sv1.Visible = True
        Else
            sv1.Visible = False
        End If
        If ng(2, 1) Then
            sv2.Text = Format(ng(2, 1), "##0.0")
            sv2.Top = CInt(320 - yd * ng(2, 1))
            sv2.Left = 130
            sv2.BackColor = Color.LightBlue
            sv2.Visible = True
        Else
            sv2.Visible = False
        End If
        If ng(3, 1) Then
            sv3.Text = Format(ng(3, 1), "##0.0")
            sv3.Top = CInt(320 - yd * ng(3, 1))
            sv3.Left = 185
            sv3.BackColor = Color.LightBlue
            sv3.Visible = True
        Else
            sv3.Visible = False
        End If
        If ng(4, 1) Then
            sv4.Text = Format(ng(4, 1), "##0.0")
            sv4.Top = CInt(320 - yd * ng(4, 1))
            sv4.Left = 240
            sv4.BackColor = Color.LightBlue
            sv4.Visible = True
        Else
            sv4.Visible = False
        End If
        If ng(5, 1) Then
            sv5.Text = Format(ng(5, 1), "##0.0")
            sv5.Top = CInt(320 - yd * ng(5, 1))
            sv5.Left = 295
            sv5.BackColor = Color.LightBlue
            sv5.Visible = True
        Else
            sv5.Visible = False
        End If
        If ng(6, 1) Then
            sv6.Text = Format(ng(6, 1), "##0.0")
            sv6.Top = CInt(320 - yd * ng(6, 1))
            sv6.Left = 350
            sv6.BackColor = Color.LightBlue
            sv6.Visible = True
        Else
            sv6.Visible = False
        End If
        If ng(7, 1) Then
            sv7.Text = Format(ng(7, 1), "##0.0")
            sv7.Top = CInt(320 - yd * ng(7, 1))
            sv7.Left = 405
            sv7.BackColor = Color.LightBlue
            sv7.Visible = True
        Else
            sv7.Visible = False
        End If
        If ng(8, 1) Then
            sv8.Text = Format(ng(8, 1), "##0.0")
            sv8.Top = CInt(320 - yd * ng(8, 1))
            sv8.Left = 460
            sv8.BackColor = Color.LightBlue
            sv8.Visible = True
        Else
            sv8.Visible = False
        End If
        If ng(9, 1) Then
            sv9.Text = Format(ng(9, 1), "##0.0")
            sv9.Top = CInt(320 - yd * ng(9, 1))
            sv9.Left = 515
            sv9.BackColor = Color.LightBlue
            sv9.Visible = True
        Else
            sv9.Visible = False
        End If
        If ng(10, 1) Then
            sv10.Text = Format(ng(10, 1), "##0.0")
            sv10.Top = CInt(320 - yd * ng(10, 1))
            sv10.Left = 570
            sv10.BackColor = Color.LightBlue
            sv10.Visible = True
        Else
            sv10.Visible = False
        End If
        If ng(11, 1) Then
            sv11.Text = Format(ng(11, 1), "##0.0")
            sv11.Top = CInt(320 - yd * ng(11, 1))
            sv11.Left = 625
            sv11.BackColor = Color.LightBlue
            sv11.Visible = True
        Else
            sv11.Visible = False
        End If
        If ng(12, 1) Then
            sv12.Text = Format(ng(12, 1), "##0.0")
            sv12.Top = CInt(320 - yd * ng(12, 1))
            sv12.Left = 680
            sv12.BackColor = Color.LightBlue
            sv12.Visible = True
        Else
            sv12.Visible = False
        End If

        ' The so labels do the same for average putts in pink. Their Left is 105 plus 55 per slot,
        ' the right edge of each putt bar, and their Top follows the putt bar height.
        If ng(1, 2) Then
            so1.Text = Format(ng(1, 2), "##0.0")
            so1.Top = CInt(320 - yd * ng(1, 2))
            so1.Left = 105
            so1.BackColor = Color.LightPink
            so1.Visible = True
        Else
            so1.Visible = False
        End If
        If ng(2, 2) Then
            so2.Text = Format(ng(2, 2), "##0.0")
            so2.Top = CInt(320 - yd * ng(2, 2))
            so2.Left = 160
            so2.BackColor = Color.LightPink
            so2.Visible = True
        Else
            so2.Visible = False
        End If
        If ng(3, 2) Then
            so3.Text = Format(ng(3, 2), "##0.0")
            so3.Top = CInt(320 - yd * ng(3, 2))
            so3.Left = 215
            so3.BackColor = Color.LightPink
            so3.Visible = True
        Else
            so3.Visible = False
        End If
        If ng(4, 2) Then
            so4.Text = Format(ng(4, 2), "##0.0")
            so4.Top = CInt(320 - yd * ng(4, 2))
            so4.Left = 270
            so4.BackColor = Color.LightPink
            so4.Visible = True
        Else
            so4.Visible = False
        End If
        If ng(5, 2) Then
            so5.Text = Format(ng(5, 2), "##0.0")
            so5.Top = CInt(320 - yd * ng(5, 2))
            so5.Left = 325
            so5.BackColor = Color.LightPink
            so5.Visible = True
        Else
            so5.Visible = False
        End If
        If ng(6, 2) Then
            so6.Text = Format(ng(6, 2), "##0.0")
            so6.Top = CInt(320 - yd * ng(6, 2))
            so6.Left = 380
            so6.BackColor = Color.LightPink
            so6.Visible = True
        Else
            so6.Visible = False
        End If
        If ng(7, 2) Then
            so7.Text = Format(ng(7, 2), "##0.0")
            so7.Top = CInt(320 - yd * ng(7, 2))
            so7.Left = 435
            so7.BackColor = Color.LightPink
            so7.Visible = True
        Else
            so7.Visible = False
        End If
        If ng(8, 2) Then
            so8.Text = Format(ng(8, 2), "##0.0")
            so8.Top = CInt(320 - yd * ng(8, 2))
            so8.Left = 490
            so8.BackColor = Color.LightPink
            so8.Visible = True
        Else
            so8.Visible = False
        End If
        If ng(9, 2) Then
            so9.Text = Format(ng(9, 2), "##0.0")
            so9.Top = CInt(320 - yd * ng(9, 2))
            so9.Left = 545
            so9.BackColor = Color.LightPink
            so9.Visible = True
        Else
            so9.Visible = False
        End If
        If ng(10, 2) Then
            so10.Text = Format(ng(10, 2), "##0.0")
            so10.Top = CInt(320 - yd * ng(10, 2))
            so10.Left = 600
            so10.BackColor = Color.LightPink
            so10.Visible = True
        Else
            so10.Visible = False
        End If
        If ng(11, 2) Then
            so11.Text = Format(ng(11, 2), "##0.0")
            so11.Top = CInt(320 - yd * ng(11, 2))
            so11.Left = 655
            so11.BackColor = Color.LightPink
            so11.Visible = True
        Else
            so11.Visible = False
        End If
        If ng(12, 2) Then
            so12.Text = Format(ng(12, 2), "##0.0")
            so12.Top = CInt(320 - yd * ng(12, 2))
            so12.Left = 710
            so12.BackColor = Color.LightPink
            so12.Visible = True
        Else
            so12.Visible = False
        End If

    End Sub
End Class
