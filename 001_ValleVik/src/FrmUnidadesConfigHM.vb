''' <summary>
''' Shows one unit's configuration and reloads it when a matching event arrives from the shared
''' ModMain.DClass event source. Load creates the Tasks queue and subscribes OnEventReceived;
''' closing sets MeClosing, unsubscribes and asks the worker to cancel. OnEventReceived queues each
''' incoming EventsRow and starts BWorker if it is idle. DoWork drains the queue through
''' UpdateInterface, which calls GetUnitConfig for rows about the displayed unit with EventID 908.
''' GetUnitConfig clears the controls and shows a progress overlay; these helpers marshal themselves
''' to the UI thread, so they may be called from the worker.
''' </summary>
Public Class FrmUnidadesConfigHM
    ''' <summary>
    ''' Set by GetUnitConfig; UpdateInterface compares each incoming event row's UnitID against it
    ''' to decide whether to reload.
    ''' </summary>
    Private UnitID As String = String.Empty
    Private RepositoryID As Integer

    Private rvs As DataClass.NewItemStruct

    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow


    Private dti As DSHelios.UnitDevicesDataTable
    Private dri As DSHelios.UnitDevicesRow

    Private Par1 As String = String.Empty
    Private Par2 As String = String.Empty
    Private Par3 As String = String.Empty
    Private Par4 As String = String.Empty
    Private Par5 As String = String.Empty

#Region "Events"
    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRuleWindow()
#End Region

#Region "Delegates"
    Public Delegate Sub UpdateInterfaceCallBack(ByVal dr As DSHelios.EventsRow)
#End Region

#Region "Background Worker Threads"

    ''' <summary>
    ''' Queue of EventsRow shared by the thread that raises NewEventReceived and the BWorker thread.
    ''' Every enqueue, every dequeue and the restart check in RunWorkerCompleted lock its SyncRoot.
    ''' </summary>
    Private Tasks As Queue
    Private dt As DSHelios.EventsDataTable
    ''' <summary>
    ''' Holds the row the worker dequeued most recently; it is overwritten on each loop pass.
    ''' </summary>
    Private dr As DSHelios.EventsRow
    ''' <summary>
    ''' Set in FormClosing so that RunWorkerCompleted does not start another worker run on a closing
    ''' form.
    ''' </summary>
    Private MeClosing As Boolean = False
#End Region

#Region "Form Events"
    Private Sub FrmUnidadesConfigEasy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            TabCtrlConfig.SelectedTabPage = TabPageIdentificacao

            ' The queue must exist before the handler is added, because OnEventReceived locks
            ' Tasks.SyncRoot as soon as any event arrives.
            Tasks = New Queue
            AddHandler ModMain.DClass.NewEventReceived, AddressOf Me.OnEventReceived
        Catch Ex As Exception

        End Try

    End Sub
    Private Sub FrmUnidadesConfigEasy_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            MeClosing = True

            ' Removing the handler with the same AddressOf detaches the form, so the shared DClass
            ' stops calling into it after close.
            RemoveHandler ModMain.DClass.NewEventReceived, AddressOf Me.OnEventReceived

            ' CancelAsync only sets CancellationPending; DoWork sees it at its next loop check,
            ' after the row in progress has finished.
            If BWorker.IsBusy Then
                BWorker.CancelAsync()
            End If
        Catch Ex As Exception

        End Try
    End Sub


#End Region

#Region "Connection"
    ''' <summary>
    ''' Can run on the UI thread or on the worker thread through UpdateInterface. The Finally block
    ''' hides the progress window on both success and failure.
    ''' </summary>
    Public Sub GetUnitConfig(ByVal UnID As String)
        Try


            ClearUnitSettings()

            ShowProgressWindow("Aguarde", "Recuperando dados...")

            Me.UnitID = UnID

            ' Fetches the configuration table for this unit from the shared DClass.
            dtu = ModMain.DClass.GetUnitConfig(Me.UnitID)
            For Each dru In dtu
            Next

        Catch ex As Exception
            ' Error windows and message boxes appear only when bShowError is set; otherwise the
            ' exception is swallowed.
            If bShowError Then
                HideProgressWindow()
                ShowErrorWindow("GetUnitConfig", My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            End If
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitConfig", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub ClearUnitSettings()
        Try
            ' When called off the UI thread, Invoke blocks until the UI thread has run this
            ' method. The Return keeps the controls from also being touched on the calling thread.
            If Me.InvokeRequired Then
                Me.Invoke(New MethodInvoker(AddressOf ClearUnitSettings))
                Return
            End If
            RadGpsDesabilitado.Checked = False
            RadGpsLocation.Checked = False
            RadGpsNmea.Checked = False

            RadHodCalcDesabilitado.Checked = False
            RadHodCalcServidor.Checked = False

            RadRasAngulo.Checked = False
            RadRasDesabilitado.Checked = False
            RadRasIntervalo.Checked = False

            TxtSenha.Clear()
            TxtSrvIP.Clear()
            TxtUnitID.Clear()

            ' Resetting to Minimum rather than a fixed number keeps Value inside the
            ' Minimum..Maximum range, which NumericUpDown enforces by throwing.
            NudGpsCaptura.Value = NudGpsCaptura.Minimum
            NudGpsDop.Value = NudGpsDop.Minimum
            NudGpsGravacao.Value = NudGpsGravacao.Minimum
            NudGpsPrecisao.Value = NudGpsPrecisao.Minimum

            NudRasAngulo.Value = NudRasAngulo.Minimum
            NudRasDistancia.Value = NudRasDistancia.Minimum
            NudRasEmergencia.Value = NudRasEmergencia.Minimum
            NudRasMovimento.Value = NudRasMovimento.Minimum
            NudRasParado.Value = NudRasParado.Minimum

            NudVelocidade.Value = NudVelocidade.Minimum

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region


#Region "Config Set & Get"


    Private Sub BtnSetSenha_Click(sender As Object, e As System.EventArgs) Handles BtnSetSenha.Click

    End Sub

    Private Sub BtnGetSenha_Click(sender As Object, e As System.EventArgs) Handles BtnGetSenha.Click

    End Sub

    Private Sub BtnSetGps_Click(sender As System.Object, e As System.EventArgs) Handles BtnSetGps.Click

    End Sub

    Private Sub BtnGetGps_Click(sender As System.Object, e As System.EventArgs) Handles BtnGetGps.Click

    End Sub


    Private Sub BtnSetRastreamento_Click(sender As System.Object, e As System.EventArgs) Handles BtnSetRastreamento.Click

    End Sub

    Private Sub BtnGetRastreamento_Click(sender As System.Object, e As System.EventArgs) Handles BtnGetRastreamento.Click

    End Sub

    Private Sub BtnSetVelocidade_Click(sender As System.Object, e As System.EventArgs) Handles BtnSetVelocidade.Click

    End Sub

    Private Sub BtnGetVelocidade_Click(sender As System.Object, e As System.EventArgs) Handles BtnGetVelocidade.Click

    End Sub

    Private Sub BtnHodCalculo_Click(sender As System.Object, e As System.EventArgs) Handles BtnHodCalculo.Click

    End Sub
    Private Sub BtnSetServidor_Click(sender As System.Object, e As System.EventArgs) Handles BtnSetServidor.Click

    End Sub

    Private Sub BtnGetServidor_Click(sender As System.Object, e As System.EventArgs) Handles BtnGetServidor.Click

    End Sub

#End Region

#Region "Worker Thread"
    ''' <summary>
    ''' Runs on whatever thread raises NewEventReceived, and rows that are Nothing are ignored. If
    ''' three rows arrive while the worker is busy, all three are queued and the running loop drains
    ''' them.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            If Not dr Is Nothing Then

                SyncLock Me.Tasks.SyncRoot
                    Me.Tasks.Enqueue(dr)

                    If Not Me.BWorker.IsBusy Then
                        ' Must be set before RunWorkerAsync, since ReportProgress in DoWork throws
                        ' if progress reporting is disabled.
                        BWorker.WorkerReportsProgress = True
                        BWorker.RunWorkerAsync()
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try
    End Sub

    Private obj As New Object
    ''' <summary>
    ''' Runs on a thread-pool thread. The lock on obj keeps two runs from draining the queue at the
    ''' same time.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            ' Drains every queued event in one run and stops when the queue is empty or
            ' cancellation is requested.
            While Tasks.Count > 0 And Not BWorker.CancellationPending
                Try
                    ' Reports how many rows remain, including the one about to be taken: with 3
                    ' queued, the first pass reports 3 and the last reports 1.
                    BWorker.ReportProgress(Tasks.Count)
                    Dim o As Object
                    SyncLock Tasks.SyncRoot
                        ' Dequeue happens under the same lock as Enqueue, so a row added
                        ' concurrently is never lost.
                        o = Tasks.Dequeue
                        dr = o
                    End SyncLock

                    ' Called on the worker thread, so any UI work it triggers must go through the
                    ' Invoke-based helpers.
                    UpdateInterface(dr)
                Catch ex As Exception
                    ' The exception is caught per row, so one failing row does not stop the rest
                    ' of the queue from draining.
                    If bShowError Then MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End While
            ' Setting e.Cancel makes RunWorkerCompleted report Cancelled instead of OK.
            If BWorker.CancellationPending Then e.Cancel = True
        End SyncLock
    End Sub
    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub
    ''' <summary>
    ''' Reports the run's outcome through ShowWindowPanel, checking in this order: the error
    ''' message, then the cancellation text, otherwise "OK".
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If Not e.Error Is Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        ' Rows queued after the last loop check are picked up by a new run.
        SyncLock Tasks.SyncRoot
            ' The IsBusy check avoids calling RunWorkerAsync on a worker that is already running,
            ' which would throw.
            If Not MeClosing AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then
                BWorker.RunWorkerAsync()
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Only rows whose UnitID matches the displayed unit and whose EventID is 908 trigger a reload.
    ''' A row for the same unit with any other EventID is ignored.
    ''' </summary>
    Private Sub UpdateInterface(ByVal dr As DSHelios.EventsRow)
        Try

            If dr.UnitID = Me.UnitID Then
                If dr.EventID = 908 Then
                    GetUnitConfig(dr.UnitID)
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Suporte"
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' Marshals to the UI thread with the arguments packed into an object array. The status window
    ''' is created once as a child of this form and reused, so its Cancelled handler is attached
    ''' only once.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        ' A form must stop being top-level before its Parent can be set to another
                        ' control; otherwise assigning Parent throws.
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                        AddHandler .Cancelled, AddressOf Cancelled
                    End With
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Does nothing if ShowProgressWindow has never created the status window.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Receives the status window's Cancelled event, which ShowProgressWindow subscribes when it
    ''' creates the window.
    ''' </summary>
    Private Sub Cancelled()

    End Sub

#End Region

End Class
