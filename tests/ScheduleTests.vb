Public Class ScheduleTests
    Public Sub New()
        ' xUnit makes a new instance for each test, so every test starts from the default
        ' settings.
        Fresh()
    End Sub

    Private Shared Sub SaveSchedule()
        With JalsaTix.My.Settings
            .WorkingLocations = New ArrayList From {"Office", "Home"}
            .EmailRecipients = New ArrayList From {"ann@team.example", "bob@team.example"}
            ' The prefix ends in "for ". The expected subject is this prefix followed by "week
            ' starting" and the picker's date.
            .EmailSubject = "John's schedule for "
            .EmailLocation = "Building 2"
        End With
    End Sub

    ''' <summary>Opens the dialog from "Launch Work Schedule Creator" and Create, answers it and closes it.</summary>
    Private Shared Sub OpenSchedule(handle As Action(Of WorkScheduleDialog))
        Using f As New Form1
            Shown(f)
            ' Entry 6 is Launch Work Schedule Creator, the last of the seven entries.
            f.ListBox1.SelectedIndex = 6
            Answer(Of WorkScheduleDialog)(Sub() f.btnCreateEmail.PerformClick(),
                                          Sub(d)
                                              handle(d)
                                              ' The handler may already have disposed the dialog,
                                              ' as a send does in the Theory; otherwise the dialog
                                              ' is closed here.
                                              If Not d.IsDisposed Then d.Close()
                                          End Sub)
        End Using
    End Sub

    ''' <summary>
    ''' The Theory runs once to send and once to save. Both runs must give the same appointment and
    ''' differ only in the action word, the button caption and the confirmation text.
    ''' </summary>
    <Theory>
    <InlineData(True, "sent", "Send schedule now", "automatically sent to all recipients.")>
    <InlineData(False, "saved", "Save schedule in calendar", "You will need to open it and click Send")>
    Sub AppointmentGoesToTheTickedRecipients(send As Boolean, action As String, caption As String, confirmation As String)
        SaveSchedule()
        Dim subject = "", said = "", out = ""
        OpenSchedule(Sub(d)
                         Assert.Equal({"Office", "Home"}, d.cbMonday.Items.Cast(Of String))
                         Assert.Equal("Building 2", d.txtLocation.Text)
                         ' Tuesday gets Home, at index 1. Monday and Thursday are left untouched
                         ' and must come out as Office, the first location.
                         d.cbTuesday.SelectedIndex = 1
                         d.cbWednesday.Text = "Client site" ' Typed in: a Text with no SelectedItem.
                         ' Only bob, item 1, is ticked, so ann must not appear among the
                         ' recipients.
                         d.CheckedListBox1.SetItemChecked(1, True)
                         If send Then d.RadioButton1.Checked = True Else d.RadioButton2.Checked = True
                         Assert.Equal(caption, d.btnSend.Text)
                         subject = "John's schedule for week starting " & d.DateTimePicker1.Value.Date
                         ' Output wraps Message, so one click captures both the printed
                         ' appointment and the confirmation text.
                         out = Output(Sub() said = Message(Sub() d.btnSend.PerformClick()))
                         Assert.True(d.IsDisposed OrElse Not d.Visible)
                     End Sub)
        Assert.Contains(confirmation, said)
        Assert.StartsWith("Outlook: appointment " & action & Environment.NewLine & "  Subject: " & subject & Environment.NewLine & "  Location: Building 2", out)
        Assert.Contains("All day: True", out)
        Assert.Contains("Busy status: olFree", out)
        Assert.Contains("Reminder: False, 0 minutes", out)
        Assert.Contains("Recipient: bob@team.example (olRequired)", out)
        Assert.DoesNotContain("ann@", out)
        Assert.Contains("Mon: Office" & vbNewLine & "Tue: Home" & vbNewLine & "Wed: Client site" & vbNewLine & "Thu: Office", out)
    End Sub

    <Fact>
    Sub NothingIsCreatedWithoutStatusesOrDeliveryMethod()
        Dim said = "", out = ""
        ' With default settings there are no locations, so the first attempt fails on statuses.
        ' After SaveSchedule the days have a status, but no delivery button is chosen. Neither
        ' attempt may print an appointment.
        out = Output(Sub() OpenSchedule(Sub(d) said = Message(Sub() d.btnSend.PerformClick())))
        Assert.Equal("Please make certain all days have a status entered.", said)
        SaveSchedule()
        out &= Output(Sub() OpenSchedule(Sub(d) said = Message(Sub() d.btnSend.PerformClick())))
        Assert.Equal("You must select a delivery method (Send or Save).", said)
        Assert.Equal("", out)
    End Sub

    <Fact>
    Sub WeekdayChoicesAreRestored()
        SaveSchedule()
        ' Index 1 on Wednesday must come back when the dialog next opens.
        OpenSchedule(Sub(d) d.cbWednesday.SelectedIndex = 1)
        Dim restored = -1
        OpenSchedule(Sub(d) restored = d.cbWednesday.SelectedIndex)
        Assert.Equal(1, restored)
    End Sub

    <Fact>
    Sub DialogOpensAfterLocationsWereDeleted()
        SaveSchedule()
        OpenSchedule(Sub(d) d.cbWednesday.SelectedIndex = 1)
        Using o As New Options
            Shown(o)
            o.ListBox1.SelectedIndex = 1
            o.listWorkingLocations.SelectedIndex = 1
            o.btnDeleteSelection.PerformClick() ' Home, Wednesday's choice.
        End Using
        Dim chosen = -1
        OpenSchedule(Sub(d) chosen = d.cbWednesday.SelectedIndex)
        ' With its choice deleted, Wednesday falls back to index 0 instead of failing to open.
        Assert.Equal(0, chosen)
        Using o As New Options
            Shown(o)
            o.ListBox1.SelectedIndex = 1
            o.btnDeleteAll.PerformClick()
        End Using
        Dim boxes = -1
        OpenSchedule(Sub(d) boxes = d.cbMonday.Items.Count)
        ' With no locations left, the dialog still opens, with empty day boxes.
        Assert.Equal(0, boxes)
    End Sub

    <Fact>
    Sub OneAttendeeMeetingIsOnTheGivenDate()
        Dim out = ""
        ' OutlookApp is given directly, so the method runs with no dialog shown.
        Using d As New WorkScheduleDialog With {.OutlookApp = New Microsoft.Office.Interop.Outlook.Application}
            out = Output(Sub() d.CreateAppointmentWithAttendees("Review", "2027-01-05", "10:00", "11:00", "ann@team.example"))
        End Using
        Assert.StartsWith("Outlook: appointment sent", out)
        Assert.Contains("  Start: " & New Date(2027, 1, 5, 10, 0, 0).ToString() & Environment.NewLine & "  End: " & New Date(2027, 1, 5, 11, 0, 0).ToString(), out)
    End Sub
End Class
