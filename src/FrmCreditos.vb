''' <summary>
''' Four click handlers on this credits form each pass a fixed web address to Process.Start, which
''' opens it through the shell, usually in the default browser.
''' </summary>
Public Class FrmCreditos
    Private Sub PBlogger_Click(sender As Object, e As EventArgs) Handles PBlogger.Click
        Process.Start("https://blog.example-author.example/")
    End Sub

    Private Sub PBYoutube_Click(sender As Object, e As EventArgs) Handles PBYoutube.Click
        Process.Start("https://www.youtube.com/channel/ExampleChannelId")
    End Sub

    Private Sub PBFacebook_Click(sender As Object, e As EventArgs) Handles PBFacebook.Click
        Process.Start("https://www.facebook.com/ExampleAuthorPage")
    End Sub

    ''' <summary>
    ''' This one is a link label's LinkClicked event, not a picture box's Click.
    ''' </summary>
    Private Sub LBpscan_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LBpscan.LinkClicked
        Process.Start("https://scan-site.example")
    End Sub
End Class
