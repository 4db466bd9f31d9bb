Imports System.Reflection

Public Class StartTests
    Public Sub New()
        Fresh()
    End Sub

    <Fact>
    Sub ProgramStartsWithItsMainWindow()
        ' OnCreateMainForm and MainForm are protected members of the application object.
        ' Reflection reaches them so that the main form is made as at startup, without running the
        ' message loop.
        Dim app = JalsaTix.My.Application
        Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance
        app.GetType().GetMethod("OnCreateMainForm", Hidden).Invoke(app, Nothing)
        Dim main = Assert.IsType(Of Form1)(app.GetType().GetProperty("MainForm", Hidden).GetValue(app))
        Shown(main)
        ' The expected values are the title, the seven entries in their order and the version
        ' label.
        Assert.Equal("SelvoTix Email Templates", main.Text)
        Assert.Equal({"DITA-XML Notification", "General Communication", "Publication Update", "Request for Review", "Team Communication", "Vasont Communication", "Launch Work Schedule Creator"}, main.ListBox1.Items.Cast(Of String))
        Assert.Equal("Current Version: 1.0.0.0", main.ToolStripStatusLabel1.Text)
        main.Dispose()
    End Sub

    <Fact>
    Sub ChoosingAnItemShowsItsIntendedUsage()
        Using f As New Form1
            Shown(f)
            ' Index 2 is Publication Update: it shows its usage text and a template path ending in
            ' a backslash and its file name.
            f.ListBox1.SelectedIndex = 2
            Assert.Equal(f.SelectedPubUpdate, f.TextBox1.Text)
            Assert.EndsWith("\Publication Update.oft", f.SelectedTemplate)
            ' Index 6, the schedule creator, shows its text while the box stays enabled.
            f.ListBox1.SelectedIndex = 6
            Assert.Equal(f.SelectedSchedule, f.TextBox1.Text)
            Assert.True(f.TextBox1.Enabled)
        End Using
    End Sub

    <Fact>
    Sub AboutShowsNameVersionAndCopyright()
        Using f As New Form1
            Shown(f)
            Dim about As String = Nothing
            Answer(Of ReleaseNotes)(Sub() f.AboutReleaseNotesToolStripMenuItem.PerformClick(),
                                    Sub(d)
                                        ' Find searches nested controls, so txtAbout may sit in
                                        ' any container of ReleaseNotes.
                                        about = d.Controls.Find("txtAbout", True)(0).Text
                                        d.Close()
                                    End Sub)
            Assert.Equal("Email Templates" & vbCrLf & "Version 1.0.0.0" & vbCrLf & "© 2016 Example Software" & vbCrLf & "All rights reserved.", about)
        End Using
    End Sub
End Class
