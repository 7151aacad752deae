''' <summary>
''' What the tests run in a child process, since the wizard ends it by End.
''' </summary>
Module Scenarios
    ''' <summary>The program's own start: My.Application, which opens its main form.</summary>
    Public Sub StartTheProgram()
        GetType(DialogWindows).Assembly.EntryPoint.Invoke(Nothing, {New String() {}})
    End Sub

    Public Sub InstallAndFinish()
        Dim wizard = Open()
        Click(wizard, "buttNext", "buttNext", "buttNext", "buttNext", "buttNext")
        Dim restart = CType(wizard.Controls("cbRestart"), CheckBox)
        restart.Checked = False
        Expect(True, wizard.Controls("cbLaunch").Enabled)
        restart.Checked = True
        Expect(False, wizard.Controls("cbLaunch").Enabled)
        Click(wizard, "buttNext")
        Throw New Exception("setup did not end")
    End Sub

    Public Sub CancelWithYes()
        Dim wizard = Open()
        Replies.Enqueue("Yes")
        Click(wizard, "buttCancel")
        Throw New Exception("setup did not end")
    End Sub
End Module
