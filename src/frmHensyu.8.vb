' Edits the companion grid and the course and tee choices on the editing form, working on arrays
' and counts shared at form level. Deleting a companion copies the grid into a buffer, shifts the
' later rows up, lowers either the loaded or the added count, and rebuilds the grid with a
' recomputed subtotal column. The course search narrows the course list to names containing the
' typed text, then collects the distinct tee names for the chosen course before calling GolfjoSen.
' GolfjoSyutoku copies the matching course rows into three five-column blocks of cData.
Partial Public Class frmHensyu
    Inherits System.Windows.Forms.Form

    Private Sub btnDClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDClear.Click
        ' Rows are stored from index 1 to match the 1-based counts, so the buffer holds at most 80
        ' rows. Its column 4 keeps grid column 5, because grid column 4 is recomputed when the
        ' grid is rebuilt.
        Dim iDohanDel(80, 4) As String
        Dim msg, title As String
        Dim btn As MessageBoxButtons
        msg = "さん" & "　を削除しようとしています。よろしいですか？"
        title = "同伴者削除"
        btn = MessageBoxButtons.YesNo
        Dim rsl As DialogResult
        Dim MaxRow As Integer
        Dim Yrow As Integer         'Byvalueから振り替え値
        Dim rw As Integer           '行変数
        Dim i, j, k, l As Integer   '汎用変数
        If dgvDohan.CurrentCell Is Nothing Then Exit Sub
        ' Yrow is 1-based so it can index dohanNo and the buffer directly; the grid row itself is
        ' Yrow - 1.
        Yrow = dgvDohan.CurrentCell.RowIndex + 1     '行カウント +1付加
        'メッセージボックス表示
        rsl = MessageBox.Show(dgvDohan.Item(0, Yrow - 1).Value & msg, title, btn, MessageBoxIcon.Exclamation)
        If rsl = DialogResult.Yes Then
            ' Docl fills from index 1, so DoClesu also counts the partners removed so far. Rows
            ' after the dohanNo(0) loaded ones are the dsu added in this session and have no record.
            If Yrow <= dohanNo(0) Then
                DoClesu = DoClesu + 1
                Docl(DoClesu) = dohanNo(Yrow)           '削除行の記録
            End If
            '削除の場合 i は行カウント j は列カウント l はi値変数
            For i = 1 To dohanNo(0) + dsu '同伴者人数と行数は1違う(現在行配列)
                iDohanDel(i, 0) = dgvDohan.Item(0, i - 1).Value
                iDohanDel(i, 1) = dgvDohan.Item(1, i - 1).Value
                iDohanDel(i, 2) = dgvDohan.Item(2, i - 1).Value
                iDohanDel(i, 3) = dgvDohan.Item(3, i - 1).Value
                iDohanDel(i, 4) = dgvDohan.Item(5, i - 1).Value
            Next i
            ' Each row after the deleted one moves up one place and overwrites it. Example: with
            ' dohanNo(0)=3, dsu=1 and Yrow=2, rows 1-4 are copied, row 3 moves to 2 and row 4 to
            ' 3, then dohanNo(0) becomes 2 and rows 1-3 are re-added.
            For i = Yrow To dohanNo(0) + dsu - 1      'データ後への+1
                For k = 0 To 4
                    ' dohanNo shifts along with the buffer so its numbers stay aligned with the
                    ' rows; repeating the assignment for each k gives the same result.
                    dohanNo(i) = dohanNo(i + 1)
                    iDohanDel(i, k) = iDohanDel(i + 1, k)
                Next
            Next i
            ' Deleting a loaded row lowers the loaded count and deleting an added row lowers dsu,
            ' so dohanNo(0) + dsu stays equal to the grid row count.
            If Yrow <= dohanNo(0) Then
                dohanNo(0) = dohanNo(0) - 1         '行数再設定
            Else
                dsu = dsu - 1
            End If
            ' The grid is rebuilt from the shifted buffer instead of removing the row in place.
            dgvDohan.Rows.Clear()               '一旦クリア後
            '削除行より後行を再格納
            '----------------------------------------------------------------------
            'i = 同伴者人数カウント rw = 行数カウント rc = 列カウント ic = i値変数
            '----------------------------------------------------------------------
            For i = 1 To dohanNo(0) + dsu '同伴者人数と行数は1違う
                rw = dgvDohan.Rows.Add
                dgvDohan(0, rw).Value = iDohanDel(i, 0)     '名前
                dgvDohan(1, rw).Value = iDohanDel(i, 1)
                dgvDohan(2, rw).Value = iDohanDel(i, 2)     '出発時間
                dgvDohan(3, rw).Value = iDohanDel(i, 3)     'パーティー番号
                ' Val turns blank text into 0, so an empty cell adds nothing; for example 45, 47
                ' and 2 give 94.
                dgvDohan(4, rw).Value = Val(iDohanDel(i, 1)) + Val(iDohanDel(i, 2)) + Val(iDohanDel(i, 3))  '中間集計
                dgvDohan(5, rw).Value = iDohanDel(i, 4)     'メモ
            Next
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the course list from the club_mei entries containing the typed text. It then
    ''' rebuilds the tee list and the rate for the course left in cboClub, and finally calls
    ''' GolfjoSen.
    ''' </summary>
    Private Sub btnKensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKensaku.Click
        Dim i, j As Integer       '汎用int
        Dim gcount As Integer       'ゴルフ場カウント
        Dim tcount As Integer       'ティー名カウント
        Dim saveNo As Integer       '年月日保存変数
        Dim flg As Boolean     'フラグ
        Dim strClub As String       '選択検索対象のゴルフ場
        '新場所指定修正
        Dim k As Integer            '検索開始位置修正
        Dim cl As Integer           'インデクス位置一旦保存
        '----------------コンボボックスを調整
        '削除前にテキスト値を保存
        strClub = cboClub.Text
        '一旦クリア
        cboClub.Items.Clear()

        '**********検索ゴルフ場番号を取得後格納**********
        For i = 1 To clubsu    'ゴルフ場コースカウント
            '２文字目以降の同じ文字列は検索しない
            cl = club_mei(i).IndexOf(strClub, k)
            ' k is 0 on every pass, so each name is searched from its start. An empty search text
            ' matches at index 0, so every course is listed.
            If cl = -1 Then
                k = 0
            Else
                '-------------------------------------------------------------
                '            ゴルフ場の絞り込み検索
                'krクリア
                k = 0
                '検索語句がい成行きのみを格納
                gcount = gcount + 1
                ' The first match replaces the typed text, so the tee search below compares
                ' against a full course name.
                If gcount = 1 Then
                    cboClub.Text = club_mei(i)
                End If
                cboClub.Items.Add(club_mei(i))
            End If
        Next i
        cboTee.Items.Clear()
        saveNo = 0
        For i = 1 To clubct ''項目変更考慮
            flg = False
            '**************************************************************
            'データからコースを検索並びにフラグ設定
            '**************************************************************
            If ccData(i, 1, 0) = cboClub.Text Then
                '*****************************ティー数カウント*************************************
                ' When several rows match the course, the rate shown comes from the last one.
                txtrate.Text = ccData(i, 2, 0)
                ' tee_mei(1..saveNo) holds the tee names already added for this course. saveNo is
                ' reset to 0 above, so names from an earlier search are not counted.
                For j = 1 To saveNo
                    '-----------------------------------------------------------
                    'ティー名の絞り込み検索
                    If tee_mei(j) = ccData(i, 2, 1) Then
                        flg = True
                    End If
                Next j
                If flg = False Then
                    saveNo = saveNo + 1
                    tee_mei(saveNo) = ccData(i, 2, 1)
                    cboTee.Items.Add(ccData(i, 2, 1))
                End If
            End If
        Next i
        GolfjoSen()
    End Sub
    ''' <summary>
    ''' Fills cData from the ccData rows matching the course pData(4,1), the tee pData(5,1) and
    ''' pData(6,1). The category in ccData(i,1,1) is compared against a different pData entry for
    ''' each block.
    ''' </summary>
    Private Sub GolfjoSyutoku()
        Dim i, j As Integer
        Dim k As Integer
        Dim ｌ As Integer
        Dim m As Integer
        '条件に合う【スコア】を判定場所に格納
        For i = 1 To clubct
            ' A match copies columns 1-9 of planes 0-4 into cData columns 0-4. If several rows
            ' match, the last one's values stay; if none match, the block keeps what it held
            ' before.
            If ccData(i, 1, 0) = pData(4, 1) And ccData(i, 1, 1) = pData(1, 2) And ccData(i, 2, 1) = pData(5, 1) And ccData(i, 3, 1) = pData(6, 1) Then
                For j = 0 To 4
                    For k = 1 To 9
                        cData(k, j) = ccData(i, k, j)
                    Next k
                Next j
            End If
        Next i
        '条件に合う【ミス】を判定場所に格納
        For i = 1 To clubct
            If ccData(i, 1, 0) = pData(4, 1) And ccData(i, 1, 1) = pData(2, 2) And ccData(i, 2, 1) = pData(5, 1) And ccData(i, 3, 1) = pData(6, 1) Then
                ' The second block goes to cData columns 5-9, so j - 5 maps back to planes 0-4;
                ' for example j = 7 reads plane 2.
                For j = 5 To 9
                    For k = 1 To 9
                        cData(k, j) = ccData(i, k, j - 5)
                    Next k
                Next j
            End If
        Next i
        '条件に合う【ドライバー】を判定場所に格納
        For i = 1 To clubct
            If ccData(i, 1, 0) = pData(4, 1) And ccData(i, 1, 1) = pData(3, 2) And ccData(i, 2, 1) = pData(5, 1) And ccData(i, 3, 1) = pData(6, 1) Then
                ' The third block uses the same mapping with an offset of 10, so cData columns
                ' 10-14 take planes 0-4.
                For j = 10 To 14
                    For k = 1 To 9
                        cData(k, j) = ccData(i, k, j - 10)
                    Next k
                Next j
            End If
        Next i

    End Sub
End Class
