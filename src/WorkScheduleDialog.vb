' Builds a weekly work schedule as an all-day Outlook meeting spanning the two picked dates, with
' one body line per weekday, and either sends it to the checked recipients or saves it to the
' calendar. The Load handler fills the day boxes, recipients, subject and location from
' My.Settings, and the change handlers write each edit back, so choices carry over between
' openings. btnSend_Click validates the form, starts Outlook through COM, adds the recipients,
' fills in the item, delivers it and closes the dialog. CreateAppointmentWithAttendees separately
' builds a one-recipient timed meeting through OutlookApp, which must be set before it is called.
Imports System.Reflection
Imports System.Runtime.InteropServices
Imports Outlook = Microsoft.Office.Interop.Outlook


Public Class WorkScheduleDialog
    ''' <summary>
    ''' Typed as Object, so calls through it are late-bound and resolved at run time.
    ''' </summary>
    Public Property OutlookApp As Object
    Private Sub WorkScheduleDialog_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' With no saved locations the day boxes get no items and no selection is restored.
        If Not My.Settings.WorkingLocations Is Nothing AndAlso My.Settings.WorkingLocations.Count > 0 Then
            ' Each box receives its own array from ToArray, so the five lists are filled
            ' independently.
            cbMonday.Items.AddRange(My.Settings.WorkingLocations.ToArray)
            cbTuesday.Items.AddRange(My.Settings.WorkingLocations.ToArray)
            cbWednesday.Items.AddRange(My.Settings.WorkingLocations.ToArray)
            cbThursday.Items.AddRange(My.Settings.WorkingLocations.ToArray)
            cbFriday.Items.AddRange(My.Settings.WorkingLocations.ToArray)

            ' An empty setting means no day was ever chosen, so the first location is selected, as
            ' it is when the saved index is past the list (locations deleted since). Otherwise the
            ' setting holds the index text that cbMonday_SelectedIndexChanged stored, and it is
            ' converted back to an Integer.
            If My.Settings.Monday = "" OrElse My.Settings.Monday >= cbMonday.Items.Count Then
                cbMonday.SelectedIndex = 0
            Else
                cbMonday.SelectedIndex = My.Settings.Monday
            End If

            ' Tuesday to Friday follow the Monday rule: a stored "2" with three items selects
            ' index 2, while a stored "5" falls back to 0. Setting SelectedIndex raises each box's
            ' SelectedIndexChanged handler, which writes the index straight back to its setting.
            If My.Settings.Tuesday = "" OrElse My.Settings.Tuesday >= cbTuesday.Items.Count Then
                cbTuesday.SelectedIndex = 0
            Else
                cbTuesday.SelectedIndex = My.Settings.Tuesday
            End If

            If My.Settings.Wednesday = "" OrElse My.Settings.Wednesday >= cbWednesday.Items.Count Then
                cbWednesday.SelectedIndex = 0
            Else
                cbWednesday.SelectedIndex = My.Settings.Wednesday
            End If

            If My.Settings.Thursday = "" OrElse My.Settings.Thursday >= cbThursday.Items.Count Then
                cbThursday.SelectedIndex = 0
            Else
                cbThursday.SelectedIndex = My.Settings.Thursday
            End If

            If My.Settings.Friday = "" OrElse My.Settings.Friday >= cbFriday.Items.Count Then
                cbFriday.SelectedIndex = 0
            Else
                cbFriday.SelectedIndex = My.Settings.Friday
            End If


        End If

        ' Recipients go into both lists, but only CheckedListBox1 is edited by the buttons and
        ' read when sending; its items load unchecked, so recipients must be checked again on each
        ' opening.
        If Not My.Settings.EmailRecipients Is Nothing Then
            lstRecipients.Items.AddRange(My.Settings.EmailRecipients.ToArray)
            CheckedListBox1.Items.AddRange(My.Settings.EmailRecipients.ToArray)
        End If

        txtSubject.Text = My.Settings.EmailSubject
        txtLocation.Text = My.Settings.EmailLocation


        ' Equal minimum and maximum sizes keep the window from being resized, and centering runs
        ' after the size is final.
        Me.Size = New Size(699, 506)
        Me.MinimumSize = New Size(699, 506)
        Me.MaximumSize = New Size(699, 506)
        Me.Icon = My.Resources.EmailTemplates
        Me.Text = "Weekly Work Schedule Creator"
        Me.CenterToScreen()
    End Sub

    Private Sub btnSend_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSend.Click
        'verify that all 5 weekdays have a status
        If cbMonday.Text = "" Or cbTuesday.Text = "" Or cbWednesday.Text = "" Or cbThursday.Text = "" Or cbFriday.Text = "" Then
            MsgBox("Please make certain all days have a status entered.")
            Exit Sub
        End If

        ' The wait cursor is set before the delivery-method check, which is why that early exit
        ' resets it.
        Me.Cursor = Cursors.WaitCursor

        If RadioButton1.Checked = False And RadioButton2.Checked = False Then
            MsgBox("You must select a delivery method (Send or Save).")
            Me.Cursor = Cursors.Default
            Exit Sub
        End If

        Dim oApp As New Outlook.Application
        Dim oNS As Outlook.NameSpace = oApp.GetNamespace("mapi")

        ' Logs on to the named MAPI profile with no password, no profile dialog and a new session.
        oNS.Logon("YourValidProfile", Missing.Value, False, True)

        Dim oAppointmentItem As Outlook.AppointmentItem

        oAppointmentItem = oApp.CreateItem(Outlook.OlItemType.olAppointmentItem)

        Dim objRecipients As Outlook.Recipients = Nothing
        Dim objRecipient As Outlook.Recipient = Nothing
        Try


            objRecipients = oAppointmentItem.Recipients

            ' Recipients is 1-based and shifts down after each removal, so removing item 1 until
            ' the count is zero empties it.
            While objRecipients.Count > 0
                objRecipients.Remove(1)
            End While

            Dim count As Integer
            Dim emailaddress As String = ""
            ' CheckedItems is zero-based, and each checked entry's display text becomes a required
            ' attendee. With nothing checked the loop adds no one and the item still goes ahead.
            For count = 0 To CheckedListBox1.CheckedItems.Count - 1
                emailaddress = CheckedListBox1.CheckedItems.Item(count).ToString
                objRecipient = objRecipients.Add(emailaddress)
                objRecipient.Type = Outlook.OlMeetingRecipientType.olRequired
            Next

        Catch exp As Exception
            MessageBox.Show(exp.Message)
            ' Nothing is sent or saved without all the checked recipients.
            oNS.Logoff()
            Me.Cursor = Cursors.Default
            Exit Sub
        Finally
            ' Finally also runs after the Catch's Exit Sub, releasing the COM wrappers for the
            ' collection and for the recipient added last.
            If Not IsNothing(objRecipient) Then
                Marshal.ReleaseComObject(objRecipient)
            End If
            If Not IsNothing(objRecipients) Then
                Marshal.ReleaseComObject(objRecipients)
            End If
        End Try

        oAppointmentItem.ResponseRequested = False
        oAppointmentItem.MeetingStatus = Outlook.OlMeetingStatus.olMeeting
        ' No separator is inserted, so a saved subject "Schedule " gives "Schedule week starting "
        ' followed by the picked date in short date form.
        oAppointmentItem.Subject = My.Settings.EmailSubject & "week starting " & DateTimePicker1.Value.Date
        ' Uses the saved setting rather than the text box; txtLocation_TextChanged keeps the two
        ' equal.
        oAppointmentItem.Location = My.Settings.EmailLocation
        oAppointmentItem.Body = "Mon: " & cbMonday.Text & vbNewLine &
            "Tue: " & cbTuesday.Text & vbNewLine &
            "Wed: " & cbWednesday.Text & vbNewLine &
            "Thu: " & cbThursday.Text & vbNewLine &
            "Fri: " & cbFriday.Text & vbNewLine
        ' With AllDayEvent set, Outlook spans whole days from the first picker's day to the
        ' second's. Free busy status keeps the schedule from blocking recipients' calendars, and
        ' the reminder is switched off.
        oAppointmentItem.Start = DateTimePicker1.Value
        oAppointmentItem.End = DateTimePicker2.Value
        oAppointmentItem.AllDayEvent = True
        oAppointmentItem.ReminderSet = False
        oAppointmentItem.ReminderMinutesBeforeStart = 0

        oAppointmentItem.BusyStatus = Outlook.OlBusyStatus.olFree

        oAppointmentItem.IsOnlineMeeting = False

        ' Send delivers the request at once, while Save only stores it in the calendar, where the
        ' user must open it and click Send.
        If RadioButton1.Checked = True Then
            oAppointmentItem.Send()

        End If


        If RadioButton2.Checked = True Then
            oAppointmentItem.Save()

        End If

        ' Only the namespace and item references are cleared here, after logging off.
        oNS.Logoff()

        oNS = Nothing


        oAppointmentItem = Nothing

        Me.Cursor = Me.DefaultCursor
        Dim messageSaved As String = "Your meeting request has been created!" & vbNewLine &
            "Your schedule has been saved to your calendar. You will need to open it and click Send in order for the recipients to receive it."

        Dim messageSent As String = "Your meeting request has been created!" & vbNewLine &
            "Your schedule has been automatically sent to all recipients."

        If RadioButton1.Checked = True Then
            MsgBox(messageSent, vbOKOnly, "Appointment Created!")
        End If

        If RadioButton2.Checked = True Then
            MsgBox(messageSaved, vbOKOnly, "Appointment Created!")
        End If

        ' The dialog closes only on success; the validation and recipient-error paths exit and
        ' leave it open.
        Me.Close()


    End Sub

    ''' <summary>
    ''' Does nothing unless all three date/time strings pass IsDate. A time part in meetingDate is
    ''' dropped by DateValue and replaced by startTime or endTime, for example "9:00 AM" and "5:00
    ''' PM".
    ''' </summary>
    Friend Sub CreateAppointmentWithAttendees(meetingTitle As String, meetingDate As String, startTime As String, endTime As String, recipientEmail As String)

        Dim appointment As Outlook.AppointmentItem = Nothing
        Dim recipient As Outlook.Recipient = Nothing

        If IsDate(meetingDate) And IsDate(startTime) And IsDate(endTime) Then

            ' Goes from OutlookApp through its Session back to the Application object to create
            ' the item.
            appointment = OutlookApp.Session.Application.CreateItem(Outlook.OlItemType.olAppointmentItem)
            recipient = appointment.Recipients.Add(recipientEmail)

            recipient.Type = Outlook.OlMeetingRecipientType.olRequired
            appointment.MeetingStatus = Outlook.OlMeetingStatus.olMeeting
            appointment.Subject = meetingTitle
            ' Start and end are built on the date part of meetingDate from the time strings.
            appointment.Start = CStr(DateValue(meetingDate)) & " " & startTime
            appointment.End = CStr(DateValue(meetingDate)) & " " & endTime


            ' ResolveAll returns True only when every address resolves; otherwise Display opens
            ' the item so the user can fix the address before sending it by hand.
            If appointment.Recipients.ResolveAll Then
                appointment.Send()
            Else
                appointment.Display()

            End If

            If Not (recipient Is Nothing) Then
                Marshal.ReleaseComObject(recipient)
            End If
            If Not (appointment Is Nothing) Then
                Marshal.ReleaseComObject(appointment)
            End If
        End If
    End Sub
    ''' <summary>
    ''' The Integer index is stored as text. Clearing the selection stores "-1", which passes both
    ''' load checks and reloads as no selection.
    ''' </summary>
    Private Sub cbMonday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbMonday.SelectedIndexChanged
        My.Settings.Monday = cbMonday.SelectedIndex
    End Sub

    Private Sub cbTuesday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbTuesday.SelectedIndexChanged
        My.Settings.Tuesday = cbTuesday.SelectedIndex
    End Sub

    Private Sub cbWednesday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbWednesday.SelectedIndexChanged
        My.Settings.Wednesday = cbWednesday.SelectedIndex
    End Sub

    Private Sub cbThursday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbThursday.SelectedIndexChanged
        My.Settings.Thursday = cbThursday.SelectedIndex
    End Sub

    Private Sub cbFriday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbFriday.SelectedIndexChanged
        My.Settings.Friday = cbFriday.SelectedIndex
    End Sub

    ''' <summary>
    ''' Saturday and Sunday store their index in the same way as the weekdays.
    ''' </summary>
    Private Sub cbSaturday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSaturday.SelectedIndexChanged
        My.Settings.Saturday = cbSaturday.SelectedIndex
    End Sub

    Private Sub cbSunday_SelectedIndexChanged(sender As Object, e As EventArgs) Handles cbSunday.SelectedIndexChanged
        My.Settings.Sunday = cbSunday.SelectedIndex
    End Sub

    ''' <summary>
    ''' The typed text is added as is, so empty or duplicate entries are accepted. The whole setting
    ''' is then rebuilt from the list and saved at once.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        'add an email address to the list of recipients
        CheckedListBox1.Items.Add(Me.txtRecipients.Text)
        Me.txtRecipients.Text = ""
        My.Settings.EmailRecipients = New ArrayList(CheckedListBox1.Items)
        My.Settings.Save()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        'delete an email address from the recipients list
        CheckedListBox1.Items.Remove(CheckedListBox1.SelectedItem)
        My.Settings.EmailRecipients = New ArrayList(CheckedListBox1.Items)
        My.Settings.Save()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        'delete all email addresses from the recipients list
        CheckedListBox1.Items.Clear()
        My.Settings.EmailRecipients = New ArrayList(CheckedListBox1.Items)
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Subject and location are only set in memory here; they are persisted when some other handler
    ''' calls My.Settings.Save, which writes all settings.
    ''' </summary>
    Private Sub txtSubject_TextChanged(sender As Object, e As EventArgs) Handles txtSubject.TextChanged
        My.Settings.EmailSubject = txtSubject.Text
    End Sub

    Private Sub txtLocation_TextChanged(sender As Object, e As EventArgs) Handles txtLocation.TextChanged
        My.Settings.EmailLocation = txtLocation.Text
    End Sub

    ''' <summary>
    ''' The caption changes only when a button becomes checked, so the unchecking event leaves it
    ''' alone.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            btnSend.Text = "Send schedule now"
        End If
    End Sub


    Private Sub RadioButton2_CheckedChanged(sender As Object, e As EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            btnSend.Text = "Save schedule in calendar"
        End If
    End Sub

    ''' <summary>
    ''' Enables the Saturday and Sunday boxes only while the weekend box is checked, and saves the
    ''' flag straight away.
    ''' </summary>
    Private Sub cbWeekend_CheckedChanged(sender As Object, e As EventArgs) Handles cbWeekend.CheckedChanged
        Select Case cbWeekend.Checked
            Case False
                cbSaturday.Enabled = False
                cbSunday.Enabled = False
                My.Settings.Weekend = False
            Case True
                cbSaturday.Enabled = True
                cbSunday.Enabled = True
                My.Settings.Weekend = True
        End Select
        My.Settings.Save()
    End Sub

    Private Sub LinkLabel1_LinkClicked(sender As Object, e As LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        ' The flag is set before the modal Options dialog opens. Forms shown with ShowDialog are
        ' not disposed when closed, hence the explicit Dispose.
        My.Settings.CameFromScheduleDialog = True
        Dim opt As New Options
        opt.ShowDialog()
        opt.Dispose()
    End Sub

    Private Sub btnSelectAll_Click(sender As Object, e As EventArgs)
        Dim x As Integer
        ' SetSelected changes which items are selected, not which are checked, so CheckedItems and
        ' the recipients btnSend_Click uses stay the same.
        For x = 0 To (CheckedListBox1.Items.Count - 1)
            CheckedListBox1.SetSelected(x, True)
        Next
    End Sub
End Class
