' Shows a per-repository kilometre report in a grid, lets the user mark rows and send odometer
' commands to the units of each marked repository, and keeps rows current from incoming events. On
' Shown the table is loaded through GetData, Pause is cleared and the form subscribes to
' DClass.NewEventReceived. Each event is queued in Tasks and drained by BWorker on a background
' thread, which passes it to UpdateGridControl to be applied on the UI thread. The subscription is
' removed when the form closes.
Imports DevExpress.XtraGrid

Public Class FrmQuilometragem
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Events waiting for the background worker. OnEventReceived fills it and BWorker_DoWork drains
    ''' it, and both touch it only under its SyncRoot.
    ''' </summary>
    Private Tasks As New Queue
    ''' <summary>
    ''' Starts True so that a worker run sleeps instead of applying events before dt exists. It is
    ''' cleared in Shown once GetData has run.
    ''' </summary>
    Private Pause As Boolean = True
    ''' <summary>
    ''' Table bound to the grid. GetData replaces it with a new table, so marks set on the old rows
    ''' are lost on refresh.
    ''' </summary>
    Private dt As DSHelios.KmReportDataTable

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Held for the whole DoWork loop, so two worker runs never drain the queue at the same time.
    ''' </summary>
    Private obj As New Object
    ''' <summary>
    ''' Created on the first ShowProgressWindow call and reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd


    Private Sub FrmQuilometragem_Load(sender As Object, e As EventArgs) Handles Me.Load

    End Sub

    ''' <summary>
    ''' Unsubscribing stops DClass from calling into this form after it has closed.
    ''' </summary>
    Private Sub FrmQuilometragem_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        RemoveHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
    End Sub

    ''' <summary>
    ''' The order matters: data is loaded and Pause cleared before subscribing, so queued events
    ''' always find a table to update. If anything before AddHandler throws, the form gets no live
    ''' updates.
    ''' </summary>
    Private Sub FrmQuilometragem_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            GetData()
            Pause = False
            AddHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        GetData()
    End Sub

    ''' <summary>
    ''' The odometer dialog only opens when at least one row is marked and the user confirms; the
    ''' confirmation defaults to No. The value entered in the dialog arrives through
    ''' OdometerChanged, and the handler is detached before the dialog is disposed.
    ''' </summary>
    Private Sub BtnCorrigirOdometro_Click(sender As Object, e As EventArgs) Handles BtnCorrigirOdometro.Click

        Try
            Dim hasSelected As Boolean = False
            For Each dr As DSHelios.KmReportRow In dt
                If dr.Selected = True Then
                    hasSelected = True
                    Exit For
                End If
            Next
            If hasSelected Then
                If hasSelected = True Then
                    If MessageBox.Show(Me, "Confirma esta operação?", _
                                               "Pedido de Confirmação", MessageBoxButtons.YesNo, _
                                               MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                        Dim f As New FrmQuilometragemOdom()
                        AddHandler f.OdometerChanged, AddressOf OdometerChanged
                        f.ShowDialog()
                        RemoveHandler f.OdometerChanged, AddressOf OdometerChanged
                        f.Dispose()

                    End If
                End If
            Else
                MessageBox.Show(Me, "Marque os itens que deseja editar antes de prosseguir.", "Mensagem ao Usuário")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Sends SetOdometer with the new value to every unit returned for each marked repository. ni
    ''' is overwritten on each pass, so only the last unit's result decides whether the row is
    ''' updated. On success the row is unmarked, Odometer takes the new value, Odometer2 is zeroed
    ''' and AcceptChanges leaves no pending edit.
    ''' </summary>
    Private Sub OdometerChanged(ByRef Odometer As Double)
        Try
            For Each dr As DSHelios.KmReportRow In dt
                If dr.Selected = True Then

                    Dim ni As DataClass.NewItemStruct
                    Dim OdomUnits As DSHelios.UnitsDataTable = DClass.GetRepositoryUnits(dr.RepositoryID)
                    For Each u As DSHelios.UnitsRow In OdomUnits
                        ni = DClass.NewCommand(CommandID.SetOdometer, u.UnitID, "", Odometer, "", "", "", "", _
                                               "", "", "", "", "")
                    Next

                    ' The row count check keeps a repository with no units from counting as
                    ' success, because ni would then still hold its default value. A failed row
                    ' stays marked.
                    If OdomUnits.Rows.Count > 0 AndAlso ni.ErrID = 0 Then
                        dr.Selected = False
                        dr.Odometer = Odometer
                        dr.Odometer2 = 0
                        dr.AcceptChanges()
                    End If
                End If
            Next
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "OdometerChanged", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Follows the same mark, confirm and per-unit command pattern as the odometer correction, but
    ''' sends ResetTripOdometer with no value. On success only Odometer2 is zeroed and Odometer is
    ''' left as it was.
    ''' </summary>
    Private Sub BtnZerarParcial_Click(sender As Object, e As EventArgs) Handles BtnZerarParcial.Click
        Try
            Dim hasSelected As Boolean = False
            For Each dr As DSHelios.KmReportRow In dt
                If dr.Selected = True Then
                    hasSelected = True
                    Exit For
                End If
            Next
            If Not hasSelected Then
                MessageBox.Show(Me, "Marque os itens que deseja editar antes de prosseguir.", "Mensagem ao Usuário")
            Else
                If MessageBox.Show(Me, "Confirma esta operação?", _
                                           "Pedido de Confirmação", MessageBoxButtons.YesNo, _
                                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    For Each dr As DSHelios.KmReportRow In dt
                        If dr.Selected = True Then

                            Dim ni As DataClass.NewItemStruct
                            Dim OdomUnits As DSHelios.UnitsDataTable = DClass.GetRepositoryUnits(dr.RepositoryID)
                            For Each u As DSHelios.UnitsRow In OdomUnits
                                ni = DClass.NewCommand(CommandID.ResetTripOdometer, u.UnitID, "", "", "", "", "", _
                                                       "", "", "", "", "", "")
                            Next

                            If OdomUnits.Rows.Count > 0 AndAlso ni.ErrID = 0 Then
                                dr.Selected = False
                                dr.Odometer2 = 0
                                dr.AcceptChanges()
                            End If
                            hasSelected = True
                        End If

                    Next
                End If
            End If

        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise they pass silently.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnZerarParcial", MessageBoxButtons.OK, _
                                                MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' With a grid filter active, the criteria are turned into a DataView RowFilter so that only
    ''' the rows visible under the filter take the check state. Without a filter, every row in dt is
    ''' set directly and committed.
    ''' </summary>
    Private Sub CheckEditAll_CheckStateChanged(sender As Object, e As EventArgs) Handles CheckEditAll.CheckStateChanged
        Try
            If Not IsNothing(Me.GridViewKm.ActiveFilterCriteria) Then
                Dim dv As New DataView(dt)
                dv.RowFilter = DevExpress.Data.Filtering.CriteriaToWhereClauseHelper.GetDataSetWhere(Me.GridViewKm.ActiveFilterCriteria)
                For Each drv As DataRowView In dv
                    Dim dr As DataRow = drv.Row
                    ' Writing through the grid view keeps the display in step. The row handle is
                    ' found by RepositoryID, the same value UpdateGridControl uses to find a row.
                    GridViewKm.SetRowCellValue(GridViewKm.LocateByValue("RepositoryID", dr.Item("RepositoryID")), colSelected, CheckEditAll.CheckState)
                Next
            Else
                For Each dr As DSHelios.KmReportRow In dt
                    dr.Selected = Me.CheckEditAll.Checked
                    dr.AcceptChanges()
                Next
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        Try
            GridControlKm.ShowPrintPreview()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Replaces dt with a fresh report, rebinds the grid and focuses the first row when there is
    ''' one. The wait cursor is reset in Finally even when loading fails.
    ''' </summary>
    Private Sub GetData()
        Try
            Cursor.Current = Cursors.WaitCursor
            dt = DClass.GetKmReport()
            KmReportBindingSource.DataSource = dt
            GridControlKm.RefreshDataSource()
            If dt.Rows.Count > 0 Then Me.GridViewKm.FocusedRowHandle = 0
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, _
                                                MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub OnEventReceived(ByVal drEv As DSHelios.EventsRow)
        Try
            SyncLock Tasks.SyncRoot
                Tasks.Enqueue(drEv)
                ' A new run starts only when the worker is idle. Otherwise the running loop, or
                ' the restart when it completes, picks up the queued event.
                If Not BWorker.IsBusy Then
                    ' Progress reporting is switched on before each run, although the
                    ' ProgressChanged handler does nothing.
                    BWorker.WorkerReportsProgress = True
                    BWorker.RunWorkerAsync()
                End If
            End SyncLock

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "OnEventReceived", MessageBoxButtons.OK, _
                                                MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a background thread and loops while events remain. While Pause is set, each pass
    ''' sleeps one second without dequeuing, so events wait rather than being dropped.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            While Tasks.Count > 0 And Not e.Cancel
                Try
                    If Not Pause Then
                        Dim drEv As DSHelios.EventsRow
                        SyncLock Tasks.SyncRoot
                            drEv = Tasks.Dequeue
                        End SyncLock
                        ' From this thread, UpdateGridControl posts the work with BeginInvoke and
                        ' returns at once, so the loop can dequeue the next event before the last
                        ' one is applied. Posted calls still run on the UI thread in the order
                        ' they were queued.
                        UpdateGridControl(drEv)
                    Else
                        Threading.Thread.Sleep(1000)
                    End If
                Catch ex As Exception
                    If bShowError Then MessageBox.Show(Me, ex.ToString, "ProcessTasks", MessageBoxButtons.OK, _
                                                        MessageBoxIcon.Error)
                End Try
            End While
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub

    ''' <summary>
    ''' Reports the outcome through ShowWindowPanel, then starts a new run if events arrived after
    ''' DoWork last saw an empty queue. OnEventReceived found the worker busy then and did not start
    ''' one.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        SyncLock Tasks.SyncRoot
            If Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then BWorker.RunWorkerAsync()
        End SyncLock
    End Sub

    Public Delegate Sub UpdateGridControlCallBack(ByVal drEv As DSHelios.EventsRow)
    ''' <summary>
    ''' Events whose RepositoryID has no row in dt are ignored. EventID 906 sets the GSM or SAT
    ''' status to 1 and any other event sets it to 2; any other MsgType leaves both unchanged. Only
    ''' events whose MsgSource is UNIT copy the odometers and may move GPSDate forward.
    ''' </summary>
    Private Sub UpdateGridControl(ByVal drEv As DSHelios.EventsRow)
        Try
            If Me.GridControlKm.InvokeRequired Then
                Dim d As New UpdateGridControlCallBack(AddressOf UpdateGridControl)
                Me.BeginInvoke(d, New Object() {drEv})
            Else
                Dim gpsDateOrig As Long
                SyncLock Me.GridViewKm
                    Dim dr As DSHelios.KmReportRow = dt.FindByRepositoryID(drEv.RepositoryID)
                    If dr IsNot Nothing Then
                        dr.Repository = drEv.Repository
                        ' With no stored date, the baseline is 0 ticks, so the first event with a
                        ' valid fix always sets GPSDate.
                        If dr.IsGPSDateNull Then
                            gpsDateOrig = 0
                        Else
                            gpsDateOrig = dr.GPSDate.Ticks
                        End If
                        If drEv.EventID = 906 Then
                            If drEv.MsgType = "GSM" Then
                                dr.GSMStatus = 1
                            ElseIf drEv.MsgType = "SAT" Then
                                dr.SATStatus = 1
                            End If
                        Else
                            If drEv.MsgType = "GSM" Then
                                dr.GSMStatus = 2
                            ElseIf drEv.MsgType = "SAT" Then
                                dr.SATStatus = 2
                            End If
                        End If

                        If drEv.MsgSource = "UNIT" Then
                            dr.Odometer = drEv.Odometer
                            dr.Odometer2 = drEv.Odometer2
                            ' GPSDate moves only forward and only for a valid fix: latitude and
                            ' longitude present and non-zero, and GPSStatus equal to 1. For
                            ' example, an event older than the stored date changes the odometers
                            ' but keeps the stored date.
                            If drEv.GPSDate.Ticks > gpsDateOrig AndAlso Not drEv.IsLatitudeNull AndAlso Not _
                                drEv.IsLongitudeNull AndAlso drEv.GPSStatus = 1 AndAlso drEv.Latitude <> _
                                0 AndAlso drEv.Longitude <> 0 Then
                                dr.GPSDate = drEv.GPSDate
                            End If
                        End If
                        dr.AcceptChanges()
                        Me.GridControlKm.RefreshDataSource()
                    End If
                End SyncLock
                ' Lets the grid repaint between updates when many events are posted in a row.
                Application.DoEvents()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, _
                                                MessageBoxIcon.Error)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    ''' <summary>
    ''' Marshals to the UI thread with a blocking Invoke. On first use it builds the status window
    ''' as a borderless, non-top-level child placed inside this form and wires its Cancelled event.
    ''' Later calls only refresh its caption and description and bring it to the front.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only hides the status window and keeps it for reuse; when no window was ever created it does
    ''' nothing.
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

    Private Sub Cancelled()

    End Sub

End Class
