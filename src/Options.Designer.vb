<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Options
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.chkIncludeCredentials = New System.Windows.Forms.CheckBox()
        Me.btnChangeStagingCredentials = New System.Windows.Forms.Button()
        Me.txtPassword = New System.Windows.Forms.TextBox()
        Me.txtUsername = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.pnlStaging = New System.Windows.Forms.Panel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.pnlWorkSchedule = New System.Windows.Forms.Panel()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.lstRecipients = New System.Windows.Forms.ListBox()
        Me.btnDeleteAll = New System.Windows.Forms.Button()
        Me.btnDeleteSelection = New System.Windows.Forms.Button()
        Me.txtNewWorkingLocation = New System.Windows.Forms.TextBox()
        Me.listWorkingLocations = New System.Windows.Forms.ListBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.txtSubject = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLocation = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.txtRecipients = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.pnlGeneral = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.cbMinimizeWhenClosed = New System.Windows.Forms.CheckBox()
        Me.cbStartWithWindows = New System.Windows.Forms.CheckBox()
        Me.cbStartMinimized = New System.Windows.Forms.CheckBox()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.pnlStaging.SuspendLayout()
        Me.pnlWorkSchedule.SuspendLayout()
        Me.pnlGeneral.SuspendLayout()
        Me.SuspendLayout()
        '
        'chkIncludeCredentials
        '
        Me.chkIncludeCredentials.AutoSize = True
        Me.chkIncludeCredentials.Checked = True
        Me.chkIncludeCredentials.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chkIncludeCredentials.Location = New System.Drawing.Point(27, 161)
        Me.chkIncludeCredentials.Name = "chkIncludeCredentials"
        Me.chkIncludeCredentials.Size = New System.Drawing.Size(193, 21)
        Me.chkIncludeCredentials.TabIndex = 23
        Me.chkIncludeCredentials.Text = "Always include in team email"
        Me.chkIncludeCredentials.UseVisualStyleBackColor = True
        Me.chkIncludeCredentials.Visible = False
        '
        'btnChangeStagingCredentials
        '
        Me.btnChangeStagingCredentials.Location = New System.Drawing.Point(172, 121)
        Me.btnChangeStagingCredentials.Name = "btnChangeStagingCredentials"
        Me.btnChangeStagingCredentials.Size = New System.Drawing.Size(114, 27)
        Me.btnChangeStagingCredentials.TabIndex = 22
        Me.btnChangeStagingCredentials.Text = "Apply Changes"
        Me.btnChangeStagingCredentials.UseVisualStyleBackColor = True
        '
        'txtPassword
        '
        Me.txtPassword.Location = New System.Drawing.Point(97, 90)
        Me.txtPassword.Name = "txtPassword"
        Me.txtPassword.Size = New System.Drawing.Size(189, 25)
        Me.txtPassword.TabIndex = 21
        '
        'txtUsername
        '
        Me.txtUsername.Location = New System.Drawing.Point(97, 59)
        Me.txtUsername.Name = "txtUsername"
        Me.txtUsername.Size = New System.Drawing.Size(189, 25)
        Me.txtUsername.TabIndex = 20
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(24, 93)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(64, 17)
        Me.Label6.TabIndex = 19
        Me.Label6.Text = "Password"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(24, 62)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(67, 17)
        Me.Label5.TabIndex = 18
        Me.Label5.Text = "Username"
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox4.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.ForeColor = System.Drawing.Color.White
        Me.TextBox4.Location = New System.Drawing.Point(0, 0)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(320, 18)
        Me.TextBox4.TabIndex = 8
        Me.TextBox4.Text = "   Staging Options"
        '
        'pnlStaging
        '
        Me.pnlStaging.BackColor = System.Drawing.SystemColors.Window
        Me.pnlStaging.Controls.Add(Me.chkIncludeCredentials)
        Me.pnlStaging.Controls.Add(Me.btnChangeStagingCredentials)
        Me.pnlStaging.Controls.Add(Me.txtPassword)
        Me.pnlStaging.Controls.Add(Me.txtUsername)
        Me.pnlStaging.Controls.Add(Me.Label6)
        Me.pnlStaging.Controls.Add(Me.Label5)
        Me.pnlStaging.Controls.Add(Me.Label4)
        Me.pnlStaging.Controls.Add(Me.TextBox4)
        Me.pnlStaging.Location = New System.Drawing.Point(809, 4)
        Me.pnlStaging.Name = "pnlStaging"
        Me.pnlStaging.Size = New System.Drawing.Size(320, 408)
        Me.pnlStaging.TabIndex = 15
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label4.Location = New System.Drawing.Point(9, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(143, 15)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "Staging User Credentials"
        '
        'pnlWorkSchedule
        '
        Me.pnlWorkSchedule.BackColor = System.Drawing.SystemColors.Window
        Me.pnlWorkSchedule.Controls.Add(Me.Button2)
        Me.pnlWorkSchedule.Controls.Add(Me.Button3)
        Me.pnlWorkSchedule.Controls.Add(Me.Button4)
        Me.pnlWorkSchedule.Controls.Add(Me.lstRecipients)
        Me.pnlWorkSchedule.Controls.Add(Me.btnDeleteAll)
        Me.pnlWorkSchedule.Controls.Add(Me.btnDeleteSelection)
        Me.pnlWorkSchedule.Controls.Add(Me.txtNewWorkingLocation)
        Me.pnlWorkSchedule.Controls.Add(Me.listWorkingLocations)
        Me.pnlWorkSchedule.Controls.Add(Me.Label9)
        Me.pnlWorkSchedule.Controls.Add(Me.Button1)
        Me.pnlWorkSchedule.Controls.Add(Me.Label12)
        Me.pnlWorkSchedule.Controls.Add(Me.Label8)
        Me.pnlWorkSchedule.Controls.Add(Me.Label11)
        Me.pnlWorkSchedule.Controls.Add(Me.txtSubject)
        Me.pnlWorkSchedule.Controls.Add(Me.Label10)
        Me.pnlWorkSchedule.Controls.Add(Me.txtLocation)
        Me.pnlWorkSchedule.Controls.Add(Me.Label7)
        Me.pnlWorkSchedule.Controls.Add(Me.txtRecipients)
        Me.pnlWorkSchedule.Controls.Add(Me.Label3)
        Me.pnlWorkSchedule.Controls.Add(Me.TextBox2)
        Me.pnlWorkSchedule.Location = New System.Drawing.Point(483, 4)
        Me.pnlWorkSchedule.Name = "pnlWorkSchedule"
        Me.pnlWorkSchedule.Size = New System.Drawing.Size(320, 408)
        Me.pnlWorkSchedule.TabIndex = 14
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.Location = New System.Drawing.Point(243, 184)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(61, 25)
        Me.Button2.TabIndex = 43
        Me.Button2.Text = "Delete All"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.Location = New System.Drawing.Point(243, 158)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(61, 25)
        Me.Button3.TabIndex = 42
        Me.Button3.Text = "Delete Sel"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.Location = New System.Drawing.Point(243, 127)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(61, 25)
        Me.Button4.TabIndex = 41
        Me.Button4.Text = "Add"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'lstRecipients
        '
        Me.lstRecipients.FormattingEnabled = True
        Me.lstRecipients.ItemHeight = 17
        Me.lstRecipients.Location = New System.Drawing.Point(21, 157)
        Me.lstRecipients.Name = "lstRecipients"
        Me.lstRecipients.Size = New System.Drawing.Size(216, 55)
        Me.lstRecipients.TabIndex = 40
        '
        'btnDeleteAll
        '
        Me.btnDeleteAll.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteAll.Location = New System.Drawing.Point(243, 366)
        Me.btnDeleteAll.Name = "btnDeleteAll"
        Me.btnDeleteAll.Size = New System.Drawing.Size(61, 25)
        Me.btnDeleteAll.TabIndex = 39
        Me.btnDeleteAll.Text = "Delete All"
        Me.btnDeleteAll.UseVisualStyleBackColor = True
        '
        'btnDeleteSelection
        '
        Me.btnDeleteSelection.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDeleteSelection.Location = New System.Drawing.Point(243, 340)
        Me.btnDeleteSelection.Name = "btnDeleteSelection"
        Me.btnDeleteSelection.Size = New System.Drawing.Size(61, 25)
        Me.btnDeleteSelection.TabIndex = 38
        Me.btnDeleteSelection.Text = "Delete Selection"
        Me.btnDeleteSelection.UseVisualStyleBackColor = True
        '
        'txtNewWorkingLocation
        '
        Me.txtNewWorkingLocation.Location = New System.Drawing.Point(21, 309)
        Me.txtNewWorkingLocation.Name = "txtNewWorkingLocation"
        Me.txtNewWorkingLocation.Size = New System.Drawing.Size(216, 25)
        Me.txtNewWorkingLocation.TabIndex = 37
        '
        'listWorkingLocations
        '
        Me.listWorkingLocations.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.listWorkingLocations.FormattingEnabled = True
        Me.listWorkingLocations.ItemHeight = 17
        Me.listWorkingLocations.Location = New System.Drawing.Point(21, 338)
        Me.listWorkingLocations.Name = "listWorkingLocations"
        Me.listWorkingLocations.Size = New System.Drawing.Size(216, 53)
        Me.listWorkingLocations.TabIndex = 36
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(26, 294)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(177, 12)
        Me.Label9.TabIndex = 35
        Me.Label9.Text = "A list of working locations for the email body"
        '
        'Button1
        '
        Me.Button1.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(243, 309)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(61, 25)
        Me.Button1.TabIndex = 34
        Me.Button1.Text = "Add"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label12.Location = New System.Drawing.Point(7, 279)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(110, 15)
        Me.Label12.TabIndex = 32
        Me.Label12.Text = "Working Locations"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(26, 230)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 12)
        Me.Label8.TabIndex = 31
        Me.Label8.Text = "Populates the Email Location header."
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Segoe UI", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(26, 76)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(212, 24)
        Me.Label11.TabIndex = 30
        Me.Label11.Text = "Example: John's schedule for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Dates will be au" &
    "tomatically added  to subject in email"
        '
        'txtSubject
        '
        Me.txtSubject.Location = New System.Drawing.Point(21, 48)
        Me.txtSubject.Name = "txtSubject"
        Me.txtSubject.Size = New System.Drawing.Size(283, 25)
        Me.txtSubject.TabIndex = 28
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label10.Location = New System.Drawing.Point(7, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(49, 15)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Subject"
        '
        'txtLocation
        '
        Me.txtLocation.Location = New System.Drawing.Point(21, 245)
        Me.txtLocation.Name = "txtLocation"
        Me.txtLocation.Size = New System.Drawing.Size(283, 25)
        Me.txtLocation.TabIndex = 20
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label7.Location = New System.Drawing.Point(7, 215)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 15)
        Me.Label7.TabIndex = 19
        Me.Label7.Text = "Location"
        '
        'txtRecipients
        '
        Me.txtRecipients.Location = New System.Drawing.Point(21, 127)
        Me.txtRecipients.Name = "txtRecipients"
        Me.txtRecipients.Size = New System.Drawing.Size(216, 25)
        Me.txtRecipients.TabIndex = 18
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(7, 107)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(151, 15)
        Me.Label3.TabIndex = 17
        Me.Label3.Text = "Recipient Email Addresses"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.ForeColor = System.Drawing.Color.White
        Me.TextBox2.Location = New System.Drawing.Point(0, 0)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(320, 18)
        Me.TextBox2.TabIndex = 8
        Me.TextBox2.Text = "   Work Schedule Options"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(7, 29)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(49, 15)
        Me.Label2.TabIndex = 16
        Me.Label2.Text = "Startup"
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.CornflowerBlue
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox5.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.ForeColor = System.Drawing.Color.White
        Me.TextBox5.Location = New System.Drawing.Point(0, 0)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(320, 18)
        Me.TextBox5.TabIndex = 15
        Me.TextBox5.Text = "   General Options"
        '
        'pnlGeneral
        '
        Me.pnlGeneral.BackColor = System.Drawing.SystemColors.Window
        Me.pnlGeneral.Controls.Add(Me.Label1)
        Me.pnlGeneral.Controls.Add(Me.cbMinimizeWhenClosed)
        Me.pnlGeneral.Controls.Add(Me.Label2)
        Me.pnlGeneral.Controls.Add(Me.TextBox5)
        Me.pnlGeneral.Controls.Add(Me.cbStartWithWindows)
        Me.pnlGeneral.Controls.Add(Me.cbStartMinimized)
        Me.pnlGeneral.Location = New System.Drawing.Point(154, 4)
        Me.pnlGeneral.Name = "pnlGeneral"
        Me.pnlGeneral.Size = New System.Drawing.Size(320, 408)
        Me.pnlGeneral.TabIndex = 13
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.Location = New System.Drawing.Point(7, 125)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "Closing"
        '
        'cbMinimizeWhenClosed
        '
        Me.cbMinimizeWhenClosed.AutoSize = True
        Me.cbMinimizeWhenClosed.Location = New System.Drawing.Point(19, 146)
        Me.cbMinimizeWhenClosed.Name = "cbMinimizeWhenClosed"
        Me.cbMinimizeWhenClosed.Size = New System.Drawing.Size(247, 21)
        Me.cbMinimizeWhenClosed.TabIndex = 17
        Me.cbMinimizeWhenClosed.Text = "Minimize when Close button is clicked"
        Me.cbMinimizeWhenClosed.UseVisualStyleBackColor = True
        '
        'cbStartWithWindows
        '
        Me.cbStartWithWindows.AutoSize = True
        Me.cbStartWithWindows.Location = New System.Drawing.Point(19, 50)
        Me.cbStartWithWindows.Name = "cbStartWithWindows"
        Me.cbStartWithWindows.Size = New System.Drawing.Size(184, 21)
        Me.cbStartWithWindows.TabIndex = 0
        Me.cbStartWithWindows.Text = "Start with Windows Startup"
        Me.cbStartWithWindows.UseVisualStyleBackColor = True
        '
        'cbStartMinimized
        '
        Me.cbStartMinimized.AutoSize = True
        Me.cbStartMinimized.Location = New System.Drawing.Point(19, 82)
        Me.cbStartMinimized.Name = "cbStartMinimized"
        Me.cbStartMinimized.Size = New System.Drawing.Size(207, 21)
        Me.cbStartMinimized.TabIndex = 1
        Me.cbStartMinimized.Text = "Start minimized to System Tray"
        Me.cbStartMinimized.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.cbStartMinimized.UseVisualStyleBackColor = True
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'ListBox1
        '
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 17
        Me.ListBox1.Items.AddRange(New Object() {"General", "Work Schedule"})
        Me.ListBox1.Location = New System.Drawing.Point(4, 4)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(8, 8, 3, 4)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(144, 408)
        Me.ListBox1.TabIndex = 12
        '
        'Options
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 17.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1179, 417)
        Me.Controls.Add(Me.pnlStaging)
        Me.Controls.Add(Me.pnlWorkSchedule)
        Me.Controls.Add(Me.pnlGeneral)
        Me.Controls.Add(Me.ListBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "Options"
        Me.Text = "Email Templates Options"
        Me.pnlStaging.ResumeLayout(False)
        Me.pnlStaging.PerformLayout()
        Me.pnlWorkSchedule.ResumeLayout(False)
        Me.pnlWorkSchedule.PerformLayout()
        Me.pnlGeneral.ResumeLayout(False)
        Me.pnlGeneral.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents chkIncludeCredentials As System.Windows.Forms.CheckBox
    Friend WithEvents btnChangeStagingCredentials As System.Windows.Forms.Button
    Friend WithEvents txtPassword As System.Windows.Forms.TextBox
    Friend WithEvents txtUsername As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents pnlStaging As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents pnlWorkSchedule As System.Windows.Forms.Panel
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents pnlGeneral As System.Windows.Forms.Panel
    Friend WithEvents cbStartWithWindows As System.Windows.Forms.CheckBox
    Friend WithEvents cbStartMinimized As System.Windows.Forms.CheckBox
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents cbMinimizeWhenClosed As System.Windows.Forms.CheckBox
    Friend WithEvents txtLocation As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents txtRecipients As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents txtSubject As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents listWorkingLocations As System.Windows.Forms.ListBox
    Friend WithEvents txtNewWorkingLocation As System.Windows.Forms.TextBox
    Friend WithEvents btnDeleteAll As System.Windows.Forms.Button
    Friend WithEvents btnDeleteSelection As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents lstRecipients As System.Windows.Forms.ListBox
End Class
