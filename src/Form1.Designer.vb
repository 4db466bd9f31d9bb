<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.FileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExitToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MakeARequestToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OptionsToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.HelpToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.FeedbackToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AboutReleaseNotesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel2 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripProgressBar1 = New System.Windows.Forms.ToolStripProgressBar()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.btnCreateEmail = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripTextBox1 = New System.Windows.Forms.ToolStripTextBox()
        Me.AboutReleaseNotesToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.DITAXMLNotificationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GeneralCommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PublicationUpdateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.REquestForReviewToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TetamCommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VasontCommunicationToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.WorkScheduleAppointmentToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RequestATemplateToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RestoreToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ExitToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.MenuStrip1.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'MenuStrip1
        '
        Me.MenuStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FileToolStripMenuItem, Me.OptionsToolStripMenuItem, Me.HelpToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Padding = New System.Windows.Forms.Padding(7, 3, 0, 3)
        Me.MenuStrip1.Size = New System.Drawing.Size(652, 25)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'FileToolStripMenuItem
        '
        Me.FileToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ExitToolStripMenuItem})
        Me.FileToolStripMenuItem.Name = "FileToolStripMenuItem"
        Me.FileToolStripMenuItem.Size = New System.Drawing.Size(37, 19)
        Me.FileToolStripMenuItem.Text = "File"
        '
        'ExitToolStripMenuItem
        '
        Me.ExitToolStripMenuItem.Image = My.Resources.Resources.icon_exit
        Me.ExitToolStripMenuItem.Name = "ExitToolStripMenuItem"
        Me.ExitToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F4), System.Windows.Forms.Keys)
        Me.ExitToolStripMenuItem.Size = New System.Drawing.Size(134, 22)
        Me.ExitToolStripMenuItem.Text = "Exit"
        '
        'OptionsToolStripMenuItem
        '
        Me.OptionsToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MakeARequestToolStripMenuItem, Me.OptionsToolStripMenuItem1})
        Me.OptionsToolStripMenuItem.Name = "OptionsToolStripMenuItem"
        Me.OptionsToolStripMenuItem.Size = New System.Drawing.Size(48, 19)
        Me.OptionsToolStripMenuItem.Text = "Tools"
        '
        'MakeARequestToolStripMenuItem
        '
        Me.MakeARequestToolStripMenuItem.Image = My.Resources.Resources.icon_request_template
        Me.MakeARequestToolStripMenuItem.Name = "MakeARequestToolStripMenuItem"
        Me.MakeARequestToolStripMenuItem.Size = New System.Drawing.Size(178, 22)
        Me.MakeARequestToolStripMenuItem.Text = "Request a Template"
        '
        'OptionsToolStripMenuItem1
        '
        Me.OptionsToolStripMenuItem1.Image = My.Resources.Resources.icon_options
        Me.OptionsToolStripMenuItem1.Name = "OptionsToolStripMenuItem1"
        Me.OptionsToolStripMenuItem1.Size = New System.Drawing.Size(178, 22)
        Me.OptionsToolStripMenuItem1.Text = "Options"
        '
        'HelpToolStripMenuItem
        '
        Me.HelpToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeedbackToolStripMenuItem, Me.AboutReleaseNotesToolStripMenuItem})
        Me.HelpToolStripMenuItem.Name = "HelpToolStripMenuItem"
        Me.HelpToolStripMenuItem.Size = New System.Drawing.Size(44, 19)
        Me.HelpToolStripMenuItem.Text = "Help"
        '
        'FeedbackToolStripMenuItem
        '
        Me.FeedbackToolStripMenuItem.Name = "FeedbackToolStripMenuItem"
        Me.FeedbackToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.FeedbackToolStripMenuItem.Text = "Feedback"
        '
        'AboutReleaseNotesToolStripMenuItem
        '
        Me.AboutReleaseNotesToolStripMenuItem.Image = My.Resources.Resources.icon_help
        Me.AboutReleaseNotesToolStripMenuItem.Name = "AboutReleaseNotesToolStripMenuItem"
        Me.AboutReleaseNotesToolStripMenuItem.ShortcutKeys = CType((System.Windows.Forms.Keys.Alt Or System.Windows.Forms.Keys.F1), System.Windows.Forms.Keys)
        Me.AboutReleaseNotesToolStripMenuItem.Size = New System.Drawing.Size(233, 22)
        Me.AboutReleaseNotesToolStripMenuItem.Text = "About / Release Notes"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.SystemColors.Control
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1, Me.ToolStripStatusLabel3, Me.ToolStripStatusLabel2, Me.ToolStripProgressBar1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 283)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(652, 22)
        Me.StatusStrip1.TabIndex = 6
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(121, 17)
        Me.ToolStripStatusLabel1.Text = "ToolStripStatusLabel1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(28, 17)
        Me.ToolStripStatusLabel3.Text = "       "
        '
        'ToolStripStatusLabel2
        '
        Me.ToolStripStatusLabel2.Name = "ToolStripStatusLabel2"
        Me.ToolStripStatusLabel2.Size = New System.Drawing.Size(99, 17)
        Me.ToolStripStatusLabel2.Text = "Check for Update"
        '
        'ToolStripProgressBar1
        '
        Me.ToolStripProgressBar1.Name = "ToolStripProgressBar1"
        Me.ToolStripProgressBar1.Size = New System.Drawing.Size(100, 16)
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(132, 237)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(269, 28)
        Me.WebBrowser1.TabIndex = 7
        Me.WebBrowser1.Visible = False
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Items.AddRange(New Object() {"DITA-XML Notification", "General Communication", "Publication Update", "Request for Review", "Team Communication", "Vasont Communication", "Launch Work Schedule Creator"})
        Me.ListBox1.Location = New System.Drawing.Point(14, 35)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(202, 191)
        Me.ListBox1.TabIndex = 1
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(239, 35)
        Me.PictureBox1.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(393, 53)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 2
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(236, 104)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(103, 17)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Intended Usage:"
        '
        'btnCreateEmail
        '
        Me.btnCreateEmail.Location = New System.Drawing.Point(534, 231)
        Me.btnCreateEmail.Name = "btnCreateEmail"
        Me.btnCreateEmail.Size = New System.Drawing.Size(98, 34)
        Me.btnCreateEmail.TabIndex = 4
        Me.btnCreateEmail.Text = "Create"
        Me.btnCreateEmail.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(239, 124)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(393, 101)
        Me.TextBox1.TabIndex = 5
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.ContextMenuStrip = Me.ContextMenuStrip1
        Me.NotifyIcon1.Text = "Email Templates"
        Me.NotifyIcon1.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripTextBox1, Me.AboutReleaseNotesToolStripMenuItem1, Me.ToolStripSeparator4, Me.DITAXMLNotificationToolStripMenuItem, Me.GeneralCommunicationToolStripMenuItem, Me.PublicationUpdateToolStripMenuItem, Me.REquestForReviewToolStripMenuItem, Me.TetamCommunicationToolStripMenuItem, Me.VasontCommunicationToolStripMenuItem, Me.WorkScheduleAppointmentToolStripMenuItem, Me.ToolStripSeparator1, Me.RequestATemplateToolStripMenuItem, Me.ToolStripSeparator2, Me.RestoreToolStripMenuItem, Me.ToolStripSeparator3, Me.ExitToolStripMenuItem1})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(231, 310)
        '
        'ToolStripTextBox1
        '
        Me.ToolStripTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ToolStripTextBox1.Name = "ToolStripTextBox1"
        Me.ToolStripTextBox1.Size = New System.Drawing.Size(170, 16)
        '
        'AboutReleaseNotesToolStripMenuItem1
        '
        Me.AboutReleaseNotesToolStripMenuItem1.Image = My.Resources.Resources.icon_help_gray
        Me.AboutReleaseNotesToolStripMenuItem1.Name = "AboutReleaseNotesToolStripMenuItem1"
        Me.AboutReleaseNotesToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.AboutReleaseNotesToolStripMenuItem1.Text = "About/Release Notes"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(227, 6)
        '
        'DITAXMLNotificationToolStripMenuItem
        '
        Me.DITAXMLNotificationToolStripMenuItem.Image = My.Resources.Resources.icon_xml
        Me.DITAXMLNotificationToolStripMenuItem.Name = "DITAXMLNotificationToolStripMenuItem"
        Me.DITAXMLNotificationToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.DITAXMLNotificationToolStripMenuItem.Text = "DITA-XML Notification"
        Me.DITAXMLNotificationToolStripMenuItem.ToolTipText = "Used to communicate changes or notifications to the SelvoTix team regarding DITA a" &
    "uthoring changes"
        '
        'GeneralCommunicationToolStripMenuItem
        '
        Me.GeneralCommunicationToolStripMenuItem.Image = My.Resources.Resources.icon_general
        Me.GeneralCommunicationToolStripMenuItem.Name = "GeneralCommunicationToolStripMenuItem"
        Me.GeneralCommunicationToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.GeneralCommunicationToolStripMenuItem.Text = "General Communication"
        Me.GeneralCommunicationToolStripMenuItem.ToolTipText = "Used to communicate general notifications to the SelvoTix team of to other teams a" &
    "s it pertains to SelvoTix activites."
        '
        'PublicationUpdateToolStripMenuItem
        '
        Me.PublicationUpdateToolStripMenuItem.Image = My.Resources.Resources.icon_publish
        Me.PublicationUpdateToolStripMenuItem.Name = "PublicationUpdateToolStripMenuItem"
        Me.PublicationUpdateToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.PublicationUpdateToolStripMenuItem.Text = "Publication Update"
        Me.PublicationUpdateToolStripMenuItem.ToolTipText = "Used to inform a production team of a newly published artifact either on staging " &
    "or production."
        '
        'REquestForReviewToolStripMenuItem
        '
        Me.REquestForReviewToolStripMenuItem.Image = My.Resources.Resources.icon_review
        Me.REquestForReviewToolStripMenuItem.Name = "REquestForReviewToolStripMenuItem"
        Me.REquestForReviewToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.REquestForReviewToolStripMenuItem.Text = "Request for Review"
        Me.REquestForReviewToolStripMenuItem.ToolTipText = "Used to request a review of documentation by the appropriate product team."
        '
        'TetamCommunicationToolStripMenuItem
        '
        Me.TetamCommunicationToolStripMenuItem.Image = My.Resources.Resources.icon_team
        Me.TetamCommunicationToolStripMenuItem.Name = "TetamCommunicationToolStripMenuItem"
        Me.TetamCommunicationToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.TetamCommunicationToolStripMenuItem.Text = "Team Communication"
        Me.TetamCommunicationToolStripMenuItem.ToolTipText = "Used to provide a communication to the SelvoTix team."
        '
        'VasontCommunicationToolStripMenuItem
        '
        Me.VasontCommunicationToolStripMenuItem.Image = My.Resources.Resources.icon_vasont_gray
        Me.VasontCommunicationToolStripMenuItem.Name = "VasontCommunicationToolStripMenuItem"
        Me.VasontCommunicationToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.VasontCommunicationToolStripMenuItem.Text = "Vasont Communication"
        Me.VasontCommunicationToolStripMenuItem.ToolTipText = "Used to communicate changes or notifications to the SelvoTix team regarding usage " &
    "of the Vasont environment."
        '
        'WorkScheduleAppointmentToolStripMenuItem
        '
        Me.WorkScheduleAppointmentToolStripMenuItem.Image = My.Resources.Resources.icon_calendar
        Me.WorkScheduleAppointmentToolStripMenuItem.Name = "WorkScheduleAppointmentToolStripMenuItem"
        Me.WorkScheduleAppointmentToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.WorkScheduleAppointmentToolStripMenuItem.Text = "Work Schedule Appointment"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(227, 6)
        '
        'RequestATemplateToolStripMenuItem
        '
        Me.RequestATemplateToolStripMenuItem.Image = My.Resources.Resources.icon_request_template
        Me.RequestATemplateToolStripMenuItem.Name = "RequestATemplateToolStripMenuItem"
        Me.RequestATemplateToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RequestATemplateToolStripMenuItem.Text = "Request a Template"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(227, 6)
        '
        'RestoreToolStripMenuItem
        '
        Me.RestoreToolStripMenuItem.Image = My.Resources.Resources.icon_restore_window
        Me.RestoreToolStripMenuItem.Name = "RestoreToolStripMenuItem"
        Me.RestoreToolStripMenuItem.Size = New System.Drawing.Size(230, 22)
        Me.RestoreToolStripMenuItem.Text = "Restore Window"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(227, 6)
        '
        'ExitToolStripMenuItem1
        '
        Me.ExitToolStripMenuItem1.Image = My.Resources.Resources.icon_exit
        Me.ExitToolStripMenuItem1.Name = "ExitToolStripMenuItem1"
        Me.ExitToolStripMenuItem1.Size = New System.Drawing.Size(230, 22)
        Me.ExitToolStripMenuItem1.Text = "Exit"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSteelBlue
        Me.ClientSize = New System.Drawing.Size(652, 305)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.btnCreateEmail)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(668, 344)
        Me.MinimumSize = New System.Drawing.Size(668, 344)
        Me.Name = "Form1"
        Me.Text = "Form1"
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        Me.ContextMenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents FileToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExitToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HelpToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AboutReleaseNotesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FeedbackToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents ToolStripStatusLabel1 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripStatusLabel2 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ToolStripProgressBar1 As System.Windows.Forms.ToolStripProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ToolStripStatusLabel3 As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ListBox1 As ListBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents Label1 As Label
    Friend WithEvents btnCreateEmail As Button
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents DITAXMLNotificationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GeneralCommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PublicationUpdateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REquestForReviewToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TetamCommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VasontCommunicationToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ExitToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RestoreToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RequestATemplateToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents OptionsToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OptionsToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MakeARequestToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripTextBox1 As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents AboutReleaseNotesToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents WorkScheduleAppointmentToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem


End Class
