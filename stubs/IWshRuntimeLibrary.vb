' Stand-in for the Windows Script Host Object Model (the COM library IWshRuntimeLibrary), which is
' not to be had off Windows. Save writes the shortcut as a text file at its path, naming its target
' and its working folder.
Namespace Global.IWshRuntimeLibrary
    Public Class WshShell
        Public Function CreateShortcut(ByVal PathLink As String) As IWshShortcut
            Return New IWshShortcut With {.FullName = PathLink}
        End Function
    End Class

    Public Class IWshShortcut
        Public FullName As String
        Public TargetPath As String
        Public WorkingDirectory As String

        Public Sub Save()
            IO.File.WriteAllText(FullName, "TargetPath=" & TargetPath & vbCrLf & "WorkingDirectory=" & WorkingDirectory & vbCrLf)
        End Sub
    End Class
End Namespace
