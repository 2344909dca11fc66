''' <summary>
''' Maintenance screen for vehicles. The Lista tab lists and searches the vehicles (by plate,
''' identification or account), the Registro tab edits the vehicle whose ID is in TxtRID. MyTab
''' picks the tab shown when the form loads (0 list, 1 register). Brands and models are kept in
''' FrmVeiculosModelo; accounts and drivers open in their own windows through the events below.
''' </summary>
Public Class FrmVeiculos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Read only in FrmVeiculos_Load, as the index of the tab to show and, when it is 1, as the cue
    ''' to clear the register fields. Setting it after the form has loaded changes nothing.
    ''' </summary>
    Public MyTab As Integer
    Public Event ShowAccountWindow()
    ''' <summary>
    ''' Carries the ID of the driver selected in CboMotorista. BtnMotorista_Click raises it only
    ''' when that ID is nonzero, so handlers never receive 0.
    ''' </summary>
    Public Event ShowDriver(ByVal DriverID As Integer)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Veículos"
    End Sub

    ''' <summary>
    ''' The lookup combos are filled before FillVehicles because binding the grid can focus a row,
    ''' and FillVehicle then selects each stored ID in these combos. A combo filled later would show
    ''' that field blank. An exception at any step ends the load there with no message, and the
    ''' combos after it stay unfilled.
    ''' </summary>
    Private Sub FrmVeiculos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            FillCombo(CboTipo, DClass.GetAllRepositoriesTypes())
            FillAccounts()
            FillCombo(CboGrupo, DClass.GetRepositoriesGroups())
            FillCombo(CboTipoPlaca, DClass.GetVehiclesPlatesTypes())
            FillCombo(CboMarca, DClass.GetVehiclesBrands())
            FillCombo(CboCor, DClass.GetVehiclesColors())
            FillCombo(CboCombustivel, DClass.GetVehiclesFuels())
            ' Status is the one lookup filled without the empty first entry. Index 0 is therefore
            ' always a real status, which LimpaCampos picks as the default for a new vehicle.
            FillCombo(CboSituacao, DClass.GetVehiclesStatus(), False)
            FillCombo(CboMotorista, DClass.GetDrivers())
            ' Countries arrive as PaisClass items rather than through FillCombo. ItemID and
            ' SelectID therefore read their PAI_ID instead of a BasicClass ID.
            CboPais.Items.AddRange(New PaisClass().Lista().ToArray())
            FillVehicles()
            XtraTabControl1.SelectedTabPageIndex = MyTab
            ' The register tab opens on an empty vehicle, ready for a new one.
            If MyTab = 1 Then LimpaCampos()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The button's Tag string picks the action, and a tag outside these four does nothing. The
    ''' Finally restores the cursor even when Gravar or Excluir throws. The exception text is shown
    ''' only while bShowError is set.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Cursor.Current = Cursors.WaitCursor
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    LimpaCampos()
                    XtraTabControl1.SelectedTabPage = TabRegistro
                Case "Gravar"
                    Gravar()
                Case "Excluir"
                    Excluir()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Gravar()
        ' Writing the trimmed text back makes an identification of only spaces count as empty. For
        ' example, "  " becomes "", its length is 0, and the save stops here.
        TxtVeiculo.Text = TxtVeiculo.Text.Trim
        If TxtVeiculo.TextLength = 0 Then
            Requerido("Informe a identificação do veículo.", TxtVeiculo)
            Exit Sub
        End If
        ' IntID gives 0 both for no selection and for the empty first entry, so either case fails
        ' this check. The checks run identification, type, then account, and the first failure
        ' ends the save with nothing sent.
        If IntID(CboTipo.SelectedItem) = 0 Then
            Requerido("Selecione o tipo do veículo.", CboTipo)
            Exit Sub
        End If
        If IntID(CboConta.SelectedItem) = 0 Then
            Requerido("Selecione a conta do veículo.", CboConta)
            Exit Sub
        End If

        Dim RID As Integer
        ' A numeric ID means the loaded vehicle is updated; an empty TxtRID creates a new one.
        If IsNumeric(TxtRID.Text) Then
            RID = CInt(TxtRID.Text)
            ' Optional combos go through ItemID, so one left empty is passed as "" rather than 0.
            ' When SetVehicle returns False, the method leaves before refreshing the list or
            ' reporting success, and the user's edits stay on screen.
            If Not DClass.SetVehicle(RID, TxtVeiculo.Text, IntID(CboTipo.SelectedItem), IntID(CboConta.SelectedItem), IntID(CboGrupo.SelectedItem), ItemID(CboSubTipo.SelectedItem),
                                     TxtPlaca.Text.Trim, TxtChassi.Text, TxtNumero.Text, TxtAnoFab.Text, TxtAnoModelo.Text, TxtAnot.Text,
                                     ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem), ItemID(CboMotorista.SelectedItem),
                                     IntID(CboSituacao.SelectedItem), ItemID(CboCombustivel.SelectedItem), ItemID(CboCor.SelectedItem), ItemID(CboMarca.SelectedItem),
                                     ItemID(CboModelo.SelectedItem), ItemID(CboTipoPlaca.SelectedItem)) Then Exit Sub
        Else
            ' The returned structure carries an error code and the new ID. Any nonzero ErrID stops
            ' the save here; otherwise NewID takes the place of the ID that an update reads from
            ' TxtRID.
            Dim ret As DataClass.NewItemStruct = DClass.NewVehicle(TxtVeiculo.Text, IntID(CboTipo.SelectedItem), IntID(CboConta.SelectedItem), IntID(CboGrupo.SelectedItem), ItemID(CboSubTipo.SelectedItem),
                                                                   TxtPlaca.Text.Trim, TxtChassi.Text, TxtNumero.Text, TxtAnoFab.Text, TxtAnoModelo.Text, TxtAnot.Text,
                                                                   ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem), ItemID(CboMotorista.SelectedItem),
                                                                   IntID(CboSituacao.SelectedItem), ItemID(CboCombustivel.SelectedItem), ItemID(CboCor.SelectedItem), ItemID(CboMarca.SelectedItem),
                                                                   ItemID(CboModelo.SelectedItem), ItemID(CboTipoPlaca.SelectedItem))
            If ret.ErrID <> 0 Then Exit Sub
            RID = ret.NewID
        End If

        ' The list is reloaded with the current search and the saved vehicle focused. If the
        ' vehicle no longer matches the search, LocateByValue finds nothing and focus stays where
        ' it was. GetData then reloads the record itself, so after an insert TxtRID holds the new
        ' ID and the next save becomes an update.
        FillVehicles(RID)
        GetData(RID)
        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' The register tab is selected before Focus because a control on a hidden tab page cannot take
    ''' the focus.
    ''' </summary>
    Private Sub Requerido(ByVal msg As String, ByVal ctl As Control)
        MessageBox.Show(Me, msg, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        XtraTabControl1.SelectedTabPage = TabRegistro
        ctl.Focus()
    End Sub

    Private Sub Excluir()
        ' Without a numeric TxtRID there is no stored vehicle to delete, as after Novo or
        ' LimpaCampos.
        If Not IsNumeric(TxtRID.Text) Then
            MessageBox.Show(Me, "Selecione um veículo na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show(Me, "Confirma a exclusão do veículo?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' Only a True result clears the fields and refills the list, and the refill uses the
        ' current search fields. On False the screen is left as it was.
        If DClass.DelVehicle(CInt(TxtRID.Text)) Then
            LimpaCampos()
            FillVehicles()
            MessageBox.Show(Me, "Veículo excluído com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    ''' <summary>
    ''' Loads one vehicle into the Registro tab and shows it.
    ''' </summary>
    Private Sub GetData(ByVal RID As Integer)
        Try
            Dim dt As DSHelios.VehicleDataTable = DClass.GetVehicle(RID)
            ' A missing or empty result leaves the fields and the selected tab unchanged. Only the
            ' first row is used.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            FillVehicle(dt(0))
            XtraTabControl1.SelectedTabPage = TabRegistro
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetData", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        ' Emptying all three search fields sends FillVehicles to its last branch, which lists
        ' every vehicle.
        TxtBuscaPlaca.Text = ""
        TxtBuscaID.Text = ""
        CboBuscaConta.SelectedIndex = -1
        FillVehicles()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        FillVehicles()
    End Sub

    Private Sub BtnContas_Click(sender As Object, e As EventArgs) Handles BtnContas.Click
        RaiseEvent ShowAccountWindow()
    End Sub

    Private Sub BtnMotorista_Click(sender As Object, e As EventArgs) Handles BtnMotorista.Click
        If IntID(CboMotorista.SelectedItem) = 0 Then
            MessageBox.Show(Me, "Selecione um motorista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        RaiseEvent ShowDriver(IntID(CboMotorista.SelectedItem))
    End Sub

    Private Sub BtnMarcas_Click(sender As Object, e As EventArgs) Handles BtnMarcas.Click
        AbreMarcasModelos(0)
    End Sub

    Private Sub BtnModelos_Click(sender As Object, e As EventArgs) Handles BtnModelos.Click
        AbreMarcasModelos(1)
    End Sub

    ''' <summary>
    ''' Opens the brands (tab 0) or models (tab 1) window; the combos here are reloaded on each
    ''' change it reports.
    ''' </summary>
    Private Sub AbreMarcasModelos(ByVal Tab As Integer)
        ' The handlers must be attached before ShowDialog, since that call does not return until
        ' the window closes. Each event raised meanwhile refreshes this form's combos at once.
        ' Using disposes the window after it closes.
        Using frm As New FrmVeiculosModelo
            frm.MyTab = Tab
            AddHandler frm.BrandChanged, AddressOf BrandChanged
            AddHandler frm.ModelChanged, AddressOf ModelChanged
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub BrandChanged()
        ' Both IDs are read before the refill: FillCombo clears CboMarca, and re-selecting the
        ' brand runs FillModels, which clears CboModelo. For example, with brand 3 and model 12
        ' selected, brand 3 is found again after the refill, its models reload, and model 12 is
        ' selected if it is still in the list.
        Dim BrandID As Integer = IntID(CboMarca.SelectedItem)
        Dim ModelID As Integer = IntID(CboModelo.SelectedItem)
        FillCombo(CboMarca, DClass.GetVehiclesBrands())
        SelectID(CboMarca, BrandID)
        SelectID(CboModelo, ModelID)
    End Sub

    Private Sub ModelChanged()
        ' FillModels empties CboModelo first, so the model ID is saved beforehand and re-selected
        ' in the new list. A model that is gone leaves the combo unselected.
        Dim ModelID As Integer = IntID(CboModelo.SelectedItem)
        FillModels()
        SelectID(CboModelo, ModelID)
    End Sub

    Private Sub CboMarca_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboMarca.SelectedIndexChanged
        ' Every brand change rebuilds the model list, so a model can be selected only after its
        ' brand, as FillVehicle and BrandChanged do.
        FillModels()
    End Sub

    Private Sub FillModels()
        CboModelo.Items.Clear()
        Dim BrandID As Integer = IntID(CboMarca.SelectedItem)
        ' The empty entry or no selection gives 0, which leaves the model list empty.
        If BrandID > 0 Then FillCombo(CboModelo, DClass.GetVehiclesModels(BrandID))
    End Sub

    Private Sub CboTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboTipo.SelectedIndexChanged
        CboSubTipo.Items.Clear()
        Dim TypeID As Integer = IntID(CboTipo.SelectedItem)
        ' Subtypes follow the same pattern as models: the list depends on the selected type and
        ' stays empty while no type is chosen.
        If TypeID > 0 Then FillCombo(CboSubTipo, DClass.GetVehiclesTypes(TypeID))
    End Sub

    Private Sub CboPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPais.SelectedIndexChanged
        ' Cities are cleared here too, since they belong to a state of the previous country.
        CboEstado.Items.Clear()
        CboCidade.Items.Clear()
        ' The type test also covers no selection, when SelectedItem is Nothing.
        If TypeOf CboPais.SelectedItem Is PaisClass Then
            CboEstado.Items.AddRange(New EstadoClass().Lista(DirectCast(CboPais.SelectedItem, PaisClass).PAI_ID).ToArray())
        End If
    End Sub

    Private Sub CboEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboEstado.SelectedIndexChanged
        CboCidade.Items.Clear()
        If TypeOf CboEstado.SelectedItem Is EstadoClass Then
            CboCidade.Items.AddRange(New MunicipioClass().Lista(DirectCast(CboEstado.SelectedItem, EstadoClass).UFB_ID).ToArray())
        End If
    End Sub

    Private Sub ViewVehicles_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewVehicles.FocusedRowChanged
        Try
            ' Focusing a row loads that vehicle into the register fields without switching tabs.
            ' When the handle has no data row, drv is Nothing and the fields keep their values.
            ' Any error here is ignored.
            Dim drv As DSHelios.VehicleRow = CType(ViewVehicles.GetDataRow(e.FocusedRowHandle), DSHelios.VehicleRow)
            If drv IsNot Nothing Then FillVehicle(drv)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ViewVehicles_DoubleClick(sender As Object, e As EventArgs) Handles ViewVehicles.DoubleClick
        ' Opens the register tab only once a vehicle has been loaded, so double-clicking an empty
        ' list does nothing.
        If IsNumeric(TxtRID.Text) Then XtraTabControl1.SelectedTabPage = TabRegistro
    End Sub

    ''' <summary>
    ''' Lists the vehicles by the first search field filled (plate, identification, account), or
    ''' all of them, and focuses the vehicle FocusID.
    ''' </summary>
    Private Sub FillVehicles(Optional ByVal FocusID As Integer = 0)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Only the first filled field is used, in the order plate, identification, account.
            ' With both a plate and an account given, the account is ignored.
            If TxtBuscaPlaca.Text.Trim.Length > 0 Then
                GridVehicles.DataSource = DClass.GetVehiclesByPlate(TxtBuscaPlaca.Text.Trim)
            ElseIf TxtBuscaID.Text.Trim.Length > 0 Then
                GridVehicles.DataSource = DClass.GetVehiclesByID(TxtBuscaID.Text.Trim)
            ElseIf IntID(CboBuscaConta.SelectedItem) > 0 Then
                GridVehicles.DataSource = DClass.GetVehiclesByAccountID(IntID(CboBuscaConta.SelectedItem))
            Else
                GridVehicles.DataSource = DClass.GetVehicles()
            End If
            If FocusID > 0 Then
                ' The grid column must be named RepositoryID. A negative handle means the vehicle
                ' is not in the current list, and focus is left as is.
                Dim rh As Integer = ViewVehicles.LocateByValue("RepositoryID", FocusID)
                If rh >= 0 Then ViewVehicles.FocusedRowHandle = rh
            End If
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillAccounts()
        Dim dt As DSHelios.AccountDataTable = DClass.GetAccounts()
        CboConta.Items.Clear()
        CboBuscaConta.Items.Clear()
        ' A failed account load leaves both combos empty, without even the blank first entry.
        If dt Is Nothing Then Exit Sub
        ' The blank first entry lets CboConta show no account and lets CboBuscaConta mean no
        ' account filter. Each combo gets its own BasicClass objects.
        CboConta.Items.Add("")
        CboBuscaConta.Items.Add("")
        For Each rw As DSHelios.AccountRow In dt
            CboConta.Items.Add(New BasicClass(rw.AccountID, rw.Account))
            CboBuscaConta.Items.Add(New BasicClass(rw.AccountID, rw.Account))
        Next
    End Sub

    Private Sub FillVehicle(ByVal drv As DSHelios.VehicleRow)
        ' Clearing first means a column that is null in this row shows blank instead of the
        ' previous vehicle's value.
        LimpaCampos()
        TxtRID.Text = CStr(drv.RepositoryID)
        TxtVeiculo.Text = Campo(drv, "Repository")
        ' The type fills the subtypes and the brand the models, through their SelectedIndexChanged.
        SelectID(CboTipo, drv, "RepositoryTypeID")
        SelectID(CboSubTipo, drv, "SubTypeID")
        SelectID(CboConta, drv, "AccountID")
        SelectID(CboGrupo, drv, "RepositoryGroupID")
        TxtPlaca.Text = Campo(drv, "Plate")
        SelectID(CboTipoPlaca, drv, "PlateTypeID")
        TxtChassi.Text = Campo(drv, "Chassis")
        TxtNumero.Text = Campo(drv, "Number")
        SelectID(CboMarca, drv, "BrandID")
        SelectID(CboModelo, drv, "ModelID")
        TxtAnoFab.Text = Campo(drv, "ManufacturedYear")
        TxtAnoModelo.Text = Campo(drv, "ModelYear")
        SelectID(CboCor, drv, "ColorID")
        SelectID(CboCombustivel, drv, "FuelID")
        ' A null StatusID keeps the default set by LimpaCampos, which is the first status in the
        ' list.
        SelectID(CboSituacao, drv, "StatusID")
        SelectID(CboMotorista, drv, "DriverID")
        ' Country, state and city go in this order because each selection refills the next combo
        ' through its SelectedIndexChanged handler. Each child ID is therefore looked up only
        ' after its list exists.
        SelectID(CboPais, drv, "CountryID")
        SelectID(CboEstado, drv, "StateID")
        SelectID(CboCidade, drv, "CityID")
        TxtAnot.Text = Campo(drv, "Note")
    End Sub

    Private Sub LimpaCampos()
        Try
            ' Emptying TxtRID is what makes the next Gravar insert a vehicle instead of updating
            ' one.
            For Each t As TextBox In New TextBox() {TxtRID, TxtVeiculo, TxtPlaca, TxtChassi, TxtNumero, TxtAnoFab, TxtAnoModelo, TxtAnot}
                t.Text = ""
            Next
            For Each c As ComboBox In New ComboBox() {CboTipo, CboConta, CboGrupo, CboTipoPlaca, CboMarca, CboCor, CboCombustivel, CboMotorista, CboPais}
                c.SelectedIndex = -1
            Next
            ' These lists depend on the combos above, so they are emptied instead of deselected.
            ' Each is refilled once its parent is chosen again.
            CboSubTipo.Items.Clear()
            CboModelo.Items.Clear()
            CboEstado.Items.Clear()
            CboCidade.Items.Clear()
            If CboSituacao.Items.Count > 0 Then CboSituacao.SelectedIndex = 0
            TxtVeiculo.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Fills a combo with the rows of a lookup table (ID in column 0, name in column 1), after an
    ''' empty first entry when FirstEmpty is set.
    ''' </summary>
    Private Sub FillCombo(ByVal cbo As ComboBox, ByVal dt As DataTable, Optional ByVal FirstEmpty As Boolean = True)
        ' The combo is emptied even when the table is Nothing, so a failed lookup leaves no stale
        ' items.
        cbo.Items.Clear()
        If dt Is Nothing Then Exit Sub
        Dim b As New BasicClass
        b.FillDataTable(dt)
        Dim lst As ArrayList = b.Lista(FirstEmpty)
        If lst IsNot Nothing Then cbo.Items.AddRange(lst.ToArray())
    End Sub

    ''' <summary>
    ''' A column of the row as text: "" when the column is null.
    ''' </summary>
    Private Function Campo(ByVal rw As DataRow, ByVal col As String) As String
        ' A null column gives "", so text boxes never receive DBNull. Any other value goes through
        ' CStr; a year of 2015, for example, becomes "2015".
        If rw.IsNull(col) Then Return ""
        Return CStr(rw(col))
    End Function

    ''' <summary>
    ''' The ID of a combo item as the data layer takes it: "" for the empty first entry.
    ''' </summary>
    Private Function ItemID(ByVal item As Object) As String
        ' Each item type keeps its ID in its own property. Any other object, including Nothing,
        ' yields "", which IntID turns into 0.
        If TypeOf item Is BasicClass Then Return CStr(DirectCast(item, BasicClass).ID)
        If TypeOf item Is PaisClass Then Return CStr(DirectCast(item, PaisClass).PAI_ID)
        If TypeOf item Is EstadoClass Then Return CStr(DirectCast(item, EstadoClass).UFB_ID)
        If TypeOf item Is MunicipioClass Then Return CStr(DirectCast(item, MunicipioClass).MUN_ID)
        Return ""
    End Function

    Private Function IntID(ByVal item As Object) As Integer
        Dim s As String = ItemID(item)
        ' "" becomes 0, the value callers treat as nothing selected. Any other string must be
        ' numeric, or CInt throws.
        If s = "" Then Return 0
        Return CInt(s)
    End Function

    Private Sub SelectID(ByVal cbo As ComboBox, ByVal rw As DataRow, ByVal col As String)
        ' A null column leaves the combo as it is, which after LimpaCampos means unselected.
        If Not rw.IsNull(col) Then SelectID(cbo, CInt(rw(col)))
    End Sub

    Private Sub SelectID(ByVal cbo As ComboBox, ByVal ID As Integer)
        ' Items are compared by the string form of their IDs, so ID 7 matches the item whose ID
        ' reads "7". The first match is selected, which also fires SelectedIndexChanged for
        ' dependent combos. No match leaves the selection unchanged.
        For i As Integer = 0 To cbo.Items.Count - 1
            If ItemID(cbo.Items(i)) = CStr(ID) Then
                cbo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

End Class
