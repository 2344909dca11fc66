' Appends each MClass.TaskEvent to a text log while subscribed, stamping every entry with its
' direction, the current time and the task text. Start subscribes; Stop or closing the form
' unsubscribes. The handler moves to the UI thread before it touches the log. The form also hosts
' an embedded status window, which is built on first show, reused afterwards and driven from any
' thread by the show and hide methods.
Imports System.ComponentModel
Public Class FrmTcpMonitor
    ''' <summary>
    ''' Nothing until ShowProgressWindow first builds it, then reused; HideProgressWindow checks for
    ''' Nothing before using it.
    ''' </summary>
    Dim fStatusWnd As FrmStatusWnd
    Private Sub btnStart_Click(sender As Object, e As EventArgs) Handles BtnStart.Click
        Try
            ' One subscription however often Início is clicked, so Parar or closing ends it.
            RemoveHandler MClass.TaskEvent, AddressOf OnTask
            AddHandler MClass.TaskEvent, AddressOf OnTask
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' May be raised off the UI thread. In that case the call is queued with BeginInvoke so the
    ''' raiser does not wait, and the re-entered call then takes the append path.
    ''' </summary>
    Private Sub OnTask(ByVal Direction As String, ByVal Task As String)
        If TxtLog.InvokeRequired Then
            Dim d As New OnTaskCallBack(AddressOf OnTask)
            Me.BeginInvoke(d, New Object() {Direction, Task})
            Exit Sub
        End If
        ' Each entry ends in vbCrLf, so one event gives one log line shaped as direction, time and
        ' task joined by " : ".
        TxtLog.AppendText(Direction & " : " & Format(Date.Now, My.Resources.Resource.DateTimeFormatExt) & " : " & Task & vbCrLf)
    End Sub
    Private Sub btnStop_Click(sender As Object, e As EventArgs) Handles BtnStop.Click
        Try
            RemoveHandler MClass.TaskEvent, AddressOf OnTask
        Catch ex As Exception

        End Try
    End Sub
    Private Sub frmTcpMonitor_Closing(sender As Object, e As CancelEventArgs) Handles Me.Closing
        Try
            RemoveHandler MClass.TaskEvent, AddressOf OnTask
        Catch ex As Exception

        End Try
    End Sub
    Private Sub btnClear_Click(sender As Object, e As EventArgs) Handles BtnClear.Click
        Try
            TxtLog.Clear()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FrmTcpMonitor_DoubleClick(ByVal sender As Object, ByVal e As EventArgs) Handles Me.DoubleClick
    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                ' Invoke, unlike OnTask's BeginInvoke, blocks the caller until the window has been
                ' shown.
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel must be False before Parent is set, so the form can sit inside this
                    ' one as a child control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' This runs only when the window is first built, so Cancelled is subscribed a
                    ' single time.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Hiding before any show does nothing.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Sub Cancelled()
    End Sub

    ''' <summary>
    ''' Same signature as OnTask, so OnTask can re-invoke itself through this delegate.
    ''' </summary>
    Public Delegate Sub OnTaskCallBack(ByVal Direction As String, ByVal Task As String)

End Class
