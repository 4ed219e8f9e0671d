' Edits one round, held in the shared pData for record p_id, against the course table ccData and
' the companion table dData. Loading reloads and recomputes the round, lists its companions, and
' fills cascading club, tee, green and course pickers. Picking a course copies nine holes of
' yardage, par and h values into one block of hole boxes, then recomputes. Confirming validates,
' writes pData back into ppData, rebuilds every round's totals, merges the companion grid into
' dData and refreshes the main list. Each change runs store or reload first, then the
' calculations, then the display, in that order.
Option Strict Off
Option Explicit On
Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Order matters here: the round is loaded and computed before dohanHyoji, which filters
    ''' companions by pData(2,1) and pData(4,1). listtoroku then reads cboClub.Text as it stands
    ''' after Hyoji.
    ''' </summary>
    Private Sub frmHensyu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dai + " - スコア編集"

        cDataClear()
        syosai()
        kakuno1()
        CalcSco()
        CalcPar()
        CalcSaveOn()

        Hyoji()
        dohanHyoji()

        listtoroku()

        '同伴者リストボックスにセット
        Dim flg As Boolean
        ' Holds the distinct companion names across all of dData, not just this round. Slots
        ' 1..100 hold the names and slot 0 is unused.
        Dim Dname(100) As String
        Dim nameSu, i, c, a As Integer
        For c = 1 To dohanct
            flg = False
            ' This is a linear duplicate check against the names kept so far. nameSu starts at 0,
            ' so the first record is always added. For example, names A, B, A give Dname(1)=A,
            ' Dname(2)=B and nameSu=2.
            For a = 1 To nameSu
                If dData(c, 4) = Dname(a) Then
                    flg = True
                End If
            Next a
            If flg = False Then
                nameSu = nameSu + 1
                Dname(nameSu) = dData(c, 4)
            End If
        Next c

        If dohanct <> 0 Then
            For i = 1 To nameSu
                Me.cboDname.Items.Add(Dname(i))
            Next i
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds all five pickers from ccData, where each record i is one nine-hole course. In each
    ''' record, (i,1,0) is the club name and (i,2,0) is the value shown in txtrate. (i,1,1) is the
    ''' course name, (i,2,1) the tee and (i,3,1) the green. Layers 2–4 hold per-hole values for
    ''' holes 1–9. The method repeats the cascade of GolfjoSen and the tee and green handlers,
    ''' filtered by whatever the club, tee and green boxes hold now.
    ''' </summary>
    Private Sub listtoroku()
        Dim flg As Boolean
        Dim i, a, pct As Integer

        cboClub.Items.Clear()
        cboTee.Items.Clear()
        cboGreen.Items.Clear()
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()

        ' With no course records, every picker stays empty.
        If clubct = 0 Then
            '登録なし
        Else
            ' The first record seeds the list, so the loop below starts from a one-name list.
            ' Record 1 then matches itself and is skipped.
            club_mei(1) = ccData(1, 1, 0)
            clubsu = 1

            For i = 1 To clubct
                flg = False
                For a = 1 To clubsu
                    If ccData(i, 1, 0) = club_mei(a) Then
                        flg = True
                    End If
                Next
                If flg = False Then
                    clubsu = clubsu + 1
                    club_mei(clubsu) = ccData(i, 1, 0)
                End If
            Next i

            For i = 1 To clubsu
                cboClub.Items.Add(club_mei(i))
            Next

            ' pct counts matching records, not distinct tees, and each new tee is stored at slot
            ' pct, so tee_mei can have gaps. For example, records (A,Blue), (A,Blue), (A,Red)
            ' leave Blue in slot 1 and Red in slot 3. txtrate ends with the value from the club's
            ' last record.
            pct = 0

            For i = 1 To clubct
                flg = False
                If ccData(i, 1, 0) = cboClub.Text Then
                    pct = pct + 1
                    txtrate.Text = ccData(i, 2, 0)
                    For a = 1 To pct
                        If tee_mei(a) = ccData(i, 2, 1) Then
                            flg = True
                        End If
                    Next a
                    If flg = False Then
                        tee_mei(pct) = ccData(i, 2, 1)
                        cboTee.Items.Add(ccData(i, 2, 1))
                    End If
                End If
            Next i

            ' Greens use the same pattern, narrowed to records that match both the club and the
            ' tee.
            pct = 0
            For i = 1 To clubct
                flg = False
                If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text Then
                    pct = pct + 1
                    For a = 1 To pct
                        If green_mei(a) = ccData(i, 3, 1) Then
                            flg = True
                        End If
                    Next a
                    If flg = False Then
                        green_mei(pct) = ccData(i, 3, 1)
                        cboGreen.Items.Add(ccData(i, 3, 1))
                    End If
                End If
            Next i

            ' Every record that matches the club, tee and green is one course choice. The same
            ' list feeds all three course pickers, so any course can go into any nine-hole block.
            pct = 0
            For i = 1 To clubct
                If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text And ccData(i, 3, 1) = cboGreen.Text Then
                    pct = pct + 1
                    half_mei(pct) = ccData(i, 1, 1)
                    course1.Items.Add(ccData(i, 1, 1))
                    course2.Items.Add(ccData(i, 1, 1))
                    course3.Items.Add(ccData(i, 1, 1))
                End If
            Next i
        End If
    End Sub

    Private Sub cboClub_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboClub.SelectedIndexChanged
        GolfjoSen()
    End Sub
    ''' <summary>
    ''' On a club change, everything below the club is blanked and tees are relisted for the new
    ''' club. Yard, par and h boxes are left as they are; they change only when a course is picked.
    ''' </summary>
    Private Sub GolfjoSen()
        'クラブ選択
        Dim i As Integer
        Dim a As Integer
        Dim flg As Boolean
        Dim pct As Integer

        cboTee.Items.Clear()
        cboGreen.Items.Clear()
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()
        txtrate.Text = ""
        cboTee.Text = ""
        cboGreen.Text = ""
        course1.Text = ""
        course2.Text = ""
        course3.Text = ""

        ' Only slots 0–10 are reset. The dedup checks read slots 1..pct, so stale names left from
        ' another club would otherwise hide a matching tee or green.
        For i = 0 To 10
            tee_mei(i) = ""
            green_mei(i) = ""
            half_mei(i) = ""
        Next i

        pct = 0
        For i = 1 To clubct
            flg = False
            If ccData(i, 1, 0) = cboClub.Text Then
                pct = pct + 1
                txtrate.Text = ccData(i, 2, 0)
                For a = 1 To pct
                    If tee_mei(a) = ccData(i, 2, 1) Then
                        flg = True
                    End If
                Next a
                If flg = False Then
                    tee_mei(pct) = ccData(i, 2, 1)
                    cboTee.Items.Add(ccData(i, 2, 1))
                End If
            End If
        Next i

    End Sub
    ''' <summary>
    ''' On a tee change, greens and courses are cleared and greens are relisted for the current club
    ''' and tee. This uses the same match-count slotting as the tee list.
    ''' </summary>
    Private Sub cboTee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboTee.SelectedIndexChanged
        'ティー選択
        Dim i As Integer
        Dim a As Integer
        Dim flg As Boolean
        Dim pct As Integer
        cboGreen.Items.Clear()
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()
        cboGreen.Text = ""
        course1.Text = ""
        course2.Text = ""
        course3.Text = ""

        For i = 0 To 10
            green_mei(i) = ""
        Next i

        pct = 0
        For i = 1 To clubct
            flg = False
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text Then
                pct = pct + 1
                For a = 1 To pct
                    If green_mei(a) = ccData(i, 3, 1) Then
                        flg = True
                    End If
                Next a
                If flg = False Then
                    green_mei(pct) = ccData(i, 3, 1)
                    cboGreen.Items.Add(ccData(i, 3, 1))
                End If
            End If
        Next i

    End Sub
    ''' <summary>
    ''' On a green change, courses are relisted for the chosen club, tee and green, with half_mei
    ''' numbered from 1 in match order.
    ''' </summary>
    Private Sub cboGreen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboGreen.SelectedIndexChanged
        'グリーン選択
        Dim i As Integer
        Dim pct As Integer
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()
        course1.Text = ""
        course2.Text = ""
        course3.Text = ""

        pct = 0
        For i = 1 To clubct
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text And ccData(i, 3, 1) = cboGreen.Text Then
                pct = pct + 1
                half_mei(pct) = ccData(i, 1, 1)
                course1.Items.Add(ccData(i, 1, 1))
                course2.Items.Add(ccData(i, 1, 1))
                course3.Items.Add(ccData(i, 1, 1))
            End If
        Next i
    End Sub
    ''' <summary>
    ''' For the front block, finds the ccData record for the picked course under the current club,
    ''' tee and green. Layer 2 goes into yard1–9, layer 3 into par1–9 and layer 4 into h1–h9.
    ''' </summary>
    Private Sub course1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles course1.SelectedIndexChanged
        For i As Integer = 1 To clubct
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 1, 1) = course1.Text And ccData(i, 2, 1) = cboTee.Text And ccData(i, 3, 1) = cboGreen.Text Then
                '前半
                yard1.Text = ccData(i, 1, 2) : yard2.Text = ccData(i, 2, 2) : yard3.Text = ccData(i, 3, 2) : yard4.Text = ccData(i, 4, 2) : yard5.Text = ccData(i, 5, 2)
                yard6.Text = ccData(i, 6, 2) : yard7.Text = ccData(i, 7, 2) : yard8.Text = ccData(i, 8, 2) : yard9.Text = ccData(i, 9, 2)
                par1.Text = ccData(i, 1, 3) : par2.Text = ccData(i, 2, 3) : par3.Text = ccData(i, 3, 3) : par4.Text = ccData(i, 4, 3) : par5.Text = ccData(i, 5, 3)
                par6.Text = ccData(i, 6, 3) : par7.Text = ccData(i, 7, 3) : par8.Text = ccData(i, 8, 3) : par9.Text = ccData(i, 9, 3)
                h1.Text = ccData(i, 1, 4) : h2.Text = ccData(i, 2, 4) : h3.Text = ccData(i, 3, 4) : h4.Text = ccData(i, 4, 4) : h5.Text = ccData(i, 5, 4)
                h6.Text = ccData(i, 6, 4) : h7.Text = ccData(i, 7, 4) : h8.Text = ccData(i, 8, 4) : h9.Text = ccData(i, 9, 4)
                ' Writes the selection into pData before GolfjoSyutoku and the recalculation, so
                ' they work on the new course. Club, tee and green go into column 1, and the
                ' course name into row 1 of column 2. If several records match, each one reruns
                ' the full copy and recalculation, and the last one wins.
                pData(4, 1) = cboClub.Text
                pData(5, 1) = cboTee.Text
                pData(6, 1) = cboGreen.Text
                pData(1, 2) = course1.Text
                GolfjoSyutoku()
                CalcSco()
                CalcPar()
                CalcSaveOn()
                Hyoji()
            End If
        Next i
    End Sub
    ''' <summary>
    ''' Works the same way as course1, but for holes 10–18, and stores the course name in
    ''' pData(2,2).
    ''' </summary>
    Private Sub course2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles course2.SelectedIndexChanged
        For i As Integer = 1 To clubct
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 1, 1) = course2.Text And ccData(i, 2, 1) = cboTee.Text And ccData(i, 3, 1) = cboGreen.Text Then
                '後半
                yard10.Text = ccData(i, 1, 2) : yard11.Text = ccData(i, 2, 2) : yard12.Text = ccData(i, 3, 2) : yard13.Text = ccData(i, 4, 2) : yard14.Text = ccData(i, 5, 2)
                yard15.Text = ccData(i, 6, 2) : yard16.Text = ccData(i, 7, 2) : yard17.Text = ccData(i, 8, 2) : yard18.Text = ccData(i, 9, 2)
                par10.Text = ccData(i, 1, 3) : par11.Text = ccData(i, 2, 3) : par12.Text = ccData(i, 3, 3) : par13.Text = ccData(i, 4, 3) : par14.Text = ccData(i, 5, 3)
                par15.Text = ccData(i, 6, 3) : par16.Text = ccData(i, 7, 3) : par17.Text = ccData(i, 8, 3) : par18.Text = ccData(i, 9, 3)
                h10.Text = ccData(i, 1, 4) : h11.Text = ccData(i, 2, 4) : h12.Text = ccData(i, 3, 4) : h13.Text = ccData(i, 4, 4) : h14.Text = ccData(i, 5, 4)
                h15.Text = ccData(i, 6, 4) : h16.Text = ccData(i, 7, 4) : h17.Text = ccData(i, 8, 4) : h18.Text = ccData(i, 9, 4)
                pData(4, 1) = cboClub.Text
                pData(5, 1) = cboTee.Text
                pData(6, 1) = cboGreen.Text
                pData(2, 2) = course2.Text
                GolfjoSyutoku()
                CalcSco()
                CalcPar()
                CalcSaveOn()
                Hyoji()

            End If
        Next i

    End Sub
    ''' <summary>
    ''' Works the same way as course1, but for holes 19–27, and stores the course name in
    ''' pData(3,2).
    ''' </summary>
    Private Sub course3_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles course3.SelectedIndexChanged
        For i As Integer = 1 To clubct
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 1, 1) = course3.Text And ccData(i, 2, 1) = cboTee.Text And ccData(i, 3, 1) = cboGreen.Text Then
                yard19.Text = ccData(i, 1, 2) : yard20.Text = ccData(i, 2, 2) : yard21.Text = ccData(i, 3, 2) : yard22.Text = ccData(i, 4, 2) : yard23.Text = ccData(i, 5, 2)
                yard24.Text = ccData(i, 6, 2) : yard25.Text = ccData(i, 7, 2) : yard26.Text = ccData(i, 8, 2) : yard27.Text = ccData(i, 9, 2)
                par19.Text = ccData(i, 1, 3) : par20.Text = ccData(i, 2, 3) : par21.Text = ccData(i, 3, 3) : par22.Text = ccData(i, 4, 3) : par23.Text = ccData(i, 5, 3)
                par24.Text = ccData(i, 6, 3) : par25.Text = ccData(i, 7, 3) : par26.Text = ccData(i, 8, 3) : par27.Text = ccData(i, 9, 3)
                h19.Text = ccData(i, 1, 4) : h20.Text = ccData(i, 2, 4) : h21.Text = ccData(i, 3, 4) : h22.Text = ccData(i, 4, 4) : h23.Text = ccData(i, 5, 4)
                h24.Text = ccData(i, 6, 4) : h25.Text = ccData(i, 7, 4) : h26.Text = ccData(i, 8, 4) : h27.Text = ccData(i, 9, 4)
                pData(4, 1) = cboClub.Text
                pData(5, 1) = cboTee.Text
                pData(6, 1) = cboGreen.Text
                pData(3, 2) = course3.Text
                GolfjoSyutoku()
                CalcSco()
                CalcPar()
                CalcSaveOn()
                Hyoji()
            End If
        Next i
    End Sub
    Private Sub ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ok.Click
        Dim k As Integer
        Dim i, j, m, n, t As Integer
        Dim work As Integer

        ' Stores, recomputes and redisplays first, so that kakunin checks the values now on the
        ' form.
        Kakuno()
        CalcSco()
        CalcPar()
        CalcSaveOn()
        Hyoji()

        kakunin()
        ' If datachk is set, the form stays open and nothing is written.
        If datachk = True Then
            MessageBox.Show("すべて記入されていません。空いてる箇所を記入してください。")
            Exit Sub
        End If

        ' Copies rows 0–27 and columns 0–6 of pData into the p_id slot of ppData.
        For a As Integer = 0 To 6
            For b As Integer = 0 To 27
                ppData(p_id, b, a) = pData(b, a)
            Next b
        Next a

        ' t keeps the edited record's index because the loop below reuses p_id, which ends equal
        ' to playct.
        t = p_id
        '名前、ハンデをもとにデータ登録
        bessco = 200
        besput = 100
        wossco = 0
        wosput = 0
        allscore = 0
        allput = 0
        For a As Integer = 1 To 4
            allRitu(a) = 0
        Next a
        'プレー者内を日付順にソートする
        pSort()
        For i = 1 To playct
            p_id = i
            syosai()
            CalcSco()
            CalcPar()
            CalcSaveOn()
            CalcBeswos()
            CalcTotalSaveOn()
        Next i

        totalHyoji()

        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True

        '同伴者データ登録
        Dim dd(5) As String
        ' Grid rows 0..dohanNo(0)-1 line up with dData records dohanNo(1..), in the order
        ' dohanHyoji added them. Grid columns 0–3 and 5 go to fields 4–8; column 4 is a computed
        ' sum and is not stored. Date and club are rewritten so the rows follow any change of day
        ' or club.
        For i = 1 To dohanNo(0)
            dd(1) = dgvDohan.Item(0, i - 1).Value
            If dd(1) <> dData(dohanNo(i), 4) Then
                dData(dohanNo(i), 4) = dd(1)
            End If
            dd(2) = dgvDohan.Item(1, i - 1).Value
            If dd(2) <> dData(dohanNo(i), 5) Then
                dData(dohanNo(i), 5) = dd(2)
            End If
            dd(3) = dgvDohan.Item(2, i - 1).Value
            If dd(3) <> dData(dohanNo(i), 6) Then
                dData(dohanNo(i), 6) = dd(3)
            End If
            dd(4) = dgvDohan.Item(3, i - 1).Value
            If dd(4) <> dData(dohanNo(i), 7) Then
                dData(dohanNo(i), 7) = dd(4)
            End If
            dd(5) = dgvDohan.Item(5, i - 1).Value
            If dd(5) <> dData(dohanNo(i), 8) Then
                dData(dohanNo(i), 8) = dd(5)
            End If

            dData(dohanNo(i), 2) = p_day.Value.ToShortDateString
            dData(dohanNo(i), 3) = cboClub.Text
        Next i

        ' Deletion indexes in Docl are sorted descending with an exchange sort. Removing a higher
        ' record first then never shifts a lower one that is still waiting.
        For j = 1 To DoClesu - 1
            For k = j + 1 To DoClesu
                If Docl(j) < Docl(k) Then
                    work = Docl(j)
                    Docl(j) = Docl(k)
                    Docl(k) = work
                End If
            Next k
        Next j
        ' Each delete moves the records above it down one slot for fields 1–8, blanks the last
        ' slot and lowers dohanct. For example, with dohanct 6 and Docl {5,2}: removing 5 moves 6
        ' to 5, and removing 2 moves 3–5 to 2–4, leaving 4. Field 1 moves with its record and is
        ' not renumbered.
        For i = 1 To DoClesu
            For m = Docl(i) To dohanct - 1
                For n = 1 To 8
                    dData(m, n) = dData(m + 1, n)
                Next n
            Next m

            For n = 1 To 8
                dData(dohanct, n) = ""
            Next n

            dohanct = dohanct - 1
        Next i

        ' New companions are the grid rows after the existing ones, at row index dohanNo(0)+i-1.
        ' Each is appended after the last record, with field 1 set to the new count as text.
        If dsu <> 0 Then
            For i = 1 To dsu
                dohanct = dohanct + 1
                dData(dohanct, 1) = CStr(dohanct)
                dData(dohanct, 2) = p_day.Value.ToShortDateString
                dData(dohanct, 3) = cboClub.Text
                dData(dohanct, 4) = dgvDohan.Item(0, i + dohanNo(0) - 1).Value
                dData(dohanct, 5) = dgvDohan.Item(1, i + dohanNo(0) - 1).Value
                dData(dohanct, 6) = dgvDohan.Item(2, i + dohanNo(0) - 1).Value
                dData(dohanct, 7) = dgvDohan.Item(3, i + dohanNo(0) - 1).Value
                dData(dohanct, 8) = dgvDohan.Item(5, i + dohanNo(0) - 1).Value
            Next i
        End If

        '同伴者をソートする
        dSort()

        'フォームメインのリストをクリア
        frmMain.DataGridView1.Rows.Clear()

        'データを再表示
        MainHyoji()


        ' Reselects the edited round in the main grid. When jun is 0 it uses row t-1; otherwise
        ' the row is counted from the end, so playct 10 and t 3 select row 7.
        If jun = 0 Then
            frmMain.DataGridView1.CurrentCell = frmMain.DataGridView1.Item(0, t - 1)
        Else
            frmMain.DataGridView1.CurrentCell = frmMain.DataGridView1.Item(0, playct - t)
        End If

        Me.Close()
    End Sub
    ''' <summary>
    ''' Lists the companions whose date (field 2) equals pData(2,1) and whose club (field 3) equals
    ''' pData(4,1). Each record index is saved in dohanNo(1..) and the count in dohanNo(0), which
    ''' ok_Click uses to map grid rows back to dData.
    ''' </summary>
    Private Sub dohanHyoji()

        Dim i, a As Integer
        Dim r As Integer

        For i = 1 To dohanct
            If pData(2, 1) = dData(i, 2) And pData(4, 1) = dData(i, 3) Then
                a = a + 1
                dohanNo(a) = i
                r = Me.dgvDohan.Rows.Add
                Me.dgvDohan.Item(0, r).Value = dData(i, 4)
                Me.dgvDohan.Item(1, r).Value = dData(i, 5)
                Me.dgvDohan.Item(2, r).Value = dData(i, 6)
                Me.dgvDohan.Item(3, r).Value = dData(i, 7)
                ' Column 4 sums fields 5–7 with Val. Blank or non-numeric text counts as 0, and
                ' only leading digits count, so "12a" gives 12.
                Me.dgvDohan.Item(4, r).Value = Val(dData(i, 5)) + Val(dData(i, 6)) + Val(dData(i, 7))
                Me.dgvDohan.Item(5, r).Value = dData(i, 8)
            End If
        Next i
        dohanNo(0) = a
    End Sub

End Class
