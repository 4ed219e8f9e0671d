''' <summary>
''' Lets the user browse, add, edit, rename and delete golf-club course rows held in the shared
''' array ccData, where each row from 1 to clubct is one club, half, tee and green combination
''' carrying nine values in each of three value columns. Four list boxes drill down in the order
''' club, half, tee, green: each selection handler fills the next list from ccData, records its
''' index in si and enables the update buttons for that level. Picking a green loads the matching
''' row into the grid through sentaku and keisan and sets cosct to that row. The update buttons
''' rewrite ccData and matching round records in ppData, then Point rebuilds the lists and restores
''' the selection from si. Registering, updating and deleting each end by enabling the main form's
''' save controls and setting save.
''' </summary>
Public Class frmClub
    Dim clData(30, 24) As String '各コースの全データを格納
    ''' <summary>
    ''' Row of ccData loaded by sentaku; 0 means no row is loaded, so 登録 appends a new row instead
    ''' of overwriting one.
    ''' </summary>
    Dim cosct As Integer '選択されたコース番号を入れる
    ''' <summary>
    ''' Distinct club names in order of first appearance in ccData, 1-based, so list item n of
    ''' lboClub is club_mei(n + 1).
    ''' </summary>
    Dim club_mei(100) As String
    ''' <summary>
    ''' half_mei, tee_mei and green_mei hold the names shown in lboHalf, lboTee and lboGreen for the
    ''' current parent selection, also 1-based with slot 0 unused.
    ''' </summary>
    Dim half_mei(10) As String
    Dim tee_mei(10) As String
    Dim green_mei(10) As String
    ''' <summary>
    ''' Selected indices of the club, half, tee and green lists, in that order; the handlers,
    ''' sentaku, the update buttons and Point all look up names through them.
    ''' </summary>
    Dim si(3) As Integer
    ''' <summary>
    ''' True means at least one required field is empty, so False is the state that allows 登録.
    ''' </summary>
    Dim datachk As Boolean 'すべての箇所が記入されたかのチェック
    ''' <summary>
    ''' Depth of the filled name fields set by btnSakujo_Click (1 club only up to 4 with green) and
    ''' read later by sakujo, so sakujo must run after it.
    ''' </summary>
    Dim bb As Integer
    ''' <summary>
    ''' bbb1 to bbb4 record, per depth, whether a round in ppData still uses the selection being
    ''' deleted.
    ''' </summary>
    Dim bbb1 As Boolean
    Dim bbb2 As Boolean
    Dim bbb3 As Boolean
    Dim bbb4 As Boolean
    Private Sub frmClub_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = dai & " - コース新規/更新"

        cboHalf.Items.Add("OUT")
        cboHalf.Items.Add("IN")
        cboTee.Items.Add("フロント")
        cboTee.Items.Add("レディース")
        cboTee.Items.Add("レギュラー")
        cboTee.Items.Add("バック")
        cboTee.Items.Add("フルバック")
        cboGreen.Items.Add("ベント")
        cboGreen.Items.Add("コーライ")
        ' The club list is built before any selection, so the half, tee and green lists start
        ' empty.
        Call ClubList()
        ' Only the first 17 characters of the label text become the link, and the link data added
        ' here is what LinkLabel1_LinkClicked opens.
        LinkLabel1.Links.Add(0, 17, "www.golfhelp.example/manual/manual-3.html")
        LinkLabel1.LinkVisited = True
        ' Update buttons unlock by level: 1 and 2 after a club is picked, 3 after a half, 4 after
        ' a tee, 5 and 6 after a green.
        btnKosin1.Enabled = False
        btnKosin2.Enabled = False
        btnKosin3.Enabled = False
        btnKosin4.Enabled = False
        btnKosin5.Enabled = False
        btnKosin6.Enabled = False
    End Sub
    ''' <summary>
    ''' Fills club_mei and lboClub with each distinct club name from rows 1 to clubct; with clubct 0
    ''' the list is left empty.
    ''' </summary>
    Private Sub ClubList()
        Dim i, j, k As Integer
        Dim f As Boolean
        lboClub.Items.Clear()

        If clubct = 0 Then
        Else
            k = 1
            ' Slot 1 is seeded from row 1, so the loop below finds row 1 already present and never
            ' adds it twice; rows A, B, A give club_mei = A, B with k = 2.
            club_mei(1) = ccData(1, 1, 0)
            For j = 1 To clubct
                f = False
                ' Linear search over the k names stored so far; a name is added only when no
                ' earlier one equals it.
                For i = 1 To k
                    If ccData(j, 1, 0) = club_mei(i) Then
                        f = True
                    End If
                Next i
                If f = False Then
                    k = k + 1
                    club_mei(k) = ccData(j, 1, 0)
                End If
            Next j
            For j = 1 To k
                lboClub.Items.Add(club_mei(j))
            Next j
        End If
    End Sub

    ''' <summary>
    ''' Picking a club clears everything below it, then lists each distinct half name found in that
    ''' club's rows.
    ''' </summary>
    Private Sub lboClub_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboClub.SelectedIndexChanged
        Dim i, j As Integer
        Dim f As Boolean
        lboHalf.Items.Clear()
        lboTee.Items.Clear()
        lboGreen.Items.Clear()
        txtClub.Text = ""
        txtRate.Text = ""
        cboTee.Text = ""
        cboHalf.Text = ""
        cboGreen.Text = ""
        ' Dropping the loaded row here means a 登録 before a green is picked adds a new row.
        cosct = 0
        Call Clear()
        ' Deeper indices are reset because their lists are about to be emptied and refilled.
        For j = 0 To 3
            si(j) = 0
        Next j
        For j = 0 To 10
            half_mei(j) = ""
        Next j
        si(0) = lboClub.SelectedIndex
        txtClub.Text = club_mei(si(0) + 1)
        i = 0
        For j = 1 To clubct
            f = False
            If ccData(j, 1, 0) = club_mei(si(0) + 1) Then
                ' Every matching row overwrites the rate box, so the value from the last such row
                ' is the one shown; btnKosin2 keeps all rows of a club equal.
                txtRate.Text = ccData(j, 2, 0)
                For k As Integer = 1 To i
                    If half_mei(k) = ccData(j, 1, 1) Then
                        f = True
                    End If
                Next k
                If f = False Then
                    i = i + 1
                    half_mei(i) = ccData(j, 1, 1)
                    lboHalf.Items.Add(ccData(j, 1, 1))
                End If
            End If
        Next j
        ' Club name and rate can now be renamed; half, tee, green and the grid wait for deeper
        ' selections.
        btnKosin1.Enabled = True
        btnKosin2.Enabled = True
        btnKosin3.Enabled = False
        btnKosin4.Enabled = False
        btnKosin5.Enabled = False
        btnKosin6.Enabled = False
    End Sub

    ''' <summary>
    ''' Picking a half lists each distinct tee name among rows with the selected club and half.
    ''' </summary>
    Private Sub lboHalf_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboHalf.SelectedIndexChanged
        Dim i, j As Integer
        Dim f As Boolean
        lboTee.Items.Clear()
        lboGreen.Items.Clear()
        cboTee.Text = ""
        cboGreen.Text = ""
        Call Clear()
        For j = 0 To 10
            tee_mei(j) = ""
        Next j
        si(1) = lboHalf.SelectedIndex
        cboHalf.Text = half_mei(si(1) + 1)
        i = 0
        For j = 1 To clubct
            f = False
            ' Both names are looked up through si, so si(0) must still hold the club chosen
            ' earlier.
            If ccData(j, 1, 0) = club_mei(si(0) + 1) And ccData(j, 1, 1) = half_mei(si(1) + 1) Then
                ' i counts the tee names stored, so list item n stays tee_mei(n + 1).
                For k As Integer = 1 To i
                    If tee_mei(k) = ccData(j, 2, 1) Then
                        f = True
                    End If
                Next k
                If f = False Then
                    i = i + 1
                    tee_mei(i) = ccData(j, 2, 1)
                    lboTee.Items.Add(ccData(j, 2, 1))
                End If
            End If
        Next j
        btnKosin3.Enabled = True
        btnKosin4.Enabled = False
        btnKosin5.Enabled = False
        btnKosin6.Enabled = False
    End Sub

    ''' <summary>
    ''' Picking a tee lists green names for the selected club, half and tee.
    ''' </summary>
    Private Sub lboTee_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboTee.SelectedIndexChanged
        Dim i, j As Integer
        lboGreen.Items.Clear()
        cboGreen.Text = ""
        Call Clear()
        For j = 0 To 10
            green_mei(j) = ""
        Next j
        si(2) = lboTee.SelectedIndex
        cboTee.Text = tee_mei(si(2) + 1)
        i = 0
        For j = 1 To clubct
            ' Greens are not deduplicated, so each matching row adds one item and green item n is
            ' the nth matching row.
            If ccData(j, 1, 0) = club_mei(si(0) + 1) And ccData(j, 1, 1) = half_mei(si(1) + 1) And ccData(j, 2, 1) = tee_mei(si(2) + 1) Then
                i = i + 1
                green_mei(i) = ccData(j, 3, 1)
                lboGreen.Items.Add(ccData(j, 3, 1))
            End If
        Next j
        btnKosin4.Enabled = True
        btnKosin5.Enabled = False
        btnKosin6.Enabled = False
    End Sub

    Private Sub lboGreen_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lboGreen.SelectedIndexChanged
        si(3) = lboGreen.SelectedIndex
        cboGreen.Text = green_mei(si(3) + 1)
        ' Loads the grid from the matching row and sets cosct, which btnKosin6 then writes back
        ' to.
        Call sentaku() 'データ取
        btnKosin5.Enabled = True
        btnKosin6.Enabled = True
    End Sub


    ''' <summary>
    ''' Scans all rows for the one whose club, half, tee and green equal the four selected names,
    ''' copies its three value columns into the grid and computes the totals.
    ''' </summary>
    Private Sub sentaku() '選択されたコースの全データを配列に入れる
        Dim i, j, k As Integer
        For i = 1 To clubct
            If ccData(i, 1, 0) = club_mei(si(0) + 1) And ccData(i, 1, 1) = half_mei(si(1) + 1) Then
                If ccData(i, 2, 1) = tee_mei(si(2) + 1) Then
                    If ccData(i, 3, 1) = green_mei(si(3) + 1) Then
                        y1.Text = ccData(i, 1, 2)
                        y2.Text = ccData(i, 2, 2)
                        y3.Text = ccData(i, 3, 2)
                        y4.Text = ccData(i, 4, 2)
                        y5.Text = ccData(i, 5, 2)
                        y6.Text = ccData(i, 6, 2)
                        y7.Text = ccData(i, 7, 2)
                        y8.Text = ccData(i, 8, 2)
                        y9.Text = ccData(i, 9, 2)
                        p1.Text = ccData(i, 1, 3)
                        p2.Text = ccData(i, 2, 3)
                        p3.Text = ccData(i, 3, 3)
                        p4.Text = ccData(i, 4, 3)
                        p5.Text = ccData(i, 5, 3)
                        p6.Text = ccData(i, 6, 3)
                        p7.Text = ccData(i, 7, 3)
                        p8.Text = ccData(i, 8, 3)
                        p9.Text = ccData(i, 9, 3)
                        h1.Text = ccData(i, 1, 4)
                        h2.Text = ccData(i, 2, 4)
                        h3.Text = ccData(i, 3, 4)
                        h4.Text = ccData(i, 4, 4)
                        h5.Text = ccData(i, 5, 4)
                        h6.Text = ccData(i, 6, 4)
                        h7.Text = ccData(i, 7, 4)
                        h8.Text = ccData(i, 8, 4)
                        h9.Text = ccData(i, 9, 4)
                        ' If several rows match, the last one is kept as the loaded row.
                        cosct = i
                    End If
                End If
            End If
        Next i
        Call keisan()
    End Sub

    Private Sub keisan2()
        Dim j As Integer
        Dim pr As Double
        Dim yr As Double

        For j = 0 To 9
            yr = yr + Val(ccData(cosct, j, 2))
            pr = pr + Val(ccData(cosct, j, 3))
        Next j
        yt.Text = yr
        pt.Text = pr
    End Sub

    ''' <summary>
    ''' Sums the nine y boxes into yt and the nine p boxes into pt, reading the boxes rather than
    ''' ccData, so totals follow unsaved edits.
    ''' </summary>
    Private Sub keisan()
        Dim pr As Double
        Dim yr As Double
        Dim prr(9) As String
        Dim yrr(9) As String
        Dim hhh(9) As String
        Dim j As Integer
        yrr(1) = y1.Text
        yrr(2) = y2.Text
        yrr(3) = y3.Text
        yrr(4) = y4.Text
        yrr(5) = y5.Text
        yrr(6) = y6.Text
        yrr(7) = y7.Text
        yrr(8) = y8.Text
        yrr(9) = y9.Text
        prr(1) = p1.Text
        prr(2) = p2.Text
        prr(3) = p3.Text
        prr(4) = p4.Text
        prr(5) = p5.Text
        prr(6) = p6.Text
        prr(7) = p7.Text
        prr(8) = p8.Text
        prr(9) = p9.Text
        hhh(1) = h1.Text
        hhh(2) = h2.Text
        hhh(3) = h3.Text
        hhh(4) = h4.Text
        hhh(5) = h5.Text
        hhh(6) = h6.Text
        hhh(7) = h7.Text
        hhh(8) = h8.Text
        hhh(9) = h9.Text
        ' Val reads a leading number and gives 0 for empty or non-numeric text; nine p boxes of
        ' "4" give pt = 36, and "12a" counts as 12.
        For j = 1 To 9
            yr = yr + Val(yrr(j))
            pr = pr + Val(prr(j))
        Next j
        yt.Text = yr
        pt.Text = pr
    End Sub


    ''' <summary>
    ''' Saves the form into ccData, either into the loaded row cosct or, when none is loaded, into a
    ''' new row clubct + 1.
    ''' </summary>
    Private Sub btnToroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToroku.Click
        ' kinyuKakunin sets datachk, which the branch below reads.
        Call kinyuKakunin()
        If datachk = False Then
            ' With a loaded row, changed names overwrite that row in place instead of adding a
            ' copy.
            If cosct = 0 Then
                clubct = clubct + 1
                cosct = clubct
            End If
            ' Row layout: club name and rate in column 0, half, tee and green in column 1, then
            ' the y, p and h boxes in columns 2, 3 and 4, holes 1 to 9.
            ccData(cosct, 1, 0) = txtClub.Text
            ccData(cosct, 2, 0) = txtRate.Text
            ccData(cosct, 1, 1) = cboHalf.Text
            ccData(cosct, 2, 1) = cboTee.Text
            ccData(cosct, 3, 1) = cboGreen.Text
            ccData(cosct, 1, 2) = y1.Text
            ccData(cosct, 2, 2) = y2.Text
            ccData(cosct, 3, 2) = y3.Text
            ccData(cosct, 4, 2) = y4.Text
            ccData(cosct, 5, 2) = y5.Text
            ccData(cosct, 6, 2) = y6.Text
            ccData(cosct, 7, 2) = y7.Text
            ccData(cosct, 8, 2) = y8.Text
            ccData(cosct, 9, 2) = y9.Text
            ccData(cosct, 1, 3) = p1.Text
            ccData(cosct, 2, 3) = p2.Text
            ccData(cosct, 3, 3) = p3.Text
            ccData(cosct, 4, 3) = p4.Text
            ccData(cosct, 5, 3) = p5.Text
            ccData(cosct, 6, 3) = p6.Text
            ccData(cosct, 7, 3) = p7.Text
            ccData(cosct, 8, 3) = p8.Text
            ccData(cosct, 9, 3) = p9.Text
            ccData(cosct, 1, 4) = h1.Text
            ccData(cosct, 2, 4) = h2.Text
            ccData(cosct, 3, 4) = h3.Text
            ccData(cosct, 4, 4) = h4.Text
            ccData(cosct, 5, 4) = h5.Text
            ccData(cosct, 6, 4) = h6.Text
            ccData(cosct, 7, 4) = h7.Text
            ccData(cosct, 8, 4) = h8.Text
            ccData(cosct, 9, 4) = h9.Text
            ' Only the club list is rebuilt; the half, tee and green lists keep their old items.
            Call ClubList()
            cboHalf.Text = ""
            cboTee.Text = ""
            cboGreen.Text = ""
            Call Clear()
            ' The next 登録 adds a new course unless one is loaded again.
            cosct = 0
            frmMain.tsbSave.Enabled = True
            frmMain.popupSave.Enabled = True
            save = True
            MessageBox.Show("登録を完了しました。")
        Else
            MessageBox.Show("すべて記入されていません。空いてる箇所を記入してください。")
        End If
    End Sub

    ''' <summary>
    ''' Empties the 27 grid boxes and both totals but leaves the name fields and lists untouched.
    ''' </summary>
    Private Sub Clear()
        y1.Text = ""
        y2.Text = ""
        y3.Text = ""
        y4.Text = ""
        y5.Text = ""
        y6.Text = ""
        y7.Text = ""
        y8.Text = ""
        y9.Text = ""
        p1.Text = ""
        p2.Text = ""
        p3.Text = ""
        p4.Text = ""
        p5.Text = ""
        p6.Text = ""
        p7.Text = ""
        p8.Text = ""
        p9.Text = ""
        h1.Text = ""
        h2.Text = ""
        h3.Text = ""
        h4.Text = ""
        h5.Text = ""
        h6.Text = ""
        h7.Text = ""
        h8.Text = ""
        h9.Text = ""
        yt.Text = ""
        pt.Text = ""
    End Sub

    Private Sub btnCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Enter in a name field moves focus to the next tab stop, wrapping from the last control back
    ''' to the first.
    ''' </summary>
    Private Sub txtClub_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtClub.KeyDown, txtRate.KeyDown, cboHalf.KeyDown, cboTee.KeyDown, cboGreen.KeyDown
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Totals are recomputed on every key release, not only on Enter, so yt and pt follow typing.
    ''' </summary>
    Private Sub y1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles y1.KeyUp, y2.KeyUp, y3.KeyUp, y4.KeyUp, y5.KeyUp, y6.KeyUp, y7.KeyUp, y8.KeyUp, y9.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        Call keisan()
    End Sub

    Private Sub p1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles p1.KeyUp, p2.KeyUp, p3.KeyUp, p4.KeyUp, p5.KeyUp, p6.KeyUp, p7.KeyUp, p8.KeyUp, p9.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
        Call keisan()
    End Sub

    ''' <summary>
    ''' The h boxes move focus on Enter but are not totalled, so keisan is not called.
    ''' </summary>
    Private Sub h1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles h1.KeyUp, h2.KeyUp, h3.KeyUp, h4.KeyUp, h5.KeyUp, h6.KeyUp, h7.KeyUp, h8.KeyUp, h9.KeyUp
        If e.KeyCode = Keys.Enter Then
            Me.SelectNextControl(Me.ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Checks the club name, the three name combos and the y and p boxes; the rate box and the h
    ''' boxes are not required.
    ''' </summary>
    Private Sub kinyuKakunin()
        ' Starts as complete, and any empty field below turns it to True.
        datachk = False
        If txtClub.Text = "" Then
            datachk = True
        End If
        If cboHalf.Text = "" Then
            datachk = True
        End If
        If cboTee.Text = "" Then
            datachk = True
        End If
        If cboGreen.Text = "" Then
            datachk = True
        End If
        If y1.Text = "" Then
            datachk = True
        End If
        If y2.Text = "" Then
            datachk = True
        End If
        If y3.Text = "" Then
            datachk = True
        End If
        If y4.Text = "" Then
            datachk = True
        End If
        If y5.Text = "" Then
            datachk = True
        End If
        If y6.Text = "" Then
            datachk = True
        End If
        If y7.Text = "" Then
            datachk = True
        End If
        If y8.Text = "" Then
            datachk = True
        End If
        If y9.Text = "" Then
            datachk = True
        End If
        If p1.Text = "" Then
            datachk = True
        End If
        If p2.Text = "" Then
            datachk = True
        End If
        If p3.Text = "" Then
            datachk = True
        End If
        If p4.Text = "" Then
            datachk = True
        End If
        If p5.Text = "" Then
            datachk = True
        End If
        If p6.Text = "" Then
            datachk = True
        End If
        If p7.Text = "" Then
            datachk = True
        End If
        If p8.Text = "" Then
            datachk = True
        End If
        If p9.Text = "" Then
            datachk = True
        End If
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim t As String
        t = LinkLabel1.Links(0).LinkData.ToString
        System.Diagnostics.Process.Start(t)
    End Sub

    ''' <summary>
    ''' Works out how deep the deletion reaches, refuses it while any round in ppData uses that
    ''' selection, and asks for confirmation before sakujo.
    ''' </summary>
    Private Sub btnSakujo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSakujo.Click
        ' Depth stops at the first empty field, so a filled tee with an empty half still gives
        ' depth 1.
        If Not txtClub.Text = "" Then
            bb = 1
            If Not cboHalf.Text = "" Then
                bb = 2
                If Not cboTee.Text = "" Then
                    bb = 3
                    If Not cboGreen.Text = "" Then
                        bb = 4
                    End If
                End If
            End If
        Else
            MessageBox.Show("選択されていません。")
            Exit Sub
        End If
        ' Flags are cleared on every press so an earlier refused attempt does not block this one.
        bbb1 = False
        bbb2 = False
        bbb3 = False
        bbb4 = False
        ' A round stores its club at (i, 4, 1), up to three half names at (i, 1..3, 2), its tee at
        ' (i, 5, 1) and its green at (i, 6, 1); a match on any of the three halves counts.
        For i As Integer = 1 To playct
            If bb = 4 Then
                If txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 1, 2) And cboTee.Text = ppData(i, 5, 1) And cboGreen.Text = ppData(i, 6, 1) Then
                    bbb4 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 2, 2) And cboTee.Text = ppData(i, 5, 1) And cboGreen.Text = ppData(i, 6, 1) Then
                    bbb4 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 3, 2) And cboTee.Text = ppData(i, 5, 1) And cboGreen.Text = ppData(i, 6, 1) Then
                    bbb4 = True
                End If
            End If
            If bb = 3 Then
                If txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 1, 2) And cboTee.Text = ppData(i, 5, 1) Then
                    bbb3 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 2, 2) And cboTee.Text = ppData(i, 5, 1) Then
                    bbb3 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 3, 2) And cboTee.Text = ppData(i, 5, 1) Then
                    bbb3 = True
                End If
            End If
            If bb = 2 Then
                If txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 1, 2) Then
                    bbb2 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 2, 2) Then
                    bbb2 = True
                ElseIf txtClub.Text = ppData(i, 4, 1) And cboHalf.Text = ppData(i, 3, 2) Then
                    bbb2 = True
                End If
            End If
            If bb = 1 Then
                If txtClub.Text = ppData(i, 4, 1) Then
                    bbb1 = True
                End If
            End If
        Next i
        ' Only the flag for the current depth can be set, so just one message is shown.
        If bbb1 = True Then
            MessageBox.Show(txtClub.Text & "　でプレイされてるデータが残っています。そのデータを削除してからゴルフ場データを削除してください。")
        ElseIf bbb2 = True Then
            MessageBox.Show(txtClub.Text & " " & cboHalf.Text & "　でプレイされてるデータが残っています。そのデータを削除してからゴルフ場データを削除してください。")
        ElseIf bbb3 = True Then
            MessageBox.Show(txtClub.Text & " " & cboHalf.Text & " " & cboTee.Text & "　でプレイされてるデータが残っています。そのデータを削除してからゴルフ場データを削除してください。")
        ElseIf bbb4 = True Then
            MessageBox.Show(txtClub.Text & " " & cboHalf.Text & " " & cboTee.Text & " " & cboGreen.Text & "　でプレイされてるデータが残っています。そのデータを削除してからゴルフ場データを削除してください。")
        Else
            Dim msg As String = "を削除しようとしています。1回削除されますと元には戻りません。よろしいですか？"
            Dim dlgrslt As DialogResult
            Dim ttl As String = "削除"
            Dim btm As MessageBoxButtons = MessageBoxButtons.YesNo
            ' The confirmation shows all four names even when deleting at a shallower depth, where
            ' the deeper ones are empty.
            dlgrslt = MessageBox.Show(txtClub.Text & " " & cboHalf.Text & " " & cboTee.Text & " " & cboGreen.Text & "　" & msg, ttl, btm, MessageBoxIcon.Exclamation)
            If dlgrslt = DialogResult.Yes Then
                Call sakujo()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Deletes every ccData row matching the selection to depth bb, compacting the rows so 1 to
    ''' clubct stay contiguous.
    ''' </summary>
    Private Sub sakujo()
        'ゴルフ場データの削除
        Dim sakujoct As Integer = 0
        Dim i, bangou, j, k, siteiCount As Integer
        Dim hairetuCount As Boolean
        ' Matching rows are marked by replacing their club name with "x" and counted, so the shift
        ' below knows how many passes to make.
        For i = 1 To clubct
            If bb = 4 Then
                If txtClub.Text = ccData(i, 1, 0) And cboHalf.Text = ccData(i, 1, 1) And cboTee.Text = ccData(i, 2, 1) And cboGreen.Text = ccData(i, 3, 1) Then
                    ccData(i, 1, 0) = "x"
                    sakujoct = sakujoct + 1
                End If
            End If
            If bb = 3 Then
                If txtClub.Text = ccData(i, 1, 0) And cboHalf.Text = ccData(i, 1, 1) And cboTee.Text = ccData(i, 2, 1) Then
                    ccData(i, 1, 0) = "x"
                    sakujoct = sakujoct + 1
                End If
            End If
            If bb = 2 Then
                If txtClub.Text = ccData(i, 1, 0) And cboHalf.Text = ccData(i, 1, 1) Then
                    ccData(i, 1, 0) = "x"
                    sakujoct = sakujoct + 1
                End If
            End If
            If bb = 1 Then
                If txtClub.Text = ccData(i, 1, 0) Then
                    ccData(i, 1, 0) = "x"
                    sakujoct = sakujoct + 1
                End If
            End If
        Next i

        ' Each pass finds the first "x" row and shifts every later row down by one; rows A, x, B,
        ' x with clubct 4 become A, B, x after pass 1 and A, B after pass 2.
        For siteiCount = 1 To sakujoct
            hairetuCount = False
            For bangou = 1 To clubct
                If ccData(bangou, 1, 0) = "x" And hairetuCount = False Then
                    hairetuCount = True
                End If
                If hairetuCount = True Then
                    For j = 0 To 4
                        For k = 1 To 9
                            ' Columns 0 to 4 and holes 1 to 9 cover every cell the form writes, so
                            ' a whole row moves at once.
                            ccData(bangou, k, j) = ccData(bangou + 1, k, j)
                        Next k
                    Next j
                End If
            Next bangou
            ' The count drops once per pass, matching the one row removed by each pass.
            clubct = clubct - 1

        Next siteiCount

        Call ClubList()

        lboHalf.Items.Clear()
        lboTee.Items.Clear()
        lboGreen.Items.Clear()
        txtClub.Text = ""
        txtRate.Text = ""
        cboTee.Text = ""
        cboHalf.Text = ""
        cboGreen.Text = ""
        ' Nothing stays loaded after a deletion, so the next 登録 adds a new row.
        cosct = 0
        Call Clear()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Renames the selected club in every ccData row and every round at that club, then rebuilds
    ''' the lists through Point.
    ''' </summary>
    Private Sub btnKosin1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin1.Click
        Dim i As Integer
        For i = 1 To clubct
            ' Matches the old name from club_mei, not the edited text box, so all rows of that
            ' club change together.
            If ccData(i, 1, 0) = club_mei(si(0) + 1) Then
                ccData(i, 1, 0) = txtClub.Text
            End If
        Next i
        For k As Integer = 1 To playct
            If ppData(k, 4, 1) = club_mei(si(0) + 1) Then
                ppData(k, 4, 1) = txtClub.Text
            End If
        Next k
        btnKosin1.Enabled = False
        ' Renaming keeps the club's first-appearance position in ccData, so si(0) still points to
        ' it when Point rebuilds club_mei.
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Copies the rate box into every row of the selected club and into (k, 9, 1) of each round at
    ''' that club.
    ''' </summary>
    Private Sub btnKosin2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin2.Click
        Dim i As Integer
        For i = 1 To clubct
            If ccData(i, 1, 0) = club_mei(si(0) + 1) Then
                ccData(i, 2, 0) = txtRate.Text
            End If
        Next i
        For k As Integer = 1 To playct
            If ppData(k, 4, 1) = club_mei(si(0) + 1) Then
                ppData(k, 9, 1) = txtRate.Text
            End If
        Next k
        btnKosin2.Enabled = False
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Renames the selected half in rows of the selected club and in any of the three half slots of
    ''' that club's rounds.
    ''' </summary>
    Private Sub btnKosin3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin3.Click
        Dim i, k As Integer
        For i = 1 To clubct
            If ccData(i, 1, 0) = club_mei(si(0) + 1) And ccData(i, 1, 1) = half_mei(si(1) + 1) Then
                ccData(i, 1, 1) = cboHalf.Text
            End If
        Next i
        For h As Integer = 1 To playct
            If ppData(h, 4, 1) = club_mei(si(0) + 1) Then
                For k = 1 To 3
                    If ppData(h, k, 2) = half_mei(si(1) + 1) Then
                        ppData(h, k, 2) = cboHalf.Text
                    End If
                Next k
            End If
        Next h
        btnKosin3.Enabled = False
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    Private Sub btnKosin4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin4.Click
        Dim i As Integer
        For i = 1 To clubct
            ' Only rows under the selected half change, so the same tee name under the other half
            ' keeps its old value in ccData.
            If ccData(i, 1, 0) = club_mei(si(0) + 1) And ccData(i, 1, 1) = half_mei(si(1) + 1) And ccData(i, 2, 1) = tee_mei(si(2) + 1) Then
                ccData(i, 2, 1) = cboTee.Text
            End If
        Next i
        ' Rounds are matched on the club and the tee name.
        For k As Integer = 1 To playct
            If ppData(k, 4, 1) = club_mei(si(0) + 1) And ppData(k, 5, 1) = tee_mei(si(2) + 1) Then
                ppData(k, 5, 1) = cboTee.Text
            End If
        Next k
        btnKosin4.Enabled = False
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Renames the green of rows that match all four selected names.
    ''' </summary>
    Private Sub btnKosin5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin5.Click
        Dim i As Integer
        For i = 1 To clubct
            If ccData(i, 1, 0) = club_mei(si(0) + 1) And ccData(i, 1, 1) = half_mei(si(1) + 1) And ccData(i, 2, 1) = tee_mei(si(2) + 1) And ccData(i, 3, 1) = green_mei(si(3) + 1) Then
                ccData(i, 3, 1) = cboGreen.Text
            End If
        Next i
        ' Rounds are matched on the club and the green name.
        For k As Integer = 1 To playct
            If ppData(k, 4, 1) = club_mei(si(0) + 1) And ppData(k, 6, 1) = green_mei(si(3) + 1) Then
                ppData(k, 6, 1) = cboGreen.Text
            End If
        Next k
        btnKosin5.Enabled = False
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Writes the grid back into the row loaded by sentaku; the button is enabled only after a
    ''' green is picked, so cosct points to a loaded row.
    ''' </summary>
    Private Sub btnKosin6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosin6.Click
        ccData(cosct, 1, 2) = y1.Text
        ccData(cosct, 2, 2) = y2.Text
        ccData(cosct, 3, 2) = y3.Text
        ccData(cosct, 4, 2) = y4.Text
        ccData(cosct, 5, 2) = y5.Text
        ccData(cosct, 6, 2) = y6.Text
        ccData(cosct, 7, 2) = y7.Text
        ccData(cosct, 8, 2) = y8.Text
        ccData(cosct, 9, 2) = y9.Text
        ccData(cosct, 1, 3) = p1.Text
        ccData(cosct, 2, 3) = p2.Text
        ccData(cosct, 3, 3) = p3.Text
        ccData(cosct, 4, 3) = p4.Text
        ccData(cosct, 5, 3) = p5.Text
        ccData(cosct, 6, 3) = p6.Text
        ccData(cosct, 7, 3) = p7.Text
        ccData(cosct, 8, 3) = p8.Text
        ccData(cosct, 9, 3) = p9.Text
        ccData(cosct, 1, 4) = h1.Text
        ccData(cosct, 2, 4) = h2.Text
        ccData(cosct, 3, 4) = h3.Text
        ccData(cosct, 4, 4) = h4.Text
        ccData(cosct, 5, 4) = h5.Text
        ccData(cosct, 6, 4) = h6.Text
        ccData(cosct, 7, 4) = h7.Text
        ccData(cosct, 8, 4) = h8.Text
        ccData(cosct, 9, 4) = h9.Text
        btnKosin6.Enabled = False
        Call Point()
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        save = True
    End Sub

    ''' <summary>
    ''' Rebuilds club_mei and the half, tee and green lists from ccData after an update, using the
    ''' indices in si, then reselects the same positions.
    ''' </summary>
    Private Sub Point()
        Dim i, j, k, h As Integer
        Dim f, ff As Boolean
        lboClub.Items.Clear()
        lboHalf.Items.Clear()
        lboTee.Items.Clear()
        lboGreen.Items.Clear()

        If clubct = 0 Then
        Else
            ' Same distinct-name build as ClubList, repeated here because all four lists were
            ' cleared above.
            k = 1
            club_mei(1) = ccData(1, 1, 0)
            For j = 1 To clubct
                f = False
                For i = 1 To k
                    If ccData(j, 1, 0) = club_mei(i) Then
                        f = True
                    End If
                Next i
                If f = False Then
                    k = k + 1
                    club_mei(k) = ccData(j, 1, 0)
                End If
            Next j
            For j = 1 To k
                lboClub.Items.Add(club_mei(j))
            Next j
        End If
        For j = 0 To 10
            half_mei(j) = ""
        Next j
        ' Rebuilds half_mei for the club at si(0) so the tee and green passes below can look names
        ' up through si(1).
        i = 0
        For j = 1 To clubct
            f = False
            If ccData(j, 1, 0) = club_mei(si(0) + 1) Then
                ' As for the tees below, i counts only the names stored.
                For k = 1 To i
                    If half_mei(k) = ccData(j, 1, 1) Then
                        f = True
                    End If
                Next k
                If f = False Then
                    ' Unlike the club handler, the rate is taken from the first row of each new
                    ' half name.
                    txtRate.Text = ccData(j, 2, 0)
                    i = i + 1
                    half_mei(i) = ccData(j, 1, 1)
                    lboHalf.Items.Add(ccData(j, 1, 1))
                End If
            End If
        Next j
        For j = 0 To 10
            tee_mei(j) = ""
        Next j
        i = 0
        For j = 1 To clubct
            ff = False
            If ccData(j, 1, 0) = club_mei(si(0) + 1) And ccData(j, 1, 1) = half_mei(si(1) + 1) Then
                For k = 1 To i
                    If tee_mei(k) = ccData(j, 2, 1) Then
                        ff = True
                    End If
                Next k
                If ff = False Then
                    i = i + 1
                    tee_mei(i) = ccData(j, 2, 1)
                    lboTee.Items.Add(ccData(j, 2, 1))
                End If
            End If
        Next j
        For j = 0 To 10
            green_mei(j) = ""
        Next j
        i = 0
        For j = 1 To clubct
            If ccData(j, 1, 0) = club_mei(si(0) + 1) And ccData(j, 1, 1) = half_mei(si(1) + 1) And ccData(j, 2, 1) = tee_mei(si(2) + 1) Then
                i = i + 1
                green_mei(i) = ccData(j, 3, 1)
                lboGreen.Items.Add(ccData(j, 3, 1))
            End If
        Next j
        ' Selection is restored from club down to green, so each parent is selected before its
        ' child. Setting an index raises the matching SelectedIndexChanged handler, which reloads
        ' the grid. The club handler resets si(1) to si(3), so the wanted values are kept across it.
        Dim wanted() As Integer = CType(si.Clone(), Integer())
        lboClub.SelectedIndex = si(0)
        si = wanted
        lboHalf.SelectedIndex = si(1)
        lboTee.SelectedIndex = si(2)
        lboGreen.SelectedIndex = si(3)
    End Sub
End Class
