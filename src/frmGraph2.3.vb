' Shows a course's score history as a line chart of per-round scores and running averages when the
' form loads, along with related panels. The load handler calls CsScore first, then several other
' panel routines. It then fills the half-course list from ccData rows whose club matches csMei
' and, when enabled, draws one mark per round at or below a threshold. CsScore walks ppData,
' setting the shared p_id before syosai and CalcSco so that ggs holds that round's score, and
' redraws the chart into a fresh bitmap. The two arrow buttons shift the shared offset atai5 and
' redraw, sliding a ten-round window over the history.
Option Explicit On 

Imports System.Drawing.Drawing2D


Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form


    Private Sub frmGraph2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim ip1 As Integer, g As Graphics
        Dim j As Integer, img3 As Image, pst As String
        Dim k As Integer, kazu As Integer

        Me.Text = Dai & " - " & csMei             'タイトルバー
        CsScore()             'ListBoxへの転記とグラフ表示
        CsScosho()            'Listboxから 回数 と スコア を取得

        'セーブ
        CsSave()

        'ショット
        CsShot()

        'パット
        CsPutt()

        '
        '各スタートホール
        ip1 = 0
        ' Each ccData row whose first name slot equals csMei adds one row to half_mei starting at
        ' index 1, so ip1 ends as the number of matches; the three name fields are also joined
        ' with spaces into one lbHalf entry.
        For j = 1 To clubct
            If csMei = ccData(j, 1, 0) Then     'コースクラブ
                ip1 = ip1 + 1                   'ip は 配列
                half_mei(ip1, 1) = ccData(j, 1, 1)
                half_mei(ip1, 2) = ccData(j, 2, 1)
                half_mei(ip1, 3) = ccData(j, 3, 1)
                '
                '表示
                lbHalf.Items.Add(ccData(j, 1, 1) & "   " & ccData(j, 2, 1) & "   " & ccData(j, 3, 1))
            End If
        Next

        ' CsHalf runs only after half_mei is filled and si and hsi are reset.
        si = 0
        hsi = 1
        CsHalf()                  'ハーフをセット
        ' Selecting index 0 picks the first added row, which needs at least one matching ccData
        ' row.
        lbHalf.SelectedIndex = 0

        '
        pk = pkOp        'パット算出オプション

        ' スコア推移 に 位置づけ
        CsHikaku()

        'スコアプレートを表示する
        If CsGekiScoChk = True Then     'スコア以下のチェック
            'カウント作成
            For j = 1 To playct
                ' This follows the same p_id, syosai, CalcSco order as CsScore: ggs holds the
                ' round's score only after CalcSco, and kazu, zero at start, counts rounds at or
                ' below CsGekiSco.
                If csMei = ppData(j, 4, 1) Then        'コース名
                    p_id = j
                    syosai()            '詳細
                    CalcSco()           'スコア計算（ggs）
                    '
                    'スコア以下ならカウント
                    If ggs <= CsGekiSco Then
                        kazu = kazu + 1
                    End If
                End If
            Next

            '激甘なら、プレートを表示
            pst = Application.StartupPath
            ' The separator is added only when missing, so the file name is neither glued to the
            ' folder name nor preceded by a doubled separator.
            If pst.EndsWith(IO.Path.DirectorySeparatorChar) = False Then
                pst = pst & IO.Path.DirectorySeparatorChar
            End If
            img3 = Image.FromFile(pst & "mark16.gif")       'イメージの設定
            'イメージをPictureBox1に設定
            With pbScGeki
                ' A blank bitmap the size of the picture box is the drawing surface, so the marks
                ' start from an empty image.
                .Image = New Bitmap(CType(.Size.Width, Integer), _
                .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                'Graphics オブジェクトの作成
                g = Graphics.FromImage(.Image)
            End With

            'アンチエイリアスを指定
            g.SmoothingMode = SmoothingMode.AntiAlias

            ' Marks are placed 20 pixels apart from the left edge at y 3, each at the GIF's own
            ' size; e.g. kazu 3 draws at x 0, 20 and 40, and anything past the box width is
            ' clipped.
            For k = 1 To kazu
                g.DrawImage(img3, (k - 1) * 20, 3, img3.Width, img3.Height)
            Next
            g.Dispose()
            img3.Dispose()
        End If

    End Sub

    Private Sub CsScore()
        ' スコアグラフ を 描画

        Dim gs(10) As Integer
        ' gs, hs and sttu hold only the up to ten rounds shown, indexed 1 to 10, while gct, hct
        ' and ildsc hold every matching round from index 1.
        Dim hs(10) As Single             'スコアの累積平均

        Dim sttu(10) As String '配列の宣言
        Dim ildsc(1000) As String
        Dim gct(1000) As Integer
        Dim hct(1000) As Single
        Dim hctl(1000) As Integer
        Dim ic As Integer, y As Integer, g As Graphics
        Dim h As Pen, cCsMw As Color, hS_y As Integer
        Dim cSckw As Color, k As Pen
        Dim m As Pen, z As Integer, i As Integer '添字
        Dim h_max As Integer, osc As Integer, s_size As Integer
        Dim max_y As Integer


        'カラー作成
        cCsMw = Color.FromArgb(100, 100, 255)            'スコア 薄い青
        cSckw = Color.FromArgb(255, 100, 100)             '平均スコア 薄い赤

        ' ペン の 設定
        m = New Pen(Color.Black, 1)                       '黒         ScaleLine
        m.DashStyle = Drawing2D.DashStyle.Dot             'ScaleLine 点線
        h = New Pen(cCsMw, 3)                             'スコア        （薄い青）
        k = New Pen(cSckw, 3)                             '平均スコア（薄い赤）
        Dim fnt As New Font("MS UI Gothic", 9)

        ' The old image is disposed before it is replaced because the arrow buttons call CsScore
        ' again for every redraw.
        With pbCsScore
            If .Image IsNot Nothing Then .Image.Dispose()
            'イメージをPictureBox1に設定
            .Image = New Bitmap(CType(.Size.Width, Integer), _
            .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            'Graphics オブジェクトの作成
            g = Graphics.FromImage(.Image)
        End With
        'アンチエイリアスを指定
        g.SmoothingMode = SmoothingMode.AntiAlias

        hS_y = 0
        For i = 1 To playct
            If csMei = ppData(i, 4, 1) Then        'コース名
                p_id = i
                syosai()        '詳細
                CalcSco()       'スコア計算（ggs）
                'ip
                hS_y = hS_y + 1
                ' Characters 6 to 10 of the round's pData(2, 1) text become the x-axis label.
                ildsc(hS_y) = Mid(pData(2, 1), 6, 5)     '月
                gct(hS_y) = ggs                     'スコア
                ' The running total is rebuilt by re-adding all scores so far; e.g. scores 90,
                ' 100, 95 give totals 90, 190, 285 and averages 90, 95, 95.
                For z = 1 To hS_y
                    hctl(hS_y) = hctl(hS_y) + gct(z)       'z番目までの　スコア合計
                Next z
            End If      '@end コース名
            ' This runs outside the course check, so non-matching rows recompute the latest
            ' average with the same result.
            hct(hS_y) = hctl(hS_y) / hS_y           'スコア　平均

        Next i

        '新ぬの標準
        '
        '10位以上まだないとき
        '１０回以上のなるときは、ずらして表示させる
        '
        If hS_y < 11 Then
            ' With up to ten rounds everything fits, so all rounds are shown and neither arrow is
            ' needed.
            For i = 1 To hS_y
                gs(i) = gct(i)             'スコア
                hs(i) = hct(i)            'スコアの累積平均
                sttu(i) = ildsc(i)        '再表示（グラフソース）をする
            Next i
            btnLeft1.Enabled = False
            btnRight1.Enabled = False
            ic = hS_y
        Else
            y = 0

            ' The window covers ten rounds ending at hS_y + atai5, where atai5 is zero or
            ' negative; e.g. 15 rounds with atai5 0 show rounds 6 to 15, and atai5 -5 shows rounds
            ' 1 to 10.
            For i = hS_y - 9 + atai5 To hS_y + atai5
                y = y + 1
                gs(y) = gct(i)
                hs(y) = hct(i)
                sttu(y) = ildsc(i)
                '
            Next i

            '左
            If (hS_y + atai5) <= 10 Then
                ' Left stops once the window starts at round 1, that is when hS_y + atai5 is 10 or
                ' less.
                btnLeft1.Enabled = False
            Else
                btnLeft1.Enabled = True
            End If
            '右
            If atai5 > -1 Then
                ' Right stops once atai5 is back at 0, where the newest round is last.
                btnRight1.Enabled = False
            Else
                btnRight1.Enabled = True
            End If

            ic = 10
        End If

        '新ぬの標準

        For i = 1 To hS_y       '最大
            ' Max and min cover every round, not just the window, so the scale stays fixed while
            ' scrolling.
            If h_max < gct(i) Then
                h_max = gct(i)
            End If
        Next i

        'スコアの最小：ggs
        osc = 110       'なるべく大きな数にする
        ' osc starts at 110, so the lower bound is never above 110 even when every score is
        ' higher.
        For i = 1 To hS_y
            If osc > gct(i) Then
                osc = gct(i)
            End If
        Next i

        ' Storing the Double quotient in an Integer rounds it, pushing the max up and the min down
        ' to multiples of ten with margin; e.g. max 97 gives 10.7, then 11, then 110, and min 83
        ' gives 7.3, then 7, then 70.
        h_max = (h_max + 10) / 10        ' 10足し、１０で割る
        h_max = h_max * 10              ' それを、１０倍すると１０の位が１繰り上がる
        osc = (osc - 10) / 10              ' 10引き、１０で割る
        osc = osc * 10              ' それを、１０倍すると１０の位が１繰り下がる
        ' s_size is whole pixels per stroke over the 270-pixel plot height; e.g. 270 / 40 = 6.75
        ' rounds to 7, so the top gridline at 40 sits at y 330 - 280 = 50.
        s_size = 270 / (h_max - osc)       ' yサイズ
        max_y = h_max - osc       ' y 最大縦幅

        '表題設定
        g.DrawString(csMei & " スコア推移表".ToString(), fnt, Brushes.Black, 5, 5)

        'キャンバス
        g.DrawLine(Pens.Black, 50, 40, 50, 330)                  '縦軸           グラフの中身
        g.DrawLine(Pens.Black, 50, 330, 600, 330)                '横軸           グラフの中身

        'キャンバス付随
        g.DrawString("スコア".ToString(), fnt, Brushes.Black, 535, 10)       'スコア
        g.DrawString("平均スコア".ToString(), fnt, Brushes.Black, 535, 30)     '平均スコア

        '色見本
        h.Width = 6
        ' The legend swatches use double-width pens, and the widths go back to 3 before the data
        ' lines are drawn.
        k.Width = 6                   'ペンの太さ
        g.DrawLine(h, 500, 15, 530, 15)
        g.DrawLine(k, 500, 35, 530, 35)

        'ペンの太さを戻す
        h.Width = 3
        k.Width = 3

        ' グラフ中身
        For i = 0 To max_y Step 10      '目盛の色
            g.DrawLine(m, 50, 330 - i * s_size, 600, 330 - i * s_size)        'グラフへ目盛線を引く：左縦軸
            g.DrawString((osc + i).ToString, fnt, Brushes.Black, 25, 330 - i * s_size + (-5))       'グラフへ目盛り数字を描く：左縦軸
        Next


        'グラフ中身 1目盛
        For i = 0 To ic - 1                                                             '目盛の色：ic 中身モード or グラフモード
            ' Column i has its gridline at x 90 + 55i, with its label 15 pixels to the left, under
            ' the axis at y 335.
            g.DrawLine(m, 50 + 40 + (55 * i), 40, 50 + 40 + (55 * i), 330)        '各目盛に縦線を引く
            '
            If ildsc(1 + i) <> "" Then
                g.DrawString(sttu(1 + i).ToString, fnt, Brushes.Black, 50 + 25 + (i * 55), 335)   '各目盛に項目を追記：横軸
            End If
        Next

        ' グラフ中身描画
        'キャンバス
        If ic = 1 Then       '１回のみの時

            ' A single round gives no segment to draw, so each value becomes a 4-pixel dash at x
            ' 90.
            g.DrawLine(k, 90 - 2, 330 - (hs(1) - osc) * s_size, 90 + 2, 330 - (hs(1) - osc) * s_size)
            g.DrawLine(h, 90 - 2, 330 - (gs(1) - osc) * s_size, 90 + 2, 330 - (gs(1) - osc) * s_size)

        Else                'グラフのダブル
            For i = 1 To ic - 1
                ' Point i sits at x 35 + 55i, so point 1 lands on the first column line at 90;
                ' each pass joins point i to point i + 1, drawing the average first and the score
                ' over it.
                g.DrawLine(k, 35 + (55 * i), 330 - (hs(i) - osc) * s_size, 35 + (55 * (i + 1)), 330 - (hs(i + 1) - osc) * s_size)
                g.DrawLine(h, 35 + (55 * i), 330 - (gs(i) - osc) * s_size, 35 + (55 * (i + 1)), 330 - (gs(i + 1) - osc) * s_size)
            Next

        End If

        'txb作成モード
        If gs(1) <> 0 Then
            ' Boxes sc1 to sc10 mirror gs, and a zero entry leaves its box unchanged.
            sc1.Text = CStr(gs(1))
        End If
        '
        If gs(2) <> 0 Then
            sc2.Text = CStr(gs(2))
        End If
        '
        If gs(3) <> 0 Then
            sc3.Text = CStr(gs(3))
        End If
        '
        If gs(4) <> 0 Then
            sc4.Text = CStr(gs(4))
        End If
        '
        If gs(5) <> 0 Then
            sc5.Text = CStr(gs(5))
        End If
        '
        If gs(6) <> 0 Then
            sc6.Text = CStr(gs(6))
        End If
        '
        If gs(7) <> 0 Then
            sc7.Text = CStr(gs(7))
        End If
        '
        If gs(8) <> 0 Then
            sc8.Text = CStr(gs(8))
        End If
        '
        If gs(9) <> 0 Then
            sc9.Text = CStr(gs(9))
        End If
        '
        If gs(10) <> 0 Then
            sc10.Text = CStr(gs(10))
        End If

        '
        If gs(1) <> 0 Then
            ' Averages are shown with one decimal place.
            hs1.Text = Format(hs(1), "##0.0")
        End If
        '
        If hs(2) <> 0 Then
            hs2.Text = Format(hs(2), "##0.0")
        End If
        '
        If hs(3) <> 0 Then
            hs3.Text = Format(hs(3), "##0.0")
        End If
        '
        If hs(4) <> 0 Then
            hs4.Text = Format(hs(4), "##0.0")
        End If
        '
        If hs(5) <> 0 Then
            hs5.Text = Format(hs(5), "##0.0")
        End If
        '
        If hs(6) <> 0 Then
            hs6.Text = Format(hs(6), "##0.0")
        End If
        '
        If hs(7) <> 0 Then
            hs7.Text = Format(hs(7), "##0.0")
        End If
        '
        If hs(8) <> 0 Then
            hs8.Text = Format(hs(8), "##0.0")
        End If
        '
        If hs(9) <> 0 Then
            hs9.Text = Format(hs(9), "##0.0")
        End If
        '
        If hs(10) <> 0 Then
            hs10.Text = Format(hs(10), "##0.0")
        End If
        '

        g.Dispose()
        fnt.Dispose()
        m.Dispose()
        h.Dispose()
        k.Dispose()

    End Sub

    Private Sub btnLeft1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnLeft1.Click
        ' This moves the window one round earlier; CsScore rebuilds it and sets both arrows again
        ' from the new atai5.
        atai5 = atai5 - 1
        CsScore()       'スコアの表示
    End Sub

    Private Sub btnRight1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnRight1.Click
        ' This moves the window one round later, toward the newest round.
        atai5 = atai5 + 1
        CsScore()       'スコアの表示
    End Sub


End Class
