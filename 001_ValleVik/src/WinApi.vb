' WinApi: the full-screen call FormState.Maximize makes, done with Windows Forms
' (no user32 calls here): the window takes the whole screen it stands on.
Public Class WinApi
    Public Shared Sub SetWinFullScreen(ByVal hwnd As IntPtr)
        Dim ctl As Control = Control.FromHandle(hwnd)
        If ctl IsNot Nothing Then ctl.Bounds = Screen.FromHandle(hwnd).Bounds
    End Sub
End Class
