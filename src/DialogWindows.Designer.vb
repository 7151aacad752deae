<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DialogWindows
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(DialogWindows))
        Me.buttNext = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.buttBack = New System.Windows.Forms.Button()
        Me.buttCancel = New System.Windows.Forms.Button()
        Me.Userfiles = New System.Windows.Forms.FolderBrowserDialog()
        Me.Header = New System.Windows.Forms.Label()
        Me.lblBlank = New System.Windows.Forms.Label()
        Me.Dialog = New System.Windows.Forms.Label()
        Me.Welcome = New System.Windows.Forms.Label()
        Me.Overview = New System.Windows.Forms.Label()
        Me.Installation = New System.Windows.Forms.Label()
        Me.DCF = New System.Windows.Forms.Label()
        Me.InstallFiles = New System.Windows.Forms.Label()
        Me.Complete = New System.Windows.Forms.Label()
        Me.PictureBoxIcon = New System.Windows.Forms.PictureBox()
        Me.buttBrowse = New System.Windows.Forms.Button()
        Me.FileLocation = New System.Windows.Forms.TextBox()
        Me.ProgressBar = New System.Windows.Forms.ProgressBar()
        Me.ProgressLabel = New System.Windows.Forms.Label()
        Me.ImageMover = New System.Windows.Forms.SaveFileDialog()
        Me.PictureBoxSplash = New System.Windows.Forms.PictureBox()
        Me.cbRestart = New System.Windows.Forms.CheckBox()
        Me.cbLaunch = New System.Windows.Forms.CheckBox()
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBoxSplash, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'buttNext
        '
        Me.buttNext.Location = New System.Drawing.Point(349, 278)
        Me.buttNext.Name = "buttNext"
        Me.buttNext.Size = New System.Drawing.Size(75, 23)
        Me.buttNext.TabIndex = 0
        Me.buttNext.Text = "Next >"
        Me.buttNext.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.Label1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label1.Location = New System.Drawing.Point(-17, 273)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(576, 54)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "       " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "       " & _
            "Nornetro National Laboratory" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'buttBack
        '
        Me.buttBack.Enabled = False
        Me.buttBack.Location = New System.Drawing.Point(268, 278)
        Me.buttBack.Name = "buttBack"
        Me.buttBack.Size = New System.Drawing.Size(75, 23)
        Me.buttBack.TabIndex = 2
        Me.buttBack.Text = "< Back"
        Me.buttBack.UseVisualStyleBackColor = True
        '
        'buttCancel
        '
        Me.buttCancel.Location = New System.Drawing.Point(447, 278)
        Me.buttCancel.Name = "buttCancel"
        Me.buttCancel.Size = New System.Drawing.Size(75, 23)
        Me.buttCancel.TabIndex = 3
        Me.buttCancel.Text = "Cancel"
        Me.buttCancel.UseVisualStyleBackColor = True
        '
        'Header
        '
        Me.Header.AutoSize = True
        Me.Header.BackColor = System.Drawing.Color.White
        Me.Header.Location = New System.Drawing.Point(12, 9)
        Me.Header.Name = "Header"
        Me.Header.Size = New System.Drawing.Size(42, 13)
        Me.Header.TabIndex = 6
        Me.Header.Text = "Header"
        '
        'lblBlank
        '
        Me.lblBlank.BackColor = System.Drawing.SystemColors.ControlLightLight
        Me.lblBlank.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.lblBlank.Location = New System.Drawing.Point(-6, -21)
        Me.lblBlank.Name = "lblBlank"
        Me.lblBlank.Size = New System.Drawing.Size(546, 71)
        Me.lblBlank.TabIndex = 7
        '
        'Dialog
        '
        Me.Dialog.Location = New System.Drawing.Point(12, 63)
        Me.Dialog.Name = "Dialog"
        Me.Dialog.Size = New System.Drawing.Size(510, 188)
        Me.Dialog.TabIndex = 8
        Me.Dialog.Text = "Dialog"
        '
        'Welcome
        '
        Me.Welcome.AutoSize = True
        Me.Welcome.Enabled = False
        Me.Welcome.Location = New System.Drawing.Point(3, 260)
        Me.Welcome.Name = "Welcome"
        Me.Welcome.Size = New System.Drawing.Size(52, 13)
        Me.Welcome.TabIndex = 9
        Me.Welcome.Text = "Welcome"
        '
        'Overview
        '
        Me.Overview.AutoSize = True
        Me.Overview.Enabled = False
        Me.Overview.Location = New System.Drawing.Point(61, 260)
        Me.Overview.Name = "Overview"
        Me.Overview.Size = New System.Drawing.Size(109, 13)
        Me.Overview.TabIndex = 10
        Me.Overview.Text = "Overview of Changes"
        '
        'Installation
        '
        Me.Installation.AutoSize = True
        Me.Installation.Enabled = False
        Me.Installation.Location = New System.Drawing.Point(176, 260)
        Me.Installation.Name = "Installation"
        Me.Installation.Size = New System.Drawing.Size(102, 13)
        Me.Installation.TabIndex = 11
        Me.Installation.Text = "Installation Directory"
        '
        'DCF
        '
        Me.DCF.AutoSize = True
        Me.DCF.Enabled = False
        Me.DCF.Location = New System.Drawing.Point(284, 260)
        Me.DCF.Name = "DCF"
        Me.DCF.Size = New System.Drawing.Size(73, 13)
        Me.DCF.TabIndex = 12
        Me.DCF.Text = "DCF Directory"
        '
        'InstallFiles
        '
        Me.InstallFiles.AutoSize = True
        Me.InstallFiles.Enabled = False
        Me.InstallFiles.Location = New System.Drawing.Point(363, 260)
        Me.InstallFiles.Name = "InstallFiles"
        Me.InstallFiles.Size = New System.Drawing.Size(58, 13)
        Me.InstallFiles.TabIndex = 13
        Me.InstallFiles.Text = "Install Files"
        '
        'Complete
        '
        Me.Complete.AutoSize = True
        Me.Complete.Enabled = False
        Me.Complete.Location = New System.Drawing.Point(427, 260)
        Me.Complete.Name = "Complete"
        Me.Complete.Size = New System.Drawing.Size(104, 13)
        Me.Complete.TabIndex = 14
        Me.Complete.Text = "Installation Complete"
        '
        'PictureBoxIcon
        '
        Me.PictureBoxIcon.BackColor = System.Drawing.Color.White
        Me.PictureBoxIcon.Location = New System.Drawing.Point(491, 9)
        Me.PictureBoxIcon.Name = "PictureBoxIcon"
        Me.PictureBoxIcon.Size = New System.Drawing.Size(30, 30)
        Me.PictureBoxIcon.TabIndex = 15
        Me.PictureBoxIcon.TabStop = False
        '
        'buttBrowse
        '
        Me.buttBrowse.Location = New System.Drawing.Point(447, 145)
        Me.buttBrowse.Name = "buttBrowse"
        Me.buttBrowse.Size = New System.Drawing.Size(75, 23)
        Me.buttBrowse.TabIndex = 16
        Me.buttBrowse.Text = "&Browse"
        Me.buttBrowse.UseVisualStyleBackColor = True
        Me.buttBrowse.Visible = False
        '
        'FileLocation
        '
        Me.FileLocation.Location = New System.Drawing.Point(12, 146)
        Me.FileLocation.Name = "FileLocation"
        Me.FileLocation.Size = New System.Drawing.Size(429, 20)
        Me.FileLocation.TabIndex = 17
        Me.FileLocation.Visible = False
        '
        'ProgressBar
        '
        Me.ProgressBar.Location = New System.Drawing.Point(12, 228)
        Me.ProgressBar.Maximum = 359
        Me.ProgressBar.Name = "ProgressBar"
        Me.ProgressBar.Size = New System.Drawing.Size(510, 23)
        Me.ProgressBar.Step = 1
        Me.ProgressBar.TabIndex = 18
        Me.ProgressBar.Visible = False
        '
        'ProgressLabel
        '
        Me.ProgressLabel.Location = New System.Drawing.Point(12, 207)
        Me.ProgressLabel.Name = "ProgressLabel"
        Me.ProgressLabel.Size = New System.Drawing.Size(509, 20)
        Me.ProgressLabel.TabIndex = 19
        Me.ProgressLabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ProgressLabel.Visible = False
        '
        'PictureBoxSplash
        '
        Me.PictureBoxSplash.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBoxSplash.Location = New System.Drawing.Point(6, 53)
        Me.PictureBoxSplash.Name = "PictureBoxSplash"
        Me.PictureBoxSplash.Size = New System.Drawing.Size(318, 198)
        Me.PictureBoxSplash.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBoxSplash.TabIndex = 20
        Me.PictureBoxSplash.TabStop = False
        '
        'cbRestart
        '
        Me.cbRestart.AutoSize = True
        Me.cbRestart.Checked = True
        Me.cbRestart.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbRestart.Location = New System.Drawing.Point(15, 123)
        Me.cbRestart.Name = "cbRestart"
        Me.cbRestart.Size = New System.Drawing.Size(108, 17)
        Me.cbRestart.TabIndex = 21
        Me.cbRestart.Text = "Restart Computer"
        Me.cbRestart.UseVisualStyleBackColor = True
        Me.cbRestart.Visible = False
        '
        'cbLaunch
        '
        Me.cbLaunch.AutoSize = True
        Me.cbLaunch.Enabled = False
        Me.cbLaunch.Location = New System.Drawing.Point(15, 146)
        Me.cbLaunch.Name = "cbLaunch"
        Me.cbLaunch.Size = New System.Drawing.Size(62, 17)
        Me.cbLaunch.TabIndex = 22
        Me.cbLaunch.Text = "Launch"
        Me.cbLaunch.UseVisualStyleBackColor = True
        Me.cbLaunch.Visible = False
        '
        'DialogWindows
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(534, 302)
        Me.ControlBox = False
        Me.Controls.Add(Me.cbLaunch)
        Me.Controls.Add(Me.cbRestart)
        Me.Controls.Add(Me.ProgressLabel)
        Me.Controls.Add(Me.ProgressBar)
        Me.Controls.Add(Me.FileLocation)
        Me.Controls.Add(Me.buttBrowse)
        Me.Controls.Add(Me.PictureBoxIcon)
        Me.Controls.Add(Me.Complete)
        Me.Controls.Add(Me.InstallFiles)
        Me.Controls.Add(Me.DCF)
        Me.Controls.Add(Me.Installation)
        Me.Controls.Add(Me.Overview)
        Me.Controls.Add(Me.Welcome)
        Me.Controls.Add(Me.Dialog)
        Me.Controls.Add(Me.Header)
        Me.Controls.Add(Me.buttCancel)
        Me.Controls.Add(Me.buttBack)
        Me.Controls.Add(Me.buttNext)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.lblBlank)
        Me.Controls.Add(Me.PictureBoxSplash)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "DialogWindows"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "RESRAD-OFFSITE 3.1 Setup"
        CType(Me.PictureBoxIcon, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBoxSplash, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents buttNext As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents buttBack As System.Windows.Forms.Button
    Friend WithEvents buttCancel As System.Windows.Forms.Button
    Friend WithEvents Userfiles As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Header As System.Windows.Forms.Label
    Friend WithEvents lblBlank As System.Windows.Forms.Label
    Friend WithEvents Dialog As System.Windows.Forms.Label
    Friend WithEvents Welcome As System.Windows.Forms.Label
    Friend WithEvents Overview As System.Windows.Forms.Label
    Friend WithEvents Installation As System.Windows.Forms.Label
    Friend WithEvents DCF As System.Windows.Forms.Label
    Friend WithEvents InstallFiles As System.Windows.Forms.Label
    Friend WithEvents Complete As System.Windows.Forms.Label
    Friend WithEvents PictureBoxIcon As System.Windows.Forms.PictureBox
    Friend WithEvents buttBrowse As System.Windows.Forms.Button
    Friend WithEvents FileLocation As System.Windows.Forms.TextBox
    Friend WithEvents ProgressBar As System.Windows.Forms.ProgressBar
    Friend WithEvents ProgressLabel As System.Windows.Forms.Label
    Friend WithEvents ImageMover As System.Windows.Forms.SaveFileDialog
    Friend WithEvents PictureBoxSplash As System.Windows.Forms.PictureBox
    Friend WithEvents cbRestart As System.Windows.Forms.CheckBox
    Friend WithEvents cbLaunch As System.Windows.Forms.CheckBox

End Class
