<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.NetworkManager1 = New C4F.VistaP2P.Win.Network.NetworkManager
        Me.MediaControl1 = New C4F.VistaP2P.Win.Media.MediaControl
        Me.ChatControl1 = New C4F.VistaP2P.Win.Chat.ChatControl
        Me.FileControl1 = New C4F.VistaP2P.Win.File.FileControl
        Me.PictureControl1 = New C4F.VistaP2P.Win.Picture.PictureControl
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.OpenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.NetworkManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.ChatToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MediaManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.FileManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PictureManagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.HelpToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.GuideToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.LinksToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CheckForUpdatesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.AboutToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'NetworkManager1
        '
        Me.NetworkManager1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.NetworkManager1.Audio = Me.MediaControl1
        Me.NetworkManager1.BackColor = System.Drawing.Color.DarkBlue
        Me.NetworkManager1.Chat = Me.ChatControl1
        Me.NetworkManager1.File = Me.FileControl1
        Me.NetworkManager1.Location = New System.Drawing.Point(0, 27)
        Me.NetworkManager1.Name = "NetworkManager1"
        Me.NetworkManager1.Padding = New System.Windows.Forms.Padding(5)
        Me.NetworkManager1.Picture = Me.PictureControl1
        Me.NetworkManager1.ShadowVisible = True
        Me.NetworkManager1.Size = New System.Drawing.Size(542, 337)
        Me.NetworkManager1.TabIndex = 0
        Me.NetworkManager1.Video = Me.MediaControl1
        '
        'MediaControl1
        '
        Me.MediaControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.MediaControl1.Location = New System.Drawing.Point(0, 27)
        Me.MediaControl1.Name = "MediaControl1"
        Me.MediaControl1.Size = New System.Drawing.Size(542, 337)
        Me.MediaControl1.TabIndex = 4
        '
        'ChatControl1
        '
        Me.ChatControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.ChatControl1.BackColor = System.Drawing.Color.DarkSlateBlue
        Me.ChatControl1.Location = New System.Drawing.Point(0, 27)
        Me.ChatControl1.Margin = New System.Windows.Forms.Padding(5)
        Me.ChatControl1.Name = "ChatControl1"
        Me.ChatControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.ChatControl1.Size = New System.Drawing.Size(542, 337)
        Me.ChatControl1.TabIndex = 2
        '
        'FileControl1
        '
        Me.FileControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.FileControl1.BackColor = System.Drawing.Color.DarkBlue
        Me.FileControl1.Location = New System.Drawing.Point(0, 27)
        Me.FileControl1.Name = "FileControl1"
        Me.FileControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.FileControl1.Size = New System.Drawing.Size(542, 337)
        Me.FileControl1.TabIndex = 5
        '
        'PictureControl1
        '
        Me.PictureControl1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
                    Or System.Windows.Forms.AnchorStyles.Left) _
                    Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.PictureControl1.BackColor = System.Drawing.Color.DarkBlue
        Me.PictureControl1.Location = New System.Drawing.Point(0, 27)
        Me.PictureControl1.Name = "PictureControl1"
        Me.PictureControl1.Padding = New System.Windows.Forms.Padding(5)
        Me.PictureControl1.ShadowVisible = True
        Me.PictureControl1.Size = New System.Drawing.Size(542, 337)
        Me.PictureControl1.TabIndex = 3
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.OpenToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(542, 24)
        Me.MenuStrip1.TabIndex = 1
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'OpenToolStripMenuItem
        '
        Me.OpenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.NetworkManagerToolStripMenuItem, Me.ChatToolStripMenuItem, Me.MediaManagerToolStripMenuItem, Me.FileManagerToolStripMenuItem, Me.PictureManagerToolStripMenuItem})
        Me.OpenToolStripMenuItem.Name = "OpenToolStripMenuItem"
        Me.OpenToolStripMenuItem.Size = New System.Drawing.Size(48, 20)
        Me.OpenToolStripMenuItem.Text = "Open"
        '
        'NetworkManagerToolStripMenuItem
        '
        Me.NetworkManagerToolStripMenuItem.Name = "NetworkManagerToolStripMenuItem"
        Me.NetworkManagerToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.NetworkManagerToolStripMenuItem.Text = "Network manager"
        '
        'ChatToolStripMenuItem
        '
        Me.ChatToolStripMenuItem.Name = "ChatToolStripMenuItem"
        Me.ChatToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.ChatToolStripMenuItem.Text = "Chat"
        '
        'MediaManagerToolStripMenuItem
        '
        Me.MediaManagerToolStripMenuItem.Name = "MediaManagerToolStripMenuItem"
        Me.MediaManagerToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.MediaManagerToolStripMenuItem.Text = "Media manager"
        '
        'FileManagerToolStripMenuItem
        '
        Me.FileManagerToolStripMenuItem.Name = "FileManagerToolStripMenuItem"
        Me.FileManagerToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.FileManagerToolStripMenuItem.Text = "File manager"
        '
        'PictureManagerToolStripMenuItem
        '
        Me.PictureManagerToolStripMenuItem.Name = "PictureManagerToolStripMenuItem"
        Me.PictureManagerToolStripMenuItem.Size = New System.Drawing.Size(169, 22)
        Me.PictureManagerToolStripMenuItem.Text = "Picture manager"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.HelpToolStripMenuItem1, Me.GuideToolStripMenuItem, Me.LinksToolStripMenuItem, Me.CheckForUpdatesToolStripMenuItem, Me.AboutToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 20)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'HelpToolStripMenuItem1
        '
        Me.HelpToolStripMenuItem1.Name = "HelpToolStripMenuItem1"
        Me.HelpToolStripMenuItem1.Size = New System.Drawing.Size(170, 22)
        Me.HelpToolStripMenuItem1.Text = "Help"
        '
        'GuideToolStripMenuItem
        '
        Me.GuideToolStripMenuItem.Name = "GuideToolStripMenuItem"
        Me.GuideToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.GuideToolStripMenuItem.Text = "Guide"
        '
        'LinksToolStripMenuItem
        '
        Me.LinksToolStripMenuItem.Name = "LinksToolStripMenuItem"
        Me.LinksToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.LinksToolStripMenuItem.Text = "Links"
        '
        'CheckForUpdatesToolStripMenuItem
        '
        Me.CheckForUpdatesToolStripMenuItem.Name = "CheckForUpdatesToolStripMenuItem"
        Me.CheckForUpdatesToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.CheckForUpdatesToolStripMenuItem.Text = "Check for updates"
        '
        'AboutToolStripMenuItem
        '
        Me.AboutToolStripMenuItem.Name = "AboutToolStripMenuItem"
        Me.AboutToolStripMenuItem.Size = New System.Drawing.Size(170, 22)
        Me.AboutToolStripMenuItem.Text = "About"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(542, 366)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.NetworkManager1)
        Me.Controls.Add(Me.FileControl1)
        Me.Controls.Add(Me.MediaControl1)
        Me.Controls.Add(Me.PictureControl1)
        Me.Controls.Add(Me.ChatControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "Form1"
        Me.Text = "Elephant Chat"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NetworkManager1 As C4F.VistaP2P.Win.Network.NetworkManager
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents OpenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents NetworkManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MediaManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FileManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureManagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ChatControl1 As C4F.VistaP2P.Win.Chat.ChatControl
    Friend WithEvents PictureControl1 As C4F.VistaP2P.Win.Picture.PictureControl
    Friend WithEvents MediaControl1 As C4F.VistaP2P.Win.Media.MediaControl
    Friend WithEvents FileControl1 As C4F.VistaP2P.Win.File.FileControl
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CheckForUpdatesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GuideToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LinksToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
