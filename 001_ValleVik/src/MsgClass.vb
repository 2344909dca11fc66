''' <summary>
''' Live feed of the program (MClass). While started, a timer polls the Helios service through
''' DataClass for new events and commands after the last MsgID received and keeps the session
''' alive. Each exchange is reported through TaskEvent for the message monitor. The timer runs on
''' a pool thread, so handlers of TaskEvent and of DataClass's New*Received events must marshal
''' to the UI thread themselves.
''' </summary>
Public Class MsgClass

    Public Event TaskEvent(ByVal Direction As String, ByVal Task As String)
    Public Event Reconnecting(ByVal msg As String)
    Public Event MsgConnected()

    ''' <summary>
    ''' Polls between two session keep-alives.
    ''' </summary>
    Private Const KeepAliveTicks As Integer = 30

    Private TimerState As New TimerStateClass
    Private Ticks As Integer = 0
    Private Busy As Integer = 0

    Public Sub StartUpdateTcp()
        Try
            SyncLock TimerState
                If TimerState.Tmr Is Nothing Then
                    Ticks = 0
                    TimerState.Tmr = New System.Threading.Timer(AddressOf OnTimer, TimerState, TimerState.Interval, TimerState.Interval)
                End If
            End SyncLock
            RaiseEvent MsgConnected()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "StartUpdateTcp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stops the timer without waiting, since DataClass may call it from inside a poll.
    ''' </summary>
    Public Sub StopUpdateTcp()
        Try
            SyncLock TimerState
                If TimerState.Tmr IsNot Nothing Then
                    TimerState.Tmr.Dispose()
                    TimerState.Tmr = Nothing
                End If
            End SyncLock
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "StopUpdateTcp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' A task sent by the program (e.g. "RELOAD|SessionID|UNITS|ST210") goes to the monitor.
    ''' </summary>
    Public Sub NewTaskOut(ByVal Task As String)
        RaiseEvent TaskEvent("OUT", Task)
    End Sub

    Private Sub OnTimer(ByVal state As Object)
        ' A poll still running (or reconnecting) makes the next ticks skip.
        If Threading.Interlocked.Exchange(Busy, 1) = 1 Then Exit Sub
        Try
            If SClass.SessionID = String.Empty Then Exit Sub

            RaiseEvent TaskEvent("OUT", "EVENTS|" & DClass.LMsrID)
            Dim ev As DSHelios.EventsDataTable = DClass.GetEventsByMsgID()
            If ev IsNot Nothing Then RaiseEvent TaskEvent("IN", "EVENTS|" & ev.Rows.Count & "|" & DClass.LMsrID)

            RaiseEvent TaskEvent("OUT", "COMMANDS|" & DClass.LMseID)
            Dim cmd As DSHelios.CommandsDataTable = DClass.GetCommandsByMsgID()
            If cmd IsNot Nothing Then RaiseEvent TaskEvent("IN", "COMMANDS|" & cmd.Rows.Count & "|" & DClass.LMseID)

            Ticks += 1
            If Ticks >= KeepAliveTicks Then
                Ticks = 0
                RaiseEvent TaskEvent("OUT", "KEEPALIVE|" & SClass.SessionID)
                Dim alive As Boolean = DClass.KeepSessionAlive()
                RaiseEvent TaskEvent("IN", "KEEPALIVE|" & alive.ToString)
                If Not alive AndAlso Not IsAppClosing Then
                    RaiseEvent Reconnecting("Reconectando ao servidor de mensagens...")
                    If DClass.ReAuthenticate() Then RaiseEvent MsgConnected()
                End If
            End If
        Catch ex As Exception
            RaiseEvent TaskEvent("ERR", ex.Message)
        Finally
            Threading.Interlocked.Exchange(Busy, 0)
        End Try
    End Sub

End Class
