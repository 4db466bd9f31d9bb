<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ShortForm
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
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.picRestore = New System.Windows.Forms.PictureBox()
        Me.picAbout = New System.Windows.Forms.PictureBox()
        Me.picExit = New System.Windows.Forms.PictureBox()
        Me.picRequestTemplate = New System.Windows.Forms.PictureBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        CType(Me.picRestore, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picAbout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.picRequestTemplate, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label1.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Location = New System.Drawing.Point(12, 202)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(200, 2)
        Me.Label1.TabIndex = 0
        '
        'picRestore
        '
        Me.picRestore.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRestore.Image = My.Resources.Resources.restore_window
        Me.picRestore.Location = New System.Drawing.Point(97, 217)
        Me.picRestore.Name = "picRestore"
        Me.picRestore.Size = New System.Drawing.Size(32, 32)
        Me.picRestore.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRestore.TabIndex = 1
        Me.picRestore.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRestore, "Restore main window")
        '
        'picAbout
        '
        Me.picAbout.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picAbout.Image = My.Resources.Resources.about
        Me.picAbout.Location = New System.Drawing.Point(52, 217)
        Me.picAbout.Name = "picAbout"
        Me.picAbout.Size = New System.Drawing.Size(32, 32)
        Me.picAbout.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picAbout.TabIndex = 2
        Me.picAbout.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picAbout, "About / Release Notes")
        '
        'picExit
        '
        Me.picExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picExit.Image = My.Resources.Resources.exit_icon
        Me.picExit.Location = New System.Drawing.Point(180, 217)
        Me.picExit.Name = "picExit"
        Me.picExit.Size = New System.Drawing.Size(32, 32)
        Me.picExit.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picExit.TabIndex = 3
        Me.picExit.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picExit, "Exit SelvoTix Email Templates")
        '
        'picRequestTemplate
        '
        Me.picRequestTemplate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.picRequestTemplate.Image = My.Resources.Resources.request_128
        Me.picRequestTemplate.Location = New System.Drawing.Point(12, 217)
        Me.picRequestTemplate.Name = "picRequestTemplate"
        Me.picRequestTemplate.Size = New System.Drawing.Size(32, 32)
        Me.picRequestTemplate.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.picRequestTemplate.TabIndex = 4
        Me.picRequestTemplate.TabStop = False
        Me.ToolTip1.SetToolTip(Me.picRequestTemplate, "Request a template")
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label2.Image = My.Resources.Resources.icon_xml
        Me.Label2.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label2.Location = New System.Drawing.Point(12, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(134, 13)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "       DITA-XML Notification"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label3.Image = My.Resources.Resources.icon_general
        Me.Label3.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label3.Location = New System.Drawing.Point(12, 35)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(140, 13)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "       General Communication"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label4.Image = My.Resources.Resources.icon_publish
        Me.Label4.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label4.Location = New System.Drawing.Point(12, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(118, 13)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "       Publication Update"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label5.Image = My.Resources.Resources.icon_review
        Me.Label5.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Location = New System.Drawing.Point(12, 85)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(122, 13)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "       Request for Review"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label6.Image = My.Resources.Resources.icon_team
        Me.Label6.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label6.Location = New System.Drawing.Point(12, 110)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(130, 13)
        Me.Label6.TabIndex = 9
        Me.Label6.Text = "       Team Communication"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Image = My.Resources.Resources.icon_vasont_gray
        Me.Label7.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label7.Location = New System.Drawing.Point(10, 135)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(136, 13)
        Me.Label7.TabIndex = 10
        Me.Label7.Text = "       Vasont Communication"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label8.Image = My.Resources.Resources.icon_calendar
        Me.Label8.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label8.Location = New System.Drawing.Point(12, 160)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(164, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "       Work Schedule Appointment"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'ShortForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(224, 261)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.picRequestTemplate)
        Me.Controls.Add(Me.picExit)
        Me.Controls.Add(Me.picAbout)
        Me.Controls.Add(Me.picRestore)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(240, 300)
        Me.MinimizeBox = False
        Me.MinimumSize = New System.Drawing.Size(240, 300)
        Me.Name = "ShortForm"
        Me.ShowInTaskbar = False
        Me.Text = "ShortForm"
        CType(Me.picRestore, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picAbout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picExit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.picRequestTemplate, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents picRestore As PictureBox
    Friend WithEvents picAbout As PictureBox
    Friend WithEvents picExit As PictureBox
    Friend WithEvents picRequestTemplate As PictureBox
    Friend WithEvents ToolTip1 As ToolTip
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents Label7 As Label
    Friend WithEvents Label8 As Label
End Class
