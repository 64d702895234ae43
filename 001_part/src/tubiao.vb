''' <summary>
''' Shows the page at the configured tubiao_url setting in the embedded browser.
''' </summary>
Public Class tubiao

    Private Sub tubiao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        WebBrowser_tubiao.Navigate(My.Settings.tubiao_url)


    End Sub
End Class
