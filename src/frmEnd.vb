''' <summary>
''' Closing window: on load it sets the title from Dai, loads a fixed page into the embedded browser
''' and shows lblHozn only when the shared save flag is True; every button ends the program with
''' End, some first calling FileWright and some first opening an Internet Explorer window.
''' </summary>
Public Class frmEnd

    Private Sub frmEnd_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'フォームのタイトル
        Me.Text = Dai & " - 終了"

        'Webブラウザー
        Dim myurl As String = "http://www.dranevik.com/ad.html"

        ' A malformed address only leaves the browser blank, because the exception is swallowed
        ' and loading continues.
        Try
            WebBrowser1.Navigate(New Uri(myurl))
        Catch ex As System.UriFormatException
            'URIとして必要な形式が整っていないため、エラーが発生
        End Try

        If save = True Then
            Me.lblHozn.Visible = True
        Else
            Me.lblHozn.Visible = False
        End If
    End Sub

    Private Sub btnEnd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEnd.Click
        End
    End Sub
    Private Sub btnHozon_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHozon.Click
        ' FileWright must come first, since End stops the program at once and runs no later code
        ' or closing events.
        FileWright()
        End
    End Sub

    Private Sub btnHozonHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHozonHP.Click
        FileWright()
        Dim IE As Object
        ' Late-bound COM automation, so navigate2 and Visible are resolved only at run time.
        IE = CreateObject("InternetExplorer.Application")
        IE.navigate2("www.dranevik.com")
        IE.Visible = True
        End
    End Sub

    Private Sub btnEndHP_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnEndHP.Click
        Dim IE As Object
        IE = CreateObject("InternetExplorer.Application")
        IE.navigate2("www.dranevik.com")
        IE.Visible = True
        End
    End Sub
End Class
