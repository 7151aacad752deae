' Stand-in off Windows for the members of My.Computer.FileSystem that the wizard calls. Mono's
' GetDriveInfo knows no drive letters, and its RenameFile takes "\" for part of the file name and
' moves the file out of its folder; WriteAllBytes hands on to the run-time's own.
Namespace My
    Partial Class MyComputer
        Public Shadows ReadOnly Property FileSystem As New WindowsFileSystem
    End Class

    Friend Class WindowsFileSystem
        ''' <summary>
        ''' Any drive letter gives the drive of this machine's root file system.
        ''' </summary>
        Public Function GetDriveInfo(ByVal drive As String) As IO.DriveInfo
            Return New IO.DriveInfo("/")
        End Function

        ''' <summary>
        ''' Renames the file inside its own folder, "\" being the folder separator as on Windows.
        ''' </summary>
        Public Sub RenameFile(ByVal file As String, ByVal newName As String)
            IO.File.Move(file, file.Substring(0, file.LastIndexOf("\") + 1) & newName)
        End Sub

        Public Sub WriteAllBytes(ByVal file As String, ByVal data() As Byte, ByVal append As Boolean)
            Global.Microsoft.VisualBasic.FileIO.FileSystem.WriteAllBytes(file, data, append)
        End Sub
    End Class
End Namespace
