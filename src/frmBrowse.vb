''' <summary>
''' On load, titles the window from Dai and points the embedded WebBrowser at one fixed page
''' address; a malformed address raises UriFormatException, which is swallowed, so nothing is
''' navigated. Close just closes.
''' </summary>
Public Class frmBrowse

    Private Sub frmBrowse_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = Dai & " - ホームページ"

        'Webブラウザー
        Dim myurl As String = "http://www.dranevik.com/ad.html"

        Try
            WebBrowser1.Navigate(New Uri(myurl))
        Catch ex As System.UriFormatException
            'URIとして必要な形式が整っていないため、エラーが発生
        End Try
    End Sub

    Private Sub btnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnClose.Click
        Me.Close()
    End Sub
End Class
