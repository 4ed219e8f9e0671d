' Copies the values typed into this score-editing form into two shared two-dimensional string
' arrays, cData for the course layout and pData for the round played, and then refreshes the
' totals and percentage labels. Almost every hole field's key handler calls patturn. That runs
' Kakuno to copy the text, then the calculation routines, then Hyoji to write the results back.
' The order matters because each step reads what the previous one wrote. kakunin checks the copied
' arrays for required blanks and reports through datachk. The cbOb check box switches the o boxes
' on and off.
Option Strict Off
Option Explicit On
Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Copies every input control into cData and pData, overwriting the previous contents, so the
    ''' arrays always mirror the form after each call. cData uses blocks of five rows per nine
    ''' holes: front nine at rows 0 to 3, back nine at rows 5 to 8, the third nine at rows 10 to 13.
    ''' In each block, row base holds club and rate, base+1 holds course name, tee and green, base+2
    ''' holds yards and base+3 holds pars. Yards and pars are indexed by hole 1 to 9. Text is copied
    ''' as is, so blank or non-numeric entries reach the arrays unchanged.
    ''' </summary>
    Private Sub Kakuno()
        '保存データーの表示
        cData(1, 0) = cboClub.Text
        cData(2, 0) = txtrate.Text
        ' Tee and green are shared form-wide, so each nine's header row gets the same two values;
        ' only the course name differs per block.
        cData(1, 1) = course1.Text
        cData(2, 1) = cboTee.Text
        cData(3, 1) = cboGreen.Text
        ' Front-nine yards go to indexes 1 to 9 of row 2, one per hole. For example, yard4 lands
        ' in cData(4, 2).
        cData(1, 2) = yard1.Text
        cData(2, 2) = yard2.Text
        cData(3, 2) = yard3.Text
        cData(4, 2) = yard4.Text
        cData(5, 2) = yard5.Text
        cData(6, 2) = yard6.Text
        cData(7, 2) = yard7.Text
        cData(8, 2) = yard8.Text
        cData(9, 2) = yard9.Text
        cData(1, 3) = par1.Text
        cData(2, 3) = par2.Text
        cData(3, 3) = par3.Text
        cData(4, 3) = par4.Text
        cData(5, 3) = par5.Text
        cData(6, 3) = par6.Text
        cData(7, 3) = par7.Text
        cData(8, 3) = par8.Text
        cData(9, 3) = par9.Text
        'バックコース
        cData(1, 5) = cboClub.Text
        cData(2, 5) = txtrate.Text
        cData(1, 6) = course2.Text
        cData(2, 6) = cboTee.Text
        cData(3, 6) = cboGreen.Text
        cData(1, 7) = yard10.Text
        cData(2, 7) = yard11.Text
        cData(3, 7) = yard12.Text
        cData(4, 7) = yard13.Text
        cData(5, 7) = yard14.Text
        cData(6, 7) = yard15.Text
        cData(7, 7) = yard16.Text
        cData(8, 7) = yard17.Text
        cData(9, 7) = yard18.Text
        cData(1, 8) = par10.Text
        cData(2, 8) = par11.Text
        cData(3, 8) = par12.Text
        cData(4, 8) = par13.Text
        cData(5, 8) = par14.Text
        cData(6, 8) = par15.Text
        cData(7, 8) = par16.Text
        cData(8, 8) = par17.Text
        cData(9, 8) = par18.Text
        'エキストラコース
        cData(1, 10) = cboClub.Text
        cData(2, 10) = txtrate.Text
        cData(1, 11) = course3.Text
        cData(2, 11) = cboTee.Text
        cData(3, 11) = cboGreen.Text
        cData(1, 12) = yard19.Text
        cData(2, 12) = yard20.Text
        cData(3, 12) = yard21.Text
        cData(4, 12) = yard22.Text
        cData(5, 12) = yard23.Text
        cData(6, 12) = yard24.Text
        cData(7, 12) = yard25.Text
        cData(8, 12) = yard26.Text
        cData(9, 12) = yard27.Text
        cData(1, 13) = par19.Text
        cData(2, 13) = par20.Text
        cData(3, 13) = par21.Text
        cData(4, 13) = par22.Text
        cData(5, 13) = par23.Text
        cData(6, 13) = par24.Text
        cData(7, 13) = par25.Text
        cData(8, 13) = par26.Text
        cData(9, 13) = par27.Text

        'プレーデータの表示
        pData(1, 1) = CStr(p_id)
        ' ToShortDateString uses the current culture's short date pattern, so the stored date text
        ' depends on the machine's regional settings.
        pData(2, 1) = p_day.Value.ToShortDateString
        pData(3, 1) = txtMemo.Text
        pData(4, 1) = cboClub.Text
        pData(5, 1) = cboTee.Text
        pData(6, 1) = cboGreen.Text
        pData(7, 1) = cboWeather.Text
        pData(8, 1) = cboWind.Text
        pData(9, 1) = txtrate.Text
        ' The check box is stored as the text "on" or an empty string rather than a Boolean,
        ' matching the all-string array.
        If cbOb.Checked = True Then
            pData(10, 1) = "on"
        Else
            pData(10, 1) = ""
        End If


        '本戦１ｽｺｱ表示
        pData(1, 2) = course1.Text
        ' Unlike cData, pData numbers holes continuously from 1 to 27 across all three nines. Row
        ' 3 is the score, row 4 putts, row 5 the memo and row 6 the o value. For example, sco12
        ' goes to pData(12, 3).
        pData(1, 3) = sco1.Text
        pData(2, 3) = sco2.Text
        pData(3, 3) = sco3.Text
        pData(4, 3) = sco4.Text
        pData(5, 3) = sco5.Text
        pData(6, 3) = sco6.Text
        pData(7, 3) = sco7.Text
        pData(8, 3) = sco8.Text
        pData(9, 3) = sco9.Text
        pData(1, 4) = put1.Text
        pData(2, 4) = put2.Text
        pData(3, 4) = put3.Text
        pData(4, 4) = put4.Text
        pData(5, 4) = put5.Text
        pData(6, 4) = put6.Text
        pData(7, 4) = put7.Text
        pData(8, 4) = put8.Text
        pData(9, 4) = put9.Text
        pData(1, 5) = memo1.Text
        pData(2, 5) = memo2.Text
        pData(3, 5) = memo3.Text
        pData(4, 5) = memo4.Text
        pData(5, 5) = memo5.Text
        pData(6, 5) = memo6.Text
        pData(7, 5) = memo7.Text
        pData(8, 5) = memo8.Text
        pData(9, 5) = memo9.Text
        ' The o boxes are copied even when disabled, so whatever text they hold still reaches row
        ' 6.
        pData(1, 6) = o1.Text
        pData(2, 6) = o2.Text
        pData(3, 6) = o3.Text
        pData(4, 6) = o4.Text
        pData(5, 6) = o5.Text
        pData(6, 6) = o6.Text
        pData(7, 6) = o7.Text
        pData(8, 6) = o8.Text
        pData(9, 6) = o9.Text
        '本戦２ｽｺｱ表示
        pData(2, 2) = course2.Text
        pData(10, 3) = sco10.Text
        pData(11, 3) = sco11.Text
        pData(12, 3) = sco12.Text
        pData(13, 3) = sco13.Text
        pData(14, 3) = sco14.Text
        pData(15, 3) = sco15.Text
        pData(16, 3) = sco16.Text
        pData(17, 3) = sco17.Text
        pData(18, 3) = sco18.Text
        pData(10, 4) = put10.Text
        pData(11, 4) = put11.Text
        pData(12, 4) = put12.Text
        pData(13, 4) = put13.Text
        pData(14, 4) = put14.Text
        pData(15, 4) = put15.Text
        pData(16, 4) = put16.Text
        pData(17, 4) = put17.Text
        pData(18, 4) = put18.Text
        pData(10, 5) = memo10.Text
        pData(11, 5) = memo11.Text
        pData(12, 5) = memo12.Text
        pData(13, 5) = memo13.Text
        pData(14, 5) = memo14.Text
        pData(15, 5) = memo15.Text
        pData(16, 5) = memo16.Text
        pData(17, 5) = memo17.Text
        pData(18, 5) = memo18.Text
        pData(10, 6) = o10.Text
        pData(11, 6) = o11.Text
        pData(12, 6) = o12.Text
        pData(13, 6) = o13.Text
        pData(14, 6) = o14.Text
        pData(15, 6) = o15.Text
        pData(16, 6) = o16.Text
        pData(17, 6) = o17.Text
        pData(18, 6) = o18.Text

        '本戦３ｽｺｱ表示
        pData(3, 2) = course3.Text
        pData(19, 3) = sco19.Text
        pData(20, 3) = sco20.Text
        pData(21, 3) = sco21.Text
        pData(22, 3) = sco22.Text
        pData(23, 3) = sco23.Text
        pData(24, 3) = sco24.Text
        pData(25, 3) = sco25.Text
        pData(26, 3) = sco26.Text
        pData(27, 3) = sco27.Text
        pData(19, 4) = put19.Text
        pData(20, 4) = put20.Text
        pData(21, 4) = put21.Text
        pData(22, 4) = put22.Text
        pData(23, 4) = put23.Text
        pData(24, 4) = put24.Text
        pData(25, 4) = put25.Text
        pData(26, 4) = put26.Text
        pData(27, 4) = put27.Text
        pData(19, 5) = memo19.Text
        pData(20, 5) = memo20.Text
        pData(21, 5) = memo21.Text
        pData(22, 5) = memo22.Text
        pData(23, 5) = memo23.Text
        pData(24, 5) = memo24.Text
        pData(25, 5) = memo25.Text
        pData(26, 5) = memo26.Text
        pData(27, 5) = memo27.Text
        pData(19, 6) = o19.Text
        pData(20, 6) = o20.Text
        pData(21, 6) = o21.Text
        pData(22, 6) = o22.Text
        pData(23, 6) = o23.Text
        pData(24, 6) = o24.Text
        pData(25, 6) = o25.Text
        pData(26, 6) = o26.Text
        pData(27, 6) = o27.Text

    End Sub
    ''' <summary>
    ''' Writes the aggregate values held in the shared fields into display labels. It does not
    ''' compute any totals itself. It only divides some of them to form percentages, so it must run
    ''' after whatever has set gy, gp, gs, gpu and the counters.
    ''' </summary>
    Private Sub Hyoji()


        'スコアの表示
        '合計項目の表示
        yard_fg.Text = CStr(gy(1))
        yard_bg.Text = CStr(gy(2))
        yard_eg.Text = CStr(gy(3))
        par_fg.Text = CStr(gp(1))
        par_bg.Text = CStr(gp(2))
        par_eg.Text = CStr(gp(3))
        sco_fg.Text = CStr(gs(1))
        sco_bg.Text = CStr(gs(2))
        sco_eg.Text = CStr(gs(3))
        put_fg.Text = CStr(gpu(1))
        put_bg.Text = CStr(gpu(2))
        put_eg.Text = CStr(gpu(3))
        ygg.Text = CStr(ggy)
        pgg.Text = CStr(ggp)
        sgg.Text = CStr(ggs)
        pugg.Text = CStr(ggpu)
        'ｽｷｯﾌﾟ・ｵｰｳﾄ


        If tpsco <> 0 Then
            ps.Text = Format(psco / tpsco, "##0.0%")
        End If
        If tbsco <> 0 Then
            bs.Text = Format(bsco / tbsco, "##0.0%")
        End If
        If tpoco <> 0 Then
            po.Text = Format(poco / tpoco, "##0.0%")
        End If
        If tboco <> 0 Then
            bo.Text = Format(boco / tboco, "##0.0%")
        End If



        'デコアチーブの％の表示

        egl.Text = CStr(ea1)
        bar.Text = CStr(ba1)
        par.Text = CStr(pa1)
        bog.Text = CStr(bo1)
        wbg.Text = CStr(wb1)
        tbo.Text = CStr(CShort(tb1 + ij1))
        'ｲｰｸﾞﾙ
        If ea1 <> 0 Then
            eglP.Text = Format((ea1 / (ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1)), "##0.0%")
        Else
            eglP.Text = ""
        End If

        'ﾊﾞｰﾃﾞｨｰ
        If ba1 <> 0 Then
            barP.Text = Format(ba1 / (ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1), "##0.0%")
        Else
            barP.Text = ""
        End If
        '　パー

        If pa1 <> 0 Then
            parP.Text = Format(pa1 / (ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1), "##0.0%")
        Else
            parP.Text = ""
        End If
        'ボギー
        If bo1 <> 0 Then
            bogP.Text = Format(bo1 / (ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1), "##0.0%")
        Else
            bogP.Text = ""
        End If
        'ﾀﾞﾌﾞﾙﾎﾞギー

        If wb1 <> 0 Then
            wbgP.Text = Format(wb1 / (ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1), "##0.0%")
        Else
            wbgP.Text = ""
        End If
        'その他
        If (tb1 + ij1) <> 0 Then
            ' The combined tb1 plus ij1 count is converted with CShort, as is the total. The
            ' arithmetic is the same as for the other shares: 3 out of 20 gives "15.0%".
            tboP.Text = Format(CShort(tb1 + ij1) / (CShort(ea1 + ba1 + pa1 + bo1 + wb1 + tb1 + ij1)), "##0.0%")
        Else
            tboP.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Sets datachk to True if any required cell in the copied arrays is empty. It reads only the
    ''' arrays, so Kakuno must run first or stale values are checked.
    ''' </summary>
    Private Sub kakunin()
        Dim a As Integer
        Dim b As Integer
        ' Starts from "nothing missing". Any single blank found below flips datachk to True, and
        ' it stays True for the rest of the check.
        datachk = False
        ' Only the club is required in the header row. The rate at cData(2, 0) is not checked.
        If cData(1, 0) = "" Then
            datachk = True
        End If
        ' Front-nine course name, tee and green must all be filled.
        For a = 1 To 3
            If cData(a, 1) = "" Then
                datachk = True
            End If
        Next
        ' All nine front yards and, in the next loop, all nine front pars must be present.
        For a = 1 To 9
            If cData(a, 2) = "" Then
                datachk = True
            End If
        Next
        For a = 1 To 9
            If cData(a, 3) = "" Then
                datachk = True
            End If
        Next
        ' The back nine is checked the same way at rows 6, 7 and 8. The third nine (rows 11 to 13)
        ' is never checked, so it may be left blank.
        For a = 1 To 3
            If cData(a, 6) = "" Then
                datachk = True
            End If
        Next
        For a = 1 To 9
            If cData(a, 7) = "" Then
                datachk = True
            End If
        Next
        For a = 1 To 9
            If cData(a, 8) = "" Then
                datachk = True
            End If
        Next
        ' Score and putt rows (3 and 4) must be filled for holes 1 to 9. Memo and o rows are
        ' optional.
        For b = 3 To 4
            For a = 1 To 9
                If pData(a, b) = "" Then
                    datachk = True
                End If
            Next
        Next
        ' The same score and putt requirement applies to holes 10 to 18. Holes 19 to 27 are not
        ' checked.
        For b = 3 To 4
            For a = 10 To 18
                If pData(a, b) = "" Then
                    datachk = True
                End If
            Next
        Next
        ' The first two course names are required; the third is not.
        If pData(1, 2) = "" Then
            datachk = True
        End If
        If pData(2, 2) = "" Then
            datachk = True
        End If
    End Sub
    ''' <summary>
    ''' Closes the form. This handler itself writes nothing from the arrays anywhere.
    ''' </summary>
    Private Sub cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cancel.Click

        Me.Close()
    End Sub
    ''' <summary>
    ''' The shared recalculation pipeline. Kakuno runs first so the calculation calls see the
    ''' current text. Hyoji runs last so the labels show values produced in this same pass. Moving
    ''' Hyoji earlier would display the previous pass's numbers.
    ''' </summary>
    Private Sub patturn()
        Kakuno()
        CalcSco()
        CalcPar()
        CalcSaveOn()
        kakuno1()
        Hyoji()
    End Sub
    ''' <summary>
    ''' For the header fields and the search button, Enter acts like Tab. These fields do not
    ''' trigger recalculation.
    ''' </summary>
    Private Sub p_day_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles p_day.KeyDown, cboWeather.KeyDown, cboWind.KeyDown, cboClub.KeyDown, cboTee.KeyDown, cboGreen.KeyDown, txtrate.KeyDown, txtMemo.KeyDown, course1.KeyDown, course2.KeyDown, course3.KeyDown, btnKensaku.KeyDown


        If e.KeyCode = Keys.Enter Then
            ' The arguments mean: move forward, stop only on tab stops, include nested controls,
            ' and wrap from the last control back to the first.
            SelectNextControl(ActiveControl, True, True, True, True)
        End If


    End Sub

    ''' <summary>
    ''' Runs on every key release in a front-nine yard box, including Tab and arrow keys, so totals
    ''' update as each digit is typed. Recalculation happens before focus moves on Enter, so the
    ''' value just typed is included.
    ''' </summary>
    Private Sub yard1_KeyUp(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles yard1.KeyUp, yard2.KeyUp, yard3.KeyUp, yard4.KeyUp, yard5.KeyUp, yard6.KeyUp, yard7.KeyUp, yard8.KeyUp, yard9.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Par boxes follow the same recalculate-then-advance pattern as the yard boxes.
    ''' </summary>
    Private Sub par1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles par9.KeyUp, par8.KeyUp, par7.KeyUp, par6.KeyUp, par5.KeyUp, par4.KeyUp, par3.KeyUp, par2.KeyUp, par1.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

    End Sub

    ''' <summary>
    ''' Score boxes recalculate on each key release, so the score labels track the value being
    ''' typed.
    ''' </summary>
    Private Sub sco1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sco9.KeyUp, sco8.KeyUp, sco7.KeyUp, sco6.KeyUp, sco5.KeyUp, sco4.KeyUp, sco3.KeyUp, sco2.KeyUp, sco1.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If


    End Sub

    ''' <summary>
    ''' Putt boxes use the same recalculate-then-advance handling.
    ''' </summary>
    Private Sub put1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles put9.KeyUp, put8.KeyUp, put7.KeyUp, put6.KeyUp, put5.KeyUp, put4.KeyUp, put3.KeyUp, put2.KeyUp, put1.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Wired to KeyDown rather than KeyUp. When KeyDown fires, a typed character is not yet in the
    ''' memo box's Text, so Kakuno copies the value as it was before that key.
    ''' </summary>
    Private Sub memo1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memo9.KeyDown, memo8.KeyDown, memo7.KeyDown, memo6.KeyDown, memo5.KeyDown, memo4.KeyDown, memo3.KeyDown, memo2.KeyDown, memo1.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' The h boxes trigger a full recalculation, but Kakuno does not copy their text into either
    ''' array.
    ''' </summary>
    Private Sub h1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles h9.KeyUp, h8.KeyUp, h7.KeyUp, h6.KeyUp, h5.KeyUp, h4.KeyUp, h3.KeyUp, h2.KeyUp, h1.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Also wired to KeyDown, so pData row 6 receives the o box's text as it was before the key
    ''' just pressed.
    ''' </summary>
    Private Sub o1_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles o9.KeyDown, o8.KeyDown, o7.KeyDown, o6.KeyDown, o5.KeyDown, o4.KeyDown, o3.KeyDown, o2.KeyDown, o1.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' Back-nine yard boxes, holes 10 to 18, use the same recalculate-then-advance handling.
    ''' </summary>
    Private Sub yard10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles yard18.KeyUp, yard17.KeyUp, yard16.KeyUp, yard15.KeyUp, yard14.KeyUp, yard13.KeyUp, yard12.KeyUp, yard11.KeyUp, yard10.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Back-nine par boxes use the same pattern.
    ''' </summary>
    Private Sub par10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles par18.KeyUp, par17.KeyUp, par16.KeyUp, par15.KeyUp, par14.KeyUp, par13.KeyUp, par12.KeyUp, par11.KeyUp, par10.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Back-nine score boxes use the same pattern.
    ''' </summary>
    Private Sub sco10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sco18.KeyUp, sco17.KeyUp, sco16.KeyUp, sco15.KeyUp, sco14.KeyUp, sco13.KeyUp, sco12.KeyUp, sco11.KeyUp, sco10.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Back-nine putt boxes use the same pattern.
    ''' </summary>
    Private Sub put10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles put18.KeyUp, put17.KeyUp, put16.KeyUp, put15.KeyUp, put14.KeyUp, put13.KeyUp, put12.KeyUp, put11.KeyUp, put10.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown again, so the back-nine memo value copied is the one from before the current key.
    ''' </summary>
    Private Sub memo10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memo18.KeyDown, memo17.KeyDown, memo16.KeyDown, memo15.KeyDown, memo14.KeyDown, memo13.KeyDown, memo12.KeyDown, memo11.KeyDown, memo10.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Back-nine h boxes recalculate without their text being stored by Kakuno.
    ''' </summary>
    Private Sub h10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles h18.KeyUp, h17.KeyUp, h16.KeyUp, h15.KeyUp, h14.KeyUp, h13.KeyUp, h12.KeyUp, h11.KeyUp, h10.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown, with the same one-key lag as the other o handlers.
    ''' </summary>
    Private Sub o10_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles o18.KeyDown, o17.KeyDown, o16.KeyDown, o15.KeyDown, o14.KeyDown, o13.KeyDown, o12.KeyDown, o11.KeyDown, o10.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' Third-nine yard boxes, holes 19 to 27, use the same recalculate-then-advance handling.
    ''' </summary>
    Private Sub yard19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles yard19.KeyUp, yard20.KeyUp, yard21.KeyUp, yard22.KeyUp, yard23.KeyUp, yard24.KeyUp, yard25.KeyUp, yard26.KeyUp, yard27.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Third-nine par boxes use the same pattern.
    ''' </summary>
    Private Sub par19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles par19.KeyUp, par20.KeyUp, par21.KeyUp, par22.KeyUp, par23.KeyUp, par24.KeyUp, par25.KeyUp, par26.KeyUp, par27.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Third-nine score boxes use the same pattern.
    ''' </summary>
    Private Sub sco19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles sco19.KeyUp, sco20.KeyUp, sco21.KeyUp, sco22.KeyUp, sco23.KeyUp, sco24.KeyUp, sco25.KeyUp, sco26.KeyUp, sco27.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Third-nine putt boxes use the same pattern.
    ''' </summary>
    Private Sub put19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles put19.KeyUp, put20.KeyUp, put21.KeyUp, put22.KeyUp, put23.KeyUp, put24.KeyUp, put25.KeyUp, put26.KeyUp, put27.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown, with the same lag as the other memo handlers.
    ''' </summary>
    Private Sub memo19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles memo19.KeyDown, memo20.KeyDown, memo21.KeyDown, memo22.KeyDown, memo23.KeyDown, memo24.KeyDown, memo25.KeyDown, memo26.KeyDown, memo27.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' Third-nine h boxes recalculate without their text being stored by Kakuno.
    ''' </summary>
    Private Sub h19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles h19.KeyUp, h20.KeyUp, h21.KeyUp, h22.KeyUp, h23.KeyUp, h24.KeyUp, h25.KeyUp, h26.KeyUp, h27.KeyUp


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub

    ''' <summary>
    ''' KeyDown, with the same lag as the other o handlers.
    ''' </summary>
    Private Sub o19_Keyup(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles o19.KeyDown, o20.KeyDown, o21.KeyDown, o22.KeyDown, o23.KeyDown, o24.KeyDown, o25.KeyDown, o26.KeyDown, o27.KeyDown


        patturn()
        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If
    End Sub
    ''' <summary>
    ''' For the fields next to cboDname and btnDtoroku, Enter only moves focus. None of these fields
    ''' is read by Kakuno, so no recalculation runs.
    ''' </summary>
    Private Sub cboDname_Keydown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cboDname.KeyDown, txtDext.KeyDown, txtDfro.KeyDown, txtDbac.KeyDown, txtPt.KeyDown, btnDtoroku.KeyDown


        If e.KeyCode = Keys.Enter Then
            SelectNextControl(ActiveControl, True, True, True, True)
        End If

    End Sub
    ''' <summary>
    ''' Applies the check box state to all 27 o boxes and the three ob total labels, so it can be
    ''' called to bring them into line with cbOb without a click. cbOb_CheckedChanged repeats the
    ''' same rule, so a change to the set of controls must be made in both places.
    ''' </summary>
    Private Sub ObKakunin()

        '初めにcbOb.Checkedの状態を調べてからそれに従って
        'oボックスのEnabledを切り替える。

        If cbOb.Checked = True Then
            o1.Enabled = True
            o2.Enabled = True
            o3.Enabled = True
            o4.Enabled = True
            o5.Enabled = True
            o6.Enabled = True
            o7.Enabled = True
            o8.Enabled = True
            o9.Enabled = True
            o10.Enabled = True
            o11.Enabled = True
            o12.Enabled = True
            o13.Enabled = True
            o14.Enabled = True
            o15.Enabled = True
            o16.Enabled = True
            o17.Enabled = True
            o18.Enabled = True
            o19.Enabled = True
            o20.Enabled = True
            o21.Enabled = True
            o22.Enabled = True
            o23.Enabled = True
            o24.Enabled = True
            o25.Enabled = True
            o26.Enabled = True
            o27.Enabled = True
            ob_fg.Enabled = True
            ob_bg.Enabled = True
            ob_eg.Enabled = True
        Else
            o1.Enabled = False
            o2.Enabled = False
            o3.Enabled = False
            o4.Enabled = False
            o5.Enabled = False
            o6.Enabled = False
            o7.Enabled = False
            o8.Enabled = False
            o9.Enabled = False
            o10.Enabled = False
            o11.Enabled = False
            o12.Enabled = False
            o13.Enabled = False
            o14.Enabled = False
            o15.Enabled = False
            o16.Enabled = False
            o17.Enabled = False
            o18.Enabled = False
            o19.Enabled = False
            o20.Enabled = False
            o21.Enabled = False
            o22.Enabled = False
            o23.Enabled = False
            o24.Enabled = False
            o25.Enabled = False
            o26.Enabled = False
            o27.Enabled = False
            ob_fg.Enabled = False
            ob_bg.Enabled = False
            ob_eg.Enabled = False
        End If

    End Sub

    ''' <summary>
    ''' Responds to each toggle by enabling or disabling the same thirty controls as ObKakunin. It
    ''' does not call patturn, so pData(10, 1) keeps its old "on" or blank value until the next key
    ''' event in a recalculating field.
    ''' </summary>
    Private Sub cbOb_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbOb.CheckedChanged


        If cbOb.Checked = True Then
            o1.Enabled = True
            o2.Enabled = True
            o3.Enabled = True
            o4.Enabled = True
            o5.Enabled = True
            o6.Enabled = True
            o7.Enabled = True
            o8.Enabled = True
            o9.Enabled = True
            o10.Enabled = True
            o11.Enabled = True
            o12.Enabled = True
            o13.Enabled = True
            o14.Enabled = True
            o15.Enabled = True
            o16.Enabled = True
            o17.Enabled = True
            o18.Enabled = True
            o19.Enabled = True
            o20.Enabled = True
            o21.Enabled = True
            o22.Enabled = True
            o23.Enabled = True
            o24.Enabled = True
            o25.Enabled = True
            o26.Enabled = True
            o27.Enabled = True
            ob_fg.Enabled = True
            ob_bg.Enabled = True
            ob_eg.Enabled = True
        Else
            o1.Enabled = False
            o2.Enabled = False
            o3.Enabled = False
            o4.Enabled = False
            o5.Enabled = False
            o6.Enabled = False
            o7.Enabled = False
            o8.Enabled = False
            o9.Enabled = False
            o10.Enabled = False
            o11.Enabled = False
            o12.Enabled = False
            o13.Enabled = False
            o14.Enabled = False
            o15.Enabled = False
            o16.Enabled = False
            o17.Enabled = False
            o18.Enabled = False
            o19.Enabled = False
            o20.Enabled = False
            o21.Enabled = False
            o22.Enabled = False
            o23.Enabled = False
            o24.Enabled = False
            o25.Enabled = False
            o26.Enabled = False
            o27.Enabled = False
            ob_fg.Enabled = False
            ob_bg.Enabled = False
            ob_eg.Enabled = False
        End If

    End Sub

End Class
