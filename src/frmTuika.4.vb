' Builds the score-entry form, in which a round is added by picking a club, tee, green and up to
' three halves from course rows already held in ccData, plus optional companion rows. The pickers
' cascade: club, then tee, then green, then the three course boxes. Each level clears and refills
' the levels below it, and a course choice fills nine holes of yardage, par and the h fields along
' with their totals. ok_Click runs Kakuno and the Calc routines and then tests datachk. Only when
' datachk is False does it store pData as a new round, append unseen course blocks from cData to
' ccData, rerun every stored round, register companions and refresh the main form.
Option Explicit On

Partial Public Class frmTuika
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' On load, the form title is set from Dai, the shared pData and cData grids are blanked, and
    ''' the companion and club boxes are filled from the data already stored.
    ''' </summary>
    Private Sub frmTuika_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load

        Dim dohan_id As Integer '同伴ID
        Dim shozoku As Boolean

        Dim i, j As Integer

        '変数やコントロールの初期化

        Me.Text = Dai & " - スコア追加"

        ' All 28 rows and 7 columns of pData are set to empty strings so the new entry starts
        ' blank.
        For i = 0 To 27   'ハーフ構成
            For j = 0 To 6
                pData(i, j) = ""
            Next j
        Next i

        ' cData has rows 0 to 9 and columns 0 to 14; ok_Click later reads it as three blocks of
        ' five columns, with rows 1 to 9 as holes.
        For i = 0 To 9 '組み合わせ（コース構成）
            For j = 0 To 14
                cData(i, j) = ""
            Next j
        Next i

        ' Builds a duplicate-free list of companion names from column 4 of dData, in first-seen
        ' order; for names A, B, A, kuaka ends at 2 with tmp_doha(1)=A and tmp_doha(2)=B. The
        ' arrays are 1-based, so slot 0 is never used, and kuaka starts at 0 so the inner loop
        ' does not run for the first row.
        Dim kuaka As Integer
        Dim tmp_doha(100) As Object
        For i = 1 To dohanct
            shozoku = False
            For dohan_id = 1 To kuaka
                If dData(i, 4) = tmp_doha(dohan_id) Then
                    shozoku = True
                End If
            Next
            If shozoku = False Then
                kuaka = kuaka + 1
                tmp_doha(kuaka) = dData(i, 4)
            End If
        Next i

        If dohanct <> 0 Then
            For dohan_id = 1 To kuaka
                cboDname.Items.Add(tmp_doha(dohan_id))
            Next
        End If

        ' The club box is filled here, and choosing a club there starts the tee, green and course
        ' cascade.
        Call ClubList()
        ' The link covers the first 17 characters of the label text and is shown as already
        ' visited.
        LinkLabel1.Links.Add(0, 17, "www.golfmanual.example/manual/manual-2.html")
        LinkLabel1.LinkVisited = True

    End Sub

    ''' <summary>
    ''' Rebuilds club_mei as a 1-based list of the distinct club names taken from field 0 at hole
    ''' index 1 of every ccData row, and sets clubsu to their count; cboClub then shows them in that
    ''' order.
    ''' </summary>
    Private Sub ClubList()

        Dim c, d As Integer
        Dim shozoku As Boolean

        cboClub.Items.Clear()
        clubsu = 0

        If clubct <> 0 Then
            ' The first row's name is placed before the loop, so when row 1 is scanned it is found
            ' as a duplicate and is not added twice.
            club_mei(1) = ccData(1, 1, 0)
            clubsu = 1
            For c = 1 To clubct
                shozoku = False
                For d = 1 To clubsu
                    If ccData(c, 1, 0) = club_mei(d) Then
                        shozoku = True
                    End If
                Next d
                If shozoku = False Then
                    clubsu = clubsu + 1
                    club_mei(clubsu) = ccData(c, 1, 0)
                End If
            Next c
        End If

        If clubct <> 0 Then
            For c = 1 To clubsu
                cboClub.Items.Add(club_mei(c))
            Next
        End If
    End Sub

    ''' <summary>
    ''' A new club resets everything below it through GolfjoSen.
    ''' </summary>
    Private Sub cboClub_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                Handles cboClub.SelectedIndexChanged
        Call GolfjoSen()
    End Sub

    ''' <summary>
    ''' Clears tee, green, course boxes and the rate box, then lists each distinct tee (field 1,
    ''' hole index 2) among the rows whose club name equals cboClub.Text.
    ''' </summary>
    Private Sub GolfjoSen()

        Dim i, j, k As Integer
        Dim shozoku As Boolean

        cboTee.Items.Clear()
        cboGreen.Items.Clear()
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()

        txtRate.Text = ""
        cboTee.Text = ""
        cboGreen.Text = ""
        course1.Text = ""
        course2.Text = ""
        course3.Text = ""

        ' Slots 0 to 10 of the three name arrays are blanked, so comparisons in the duplicate
        ' check start from empty strings.
        For i = 0 To 10
            tee_mei(i) = ""
            green_mei(i) = ""
            half_mei(i) = ""
        Next i

        k = 0
        For i = 1 To clubct
            shozoku = False
            If ccData(i, 1, 0) = cboClub.Text Then
                k = k + 1
                ' txtRate is overwritten on each matching row, so it ends with field 0 at hole
                ' index 2 of the last matching row.
                txtRate.Text = ccData(i, 2, 0)
                ' k counts matching rows rather than distinct tees, and a tee is stored at slot k
                ' only when none of slots 1 to k already holds it.
                For j = 1 To k
                    If tee_mei(j) = ccData(i, 2, 1) Then
                        shozoku = True
                    End If
                Next j
                If shozoku = False Then
                    tee_mei(k) = ccData(i, 2, 1)
                    cboTee.Items.Add(ccData(i, 2, 1))
                End If
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Once a tee is chosen, the green list is rebuilt from rows that match both club and tee; the
    ''' green name is field 1 at hole index 3, and it is kept once per distinct value.
    ''' </summary>
    Private Sub cboTee_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                Handles cboTee.SelectedIndexChanged

        Dim i, j, k As Integer
        Dim shozoku As Boolean
        Dim boolWork As Boolean

        boolWork = False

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

        k = 0
        For i = 1 To clubct
            shozoku = False
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text Then
                k = k + 1
                For j = 1 To k
                    If green_mei(j) = ccData(i, 3, 1) Then
                        shozoku = True
                    End If
                Next j
                If shozoku = False Then
                    green_mei(k) = ccData(i, 3, 1)
                    cboGreen.Items.Add(ccData(i, 3, 1))
                End If
                ' boolWork records whether any row matched club and tee, and it decides whether
                ' the fixed fallback below is used.
                boolWork = True
            End If
        Next i

        ' When nothing is stored for this club and tee pair, two fixed green choices are offered
        ' so that a new course can still be entered.
        If boolWork = False Then
            cboGreen.Items.Add("ベント")
            cboGreen.Items.Add("コーライ")
        End If

    End Sub

    ''' <summary>
    ''' With club, tee and green chosen, each matching row's half name (field 1, hole index 1) is
    ''' added to all three course boxes, so any half can be used in any of the three slots.
    ''' </summary>
    Private Sub cboGreen_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                    Handles cboGreen.SelectedIndexChanged

        Dim i, k As Integer
        Dim boolWork As Boolean

        boolWork = False
        course1.Items.Clear()
        course2.Items.Clear()
        course3.Items.Clear()
        course1.Text = ""
        course2.Text = ""
        course3.Text = ""

        k = 0
        For i = 1 To clubct
            If ccData(i, 1, 0) = cboClub.Text And ccData(i, 2, 1) = cboTee.Text _
                        And ccData(i, 3, 1) = cboGreen.Text Then
                k = k + 1
                half_mei(k) = ccData(i, 1, 1)
                course1.Items.Add(ccData(i, 1, 1))
                course2.Items.Add(ccData(i, 1, 1))
                course3.Items.Add(ccData(i, 1, 1))
                boolWork = True
            End If
        Next i

        ' With no matching rows, each course box offers only OUT and IN.
        If boolWork = False Then
            course1.Items.Add("OUT")
            course1.Items.Add("IN")
            course2.Items.Add("OUT")
            course2.Items.Add("IN")
            course3.Items.Add("OUT")
            course3.Items.Add("IN")
        End If

    End Sub

    ''' <summary>
    ''' Finds the row that matches club, half name, tee and green, then fills holes 1 to 9 with its
    ''' yardage (field 2), par (field 3) and h value (field 4) for hole indexes 1 to 9.
    ''' </summary>
    Private Sub course1_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                                    Handles course1.SelectedIndexChanged
        Dim c, d As Integer
        Dim yard, par As Integer

        For c = 1 To clubct
            If ccData(c, 1, 0) = cboClub.Text And ccData(c, 1, 1) = course1.Text _
                            And ccData(c, 2, 1) = cboTee.Text _
                                And ccData(c, 3, 1) = cboGreen.Text Then

                yard1.Text = ccData(c, 1, 2)
                yard2.Text = ccData(c, 2, 2)
                yard3.Text = ccData(c, 3, 2)
                yard4.Text = ccData(c, 4, 2)
                yard5.Text = ccData(c, 5, 2)
                yard6.Text = ccData(c, 6, 2)
                yard7.Text = ccData(c, 7, 2)
                yard8.Text = ccData(c, 8, 2)
                yard9.Text = ccData(c, 9, 2)

                par1.Text = ccData(c, 1, 3)
                par2.Text = ccData(c, 2, 3)
                par3.Text = ccData(c, 3, 3)
                par4.Text = ccData(c, 4, 3)
                par5.Text = ccData(c, 5, 3)
                par6.Text = ccData(c, 6, 3)
                par7.Text = ccData(c, 7, 3)
                par8.Text = ccData(c, 8, 3)
                par9.Text = ccData(c, 9, 3)

                h1.Text = ccData(c, 1, 4)
                h2.Text = ccData(c, 2, 4)
                h3.Text = ccData(c, 3, 4)
                h4.Text = ccData(c, 4, 4)
                h5.Text = ccData(c, 5, 4)
                h6.Text = ccData(c, 6, 4)
                h7.Text = ccData(c, 7, 4)
                h8.Text = ccData(c, 8, 4)
                h9.Text = ccData(c, 9, 4)

                ' yard and par are locals that start at 0 on every call; for pars
                ' 4,4,3,5,4,4,3,5,4 the loop gives par_fg 36.
                For d = 1 To 9
                    yard = yard + ccData(c, d, 2)
                    par = par + ccData(c, d, 3)
                Next d

                yard_fg.Text = yard
                par_fg.Text = par

            End If
        Next c

    End Sub

    ''' <summary>
    ''' Same lookup as course1, but the values go to holes 10 to 18 and the totals go to yard_bg and
    ''' par_bg.
    ''' </summary>
    Private Sub course2_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                            Handles course2.SelectedIndexChanged

        Dim c, d As Integer
        Dim yard, par As Integer

        For c = 1 To clubct
            If ccData(c, 1, 0) = cboClub.Text And ccData(c, 1, 1) = course2.Text _
                        And ccData(c, 2, 1) = cboTee.Text _
                            And ccData(c, 3, 1) = cboGreen.Text Then

                yard10.Text = ccData(c, 1, 2)
                yard11.Text = ccData(c, 2, 2)
                yard12.Text = ccData(c, 3, 2)
                yard13.Text = ccData(c, 4, 2)
                yard14.Text = ccData(c, 5, 2)
                yard15.Text = ccData(c, 6, 2)
                yard16.Text = ccData(c, 7, 2)
                yard17.Text = ccData(c, 8, 2)
                yard18.Text = ccData(c, 9, 2)

                par10.Text = ccData(c, 1, 3)
                par11.Text = ccData(c, 2, 3)
                par12.Text = ccData(c, 3, 3)
                par13.Text = ccData(c, 4, 3)
                par14.Text = ccData(c, 5, 3)
                par15.Text = ccData(c, 6, 3)
                par16.Text = ccData(c, 7, 3)
                par17.Text = ccData(c, 8, 3)
                par18.Text = ccData(c, 9, 3)

                h10.Text = ccData(c, 1, 4)
                h11.Text = ccData(c, 2, 4)
                h12.Text = ccData(c, 3, 4)
                h13.Text = ccData(c, 4, 4)
                h14.Text = ccData(c, 5, 4)
                h15.Text = ccData(c, 6, 4)
                h16.Text = ccData(c, 7, 4)
                h17.Text = ccData(c, 8, 4)
                h18.Text = ccData(c, 9, 4)

                For d = 1 To 9
                    yard = yard + ccData(c, d, 2)
                    par = par + ccData(c, d, 3)
                Next d

                yard_bg.Text = yard
                par_bg.Text = par

            End If
        Next c

    End Sub

    ''' <summary>
    ''' Same lookup again, with holes 19 to 27 and totals in yard_eg and par_eg, the third block
    ''' that pData's 28 rows leave room for.
    ''' </summary>
    Private Sub course3_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) _
                                            Handles course3.SelectedIndexChanged

        Dim c, d As Integer, yard, par As Integer

        For c = 1 To clubct
            If ccData(c, 1, 0) = cboClub.Text And ccData(c, 1, 1) = course3.Text _
                        And ccData(c, 2, 1) = cboTee.Text _
                            And ccData(c, 3, 1) = cboGreen.Text Then

                yard19.Text = ccData(c, 1, 2)
                yard20.Text = ccData(c, 2, 2)
                yard21.Text = ccData(c, 3, 2)
                yard22.Text = ccData(c, 4, 2)
                yard23.Text = ccData(c, 5, 2)
                yard24.Text = ccData(c, 6, 2)
                yard25.Text = ccData(c, 7, 2)
                yard26.Text = ccData(c, 8, 2)
                yard27.Text = ccData(c, 9, 2)


                par19.Text = ccData(c, 1, 3)
                par20.Text = ccData(c, 2, 3)
                par21.Text = ccData(c, 3, 3)
                par22.Text = ccData(c, 4, 3)
                par23.Text = ccData(c, 5, 3)
                par24.Text = ccData(c, 6, 3)
                par25.Text = ccData(c, 7, 3)
                par26.Text = ccData(c, 8, 3)
                par27.Text = ccData(c, 9, 3)

                h19.Text = ccData(c, 1, 4)
                h20.Text = ccData(c, 2, 4)
                h21.Text = ccData(c, 3, 4)
                h22.Text = ccData(c, 4, 4)
                h23.Text = ccData(c, 5, 4)
                h24.Text = ccData(c, 6, 4)
                h25.Text = ccData(c, 7, 4)
                h26.Text = ccData(c, 8, 4)
                h27.Text = ccData(c, 9, 4)

                For d = 1 To 9
                    yard = yard + ccData(c, d, 2)
                    par = par + ccData(c, d, 3)
                Next d

                yard_eg.Text = yard
                par_eg.Text = par

            End If
        Next c

    End Sub


    ''' <summary>
    ''' Kakuno and the three Calc routines run before Hyoji and kakunin, and the datachk value they
    ''' leave behind decides whether anything is stored.
    ''' </summary>
    Private Sub ok_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ok.Click
        Dim i, j, k As Integer
        Dim shozoku As Boolean

        'データチェック
        Call Kakuno()

        'スコア集計
        Call CalcSco()
        Call CalcPar()
        Call CalcSaveOn()

        'スコアの保存

        Call Hyoji()
        Call kakunin()

        If datachk = False Then
            ' The new round takes the next slot in ppData, and every cell of pData is copied into
            ' it.
            playct = playct + 1
            For j = 0 To 6
                For i = 0 To 27
                    ppData(playct, i, j) = pData(i, j)
                Next i
            Next j

            '未登録のコースを読み込む
            If clubct = 0 Then
                '入力されたコースを記録
                For i = 0 To 2
                    ' With no stored courses, each of the three cData blocks whose half name (row
                    ' 1, column i*5+1) is not blank becomes a new ccData row.
                    If cData(1, i * 5 + 1) <> "" Then
                        clubct = clubct + 1
                        For j = 0 To 4
                            For k = 1 To 9
                                ' Column i*5+j maps to field j; for example, block i=1 copies
                                ' columns 5 to 9 into fields 0 to 4 for holes 1 to 9.
                                ccData(clubct, k, j) = cData(k, i * 5 + j)
                            Next k
                        Next j
                    End If
                Next i
            Else
                shozoku = False
                For i = 1 To clubct
                    ' A block counts as already stored when club name, half name, tee and green
                    ' all match an existing row; only then is it not appended.
                    If ccData(i, 1, 0) = cData(1, 0) And ccData(i, 1, 1) = cData(1, 1) _
                                                    And ccData(i, 2, 1) = cData(2, 1) _
                                                        And ccData(i, 3, 1) = cData(3, 1) Then
                        shozoku = True
                    End If
                Next i

                If shozoku = False Then
                    clubct = clubct + 1
                    For j = 0 To 4
                        For k = 1 To 9
                            ccData(clubct, k, j) = cData(k, j)
                        Next k
                    Next j
                End If

                shozoku = False
                For i = 1 To clubct
                    If ccData(i, 1, 0) = cData(1, 5) And ccData(i, 1, 1) = cData(1, 6) _
                                                    And ccData(i, 2, 1) = cData(2, 6) _
                                                        And ccData(i, 3, 1) = cData(3, 6) Then
                        shozoku = True
                    End If
                Next i

                If shozoku = False Then
                    clubct = clubct + 1
                    ' The second block is shifted back by 5, so cData column 7 (par) lands in
                    ' field 2.
                    For j = 5 To 9
                        For k = 1 To 9
                            ccData(clubct, k, j - 5) = cData(k, j)
                        Next k
                    Next j
                End If

                '**************************************************************
                shozoku = False

                ' The third block is matched and appended only when its half name at column 11 is
                ' filled.
                If cData(1, 11) <> "" Then
                    For i = 1 To clubct
                        If ccData(i, 1, 0) = cData(1, 10) And ccData(i, 1, 1) = cData(1, 11) _
                                                        And ccData(i, 2, 1) = cData(2, 11) _
                                                            And ccData(i, 3, 1) = cData(3, 11) Then
                            shozoku = True
                        End If
                    Next i

                    If shozoku = False Then
                        clubct = clubct + 1
                        For j = 10 To 14
                            For k = 1 To 9
                                ccData(clubct, k, j - 10) = cData(k, j)
                            Next k
                        Next j
                    End If
                End If
            End If

            ' Turns on both save controls of the main form and sets save to True.
            GolfScore.frmMain.tsbSave.Enabled = True
            GolfScore.frmMain.popupSave.Enabled = True
            save = True

            allscore = 0
            allput = 0
            For i = 1 To 4
                allRitu(i) = 0
            Next i

            '全てのデータのスコア計算
            allscore = 0
            allput = 0
            ' The rounds are put in date order first, so totalHyoji's trend follows the dates.
            Call pSort()

            ' Each stored round from 1 to playct goes through the same chain of calls, with p_id
            ' set to its index first, and totalHyoji follows once the loop is done.
            For i = 1 To playct
                p_id = i

                '集計
                Call syosai()
                Call CalcSco()
                Call CalcPar()
                Call CalcSaveOn()
                Call CalcBeswos()
                Call CalcTotalSaveOn()
            Next i

            Call totalHyoji()

            '同伴者登録
            If dsu <> 0 Then
                For i = 1 To dsu
                    dohanct = dohanct + 1
                    dData(dohanct, 1) = dohanct
                    dData(dohanct, 2) = p_day.Value.ToShortDateString
                    dData(dohanct, 3) = cboClub.Text
                    dData(dohanct, 4) = dgvDohan(0, i - 1).Value
                    dData(dohanct, 5) = dgvDohan(1, i - 1).Value
                    dData(dohanct, 6) = dgvDohan(2, i - 1).Value
                    dData(dohanct, 7) = dgvDohan(3, i - 1).Value
                    ' Grid column 4 holds the computed total and is not stored; dData field 8
                    ' takes column 5 instead.
                    dData(dohanct, 8) = dgvDohan(5, i - 1).Value
                Next
            End If

            '同伴者を日付順にソート（プレイヤーは集計の前にソート済み）
            Call dSort()

            ' The main grid is emptied before MainHyoji refills it, and the form then closes
            ' itself.
            With GolfScore.frmMain
                'サマリの全てをクリア
                .DataGridView1.Rows.Clear()
                Call MainHyoji()

                Close()
            End With

        Else
            MessageBox.Show("すべて記入されていません。空いてる箇所を記入してください。")
        End If

    End Sub

    ''' <summary>
    ''' Appends one companion row and increments dsu, which ok_Click and the KeyUp handler later use
    ''' as the row count.
    ''' </summary>
    Private Sub btnDtoroku_Click(ByVal sender As Object, ByVal e As EventArgs) _
           Handles btnDtoroku.Click
        dsu = dsu + 1

        Dim j As Integer
        j = Me.dgvDohan.Rows.Add()

        dgvDohan(0, j).Value = cboDname.Text
        dgvDohan(1, j).Value = txtDfro.Text
        dgvDohan(2, j).Value = txtDbac.Text
        dgvDohan(3, j).Value = txtDext.Text
        ' Val reads the leading number of each text and gives 0 for blank input, so entries of 40,
        ' 45 and blank give a total of 85.
        dgvDohan(4, j).Value = Val(txtDfro.Text) + Val(txtDbac.Text) + Val(txtDext.Text)
        dgvDohan(5, j).Value = txtPt.Text

        cboDname.Text = ""
        txtDfro.Text = ""
        txtDbac.Text = ""
        txtDext.Text = ""
    End Sub

    ''' <summary>
    ''' After any key press in the grid, column 4 of rows 0 to dsu-1 is recomputed from columns 1 to
    ''' 3, so edited parts update the total.
    ''' </summary>
    Private Sub dgvDohan_Keyup(ByVal sender As Object, ByVal e As KeyEventArgs) _
         Handles dgvDohan.KeyUp
        Dim i As Integer
        For i = 1 To dsu
            dgvDohan(4, i - 1).Value = Val(dgvDohan(1, i - 1).Value) + Val(dgvDohan(2, i - 1).Value) + Val(dgvDohan(3, i - 1).Value)
        Next
    End Sub

End Class
