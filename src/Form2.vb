Public Class Form2

    ''' <summary>
    ''' Each link's address is in its Tag; the system's opener shows it in the browser.
    ''' </summary>
    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SupportLinkLabel.LinkClicked, WebsiteLinkLabel.LinkClicked
        Process.Start(CStr(sender.Tag))
    End Sub

End Class
