''' <summary>The program starts, saves, imports pasted courses, shows course information.</summary>
Public Class KidouTests

    <Fact>
    Public Sub MainWindowListsTheRoundsWithTheirTotals()
        Data("basic")
        F.frmMain.Show()
        Dim g = F.frmMain.DataGridView1
        ' Column 7 holds each round's total; the average is (86 + 87 + 77) / 3 = 83.3, the worst
        ' is 87 and the best 77.
        Assert.Equal(86, g.Item(7, 0).Value)
        Assert.Equal(87, g.Item(7, 1).Value)
        Assert.Equal(77, g.Item(7, 2).Value)
        Assert.Equal("83.3", F.frmMain.txtAveSco.Text)
        Assert.Equal("87", F.frmMain.txtWosSco.Text)
        Assert.Equal("77", F.frmMain.txtBestSco.Text)
    End Sub

    <Fact>
    Public Sub SaveThenReadBackKeepsClubsRoundsAndCompanions()
        Data("basic")
        F.frmMain.Show()
        ccData(2, 1, 0) = "変更CC"
        ppData(2, 3, 1) = "メモ"
        dData(4, 4) = "高橋"
        ' FileWright writes the edited arrays. They are then cleared, so FileRead alone must bring
        ' back 5 courses, 3 rounds, 4 companions and all three edits.
        FileWright()
        Assert.Contains("高橋", Yomu("DohanData.txt"))
        Array.Clear(ccData, 0, ccData.Length)
        Array.Clear(ppData, 0, ppData.Length)
        Array.Clear(dData, 0, dData.Length)
        FileRead()
        Assert.Equal(5, clubct)
        Assert.Equal(3, playct)
        Assert.Equal(4, dohanct)
        Assert.Equal("変更CC", ccData(2, 1, 0))
        Assert.Equal("メモ", ppData(2, 3, 1))
        Assert.Equal("高橋", dData(4, 4))
    End Sub

    <Fact>
    Public Sub PastedCoursesAreAddedByTheReviewWindow()
        Data("basic")
        F.frmMain.Show()
        F.frmDataimport.Show()
        F.frmDataimport.gdata.Text = IO.File.ReadAllText(Sample("paste_import.txt"))
        F.frmDataimport.import.PerformClick()
        ' The paste holds two courses. 登録 appends them after the 5 loaded, so slot 7 is the second
        ' one; hole 9's yard and handicap sit in slots 2 and 4, and hole 2's par in slot 3.
        Assert.Equal(2, F.frmDataimport2.dgvCourse.Rows.Count)
        F.frmDataimport2.btnToroku.PerformClick()
        Assert.Equal(7, clubct)
        Assert.Equal("はなみずきCC", ccData(7, 1, 0))
        Assert.Equal("70.5", ccData(7, 2, 0))
        Assert.Equal("IN", ccData(7, 1, 1))
        Assert.Equal("レギュラー", ccData(7, 2, 1))
        Assert.Equal("ベント", ccData(7, 3, 1))
        Assert.Equal("360", ccData(7, 9, 2))
        Assert.Equal("5", ccData(7, 2, 3))
        Assert.Equal("14", ccData(7, 9, 4))
        Assert.True(save)
        Assert.True(F.frmMain.popupSave.Enabled)
        ' Registering also closes the paste window.
        Assert.False(F.frmDataimport.Visible)
    End Sub

    <Fact>
    Public Sub AnEmptyOrCutOffPasteListsOnlyWholeCourses()
        Data("basic")
        F.frmMain.Show()
        F.frmDataimport.Show()
        F.frmDataimport.import.PerformClick()
        ' An empty paste lists no course; the first 12 lines leave one whole course, and the
        ' cut-off one is dropped.
        Assert.Equal(0, F.frmDataimport2.dgvCourse.Rows.Count)
        F.frmDataimport2.Close()
        F.frmDataimport.gdata.Text = String.Join(vbCrLf, IO.File.ReadAllLines(Sample("paste_import.txt")).Take(12))
        F.frmDataimport.import.PerformClick()
        Assert.Equal(1, F.frmDataimport2.dgvCourse.Rows.Count)
    End Sub

    <Fact>
    Public Sub CourseInformationShowsBothHalvesAndTheirTotals()
        Data("basic")
        F.frmMain.Show()
        F.frmCsjoho.Show()
        Dim c = F.frmCsjoho
        Assert.Equal("サンプルCC", c.lbClub.Text)
        Assert.Equal("OUT", c.lbCourse1.Text)
        Assert.Equal("IN", c.lbCourse2.Text)
        Assert.Equal("36", c.g1.Text)
        ' One tee per half: 3,220 + 3,270 = 6,490 over par 72, and the second-tee total stays
        ' empty.
        Assert.Equal("3,220", c.g2.Text)
        Assert.Equal("36", c.g7.Text)
        Assert.Equal("3,270", c.g8.Text)
        Assert.Equal("72", c.gy1.Text)
        Assert.Equal("6,490", c.gy2.Text)
        Assert.Equal("", c.gy3.Text)
        Assert.NotNull(c.pbHalf1.Image)
    End Sub

End Class
