''' <summary>
''' Options dialog that loads the user's saved settings into its controls and writes every change
''' back into My.Settings. Checkbox and text handlers update settings in memory; the recipient and
''' working-location lists are copied into settings and saved on each add or delete. The
''' start-with-Windows box also adds or removes the program's entry in the current user's Run
''' registry key. A list box on the left picks which panel is shown. Because Load assigns control
''' values, it raises those same change handlers, which write the loaded values back.
''' </summary>
Public Class Options
    Private Sub Options_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Height = 388
        Width = 492
        Icon = My.Resources.EmailTemplates

        ' Equal minimum and maximum sizes lock the form at 492 by 456 pixels, so the user cannot
        ' resize it.
        MaximumSize = New Size(492, 456)
        MinimumSize = New Size(492, 456)

        ' Checking a box here raises its CheckedChanged handler, which stores the same value back;
        ' for StartWithWindows that also rewrites the Run registry value with the current
        ' executable path.
        If My.Settings.StartWithWindows = True Then
            cbStartWithWindows.Checked = True
        End If
        If My.Settings.StartMinimized = True Then
            cbStartMinimized.Checked = True
        End If
        If My.Settings.MinimizeWhenClosed = True Then
            cbMinimizeWhenClosed.Checked = True
        End If

        ' Raises txtLocation_TextChanged, which writes the loaded value straight back to
        ' EmailLocation.
        txtLocation.Text = My.Settings.EmailLocation
        If My.Settings.EmailSubject = "" Then
            ' Assigning this raises txtSubject_TextChanged, which stores the example text as
            ' EmailSubject; the setting is emptied again, as the example is no subject.
            txtSubject.Text = "(ex: John's Work Schedule for:  )"
            My.Settings.EmailSubject = ""
        Else
            txtSubject.Text = My.Settings.EmailSubject
        End If

        ' The list settings are Nothing until something has been saved, so they are only copied
        ' into the list boxes when present.
        If My.Settings.EmailRecipients IsNot Nothing Then
            lstRecipients.Items.AddRange(My.Settings.EmailRecipients.ToArray)
        End If

        If My.Settings.WorkingLocations IsNot Nothing Then
            listWorkingLocations.Items.AddRange(My.Settings.WorkingLocations.ToArray)
        End If

        ' The flag opens the dialog on the work-schedule panel (index 1). Options_Closed clears
        ' it, so a later opening shows the General panel unless the flag is set again.
        If My.Settings.CameFromScheduleDialog = True Then
            ListBox1.SelectedIndex = 1
        Else
            ListBox1.SelectedIndex = 0
        End If

        CenterToParent()
    End Sub

    Private Sub cbStartWithWindows_CheckedChanged(sender As Object, e As EventArgs) Handles cbStartWithWindows.CheckedChanged
        If cbStartWithWindows.Checked Then
            ' The value name is the product name and its data is the executable path, which makes
            ' Windows launch the program when the user signs in.
            Using runKey = My.Computer.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run", True)
                runKey.SetValue(Application.ProductName, Application.ExecutablePath)
            End Using
            My.Settings.StartWithWindows = True
        End If

        If cbStartWithWindows.Checked = False Then
            ' Registry key names are case-insensitive, so this opens the same Run key as above.
            ' Passing False means no error is raised if the value is already gone.
            Using runKey = My.Computer.Registry.CurrentUser.OpenSubKey("Software\Microsoft\Windows\CurrentVersion\Run", True)
                runKey.DeleteValue(Application.ProductName, False)
            End Using
            My.Settings.StartWithWindows = False
        End If
    End Sub

    Private Sub cbStartMinimized_CheckedChanged(sender As Object, e As EventArgs) Handles cbStartMinimized.CheckedChanged
        If cbStartMinimized.Checked Then
            My.Settings.StartMinimized = True
        End If

        If cbStartMinimized.Checked = False Then
            My.Settings.StartMinimized = False
        End If
    End Sub

    Private Sub cbMinimizeWhenClosed_CheckedChanged(sender As Object, e As EventArgs) Handles cbMinimizeWhenClosed.CheckedChanged
        If cbMinimizeWhenClosed.Checked Then
            My.Settings.MinimizeWhenClosed = True
        End If

        If cbMinimizeWhenClosed.Checked = False Then
            My.Settings.MinimizeWhenClosed = False
        End If
    End Sub

    ''' <summary>
    ''' Both cases move the chosen panel to the same spot and hide the others; pnlStaging is hidden
    ''' in both and no other index is handled.
    ''' </summary>
    Private Sub ListBox1_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListBox1.SelectedIndexChanged
        Select Case ListBox1.SelectedIndex
            Case 0
                pnlGeneral.Visible = True
                pnlGeneral.Location = New Point(154, 4)
                pnlWorkSchedule.Visible = False
                pnlStaging.Visible = False
            Case 1
                pnlWorkSchedule.Visible = True
                pnlWorkSchedule.Location = New Point(154, 4)
                pnlGeneral.Visible = False
                pnlStaging.Visible = False
        End Select
    End Sub

    Private Sub DateTimePicker1_ValueChanged(sender As Object, e As EventArgs)

    End Sub

    Private Sub btnSaveSubject_Click(sender As Object, e As EventArgs)
        My.Settings.EmailSubject = txtSubject.Text
    End Sub

    Private Sub btnLocation_Click(sender As Object, e As EventArgs)
        My.Settings.EmailLocation = txtLocation.Text
    End Sub

    ''' <summary>
    ''' The list box holds the current list. Settings get a fresh ArrayList copy of its items and
    ''' are saved at once, so a new entry persists even if the dialog is never closed normally.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        listWorkingLocations.Items.Add(txtNewWorkingLocation.Text)
        txtNewWorkingLocation.Text = ""
        My.Settings.WorkingLocations = New ArrayList(listWorkingLocations.Items)
        My.Settings.Save()
        txtNewWorkingLocation.Focus()
    End Sub

    Private Sub btnDeleteSelection_Click(sender As Object, e As EventArgs) Handles btnDeleteSelection.Click
        ' When nothing is selected, SelectedItem is Nothing and the list is left unchanged, though
        ' settings are still rewritten and saved.
        listWorkingLocations.Items.Remove(listWorkingLocations.SelectedItem)
        My.Settings.WorkingLocations = New ArrayList(listWorkingLocations.Items)
        My.Settings.Save()
    End Sub

    Private Sub btnDeleteAll_Click(sender As Object, e As EventArgs) Handles btnDeleteAll.Click
        listWorkingLocations.Items.Clear()
        My.Settings.WorkingLocations = New ArrayList(listWorkingLocations.Items)
        My.Settings.Save()
    End Sub

    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        lstRecipients.Items.Add(txtRecipients.Text)
        txtRecipients.Text = ""
        My.Settings.EmailRecipients = New ArrayList(lstRecipients.Items)
        My.Settings.Save()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        lstRecipients.Items.Remove(lstRecipients.SelectedItem)
        My.Settings.EmailRecipients = New ArrayList(lstRecipients.Items)
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        lstRecipients.Items.Clear()
        My.Settings.EmailRecipients = New ArrayList(lstRecipients.Items)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Runs on every keystroke. Unlike the list handlers, it does not call Save itself.
    ''' </summary>
    Private Sub txtSubject_TextChanged(sender As Object, e As EventArgs) Handles txtSubject.TextChanged
        My.Settings.EmailSubject = txtSubject.Text
    End Sub

    Private Sub txtLocation_TextChanged(sender As Object, e As EventArgs) Handles txtLocation.TextChanged
        My.Settings.EmailLocation = txtLocation.Text
    End Sub

    Private Sub Options_Closed(sender As Object, e As EventArgs) Handles MyBase.Closed
        My.Settings.CameFromScheduleDialog = False
    End Sub

    Private Sub txtNewWorkingLocation_TextChanged(sender As Object, e As EventArgs) Handles txtNewWorkingLocation.TextChanged

    End Sub

    Private Sub txtNewWorkingLocation_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtNewWorkingLocation.KeyPress
        ' Enter adds the typed location just as Button1 does, without moving focus, since the
        ' caret is already in this box.
        If e.KeyChar = ChrW(Keys.Return) Then
            listWorkingLocations.Items.Add(txtNewWorkingLocation.Text)
            txtNewWorkingLocation.Text = ""
            My.Settings.WorkingLocations = New ArrayList(listWorkingLocations.Items)
            My.Settings.Save()
        End If
    End Sub
End Class
