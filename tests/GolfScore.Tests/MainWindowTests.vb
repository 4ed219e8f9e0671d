''' <summary>Save menu, options, keyword and score search, export and import.</summary>
Public Class MainWindowTests

    ''' <summary>
    ''' Skips rows whose first cell is Nothing, such as the grid's new row, so every count is of
    ''' rounds only.
    ''' </summary>
    Private Function Rows() As List(Of DataGridViewRow)
        Return F.frmMain.DataGridView1.Rows.Cast(Of DataGridViewRow).Where(Function(r) r.Cells(0).Value IsNot Nothing).ToList()
    End Function

    <Fact>
    Public Sub TheSaveMenuWritesTheData()
        Data("basic")
        F.frmMain.Show()
        ppData(2, 3, 1) = "雨天"
        ' The flag and menu item are set by hand as an edit sets them; saving writes PlayData.txt
        ' and must clear both.
        save = True
        F.frmMain.popupSave.Enabled = True
        F.frmMain.popupSave.PerformClick()
        Assert.Contains("雨天", Yomu("PlayData.txt"))
        Assert.False(save)
        Assert.False(F.frmMain.popupSave.Enabled)
    End Sub

    <Fact>
    Public Sub OptionsAreWrittenAndReadBack()
        Data("basic")
        F.frmMain.Show()
        F.frmMain.popupOption.PerformClick()
        Dim o = F.frmOption
        ' rbNew lists the newest round first, so row 0 shows 2024/06/23. The globals are then
        ' reset, so ReadSettei alone must restore 1, 1, 100 and False.
        o.rbNew.Checked = True
        o.cbSco.Checked = False
        o.nudSco.Value = 100
        o.rbPar.Checked = True
        o.btnOk.PerformClick()
        Assert.Equal("2024/06/23", F.frmMain.DataGridView1.Item(1, 0).Value)
        jun = 0 : pkOp = 0 : CsGekiSco = 0 : CsGekiScoChk = True
        ReadSettei()
        Assert.Equal(1, jun)
        Assert.Equal(1, pkOp)
        Assert.Equal(100, CsGekiSco)
        Assert.False(CsGekiScoChk)
    End Sub

    <Fact>
    Public Sub KeywordSearchListsHitsInTheListsColumnsAndTheListComesBack()
        Data("basic")
        F.frmMain.Show()
        F.frmMain.tscKensaku.Text = "テスト"
        F.frmMain.tsbKensaku.PerformClick()
        Dim hits = Rows()
        Assert.Equal(1, hits.Count)
        ' Front 44 + back 43 + extra 0 = 87; 16.7% and 5.6% equal 3/18 and 1/18 to one decimal.
        Dim main As New List(Of Object) From {2, "2024/05/19", "", "テスト高原GC", 44, 43, 0, 87, 34}
        For c As Integer = 0 To main.Count - 1
            Assert.Equal(CStr(main(c)), CStr(hits(0).Cells(c).Value))
        Next
        Assert.Equal("16.7%", hits(0).Cells(9).Value)
        Assert.Equal("5.6%", hits(0).Cells(11).Value)
        ' 解除 brings back all three rounds.
        F.frmMain.tsbKaijo.PerformClick()
        Assert.Equal(3, Rows().Count)
    End Sub

    <Fact>
    Public Sub ScoreSearchListsRoundsByItsCondition()
        Data("basic")
        F.frmMain.Show()
        ' のみ matches 86 only, 以上 adds 87 and 以下 adds 77; hits are listed in list order.
        For Each c In {New With {.Joken = "のみ", .Sco = 86, .Hits = "86"},
                       New With {.Joken = "以上", .Sco = 86, .Hits = "86,87"},
                       New With {.Joken = "以下", .Sco = 86, .Hits = "86,77"}}
            F.frmMain.popupKensaku.PerformClick()
            Dim k = F.frmKensaku
            k.nudSco.Value = c.Sco
            k.txtjoken.Text = c.Joken
            k.btnKensaku.PerformClick()
            Assert.Equal(c.Hits, String.Join(",", Rows().Select(Function(r) CStr(r.Cells(7).Value))))
        Next
    End Sub

    <Fact>
    Public Sub ExportThenImportKeepsTheDataAndTheSummary()
        Data("basic")
        F.frmMain.Show()
        Dim path = IO.Path.Combine(Folder(), "export.txt")
        F.frmMain.SaveFileDialog1.FileName = path
        ' The answer is queued before the click because the save dialog is modal; FileKotae
        ' presses Save for the preset path.
        FileKotae()
        F.frmMain.popupExport.PerformClick()
        Assert.StartsWith("コースデータ", IO.File.ReadAllText(path, Text.Encoding.GetEncoding("shift_jis")))
        F.frmMain.OpenFileDialog1.FileName = path
        ' Answers are used in queue order: Yes to the import question, then Open in the file
        ' dialog. Afterwards the counts, the summary (putts 33.3) and a cleared save flag must
        ' match the basic set.
        Kotae(DialogResult.Yes)
        FileKotae()
        F.frmMain.popupInport.PerformClick()
        Assert.Equal(5, clubct)
        Assert.Equal(3, playct)
        Assert.Equal(4, dohanct)
        Assert.Equal(3, Rows().Count)
        Assert.Equal("83.3", F.frmMain.txtAveSco.Text)
        Assert.Equal("33.3", F.frmMain.txtAvePut.Text)
        Assert.Equal("87", F.frmMain.txtWosSco.Text)
        Assert.False(save)
    End Sub

    <Fact>
    Public Sub AFailedImportSavesNothing()
        Data("basic")
        F.frmMain.Show()
        Dim path = IO.Path.Combine(Folder(), "short.txt")
        ' A course header followed by one incomplete line. The answers are Yes, Open and OK, so
        ' Mita(2) is the third box, the error, and PlayData.txt must be unchanged.
        IO.File.WriteAllLines(path, {"コースデータ", "2", ",サンプルCC,70.5,,,,,,,"}, Text.Encoding.GetEncoding("shift_jis"))
        Dim before = Yomu("PlayData.txt")
        F.frmMain.OpenFileDialog1.FileName = path
        Kotae(DialogResult.Yes)
        FileKotae()
        Kotae(DialogResult.OK)
        F.frmMain.popupInport.PerformClick()
        Assert.StartsWith("次のエラーのためインポートすることができません。", Mita(2))
        Assert.Equal(before, Yomu("PlayData.txt"))
    End Sub

    <Fact>
    Public Sub ExitAndClosingTheWindowOfferTheSaveChoices()
        Data("basic")
        F.frmMain.Show()
        ' With unsaved data, 終了 shows frmEnd with its save label; closing the main window with
        ' nothing unsaved shows frmEnd without the label.
        save = True
        F.frmMain.popupExit.PerformClick()
        Assert.True(F.frmEnd.Visible)
        Assert.True(F.frmEnd.lblHozn.Visible)
        F.frmEnd.Close()
        save = False
        F.frmMain.Close()
        Assert.True(F.frmEnd.Visible)
        Assert.False(F.frmEnd.lblHozn.Visible)
    End Sub
End Class
