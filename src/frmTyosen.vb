' Builds two "shoot-down mark" views from the per-round arrays s1 and s2 and draws them onto four
' picture boxes when the form loads. Gekitui1 scans every round for runs where s1 stays below s2.
' It shows the run still open at the last round and the longest closed run. Gekitui2 splits s1
' into blocks of five rounds and sets each block's target at three below the previous block's
' average. It draws a bar chart of the latest block and awards a mark for each block that beat its
' target. Both depend on playct, s1 and the other shared arrays being filled before this form
' loads.
Imports System.Drawing.Drawing2D
Imports System.Drawing
Imports System.Drawing.Text
Imports System.IO
Imports System.Windows.Forms

Imports Microsoft.VisualBasic.FileIO.FileSystem
Imports GolfScore.modCalc
Imports GolfScore.modDispYaku
Public Class frmTyosen

    Private Sub frmTyosen_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Dai & " - 挑戦！"

        ' Gekitui1 and Gekitui2 write only to their own picture boxes and labels, so either can
        ' run first.
        Call Gekitui1()
        Call Gekitui2()

        ' The link covers characters 0 to 16 of the label text, and its LinkData is the string
        ' LinkLabel1_LinkClicked later passes to the shell.
        LinkLabel1.Links.Add(0, 17, "www.dranevik.com/manual/manual-5.html")
        LinkLabel1.LinkVisited = True

    End Sub

    ''' <summary>
    ''' Finds the streak of rounds where s1 is below s2. It draws the open streak as icons in
    ''' pbGekitui1 and the best streak with its round range in pbGekitui2.
    ''' </summary>
    Private Sub Gekitui1()

        Dim g As Graphics
        Dim fb As Font
        Dim ko, Max As Integer
        Dim xmax, ymax, i, k, shakuW, shakuH As Integer
        Dim strkomax As String = ""
        Dim strkomin As String = ""
        Dim path, strmax As String
        Dim base, test As String
        Dim b As Image
        base = "" : test = ""
        path = System.Windows.Forms.Application.StartupPath
        If path.EndsWith(System.IO.Path.DirectorySeparatorChar) = False Then
            path += System.IO.Path.DirectorySeparatorChar
        End If
        ' The icon is read from the program's startup folder, and Image.FromFile throws if that
        ' file is missing, which stops the form from loading.
        b = Image.FromFile(path + "gekitui2.gif")
        strmax = ""
        With pbGekitui1
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            g = Graphics.FromImage(.Image)
        End With
        g.SmoothingMode = SmoothingMode.AntiAlias

        '最高記録の獲得
        For k = 1 To playct
            ' ko grows while s1 stays below s2, a round where s1 is above s2 closes the run, and
            ' an equal round neither extends nor closes it. strkomin takes ppData of the run's
            ' first round.
            If s1(k) < s2(k) Then
                ko += 1
                If ko = 1 Then
                    strkomin = ppData(k, 2, 1)
                End If
            ElseIf s1(k) > s2(k) Then
                ' Using <= means a later run of equal length replaces the earlier one as the
                ' record. For example, runs of 3 then 3 keep the second run's range.
                If Max <= ko Then

                    Max = ko
                    strkomax = strkomin
                    ' The end label is ppData of the round just before the closing round. With an
                    ' equal round in between, that round is named rather than the last s1-below-s2
                    ' round.
                    test = ppData(k - 1, 2, 1)
                End If
                ko = 0
            End If
        Next
        ' After the loop, ko holds only the run still open at the last round, so a run that was
        ' closed shows as zero here.
        If ko = 0 Then
            g.DrawString("現在　撃墜マーク　０", New Font("MS UI Gothic", 16), Brushes.Black, 20, 20)
        Else
            g.DrawString("現在　" & ko & " コンボ継続中!!", New Font("MS UI Gothic", 16), Brushes.Black, 20, 10)
            ' Icons sit 50 px apart, five to a row, starting at x 30 and y 50. For example, ko = 7
            ' draws five icons at x 30, 80, 130, 180 and 230 on y 50, then two more at x 30 and 80
            ' on y 100.
            xmax = 20 * -1
            ymax = 2.5 * 20
            For i = 1 To ko
                xmax += 2.5 * 20
                ' ここで画像を描画する
                g.DrawImage(b, xmax, ymax, b.Width, b.Height)
                If i Mod 5 = 0 Then
                    xmax = 20 * -1
                    ymax += 2.5 * 20
                End If
            Next
        End If
        g.Dispose()
        With pbGekitui2
            .Image = New Bitmap(.Size.Width, .Size.Height)
            .SizeMode = PictureBoxSizeMode.Normal
            g = Graphics.FromImage(.Image)
        End With
        g.SmoothingMode = SmoothingMode.AntiAlias
        g.DrawImage(b, 45, 12, b.Width, b.Height)
        g.DrawString("今までの最高記録", New Font("MS UI Gothic", 9), Brushes.Black, 10, 3)
        ' An open run longer than every closed run is shown as the record, with only its start and
        ' a trailing "～" because it has no end yet.
        If Max < ko Then
            g.DrawString(" ×" & ko & "個", New Font("MS UI Gothic", 20), Brushes.Black, 80, 25)
            If strkomin <> "" Then
                g.DrawString(strkomin + "～", New Font("MS UI Gothic", 12), Brushes.Black, 180, 32)
            End If
        Else
            g.DrawString(" ×" & Max & "個", New Font("MS UI Gothic", 20), Brushes.Black, 80, 25)
            ' This is a nonzero test, so no round range is drawn when there has been no run.
            If Max Then
                If strkomax <> "" Then
                    g.DrawString(strkomax, New Font("MS UI Gothic", 12), Brushes.Black, 180, 18)
                End If
                If test <> "" Then
                    g.DrawString("～ " + test, New Font("MS UI Gothic", 12), Brushes.Black, 185, 38)
                End If
            End If
        End If
        g.Dispose()
    End Sub

    ''' <summary>
    ''' Treats each five rounds of s1 as a tournament. Each block's target is the previous block's
    ''' average minus 3, a lower average beats it, and s1 values are used directly as bar widths in
    ''' pixels on a 0–150 grid.
    ''' </summary>
    Private Sub Gekitui2()

        Dim g As Graphics
        Dim fb As Font
        Dim Max, i As Integer
        Dim k, k2, ct, ct2, g10 As Integer
        Dim goal, goal2 As Single
        Dim strmax2 As String
        Dim path As String
        Dim b As Image
        Dim n As Single
        Dim total As Integer
        Dim t5, total2, total3 As Integer
        Dim x, y As Single
        Dim t10, t10total As Integer
        Dim pen As New Pen(Color.Black, 1)
        Dim myColor As Color
        Dim sBrush As SolidBrush
        Dim lBrush As SolidBrush
        Dim kk As Integer = 0

        pen.DashStyle = Drawing2D.DashStyle.Dot

        myColor = Color.FromArgb(128, 128, 255)
        sBrush = New SolidBrush(myColor)

        myColor = Color.FromArgb(255, 77, 77)
        lBrush = New SolidBrush(myColor)

        path = System.Windows.Forms.Application.StartupPath
        If path.EndsWith(System.IO.Path.DirectorySeparatorChar) = False Then
            path += System.IO.Path.DirectorySeparatorChar
        End If
        b = Image.FromFile(path + "gekitui3.gif")

        ' There are three cases: a sixth round or later is played, exactly five rounds are played
        ' (only the first target exists), or fewer than five are played (only a waiting message).
        If playct > 5 Then
            ' k is the number of complete five-round blocks. For example, playct 13 gives k = 2.
            k = Fix(playct / 5)
            If k = 1 Then
                ' With 6 to 9 rounds block 2 is still running: block 1's average is the goal the
                ' running branch takes its target from, and no mark is awarded yet.
                For i = 1 To 5
                    goal += s1(i)
                Next
                goal = goal / 5
            Else
                ' Each pair of neighbouring complete blocks is compared. The loop leaves n as the
                ' target made from block k-1 and goal as block k's average, which the results
                ' branch reuses. For example, averages 92 then 87 give n = 89, goal = 87, and one
                ' mark.
                For k2 = 1 To k - 1
                    goal = 0 : n = 0
                    For i = 1 + (k2 - 1) * 5 To 5 + (k2 - 1) * 5
                        n += s1(i)
                    Next
                    n = n / 5
                    n = n - 3
                    For i = 1 + k2 * 5 To 5 + k2 * 5
                        goal += s1(i)
                    Next
                    goal = goal / 5
                    If goal < n Then
                        kk = kk + 1
                    End If
                Next
            End If
            With pbGekitui3
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                g = Graphics.FromImage(.Image)
            End With
            g.SmoothingMode = SmoothingMode.AntiAlias
            ' The frame spans x 60 to 270, and grid lines at 60, 110, 160 and 210 carry the labels
            ' 0, 50, 100 and 150, so a bar of width s1 ends at its value.
            g.DrawRectangle(Pens.Black, 60, 30, 210, 320)
            For i = 0 To 150 Step 50
                g.DrawLine(Pens.Black, 60 + i, 30, 60 + i, 350)
                ' Each label's x shifts left by i/15 to stay roughly centred as the number gets
                ' wider.
                g.DrawString(i.ToString, New Font("MS UI Gothic", 9), Brushes.Black, 55 + i - i / 15, 18)
            Next
            ' When the last block has just been completed, its results are shown. Otherwise the
            ' partly played block after it is shown.
            If playct Mod 5 = 0 Then
                g.DrawString("第" & k - 1 & "回大会結果発表", New Font("MS UI Gothic", 12), Brushes.Black, 10, 2)
                ' t5 is the first round of block k. For example, playct 10 gives t5 = 6, which
                ' covers rounds 6 to 10.
                t5 = (k - 1) * 5 + 1
                g.DrawString("目標", New Font("MS UI Gothic", 9), Brushes.Black, 13, 45)
                g.FillRectangle(lBrush, 60, 40, n, 20)
                For i = t5 To t5 + 4
                    g.DrawString(ct + 1 & "回目", New Font("MS UI Gothic", 9), Brushes.Black, 10, 125 + 40 * ct)
                    g.FillRectangle(sBrush, 60, 120 + ct * 40, s1(i), 20)
                    ct += 1
                Next
                For i = 1 To ct
                    goal2 += s1(t5 + i - 1)
                Next
                goal2 = goal2 / ct
                g.DrawString("現在", New Font("MS UI Gothic", 9), Brushes.Black, 13, 75)
                ' goal here is the average of the same five rounds as goal2, so the "current" bar
                ' matches the gokei label.
                g.FillRectangle(sBrush, 60, 70, goal, 20)
                g.DrawString("次回目標", New Font("MS UI Gothic", 9), Brushes.Red, 4, 325)
                ' The next tournament's target is this block's average minus 3.
                g.FillRectangle(lBrush, 60, 320, goal - 3, 20)
                moku.Text = Format(n, "##0.0")
                moku.Top = 62
                moku.Left = n + 75
                gokei.Text = Format(goal2, "##0.0")
                gokei.Top = 92
                gokei.Left = goal2 + 75
                ' A zero score hides its label. The label sits 75 px right of the score so it
                ' lines up just past its bar.
                If s1(t5) Then
                    g1.Visible = True
                    g1.Text = s1(t5)
                    g1.Top = 142
                    g1.Left = s1(t5) + 75
                Else
                    g1.Visible = False
                End If
                If s1(t5 + 1) Then
                    g2.Visible = True
                    g2.Text = s1(t5 + 1)
                    g2.Top = 182
                    g2.Left = s1(t5 + 1) + 75
                Else
                    g2.Visible = False
                End If
                If s1(t5 + 2) Then
                    g3.Visible = True
                    g3.Text = s1(t5 + 2)
                    g3.Top = 222
                    g3.Left = s1(t5 + 2) + 75
                Else
                    g3.Visible = False
                End If
                If s1(t5 + 3) Then
                    g4.Visible = True
                    g4.Text = s1(t5 + 3)
                    g4.Top = 262
                    g4.Left = s1(t5 + 3) + 75
                Else
                    g4.Visible = False
                End If
                If s1(t5 + 4) Then
                    g5.Visible = True
                    g5.Text = s1(t5 + 4)
                    g5.Top = 302
                    g5.Left = s1(t5 + 4) + 75
                Else
                    g5.Visible = False
                End If
                ' Jikai shows the next target only when goal is nonzero.
                If goal Then
                    Jikai.Visible = True
                    Jikai.Text = goal - 3
                    Jikai.Top = 342
                    Jikai.Left = goal - 3 + 75
                Else
                    Jikai.Visible = False
                End If
                ' A clear is drawn when the block average is below its target, matching the test
                ' that counts kk.
                If n > goal Then
                    g.DrawString("Clear!! 撃墜マーク 1個獲得!!", New Font("MS UI Gothic", 16), Brushes.Black, 20, 370)
                Else
                    g.DrawString("Not Cleared...(T_T)", New Font("MS UI Gothic", 16), Brushes.Black, 20, 350)
                End If
                g.Dispose()
            Else
                ' With no complete results to show, the block in progress is numbered k, one past
                ' the last full block.
                g.DrawString("第" & k & "回大会", New Font("MS UI Gothic", 12), Brushes.Black, 10, 2)
                ' For 6 to 9 rounds, goal is block 1's average. Otherwise it is block k's average
                ' from the comparison loop, so n becomes the target for the running block.
                n = goal - 3
                t5 = k * 5 + 1
                g.DrawString("目標", New Font("MS UI Gothic", 9), Brushes.Black, 13, 45)
                g.FillRectangle(lBrush, 60, 40, n, 20)
                For i = 1 To 5 Step 1
                    g.DrawString(i & "回目", New Font("MS UI Gothic", 9), Brushes.Black, 10, 125 + 40 * (i - 1))
                Next
                ' Only rounds already played get bars, and ct counts them. It is at most 4,
                ' because a multiple of five takes the other branch.
                For i = t5 To playct
                    g.FillRectangle(sBrush, 60, 120 + ct * 40, s1(i), 20)
                    ct += 1
                Next
                For i = 1 To ct
                    goal2 += s1(t5 + i - 1)
                Next
                goal2 = goal2 / ct
                g.DrawString("現在", New Font("MS UI Gothic", 9), Brushes.Black, 13, 75)
                g.FillRectangle(sBrush, 60, 70, goal2, 20)
                moku.Text = Format(n, "##0.0")
                moku.Top = 62
                moku.Left = n + 75
                gokei.Text = Format(goal2, "##0.0")
                gokei.Top = 92
                gokei.Left = goal2 + 75
                If s1(t5) Then
                    g1.Visible = True
                    g1.Text = s1(t5)
                    g1.Top = 142
                    g1.Left = s1(t5) + 75
                Else
                    g1.Visible = False
                End If
                If s1(t5 + 1) Then
                    g2.Visible = True
                    g2.Text = s1(t5 + 1)
                    g2.Top = 182
                    g2.Left = s1(t5 + 1) + 75
                Else
                    g2.Visible = False
                End If
                If s1(t5 + 2) Then
                    g3.Visible = True
                    g3.Text = s1(t5 + 2)
                    g3.Top = 222
                    g3.Left = s1(t5 + 2) + 75
                Else
                    g3.Visible = False
                End If
                If s1(t5 + 3) Then
                    g4.Visible = True
                    g4.Text = s1(t5 + 3)
                    g4.Top = 262
                    g4.Left = s1(t5 + 3) + 75
                Else
                    g4.Visible = False
                End If
                If s1(t5 + 4) Then
                    g5.Visible = True
                    g5.Text = s1(t5 + 4)
                    g5.Top = 302
                    g5.Left = s1(t5 + 4) + 75
                Else
                    g5.Visible = False
                End If
                Jikai.Visible = False
                ' Multiplying the target by five gives the stroke total allowed for the whole
                ' block.
                goal = n * 5
                For i = 1 To ct
                    total3 += s1(t5 + i - 1)
                Next
                ' x is the average each remaining round may take. For example, target 87 gives 435
                ' allowed, and played rounds 85, 88 and 86 give 259, so x = (435 - 259) / 2 = 88.
                x = goal - total3
                x = x / (5 - ct)

                ' At 50 or below, the remaining rounds are treated as unable to reach the target,
                ' and a failure message is shown instead.
                If x > 50 Then
                    g.DrawString("残りを" & Format(x, "###.#") & "以下で上がればクリア", New Font("MS UI Gothic", 16), Brushes.Black, 20, 370)
                Else
                    g.DrawString("Not Cleared！　残念！！", New Font("MS UI Gothic", 16), Brushes.Black, 20, 370)
                End If
                g.Dispose()
            End If

            ' kk counts only blocks that have a following complete block to compare against, so
            ' the running block adds nothing.
            With pbGekitui4
                .Image = New Bitmap(.Size.Width, .Size.Height)
                .SizeMode = PictureBoxSizeMode.Normal
                g = Graphics.FromImage(.Image)
            End With
            g.SmoothingMode = SmoothingMode.AntiAlias
            g.DrawString("獲得撃墜マーク数", New Font("MS UI Gothic", 9), Brushes.Black, 10, 3)
            g.DrawImage(b, 105, 12, b.Width, b.Height)
            g.DrawString(" ×" & kk & "個", New Font("MS UI Gothic", 20), Brushes.Black, 140, 25)
            g.Dispose()
        Else
            ' With exactly five rounds, only the first target exists: their average minus 3. No
            ' comparisons are made, so kk stays 0.
            If playct = 5 Then
                With pbGekitui3
                    .Image = New Bitmap(.Size.Width, .Size.Height)
                    .SizeMode = PictureBoxSizeMode.Normal
                    g = Graphics.FromImage(.Image)
                End With
                For i = 1 To 5
                    goal += s1(i)
                Next
                goal = goal / 5
                goal = goal - 3
                g.DrawRectangle(Pens.Black, 60, 30, 210, 320)
                For i = 0 To 150 Step 50
                    g.DrawLine(Pens.Black, 60 + i, 30, 60 + i, 350)
                    g.DrawString(i.ToString, New Font("MS UI Gothic", 9), Brushes.Black, 55 + i - i / 15, 18)
                Next
                g.DrawString("第1回大会を次回から開催します。", New Font("MS UI Gothic", 12), Brushes.Black, 10, 2)
                g.DrawString("目標", New Font("MS UI Gothic", 9), Brushes.Black, 13, 45)
                g.FillRectangle(lBrush, 60, 40, goal, 20)
                For i = 1 To 5
                    g.DrawString(i & "回目", New Font("MS UI Gothic", 9), Brushes.Black, 10, 125 + 40 * (i - 1))
                Next
                moku.Text = Format(goal, "##0.0")
                moku.Top = 62
                moku.Left = goal + 75
                g.Dispose()
                g1.Visible = False
                g2.Visible = False
                g3.Visible = False
                g4.Visible = False
                g5.Visible = False
                gokei.Visible = False
                moku.Visible = True
                Jikai.Visible = False
                With pbGekitui4
                    .Image = New Bitmap(.Size.Width, .Size.Height)
                    .SizeMode = PictureBoxSizeMode.Normal
                    g = Graphics.FromImage(.Image)
                End With
                g.SmoothingMode = SmoothingMode.AntiAlias
                g.DrawString("獲得撃墜マーク数", New Font("MS UI Gothic", 9), Brushes.Black, 10, 3)
                g.DrawImage(b, 105, 12, b.Width, b.Height)
                g.DrawString(" ×" & kk & "個", New Font("MS UI Gothic", 20), Brushes.Black, 140, 25)
                g.Dispose()
            Else
                With pbGekitui3
                    .Image = New Bitmap(.Size.Width, .Size.Height)
                    .SizeMode = PictureBoxSizeMode.Normal
                    g = Graphics.FromImage(.Image)
                End With
                g.SmoothingMode = SmoothingMode.AntiAlias
                ' 5 - playct is how many rounds are still needed before block 1 is complete, and
                ' every bar label is hidden because there is nothing to chart.
                g.DrawString("ラウンド回数残り" + CType(5 - playct, String) + "ラウンド目から", New Font("MS UI Gothic", 16), Brushes.Black, 5, 150)
                g.DrawString("始められます...", New Font("MS UI Gothic", 16), Brushes.Black, 5, 170)
                g.DrawString("しばらくお待ちください。", New Font("MS UI Gothic", 16), Brushes.Black, 40, 220)
                g.Dispose()
                g1.Visible = False
                g2.Visible = False
                g3.Visible = False
                g4.Visible = False
                g5.Visible = False
                gokei.Visible = False
                moku.Visible = False
                Jikai.Visible = False

            End If

        End If

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim target As String = LinkLabel1.Links(0).LinkData.ToString()
        ' The link data is handed to the shell, which opens it with the system's default handler.
        System.Diagnostics.Process.Start(target)
    End Sub
End Class
