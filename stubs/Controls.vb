' Stand-in for the C4F.VistaP2P.Win controls that Form1 places. That library is not served and its
' peer-to-peer networking needs Windows' peer services, so each control here only shows a label that
' names what it stands for, and the network manager holds the controls that it is handed.

''' <summary>A panel that shows one label naming what it stands for.</summary>
Public Class StandInControl
    Inherits System.Windows.Forms.UserControl

    Public Sub New(ByVal caption As String)
        Me.Controls.Add(New System.Windows.Forms.Label With {.Text = caption, .AutoSize = True, .BackColor = System.Drawing.Color.White})
    End Sub
End Class

Namespace C4F.VistaP2P.Win.Network
    Public Class NetworkManager
        Inherits StandInControl

        Public Sub New()
            MyBase.New("Network manager")
        End Sub

        Public Property Audio As Media.MediaControl
        Public Property Video As Media.MediaControl
        Public Property Chat As Chat.ChatControl
        Public Property File As File.FileControl
        Public Property Picture As Picture.PictureControl
        Public Property ShadowVisible As Boolean
    End Class
End Namespace

Namespace C4F.VistaP2P.Win.Chat
    Public Class ChatControl
        Inherits StandInControl

        Public Sub New()
            MyBase.New("Chat")
        End Sub
    End Class
End Namespace

Namespace C4F.VistaP2P.Win.Media
    Public Class MediaControl
        Inherits StandInControl

        Public Sub New()
            MyBase.New("Media")
        End Sub
    End Class
End Namespace

Namespace C4F.VistaP2P.Win.File
    Public Class FileControl
        Inherits StandInControl

        Public Sub New()
            MyBase.New("File")
        End Sub
    End Class
End Namespace

Namespace C4F.VistaP2P.Win.Picture
    Public Class PictureControl
        Inherits StandInControl

        Public Sub New()
            MyBase.New("Picture")
        End Sub

        Public Property ShadowVisible As Boolean
    End Class
End Namespace
