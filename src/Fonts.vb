''' <summary>
''' Win32 calls that add a font file to the system font table and tell the open windows of it.
''' </summary>
Module Fonts
    Public Const WM_FONTCHANGE As Integer = &H1D

    Public Declare Auto Function AddFontResource Lib "gdi32.dll" (ByVal lpszFilename As String) As Integer

    Public Declare Auto Function SendMessage Lib "user32.dll" (ByVal hWnd As IntPtr, ByVal Msg As Integer, ByVal wParam As IntPtr, ByVal lParam As IntPtr) As IntPtr
End Module
