''' <summary>
''' On load, sets the form's icon and title, places a 200-pixel panel at the left with a browser
''' filling the rest and opening the online release notes, shows the running version, then centers
''' over the parent.
''' </summary>
Public Class ReleaseNotes
    Private Sub ReleaseNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Icon = My.Resources.EmailTemplates
        Me.Text = "Email Templates Release Notes"

        With panelAbout
            .Left = 0
            .Top = 0
            .Height = Me.Height - 10
            .Width = 200
            .BackColor = Color.LightSteelBlue
        End With

        With WebBrowser1
            .Top = 0
            ' The browser starts at x = 202, and its width leaves 20 pixels spare: a 900-wide form
            ' gives 680.
            .Left = panelAbout.Width + 2
            .Height = panelAbout.Height - 20
            .Width = Me.Width - panelAbout.Width - 20
            .Navigate("https://help.example/Help/Tools/ReleaseNotes.html?option=emails")
        End With

        ' The multiline box breaks lines only on CR LF, hence vbCrLf.
        txtAbout.Text = "Email Templates" + _
            vbCrLf + "Version " + Application.ProductVersion + _
            vbCrLf + "© 2016 Example Software" + _
            vbCrLf + "All rights reserved."
        Me.CenterToParent()
    End Sub

End Class
