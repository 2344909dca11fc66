''' <summary>
''' Monitoring, events, commands, text messages and replay,
''' each through its window as the main window opens it, against the Helios stand-in and its seed.
''' </summary>
Public Class MonitoringEventsCommandsReplayTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' Runs the sign-in shared by every test of this class against the server that the Helios
    ''' fixture started, so each test begins with a session already open.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>
    ''' Feeds the live feed again from the event after MsgID, on a worker thread as MsgClass polls
    ''' it, and pumps the UI until done holds.
    ''' </summary>
    Private Shared Sub FeedEventsAfter(ByVal MsgID As Integer, ByVal done As Func(Of Boolean))
        ' GetEventsByMsgID reads LMsrID as its starting point, so it must be set before the thread
        ' starts.
        ModMain.DClass.LMsrID = MsgID
        ' A background thread cannot keep the test process alive if the feed hangs.
        Dim t As New Thread(Sub() ModMain.DClass.GetEventsByMsgID()) With {.IsBackground = True}
        t.Start()
        Dim limit As Date = Date.Now.AddSeconds(15)
        ' The loop ends only when the thread has finished and done holds, or after 15 seconds. For
        ' example, if the thread ends at 2 s but done never holds, pumping goes on until 15 s. It
        ' does not fail on timeout; the caller's assertions do.
        While Date.Now < limit AndAlso (t.IsAlive OrElse Not done())
            ' Pumping the message loop lets the feed's updates that are marshalled to the UI
            ' thread reach the grids while the test waits.
            Application.DoEvents()
            Thread.Sleep(20)
        End While
    End Sub

    ''' <summary>Metres between two points, as the stand-in measures them.</summary>
    Private Shared Function Metres(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double) As Double
        ' r turns degrees into radians.
        Dim r As Double = Math.PI / 180
        ' This is the haversine term: the squared sine of half the latitude difference plus the
        ' cosines of both latitudes times the squared sine of half the longitude difference.
        Dim a As Double = Math.Sin((lat2 - lat1) * r / 2) ^ 2 + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Sin((lon2 - lon1) * r / 2) ^ 2
        ' The earth radius is 6371000 m, so one degree of latitude with no longitude change gives
        ' 6371000 × π/180, about 111195 m.
        Return 6371000 * 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
    End Function

    <Fact>
    Public Sub Monitoramento_ListsUnits_MovesOneOnNewEvent()
        Request("FrmMonitoramento")
        Dim frm As FrmMonitoramento = ModMain.fMonitoramento
        Dim served As DSHelios.TrackingGridDataTable = ModMain.DClass.GetTrackingGrid
        Assert.Equal(served.Select(Function(r) r.RepositoryID).OrderBy(Function(x) x), Column(frm.ViewUnidades, "RepositoryID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' The unit's row is made stale; its last event, fed again by the live feed, moves it back.
        Dim last As DSHelios.TrackingGridRow = served.FindByRepositoryID(1)
        ' LocateByValue gives the row handle of unit 1 and GetDataRow gives the DataRow behind it,
        ' so writing to it changes what the grid holds.
        Dim row As DataRow = frm.ViewUnidades.GetDataRow(frm.ViewUnidades.LocateByValue("RepositoryID", 1))
        row("Latitude") = 0.0
        row("Longitude") = 0.0
        ' Starting one before the unit's last MsgID makes that event the first one fed. A non-zero
        ' latitude is the sign that the row has been moved back.
        FeedEventsAfter(last.MsgID - 1, Function() CDbl(row("Latitude")) <> 0.0)
        ' The third argument compares to 5 decimal places, which allows for rounding of the
        ' coordinates on their way through the feed.
        Assert.Equal(last.Latitude, CDbl(row("Latitude")), 5)
        Assert.Equal(last.Longitude, CDbl(row("Longitude")), 5)
    End Sub

    <Fact>
    Public Sub Monitoramento_OpensTrackingRankingAndReferenceOfFocusedUnit()
        Request("FrmMonitoramento")
        Dim frm As FrmMonitoramento = ModMain.fMonitoramento
        Focus(frm.ViewUnidades, "RepositoryID", 2)
        ' All three references are cleared first, so the NotNull checks below prove the clicks
        ' created the windows.
        ModMain.fRastreamento = Nothing
        ModMain.fRanking = Nothing
        ModMain.fPDR = Nothing
        ' The ranking window reports on its own when no distance service answers.
        Boxes(Sub()
                  Click(frm.BtnRastrear)
                  Click(frm.BtnRanking)
                  Click(frm.BtnReferencia)
              End Sub)
        Assert.NotNull(ModMain.fRastreamento)
        Assert.NotNull(ModMain.fRanking)
        Assert.NotNull(ModMain.fPDR)
    End Sub

    <Fact>
    Public Sub Monitoramento_NoteSavedThroughLembrete()
        Request("FrmMonitoramento")
        Dim frm As FrmMonitoramento = ModMain.fMonitoramento
        Focus(frm.ViewUnidades, "RepositoryID", 3)
        Click(frm.BtnLembrete)
        Dim note As FrmLembrete = Application.OpenForms.OfType(Of FrmLembrete).Last(Function(f) f.Visible)
        note.TxtLembrete.Text = "Revisão na segunda-feira"
        Click(note.BtnGravar)
        Assert.Equal("Revisão na segunda-feira", CStr(frm.ViewUnidades.GetFocusedRowCellValue("Note")))
        Assert.Equal("Revisão na segunda-feira", ModMain.DClass.GetTrackingGrid.FindByRepositoryID(3).Note)
    End Sub

    <Fact>
    Public Sub Monitoramento_NoUnitFocused_OpensNothing()
        Request("FrmMonitoramento")
        Dim frm As FrmMonitoramento = ModMain.fMonitoramento
        frm.GridUnidades.DataSource = New DSHelios.TrackingGridDataTable
        Application.DoEvents()
        ModMain.fRastreamento = Nothing
        ' Boxes collects the messages raised by the click. With an empty grid no unit is focused,
        ' so exactly one message is expected and no tracking window is made.
        Assert.Contains("Selecione uma unidade", Assert.Single(Boxes(Sub() Click(frm.BtnRastrear))))
        Assert.Null(ModMain.fRastreamento)
    End Sub

    <Fact>
    Public Sub MonitoramentoRegiao_ListsUnitsInsideChosenArea()
        Request("FrmMonitoramentoRegiao")
        Dim frm As FrmMonitoramentoRegiao = ModMain.fMonitoramentoRegiao
        ' Cerca Base Pinheiros: a 250 m circle where only unit 2 stopped last.
        Focus(frm.ViewAreas, "Fence", "Cerca Base Pinheiros")
        Click(frm.BtnListar)
        ' Column yields boxed values in grid order, so it is compared with an Object array rather
        ' than integers.
        Assert.Equal(New Object() {2}, Column(frm.ViewUnidades, "RepositoryID"))
        ' Cerca Depósito Campinas: unit 1 ended its trip there.
        Focus(frm.ViewAreas, "Fence", "Cerca Depósito Campinas")
        Click(frm.BtnListar)
        Assert.Equal(New Object() {1}, Column(frm.ViewUnidades, "RepositoryID"))

        ModMain.fRastreamento = Nothing
        Focus(frm.ViewUnidades, "RepositoryID", 1)
        Click(frm.BtnRastrear)
        Assert.NotNull(ModMain.fRastreamento)
    End Sub

    <Fact>
    Public Sub Eventos_LiveList_DetailsAndAddress()
        Request("FrmEventos")
        Dim frm As FrmEventos = ModMain.fEventos
        Dim last As Integer = ModMain.DClass.GetTrackingGrid.Max(Function(r) r.MsgID)
        ' Feeding from last − 3 brings in the events last − 2 to last. The wait ends once the
        ' newest one is in the grid, and the next check expects the one before it to be listed as
        ' well.
        FeedEventsAfter(last - 3, Function() frm.ViewEventos.LocateByValue("MsgID", last) >= 0)
        Assert.Contains(CObj(last - 1), Column(frm.ViewEventos, "MsgID"))

        Focus(frm.ViewEventos, "MsgID", last)
        ' GetEventByMsgID returns a table, and its first row is the event itself.
        Dim ev As DSHelios.EventsRow = ModMain.DClass.GetEventByMsgID(last)(0)
        Assert.Contains(ev.Repository, frm.TxtDetalhes.Text)
        Assert.Contains(ev.Event_, frm.TxtDetalhes.Text)

        frm.TxtEndereco.Text = "Rod. Anhanguera, km 100 - Campinas"
        ' Saving the address must update both the stored event and the focused grid row, as the
        ' next two asserts check.
        Click(frm.BtnGravarEndereco)
        Assert.Equal("Rod. Anhanguera, km 100 - Campinas", ModMain.DClass.GetEventByMsgID(last)(0).Address)
        Assert.Equal("Rod. Anhanguera, km 100 - Campinas", CStr(frm.ViewEventos.GetFocusedRowCellValue("Address")))
    End Sub

    <Fact>
    Public Sub EventosRegiao_ListsSeededEventsOfPeriodWithinRadius()
        Request("FrmEventosRegiao")
        Dim frm As FrmEventosRegiao = ModMain.fEventosRegiao
        ' The point and the 300 m radius set here are the same values that Metres uses below to
        ' work out the expected list independently.
        frm.TxtLatitude.Text = "-23.57"
        frm.TxtLongitude.Text = "-46.695"
        frm.SpinRaio.EditValue = 300D
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        ' Até and the toolbar's last button, Sair, lie within the tab.
        Assert.True(Shown(frm.DateEdit2))
        Assert.True(Shown(frm.ToolBar1, frm.tbbSair.Rectangle))
        Click(frm.BtnListar)

        ' Only events whose MsgSource is UNIT count, and each must lie within 300 m by the
        ' haversine distance.
        Dim expected = Seeded("Event", "GPSDate").Where(Function(r) CStr(r("MsgSource")) = "UNIT" AndAlso
                                                            Metres(-23.57, -46.695, CDbl(r("Latitude")), CDbl(r("Longitude"))) <= 300).
                                                  Select(Function(r) CInt(r("MsgID"))).OrderBy(Function(x) x).ToList
        ' A non-empty expected list keeps the comparison from passing with two empty lists.
        Assert.NotEmpty(expected)
        Assert.Equal(expected, Column(frm.ViewEventos, "MsgID").Select(Function(x) CInt(x)).OrderBy(Function(x) x).ToList)
    End Sub

    <Fact>
    Public Sub EventosRegiao_NoPoint_AsksForIt()
        Request("FrmEventosRegiao")
        Dim frm As FrmEventosRegiao = ModMain.fEventosRegiao
        frm.TxtLatitude.Text = ""
        ' Keeping the same DataSource object proves the click listed nothing.
        Dim before As Object = frm.GridEventos.DataSource
        Assert.Single(Boxes(Sub() Click(frm.BtnListar)))
        Assert.Same(before, frm.GridEventos.DataSource)
    End Sub

    <Fact>
    Public Sub Comandos_CommandWithParametersSentIsQueued()
        Request("FrmComandos")
        Dim frm As FrmComandos = ModMain.fComandos
        Click(frm.BtnAtualizarUnidades)
        Focus(frm.ViewUnidades, "RepositoryID", 1)
        Focus(frm.ViewComandos, "CmdID", 6)
        ' The parameters are typed with a space after the separator, and the test expects "60;120"
        ' in the queue, without the space.
        frm.TxtParametros.Text = "60; 120"
        Answer(DialogResult.Yes, Sub() Click(frm.BtnEnviar))
        ' Last picks the newest matching row, since earlier runs may have queued the same command
        ' for TK1001.
        Dim sent As DSHelios.CommandsRow = ModMain.DClass.GetCommandsQueue.Last(Function(c) c.UnitID = "TK1001" AndAlso c.CommandID = 6)
        Assert.Equal("60;120", sent.Parameters)
        Assert.Contains(CObj(sent.MsgID), Column(frm.ViewFila, "MsgID"))
    End Sub

    <Fact>
    Public Sub Comandos_NoCommandChosen_SendsNothing()
        Request("FrmComandos")
        Dim frm As FrmComandos = ModMain.fComandos
        Dim queued As Integer = ModMain.DClass.GetCommandsQueue.Rows.Count
        ' Removing the commands' data source leaves no command chosen, so the send must be refused
        ' with one message and the queue length must not change.
        frm.GridComandos.DataSource = Nothing
        Application.DoEvents()
        Assert.Single(Answer(DialogResult.Yes, Sub() Click(frm.BtnEnviar)))
        Assert.Equal(queued, ModMain.DClass.GetCommandsQueue.Rows.Count)
    End Sub

    <Fact>
    Public Sub Mensagens_MacroCreatedEditedDeleted()
        Request("FrmMensagens")
        Dim frm As FrmMensagens = ModMain.fMensagens
        ' Yes answers every confirmation raised while the new macro is created and saved.
        Answer(DialogResult.Yes, Sub()
                                     Press(frm.ToolBar1, frm.tbbNovo)
                                     frm.TxtMacro.Text = "Parar no próximo posto"
                                     Press(frm.ToolBar1, frm.tbbGravar)
                                 End Sub)
        ' The ID assigned on save is read back from the record's ID field.
        Dim id As Integer = CInt(frm.TxtMacroID.Text)
        Assert.Contains(CObj(id), Column(frm.ViewMacros, "MacroTxID"))

        frm.TxtMacro.Text = "Parar no posto do km 25"
        Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbGravar))
        Assert.Equal("Parar no posto do km 25", ModMain.DClass.GetMacroTx(id)(0).MacroTx)

        ' Answer returns the messages in order, and the last one must confirm the deletion.
        Assert.Equal("Item excluído.", Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbExcluir)).Last)
        Assert.DoesNotContain(CObj(id), Column(frm.ViewMacros, "MacroTxID"))
        Assert.Equal(0, ModMain.DClass.GetMacroTx(id).Rows.Count)

        ' The record shows the macro the list focuses; Gravar changes it, adding none.
        Dim focused As Integer = CInt(frm.ViewMacros.GetFocusedRowCellValue("MacroTxID"))
        Assert.Equal(CStr(focused), frm.TxtMacroID.Text)
        Dim count As Integer = frm.ViewMacros.DataRowCount
        frm.TxtMacro.Text = "Retornar à base agora"
        Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbGravar))
        Assert.Equal("Retornar à base agora", ModMain.DClass.GetMacroTx(focused)(0).MacroTx)
        Assert.Equal(count, frm.ViewMacros.DataRowCount)
    End Sub

    <Fact>
    Public Sub Mensagens_MacroSentToTerminalUnit()
        Request("FrmMensagens")
        Dim frm As FrmMensagens = ModMain.fMensagens
        Focus(frm.ViewMacros, "MacroTx", "Aguardar instruções")
        Focus(frm.ViewUnidades, "UnitID", "HM6006")
        Answer(DialogResult.Yes, Sub() Click(frm.BtnEnviar))
        Dim sent As DSHelios.CommandsRow = ModMain.DClass.GetCommandsQueue.Last(Function(c) c.UnitID = "HM6006")
        ' A macro is sent as command 7, with its text as the parameters.
        Assert.Equal(7, sent.CommandID)
        Assert.Equal("Aguardar instruções", sent.Parameters)
    End Sub

    <Fact>
    Public Sub Replay_PeriodPlayedPrintedAndSavedAsRoute()
        Request("FrmReplay")
        Dim frm As FrmReplay = ModMain.fReplay
        Focus(frm.ViewUnidades, "RepositoryID", 1)
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        Click(frm.BtnListar)
        ' The expected steps are unit 1's UNIT positions in time order, so the Nth step
        ' corresponds to positions(N − 1).
        Dim positions As List(Of Date) = Seeded("Event", "GPSDate").Where(Function(r) CInt(r("RepositoryID")) = 1 AndAlso CStr(r("MsgSource")) = "UNIT").
                                                                    Select(Function(r) CDate(r("GPSDate"))).OrderBy(Function(d) d).ToList
        ' At least two positions are needed for the second step below to exist.
        Assert.True(positions.Count > 1)

        ' Played step by step: the grid follows the positions in time order.
        Click(frm.BtnProximo)
        ' Two clicks land on the second position, so with 5 positions the label reads "Posição 2
        ' de 5".
        Click(frm.BtnProximo)
        Assert.Equal(positions(1), CDate(frm.ViewEventos.GetFocusedRowCellValue("GPSDate")))
        Assert.Equal("Posição 2 de " & positions.Count, frm.LblPosicao.Text)

        ' The report's preview is not modal: it stays open beside the window.
        Press(frm.ToolBar1, frm.tbbImprimir)
        ' Since the preview is not modal, Press returns, and the preview is found among the open
        ' forms by its caption and closed by hand.
        Dim preview As Form = Application.OpenForms.Cast(Of Form).Last(Function(f) f.Visible AndAlso f.Text.StartsWith("Visualizar impressão"))
        preview.Close()

        ' Modal opens the route form from the toolbar and runs the second action while that form
        ' is up, which fills in the name, saves it and closes the form.
        Modal(Of FrmReplayRota)(Sub() Press(frm.ToolBar1, frm.tbbRota),
                                Sub(r)
                                    r.TxtRota.Text = "Replay Caminhão 01"
                                    Answer(DialogResult.OK, Sub() Press(r.ToolBar1, r.tbbGravar))
                                    r.Close()
                                End Sub)
        Dim route As DSHelios.RouteRow = ModMain.DClass.GetRoutesByName("Replay Caminhão 01").Single
        ' The route's coordinates are separated by semicolons, one for each replayed position.
        Assert.Equal(positions.Count, ModMain.DClass.GetRoute(route.RouteID)(0).Coordinates.Split(";"c).Length)
    End Sub

    <Fact>
    Public Sub Replay_FromSchedule_ShowsRouteOfUnit()
        ' OpenReplay is not public, so it is called through reflection with the overload taking
        ' String, Boolean and Integer. The arguments name unit 2 and route 1.
        GetType(FrmMain).GetMethod("OpenReplay", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, {GetType(String), GetType(Boolean), GetType(Integer)}, Nothing).
            Invoke(MainWindow(), New Object() {"2", True, 1})
        Application.DoEvents()
        Dim frm As FrmReplay = ModMain.fReplay
        Assert.Equal(2, CInt(frm.ViewUnidades.GetFocusedRowCellValue("RepositoryID")))
        Assert.Equal("Rota: SP Centro - Mooca", frm.LblRota.Text)
        ' The route grid must hold one row for each item of route 1.
        Assert.Equal(ModMain.DClass.GetRouteItems(1).Rows.Count, frm.ViewRota.DataRowCount)
    End Sub

    <Fact>
    Public Sub Replay_NoUnitOrEmptyPeriod_AsksAgain()
        Request("FrmReplay")
        Dim frm As FrmReplay = ModMain.fReplay
        ' An empty unit list leaves nothing focused, so listing gives one message.
        frm.GridUnidades.DataSource = New DSHelios.RepositoriesDataTable
        Application.DoEvents()
        Assert.Single(Boxes(Sub() Click(frm.BtnListar)))

        Request("FrmReplay")
        frm = ModMain.fReplay
        Focus(frm.ViewUnidades, "RepositoryID", 1)
        ' A start date after the end date must also be refused with one message.
        frm.DateEdit1.EditValue = Fim
        frm.DateEdit2.EditValue = Inicio
        Assert.Single(Boxes(Sub() Click(frm.BtnListar)))

        ' A period with no positions of the unit.
        frm.DateEdit1.EditValue = New Date(2024, 1, 1)
        frm.DateEdit2.EditValue = New Date(2024, 1, 2)
        Assert.Single(Boxes(Sub() Click(frm.BtnListar)))
        Assert.Equal(0, frm.ViewEventos.DataRowCount)
        ' With no rows listed, playing also gives exactly one message.
        Assert.Single(Boxes(Sub() Click(frm.BtnReproduzir)))
    End Sub

End Class
