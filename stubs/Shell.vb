' Stand-in off Windows for Visual Basic's Shell: regsvr32 and Shutdown are Windows programs, and a
' restart must never happen here. Each command line is added as a line to Shell.log in the working
' folder, and nothing is started.
Module WindowsShell
    Function Shell(ByVal PathName As String, ByVal Style As AppWinStyle) As Integer
        IO.File.AppendAllText("Shell.log", PathName & vbLf)
        Return 0
    End Function
End Module
