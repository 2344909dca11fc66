''' <summary>
''' Maintenance screen for users. The grid lists the users of the status chosen in CboStatus, the
''' Registro tab edits the user whose ID is in txtCod and the Grupos tab lists that user's groups.
''' FrmSenha reads txtCod and txtUsr from this window (ModMain.fUsuarios).
''' </summary>
Public Class FrmUsuarios

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Usuários"
    End Sub

    ''' <summary>
    ''' Status IDs are 1 Ativo and 0 Inativo (1 minus the combo index), in CboStatus and CboSituacao.
    ''' </summary>
    Private Sub FrmUsuarios_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' This runs before FillUsers, which asks for status 1 minus this index: index 0 gives
            ' 1 (Ativo), while index -1 would ask for status 2.
            CboStatus.SelectedIndex = 0
            ' Accounts, groups and countries are loaded before the first user is shown, because
            ' SelectID in FillUser can select only items already in the combos.
            FillAccounts()
            FillGroups()
            CboPais.Items.AddRange(New PaisClass().Lista().ToArray())
            ' The empty Catch means a failure in any step skips the remaining steps without a
            ' message.
            FillUsers()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' The Finally block restores the cursor even when the chosen action throws.
            Cursor.Current = Cursors.WaitCursor
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    ' Novo only clears the fields; the empty txtCod then makes the next Gravar
                    ' create a user instead of updating one.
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
        ' The trimmed name is written back, so the length check and the saved value agree: "  ab "
        ' becomes "ab", which has 2 characters and is rejected.
        txtUsr.Text = txtUsr.Text.Trim
        If txtUsr.Text.Length < 3 Then
            MessageBox.Show(Me, "O nome do usuário deve ter ao menos 3 caracteres.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            txtUsr.Focus()
            Exit Sub
        End If
        If CboConta.SelectedIndex = -1 Then
            MessageBox.Show(Me, "Selecione a conta do usuário.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            CboConta.Focus()
            Exit Sub
        End If

        Dim UserID As Integer
        ' CboSituacao index 0 gives "1" (Ativo) and index 1 gives "0" (Inativo).
        Dim StatusID As String = CStr(1 - CboSituacao.SelectedIndex)
        ' The check above guarantees that a selected AccountClass item exists for this cast.
        Dim AccountID As String = CStr(DirectCast(CboConta.SelectedItem, AccountClass).AccountID)

        ' A numeric ID means the loaded user is updated; an empty txtCod, as left by LimpaCampos,
        ' creates a new one.
        If IsNumeric(txtCod.Text) Then
            UserID = CInt(txtCod.Text)
            ' Each address combo goes through ItemID, so an empty selection is sent as "". When
            ' SetUser returns False, the method stops without reloading the list or showing a
            ' message.
            If Not DClass.SetUser(UserID, txtUsr.Text, TxtNome.Text, TxtFone.Text, TxtEndereco.Text, TxtEMail.Text, TxtAnot.Text, StatusID,
                                  ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem), AccountID) Then Exit Sub
        Else
            Dim ret As DataClass.NewItemStruct = DClass.NewUser(txtUsr.Text, TxtNome.Text, TxtFone.Text, TxtEndereco.Text, TxtEMail.Text, TxtAnot.Text, StatusID,
                                                                ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem), AccountID)
            ' A nonzero ErrID stops the method in the same way; otherwise NewID is the new user's
            ' ID, which is used to focus that user in the reloaded grid.
            If ret.ErrID <> 0 Then Exit Sub
            UserID = ret.NewID
        End If

        ' Lists the saved user's status, so the saved user is in the grid and gets the focus.
        CboStatus.SelectedIndex = CboSituacao.SelectedIndex
        ' FillUsers clears the fields, rebinds the grid, locates UserID and loads that user
        ' through FillUser.
        FillUsers(UserID)
        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Excluir()
        ' txtCod holds a number only after FillUser has loaded a user, so this check means a user
        ' is shown.
        If Not IsNumeric(txtCod.Text) Then
            MessageBox.Show(Me, "Selecione um usuário na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' No default button is given here, so Yes is the default answer.
        If MessageBox.Show(Me, "Confirma a exclusão do usuário?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        If DClass.DelUser(CInt(txtCod.Text)) Then
            ' Without an ID, FillUsers focuses the first user of the reloaded list.
            FillUsers()
            MessageBox.Show(Me, "Usuário excluído com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        ' The list is reloaded for the status now chosen in CboStatus. FillUsers first calls
        ' LimpaCampos, so unsaved edits in the fields are lost.
        FillUsers()
    End Sub

    Private Sub ViewUsers_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewUsers.FocusedRowChanged
        Try
            ' FillUser clears the fields before it reads the row, so a handle with no data row
            ' leaves the fields empty.
            FillUser(e.FocusedRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Opens the password dialog for the user shown; FrmSenha reads txtCod and txtUsr. It is shown
    ''' modeless because it disposes itself while closing, which a modal loop does not survive.
    ''' </summary>
    Private Sub BtnSenha_Click(sender As Object, e As EventArgs) Handles BtnSenha.Click
        ' The dialog needs a saved user because it reads the ID from txtCod.
        If Not IsNumeric(txtCod.Text) Then
            MessageBox.Show(Me, "Selecione um usuário na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim frm As New FrmSenha
        frm.Show()
    End Sub

    Private Sub BtnAdicionar_Click(sender As Object, e As EventArgs) Handles BtnAdicionar.Click
        If Not IsNumeric(txtCod.Text) Then
            MessageBox.Show(Me, "Selecione um usuário na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If CboGrupo.SelectedIndex = -1 Then
            MessageBox.Show(Me, "Selecione um grupo.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' NewUserGroup's answer is not checked; the list is reloaded to show the result.
        DClass.NewUserGroup(CInt(txtCod.Text), CInt(CboGrupo.SelectedValue))
        ' The groups list is reloaded whatever NewUserGroup returned.
        FillUserGroups(CInt(txtCod.Text))
    End Sub

    Private Sub BtnRemover_Click(sender As Object, e As EventArgs) Handles BtnRemover.Click
        ' GetFocusedDataRow gives Nothing when no group row is focused, and the check below
        ' catches that case.
        Dim drv As DSHelios.GroupRow = CType(ViewUserGroups.GetFocusedDataRow(), DSHelios.GroupRow)
        If drv Is Nothing Or Not IsNumeric(txtCod.Text) Then
            MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Button2 makes No the default answer.
        If MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req2, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
        ' The groups list is reloaded only when the removal succeeds.
        If DClass.DelUserGroup(CInt(txtCod.Text), drv.GroupID) Then
            FillUserGroups(CInt(txtCod.Text))
        End If
    End Sub

    Private Sub CboPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPais.SelectedIndexChanged
        ' Both dependent lists are emptied, so a state or city from the previous country cannot
        ' stay selected.
        CboEstado.Items.Clear()
        CboCidade.Items.Clear()
        ' A cleared selection (index -1) yields Nothing, so the states stay empty.
        If TypeOf CboPais.SelectedItem Is PaisClass Then
            CboEstado.Items.AddRange(New EstadoClass().Lista(DirectCast(CboPais.SelectedItem, PaisClass).PAI_ID).ToArray())
        End If
    End Sub

    Private Sub CboEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboEstado.SelectedIndexChanged
        ' The same rule applies one level down: a cleared state leaves the city list empty.
        CboCidade.Items.Clear()
        If TypeOf CboEstado.SelectedItem Is EstadoClass Then
            CboCidade.Items.AddRange(New MunicipioClass().Lista(DirectCast(CboEstado.SelectedItem, EstadoClass).UFB_ID).ToArray())
        End If
    End Sub

    ''' <summary>
    ''' Lists the users of the chosen status and focuses the user FocusID, or the first one.
    ''' </summary>
    Private Sub FillUsers(Optional ByVal FocusID As Integer = 0)
        Try
            Cursor.Current = Cursors.WaitCursor
            LimpaCampos()
            ' Index 0 lists status 1 (Ativo) and index 1 lists status 0 (Inativo).
            GridUsers.DataSource = DClass.GetUsersByStatus(1 - CboStatus.SelectedIndex)
            ' Handle 0 is the grid's first data row.
            Dim rh As Integer = 0
            ' When FocusID is not in the list, for example a user saved with another status,
            ' LocateByValue returns an invalid handle, no row is loaded and the fields stay
            ' cleared.
            If FocusID > 0 Then rh = ViewUsers.LocateByValue("UserID", FocusID)
            ' Rebinding keeps the focused handle, which then raises no FocusedRowChanged.
            If ViewUsers.FocusedRowHandle = rh Then FillUser(rh) Else ViewUsers.FocusedRowHandle = rh
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads the user of grid row rh from the service into the fields, and its groups.
    ''' </summary>
    Private Sub FillUser(ByVal rh As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The fields are cleared first, so a failed or empty load never leaves the previous
            ' user's data in them.
            LimpaCampos()
            Dim drv As DSHelios.UserRow = CType(ViewUsers.GetDataRow(rh), DSHelios.UserRow)
            If drv Is Nothing Then Exit Sub

            ' Only UserID is taken from the grid row; every field is filled from the row that
            ' GetUser returns.
            Dim dt As DSHelios.UserDataTable = DClass.GetUser(drv.UserID)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            Dim u As DSHelios.UserRow = dt(0)

            txtCod.Text = CStr(u.UserID)
            txtUsr.Text = u.User
            TxtNome.Text = u.Name
            TxtFone.Text = u.Phone
            TxtEndereco.Text = u.Address
            TxtEMail.Text = u.EMail
            TxtAnot.Text = u.Note
            ' StatusID 1 selects index 0 and StatusID 0 selects index 1; any other value keeps the
            ' index 0 set by LimpaCampos.
            If u.StatusID >= 0 And u.StatusID <= 1 Then CboSituacao.SelectedIndex = 1 - u.StatusID
            ' When no item matches, SelectID leaves CboConta at -1, and Gravar then asks for an
            ' account.
            SelectID(CboConta, u.AccountID)
            ' Each selection fills the next combo through its SelectedIndexChanged.
            If Not u.IsCountryIDNull Then SelectID(CboPais, u.CountryID)
            If Not u.IsStateIDNull Then SelectID(CboEstado, u.StateID)
            If Not u.IsCityIDNull Then SelectID(CboCidade, u.CityID)

            ' The user's groups are loaded last, after all fields are filled.
            FillUserGroups(u.UserID)
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "FillUser", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillUserGroups(ByVal UserID As Integer)
        Try
            GridUserGroups.DataSource = DClass.GetUserGroups(UserID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillAccounts()
        Try
            ' The items are cleared first, so calling this again does not add the accounts twice.
            CboConta.Items.Clear()
            For Each DBAccount As DSHelios.AccountRow In DClass.GetAccounts()
                ' AccountClass items are stored so that ItemID and SelectID can read AccountID
                ' from them.
                CboConta.Items.Add(New AccountClass(DBAccount.AccountID, DBAccount.Account))
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillGroups()
        Try
            ' Because this combo is data-bound, SelectedValue returns the GroupID that
            ' BtnAdicionar sends.
            CboGrupo.DataSource = DClass.GetGroups()
            CboGrupo.DisplayMember = "Group"
            CboGrupo.ValueMember = "GroupID"
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LimpaCampos()
        Try
            txtCod.Text = ""
            txtUsr.Text = ""
            TxtNome.Text = ""
            TxtFone.Text = ""
            TxtEndereco.Text = ""
            TxtEMail.Text = ""
            TxtAnot.Text = ""
            ' Index 0 is Ativo, so a new user starts as active.
            CboSituacao.SelectedIndex = 0
            CboConta.SelectedIndex = -1
            ' Clearing the country raises its handler, which empties the states. The explicit
            ' clears below still matter when the index was already -1, because then no event is
            ' raised.
            CboPais.SelectedIndex = -1
            CboEstado.Items.Clear()
            CboCidade.Items.Clear()
            ' The groups grid is emptied, so a new user shows no groups.
            GridUserGroups.DataSource = Nothing
            txtUsr.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The ID of a combo item as the data layer takes it: "" for the empty first entry.
    ''' </summary>
    Private Function ItemID(ByVal item As Object) As String
        If TypeOf item Is PaisClass Then Return CStr(DirectCast(item, PaisClass).PAI_ID)
        If TypeOf item Is EstadoClass Then Return CStr(DirectCast(item, EstadoClass).UFB_ID)
        If TypeOf item Is MunicipioClass Then Return CStr(DirectCast(item, MunicipioClass).MUN_ID)
        If TypeOf item Is AccountClass Then Return CStr(DirectCast(item, AccountClass).AccountID)
        ' Any other object, including Nothing for an empty selection, gives "".
        Return ""
    End Function

    Private Sub SelectID(ByVal cbo As ComboBox, ByVal ID As Integer)
        For i As Integer = 0 To cbo.Items.Count - 1
            ' IDs are compared as text, so ID 7 matches an item whose ItemID is "7". The first
            ' match wins, and when nothing matches the current selection is kept.
            If ItemID(cbo.Items(i)) = CStr(ID) Then
                cbo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

End Class
