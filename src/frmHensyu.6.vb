Partial Class frmHensyu
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the loaded course (cData) and round (pData) into the edit controls and colours each
    ''' hole's score box by its difference from par. Both arrays are read from index 1. cData must
    ''' reach at least (9, 14) and pData at least (27, 6), or the first out-of-range read throws and
    ''' leaves the form partly filled. Apart from the score-to-par comparisons, values are copied as
    ''' text with no checks.
    ''' </summary>
    Private Sub kakuno1()
        ' cData has one row per hole of a nine (rows 1 to 9) and three columns per nine. Columns
        ' 2, 3 and 4 are yardage, par and handicap for holes 1 to 9. Each nine's block starts five
        ' columns after the previous one, so the columns between the blocks are never read here.
        yard1.Text = cData(1, 2)
        yard2.Text = cData(2, 2)
        yard3.Text = cData(3, 2)
        yard4.Text = cData(4, 2)
        yard5.Text = cData(5, 2)
        yard6.Text = cData(6, 2)
        yard7.Text = cData(7, 2)
        yard8.Text = cData(8, 2)
        yard9.Text = cData(9, 2)
        ' The par boxes only display the value: the colour tests further down read cData column 3
        ' again, not par1 to par9, so each colour depends on the stored cell and not on whatever
        ' text this box holds later.
        par1.Text = cData(1, 3)
        par2.Text = cData(2, 3)
        par3.Text = cData(3, 3)
        par4.Text = cData(4, 3)
        par5.Text = cData(5, 3)
        par6.Text = cData(6, 3)
        par7.Text = cData(7, 3)
        par8.Text = cData(8, 3)
        par9.Text = cData(9, 3)
        ' Handicap values in column 4 are copied to h1 to h9 and used by nothing else in this
        ' method, so their order or format has no effect on the colours.
        h1.Text = cData(1, 4)
        h2.Text = cData(2, 4)
        h3.Text = cData(3, 4)
        h4.Text = cData(4, 4)
        h5.Text = cData(5, 4)
        h6.Text = cData(6, 4)
        h7.Text = cData(7, 4)
        h8.Text = cData(8, 4)
        h9.Text = cData(9, 4)

        ' The second nine uses columns 7, 8 and 9, with the row restarting at 1, so hole 10 is row
        ' 1. Example: par for hole 14 is cData(5, 8).
        yard10.Text = cData(1, 7)
        yard11.Text = cData(2, 7)
        yard12.Text = cData(3, 7)
        yard13.Text = cData(4, 7)
        yard14.Text = cData(5, 7)
        yard15.Text = cData(6, 7)
        yard16.Text = cData(7, 7)
        yard17.Text = cData(8, 7)
        yard18.Text = cData(9, 7)
        ' Column 8 holds the par for this nine, and the colour tests for sco10 to sco18 subtract
        ' it from the score row by row. Example: sco16 is compared with cData(7, 8), which is also
        ' shown here in par16.
        par10.Text = cData(1, 8)
        par11.Text = cData(2, 8)
        par12.Text = cData(3, 8)
        par13.Text = cData(4, 8)
        par14.Text = cData(5, 8)
        par15.Text = cData(6, 8)
        par16.Text = cData(7, 8)
        par17.Text = cData(8, 8)
        par18.Text = cData(9, 8)
        ' As with the first nine, the handicap in column 9 is only displayed and plays no part in
        ' any test below.
        h10.Text = cData(1, 9)
        h11.Text = cData(2, 9)
        h12.Text = cData(3, 9)
        h13.Text = cData(4, 9)
        h14.Text = cData(5, 9)
        h15.Text = cData(6, 9)
        h16.Text = cData(7, 9)
        h17.Text = cData(8, 9)
        h18.Text = cData(9, 9)

        ' The third nine uses columns 12, 13 and 14, again with rows 1 to 9 for its holes.
        yard19.Text = cData(1, 12)
        ' Example: yard23 reads cData(5, 12), since hole 23 is the fifth hole of the third nine.
        yard20.Text = cData(2, 12)
        yard21.Text = cData(3, 12)
        yard22.Text = cData(4, 12)
        yard23.Text = cData(5, 12)
        yard24.Text = cData(6, 12)
        yard25.Text = cData(7, 12)
        yard26.Text = cData(8, 12)
        yard27.Text = cData(9, 12)
        ' Column 13 holds the third nine's par. Its row 1 value is also half of the test further
        ' down that decides whether holes 19 to 27 are coloured at all, so an empty par for hole
        ' 19 skips the colouring for the whole nine.
        par19.Text = cData(1, 13)
        par20.Text = cData(2, 13)
        par21.Text = cData(3, 13)
        par22.Text = cData(4, 13)
        par23.Text = cData(5, 13)
        par24.Text = cData(6, 13)
        par25.Text = cData(7, 13)
        par26.Text = cData(8, 13)
        par27.Text = cData(9, 13)
        h19.Text = cData(1, 14)
        h20.Text = cData(2, 14)
        h21.Text = cData(3, 14)
        h22.Text = cData(4, 14)
        h23.Text = cData(5, 14)
        h24.Text = cData(6, 14)
        h25.Text = cData(7, 14)
        h26.Text = cData(8, 14)
        h27.Text = cData(9, 14)

        ' Round-level fields are in column 1 of pData, rows 2 to 10. Row 1 of that column is not
        ' read here.
        p_day.Value = CDate(pData(2, 1))
        ' The date line just above uses CDate, which throws for any text it cannot read as a date,
        ' empty text included. Assigning a date outside the picker's MinDate to MaxDate range also
        ' throws. Either way the load stops there, with the three course grids filled and every
        ' round field, score and colour still showing what it held before.
        txtMemo.Text = pData(3, 1)
        ' Rows 4 to 8 feed the club, tee, green, weather and wind boxes in that fixed order, so a
        ' saved layout shifted by one row would put, for example, the tee text into the club box.
        cboClub.Text = pData(4, 1)
        cboTee.Text = pData(5, 1)
        cboGreen.Text = pData(6, 1)
        cboWeather.Text = pData(7, 1)
        cboWind.Text = pData(8, 1)
        txtrate.Text = pData(9, 1)
        ' Only a stored value equal to "on" ticks the box. Any other value, including an empty
        ' one, clears it, so a previous state never carries over.
        If pData(10, 1) = "on" Then
            cbOb.Checked = True
        Else
            cbOb.Checked = False
        End If
        ' Runs after Checked has been set from the saved value, so it sees the state just loaded.
        Call ObKakunin()
        ' Column 2 of pData holds the course name of each nine in rows 1 to 3. Per-hole data is in
        ' rows 1 to 27 of columns 3 to 6: score, putts, memo and o.
        course1.Text = pData(1, 2)
        sco1.Text = pData(1, 3)
        ' Scores are written to the boxes before any colour is chosen, and the tests below read
        ' pData again instead of these boxes, so the text and the colour of each box come from the
        ' same stored value.
        sco2.Text = pData(2, 3)
        sco3.Text = pData(3, 3)
        sco4.Text = pData(4, 3)
        sco5.Text = pData(5, 3)
        sco6.Text = pData(6, 3)
        sco7.Text = pData(7, 3)
        sco8.Text = pData(8, 3)
        sco9.Text = pData(9, 3)
        ' The colour comes from score minus par. Val reads the leading number of each text and
        ' gives 0 for empty text. The order is -2 LightGreen, -1 LightPink, 0 LightBlue, +1 White,
        ' +2 LightGray, anything else Gray, and the first matching test wins. Example: 5 on a par
        ' 4 gives +1 and White, and 3 on a par 4 gives -1 and LightPink.
        If Val(pData(1, 3)) - Val(cData(1, 3)) = -2 Then
            ' This is a difference of exactly -2, for example 3 on a par 5 or 2 on a par 4.
            sco1.BackColor = Color.LightGreen
        ElseIf Val(pData(1, 3)) - Val(cData(1, 3)) = -1 Then
            ' This is a difference of -1, for example 4 on a par 5. An empty score on a par of 1
            ' also lands here, because Val gives 0 - 1.
            sco1.BackColor = Color.LightPink
        ElseIf Val(pData(1, 3)) - Val(cData(1, 3)) = 0 Then
            ' This is level par. An empty score with an empty or non-numeric par gives 0 - 0 and
            ' turns LightBlue rather than White, because this test runs before the empty-text
            ' test.
            sco1.BackColor = Color.LightBlue
        ElseIf Val(pData(1, 3)) - Val(cData(1, 3)) = 1 Or pData(1, 3) = "" Then
            ' This is reached by a difference of +1, or by an empty score that missed the earlier
            ' tests. Example: an empty score on a par 4 gives 0 - 4 = -4, so only the empty-text
            ' test matches and the box is White. An empty score on a par 2 gives -2 and is already
            ' LightGreen.
            sco1.BackColor = Color.White
        ElseIf Val(pData(1, 3)) - Val(cData(1, 3)) = 2 Then
            ' This is a difference of +2, for example 6 on a par 4 or 7 on a par 5.
            sco1.BackColor = Color.LightGray
        Else
            ' Gray takes every other difference: +3 or more, -3 or less, and fractions, since Val
            ' returns a Double and each test checks for equality. Examples: 8 on a par 4 is +4,
            ' 4.5 on a par 4 is +0.5, and non-empty text that Val reads as 0 on a par 4 is -4. All
            ' three are Gray.
            sco1.BackColor = Color.Gray
        End If
        ' Each of the 27 holes has its own copy of this chain, which differs only in the rows it
        ' reads and the box it colours, so a change to the colour rules has to be made in every
        ' copy.
        If Val(pData(2, 3)) - Val(cData(2, 3)) = -2 Then
            sco2.BackColor = Color.LightGreen
        ElseIf Val(pData(2, 3)) - Val(cData(2, 3)) = -1 Then
            sco2.BackColor = Color.LightPink
        ElseIf Val(pData(2, 3)) - Val(cData(2, 3)) = 0 Then
            sco2.BackColor = Color.LightBlue
        ElseIf Val(pData(2, 3)) - Val(cData(2, 3)) = 1 Or pData(2, 3) = "" Then
            sco2.BackColor = Color.White
        ElseIf Val(pData(2, 3)) - Val(cData(2, 3)) = 2 Then
            sco2.BackColor = Color.LightGray
        Else
            sco2.BackColor = Color.Gray
        End If
        If Val(pData(3, 3)) - Val(cData(3, 3)) = -2 Then
            sco3.BackColor = Color.LightGreen
        ElseIf Val(pData(3, 3)) - Val(cData(3, 3)) = -1 Then
            sco3.BackColor = Color.LightPink
        ElseIf Val(pData(3, 3)) - Val(cData(3, 3)) = 0 Then
            sco3.BackColor = Color.LightBlue
        ElseIf Val(pData(3, 3)) - Val(cData(3, 3)) = 1 Or pData(3, 3) = "" Then
            sco3.BackColor = Color.White
        ElseIf Val(pData(3, 3)) - Val(cData(3, 3)) = 2 Then
            sco3.BackColor = Color.LightGray
        Else
            sco3.BackColor = Color.Gray
        End If
        If Val(pData(4, 3)) - Val(cData(4, 3)) = -2 Then
            sco4.BackColor = Color.LightGreen
        ElseIf Val(pData(4, 3)) - Val(cData(4, 3)) = -1 Then
            sco4.BackColor = Color.LightPink
        ElseIf Val(pData(4, 3)) - Val(cData(4, 3)) = 0 Then
            sco4.BackColor = Color.LightBlue
        ElseIf Val(pData(4, 3)) - Val(cData(4, 3)) = 1 Or pData(4, 3) = "" Then
            sco4.BackColor = Color.White
        ElseIf Val(pData(4, 3)) - Val(cData(4, 3)) = 2 Then
            sco4.BackColor = Color.LightGray
        Else
            sco4.BackColor = Color.Gray
        End If
        If Val(pData(5, 3)) - Val(cData(5, 3)) = -2 Then
            sco5.BackColor = Color.LightGreen
        ElseIf Val(pData(5, 3)) - Val(cData(5, 3)) = -1 Then
            sco5.BackColor = Color.LightPink
        ElseIf Val(pData(5, 3)) - Val(cData(5, 3)) = 0 Then
            sco5.BackColor = Color.LightBlue
        ElseIf Val(pData(5, 3)) - Val(cData(5, 3)) = 1 Or pData(5, 3) = "" Then
            sco5.BackColor = Color.White
        ElseIf Val(pData(5, 3)) - Val(cData(5, 3)) = 2 Then
            sco5.BackColor = Color.LightGray
        Else
            sco5.BackColor = Color.Gray
        End If
        If Val(pData(6, 3)) - Val(cData(6, 3)) = -2 Then
            sco6.BackColor = Color.LightGreen
        ElseIf Val(pData(6, 3)) - Val(cData(6, 3)) = -1 Then
            sco6.BackColor = Color.LightPink
        ElseIf Val(pData(6, 3)) - Val(cData(6, 3)) = 0 Then
            sco6.BackColor = Color.LightBlue
        ElseIf Val(pData(6, 3)) - Val(cData(6, 3)) = 1 Or pData(6, 3) = "" Then
            sco6.BackColor = Color.White
        ElseIf Val(pData(6, 3)) - Val(cData(6, 3)) = 2 Then
            sco6.BackColor = Color.LightGray
        Else
            sco6.BackColor = Color.Gray
        End If
        If Val(pData(7, 3)) - Val(cData(7, 3)) = -2 Then
            sco7.BackColor = Color.LightGreen
        ElseIf Val(pData(7, 3)) - Val(cData(7, 3)) = -1 Then
            sco7.BackColor = Color.LightPink
        ElseIf Val(pData(7, 3)) - Val(cData(7, 3)) = 0 Then
            sco7.BackColor = Color.LightBlue
        ElseIf Val(pData(7, 3)) - Val(cData(7, 3)) = 1 Or pData(7, 3) = "" Then
            sco7.BackColor = Color.White
        ElseIf Val(pData(7, 3)) - Val(cData(7, 3)) = 2 Then
            sco7.BackColor = Color.LightGray
        Else
            sco7.BackColor = Color.Gray
        End If
        If Val(pData(8, 3)) - Val(cData(8, 3)) = -2 Then
            sco8.BackColor = Color.LightGreen
        ElseIf Val(pData(8, 3)) - Val(cData(8, 3)) = -1 Then
            sco8.BackColor = Color.LightPink
        ElseIf Val(pData(8, 3)) - Val(cData(8, 3)) = 0 Then
            sco8.BackColor = Color.LightBlue
        ElseIf Val(pData(8, 3)) - Val(cData(8, 3)) = 1 Or pData(8, 3) = "" Then
            sco8.BackColor = Color.White
        ElseIf Val(pData(8, 3)) - Val(cData(8, 3)) = 2 Then
            sco8.BackColor = Color.LightGray
        Else
            sco8.BackColor = Color.Gray
        End If
        If Val(pData(9, 3)) - Val(cData(9, 3)) = -2 Then
            sco9.BackColor = Color.LightGreen
        ElseIf Val(pData(9, 3)) - Val(cData(9, 3)) = -1 Then
            sco9.BackColor = Color.LightPink
        ElseIf Val(pData(9, 3)) - Val(cData(9, 3)) = 0 Then
            sco9.BackColor = Color.LightBlue
        ElseIf Val(pData(9, 3)) - Val(cData(9, 3)) = 1 Or pData(9, 3) = "" Then
            sco9.BackColor = Color.White
        ElseIf Val(pData(9, 3)) - Val(cData(9, 3)) = 2 Then
            sco9.BackColor = Color.LightGray
        Else
            sco9.BackColor = Color.Gray
        End If
        ' Putts, memo and o for each hole come from pData columns 4, 5 and 6 and are shown as
        ' stored, without any check against the score.
        put1.Text = pData(1, 4)
        put2.Text = pData(2, 4)
        put3.Text = pData(3, 4)
        put4.Text = pData(4, 4)
        put5.Text = pData(5, 4)
        put6.Text = pData(6, 4)
        put7.Text = pData(7, 4)
        put8.Text = pData(8, 4)
        put9.Text = pData(9, 4)
        ' Per-hole memos come from column 5 and are separate from the round memo in txtMemo, which
        ' came from pData(3, 1).
        memo1.Text = pData(1, 5)
        memo2.Text = pData(2, 5)
        memo3.Text = pData(3, 5)
        memo4.Text = pData(4, 5)
        memo5.Text = pData(5, 5)
        memo6.Text = pData(6, 5)
        memo7.Text = pData(7, 5)
        memo8.Text = pData(8, 5)
        memo9.Text = pData(9, 5)
        ' o1 to o9 take column 6 as text, and no test in this method reads them.
        o1.Text = pData(1, 6)
        o2.Text = pData(2, 6)
        o3.Text = pData(3, 6)
        o4.Text = pData(4, 6)
        o5.Text = pData(5, 6)
        o6.Text = pData(6, 6)
        o7.Text = pData(7, 6)
        o8.Text = pData(8, 6)
        o9.Text = pData(9, 6)

        ' The second nine's name is in row 2 of column 2, while its scores, putts, memos and o are
        ' in rows 10 to 18 of the other columns. The row that names a nine and the rows that hold
        ' its holes are counted differently.
        course2.Text = pData(2, 2)
        ' pData numbers holes 1 to 27 straight through, so holes 10 to 18 are pData rows 10 to 18.
        ' Their par still comes from cData rows 1 to 9.
        sco10.Text = pData(10, 3)
        sco11.Text = pData(11, 3)
        sco12.Text = pData(12, 3)
        sco13.Text = pData(13, 3)
        sco14.Text = pData(14, 3)
        sco15.Text = pData(15, 3)
        sco16.Text = pData(16, 3)
        sco17.Text = pData(17, 3)
        sco18.Text = pData(18, 3)
        ' Same colour rules as the first nine, but pData row n pairs with cData row n - 9 in
        ' column 8. Example: hole 12 compares pData(12, 3) with cData(3, 8).
        If Val(pData(10, 3)) - Val(cData(1, 8)) = -2 Then
            ' The first test for hole 10 already uses the shifted par row. Example: a score of 3
            ' against a par of 5 stored in cData(1, 8) gives -2 and LightGreen.
            sco10.BackColor = Color.LightGreen
        ElseIf Val(pData(10, 3)) - Val(cData(1, 8)) = -1 Then
            sco10.BackColor = Color.LightPink
        ElseIf Val(pData(10, 3)) - Val(cData(1, 8)) = 0 Then
            sco10.BackColor = Color.LightBlue
        ElseIf Val(pData(10, 3)) - Val(cData(1, 8)) = 1 Or pData(10, 3) = "" Then
            sco10.BackColor = Color.White
        ElseIf Val(pData(10, 3)) - Val(cData(1, 8)) = 2 Then
            sco10.BackColor = Color.LightGray
        Else
            sco10.BackColor = Color.Gray
        End If
        ' From here through hole 18 both rows step up by one together, pData rows 11 to 18 against
        ' cData rows 2 to 9, so the gap of 9 stays the same across this nine.
        If Val(pData(11, 3)) - Val(cData(2, 8)) = -2 Then
            sco11.BackColor = Color.LightGreen
        ElseIf Val(pData(11, 3)) - Val(cData(2, 8)) = -1 Then
            sco11.BackColor = Color.LightPink
        ElseIf Val(pData(11, 3)) - Val(cData(2, 8)) = 0 Then
            sco11.BackColor = Color.LightBlue
        ElseIf Val(pData(11, 3)) - Val(cData(2, 8)) = 1 Or pData(11, 3) = "" Then
            sco11.BackColor = Color.White
        ElseIf Val(pData(11, 3)) - Val(cData(2, 8)) = 2 Then
            sco11.BackColor = Color.LightGray
        Else
            sco11.BackColor = Color.Gray
        End If
        If Val(pData(12, 3)) - Val(cData(3, 8)) = -2 Then
            sco12.BackColor = Color.LightGreen
        ElseIf Val(pData(12, 3)) - Val(cData(3, 8)) = -1 Then
            sco12.BackColor = Color.LightPink
        ElseIf Val(pData(12, 3)) - Val(cData(3, 8)) = 0 Then
            sco12.BackColor = Color.LightBlue
        ElseIf Val(pData(12, 3)) - Val(cData(3, 8)) = 1 Or pData(12, 3) = "" Then
            sco12.BackColor = Color.White
        ElseIf Val(pData(12, 3)) - Val(cData(3, 8)) = 2 Then
            sco12.BackColor = Color.LightGray
        Else
            sco12.BackColor = Color.Gray
        End If
        If Val(pData(13, 3)) - Val(cData(4, 8)) = -2 Then
            sco13.BackColor = Color.LightGreen
        ElseIf Val(pData(13, 3)) - Val(cData(4, 8)) = -1 Then
            sco13.BackColor = Color.LightPink
        ElseIf Val(pData(13, 3)) - Val(cData(4, 8)) = 0 Then
            sco13.BackColor = Color.LightBlue
        ElseIf Val(pData(13, 3)) - Val(cData(4, 8)) = 1 Or pData(13, 3) = "" Then
            sco13.BackColor = Color.White
        ElseIf Val(pData(13, 3)) - Val(cData(4, 8)) = 2 Then
            sco13.BackColor = Color.LightGray
        Else
            sco13.BackColor = Color.Gray
        End If
        If Val(pData(14, 3)) - Val(cData(5, 8)) = -2 Then
            sco14.BackColor = Color.LightGreen
        ElseIf Val(pData(14, 3)) - Val(cData(5, 8)) = -1 Then
            sco14.BackColor = Color.LightPink
        ElseIf Val(pData(14, 3)) - Val(cData(5, 8)) = 0 Then
            sco14.BackColor = Color.LightBlue
        ElseIf Val(pData(14, 3)) - Val(cData(5, 8)) = 1 Or pData(14, 3) = "" Then
            sco14.BackColor = Color.White
        ElseIf Val(pData(14, 3)) - Val(cData(5, 8)) = 2 Then
            sco14.BackColor = Color.LightGray
        Else
            sco14.BackColor = Color.Gray
        End If
        If Val(pData(15, 3)) - Val(cData(6, 8)) = -2 Then
            sco15.BackColor = Color.LightGreen
        ElseIf Val(pData(15, 3)) - Val(cData(6, 8)) = -1 Then
            sco15.BackColor = Color.LightPink
        ElseIf Val(pData(15, 3)) - Val(cData(6, 8)) = 0 Then
            sco15.BackColor = Color.LightBlue
        ElseIf Val(pData(15, 3)) - Val(cData(6, 8)) = 1 Or pData(15, 3) = "" Then
            sco15.BackColor = Color.White
        ElseIf Val(pData(15, 3)) - Val(cData(6, 8)) = 2 Then
            sco15.BackColor = Color.LightGray
        Else
            sco15.BackColor = Color.Gray
        End If
        If Val(pData(16, 3)) - Val(cData(7, 8)) = -2 Then
            sco16.BackColor = Color.LightGreen
        ElseIf Val(pData(16, 3)) - Val(cData(7, 8)) = -1 Then
            sco16.BackColor = Color.LightPink
        ElseIf Val(pData(16, 3)) - Val(cData(7, 8)) = 0 Then
            sco16.BackColor = Color.LightBlue
        ElseIf Val(pData(16, 3)) - Val(cData(7, 8)) = 1 Or pData(16, 3) = "" Then
            sco16.BackColor = Color.White
        ElseIf Val(pData(16, 3)) - Val(cData(7, 8)) = 2 Then
            sco16.BackColor = Color.LightGray
        Else
            sco16.BackColor = Color.Gray
        End If
        If Val(pData(17, 3)) - Val(cData(8, 8)) = -2 Then
            sco17.BackColor = Color.LightGreen
        ElseIf Val(pData(17, 3)) - Val(cData(8, 8)) = -1 Then
            sco17.BackColor = Color.LightPink
        ElseIf Val(pData(17, 3)) - Val(cData(8, 8)) = 0 Then
            sco17.BackColor = Color.LightBlue
        ElseIf Val(pData(17, 3)) - Val(cData(8, 8)) = 1 Or pData(17, 3) = "" Then
            sco17.BackColor = Color.White
        ElseIf Val(pData(17, 3)) - Val(cData(8, 8)) = 2 Then
            sco17.BackColor = Color.LightGray
        Else
            sco17.BackColor = Color.Gray
        End If
        ' Hole 18 compares pData(18, 3) with cData(9, 8), the last par row of column 8. When a
        ' score in rows 10 to 18 has no par in its cData row, the test reads score minus 0, so a 4
        ' with no par is +4 and Gray.
        If Val(pData(18, 3)) - Val(cData(9, 8)) = -2 Then
            sco18.BackColor = Color.LightGreen
        ElseIf Val(pData(18, 3)) - Val(cData(9, 8)) = -1 Then
            sco18.BackColor = Color.LightPink
        ElseIf Val(pData(18, 3)) - Val(cData(9, 8)) = 0 Then
            sco18.BackColor = Color.LightBlue
        ElseIf Val(pData(18, 3)) - Val(cData(9, 8)) = 1 Or pData(18, 3) = "" Then
            sco18.BackColor = Color.White
        ElseIf Val(pData(18, 3)) - Val(cData(9, 8)) = 2 Then
            sco18.BackColor = Color.LightGray
        Else
            sco18.BackColor = Color.Gray
        End If
        ' Putts, memos and o for the second nine use pData rows 10 to 18, the same rows as the
        ' scores, not the cData rows used for par.
        put10.Text = pData(10, 4)
        put11.Text = pData(11, 4)
        put12.Text = pData(12, 4)
        put13.Text = pData(13, 4)
        put14.Text = pData(14, 4)
        put15.Text = pData(15, 4)
        put16.Text = pData(16, 4)
        put17.Text = pData(17, 4)
        put18.Text = pData(18, 4)
        ' memo10 to memo18 read column 5 of those rows. Example: the memo saved for hole 12 is
        ' pData(12, 5).
        memo10.Text = pData(10, 5)
        memo11.Text = pData(11, 5)
        memo12.Text = pData(12, 5)
        memo13.Text = pData(13, 5)
        memo14.Text = pData(14, 5)
        memo15.Text = pData(15, 5)
        memo16.Text = pData(16, 5)
        memo17.Text = pData(17, 5)
        memo18.Text = pData(18, 5)
        o10.Text = pData(10, 6)
        o11.Text = pData(11, 6)
        o12.Text = pData(12, 6)
        o13.Text = pData(13, 6)
        o14.Text = pData(14, 6)
        o15.Text = pData(15, 6)
        o16.Text = pData(16, 6)
        o17.Text = pData(17, 6)
        o18.Text = pData(18, 6)
        ' course3 is filled from row 3 of column 2 whatever the guard below decides, so it shows
        ' whatever text that cell holds, including empty text.
        course3.Text = pData(3, 2)
        ' The score text for holes 19 to 27 is written before the guard further down, so these
        ' boxes show the stored scores even when their colours are left as they were.
        sco19.Text = pData(19, 3)
        sco20.Text = pData(20, 3)
        sco21.Text = pData(21, 3)
        sco22.Text = pData(22, 3)
        sco23.Text = pData(23, 3)
        sco24.Text = pData(24, 3)
        sco25.Text = pData(25, 3)
        sco26.Text = pData(26, 3)
        sco27.Text = pData(27, 3)
        ' The third nine is coloured only when hole 19 has both a score and a par. Otherwise boxes
        ' 19 to 27 keep whatever BackColor they had before this call. The test looks at hole 19
        ' alone, so holes 20 to 27 may still be empty inside the block and fall through the same
        ' rules as the other nines.
        If pData(19, 3) <> "" And cData(1, 13) <> "" Then
            If Val(pData(19, 3)) - Val(cData(1, 13)) = -2 Then
                sco19.BackColor = Color.LightGreen
            ElseIf Val(pData(19, 3)) - Val(cData(1, 13)) = -1 Then
                sco19.BackColor = Color.LightPink
            ElseIf Val(pData(19, 3)) - Val(cData(1, 13)) = 0 Then
                sco19.BackColor = Color.LightBlue
            ElseIf Val(pData(19, 3)) - Val(cData(1, 13)) = 1 Or pData(19, 3) = "" Then
                ' Inside the guard hole 19 always has score text, so White for this hole means a
                ' difference of exactly +1.
                sco19.BackColor = Color.White
            ElseIf Val(pData(19, 3)) - Val(cData(1, 13)) = 2 Then
                sco19.BackColor = Color.LightGray
            Else
                sco19.BackColor = Color.Gray
            End If
            ' From hole 20 on, a score may be empty inside the guard. Example: with hole 19 scored
            ' and hole 20 empty on a par 4, Val gives 0 - 4 = -4, the empty-text test matches, and
            ' sco20 turns White.
            If Val(pData(20, 3)) - Val(cData(2, 13)) = -2 Then
                sco20.BackColor = Color.LightGreen
            ElseIf Val(pData(20, 3)) - Val(cData(2, 13)) = -1 Then
                sco20.BackColor = Color.LightPink
            ElseIf Val(pData(20, 3)) - Val(cData(2, 13)) = 0 Then
                sco20.BackColor = Color.LightBlue
            ElseIf Val(pData(20, 3)) - Val(cData(2, 13)) = 1 Or pData(20, 3) = "" Then
                sco20.BackColor = Color.White
            ElseIf Val(pData(20, 3)) - Val(cData(2, 13)) = 2 Then
                sco20.BackColor = Color.LightGray
            Else
                sco20.BackColor = Color.Gray
            End If
            If Val(pData(21, 3)) - Val(cData(3, 13)) = -2 Then
                sco21.BackColor = Color.LightGreen
            ElseIf Val(pData(21, 3)) - Val(cData(3, 13)) = -1 Then
                sco21.BackColor = Color.LightPink
            ElseIf Val(pData(21, 3)) - Val(cData(3, 13)) = 0 Then
                sco21.BackColor = Color.LightBlue
            ElseIf Val(pData(21, 3)) - Val(cData(3, 13)) = 1 Or pData(21, 3) = "" Then
                sco21.BackColor = Color.White
            ElseIf Val(pData(21, 3)) - Val(cData(3, 13)) = 2 Then
                sco21.BackColor = Color.LightGray
            Else
                sco21.BackColor = Color.Gray
            End If
            If Val(pData(22, 3)) - Val(cData(4, 13)) = -2 Then
                sco22.BackColor = Color.LightGreen
            ElseIf Val(pData(22, 3)) - Val(cData(4, 13)) = -1 Then
                sco22.BackColor = Color.LightPink
            ElseIf Val(pData(22, 3)) - Val(cData(4, 13)) = 0 Then
                sco22.BackColor = Color.LightBlue
            ElseIf Val(pData(22, 3)) - Val(cData(4, 13)) = 1 Or pData(22, 3) = "" Then
                sco22.BackColor = Color.White
            ElseIf Val(pData(22, 3)) - Val(cData(4, 13)) = 2 Then
                sco22.BackColor = Color.LightGray
            Else
                sco22.BackColor = Color.Gray
            End If
            If Val(pData(23, 3)) - Val(cData(5, 13)) = -2 Then
                sco23.BackColor = Color.LightGreen
            ElseIf Val(pData(23, 3)) - Val(cData(5, 13)) = -1 Then
                sco23.BackColor = Color.LightPink
            ElseIf Val(pData(23, 3)) - Val(cData(5, 13)) = 0 Then
                sco23.BackColor = Color.LightBlue
            ElseIf Val(pData(23, 3)) - Val(cData(5, 13)) = 1 Or pData(23, 3) = "" Then
                sco23.BackColor = Color.White
            ElseIf Val(pData(23, 3)) - Val(cData(5, 13)) = 2 Then
                sco23.BackColor = Color.LightGray
            Else
                sco23.BackColor = Color.Gray
            End If
            If Val(pData(24, 3)) - Val(cData(6, 13)) = -2 Then
                sco24.BackColor = Color.LightGreen
            ElseIf Val(pData(24, 3)) - Val(cData(6, 13)) = -1 Then
                sco24.BackColor = Color.LightPink
            ElseIf Val(pData(24, 3)) - Val(cData(6, 13)) = 0 Then
                sco24.BackColor = Color.LightBlue
            ElseIf Val(pData(24, 3)) - Val(cData(6, 13)) = 1 Or pData(24, 3) = "" Then
                sco24.BackColor = Color.White
            ElseIf Val(pData(24, 3)) - Val(cData(6, 13)) = 2 Then
                sco24.BackColor = Color.LightGray
            Else
                sco24.BackColor = Color.Gray
            End If
            If Val(pData(25, 3)) - Val(cData(7, 13)) = -2 Then
                sco25.BackColor = Color.LightGreen
            ElseIf Val(pData(25, 3)) - Val(cData(7, 13)) = -1 Then
                sco25.BackColor = Color.LightPink
            ElseIf Val(pData(25, 3)) - Val(cData(7, 13)) = 0 Then
                sco25.BackColor = Color.LightBlue
            ElseIf Val(pData(25, 3)) - Val(cData(7, 13)) = 1 Or pData(25, 3) = "" Then
                sco25.BackColor = Color.White
            ElseIf Val(pData(25, 3)) - Val(cData(7, 13)) = 2 Then
                sco25.BackColor = Color.LightGray
            Else
                sco25.BackColor = Color.Gray
            End If
            If Val(pData(26, 3)) - Val(cData(8, 13)) = -2 Then
                sco26.BackColor = Color.LightGreen
            ElseIf Val(pData(26, 3)) - Val(cData(8, 13)) = -1 Then
                sco26.BackColor = Color.LightPink
            ElseIf Val(pData(26, 3)) - Val(cData(8, 13)) = 0 Then
                sco26.BackColor = Color.LightBlue
            ElseIf Val(pData(26, 3)) - Val(cData(8, 13)) = 1 Or pData(26, 3) = "" Then
                sco26.BackColor = Color.White
            ElseIf Val(pData(26, 3)) - Val(cData(8, 13)) = 2 Then
                sco26.BackColor = Color.LightGray
            Else
                sco26.BackColor = Color.Gray
            End If
            ' Hole 27 closes the block by comparing pData(27, 3) with cData(9, 13), the last par
            ' row of the third nine.
            If Val(pData(27, 3)) - Val(cData(9, 13)) = -2 Then
                sco27.BackColor = Color.LightGreen
            ElseIf Val(pData(27, 3)) - Val(cData(9, 13)) = -1 Then
                sco27.BackColor = Color.LightPink
            ElseIf Val(pData(27, 3)) - Val(cData(9, 13)) = 0 Then
                sco27.BackColor = Color.LightBlue
            ElseIf Val(pData(27, 3)) - Val(cData(9, 13)) = 1 Or pData(27, 3) = "" Then
                sco27.BackColor = Color.White
            ElseIf Val(pData(27, 3)) - Val(cData(9, 13)) = 2 Then
                sco27.BackColor = Color.LightGray
            Else
                sco27.BackColor = Color.Gray
            End If
        End If
        ' Putts, memos and o for holes 19 to 27 are filled even when the colouring above was
        ' skipped.
        put19.Text = pData(19, 4)
        put20.Text = pData(20, 4)
        put21.Text = pData(21, 4)
        put22.Text = pData(22, 4)
        put23.Text = pData(23, 4)
        put24.Text = pData(24, 4)
        put25.Text = pData(25, 4)
        put26.Text = pData(26, 4)
        put27.Text = pData(27, 4)
        memo19.Text = pData(19, 5)
        memo20.Text = pData(20, 5)
        memo21.Text = pData(21, 5)
        memo22.Text = pData(22, 5)
        memo23.Text = pData(23, 5)
        memo24.Text = pData(24, 5)
        memo25.Text = pData(25, 5)
        memo26.Text = pData(26, 5)
        memo27.Text = pData(27, 5)
        ' o19 to o27 are the last assignments. Reaching them means the CDate conversion and every
        ' array read above succeeded, and every box this method fills has been overwritten. The
        ' one exception is the colours of boxes 19 to 27 when the guard was false.
        o19.Text = pData(19, 6)
        o20.Text = pData(20, 6)
        o21.Text = pData(21, 6)
        o22.Text = pData(22, 6)
        o23.Text = pData(23, 6)
        o24.Text = pData(24, 6)
        o25.Text = pData(25, 6)
        o26.Text = pData(26, 6)
        o27.Text = pData(27, 6)
    End Sub

End Class
