Public Class Form2

    ''' <summary>
    ''' Each link's address is in its Tag; the system's opener shows it in the browser.
    ''' Mono's shell execute never reaches xdg-open for a web address, so that is called by name there.
    ''' </summary>
    Private Sub LinkLabel_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles SupportLinkLabel.LinkClicked, WebsiteLinkLabel.LinkClicked
        Try
            Process.Start(CStr(sender.Tag))
        Catch ex As System.ComponentModel.Win32Exception
            Process.Start("xdg-open", CStr(sender.Tag))
        End Try
    End Sub

End Class
