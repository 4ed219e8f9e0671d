''' <summary>Entering, updating and deleting courses, and the course information view.</summary>
Public Class CourseTests

    ''' <summary>
    ''' The "courses" sample starts with 6 courses; the editor opens from the main window's popup
    ''' menu.
    ''' </summary>
    Private Function Club() As frmClub
        Data("courses")
        F.frmMain.Show()
        F.frmMain.popupClub.PerformClick()
        Return F.frmClub
    End Function

    ''' <summary>
    ''' Fills every field a new course needs, yards 300 to 380 and par 4 on each hole. The OK answer
    ''' is queued before 登録 is pressed, because the completion box is modal and the click returns
    ''' only once that box is answered.
    ''' </summary>
    Private Sub Toroku(ByVal c As frmClub, ByVal half As String)
        c.txtClub.Text = "TestCC" : c.txtRate.Text = "70.0"
        c.cboHalf.Text = half : c.cboTee.Text = "レギュラー" : c.cboGreen.Text = "ベント"
        Kakikomu(c, "y", 300, 310, 320, 330, 340, 350, 360, 370, 380)
        Kakikomu(c, "p", 4, 4, 4, 4, 4, 4, 4, 4, 4)
        Kotae(DialogResult.OK)
        c.btnToroku.PerformClick()
    End Sub

    Private Sub Erabu(ByVal c As frmClub, ByVal club As Integer, ByVal half As Integer, ByVal tee As Integer, ByVal green As Integer)
        c.lboClub.SelectedIndex = club
        c.lboHalf.SelectedIndex = half
        c.lboTee.SelectedIndex = tee
        c.lboGreen.SelectedIndex = green
    End Sub

    <Fact>
    Public Sub TwoNewCoursesInARowAreBothAdded()
        Dim c = Club()
        Toroku(c, "OUT")
        Toroku(c, "IN")
        ' The two appends land after the six loaded courses, at slots 7 and 8; 380 is the ninth
        ' yard from Toroku.
        Assert.Equal(8, clubct)
        Assert.Equal("OUT", ccData(7, 1, 1))
        Assert.Equal("IN", ccData(8, 1, 1))
        Assert.Equal("380", ccData(8, 9, 2))
        Assert.True(save)
        Assert.Equal({"登録を完了しました。", "登録を完了しました。"}, Mita)
    End Sub

    <Fact>
    Public Sub AnIncompleteCourseIsRefused()
        Dim c = Club()
        c.txtClub.Text = "TestCC"
        Kotae(DialogResult.OK)
        c.btnToroku.PerformClick()
        ' Only the club name is set, so nothing is added and save stays False; the OK closes the
        ' refusal box.
        Assert.Equal(6, clubct)
        Assert.False(save)
    End Sub

    <Fact>
    Public Sub RegisteringALoadedCourseOverwritesIt()
        Dim c = Club()
        ' This selection loads course 6, so registering rewrites that slot instead of adding a
        ' seventh.
        Erabu(c, 1, 1, 0, 0)
        c.y1.Text = "345"
        Kotae(DialogResult.OK)
        c.btnToroku.PerformClick()
        Assert.Equal(6, clubct)
        Assert.Equal("345", ccData(6, 1, 2))
    End Sub

    <Fact>
    Public Sub RenamingTheClubAndRewritingHolesReachTheRounds()
        Dim c = Club()
        Erabu(c, 0, 1, 0, 0)
        c.y1.Text = "366"
        ' btnKosin6 rewrites course 3's holes. btnKosin1 then renames the club in course 1 and in
        ' round 1, which was played there, while round 2 at another club keeps みどりGC.
        c.btnKosin6.PerformClick()
        Assert.Equal("366", ccData(3, 1, 2))
        c.txtClub.Text = "さくらカントリー"
        c.btnKosin1.PerformClick()
        Assert.Equal("さくらカントリー", ccData(1, 1, 0))
        Assert.Equal("さくらカントリー", ppData(1, 4, 1))
        Assert.Equal("みどりGC", ppData(2, 4, 1))
        Assert.True(save)
        c.txtRate.Text = "72.0"
        ' The new rate reaches course 4 and round 3's stored rate.
        c.btnKosin2.PerformClick()
        Assert.Equal("72.0", ccData(4, 2, 0))
        Assert.Equal("72.0", ppData(3, 9, 1))
    End Sub

    <Fact>
    Public Sub RenamingAHalfStaysWithinTheClub()
        Dim c = Club()
        Erabu(c, 0, 1, 0, 0)
        c.cboHalf.Text = "INN"
        c.btnKosin3.PerformClick()
        Assert.Equal("INN", ccData(3, 1, 1))
        ' The half's new name reaches round 1 only; round 2's 西 is another club's half.
        Assert.Equal("INN", ppData(1, 2, 2))
        Assert.Equal("西", ppData(2, 2, 2))
    End Sub

    <Fact>
    Public Sub RenamingTeeAndGreenLeavesOtherClubsRounds()
        Dim c = Club()
        ' Round 2's green is first set to the same ベント, so the fact that it survives shows the
        ' rename is limited to the chosen club and does not match on the name alone.
        ppData(2, 6, 1) = "ベント"
        Erabu(c, 0, 0, 0, 0)
        c.cboTee.Text = "白"
        c.btnKosin4.PerformClick()
        Assert.Equal("白", ccData(1, 2, 1))
        Assert.Equal("白", ppData(1, 5, 1))
        Assert.Equal("レギュラー", ppData(2, 5, 1))
        Erabu(c, 0, 1, 1, 0)
        c.cboGreen.Text = "ベントA"
        c.btnKosin5.PerformClick()
        Assert.Equal("ベントA", ccData(4, 3, 1))
        Assert.Equal("ベント", ppData(2, 6, 1))
    End Sub

    <Fact>
    Public Sub AfterAnUpdateTheSelectionStays()
        Dim c = Club()
        Erabu(c, 0, 1, 1, 0)
        c.cboGreen.Text = "ベント2"
        c.btnKosin5.PerformClick()
        Assert.Equal("ベント2", ccData(4, 3, 1))
        ' After the update the editor still shows IN, バック and that course's first yard, 385.
        Assert.Equal("IN", c.cboHalf.Text)
        Assert.Equal("バック", c.cboTee.Text)
        Assert.Equal("385", c.y1.Text)
    End Sub

    <Fact>
    Public Sub ATeeAfterARepeatedTeeCanBeChosen()
        Dim c = Club()
        ' Under OUT: レギュラー/コーライ, レギュラー/ベント, バック/ベント.
        ccData(1, 3, 1) = "コーライ"
        ccData(2, 2, 1) = "レギュラー"
        ccData(3, 1, 1) = "OUT" : ccData(3, 2, 1) = "バック"
        Erabu(c, 0, 0, 1, 0)
        ' バック is OUT's second tee, so only its one green is listed and hole 1 reads 360.
        Assert.Equal("バック", c.cboTee.Text)
        Assert.Equal(1, c.lboGreen.Items.Count)
        Assert.Equal("360", c.y1.Text)
        ' The update keeps バック chosen, as Point rebuilds the tees.
        c.cboGreen.Text = "ベント3"
        c.btnKosin5.PerformClick()
        Assert.Equal("バック", c.cboTee.Text)
        Assert.Equal("OUT", c.cboHalf.Text)
    End Sub

    <Fact>
    Public Sub DeletingACourseMarksUnsavedAndLetsANewOneBeAdded()
        Dim c = Club()
        Erabu(c, 0, 0, 1, 0)
        Kotae(DialogResult.Yes)
        c.btnSakujo.PerformClick()
        ' With Yes the count drops to 5 and the later courses move down, putting IN at slot 2; the
        ' next registration goes to slot 6.
        Assert.Equal(5, clubct)
        Assert.Equal("IN", ccData(2, 1, 1))
        Assert.True(save)
        Assert.True(F.frmMain.popupSave.Enabled)
        Assert.Equal("", c.y1.Text)
        Toroku(c, "OUT")
        Assert.Equal(6, clubct)
        Assert.Equal("IN", ccData(2, 1, 1))
        Assert.Equal("TestCC", ccData(6, 1, 0))
    End Sub

    <Fact>
    Public Sub ACourseWithRoundsIsNotDeleted()
        Dim c = Club()
        Erabu(c, 0, 0, 0, 0)
        ' OK closes the refusal box, whose text starts with the course's club, half, tee and
        ' green.
        Kotae(DialogResult.OK)
        c.btnSakujo.PerformClick()
        Assert.Equal(6, clubct)
        Assert.False(save)
        Assert.StartsWith("さくらCC OUT レギュラー ベント", Mita(0))
    End Sub

    <Fact>
    Public Sub CourseInformationShowsBothHalvesOfAClubWithTwoTeesEach()
        Data("courses")
        F.frmMain.Show()
        F.frmMain.tsbClub.PerformClick()
        Dim c = F.frmCsjoho
        Assert.Equal("OUT", c.lbCourse1.Text)
        Assert.Equal("IN", c.lbCourse2.Text)
        Assert.Equal("36", c.g1.Text)
        Assert.Equal("3,300", c.g2.Text)
        ' Each half has two tees, and the totals add across halves per tee: 3,300 + 3,260 = 6,560
        ' and 3,550 + 3,495 = 7,045 over par 36 + 36 = 72.
        Assert.Equal("3,550", c.g3.Text)
        Assert.Equal("36", c.g7.Text)
        Assert.Equal("3,260", c.g8.Text)
        Assert.Equal("3,495", c.g9.Text)
        Assert.Equal("レギュラー   ベント", c.yy6.Text)
        Assert.Equal("72", c.gy1.Text)
        Assert.Equal("6,560", c.gy2.Text)
        Assert.Equal("7,045", c.gy3.Text)
        ' The second club has one tee, so the second-tee label and totals stay empty.
        c.lbClub.SelectedIndex = 1
        Assert.Equal("東", c.lbCourse1.Text)
        Assert.Equal("西", c.lbCourse2.Text)
        Assert.Equal("", c.yy2.Text)
        Assert.Equal("", c.g3.Text)
        Assert.Equal("", c.gy3.Text)
    End Sub
End Class
