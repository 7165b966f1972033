''' <summary>
''' Exposes the user32 ShowWindow call and its minimize show state.
''' </summary>
Public Class Common

    Public Enum WindowStates
        SHOWMINIMIZED = 2
    End Enum

    Public Declare Function ShowWindow Lib "user32" (ByVal hWnd As IntPtr, ByVal nCmdShow As WindowStates) As Boolean

End Class
