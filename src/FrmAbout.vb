''' <summary>
''' An about dialog that plays the system beep when it loads and closes on OK. Its three link labels
''' each pass a fixed URI to Process.Start, so the shell opens it with the registered handler.
''' </summary>
Public Class FrmAbout
    Private Sub BtnOK_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub

    Private Sub FrmAbout_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Beep()
    End Sub

    Private Sub LinkMail_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMail.LinkClicked
        ' The shell maps the mailto scheme to the user's default mail program.
        System.Diagnostics.Process.Start("mailto:contact@mail.example")
    End Sub
    Private Sub LinkPage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkPage.LinkClicked
        ' The same shell hand-off, with the http scheme opening the default browser.
        System.Diagnostics.Process.Start("http://www.homepage.example")
    End Sub
    Private Sub LinkForum_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkForum.LinkClicked
        System.Diagnostics.Process.Start("http://www.forum.example/forums/index.php")
    End Sub
End Class
