Public Class TemplateTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Sub CreateOpensTheChosenTemplate()
        Using f As New Form1
            Shown(f)
            f.ListBox1.SelectedIndex = 1
            ' said starts as non-null, so Assert.Null proves that Message ran and found no message
            ' box.
            Dim said As String = "none"
            Dim out = Output(Sub() said = Message(Sub() f.btnCreateEmail.PerformClick()))
            Assert.Null(said)
            Assert.Contains("Outlook: new message from template ", out)
            Assert.Contains("/General Communication.oft" & vbLf & "Subject: General Communication", out.Replace(vbCrLf, vbLf))
        End Using
    End Sub

    <Fact>
    Sub TrayMenuOpensTheTemplate()
        Using f As New Form1
            Dim out = Output(Sub() f.RequestATemplateToolStripMenuItem.PerformClick())
            Assert.Contains("Request For Template.oft", out)
            Assert.Contains("Please create a new email template", out)
        End Using
    End Sub

    <Fact>
    Sub QuickPanelOpensTheTemplateAndTheMainWindowWorksAfterIt()
        Dim f = JalsaTix.My.Forms.Form1 ' The main window as the program makes it; the panel reads its folder there.
        Shown(f)
        Dim out = "", hidden = False
        ' A left click on the tray icon opens the ShortForm panel, and Label5 opens Request For
        ' Review. After that the panel must be hidden and the main window enabled again.
        Answer(Of ShortForm)(Sub() Raise(f.NotifyIcon1, "OnMouseClick", New MouseEventArgs(MouseButtons.Left, 1, 0, 0, 0)),
                             Sub(p)
                                 out = Output(Sub() Raise(p.Label5, "OnClick", EventArgs.Empty))
                                 hidden = Not p.Visible
                             End Sub)
        Assert.Contains("Request For Review.oft" & Environment.NewLine & "Subject: Request For Review", out)
        Assert.True(hidden)
        Assert.True(f.Enabled)
        ' This clears the default instance, so a later use of My.Forms.Form1 gets a new window.
        JalsaTix.My.Forms.Form1 = Nothing
    End Sub

    <Fact>
    Sub FeedbackOpensTheAddressInTheBrowser()
        Using f As New Form1
            Dim out = Output(Sub() f.FeedbackToolStripMenuItem.PerformClick())
            Assert.Equal("Browser: opened " & f.FeedbackURL, out.Trim())
        End Using
    End Sub

    <Fact>
    Sub MissingTemplateShowsTheProgramsMessage()
        Using f As New Form1
            Shown(f)
            f.ApplicationPath = "file:/nowhere"
            f.ListBox1.SelectedIndex = 0
            Dim said As String = Nothing
            Dim out = Output(Sub() said = Message(Sub() f.btnCreateEmail.PerformClick()))
            Assert.StartsWith("The selected template cannot be located.", said)
            Assert.Equal("", out)
        End Using
    End Sub
End Class
