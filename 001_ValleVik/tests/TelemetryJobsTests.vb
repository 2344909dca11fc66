''' <summary>
''' Telemetry jobs through their windows as the main window opens them, against the Helios
''' stand-in: a driver's history, the comparison, the classification limits.
''' </summary>
Public Class TelemetryJobsTests
    Implements IClassFixture(Of HeliosServerFixture)
    ' The windows look up the address of the position they show.
    Implements IClassFixture(Of MapLinkServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture, ByVal ml As MapLinkServerFixture)
        ' Every test signs in anew; the map-lookup fixture is requested only so that its server
        ' runs for the windows.
        SignIn(fx)
    End Sub

    Private Shared Function Telemetry(ByVal driver As Integer, ByVal fromDay As Date, ByVal toDay As Date) As List(Of DataRow)
        ' GPSDate is compared with both ends inclusive, as stored in the seed, with no UTC
        ' conversion.
        Return Seed("Telemetry").Where(Function(r) CInt(r("DriverID")) = driver AndAlso CDate(r("GPSDate")) >= fromDay AndAlso CDate(r("GPSDate")) <= toDay).ToList
    End Function

    <Fact>
    Public Sub Historico_DriverPeriod_ListsReadingsAndChartsTheirSummaries()
        MainWindow().TelemetriaHistoricoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTelemetriaHistorico = ModMain.fTelemetriaHistorico
        ' The map's loaded event is raised here as the map control raises it once loaded.
        frm.MapCtrl.MapLoadedEvent()
        Focus(frm.GridViewM, "DriverID", 2)
        frm.DateEdit1.EditValue = New Date(2025, 5, 31)
        frm.DateEdit2.EditValue = Fim
        Click(frm.BtnRelatorio)

        Dim rows = Telemetry(2, New Date(2025, 5, 31), Fim)
        ' From 31 May 2025 to Fim the seed holds four readings of driver 2.
        Assert.Equal(4, rows.Count)
        Assert.Equal(rows.Count, frm.BandedGridViewTlm.DataRowCount)
        ' The chart shows each field's summary (its column's footer) over the period.
        Dim chart = CType(frm.Chart.DataSource, DSHelios.GraphDataTable)
        Assert.Equal(15, chart.Count)
        ' Convert.ToInt32 rounds halves to even, so an average of 2.5 gives 2.
        Assert.Equal(Convert.ToInt32(rows.Average(Function(r) CInt(r("Field1")))), chart.First(Function(g) g.Key = "Arrancada Forçada").Value)
        Assert.Equal(Convert.ToInt32(rows.Average(Function(r) CInt(r("Field2")))), chart.First(Function(g) g.Key = "Arrancada Brusca").Value)
        Assert.True(Printed(frm.BtnImprimir), "readings preview")

        frm.Close()
    End Sub

    <Fact>
    Public Sub Comparativo_Period_OneLinePerDriverWithTotals()
        MainWindow().TelemetriaComparativoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTelemetriaComparativo = ModMain.fTelemetriaComparativo
        frm.DateEdit1.EditValue = New Date(2025, 5, 31)
        frm.DateEdit2.EditValue = Fim
        Click(frm.BtnRelatorio)
        ' One line for each of drivers 1, 2 and 3; driver 3's Field2 must be the sum of its
        ' readings in the period.
        Assert.Equal({1, 2, 3}, Column(frm.GridViewTlm, "DriverID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        Focus(frm.GridViewTlm, "DriverID", 3)
        Assert.Equal(Telemetry(3, New Date(2025, 5, 31), Fim).Sum(Function(r) CInt(r("Field2"))), CInt(frm.GridViewTlm.GetFocusedRowCellValue("Field2")))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Classificacao_ShowsLimitsKeepsThemOrderedAndSaves()
        MainWindow().TelemetriaLimitesDeClassificacaoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTelemetriaClassificacao = ModMain.fTelemetriaClassificacao
        ' The seed's limits are 50, 100 and 200.
        Assert.Equal({50, 100, 200}, {CInt(frm.SpinEditBom.EditValue), CInt(frm.SpinEditMedio.EditValue), CInt(frm.SpinEditRuim.EditValue)})
        Assert.Equal("Ótimo", frm.LblNome1.Text)

        ' "Good" raised past "medium" pushes medium up; the track bar follows.
        frm.SpinEditBom.EditValue = 120D
        Application.DoEvents()
        ' Good at 120 passes medium at 100, so medium becomes 121, one above it, and the track bar
        ' spans 120 to 121.
        Assert.Equal(121, CInt(frm.SpinEditMedio.EditValue))
        Assert.Equal(120, CInt(frm.TrackBar.Value.Minimum))
        Assert.Equal(121, CInt(frm.TrackBar.Value.Maximum))
        ' "Bad" lowered under medium pulls medium down.
        frm.SpinEditRuim.EditValue = 110D
        Application.DoEvents()
        ' Bad at 110 falls under medium at 121, so medium becomes 109, one below it.
        Assert.Equal(109, CInt(frm.SpinEditMedio.EditValue))

        Assert.Single(Boxes(Sub() Click(frm.BtnSalvar)))
        ' Read back from the service: good as the form shows it, medium 109, bad 110.
        Dim saved = DClass.GetTelemetryLimits()(0)
        Assert.Equal({CInt(frm.SpinEditBom.EditValue), 109, 110}, {saved.Limit1, saved.Limit2, saved.Limit3})
        frm.Close()
    End Sub

End Class
