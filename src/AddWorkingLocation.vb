''' <summary>
''' Appends the typed working location to the Options form's list, then saves the whole list to user
''' settings and closes.
''' </summary>
Public Class AddWorkingLocation
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Options.listWorkingLocations.Items.Add(txtWorkingLocation.Text)
        ' Rebuilds the saved list from every list item, so the stored order matches the list.
        My.Settings.WorkingLocations = New ArrayList(Options.listWorkingLocations.Items)
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub AddWorkingLocation_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.EmailTemplates
        Me.CenterToParent()
    End Sub
End Class
