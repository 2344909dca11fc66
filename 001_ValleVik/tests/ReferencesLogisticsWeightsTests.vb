''' <summary>
''' Reference points, course analysis, stopped times, distance travelled
''' and telemetry weights, each through its window as the main window opens it, against the
''' Helios stand-in (and the MapLink stand-in for the address search). What is expected is read in
''' the stand-in's seed.
''' </summary>
Public Class ReferencesLogisticsWeightsTests
    Implements IClassFixture(Of HeliosServerFixture), IClassFixture(Of MapLinkServerFixture)

    ''' <summary>
    ''' Taking the MapLink fixture makes xUnit start it for this class, so its endpoints point at
    ''' the running server before the address search is used.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture, ByVal ml As MapLinkServerFixture)
        SignIn(fx)
    End Sub

    <Fact>
    Public Sub PDR_ReferenceFromGeocodedAddress_IsCreatedEditedAndDeleted()
        ' Any register left open is closed first, so the tab and grid checks start from the window
        ' that Request opens.
        If ModMain.fPDR IsNot Nothing Then ModMain.fPDR.Close()
        Request("FrmPDR")
        Dim frm As FrmPDR = ModMain.fPDR
        Assert.Equal(frm.XtraTabPage1, frm.XtraTabControl1.SelectedTabPage)
        ' The grid must list every seeded reference.
        Assert.Equal(Seed("Reference").Count, frm.ViewReferencias.DataRowCount)

        Tool(frm.ToolBar1, "Novo")
        frm.TxtReferencia.Text = "Cliente Paulista"
        Pick(frm.CboTipo, "Cliente")
        Pick(frm.CboConta, "Transportes Demo")
        Pick(frm.CboPais, "Brasil")
        Pick(frm.CboEstado, "São Paulo")
        Pick(frm.CboCidade, "São Paulo")
        frm.TxtRua.Text = "Avenida Paulista"
        frm.TxtNumero.Text = "1578"

        ' The address search finds it and its choice fills the register.
        Tool(frm.ToolBar1, "Localizar")
        ' Single fails if the search window did not open, or if more than one is visible.
        Dim find As FrmPDRFind = Application.OpenForms.OfType(Of FrmPDRFind).Single(Function(f) f.Visible)
        ' The state picked above is shown by its abbreviation in the search window.
        Assert.Equal("SP", find.txtUF.Text)
        Click(find.btnListarGeo)
        ' Results arrive after the click rather than during it, so the list is polled with the UI
        ' pumped for up to 15 seconds before it is asserted.
        Dim limit As Date = Date.Now.AddSeconds(15)
        While find.ListViewGeo.Items.Count = 0 AndAlso Date.Now < limit
            Application.DoEvents()
            Thread.Sleep(20)
        End While
        Assert.NotEqual(0, find.ListViewGeo.Items.Count)
        Click(find.btnSelecionar)
        ' Choosing a result copies its coordinates, district and postcode into the register, with
        ' the text as the server returned it.
        Assert.Equal("-23.5614", frm.TxtLatitude.Text)
        Assert.Equal("-46.6559", frm.TxtLongitude.Text)
        Assert.Equal("Bela Vista", frm.TxtBairro.Text)
        Assert.Equal("01310-200", frm.TxtCEP.Text)

        ' Exactly one message must follow the save, and it must be the success text.
        Assert.Equal({"Registro gravado com sucesso."}, Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Gravar")))
        Dim id As Integer = CInt(frm.TxtID.Text)
        Dim saved As DSHelios.ReferenceRow = ModMain.DClass.GetReference(id).Rows(0)
        Assert.Equal("Cliente Paulista", saved.Reference)
        Assert.Equal(-23.5614, saved.Latitude)
        Assert.Equal("C", saved.AreaType)
        ' City 1 and type 1 are the IDs behind the São Paulo city and the Cliente type picked
        ' earlier.
        Assert.Equal(1, saved.CityID)
        Assert.Equal(1, saved.TypeID)

        ' Edited: found by its new name.
        frm.TxtReferencia.Text = "Cliente Paulista 1578"
        frm.SpinRaio.EditValue = 150
        Assert.Equal({"Registro gravado com sucesso."}, Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Gravar")))
        frm.TxtBusca.Text = "Paulista 1578"
        Click(frm.BtnBuscar)
        ' The search by part of the new name must find only this reference.
        Assert.Equal({CObj(id)}, Column(frm.ViewReferencias, "ReferenceID"))
        Assert.Equal(150, CType(ModMain.DClass.GetReference(id).Rows(0), DSHelios.ReferenceRow).Radius)

        ' Deleted, once confirmed.
        Assert.Equal(2, Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir")).Count)
        Assert.Equal(0, ModMain.DClass.GetReference(id).Rows.Count)
        Assert.DoesNotContain(CObj(id), Column(frm.ViewReferencias, "ReferenceID"))
        ' After the delete, the record must no longer show the deleted ID.
        Assert.NotEqual(CStr(id), frm.TxtID.Text)
    End Sub

    <Fact>
    Public Sub PDR_NewReferenceAtAPoint_OpensTheRegisterThere()
        If ModMain.fPDR IsNot Nothing Then ModMain.fPDR.Close()
        Application.DoEvents()
        ' As the monitoring window's NewReference asks for it.
        GetType(FrmMain).GetMethod("OpenPDR", BindingFlags.Instance Or BindingFlags.NonPublic, Nothing, New Type() {GetType(String), GetType(String)}, Nothing).Invoke(MainWindow(), New Object() {"-23.55", "-46.6339"})
        Application.DoEvents()
        Dim frm As FrmPDR = ModMain.fPDR
        Assert.Equal(frm.XtraTabPage2, frm.XtraTabControl1.SelectedTabPage)
        Assert.Equal("", frm.TxtID.Text)
        Assert.Equal("-23.55", frm.TxtLatitude.Text)
        Assert.Equal("-46.6339", frm.TxtLongitude.Text)
    End Sub

    <Fact>
    Public Sub PDR_TypeTickedInTheTypesWindow_HasItsReferencesOnTheMap()
        Request("FrmPDR")
        Dim frm As FrmPDR = ModMain.fPDR
        Tool(frm.ToolBar1, "Tipos")
        Dim types As FrmPDRLoad = Application.OpenForms.OfType(Of FrmPDRLoad).Single(Function(f) f.Visible)
        For Each it As ListViewItem In types.lvLista.Items
            ' Only rows whose second column reads Cliente stay ticked, so applying must place only
            ' that type on the map.
            it.Checked = (it.SubItems(1).Text = "Cliente")
        Next
        Click(types.BtnAplicar)
        ' The map keeps the references it was given (its page is not drawn under Mono).
        Dim markers = CType(GetType(MapControl.MapControl).GetField("ReferencesMarkers", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(frm.MapCtrl), IEnumerable).Cast(Of Object).
            Select(Function(m) CInt(m.GetType.GetProperty("ReferenceID").GetValue(m))).OrderBy(Function(x) x).ToList
        ' Cliente is type 1 in the seed, so the markers must match exactly the seeded references
        ' with TypeID 1.
        Assert.Equal(Seed("Reference").Where(Function(r) CInt(r("TypeID")) = 1).Select(Function(r) CInt(r("ReferenceID"))).OrderBy(Function(x) x), markers)
        Click(types.BtnSair)
    End Sub

    <Fact>
    Public Sub PDR_EmptyName_IsRefused()
        Request("FrmPDR")
        Dim frm As FrmPDR = ModMain.fPDR
        Tool(frm.ToolBar1, "Novo")
        ' A name made only of spaces must be refused like an empty one, leaving no ID and the
        ' reference count unchanged.
        frm.TxtReferencia.Text = "   "
        Pick(frm.CboTipo, "Cliente")
        Pick(frm.CboConta, "Transportes Demo")
        frm.TxtLatitude.Text = "-23.5"
        frm.TxtLongitude.Text = "-46.6"
        Dim before As Integer = ModMain.DClass.GetReferences.Rows.Count
        Assert.Equal({"Preencha o nome do ponto de referência antes de prosseguir!"}, Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Gravar")))
        Assert.Equal("", frm.TxtID.Text)
        Assert.Equal(before, ModMain.DClass.GetReferences.Rows.Count)
    End Sub

    <Fact>
    Public Sub Percurso_ADaysSchedule_IsAnalysedAndPrinted()
        Request("FrmLogisticaPercurso")
        Dim frm As FrmLogisticaPercurso = ModMain.fLogPercurso
        frm.DateEdit1.EditValue = Inicio
        Click(frm.BtnListar)
        ' The expected schedules are those whose date falls on Inicio's day, whatever their time.
        Dim expected = Seed("Schedule").Where(Function(r) CDate(r("Date")).Date = Inicio.Date).Select(Function(r) CInt(r("ScheduleID"))).OrderBy(Function(x) x).ToList
        Assert.NotEmpty(expected)
        Assert.Equal(expected, Column(frm.ViewCronogramas, "ScheduleID").Select(Function(x) CInt(x)).OrderBy(Function(x) x).ToList)

        Dim sid As Integer = expected(0)
        Focus(frm.ViewCronogramas, "ScheduleID", sid)
        Click(frm.BtnAnalisar)
        ' One leg between each two stops of the schedule, from its first stop.
        Dim stops = Seed("ScheduleItem").Where(Function(r) CInt(r("ScheduleID")) = sid).OrderBy(Function(r) CInt(r("SequenceID"))).ToList
        ' Each pair of consecutive stops makes one leg, so 4 stops give 3 rows. The first leg
        ' starts at the stop with the lowest SequenceID.
        Assert.Equal(stops.Count - 1, frm.ViewPercurso.DataRowCount)
        Assert.Equal(CInt(stops(0)("ReferenceID")), CInt(frm.ViewPercurso.GetRowCellValue(0, "OriginID")))
        Dim total As Double = Column(frm.ViewPercurso, "Distance").Sum(Function(x) CDbl(x))
        ' The total uses the same format as the label. For example, 1234.56 km appears as
        ' "1,234.6" in a culture that groups with commas.
        Assert.Contains(String.Format("distância {0:#,##0.0} km", total), frm.LblTotais.Text)
        Assert.Contains(CStr(Seed("Schedule").First(Function(r) CInt(r("ScheduleID")) = sid)("Route")), frm.LblRota.Text)

        Assert.True(PrintedBy(Sub() Tool(frm.ToolBar1, "Imprimir")))
    End Sub

    <Fact>
    Public Sub TempoParada_OneUnit_ListsItsStopsAtReferencesInThePeriod()
        Request("FrmLogisticaTempoParada")
        Dim frm As FrmLogisticaTempoParada = ModMain.fLogTempoParada
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        Focus(frm.ViewUnidades, "RepositoryID", 3)
        Click(frm.BtnListar)

        Assert.NotEqual(0, frm.ViewLista.DataRowCount)
        Dim refs = Seed("Reference").Select(Function(r) CStr(r("Reference"))).ToList
        For i As Integer = 0 To frm.ViewLista.DataRowCount - 1
            Assert.Contains(CStr(frm.ViewLista.GetRowCellValue(i, "Reference")), refs)
            Dim arrive As Date = CDate(frm.ViewLista.GetRowCellValue(i, "ArrivalTime"))
            Dim leave As Date = CDate(frm.ViewLista.GetRowCellValue(i, "DepartureTime"))
            ' The arrival times are compared with the period converted to UTC.
            Assert.InRange(arrive, Inicio.ToUniversalTime, Fim.ToUniversalTime)
            ' The seconds stopped are shown as h:m:s.
            Dim span As TimeSpan = leave - arrive
            ' Hours come from TotalHours rounded down, so they can pass 24. A stop of 26 h 5 min 3
            ' s shows as "26:05:03".
            Assert.Equal(String.Format("{0:00}:{1:00}:{2:00}", Math.Floor(span.TotalHours), span.Minutes, span.Seconds), CStr(frm.ViewLista.GetRowCellValue(i, "StoppedTime")))
        Next
        Assert.True(PrintedBy(Sub() Tool(frm.ToolBar1, "Imprimir")))
    End Sub

    <Fact>
    Public Sub Distancia_ThePeriod_ListsEachUnitsDistanceAndSpeeds()
        Request("FrmLogisticaDistancia")
        Dim frm As FrmLogisticaDistancia = ModMain.fLogDistancia
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        Click(frm.BtnListar)

        ' Only the units of the session's domain.
        Dim own = Seed("Unit").Where(Function(u) CInt(u("DomainID")) = ModMain.SClass.DomainID).Select(Function(u) CStr(u("UnitID"))).ToList
        Dim byUnit = Seeded("Event", "GPSDate").Where(Function(r) CStr(r("MsgSource")) = "UNIT" AndAlso own.Contains(CStr(r("UnitID")))).GroupBy(Function(r) CInt(r("RepositoryID"))).ToList
        Assert.NotEmpty(byUnit)
        Assert.Equal(byUnit.Select(Function(g) g.Key).OrderBy(Function(x) x), Column(frm.ViewLista, "RepositoryID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        For Each g In byUnit
            Dim rh As Integer = frm.ViewLista.LocateByValue("RepositoryID", g.Key)
            Assert.Equal(g.Max(Function(r) CInt(r("Speed"))), CInt(frm.ViewLista.GetRowCellValue(rh, "MaxSpeed")))
            ' The distance is the largest odometer reading minus the smallest, rounded to one
            ' decimal. For example, 1520.46 − 1400.0 gives 120.5.
            Assert.Equal(Math.Round(g.Max(Function(r) CDbl(r("Odometer"))) - g.Min(Function(r) CDbl(r("Odometer"))), 1), CDbl(frm.ViewLista.GetRowCellValue(rh, "KMTotal")))
        Next
        Assert.True(PrintedBy(Sub() Tool(frm.ToolBar1, "Imprimir")))
    End Sub

    <Fact>
    Public Sub Distancia_EmptyOrReversedPeriod_IsRefused()
        Request("FrmLogisticaDistancia")
        Dim frm As FrmLogisticaDistancia = ModMain.fLogDistancia
        ' With no start date, the listing is refused with the period message and the grid is never
        ' bound.
        frm.DateEdit1.EditValue = Nothing
        frm.DateEdit2.EditValue = Fim
        Assert.Equal({"Preencha o período antes de prosseguir!"}, Answer(DialogResult.Yes, Sub() Click(frm.BtnListar)))
        Assert.Null(frm.GridLista.DataSource)

        frm.DateEdit1.EditValue = Fim
        frm.DateEdit2.EditValue = Inicio
        Assert.Equal({"A data final é anterior à data inicial."}, Answer(DialogResult.Yes, Sub() Click(frm.BtnListar)))
        Assert.Null(frm.GridLista.DataSource)
    End Sub

    <Fact>
    Public Sub TelemetriaPeso_WeightsOfABrandAndModel_AreShownSavedAndReadBack()
        Request("FrmTelemetriaPeso")
        Dim frm As FrmTelemetriaPeso = ModMain.fTelemetriaPeso
        Pick(frm.CboMarca, "Volvo")
        Pick(frm.CboModelo, "FH 540")
        Dim seeded As DataRow = Seed("TelemetryWeight").First(Function(r) CInt(r("BrandID")) = 1 AndAlso CInt(r("ModelID")) = 1)
        ' The 20 spin boxes must show Par1 to Par20 of the seeded row for brand 1 and model 1, in
        ' that order.
        Assert.Equal(Enumerable.Range(1, 20).Select(Function(n) CInt(seeded("Par" & n))), frm.SpinPesos.Select(Function(s) CInt(s.Value)))

        ' A model with no weights yet gets them.
        Pick(frm.CboMarca, "Fiat")
        Pick(frm.CboModelo, "Strada")
        ' A model with nothing stored shows zero in every box.
        Assert.All(frm.SpinPesos, Sub(s) Assert.Equal(0D, s.Value))
        For n As Integer = 0 To 19
            ' Box n gets n + 5, so the values run from 5 to 24.
            frm.SpinPesos(n).EditValue = n + 5
        Next
        Assert.Equal({"Registro gravado com sucesso."}, Answer(DialogResult.Yes, Sub() Click(frm.BtnSalvar)))

        Pick(frm.CboModelo, "Uno")
        ' Switching to another model and back makes the window load Strada again, so the check
        ' reads the saved values rather than what was typed.
        Pick(frm.CboModelo, "Strada")
        Assert.Equal(Enumerable.Range(5, 20), frm.SpinPesos.Select(Function(s) CInt(s.Value)))
        ' Brand 3 and model 6 are the IDs behind Fiat Strada, and its last weight must be 19 + 5 =
        ' 24.
        Dim stored As DSHelios.TelemetryWeightRow = ModMain.DClass.GetTelemetryWeight(3, 6).Rows(0)
        Assert.Equal(24, stored.Par20)
    End Sub

End Class
