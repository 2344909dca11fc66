''' <summary>
''' Maintenance screen for accounts. The grid lists the accounts, the Registro tab edits the
''' account whose ID is in TxtID, and the Unidades and Veículos tabs list what belongs to it.
''' Units move between accounts through FrmContasTransfer, whose events refresh the lists.
''' </summary>
Public Class FrmContas

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Contas"
    End Sub

    ''' <summary>
    ''' The status combo is bound before FillAccounts, so FillAccount can select a StatusID by
    ''' value. Countries are loaded once here; the state and city lists follow the selected country.
    ''' </summary>
    Private Sub FrmContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            CboSituacao.DataSource = DClass.GetAccountsStatus()
            CboSituacao.DisplayMember = "AccountStatus"
            CboSituacao.ValueMember = "AccountStatusID"
            CboPais.Items.AddRange(New PaisClass().Lista().ToArray())
            FillAccounts()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' The wait cursor covers every toolbar action and is restored in Finally even when
            ' Gravar or Excluir throws.
            Cursor.Current = Cursors.WaitCursor
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    ' Clearing the fields also empties TxtID, and that is what makes the next
                    ' Gravar create an account instead of updating one.
                    LimpaCampos()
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
        ' The name is trimmed in the box itself before the length check, so "  ab " becomes "ab",
        ' counts as 2 characters, and is refused.
        TxtConta.Text = TxtConta.Text.Trim
        If TxtConta.TextLength < 3 Then
            MessageBox.Show(Me, "O nome da conta deve ter ao menos 3 caracteres.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtConta.Focus()
            Exit Sub
        End If

        Dim AccountID As Integer
        ' The status travels as a string taken from the combo's ValueMember, AccountStatusID.
        Dim StatusID As String = CStr(CboSituacao.SelectedValue)
        ' A numeric ID means the loaded account is updated; an empty TxtID creates a new one.
        If IsNumeric(TxtID.Text) Then
            AccountID = CInt(TxtID.Text)
            ' A False result ends here, with no reload and no confirmation message.
            If Not DClass.SetAccount(CStr(AccountID), TxtConta.Text, TxtRegistro.Text, TxtNome.Text, TxtEMail.Text, TxtFones.Text, TxtEndereco.Text, TxtBairro.Text, TxtCEP.Text, TxtAnot.Text, StatusID,
                                     ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem)) Then Exit Sub
        Else
            Dim ret As DataClass.NewItemStruct = DClass.NewAccount(TxtConta.Text, TxtRegistro.Text, TxtNome.Text, TxtEMail.Text, TxtFones.Text, TxtEndereco.Text, TxtBairro.Text, TxtCEP.Text, TxtAnot.Text, StatusID,
                                                                   ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem))
            ' A nonzero ErrID stops the same way; otherwise NewID is the created account, which
            ' the reload below focuses.
            If ret.ErrID <> 0 Then Exit Sub
            AccountID = ret.NewID
        End If

        ' The reload focuses the saved account, so the fields show the values as they were stored.
        FillAccounts(AccountID)
        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Excluir()
        If Not IsNumeric(TxtID.Text) Then
            MessageBox.Show(Me, "Selecione uma conta na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show(Me, "Confirma a exclusão da conta?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' Only a True result reloads the list, which then focuses the first account because the
        ' deleted one is gone.
        If DClass.DelAccount(CInt(TxtID.Text)) Then
            FillAccounts()
            MessageBox.Show(Me, "Conta excluída com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        FillAccounts()
    End Sub

    Private Sub ViewAccounts_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewAccounts.FocusedRowChanged
        Try
            ' The new handle is taken from the event arguments; FillAccount leaves the fields
            ' cleared when that handle has no data row.
            FillAccount(e.FocusedRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the transfer window. Each unit it moves raises AddUnit for the target account and
    ''' RemoveUnit for the source; the lists here are reloaded when either is the account shown.
    ''' </summary>
    Private Sub BtnTransferir_Click(sender As Object, e As EventArgs) Handles BtnTransferir.Click
        Dim frm As New FrmContasTransfer
        ' The lambdas drop the unit arguments because UnitsChanged only needs the account ID.
        AddHandler frm.AddUnit, Sub(AccountID As Integer, UnitID As String, Unit As String) UnitsChanged(AccountID)
        AddHandler frm.RemoveUnit, Sub(AccountID As Integer, UnitID As String) UnitsChanged(AccountID)
        ' The events fire while the modal window is still open, so the unit lists here update
        ' during the transfer.
        frm.ShowDialog()
    End Sub

    ''' <summary>
    ''' Reacts only when the changed account is the one in TxtID. It does nothing when no account is
    ''' loaded, and reloads the vehicle grid as well as the unit grid.
    ''' </summary>
    Private Sub UnitsChanged(ByVal AccountID As Integer)
        If IsNumeric(TxtID.Text) AndAlso CInt(TxtID.Text) = AccountID Then
            FillUnits(AccountID)
        End If
    End Sub

    Private Sub CboPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPais.SelectedIndexChanged
        ' Both dependent lists are emptied before the states are refilled, so no city from the
        ' previous state remains.
        CboEstado.Items.Clear()
        CboCidade.Items.Clear()
        ' The TypeOf test also covers the cleared combo, where SelectedItem is Nothing.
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

    ''' <summary>
    ''' Lists the accounts and focuses the account FocusID, or the first one.
    ''' </summary>
    Private Sub FillAccounts(Optional ByVal FocusID As Integer = 0)
        Try
            ' The fields are cleared first, so they stay empty when the list comes back empty.
            Cursor.Current = Cursors.WaitCursor
            LimpaCampos()
            GridAccounts.DataSource = DClass.GetAccounts()
            ' Handle 0 is the first row, which is focused when no FocusID is given.
            Dim rh As Integer = 0
            If FocusID > 0 Then rh = ViewAccounts.LocateByValue("AccountID", FocusID)
            ' Rebinding keeps the focused handle, which then raises no FocusedRowChanged.
            If ViewAccounts.FocusedRowHandle = rh Then FillAccount(rh) Else ViewAccounts.FocusedRowHandle = rh
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills the fields from grid row rh, as GetAccounts returned it, and lists the account's units
    ''' and vehicles.
    ''' </summary>
    Private Sub FillAccount(ByVal rh As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            LimpaCampos()
            ' GetDataRow returns Nothing for a handle without a data row, such as an empty grid;
            ' the fields then stay cleared.
            Dim drv As DSHelios.AccountRow = CType(ViewAccounts.GetDataRow(rh), DSHelios.AccountRow)
            If drv Is Nothing Then Exit Sub

            TxtID.Text = CStr(drv.AccountID)
            TxtConta.Text = drv.Account
            TxtRegistro.Text = drv.Registration
            TxtNome.Text = drv.Name
            TxtEMail.Text = drv.EMail
            TxtFones.Text = drv.Phones
            TxtEndereco.Text = drv.Address
            TxtBairro.Text = drv.Neighborhood
            TxtCEP.Text = drv.ZipCode
            TxtAnot.Text = drv.Notes
            ' Selecting by value works because the combo was bound with ValueMember
            ' AccountStatusID in Load.
            CboSituacao.SelectedValue = drv.StatusID
            ' Each selection fills the next combo through its SelectedIndexChanged.
            If Not drv.IsCountryIDNull Then SelectID(CboPais, drv.CountryID)
            ' SelectID can find StateID only because selecting the country just filled CboEstado.
            ' When the country is null, the list stays empty and no state or city is selected.
            If Not drv.IsStateIDNull Then SelectID(CboEstado, drv.StateID)
            If Not drv.IsCityIDNull Then SelectID(CboCidade, drv.CityID)

            FillUnits(drv.AccountID)
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "FillAccount", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillUnits(ByVal AccountID As Integer)
        Try
            ' Units and vehicles are always loaded together for the same account.
            GridUnits.DataSource = DClass.GetAllRepositoriesByAccount(AccountID)
            GridVehicles.DataSource = DClass.GetVehiclesByAccountID(AccountID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LimpaCampos()
        Try
            TxtID.Text = ""
            TxtConta.Text = ""
            TxtRegistro.Text = ""
            TxtNome.Text = ""
            TxtEMail.Text = ""
            TxtFones.Text = ""
            TxtEndereco.Text = ""
            TxtBairro.Text = ""
            TxtCEP.Text = ""
            TxtAnot.Text = ""
            ' The status is reset to its first entry rather than left blank, so a new account gets
            ' that status unless the user changes it.
            If CboSituacao.Items.Count > 0 Then CboSituacao.SelectedIndex = 0
            ' Index -1 clears the country, and the state and city lists are emptied explicitly
            ' right after.
            CboPais.SelectedIndex = -1
            CboEstado.Items.Clear()
            CboCidade.Items.Clear()
            GridUnits.DataSource = Nothing
            GridVehicles.DataSource = Nothing
            TxtConta.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The ID of a location combo item as the data layer takes it: "" for the empty first entry.
    ''' </summary>
    Private Function ItemID(ByVal item As Object) As String
        ' Example: a MunicipioClass whose MUN_ID is 42 gives "42"; Nothing, or an item of any
        ' other type, gives "".
        If TypeOf item Is PaisClass Then Return CStr(DirectCast(item, PaisClass).PAI_ID)
        If TypeOf item Is EstadoClass Then Return CStr(DirectCast(item, EstadoClass).UFB_ID)
        If TypeOf item Is MunicipioClass Then Return CStr(DirectCast(item, MunicipioClass).MUN_ID)
        Return ""
    End Function

    ''' <summary>
    ''' IDs are compared as strings through ItemID, so ID 5 matches only an item that yields "5".
    ''' When nothing matches, the current selection is left unchanged.
    ''' </summary>
    Private Sub SelectID(ByVal cbo As ComboBox, ByVal ID As Integer)
        For i As Integer = 0 To cbo.Items.Count - 1
            If ItemID(cbo.Items(i)) = CStr(ID) Then
                cbo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

End Class
