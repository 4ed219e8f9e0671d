''' <summary>
''' Shows the kazu courses held in the shared im* arrays in a review grid, then appends them to the
''' shared course table. Load adds five named columns, then Y1–Y9, P1–P9 and HC1–HC9, so grid
''' columns 5+j, 14+j and 23+j hold hole j+1's yard, par and handicap. 登録 raises clubct once per
''' course. It writes club and rate to slot 0, half, tee and green to slot 1, and holes 1–9 to slots
''' 2–4. It then enables both save controls, sets save and closes this window and frmDataimport. The
''' arrays must be filled before Load runs.
''' </summary>
Public Class frmDataimport2
  Private Sub frmDataimport2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
    Me.Text = Dai & " - ゴルフ場データ確認"
    Dim i, j As Integer
    dgvCourse.Columns.Clear()
    dgvCourse.Rows.Clear()
    For Each midasi As String In New String() {"ゴルフ場", "レート", "ハーフ", "ティー", "グリーン"}
      dgvCourse.Columns.Add(midasi, midasi)
    Next
    For Each midasi As String In New String() {"Y", "P", "HC"}
      For j = 1 To 9
        dgvCourse.Columns.Add(midasi & j, midasi & j)
      Next
    Next
    For i = 0 To kazu - 1
      dgvCourse.Rows.Add(imclub(i), imrate(i), imcourse(i), imtee(i), imgreen(i))
      For j = 0 To 8
        dgvCourse.Item(5 + j, i).Value = imyardd(i, j)
        dgvCourse.Item(14 + j, i).Value = imparr(i, j)
        dgvCourse.Item(23 + j, i).Value = imhcc(i, j)
      Next
    Next
  End Sub

  Private Sub btnToroku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnToroku.Click
    Dim i, h As Integer
    ' Each parsed course is appended as frmClub's 登録 lays out a new row.
    For i = 0 To kazu - 1
      clubct = clubct + 1
      ccData(clubct, 1, 0) = imclub(i)
      ccData(clubct, 2, 0) = imrate(i)
      ccData(clubct, 1, 1) = imcourse(i)
      ccData(clubct, 2, 1) = imtee(i)
      ccData(clubct, 3, 1) = imgreen(i)
      For h = 1 To 9
        ccData(clubct, h, 2) = imyardd(i, h - 1)
        ccData(clubct, h, 3) = imparr(i, h - 1)
        ccData(clubct, h, 4) = imhcc(i, h - 1)
      Next
    Next
    frmMain.tsbSave.Enabled = True
    frmMain.popupSave.Enabled = True
    save = True
    Me.Close()
    frmDataimport.Close()
  End Sub

  Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel.Click
    Me.Close()
  End Sub
End Class
