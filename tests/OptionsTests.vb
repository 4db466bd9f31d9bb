Imports Microsoft.Win32

Public Class OptionsTests
    ''' <summary>
    ''' The key whose value, named JalsaTix, the start-with-Windows option writes and removes.
    ''' </summary>
    Private Const RunKey = "SOFTWARE\Microsoft\Windows\CurrentVersion\Run"

    Public Sub New()
        Fresh()
        Registry.CurrentUser.CreateSubKey(RunKey).Dispose() ' The Windows host's key, as start.sh makes it.
    End Sub

    <Fact>
    Sub StartWithWindowsWritesAndRemovesTheRunValue()
        ' The first Options writes the Run value as soon as the box is ticked. The second Options
        ' must open with the box ticked again.
        Using o As New Options
            Shown(o)
            o.cbStartWithWindows.Checked = True
            Assert.Equal(Application.ExecutablePath, Registry.CurrentUser.OpenSubKey(RunKey).GetValue("JalsaTix"))
        End Using
        Using o As New Options
            Shown(o)
            Assert.True(o.cbStartWithWindows.Checked)
            ' Unticking removes the Run value and also saves False in the StartWithWindows
            ' setting.
            o.cbStartWithWindows.Checked = False
            Assert.Null(Registry.CurrentUser.OpenSubKey(RunKey).GetValue("JalsaTix"))
            Assert.False(JalsaTix.My.Settings.StartWithWindows)
        End Using
    End Sub

    <Fact>
    Sub RecipientsAndWorkingLocationsAreKept()
        Using o As New Options
            Shown(o)
            ' Entry 1 of ListBox1 is chosen before the recipient and location controls are used,
            ' as every list test here does.
            o.ListBox1.SelectedIndex = 1
            ' Three adds through Button4, then Button3 on index 1, must remove bob and leave ann
            ' and cy.
            For Each address In {"ann@team.example", "bob@team.example", "cy@team.example"}
                o.txtRecipients.Text = address
                o.Button4.PerformClick()
            Next
            o.lstRecipients.SelectedIndex = 1
            o.Button3.PerformClick()
            ' Office and Home go in through Button1 and Lab through the Enter key in the text box.
            ' Deleting index 0 then leaves Home and Lab.
            o.txtNewWorkingLocation.Text = "Office"
            o.Button1.PerformClick()
            o.txtNewWorkingLocation.Text = "Home"
            o.Button1.PerformClick()
            o.txtNewWorkingLocation.Text = "Lab"
            Raise(o.txtNewWorkingLocation, "OnKeyPress", New KeyPressEventArgs(ChrW(Keys.Return)))
            o.listWorkingLocations.SelectedIndex = 0
            o.btnDeleteSelection.PerformClick()
        End Using
        ' Reload rereads the stored settings, so these asserts prove that the lists were saved and
        ' not only held in memory.
        JalsaTix.My.Settings.Reload()
        Assert.Equal({"ann@team.example", "cy@team.example"}, JalsaTix.My.Settings.EmailRecipients.Cast(Of String))
        Assert.Equal({"Home", "Lab"}, JalsaTix.My.Settings.WorkingLocations.Cast(Of String))
        Using o As New Options
            Shown(o)
            o.ListBox1.SelectedIndex = 1
            Assert.Equal({"Home", "Lab"}, o.listWorkingLocations.Items.Cast(Of String))
            ' Between them, Button2 and btnDeleteAll must leave both saved lists empty.
            o.Button2.PerformClick()
            o.btnDeleteAll.PerformClick()
        End Using
        JalsaTix.My.Settings.Reload()
        Assert.Empty(JalsaTix.My.Settings.EmailRecipients)
        Assert.Empty(JalsaTix.My.Settings.WorkingLocations)
    End Sub

    <Fact>
    Sub AddWorkingLocationAddsToOptions()
        JalsaTix.My.Settings.WorkingLocations = New ArrayList From {"Office"}
        ' The program's default instance is used because the test expects AddWorkingLocation to
        ' update that instance's list.
        Dim options = JalsaTix.My.Forms.Options
        Shown(options)
        Using a As New AddWorkingLocation
            Shown(a)
            a.txtWorkingLocation.Text = "Lab"
            a.Button1.PerformClick()
            ' The test passes whether the dialog closes or only hides.
            Assert.True(a.IsDisposed OrElse Not a.Visible)
        End Using
        Assert.Equal({"Office", "Lab"}, options.listWorkingLocations.Items.Cast(Of String))
        options.Dispose()
        JalsaTix.My.Settings.Reload()
        ' The added location must also reach the saved settings, after Office.
        Assert.Equal({"Office", "Lab"}, JalsaTix.My.Settings.WorkingLocations.Cast(Of String))
    End Sub

    <Fact>
    Sub StartMinimizedLeavesOnlyTheTrayIcon()
        Using o As New Options
            Shown(o)
            o.cbStartMinimized.Checked = True
        End Using
        Using f As New Form1
            Shown(f)
            ' Pumping for 300 ms gives Form1's own events and timers time to hide the window after
            ' it was shown.
            Pump(300)
            Assert.False(f.Visible)
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
            Assert.True(f.NotifyIcon1.Visible)
        End Using
    End Sub

    <Fact>
    Sub RestoreWindowBringsTheMinimizedWindowBackInOneClick()
        Using f As New Form1
            Shown(f)
            ' Minimizing alone must hide the window. Restore must then bring it back at normal
            ' size with one click.
            f.WindowState = FormWindowState.Minimized
            Pump(300)
            Assert.False(f.Visible)
            f.RestoreToolStripMenuItem.PerformClick()
            Pump(300)
            Assert.True(f.Visible)
            Assert.Equal(FormWindowState.Normal, f.WindowState)
        End Using
    End Sub

    <Fact>
    Sub MinimizeWhenClosedKeepsTheProgramInTheTray()
        Using o As New Options
            Shown(o)
            o.cbMinimizeWhenClosed.Checked = True
        End Using
        ' A second Options proves that the ticked setting is read back.
        Using o As New Options
            Shown(o)
            Assert.True(o.cbMinimizeWhenClosed.Checked)
        End Using
        Using f As New Form1
            Shown(f)
            f.Close() ' The close button.
            Pump(300)
            ' With the option on, closing keeps the form alive, hidden and minimized, and only
            ' Exit disposes it.
            Assert.False(f.IsDisposed)
            Assert.False(f.Visible)
            Assert.Equal(FormWindowState.Minimized, f.WindowState)
            f.ExitToolStripMenuItem.PerformClick() ' File > Exit still ends the program.
            Pump(300)
            Assert.True(f.IsDisposed)
        End Using
    End Sub
End Class
