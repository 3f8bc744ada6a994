<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.SupportLinkLabel = New System.Windows.Forms.LinkLabel
        Me.WebsiteLinkLabel = New System.Windows.Forms.LinkLabel
        Me.SuspendLayout()
        '
        'SupportLinkLabel
        '
        Me.SupportLinkLabel.AutoSize = True
        Me.SupportLinkLabel.Location = New System.Drawing.Point(12, 12)
        Me.SupportLinkLabel.Name = "SupportLinkLabel"
        Me.SupportLinkLabel.TabIndex = 0
        Me.SupportLinkLabel.TabStop = True
        Me.SupportLinkLabel.Tag = "https://example.com/support"
        Me.SupportLinkLabel.Text = "Support page"
        '
        'WebsiteLinkLabel
        '
        Me.WebsiteLinkLabel.AutoSize = True
        Me.WebsiteLinkLabel.Location = New System.Drawing.Point(12, 36)
        Me.WebsiteLinkLabel.Name = "WebsiteLinkLabel"
        Me.WebsiteLinkLabel.TabIndex = 1
        Me.WebsiteLinkLabel.TabStop = True
        Me.WebsiteLinkLabel.Tag = "https://example.com/"
        Me.WebsiteLinkLabel.Text = "Website"
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(200, 64)
        Me.Controls.Add(Me.SupportLinkLabel)
        Me.Controls.Add(Me.WebsiteLinkLabel)
        Me.Name = "Form2"
        Me.Text = "Links"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents SupportLinkLabel As System.Windows.Forms.LinkLabel
    Friend WithEvents WebsiteLinkLabel As System.Windows.Forms.LinkLabel

End Class
