''' <summary>
''' One test for each thing the wizard does, and the error paths that they rest on. Each runs in a
''' fresh working folder, where the wizard writes each file under its whole Windows path as its name.
''' </summary>
Module Tests
    ''' <summary>
    ''' Defaults the two folder screens show first, and that a failed install restores.
    ''' </summary>
    Const ProgramFolder = "C:\RESRAD_Family\OFFSITE\3.1"
    Const DcfFolder = "C:\RESRAD_Family\DCF\2.6"
    Const Welcome = "Welcome to the RESRAD-OFFSITE 3.1 Setup Wizard"

    ''' <summary>
    ''' A copy of sleep named ResOwin keeps a process of that name running while the child starts
    ''' the program here; the printed text is the message box Runner answered, and code 0 means the
    ''' start returned.
    ''' </summary>
    Public Sub RefusesToStartWhileResOwinRuns()
        File.Copy("/bin/sleep", "ResOwin")
        ' Counted after the copy, so the last check shows the refused start wrote nothing here.
        Dim before = Directory.GetFileSystemEntries(".").Length
        Using running = Process.Start(Path.GetFullPath("ResOwin"), "60")
            Dim result = Child("StartTheProgram", Environment.CurrentDirectory)
            ' Killed before the checks, since disposing the Process would leave it running if one
            ' threw.
            running.Kill()
            Expect("A previous version of RESRAD-OFFSITE appears to be running. Please ensure that RESRAD-OFFSITE is closed before continuing.", result.Output)
            Expect(0, result.Code)
        End Using
        Expect(before, Directory.GetFileSystemEntries(".").Length)
    End Sub

    ''' <summary>
    ''' The program's start blocks in its message loop until the wizard closes, so the checks run
    ''' from a timer tick inside it and a failure is rethrown afterwards.
    ''' </summary>
    Public Sub StartsOnTheWelcomeScreen()
        Dim failure As Exception = Nothing
        Dim check As New Timer With {.Interval = 500, .Enabled = True}
        AddHandler check.Tick,
            Sub()
                ' Stopped first so the tick does not fire again during the checks.
                check.Stop()
                Dim wizard = Application.OpenForms.OfType(Of DialogWindows)().Single()
                Try
                    Expect(Welcome, wizard.Controls("Header").Text)
                    ' In Like, "#" is one digit and "." is literal, so "12.34 GB" matches but
                    ' "12.3 GB" does not.
                    Expect(True, wizard.Controls("Dialog").Text Like "*200 MB of available space is required for this installation. There is currently *#.## GB available for use.")
                    Expect(True, CType(wizard.Controls("PictureBoxSplash"), PictureBox).Image IsNot Nothing AndAlso CType(wizard.Controls("PictureBoxIcon"), PictureBox).Image IsNot Nothing)
                    Expect(False, wizard.Controls("buttBack").Enabled)
                    Expect("Launch RESRAD-OFFSITE 3.1", wizard.Controls("cbLaunch").Text)
                Catch ex As Exception
                    failure = ex
                End Try
                wizard.Close()
            End Sub
        StartTheProgram()
        If failure IsNot Nothing Then Throw failure
    End Sub

    Public Sub ChangesScreenGoesBackToWelcome()
        Dim wizard = Open()
        ' Next leads to the changes screen; Back returns to welcome with Back disabled again.
        Click(wizard, "buttNext")
        Expect("Changes in RESRAD-OFFSITE 3.1", wizard.Controls("Header").Text)
        Expect(True, wizard.Controls("Dialog").Text.Contains("(UsersGuide.pdf)"))
        Click(wizard, "buttBack")
        Expect(Welcome, wizard.Controls("Header").Text)
        Expect(False, wizard.Controls("buttBack").Enabled)
    End Sub

    Public Sub ProgramFolderRefusesOtherCharactersAndKeepsTheChosenFolder()
        Dim wizard = Open()
        Dim folder = wizard.Controls("FileLocation")
        Click(wizard, "buttNext", "buttNext")
        Expect(ProgramFolder, folder.Text)
        ' Parentheses are refused: the message names just them, one box appears, and the screen
        ' stays.
        folder.Text = "C:\Data(x)"
        Click(wizard, "buttNext")
        Expect("Illegal character(s) in specified path: ()", Messages.Single)
        Expect("Select Destination Folder", wizard.Controls("Header").Text)
        ' Letters, digits, "_", "-", ".", space, ":" and "\" all pass.
        folder.Text = "D:\My_Data-1.2 x"
        Click(wizard, "buttNext")
        Expect("Select DCF Destination", wizard.Controls("Header").Text)
        Click(wizard, "buttBack")
        Expect("D:\My_Data-1.2 x", folder.Text)
        ' Runner's timer puts this path in the folder dialog and presses OK.
        BrowseTo = "/tmp"
        Click(wizard, "buttBrowse")
        Expect("/tmp", folder.Text)
    End Sub

    Public Sub DcfFolderRefusesOtherCharactersAndKeepsTheTypedFolder()
        Dim wizard = Open()
        Dim folder = wizard.Controls("FileLocation")
        Click(wizard, "buttNext", "buttNext", "buttNext")
        Expect(DcfFolder, folder.Text)
        folder.Text = "C:\DCF(x)"
        Click(wizard, "buttNext")
        Expect("Illegal character(s) in specified path: ()", Messages.Single)
        Expect("Select DCF Destination", wizard.Controls("Header").Text)
        folder.Text = "D:\Shared DCF_2-6.x"
        ' Next reaches the summary; Back returns with the typed folder kept.
        Click(wizard, "buttNext", "buttBack")
        Expect("D:\Shared DCF_2-6.x", folder.Text)
    End Sub

    Public Sub SummaryListsBothFoldersAndBackResetsNext()
        Dim wizard = Open()
        Click(wizard, "buttNext", "buttNext", "buttNext", "buttNext")
        Dim summary = wizard.Controls("Dialog").Text
        ' The program folder sits on its own line indented three spaces, and the DCF folder ends
        ' the text.
        Expect(True, summary.Contains(Environment.NewLine & "   " & ProgramFolder & Environment.NewLine) AndAlso summary.EndsWith(Environment.NewLine & "   " & DcfFolder))
        Expect("Install", wizard.Controls("buttNext").Text)
        Click(wizard, "buttBack")
        Expect("Select DCF Destination", wizard.Controls("Header").Text)
        Expect("Next >", wizard.Controls("buttNext").Text)
    End Sub

    Public Sub InstallWritesEveryFileAndEndsOnTheFinishScreen()
        ' Each of these already exists; the later check that all still read "present" shows the
        ' install leaves them unwritten.
        Dim present = {"\Dao2535.tlb", "\msjter35.dll", "\MSVBVM60.dll", DcfFolder & "\Master_dcf_2k.mdb"}
        For Each name In present
            File.WriteAllText(name, "present")
        Next
        Dim wizard = Open()
        Click(wizard, "buttNext", "buttNext", "buttNext", "buttNext", "buttNext")
        Expect(0, Messages.Count)
        Expect("Installation Complete", wizard.Controls("Header").Text)
        Expect("Finish", wizard.Controls("buttNext").Text)
        ' False only when both buttons are disabled.
        Expect(False, wizard.Controls("buttCancel").Enabled Or wizard.Controls("buttBack").Enabled)
        Dim progress = CType(wizard.Controls("ProgressBar"), ProgressBar)
        Expect(progress.Maximum, progress.Value)

        Dim resources As New Resources.ResourceManager("RESRAD_OFFSITE_3_1.Resources", GetType(DialogWindows).Assembly)
        For Each written In {"ResOwin " & ProgramFolder & "\ResOwin.exe", "TCTST195 " & ProgramFolder & "\TCTST195.RRB",
                             "Pathchk " & ProgramFolder & "\Pathchk.dat", "AL_BIRMINGHAM " & ProgramFolder & "\Metfiles\AL_BIRMINGHAM.str",
                             "RESDCF " & DcfFolder & "\RESDCF.exe", "MSDATGRD \MSDATGRD.ocx", "asycfilt \ASYCFILT.dll", "LINEDRAW home/.fonts\LINEDRAW.TTF"}
            ' A count of 2 cuts at the first space only, giving the resource name and then the
            ' whole path.
            Dim name = written.Split({" "c}, 2)
            Expect(True, File.ReadAllBytes(name(1)).SequenceEqual(CType(resources.GetObject(name(0)), Byte())))
        Next
        Expect("present present present present", String.Join(" ", present.Select(AddressOf File.ReadAllText)))
        Expect(False, File.Exists(ProgramFolder & "\TCTST195.dll") Or File.Exists(ProgramFolder & "\Pathchk.dll"))
        Expect(#8/1/2026#, File.GetLastWriteTime(ProgramFolder & "\TCTST195.RRB"))
        ' Three quoted lines ending in CRLF; the DCF entry names the database file, the others
        ' folders.
        Expect("""User=C:\RESRAD_Family\OFFSITE\3.1\Userfiles""" & vbCrLf & """DCF=C:\RESRAD_Family\DCF\2.6\Master_dcf_2k.mdb""" & vbCrLf &
               """Met=C:\RESRAD_Family\OFFSITE\3.1\Metfiles""" & vbCrLf, File.ReadAllText(ProgramFolder & "\Resradof.ini"))
        ' "BM" opens a Windows bitmap, so the icon file holds bitmap data.
        Expect("BM", File.ReadAllText(ProgramFolder & "\Buttsoil.ico").Substring(0, 2))
        Expect(True, Directory.Exists(ProgramFolder & "\QAfiles\QAoutputforComparison"))
        ' Registered in the Mono registry under the Fonts key Runner creates, with the file name
        ' as value.
        Expect("LINEDRAW.TTF", Microsoft.Win32.Registry.LocalMachine.OpenSubKey("Software\Microsoft\Windows NT\CurrentVersion\Fonts").GetValue("MS LineDraw"))
        ' Only one command went through Shell, so no restart was asked for.
        Expect("\regsvr32.exe COMDLG32.ocx" & vbLf, File.ReadAllText("Shell.log"))
        ' Both shortcuts must name the same target and working folder.
        Dim shortcut = "TargetPath=C:\RESRAD_Family\OFFSITE\3.1\ResOwin.exe" & vbCrLf & "WorkingDirectory=C:\RESRAD_Family\OFFSITE\3.1" & vbCrLf
        Expect(shortcut, File.ReadAllText("\RESRAD-OFFSITE 3.1.lnk"))
        Expect(shortcut, File.ReadAllText("\Programs\RESRAD for Windows\RESRAD-OFFSITE 3.1.lnk"))
    End Sub

    Public Sub InstallReturnsToTheFolderThatCannotBeMade()
        Dim wizard = Open()
        Dim folder = wizard.Controls("FileLocation")
        Click(wizard, "buttNext", "buttNext")
        ' An empty folder passes the character check; it fails only when install tries to create
        ' it.
        folder.Text = ""
        Click(wizard, "buttNext", "buttNext", "buttNext")
        Expect("Error creating the directory for the executables. Please ensure that the directory you entered is valid and not write-protected.", Messages.Last)
        Expect("Select Destination Folder", wizard.Controls("Header").Text)
        ' The screen returns to the default, not the empty text, with Next usable again.
        Expect(ProgramFolder, folder.Text)
        Expect(True, wizard.Controls("buttNext").Enabled AndAlso wizard.Controls("buttNext").Text = "Next >")

        Click(wizard, "buttNext")
        folder.Text = ""
        Click(wizard, "buttNext", "buttNext")
        ' Last, because the first error's message is still recorded.
        Expect("Error creating the directory for the DCF database. Please ensure that the directory you entered is valid and not write-protected.", Messages.Last)
        Expect("Select DCF Destination", wizard.Controls("Header").Text)
        Expect(DcfFolder, folder.Text)
        Expect(True, wizard.Controls("buttNext").Enabled AndAlso wizard.Controls("buttNext").Text = "Next >")
    End Sub

    Public Sub FinishWithRestartHandsOnTheRestartCommand()
        ' InstallAndFinish throws if the Finish click returns, giving printed text and code 1;
        ' empty output and code 0 show the process ended inside the click.
        Dim result = Child("InstallAndFinish", Environment.CurrentDirectory)
        Expect("", result.Output)
        Expect(0, result.Code)
        ' The restart box was checked, so the restart command is the last line the Shell stub
        ' logged.
        Expect("Shutdown -r -t 2", File.ReadAllLines("Shell.log").Last)
    End Sub

    Public Sub CancelAsksAndNoStaysWhileYesEndsSetup()
        Dim wizard = Open()
        Click(wizard, "buttNext")
        Replies.Enqueue("No")
        Click(wizard, "buttCancel")
        Dim question = "This process will cancel the RESRAD-OFFSITE 3.1 installation. Are you sure you would like to cancel?"
        Expect(question, Messages.Single)
        Expect("Changes in RESRAD-OFFSITE 3.1", wizard.Controls("Header").Text)
        ' Yes ends the process, so it runs in a child; its output is the question Runner printed.
        Dim result = Child("CancelWithYes", Environment.CurrentDirectory)
        Expect(question, result.Output)
        Expect(0, result.Code)
    End Sub
End Module
