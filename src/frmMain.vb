' Main window that loads saved round, course and companion data at start-up, lists rounds in
' DataGridView1 and sends each toolbar and popup command to its form or routine. It shares
' module-level state with the rest of the program: the counts playct, clubct and dohanct, the
' arrays ppData, ccData and dData, and hand-off fields such as crrentrow, p_id, key and sakujo1,
' which are set here just before the routine that reads them is called. On load, FileRead and
' ReadSettei run before any display, and rows are drawn only when playct is nonzero. Import and
' export move all three data sets through one Shift_JIS text file with fixed section headers,
' count lines and comma-separated rows.
Option Strict Off
Option Explicit On
Public Class frmMain
    ''' <summary>
    ''' Order matters here: column types are set before any rows exist, FileRead fills the arrays
    ''' and counts, and only then do the display routines run.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer

        '挑戦項目の各データタイプ設定
        DataGridView1.Columns(0).ValueType = System.Type.GetType("System.Int32")
        DataGridView1.Columns(1).ValueType = System.Type.GetType("System.DateTime")

        'データ
        FileRead()

        'ｽｺｱA計算のための設定
        bessco = 200
        ' These four values are set after FileRead and before anything is shown; the import
        ' handler sets the same four values again before it redisplays.
        besput = 100
        wossco = 0
        wosput = 0

        'タイトル表示
        Me.Text = Dai

        '各種設定
        save = False
        ' The toolbar and popup save items share one handler, so both are disabled together while
        ' nothing has changed.
        tsbSave.Enabled = False
        popupSave.Enabled = False

        '設定情報読み込み
        ReadSettei()

        'コースデータがある場合、前回表示時のﾃﾞｰﾀ表示
        If playct <> 0 Then
            ' Entries 1 to 4 of allRitu are zeroed before MainHyoji and totalHyoji run; index 0 is
            ' not touched.
            For i = 1 To 4
                allRitu(i) = 0
            Next
            MainHyoji()
            totalHyoji()
        End If

        ' The link covers the first 17 characters of the label text, and its LinkData is the
        ' string that LinkLabel1_LinkClicked later hands to Process.Start.
        LinkLabel1.Links.Add(0, 17, "www.golf-manual.example/manual/manual-1.html")
        ' Marking the link visited only changes the colour it is drawn in.
        LinkLabel1.LinkVisited = True

    End Sub

    ''' <summary>
    ''' The toolbar button and popupScoreToroku both open the entry form for a new round.
    ''' </summary>
    Private Sub tsbToroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbToroku.Click
        frmTuika.Show()

    End Sub

    Private Sub tsbEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbEdit.Click
        tuikahen()

    End Sub
    ''' <summary>
    ''' A double-click on any row behaves exactly like the edit button, so it follows the same
    ''' new-or-edit choice in tuikahen.
    ''' </summary>
    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        tsbEdit_Click(sender, e)
    End Sub

    '   '   '   '追加編集  '   '   '
    Private Sub tuikahen()
        ' crrentrow and p_id are shared fields, set here so that syosai and the edit form can read
        ' which row and id were chosen.
        crrentrow = DataGridView1.CurrentCell.RowIndex
        p_id = Val(DataGridView1.Item(0, crrentrow).Value)
        ' Val gives 0 for a blank or non-numeric cell, so the empty new row at the bottom of the
        ' grid, or any row without an id, opens the entry form instead of the edit form.
        If p_id = 0 Then
            frmTuika.Show()
        Else
            ' syosai runs before frmHensyu is shown, with p_id already set to the chosen id.
            syosai()
            frmHensyu.Show()
        End If

    End Sub

    Private Sub popupClub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupClub.Click
        frmClub.Show()
    End Sub

    '   '   '   '保存   '   '   '
    Private Sub tsbSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbSave.Click, popupSave.Click
        ' This one handler serves both tsbSave and popupSave.
        FileWright()

    End Sub
    '   '   '   '検索   '   '   '
    Private Sub tsbKensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbKensaku.Click
        'キー取り出し
        key = tscKensaku.Text
        ' The search text is copied into the shared field key before KeyKensaku runs; an empty box
        ' is passed on as an empty string.
        KeyKensaku()
    End Sub
    Private Sub tscKensaku_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tscKensaku.KeyDown
        ' Pressing Enter in the search box does the same as clicking the search button; other keys
        ' are ignored.
        If e.KeyCode = Keys.Enter Then
            'キー取り出し
            key = tscKensaku.Text
            KeyKensaku()
        End If
    End Sub

    ''' <summary>
    ''' Each graph, comparison and course-information command is handled twice, once for the toolbar
    ''' and once for the popup menu, with identical bodies, so any change has to be made to both.
    ''' </summary>
    Private Sub tsbGraph1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGraph1.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        ' The message is padded with three trailing spaces.
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "全般分析"
        bButton = MessageBoxButtons.OK
        ' With no rounds (playct of 0 or less) a warning is shown instead of the graph form.
        If playct > 0 Then
            frmGraph1.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub popupGraph1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles popupGraph1.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "全般分析"
        bButton = MessageBoxButtons.OK
        If playct > 0 Then
            frmGraph1.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If

    End Sub
    Private Sub tsbGraph2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGraph2.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "コース分析"
        bButton = MessageBoxButtons.OK
        If playct > 0 Then
            frmCourseSen.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If

    End Sub
    Private Sub popupGraph2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles popupGraph2.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "コース分析"
        bButton = MessageBoxButtons.OK
        If playct > 0 Then
            frmCourseSen.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If

    End Sub
    Private Sub tsbDohan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDohan.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "同伴者データがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "対戦成績"
        bButton = MessageBoxButtons.OK

        ' This check uses the companion count, not the round count, so it works even when rounds
        ' exist but no companions do.
        If dohanct > 0 Then
            frmTaisen.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If

    End Sub
    Private Sub popupDhan_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles popupDhan.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "同伴者データがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "対戦成績"
        bButton = MessageBoxButtons.OK

        If dohanct > 0 Then
            frmTaisen.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub tsbGraph3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbGraph3.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "年間分析"
        bButton = MessageBoxButtons.OK
        If playct > 0 Then
            frmGraph3.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If
    End Sub
    Private Sub popupGraph3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles popupGraph3.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "スコアデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "年間分析"
        bButton = MessageBoxButtons.OK
        If playct > 0 Then
            frmGraph3.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If
    End Sub
    '   '   '   '削除   '   '   '
    Private Sub tsbDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbDel.Click
        ' Deletion is keyed by the id in column 0 of the selected row, not by the row's position
        ' in the grid.
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "を削除しようとしています。よろしいですか？"
        strTtl = "スコア削除"
        bButton = MessageBoxButtons.YesNo
        '削除のためのgrid表示から配列上の位置を求める
        crrentrow = DataGridView1.CurrentCell.RowIndex
        '行から得られた　id　の取得（すでにsub.の表示中にあり）
        sakujo1 = Val(DataGridView1.Item(0, crrentrow).Value)
        ' The id from the grid is used directly as the first index into ppData; an empty field (1,
        ' 1) for that id means nothing is deleted and no question is asked.
        If ppData(sakujo1, 1, 1) <> "" Then
            ' The confirmation text is built from fields 2 and 4 of record row 1 of that round,
            ' followed by the fixed question.
            Dim result As DialogResult = MessageBox.Show(ppData(sakujo1, 2, 1) & " の " & ppData(sakujo1, 4, 1) & " " & strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
            '選んだボタンがYesなら（"はい(Y)"ボタンからの処理）
            If result = DialogResult.Yes Then
                ' ScoreSakujo runs only on Yes and reads the id from sakujo1, which was set above.
                ScoreSakujo()
            End If
        End If
    End Sub

    '   '   '   '挑戦   '   '   '
    Private Sub tsbTyosen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbTyosen.Click
        frmTyosen.Show()
    End Sub
    '   '   '   '表示解除   '   '   '
    Private Sub tsbKaijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbKaijo.Click
        ' Clearing the rows first means MainHyoji starts from an empty grid, with no rows left
        ' over from a search.
        DataGridView1.Rows.Clear()
        MainHyoji()

    End Sub
    Private Sub popupKaijo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupKaijo.Click
        DataGridView1.Rows.Clear()
        MainHyoji()
    End Sub

    '   '   '   '検索画面   '   '   '
    Private Sub popupKensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupKensaku.Click
        frmKensaku.Show()
    End Sub
    '   '   '   'スコア登録　　　'   '   '
    Private Sub popupScoreToroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupScoreToroku.Click
        frmTuika.Show()
    End Sub

    '   '   '   'スコア編集　　⇒　追加データ編集'   ‘   ‘
    Private Sub popupScoreEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupScoreEdit.Click
        tuikahen()
    End Sub

    '   '   '   '同伴者追加編集　　　'   '   '
    Private Sub popupDohan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupDohan.Click
        frmDohan.Show()
    End Sub

    '   '   '   '終了　　　   '   '   '
    Private Sub popupExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupExit.Click
        frmEnd.Show()
    End Sub
    ''' <summary>
    ''' Closing the main form shows frmEnd without cancelling the close.
    ''' </summary>
    Private Sub frmMain_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        frmEnd.Show()
    End Sub

    '   '   '   'オプション　　　   '   '   '
    Private Sub popupOption_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupOption.Click
        frmOption.Show()
    End Sub
    Private Sub popupAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupAbout.Click
        frmAbout.Show()
    End Sub
    Private Sub tsbHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbHelp.Click
        frmAbout.Show()
    End Sub
    '   '   '   'コース情報 '   '   '   '   '
    Private Sub popupCsjoho_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupCsjoho.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "コースデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "コース情報"
        bButton = MessageBoxButtons.OK
        ' At least two courses are needed; a clubct of 1 shows the same message as 0.
        If clubct > 1 Then
            frmCsjoho.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If

    End Sub
    '   '   '   'コース情報 '   '   '   '   '
    Private Sub tsbClub_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tsbClub.Click
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "コースデータがないので表示できません。" & New String(CChar(" "), 3)
        strTtl = "コース情報"
        bButton = MessageBoxButtons.OK
        If clubct > 1 Then
            frmCsjoho.Show()
        Else
            MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        End If
    End Sub
    '   '   '   '　　ホームページ　'   '   '   '   '   '
    Private Sub popupHome_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupHome.Click
        frmBrowse.Show()
    End Sub
    '   '   '   インポート	'   '   '

    Private Sub popupInport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupInport.Click

        ' Import replaces all data: after a Yes, the old arrays are cleared before the file is
        ' read, so even a failed read leaves the earlier data gone from memory.
        Dim strMsg As String
        Dim strTtl As String
        Dim bButton As MessageBoxButtons
        strMsg = "インポートした場合、今までのデータはすべて消去されます。よろしいですか?"
        strTtl = "インポートの確認"
        bButton = MessageBoxButtons.YesNo
        Dim result As DialogResult = MessageBox.Show(strMsg, strTtl, bButton, MessageBoxIcon.Exclamation)
        ' Answering No returns before the file dialog opens, so nothing is changed.
        If result = DialogResult.No Then Return
        'ﾌｧｲﾙ読込み
        Dim strFilePath As String
        Dim strHozon As String
        Dim strTemp() As String
        Dim strResult As String

        ' Cancelling the file dialog skips everything below, leaving the data cleared of nothing.
        If OpenFileDialog1.ShowDialog() = DialogResult.OK Then
            strFilePath = OpenFileDialog1.FileName

            Dim reader As System.IO.StreamReader = Nothing
            Try
                Dim sCol() As Char = {","c}
                Dim n1 As Integer, n2 As Integer, n3 As Integer
                Dim i1 As Integer, i2 As Integer, i3 As Integer

                'エラー時読込み中止に（11/29）
                'ﾃﾞｰﾀの初期化
                For n1 = 1 To clubct
                    For n2 = 0 To 4
                        For n3 = 1 To 9
                            ccData(n1, n3, n2) = ""
                        Next
                    Next
                Next
                For i1 = 1 To playct
                    For i2 = 1 To 6
                        For i3 = 1 To 27
                            ppData(i1, i3, i2) = ""
                        Next
                    Next
                Next
                For n1 = 1 To dohanct
                    For n2 = 1 To 8
                        dData(n1, n2) = ""
                    Next

                Next
                ' The clearing loops above use the old counts, so the counts can only be reset to
                ' zero after them.
                clubct = 0
                playct = 0
                dohanct = 0
                '読込み
                reader = New System.IO.StreamReader(strFilePath, System.Text.Encoding.GetEncoding("shift_JIS"))
                'データの区分名
                strHozon = reader.ReadLine()
                If strHozon = "コースデータ" Then
                    ' Val turns a missing or non-numeric count into 0, which skips the section
                    ' body. Example: a count of 2 reads 2 × 5 = 10 course lines.
                    clubct = Val(reader.ReadLine())
                    If clubct <> 0 Then
                        For i1 = 1 To clubct
                            For i2 = 0 To 4
                                strResult = reader.ReadLine()
                                strTemp = strResult.Split(sCol)
                                ' Each course line needs at least 10 comma fields (0 to 9); a
                                ' shorter line makes strTemp(i3) go out of range and ends the
                                ' import in the Catch. Extra fields are ignored.
                                For i3 = 0 To 9
                                    ccData(i1, i3, i2) = strTemp(i3)
                                Next
                            Next

                        Next
                    End If
                End If
                ' Headers are read in a fixed order. If a header line does not match, its section
                ' is skipped with a count of 0, and the next ReadLine treats whatever line follows
                ' as the next header.
                strHozon = reader.ReadLine()
                If strHozon = "ラウンドデータ" Then
                    ' Each round takes 6 lines (record rows 1 to 6). For example, 3 rounds read 18
                    ' lines.
                    playct = Val(reader.ReadLine())
                    If playct <> 0 Then
                        For i1 = 1 To playct
                            For i2 = 1 To 6
                                strResult = reader.ReadLine()
                                strTemp = strResult.Split(sCol)
                                ' Round lines need 28 fields, numbered 0 to 27, and fill field 0
                                ' as well.
                                For i3 = 0 To 27
                                    ppData(i1, i3, i2) = strTemp(i3)
                                Next
                            Next


                        Next

                    End If
                End If
                strHozon = reader.ReadLine()
                If strHozon = "同伴者データ" Then
                    ' Each companion takes exactly one line.
                    dohanct = Val(reader.ReadLine())
                    If dohanct <> 0 Then
                        For i1 = 1 To dohanct

                            strResult = reader.ReadLine()
                            strTemp = strResult.Split(sCol)
                            For i2 = 1 To 8
                                ' File field n-1 goes to dData column n, so the 8 fields fill
                                ' columns 1 to 8 and column 0 is not used.
                                dData(i1, i2) = strTemp(i2 - 1)
                            Next
                        Next
                    End If
                End If

                'ｽｺｱA計算のための設定
                bessco = 200
                ' These values are set again after an import, just as on load, before anything is
                ' redisplayed; the totals MainHyoji adds to start from zero.
                besput = 100
                wossco = 0
                wosput = 0
                ' The running totals are reset together with the best and worst values.
                allscore = 0
                allput = 0

                ' The old rows are removed whether or not the file held rounds.
                DataGridView1.Rows.Clear()
                'コースデータがある場合、表示
                If playct <> 0 Then
                    For i1 = 1 To 4
                        ' The rates are cleared before the display routines run, the same as on
                        ' load.
                        allRitu(i1) = 0
                    Next
                    MainHyoji()
                    totalHyoji()
                End If

                ' The reader is closed before FileWright writes the imported data to the program's
                ' own files.
                reader.Close()
                ' Only an import that went through is saved.
                FileWright()

            Catch ex As Exception
                ' Running out of lines makes ReadLine return Nothing, and the Split fails, which
                ' lands here. Counts already read from the file keep their values, and rows read
                ' so far stay in the arrays, but nothing is written to the data files.
                MessageBox.Show("次のエラーのためインポートすることができません。" & vbCrLf & ex.Message, Dai)

            Finally
                ' 後始末
                If Not reader Is Nothing Then
                    ' After a successful import the reader is already closed; closing it again
                    ' here has no effect, and on an error this is the only close.
                    reader.Close()
                    reader.Dispose()
                End If
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Export writes the same layout that the import handler reads: the header 'コースデータ', a count
    ''' and 5 lines per course; the header 'ラウンドデータ', a count and 6 lines per round; and the header
    ''' '同伴者データ', a count and one line per companion.
    ''' </summary>
    Private Sub popupExport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupExport.Click
        Dim i As Integer, j As Integer
        Dim strText As String
        ' strArray has indexes 0 to 6, enough for course rows 0 to 4 and round rows 1 to 6; each
        ' entry is used only to build the line being written.
        Dim strArray(6) As String

        'データがなければエクスポートはしない
        If playct = 0 Then
            ' Export is refused only when there are no rounds; with rounds present, empty course
            ' and companion sections are still written with a count of 0.
            MessageBox.Show("データがないのでエクスポートできません。", Dai)
            Exit Sub
        End If
        '保存

        Dim sfPath As String

        ' Cancelling the save dialog writes nothing.
        If SaveFileDialog1.ShowDialog() = DialogResult.OK Then
            sfPath = SaveFileDialog1.FileName

            Dim writer As System.IO.StreamWriter = Nothing
            Try
                ' The second argument False overwrites any existing file instead of appending to
                ' it.
                writer = New System.IO.StreamWriter(sfPath, False, System.Text.Encoding.GetEncoding("Shift_JIS"))

                writer.WriteLine("コースデータ")
                'コースデータの書込み
                If clubct <> 0 Then
                    writer.WriteLine(clubct)
                    For i = 1 To clubct
                        For j = 0 To 4

                            ' Ten fields (0 to 9) joined by commas, the same number the import
                            ' expects per course line.
                            strArray(j) = ccData(i, 0, j) + "," + ccData(i, 1, j) + "," + ccData(i, 2, j) + "," + ccData(i, 3, j) + "," + ccData(i, 4, j) + "," + ccData(i, 5, j) + "," + ccData(i, 6, j) + "," + ccData(i, 7, j) + "," + ccData(i, 8, j) + "," + ccData(i, 9, j)

                            writer.WriteLine(strArray(j))

                        Next
                    Next
                Else
                    ' A count of 0 keeps the layout intact so the import still finds the next
                    ' header on the following line.
                    writer.WriteLine(0)
                End If
                writer.WriteLine("ラウンドデータ")
                'ラウンドデータの書込み
                If playct <> 0 Then
                    ' Example: 3 courses, 10 rounds and 2 companions give 17 + 62 + 4 = 83 lines
                    ' in all.
                    writer.WriteLine(playct)
                    For i = 1 To playct
                        For j = 1 To 6
                            ' Fields 0 to 27 are written for each of record rows 1 to 6, so every
                            ' line carries the 28 fields the import reads.
                            strArray(j) = ppData(i, 0, j) + "," + ppData(i, 1, j) + "," + ppData(i, 2, j) + "," + ppData(i, 3, j) + "," + ppData(i, 4, j) + "," + ppData(i, 5, j) + "," + ppData(i, 6, j) + "," + ppData(i, 7, j) + "," + ppData(i, 8, j) + "," + ppData(i, 9, j) + "," + ppData(i, 10, j) + "," + ppData(i, 11, j) + "," + ppData(i, 12, j) + "," + ppData(i, 13, j) + "," + ppData(i, 14, j) + "," + ppData(i, 15, j) + "," + ppData(i, 16, j) + "," + ppData(i, 17, j) + "," + ppData(i, 18, j) + "," + ppData(i, 19, j) + "," + ppData(i, 20, j) + "," + ppData(i, 21, j) + "," + ppData(i, 22, j) + "," + ppData(i, 23, j) + "," + ppData(i, 24, j) + "," + ppData(i, 25, j) + "," + ppData(i, 26, j) + "," + ppData(i, 27, j)

                            writer.WriteLine(strArray(j))

                        Next

                    Next
                Else
                    writer.WriteLine(0)
                End If
                writer.WriteLine("同伴者データ")

                '同伴者データの書込み
                If dohanct <> 0 Then
                    writer.WriteLine(dohanct)
                    For i = 1 To dohanct
                        ' Only dData columns 1 to 8 are written, matching the one-position shift
                        ' the import applies.
                        strText = dData(i, 1) + "," + dData(i, 2) + "," + dData(i, 3) + "," + dData(i, 4) + "," + dData(i, 5) + "," + dData(i, 6) + "," + dData(i, 7) + "," + dData(i, 8)
                        writer.WriteLine(strText)
                    Next
                Else
                    writer.WriteLine(0)
                End If
                writer.Close()
                ' Exit Sub still runs the Finally block, where the already-closed writer is closed
                ' and disposed.
                Exit Sub

            Catch ex As Exception
                MessageBox.Show("次のエラーが発生したためエクスポートデータを作成できません。" & vbCrLf & ex.Message, Dai)
                Exit Sub

            Finally
                ' 後始末
                If Not writer Is Nothing Then
                    ' On an error this closes the partly written file; on success it only repeats
                    ' a close that has no effect.
                    writer.Close()
                    writer.Dispose()
                End If
            End Try
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim tsDatalinkid As String
        'リンクをクリックしたときの処理

        tsDatalinkid = LinkLabel1.Links(0).LinkData.ToString
        ' Process.Start receives the string stored in the first link when the form loaded.
        Process.Start(tsDatalinkid)
        'Process.Start(tsDatalinkid)で、標準のWebブラウザが起動する
    End Sub

    ''' <summary>
    ''' Despite the generated name, this handler is wired to popupCourse and only opens
    ''' frmDataimport.
    ''' </summary>
    Private Sub コースデータインポートToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles popupCourse.Click
        frmDataimport.Show()
    End Sub
End Class
