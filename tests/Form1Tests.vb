''' <summary>
''' Drives Form1 through its menus as a user would. Help > Help, Guide and Check for updates only
''' show message boxes, which no test may open.
''' </summary>
Public Class Form1Tests

    ''' <summary>
    ''' Every open-menu test checks the visibility of each of these five controls, so all must exist
    ''' on Form1.
    ''' </summary>
    Private Shared ReadOnly Panels As String() = {"NetworkManager1", "ChatControl1", "MediaControl1", "FileControl1", "PictureControl1"}

    Private Shared Function MenuItem(ByVal form As Form, ByVal menu As String, ByVal item As String) As ToolStripItem
        ' If the top-level menu name is not found, CType yields Nothing and reading DropDownItems
        ' throws NullReferenceException.
        Return CType(form.MainMenuStrip.Items(menu), ToolStripMenuItem).DropDownItems(item)
    End Function

    <Fact>
    Public Sub Start_MainFormIsForm1WithTitleMenusAndNetworkManagerInFront()
        ' Passing True lets Activator use a non-public constructor of the generated application
        ' class.
        Dim app = CType(Activator.CreateInstance(GetType(Form1).Assembly.GetType("Elephant_Chat.My.MyApplication"), True), WindowsFormsApplicationBase)
        ' Calling the protected OnCreateMainForm sets the main form without starting a message
        ' loop.
        app.GetType().GetMethod("OnCreateMainForm", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, Nothing)
        Using form = CType(app.ApplicationContext.MainForm, Form1)
            Assert.Equal("Elephant Chat", form.Text)
            Assert.Equal({"Open", "Help"}, From item As ToolStripItem In form.MainMenuStrip.Items Select item.Text)
            ' Index 0 of Controls is the front of the z-order, so the first UserControl is the one
            ' on top.
            Assert.Equal("NetworkManager1", form.Controls.OfType(Of UserControl)().First().Name)
        End Using
    End Sub

    <Theory>
    <InlineData("NetworkManagerToolStripMenuItem", "NetworkManager1")>
    <InlineData("ChatToolStripMenuItem", "ChatControl1")>
    <InlineData("MediaManagerToolStripMenuItem", "MediaControl1")>
    <InlineData("FileManagerToolStripMenuItem", "FileControl1")>
    <InlineData("PictureManagerToolStripMenuItem", "PictureControl1")>
    Public Sub OpenItem_ShowsOnlyItsPanel(ByVal item As String, ByVal panel As String)
        Using form As New Form1
            ' Without Show, Visible reads False for every child, because it includes the parent's
            ' state.
            form.Show()
            MenuItem(form, "OpenToolStripMenuItem", item).PerformClick()
            For Each name In Panels
                ' Each panel must be visible exactly when it is the expected one; its name is the
                ' failure message.
                Assert.True(form.Controls(name).Visible = (name = panel), name)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub HelpAbout_ReusesOneAboutBoxUntilOkClosesIt()
        Using form As New Form1
            form.Show()
            Dim about = MenuItem(form, "HelpToolStripMenuItem", "AboutToolStripMenuItem")
            about.PerformClick()
            ' The second click must not add a second box, which Single checks below.
            about.PerformClick()
            Dim box = Application.OpenForms.OfType(Of AboutBox1)().Single()
            Assert.Equal("Elephant Chat", box.Controls("LabelProductName").Text)
            Assert.Equal("Version 1.2.0.0", box.Controls("LabelVersion").Text)
            CType(box.Controls("OKButton"), Button).PerformClick()
            ' OK closes the box, so it drops out of OpenForms.
            Assert.Empty(Application.OpenForms.OfType(Of AboutBox1)())
            ' A later click opens a fresh box, which is closed so it does not outlive the test.
            about.PerformClick()
            Application.OpenForms.OfType(Of AboutBox1)().Single().Close()
        End Using
    End Sub

    <Fact>
    Public Sub HelpLinks_OpensLinksWindowWithBothLinks()
        Using form As New Form1
            form.Show()
            MenuItem(form, "HelpToolStripMenuItem", "LinksToolStripMenuItem").PerformClick()
            Dim links = Application.OpenForms.OfType(Of Form2)().Single()
            ' Labels are compared in Controls order.
            Assert.Equal({"Support page", "Website"}, From link In links.Controls.OfType(Of LinkLabel)() Select link.Text)
            links.Close()
        End Using
    End Sub

End Class
