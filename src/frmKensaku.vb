''' <summary>
''' Search window. On load it fills the memo and course pickers from the shared play and course data
''' and sets the score picker to a default. The search button hands one input to KeyKensaku or
''' ScoKensaku, then closes the window.
''' </summary>
Public Class frmKensaku
    ''' <summary>
    ''' This is the default score shown in nudSco each time the window loads.
    ''' </summary>
    Dim suji As Integer = 90
    Private Sub frmKensaku_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i, j, k As Integer
        Dim sKensaku(100) As String
        Dim titleKen As Integer
        Dim flg As Boolean
        'メモコンボボックス登録ループ
        For i = 1 To playct
            ' Empty memos are skipped, and a memo that repeats is added once per play row.
            If ppData(i, 3, 1) <> "" Then
                cboMemoKen.Items.Add(ppData(i, 3, 1))
            End If
        Next
        'ゴルフ場検索リスト作成用ループ
        For i = 1 To clubct
            flg = False
            ' Course names are kept once each: the first row seeds the list, and later rows are
            ' added only if no earlier entry matches, so the order is first appearance. sKensaku
            ' holds up to 100 names from index 1.
            If i = 1 Then
                sKensaku(i) = ccData(i, 1, 0)
                titleKen = titleKen + 1
            Else
                For j = 1 To titleKen
                    If sKensaku(j) = ccData(i, 1, 0) Then
                        flg = True
                    End If
                Next
                '新しいゴルフ場名の場合格納
                If flg = False Then
                    titleKen = titleKen + 1
                    sKensaku(titleKen) = ccData(i, 1, 0)
                End If
            End If
        Next
        ''''ゴルフ場検索コンボボックス内容
        For i = 1 To titleKen
            cboClubKen.Items.Add(sKensaku(i))
        Next
        nudSco.Value = suji
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Only the first non-empty field is used, in the order keyword, memo, course, then the
    ''' score with its condition. The window closes even when all are empty.
    ''' </summary>
    Private Sub btnKensaku_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnKensaku.Click
        '検索語句のインプット処理
        If txtKeyWord.Text <> "" Then
            ' KeyKensaku takes no argument, so the search term is passed through the shared key
            ' field set just before the call.
            key = txtKeyWord.Text
            KeyKensaku()  'キーワード検索
        ElseIf cboMemoKen.Text <> "" Then
            key = cboMemoKen.Text
            KeyKensaku()  'キーワード検索
        ElseIf cboClubKen.Text <> "" Then
            key = cboClubKen.Text
            KeyKensaku()  'キーワード検索
        ElseIf txtjoken.Text <> "" Then
            ' CInt rounds the spinner's decimal value to an integer score.
            ScoKensaku(CInt(nudSco.Value), txtjoken.Text)  'スコア検索
        End If
        Me.Close()
    End Sub
End Class
