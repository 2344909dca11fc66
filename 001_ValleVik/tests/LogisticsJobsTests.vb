''' <summary>
''' Logistics jobs through their windows as the main window opens them, against the Helios
''' stand-in: routes embedded in units, geofences, deleting schedules, delay
''' reasons, the schedule reports, the speed profile.
''' </summary>
Public Class LogisticsJobsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' xUnit builds one fixture for the whole class but a new instance of this class for each test,
    ''' so every test signs in afresh against the server the fixture keeps running.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>
    ''' Lists every data row of the routes grid as "UnitID:RouteID" and sorts the strings, so
    ''' comparisons don't depend on grid order; unit TK1001 carrying route 2 becomes "TK1001:2".
    ''' </summary>
    Private Shared Function Embedded(ByVal frm As FrmRotasControle) As List(Of String)
        Return Enumerable.Range(0, frm.GridViewRotas.DataRowCount).Select(Function(i) CStr(frm.GridViewRotas.GetRowCellValue(i, "UnitID")) & ":" & CStr(frm.GridViewRotas.GetRowCellValue(i, "RouteID"))).OrderBy(Function(x) x).ToList
    End Function

    <Fact>
    Public Sub RotasControle_AddThroughWizardRemoveAndPrint()
        Request("FrmRotasControle")
        Dim frm As FrmRotasControle = ModMain.fRotasControle
        ' Two routes are embedded before the test changes anything.
        Assert.Equal({"ST2002:1", "TK1001:2"}, Embedded(frm))

        ' Route 3 on vehicle 3 (unit MXT3003) once, on 5 June.
        Modal(Of FrmTimeLineNewWzd)(Sub() Click(frm.BtnInserir),
            Sub(wzd)
                ' Index 0 of the menu group leads to the route page, as the next assertion checks.
                wzd.RadioGroupMenu.SelectedIndex = 0
                NextPage(wzd.WzdTimeLine)
                Assert.Same(wzd.WizardPageRota, wzd.WzdTimeLine.SelectedPage)
                ' Route 3 is focused in the wizard's route grid, and the following page shows that
                ' route's name.
                Focus(wzd.ViewRotas, "RouteID", 3)
                NextPage(wzd.WzdTimeLine)
                Assert.Equal("SP - Santos", wzd.TxtRota.Text)
                NextPage(wzd.WzdTimeLine)
                ' RepositoryID 3 is the vehicle whose name the completion page shows.
                Focus(wzd.ViewUnidades, "RepositoryID", 3)
                NextPage(wzd.WzdTimeLine)
                wzd.RadioGroupRepeticao.SelectedIndex = 0
                wzd.DateEdit1.EditValue = New Date(2025, 6, 5)
                NextPage(wzd.WzdTimeLine)
                Assert.Same(wzd.WizardPageCompletion, wzd.WzdTimeLine.SelectedPage)
                Assert.Equal("Carro 03", wzd.LblUnidade.Text)
                ' Finishing the wizard asks for confirmation, and Yes lets the route be embedded.
                Answer(DialogResult.Yes, Sub() NextPage(wzd.WzdTimeLine))
            End Sub)
        ' The new pair sorts first because "MXT3003" precedes "ST2002" alphabetically.
        Assert.Equal({"MXT3003:3", "ST2002:1", "TK1001:2"}, Embedded(frm))
        ' Single fails on zero rows and on a duplicate, so the wizard must have created exactly
        ' one schedule for that vehicle and route on that day.
        Assert.Single(DClass.GetSchedulesByDate("20250605").Schedule.Where(Function(r) r.RepositoryID = 3 AndAlso r.RouteID = 3))
        ' Its stops, past and not reached, read Atrasado as the program rates them.
        Assert.All(DClass.GetSchedulesByDate("20250605").ScheduleItem, Sub(r) Assert.Equal(3, r.SequenceStatus))

        ' Removed from the unit by its command.
        Focus(frm.GridViewRotas, "UnitID", "MXT3003")
        ' Remove asks for confirmation before it acts.
        Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover))
        Assert.Equal({"ST2002:1", "TK1001:2"}, Embedded(frm))
        ' The command queue gains an entry for the unit with the route's ID, "3", as its
        ' parameter; the command number is checked as it stands.
        Assert.Contains(DClass.GetCommandsQueue, Function(c) c.UnitID = "MXT3003" AndAlso c.CommandID = 1520 AndAlso c.Parameters = "3")
        Assert.True(Printed(frm.BtnImprimir))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Reads the fence names straight from the server, sorted, independently of what the form's
    ''' grid shows.
    ''' </summary>
    Private Shared Function Fences() As List(Of String)
        Return DClass.GetSystemFences.Select(Function(r) r.Fence).OrderBy(Function(x) x).ToList
    End Function

    <Fact>
    Public Sub Cercas_EditCreateWithReferencePickerDelete()
        Request("FrmCercas")
        Dim frm As FrmCercas = ModMain.fCercas
        ' The grid's values are converted and ordered because the grid's row order isn't assumed.
        Assert.Equal({1, 2}, Column(frm.GridViewCercas, "FenceID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' Fence 1 opened in the editor: inside its reference, managed, Monday to Friday, 6h-22h, one e-mail.
        Focus(frm.GridViewCercas, "FenceID", 2)
        ' Focusing fence 2 first makes this a real focus change, so fence 1's fields are loaded
        ' into the editor even if it was already the focused row.
        Focus(frm.GridViewCercas, "FenceID", 1)
        Assert.Equal("Cerca Base Pinheiros", frm.TxtCerca.Text)
        Assert.True(frm.RadDentro.Checked)
        Assert.True(frm.RadGerenciado.Checked)
        Assert.True(frm.RadDiaApenas.Checked AndAlso frm.ChkSeg.Checked AndAlso frm.ChkSex.Checked AndAlso Not frm.ChkDom.Checked)
        Assert.Equal("06:00", frm.DtpHorarioIni.Value.ToString("HH:mm"))
        Assert.Equal({"frota@demo.local"}, frm.LstEMails.Items.Cast(Of String))
        Assert.Equal("1", frm.TxtPdrID.Text)

        frm.TxtCerca.Text = "Cerca Base Pinheiros II"
        ' Saving shows exactly one message box.
        Assert.Single(Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar)))
        Dim saved = DClass.GetSystemFence(1)(0)
        Assert.Equal("Cerca Base Pinheiros II", saved.Fence)
        ' Operator 1 goes with the "inside" option checked above; the fence created below with
        ' RadFora saves 2.
        Assert.Equal(1, saved.Operator)
        Assert.Equal("0111110", saved.Weekdays)
        ' 360 is 06:00 counted in minutes from midnight, the same start time the editor showed.
        Assert.Equal(360, CInt(saved.TimeIni))

        ' A filter typed in the Cerca cell stays shown and in force as Salvar and Excluir list the fences anew.
        Dim cell = Function() frm.GridCtrlCercas.Controls.Find("FiltrocolCFence", True).Single
        ' The filter cell is found by name among all nested child controls of the grid; Single
        ' fails if there is none or more than one.
        cell().Text = "Nova"

        ' A new fence on a reference picked from the list.
        Press(frm.ToolBar, frm.tbbNovo)
        ' Novo clears the ID, so the next save creates a fence instead of updating one.
        Assert.Equal("", frm.TxtCercaID.Text)
        frm.TxtCerca.Text = "Cerca Nova"
        frm.RadFora.Checked = True
        ' The drop-down event is raised first so the account combo has its items when they are
        ' searched; FindIndex returns -1 if account 2 is missing.
        Raise(frm.CboConta, "OnDropDown")
        frm.CboConta.SelectedIndex = frm.CboConta.Items.Cast(Of Object).ToList.FindIndex(Function(b) TypeOf b Is BasicClass AndAlso CType(b, BasicClass).ID = 2)
        Click(frm.BtnPDR)
        ' The reference picker opens as a separate form, found among the application's open forms.
        Dim pick As FrmPDRList = Application.OpenForms.OfType(Of FrmPDRList).Single
        ' Reference 6 is read from the server to learn its type, for the picker's type list, and
        ' its name, for the editor's text.
        Dim ref = DClass.GetReference(6)(0)
        pick.lstTipo.SelectedIndex = pick.lstTipo.Items.Cast(Of Object).ToList.FindIndex(Function(t) TypeOf t Is ReferenciaTipoClass AndAlso CType(t, ReferenciaTipoClass).RFT_ID = ref.TypeID)
        ' DoEvents lets the picker refill its list for the chosen type before the reference is
        ' selected.
        Application.DoEvents()
        ' Each list item's text is a reference ID.
        pick.lvPDR.Items.Cast(Of ListViewItem).First(Function(i) CInt(i.Text) = 6).Selected = True
        Click(pick.BtnSelecionar)
        Assert.Equal("6", frm.TxtPdrID.Text)
        Assert.Equal(ref.Reference, frm.TxtPDR.Text)
        Click(pick.BtnFechar)
        ' Closing the picker must leave none open.
        Assert.Empty(Application.OpenForms.OfType(Of FrmPDRList))
        Assert.Single(Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar)))
        ' The save fills the ID box with the new fence's ID, which is then used to read it back.
        Dim id As Integer = CInt(frm.TxtCercaID.Text)
        Dim created = DClass.GetSystemFence(id)(0)
        ' The expected values are the name, account 2, reference 6 and operator 2 for "outside".
        Assert.Equal({"Cerca Nova", 2, 6, 2}, New Object() {created.Fence, created.AccountID, created.ReferenceID, created.Operator})
        ' The filter "Nova" is still in force, so the grid lists only the new fence.
        Assert.Equal({id}, Column(frm.GridViewCercas, "FenceID").Select(Function(x) CInt(x)))
        Assert.Equal("Nova", cell().Text)

        Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir))
        Assert.DoesNotContain("Cerca Nova", Fences())
        Assert.Equal("Nova", cell().Text)
        ' The grid lists nothing after the deletion because the filter still holds and no fence
        ' matches it any more.
        Assert.Empty(Column(frm.GridViewCercas, "FenceID"))
        ' Emptying the filter brings back the two original fences.
        cell().Text = ""
        Assert.Equal({1, 2}, Column(frm.GridViewCercas, "FenceID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Cercas_AssignToUnitsAndRemove()
        Request("FrmCercas")
        Dim frm As FrmCercas = ModMain.fCercas
        ' Tab 1 holds the units grid and the assignments.
        frm.XtraTabCtrl.SelectedTabPageIndex = 1
        Focus(frm.GridViewCercas, "FenceID", 2)
        SelectOnly(frm.GridViewCercas, "FenceID", 2)
        ' Vehicles 4 and 6 are assigned to fence 2 in addition to what it already has.
        SelectOnly(frm.GridViewRep, "RepositoryID", 4, 6)
        Assert.Single(Boxes(Sub() Click(frm.BtnAtribuir)))
        ' Re-reads the server on each call and returns the assignments as sorted
        ' "FenceID:RepositoryID" strings.
        Dim pairs = Function() DClass.GetSystemFencesAttributions.Select(Function(r) r.FenceID & ":" & r.RepositoryID).OrderBy(Function(x) x).ToList
        ' The three original pairs and the two new ones.
        Assert.Equal({"1:1", "1:2", "2:3", "2:4", "2:6"}, pairs())
        Assert.Equal(5, frm.GridViewAtrib.DataRowCount)

        SelectOnly(frm.GridViewAtrib, "RepositoryID", 4)
        Answer(DialogResult.Yes, Sub() Click(frm.BtnRemover))
        Assert.Equal({"1:1", "1:2", "2:3", "2:6"}, pairs())
        Assert.Equal(4, frm.GridViewAtrib.DataRowCount)
        ' Nothing chosen: refused.
        frm.GridViewAtrib.ClearSelection()
        ' Removing with no row selected shows one box, and the count on the server stays at 4.
        Assert.Single(Boxes(Sub() Click(frm.BtnRemover)))
        Assert.Equal(4, pairs().Count)
        frm.Close()
    End Sub

    ''' <summary>
    ''' Schedule IDs on the server for a day given as a year-month-day string, sorted.
    ''' </summary>
    Private Shared Function Schedules(ByVal day As String) As List(Of Integer)
        Return DClass.GetSchedulesByDate(day).Schedule.Select(Function(r) r.ScheduleID).OrderBy(Function(x) x).ToList
    End Function

    <Fact>
    Public Sub TimeLineExcluir_OneUnitsThenAllOfAPeriod()
        ' The form is opened through the main window's menu, and DoEvents lets it show.
        MainWindow().ExcluirMultiplosToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTimeLineExcluir = ModMain.fTimeLineExc
        Assert.True(frm.Visible)
        ' Schedules 7 and 8 share the day that is deleted next.
        Assert.Equal({7, 8}, Schedules("20250603"))

        ' Vehicle 2's schedules of 3 June only.
        frm.ChkUnidade.Checked = True
        frm.GridLookUpEditRepositories.EditValue = 2
        frm.MonthCalendar1.SetDate(New Date(2025, 6, 3))
        frm.MonthCalendar2.SetDate(New Date(2025, 6, 3))
        ' The session has lapsed meanwhile: the deletion signs in again and is done.
        Assert.True(ModMain.DClass.Logout())
        Dim texts = Answer(DialogResult.Yes, Sub() Click(frm.BtnExcluir))
        ' Two boxes are answered during this deletion.
        Assert.Equal(2, texts.Count)
        ' Schedule 8 belonged to vehicle 2 and is gone; 7 stays, and the day before is untouched.
        Assert.Equal({7}, Schedules("20250603"))
        Assert.Equal({5, 6}, Schedules("20250602"))

        ' Every unit's, 2 to 3 June.
        frm.ChkUnidade.Checked = False
        ' The period now starts one day earlier, with no unit chosen.
        frm.MonthCalendar1.SetDate(New Date(2025, 6, 2))
        Answer(DialogResult.Yes, Sub() Click(frm.BtnExcluir))
        Assert.Empty(Schedules("20250602"))
        Assert.Empty(Schedules("20250603"))
        ' The day before the period keeps its schedules.
        Assert.Equal({3, 4}, Schedules("20250601"))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TimeLineExcluir_NoUnitOrReversedDates_IsRefused()
        MainWindow().ExcluirMultiplosToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTimeLineExcluir = ModMain.fTimeLineExc
        frm.ChkUnidade.Checked = True
        frm.MonthCalendar1.SetDate(New Date(2025, 5, 31))
        frm.MonthCalendar2.SetDate(New Date(2025, 5, 31))
        ' The unit box is checked with no unit picked, which brings a single refusal.
        Assert.Contains("Selecione uma unidade", Assert.Single(Boxes(Sub() Click(frm.BtnExcluir))))
        frm.ChkUnidade.Checked = False
        frm.MonthCalendar1.SetDate(New Date(2025, 6, 1))
        ' The first calendar is now later than the second, which reverses the period.
        Assert.Contains("Verifique as datas", Assert.Single(Boxes(Sub() Click(frm.BtnExcluir))))
        ' Both schedules of the chosen day remain, so neither refused attempt deleted anything.
        Assert.Equal({1, 2}, Schedules("20250531"))
        frm.Close()
    End Sub

    ''' <summary>Picks a reason in a cell's combo, as the grid's in-place editor does.</summary>
    Private Shared Sub Choose(ByVal item As DevExpress.XtraEditors.Repository.RepositoryItemComboBox, ByVal id As Integer)
        ' CreateEditor builds an editor from the repository item, as the grid does when a cell is
        ' edited, so the change of selection runs that editor's handling.
        Dim ed = CType(item.CreateEditor(), DevExpress.XtraEditors.ComboBoxEdit)
        ' Arrival and departure lists hold different item classes, so the ID is read through
        ' reflection from the first property whose name ends in "DelayReasonID"; First throws if
        ' no item has the ID asked for.
        ed.SelectedItem = item.Items.Cast(Of Object).First(Function(x) CInt(x.GetType().GetProperties().First(Function(pp) pp.Name.EndsWith("DelayReasonID")).GetValue(x)) = id)
        ' DoEvents lets the change finish before the server is read back.
        Application.DoEvents()
    End Sub

    Private Shared Sub FocusStop(ByVal frm As FrmTimeLineReason, ByVal schedule As Integer, ByVal sequence As Integer)
        Dim v = frm.GridViewSchedule
        ' Finds the row by ScheduleID and SequenceID; First throws if that stop isn't listed.
        v.FocusedRowHandle = Enumerable.Range(0, v.DataRowCount).First(Function(i) CInt(v.GetRowCellValue(i, "ScheduleID")) = schedule AndAlso CInt(v.GetRowCellValue(i, "SequenceID")) = sequence)
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads a stop's delay reasons for the day from the server and formats them as
    ''' "arrival/departure", for example "2/2".
    ''' </summary>
    Private Shared Function Reasons(ByVal schedule As Integer, ByVal sequence As Integer) As String
        Dim r = DClass.GetSchedulesDelaysByDate("20250601").First(Function(x) x.ScheduleID = schedule AndAlso x.SequenceID = sequence)
        Return r.ArrivalDelayReasonID & "/" & r.DepartureDelayReasonID
    End Function

    <Fact>
    Public Sub TimeLineReason_DayListed_LateStopsGetReasons_Prints()
        MainWindow().JustificativasDeAtrasoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTimeLineReason = ModMain.fTimeLineReason
        frm.DateEditDay.EditValue = New Date(2025, 6, 1)
        Application.DoEvents()
        ' Five stops are listed: three of schedule 3 and two of schedule 4.
        Assert.Equal({3, 3, 3, 4, 4}, Column(frm.GridViewSchedule, "ScheduleID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' A late arrival takes the reason chosen; a late departure too.
        FocusStop(frm, 3, 2)
        Choose(frm.RepositoryCboArrival, 2)
        ' Only the arrival reason was chosen, yet both halves read 2.
        Assert.Equal("2/2", Reasons(3, 2))
        ' The grid row shows the same value as the server.
        Assert.Equal(2, CInt(frm.GridViewSchedule.GetFocusedRowCellValue("ArrivalDelayReasonID")))
        FocusStop(frm, 4, 1)
        Choose(frm.RepositoryCboDeparture, 2)
        Assert.Equal("2/2", Reasons(4, 1))
        Assert.True(Printed(frm.BtnImprimir))
        frm.Close()
    End Sub

    <Fact>
    Public Sub TimeLineReason_OnTimeStopFallsToFirstReason_ClientAbsentIgnoredOnceArrived()
        MainWindow().JustificativasDeAtrasoToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmTimeLineReason = ModMain.fTimeLineReason
        frm.DateEditDay.EditValue = New Date(2025, 6, 1)
        Application.DoEvents()
        ' Arrived 3 minutes early: any reason becomes the first of the list, 0 (no delay).
        FocusStop(frm, 3, 1)
        Choose(frm.RepositoryCboArrival, 2)
        ' Both halves read 0, even though reason 2 was chosen for the arrival.
        Assert.Equal("0/0", Reasons(3, 1))
        ' "Fora de atraso" (3) is refused once the unit has arrived.
        FocusStop(frm, 4, 1)
        Choose(frm.RepositoryCboArrival, 3)
        ' The arrival keeps 2 instead of taking 3; the departure half isn't checked.
        Assert.StartsWith("2/", Reasons(4, 1))
        frm.Close()
    End Sub

    <Fact>
    Public Sub PerfilVelocidade_UnitPeriod_ChartsSpeedsAndLimits_Prints()
        MainWindow().RptPerfilDeVelocidadeToolStripMenuItem.PerformClick()
        Application.DoEvents()
        Dim frm As FrmLogisticaPerfilVelocidade = ModMain.fLogPerfilVelocidade
        Focus(frm.ViewUnidades, "UnitID", "TK1001")
        ' The period runs from Inicio to one second before the next day begins.
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Inicio.AddDays(1).AddSeconds(-1)
        Click(frm.BtnListar)

        ' The expected points are the unit's events from repository 1 with source "UNIT", compared
        ' in UTC against the end of the period.
        Dim evs = Seeded("Event", "GPSDate").Where(Function(r) CInt(r("RepositoryID")) = 1 AndAlso CStr(r("MsgSource")) = "UNIT" AndAlso CDate(r("GPSDate")) < Inicio.AddDays(1).ToUniversalTime).ToList
        Assert.NotEmpty(evs)
        Dim speed = frm.ChartControl1.Series("Velocidade").Points
        ' The chart has one speed point for each event.
        Assert.Equal(evs.Count, speed.Count)
        Assert.Equal(evs.Max(Function(r) CDbl(r("Speed"))), speed.Cast(Of DevExpress.XtraCharts.SeriesPoint).Max(Function(p) p.Values(0)))
        ' The unit's maximum drawn flat across the period.
        Assert.Equal(evs.Max(Function(r) CDbl(r("Speed"))), frm.ChartControl1.Series("Maxima").Points.Cast(Of DevExpress.XtraCharts.SeriesPoint).First.Values(0))
        Assert.Contains("Caminhão 01", frm.ChartControl1.Titles(0).Text)
        Assert.True(PrintedBy(Sub() Press(frm.ToolBar1, frm.tbbImprimir)))
        frm.Close()
    End Sub

End Class

''' <summary>
''' The schedule reports wizard, each of its eight reports from the main window through to its
''' preview, on the stand-in's schedules of 31 May to 3 June.
''' </summary>
Public Class ScheduleReportsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' Each test signs in anew, as in the class above.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>Runs report "index" of the wizard over the period; choose sets its page; returns the wizard once the preview showed.</summary>
    Private Shared Function Run(ByVal index As Integer, Optional ByVal choose As Action(Of FrmTimeLineRptWizard) = Nothing) As FrmTimeLineRptWizard
        ' Complete brings the wizard to its last page; the step past it must show a preview.
        Dim frm As FrmTimeLineRptWizard = Complete(index, choose)
        Assert.True(PrintedBy(Sub() NextPage(frm.ReportWizard)), "report " & index & " not shown")
        Return frm
    End Function

    ''' <summary>Takes the wizard for report "index" over the period to its last page; choose sets its page.</summary>
    Private Shared Function Complete(ByVal index As Integer, ByVal choose As Action(Of FrmTimeLineRptWizard)) As FrmTimeLineRptWizard
        Request("FrmTimeLineReports")
        Dim frm As FrmTimeLineRptWizard = ModMain.fTimeLineRpt
        frm.RadioGroupReports.SelectedIndex = index
        ' The period covers every seeded schedule.
        frm.MonthCalendar1.SetDate(New Date(2025, 5, 31))
        frm.MonthCalendar2.SetDate(New Date(2025, 6, 3))
        NextPage(frm.ReportWizard)
        If choose IsNot Nothing Then
            choose(frm)
            NextPage(frm.ReportWizard)
        End If
        ' The wizard must be on its completion page, which fails if a choice left it on an earlier
        ' page.
        Assert.Same(frm.WizardPageCompletion, frm.ReportWizard.SelectedPage)
        Return frm
    End Function

    <Fact>
    Public Sub CronogramaDetalhado_AllSchedulesOfThePeriod()
        Dim frm = Run(0)
        ' The period holds 8 schedules with 26 stops between them.
        Assert.Equal(8, frm.DSTimeLine.Schedule.Count)
        Assert.Equal(26, frm.DSTimeLine.ScheduleItem.Count)
        ' The Seq column binds each stop's Sequence.
        Assert.All(frm.DSTimeLine.ScheduleItem, Sub(r) Assert.Equal(r.SequenceID, r.Sequence))
    End Sub

    <Fact>
    Public Sub CronogramaPorRota_OnlyTheChosenRoutesSchedules()
        ' Route 2's schedules.
        Dim frm = Run(1, Sub(w) Focus(w.GridViewRoutes, "RouteID", 2))
        Assert.Equal({2, 6, 8}, frm.DSTimeLine.Schedule.Select(Function(s) s.ScheduleID).OrderBy(Function(x) x))
        Assert.Equal(12, frm.DSTimeLine.ScheduleItem.Count)
    End Sub

    <Fact>
    Public Sub EstatisticaAtrasos_QuantityAndShareOfEachReason()
        ' The last step is taken without PrintedBy, so the preview stays open for its texts to be
        ' read.
        NextPage(Complete(2, Nothing).ReportWizard)
        ' The texts the open preview prints, in order.
        Dim pv As Form = Previews().Single
        Dim texts As New List(Of String)
        ' Uses late binding to read the preview's private "doc" field: each page is a delegate
        ' whose target holds the items, and each item whose target has a "text" field adds that
        ' text in print order.
        For Each page As [Delegate] In pv.GetType.GetField("doc", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(pv).Pages
            For Each item As [Delegate] In page.Target.items
                Dim f As FieldInfo = item.Target.GetType.GetField("text")
                If f IsNot Nothing Then texts.Add(CStr(f.GetValue(item.Target)))
            Next
        Next
        ' The preview is closed once its texts have been read.
        pv.Close()
        ' Each source's reasons with their quantity and share of the source, then its total.
        Dim rows = DClass.GetSchedulesDelaysStatistics("20250531", "20250603")
        Assert.Equal(4, rows.Count)
        For Each src In rows.Select(Function(r) r.Source).Distinct
            Dim ofSrc = rows.Where(Function(r) r.Source = src).ToList
            Dim total As Integer = ofSrc.Sum(Function(r) r.Quantity)
            ' Builds "source|reason|quantity|share…" and looks for it within the joined texts;
            ' VB's / gives a Double, so 1 of 4 formats as "25%".
            Assert.Contains(String.Join("|", {src}.Concat(ofSrc.SelectMany(Function(r) {r.Reason, CStr(r.Quantity), (r.Quantity / total).ToString("0%")}))), String.Join("|", texts))
            ' The source's total is the text just before the first "Total =" that follows the
            ' source's name.
            Assert.Equal(CStr(total), texts(texts.IndexOf("Total =", texts.IndexOf(src)) - 1))
        Next
    End Sub

    <Fact>
    Public Sub AtrasosChegada_And_Partida_OfAReason_ByReference()
        ' Arrival reason 2 is selected in the wizard's list.
        Dim frm = Run(3, Sub(w) w.LbcArrival.SelectedIndex = w.LbcArrival.Items.Cast(Of ArrivalDelayReasonClass).ToList.FindIndex(Function(r) r.ArrivalDelayReasonID = 2))
        Dim arr = frm.DSHelios.LogisticsScheduleArrivalDelays.Single
        ' Reference 1 has 2 late arrivals for that reason.
        Assert.Equal({1, 2}, {arr.ReferenceID, arr.Quantity})
        frm = Run(4, Sub(w) w.LbcDeparture.SelectedIndex = w.LbcDeparture.Items.Cast(Of DepartureDelayReasonClass).ToList.FindIndex(Function(r) r.DepartureDelayReasonID = 2))
        Dim dep = frm.DSHelios.LogisticsScheduleDepartureDelays.Single
        ' Reference 2 has 1 late departure for reason 2.
        Assert.Equal({2, 1}, {dep.ReferenceID, dep.Quantity})
    End Sub

    <Fact>
    Public Sub ReferenciaMotivos_And_Demonstrativo_OfAReference()
        Dim frm = Run(5, Sub(w) Focus(w.GridViewReferences, "ReferenceID", 1))
        ' The report's row count must match the server's for reference 1.
        Assert.Equal(DClass.GetSchedulesReferenceDelaysStatistics(1, "20250531", "20250603").Rows.Count, frm.DSHelios.LogisticsScheduleReferenceDelaysStatistics.Count)
        Assert.NotEmpty(frm.DSHelios.LogisticsScheduleReferenceDelaysStatistics)
        ' Report 7 runs for the same reference, and its rows are counted in the table named after
        ' the server's result.
        frm = Run(7, Sub(w) Focus(w.GridViewReferences, "ReferenceID", 1))
        Dim expected = DClass.GetSchedulesReferenceReport(1, New Date(2025, 5, 31), New Date(2025, 6, 3))
        Assert.Equal(5, expected.Rows.Count)
        Assert.Equal(5, frm.DSHelios.Tables(expected.TableName).Rows.Count)
    End Sub

    <Fact>
    Public Sub EstatisticaReferencias_AllRoutesOrTheChosenOnes()
        ' A stop not reached that is given reason 3 counts as cancelled, not pending (schedule 7's first, at reference 1).
        ' Its Situação reads Cancelado, and Atrasado again once the reason leaves 3.
        Assert.True(DClass.SetScheduleArrivalDelayReason(7, 1, 3))
        ' Reason 3 turns the stop's status into 4.
        Assert.Equal(4, DClass.GetScheduleItem(7, 1)(0).SequenceStatus)
        ' Index 0 covers all routes.
        Dim frm = Run(6, Sub(w) w.RadioGroupRotas.SelectedIndex = 0)
        ' The reason is reset before anything is asserted on the report, so a failing check can't
        ' leave the change for other tests.
        DClass.SetScheduleArrivalDelayReason(7, 1, 0)
        Assert.Equal(3, DClass.GetScheduleItem(7, 1)(0).SequenceStatus)
        Dim all = frm.DSHelios.LogisticsScheduleReferencesStatistics.Select(Function(r) r.ReferenceID).OrderBy(Function(x) x).ToList
        Assert.Equal({1, 2, 3, 4, 5, 6, 7}, all)
        Dim ref1 = frm.DSHelios.LogisticsScheduleReferencesStatistics.Single(Function(r) r.ReferenceID = 1)
        ' Reference 1's stop counts as cancelled, with none pending.
        Assert.Equal({0, 1}, {ref1.Pending, ref1.Cancelled})
        frm = Run(6, Sub(w)
                         w.RadioGroupRotas.SelectedIndex = 1
                         Focus(w.GridViewRoutes2, "RouteID", 3)
                         ' The check box is set through an editor made from its repository item,
                         ' as the grid would do it.
                         CType(w.CheckEdit.CreateEditor(), DevExpress.XtraEditors.CheckEdit).Checked = True
                     End Sub)
        ' Route 3 touches only references 1 and 7.
        Assert.Equal({1, 7}, frm.DSHelios.LogisticsScheduleReferencesStatistics.Select(Function(r) r.ReferenceID).OrderBy(Function(x) x))
    End Sub

End Class
