''' <summary>
''' Control jobs through their windows as the main window opens them, against the Helios stand-in:
''' vehicle brands and models, fuel supplies, consumption, tracking,
''' video, odometer.
''' </summary>
Public Class ControlJobsTests
    Implements IClassFixture(Of HeliosServerFixture)
    ' The windows look up the address of the position they show.
    Implements IClassFixture(Of MapLinkServerFixture)

    Public Sub New(ByVal fx As HeliosServerFixture, ByVal ml As MapLinkServerFixture)
        SignIn(fx)
    End Sub

    Private Shared Function Items(ByVal lv As ListView) As List(Of String)
        Return lv.Items.Cast(Of ListViewItem).Select(Function(i) i.SubItems(1).Text).ToList
    End Function

    ''' <summary>
    ''' The selection is cleared first so only the matched row ends up selected, and First throws
    ''' when no row has that text, failing the test at the pick itself. DoEvents lets the list's
    ''' selection handlers fill the edit fields before the next step reads or types into them.
    ''' </summary>
    Private Shared Sub Pick(ByVal lv As ListView, ByVal text As String)
        lv.SelectedItems.Clear()
        lv.Items.Cast(Of ListViewItem).First(Function(i) i.SubItems(1).Text = text).Selected = True
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub VeiculosModelo_Marcas_CreateEditDelete()
        ' Modal runs the opening action and hands the window it shows to the body below. The
        ' brands menu item must open the shared brands and models window on its first page, index
        ' 0.
        Modal(Of FrmVeiculosModelo)(Sub() MainWindow().MarcasDeVeiculosToolStripMenuItem.PerformClick(),
            Sub(frm)
                Assert.Equal(0, frm.TabControl.SelectedTabPageIndex)
                Assert.Contains("Volvo", Items(frm.LVMarcas))

                Press(frm.ToolBar, frm.tbbNovo)
                frm.TxtMarca.Text = " Scania "
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                ' The new ID is read back from the form after the save and then used to find the
                ' row in the service, so the rename and delete below are checked by ID and not by
                ' name.
                Dim id As Integer = CInt(frm.TxtMarcaID.Text)
                Assert.Equal("Scania", DClass.GetVehiclesBrands.First(Function(r) r.BrandID = id).Brand)

                Pick(frm.LVMarcas, "Scania")
                frm.TxtMarca.Text = "Scania AB"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Assert.Equal("Scania AB", DClass.GetVehiclesBrands.First(Function(r) r.BrandID = id).Brand)
                Assert.Contains("Scania AB", Items(frm.LVMarcas))

                Pick(frm.LVMarcas, "Scania AB")
                ' The confirmation is answered Yes; the last box shown must be the deletion
                ' notice, and both the service and the list must lose the row.
                Assert.Equal("Item excluído.", Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir)).Last)
                Assert.DoesNotContain(DClass.GetVehiclesBrands, Function(r) r.BrandID = id)
                Assert.DoesNotContain("Scania AB", Items(frm.LVMarcas))

                ' A brand a vehicle uses is refused with the service's answer, and kept.
                Pick(frm.LVMarcas, "Volvo")
                ' The seeded brand is used by a vehicle, so the delete is refused with the
                ' service's error number in the last box, and the brand stays both stored and
                ' listed.
                Assert.Contains("Erro#: 4", Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir)).Last)
                Assert.Contains(DClass.GetVehiclesBrands, Function(r) r.Brand = "Volvo")
                Assert.Contains("Volvo", Items(frm.LVMarcas))

                ' With a brand selected, a new brand saved is the one then renamed and deleted.
                Press(frm.ToolBar, frm.tbbNovo)
                frm.TxtMarca.Text = "DAF"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                id = CInt(frm.TxtMarcaID.Text)
                frm.TxtMarca.Text = "DAF XF"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Assert.Equal("DAF XF", DClass.GetVehiclesBrands.First(Function(r) r.BrandID = id).Brand)
                Assert.Contains("Volvo", Items(frm.LVMarcas))
                Assert.Contains("DAF XF", Items(frm.LVMarcas))
                Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir))
                Assert.DoesNotContain(DClass.GetVehiclesBrands, Function(r) r.BrandID = id)
                Assert.DoesNotContain("DAF XF", Items(frm.LVMarcas))
                Assert.Contains("Volvo", Items(frm.LVMarcas))
                frm.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub VeiculosModelo_Modelos_OfABrand_CreateEditDelete()
        Modal(Of FrmVeiculosModelo)(Sub() MainWindow().ModelosDeVeiculosToolStripMenuItem.PerformClick(),
            Sub(frm)
                ' The models menu item opens the same window on its second page, index 1.
                Assert.Equal(1, frm.TabControl.SelectedTabPageIndex)
                Raise(frm.CboMarcas, "OnDropDown")
                frm.CboMarcas.SelectedIndex = frm.CboMarcas.Items.Cast(Of BasicClass).ToList.FindIndex(Function(b) b.ID = 3)
                Raise(frm.CboMarcas, "OnSelectionChangeCommitted")
                ' Baseline of brand 3's model names, sorted because the list order is not
                ' asserted; every later list check compares the whole sorted list against it.
                Dim before = DClass.GetVehiclesModels(3).Select(Function(m) m.Model).OrderBy(Function(x) x).ToList
                Assert.Contains("Strada", before)
                Assert.Equal(before, Items(frm.LVModelos).OrderBy(Function(x) x))

                Press(frm.ToolBar, frm.tbbNovo)
                frm.TxtModelo.Text = "Toro"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Dim id As Integer = CInt(frm.TxtModeloID.Text)
                Assert.Equal("Toro", DClass.GetVehiclesModels(3).First(Function(r) r.ModelID = id).Model)

                Pick(frm.LVModelos, "Toro")
                frm.TxtModelo.Text = "Toro Ultra"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Assert.Equal("Toro Ultra", DClass.GetVehiclesModels(3).First(Function(r) r.ModelID = id).Model)

                Pick(frm.LVModelos, "Toro Ultra")
                Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir))
                Assert.DoesNotContain(DClass.GetVehiclesModels(3), Function(r) r.ModelID = id)
                ' After the delete the list is exactly the baseline again, so no extra or missing
                ' row is left behind.
                Assert.Equal(before, Items(frm.LVModelos).OrderBy(Function(x) x))

                ' A model a vehicle uses is refused with the service's answer, and kept.
                Pick(frm.LVModelos, "Strada")
                ' The seeded model is in use, so the delete is refused with the service's error
                ' number and the model stays stored and listed.
                Assert.Contains("Erro#: 4", Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir)).Last)
                Assert.Contains(DClass.GetVehiclesModels(3), Function(r) r.Model = "Strada")
                Assert.Equal(before, Items(frm.LVModelos).OrderBy(Function(x) x))

                ' With a model selected, a new model saved is the one then renamed and deleted.
                Press(frm.ToolBar, frm.tbbNovo)
                frm.TxtModelo.Text = "Mobi"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                id = CInt(frm.TxtModeloID.Text)
                frm.TxtModelo.Text = "Mobi Like"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Assert.Equal("Mobi Like", DClass.GetVehiclesModels(3).First(Function(r) r.ModelID = id).Model)
                Assert.Equal(before.Append("Mobi Like").OrderBy(Function(x) x), Items(frm.LVModelos).OrderBy(Function(x) x))
                Assert.Contains(frm.LVModelos.Items.Cast(Of ListViewItem), Function(i) i.Text = CStr(id))
                ' The delete acts on the model the form holds, without a Pick, and must leave the
                ' baseline.
                Answer(DialogResult.Yes, Sub() Press(frm.ToolBar, frm.tbbExcluir))
                Assert.DoesNotContain(DClass.GetVehiclesModels(3), Function(r) r.ModelID = id)
                Assert.Equal(before, Items(frm.LVModelos).OrderBy(Function(x) x))
                frm.Close()
            End Sub)
    End Sub

    <Fact>
    Public Sub Abastecimento_ListRegisterEditDeletePrint()
        ' Request opens the window by name; ModMain then holds the instance the main window keeps.
        Request("FrmAbastecimento")
        Dim frm As FrmAbastecimento = ModMain.fAbastecimento
        ' With the unit filter off, the period from three days before Inicio to Fim holds supplies
        ' 4 and 6; they are sorted so the grid's order does not matter.
        frm.DateEdit1.EditValue = Inicio.AddDays(-3)
        frm.DateEdit2.EditValue = Fim
        frm.ChkUnidade.Checked = False
        Click(frm.BtnListar)
        Assert.Equal({4, 6}, Column(frm.GridViewFuel, "FSID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' Only one unit's.
        frm.ChkUnidade.Checked = True
        ' Focusing unit 2's row in the unit lookup chooses that unit; with the filter on, only
        ' supply 4 is listed.
        Focus(frm.GridLookUpEditViewUnidades, "RepositoryID", 2)
        Click(frm.BtnListar)
        Assert.Equal({4}, Column(frm.GridViewFuel, "FSID").Select(Function(x) CInt(x)))

        Dim day As New Date(2025, 6, 2, 9, 30, 0)
        Modal(Of FrmAbastecimentoRegistro)(Sub() Press(frm.ToolBar1, frm.tbbNovo),
            Sub(reg)
                reg.GridLookUpEditUnidades.EditValue = 2
                reg.DateEdit.EditValue = day
                reg.SpnLiters.EditValue = 50.5D
                reg.SpnValue.EditValue = 290D
                ' The odometer typed into its empty box, then Salvar clicked.
                reg.SpnOdometer.Focus()
                reg.SpnOdometer.Controls.OfType(Of NumericUpDown).Single().Controls.OfType(Of TextBox).Single().Text = "84300"
                reg.BtnSalvar.Focus()
                Click(reg.BtnSalvar)
                ' A successful save hides the dialog.
                Assert.False(reg.Visible)
            End Sub)
        ' The unit filter is still on, so the grid holds supply 4 and the new one; the new record
        ' is taken as the row with the largest ID.
        Dim rows = Column(frm.GridViewFuel, "FSID").Select(Function(x) CInt(x)).ToList
        Assert.Equal(2, rows.Count)
        Dim newId As Integer = rows.Max
        Dim saved = DClass.GetFuelSupply(newId)(0)
        Assert.Equal(day, saved.FSDate)
        ' Liters are compared as Double to three decimal places.
        Assert.Equal(50.5, CDbl(saved.FSLiters), 3)
        Assert.Equal(84300, saved.FSOdometer)

        ' Edit keeps the stored date and changes the liters.
        Focus(frm.GridViewFuel, "FSID", newId)
        Modal(Of FrmAbastecimentoRegistro)(Sub() Press(frm.ToolBar1, frm.tbbEditar),
            Sub(reg)
                ' The edit dialog opens on the focused row, showing its ID and the stored date
                ' unchanged.
                Assert.Equal(CStr(newId), reg.LblID.Text)
                Assert.Equal(day, CDate(reg.DateEdit.EditValue))
                reg.SpnLiters.EditValue = 52D
                Click(reg.BtnSalvar)
            End Sub)
        saved = DClass.GetFuelSupply(newId)(0)
        Assert.Equal(day, saved.FSDate)
        Assert.Equal(52, CDbl(saved.FSLiters), 3)

        Focus(frm.GridViewFuel, "FSID", newId)
        Answer(DialogResult.Yes, Sub() Press(frm.ToolBar1, frm.tbbExcluir))
        ' After the delete, GetFuelSupply returns a table with no rows and the grid keeps only
        ' supply 4.
        Assert.Equal(0, DClass.GetFuelSupply(newId).Rows.Count)
        Assert.Equal({4}, Column(frm.GridViewFuel, "FSID").Select(Function(x) CInt(x)))
        ' PrintedBy tells whether pressing the print button printed.
        Assert.True(PrintedBy(Sub() Press(frm.ToolBar1, frm.tbbImprimir)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Abastecimento_DeleteAnsweredNo_KeepsTheRecord()
        Request("FrmAbastecimento")
        Dim frm As FrmAbastecimento = ModMain.fAbastecimento
        frm.DateEdit1.EditValue = Inicio
        frm.DateEdit2.EditValue = Fim
        frm.ChkUnidade.Checked = False
        Click(frm.BtnListar)
        Focus(frm.GridViewFuel, "FSID", 4)
        ' The confirmation is answered No, so supply 4 must still have its one row.
        Answer(DialogResult.No, Sub() Press(frm.ToolBar1, frm.tbbExcluir))
        Assert.Equal(1, DClass.GetFuelSupply(4).Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub AbastecimentoRegistro_NoUnit_IsRefused()
        Request("FrmAbastecimento")
        Dim frm As FrmAbastecimento = ModMain.fAbastecimento
        Dim before As Integer = DClass.GetFuelSupplyByInterval(New Date(2000, 1, 1), New Date(2100, 1, 1)).Rows.Count
        Modal(Of FrmAbastecimentoRegistro)(Sub() Press(frm.ToolBar1, frm.tbbNovo),
            Sub(reg)
                reg.GridLookUpEditUnidades.EditValue = Nothing
                ' Refused with a message; the dialog stays open.
                Boxes(Sub() Click(reg.BtnSalvar))
                Assert.True(reg.Visible)
                ' An odometer beyond what the service takes fails the save: said, not dropped.
                reg.GridLookUpEditUnidades.EditValue = 2
                ' The text exceeds Int32.MaxValue (2147483647); exactly one message box must be
                ' shown and the dialog must stay open.
                reg.SpnOdometer.Controls.OfType(Of NumericUpDown).Single().Controls.OfType(Of TextBox).Single().Text = "3000000000"
                Assert.Single(Boxes(Sub() Click(reg.BtnSalvar)))
                Assert.True(reg.Visible)
                reg.Close()
            End Sub)
        Assert.Equal(before, DClass.GetFuelSupplyByInterval(New Date(2000, 1, 1), New Date(2100, 1, 1)).Rows.Count)
        frm.Close()
    End Sub

    <Fact>
    Public Sub Consumo_Period_ListsEachUnitsConsumptionAndPrints()
        Request("FrmConsumo")
        Dim frm As FrmConsumo = ModMain.fConsumo
        ' From the start of that month to Fim each unit's consumption is listed, units 1, 2 and 3.
        frm.DateEdit1.EditValue = New Date(2025, 5, 1)
        frm.DateEdit2.EditValue = Fim
        Click(frm.BtnListar)
        ' Unit 1: 124400 - 121000 km on the 280.5 l of the second supply.
        Focus(frm.GridViewConsumption, "RepositoryID", 1)
        Assert.Equal(3400, CInt(frm.GridViewConsumption.GetFocusedRowCellValue("Kilometers")))
        ' Worked number: 3400 / 280.5 = 12.1212…, rounded to 12.12, compared to two decimals.
        Assert.Equal(Math.Round(3400 / 280.5, 2), CDbl(frm.GridViewConsumption.GetFocusedRowCellValue("Consumption")), 2)
        Assert.Equal({1, 2, 3}, Column(frm.GridViewConsumption, "RepositoryID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))
        Assert.True(PrintedBy(Sub() Press(frm.ToolBar1, frm.tbbImprimir)))
        frm.Close()
    End Sub

    ''' <summary>
    ''' Ticks the Selected cell of each given unit's row as a user ticking its box; DoEvents lets
    ''' the grid take the changes before a button reads them.
    ''' </summary>
    Private Shared Sub Check(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal ParamArray repositories As Integer())
        For Each id In repositories
            v.SetRowCellValue(v.LocateByValue("RepositoryID", id), "Selected", True)
        Next
        Application.DoEvents()
    End Sub

    Private Shared Function Queued(ByVal cmd As Integer) As List(Of String)
        Return DClass.GetCommandsQueue.Where(Function(c) c.CommandID = cmd).Select(Function(c) c.UnitID & ":" & c.Parameters).OrderBy(Function(x) x).ToList
    End Function

    <Fact>
    Public Sub Quilometragem_CorrectOdometerResetTripPrint()
        Request("FrmQuilometragem")
        Dim frm As FrmQuilometragem = ModMain.fQuilometragem
        ' The grid lists one row per row of the service's kilometre report.
        Assert.Equal(DClass.GetKmReport.Rows.Count, frm.GridViewKm.DataRowCount)

        ' Units 1 and 3 are ticked; the confirmation is answered Yes, then the odometer dialog is
        ' opened, given the new value and saved.
        Check(frm.GridViewKm, 1, 3)
        Modal(Of FrmQuilometragemOdom)(Sub() Answer(DialogResult.Yes, Sub() Click(frm.BtnCorrigirOdometro)),
            Sub(odo)
                odo.NudNovo.Value = 150000
                Click(odo.BtnGravar)
            End Sub)
        ' One SetOdometer command is queued for each ticked unit, each with 150000 as its
        ' parameter.
        Assert.Equal({"MXT3003:150000", "TK1001:150000"}, Queued(CommandID.SetOdometer))
        Focus(frm.GridViewKm, "RepositoryID", 3)
        ' The row is updated in place: odometer 150000, trip odometer 0, and its tick cleared
        ' after the send.
        Assert.Equal(150000, CDbl(frm.GridViewKm.GetFocusedRowCellValue("Odometer")))
        Assert.Equal(0, CDbl(frm.GridViewKm.GetFocusedRowCellValue("Odometer2")))
        Assert.False(CBool(frm.GridViewKm.GetFocusedRowCellValue("Selected")))

        ' Only unit 2 is ticked now, since the earlier ticks were cleared; the trip reset queues
        ' one command with empty parameters.
        Check(frm.GridViewKm, 2)
        Answer(DialogResult.Yes, Sub() Click(frm.BtnZerarParcial))
        Assert.Equal({"ST2002:"}, Queued(CommandID.ResetTripOdometer))
        Focus(frm.GridViewKm, "RepositoryID", 2)
        Assert.Equal(0, CDbl(frm.GridViewKm.GetFocusedRowCellValue("Odometer2")))
        Assert.True(Printed(frm.BtnImprimir))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Quilometragem_NothingChecked_IsRefused_AllChecksEveryRow()
        Request("FrmQuilometragem")
        Dim frm As FrmQuilometragem = ModMain.fQuilometragem
        Click(frm.BtnAtualizar)
        Dim before As Integer = DClass.GetCommandsQueue.Rows.Count
        ' With nothing ticked, each button shows exactly one box asking for ticks and queues
        ' nothing.
        Assert.Contains("Marque os itens", Assert.Single(Boxes(Sub() Click(frm.BtnZerarParcial))))
        Assert.Contains("Marque os itens", Assert.Single(Boxes(Sub() Click(frm.BtnCorrigirOdometro))))
        Assert.Equal(before, DClass.GetCommandsQueue.Rows.Count)

        ' The all box sets every row's Selected cell, and clearing it clears every one.
        frm.CheckEditAll.Checked = True
        Assert.True(Column(frm.GridViewKm, "Selected").All(Function(x) CBool(x)))
        frm.CheckEditAll.Checked = False
        Assert.True(Column(frm.GridViewKm, "Selected").All(Function(x) Not CBool(x)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Quilometragem_Closed_StopsTakingEvents()
        Request("FrmQuilometragem")
        Dim frm As FrmQuilometragem = ModMain.fQuilometragem
        frm.Close()
        Application.DoEvents()
        ' VB keeps the NewEventReceived handlers in the hidden NewEventReceivedEvent field, read
        ' here by reflection; it is Nothing when no handler is attached. The closed form must not
        ' be a target of any handler, or it would still be called on new events.
        Dim d = CType(GetType(DataClass).GetField("NewEventReceivedEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(DClass), DataClass.NewEventReceivedEventHandler)
        Assert.DoesNotContain(frm, If(d Is Nothing, {}, d.GetInvocationList.Select(Function(x) x.Target)))
    End Sub

    ''' <summary>Clicks a row of a grid with the mouse (the view raises MouseUp at that point).</summary>
    Friend Shared Sub ClickRow(ByVal v As DevExpress.XtraGrid.Views.Grid.GridView, ByVal field As String, ByVal value As Object)
        ' The grid control here keeps a DataGridView in its private Grid field; the row handle
        ' from LocateByValue is used as that grid's row index.
        Dim g As DataGridView = CType(GetType(DevExpress.XtraGrid.GridControl).GetField("Grid", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(v.GridControl), DataGridView)
        Dim rh As Integer = v.LocateByValue(field, value)
        ' Takes the cell rectangle of the first visible column in that row and sends MouseUp 3
        ' pixels inside its corner, with the left button and one click, as a real click would.
        Dim r As Drawing.Rectangle = g.GetCellDisplayRectangle(g.Columns.Cast(Of DataGridViewColumn).First(Function(c) c.Visible).Index, rh, False)
        GetType(Control).GetMethod("OnMouseUp", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(g, New Object() {New MouseEventArgs(MouseButtons.Left, 1, r.X + 3, r.Y + 3, 0)})
        Application.DoEvents()
    End Sub

    ''' <summary>Delivers an event as the live feed does (raised on the feed's thread), then lets the window take it.</summary>
    Friend Shared Sub Deliver(ByVal ev As DSHelios.EventsRow, ByVal taken As Func(Of Boolean), Optional ByVal seconds As Integer = 5)
        ' The event is raised from a new thread and joined, so the handlers run off the UI thread
        ' as with the feed; the window's marshalled work is then taken by pumping messages until
        ' taken returns True or the seconds run out. A timeout does not fail here; the caller's
        ' asserts do.
        Dim d = CType(GetType(DataClass).GetField("NewEventReceivedEvent", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(DClass), DataClass.NewEventReceivedEventHandler)
        Dim t As New Thread(Sub() d.Invoke(ev))
        t.Start()
        t.Join()
        ' The address found for a made-up event is not stored: the service's refusal is closed.
        Using New Answerer()
            Dim limit As Date = Date.Now.AddSeconds(seconds)
            While Date.Now < limit AndAlso Not taken()
                Application.DoEvents()
                Thread.Sleep(20)
            End While
        End Using
    End Sub

    ''' <summary>
    ''' Raises the protected OnLinkClicked for the label's first link, then lets the handler run.
    ''' </summary>
    Friend Shared Sub ClickLink(ByVal l As LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(l, New Object() {New LinkLabelLinkClickedEventArgs(l.Links(0))})
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' Reads a private instance field of the object's own type by name and converts it to T.
    ''' </summary>
    Private Shared Function Private_(Of T)(ByVal o As Object, ByVal name As String) As T
        Return CType(o.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(o), T)
    End Function

    <Fact>
    Public Sub Rastreamento_UnitStateCommandsReferencesRouteAndLiveMove()
        Request("FrmRastreamento")
        Dim frm As FrmRastreamento = ModMain.fRastreamento
        ' The page reports it has loaded, as its script does.
        frm.MapCtrl.MapLoadedEvent()

        ' The unit drop-down is opened and unit 1's row clicked; the button must show the unit's
        ' name and close.
        Click(frm.DropDownButtonUnits)
        ClickRow(frm.ViewUnidades, "RepositoryID", 1)
        Assert.Equal("Caminhão 01", frm.DropDownButtonUnits.Text)
        Assert.False(frm.DropDownButtonUnits.IsOpened)
        Dim track = DClass.GetTrackingGrid.FindByRepositoryID(1)
        ' The date label must show the unit's last GPS date in this format, and the device grid
        ' one row per parameter state, at least one.
        Assert.Equal(track.GPSDate.ToString("yyyy/MM/dd HH:mm:ss"), frm.LblData.Text)
        Assert.Equal(DClass.GetRepositoryParamsState(1).Rows.Count, frm.ViewDevices.DataRowCount)
        Assert.True(frm.ViewDevices.DataRowCount > 0)
        Assert.Equal({1, 2, 3, 4, 6, 8}, Column(frm.ViewUnidCmd, "CmdID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        ' Send a command to the unit.
        Focus(frm.ViewUnidCmd, "CmdID", 2)
        ' Command 2 is sent to unit 1; only its device's entries are kept, so commands queued for
        ' other units do not affect the check.
        Answer(DialogResult.Yes, Sub() Click(frm.BtnEnviarComando))
        Assert.Equal({"TK1001:"}, Queued(2).Where(Function(x) x.StartsWith("TK1001")))

        ' A route's points shown on the map, then every reference type.
        Dim markers = Private_(Of IList)(frm.MapCtrl, "ReferencesMarkers")
        Click(frm.BtnListaRotas)
        Focus(frm.ViewRotas, "RouteID", 2)
        Click(frm.BtnRotaAplicar)
        ' Reference IDs are counted once each, since a route may hold a reference more than once.
        Assert.Equal(DClass.GetReferencesByRoute(2).Rows.Cast(Of DSHelios.ReferenceRow).Select(Function(r) r.ReferenceID).Distinct.Count, markers.Count)
        ClickLink(frm.LinkAll)
        Click(frm.BtnAplicar)
        ' After choosing every reference type, the markers equal the sum of references over all
        ' types.
        Assert.Equal(DClass.GetReferencesTypes.Sum(Function(t) DClass.GetReferencesByType(t.TypeID).Rows.Count), markers.Count)

        ' A new position of the unit arrives: listed, and the trail grows.
        Dim threads As New List(Of Integer)
        MainWindow().WindowPanel.Text = ""
        AddHandler MainWindow().WindowPanel.TextChanged, Sub() threads.Add(Thread.CurrentThread.ManagedThreadId)
        ' A copy of unit 1's last event is made new: MsgID shifted by 100000 so it is not a stored
        ' message, one minute later, its latitude moved and GPSStatus set to 1.
        Dim ev = DClass.GetEventByMsgID(track.MsgID)(0)
        ev.MsgID += 100000
        ev.GPSDate = track.GPSDate.AddMinutes(1)
        ev.Latitude += 0.01
        ev.GPSStatus = 1
        ' Waits until the event is listed and the trail has a point; exactly that event and one
        ' point must result.
        Deliver(ev, Function() frm.ViewEvents.DataRowCount > 0 AndAlso Private_(Of IList)(frm, "LatLngList").Count > 0)
        Assert.Equal({ev.MsgID}, Column(frm.ViewEvents, "MsgID").Select(Function(x) CLng(x)))
        Assert.Single(Private_(Of IList)(frm, "LatLngList"))
        ' Another unit's event is not listed.
        Dim other = DClass.GetEventByMsgID(DClass.GetTrackingGrid.FindByRepositoryID(2).MsgID)(0)
        other.MsgID += 100000
        ' taken never returns True, so the full second passes, giving the window time to list the
        ' other unit's event if it would; it must not.
        Deliver(other, Function() False, 1)
        Assert.Equal(1, frm.ViewEvents.DataRowCount)
        ' The worker's end is told in the main window's status bar on its thread (the pool thread ending
        ' the worker had set it, invalidating the bar as the window painted: Mono crashed in libgdiplus).
        Assert.NotEmpty(threads)
        Assert.All(threads, Sub(t) Assert.Equal(Thread.CurrentThread.ManagedThreadId, t))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Video_UnitWithCameras_PlayStopSwapCommandAndLiveEvent()
        Request("FrmVideo")
        Dim frm As FrmVideo = ModMain.fVideo
        frm.MapCtrl.MapLoadedEvent()
        ' Only units 1 and 6 are offered in this window.
        Assert.Equal({1, 6}, Column(frm.ViewUnidades, "RepositoryID").Select(Function(x) CInt(x)).OrderBy(Function(x) x))

        Click(frm.DropDownButtonUnits)
        ClickRow(frm.ViewUnidades, "RepositoryID", 1)
        Assert.Equal("Caminhão 01", frm.DropDownButtonUnits.Text)
        ' Selecting the video page fills the camera groups with their names, shows camera 2's play
        ' button and hides camera 3's.
        frm.XtraTabControlAux.SelectedTabPage = frm.XtraTabPageVideo
        Application.DoEvents()
        Assert.Equal("Câmera 1: Cabine", frm.GroupControlCam1.Text)
        Assert.Equal("Câmera 2: Baú", frm.GroupControlCam2.Text)
        Assert.True(frm.BtnPlayCam2.Visible)
        Assert.False(frm.BtnPlayCam3.Visible)
        Assert.Equal(DClass.GetRepositoryParamsState(1).Rows.Count, frm.ViewDevices.DataRowCount)
        Assert.True(frm.ViewUnidCmd.DataRowCount > 0)

        ' The streams play through mplayer where it is installed.
        Dim cam2 = Private_(Of FrmVideo.VideoGroup)(frm, "CAM2")
        Assert.Equal("http://localhost/camera/TK1001/2", cam2.Url)
        Click(frm.BtnPlayCam2)
        ' Playing becomes True only where the player program exists at that path; Stop must always
        ' end it.
        Assert.Equal(File.Exists("/usr/bin/mplayer"), cam2.Playing)
        Click(frm.BtnStopCam2)
        Assert.False(cam2.Playing)
        ' Camera 2 takes the main place.
        Click(frm.BtnUpCam2)
        Assert.Equal("Câmera 2: Baú", frm.GroupControlCam1.Text)
        Assert.Equal("Câmera 1: Cabine", frm.GroupControlCam2.Text)

        Focus(frm.ViewUnidCmd, "CmdID", 8)
        Answer(DialogResult.Yes, Sub() Click(frm.BtnEnviarComando))
        ' Command 8 is queued once for unit 1's device, with empty parameters.
        Assert.Equal({"TK1001:"}, Queued(8))

        Dim track = DClass.GetTrackingGrid.FindByRepositoryID(1)
        Dim ev = DClass.GetEventByMsgID(track.MsgID)(0)
        ' The offset of 200000 keeps this MsgID apart from those made by the other tests; the wait
        ' ends once the row is listed and the address box starts with the event's date in the
        ' extended format.
        ev.MsgID += 200000
        ev.GPSDate = track.GPSDate.AddMinutes(2)
        Deliver(ev, Function() frm.GridView.DataRowCount > 0 AndAlso frm.txtEndereco.Text.StartsWith(ev.GPSDate.ToString(ValleVik.My.Resources.Resource.DateTimeFormatExt)))
        Assert.Equal({ev.MsgID}, Column(frm.GridView, "MsgID").Select(Function(x) CLng(x)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub Video_EventWithoutPosition_IsListed()
        Request("FrmVideo")
        Dim frm As FrmVideo = ModMain.fVideo
        frm.MapCtrl.MapLoadedEvent()
        Click(frm.DropDownButtonUnits)
        ClickRow(frm.ViewUnidades, "RepositoryID", 1)
        ' A unit's event sent without a GPS fix.
        Dim ev = DClass.GetEventByMsgID(DClass.GetTrackingGrid.FindByRepositoryID(1).MsgID)(0)
        ' Offset of 300000, GPSStatus 0 and no coordinates; the event must still be listed.
        ev.MsgID += 300000
        ev.GPSStatus = 0
        ev.SetLatitudeNull()
        ev.SetLongitudeNull()
        Deliver(ev, Function() frm.GridView.DataRowCount > 0)
        Assert.Equal({ev.MsgID}, Column(frm.GridView, "MsgID").Select(Function(x) CLng(x)))
        frm.Close()
    End Sub

    <Fact>
    Public Sub VeiculosModelo_PageChangedByKeyboard_NewClearsTheModel()
        Modal(Of FrmVeiculosModelo)(Sub() MainWindow().MarcasDeVeiculosToolStripMenuItem.PerformClick(),
            Sub(frm)
                ' The models page chosen without a click on the tabs (as Ctrl+Tab does).
                frm.TabControl.SelectedTabPageIndex = 1
                Application.DoEvents()
                Raise(frm.CboMarcas, "OnDropDown")
                frm.CboMarcas.SelectedIndex = frm.CboMarcas.Items.Cast(Of BasicClass).ToList.FindIndex(Function(b) b.ID = 3)
                Raise(frm.CboMarcas, "OnSelectionChangeCommitted")
                Pick(frm.LVModelos, "Uno")
                Assert.Equal("3", frm.TxtModeloID.Text)
                Press(frm.ToolBar, frm.tbbNovo)
                Assert.Equal("", frm.TxtModeloID.Text)
                frm.TxtModelo.Text = "Argo"
                Boxes(Sub() Press(frm.ToolBar, frm.tbbGravar))
                Assert.Equal({"Argo", "Strada", "Uno"}, DClass.GetVehiclesModels(3).Select(Function(m) m.Model).OrderBy(Function(x) x))
            End Sub)
    End Sub

End Class
