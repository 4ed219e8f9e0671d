' Stand-in for the Internet Explorer program that frmEnd and frmDataimport start with
' CreateObject("InternetExplorer.Application"). There is no COM here: CreateObject finds this
' class by its ProgId. It opens no browser; it prints the address it was sent.
<System.Runtime.InteropServices.ProgId("InternetExplorer.Application")> _
Public Class InternetExplorer
    Public Visible As Boolean

    Public Sub navigate2(ByVal url As String)
        Console.WriteLine("InternetExplorer: " & url)
    End Sub
End Class
