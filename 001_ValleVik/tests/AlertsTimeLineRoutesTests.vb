''' <summary>
''' Alerts, schedules of a day and a new stop in one, a year's statistics, units
''' nearest to a unit, device rules and routes, each through its window as the main
''' window opens it (FrmMain.FormRequest with the menu's key), against the Helios stand-in (and the
''' MapLink stand-in for the distances).
''' </summary>
Public Class AlertsTimeLineRoutesTests
    Implements IClassFixture(Of HeliosServerFixture)
    Implements IClassFixture(Of MapLinkServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture, ByVal ml As MapLinkServerFixture)
        SignIn(fx)
    End Sub

    <Fact>
    Public Sub Alerts_OngoingListed_NoteAdded()
        Dim ongoing As DSAlerts = ModMain.DClass.GetAlertsOngoing()
        Assert.True(ongoing.Events.Count > 0)
        Request("FrmAlertas")
        Dim frm As FrmAlertas = ModMain.fAlertas
        WaitFor(Function() frm.GridViewAlerts2.DataRowCount = ongoing.Events.Count, "ongoing alerts")
        frm.XtraTabCtrlMain.SelectedTabPage = frm.XtraTabPage2
        Assert.True(Shown(frm.BtnImprimir2))

        frm.GridViewAlerts2.FocusedRowHandle = 0
        Dim msgID As Integer = CInt(frm.GridViewAlerts2.GetRowCellValue(0, "MsgID"))
        Click(frm.BtnRegistro)
        Dim nota As FrmAlertasNota = Application.OpenForms.OfType(Of FrmAlertasNota).Single()
        nota.TxtRegistro.Text = "Motorista contatado por telefone"
        Click(nota.BtnGravar)
        Assert.True(nota.IsDisposed)
        Assert.Contains(ModMain.DClass.GetAlertsOngoing().EventNote.Cast(Of DSAlerts.EventNoteRow),
                        Function(n) n.MsgID = msgID AndAlso n.Note = "Motorista contatado por telefone")

        ' A pending alert (the seed's 1108, between two others) ticked in its box, as the user ticks it, moves to the ongoing list
        ' at once, under the name the service gives its severity, and a finished one leaves it, with no Atualizar.
        Dim started As Integer = 1108
        Dim threads As New List(Of Integer)
        AddHandler frm.GridViewAlerts2.RowCountChanged, Sub() threads.Add(Thread.CurrentThread.ManagedThreadId)
        WaitFor(Function() frm.GridViewAlerts.LocateByValue("MsgID", started) >= 0, "pending alert listed")
        ClickCell(frm.GridViewAlerts, frm.GridViewAlerts.LocateByValue("MsgID", started), "Selected")
        Click(frm.BtnAtendimento)
        ' The details show the alert moved up into its place, now focused.
        Assert.Equal(frm.GridViewAlerts.GetFocusedRowCellValue("MsgID"), CType(frm.AlertsBindingSource1.Current, DataRowView)("MsgID"))
        WaitFor(Function() frm.GridViewAlerts2.LocateByValue("MsgID", started) >= 0, "started alert in the ongoing list")
        Assert.Equal(CStr(frm.GridViewAlerts2.GetRowCellValue(frm.GridViewAlerts2.LocateByValue("MsgID", started), "Severity")), frm.RepAlerta.GetDisplayText(2))
        frm.GridViewAlerts2.SetRowCellValue(frm.GridViewAlerts2.LocateByValue("MsgID", started), "Selected", True)
        Click(frm.BtnFinalizar)
        WaitFor(Function() frm.GridViewAlerts2.LocateByValue("MsgID", started) < 0, "finished alert off the ongoing list")
        ' Both moves on the window's thread (the worker fetching the alert had changed the lists itself, as the grids painted).
        Assert.All(threads, Sub(t) Assert.Equal(Thread.CurrentThread.ManagedThreadId, t))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Alerts_SortedOngoingList_ShowsFocusedAlertsPosition()
        ' The seed's pending 1112 (a unit's, after the ongoing 1095) taken on as well.
        ModMain.DClass.SetAlertOngoing(1112)
        Request("FrmAlertas")
        Dim frm As FrmAlertas = ModMain.fAlertas
        WaitFor(Function() frm.GridViewAlerts2.DataRowCount >= 2, "ongoing alerts")
        frm.XtraTabCtrlMain.SelectedTabPage = frm.XtraTabPage2
        frm.XtraTabCtrlAtend.SelectedTabPageIndex = 4
        ' Sorted by MsgID descending, as the user sorts by a column header: the top row is not the table's first.
        Dim col = frm.GridViewAlerts2.Columns.First(Function(c) c.FieldName = "MsgID")
        frm.GridViewAlerts2.SortInfo.AddRange({New DevExpress.XtraGrid.Columns.GridColumnSortInfo(col, DevExpress.Data.ColumnSortOrder.Descending)})
        Application.DoEvents()
        Dim top As DSAlerts.EventsRow = CType(frm.GridViewAlerts2.GetDataRow(0), DSAlerts.EventsRow)
        Assert.NotEqual(CType(frm.DSAlertsBindingSource.DataSource, DSAlerts).Events(0).MsgID, top.MsgID)
        Focus(frm.GridViewAlerts2, "MsgID", CType(frm.GridViewAlerts2.GetDataRow(1), DSAlerts.EventsRow).MsgID)
        Focus(frm.GridViewAlerts2, "MsgID", top.MsgID)
        ' The position tab shows the focused alert's GPS date, not that of the table's first row.
        Assert.StartsWith(top.GPSDate.ToString(ValleVik.My.Resources.Resource.DateTimeFormatExt), frm.TxtEndereco.Text)
        frm.Close()
    End Sub

    <Fact>
    Public Sub TimeLine_DaySchedulesListed()
        Dim day As DSTimeLine = ModMain.DClass.GetSchedulesByDate("20250602")
        Dim expected As Integer = day.Schedule.Count
        Assert.True(expected > 0, "no schedules on 2 June 2025")
        Request("FrmTimeLine")
        Dim frm As FrmTimeLine = ModMain.fTimeLine
        frm.DateEditDay.EditValue = New Date(2025, 6, 2)
        WaitFor(Function() frm.GridViewSchedule.DataRowCount = expected AndAlso frm.BtnAtualizar.Enabled, "schedules of 2 June 2025")
        Assert.Equal("Lista de Cronogramas do dia 02/06/2025", frm.GridViewSchedule.GroupPanelText)
        ' The by-time view holds every stop of the day (it shows those near the current hour).
        Assert.Equal(day.ScheduleItem.Count, frm.DSHelios.Schedule2.Count)
        ' Each stop's Situação reads as the program rates its times.
        Assert.All(frm.DSTimeLine.ScheduleItem, Sub(r) Assert.Equal(r.ArrivalStatus, r.SequenceStatus))

        ' A delay reason picked in a stop's arrival cell, as the user picks it, is saved.
        Dim late As DSTimeLine.ScheduleItemRow = day.ScheduleItem.First(Function(r) r.IsRealArrivalTimeNull AndAlso r.ArrivalDelayReasonID = 0)
        Focus(frm.GridViewSchedule, "ScheduleID", late.ScheduleID)
        frm.XtraTabControlMain.SelectedTabPage = frm.XtraTabPageDetail
        Application.DoEvents()
        ' The details show the schedule's unit and route, each label wide enough for its text.
        Dim sch As DSTimeLine.ScheduleRow = day.Schedule.Single(Function(r) r.ScheduleID = late.ScheduleID)
        Assert.Equal({sch.Repository, sch.Route}, {frm.LblUnidade.Text, frm.LblRota.Text})
        Assert.All({frm.LblUnidade, frm.LblRota}, Sub(l) Assert.True(l.Width >= l.PreferredWidth, l.Name & " hides its text"))
        Dim pick = Sub(reason As Integer)
                       ClickCell(frm.GridViewScheduleItem, frm.GridViewScheduleItem.LocateByValue("SequenceID", late.SequenceID), "ArrivalDelayReason")
                       Dim cbo = GridOf(frm.GridViewScheduleItem).Controls.OfType(Of DevExpress.XtraEditors.ComboBoxEdit).Single()
                       cbo.SelectedIndex = cbo.Properties.Items.Cast(Of ArrivalDelayReasonClass).ToList.FindIndex(Function(x) x.ArrivalDelayReasonID = reason)
                       frm.GridViewScheduleItem.PostEditor()
                   End Sub
        pick(2)
        Assert.Equal(2, ModMain.DClass.GetSchedulesByDate("20250602").ScheduleItem.Single(Function(r) r.ScheduleID = late.ScheduleID AndAlso r.SequenceID = late.SequenceID).ArrivalDelayReasonID)
        ' Reason 3 cancels it: Situação reads Cancelado with its arrival, then Atrasado with it once the reason leaves 3, before a reload.
        Dim row = frm.DSTimeLine.ScheduleItem.Single(Function(r) r.ScheduleID = late.ScheduleID AndAlso r.SequenceID = late.SequenceID)
        For Each reason In {3, 0}
            pick(reason)
            WaitFor(Function() row.ArrivalStatus = If(reason = 3, 4, 3) AndAlso row.SequenceStatus = row.ArrivalStatus, "Situação after reason " & reason)
        Next
        ' Picked when its write fails (the session lapsed and the password changed meanwhile), the
        ' failure is said, the stop keeps its saved reason and the grid takes picks again.
        Dim saved = ModMain.DClass.GetSchedulesByDate("20250602").ScheduleItem.Single(Function(r) r.ScheduleID = late.ScheduleID AndAlso r.SequenceID = late.SequenceID)
        ModMain.SClass.UsrPwd = "trocada"
        ModMain.SClass.SessionID = "sessao-vencida"
        Try
            Assert.Single(Boxes(Sub() pick(2)))
        Finally
            ModMain.SClass.UsrPwd = HeliosServerFixture.Password
        End Try
        Assert.Equal({saved.ArrivalDelayReasonID.ToString, saved.ArrivalDelayReason}, {row.ArrivalDelayReasonID.ToString, row.ArrivalDelayReason})
        Assert.True(frm.GridControlSchedule.Enabled, "the grid stays disabled")
        ' The by-time filter's hours after lie within the tab.
        frm.XtraTabControlMain.SelectedTabPage = frm.XtraTabPageTime
        Assert.True(Shown(frm.SpinEdit2))
        frm.Close()
    End Sub

    ''' <summary>
    ''' A delay reason picked in the by-time grid (a schedule of route 1 on 12 March 2031) whose save the
    ''' service refuses, the schedule deleted meanwhile: the error is said, the stop keeps its saved reasons
    ''' and the grid stays usable, for the arrival and then the departure.
    ''' </summary>
    <Fact>
    Public Sub TimeLine_ByTimeReasonNotSaved_KeepsTheSavedReason()
        Dim sid As Integer = ModMain.DClass.NewSchedule(1, 1, "", "20310312", "20310312", "254").NewID
        Request("FrmTimeLine")
        Dim frm As FrmTimeLine = ModMain.fTimeLine
        frm.DateEditDay.EditValue = New Date(2031, 3, 12)
        WaitFor(Function() frm.GridViewSchedule.DataRowCount = 1 AndAlso frm.BtnAtualizar.Enabled, "schedule of 12 March 2031")
        frm.XtraTabControlMain.SelectedTabPage = frm.XtraTabPageTime
        frm.SpinEdit1.Value = 24
        frm.SpinEdit2.Value = 24
        Application.DoEvents()
        Dim row As DSHelios.Schedule2Row = frm.DSHelios.Schedule2.First(Function(r) r.ScheduleID = sid)
        Dim saved = Function() String.Join("|", row.ArrivalDelayReasonID, row.ArrivalDelayReason, row.ArrivalStatus, row.DepartureDelayReasonID, row.DepartureDelayReason, row.DepartureStatus)
        Dim before As String = saved()
        Assert.True(ModMain.DClass.DelSchedule(CStr(sid)))
        For Each field In {"ArrivalDelayReason", "DepartureDelayReason"}
            Focus(frm.GridViewSchedule2, "SequenceID", row.SequenceID)
            ClickCell(frm.GridViewSchedule2, frm.GridViewSchedule2.FocusedRowHandle, field)
            Dim cbo = GridOf(frm.GridViewSchedule2).Controls.OfType(Of DevExpress.XtraEditors.ComboBoxEdit).Single()
            ' Reason 3 (the combos list the reasons by their ID), which cancels a stop not reached.
            Dim texts = Boxes(Sub()
                                  cbo.SelectedIndex = 3
                                  frm.GridViewSchedule2.PostEditor()
                              End Sub)
            Assert.Contains("Erro#: 3", String.Join(" ", texts))
            Assert.Equal(before, saved())
            Assert.True(frm.GridControlSchedule2.Enabled, field & ": the grid left disabled")
        Next
        frm.Close()
    End Sub

    ''' <summary>
    ''' The timeline closed as soon as it shows, while it still loads, stops hearing the live feed.
    ''' </summary>
    <Fact>
    Public Sub TimeLine_ClosedWhileLoading_LeavesTheLiveFeed()
        Dim m As FrmMain = MainWindow()
        Dim closeIt As EventHandler = Sub()
                                          Dim f As Form = m.ActiveMdiChild
                                          If TypeOf f Is FrmTimeLine Then m.BeginInvoke(New Action(AddressOf f.Close))
                                      End Sub
        AddHandler m.MdiChildActivate, closeIt
        Request("FrmTimeLine")
        RemoveHandler m.MdiChildActivate, closeIt
        WaitFor(Function() ModMain.fTimeLine.IsDisposed, "timeline closed")
        Application.DoEvents()
        Dim feed As [Delegate] = CType(GetType(DataClass).GetField("NewEventReceivedEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(ModMain.DClass), [Delegate])
        Assert.False(feed IsNot Nothing AndAlso feed.GetInvocationList.Any(Function(d) TypeOf d.Target Is FrmTimeLine), "the closed timeline still hears the live feed")
    End Sub

    ''' <summary>
    ''' Novo on the stops tab of a schedule (31 May 2025, schedule 1) opens the new-stop dialog; a
    ''' reference saved there between the last two stops, due now, is stored and listed with the schedule. The
    ''' dialog takes the focused stop as the following one, with the second or the last stop focused; its up
    ''' and down arrows move the new stop and offer the times and neighbours it offers opened at that place; in
    ''' edit mode on the last stop it shows no following stop.
    ''' </summary>
    <Fact>
    Public Sub TimeLine_NewStopAddedToSchedule()
        Dim day As DSTimeLine = ModMain.DClass.GetSchedulesByDate("20250531")
        Dim stops As Integer = day.ScheduleItem.Where(Function(r) r.ScheduleID = 1).Count
        Request("FrmTimeLine")
        Dim frm As FrmTimeLine = ModMain.fTimeLine
        frm.DateEditDay.EditValue = New Date(2025, 5, 31)
        WaitFor(Function() frm.GridViewSchedule.DataRowCount = day.Schedule.Count AndAlso frm.BtnAtualizar.Enabled, "schedules of 31 May 2025")
        Focus(frm.GridViewSchedule, "ScheduleID", 1)
        frm.XtraTabControlMain.SelectedTabPage = frm.XtraTabPageDetail
        Application.DoEvents()
        Assert.Equal(stops, frm.GridViewScheduleItem.DataRowCount)
        Dim v = frm.GridViewScheduleItem
        Dim following As Action(Of FrmTimeLineNewPDR) = Sub(d)
                                                            Assert.Equal(String.Format("{0:dd/MM/yy HH:mm}", v.GetRowCellValue(v.FocusedRowHandle, "FixedArrivalTime")), d.LblDataChegadaDepois.Text)
                                                            Assert.Equal(CDate(v.GetRowCellValue(v.FocusedRowHandle, "FixedArrivalTime")).AddMinutes(-1), d.DateEditPartida.EditValue)
                                                        End Sub
        v.FocusedRowHandle = 1
        Modal(Of FrmTimeLineNewPDR)(Sub() Press(frm.ToolBar1, frm.tbbNovo), following)
        ' The arrows move the new stop and offer what the dialog offers opened there: up to the first
        ' place, down to after the last one (arrival a minute after the last departure, leaving 10 minutes
        ' later) and back; each arrow enabled while it has a place to go.
        Dim t = Function(h As Integer, f As String) CDate(v.GetRowCellValue(h, f))
        ' The stop whose time a label shows (as the dialog opened or as an arrow writes it), or the label's text.
        Dim stopOf = Function(text As String, f As String) Enumerable.Range(0, stops).Where(Function(h) text = CStr(t(h, f)) OrElse text = String.Format("{0:dd/MM/yy HH:mm}", t(h, f))).Select(Function(h) "stop " & (h + 1)).DefaultIfEmpty(text).First
        Dim offered = Sub(d As FrmTimeLineNewPDR, arrival As Date, departure As Date)
                          Dim seq As Integer = CInt(d.LblSequencia.Text)
                          Assert.Equal({CStr(arrival), CStr(departure), CStr(seq > 1), CStr(seq <= stops), If(seq > 1, (seq - 1) & " stop " & (seq - 1), "-- --"), If(seq <= stops, seq & " stop " & seq, "-- --")},
                                       {CStr(d.DateEditChegada.EditValue), CStr(d.DateEditPartida.EditValue), CStr(d.BtnAcima.Enabled), CStr(d.BtnAbaixo.Enabled), d.LblSeqAntes.Text & " " & stopOf(d.LblDataPartidaAntes.Text, "FixedDepartureTime"), d.LblSeqDepois.Text & " " & stopOf(d.LblDataChegadaDepois.Text, "FixedArrivalTime")})
                      End Sub
        Modal(Of FrmTimeLineNewPDR)(Sub() Press(frm.ToolBar1, frm.tbbNovo),
                                    Sub(d)
                                        Click(d.BtnAcima)
                                        offered(d, t(0, "FixedArrivalTime").AddMinutes(-10), t(0, "FixedArrivalTime").AddMinutes(-1))
                                        Click(d.BtnAbaixo)
                                        offered(d, t(0, "FixedDepartureTime").AddMinutes(1), t(1, "FixedArrivalTime").AddMinutes(-1))
                                        For i As Integer = 2 To stops
                                            Click(d.BtnAbaixo)
                                        Next
                                        offered(d, t(stops - 1, "FixedDepartureTime").AddMinutes(1), t(stops - 1, "FixedDepartureTime").AddMinutes(11))
                                        Click(d.BtnAcima)
                                        offered(d, t(stops - 2, "FixedDepartureTime").AddMinutes(1), t(stops - 1, "FixedArrivalTime").AddMinutes(-1))
                                    End Sub)
        v.FocusedRowHandle = stops - 1
        ' Edit mode on the last stop: no following stop, and the offered times follow the stop before it (stopped
        ' over nine minutes), the departure 10 minutes after the arrival.
        Dim before As Date = CDate(v.GetRowCellValue(stops - 2, "FixedDepartureTime"))
        Assert.True(before > CDate(v.GetRowCellValue(stops - 2, "FixedArrivalTime")).AddMinutes(9))
        Dim edit As New FrmTimeLineNewPDR
        edit.SetEdit(frm)
        edit.Show(frm)
        Assert.Equal({"--", "False"}, {edit.LblSeqDepois.Text, edit.BtnAbaixo.Enabled.ToString})
        Assert.Equal({before.AddMinutes(1), before.AddMinutes(11)}, {CDate(edit.DateEditChegada.EditValue), CDate(edit.DateEditPartida.EditValue)})
        edit.Close()

        Dim reference As String = Nothing
        Dim due As Date = Now.AddSeconds(-41)
        Using New Answerer
            Using New Driver(Of FrmTimeLineNewPDR)(Sub(d)
                                                       For i As Integer = 1 To d.lstTipo.Items.Count - 1
                                                           d.lstTipo.SelectedIndex = i
                                                           Application.DoEvents()
                                                           If d.lvPDR.Items.Count > 0 Then Exit For
                                                       Next
                                                       following(d)
                                                       d.lvPDR.Items(0).Selected = True
                                                       reference = d.lvPDR.Items(0).SubItems(1).Text
                                                       d.DateEditChegada.EditValue = due
                                                       d.DateEditPartida.EditValue = due.AddMinutes(29).AddSeconds(39)
                                                       Click(d.BtnSelecionar)
                                                   End Sub)
                Press(frm.ToolBar1, frm.tbbNovo)
            End Using
        End Using

        Dim items = ModMain.DClass.GetSchedulesByDate("20250531").ScheduleItem.Where(Function(r) r.ScheduleID = 1).ToList
        Assert.Equal(stops + 1, items.Count)
        Dim added = items.Single(Function(r) r.SequenceID = stops)
        Assert.Equal(reference, added.Reference)
        ' Its Situação as the program rates a stop not reached, under a minute past its arrival: Pontual.
        Assert.Equal(1, added.SequenceStatus)
        ' With no delay reason, its planned stop in whole minutes (also in the window before a reload) and the schedule's Size counting it.
        Assert.Equal("Sem atraso/Sem atraso", added.ArrivalDelayReason & "/" & added.DepartureDelayReason)
        Assert.Equal("00:29", added.FixedStoppedTime)
        Dim local = frm.DSTimeLine.ScheduleItem.Last(Function(r) r.ScheduleID = 1)
        Assert.Equal({"00:29", local.ArrivalStatus.ToString}, {local.FixedStoppedTime, local.SequenceStatus.ToString})
        Assert.Equal(stops + 1, ModMain.DClass.GetSchedulesByDate("20250531").Schedule.Single(Function(r) r.ScheduleID = 1).Size)
        Assert.Equal(stops + 1, frm.DSTimeLine.ScheduleItem.Where(Function(r) r.ScheduleID = 1).Count)
        ' The stops from its place on moved one down, the stop before it kept its number.
        Assert.Equal(Enumerable.Range(1, stops + 1), frm.DSTimeLine.ScheduleItem.Where(Function(r) r.ScheduleID = 1).Select(Function(r) r.SequenceID).OrderBy(Function(n) n))
        ' Once the minute has passed with no arrival, Atualizar shows Situação Atrasado beside its arrival and departure.
        Dim shown = frm.DSTimeLine
        WaitFor(Function() Now >= due.AddMinutes(1), "a minute past its arrival")
        Click(frm.BtnAtualizar)
        WaitFor(Function() frm.DSTimeLine IsNot shown AndAlso frm.BtnAtualizar.Enabled, "stops reloaded")
        Dim late = frm.DSTimeLine.ScheduleItem.Single(Function(r) r.ScheduleID = 1 AndAlso r.SequenceID = stops)
        Assert.Equal({3, 3, 3}, {late.ArrivalStatus, late.DepartureStatus, late.SequenceStatus})
        frm.Close()
    End Sub

    ''' <summary>
    ''' A schedule without stops (of a route without any, on 10 March 2031) takes its first stop from the
    ''' new-stop dialog, then a second one at position 1 (offered times before the first one's arrival) whose
    ''' departure passes that arrival, the first moving down; both are stored. Saved in edit mode (no call
    ''' updates a stop), nothing is added.
    ''' </summary>
    <Fact>
    Public Sub TimeLine_FirstStopsOfAnEmptySchedule()
        Dim route As Integer = ModMain.DClass.NewRoute("Rota sem paradas", "", "0", "0", "0", "0", "", "0", "0").NewID
        Dim sid As Integer = ModMain.DClass.NewSchedule(1, route, "Rota sem paradas", "20310310", "20310310", "254").NewID
        Dim stored = Function() ModMain.DClass.GetSchedulesByDate("20310310").ScheduleItem.Where(Function(r) r.ScheduleID = sid).OrderBy(Function(r) r.SequenceID).Select(Function(r) r.ReferenceID).ToList
        Request("FrmTimeLine")
        Dim frm As FrmTimeLine = ModMain.fTimeLine
        frm.DateEditDay.EditValue = New Date(2031, 3, 10)
        WaitFor(Function() frm.GridViewSchedule.DataRowCount = 1 AndAlso frm.BtnAtualizar.Enabled, "schedule of 10 March 2031")
        Focus(frm.GridViewSchedule, "ScheduleID", sid)
        frm.XtraTabControlMain.SelectedTabPage = frm.XtraTabPageDetail
        Application.DoEvents()
        Assert.Equal(0, frm.GridViewScheduleItem.DataRowCount)
        Dim local = Function() frm.DSTimeLine.ScheduleItem.Where(Function(r) r.ScheduleID = sid).OrderBy(Function(r) r.SequenceID).Select(Function(r) r.ReferenceID).ToList
        Dim refs As New List(Of Integer)
        ' The first type with two reference points; each stop takes the next of them.
        Dim fill = Sub(d As FrmTimeLineNewPDR, arrival As Date, departure As Date)
                       For i As Integer = 1 To d.lstTipo.Items.Count - 1
                           d.lstTipo.SelectedIndex = i
                           Application.DoEvents()
                           If d.lvPDR.Items.Count > 1 Then Exit For
                       Next
                       d.lvPDR.Items(refs.Count Mod 2).Selected = True
                       refs.Add(CInt(d.lvPDR.Items(refs.Count Mod 2).Text))
                       d.DateEditChegada.EditValue = arrival
                       d.DateEditPartida.EditValue = departure
                   End Sub
        Dim add = Sub(arrival As Date, departure As Date)
                      Using New Answerer
                          Using New Driver(Of FrmTimeLineNewPDR)(Sub(d)
                                                                     fill(d, arrival, departure)
                                                                     Click(d.BtnSelecionar)
                                                                 End Sub)
                              Press(frm.ToolBar1, frm.tbbNovo)
                          End Using
                      End Using
                  End Sub

        add(New Date(2031, 3, 10, 10, 0, 0), New Date(2031, 3, 10, 10, 30, 0))
        Assert.Equal(refs, stored())
        Assert.Equal(refs, local())
        frm.GridViewScheduleItem.FocusedRowHandle = 0
        ' Before the only stop the times offered lie before its arrival; one leaving after it arrives is saved
        ' there all the same (the adjustment answered Yes).
        Dim only As Date = CDate(frm.GridViewScheduleItem.GetRowCellValue(0, "FixedArrivalTime"))
        Modal(Of FrmTimeLineNewPDR)(Sub() Press(frm.ToolBar1, frm.tbbNovo),
                                    Sub(d) Assert.Equal({only.AddMinutes(-10), only.AddMinutes(-1)}, {CDate(d.DateEditChegada.EditValue), CDate(d.DateEditPartida.EditValue)}))
        add(New Date(2031, 3, 10, 9, 0, 0), New Date(2031, 3, 10, 10, 10, 0))
        refs.Reverse()
        Assert.Equal(refs, stored())
        Assert.Equal(refs, local())

        Dim edit As New FrmTimeLineNewPDR
        edit.SetEdit(frm)
        edit.Show(frm)
        Using a As New Answerer
            fill(edit, New Date(2031, 3, 10, 11, 0, 0), New Date(2031, 3, 10, 11, 20, 0))
            Click(edit.BtnSelecionar)
            Application.DoEvents()
            Assert.Equal(0, a.Count)
        End Using
        edit.Close()
        refs.RemoveAt(2)
        Assert.Equal(refs, local())
        Assert.Equal(refs, stored())
        frm.Close()
    End Sub

    <Fact>
    Public Sub Statistics_YearCountsByMonth()
        Dim stats As DSHelios.ScheduleStatYearDataTable = ModMain.DClass.GetSchedulesStatYear(2025)
        Request("FrmTimeLineEstat")
        Dim frm As FrmTimeLineEstatisticas = ModMain.fTimeLineStat
        WaitFor(Function() frm.CboF1Ano.Properties.Items.Count > 0, "year list")
        frm.CboF1Ano.SelectedIndex = frm.CboF1Ano.Properties.Items.IndexOf(2025)
        Application.DoEvents()
        Assert.Equal(CStr(stats.Sum(Function(r) r.QTY)), frm.LblF1Total.Text)
        Dim june As DSHelios.ScheduleStatYearRow = stats.Single(Function(r) r.MONTH = 6)
        Assert.Equal(CStr(june.QTY), frm.BtnF1Jun.Text)
        frm.Close()
    End Sub

    ''' <summary>
    ''' A day of the month page (2 June 2025, the second cell) opens the timeline on that day, also
    ''' when the timeline is already open on another day.
    ''' </summary>
    <Fact>
    Public Sub Statistics_DayOpensTheOpenTimelineOnIt()
        Request("FrmTimeLine")
        Dim tl As FrmTimeLine = ModMain.fTimeLine
        tl.DateEditDay.EditValue = New Date(2025, 5, 31)
        WaitFor(Function() tl.GridViewSchedule.GroupPanelText.EndsWith("31/05/2025") AndAlso tl.BtnAtualizar.Enabled, "schedules of 31 May 2025")
        Request("FrmTimeLineEstat")
        Dim frm As FrmTimeLineEstatisticas = ModMain.fTimeLineStat
        WaitFor(Function() frm.CboF1Ano.Properties.Items.Count > 0, "year list")
        frm.CboF1Ano.SelectedIndex = frm.CboF1Ano.Properties.Items.IndexOf(2025)
        Click(frm.BtnF1Jun)
        Assert.Equal("2", frm.LblF2D1.Text)
        Click(frm.BtnF2D1)
        Assert.Same(tl, ModMain.fTimeLine)
        Dim expected As Integer = ModMain.DClass.GetSchedulesByDate("20250602").Schedule.Count
        WaitFor(Function() tl.GridViewSchedule.GroupPanelText = "Lista de Cronogramas do dia 02/06/2025" AndAlso tl.BtnAtualizar.Enabled, "timeline moved to 2 June 2025")
        Assert.Equal(New Date(2025, 6, 2), CDate(tl.DateEditDay.EditValue))
        WaitFor(Function() tl.GridViewSchedule.DataRowCount = expected, "schedules of 2 June 2025")
        frm.Close()
        tl.Close()
    End Sub

    ''' <summary>
    ''' The timeline's arrival link (on 2 June 2025) opens the delay reasons on its day, also when
    ''' they are already open on another day; the menu then keeps that day.
    ''' </summary>
    <Fact>
    Public Sub TimeLine_DelayLinkMovesTheOpenReasonsToItsDay()
        MainWindow().JustificativasDeAtrasoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim rs As FrmTimeLineReason = ModMain.fTimeLineReason
        rs.DateEditDay.EditValue = New Date(2025, 6, 1)
        Application.DoEvents()
        Request("FrmTimeLine")
        Dim tl As FrmTimeLine = ModMain.fTimeLine
        tl.DateEditDay.EditValue = New Date(2025, 6, 2)
        WaitFor(Function() tl.GridViewSchedule.GroupPanelText.EndsWith("02/06/2025") AndAlso tl.BtnAtualizar.Enabled, "schedules of 2 June 2025")
        tl.HyperLinkChegada.PerformOpenLink()
        Application.DoEvents()
        Assert.Same(rs, ModMain.fTimeLineReason)
        Dim expected As Integer = ModMain.DClass.GetSchedulesDelaysByDate("20250602").Count
        Assert.Equal(New Date(2025, 6, 2), CDate(rs.DateEditDay.EditValue))
        Assert.Equal({"Lista de Cronogramas do dia 02/06/2025", CStr(expected)}, {rs.GridViewSchedule.GroupPanelText, CStr(rs.GridViewSchedule.DataRowCount)})
        MainWindow().JustificativasDeAtrasoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Assert.Equal(New Date(2025, 6, 2), CDate(rs.DateEditDay.EditValue))
        rs.Close()
        tl.Close()
    End Sub

    ''' <summary>
    ''' The route page: route 1 in June 2025 shows its seeded schedules per day (1 June 2025 is a
    ''' Sunday, the first cell) and BtnImprimirRota opens the route report's preview.
    ''' </summary>
    <Fact>
    Public Sub Statistics_RouteCountsByDay_Printed()
        Request("FrmTimeLineEstat")
        Dim frm As FrmTimeLineEstatisticas = ModMain.fTimeLineStat
        WaitFor(Function() frm.CboF3Mes.Properties.Items.Count = 12, "month list")
        ' Chosen while the page is still hidden: its first view shows the days.
        Focus(frm.GridViewRoutes, "RouteID", 1)
        frm.CboF3Ano.SelectedIndex = frm.CboF3Ano.Properties.Items.IndexOf(2025)
        frm.CboF3Mes.SelectedIndex = 5
        frm.XtraTabCtrl.SelectedTabPageIndex = 2
        Application.DoEvents()
        Assert.True(frm.BtnF3D0.Visible AndAlso frm.LblF3D29.Visible)
        Dim june As List(Of DataRow) = Seed("Schedule").Where(Function(r) CInt(r("RouteID")) = 1 AndAlso CDate(r("Date")).Year = 2025 AndAlso CDate(r("Date")).Month = 6).ToList
        Assert.Equal(3, june.Count)
        Assert.Equal({"1", "2", "3", "4"}, {frm.LblF3D0.Text, frm.LblF3D1.Text, frm.LblF3D2.Text, frm.LblF3D3.Text})
        Assert.Equal({"1", "1", "1", ""}, {frm.BtnF3D0.Text, frm.BtnF3D1.Text, frm.BtnF3D2.Text, frm.BtnF3D3.Text})
        Assert.Equal("3", frm.LblF3Total.Text)
        Assert.True(Printed(frm.BtnImprimirRota), "route report preview")
        frm.Close()
    End Sub

    <Fact>
    Public Sub Ranking_UnitsNearestToAUnit()
        Dim grid As DSHelios.TrackingGridDataTable = ModMain.DClass.GetTrackingGrid()
        Dim placed = grid.Where(Function(r) Not (r.IsLatitudeNull OrElse r.IsLongitudeNull)).ToList
        Assert.True(placed.Count > 2)
        Dim unit As DSHelios.TrackingGridRow = placed(0)

        Request("FrmRanking")
        Dim frm As FrmRanking = ModMain.fRanking
        Click(frm.BtnAtualizarListaUnidades)
        Focus(frm.GridViewUnidades, "RepositoryID", unit.RepositoryID)
        Click(frm.BtnRankUnidade)
        WaitFor(Function() frm.GridViewRanking.DataRowCount > 0, "ranking")

        Assert.Equal(Math.Min(placed.Count - 1, 10), frm.GridViewRanking.DataRowCount)
        Dim ranked = Enumerable.Range(0, frm.GridViewRanking.DataRowCount).Select(Function(i) CType(frm.GridViewRanking.GetDataRow(i), DSHelios.RankingRow)).OrderBy(Function(r) r.Rank).ToList
        Assert.DoesNotContain(ranked, Function(r) r.RepositoryID = unit.RepositoryID)
        Assert.Equal(Enumerable.Range(1, ranked.Count), ranked.Select(Function(r) r.Rank))
        Assert.True(ranked.First.Distance <= ranked.Last.Distance)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Rules_CreatedThenDeleted()
        Request("FrmRegras")
        Dim frm As FrmUnidadesRegras = ModMain.fRegras
        Dim id As Integer
        Using New Answerer
            Tool(frm.ToolBar1, "Novo")
            frm.TxtRule.Text = "Regra de teste"
            frm.ChkMainPower.Checked = True
            frm.ChkLogging.Checked = True
            ' A schedule, Mondays 08:00 to 18:00, set as a user sets it: only the hours and minutes
            ' the pickers show change, their date parts stay.
            frm.ChkSchedule.Checked = True
            frm.ChkScheduleSeg.Checked = True
            frm.DtpSchedule1.Value = frm.DtpSchedule1.Value.Date.AddHours(8)
            frm.DtpSchedule2.Value = frm.DtpSchedule2.Value.Date.AddHours(18)
            Assert.Equal("08:00", frm.DtpSchedule1.Text)
            Tool(frm.ToolBar1, "Gravar")
            id = CInt(frm.LblRuleID.Text)
            Assert.Equal("Regra de teste", ModMain.DClass.GetRule(id)(0).Rule)
            Assert.Contains(frm.LVRegras.Items.Cast(Of ListViewItem), Function(i) i.Text = CStr(id))

            frm.LVRegras.Items.Cast(Of ListViewItem).First(Function(i) i.Text = CStr(id)).Selected = True
            Application.DoEvents()
            Assert.Equal(CStr(id), frm.LblRuleID.Text)
            Assert.True(frm.ChkLogging.Checked)
            Assert.True(frm.ChkScheduleSeg.Checked)
            Assert.Equal("18:00", frm.DtpSchedule2.Text)
            Tool(frm.ToolBar1, "Excluir")
        End Using
        Assert.Equal(0, ModMain.DClass.GetRule(id).Rows.Count)
        Assert.DoesNotContain(frm.LVRegras.Items.Cast(Of ListViewItem), Function(i) i.Text = CStr(id))
        Tool(frm.ToolBar1, "Sair")
    End Sub

    <Fact>
    Public Sub Rules_DeletedRightAfterSaving_LeavesTheList()
        Request("FrmRegras")
        Dim frm As FrmUnidadesRegras = ModMain.fRegras
        Dim id As Integer
        Using New Answerer
            Tool(frm.ToolBar1, "Novo")
            frm.TxtRule.Text = "Regra apagada"
            frm.ChkMainPower.Checked = True
            frm.ChkLogging.Checked = True
            Tool(frm.ToolBar1, "Gravar")
            id = CInt(frm.LblRuleID.Text)
            Tool(frm.ToolBar1, "Excluir")
        End Using
        Assert.Equal(0, ModMain.DClass.GetRule(id).Rows.Count)
        Assert.DoesNotContain(frm.LVRegras.Items.Cast(Of ListViewItem), Function(i) i.Text = CStr(id))
        Tool(frm.ToolBar1, "Sair")
    End Sub

    <Fact>
    Public Sub Routes_CreatedWithTwoStops()
        Request("FrmRotas")
        Dim frm As FrmRotas = ModMain.fRotas
        Dim picked As New List(Of Integer)
        Using New Answerer
            Tool(frm.ToolBar1, "Novo")
            frm.TxtRota.Text = "Rota de teste"
            Click(frm.BtnAdicionar)
            Dim list As FrmPDRList = Application.OpenForms.OfType(Of FrmPDRList).Single()
            ' The first type that has two reference points (the list starts with an empty entry).
            For t As Integer = 1 To list.lstTipo.Items.Count - 1
                list.lstTipo.SelectedIndex = t
                Application.DoEvents()
                If list.lvPDR.Items.Count >= 2 Then Exit For
            Next
            For i As Integer = 0 To 1
                list.lvPDR.Items(i).Selected = True
                picked.Add(CInt(list.lvPDR.Items(i).Text))
                Click(list.BtnSelecionar)
            Next
            Click(list.BtnFechar)
            Assert.Equal(2, frm.GridViewPontos.DataRowCount)

            Tool(frm.ToolBar1, "Gravar")
        End Using
        Dim id As Integer = CInt(frm.LblRotaID.Text)
        Assert.True(id > 0)
        Assert.Equal("Rota de teste", ModMain.DClass.GetRoute(id)(0).Route)
        Assert.Equal(picked, ModMain.DClass.GetRouteItems(id).OrderBy(Function(r) r.Sequence).Select(Function(r) r.ReferenceID))

        ' Seed route 2, opened from the list, shows its stops and is saved unchanged.
        Dim stops = ModMain.DClass.GetRouteItems(2).OrderBy(Function(r) r.Sequence).Select(Function(r) r.ReferenceID).ToList
        Using New Answerer
            frm.CboCampo.SelectedIndex = 1
            frm.CboParam.Text = "2"
            Click(frm.BtnListar)
            Tool(frm.ToolBar1, "Ver")
            Assert.Equal(stops.Count, frm.GridViewPontos.DataRowCount)
            Tool(frm.ToolBar1, "Gravar")
        End Using
        Assert.Equal(stops, ModMain.DClass.GetRouteItems(2).OrderBy(Function(r) r.Sequence).Select(Function(r) r.ReferenceID))
        Tool(frm.ToolBar1, "Sair")
    End Sub

    <Fact>
    Public Sub Rules_WithoutConditionNotSaved()
        Request("FrmRegras")
        Dim frm As FrmUnidadesRegras = ModMain.fRegras
        Dim before As Integer = ModMain.DClass.GetRules().Count
        Using a As New Answerer
            Tool(frm.ToolBar1, "Novo")
            frm.TxtRule.Text = "Sem condição"
            frm.ChkLogging.Checked = True
            Tool(frm.ToolBar1, "Gravar")
            Assert.Equal(1, a.Count)
        End Using
        Assert.Equal("", frm.LblRuleID.Text)
        Assert.Equal(before, ModMain.DClass.GetRules().Count)
        Tool(frm.ToolBar1, "Sair")
    End Sub

    <Fact>
    Public Sub Routes_WithoutNameNotSaved()
        Request("FrmRotas")
        Dim frm As FrmRotas = ModMain.fRotas
        Using a As New Answerer
            Tool(frm.ToolBar1, "Novo")
            Tool(frm.ToolBar1, "Gravar")
            Assert.Equal(1, a.Count)
        End Using
        Assert.Equal("0", frm.LblRotaID.Text)
        Tool(frm.ToolBar1, "Sair")
    End Sub

End Class
