' Runs a six-screen setup wizard on one form and installs a program by writing byte arrays and
' images held in the project resources to disk. A Short counter, Screen, holds the position from 0
' to 5; the Next and Back handlers change it and then call Checkcase, which redraws the form for
' that value. Screens 2 and 3 store the chosen program and DCF folders in FirstFiles and DCFFiles
' after a character check. Next on screen 4 calls MoveFiles, which creates the folders and then
' runs the extraction, settings, icon and shortcut steps in a fixed order. A folder that cannot be
' created sends the wizard back to the screen where it was chosen, while a failure while writing
' binaries or system files ends the process.
Imports IWshRuntimeLibrary
Imports System.IO
Imports System.Drawing.Text
Imports Microsoft.Win32
''' <summary>
''' All wizard state lives in instance fields of this form and is shared by the handlers: the Screen
''' counter, the two chosen folders, the two error flags that screens 2 and 3 read on their next
''' visit, and a set of timestamps applied to extracted files.
''' </summary>
Public Class DialogWindows

    ''' <summary>
    ''' Appears in the header, the dialog text, the cancel prompt, the launch checkbox caption and
    ''' the path of the desktop shortcut that Finish opens. CreateShortcuts saves that shortcut
    ''' under a literal name rather than this value, so changing one without the other leaves Finish
    ''' opening a path where no shortcut was saved.
    ''' </summary>
    Dim CodeVersion As String = "RESRAD-OFFSITE 3.1"
    ''' <summary>
    ''' Only shown as text on the welcome screen; nothing compares it with the free-space figure
    ''' printed beside it, so it does not stop an install on a nearly full drive.
    ''' </summary>
    Dim CodeSize As String = "200 MB"
    ''' <summary>
    ''' Becomes the whole body text of screen 1 and names UsersGuide.pdf, which ExtractSupport
    ''' writes into the program folder.
    ''' </summary>
    Dim CodeChanges As String = "The changes in this version are described in the User's Guide (UsersGuide.pdf), which this wizard installs in the program folder."

    ''' <summary>
    ''' Starts at 0 as the Short default. Next adds one and Back subtracts one before Checkcase
    ''' redraws, and MoveFiles writes it directly when a folder cannot be created. Back is disabled
    ''' on screens 0 and 5 and Next on screen 5 ends the process, so the value stays within 0 to 5.
    ''' </summary>
    Dim Screen As Short ' Used to determine the current screen
    Dim FirstThrough As Boolean ' First time through, used for directory holder and forward/back buttons
    Dim FirstDCF As Boolean ' First time through, used for text
    ''' <summary>
    ''' Read from FileLocation when Next is pressed on screen 2; every extraction method builds its
    ''' targets by appending a backslash and a file name to it, and WriteSettings records paths
    ''' under it in Resradof.ini.
    ''' </summary>
    Dim FirstFiles As String ' Holds the first file storage location selection
    ''' <summary>
    ''' Read from FileLocation when Next is pressed on screen 3; it receives RESDCF.exe, DCFHelp.chm
    ''' and Master_dcf_2k.mdb, and WriteSettings writes the database path under it into
    ''' Resradof.ini.
    ''' </summary>
    Dim DCFFiles As String ' Hold the second file storage location selection
    ''' <summary>
    ''' Both flags are cleared by MoveFiles at the start of each install attempt and set when the
    ''' matching folder cannot be created; the Next handler marks Complete only when both are False,
    ''' and Checkcase cases 2 and 3 use them to put the default path back in the box.
    ''' </summary>
    Dim DCFError As Boolean ' Error in creating DCF directory
    Dim FirstError As Boolean ' Error in creating Program directory
    Dim Uninstalling As Boolean ' Not implemented
    ''' <summary>
    ''' Every per-file timestamp field below is initialised from this one constant, so all stamped
    ''' files get the same last-write time unless a single field is given its own value.
    ''' </summary>
    Const ReleaseTime As DateTime = #8/1/2026#
    ''' <summary>
    ''' Each of these fields is passed to File.SetLastWriteTime for one extracted file, except
    ''' IconData, which stamps every .ico in the program folder; VBData stamps ResOwin.exe. Files
    ''' with no matching call, such as the .str met files, Resradof.ini and the system files, keep
    ''' the time they were written.
    ''' </summary>
    Dim AreaFactorsData As DateTime = ReleaseTime
    Dim IconData As DateTime = ReleaseTime
    Dim VBData As DateTime = ReleaseTime
    Dim CoRegRoData As DateTime = ReleaseTime
    Dim GRPHCNV5Data As DateTime = ReleaseTime
    Dim GRPHCNVPData As DateTime = ReleaseTime
    Dim LHSROData As DateTime = ReleaseTime
    Dim ResOCalcData As DateTime = ReleaseTime
    Dim WRESPLOTData As DateTime = ReleaseTime
    Dim ResOHelpData As DateTime = ReleaseTime
    Dim PathchkData As DateTime = ReleaseTime
    Dim NewICRP38Data As DateTime = ReleaseTime
    Dim GWFlowLineData As DateTime = ReleaseTime
    Dim mapGuideROData As DateTime = ReleaseTime
    Dim NUREGCR7127Data As DateTime = ReleaseTime
    Dim ReleaseOptionsData As DateTime = ReleaseTime
    Dim UsersGuideData As DateTime = ReleaseTime
    Dim UsersManualData As DateTime = ReleaseTime
    Dim TCTST195Data As DateTime = ReleaseTime
    Dim GraphicData As DateTime = ReleaseTime
    Dim NucDistData As DateTime = ReleaseTime
    Dim VARIABOFData As DateTime = ReleaseTime
    Dim resocalcpifData As DateTime = ReleaseTime
    Dim LINEDRAWData As DateTime = ReleaseTime
    Dim DCFHelpData As DateTime = ReleaseTime
    Dim DatabaseData As DateTime = ReleaseTime
    Dim RESDCFData As DateTime = ReleaseTime
    Dim HypotheticalJPGData As DateTime = ReleaseTime
    Dim QADeterministicData As DateTime = ReleaseTime

    ''' <summary>
    ''' Validates the screen being left, runs the install when leaving screen 4, or finishes on
    ''' screen 5, then advances Screen and redraws. The early Returns on a bad path skip the
    ''' increment, so the user stays on the same screen with the message box as the only change.
    ''' </summary>
    Private Sub buttNext_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttNext.Click
        Dim InvalidPath As String

        ' If user on select destination directory screen,
        ' Set variables for next and back buttons
        If Screen = 2 Then
            ' The entered text is stored before it is checked, so a rejected path sits in
            ' FirstFiles while the user stays on this screen; the next press of Next overwrites it
            ' before anything uses it.
            FirstFiles = FileLocation.Text
            ' Check path name for invalid characters
            InvalidPath = Nothing
            For Each c As Char In FirstFiles
                ' Accepts letters, digits and the six characters backslash, colon, underscore,
                ' hyphen, dot and space; every other character is appended to InvalidPath in
                ' order. Example: C:\Data#1\(x) collects #() and the message shows those three
                ' characters. Char.IsLetter also accepts non-ASCII letters such as é.
                If Not System.Char.IsLetter(c) And Not IsNumeric(c) Then
                    If Not c = "\" And Not c = ":" And Not c = "_" And Not c = "-" And Not c = "." And Not c = " " Then
                        InvalidPath &= c
                    End If
                End If
            Next
            ' InvalidPath starts as Nothing, which VB compares equal to an empty string, so this
            ' is true only after at least one character was appended. An empty box passes this
            ' check; DirectoryInfo then rejects the empty path in MoveFiles, which lands in its
            ' Catch.
            If InvalidPath <> Nothing Then
                MessageBox.Show("Illegal character(s) in specified path: " & InvalidPath, "Path Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
            ' If user on select DCF directory,
            ' Set variables for next and back buttons
        ElseIf Screen = 3 Then
            ' Same check as for the program folder, applied to the DCF folder; the two loops hold
            ' separate copies of the allowed character set, so a change to one must be made to the
            ' other.
            DCFFiles = FileLocation.Text
            ' Check path name for invalid characters
            InvalidPath = Nothing
            For Each c As Char In DCFFiles
                If Not System.Char.IsLetter(c) And Not IsNumeric(c) Then
                    If Not c = "\" And Not c = ":" And Not c = "_" And Not c = "-" And Not c = "." And Not c = " " Then
                        InvalidPath &= c
                    End If
                End If
            Next
            If InvalidPath <> Nothing Then
                MessageBox.Show("Illegal character(s) in specified path: " & InvalidPath, "Path Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Return
            End If
        ElseIf Screen = 4 Then ' Install summary
            ' The bar is shown and Next disabled while MoveFiles runs on the UI thread; Next is
            ' enabled again either by Checkcase case 5 after success or by the error paths inside
            ' MoveFiles.
            ProgressBar.Visible = True
            buttNext.Enabled = False
            ' Move program files to corresponding directories
            MoveFiles()
            ' After a folder failure MoveFiles has already moved Screen back, so the increment
            ' below lands on the screen to correct: Screen 1 becomes 2 for the program folder and
            ' Screen 2 becomes 3 for the DCF folder. Complete is marked only when neither flag is
            ' set.
            If Not DCFError And Not FirstError Then
                Complete.Enabled = True
            End If
            ' InstallFiles is cleared whether the install succeeded or a folder failed, since both
            ' paths leave screen 4.
            InstallFiles.Enabled = False
        ElseIf Screen = 5 Then
            ' Last screen, checkboxes, finish or cancel
            If cbLaunch.Checked And cbLaunch.Enabled Then ' Launch only if the checkbox is also enabled
                ' Opens the shortcut on the all-users desktop by a name built from CodeVersion
                ' plus .lnk, which must match the literal name CreateShortcuts saves. Launch runs
                ' only when cbLaunch is checked and enabled; ticking cbRestart disables it, so
                ' with both boxes ticked the restart branch below runs instead.
                Process.Start(System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonDesktopDirectory) + "\" + CodeVersion + ".lnk")
            ElseIf cbRestart.Checked Then
                ' Asks Windows to restart after two seconds; Shell returns without waiting for the
                ' command, and the End that follows terminates the wizard in the meantime.
                Shell("Shutdown -r -t 2", vbMinimizedFocus)
            End If
            ' Close program after everything
            End
        End If
        ' Increase screen counter
        Screen = Screen + 1
        ' Call case function - run screen changes
        Checkcase()

    End Sub

    ''' <summary>
    ''' Yes terminates the whole process at once through End, with no cleanup of anything already
    ''' written; No simply returns and leaves the wizard on its current screen. Cancel is disabled
    ''' on screen 5, so it cannot be used after a finished install.
    ''' </summary>
    Private Sub buttCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttCancel.Click
        Dim DlgResult As DialogResult
        DlgResult = MessageBox.Show("This process will cancel the " & CodeVersion & " installation. Are you sure you would like to cancel?", CodeVersion, MessageBoxButtons.YesNo)
        If DlgResult = Windows.Forms.DialogResult.Yes Then
            End
        Else
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' No bound check is needed here because Checkcase disables Back on screens 0 and 5. Going Back
    ''' from 4 reaches case 3, which restores the Next caption that case 4 changed to Install.
    ''' </summary>
    Private Sub buttBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttBack.Click
        ' Back button pressed
        ' Decrease screen counter
        Screen = Screen - 1
        ' Call case function
        Checkcase()
    End Sub
    ''' <summary>
    ''' Redraws the form for the current value of Screen; each case sets the controls it needs
    ''' rather than undoing the previous screen, so a case reached by Back must itself hide what a
    ''' later screen showed. The Enabled flags on Welcome, Overview, Installation, DCF, InstallFiles
    ''' and Complete are switched so that the one for the current step is on.
    ''' </summary>
    Private Sub Checkcase()
        ' Function determinds the screen changes
        ' Bulk of the tagging along legwork is done by this function
        Select Case Screen
            ' Reached at load and by Back from screen 1; Back is disabled here, which is what
            ' keeps Screen from going below 0.
            Case 0 ' Welcome screen
                PictureBoxSplash.Visible = True
                ' The text area is placed 5 pixels to the right of the splash image and given a
                ' third of the form width; case 1 restores left 12 and width 510 once the splash
                ' is hidden.
                Dialog.Left = PictureBoxSplash.Left + PictureBoxSplash.Width + 5
                Dialog.Width = Me.Width / 3
                Overview.Enabled = False
                Welcome.Enabled = True
                buttBack.Enabled = False
                Header.Text = "Welcome to the " & CodeVersion & " Setup Wizard"
                ' Free space is read from drive C regardless of the folders chosen later, divided
                ' by 1024 three times to give gigabytes and formatted with two decimals and digit
                ' grouping. Example: 107,374,182,400 bytes show as 100.00, and 1,395,864,371,200
                ' bytes as 1,300.00.
                Dialog.Text = "This Wizard will install " & CodeVersion & " on your computer. To continue, click Next." _
                    & Environment.NewLine _
                    & Environment.NewLine _
                    & CodeSize _
                    & " of available space is required for this installation. There is currently " _
                    & FormatNumber((My.Computer.FileSystem.GetDriveInfo("C").AvailableFreeSpace / 1024) / 1024 / 1024, 2, , , TriState.True) _
                    & " GB available for use."
                PictureBoxSplash.Image = My.Resources.splash
                Exit Select

            Case 1 ' Changes in version screen
                ' Case 1 is reached by Next from 0 or Back from 2, so it hides the browse button
                ' and path box that screen 2 shows; otherwise they would stay visible over the
                ' changes text.
                buttBrowse.Visible = False
                FileLocation.Visible = False
                Welcome.Enabled = False
                Installation.Enabled = False
                Overview.Enabled = True
                buttBack.Enabled = True
                Header.Text = "Changes in " & CodeVersion
                Dialog.Text = CodeChanges
                PictureBoxSplash.Visible = False
                Dialog.Left = 12
                Dialog.Width = 510
                Exit Select
            Case 2 ' Select destination directory screen
                Overview.Enabled = False
                buttBrowse.Visible = True
                DCF.Enabled = False
                Installation.Enabled = True
                Header.Text = "Select Destination Folder"
                Dialog.Text = "Select the folder which will be used as the installation directory for " & CodeVersion & ". Using the default directory is recommedned."
                ' The default folder is shown when FirstFiles is still unset, as on the first
                ' visit, since Nothing compares equal to an empty string, or when the last attempt
                ' to create it failed; otherwise the earlier entry is shown again, so Back then
                ' Next keeps the user's choice.
                If FirstThrough Or FirstFiles = "" Or FirstError = True Then
                    FileLocation.Text = "C:\RESRAD_Family\OFFSITE\3.1"
                    FirstThrough = False
                Else
                    FileLocation.Text = FirstFiles
                End If

                FileLocation.Visible = True

                Exit Select
            Case 3 ' DCF folder selection
                ' Next's caption, colour and alignment are reset here because case 4 renames the
                ' button to Install and Back from screen 4 lands on this case.
                With buttNext
                    .Text = "Next >"
                    .BackColor = SystemColors.Control
                    .TextAlign = ContentAlignment.MiddleCenter
                End With
                Installation.Enabled = False
                InstallFiles.Enabled = False
                DCF.Enabled = True
                Header.Text = "Select DCF Destination"

                ' Same choice as case 2 for the DCF folder: the default path when DCFFiles is
                ' empty or DCFError is set, otherwise the last entry, so a failed DCF folder is
                ' not offered again.
                If FirstDCF Or DCFFiles = "" Or DCFError = True Then
                    FileLocation.Text = "C:\RESRAD_Family\DCF\2.6"
                    FirstDCF = False
                Else
                    FileLocation.Text = DCFFiles
                End If

                Dialog.Text = "RESRAD, RESRAD-OFFSITE, and RESRAD-BUILD use a common DCF (dose conversion factor) database. If you are installing one of these codes for the first time, please select where you would like to install the database. Otherwise, to share this database, select the directory where the DCF database is currently located. It is recommended to install the DCF database in the default directory."
                buttBrowse.Visible = True
                FileLocation.Visible = True
            Case 4 ' Summary infomation on each installation location
                ' The path box and browse button are hidden, so the summary shows FirstFiles and
                ' DCFFiles exactly as validated on screens 2 and 3; pressing Install from here
                ' runs MoveFiles through the Next handler.
                DCF.Enabled = False
                FileLocation.Visible = False
                buttBrowse.Visible = False
                InstallFiles.Enabled = True
                Header.Text = "Installation Summary"
                buttNext.Text = "Install"
                ' Each path appears on its own line, indented by three spaces and set off by blank
                ' lines; with an empty DCF choice the last line would show only the indent.
                Dialog.Text = "To install " & CodeVersion & " with the following options, please click Install. Otherwise, these options may be changed by using the Back button. Press Cancel to exit the Setup Wizard without modifying the machine." _
                    & Environment.NewLine _
                    & Environment.NewLine _
                    & "The program files will be installed to: " _
                    & Environment.NewLine _
                    & Environment.NewLine _
                    & "   " & FirstFiles _
                    & Environment.NewLine _
                    & Environment.NewLine _
                    & "The DCF (dose conversion factor) database and editor will be installed to: " _
                    & Environment.NewLine _
                    & Environment.NewLine _
                    & "   " & DCFFiles

            Case 5 ' Install complete, finish screen
                ' Next comes back on after being disabled when the install started; with Back and
                ' Cancel disabled, Finish is the only button left on screen 5, and it ends the
                ' process.
                buttNext.Enabled = True
                cbLaunch.Visible = True
                cbRestart.Visible = True
                Header.Text = "Installation Complete"
                ' The restart advice ties to the font that ExtractBinary may have added to the
                ' Fonts folder during this install.
                Dialog.Text = CodeVersion & " has been installed successfully. Restarting your computer may be required for new fonts to be displayed properly."
                ProgressBar.Visible = False
                buttBack.Enabled = False
                ProgressLabel.Text = Nothing
                buttNext.Text = "Finish"
                buttNext.TextAlign = ContentAlignment.MiddleCenter
                buttCancel.Enabled = False
                Exit Select
        End Select
    End Sub

    ''' <summary>
    ''' Runs once when the form opens: checks for a running copy of the installed program, names the
    ''' thread, sizes the form and shows screen 0 through Checkcase.
    ''' </summary>
    Private Sub DialogWindows_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Dim pList() As Process = Process.GetProcesses()
        Dim Proc As Process

        For Each Proc In pList
            ' InStr returns 0 when the text is absent, so any other value is a substring match on
            ' the process name; a match ends the wizard, and ResOwin.exe is one of the files
            ' ExtractBinary later overwrites.
            If InStr(Proc.ProcessName, "ResOwin") <> 0 Then
                MessageBox.Show("A previous version of RESRAD-OFFSITE appears to be running. Please ensure that RESRAD-OFFSITE is closed before continuing.", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End
            End If
        Next
        ' A thread's Name can be assigned only once and a second assignment throws, so this line
        ' depends on Load running a single time per process.
        System.Threading.Thread.CurrentThread.Name = "MainThread"

        ' Change text style for labels 
        Header.Font = New Font(Header.Font, FontStyle.Bold)

        ' Increase form size for longer text paths
        Me.Height = buttNext.Top + (buttNext.Height * 3) - 5
        ' The height set just above is Next's top plus three button heights minus 5, e.g. Top 400
        ' and Height 23 give 464. The width is taken from lblBlank, so resizing that label in the
        ' designer resizes the whole wizard.
        Me.Width = lblBlank.Width
        PictureBoxIcon.Image = My.Resources.installer_icon.ToBitmap

        ' The version is appended to the designer caption once, at load, so it is not repeated by
        ' later redraws.
        cbLaunch.Text = cbLaunch.Text & " " & CodeVersion

        ' Load welcome screen (Checkcase calls case 0)
        Checkcase()
    End Sub

    Private Sub buttBrowse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles buttBrowse.Click
        Dim FolderDialog As FolderBrowserDialog = New FolderBrowserDialog
        Dim Results As DialogResult

        ' Show file location dialog, place location in textbox for next use
        FolderDialog.Description = "Select Destination Folder"
        ' Browsing starts at the computer root; only OK copies the chosen path into FileLocation,
        ' and that path is neither checked nor stored until Next reads the box.
        FolderDialog.RootFolder = System.Environment.SpecialFolder.MyComputer
        Results = FolderDialog.ShowDialog
        ' Cancel leaves the box as it was.
        If Results = DialogResult.OK Then FileLocation.Text = FolderDialog.SelectedPath
    End Sub
    Private Sub cbRestart_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cbRestart.CheckedChanged
        ' Used to disable checkbox if a restart is required
        If cbRestart.Checked = False Then
            ' Unticking restart makes launch available again; ticking it disables launch but
            ' leaves its check mark, which is why the Finish handler tests Enabled as well as
            ' Checked.
            cbLaunch.Enabled = True
        Else
            cbLaunch.Enabled = False
        End If

    End Sub
    ''' <summary>
    ''' Runs the install after the summary screen: creates the program folder, then the DCF folder,
    ''' then four subfolders, and calls the setup steps in an order where each relies on earlier
    ''' ones. Only the two top-level folder creations are caught here; their Catch blocks rewind
    ''' Screen and restore the buttons so the Next handler's increment lands on the screen to fix.
    ''' </summary>
    Sub MoveFiles()
        ' Function moves all program files
        ' Calls a bunch of other functions to extract code and text files
        ' Also calls function to create shortcuts
        ' Change mouse cursor
        Me.Cursor = Cursors.WaitCursor
        ProgressLabel.Visible = True
        ' The label text is replaced by each later step, so it always names the stage in progress
        ' when something fails.
        ProgressLabel.Text = "Creating Folders"

        ' Error checking
        Try
            ' Set file paths to global variables
            FirstError = False
            ' DirectoryInfo throws for an empty or malformed path and CreateDirectory for one it
            ' cannot create; both land in the Catch. CreateDirectory also creates any missing
            ' parent folders, so a nested default path can be made on a machine that has none of
            ' them.
            Dim FirstPath As IO.DirectoryInfo = New IO.DirectoryInfo(FirstFiles)

            ' Create directories if they do not already exist
            If Not FirstPath.Exists Then
                IO.Directory.CreateDirectory(FirstFiles)
            End If

        Catch ex As Exception
            ' FirstError makes case 2 show the default folder again; Screen is set to 1 and
            ' Checkcase draws screen 1 now, then the Next handler adds one and redraws screen 2.
            FirstError = True
            ' Something went wrong
            MessageBox.Show("Error creating the directory for the executables. Please ensure that the directory you entered is valid and not write-protected.", "Path Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Go back to screen one and restart process
            Screen = 1
            ' These lines undo what the Next handler set up for the install: bar and label hidden,
            ' Complete cleared, and Next enabled again with the caption that case 4 had changed to
            ' Install restored.
            ProgressBar.Visible = False
            ProgressLabel.Visible = False
            Complete.Enabled = False
            Checkcase()
            buttNext.Enabled = True

            ' Reset mouse cursor
            Me.Cursor = Cursors.Default

            ' Reset button text
            buttNext.Text = "Next >"

            ' Leaves before the DCF folder and all extraction, so nothing but a possibly partial
            ' folder chain has been written at this point.
            Exit Sub
        End Try
        ' PerformStep advances the bar by its Step value and stops at Maximum, so the many steps
        ' across the install cannot push it past the end.
        ProgressBar.PerformStep()

        Try
            ' Set file paths to global variables
            DCFError = False
            ' Same pattern for the DCF folder, run only after the program folder exists, so a DCF
            ' failure leaves the program folder in place. Screen 2 plus the Next handler's
            ' increment returns the user to screen 3 with the default DCF path shown.
            Dim DCFPath As IO.DirectoryInfo = New IO.DirectoryInfo(DCFFiles)
            ' Create directories if they do not already exist
            If Not DCFPath.Exists Then
                IO.Directory.CreateDirectory(DCFFiles)
            End If
        Catch ex As Exception
            DCFError = True
            ' Something went wrong
            MessageBox.Show("Error creating the directory for the DCF database. Please ensure that the directory you entered is valid and not write-protected.", "Path Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            ' Go back to screen two and restart process
            Screen = 2
            ProgressBar.Visible = False
            ProgressLabel.Visible = False
            Complete.Enabled = False
            Checkcase()
            buttNext.Enabled = True
            ' Reset mouse cursor
            Me.Cursor = Cursors.Default
            ' Reset button text
            buttNext.Text = "Next >"

            Exit Sub
        End Try
        ProgressBar.PerformStep()

        ' Set file paths to global variables
        Dim MetPath As IO.DirectoryInfo = New IO.DirectoryInfo(FirstFiles & "\Metfiles")
        ' These subfolders are created outside any Try, so a failure here is not caught in this
        ' method. ExtractText writes into Userfiles and Metfiles and WriteIcons into Userfiles, so
        ' these folders must exist before those steps run.
        Dim UserPath As IO.DirectoryInfo = New IO.DirectoryInfo(FirstFiles & "\Userfiles")
        Dim QAPath As IO.DirectoryInfo = New IO.DirectoryInfo(FirstFiles & "\QAfiles")
        ' Creating this nested path would also create QAfiles, but each folder keeps its own
        ' existence check.
        Dim QAOutputPath As IO.DirectoryInfo = New IO.DirectoryInfo(FirstFiles & "\QAfiles\QAoutputforComparison")

        ' Create directories if they do not already exist

        If Not MetPath.Exists Then
            IO.Directory.CreateDirectory(FirstFiles & "\Metfiles")
        End If
        If Not UserPath.Exists Then
            IO.Directory.CreateDirectory(FirstFiles & "\Userfiles")
        End If
        If Not QAPath.Exists Then
            IO.Directory.CreateDirectory(FirstFiles & "\QAfiles")
        End If
        If Not QAOutputPath.Exists Then
            IO.Directory.CreateDirectory(FirstFiles & "\QAfiles\QAoutputforComparison")
        End If

        ProgressBar.PerformStep()

        ' Send files
        ExtractBinary()
        ' ExtractText writes the Resradof.ini template that WriteSettings later rewrites, so it
        ' must come first. ExtractBinary and ExtractSystemFiles end the process on failure, so the
        ' steps after them run only when they succeed.
        ExtractText()
        ExtractSupport()
        ExtractSystemFiles()
        WriteSettings()
        WriteIcons()
        ' Shortcuts are created last, once ResOwin.exe, their target, is already on disk.
        CreateShortcuts()

        'Reset mouse cursor
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Writes the executables, data files and DLL copies into the program folder, RESDCF.exe into
    ''' the DCF folder, and installs one font. WriteAllBytes with append False replaces an existing
    ''' file, so a reinstall overwrites these. All steps share one Try: the first failure skips the
    ''' rest and ends the process, leaving earlier files in place.
    ''' </summary>
    Private Sub ExtractBinary()
        ' Move program files
        Dim Filename As String
        Dim TargetFile As String
        Dim FontType As String
        Dim fontCollection As System.Drawing.Text.PrivateFontCollection
        Dim gotKey As Microsoft.Win32.RegistryKey

        ProgressLabel.Text = "Extracting Binary Files"
        Try
            ' Extract Main Program Files
            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\ResOwin.exe", My.Resources.ResOwin, False)
            ' The stamp follows the write because writing resets the last-write time; the file
            ' then carries the fixed time from its field instead of the moment of install.
            File.SetLastWriteTime(FirstFiles & "\ResOwin.exe", VBData)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\ResOCalc.exe", My.Resources.ResOCalc, False)
            File.SetLastWriteTime(FirstFiles & "\ResOCalc.exe", ResOCalcData)

            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\CorRegRO.exe", My.Resources.CorRegRO, False)
            File.SetLastWriteTime(FirstFiles & "\CorRegRO.exe", CoRegRoData)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\GRPHCNV5.exe", My.Resources.GRPHCNV5, False)
            File.SetLastWriteTime(FirstFiles & "\GRPHCNV5.exe", GRPHCNV5Data)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\GRPHCNVP.exe", My.Resources.GRPHCNVP, False)
            File.SetLastWriteTime(FirstFiles & "\GRPHCNVP.exe", GRPHCNVPData)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\LHSRO.exe", My.Resources.LHSRO, False)
            File.SetLastWriteTime(FirstFiles & "\LHSRO.exe", LHSROData)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\WRESPLOT.exe", My.Resources.WRESPLOT, False)
            File.SetLastWriteTime(FirstFiles & "\WRESPLOT.exe", WRESPLOTData)
            ProgressBar.PerformStep()

            ' Extract Support Files

            My.Computer.FileSystem.WriteAllBytes(DCFFiles & "\RESDCF.exe", My.Resources.RESDCF, False)
            ' The DCF editor goes into DCFFiles rather than the program folder; MoveFiles has
            ' already created that folder, and WriteSettings points Resradof.ini at the database
            ' beside it.
            File.SetLastWriteTime(DCFFiles & "\RESDCF.exe", RESDCFData)
            ProgressBar.PerformStep()

            ' The .pif data comes from the resource named resocalc1, while the file on disk is
            ' resocalc.pif; the name on disk is set only by the string literal.
            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\resocalc.pif", My.Resources.resocalc1, False)
            File.SetLastWriteTime(FirstFiles & "\resocalc.pif", resocalcpifData)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\NewICRP38.idx", My.Resources.NewICRP38, False)
            File.SetLastWriteTime(FirstFiles & "\NewICRP38.idx", NewICRP38Data)
            ProgressBar.PerformStep()

            ' This copy gets no stamp because it is renamed next; the stamp is applied to the
            ' renamed file instead.
            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\TCTST195.dll", My.Resources.TCTST195, False)
            ProgressBar.PerformStep()

            ' RenameFile throws when the target name already exists, so an .RRB left by an earlier
            ' install is deleted first; without this a reinstall would stop here through the Catch
            ' and End.
            If System.IO.File.Exists(FirstFiles & "\TCTST195.RRB") Then
                System.IO.File.Delete(FirstFiles & "\TCTST195.RRB")
            End If
            ' Rename DLL to extension used by file type (otherwise will force mine.exe prompt)
            My.Computer.FileSystem.RenameFile(FirstFiles & "\TCTST195.dll", "TCTST195.RRB")
            ' After the rename no .dll copy remains in the folder; only TCTST195.RRB is left,
            ' stamped with TCTST195Data.
            File.SetLastWriteTime(FirstFiles & "\TCTST195.RRB", TCTST195Data)
            ProgressBar.PerformStep()

            My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Pathchk.dll", My.Resources.Pathchk, False)
            ProgressBar.PerformStep()

            ' Same delete-then-rename order as for TCTST195: an existing Pathchk.dat must be gone
            ' before Pathchk.dll can take its name.
            If System.IO.File.Exists(FirstFiles & "\Pathchk.dat") Then
                System.IO.File.Delete(FirstFiles & "\Pathchk.dat")
            End If
            ' Rename DLL to extension used by file type (otherwise will force mine.exe prompt)
            My.Computer.FileSystem.RenameFile(FirstFiles & "\Pathchk.dll", "Pathchk.dat")

            File.SetLastWriteTime(FirstFiles & "\Pathchk.dat", PathchkData)
            ProgressBar.PerformStep()

            ' Add font if necessary
            If File.Exists(Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\LINEDRAW.TTF") = False Then
                ' Reached only when the Fonts folder lacks LINEDRAW.TTF, so an existing copy is
                ' never replaced and its registry entry is not rewritten. Writing into the Fonts
                ' folder needs administrator rights; a refusal ends the process through the Catch.
                My.Computer.FileSystem.WriteAllBytes(Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\LINEDRAW.TTF", My.Resources.LINEDRAW, False)
                TargetFile = Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\LINEDRAW.TTF"

                ' Font's object name and font name may be different
                gotKey = Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion\Fonts", True)

                ' The newly written font is loaded into a private collection so its family name
                ' can be read from the first entry in Families; the collection is disposed after
                ' the font has been registered.
                fontCollection = New PrivateFontCollection()
                ' GetFileName keeps only what follows the last backslash, so Filename becomes
                ' LINEDRAW.TTF here.
                Filename = GetFileName(TargetFile)
                fontCollection.AddFontFile(TargetFile)
                FontType = fontCollection.Families(0).Name

                ' Add the font to the Fonts table
                Fonts.AddFontResource(Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\LINEDRAW.TTF")
                ' The value goes into the HKLM Fonts key opened above with write access and maps a
                ' display name to the bare file name in the Fonts folder; opening that key for
                ' writing needs administrator rights, and a refusal throws into the Catch.
                gotKey.SetValue("MS LineDraw", "LINEDRAW.TTF")
                gotKey.Close()
                ' Sent after the font resource is added and the registry value written, so running
                ' windows are told the font set changed; screen 5 still advises a restart for the
                ' font to display properly.
                Fonts.SendMessage(&HFFFF, Fonts.WM_FONTCHANGE, 0, 0)

                ' remove the PrivateFontCollection object
                fontCollection.Dispose()

                ' The stamp is the last step of the font branch, applied after the private
                ' collection has been disposed.
                File.SetLastWriteTime(Environment.GetFolderPath(Environment.SpecialFolder.Fonts) & "\LINEDRAW.TTF", LINEDRAWData)
            End If

        Catch ex As Exception
            ' The exception's own message is shown first, then the generic advice; End then stops
            ' the process, so MoveFiles never reaches the later steps and the wizard never reaches
            ' screen 5.
            MsgBox(ex.Message)
            MessageBox.Show("An error occurred while extracting executable files. Please ensure that you have administrator privelages and rerun the installer.", "System Files Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try
    End Sub

    ''' <summary>
    ''' Writes the data files, the .ini template and a sample input into the program folder, then
    ''' the bundled .str met files into Metfiles. There is no Try here, so a failed write propagates
    ''' out of MoveFiles into the Next handler rather than showing a message from this method.
    ''' </summary>
    Private Sub ExtractText()
        ' Extract .inf input files
        ProgressLabel.Text = "Extracting Text Files"
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Graphic.inf", My.Resources.Graphic, False)
        File.SetLastWriteTime(FirstFiles & "\Graphic.inf", GraphicData)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\NucDist.inf", My.Resources.NucDist, False)
        File.SetLastWriteTime(FirstFiles & "\NucDist.inf", NucDistData)
        ProgressBar.PerformStep()

        ' Written fresh on every install, so the placeholder tokens that WriteSettings replaces
        ' are present again even when an earlier install had filled them in.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Resradof.ini", My.Resources.Resradof, False) '  This file is modified at the end
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\VARIABOF.inf", My.Resources.VARIABOF, False)
        File.SetLastWriteTime(FirstFiles & "\VARIABOF.inf", VARIABOFData)
        ProgressBar.PerformStep()

        ' The sample input goes into Userfiles, the folder WriteSettings records as the User path
        ' in Resradof.ini.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Userfiles\QUALITY_ASSURANCE_DETERMINISTIC.ROF", My.Resources.QUALITY_ASSURANCE_DETERMINISTIC, False)
        File.SetLastWriteTime(FirstFiles & "\Userfiles\QUALITY_ASSURANCE_DETERMINISTIC.ROF", QADeterministicData)
        ProgressBar.PerformStep()

        ' From here each met file is one WriteAllBytes plus one PerformStep. The name on disk
        ' comes from the string literal, not from the resource property, so the two can differ and
        ' a rename must be made in the literal. None of these files is stamped, so they keep the
        ' time they were written.
        ProgressLabel.Text = "Extracting Meteorological Files"
        'Extracting met files

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AL_BIRMINGHAM.str", My.Resources.AL_BIRMINGHAM, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AL_HUNTSVILLE.str", My.Resources.AL_HUNTSVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AL_MOBILE.str", My.Resources.AL_MOBILE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AL_MONTGOMERY.str", My.Resources.AL_MONTGOMERY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AZ_PHOENIX.str", My.Resources.AZ_PHOENIX, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AZ_PRESCOTT.str", My.Resources.AZ_PRESCOTT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AZ_WINSLOW.str", My.Resources.AZ_WINSLOW, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AZ_YUMA.str", My.Resources.AZ_YUMA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AR_ELDORADO.str", My.Resources.AR_ELDORADO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AR_LITTLE_ROCK.str", My.Resources.AR_LITTLE_ROCK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\AR_TEXARKANA.str", My.Resources.AR_TEXARKANA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_FRESNO.str", My.Resources.CA_FRESNO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_HOLLYWOOD_BURBANK.str", My.Resources.CA_HOLLYWOOD_BURBANK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_LONG_BEACH.str", My.Resources.CA_LONG_BEACH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_LOS_ANGELES.str", My.Resources.CA_LOS_ANGELES, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_OAKLAND.str", My.Resources.CA_OAKLAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_RED_BLUFF.str", My.Resources.CA_RED_BLUFF, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_SACRAMENTO.str", My.Resources.CA_SACRAMENTO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_SAN_DIEGO.str", My.Resources.CA_SAN_DIEGO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_SAN_FANCISCO.str", My.Resources.CA_SAN_FRANCISCO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_STANTA_BARBARA.str", My.Resources.CA_SANTA_BARBARA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_SANTA_MARIA.str", My.Resources.CA_SANTA_MARIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_TRAVIS.str", My.Resources.CA_TRAVIS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_TUSTIN.str", My.Resources.CA_TUSTIN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CA_UKIAH.str", My.Resources.CA_UKIAH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_ALAMOSA.str", My.Resources.CO_ALAMOSA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_COLORADO_SPRINGS.str", My.Resources.CO_COLORADO_SPRINGS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_DENVER.str", My.Resources.CO_DENVER, False)
        ProgressBar.PerformStep()

        ' A second file for a station comes from its own resource and sits beside the first under
        ' a _2 suffix; the same pairing appears for Tampa, Evansville, Baton Rouge, Detroit and
        ' Dayton.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_DENVER_2.str", My.Resources.CO_DENVER_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_EAGLE.str", My.Resources.CO_EAGLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_GRAND_JUNCTION.str", My.Resources.CO_GRAND_JUNCTION, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CO_PUEBLO.str", My.Resources.CO_PUEBLO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CT_BRIDGEPORT.str", My.Resources.CT_BRIDGEPORT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\CT_HARTFORD.str", My.Resources.CT_HARTFORD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\DC_WASHINGTON.str", My.Resources.DC_WASHINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\DE_WILMINGTON.str", My.Resources.DE_WILMINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_JACKSONVILLE.str", My.Resources.FL_JACKSONVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_MIAMI.str", My.Resources.FL_MIAMI, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_ORLANDO.str", My.Resources.FL_ORLANDO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_TALLAHASSEE.str", My.Resources.FL_TALLAHASSEE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_TAMPA.str", My.Resources.FL_TAMPA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_TAMPA_2.str", My.Resources.FL_TAMPA_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\FL_WEST_PALM_BEACH.str", My.Resources.FL_WEST_PALM_BEACH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_ALBANY.str", My.Resources.GA_ALBANY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_ALMA.str", My.Resources.GA_ALMA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_ATLANTA.str", My.Resources.GA_ATLANTA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_AUGUSTA.str", My.Resources.GA_AUGUSTA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_COLUMBUS.str", My.Resources.GA_COLUMBUS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_MACON.str", My.Resources.GA_MACON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\GA_SAVANNAH.str", My.Resources.GA_SAVANNAH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ID_BOISE.str", My.Resources.ID_BOISE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ID_IDAHO_FALLS.str", My.Resources.ID_IDAHO_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ID_MULLAN_PASS.str", My.Resources.ID_MULLAN_PASS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ID_POCATELLO.str", My.Resources.ID_POCATELLO, False)
        ProgressBar.PerformStep()

        ' Chicago has three separate files from three resources, one per station name, all in the
        ' same Metfiles folder.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_CHICAGO.str", My.Resources.IL_CHICAGO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_CHICAGO_MIDWAY.str", My.Resources.IL_CHICAGO_MIDWAY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_CHICAGO_OHARE.str", My.Resources.IL_CHICAGO_OHARE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_MOLINE.str", My.Resources.IL_MOLINE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_PEORIA.str", My.Resources.IL_PEORIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_QUINCY.str", My.Resources.IL_QUINCY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_RANTOUL_CHANUTE_AF.str", My.Resources.IL_RANTOUL_CHANUTE_AF, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_ROCKFORD.str", My.Resources.IL_ROCKFORD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IL_SPRINGFIELD.str", My.Resources.IL_SPRINGFIELD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_EVANSVILLE.str", My.Resources.IN_EVANSVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_EVANSVILLE_2.str", My.Resources.IN_EVANSVILLE_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_FORT_WAYNE.str", My.Resources.IN_FORT_WAYNE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_INDIANAPOLIS.str", My.Resources.IN_INDIANAPOLIS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_SOUTH_BEND.str", My.Resources.IN_SOUTH_BEND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IN_TERRE_HAUTE.str", My.Resources.IN_TERRE_HAUTE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IA_BURLINGTON.str", My.Resources.IA_BURLINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IA_DES_MOINES.str", My.Resources.IA_DES_MOINES, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IA_MASON_CITY.str", My.Resources.IA_MASON_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IA_SIOUX_CITY.str", My.Resources.IA_SIOUX_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\IA_WATERLOO.str", My.Resources.IA_WATERLOO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KS_FORT_LEAVENWORTH.str", My.Resources.KS_FORT_LEAVENWORTH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KS_GARDEN_CITY.str", My.Resources.KS_GARDEN_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KS_GOODLAND.str", My.Resources.KS_GOODLAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KS_TOPEKA.str", My.Resources.KS_TOPEKA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KS_WICHITA.str", My.Resources.KS_WICHITA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_BOWLING_GREEN.str", My.Resources.KY_BOWLING_GREEN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_CORBIN.str", My.Resources.KY_CORBIN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_COVINGTON.str", My.Resources.KY_COVINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_LEXINGTON.str", My.Resources.KY_LEXINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_LOUISVILLE.str", My.Resources.KY_LOUISVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\KY_PADUCAH.str", My.Resources.KY_PADUCAH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_ALEXANDRIA.str", My.Resources.LA_ALEXANDRIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_BATON_ROUGE.str", My.Resources.LA_BATON_ROUGE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_BATON_ROUGE_2.str", My.Resources.LA_BATON_ROUGE_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_LAKE_CHARLES.str", My.Resources.LA_LAKE_CHARLES, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_MONROE.str", My.Resources.LA_MONROE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_NEW_ORLEANS.str", My.Resources.LA_NEW_ORLEANS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\LA_SHREVEPORT.str", My.Resources.LA_SHREVEPORT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ME_PORTLAND.str", My.Resources.ME_PORTLAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_ABERDEEN.str", My.Resources.MD_ABERDEEN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_BALTIMORE.str", My.Resources.MD_BALTIMORE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_FORT_MEADE.str", My.Resources.MD_FORT_MEADE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_HAGERSTOWN.str", My.Resources.MD_HAGERSTOWN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_PATUXENT_RIVER.str", My.Resources.MD_PATUXENT_RIVER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MD_SALISBURY.str", My.Resources.MD_SALISBURY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_BEDFORD.str", My.Resources.MA_BEDFORD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_BOSTON.str", My.Resources.MA_BOSTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_CHICOPEE_FALLS.str", My.Resources.MA_CHICOPEE_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_FALMOUTH.str", My.Resources.MA_FALMOUTH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_PITTSFIELD.str", My.Resources.MA_PITTSFIELD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MA_SOUTH_WEYMOUTH.str", My.Resources.MA_SOUTH_WEYMOUTH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_ALPENA.str", My.Resources.MI_ALPENA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_BATTLE_CREEK.str", My.Resources.MI_BATTLE_CREEK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_DETROIT.str", My.Resources.MI_DETROIT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_DETROIT_2.str", My.Resources.MI_DETROIT_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_FLINT.str", My.Resources.MI_FLINT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_MUSKEGON.str", My.Resources.MI_MUSKEGON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MI_TRAVERSE_CI.str", My.Resources.MI_TRAVERSE_CI, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MN_ALEXANDRIA.str", My.Resources.MN_ALEXANDRIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MN_DULUTH.str", My.Resources.MN_DULUTH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MN_INTERNATIONAL_FALLS.str", My.Resources.MN_INTERNATIONAL_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MN_MINNEAPOLIS.str", My.Resources.MN_MINNEAPOLIS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_BILOXI.str", My.Resources.MS_BILOXI, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_COLUMBUS.str", My.Resources.MS_COLUMBUS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_GREENVILLE.str", My.Resources.MS_GREENVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_JACKSON.str", My.Resources.MS_JACKSON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_MCCOMB.str", My.Resources.MS_MCCOMB, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MS_MERIDIAN.str", My.Resources.MS_MERIDIAN, False)
        ProgressBar.PerformStep()


        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MO_COLUMBIA.str", My.Resources.MO_COLUMBIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MO_KANSAS_CITY.str", My.Resources.MO_KANSAS_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MO_KIRKSVILLE.str", My.Resources.MO_KIRKSVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MO_SPRINGFIELD.str", My.Resources.MO_SPRINGFIELD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MT_BUTTE.str", My.Resources.MT_BUTTE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MT_GLASGOW.str", My.Resources.MT_GLASGOW, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MT_GREAT_FALLS.str", My.Resources.MT_GREAT_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MT_KALISPELL.str", My.Resources.MT_KALISPELL, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\MT_MILES_CITY.str", My.Resources.MT_MILES_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NE_GRAND_ISLAND.str", My.Resources.NE_GRAND_ISLAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NE_LINCOLN.str", My.Resources.NE_LINCOLN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NE_NORTH_PLATTE.str", My.Resources.NE_NORTH_PLATTE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NE_OMAHA.str", My.Resources.NE_OMAHA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NE_SCOTTSBLUFF.str", My.Resources.NE_SCOTTSBLUFF, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_ELKO.str", My.Resources.NV_ELKO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_ELY.str", My.Resources.NV_ELY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_LAS_VEGAS.str", My.Resources.NV_LAS_VEGAS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_RENO.str", My.Resources.NV_RENO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_WINNEMUCCA.str", My.Resources.NV_WINNEMUCCA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NV_YUCCA_FLATS.str", My.Resources.NV_YUCCA_FLATS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NH_CONCORD.str", My.Resources.NH_CONCORD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NJ_ATLANTIC_CITY.str", My.Resources.NJ_ATLANTIC_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NJ_BELMAR.str", My.Resources.NJ_BELMAR, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NJ_LAKEHURST.str", My.Resources.NJ_LAKEHURST, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NJ_MILLVILLE.str", My.Resources.NJ_MILLVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NJ_WRIGHTSTOWN_MCGUI.str", My.Resources.NJ_WRIGHTSTOWN_MCGUI, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_ALBUQUERQUE.str", My.Resources.NM_ALBUQUERQUE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_CARLSBAD.str", My.Resources.NM_CARLSBAD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_FARMINGTON.str", My.Resources.NM_FARMINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_GRANTS.str", My.Resources.NM_GRANTS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_LAS_CRUCES_WHITE.str", My.Resources.NM_LAS_CRUCES_WHITE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_RATON.str", My.Resources.NM_RATON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NM_SANTA_FE.str", My.Resources.NM_SANTA_FE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_ALBANY.str", My.Resources.NY_ALBANY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_BUFFALO.str", My.Resources.NY_BUFFALO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_ELMIRA.str", My.Resources.NY_ELMIRA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_GLENS_FALLS.str", My.Resources.NY_GLENS_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_MASSENA.str", My.Resources.NY_MASSENA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_NEW_YORK.str", My.Resources.NY_NEW_YORK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_NEWBURGH.str", My.Resources.NY_NEWBURGH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_NIAGARA_FALLS.str", My.Resources.NY_NIAGARA_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_ROCHESTER.str", My.Resources.NY_ROCHESTER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_SYRACUSE.str", My.Resources.NY_SYRACUSE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_WATERTOWN.str", My.Resources.NY_WATERTOWN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NY_WHITE_PLAINS.str", My.Resources.NY_WHITE_PLAINS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_ASHEVILLE.str", My.Resources.NC_ASHEVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_CAPE_HATTERAS.str", My.Resources.NC_CAPE_HATTERAS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_CHARLOTTE.str", My.Resources.NC_CHARLOTTE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_CHERRY_PT.str", My.Resources.NC_CHERRY_PT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_FAYETTEVILLE.str", My.Resources.NC_FAYETTEVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_GOLDSBORO.str", My.Resources.NC_GOLDSBORO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_RALEIGH.str", My.Resources.NC_RALEIGH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_WILMINGTON.str", My.Resources.NC_WILMINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\NC_WINSTON_SALEM.str", My.Resources.NC_WINSTON_SALEM, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ND_BISMARCK.str", My.Resources.ND_BISMARCK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ND_DICKINSON.str", My.Resources.ND_DICKINSON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ND_FARGO.str", My.Resources.ND_FARGO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ND_MINOT.str", My.Resources.ND_MINOT, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\ND_WILLISTON.str", My.Resources.ND_WILLISTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_CLEVELAND.str", My.Resources.OH_CLEVELAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_COLUMBUS.str", My.Resources.OH_COLUMBUS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_DAYTON.str", My.Resources.OH_DAYTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_DAYTON_2.str", My.Resources.OH_DAYTON_2, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_MANSFIELD.str", My.Resources.OH_MANSFIELD, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_PERRY.str", My.Resources.OH_PERRY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OH_TOLEDO.str", My.Resources.OH_TOLEDO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OK_ENID_VANE.str", My.Resources.OK_ENID_VANE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OK_OKLAHOMA_CITY_TIN.str", My.Resources.OK_OKLAHOMA_CITY_TIN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OK_TULSA.str", My.Resources.OK_TULSA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_BAKER.str", My.Resources.OR_BAKER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_EUGENE.str", My.Resources.OR_EUGENE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_KLAMATH_FALLS.str", My.Resources.OR_KLAMATH_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_PENDLETON.str", My.Resources.OR_PENDLETON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_PORTLAND.str", My.Resources.OR_PORTLAND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\OR_REDMOND.str", My.Resources.OR_REDMOND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_ALTOONA.str", My.Resources.PA_ALTOONA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_ERIE.str", My.Resources.PA_ERIE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_HARRISBURG.str", My.Resources.PA_HARRISBURG, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_PHILADELPHIA.str", My.Resources.PA_PHILADELPHIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_PITTSBURGH.str", My.Resources.PA_PITTSBURGH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_READING.str", My.Resources.PA_READING, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\PA_WILKES_BARRE.str", My.Resources.PA_WILKES_BARRE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\RI_PROVIDENCE.str", My.Resources.RI_PROVIDENCE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_ANDERSON.str", My.Resources.SC_ANDERSON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_CHARLESTON.str", My.Resources.SC_CHARLESTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_COLUMBIA.str", My.Resources.SC_COLUMBIA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_FLORENCE.str", My.Resources.SC_FLORENCE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_GREER.str", My.Resources.SC_GREER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SC_MYRTLE_BEACH.str", My.Resources.SC_MYRTLE_BEACH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SD_PIERRE.str", My.Resources.SD_PIERRE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SD_RAPID_CITY.str", My.Resources.SD_RAPID_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\SD_SIOUX_FALLS.str", My.Resources.SD_SIOUX_FALLS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TN_BRISTOL.str", My.Resources.TN_BRISTOL, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TN_MEMPHIS.str", My.Resources.TN_MEMPHIS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TN_CHATTANOOGA.str", My.Resources.TN_CHATTANOOGA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TN_KNOXVILLE.str", My.Resources.TN_KNOXVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TN_NASHVILLE.str", My.Resources.TN_NASHVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_AMARILLO.str", My.Resources.TX_AMARILLO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_CORPUS_CHRISTI.str", My.Resources.TX_CORPUS_CHRISTI, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_DALLAS_FORT_WORTH.str", My.Resources.TX_DALLAS_FORT_WORTH, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_EL_PASO.str", My.Resources.TX_EL_PASO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_HOUSTON.str", My.Resources.TX_HOUSTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_LUBBOCK.str", My.Resources.TX_LUBBOCK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_SAN_ANGELO.str", My.Resources.TX_SAN_ANGELO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_SAN_ANTONIO.str", My.Resources.TX_SAN_ANTONIO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\TX_WACO.str", My.Resources.TX_WACO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\UT_BRYCE_CANYON.str", My.Resources.UT_BRYCE_CANYON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\UT_DELTA.str", My.Resources.UT_DELTA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\UT_HANKSVILLE.str", My.Resources.UT_HANKSVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\UT_SALT_LAKE_CITY.str", My.Resources.UT_SALT_LAKE_CITY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VT_BURLINGTON.str", My.Resources.VT_BURLINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VA_GORDONSVILLE.str", My.Resources.VA_GORDONSVILLE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VA_NORFOLK.str", My.Resources.VA_NORFOLK, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VA_RICHMOND.str", My.Resources.VA_RICHMOND, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VA_ROANOKE.str", My.Resources.VA_ROANOKE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VA_WASH_DULLES.str", My.Resources.VA_WASH_DULLES, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\VT_BURLINGTON.str", My.Resources.VT_BURLINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_BELLINGHAM.str", My.Resources.WA_BELLINGHAM, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_MOSES_LAKE.str", My.Resources.WA_MOSES_LAKE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_PORT_ANGELES.str", My.Resources.WA_PORT_ANGELES, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_SEATTLE_TACOMA.str", My.Resources.WA_SEATTLE_TACOMA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_SPOKANE.str", My.Resources.WA_SPOKANE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_TOLEDO.str", My.Resources.WA_TOLEDO, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_WALLA_WALLA.str", My.Resources.WA_WALLA_WALLA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WA_YAKIMA.str", My.Resources.WA_YAKIMA, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_BECKLEY.str", My.Resources.WV_BECKLEY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_CHARLESTON.str", My.Resources.WV_CHARLESTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_ELKINS.str", My.Resources.WV_ELKINS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_HUNTINGTON.str", My.Resources.WV_HUNTINGTON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_MORGANTOWN.str", My.Resources.WV_MORGANTOWN, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WV_PARKERSBURG.str", My.Resources.WV_PARKERSBURG, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WI_EAU_CLAIRE.str", My.Resources.WI_EAU_CLAIRE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WI_GREEN_BAY.str", My.Resources.WI_GREEN_BAY, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WI_LA_CROSSE.str", My.Resources.WI_LA_CROSSE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WI_MADISON.str", My.Resources.WI_MADISON, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WI_MILWAUKEE.str", My.Resources.WI_MILWAUKEE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_CASPER.str", My.Resources.WY_CASPER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_CHEYENNE.str", My.Resources.WY_CHEYENNE, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_LANDER.str", My.Resources.WY_LANDER, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_RAWLINS.str", My.Resources.WY_RAWLINS, False)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_ROCK_SPRINGS.str", My.Resources.WY_ROCK_SPRINGS, False)
        ProgressBar.PerformStep()

        ' Last met file; MoveFiles continues with ExtractSupport once this method returns.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\Metfiles\WY_SHERIDAN.str", My.Resources.WY_SHERIDAN, False)
        ProgressBar.PerformStep()


    End Sub
    ''' <summary>
    ''' Writes the help and reference documents into the program folder on every run, overwriting
    ''' older copies, and places DCFHelp.chm beside the DCF database in DCFFiles.
    ''' </summary>
    Private Sub ExtractSupport()
        ' A Master_dcf_2k.mdb already in the DCF folder is kept: the DCF screen tells users to
        ' point this folder at a database shared with other codes.
        ProgressLabel.Text = "Extracting DCF Database"
        ' Send datbases and help files
        If File.Exists(DCFFiles & "\Master_dcf_2k.mdb") = False Then
            ' Only a freshly written database receives the DatabaseData stamp; an existing shared
            ' one keeps both its contents and its own time.
            My.Computer.FileSystem.WriteAllBytes(DCFFiles & "\Master_dcf_2k.mdb", My.Resources.Master_dcf_2k, False)
            File.SetLastWriteTime(DCFFiles & "\Master_dcf_2k.mdb", DatabaseData)
        End If
        ' This step runs whether or not the database was written, so the bar advances by the same
        ' amount in both cases.
        ProgressBar.PerformStep()

        ProgressLabel.Text = "Extracting Help Files"
        ' Every document below is written with append False and then stamped, so a reinstall
        ' replaces any edited copy with the bundled one.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\NUREGCR7127.pdf", My.Resources.NUREGCR7127, False)
        File.SetLastWriteTime(FirstFiles & "\NUREGCR7127.pdf", NUREGCR7127Data)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\GWFlowlineRO.pdf", My.Resources.GWFlowlineRO, False)
        File.SetLastWriteTime(FirstFiles & "\GWFlowlineRO.pdf", GWFlowLineData)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\AreaFactors.pdf", My.Resources.AreaFactors, False)
        File.SetLastWriteTime(FirstFiles & "\AreaFactors.pdf", AreaFactorsData)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\mapGuideRO.pdf", My.Resources.mapGuideRO, False)
        File.SetLastWriteTime(FirstFiles & "\mapGuideRO.pdf", mapGuideROData)
        ProgressBar.PerformStep()

        ' UsersGuide.pdf is the file the CodeChanges text points users to, so its name here and
        ' that text must stay in step.
        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\UsersGuide.pdf", My.Resources.UsersGuide, False)
        File.SetLastWriteTime(FirstFiles & "\UsersGuide.pdf", UsersGuideData)
        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\UsersManual.pdf", My.Resources.UsersManual, False)
        File.SetLastWriteTime(FirstFiles & "\UsersManual.pdf", UsersManualData)

        ProgressBar.PerformStep()

        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\ReleaseOptions.pdf", My.Resources.ReleaseOptions, False)
        File.SetLastWriteTime(FirstFiles & "\ReleaseOptions.pdf", ReleaseOptionsData)
        ProgressBar.PerformStep()


        My.Computer.FileSystem.WriteAllBytes(FirstFiles & "\ResOHelp.chm", My.Resources.ResOHelp, False)
        File.SetLastWriteTime(FirstFiles & "\ResOHelp.chm", ResOHelpData)
        ProgressBar.PerformStep()


        ' The DCF help file goes into DCFFiles, so a shared DCF folder gets its help file replaced
        ' by this install's copy even when the database itself is kept.
        My.Computer.FileSystem.WriteAllBytes(DCFFiles & "\DCFHelp.chm", My.Resources.DCFHelp, False)
        File.SetLastWriteTime(DCFFiles & "\DCFHelp.chm", DCFHelpData)
        ProgressBar.PerformStep()

    End Sub
    ''' <summary>
    ''' Fills in the three placeholders of the freshly extracted Resradof.ini with the chosen
    ''' folders by reading the whole file into memory and writing it back over itself. It must run
    ''' after ExtractText has written the template and after both folders are final.
    ''' </summary>
    Private Sub WriteSettings()

        ProgressLabel.Text = "Writing User Settings"
        ' Writing user defined settings
        Dim SReader = New StreamReader(FirstFiles & "\Resradof.ini", True)
        Dim ConfigData As String
        Dim SWriter As StreamWriter

        ' The reader was opened with byte-order-mark detection on, so a UTF-8 or UTF-16 template
        ' is decoded before the text replacements.
        ConfigData = SReader.ReadToEnd()
        SReader.Close()

        ' Each token is matched together with its surrounding double quotes, so only the exact
        ' strings "User=*", "DCF=@" and "Met=!" change. Example: with FirstFiles D:\Apps\Model the
        ' first becomes "User=D:\Apps\Model\Userfiles". A token missing from the template leaves
        ' the text unchanged without any error.
        ConfigData = ConfigData.Replace("""User=*""", """User=" & FirstFiles & "\Userfiles""")
        ' The DCF entry names the database file itself, not its folder: with DCFFiles
        ' D:\Shared\DCF it becomes "DCF=D:\Shared\DCF\Master_dcf_2k.mdb", whether the database was
        ' just extracted or already existed there.
        ConfigData = ConfigData.Replace("""DCF=@""", """DCF=" & DCFFiles & "\Master_dcf_2k.mdb""")
        ' The Met entry names the Metfiles folder that MoveFiles created and ExtractText filled,
        ' e.g. "Met=D:\Apps\Model\Metfiles".
        ConfigData = ConfigData.Replace("""Met=!""", """Met=" & FirstFiles & "\Metfiles""")
        SReader.Close()

        ' Append False truncates the file before writing. StreamWriter given no encoding writes
        ' UTF-8 without a byte-order mark, whatever encoding the reader detected in the template.
        SWriter = New StreamWriter(FirstFiles & "\Resradof.ini", False)
        SWriter.Write(ConfigData)
        SWriter.Close()

    End Sub
    ''' <summary>
    ''' Saves image resources as files: one JPEG sample picture into Userfiles and eighteen button
    ''' images into the program folder, then stamps every .ico in that folder.
    ''' </summary>
    Private Sub WriteIcons()
        ProgressLabel.Text = "Extracting Icons"
        ' Send multiple color icons from resource files
        My.Resources.HypotheticalSuburbanResidentGroundwaterFlow.Save(FirstFiles & "\Userfiles\HypotheticalSuburbanResidentGroundwaterFlog.jpg", System.Drawing.Imaging.ImageFormat.Jpeg)
        ' Image.Save encodes the picture as JPEG at install time, so the file bytes are produced
        ' by the encoder rather than copied from the resource; the stamp follows the save.
        File.SetLastWriteTime(FirstFiles & "\Userfiles\HypotheticalSuburbanResidentGroundwaterFlog.jpg", HypotheticalJPGData)
        ProgressBar.PerformStep()

        ' Each button image is written with the BMP encoder, so these .ico files hold bitmap data
        ' and only the name supplies the extension; Save replaces an existing file of the same
        ' name.
        My.Resources.Buttdrw.Save(FirstFiles & "\Buttdrw.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttfish.Save(FirstFiles & "\Buttfish.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttgrnd.Save(FirstFiles & "\Buttgrnd.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttinh.Save(FirstFiles & "\Buttinh.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttmeat.Save(FirstFiles & "\Buttmeat.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttmilk.Save(FirstFiles & "\Buttmilk.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttndrw.Save(FirstFiles & "\Buttndrw.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnfis.Save(FirstFiles & "\Buttnfis.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttngrn.Save(FirstFiles & "\Buttngrn.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttninh.Save(FirstFiles & "\Buttninh.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnmea.Save(FirstFiles & "\Buttnmea.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnmil.Save(FirstFiles & "\Buttnmil.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnpln.Save(FirstFiles & "\Buttnpln.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnrad.Save(FirstFiles & "\Buttnrad.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttnsoi.Save(FirstFiles & "\Buttnsoi.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttplnt.Save(FirstFiles & "\Buttplnt.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttrad.Save(FirstFiles & "\Buttrad.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        My.Resources.Buttsoil.Save(FirstFiles & "\Buttsoil.ico", System.Drawing.Imaging.ImageFormat.Bmp)
        ProgressBar.PerformStep()

        Dim icons As String
        ' Directory.GetFiles with a pattern searches only the top level of FirstFiles, so every
        ' .ico there gets IconData, including any not written by this method, while files in
        ' subfolders are untouched.
        For Each icons In Directory.GetFiles(FirstFiles, "*.ico")
            File.SetLastWriteTime(icons, IconData)
        Next
    End Sub
    ''' <summary>
    ''' Creates two shortcuts to ResOwin.exe through the scripting shell's COM object, one on the
    ''' all-users desktop and one in a shared Start menu folder, both using the program folder as
    ''' working directory.
    ''' </summary>
    Private Sub CreateShortcuts()
        ProgressLabel.Text = "Creating Shortcuts"
        Dim desktop As String
        Dim DesktopShortcut As IWshShortcut

        ' Code to create shortcuts
        Dim ShellObj As New WshShell

        ' CommonDesktopDirectory is the desktop shared by all users, which is also the folder the
        ' Finish handler opens the shortcut from.
        desktop = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonDesktopDirectory)
        ' Create shortcut
        DesktopShortcut = ShellObj.CreateShortcut(desktop & "\RESRAD-OFFSITE 3.1.lnk")

        ' Set properties
        DesktopShortcut.TargetPath = FirstFiles & "\ResOwin.exe"
        ' The working directory is the program folder, so a program started from the shortcut
        ' resolves relative file names there.
        DesktopShortcut.WorkingDirectory = FirstFiles
        ' Save shortcut
        DesktopShortcut.Save()

        ' Code to create start menu shorcuts
        Dim WshShrtct As IWshShortcut
        Dim strPathtoStartMenu As String

        ' CommonStartMenu is the all-users Start menu; the shortcut goes under its Programs folder
        ' in a folder shared with other shortcuts.
        strPathtoStartMenu = System.Environment.GetFolderPath(System.Environment.SpecialFolder.CommonStartMenu)
        ' It is ok if the folder already exists
        Dim StartFolder As New IO.DirectoryInfo(strPathtoStartMenu & "\Programs\RESRAD for Windows")
        If Not StartFolder.Exists Then
            IO.Directory.CreateDirectory(strPathtoStartMenu & "\Programs\RESRAD for Windows")
        End If

        ' Uses the same literal name as the desktop shortcut; saving over an existing shortcut of
        ' that name replaces its target, so reinstalling to another folder repoints both
        ' shortcuts.
        WshShrtct = ShellObj.CreateShortcut(strPathtoStartMenu & "\Programs\RESRAD for Windows\RESRAD-OFFSITE 3.1.lnk")
        WshShrtct.TargetPath = FirstFiles & "\ResOwin.exe"
        WshShrtct.WorkingDirectory = FirstFiles
        WshShrtct.Save()


    End Sub
    ''' <summary>
    ''' Copies runtime DLLs, OCX controls and type libraries into the 32-bit system folder with one
    ''' existence check per file; a file already present is never replaced, whatever its version.
    ''' All copies share one Try, so any failure shows one message and ends the process through End.
    ''' </summary>
    Private Sub ExtractSystemFiles()
        ProgressLabel.Text = "Extracting System Files"
        Dim SystemFolder As String
        ' Determine if needed to place system files
        ' It doesn't appear to harm the system to call on
        ' a file if it already exists

        SystemFolder = System.Environment.GetFolderPath(System.Environment.SpecialFolder.SystemX86)

        ' SystemFolder, set just above from SpecialFolder.SystemX86, is the 32-bit system
        ' directory: SysWOW64 on 64-bit Windows and System32 on 32-bit Windows. Writing there
        ' needs administrator rights.
        Try
            ' Each block follows the same shape: write only when missing, then advance the bar
            ' whether or not anything was written, so the bar moves the same amount on every
            ' machine.
            If System.IO.File.Exists(SystemFolder + "\ASYCFILT.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\ASYCFILT.dll", My.Resources.asycfilt, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Comcat.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Comcat.dll", My.Resources.comcat, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\COMCT232.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\COMCT232.ocx", My.Resources.COMCT232, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\COMCTL32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\COMCTL32.ocx", My.Resources.COMCTL32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\COMDLG32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\COMDLG32.ocx", My.Resources.COMDLG32, False)
                ' COMDLG32 is the first file here passed to regsvr32, and only when it was just
                ' written; regsvr32 is started hidden with the bare file name, and Shell returns
                ' without waiting, so its result is not checked.
                Shell((System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)) & "\regsvr32.exe COMDLG32.ocx", vbHide)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(System.Environment.GetFolderPath(System.Environment.SpecialFolder.SystemX86) & "\COMDLG32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(System.Environment.GetFolderPath(System.Environment.SpecialFolder.SystemX86) & "\COMDLG32.ocx", My.Resources.COMDLG32, False)
                Shell((System.Environment.GetFolderPath(System.Environment.SpecialFolder.System)) & "\regsvr32.exe " + System.Environment.GetFolderPath(System.Environment.SpecialFolder.SystemX86) & "COMDLG32.ocx", vbHide)
            End If

            If System.IO.File.Exists(SystemFolder + "\DAO350.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\DAO350.dll", My.Resources.DAO350, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\DAO360.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\DAO360.dll", My.Resources.DAO360, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Dao2535.tlb") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Dao2535.tlb", My.Resources.Dao2535, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\DBGRID32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\DBGRID32.ocx", My.Resources.DBGRID32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\DBLIST32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\DBLIST32.ocx", My.Resources.DBLIST32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\expsrv.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\expsrv.dll", My.Resources.expsrv, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\GRID32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\GRID32.ocx", My.Resources.GRID32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MFC40.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MFC40.dll", My.Resources.MFC40, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MFCANS32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MFCANS32.dll", My.Resources.MFCANS32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSADODC.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSADODC.ocx", My.Resources.MSADODC, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\mscomctl.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\mscomctl.ocx", My.Resources.mscomctl, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSDATGRD.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSDATGRD.ocx", My.Resources.MSDATGRD, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSDATLST.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSDATLST.ocx", My.Resources.MSDATLST, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSJET35.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSJET35.dll", My.Resources.MSJET35, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msjet40.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msjet40.dll", My.Resources.msjet40, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msjint35.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msjint35.dll", My.Resources.msjint35, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msjter35.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msjter35.dll", My.Resources.msjter35, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msrd2x35.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msrd2x35.dll", My.Resources.msrd2x35, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msrd2x40.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msrd2x40.dll", My.Resources.msrd2x40, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msrd3x40.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msrd3x40.dll", My.Resources.msrd3x40, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSRDO20.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSRDO20.dll", My.Resources.MSRDO20, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSREPL35.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSREPL35.dll", My.Resources.MSREPL35, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\msrepl40.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\msrepl40.dll", My.Resources.msrepl40, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSSTDFMT.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSSTDFMT.dll", My.Resources.MSSTDFMT, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\MSVBVM60.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\MSVBVM60.dll", My.Resources.MSVBVM60, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\mswdat10.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\mswdat10.dll", My.Resources.mswdat10, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\mswstr10.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\mswstr10.dll", My.Resources.mswstr10, False)
            End If
            ProgressBar.PerformStep()


            If System.IO.File.Exists(SystemFolder + "\OC30.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\OC30.dll", My.Resources.OC30, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\OLEAUT32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\OLEAUT32.dll", My.Resources.oleaut32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\OLEPRO32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\OLEPRO32.dll", My.Resources.OLEPRO32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\POLY32A.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\POLY32A.dll", My.Resources.POLY32A, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\RDOCURS.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\RDOCURS.dll", My.Resources.RDOCURS, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Resrad32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Resrad32.dll", My.Resources.Resrad32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\STDOLE2.tlb") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\STDOLE2.tlb", My.Resources.STDOLE2, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Tabctl32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Tabctl32.ocx", My.Resources.Tabctl32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\threed32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\threed32.ocx", My.Resources.threed32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\VB5DB.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\VB5DB.dll", My.Resources.VB5DB, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\VB6STKIT.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\VB6STKIT.dll", My.Resources.VB6STKIT, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\VBAJET32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\VBAJET32.dll", My.Resources.VBAJET32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Vcfi32.ocx") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Vcfi32.ocx", My.Resources.Vcfi32, False)
            End If
            ProgressBar.PerformStep()

            If System.IO.File.Exists(SystemFolder + "\Vcfidl32.dll") = False Then
                My.Computer.FileSystem.WriteAllBytes(SystemFolder + "\Vcfidl32.dll", My.Resources.Vcfidl32, False)
            End If
            ProgressBar.PerformStep()

        Catch ex As Exception
            ' The message is the same for every file in the list and does not include the
            ' exception text, unlike the handler in ExtractBinary.
            MessageBox.Show("An error occurred while extracting system files. Please ensure that you have administrator privelages and rerun the installer.", "System Files Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End
        End Try

    End Sub

    ''' <summary>
    ''' Returns the text after the last backslash; with no backslash LastIndexOf gives -1, so the
    ''' whole string comes back. Example: a path ending in \Fonts\LINEDRAW.TTF gives LINEDRAW.TTF.
    ''' The ByRef argument is not modified.
    ''' </summary>
    Private Function GetFileName(ByRef fullPath As String) As String
        Return fullPath.Substring(fullPath.LastIndexOf("\") + 1)
    End Function

    ''' <summary>
    ''' Returns the text before the first dot, e.g. LINEDRAW.TTF gives LINEDRAW. A name with no dot
    ''' makes IndexOf return -1 and Substring throw ArgumentOutOfRangeException. With no As clause
    ''' the declared return type is Object.
    ''' </summary>
    Private Function GetFontName(ByRef fileName As String)
        Return fileName.Substring(0, fileName.IndexOf("."))
    End Function

End Class
