' Queues incoming event rows and hands them to a BackgroundWorker. The form also switches tab
' pages from navigation-bar links and shows or hides an embedded status window from any thread.
' OnEventReceived enqueues each row under Tasks.SyncRoot and starts BWorker if it is idle. DoWork
' drains the queue and passes each row to UpdateInterface. RunWorkerCompleted raises
' ShowWindowPanel with the outcome and restarts the worker for rows that are still waiting. Tasks
' is shared by the UI and worker threads, and every enqueue and dequeue takes its SyncRoot.
Partial Public Class FrmUnidadesConfigST
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

    Public Delegate Sub UpdateInterfaceCallBack(ByVal dr As DSHelios.EventsRow)

    Public Delegate Sub ShowRuleWindowEventHandler()

    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

#End Region


#Region "Métodos de configuração"

    ''' <summary>
    ''' Only resets the tab control to the start page; UnID is not read here.
    ''' </summary>
    Public Sub GetUnitConfig(ByVal UnID As String)
        Try
            'Atualiza o Layout do Formulario
            XtraTabControl1.SelectedTabPage = TP_START
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub ClearUnitSettings()


    End Sub

#End Region


    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)


        Try
            ' A Nothing row is dropped without being queued or reported.
            If dr IsNot Nothing Then
                'Manda Processar a mensagem
                SyncLock Tasks.SyncRoot
                    Tasks.Enqueue(dr)
                    ' When the worker is already busy, the running DoWork loop rechecks Count and
                    ' picks up the new row, or RunWorkerCompleted starts a new run for it.
                    If Not BWorker.IsBusy Then
                        ' BackgroundWorker.ReportProgress throws unless WorkerReportsProgress is
                        ' True, and DoWork calls it, so the flag is set before each start.
                        BWorker.WorkerReportsProgress = True
                        BWorker.RunWorkerAsync()
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            ' Drains the queue until it is empty or cancellation is requested, so rows queued during the run
            ' are handled without a restart.
            While (Me.Tasks.Count > 0 And Not BWorker.CancellationPending)
                Try
                    ' The value passed is the queue length, not a percentage, and includes the row
                    ' about to be dequeued; with 3 rows queued it reports 3, then 2, then 1.
                    BWorker.ReportProgress(Me.Tasks.Count)
                    SyncLock Me.Tasks.SyncRoot
                        ' Dequeue runs under the same lock that OnEventReceived takes, so an
                        ' enqueue can't interleave with it.
                        Dim obj As Object = Me.Tasks.Dequeue
                        dr = CType(obj, DSHelios.EventsRow)
                    End SyncLock
                    ' Runs on the worker thread and outside the queue lock, so new rows can be
                    ' queued while a row is processed.
                    UpdateInterface(dr)
                Catch ex As Exception
                    ' A failing row is reported and skipped, and the loop moves on to the next
                    ' row; the box has no owner because this runs off the UI thread.
                    If bShowError Then
                        MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try
            End While
            ' Setting e.Cancel makes RunWorkerCompleted see e.Cancelled as True when the loop
            ' ended on a cancellation request.
            e.Cancel = BWorker.CancellationPending
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub

    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        ' An error takes precedence over cancellation when choosing the text sent to
        ' ShowWindowPanel.
        If e.Error IsNot Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)

        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        SyncLock Me.Tasks.SyncRoot
            ' Covers a row enqueued after DoWork's last Count check while IsBusy was still True;
            ' that row would otherwise wait for the next event. No restart happens after a
            ' cancellation.
            If Not e.Cancelled AndAlso Not BWorker.CancellationPending AndAlso Me.Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then
                BWorker.WorkerReportsProgress = True
                BWorker.RunWorkerAsync()
            End If
        End SyncLock
    End Sub

    Private Sub UpdateInterface(ByVal dr As DSHelios.EventsRow)

    End Sub


#Region "Navegação"
    ''' <summary>
    ''' Each navigation link handler only selects its matching tab page.
    ''' </summary>
    Private Sub NavBarItemEventos_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemEventos.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_Event
    End Sub

    Private Sub NavBarItemGSM_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSM.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_GSM
    End Sub

    Private Sub NavBarItemRede_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemRede.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_Network
    End Sub

    Private Sub NavBarItemRastreamento_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemRastreamento.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_Report
    End Sub

    Private Sub NavBarItemServico_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemServico.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_Service
    End Sub

    Private Sub NavBarItemControle_LinkClicked(ByVal sender As Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemControle.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_Control
    End Sub

#End Region


#Region "Janela de Status"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try

            ' Invoke blocks the calling thread until the UI thread runs this method again, where
            ' InvokeRequired is False.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else

                ' The status window is created once and then reused; the Cancelled handler is
                ' attached only here, so repeated calls don't subscribe it twice.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        ' A form must be non-top-level before another control can become its
                        ' Parent, so it can be embedded in this form.
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                    End With
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                ' Brought to front on every show so it stays above the tab content.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Unlike the handlers above, this message is not gated by bShowError.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Does nothing if the window was never shown; the instance is kept for the next
                ' ShowProgressWindow.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Target of fStatusWnd.Cancelled, subscribed when the status window is created.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
#End Region

End Class
