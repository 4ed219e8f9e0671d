''' <summary>
''' Lists each distinct value from column 4 of the shared dData rows 1 to dohanct, and for the value
''' in txtName shows the matching rows' columns 2 to 8 in dgvGohan. ListName fills Dohan_mei from
''' index 1. ListRound fills the grid and stores each shown row's dData index in dohan_No, with the
''' count in dohan_No(0). Both update buttons write back through dohan_No, so ListRound must have
''' run for the current rows first; each then sets save, enables frmMain's save controls and
''' rebuilds both lists.
''' </summary>
Public Class frmDohan

    Dim Dohan_mei(1000) As String
    Dim dohan_No(1000) As Integer

    Private Sub frmDohan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Me.Text = Dai & " - 同伴者名簿"

        If dohanct <> 0 Then
            txtName.Text = dData(1, 4)
            ListName()
            ListRound()
            ' Selecting the first name raises SelectedIndexChanged, which shows that name and calls
            ' ListRound again to rebuild the grid and dohan_No.
            lbDohan.SelectedIndex = 0
        End If

        LinkLabel1.Links.Add(0, 17, "www.golf-help.example/manual/manual-4.html")
        LinkLabel1.LinkVisited = True

    End Sub

    Private Sub lbDohan_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lbDohan.SelectedIndexChanged

        Dim H As Integer = lbDohan.SelectedIndex

        ' Dohan_mei starts at index 1 while list indexes start at 0, so selecting the second item
        ' (index 1) shows Dohan_mei(2).
        txtName.Text = Dohan_mei(H + 1)
        ListRound()

    End Sub


    Private Sub ListName()

        Dim i As Integer
        Dim K As Boolean
        Dim NameCt As Integer
        Dim j As Integer

        lbDohan.Items.Clear()

        ' NameCt starts at 0, so the first row is always added. Later rows are added only if no
        ' earlier entry matches; for column 4 values A, B, A this gives Dohan_mei(1)=A and (2)=B.
        For i = 1 To dohanct
            K = False
            For j = 1 To NameCt
                If dData(i, 4) = Dohan_mei(j) Then
                    K = True
                End If
            Next

            If K = False Then
                NameCt = NameCt + 1
                Dohan_mei(NameCt) = dData(i, 4)
            End If
        Next

        ' リストボックスへの追加１（Add メソッド利用）
        If dohanct <> 0 Then
            For j = 1 To NameCt
                lbDohan.Items.Add(Dohan_mei(j))
            Next
        End If

    End Sub
    Private Sub ListRound()

        Dim i As Integer
        Dim j As Integer
        Dim K As Integer
        dgvGohan.Rows.Clear()

        For j = 1 To dohanct
            ' Only rows whose column 4 exactly equals the text box are shown and recorded.
            If txtName.Text = dData(j, 4) Then
                K = K + 1
                dohan_No(K) = dData(j, 1)
                i = dgvGohan.Rows.Add
                dgvGohan(0, i).Value = dData(j, 2)
                dgvGohan(1, i).Value = dData(j, 3)
                dgvGohan(2, i).Value = dData(j, 4)
                dgvGohan(3, i).Value = dData(j, 5)
                dgvGohan(4, i).Value = dData(j, 6)
                dgvGohan(5, i).Value = dData(j, 7)
                dgvGohan(6, i).Value = dData(j, 8)
            End If
        Next

        ' Slot 0 holds the match count, so with no matches the update loops run zero times.
        dohan_No(0) = K

    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    Private Sub btnKosinName_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosinName.Click

        Dim i As Integer

        ' dohan_No still holds the rows that matched before txtName was edited, so every one of
        ' them gets the new text. With zero recorded rows, no empty-name message appears.
        For i = 1 To dohan_No(0)
            If txtName.Text <> "" Then
                dData(dohan_No(i), 4) = txtName.Text
            Else
                MessageBox.Show("名前が入力されていません。")
                Return
            End If
        Next

        save = True
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        ListName()
        ListRound()

    End Sub

    Private Sub btnKosinList_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKosinList.Click

        Dim K As Integer

        For K = 1 To dohan_No(0)
            ' Grid row K-1 maps to dohan_No(K) only because ListRound added rows in dData order.
            dData(dohan_No(K), 2) = dgvGohan(0, K - 1).Value
            dData(dohan_No(K), 3) = dgvGohan(1, K - 1).Value
            dData(dohan_No(K), 4) = dgvGohan(2, K - 1).Value
            dData(dohan_No(K), 5) = dgvGohan(3, K - 1).Value
            dData(dohan_No(K), 6) = dgvGohan(4, K - 1).Value
            dData(dohan_No(K), 7) = dgvGohan(5, K - 1).Value
            dData(dohan_No(K), 8) = dgvGohan(6, K - 1).Value
        Next

        save = True
        frmMain.tsbSave.Enabled = True
        frmMain.popupSave.Enabled = True
        ListName()
        ListRound()

    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        Dim target As String = LinkLabel1.Links(0).LinkData.ToString()
        System.Diagnostics.Process.Start(target)
    End Sub

End Class
