''' <summary>
''' A small panel sits at the bottom-right of the primary screen's working area and offers
''' shortcuts: open an .oft template from Form1.ApplicationPath through the shell, bring Form1 back,
''' show ReleaseNotes, open WorkScheduleDialog, or quit. Each template handler follows the same
''' steps: Process.Start, then Hide, with an On Error handler that turns error 5 into a "template
''' cannot be located" message and reports any other number with its description. The panel hides
''' itself after a shortcut succeeds. It closes whenever it loses activation.
''' </summary>
Public Class ShortForm
    Private Sub ShortForm_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The form stays invisible while its location and size are set, and is shown only once
        ' both are final.
        Me.Visible = False
        Me.Icon = My.Resources.EmailTemplates
        Me.Text = Form1.AppName
        Dim lRight As Integer = Screen.PrimaryScreen.WorkingArea.Right
        ' The top is the working area's bottom minus the form's current height, so the bottom edge
        ' sits just above the taskbar area. For example, a working-area bottom of 1040 and a
        ' height of 300 give a top of 740. The height used is the one before the resize below.
        Dim lTop As Integer = Screen.PrimaryScreen.WorkingArea.Bottom - Me.Height
        ' Placed where the slide-in from the right edge that was here ended: the right edge on the
        ' working area's right edge (a 1920-pixel-wide working area and the 240-pixel designer width
        ' give x 1680); the panel was hidden while it slid. Under Mono, each step, and the size
        ' beyond MaximumSize that its autoscaling gives, came back late from the window manager as a
        ' move by the user, which closes any open menu, the tray menu among them.
        Me.Location = New Point(lRight - Me.Width, lTop)
        ' Location is set before the size, so the top-left corner stays fixed and any change in
        ' size extends right and down.
        Me.Size = Me.MaximumSize
        Me.Visible = True
    End Sub

    Private Sub picRestore_Click(sender As Object, e As EventArgs) Handles picRestore.Click
        With Form1
            ' Shows Form1 and undoes a minimized state, as the tray menu's Restore Window does.
            .RestoreToolStripMenuItem.PerformClick()
            ' Setting TopMost to True and then back to False raises Form1 above other windows
            ' without leaving it always on top.
            .TopMost = True
            .TopMost = False
        End With
        Me.Hide()
    End Sub

    Private Sub picAbout_Click(sender As Object, e As EventArgs) Handles picAbout.Click
        ' Show opens the release notes modelessly, so this handler goes straight on to hide the
        ' panel.
        With ReleaseNotes
            .Show()
        End With
        Me.Hide()
    End Sub

    Private Sub picExit_Click(sender As Object, e As EventArgs) Handles picExit.Click
        ' This closes every open form and ends the application's message loop, not just this
        ' panel.
        Application.Exit()
    End Sub

    Private Sub Label2_Click(sender As Object, e As EventArgs) Handles Label2.Click
        On Error GoTo ErrorHandler
        ' Process.Start on a file path opens it with the program the shell associates with .oft
        ' files. The path is ApplicationPath joined to the template file name with a backslash.
        Process.Start(Form1.ApplicationPath + "\" + "DITA-XML Notification.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        ' Numbers 0 and 20 resume at the statement after the one that failed, so the panel is
        ' still hidden. Number 5 shows the missing-template message and leaves the panel open.
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        ' Any other error number ends up here: its number and description are shown, and the panel
        ' stays visible because Hide is skipped.
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label3_Click(sender As Object, e As EventArgs) Handles Label3.Click
        On Error GoTo ErrorHandler
        Process.Start(Form1.ApplicationPath + "\" + "General Communication.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label4_Click(sender As Object, e As EventArgs) Handles Label4.Click
        On Error GoTo ErrorHandler
        Process.Start(Form1.ApplicationPath + "\" + "Publication Update.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label5_Click(sender As Object, e As EventArgs) Handles Label5.Click
        On Error GoTo ErrorHandler
        Process.Start(Form1.ApplicationPath + "\" + "Request For Review.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label6_Click(sender As Object, e As EventArgs) Handles Label6.Click
        On Error GoTo ErrorHandler
        Process.Start(Form1.ApplicationPath + "\" + "Team Communication.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label7_Click(sender As Object, e As EventArgs) Handles Label7.Click
        On Error GoTo ErrorHandler
        Process.Start(Form1.ApplicationPath + "\" + "Vasont Communication.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub Label8_Click(sender As Object, e As EventArgs) Handles Label8.Click
        ' The panel is hidden first so that it does not stay on screen behind the modal dialog.
        Me.Hide()
        Dim WorkScheduleDialog As New WorkScheduleDialog
        WorkScheduleDialog.ShowDialog()
        ' A form shown with ShowDialog is not disposed when it closes, so it is released here once
        ' the dialog returns.
        WorkScheduleDialog.Dispose()
    End Sub

    Private Sub picRequestTemplate_Click(sender As Object, e As EventArgs) Handles picRequestTemplate.Click
        On Error GoTo ErrorHandler
        ' Uses the same open-then-hide steps and the same error mapping as the label handlers
        ' above.
        Process.Start(Form1.ApplicationPath + "\" + "Request For Template.oft")
        Me.Hide()
        Exit Sub
ErrorHandler:
        Select Case Err.Number
            Case 0, 20
                Resume Next
            Case 5
                MsgBox("The selected template cannot be located." + vbCrLf + _
                       "Please contact the developer using the Feedback feature (Help > Feedback).", MsgBoxStyle.OkOnly, "SelvoTix Email Templates Error")
                Exit Sub
        End Select
        MsgBox(Err.Number.ToString + ": " + Err.Description)
    End Sub

    Private Sub ShortForm_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Deactivate
        ' Clicking any other window, including one opened by the handlers above, closes the panel
        ' rather than just hiding it.
        Me.Close()
    End Sub
End Class
