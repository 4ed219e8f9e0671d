''' <summary>
''' Imports golf course data pasted as text into the gdata box and stores it in shared arrays for
''' frmDataimport2, which is shown once parsing ends. The first line holds a count in count tags.
''' Each course then takes eight lines: club, rate, course, tee, green, yard, par and hc, with their
''' tags stripped. The yard, par and hc lines are also split on commas into per-hole 2-D arrays. The
''' shared arrays are blanked before every parse.
''' </summary>
Public Class frmDataimport
  Private Sub frmDataimport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Text = Dai & " - ゴルフ場データインポート"
    gdata.Text = ""
  End Sub

  Private Sub import_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles import.Click
    hokanClear()
    Dim spa(0) As System.Char : spa(0) = ","c
    Dim sparr(0) As System.Char : sparr(0) = ","c
    Dim sphc(0) As System.Char : sphc(0) = ","c
    Dim tyard() As String
    Dim tparr() As String
    Dim thc() As String
    Dim k1 As String
    Dim i, j As Integer
    If gdata.Lines.Length = 0 Then
      k1 = ""
    Else
      k1 = Replace(gdata.Lines(0), "<count>", "")
    End If
    ' Val reads only a leading number, so an empty box or a non-numeric count gives 0 and no
    ' course block is read.
    kazu = CInt(Val(Replace(k1, "</count>", "")))
    ' Only course blocks whose 8 lines are all present are read.
    kazu = Math.Min(kazu, (gdata.Lines.Length - 1) \ 8)
    For i = 0 To kazu - 1
      imclub(i) = Replace(gdata.Lines(i * 8 + 1), "<club>", "")
      imclub(i) = Replace(imclub(i), "</club>", "")
      imrate(i) = Replace(gdata.Lines(i * 8 + 2), "<rate>", "")
      imrate(i) = Replace(imrate(i), "</rate>", "")
      imcourse(i) = Replace(gdata.Lines(i * 8 + 3), "<course>", "")
      imcourse(i) = Replace(imcourse(i), "</course>", "")
      imtee(i) = Replace(gdata.Lines(i * 8 + 4), "<tee>", "")
      imtee(i) = Replace(imtee(i), "</tee>", "")
      imgreen(i) = Replace(gdata.Lines(i * 8 + 5), "<green>", "")
      imgreen(i) = Replace(imgreen(i), "</green>", "")
      imyard(i) = Replace(gdata.Lines(i * 8 + 6), "<yard>", "")
      imyard(i) = Replace(imyard(i), "</yard>", "")
      impar(i) = Replace(gdata.Lines(i * 8 + 7), "<par>", "")
      impar(i) = Replace(impar(i), "</par>", "")
      imhc(i) = Replace(gdata.Lines(i * 8 + 8), "<hc>", "")
      imhc(i) = Replace(imhc(i), "</hc>", "")
      ' Each yard, par and hc line must hold at least nine comma-separated values, for indexes 0
      ' to 8; any values after these are ignored.
      For j = 0 To 8
        tyard = imyard(i).Split(spa)
        imyardd(i, j) = tyard(j)
        tparr = impar(i).Split(sparr)
        imparr(i, j) = tparr(j)
        thc = imhc(i).Split(sphc)
        imhcc(i, j) = thc(j)
      Next
    Next
    frmDataimport2.Show()
  End Sub

  Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
    Me.Close()
  End Sub

  Private Sub clear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles clear.Click
    gdata.Text = ""
  End Sub
  Private Sub hokanClear()
    Dim i As Integer
    Dim j As Integer
    ' Rows 0 to 30 are all blanked, so nothing from an earlier import with more courses remains.
    For i = 0 To 30
      imclub(i) = ""
      imrate(i) = ""
      imcourse(i) = ""
      imtee(i) = ""
      imgreen(i) = ""
      imyard(i) = ""
      impar(i) = ""
      imhc(i) = ""
      For j = 0 To 8
        imyardd(i, j) = ""
        imparr(i, j) = ""
        imhcc(i, j) = ""
      Next
    Next
  End Sub

  Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
    Dim IE As Object
    ' Late-bound COM automation opens Internet Explorer on the course search page.
    IE = CreateObject("InternetExplorer.Application")
    IE.navigate2("www.course-data.example/club/search.html")
    IE.Visible = True
  End Sub
End Class
