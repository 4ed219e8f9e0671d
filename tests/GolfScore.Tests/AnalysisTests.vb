Imports System.Drawing

''' <summary>The general, per-course, yearly, match record and challenge windows.</summary>
Public Class AnalysisTests

    ''' <summary>
    ''' Data disposes any open forms and empties the shared arrays before loading the named sample,
    ''' so each test starts the main window on fresh data.
    ''' </summary>
    Private Sub Kidou(ByVal folder As String)
        Data(folder)
        F.frmMain.Show()
    End Sub

    ''' <summary>
    ''' Makes current the course row whose first cell equals name; if names repeat, the last match
    ''' wins, and if none matches the grid keeps its default row. It then presses 詳細 and returns the
    ''' default frmGraph2 instance.
    ''' </summary>
    Private Function Course(ByVal name As String) As frmGraph2
        F.frmMain.tsbGraph2.PerformClick()
        Dim g = F.frmCourseSen.dgvCsSen
        For r As Integer = 0 To g.Rows.Count - 1
            If CStr(g.Item(0, r).Value) = name Then g.CurrentCell = g.Item(0, r)
        Next
        F.frmCourseSen.btnSyosai.PerformClick()
        Return F.frmGraph2
    End Function

    <Fact>
    Public Sub GeneralAnalysisFillsItsTabs()
        Kidou("basic")
        F.frmMain.tsbGraph1.PerformClick()
        Dim g = F.frmGraph1
        Assert.Equal(Dai & " - スコア分析", g.Text)
        ' 83.3 is the basic set's three totals averaged: (86 + 87 + 77) / 3 = 250 / 3.
        Assert.Equal("83.3", g.txtTl.Text)
        Assert.Equal("86", g.sc1.Text)
    End Sub

    <Fact>
    Public Sub HoleOneAtOrUnderParSitsOnTheParLineOfTheHoleChart()
        Kidou("basic")
        ' Holes 1 and 2 of every round become 3, so hole 1's figure must be below zero and sit at
        ' the same height as hole 2's.
        For i As Integer = 1 To playct
            ppData(i, 1, 3) = "3" : ppData(i, 2, 3) = "3"
        Next
        F.frmMain.tsbGraph1.PerformClick()
        Dim g = F.frmGraph1
        Assert.True(Val(g.txtHo1.Text) < 0)
        Assert.Equal(g.txtHo2.Top, g.txtHo1.Top)
    End Sub

    <Fact>
    Public Sub ASingleRoundsPuttTickIsDrawnOnTheAxisScale()
        Kidou("basic")
        ' Only the first round counts, so the chart carries one tick at that round's 34 putts.
        playct = 1
        F.frmMain.tsbGraph1.PerformClick()
        ' 34 putts on a 20 to 40 scale of 6 px a putt: y = 150 - 14 * 6.
        Dim bm = CType(F.frmGraph1.pbPut1.Image, Bitmap)
        Assert.NotEqual(0, bm.GetPixel(88, 66).A)
        ' y = 96 is the 29-putt height (150 - 9 * 6), which must stay transparent.
        Assert.Equal(0, CInt(bm.GetPixel(88, 96).A))
    End Sub

    <Fact>
    Public Sub CourseAnalysisCountsOnlyTheChosenCourse()
        Kidou("basic")
        Dim g = Course("サンプルCC")
        Assert.Equal(Dai & " - サンプルCC", g.Text)
        ' sc1 and sc2 are the two rounds at サンプルCC, 86 and 77; the 87 played at テスト高原GC is left
        ' out.
        Assert.Equal("86", g.sc1.Text)
        Assert.Equal("77", g.sc2.Text)
        ' Putts of 1 and 2 at サンプルCC only (テスト高原GC adds 2 and 16).
        Assert.Equal("7", g.txtPus2.Text)
        Assert.Equal("38", g.txtPus3.Text)
        ' Both rounds are at or under the 撃墜 score 99: two marks.
        Assert.NotNull(g.pbScGeki.Image)
        g.tbcGraph2.SelectedTab = g.TabPage7
        g.btnSaisin.PerformClick()
        Assert.Equal(Dai & " - サンプルCC 最新スコアグラフ", F.frmSaisin.Text)
    End Sub

    <Fact>
    Public Sub ATotalOf121FallsInTheTopBand()
        Kidou("basic")
        ' Round 2 becomes 13 sevens and 5 sixes, 91 + 30 = 121, which must be counted in band 17,
        ' not 16.
        For h As Integer = 1 To 18
            ppData(2, h, 3) = If(h <= 13, "7", "6")
        Next
        Dim g = Course("テスト高原GC")
        Assert.Equal("1", g.txtSs17.Text)
        Assert.Equal("0", g.txtSs16.Text)
    End Sub

    <Fact>
    Public Sub ParBasisSubtractsTheNinesOwnPar()
        Kidou("basic")
        ' Hole 1 of course 4 gets par 3, and pkOp = 1 switches the scores to the par basis.
        ccData(4, 1, 3) = "3"
        pkOp = 1
        Dim g = Course("テスト高原GC")
        Assert.Equal("パー基準", g.lblParSco.Text)
        Assert.Equal("9", g.sint1.Text)
        Assert.Equal("7", g.sint2.Text)
    End Sub

    <Fact>
    Public Sub ParBasisWithNoFrontHoleOverParDrawsBothNines()
        Kidou("basic")
        ' Round 2's front-nine scores are copied from course 4's pars, so the front nine is 0 over
        ' par while the back stays at 7.
        For h As Integer = 1 To 9
            ppData(2, h, 3) = ccData(4, h, 3)
        Next
        pkOp = 1
        Dim g = Course("テスト高原GC")
        Assert.Equal("0", g.sint1.Text)
        Assert.Equal("7", g.sint2.Text)
    End Sub

    <Fact>
    Public Sub ChoosingAnotherCourseShowsIt()
        Kidou("basic")
        ' The second call reuses the open window; it must switch courses, and テスト高原GC's single
        ' round (87) leaves sc2 empty.
        Course("サンプルCC")
        Dim g = Course("テスト高原GC")
        Assert.Equal(Dai & " - テスト高原GC", g.Text)
        Assert.Equal("87", g.sc1.Text)
        Assert.Equal("", g.sc2.Text)
    End Sub

    <Fact>
    Public Sub AnOpenTrendChartShowsTheCourseChosenNext()
        Kidou("basic")
        Dim g = Course("サンプルCC")
        g.tbcGraph2.SelectedTab = g.TabPage7
        g.btnSaisin.PerformClick()
        ' The trend chart is still open for the first course; pressing again must retitle it for
        ' the second.
        g = Course("テスト高原GC")
        g.tbcGraph2.SelectedTab = g.TabPage7
        g.btnSaisin.PerformClick()
        Assert.Equal(Dai & " - テスト高原GC 最新スコアグラフ", F.frmSaisin.Text)
    End Sub

    <Fact>
    Public Sub YearlyAnalysisCountsRoundsInAllTwelveYears()
        Kidou("basic")
        ' Rounds 11 years back, 1 year back and this year each land in their own year field, so
        ' the span covers both ends.
        Dim y As Integer = Year(Now)
        ppData(1, 2, 1) = (y - 11) & "/04/14"
        ppData(2, 2, 1) = (y - 1) & "/05/19"
        ppData(3, 2, 1) = y & "/06/23"
        F.frmMain.tsbGraph3.PerformClick()
        Dim g = F.frmGraph3
        Assert.Equal("1", g.ps1.Text)
        Assert.Equal("1", g.TextBox40.Text)
        Assert.Equal("1", g.TextBox39.Text)
        g.RadioButton1.Checked = True
        Assert.True(g.sv11.Visible)
        Assert.True(g.sv12.Visible)
    End Sub

    <Fact>
    Public Sub YearlyAnalysisOfRoundsMoreThanTwelveYearsBackFillsTheFirstTwelveYears()
        Kidou("basic")
        ' A round 15 years back is still counted in ps1 and shown under both views.
        ppData(1, 2, 1) = (Year(Now) - 15) & "/04/14"
        F.frmMain.tsbGraph3.PerformClick()
        Dim g = F.frmGraph3
        Assert.Equal("1", g.ps1.Text)
        g.rbnNen2.Checked = True
        Assert.True(g.sv1.Visible)
        g.RadioButton1.Checked = True
        Assert.True(g.sv1.Visible)
    End Sub

    <Fact>
    Public Sub MatchRecordAndHeadToHeadAgree()
        Kidou("basic")
        ' 鈴木's FRONT9 + BACK9 (73) beats the 77; with EXTRA9 it would not.
        dData(4, 5) = "35" : dData(4, 6) = "38"
        F.frmMain.tsbDohan.PerformClick()
        Dim t = F.frmTaisen
        Dim row = t.dgvDohan.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "鈴木")
        ' Columns 2 and 3 count the player's wins and losses against the companion, 0 and 1 here,
        ' matching the chart's 0勝1敗0分.
        Assert.Equal(0.0F, CSng(row.Cells(2).Value))
        Assert.Equal(1.0F, CSng(row.Cells(3).Value))
        t.dgvDohan.CurrentCell = row.Cells(0)
        t.btnSyosai.PerformClick()
        Assert.Equal("0勝1敗0分", F.frmGraph4.txtSeiseki.Text)
        ' Another companion while the chart is open.
        row = t.dgvDohan.Rows.Cast(Of DataGridViewRow).First(Function(r) CStr(r.Cells(0).Value) = "山田")
        ' Choosing 山田 with the chart still open must refill it: 2 rounds, 2 wins, 15 points.
        Assert.Equal(2.0F, CSng(row.Cells(2).Value))
        t.dgvDohan.CurrentCell = row.Cells(0)
        t.btnSyosai.PerformClick()
        Dim g = F.frmGraph4
        Assert.Equal("山田", g.txtDoMei.Text)
        Assert.Equal("2", g.txtRound.Text)
        Assert.Equal("2勝0敗0分", g.txtSeiseki.Text)
        Assert.Equal("15", g.txtPt.Text)
    End Sub

    <Fact>
    Public Sub ChallengeWithARunningSecondBlockTargetsTheFirstBlock()
        ' The challenge set must show the first block's target of 95.0 and a total of 93.5.
        Kidou("challenge")
        F.frmMain.tsbTyosen.PerformClick()
        Dim t = F.frmTyosen
        Assert.Equal("95.0", t.moku.Text)
        Assert.Equal("93.5", t.gokei.Text)
    End Sub
End Class
