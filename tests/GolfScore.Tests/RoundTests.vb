''' <summary>Adding, editing and deleting a round, and the companion list.</summary>
Public Class RoundTests

    ''' <summary>
    ''' Front nine 39 and back nine 37, for a total of 76.
    ''' </summary>
    Private Shared ReadOnly Scores As Object() = {5, 4, 4, 5, 5, 4, 3, 5, 4, 4, 5, 3, 4, 5, 4, 3, 5, 4}

    ''' <summary>Opens the add window on the basic data with サンプルCC OUT as the first nine.</summary>
    Private Function TuikaGamen() As frmTuika
        Data("basic")
        F.frmMain.Show()
        F.frmMain.tsbToroku.PerformClick()
        Dim t = F.frmTuika
        ' Takes the first entry of each list; course2 is left to the caller.
        t.cboClub.SelectedIndex = 0
        t.cboTee.SelectedIndex = 0
        t.cboGreen.SelectedIndex = 0
        t.course1.SelectedIndex = 0
        Return t
    End Function

    ''' <summary>
    ''' Adds one round dated hi, with course index 1 as the second nine. Putts are 2 on every hole
    ''' except 1 on the last (35 in all), OB is as given, and OK is then pressed.
    ''' </summary>
    Private Sub Tuika(ByVal ob As Boolean, Optional ByVal hi As Date = #7/7/2024#)
        Dim t = TuikaGamen()
        t.p_day.Value = hi
        t.course2.SelectedIndex = 1
        Kakikomu(t, "sco", Scores)
        Kakikomu(t, "put", 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 2, 1)
        t.cbOb.Checked = ob
        t.ok.PerformClick()
    End Sub

    <Fact>
    Public Sub AddingARoundListsItAndKeepsItsOBSwitch()
        Tuika(True)
        ' The new round is the 4th; with 76 the average is (86 + 87 + 77 + 76) / 4 = 81.5, and OB
        ' is stored as "on".
        Assert.Equal(4, playct)
        Assert.Equal("2024/07/07", ppData(4, 2, 1))
        Assert.Equal("on", ppData(4, 10, 1))
        Assert.Equal(4, F.frmMain.DataGridView1.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(0).Value IsNot Nothing))
        Assert.Equal(76, F.frmMain.DataGridView1.Item(7, 3).Value)
        Assert.Equal("81.5", F.frmMain.txtAveSco.Text)
        Assert.True(F.frmMain.popupSave.Enabled)
        ' The edit window opens it ticked.
        Erabu(4)
        F.frmMain.tsbEdit.PerformClick()
        Assert.True(F.frmHensyu.cbOb.Checked)
    End Sub

    <Fact>
    Public Sub AddingARoundWithoutOBStoresAnEmptySwitch()
        Tuika(False)
        Assert.Equal("", ppData(4, 10, 1))
    End Sub

    <Fact>
    Public Sub AddingAnEarlierRoundShowsTheTrendInDateOrder()
        ' Running averages in date order: 76, 81, 83, 81.5.
        Tuika(False, #3/10/2024#)
        ' -1.5 is the last running average less the one before it: 81.5 - 83.
        Assert.Equal("-1.5 (^o^)/", F.frmMain.txtPts.Text)
    End Sub

    <Fact>
    Public Sub SwitchingTheTeeListsTheNewTeesGreen()
        Data("courses")
        F.frmMain.Show()
        F.frmMain.tsbToroku.PerformClick()
        Dim t = F.frmTuika
        t.cboClub.SelectedIndex = 0
        t.cboTee.SelectedIndex = 0
        ' Going from tee 0 to tee 1 must replace the green list with that tee's single green, not
        ' add to it.
        t.cboTee.SelectedIndex = 1
        Assert.Equal({"ベント"}, t.cboGreen.Items.Cast(Of String)())
    End Sub

    <Fact>
    Public Sub DeletingACompanionFromAnEmptyListDoesNothing()
        Data("basic")
        F.frmMain.Show()
        F.frmMain.tsbToroku.PerformClick()
        F.frmTuika.TabControl1.SelectedTab = F.frmTuika.TabPage2
        ' No answer is queued, so a modal box opened here would block; pressing 削除 on the empty
        ' list must open none. In the edit window one Yes is queued, and a second press on the
        ' emptied grid must ask nothing.
        F.frmTuika.btnDClear.PerformClick()
        Erabu(2)
        F.frmMain.tsbEdit.PerformClick()
        Dim h = F.frmHensyu
        h.TabControl1.SelectedTab = h.TabPage2
        h.dgvDohan.CurrentCell = h.dgvDohan.Item(0, 0)
        Kotae(DialogResult.Yes)
        h.btnDClear.PerformClick()
        h.btnDClear.PerformClick()
        Assert.Equal(0, h.dgvDohan.Rows.Count)
    End Sub

    <Fact>
    Public Sub EditingTheWorstRoundFromTheMenuUpdatesListAndSummary()
        Data("basic")
        F.frmMain.Show()
        Erabu(1)
        F.frmMain.tsbEdit.PerformClick()
        F.frmHensyu.Close()
        ' The menu edits the selected round, not the one opened last.
        Erabu(2)
        F.frmMain.popupScoreEdit.PerformClick()
        Dim h = F.frmHensyu
        Assert.Equal(New Date(2024, 5, 19), h.p_day.Value.Date)
        Assert.Equal("テスト高原GC", h.cboClub.Text)
        ' Hole 1 drops to 4, taking round 2 from 87 to 86; the worst is now 86 and the average (86
        ' + 86 + 77) / 3 = 83.0.
        h.sco1.Text = "4"
        h.ok.PerformClick()
        Assert.Equal("4", ppData(2, 1, 3))
        Assert.Equal(86, F.frmMain.DataGridView1.Item(7, 1).Value)
        Assert.Equal("86", F.frmMain.txtWosSco.Text)
        Assert.Equal("83.0", F.frmMain.txtAveSco.Text)
        Assert.True(save)
    End Sub

    <Fact>
    Public Sub ChoosingAnotherThirdNineShowsItsHoles()
        Data("basic")
        F.frmMain.Show()
        Erabu(3)
        F.frmMain.tsbEdit.PerformClick()
        Dim h = F.frmHensyu
        ' Round 3's third nine reads 370 at its first hole; choosing OUT must show 380 and store
        ' OUT in pData(3, 2) at once.
        Assert.Equal("370", h.yard19.Text)
        h.course3.SelectedItem = "OUT"
        Assert.Equal("380", h.yard19.Text)
        Assert.Equal("OUT", pData(3, 2))
    End Sub

    <Fact>
    Public Sub EnterInTheExtraNinesFirstScoreMovesOneField()
        Data("basic")
        F.frmMain.Show()
        Erabu(3)
        F.frmMain.tsbEdit.PerformClick()
        Dim h = F.frmHensyu
        h.TabControl1.SelectedTab = h.TabPage2
        ' Focus is put on sco19 before Enter is raised there, and the handler must move focus
        ' exactly one field, to sco20.
        h.ActiveControl = h.sco19
        KeyUp(h.sco19, Keys.Enter)
        Assert.Same(h.sco20, h.ActiveControl)
    End Sub

    <Fact>
    Public Sub AScoreTakenBackFromBirdieToParClearsTheBirdieShare()
        Dim t = TuikaGamen()
        Erabu(1)
        F.frmMain.tsbEdit.PerformClick()
        ' The same steps run in the add window and the edit window: one under par fills barP, and
        ' going back to par must empty it. KeyUp sends the default D1 key.
        For Each fm As Form In {t, F.frmHensyu}
            Dim sco = fm.Controls.Find("sco1", True)(0)
            Dim par = fm.Controls.Find("par1", True)(0).Text
            sco.Text = CStr(Val(par) - 1)
            KeyUp(sco)
            Assert.NotEqual("", fm.Controls.Find("barP", True)(0).Text)
            sco.Text = par
            KeyUp(sco)
            Assert.Equal("", fm.Controls.Find("barP", True)(0).Text)
        Next
    End Sub

    <Fact>
    Public Sub DeletingARoundRefreshesTheSummaryAndCanBeSaved()
        Data("basic")
        F.frmMain.Show()
        Erabu(1)
        Kotae(DialogResult.Yes)
        ' Yes confirms the delete. Round 1 and its 2 companions go, round 2 moves to slot 1, and
        ' the average becomes (87 + 77) / 2 = 82.0.
        F.frmMain.tsbDel.PerformClick()
        Assert.Equal(2, playct)
        Assert.Equal(2, dohanct)
        Assert.Equal("2024/05/19", ppData(1, 2, 1))
        Assert.Equal("82.0", F.frmMain.txtAveSco.Text)
        Assert.Equal("87", F.frmMain.txtWosSco.Text)
        Assert.NotEqual("2024/04/14", F.frmMain.txtWPDay.Text)
        Assert.True(F.frmMain.popupSave.Enabled)
        Assert.True(F.frmMain.tsbSave.Enabled)
    End Sub

    <Fact>
    Public Sub DeletingARoundCanBeRefused()
        Data("basic")
        F.frmMain.Show()
        Erabu(1)
        ' No keeps all three rounds and leaves save False.
        Kotae(DialogResult.No)
        F.frmMain.tsbDel.PerformClick()
        Assert.Equal(3, playct)
        Assert.False(save)
    End Sub

    <Fact>
    Public Sub CompanionAddedThenAnotherDeletedInTheEditWindowAreStored()
        Data("basic")
        F.frmMain.Show()
        Erabu(1)
        F.frmMain.tsbEdit.PerformClick()
        Dim h = F.frmHensyu
        h.TabControl1.SelectedTab = h.TabPage2
        Assert.Equal(2, h.dgvDohan.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(0).Value IsNot Nothing))
        ' Round 1 starts with 2 companions, so 鈴木 becomes row 2.
        h.cboDname.Text = "鈴木" : h.txtDfro.Text = "40" : h.txtDbac.Text = "41" : h.txtDext.Text = "" : h.txtPt.Text = "3"
        h.btnDtoroku.PerformClick()
        ' The TOTAL of a row added in this session follows its edits.
        h.dgvDohan.Item(1, 2).Value = "39"
        KeyUp(h.dgvDohan)
        ' 39 + 41 with an empty EXTRA9 gives 80.
        Assert.Equal(80.0, CDbl(h.dgvDohan.Item(4, 2).Value))
        h.dgvDohan.CurrentCell = h.dgvDohan.Item(0, 0)
        Kotae(DialogResult.Yes)
        ' Deleting row 0 moves 佐藤 and 鈴木 up, and OK stores the list: the count stays 4, with 鈴木
        ' added and 山田 removed.
        h.btnDClear.PerformClick()
        Assert.Equal("佐藤", h.dgvDohan.Item(0, 0).Value)
        Assert.Equal("鈴木", h.dgvDohan.Item(0, 1).Value)
        h.ok.PerformClick()
        Assert.Equal(4, dohanct)
        Dim names = Enumerable.Range(1, dohanct).Select(Function(i) dData(i, 2) & dData(i, 4)).ToList()
        Assert.Contains("2024/04/14佐藤", names)
        Assert.Contains("2024/04/14鈴木", names)
        Assert.DoesNotContain("2024/04/14山田", names)
    End Sub

    <Fact>
    Public Sub DeletingACompanionAddedInTheSameSessionDropsOnlyThatRow()
        Data("basic")
        F.frmMain.Show()
        Erabu(1)
        F.frmMain.tsbEdit.PerformClick()
        Dim h = F.frmHensyu
        h.TabControl1.SelectedTab = h.TabPage2
        h.cboDname.Text = "鈴木" : h.txtDfro.Text = "40" : h.txtDbac.Text = "41"
        h.btnDtoroku.PerformClick()
        ' Row 2 is the 鈴木 just added; deleting it leaves round 1 with its original 2 companions
        ' and the total at 4.
        h.dgvDohan.CurrentCell = h.dgvDohan.Item(0, 2)
        Kotae(DialogResult.Yes)
        h.btnDClear.PerformClick()
        h.ok.PerformClick()
        Assert.Equal(4, dohanct)
        Assert.Equal(2, Enumerable.Range(1, dohanct).Count(Function(i) dData(i, 2) = "2024/04/14"))
    End Sub

    <Fact>
    Public Sub CompanionListRenamesAndEditsRowsAndMarksUnsaved()
        Data("basic")
        F.frmMain.Show()
        F.frmMain.popupDohan.PerformClick()
        Dim d = F.frmDohan
        ' The first listed companion is 山田, held in rows 1 and 3, and the rename must rewrite
        ' both. save is then reset, to show that the list edit sets it again before the final
        ' save.
        d.lbDohan.SelectedIndex = 0
        Assert.Equal("山田", d.txtName.Text)
        d.txtName.Text = "山田太郎"
        d.btnKosinName.PerformClick()
        Assert.Equal("山田太郎", dData(1, 4))
        Assert.Equal("山田太郎", dData(3, 4))
        Assert.True(save)
        Assert.True(F.frmMain.popupSave.Enabled)
        save = False
        d.dgvGohan.Item(3, 0).Value = "44"
        d.btnKosinList.PerformClick()
        Assert.Equal("44", dData(1, 5))
        Assert.True(save)
        F.frmMain.popupSave.PerformClick()
    End Sub

    <Fact>
    Public Sub RenamingACompanionToAListedNameThenEditingTheListWritesTheShownRounds()
        Data("basic")
        F.frmMain.Show()
        F.frmMain.popupDohan.PerformClick()
        Dim d = F.frmDohan
        ' The second companion is renamed to 山田. Editing grid row 0 then writes dData(1, 5), while
        ' dData(2, 5) keeps 50.
        d.lbDohan.SelectedIndex = 1
        d.txtName.Text = "山田"
        d.btnKosinName.PerformClick()
        d.dgvGohan.Item(3, 0).Value = "44"
        d.btnKosinList.PerformClick()
        Assert.Equal("44", dData(1, 5))
        Assert.Equal("50", dData(2, 5))
    End Sub
End Class
