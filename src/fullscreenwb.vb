Public Class fullscreenwb

    Private Sub fullscreenwb_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Before a headline is chosen the main browser has no page to show.
        If MainForm.WebBrowser1.Url IsNot Nothing Then
            WebBrowser1.Url = MainForm.WebBrowser1.Url
        End If
    End Sub
End Class
