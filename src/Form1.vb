''' <summary>
''' Acts as the main window: a menu switches which one of five hosted panels (network, chat,
''' picture, file, media) is visible, and other menu items show help text or open secondary forms.
''' The panel handlers share one rule: each sets all five Visible flags itself, so exactly one panel
''' shows after any click, whatever was visible before. No state is kept beyond those flags, and the
''' handlers can fire in any order.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Every flag is assigned, not just the target, so a panel added later must also be hidden here
    ''' and in the other four handlers, or it would stay on screen over the selected one.
    ''' </summary>
    Private Sub NetworkManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NetworkManagerToolStripMenuItem.Click
        NetworkManager1.Visible = True
        ChatControl1.Visible = False
        PictureControl1.Visible = False
        FileControl1.Visible = False
        MediaControl1.Visible = False
    End Sub

    Private Sub ChatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChatToolStripMenuItem.Click
        NetworkManager1.Visible = False
        ChatControl1.Visible = True
        PictureControl1.Visible = False
        FileControl1.Visible = False
        MediaControl1.Visible = False
    End Sub

    Private Sub MediaManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MediaManagerToolStripMenuItem.Click
        NetworkManager1.Visible = False
        ChatControl1.Visible = False
        PictureControl1.Visible = False
        FileControl1.Visible = False
        MediaControl1.Visible = True
    End Sub

    Private Sub FileManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FileManagerToolStripMenuItem.Click
        NetworkManager1.Visible = False
        ChatControl1.Visible = False
        PictureControl1.Visible = False
        FileControl1.Visible = True
        MediaControl1.Visible = False

    End Sub

    Private Sub PictureManagerToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureManagerToolStripMenuItem.Click
        NetworkManager1.Visible = False
        ChatControl1.Visible = False
        PictureControl1.Visible = True
        FileControl1.Visible = False
        MediaControl1.Visible = False

    End Sub

    ''' <summary>
    ''' MsgBox is modal, so the menu stays blocked until the user dismisses the text.
    ''' </summary>
    Private Sub HelpToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HelpToolStripMenuItem1.Click
        MsgBox("If you have experienced any problems with the software, or have discovered a bug, please go to the support page and report it.")
    End Sub

    Private Sub AboutToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AboutToolStripMenuItem.Click
        ' My.Forms gives the project's default instance, so repeated clicks bring back the same
        ' About form rather than stacking new copies; Show is modeless, leaving this window
        ' usable.
        My.Forms.AboutBox1.Show()
    End Sub

    Private Sub CheckForUpdatesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckForUpdatesToolStripMenuItem.Click
        ' The version here is typed into the text
        ' rather than read from the assembly, so it must be edited with each release.
        MsgBox("This is version 1.2 - please check the website and compare to the current version.")
    End Sub

    ''' <summary>
    ''' The steps in this text assume the user joins in the network panel first, then opens the chat
    ''' panel.
    ''' </summary>
    Private Sub GuideToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GuideToolStripMenuItem.Click
        MsgBox("To start chatting with your friends, enter your name, and the name and password of the chat room you are joining or creating. Then prees join and wait until it is connected (look at the bottom). Now press open and choose chat. Now you can send messages to your friends and share files with a click of a button. Enjoy!")
    End Sub

    Private Sub LinksToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LinksToolStripMenuItem.Click
        ' Like the About item, this uses the default instance and opens it without blocking.
        My.Forms.Form2.Show()
    End Sub

End Class
