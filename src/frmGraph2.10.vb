' Two button handlers: one reopens frmSaisin, the other toggles pk between 0 and 1, swaps its
' captions, then calls CsHikaku.
Option Explicit On

Partial Public Class frmGraph2
    Inherits System.Windows.Forms.Form


    Private Sub btnSaisin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSaisin.Click
        frmSaisin.Close()
        frmSaisin.Show()
    End Sub

    Private Sub parkijun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles parkijun.Click
        ' Any pk other than 0 or 1 leaves both texts unchanged, yet CsHikaku still runs.
        Select Case pk
            Case 0
                parkijun.Text = "スコア基準"
                pk = 1
                lblParSco.Text = "パー基準"
            Case 1
                parkijun.Text = "パー基準"
                pk = 0
                lblParSco.Text = "スコア基準"
        End Select

        CsHikaku()

    End Sub

End Class
