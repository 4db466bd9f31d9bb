Imports System.Net
Imports System.ComponentModel
Imports System.IO

''' <summary>
''' Main window. It lists the templates, opens .oft files through the shell, runs the update check
''' at startup and hides in the tray when minimized.
''' </summary>
Public Class Form1
    'Used for URLs, Release Notes, Messages, etc. (ie any strings in subs / functions that do not require a variable holder.)
    Public AppName As String = "SelvoTix Email Templates"
    ''' <summary>
    ''' These texts are repeated as tool tips on the tray menu items in Form1.Designer.vb, so edit
    ''' both together.
    ''' </summary>
    Public SelectedDita As String = "Used to communicate changes or notifications to the SelvoTix team regarding DITA authoring changes"
    Public SelectedGeneral As String = "Used to communicate general notifications to the SelvoTix team of to other teams as it pertains to SelvoTix activites."
    Public SelectedPubUpdate As String = "Used to inform a production team of a newly published artifact either on staging or production."
    Public SelectedRequestReview As String = "Used to request a review of documentation by the appropriate product team."
    Public SelectedTeamComm As String = "Used to provide a communication to the SelvoTix team."
    Public SelectedVasontComm As String = "Used to communicate changes or notifications to the SelvoTix team regarding usage of the Vasont environment."
    Public SelectedSchedule As String = "Used to create an appointment of your weekly schedule to send to your product teams." & vbNewLine & "Options for this can be set in Tools > Options > Work Schedule."
    Public FeedbackURL As String = "https://documentation.example/Help/Resources/Feedback/application/index.html?app=IDET"
    Public FeatureRequestURL As String = "https://documentation.example/Help/Resources/Feedback/application/index.html?app=IDETRequest"
    Public SelectedTemplate As String = ""
    ''' <summary>
    ''' Taken from the assembly's CodeBase URI, so this is the directory part of that URI string.
    ''' Every template path is this value, a backslash and the file name.
    ''' </summary>
    Public ApplicationPath As String = IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().GetName().CodeBase)
    ''' <summary>
    ''' Read by both Timer1_Tick and CheckForUpdates. The file's text, without the spaces and line
    ''' breaks around it, is compared with Application.ProductVersion.
    ''' </summary>
    Public Property ServerVersion As String = My.Settings.UpdateFolder & "version.txt"
    Public Property EmailTemplatesExecutable As String = My.Settings.UpdateFolder & "EmailTemplatesSetup.msi"
    'End Holder for URLs, Release Notes, Messages, etc. (ie any strings in subs / functions that do not require a variable holder.)


    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        'Startup
        Me.Icon = My.Resources.EmailTemplates 'Sets the icon for the application
        Me.Text = AppName 'Sets the Form Name
        Me.BackColor = Color.LightSteelBlue 'Sets the background color of the form
        NotifyIcon1.Icon = My.Resources.EmailTemplates 'Sets the icon for the NotifyICon

        Label1.Enabled = False 'Disables the Label1 (Intended Usage). Users should not be able to change this data
        TextBox1.Enabled = False 'Disables the Textbox which (Intended Usage)
        ToolStripProgressBar1.Visible = False 'Hides the progress bar until called


        ToolStripStatusLabel1.Text = "Current Version: " & Application.ProductVersion 'Sets the Status Bar / Label text to the version

        If My.Settings.StartMinimized = True Then 'If setting is true, minimize the program on load
            ' Under Mono, setting ShowInTaskbar while the window is being shown makes the window again
            ' and leaves the first one on the screen, so it is left as it is there.
            If Type.GetType("Mono.Runtime") Is Nothing Then Me.ShowInTaskbar = False 'Hide from the taskbar
            Me.WindowState = FormWindowState.Minimized

        End If
        ToolStripTextBox1.Text = "Email Templates: " & Application.ProductVersion

        'Button Clicks
        ToolStripStatusLabel2.PerformClick() 'Starts the Check For Update action

        CenterToScreen() 'Centers the Form to the center of the screen
    End Sub
    Private Sub AboutReleaseNotesToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AboutReleaseNotesToolStripMenuItem.Click
        Dim f As ReleaseNotes 'Sets the Form / Dialog to use as ReleaseNotes
        f = New ReleaseNotes 'What dialog to use? ReleaseNotes.vb
        f.ShowDialog() 'Show the dialog
        f.Dispose()
        CenterToScreen() 'Centers the Form to the center of the screen after the Release Notes window / dialog is closed
    End Sub


    ''' <summary>
    ''' Case numbers follow the order of ListBox1.Items in the designer. If items are added or
    ''' reordered, update these cases and the index 6 checks in btnCreateEmail_Click and
    ''' ListBox1_DoubleClick. No selection (-1) matches no case and leaves everything as it was.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged

        Label1.Enabled = True 'When an item is selected in the ListBox, enable the Label1 (Intended Usage) label
        TextBox1.Enabled = True 'When an item is selected, enable the (Intended Usage) label information / the TextBox

        Select Case ListBox1.SelectedIndex 'Start a new Select Case and find where the index number is located in the listbox

            'This area loads data (default text / messages / pictures)
            Case 0
                PictureBox1.Image = My.Resources.DITA_XMLNotification 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedDita 'Point to the variable SelectedDita
                ' The file names here must match the .oft files installed next to the program and
                ' the names used by the tray menu handlers.
                SelectedTemplate = ApplicationPath & "\DITA-XML Notification.oft" 'Sets the selected template to the variable
            Case 1
                PictureBox1.Image = My.Resources.GeneralCommunication 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedGeneral 'Point to the variable SelectedGeneral
                SelectedTemplate = ApplicationPath & "\General Communication.oft" 'Sets the selected template to the variable
            Case 2
                PictureBox1.Image = My.Resources.PublicationUpdate 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedPubUpdate 'Point to the variable SelectedPubUpdate
                SelectedTemplate = ApplicationPath & "\Publication Update.oft" 'Sets the selected template to the variable
            Case 3
                PictureBox1.Image = My.Resources.RequestForReview 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedRequestReview 'Point to the variable SelectedRequestReview
                SelectedTemplate = ApplicationPath & "\Request For Review.oft" 'Sets the selected template to the variable
            Case 4
                PictureBox1.Image = My.Resources.TeamCommunication 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedTeamComm 'Point to the variable SelectedTeamComm
                SelectedTemplate = ApplicationPath & "\Team Communication.oft" 'Sets the selected template to the variable
            Case 5
                PictureBox1.Image = My.Resources.VasontCommunication 'Set a new image in the PictureBox1 for the selected item in the ListBox1
                TextBox1.Text = SelectedVasontComm 'Point to the variable SelectedVasontComm
                SelectedTemplate = ApplicationPath & "\Vasont Communication.oft" 'Sets the selected template to the variable
            Case 6
                PictureBox1.Image = Nothing 'No image is selected for Work Schedule Appointment. You can remove the picture file, but you need to reset this to Nothing
                ' SelectedTemplate is left unchanged here, because btnCreateEmail_Click tests for
                ' index 6 before it reads SelectedTemplate.
                TextBox1.Text = SelectedSchedule

        End Select
    End Sub

    ''' <summary>
    ''' UseShellExecute hands the URL to the default browser. Dispose only releases this Process
    ''' object, and the browser keeps running.
    ''' </summary>
    Private Sub FeedbackToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles FeedbackToolStripMenuItem.Click

        Dim f As Process = New Process()

        f.StartInfo.FileName = FeedbackURL
        f.StartInfo.UseShellExecute = True
        f.StartInfo.RedirectStandardOutput = False
        f.Start()
        f.Dispose()

    End Sub

    ''' <summary>
    ''' Opens the template through its file association. The last list item opens the schedule
    ''' dialog modally instead.
    ''' </summary>
    Private Sub btnCreateEmail_Click(sender As Object, e As EventArgs) Handles btnCreateEmail.Click

        On Error GoTo ErrorHandler
        If ListBox1.SelectedIndex = 6 Then 'If index number is 6 (Launch Work Schedule Creator), then load WorkScheduleDialog.frmWorkSchedule
            Dim f As WorkScheduleDialog
            f = New WorkScheduleDialog
            f.ShowDialog()
            f.Dispose()
        Else
            Process.Start(SelectedTemplate) 'Start the selected Template
        End If

' This label is reached both after an error and by falling through after a successful start, which
' is why Case 0 does nothing.
ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub ExitToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem.Click
        Application.Exit()
    End Sub

    ''' <summary>
    ''' Until the bar reaches 100, the real server query happens in Timer1_Tick, not in
    ''' CheckForUpdates. When the bar is still at 100 from an earlier finished check,
    ''' CheckForUpdates queries the server at once and the first tick queries it again.
    ''' </summary>
    Private Sub ToolStripStatusLabel2_Click(sender As Object, e As EventArgs) Handles ToolStripStatusLabel2.Click
        Me.Cursor = Cursors.WaitCursor
        ToolStripStatusLabel2.Text = "Checking for update..." ' Notifies individual that the application is checking for updates.
        ToolStripProgressBar1.Visible = True ' Makes the progress bar visible.
        Timer1.Start() ' Begin progressing through updates.
        ' Read right after Timer1.Start, before any tick, so on a first check this shows 0.
        ToolStripStatusLabel2.Text = "Checking for update... " & ToolStripProgressBar1.Value.ToString ' display value while updating
        CheckForUpdates() 'Start checking for update
    End Sub



    ''' <summary>
    ''' Raised on the UI thread, so the web request below blocks the window until the server
    ''' answers.
    ''' </summary>
    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick

        On Error Resume Next 'The first pass will error, but not crash the application. Consider this a fix on a bug.
        ' Increment clamps at Maximum (default 100), so once at 100, further ticks keep it at 100.
        ToolStripProgressBar1.Increment(5) ' Increments progress bar by 5.
        ToolStripStatusLabel2.Text = "Checking for update... " & ToolStripProgressBar1.Value.ToString ' display value while updating

        ' With the default Timer interval of 100 ms and 5 per tick, the bar reaches 100 after 20
        ' ticks, about two seconds.
        If ToolStripProgressBar1.Value = 100 Then 'when progressbar is completed ' Completes the progress bar and flips to the next action
            Timer1.Stop() 'Stops the Timer1 from running in the backend
            If ToolStripProgressBar1.Value = 100 Then 'Check to make sure the progressbar has completed. Consider this an additional check.
                ' Under On Error Resume Next, a failed request does not end the handler: the
                ' statements after the failing one still run, up to the check of Err below.
                Dim versionRequest As HttpWebRequest = WebRequest.Create(ServerVersion) 'Retrieves version.txt from server.
                Dim versionResponse As HttpWebResponse = versionRequest.GetResponse()
                Dim versionReader As New StreamReader(versionResponse.GetResponseStream())
                Dim versionNumberServer As String = versionReader.ReadToEnd()
                versionResponse.Close()
                If Err.Number <> 0 Then ' The server was not read: say so, rather than go on to a result.
                    ToolStripStatusLabel2.Text = "Could not check for update"
                    ToolStripProgressBar1.Visible = False
                    Exit Sub
                End If
                Dim versionNumberCurrent As String = Application.ProductVersion
                If versionNumberServer.Trim() = versionNumberCurrent Then
                    ToolStripStatusLabel2.Text = "You have the latest version!" ' This label acts as a pseudo-button and sets the text based off of the version.txt file located on the server.
                    ToolStripProgressBar1.Visible = False ' Hides the progressbar if no updates are found through the Check for Update button.
                Else
                    Dim updateResponse As Integer
                    updateResponse = MessageBox.Show("An update is available. Do you wish to download now?", AppName & " Update Available", MessageBoxButtons.YesNo) ' Notifies end user of the update and gives option to update now or later.
                    If updateResponse = DialogResult.No Then ' runs if no
                        Me.Cursor = Cursors.Default
                        ToolStripStatusLabel2.Text = "Check for Update"
                        ' Resetting to 0 lets the next click run the full 20-tick cycle again
                        ' instead of checking on the first tick.
                        ToolStripProgressBar1.Value = 0
                    Else
                        If updateResponse = DialogResult.Yes Then ' begins downloading if yes
                            ToolStripStatusLabel2.Text = "Downloading update!"
                            ToolStripProgressBar1.Value = 0
                            ' WebBrowser1 is hidden, so navigating it to the installer URL leaves
                            ' the download to the browser control.
                            WebBrowser1.Navigate(EmailTemplatesExecutable)
                        End If
                        Me.Cursor = Cursors.Default
                    End If
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Does nothing but restore the cursor unless the bar is already at 100.
    ''' </summary>
    Sub CheckForUpdates() ' This subroutine checks the server version and offers to download the update.
        On Error GoTo ErrorHandler
        If ToolStripProgressBar1.Value = 100 Then
            Dim updateRequest As HttpWebRequest = WebRequest.Create(ServerVersion)
            Dim updateResponse As HttpWebResponse = updateRequest.GetResponse()
            Dim updateReader As New StreamReader(updateResponse.GetResponseStream())
            Dim updateStatusServer As String = updateReader.ReadToEnd()
            updateResponse.Close()
            Dim updateStatusCurrent As String = Application.ProductVersion
            If updateStatusServer.Trim() = updateStatusCurrent Then
                ToolStripStatusLabel2.Text = "You have the latest version!" ' Notifies user of no updates and resets Check for Update label control.
            ElseIf updateStatusServer.Trim() <> updateStatusCurrent Then
                Dim updateCheck As Integer
                updateCheck = MessageBox.Show("An update is available. Do you wish to download now?", AppName & " Update Available", MessageBoxButtons.YesNo) ' Notifies end user of the update and gives option to update now or later.

                If updateCheck = DialogResult.No Then ' runs if no
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If

                If updateCheck = DialogResult.Yes Then ' begins downloading if yes
                    ToolStripStatusLabel2.Text = "Downloading update!"
                    WebBrowser1.Navigate(EmailTemplatesExecutable)
                    Me.Cursor = Cursors.Default
                    Exit Sub
                End If
            End If
        End If
        ' Reached when the bar was below 100, the server text was the running version or the server
        ' could not be read; the first tick of Timer1 asks the server again and reports a failure.
ErrorHandler:
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub MakeARequestToolStripMenuItem_Click(sender As Object, e As EventArgs)
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Request For Template.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub ExitToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles ExitToolStripMenuItem1.Click
        Application.Exit()
    End Sub

    Private Sub DITAXMLNotificationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles DITAXMLNotificationToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\DITA-XML Notification.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    ''' <summary>
    ''' Minimizing hides the window and leaves only the tray icon. RestoreToolStripMenuItem_Click
    ''' reverses this.
    ''' </summary>
    Private Sub Form1_SizeChanged(sender As Object, e As EventArgs) Handles MyBase.SizeChanged
        If Me.WindowState = FormWindowState.Minimized Then 'If the window is minimized to the Windows taskbar
            Me.WindowState = FormWindowState.Minimized
            Me.Visible = False 'Hide the Windows taskbar icon
            NotifyIcon1.Visible = True 'Show the Notify Icon
        End If
    End Sub

    ''' <summary>
    ''' Form1_SizeChanged is let go while the window comes back: under Mono, showing the hidden
    ''' window raises SizeChanged while the window manager still reports it minimized, which hid it
    ''' again. On Windows, SizeChanged comes here only in the Normal state, where it does nothing.
    ''' </summary>
    Private Sub RestoreToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RestoreToolStripMenuItem.Click
        RemoveHandler SizeChanged, AddressOf Form1_SizeChanged
        Me.Visible = True 'Show the windows taskbar icon
        Me.WindowState = FormWindowState.Normal 'Restore the Window
        AddHandler SizeChanged, AddressOf Form1_SizeChanged
    End Sub

    Private Sub GeneralCommunicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GeneralCommunicationToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\General Communication.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub PublicationUpdateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PublicationUpdateToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Publication Update.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub REquestForReviewToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles REquestForReviewToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Request For Review.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub TetamCommunicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles TetamCommunicationToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Team Communication.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub VasontCommunicationToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles VasontCommunicationToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Vasont Communication.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    Private Sub RequestATemplateToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles RequestATemplateToolStripMenuItem.Click
        On Error GoTo ErrorHandler
        Process.Start(ApplicationPath & "\Request For Template.oft") 'Start the selected Template

ErrorHandler:
        Select Case Err.Number 'If an error occurs, display the error
            Case 0 'No error occured
            Case 5 'Trigger Message when Template cannot be found
                MsgBox("The selected template cannot be located." & vbNewLine & "Please contact the developer using the Feedback feature (Help > Feedback).", , "SelvoTix Email Templates Error")
            Case 20
                Resume Next
            Case Else
                MsgBox(Err.Number.ToString & ": " & Err.Description)

        End Select
    End Sub

    ''' <summary>
    ''' ShowDialog blocks, so the loop runs only after Options has closed. Each pass selects index
    ''' 1, which needs at least two items whenever the list is not empty.
    ''' </summary>
    Private Sub OptionsToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles OptionsToolStripMenuItem1.Click
        Dim f As Options
        f = New Options
        f.ShowDialog()
        For iCounter = 0 To f.ListBox1.Items.Count - 1
            f.ListBox1.SetSelected(1, True)
        Next
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Tools &gt; Request a Template and the tray item of the same name share one handler.
    ''' </summary>
    Private Sub MakeARequestToolStripMenuItem_Click_1(sender As Object, e As EventArgs) Handles MakeARequestToolStripMenuItem.Click
        RequestATemplateToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub NotifyIcon1_MouseDoubleClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseDoubleClick

    End Sub


    ''' <summary>
    ''' While MinimizeWhenClosed is on, the close button minimizes the window instead; the Exit menu
    ''' items, through Application.Exit, still end the program. Minimizing then triggers
    ''' Form1_SizeChanged, which hides the form to the tray.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles MyBase.FormClosing
        If My.Settings.MinimizeWhenClosed = True AndAlso e.CloseReason = CloseReason.UserClosing Then
            Me.WindowState = FormWindowState.Minimized
            e.Cancel = True
        End If
        NotifyIcon1.Visible = e.Cancel ' Closing: the tray icon goes first. Under Mono, disposing it while visible shows it again, and its finalizer then holds up the end of the process.

    End Sub

    Private Sub AboutReleaseNotesToolStripMenuItem1_Click(sender As Object, e As EventArgs) Handles AboutReleaseNotesToolStripMenuItem1.Click
        AboutReleaseNotesToolStripMenuItem_Click(sender, e)
    End Sub

    Private Sub WorkScheduleAppointmentToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles WorkScheduleAppointmentToolStripMenuItem.Click
        Dim f As WorkScheduleDialog
        f = New WorkScheduleDialog
        f.ShowDialog()
        f.Dispose()
    End Sub

    ''' <summary>
    ''' Only the schedule item reacts to a double-click. Template items open only through the Create
    ''' button.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(sender As Object, e As EventArgs) Handles ListBox1.DoubleClick
        If ListBox1.SelectedIndex = 6 Then
            Dim f As WorkScheduleDialog
            f = New WorkScheduleDialog
            f.ShowDialog()
            f.Dispose()
        End If
    End Sub

    Private Sub ContextMenuStrip1_Opening(sender As Object, e As CancelEventArgs) Handles ContextMenuStrip1.Opening

    End Sub

    ''' <summary>
    ''' MouseClick fires for any button; the right one opens only the tray menu. ShowDialog blocks,
    ''' so the lines after it run only after ShortForm has closed or hidden itself. Under Mono,
    ''' ShowDialog then leaves the forms that it disabled disabled, and an Application.Exit during it
    ''' (the panel's exit, the tray menu's Exit) ends only the panel's loop, with the main window
    ''' disposed; so the forms are enabled again, or the program's loop is told to quit, as on Windows.
    ''' </summary>
    Private Sub NotifyIcon1_MouseClick(sender As Object, e As MouseEventArgs) Handles NotifyIcon1.MouseClick
        If e.Button <> MouseButtons.Left Then Exit Sub
        Dim f As ShortForm
        f = New ShortForm
        Dim enabledForms = Application.OpenForms.Cast(Of Form).Where(Function(o) o.Enabled).ToList()
        f.ShowDialog()
        If IsDisposed Then
            My.Application.ApplicationContext.MainForm = Nothing
            Application.Exit()
        Else
            enabledForms.ForEach(Sub(o) o.Enabled = True)
        End If
        f.TopMost = True
        f.TopMost = False
        f.Focus()
        f.Dispose()
    End Sub

End Class
