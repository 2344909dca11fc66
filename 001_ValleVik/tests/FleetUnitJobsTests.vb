''' <summary>
''' Fleet and unit jobs through their windows as the main window opens them, against the Helios
''' stand-in: drivers, vehicles, the unit list, unit configuration and unit
''' personalization.
''' </summary>
Public Class FleetUnitJobsTests
    Implements IClassFixture(Of HeliosServerFixture)

    ''' <summary>
    ''' xUnit builds a new instance for each test, so every test signs in again against the fixture.
    ''' </summary>
    Public Sub New(ByVal fx As HeliosServerFixture)
        SignIn(fx)
    End Sub

    ''' <summary>Closes a window the main window keeps, so the next request opens it anew.</summary>
    Private Shared Sub CloseWindow(ByVal frm As Form)
        ' Close on a disposed form would throw, so missing or disposed windows are skipped;
        ' DoEvents lets the close be processed before the next Request.
        If frm IsNot Nothing AndAlso Not frm.IsDisposed Then frm.Close()
        Application.DoEvents()
    End Sub

    <Fact>
    Public Sub Motoristas_RegistersEditsAndDeletesADriver()
        CloseWindow(ModMain.fMotoristas)
        Request("FrmMotoristas<Tab1>")
        Dim frm As FrmMotoristas = ModMain.fMotoristas
        Assert.Same(frm.TabRegistro, frm.XtraTabControl1.SelectedTabPage)
        Dim id As Integer
        frm.TxtBusca.Text = "SILVA"
        ' Answer wraps the whole fill-in and save, so the confirmation shown on saving is answered
        ' Yes.
        Answer(DialogResult.Yes, Sub()
                                     frm.TxtMotorista.Text = "Carlos Teste"
                                     frm.TxtCNH1.Text = "99887766554"
                                     frm.DateValidade.EditValue = New Date(2030, 4, 5)
                                     Pick(frm.CboSituacao, "Férias")
                                     Tool(frm.ToolBar1, "Gravar")
                                 End Sub)
        ' A numeric ID in the box shows the save returned a new record.
        Assert.True(IsNumeric(frm.TxtID.Text))
        id = CInt(frm.TxtID.Text)
        ' Saved while a search that does not hold the name is in force: listed and focused.
        Assert.Equal(id, CInt(frm.ViewDrivers.GetFocusedRowCellValue("DriverID")))
        Dim drv As DSHelios.DriverRow = ModMain.DClass.GetDriver(id)(0)
        Assert.Equal("Carlos Teste", drv.Driver)
        ' Only the date part is compared, since the stored value is a Date that may carry a time.
        Assert.Equal(New Date(2030, 4, 5), drv.Expires.Date)
        Assert.Equal("Férias", drv.Status)

        ' Edit: found by name in the list, changed on the register tab.
        frm.TxtBusca.Text = "Carlos"
        Click(frm.BtnBuscar)
        Focus(frm.ViewDrivers, "DriverID", id)
        Answer(DialogResult.Yes, Sub()
                                     frm.TxtFone.Text = "(11) 98888-0000"
                                     Tool(frm.ToolBar1, "Gravar")
                                 End Sub)
        Assert.Equal("(11) 98888-0000", ModMain.DClass.GetDriver(id)(0).Phone)

        ' João da Silva drives a vehicle: Excluir answered Yes is refused and the driver stays.
        Click(frm.BtnListar)
        Focus(frm.ViewDrivers, "DriverID", 1)
        Assert.Contains(Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir")), Function(t) t.Contains("Registro em uso."))
        Assert.Equal(1, ModMain.DClass.GetDriver(1).Count)
        Assert.True(frm.ViewDrivers.LocateByValue("DriverID", 1) >= 0)

        ' Delete from the full list: the record then shows the driver the list focuses.
        Focus(frm.ViewDrivers, "DriverID", id)
        Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir"))
        Assert.DoesNotContain(ModMain.DClass.GetDrivers().Cast(Of DSHelios.DriverRow), Function(r) r.DriverID = id)
        ' After the delete, the record's ID box follows whatever row the list then focuses.
        Assert.Equal(CStr(frm.ViewDrivers.GetFocusedRowCellValue("DriverID")), frm.TxtID.Text)
    End Sub

    <Fact>
    Public Sub Motoristas_EmptyNameIsRefused()
        CloseWindow(ModMain.fMotoristas)
        Request("FrmMotoristas<Tab1>")
        Dim frm As FrmMotoristas = ModMain.fMotoristas
        Dim before As Integer = ModMain.DClass.GetDrivers().Count
        ' A name of spaces only counts as empty: a message is shown, no ID is given and the driver
        ' count is unchanged.
        frm.TxtMotorista.Text = "   "
        Dim texts As List(Of String) = Boxes(Sub() Tool(frm.ToolBar1, "Gravar"))
        Assert.Contains(texts, Function(t) t.Contains("Informe o nome do motorista."))
        Assert.Equal("", frm.TxtID.Text)
        Assert.Equal(before, ModMain.DClass.GetDrivers().Count)
    End Sub

    <Fact>
    Public Sub Veiculos_RegistersEditsAndDeletesAVehicle()
        ' Carro 06, of the largest starting ID, freed of its unit in Atribuições de Equipamentos and deleted:
        ' the vehicle registered next must not take its ID (nor its messages and events).
        Request("FrmAtribEquipamentos")
        Focus(ModMain.fAtribEquip.GridViewAtrib, "UnitID", "HM6006")
        Answer(DialogResult.Yes, Sub() Click(ModMain.fAtribEquip.BtnRemover))
        ModMain.fAtribEquip.Close()
        CloseWindow(ModMain.fVeiculos)
        Request("FrmVeiculos<Tab0>")
        Focus(ModMain.fVeiculos.ViewVehicles, "RepositoryID", 6)
        Answer(DialogResult.Yes, Sub() Tool(ModMain.fVeiculos.ToolBar1, "Excluir"))
        Assert.DoesNotContain(ModMain.DClass.GetVehicles().Cast(Of DSHelios.VehicleRow), Function(r) r.RepositoryID = 6)

        CloseWindow(ModMain.fVeiculos)
        Request("FrmVeiculos<Tab1>")
        Dim frm As FrmVeiculos = ModMain.fVeiculos
        Assert.Same(frm.TabRegistro, frm.XtraTabControl1.SelectedTabPage)
        Answer(DialogResult.Yes, Sub()
                                     frm.TxtVeiculo.Text = "VAN-13"
                                     Pick(frm.CboTipo, "Veículo")
                                     Pick(frm.CboSubTipo, "Utilitário")
                                     Pick(frm.CboConta, "Transportes Demo")
                                     frm.TxtPlaca.Text = "QWE1D13"
                                     frm.CboMarca.SelectedIndex = 1
                                     frm.CboModelo.SelectedIndex = 1
                                     Pick(frm.CboMotorista, "Maria Souza")
                                     Tool(frm.ToolBar1, "Gravar")
                                 End Sub)
        Assert.True(IsNumeric(frm.TxtRID.Text))
        Dim rid As Integer = CInt(frm.TxtRID.Text)
        ' The new vehicle's ID must exceed 6, so the deleted vehicle's ID is not taken again.
        Assert.True(rid > 6)
        Dim v As DSHelios.VehicleRow = ModMain.DClass.GetVehicle(rid)(0)
        Assert.Equal("VAN-13", v.Repository)
        Assert.Equal("Utilitário", v.SubType)
        Assert.Equal("Maria Souza", v.Driver)

        ' Edit: found by plate in the list (after Listar focused another vehicle on the same row), opened with a double click.
        frm.XtraTabControl1.SelectedTabPage = frm.TabLista
        Click(frm.BtnListar)
        frm.TxtBuscaPlaca.Text = "QWE1D13"
        Click(frm.BtnBuscar)
        Assert.Equal(1, frm.ViewVehicles.DataRowCount)
        Raise(GridOf(frm.ViewVehicles), "OnDoubleClick")
        Assert.Same(frm.TabRegistro, frm.XtraTabControl1.SelectedTabPage)
        Assert.Equal(CStr(rid), frm.TxtRID.Text)
        Answer(DialogResult.Yes, Sub()
                                     frm.TxtChassi.Text = "9BWZZZ377VT004251"
                                     Tool(frm.ToolBar1, "Gravar")
                                 End Sub)
        ' The chassis edit is saved to the same ID that was opened.
        Assert.Equal("9BWZZZ377VT004251", ModMain.DClass.GetVehicle(rid)(0).Chassis)

        ' Delete from the full list: the record then shows the vehicle the list focuses.
        Click(frm.BtnListar)
        ' Caminhão 01 holds unit TK1001: Excluir answered Yes is refused, the vehicle stays listed and shown.
        Focus(frm.ViewVehicles, "RepositoryID", 1)
        ' Vehicle 1 holds a unit, so the delete is refused with "Registro em uso."; the vehicle
        ' stays stored, listed and shown in the record.
        Assert.Contains(Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir")), Function(t) t.Contains("Registro em uso."))
        Assert.Contains(ModMain.DClass.GetVehicles().Cast(Of DSHelios.VehicleRow), Function(r) r.RepositoryID = 1)
        Assert.True(frm.ViewVehicles.LocateByValue("RepositoryID", 1) >= 0 AndAlso frm.TxtRID.Text = "1")
        Focus(frm.ViewVehicles, "RepositoryID", rid)
        Answer(DialogResult.Yes, Sub() Tool(frm.ToolBar1, "Excluir"))
        Assert.DoesNotContain(ModMain.DClass.GetVehicles().Cast(Of DSHelios.VehicleRow), Function(r) r.RepositoryID = rid)
        ' After the delete, the record's ID box follows the row the list then focuses.
        Assert.Equal(CStr(frm.ViewVehicles.GetFocusedRowCellValue("RepositoryID")), frm.TxtRID.Text)
    End Sub

    <Fact>
    Public Sub Veiculos_BrandAddedInBrandsWindow_IsOfferedAtOnce()
        CloseWindow(ModMain.fVeiculos)
        Request("FrmVeiculos<Tab1>")
        Dim frm As FrmVeiculos = ModMain.fVeiculos
        ' The brands window is opened from the vehicles window; the save's message is answered OK
        ' and Sair closes it.
        Modal(Of FrmVeiculosModelo)(Sub() Click(frm.BtnMarcas),
                                    Sub(m)
                                        Answer(DialogResult.OK, Sub()
                                                                    Tool(m.ToolBar, "Novo")
                                                                    m.TxtMarca.Text = "MARCA13"
                                                                    Tool(m.ToolBar, "Gravar")
                                                                End Sub)
                                        Tool(m.ToolBar, "Sair")
                                    End Sub)
        ' The new brand must be in the brand combo right away, without reopening the vehicles
        ' window.
        Assert.True(frm.CboMarca.FindStringExact("MARCA13") >= 0)
    End Sub

    <Fact>
    Public Sub Veiculos_DriverButton_OpensThatDriver()
        CloseWindow(ModMain.fMotoristas)
        CloseWindow(ModMain.fVeiculos)
        Request("FrmVeiculos<Tab1>")
        Dim frm As FrmVeiculos = ModMain.fVeiculos
        ' Picking a driver and clicking the driver button must open the drivers window on its
        ' register tab, showing and focusing driver 3.
        Pick(frm.CboMotorista, "Pedro Santos")
        Click(frm.BtnMotorista)
        Assert.NotNull(ModMain.fMotoristas)
        Assert.Equal("Pedro Santos", ModMain.fMotoristas.TxtMotorista.Text)
        Assert.Same(ModMain.fMotoristas.TabRegistro, ModMain.fMotoristas.XtraTabControl1.SelectedTabPage)
        Assert.Equal(3, CInt(ModMain.fMotoristas.ViewDrivers.GetFocusedRowCellValue("DriverID")))

        ' Opened as "Lista de Veículos" opens it, with Motoristas still open, searched by a name
        ' that hides Maria Souza: the list is reloaded so that it shows and focuses her.
        ModMain.fMotoristas.TxtBusca.Text = "SILVA"
        Click(ModMain.fMotoristas.BtnBuscar)
        CloseWindow(ModMain.fVeiculos)
        Request("FrmVeiculos<Tab0>")
        frm = ModMain.fVeiculos
        Focus(frm.ViewVehicles, "RepositoryID", 2)
        Click(frm.BtnMotorista)
        Assert.Equal("Maria Souza", ModMain.fMotoristas.TxtMotorista.Text)
        Assert.Equal(2, CInt(ModMain.fMotoristas.ViewDrivers.GetFocusedRowCellValue("DriverID")))
        Assert.Same(ModMain.fMotoristas, MainWindow().ActiveMdiChild)
    End Sub

    <Fact>
    Public Sub ListaUnidades_ChangesAUnitsStatusAndDeletesAUnit()
        CloseWindow(ModMain.fUnidLista)
        Request("FrmListaUnidades")
        Dim frm As FrmListaUnidades = ModMain.fUnidLista
        Assert.Contains("ST2002", Column(frm.ViewUnits, "UnitID"))
        ' Choosing index 0 and applying stores status 0 for that unit; the box shown is answered
        ' OK.
        Focus(frm.ViewUnits, "UnitID", "ST2002")
        frm.CboSituacao.SelectedIndex = 0
        Answer(DialogResult.OK, Sub() Click(frm.BtnSituacao))
        Assert.Equal(0, ModMain.DClass.GetUnitsReport().First(Function(r) r.UnitID = "ST2002").UnitStatusID)

        Focus(frm.ViewUnits, "UnitID", "TK1007")
        ' The deleted unit must leave both the service's report and the grid; printing is then
        ' checked.
        Answer(DialogResult.Yes, Sub() Click(frm.BtnExcluir))
        Assert.DoesNotContain(ModMain.DClass.GetUnitsReport(), Function(r) r.UnitID = "TK1007")
        Assert.DoesNotContain("TK1007", Column(frm.ViewUnits, "UnitID"))
        Assert.True(Printed(frm.BtnImprimir))
    End Sub

    <Fact>
    Public Sub ListaUnidades_ButtonsOpenTheirWindows()
        Request("FrmListaUnidades")
        Dim frm As FrmListaUnidades = ModMain.fUnidLista
        CloseWindow(ModMain.fUnidConfig)
        CloseWindow(ModMain.fUnidPersonalizar)
        ' Each button must open its window and leave it visible.
        Click(frm.BtnConfigurar)
        Assert.True(ModMain.fUnidConfig IsNot Nothing AndAlso ModMain.fUnidConfig.Visible)
        Click(frm.BtnPersonalizar)
        Assert.True(ModMain.fUnidPersonalizar IsNot Nothing AndAlso ModMain.fUnidPersonalizar.Visible)
    End Sub

    <Fact>
    Public Sub UnidadesConfig_E3Unit_OpensItsWindowAndSendsACommand()
        CloseWindow(ModMain.fUnidConfig)
        Request("FrmUnidadesConfig")
        Dim frm As FrmUnidadesConfig = ModMain.fUnidConfig
        Focus(frm.ViewUnits, "UnitID", "E34004")
        Click(frm.BtnConfigurar)
        ' Single requires exactly one such window open; it must be an MDI child of the main
        ' window.
        Dim e3 As FrmUnidadesConfigE3 = Application.OpenForms.OfType(Of FrmUnidadesConfigE3).Single()
        Assert.Same(MainWindow(), e3.MdiParent)
        ' CommandsToday(4, 505) is counted before and after, so exactly one new command must be
        ' sent by the button.
        Dim before As Integer = CommandsToday(4, 505)
        Answer(DialogResult.Yes, Sub() Click(e3.BtnRastreamento))
        Assert.Equal(before + 1, CommandsToday(4, 505))
        e3.Close()
    End Sub

    <Fact>
    Public Sub UnidadesConfig_EasyUnit_DisabledSpeedLimitIsSentAsZero()
        ' The EASY unit belongs to a sub-domain, so its window is opened directly.
        Dim easy As New FrmUnidadesConfigEasy
        easy.Show()
        easy.GetUnitConfig("EASY5005")
        Assert.Equal(60D, easy.NudVelocidade.Value)
        ' With the box checked, the command sent must carry "0" instead of the spinner's 60.
        easy.ChkVelocidade.Checked = True
        Answer(DialogResult.Yes, Sub() Click(easy.BtnSetVelocidade))
        ' Last picks the newest matching command, so ones queued before this test do not matter.
        Dim sent As DSHelios.CommandsRow = ModMain.DClass.GetCommandsQueue.Last(Function(c) c.UnitID = "EASY5005" AndAlso c.CommandID = 519)
        Assert.Equal("0", sent.Parameters)
        easy.Close()
    End Sub

    <Fact>
    Public Sub UnidadesConfig_TKUnit_OpensItsWindowAndSendsACommand()
        CloseWindow(ModMain.fUnidConfig)
        Request("FrmUnidadesConfig")
        Dim frm As FrmUnidadesConfig = ModMain.fUnidConfig
        Focus(frm.ViewUnits, "UnitID", "TK1001")
        Click(frm.BtnConfigurar)
        Dim tk As FrmUnidadesConfigTK = Application.OpenForms.OfType(Of FrmUnidadesConfigTK).Single()
        ' The unit's rules are listed as the window opens, so Remove, Insert and Status have rows.
        Assert.NotEqual(0, tk.LVRegrasUnidade.Items.Count)
        ' The rules list must hold exactly the unit's rules from the service.
        Assert.Equal(ModMain.DClass.GetUnitRules("TK1001").Count, tk.LVRegrasUnidade.Items.Count)
        Dim before As Integer = CommandsToday(1, 714)
        Answer(DialogResult.Yes, Sub() Click(tk.BtnGsmGetSIM))
        Assert.Equal(before + 1, CommandsToday(1, 714))
        tk.Close()
    End Sub

    ''' <summary>Opens the configuration window of unit TK1001 as the unit list does.</summary>
    Private Shared Function OpenTK1001() As FrmUnidadesConfigTK
        ' Opens the configuration window as the unit list does and returns the single TK window;
        ' used by the tests below.
        CloseWindow(ModMain.fUnidConfig)
        Request("FrmUnidadesConfig")
        Focus(ModMain.fUnidConfig.ViewUnits, "UnitID", "TK1001")
        Click(ModMain.fUnidConfig.BtnConfigurar)
        Return Application.OpenForms.OfType(Of FrmUnidadesConfigTK).Single()
    End Function

    <Fact>
    Public Sub UnidadesConfig_TKUnit_InputWorkModeIsSentFromItsOwnCombo()
        Dim tk As FrmUnidadesConfigTK = OpenTK1001()
        ' Each input has its own combo and button; the two sends must each add one command under
        ' their own ID, 268 and 271.
        tk.CboINPTrabalho1.SelectedIndex = 0
        tk.CboINPTrabalho3.SelectedIndex = 1
        tk.CboINPTrabalho4.SelectedIndex = 1
        Dim before3 As Integer = CommandsToday(1, 268), before4 As Integer = CommandsToday(1, 271)
        Answer(DialogResult.Yes, Sub() Click(tk.BtnINPSetTrabalho3))
        Answer(DialogResult.Yes, Sub() Click(tk.BtnINPSetTrabalho4))
        Assert.Equal(before3 + 1, CommandsToday(1, 268))
        Assert.Equal(before4 + 1, CommandsToday(1, 271))
        tk.Close()
    End Sub

    <Fact>
    Public Sub UnidadesConfig_TKUnit_SettingsAfterAnEmptyOneAreShown()
        Dim tk As FrmUnidadesConfigTK = OpenTK1001()
        ' A copy of unit 1's last event is given ID 908 and parameters whose first setting is
        ' empty; the wait ends once the spin shows the second setting's 37.
        Dim ev As DSHelios.EventsRow = ModMain.DClass.GetEventByMsgID(ModMain.DClass.GetTrackingGrid.FindByRepositoryID(1).MsgID)(0)
        ev.MsgID += 300000
        ev.EventID = 908
        ev.Parameters = "PWGSM=|ODPPK2=37"
        ControlJobsTests.Deliver(ev, Function() CDec(tk.SpinTrkPulsosTacRed.Value) = 37)
        Assert.Equal(37D, CDec(tk.SpinTrkPulsosTacRed.Value))
        tk.Close()
    End Sub

    <Fact>
    Public Sub UnidadesConfig_TKUnit_CameraWithoutChannelIsRefused()
        Dim tk As FrmUnidadesConfigTK = OpenTK1001()
        ' Channel index 0 with a name and address filled must be refused with exactly one
        ' "Parâmetros inválidos" box.
        tk.CboVidCanal.SelectedIndex = 0
        tk.TxtVidNome.Text = "Cabine"
        tk.TxtVidEndereco.Text = "http://localhost/camera/TK1001/9"
        Assert.Contains("Parâmetros inválidos", Assert.Single(Boxes(Sub() Click(tk.BtnVidSet))))
        tk.Close()
    End Sub

    <Fact>
    Public Sub UnidadesConfig_Regras_OpensTheRulesWindow()
        CloseWindow(ModMain.fRegras)
        Request("FrmUnidadesConfig")
        ' The rules button must open the rules window and leave it visible.
        Click(ModMain.fUnidConfig.BtnRegras)
        Assert.True(ModMain.fRegras IsNot Nothing AndAlso ModMain.fRegras.Visible)
    End Sub

    <Fact>
    Public Sub UnidadesPersonalizar_SavesAUnitsEventProfile()
        CloseWindow(ModMain.fUnidPersonalizar)
        Request("FrmUnidadesPersonalizar")
        Dim frm As FrmUnidadesPersonalizar = ModMain.fUnidPersonalizar
        ' Setting the unit and letting the combo's handlers run loads its event grid before the
        ' events page is shown.
        frm.cboUnidade.SelectedValue = "TK1001"
        Application.DoEvents()
        frm.XtraTabControl1.SelectedTabPage = frm.TabEvt
        Dim rh As Integer = frm.GridViewEvt.LocateByValue("EventID", 4)
        Assert.True(rh >= 0)
        ' Event 4's label and severity are edited in the grid and saved; the stored profile must
        ' carry both, and severity 3's display text must equal the stored Severity name.
        frm.GridViewEvt.SetRowCellValue(rh, frm.colEventLabel, "Pânico acionado")
        frm.GridViewEvt.SetRowCellValue(rh, frm.colSeverityID, 3)
        Click(frm.BtnGravarEventos)
        Dim ev As DSHelios.EventsListRow = ModMain.DClass.GetUnitEventsProfile("TK1001").First(Function(r) r.EventID = 4)
        Assert.Equal("Pânico acionado", ev.EventLabel)
        Assert.Equal(3, ev.SeverityID)
        Assert.Equal(ev.Severity, frm.ImgCboxSeverity.GetDisplayText(3))
        ' Another unit's profile is untouched.
        Assert.NotEqual("Pânico acionado", ModMain.DClass.GetUnitEventsProfile("ST2002").First(Function(r) r.EventID = 4).EventLabel)
    End Sub

End Class
