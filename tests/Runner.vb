Imports System.Reflection

''' <summary>
''' Runs each test of Tests in a process of its own, in a fresh working folder with its own HOME and
''' Mono registry (holding the Fonts key that every Windows has), and ends with "N passed, N failed".
''' Started with a name, it runs that test, or a scenario of Scenarios, in this process, answering
''' the wizard's message boxes and folder dialog as a user would.
''' </summary>
Module Runner
    ''' <summary>The texts of the message boxes answered so far.</summary>
    Public Messages As New List(Of String)
    ''' <summary>The buttons to press on the next message boxes; "OK" once it is empty.</summary>
    Public Replies As New Queue(Of String)
    ''' <summary>The folder chosen in the folder dialog.</summary>
    Public BrowseTo As String
    Private WithEvents Answerer As Timer
    Private Const Hidden = BindingFlags.NonPublic Or BindingFlags.Instance

    Function Main(ByVal args() As String) As Integer
        If args.Length = 1 Then Return RunHere(args(0))
        Dim passed, failed As Integer
        For Each test In GetType(Tests).GetMethods(BindingFlags.Public Or BindingFlags.Static Or BindingFlags.DeclaredOnly)
            Dim folder = Path.Combine(Path.GetTempPath(), "wizard-tests", test.Name)
            If Directory.Exists(folder) Then Directory.Delete(folder, True)
            Directory.CreateDirectory(Path.Combine(folder, "home"))
            Directory.CreateDirectory(Path.Combine(folder, "registry/LocalMachine/software/microsoft/windows nt/currentversion/fonts"))
            Dim result = Child(test.Name, folder)
            If result.Code = 0 Then
                passed += 1
                Console.WriteLine("PASS " & test.Name)
            Else
                failed += 1
                Console.WriteLine("FAIL " & test.Name & ": " & result.Output)
            End If
        Next
        Console.WriteLine(passed & " passed, " & failed & " failed")
        Return If(failed = 0, 0, 1)
    End Function

    ''' <summary>
    ''' Runs a test or scenario under Mono in the folder, with HOME and the Mono registry inside it,
    ''' and gives its exit code and what it printed.
    ''' </summary>
    Function Child(ByVal name As String, ByVal folder As String) As (Code As Integer, Output As String)
        Dim start As New ProcessStartInfo("mono", """" & Assembly.GetExecutingAssembly().Location & """ " & name) With {
            .WorkingDirectory = folder, .UseShellExecute = False, .RedirectStandardOutput = True}
        start.EnvironmentVariables("HOME") = Path.Combine(folder, "home")
        start.EnvironmentVariables("MONO_REGISTRY_PATH") = Path.Combine(folder, "registry")
        Using run = Process.Start(start)
            If Not run.WaitForExit(120000) Then run.Kill()
            Return (run.ExitCode, run.StandardOutput.ReadToEnd().Trim())
        End Using
    End Function

    Private Function RunHere(ByVal name As String) As Integer
        Answerer = New Timer With {.Interval = 100, .Enabled = True}
        Try
            Dim run = If(GetType(Tests).GetMethod(name), GetType(Scenarios).GetMethod(name))
            run.Invoke(Nothing, Nothing)
            Return 0
        Catch ex As TargetInvocationException
            Console.WriteLine(ex.InnerException.Message)
            Return 1
        End Try
    End Function

    ''' <summary>
    ''' Answers the open modal dialog: a message box with the next reply (its text is recorded and
    ''' printed), the folder dialog with BrowseTo and OK.
    ''' </summary>
    Private Sub Answer() Handles Answerer.Tick
        For Each box As Form In Application.OpenForms
            If Not box.Modal Then Continue For
            Dim browser = TryCast(box.GetType().GetField("owner", Hidden)?.GetValue(box), FolderBrowserDialog)
            If browser IsNot Nothing Then browser.SelectedPath = BrowseTo
            ' Mono's message box keeps its text in this field.
            Dim text = CStr(box.GetType().GetField("msgbox_text", Hidden)?.GetValue(box))
            If text IsNot Nothing Then
                Messages.Add(text)
                Console.WriteLine(text)
            End If
            Dim reply = If(text IsNot Nothing AndAlso Replies.Count > 0, Replies.Dequeue(), "OK")
            box.Controls.OfType(Of Button)().First(Function(button) button.Text = reply).PerformClick()
            Exit Sub
        Next
    End Sub

    ''' <summary>Opens the wizard as its start does, without running its message loop.</summary>
    Function Open() As DialogWindows
        Dim wizard As New DialogWindows
        wizard.Show()
        Return wizard
    End Function

    ''' <summary>Clicks the wizard's buttons of these names in turn, as a user would.</summary>
    Sub Click(ByVal wizard As Form, ByVal ParamArray buttons() As String)
        For Each name In buttons
            CType(wizard.Controls(name), Button).PerformClick()
        Next
    End Sub

    Sub Expect(ByVal expected As Object, ByVal actual As Object)
        If Not Equals(expected, actual) Then Throw New Exception("expected «" & CStr(expected) & "», got «" & CStr(actual) & "»")
    End Sub
End Module
