' Switches a form into borderless full screen and back. Maximize saves the window state, border
' style, TopMost and bounds, then applies the full-screen settings. Restore writes the saved
' values back and clears IsMaximized. Exceptions are swallowed in every method.
Imports System.Windows.Forms

Public Class FormState
    Private winState As FormWindowState
    Private brdStyle As FormBorderStyle
    Private topMost As Boolean
    Private bounds As Rectangle
    Public IsMaximized As Boolean = False

    Public Sub Maximize(ByVal targetForm As Form)
        Try
            ' The flag stops a second Maximize from overwriting the saved values with full-screen
            ' ones.
            If (IsMaximized = False) Then
                IsMaximized = True
                ' Save current state
                Save(targetForm)
                targetForm.WindowState = FormWindowState.Maximized
                targetForm.FormBorderStyle = FormBorderStyle.None
                targetForm.TopMost = False
                WinApi.SetWinFullScreen(targetForm.Handle)
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Save(ByVal targetForm As Form)
        Try
            winState = targetForm.WindowState
            brdStyle = targetForm.FormBorderStyle
            topMost = targetForm.TopMost
            ' Restore reads all of the saved values.
            bounds = targetForm.Bounds
        Catch ex As Exception
        End Try
    End Sub
    Public Sub Restore(ByVal targetForm As Form)
        Try
            targetForm.WindowState = winState
            targetForm.FormBorderStyle = brdStyle
            targetForm.TopMost = topMost
            ' Bounds is written after WindowState so the saved rectangle applies to the restored,
            ' non-maximized window.
            targetForm.Bounds = bounds
            IsMaximized = False
        Catch ex As Exception
        End Try
    End Sub
End Class
