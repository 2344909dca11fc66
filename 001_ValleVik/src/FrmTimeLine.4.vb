' Drives the day timeline screen: it loads one day's schedules and their stops, shows them per
' route and as a flat per-stop list in a time-window grid, and serves the New, Delete and Print
' commands. A date change goes through GetDayScheduleAsync, which passes the load to the UI
' thread; GetDaySchedule then fills DSTimeLine, builds the flat Schedule2 table and calls
' Recalcular. SetFilter limits the time grid to a window of hours around the current clock time on
' the chosen day. It runs again when the spin editors, a column filter or the clock minute
' changes. Incoming event rows are queued and handled one at a time by a BackgroundWorker through
' UpdateInfo.
Imports Helios
Imports System.Threading
Partial Public Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Highlights only the focused row of the route grid, and only in the listed columns, so any
    ''' other columns keep their own styling. Errors are swallowed so one bad cell does not stop the
    ''' grid from painting.
    ''' </summary>
    Private Sub GridViewSchedule_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewSchedule.RowCellStyle
        Try
            If e.RowHandle = GridViewSchedule.FocusedRowHandle AndAlso _
                (e.Column.Name = colScheduleID.Name Or _
                e.Column.Name = colRouteID.Name Or _
                e.Column.Name = colRoute.Name Or _
                e.Column.Name = colRepositoryID.Name Or _
                e.Column.Name = colRepository.Name Or _
                e.Column.Name = colTime.Name Or _
                e.Column.Name = colSize.Name Or _
                e.Column.Name = colLength.Name Or _
                e.Column.Name = colTypeID.Name Or _
                e.Column.Name = colType.Name Or _
                e.Column.Name = colTaskNumber.Name Or _
                e.Column.Name = colProgress.Name) Then

                e.Appearance.BackColor = Color.LightSteelBlue
                e.Appearance.BackColor2 = Color.SlateGray
                e.Appearance.ForeColor = Color.White
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Unlike the route grid, the time grid highlights every column of the focused row, reading the
    ''' focused handle from the view that raised the event.
    ''' </summary>
    Private Sub GridViewSchedule2_RowCellStyle(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewSchedule2.RowCellStyle
        Try
            Dim view As DevExpress.XtraGrid.Views.Grid.GridView = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView)
            If e.RowHandle = view.FocusedRowHandle Then
                e.Appearance.BackColor = Color.LightSteelBlue
                e.Appearance.BackColor2 = Color.SlateGray
                e.Appearance.ForeColor = Color.White
                e.Appearance.GradientMode = Drawing2D.LinearGradientMode.Vertical
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Any change to a column filter rebuilds the whole filter, because SetFilter combines the time
    ''' window with every other column's filter. The IsInitializing guard skips this while the form
    ''' is being set up.
    ''' </summary>
    Private Sub GridViewSchedule2_ColumnFilterChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GridViewSchedule2.ColumnFilterChanged
        If Me.IsInitializing = False Then SetFilter()
    End Sub

    ''' <summary>
    ''' SpinEdit1 holds the hours before the current time that the time grid shows, so a change
    ''' moves the start of the window.
    ''' </summary>
    Private Sub SpinEdit1_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit1.EditValueChanged
        If Me.IsInitializing = False Then SetFilter()
    End Sub

    ''' <summary>
    ''' SpinEdit2 holds the hours after the current time that the time grid shows.
    ''' </summary>
    Private Sub SpinEdit2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles SpinEdit2.EditValueChanged
        If Me.IsInitializing = False Then SetFilter()
    End Sub

#Region "Métodos Públicos"
    ''' <summary>
    ''' Used as the WizardDone handler, so finishing the new-schedule wizard jumps to that
    ''' schedule's day. The date is read back from the editor, and the load runs only if the editor
    ''' really holds the requested day. An invalid date throws in the Date constructor and is
    ''' swallowed, which loads nothing.
    ''' </summary>
    Public Sub ShowScheduleDate(ByVal ano As Integer, ByVal mes As Integer, ByVal dia As Integer)
        Try
            DateEditDay.EditValue = New Date(ano, mes, dia)
            Dim d As Date = Convert.ToDateTime(DateEditDay.EditValue)
            If d.Year = ano And d.Month = mes And d.Day = dia Then
                GetDayScheduleAsync()
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Métodos Move"

    ''' <summary>
    ''' ScheduleDate is stored as yyyyMMdd text for the data calls and the reason window. The new
    ''' thread only hands GetDaySchedule back to the UI thread with BeginInvoke, so the load runs
    ''' after the current UI message has finished.
    ''' </summary>
    Private Sub GetDayScheduleAsync()
        Try
            If DateEditDay.EditValue IsNot Nothing Then
                ScheduleDate = Convert.ToDateTime(DateEditDay.EditValue).ToString("yyyyMMdd")
                GridViewSchedule.GroupPanelText = String.Format("Lista de Cronogramas do dia {0:dd/MM/yyyy}", Convert.ToDateTime(DateEditDay.EditValue))

                Dim oThread As New System.Threading.Thread(AddressOf GetDaySchedule)
                oThread.Start()
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Runs twice per load. On the worker thread, InvokeRequired is true, so it only posts itself.
    ''' On the UI thread it does the work. The navigation controls stay disabled during the load so
    ''' a second date change cannot start a parallel reload.
    ''' </summary>
    Private Sub GetDaySchedule()
        Try
            If Me.InvokeRequired Then
                Dim d As New GetDayScheduleCallBack(AddressOf GetDaySchedule)
                Me.BeginInvoke(d)
            Else
                Cursor.Current = Cursors.WaitCursor
                ShowProgressWindow("Aguarde", "Recuperando dados...")
                BtnOntem.Enabled = False
                BtnAmanha.Enabled = False
                DateEditDay.Enabled = False
                BtnAtualizar.Enabled = False

                ' Today's date is built without a time part, so it compares cleanly with the
                ' editor's date. Only today keeps TmrRecalculo running. For example, viewing
                ' yesterday sets Anterior and stops the timer.
                Dim d1 As Date = Convert.ToDateTime(DateEditDay.EditValue)
                Dim d2 As New Date(Now.Year, Now.Month, Now.Day)
                If d1 = d2 Then
                    Periodo = PeriodoEnum.Hoje
                    TmrRecalculo.Enabled = True
                ElseIf d1 < d2 Then
                    Periodo = PeriodoEnum.Anterior
                    TmrRecalculo.Enabled = False
                ElseIf d1 > d2 Then
                    Periodo = PeriodoEnum.Posterior
                    TmrRecalculo.Enabled = False
                End If

                ' GetDaySchedule2 reads DSTimeLine, so the dataset must be replaced before the
                ' time grid is bound.
                DSTimeLine.Clear()
                DSTimeLine = DClass.GetSchedulesByDate(ScheduleDate)
                GridControlSchedule.DataSource = DSTimeLine.Schedule
                GridControlSchedule2.DataSource = GetDaySchedule2()
                Recalcular()
                BtnOntem.Enabled = True
                BtnAmanha.Enabled = True
                DateEditDay.Enabled = True
                BtnAtualizar.Enabled = True
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetDaySchedule", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The worker-thread pass skips this, because it still sees InvokeRequired. This leaves
            ' the progress window open until the UI-thread pass finishes.
            If Not Me.InvokeRequired Then HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Flattens the day into one Schedule2 row per stop by pairing each schedule with its items by
    ''' ScheduleID. The nested loops cost schedules × items comparisons. Times go through
    ''' ConvertScheduleDateTime, but Hour is taken from the raw FixedArrivalTime. Nullable source
    ''' values (RouteID and the real times) are set only when present and stay null otherwise. Both
    ''' status fields start as None.
    ''' </summary>
    Private Function GetDaySchedule2() As DSHelios.Schedule2DataTable
        Try
            Dim dtS As DSTimeLine.ScheduleDataTable = DSTimeLine.Schedule
            Dim dtSI As DSTimeLine.ScheduleItemDataTable = DSTimeLine.ScheduleItem
            Dim dt As New DSHelios.Schedule2DataTable
            Dim dr As DSHelios.Schedule2Row
            For Each mdr As DSTimeLine.ScheduleRow In dtS.Rows
                For Each mdrItem As DSTimeLine.ScheduleItemRow In dtSI.Rows
                    If mdrItem.ScheduleID <> mdr.ScheduleID Then Continue For
                    dr = dt.NewSchedule2Row
                    dr.Hour = Hour(mdrItem.FixedArrivalTime)
                    dr.ScheduleID = mdr.ScheduleID
                    If mdr.IsRouteIDNull = False Then dr.RouteID = mdr.RouteID
                    dr.Route = mdr.Route
                    dr.RepositoryID = mdr.RepositoryID
                    dr.Repository = mdr.Repository
                    dr.ReferenceID = mdrItem.ReferenceID
                    dr.Reference = mdrItem.Reference
                    dr.SequenceID = mdrItem.SequenceID
                    dr.Latitude = mdrItem.Latitude
                    dr.Longitude = mdrItem.Longitude
                    dr.Distance = mdrItem.Distance
                    dr.DrivingTime = mdrItem.DrivingTime
                    dr.FixedArrivalTime = ConvertScheduleDateTime(mdrItem.FixedArrivalTime)
                    If mdrItem.IsRealArrivalTimeNull = False Then dr.RealArrivalTime = ConvertScheduleDateTime(mdrItem.RealArrivalTime)
                    dr.FixedStoppedTime = mdrItem.FixedStoppedTime
                    If mdrItem.IsRealStoppedTimeNull = False Then dr.RealStoppedTime = mdrItem.RealStoppedTime
                    dr.FixedDepartureTime = ConvertScheduleDateTime(mdrItem.FixedDepartureTime)
                    If mdrItem.IsRealDepartureTimeNull = False Then dr.RealDepartureTime = ConvertScheduleDateTime(mdrItem.RealDepartureTime)
                    dr.ArrivalDelayReasonID = mdrItem.ArrivalDelayReasonID
                    dr.ArrivalDelayReason = mdrItem.ArrivalDelayReason
                    dr.DepartureDelayReasonID = mdrItem.DepartureDelayReasonID
                    dr.DepartureDelayReason = mdrItem.DepartureDelayReason
                    dr.ArrivalStatus = EnumTimeLineStatus.None
                    dr.DepartureStatus = EnumTimeLineStatus.None
                    dt.Rows.Add(dr)

                Next
            Next

            ' The rows are merged into the shared DSHelios.Schedule2 table rather than returned
            ' directly, so the grid stays bound to the same table across reloads.
            DSHelios.Schedule2.Clear()
            DSHelios.Schedule2.Merge(dt)
            ' The loaded rows are the saved ones, which a delay reason the service refuses goes back to.
            DSHelios.Schedule2.AcceptChanges()
            ' The time window is applied before the table goes back to the caller, so the grid
            ' never shows the unfiltered day.
            SetFilter()
            Return DSHelios.Schedule2

        Catch ex As Exception
            ' On failure the caller binds Nothing, which leaves the time grid empty.
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            Return Nothing
        End Try

    End Function

    ''' <summary>
    ''' Each reason list goes into two combo editors, one for each grid that edits delay reasons.
    ''' Items are added to whatever the combos already hold.
    ''' </summary>
    Private Sub GetDelayReasons()
        Try
            dta = DClass.GetSchedulesArrivalDelayReasons
            For Each mDR As DSHelios.LogisticsScheduleArrivalDelayReasonsRow In dta
                RepositoryItemCboArrival.Items.Add(New ArrivalDelayReasonClass(mDR.ArrivalDelayReasonID, mDR.ArrivalDelayReason))
                RepositoryItemCboArrival2.Items.Add(New ArrivalDelayReasonClass(mDR.ArrivalDelayReasonID, mDR.ArrivalDelayReason))
            Next

            dtd = DClass.GetSchedulesDepartureDelayReasons
            For Each mDR As DSHelios.LogisticsScheduleDepartureDelayReasonsRow In dtd
                RepositoryItemCboDeparture.Items.Add(New DepartureDelayReasonClass(mDR.DepartureDelayReasonID, mDR.DepartureDelayReason))
                RepositoryItemCboDeparture2.Items.Add(New DepartureDelayReasonClass(mDR.DepartureDelayReasonID, mDR.DepartureDelayReason))
            Next

        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Métodos de Comando"
    ''' <summary>
    ''' The per-stop dialog gets this form through SetNew. On any other tab a new schedule is
    ''' created through the wizard instead.
    ''' </summary>
    Private Sub Novo()
        Try
            ' On the stops tab, Novo adds a stop to the schedule shown there.
            If XtraTabControlMain.SelectedTabPage Is XtraTabPageDetail Then
                Dim frmPDR As New FrmTimeLineNewPDR
                frmPDR.SetNew(Me)
                frmPDR.ShowDialog(Me)
                Exit Sub
            End If
            Dim frmSW As New FrmTimeLineNewWzd
            ' The handler is attached only while the modal wizard is open. It is removed after
            ' ShowDialog returns, so the closed wizard keeps no link to this form.
            AddHandler frmSW.WizardDone, AddressOf ShowScheduleDate
            frmSW.ShowDialog()
            RemoveHandler frmSW.WizardDone, AddressOf ShowScheduleDate
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Novo", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Excluir()
        Try
            ' The guard checks the route grid's focus on every tab. The ID itself then comes from
            ' the grid or label of the tab in use.
            If GridViewSchedule.FocusedRowHandle > -1 Then
                If MessageBox.Show(Me, "Confirma a exclusão desse cronograma?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                    Dim scheduleid As Integer
                    Select Case XtraTabControlMain.SelectedTabPage.Name
                        Case "XtraTabPageRoute"
                            scheduleid = GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colScheduleID)
                        Case "XtraTabPageTime"
                            scheduleid = GridViewSchedule2.GetRowCellValue(GridViewSchedule2.FocusedRowHandle, colTScheduleID)
                        Case "XtraTabPageDetail"
                            scheduleid = CInt(LblScheduleID.Text)
                    End Select
                    ' The day is reloaded only when the delete reports success. Otherwise the
                    ' grids keep their current rows.
                    If DClass.DelSchedule(scheduleid) Then GetDayScheduleAsync()
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Excluir", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only the route and time tabs have a print preview; on the detail tab this does nothing.
    ''' </summary>
    Private Sub Imprimir()
        Try
            Select Case XtraTabControlMain.SelectedTabPage.Name
                Case "XtraTabPageRoute"
                    GridControlSchedule.ShowPrintPreview()
                Case "XtraTabPageTime"
                    GridControlSchedule2.ShowPrintPreview()
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    Private Sub ShowTimeLineReason()
        ' Passes the yyyyMMdd ScheduleDate set by the last load, not the editor's current value.
        RaiseEvent ShowTimeLineReasonWindow(ScheduleDate)
    End Sub

    ''' <summary>
    ''' Shows the stops of the focused route schedule by filtering the shared ScheduleItem default
    ''' view. For ScheduleID 42 the filter is "ScheduleID = 42". GetDaySchedule2 walks the table
    ''' rows, not this view, so the filter does not limit the flat list.
    ''' </summary>
    Private Sub ShowDetails()
        Try
            Dim dr As DSTimeLine.ScheduleRow = GridViewSchedule.GetDataRow(GridViewSchedule.FocusedRowHandle)
            If dr IsNot Nothing Then
                LblRota.Text = dr.Route
                LblUnidade.Text = dr.Repository
                LblScheduleID.Text = dr.ScheduleID
                DSTimeLine.ScheduleItem.DefaultView.RowFilter = "ScheduleID = " & dr.ScheduleID
                GridControlScheduleItem.DataSource = DSTimeLine.ScheduleItem.DefaultView
                ' The first stop gets focus only when the filter matched rows, because a handle of
                ' 0 on an empty view points at no row.
                If DSTimeLine.ScheduleItem.DefaultView.Count > 0 Then GridViewScheduleItem.FocusedRowHandle = 0
            Else
                GridControlScheduleItem.DataSource = Nothing
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Does the same as ShowDetails, but takes the schedule from the focused row of the time grid.
    ''' </summary>
    Private Sub ShowDetails2()
        Try
            Dim dr As DSHelios.Schedule2Row = GridViewSchedule2.GetDataRow(GridViewSchedule2.FocusedRowHandle)
            If dr IsNot Nothing Then
                LblRota.Text = dr.Route
                LblUnidade.Text = dr.Repository
                LblScheduleID.Text = dr.ScheduleID
                DSTimeLine.ScheduleItem.DefaultView.RowFilter = "ScheduleID = " & dr.ScheduleID
                GridControlScheduleItem.DataSource = DSTimeLine.ScheduleItem.DefaultView
                If DSTimeLine.ScheduleItem.DefaultView.Count > 0 Then GridViewScheduleItem.FocusedRowHandle = 0
            Else
                GridControlScheduleItem.DataSource = Nothing
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The Static variable keeps its value between calls and starts at the minute of the first
    ''' call. The clock label changes on every call, but the filter is rebuilt only when the minute
    ''' changes, for example from 10:15:59 to 10:16:00, so the window slides forward once a minute.
    ''' </summary>
    Private Sub SetHour()
        Static bAux As Integer = Now.Minute
        Try
            LblHora.Text = Date.Now.ToString("HH:mm:ss")
            If bAux <> Now.Minute Then
                SetFilter()
                bAux = Now.Minute
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Rebuilds the time grid's whole filter each time. The arrival-time column always gets the
    ''' current window instead of any filter set on it. Every other column's own filter is joined
    ''' with AND.
    ''' </summary>
    Private Sub SetFilter()
        Try
            Dim sFilter As String = ""
            For Each cCol As DevExpress.XtraGrid.Columns.GridColumn In GridViewSchedule2.Columns
                If cCol.Name = "colTFixedArrivalTime" Then
                    ' The window is centred on the current clock time but placed on the selected
                    ' day. At 14:30 with SpinEdit1 = 2 and SpinEdit2 = 3, it covers 12:30 to 17:30
                    ' of that day.
                    Dim da As New Date(Convert.ToDateTime(DateEditDay.EditValue).Year, Convert.ToDateTime(DateEditDay.EditValue).Month, Convert.ToDateTime(DateEditDay.EditValue).Day, Now.Hour, Now.Minute, Now.Second)
                    Dim hor1 As String = DateAdd(DateInterval.Hour, Convert.ToDouble(-SpinEdit1.Value), da)
                    Dim hor2 As String = DateAdd(DateInterval.Hour, Convert.ToDouble(SpinEdit2.Value), da)
                    If sFilter.Length > 0 Then sFilter &= " AND "
                    sFilter &= String.Format("[FixedArrivalTime] >= '{0}' AND [FixedArrivalTime] <= '{1}'", hor1, hor2)
                ElseIf cCol.FilterInfo.FilterString <> "" Then
                    If sFilter.Length > 0 Then sFilter &= " AND "
                    sFilter &= cCol.FilterInfo.FilterString
                End If
            Next
            GridViewSchedule2.ActiveFilterString = sFilter
        Catch ex As Exception

        End Try
    End Sub

#Region "Eventos"

    ''' <summary>
    ''' Event rows may arrive from any thread, so the queue is touched only under its SyncRoot. The
    ''' worker is started only when idle, because a running worker takes the new row from the queue.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            SyncLock Tasks.SyncRoot
                Tasks.Enqueue(dr)
            End SyncLock
            If BWorker.IsBusy = False Then
                BWorker.WorkerReportsProgress = True
                BWorker.RunWorkerAsync()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Works through the queue one row at a time until it is empty or cancelled. Before each
    ''' dequeue, it reports the number of rows still waiting. The outer lock on obj runs one drain
    ''' at a time, and the inner lock guards only the dequeue, so new rows can be queued while
    ''' UpdateInfo runs.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            While Tasks.Count > 0 And e.Cancel = False
                Try
                    BWorker.ReportProgress(Tasks.Count)
                    Dim dr As Object
                    SyncLock Tasks.SyncRoot
                        dr = Tasks.Dequeue
                        dre = dr
                    End SyncLock
                    UpdateInfo(dre)
                Catch ex As Exception
                    If bShowError Then MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End While
        End SyncLock
    End Sub

    ''' <summary>
    ''' A row queued just after the loop found the queue empty, but while IsBusy was still true, was
    ''' not started by OnEventReceived. Restarting here makes sure that row is still handled.
    ''' </summary>
    Private Sub BWorker_RestartIfPending(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If Tasks.Count > 0 AndAlso BWorker.IsBusy = False Then BWorker.RunWorkerAsync()
    End Sub

#End Region

End Class
