' Keeps a timeline of vehicle schedules current from incoming event rows and recomputes
' punctuality statistics for each schedule and for the whole screen. UpdateInfo runs on the UI
' thread and refreshes the unit's last GPS fix in dtg. For events 800 and 801 it also reloads one
' schedule item through DClass, copies its real arrival and departure into both
' DSTimeLine.ScheduleItem and DSHelios.Schedule2, then calls RunRecalcular. RunRecalcular starts
' BWorker2, whose DoWork only posts Recalcular back to the UI thread, where every item is rated
' and the counters reach the schedule rows and labels. GetTrackingGrid replaces dtg on its own
' thread, and both UpdateInfo and Recalcular look units up in that table.
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declarations"

    ''' <summary>
    ''' Callback signatures keyed by repository ID, the same key UpdateInfo and Recalcular use to
    ''' find a unit's row in dtg.
    ''' </summary>
    Public Delegate Sub ShowRankingWindowEventHandler(ByVal RepositoryID As String)
    Public Delegate Sub ShowReplayEventHandler(ByVal RepositoryID As String, ByVal HasRoute As Boolean, ByVal RouteID As Integer)
    Public Delegate Sub ShowTimeLineReasonWindowEventHandler(ByVal ScheduleDate As String)
    Public Delegate Sub ShowTrackingWindowEventHandler(ByVal RepositoryID As String, ByVal RouteID As Integer)
    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

    ''' <summary>
    ''' Recalcular reads Periodo only for a stop not yet reached and less than a minute past its
    ''' fixed arrival: Anterior rates it late, Posterior punctual, and Hoje estimates it from the
    ''' unit's GPS position.
    ''' </summary>
    Private Enum PeriodoEnum As Integer
        Anterior = 1
        Hoje = 2
        Posterior = 3
    End Enum

    ''' <summary>
    ''' Stored as integers in ArrivalStatus, DepartureStatus and SequenceStatus of schedule item
    ''' rows; Desconhecido is left when Hoje has no usable GPS fix.
    ''' </summary>
    Private Enum Status As Integer
        Desconhecido = 0
        Pontual = 1
        EmAtraso = 2
        Atrasado = 3
        Cancelado = 4
    End Enum

#End Region

#Region "UpdateInfo"
    ''' <summary>
    ''' Applies one event row to the tracking grid and, for schedule events, to both local copies of
    ''' the matching schedule item. Any exception, including malformed parameters, ends the update
    ''' and reaches the Catch.
    ''' </summary>
    Private Sub UpdateInfo(ByVal dr As DSHelios.EventsRow)
        Try
            ' BeginInvoke posts the row to the UI thread and returns at once, so the calling
            ' thread never waits for the grids to change.
            If GridControlSchedule.InvokeRequired Then
                Dim d As New UpdateInfoCallBack(AddressOf UpdateInfo)
                Me.BeginInvoke(d, New Object() {dr})
            Else
                Dim drtg As DSHelios.ShortTrackingGridRow
                ' Primary-key lookup on the typed table; a unit missing from dtg skips the
                ' position update but still lets schedule events through.
                drtg = dtg.FindByRepositoryID(dr.RepositoryID)
                'atualiza mensagem 
                If drtg IsNot Nothing Then
                    ' Only rows that already hold a message ID are touched; a row with a null
                    ' MsgID keeps its old position.
                    If drtg.IsMsgIDNull = False Then
                        drtg.MsgID = dr.MsgID
                        ' A missing grid GPS date counts as tick 0, so the first position event
                        ' always wins.
                        Dim ticksGrid As Long
                        If drtg.IsGPSDateNull = True Then
                            ticksGrid = 0
                        Else
                            ticksGrid = drtg.GPSDate.Ticks
                        End If

                        ' A position is taken only from a UNIT message that is strictly newer than
                        ' the grid's and has GPSStatus 1. An event at 09:59 against a grid fix at
                        ' 10:00 is ignored.
                        If dr.MsgSource = "UNIT" Then
                            'evento de posição
                            If dr.GPSDate.Ticks > ticksGrid Then
                                If dr.GPSStatus = 1 Then
                                    drtg.GPSDate = dr.GPSDate
                                    drtg.GPSStatus = dr.GPSStatus
                                    drtg.Latitude = dr.Latitude
                                    drtg.Longitude = dr.Longitude
                                    drtg.Heading = dr.Heading
                                    drtg.Speed = dr.Speed
                                End If
                            End If
                        End If

                        ' Commits the edit so the row does not stay marked Modified.
                        drtg.AcceptChanges()
                    End If
                End If

                ' Parameters are read as "key=value" pairs separated by "|".
                ' "Cronograma=12|Sequência=3" yields ScheduleID 12 and SequenceID 3. A repeated
                ' key makes Add throw, and a piece without "=" fails on index 1.
                If dr.EventID = 800 Or dr.EventID = 801 Then
                    'atualiza cronograma
                    Dim ArryParam As String() = dr.Parameters.Split("|")
                    Dim ArryParam2 As String()
                    Dim D1 As New Dictionary(Of String, String)
                    For i As Integer = 0 To ArryParam.Length - 1
                        ArryParam2 = ArryParam(i).Split("=")
                        D1.Add(ArryParam2(0).Trim(), ArryParam2(1).Trim())
                    Next
                    If ArryParam.GetLength(0) > 0 Then

                        'Parâmetros do cronograma
                        Dim ScheduleID As Integer = 0
                        ' A missing key leaves 0, and the check below then skips the schedule
                        ' update; a non-numeric value makes CInt throw.
                        If D1.ContainsKey("Cronograma") Then ScheduleID = CInt(D1.Item("Cronograma"))
                        'Parâmetros do item do cronograma
                        Dim SequenceID As Integer = 0
                        If D1.ContainsKey("Sequência") Then SequenceID = CInt(D1.Item("Sequência"))

                        If ScheduleID <> 0 AndAlso SequenceID <> 0 Then
                            ' Reloads the item from the data source and goes on only when exactly
                            ' one row comes back.
                            Dim dt As DSTimeLine.ScheduleItemDataTable = DClass.GetScheduleItem(ScheduleID, SequenceID)
                            If dt IsNot Nothing AndAlso dt.Rows.Count = 1 Then
                                Dim drRes As DSTimeLine.ScheduleItemRow = dt.Rows(0)
                                ' Finds the locally loaded copy; FirstOrDefault gives Nothing when
                                ' that schedule is not on screen.
                                Dim drSched2() As DataRow = Me.DSTimeLine.ScheduleItem.Select($"ScheduleID = {ScheduleID} and SequenceID = {SequenceID}")
                                Dim drSchedItem As DSTimeLine.ScheduleItemRow = drSched2.FirstOrDefault()

                                If drSchedItem IsNot Nothing Then
                                    'atualiza realchegada
                                    If drSchedItem.IsRealArrivalTimeNull And drRes.IsRealArrivalTimeNull = False Then
                                        drSchedItem.RealArrivalTime = drRes.RealArrivalTime
                                        drSchedItem.ArrivalDelayReasonID = drRes.ArrivalDelayReasonID
                                        drSchedItem.ArrivalDelayReason = drRes.ArrivalDelayReason
                                    End If

                                    ' Departure is taken only after the local row has an arrival
                                    ' and while it lacks a departure. Because the arrival block
                                    ' runs first, one event can fill both.
                                    If drRes.IsRealDepartureTimeNull = False And drSchedItem.IsRealArrivalTimeNull = False And drSchedItem.IsRealDepartureTimeNull Then
                                        drSchedItem.RealStoppedTime = drRes.RealStoppedTime
                                        drSchedItem.RealDepartureTime = drRes.RealDepartureTime
                                        drSchedItem.DepartureDelayReasonID = drRes.DepartureDelayReasonID
                                        drSchedItem.DepartureDelayReason = drRes.DepartureDelayReason
                                    End If
                                End If

                                ' Commits the whole table and refreshes the grid's focused row so
                                ' the new times show without a reload.
                                Me.DSTimeLine.ScheduleItem.AcceptChanges()
                                Me.GridViewScheduleItem.UpdateCurrentRow()

                                'Novo cronograma - Item do cronograma
                                Dim drSched21() As DataRow = Me.DSHelios.Schedule2.Select($"ScheduleID = {ScheduleID} and SequenceID = {SequenceID}")
                                ' The Schedule2 copy follows the same two rules, so both grids
                                ' agree after one event.
                                Dim drSchedItem2 As DSHelios.Schedule2Row = drSched21.FirstOrDefault()

                                If drSchedItem2 IsNot Nothing Then
                                    'atualiza realchegada
                                    If drSchedItem2.IsRealArrivalTimeNull And drRes.IsRealArrivalTimeNull = False Then
                                        drSchedItem2.RealArrivalTime = drRes.RealArrivalTime
                                        drSchedItem2.ArrivalDelayReasonID = drRes.ArrivalDelayReasonID
                                        drSchedItem2.ArrivalDelayReason = drRes.ArrivalDelayReason
                                    End If

                                    If drRes.IsRealDepartureTimeNull = False And drSchedItem2.IsRealArrivalTimeNull = False And drSchedItem2.IsRealDepartureTimeNull Then
                                        drSchedItem2.RealStoppedTime = drRes.RealStoppedTime
                                        drSchedItem2.RealDepartureTime = drRes.RealDepartureTime
                                        drSchedItem2.DepartureDelayReasonID = drRes.DepartureDelayReasonID
                                        drSchedItem2.DepartureDelayReason = drRes.DepartureDelayReason
                                    End If
                                End If

                                Me.DSHelios.Schedule2.AcceptChanges()
                                Me.GridViewSchedule2.UpdateCurrentRow()

                                ' Re-rates every schedule with the new times; the call is dropped
                                ' if a pass is already starting.
                                RunRecalcular()
                            End If
                        End If
                    End If
                End If
            End If

        Catch ex As Exception
            ' Errors are shown only when bShowError is set and are otherwise swallowed.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Signature matching UpdateInfo, used to marshal it through BeginInvoke.
    ''' </summary>
    Public Delegate Sub UpdateInfoCallBack(ByVal dr As DSHelios.EventsRow)
#End Region
#Region "Recalcular"

    ''' <summary>
    ''' A request made while BWorker2 is busy is dropped, not queued.
    ''' </summary>
    Private Sub RunRecalcular()
        Try
            If BWorker2.IsBusy Then
                Exit Sub
            End If
            BWorker2.WorkerReportsProgress = False
            BWorker2.RunWorkerAsync()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' DoWork runs on a pool thread where InvokeRequired is true. Recalcular therefore only posts
    ''' itself to the UI thread and returns, and the worker finishes almost at once.
    ''' </summary>
    Private Sub BWorker2_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker2.DoWork
        Try
            Recalcular()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Rates every item of every loaded schedule, writes per-schedule counters and progress, then
    ''' fills the summary labels.
    ''' </summary>
    Private Sub Recalcular()
        Try
            If GridControlSchedule.InvokeRequired Then
                Dim d As New RecalcularCallBack(AddressOf Recalcular)
                Me.BeginInvoke(d)
            Else

                ' Unsuffixed counters are reset for each schedule; the "2" counters add up across
                ' all schedules for the labels.
                Dim pontualchegada As Integer = 0
                Dim atrasochegada As Integer = 0
                Dim pontualpartida As Integer = 0
                Dim atrasopartida As Integer = 0
                Dim pontualchegada2 As Integer = 0
                Dim atrasochegada2 As Integer = 0
                Dim pontualpartida2 As Integer = 0
                Dim atrasopartida2 As Integer = 0

                Dim pendentepontual As Integer = 0
                Dim pendenteatrasado As Integer = 0
                Dim pendenteematraso As Integer = 0
                Dim pendentepontual2 As Integer = 0
                Dim pendenteatrasado2 As Integer = 0
                Dim pendenteematraso2 As Integer = 0

                Dim cancelado As Integer = 0
                Dim cancelado2 As Integer = 0

                Dim rows() As DSTimeLine.ScheduleItemRow
                Dim CompletedCount As Integer = 0
                Dim TotalRowCount As Integer = 0
                Dim idx As Integer = 0
                For Each Current As DSTimeLine.ScheduleRow In Me.DSTimeLine.Schedule
                    idx += 1
                    CompletedCount = 0
                    TotalRowCount = 0
                    pontualchegada = 0
                    atrasochegada = 0
                    pontualpartida = 0
                    atrasopartida = 0
                    pendentepontual = 0
                    pendenteatrasado = 0
                    pendenteematraso = 0
                    cancelado = 0

                    ' Items are visited in sequence order within the current schedule.
                    rows = Me.DSTimeLine.ScheduleItem.Select("ScheduleID = " & Current.ScheduleID, "SequenceID ASC")
                    TotalRowCount = rows.GetLength(0)
                    For i As Integer = 0 To TotalRowCount - 1
                        ' Pumps pending UI messages, since this loop runs on the UI thread.
                        Application.DoEvents()

                        ' Delay reason 3 marks a cancelled stop; it counts as cancelled whatever
                        ' its times are.
                        If rows(i).ArrivalDelayReasonID = 3 Then ' Parada Cancelada
                            cancelado += 1
                            cancelado2 += 1
                            rows(i).ArrivalStatus = Status.Cancelado
                            rows(i).DepartureStatus = Status.Cancelado
                        Else
                            If rows(i).IsRealArrivalTimeNull() Then ' NÃO Chegou

                                ' A stop with no arrival that is a full minute past its fixed
                                ' arrival is late. For a fixed time of 10:00, at 10:01:00
                                ' TotalMinutes is 1 and the stop is late; at 10:00:59 it is 0.98
                                ' and the period decides.
                                If (Now - rows(i).FixedArrivalTime).TotalMinutes >= 1 Then ' Atrasado
                                    rows(i).ArrivalStatus = Status.Atrasado
                                    rows(i).DepartureStatus = Status.Atrasado
                                    pendenteatrasado += 1
                                    pendenteatrasado2 += 1
                                Else
                                    ' For today, the stop is judged by whether the estimated
                                    ' travel time fits into the time left before the fixed
                                    ' arrival.
                                    If Periodo = PeriodoEnum.Hoje Then
                                        Dim pr As Integer = 0
                                        Dim tempo_restante As Integer = 0
                                        Dim tempo_ate_chegada As Integer = 0
                                        Dim dr As DSHelios.ShortTrackingGridRow
                                        dr = dtg.FindByRepositoryID(Current.RepositoryID)
                                        ' Without a unit row, coordinates and GPSStatus 1, both
                                        ' statuses become Desconhecido and no counter moves.
                                        If dr IsNot Nothing AndAlso dr.IsLatitudeNull = False AndAlso dr.IsLongitudeNull = False AndAlso dr.GPSStatus = 1 Then
                                            ' When ChkTransitoReal is checked, pr stays 0, so the
                                            ' stop counts as in delay only if its fixed time has
                                            ' already passed.
                                            If ChkTransitoReal.Checked = False Then
                                                pr = 0
                                                ' The straight-line gap is raised by 20% and divided
                                                ' by the item's average speed. Distance 12000 and
                                                ' DrivingTime 10 give 12000 / 600 = 20; a 5000 m gap
                                                ' becomes 6000 and pr = 6000 / 20 = 300. A speed
                                                ' that rounds to 0 is replaced by 1, and a zero
                                                ' Distance or DrivingTime leaves pr at 0.
                                                Dim distance As Integer = DistanceInMeters(dr.Latitude, dr.Longitude, rows(i).Latitude, rows(i).Longitude)
                                                distance = distance * 1.2 'fator de segurança sobre a distancia de reta
                                                If rows(i).Distance > 0 And rows(i).DrivingTime > 0 Then
                                                    Dim veloc_media_mpm As Integer = rows(i).Distance / (rows(i).DrivingTime * 60)
                                                    pr = distance / IIf(veloc_media_mpm = 0, 1, veloc_media_mpm)
                                                End If
                                            End If

                                            ' Both sides go through HH:mm:ss strings, so only the
                                            ' time of day enters the difference.
                                            Dim tempo_parada As Integer = ConvertHourMinSecToSec(rows(i).FixedArrivalTime.ToString("HH:mm:ss"))
                                            tempo_restante = pr
                                            tempo_ate_chegada = tempo_parada - ConvertHourMinSecToSec(Now.ToString("HH:mm:ss"))
                                            ' Strictly greater means a tie stays punctual: with
                                            ' tempo_ate_chegada 300, pr 300 is Pontual and pr 301
                                            ' is EmAtraso.
                                            If tempo_restante > tempo_ate_chegada Then 'já vai atrasar
                                                rows(i).ArrivalStatus = Status.EmAtraso
                                                rows(i).DepartureStatus = Status.EmAtraso
                                                pendenteematraso += 1
                                                pendenteematraso2 += 1
                                            Else
                                                rows(i).ArrivalStatus = Status.Pontual
                                                rows(i).DepartureStatus = Status.Pontual
                                                pendentepontual += 1
                                                pendentepontual2 += 1
                                            End If
                                        Else
                                            rows(i).ArrivalStatus = Status.Desconhecido
                                            rows(i).DepartureStatus = Status.Desconhecido
                                        End If
                                    ElseIf Periodo = PeriodoEnum.Anterior Then
                                        rows(i).ArrivalStatus = Status.Atrasado
                                        rows(i).DepartureStatus = Status.Atrasado
                                        pendenteatrasado += 1
                                        pendenteatrasado2 += 1
                                    ElseIf Periodo = PeriodoEnum.Posterior Then
                                        rows(i).ArrivalStatus = Status.Pontual
                                        rows(i).DepartureStatus = Status.Pontual
                                        pendentepontual += 1
                                        pendentepontual2 += 1
                                    End If
                                End If
                            Else ' Chegou
                                ' Arrived stops are late from one full minute on: a real arrival
                                ' of 10:01:30 against a fixed 10:00 gives 1.5 minutes.
                                If (rows(i).RealArrivalTime - rows(i).FixedArrivalTime).TotalMinutes >= 1 Then ' Atrasou
                                    rows(i).ArrivalStatus = Status.Atrasado
                                    atrasochegada += 1
                                    atrasochegada2 += 1
                                Else
                                    rows(i).ArrivalStatus = Status.Pontual ' Pontual
                                    pontualchegada += 1
                                    pontualchegada2 += 1
                                End If
                                ' A pending departure never moves a counter. It turns late one
                                ' minute past the fixed departure and until then repeats the
                                ' arrival status.
                                If rows(i).IsRealDepartureTimeNull Then ' Não Partiu Ainda

                                    If (Now - rows(i).FixedDepartureTime).TotalMinutes >= 1 Then  ' Atraso
                                        rows(i).DepartureStatus = Status.Atrasado
                                    Else
                                        rows(i).DepartureStatus = rows(i).ArrivalStatus
                                    End If
                                Else ' Partiu
                                    ' Only actual departures feed the departure counters, and
                                    ' those feed CompletedCount below.
                                    If (rows(i).RealDepartureTime - rows(i).FixedDepartureTime).TotalMinutes >= 1 Then ' Atrasou
                                        rows(i).DepartureStatus = Status.Atrasado
                                        atrasopartida += 1
                                        atrasopartida2 += 1
                                    Else
                                        rows(i).DepartureStatus = Status.Pontual ' Pontual
                                        pontualpartida += 1
                                        pontualpartida2 += 1
                                    End If
                                End If
                            End If
                        End If
                        ' Situação, the service's, follows a stop cancelled here or leaving it, and one it has not rated, until the next load.
                        If rows(i).ArrivalDelayReasonID = 3 OrElse rows(i).SequenceStatus = Status.Cancelado OrElse rows(i).SequenceStatus = Status.Desconhecido Then rows(i).SequenceStatus = rows(i).ArrivalStatus
                        ' Commits each row so status changes are not left pending.
                        rows(i).AcceptChanges()
                    Next
                    ' Completed means departed, on time or late, plus cancelled. The total is
                    ' Current.Size, not the number of rows found, so Size 8 with 3 departed and 1
                    ' cancelled gives 50 and "4/8". Three of 7 gives 42.86, rounded up to 43; Size
                    ' 0 with nothing completed takes the equality branch and gives 100.
                    CompletedCount = pontualpartida + atrasopartida + cancelado
                    TotalRowCount = Current.Size
                    If CompletedCount = TotalRowCount Then
                        Current.Progress = 100
                    Else
                        Current.Progress = Math.Ceiling(CompletedCount * 100 / TotalRowCount)
                    End If
                    Current.TaskNumber = $"{CompletedCount}/{TotalRowCount}"
                    Current.CPontualChegada = pontualchegada
                    Current.CPontualPartida = pontualpartida
                    Current.CAtrasadoChegada = atrasochegada
                    Current.CAtrasadoPartida = atrasopartida
                    Current.PPontual = pendentepontual
                    Current.PAtrasado = pendenteatrasado
                    Current.PEmAtraso = pendenteematraso
                    Current.AcceptChanges()
                Next

                ' The labels show totals over every schedule; the cancelled count appears only
                ' here, not on the schedule rows.
                LblChegadaCompletadaPontual.Text = pontualchegada2
                LblPartidaCompletadaPontual.Text = pontualpartida2
                LblChegadaCompletadaAtrasada.Text = atrasochegada2
                LblPartidaCompletadaAtrasada.Text = atrasopartida2
                LblChegadaPendentePontual.Text = pendentepontual2
                LblChegadaPendenteAtrasada.Text = pendenteatrasado2
                LblChegadaPendenteEmAtraso.Text = pendenteematraso2
                LblCancelado.Text = cancelado2
                ' The schedule grid is enabled once the totals are written.
                GridControlSchedule.Enabled = True
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "AnaliseTempos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Delegate Sub RecalcularCallBack()
#End Region

#Region "GetGrid"
    ''' <summary>
    ''' Each call starts a new thread and does not wait for it. Until that thread finishes, readers
    ''' of dtg keep seeing the previous table.
    ''' </summary>
    Public Sub GetTrackingGridByThread()
        Try
            Dim workerThread As New Threading.Thread(AddressOf GetTrackingGrid)
            workerThread.Start()
        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "listaObcMon", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub GetTrackingGrid()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' dtg is replaced whole rather than merged. Position updates made to the old table by
            ' UpdateInfo are not carried over.
            dtg = DClass.GetShortTrackingGrid()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "listaObcMon", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Public Delegate Sub GetDayScheduleCallBack()
#End Region

#Region "showwait"

    ''' <summary>
    ''' Unlike the BeginInvoke calls above, Invoke blocks the caller until the window is shown. The
    ''' status window is created once as a child of this form and reused afterwards.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim D1 As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(D1, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' A form must stop being top-level before it can be given a parent control, so
                    ' this line has to come before Parent is set.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The handler is attached only when the window is first created, so it is
                    ' never added twice.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Failures here are always shown, whatever bShowError is.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Hides the window without disposing it, so the next ShowProgressWindow call reuses the same
    ''' instance; it does nothing if the window was never shown.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim D1 As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(D1)
            Else
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
#End Region

#Region "Cancel"
    ''' <summary>
    ''' Handler attached to the status window's Cancelled event in ShowProgressWindow.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
#End Region

End Class
