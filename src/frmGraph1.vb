' Draws a score-trend line chart into the pbScore picture box and fills the sc and hs labels under
' it from shared game data (s1, s2, ppData, playct, bessco, wossco). On load the caption is set
' and Score runs before the other drawing routines. With more than ten games, Score shows a
' ten-game window ending at game playct+atai. btnLeft and btnRight move atai by one and redraw,
' and Score enables or disables those buttons so the window stays inside games 1 to playct.
Partial Public Class frmGraph1
    Inherits System.Windows.Forms.Form

    Private Sub frmGraph1_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Me.Text = Dai & " - スコア分析"

        Call Score()
        Call Scosho()
        Call Save()
        Call Shut()
        Call Putt()
        Call Ave1()
        Call Ave2()

    End Sub


    ''' <summary>
    ''' Each call draws on a new blank bitmap, so a redraw after a button click starts clean. Values
    ''' map to pixels as y = 330 - mome1*(value - Minsuu)/10, which puts Minsuu on the x-axis.
    ''' </summary>
    Private Sub Score()

        ''自分の色の設定　　RGB  : (R,G,B)
        Dim red As Color = Color.FromArgb(255, 100, 100)
        Dim blue As Color = Color.FromArgb(100, 100, 255)

        Dim slot As Integer

        ' Slot 0 is unused and slots 1 to 10 hold the visible games. Despite the names, x1Scosho
        ' holds vertical pixel positions for s1 and y1Scosho holds them for s2.
        Dim x1Scosho(10) As Integer
        Dim y1Scosho(10) As Integer

        Dim colorblack As System.Drawing.Pen
        Dim colorBlue As System.Drawing.Pen
        Dim colorred As System.Drawing.Pen

        Dim scosho(10) As Integer
        Dim scoave(10) As Single
        Dim label(10) As String
        colorblack = New System.Drawing.Pen(System.Drawing.Color.Black, 1)
        colorblack.DashStyle = Drawing2D.DashStyle.Dot
        colorBlue = New System.Drawing.Pen(blue, 3)
        colorred = New System.Drawing.Pen(red, 3)


        Dim xOne As Integer

        'グラフの描画先とするImageオブジェクトを作成する
        With pbScore
            ' The old bitmap is disposed only after the new one is assigned, so the control never
            ' shows a disposed image.
            Dim oldImage As Image = .Image
            .Image = New Bitmap(.Size.Width, .Size.Height)
            If oldImage IsNot Nothing Then oldImage.Dispose()
            .SizeMode = PictureBoxSizeMode.Normal
        End With
        'ImageオブジェトクからGraphicsオブジェクトを作成する
        Dim g As Graphics = Graphics.FromImage(pbScore.Image)
        'アンチエイリアスを指定する

        g.SmoothingMode = Drawing2D.SmoothingMode.AntiAlias

        '縦横軸の座標値を読み込む
        Dim maxsuu As Integer = Fix((wossco + 10) / 10)
        ' The top of the scale is rounded down to a multiple of ten after adding 10. For example,
        ' wossco=97 gives Fix(10.7)=10, so the top is 100.
        maxsuu = maxsuu * 10

        Dim Minsuu As Integer = Fix((bessco - 10) / 10)
        Minsuu = Minsuu * 10
        '１目盛りの幅
        Dim mome1 As Integer = 270 / ((maxsuu - Minsuu) / 10)
        ' The bottom of the scale is found the same way: bessco=82 gives 70. mome1 is the pixel
        ' height of one 10-stroke band across 270 px, and moma2 is the number of bands. For 70 to
        ' 100 that gives moma2=3 and mome1=90.
        Dim moma2 As Integer = (maxsuu - Minsuu) / 10


        If playct < 11 Then
            For i As Integer = 1 To playct
                scosho(i) = s1(i)
                scoave(i) = s2(i)

                ' For example, score 85 with Minsuu 70 and mome1 90 is plotted at 330 - 90*15/10 =
                ' 195.
                x1Scosho(i) = 330 - (mome1 * (s1(i) - Minsuu) / 10)
                y1Scosho(i) = 330 - (mome1 * (s2(i) - Minsuu) / 10)
                ' The axis label is five characters starting at the sixth of ppData(i,2,1).
                label(i) = Mid(ppData(i, 2, 1), 6, 5)
            Next i
            btnLeft.Enabled = False
            btnRight.Enabled = False
            xOne = playct
        Else
            slot = 0


            ' Takes ten consecutive games ending at playct+atai. For example, playct=15 and
            ' atai=-2 give games 4 to 13 in slots 1 to 10.
            For i As Integer = playct - (9 - atai) To playct + atai

                slot = slot + 1

                scosho(slot) = s1(i)
                scoave(slot) = s2(i)

                x1Scosho(slot) = 330 - (mome1 * (s1(i) - Minsuu) / 10)
                y1Scosho(slot) = 330 - (mome1 * (s2(i) - Minsuu) / 10)
                label(slot) = Mid(ppData(i, 2, 1), 6, 5)

            Next i

            ' Earlier games exist only when the window start, playct+atai-9, is above 1.
            If playct + atai <= 10 Then
                btnLeft.Enabled = False
            Else
                btnLeft.Enabled = True
            End If
            ' When atai is 0 or more, the window already ends at playct.
            If atai > -1 Then
                btnRight.Enabled = False
            Else
                btnRight.Enabled = True
            End If



            xOne = 10
        End If


        'タイトルを書く
        Dim scoreFont As New Font("MS UI Gothic", 9)
        g.DrawString("スコア推移表".ToString(), scoreFont, Brushes.Black, 5, 5)
        g.DrawLine(Drawing.Pens.Black, 50, 50, 50, 330)  ' 線を引く（両軸）
        g.DrawLine(Drawing.Pens.Black, 50, 330, 600, 330)
        g.DrawString("スコア".ToString(), scoreFont, Brushes.Black, 535, 20)
        g.DrawString("平均スコア".ToString(), scoreFont, Brushes.Black, 535, 40)
        ' The legend swatches are drawn at double width, then the pens go back to 3 for the data
        ' lines.
        colorBlue.Width = 6    '太さを６
        colorred.Width = 6    '太さを６
        g.DrawLine(colorBlue, 500, 25, 530, 25)
        g.DrawLine(colorred, 500, 45, 530, 45)
        colorBlue.Width = 3    '太さを３
        colorred.Width = 3    '太さを３

        '縦軸目盛り描画
        For i As Integer = 1 To moma2
            ' Gridline i sits mome1*i pixels above the axis and is labelled Minsuu+10*i, which
            ' matches the point formula.
            g.DrawLine(colorblack, 50, 330 - (i * mome1), 600, 330 - (i * mome1))
            g.DrawString((Minsuu + (i * 10)).ToString(), scoreFont, Brushes.Black, 25, 325 - (i * mome1))
        Next

        '軸座標を描画する
        For i As Integer = 1 To xOne
            ' Column i is at x = 90+55*(i-1), the same x as the 35+55*i used for the points.
            g.DrawLine(colorblack, 90 + (55 * (i - 1)), 50, 90 + (55 * (i - 1)), 330)
            g.DrawString(label(i).ToString(), scoreFont, Brushes.Black, 75 + ((i - 1) * 55), 335)
        Next

        ' One game has no segment to draw, so a 4-pixel stroke marks column 1 instead.
        If xOne = 1 Then
            g.DrawLine(colorred, 88, y1Scosho(1), 92, y1Scosho(1))
            g.DrawLine(colorBlue, 88, y1Scosho(1), 92, y1Scosho(1))
        Else
            'ｸﾞﾗﾌ点の線描画
            For i As Integer = 1 To xOne - 1
                g.DrawLine(colorred, 35 + (55 * (i)), y1Scosho(i), 35 + (55 * (i + 1)), y1Scosho(i + 1))
                g.DrawLine(colorBlue, 35 + (55 * (i)), x1Scosho(i), 35 + (55 * (i + 1)), x1Scosho(i + 1))
            Next
        End If


        ' Zero entries are skipped, so such a label keeps its earlier text.
        If scosho(1) <> 0 Then
            sc1.Text = scosho(1)
        End If
        If scosho(2) <> 0 Then
            sc2.Text = scosho(2)
        End If
        If scosho(3) <> 0 Then
            sc3.Text = scosho(3)
        End If
        If scosho(4) <> 0 Then
            sc4.Text = scosho(4)
        End If
        If scosho(5) <> 0 Then
            sc5.Text = scosho(5)
        End If
        If scosho(6) <> 0 Then
            sc6.Text = scosho(6)
        End If
        If scosho(7) <> 0 Then
            sc7.Text = scosho(7)
        End If
        If scosho(8) <> 0 Then
            sc8.Text = scosho(8)
        End If
        If scosho(9) <> 0 Then
            sc9.Text = scosho(9)
        End If
        If scosho(10) <> 0 Then
            sc10.Text = scosho(10)
        End If


        If scosho(1) <> 0 Then
            ' "##0.0" always shows one decimal, so 90 becomes "90.0".
            hs1.Text = Format(scoave(1), "##0.0")
        End If
        If scoave(2) <> 0 Then
            hs2.Text = Format(scoave(2), "##0.0")
        End If
        If scoave(3) <> 0 Then
            hs3.Text = Format(scoave(3), "##0.0")
        End If
        If scoave(4) <> 0 Then
            hs4.Text = Format(scoave(4), "##0.0")
        End If
        If scoave(5) <> 0 Then
            hs5.Text = Format(scoave(5), "##0.0")
        End If
        If scoave(6) <> 0 Then
            hs6.Text = Format(scoave(6), "##0.0")
        End If
        If scoave(7) <> 0 Then
            hs7.Text = Format(scoave(7), "##0.0")
        End If
        If scoave(8) <> 0 Then
            hs8.Text = Format(scoave(8), "##0.0")
        End If
        If scoave(9) <> 0 Then
            hs9.Text = Format(scoave(9), "##0.0")
        End If
        If scoave(10) <> 0 Then
            hs10.Text = Format(scoave(10), "##0.0")
        End If

        ' The bitmap is not disposed here because pbScore keeps it for display.
        g.Dispose()
        scoreFont.Dispose()
        colorblack.Dispose()
        colorBlue.Dispose()
        colorred.Dispose()

    End Sub


    Private Sub btnLeft_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnLeft.Click

        ' Moves the window one game earlier, and Score then re-evaluates both buttons.
        atai = atai - 1
        Call Score()

    End Sub

    Private Sub btnRight_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnRight.Click

        ' Moves the window one game later.
        atai = atai + 1
        Call Score()

    End Sub
End Class
