' Shows the course data held in the shared ccData table for one club at a time, with a club list,
' two half lists and per-hole boxes for each half. Picking a club runs golfsen, which gathers that
' club's distinct half names and selects the first two; each half choice runs Coursen1 or Coursen2
' to fill that half's par, h and yardage boxes and its running sums in ss. ss(1..6) belong to the
' first half and ss(7..12) to the second, and gokei adds them pairwise into the gy totals, so it
' must run after either half changes. save then redraws a bar chart of hole yardages for each
' chosen half. Each ccData cell is indexed by row, hole 1 to 9 and field: field 0 is the club,
' field 1 read at hole 1 is the half name, and fields 2, 3 and 4 hold yardage, par and the h
' value.
Option Strict Off
Option Explicit On
Partial Public Class frmCsjoho
    Inherits System.Windows.Forms.Form

#Region " Windows フォーム デザイナで生成されたコード "

#End Region

    ''' <summary>
    ''' ClubList's move to index 0 normally already raises lbClub's SelectedIndexChanged and so runs
    ''' golfsen; the explicit golfsen and save calls then rebuild the same state, and golfsen itself
    ''' ends with save.
    ''' </summary>
    Private Sub frmCsjoho_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dai & " - コース情報"
        ClubList()
        golfsen()
        save()
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Builds club_mei as the distinct club names in first-seen order, with clubsu as their count,
    ''' by scanning the names kept so far for each row; rows with clubs A, B, A, C give A, B, C and
    ''' clubsu = 3.
    ''' </summary>
    Private Sub ClubList()
        Dim ft As Boolean
        Dim i, j As Integer
        lbClub.Items.Clear()
        If clubct <> 0 Then
            ' Seeding slot 1 with row 1's club lets the loop still start at row 1: that row
            ' matches slot 1 and is not added twice.
            clubsu = 1
            club_mei(1) = ccData(1, 1, 0)
            For i = 1 To clubct
                ft = False
                For j = 1 To clubsu
                    If ccData(i, 1, 0) = club_mei(j) Then
                        ft = True
                    End If
                Next j
                If ft = False Then
                    clubsu = clubsu + 1
                    club_mei(clubsu) = ccData(i, 1, 0)
                End If
            Next i
            For i = 1 To clubsu
                If i = 1 Then
                    lbClub.Text = club_mei(1)
                End If
                lbClub.Items.Add(club_mei(i))
            Next i
        End If
        ' Moving from the cleared state to index 0 raises SelectedIndexChanged, which runs golfsen
        ' for the first club.
        lbClub.SelectedIndex = 0
    End Sub

    Private Sub lbClub_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbClub.SelectedIndexChanged
        golfsen()
    End Sub

    ''' <summary>
    ''' Resets both halves for the club in lbClub.Text: it blanks every box and total and zeroes all
    ''' twelve ss sums. It then refills both half lists with that club's distinct half names in row
    ''' order, keeping them in half_mei.
    ''' </summary>
    Private Sub golfsen()
        Dim ft As Boolean
        Dim i, j, k As Integer
        Call Clear1()
        Call Clear2()
        gy1.Text = ""
        gy2.Text = ""
        gy3.Text = ""
        gy4.Text = ""
        gy5.Text = ""
        gy6.Text = ""
        For i = 1 To 12
            ss(i) = 0
        Next i
        lbCourse1.Items.Clear()
        lbCourse2.Items.Clear()
        ' half_mei is blanked first, so a club with a single half leaves half_mei(2) unset and the
        ' check below skips the second half.
        For i = 1 To 10
            half_mei(i) = ""
        Next i
        j = 0
        For i = 1 To clubct
            ft = False
            If ccData(i, 1, 0) = lbClub.Text Then
                ' j counts the half names stored, so half_mei(2) is the second distinct half.
                For k = 1 To j
                    If half_mei(k) = ccData(i, 1, 1) Then
                        ft = True
                    End If
                Next k
                If ft = False Then
                    j = j + 1
                    half_mei(j) = ccData(i, 1, 1)
                    lbCourse1.Items.Add(ccData(i, 1, 1))
                    ' Both lists receive the same names, so either half can be picked from the
                    ' full set.
                    lbCourse2.Items.Add(ccData(i, 1, 1))
                End If
            End If
        Next i
        ' Setting SelectedIndex also fires the list's own SelectedIndexChanged handler when the
        ' index changes, so Coursen1 and save can run twice here with the same result.
        If half_mei(1) <> "" Then
            lbCourse1.SelectedIndex = 0
            lbCourse1.Text = half_mei(1)
            Coursen1()
        End If
        ' With only one half, lbCourse2 keeps no selection, its boxes stay blank and its chart
        ' stays empty.
        If half_mei(2) <> "" Then
            lbCourse2.SelectedIndex = 1
            lbCourse2.Text = half_mei(2)
            Coursen2()
        End If
        save()
    End Sub

    ''' <summary>
    ''' Refills the first half, then redraws both charts.
    ''' </summary>
    Private Sub lbCourse1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbCourse1.SelectedIndexChanged
        Coursen1()
        save()
    End Sub

    ''' <summary>
    ''' Fills the first half from the rows matching the chosen club and half, in table order. j
    ''' counts the matches: the first gives par, h and the first yardage row, and the second to
    ''' fifth give only yardage rows. A sixth or later match is counted but shown nowhere. Val turns
    ''' each cell into a number, so a blank or non-numeric cell adds 0 to a sum.
    ''' </summary>
    Private Sub Coursen1()
        ' j is a fresh local, so the match count starts at 0 on every call.
        Dim j As Integer
        Dim i, k As Integer
        Call Clear1()
        For i = 1 To 6
            ss(i) = 0
        Next i
        For i = 1 To clubct
            If ccData(i, 1, 0) = lbClub.Text And ccData(i, 1, 1) = lbCourse1.Text Then
                j = j + 1
                If j = 1 Then
                    p1.Text = ccData(i, 1, 3)
                    p2.Text = ccData(i, 2, 3)
                    p3.Text = ccData(i, 3, 3)
                    p4.Text = ccData(i, 4, 3)
                    p5.Text = ccData(i, 5, 3)
                    p6.Text = ccData(i, 6, 3)
                    p7.Text = ccData(i, 7, 3)
                    p8.Text = ccData(i, 8, 3)
                    p9.Text = ccData(i, 9, 3)
                    For k = 1 To 9
                        ss(1) = ss(1) + Val(ccData(i, k, 3))
                    Next k
                    h1.Text = ccData(i, 1, 4)
                    h2.Text = ccData(i, 2, 4)
                    h3.Text = ccData(i, 3, 4)
                    h4.Text = ccData(i, 4, 4)
                    h5.Text = ccData(i, 5, 4)
                    h6.Text = ccData(i, 6, 4)
                    h7.Text = ccData(i, 7, 4)
                    h8.Text = ccData(i, 8, 4)
                    h9.Text = ccData(i, 9, 4)
                    ' The yy label joins the field-1 cells at holes 2 and 3 with three spaces, so
                    ' cells "A" and "B" give "A   B".
                    yy1.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    y1.Text = ccData(i, 1, 2)
                    y2.Text = ccData(i, 2, 2)
                    y3.Text = ccData(i, 3, 2)
                    y4.Text = ccData(i, 4, 2)
                    y5.Text = ccData(i, 5, 2)
                    y6.Text = ccData(i, 6, 2)
                    y7.Text = ccData(i, 7, 2)
                    y8.Text = ccData(i, 8, 2)
                    y9.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(2) = ss(2) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 2 Then
                    yy2.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    y10.Text = ccData(i, 1, 2)
                    y11.Text = ccData(i, 2, 2)
                    y12.Text = ccData(i, 3, 2)
                    y13.Text = ccData(i, 4, 2)
                    y14.Text = ccData(i, 5, 2)
                    y15.Text = ccData(i, 6, 2)
                    y16.Text = ccData(i, 7, 2)
                    y17.Text = ccData(i, 8, 2)
                    y18.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(3) = ss(3) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 3 Then
                    yy3.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    y19.Text = ccData(i, 1, 2)
                    y20.Text = ccData(i, 2, 2)
                    y21.Text = ccData(i, 3, 2)
                    y22.Text = ccData(i, 4, 2)
                    y23.Text = ccData(i, 5, 2)
                    y24.Text = ccData(i, 6, 2)
                    y25.Text = ccData(i, 7, 2)
                    y26.Text = ccData(i, 8, 2)
                    y27.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(4) = ss(4) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 4 Then
                    yy4.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    y28.Text = ccData(i, 1, 2)
                    y29.Text = ccData(i, 2, 2)
                    y30.Text = ccData(i, 3, 2)
                    y31.Text = ccData(i, 4, 2)
                    y32.Text = ccData(i, 5, 2)
                    y33.Text = ccData(i, 6, 2)
                    y34.Text = ccData(i, 7, 2)
                    y35.Text = ccData(i, 8, 2)
                    y36.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(5) = ss(5) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 5 Then
                    yy5.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    y37.Text = ccData(i, 1, 2)
                    y38.Text = ccData(i, 2, 2)
                    y39.Text = ccData(i, 3, 2)
                    y40.Text = ccData(i, 4, 2)
                    y41.Text = ccData(i, 5, 2)
                    y42.Text = ccData(i, 6, 2)
                    y43.Text = ccData(i, 7, 2)
                    y44.Text = ccData(i, 8, 2)
                    y45.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(6) = ss(6) + Val(ccData(i, k, 2))
                    Next k
                End If
                ' Totals are rewritten after every matching row, and only non-zero sums are shown,
                ' so a zero leaves a blank box. "###,###" groups thousands, so 3245 shows as
                ' 3,245, while g1 (par) uses plain CStr, for example 36.
                If ss(1) <> 0 Then
                    g1.Text = CStr(ss(1))
                End If
                If ss(2) <> 0 Then
                    g2.Text = Format(ss(2), "###,###")
                End If
                If ss(3) <> 0 Then
                    g3.Text = Format(ss(3), "###,###")
                End If
                If ss(4) <> 0 Then
                    g4.Text = Format(ss(4), "###,###")
                End If
                If ss(5) <> 0 Then
                    g5.Text = Format(ss(5), "###,###")
                End If
                If ss(6) <> 0 Then
                    g6.Text = Format(ss(6), "###,###")
                End If
            End If
        Next i
        ' gokei runs after the loop, so the gy totals combine these fresh sums with the second
        ' half's ss(7..12).
        Call gokei()
    End Sub

    Private Sub lbCourse2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbCourse2.SelectedIndexChanged
        Coursen2()
        save()
    End Sub

    ''' <summary>
    ''' Mirrors Coursen1 for the second half, writing p10-p18, h10-h18, yy6-yy10, ya1-ya45 and
    ''' g7-g12 and summing into ss(7..12), so the first half's ss(1..6) stay untouched.
    ''' </summary>
    Private Sub Coursen2()
        Dim j As Integer
        Dim i, k As Integer
        Call Clear2()
        ' Only the second half's sums are zeroed; clearing ss(1..6) here would make gokei drop the
        ' first half from the totals.
        For i = 7 To 12
            ss(i) = 0
        Next i
        For i = 1 To clubct
            If ccData(i, 1, 0) = lbClub.Text And ccData(i, 1, 1) = lbCourse2.Text Then
                j = j + 1
                If j = 1 Then
                    p10.Text = ccData(i, 1, 3)
                    p11.Text = ccData(i, 2, 3)
                    p12.Text = ccData(i, 3, 3)
                    p13.Text = ccData(i, 4, 3)
                    p14.Text = ccData(i, 5, 3)
                    p15.Text = ccData(i, 6, 3)
                    p16.Text = ccData(i, 7, 3)
                    p17.Text = ccData(i, 8, 3)
                    p18.Text = ccData(i, 9, 3)
                    For k = 1 To 9
                        ss(7) = ss(7) + Val(ccData(i, k, 3))
                    Next k
                    h10.Text = ccData(i, 1, 4)
                    h11.Text = ccData(i, 2, 4)
                    h12.Text = ccData(i, 3, 4)
                    h13.Text = ccData(i, 4, 4)
                    h14.Text = ccData(i, 5, 4)
                    h15.Text = ccData(i, 6, 4)
                    h16.Text = ccData(i, 7, 4)
                    h17.Text = ccData(i, 8, 4)
                    h18.Text = ccData(i, 9, 4)
                    yy6.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    ya1.Text = ccData(i, 1, 2)
                    ya2.Text = ccData(i, 2, 2)
                    ya3.Text = ccData(i, 3, 2)
                    ya4.Text = ccData(i, 4, 2)
                    ya5.Text = ccData(i, 5, 2)
                    ya6.Text = ccData(i, 6, 2)
                    ya7.Text = ccData(i, 7, 2)
                    ya8.Text = ccData(i, 8, 2)
                    ya9.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(8) = ss(8) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 2 Then
                    yy7.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    ya10.Text = ccData(i, 1, 2)
                    ya11.Text = ccData(i, 2, 2)
                    ya12.Text = ccData(i, 3, 2)
                    ya13.Text = ccData(i, 4, 2)
                    ya14.Text = ccData(i, 5, 2)
                    ya15.Text = ccData(i, 6, 2)
                    ya16.Text = ccData(i, 7, 2)
                    ya17.Text = ccData(i, 8, 2)
                    ya18.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(9) = ss(9) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 3 Then
                    yy8.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    ya19.Text = ccData(i, 1, 2)
                    ya20.Text = ccData(i, 2, 2)
                    ya21.Text = ccData(i, 3, 2)
                    ya22.Text = ccData(i, 4, 2)
                    ya23.Text = ccData(i, 5, 2)
                    ya24.Text = ccData(i, 6, 2)
                    ya25.Text = ccData(i, 7, 2)
                    ya26.Text = ccData(i, 8, 2)
                    ya27.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(10) = ss(10) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 4 Then
                    yy9.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    ya28.Text = ccData(i, 1, 2)
                    ya29.Text = ccData(i, 2, 2)
                    ya30.Text = ccData(i, 3, 2)
                    ya31.Text = ccData(i, 4, 2)
                    ya32.Text = ccData(i, 5, 2)
                    ya33.Text = ccData(i, 6, 2)
                    ya34.Text = ccData(i, 7, 2)
                    ya35.Text = ccData(i, 8, 2)
                    ya36.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(11) = ss(11) + Val(ccData(i, k, 2))
                    Next k
                ElseIf j = 5 Then
                    yy10.Text = ccData(i, 2, 1) & "   " & ccData(i, 3, 1)
                    ya37.Text = ccData(i, 1, 2)
                    ya38.Text = ccData(i, 2, 2)
                    ya39.Text = ccData(i, 3, 2)
                    ya40.Text = ccData(i, 4, 2)
                    ya41.Text = ccData(i, 5, 2)
                    ya42.Text = ccData(i, 6, 2)
                    ya43.Text = ccData(i, 7, 2)
                    ya44.Text = ccData(i, 8, 2)
                    ya45.Text = ccData(i, 9, 2)
                    For k = 1 To 9
                        ss(12) = ss(12) + Val(ccData(i, k, 2))
                    Next k
                End If
                ' Same rule as the first half: g7 is plain, g8 to g12 are grouped, and zero sums
                ' stay blank.
                If ss(7) <> 0 Then
                    g7.Text = CStr(ss(7))
                End If
                If ss(8) <> 0 Then
                    g8.Text = Format(ss(8), "###,###")
                End If
                If ss(9) <> 0 Then
                    g9.Text = Format(ss(9), "###,###")
                End If
                If ss(10) <> 0 Then
                    g10.Text = Format(ss(10), "###,###")
                End If
                If ss(11) <> 0 Then
                    g11.Text = Format(ss(11), "###,###")
                End If
                If ss(12) <> 0 Then
                    g12.Text = Format(ss(12), "###,###")
                End If
            End If
        Next i
        Call gokei()
    End Sub

    ''' <summary>
    ''' Blanks what Coursen1 fills: p1-p9, h1-h9, yy1-yy5, y1-y45 and g1-g6.
    ''' </summary>
    Private Sub Clear1()
        Kuran("p", 1, 9) : Kuran("h", 1, 9) : Kuran("yy", 1, 5) : Kuran("y", 1, 45) : Kuran("g", 1, 6)
    End Sub

    ''' <summary>
    ''' Blanks what Coursen2 fills: p10-p18, h10-h18, yy6-yy10, ya1-ya45 and g7-g12.
    ''' </summary>
    Private Sub Clear2()
        Kuran("p", 10, 18) : Kuran("h", 10, 18) : Kuran("yy", 6, 10) : Kuran("ya", 1, 45) : Kuran("g", 7, 12)
    End Sub

    ''' <summary>
    ''' Blanks the controls named mei followed by each number from s to t, so ("yy", 6, 10) clears
    ''' yy6 to yy10. The lookup goes by name through the form's own Controls collection, so each
    ''' control must sit directly on the form; otherwise the lookup returns Nothing and setting Text
    ''' fails.
    ''' </summary>
    Private Sub Kuran(ByVal mei As String, ByVal s As Integer, ByVal t As Integer)
        Dim i As Integer
        For i = s To t
            Me.Controls(mei & i).Text = ""
        Next i
    End Sub

    ''' <summary>
    ''' Fills the 総合計 column from both halves: gy1 is the par, gy2 to gy6 the yardage rows.
    ''' </summary>
    Private Sub gokei()
        Dim k As Integer
        For k = 1 To 6
            ' Slot k of the first half pairs with slot k + 6 of the second. A pair summing to zero
            ' blanks its gy box; otherwise par 36 + 36 gives gy1 = 72, and yardage 3,245 + 3,310
            ' gives 6,555.
            If ss(k) + ss(k + 6) = 0 Then
                Me.Controls("gy" & k).Text = ""
            ElseIf k = 1 Then
                gy1.Text = CStr(ss(1) + ss(7))
            Else
                Me.Controls("gy" & k).Text = Format(ss(k) + ss(k + 6), "###,###")
            End If
        Next k
    End Sub

    ''' <summary>
    ''' Draws one bar per hole of the first tee set's yardage of each chosen half.
    ''' </summary>
    Private Sub save()
        Hanbo(pbHalf1, lbCourse1.Text)
        Hanbo(pbHalf2, lbCourse2.Text)
    End Sub

    ''' <summary>
    ''' Replaces pb's image with a new blank bitmap of the box's size, then draws bars for the first
    ''' row whose club and half match. A blank half or a half with no match leaves the bitmap empty.
    ''' </summary>
    Private Sub Hanbo(ByVal pb As PictureBox, ByVal half As String)
        Dim Gr As System.Drawing.Graphics
        Dim i, k, yd As Integer
        With pb
            .Image = New Bitmap(.Size.Width, .Size.Height)
            Gr = Graphics.FromImage(.Image)
        End With
        For i = 1 To clubct
            ' The Exit For below stops at the first match, which is the same row Coursen1 and
            ' Coursen2 use for their first yardage line.
            If half <> "" And ccData(i, 1, 0) = lbClub.Text And ccData(i, 1, 1) = half Then
                For k = 1 To 9
                    ' Hole k's column starts at x = 440 + 44 (k - 1) on the form, the box at 303;
                    ' 4 yards make a pixel.
                    yd = Val(ccData(i, k, 2)) \ 4
                    ' Bars are 28 px wide on a 44 px pitch starting at x = 145 and grow up from
                    ' the bottom edge. A 412-yard hole gives yd = 103, a bar from pb.Height - 103
                    ' to the bottom; hole 3 sits at x = 233. A bar taller than the box is cut off
                    ' at the top.
                    Gr.FillRectangle(Brushes.SteelBlue, 145 + 44 * (k - 1), pb.Height - yd, 28, yd)
                Next k
                Exit For
            End If
        Next i
        ' The Graphics is disposed once drawing ends, while the bitmap stays on as pb.Image.
        Gr.Dispose()
    End Sub

End Class
