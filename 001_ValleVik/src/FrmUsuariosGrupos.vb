''' <summary>
''' Maintenance screen for user groups. The grid lists the groups, the Registro tab edits the group
''' whose ID is in TxtID and the Direitos tab grants and revokes that group's rights. The right
''' IDs are the codes that DataClass.UserRight tests ("201" opens users, and so on).
''' </summary>
Public Class FrmUsuariosGrupos

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Grupos de Usuários"
    End Sub

    Private Sub FrmUsuariosGrupos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The list of all rights does not depend on the group, so it is bound once when the
            ' form loads.
            GridRights.DataSource = DClass.GetRights()
            ' FillGroups focuses and loads the first group.
            FillGroups()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Cursor.Current = Cursors.WaitCursor
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    ' Novo only clears the fields; the empty TxtID then makes the next Gravar
                    ' create a group.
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
        ' The trimmed name is written back before the check, so "  ab" becomes "ab" and is
        ' rejected for having fewer than 3 characters.
        TxtGrupo.Text = TxtGrupo.Text.Trim
        If TxtGrupo.TextLength < 3 Then
            MessageBox.Show(Me, My.Resources.Resource.frmContas_gravar_contas_req_conta, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            TxtGrupo.Focus()
            Exit Sub
        End If

        Dim GroupID As Integer
        ' A numeric ID means the loaded group is updated; an empty TxtID creates a new one.
        If IsNumeric(TxtID.Text) Then
            GroupID = CInt(TxtID.Text)
            ' SetGroup takes the ID as a string. When it returns False, the method stops without
            ' reloading the list or showing a message.
            If Not DClass.SetGroup(CStr(GroupID), TxtGrupo.Text, TxtDescricao.Text, TxtTipo.Text) Then Exit Sub
        Else
            Dim ret As DataClass.NewItemStruct = DClass.NewGroup(TxtGrupo.Text, TxtDescricao.Text, TxtTipo.Text)
            ' A nonzero ErrID stops the method; otherwise NewID is used to focus the new group
            ' after the reload.
            If ret.ErrID <> 0 Then Exit Sub
            GroupID = ret.NewID
        End If

        ' The list is rebuilt and the saved group is focused and loaded again.
        FillGroups(GroupID)
        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Excluir()
        If Not IsNumeric(TxtID.Text) Then
            MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas_select, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' After a successful delete the list is reloaded with its first group focused.
        If DClass.DelGroup(CInt(TxtID.Text)) Then
            FillGroups()
            MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        FillGroups()
    End Sub

    Private Sub ViewGroups_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewGroups.FocusedRowChanged
        Try
            FillGroup(e.FocusedRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Grants the right focused in the list of all rights to the group shown.
    ''' </summary>
    Private Sub BtnAdicionar_Click(sender As Object, e As EventArgs) Handles BtnAdicionar.Click
        ' The right comes from the list of all rights; the group is checked first, then the
        ' focused right.
        Dim drv As DSHelios.RightsRow = CType(ViewRights.GetFocusedDataRow(), DSHelios.RightsRow)
        If Not IsNumeric(TxtID.Text) Then
            MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas_select, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If drv Is Nothing Then
            MessageBox.Show(Me, "Selecione um direito na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' The group's rights list is reloaded only when the grant succeeds.
        If DClass.NewGroupRight(CInt(TxtID.Text), drv.RightID) Then
            FillGroupRights(CInt(TxtID.Text))
        End If
    End Sub

    Private Sub BtnRemover_Click(sender As Object, e As EventArgs) Handles BtnRemover.Click
        ' Here the right comes from the group's own rights grid, not from the list of all rights.
        Dim drv As DSHelios.RightsRow = CType(ViewGroupRights.GetFocusedDataRow(), DSHelios.RightsRow)
        If drv Is Nothing Or Not IsNumeric(TxtID.Text) Then
            MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            Exit Sub
        End If
        ' Button2 makes No the default answer.
        If MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req2, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
        If DClass.DelGroupRight(CInt(TxtID.Text), drv.RightID) Then
            FillGroupRights(CInt(TxtID.Text))
        End If
    End Sub

    ''' <summary>
    ''' Lists the groups and focuses the group FocusID, or the first one.
    ''' </summary>
    Private Sub FillGroups(Optional ByVal FocusID As Integer = 0)
        Try
            Cursor.Current = Cursors.WaitCursor
            LimpaCampos()
            GridGroups.DataSource = DClass.GetGroups()
            Dim rh As Integer = 0
            ' As on the users screen, an ID that is not found gives an invalid handle and leaves
            ' the fields cleared.
            If FocusID > 0 Then rh = ViewGroups.LocateByValue("GroupID", FocusID)
            ' Rebinding keeps the focused handle, which then raises no FocusedRowChanged.
            If ViewGroups.FocusedRowHandle = rh Then FillGroup(rh) Else ViewGroups.FocusedRowHandle = rh
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Loads the group of grid row rh from the service into the fields, and its rights.
    ''' </summary>
    Private Sub FillGroup(ByVal rh As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The fields are cleared first, so a failed load leaves nothing of the previous group.
            LimpaCampos()
            Dim drv As DSHelios.GroupRow = CType(ViewGroups.GetDataRow(rh), DSHelios.GroupRow)
            If drv Is Nothing Then Exit Sub

            ' Only GroupID is taken from the grid row; the fields are filled from the row that
            ' GetGroup returns.
            Dim dt As DSHelios.GroupDataTable = DClass.GetGroup(drv.GroupID)
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            Dim g As DSHelios.GroupRow = dt(0)

            TxtID.Text = CStr(g.GroupID)
            TxtGrupo.Text = g.Group
            TxtDescricao.Text = g.Description
            TxtTipo.Text = g.Type
            ' The group's rights are loaded last, after the fields are filled.
            FillGroupRights(g.GroupID)
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "FillGroup", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillGroupRights(ByVal GroupID As Integer)
        Try
            GridGroupRights.DataSource = DClass.GetGroupRights(GroupID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LimpaCampos()
        Try
            TxtID.Text = ""
            TxtGrupo.Text = ""
            TxtDescricao.Text = ""
            TxtTipo.Text = ""
            ' The rights grid is emptied, so a new group shows no rights until it is saved and
            ' loaded.
            GridGroupRights.DataSource = Nothing
            TxtGrupo.Focus()
        Catch ex As Exception
        End Try
    End Sub

End Class
