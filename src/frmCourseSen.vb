''' <summary>
''' Builds a per-course summary grid from the global ppData table, then opens the chart form for the
''' chosen course. On load, records 1 to playct are grouped by the course name in ppData(i,4,1). For
''' each record, p_id is set and syosai then CalcSco run, and the results are read back from ggs and
''' ggpu. Double-clicking a row and pressing the detail button both store the row index and course
''' name in the globals crrentrow and csMei, then reopen frmGraph2.
''' </summary>
Public Class frmCourseSen
    
    ''' <summary>
    ''' Same steps as btnSyosai_Click, so a change here belongs there too.
    ''' </summary>
    Private Sub dgvCssen_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles dgvCsSen.DoubleClick
        ' An empty grid has no current cell, so nothing opens.
        If dgvCsSen.CurrentCell Is Nothing Then Exit Sub
        crrentrow = dgvCsSen.CurrentCell.RowIndex   '選択された行
        csMei = dgvCsSen.Item(0, crrentrow).Value   'コース名を取得
        ' An open chart is closed, so the new one loads for the course chosen now.
        frmGraph2.Close()
        frmGraph2.Show()
    End Sub

    Private Sub frmCourseSen_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Slots 1 to 100 are used and index 0 stays empty, so at most 100 courses, and 100 records
        ' per course, fit.
        Dim cskind(100) As Integer
        Dim avePut(100) As Integer
        Dim ct(100) As Integer
        Dim cRow(100, 5) As String
        Dim cNumber As Integer

        Me.Text = Dai & " - コース選択"
        Dim b As Boolean
        ' The first pass lists each distinct course once, in order of first appearance, and seeds
        ' its lowest and highest ggs with that first record's value.
        For i = 1 To playct
            b = False
            If i = 1 Then
                cNumber = 1
                cRow(i, 1) = ppData(i, 4, 1)
                p_id = i
                syosai()
                CalcSco()
                cRow(i, 4) = ggs
                cRow(i, 5) = ggs
            Else
                ' A linear scan over the courses found so far, where b stays False only for a new
                ' name.
                For j = 1 To cNumber
                    If cRow(j, 1) = ppData(i, 4, 1) Then
                        b = True
                    End If

                Next j
                If b = False Then
                    cNumber = cNumber + 1
                    cRow(cNumber, 1) = ppData(i, 4, 1)
                    p_id = i
                    syosai()
                    CalcSco()
                    cRow(cNumber, 4) = ggs
                    cRow(cNumber, 5) = ggs

                End If

            End If
        Next i

        ' The second pass visits every record again for each course. It counts them, stores each
        ' ggs and ggpu in cskind and avePut from slot 1, and widens the lowest (column 4) and
        ' highest (column 5).
        For j = 1 To cNumber
            For i = 1 To playct
                If cRow(j, 1) = ppData(i, 4, 1) Then
                    ct(j) = ct(j) + 1
                    p_id = i
                    syosai()
                    CalcSco()
                    cskind(ct(j)) = ggs
                    avePut(ct(j)) = ggpu

                    If cRow(j, 4) > ggs Then
                        cRow(j, 4) = ggs
                    End If
                    If cRow(j, 5) < ggs Then
                        cRow(j, 5) = ggs
                    End If
                End If
            Next i

            ' cskind and avePut are reused for every course, and only slots 1 to ct(j) belong to
            ' the current one.
            Dim w As Integer
            Dim wp As Integer
            w = 0
            wp = 0
            For i = 1 To ct(j)
                w = w + cskind(i)
                wp = wp + avePut(i)
            Next
            ' For example, ggs values 90, 84 and 81 give w = 255 and ct = 3, shown as "85.0".
            ' ct(j) is at least 1 because every course came from some record.
            cRow(j, 2) = Format(CDbl(w / ct(j)), "##0.0")

            cRow(j, 3) = Format(CDbl(wp / ct(j)), "##0.0")


        Next j

        Dim op As Integer
        For i = 1 To cNumber
            ' Grid columns hold the course, record count, mean ggs, mean ggpu, lowest and highest.
            op = dgvCsSen.Rows.Add()
            dgvCsSen.Item(0, op).Value = cRow(i, 1)
            dgvCsSen.Item(1, op).Value = ct(i)
            dgvCsSen.Item(2, op).Value = cRow(i, 2)
            dgvCsSen.Item(3, op).Value = cRow(i, 3)
            dgvCsSen.Item(4, op).Value = cRow(i, 4)
            dgvCsSen.Item(5, op).Value = cRow(i, 5)
        Next i
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnSyosai_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSyosai.Click
        If dgvCsSen.CurrentCell Is Nothing Then Exit Sub
        crrentrow = dgvCsSen.CurrentCell.RowIndex   '選択された行
        csMei = dgvCsSen.Item(0, crrentrow).Value   'コース名を取得
        ' An open chart is closed, so the new one loads for the course chosen now.
        frmGraph2.Close()
        frmGraph2.Show()
    End Sub
End Class
