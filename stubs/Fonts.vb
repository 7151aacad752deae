' Stand-in off Windows for the Win32 calls of Fonts: gdi32's AddFontResource and user32's
' SendMessage are Windows DLLs.
Module Fonts
    Public Const WM_FONTCHANGE As Integer = &H1D

    ''' <summary>
    ''' Loads the font file and answers how many fonts it added: 0 for a file that is no font.
    ''' </summary>
    Public Function AddFontResource(ByVal lpszFilename As String) As Integer
        Using Added As New Drawing.Text.PrivateFontCollection
            Try
                Added.AddFontFile(lpszFilename)
            Catch ex As Exception
                Return 0
            End Try
            Return Added.Families.Length
        End Using
    End Function

    ''' <summary>
    ''' There are no windows here to tell, so nothing is sent.
    ''' </summary>
    Public Function SendMessage(ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
        Return IntPtr.Zero
    End Function
End Module
