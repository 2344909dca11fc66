''' <summary>
''' Modal maintenance of the system's places: countries, the states of the focused country and
''' the cities of the focused state. Each list has its own fields and Novo/Salvar/Excluir buttons;
''' an empty ID field means the next save creates a new item.
''' </summary>
Public Class FrmLocalidades

    Public Sub New()
        InitializeComponent()
        Me.Text = "Localidades"
    End Sub

    Private Sub FrmLocalidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Filling the countries starts a cascade: FillCountries reaches FillCountry, which calls
        ' FillStates, then FillState, FillCities and FillCity, so all three lists and their fields
        ' follow the first country.
        FillCountries()
    End Sub

    Private Sub BtnFechar_Click(sender As Object, e As EventArgs) Handles BtnFechar.Click
        Me.Close()
    End Sub

#Region "Países"

    Private Sub ViewPaises_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewPaises.FocusedRowChanged
        ' Each focus change reloads the country fields and, through FillStates, the states and
        ' cities below it.
        FillCountry(e.FocusedRowHandle)
    End Sub

    Private Sub BtnPaisNovo_Click(sender As Object, e As EventArgs) Handles BtnPaisNovo.Click
        ' An empty ID is what makes the next save call NewCountry instead of SetCountry.
        TxtPaisID.Text = ""
        TxtPais.Text = ""
        TxtPaisSigla.Text = ""
        ' With TxtPaisID empty, FillStates unbinds the states grid, which in turn clears the state
        ' fields and the city list.
        FillStates()
        TxtPais.Focus()
    End Sub

    Private Sub BtnPaisGravar_Click(sender As Object, e As EventArgs) Handles BtnPaisGravar.Click
        Try
            ' The trimmed name is written back so the box shows exactly what is saved; the code is
            ' trimmed only in the call.
            TxtPais.Text = TxtPais.Text.Trim
            If TxtPais.Text = "" Then
                MessageBox.Show(Me, "Informe o nome do país.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtPais.Focus()
                Exit Sub
            End If
            Dim CountryID As Integer
            ' A numeric ID means an existing country to update; an empty or non-numeric one means
            ' a new country.
            If IsNumeric(TxtPaisID.Text) Then
                CountryID = CInt(TxtPaisID.Text)
                ' On False nothing is refreshed and no success message shows.
                If Not DClass.SetCountry(CountryID, TxtPais.Text, TxtPaisSigla.Text.Trim) Then Exit Sub
            Else
                Dim ret As DataClass.NewItemStruct = DClass.NewCountry(TxtPais.Text, TxtPaisSigla.Text.Trim)
                ' A nonzero ErrID is a failed insert; NewID is read only when ErrID is 0.
                If ret.ErrID <> 0 Then Exit Sub
                CountryID = ret.NewID
            End If
            ' Refocusing the saved country reloads its fields from the list; for a new country
            ' with NewID 12, LocateByValue finds the row whose CountryID is 12 and focuses it, so
            ' TxtPaisID holds 12 and a further save updates it instead of inserting again.
            FillCountries(CountryID)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnPaisGravar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub BtnPaisExcluir_Click(sender As Object, e As EventArgs) Handles BtnPaisExcluir.Click
        Try
            If Not IsNumeric(TxtPaisID.Text) Then
                MessageBox.Show(Me, "Selecione um país na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show(Me, "Confirma a exclusão do país?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' No ID is passed, so after a deletion the first country is focused.
            If DClass.DelCountry(CInt(TxtPaisID.Text)) Then FillCountries()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnPaisExcluir_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the countries and focuses the country FocusID, or the first one.
    ''' </summary>
    Private Sub FillCountries(Optional ByVal FocusID As Integer = 0)
        Try
            GridPaises.DataSource = DClass.GetCountries()
            ' Handle 0 is the first row, used when no ID is given.
            Dim rh As Integer = 0
            ' LocateByValue searches the CountryID column of the freshly bound list.
            If FocusID > 0 Then rh = ViewPaises.LocateByValue("CountryID", FocusID)
            ' Rebinding keeps the focused handle, which then raises no FocusedRowChanged.
            If ViewPaises.FocusedRowHandle = rh Then FillCountry(rh) Else ViewPaises.FocusedRowHandle = rh
            ' An empty list may leave the focus check without a call to FillCountry; -1 gives no
            ' data row, so the fields are cleared and the states unbound, as after deleting the
            ' last country.
            If ViewPaises.DataRowCount = 0 Then FillCountry(-1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillCountry(ByVal rh As Integer)
        Try
            ' For a handle with no data row GetDataRow returns Nothing and CType keeps Nothing,
            ' which the check below handles.
            Dim drv As DSHelios.CountryRow = CType(ViewPaises.GetDataRow(rh), DSHelios.CountryRow)
            ' Clearing first keeps the previous country's values from lingering when no row is
            ' found.
            TxtPaisID.Text = ""
            TxtPais.Text = ""
            TxtPaisSigla.Text = ""
            If Not drv Is Nothing Then
                TxtPaisID.Text = CStr(drv.CountryID)
                TxtPais.Text = drv.Country
                TxtPaisSigla.Text = drv.CountryCode
            End If
            ' FillStates reads TxtPaisID, so it must run after the ID box has been filled or
            ' cleared above.
            FillStates()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Estados"

    Private Sub ViewEstados_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewEstados.FocusedRowChanged
        ' A state focus change reloads the state fields and, through FillCities, its cities.
        FillState(e.FocusedRowHandle)
    End Sub

    Private Sub BtnEstadoNovo_Click(sender As Object, e As EventArgs) Handles BtnEstadoNovo.Click
        TxtEstadoID.Text = ""
        TxtEstado.Text = ""
        TxtEstadoSigla.Text = ""
        ' The country stays selected, so the new state is created under it; with TxtEstadoID empty
        ' the city list is unbound.
        FillCities()
        TxtEstado.Focus()
    End Sub

    Private Sub BtnEstadoGravar_Click(sender As Object, e As EventArgs) Handles BtnEstadoGravar.Click
        Try
            ' A state needs a saved country: after the country's Novo, TxtPaisID is empty and
            ' saving is refused.
            If Not IsNumeric(TxtPaisID.Text) Then
                MessageBox.Show(Me, "Selecione um país na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            TxtEstado.Text = TxtEstado.Text.Trim
            If TxtEstado.Text = "" Then
                MessageBox.Show(Me, "Informe o nome do estado.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtEstado.Focus()
                Exit Sub
            End If
            Dim StateID As Integer
            If IsNumeric(TxtEstadoID.Text) Then
                StateID = CInt(TxtEstadoID.Text)
                ' The focused country's ID is sent along with the state's.
                If Not DClass.SetState(CInt(TxtPaisID.Text), StateID, TxtEstado.Text, TxtEstadoSigla.Text.Trim) Then Exit Sub
            Else
                Dim ret As DataClass.NewItemStruct = DClass.NewState(CInt(TxtPaisID.Text), TxtEstado.Text, TxtEstadoSigla.Text.Trim)
                If ret.ErrID <> 0 Then Exit Sub
                StateID = ret.NewID
            End If
            ' Relisting the focused country's states and refocusing the saved one reloads its
            ' fields and cities.
            FillStates(StateID)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEstadoGravar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub BtnEstadoExcluir_Click(sender As Object, e As EventArgs) Handles BtnEstadoExcluir.Click
        Try
            If Not IsNumeric(TxtEstadoID.Text) Then
                MessageBox.Show(Me, "Selecione um estado na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show(Me, "Confirma a exclusão do estado?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' After a deletion the first state of the same country is focused.
            If DClass.DelState(CInt(TxtEstadoID.Text)) Then FillStates()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEstadoExcluir_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the states of the country in TxtPaisID (none when it is empty) and focuses the state
    ''' FocusID, or the first one.
    ''' </summary>
    Private Sub FillStates(Optional ByVal FocusID As Integer = 0)
        Try
            If IsNumeric(TxtPaisID.Text) Then
                GridEstados.DataSource = DClass.GetStatesByCountry(CInt(TxtPaisID.Text))
            Else
                GridEstados.DataSource = Nothing
            End If
            Dim rh As Integer = 0
            If FocusID > 0 Then rh = ViewEstados.LocateByValue("StateID", FocusID)
            ' The same pattern as FillCountries: a direct call when the handle is unchanged, the
            ' focus event otherwise.
            If ViewEstados.FocusedRowHandle = rh Then FillState(rh) Else ViewEstados.FocusedRowHandle = rh
            ' With no states, FillState(-1) clears the state fields and so the cities too.
            If ViewEstados.DataRowCount = 0 Then FillState(-1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillState(ByVal rh As Integer)
        Try
            ' A handle without a data row leaves drv as Nothing, and the fields stay cleared.
            Dim drv As DSHelios.StateRow = CType(ViewEstados.GetDataRow(rh), DSHelios.StateRow)
            TxtEstadoID.Text = ""
            TxtEstado.Text = ""
            TxtEstadoSigla.Text = ""
            If Not drv Is Nothing Then
                TxtEstadoID.Text = CStr(drv.StateID)
                TxtEstado.Text = drv.State
                TxtEstadoSigla.Text = drv.StateCode
            End If
            ' FillCities reads TxtEstadoID, so it has to follow the ID assignment above.
            FillCities()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Cidades"

    Private Sub ViewCidades_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewCidades.FocusedRowChanged
        ' Only the city fields change here; cities are the last level.
        FillCity(e.FocusedRowHandle)
    End Sub

    Private Sub BtnCidadeNovo_Click(sender As Object, e As EventArgs) Handles BtnCidadeNovo.Click
        TxtCidadeID.Text = ""
        TxtCidade.Text = ""
        ' The state stays selected, so the next save adds the city to it; cities have no code
        ' field to clear.
        TxtCidade.Focus()
    End Sub

    Private Sub BtnCidadeGravar_Click(sender As Object, e As EventArgs) Handles BtnCidadeGravar.Click
        Try
            ' A city needs a saved state; an empty TxtEstadoID, as after the state's Novo, refuses
            ' the save.
            If Not IsNumeric(TxtEstadoID.Text) Then
                MessageBox.Show(Me, "Selecione um estado na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            TxtCidade.Text = TxtCidade.Text.Trim
            If TxtCidade.Text = "" Then
                MessageBox.Show(Me, "Informe o nome da cidade.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                TxtCidade.Focus()
                Exit Sub
            End If
            Dim CityID As Integer
            If IsNumeric(TxtCidadeID.Text) Then
                CityID = CInt(TxtCidadeID.Text)
                ' SetCity receives the focused state's ID together with the city's.
                If Not DClass.SetCity(CInt(TxtEstadoID.Text), CityID, TxtCidade.Text) Then Exit Sub
            Else
                Dim ret As DataClass.NewItemStruct = DClass.NewCity(CInt(TxtEstadoID.Text), TxtCidade.Text)
                ' A nonzero ErrID stops here with no refresh or message.
                If ret.ErrID <> 0 Then Exit Sub
                CityID = ret.NewID
            End If
            ' Refocusing the saved city reloads TxtCidadeID from the list, so a further save of a
            ' new city updates it instead of inserting again.
            FillCities(CityID)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnCidadeGravar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    Private Sub BtnCidadeExcluir_Click(sender As Object, e As EventArgs) Handles BtnCidadeExcluir.Click
        Try
            If Not IsNumeric(TxtCidadeID.Text) Then
                MessageBox.Show(Me, "Selecione uma cidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            If MessageBox.Show(Me, "Confirma a exclusão da cidade?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            ' After a deletion the first city of the same state is focused.
            If DClass.DelCity(CInt(TxtCidadeID.Text)) Then FillCities()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnCidadeExcluir_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Lists the cities of the state in TxtEstadoID (none when it is empty) and focuses the city
    ''' FocusID, or the first one.
    ''' </summary>
    Private Sub FillCities(Optional ByVal FocusID As Integer = 0)
        Try
            If IsNumeric(TxtEstadoID.Text) Then
                GridCidades.DataSource = DClass.GetCitiesByState(CInt(TxtEstadoID.Text))
            Else
                GridCidades.DataSource = Nothing
            End If
            Dim rh As Integer = 0
            If FocusID > 0 Then rh = ViewCidades.LocateByValue("CityID", FocusID)
            If ViewCidades.FocusedRowHandle = rh Then FillCity(rh) Else ViewCidades.FocusedRowHandle = rh
            ' With no cities, FillCity(-1) clears both city fields.
            If ViewCidades.DataRowCount = 0 Then FillCity(-1)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillCity(ByVal rh As Integer)
        Try
            Dim drv As DSHelios.CityRow = CType(ViewCidades.GetDataRow(rh), DSHelios.CityRow)
            ' Cleared first, so a handle with no data row leaves both boxes empty.
            TxtCidadeID.Text = ""
            TxtCidade.Text = ""
            If Not drv Is Nothing Then
                TxtCidadeID.Text = CStr(drv.CityID)
                TxtCidade.Text = drv.City
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
