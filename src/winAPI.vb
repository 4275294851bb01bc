''' <summary>
''' The Win32 calls that move keystrokes to the window the user works in.
''' </summary>
Module winAPI

    Public Declare Function SetForegroundWindow Lib "user32" (ByVal hWnd As IntPtr) As Boolean
    Public Declare Function GetForegroundWindow Lib "user32" () As IntPtr

End Module
