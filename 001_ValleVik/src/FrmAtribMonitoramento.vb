''' <summary>
''' Which user monitors which unit. The top grids list the active users and all units; Adicionar
''' links the focused user to the focused unit and Remover deletes the focused attribution. The
''' bottom grid lists every attribution, or only the focused user's when ChkPorUsuario is checked.
''' </summary>
Public Class FrmAtribMonitoramento

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Atribuições de Monitoramento"
    End Sub

    ''' <summary>
    ''' Loads the grids in this order because GetAttributions reads the focused row of the user
    ''' grid, so the users must be bound before the attribution list is built.
    ''' </summary>
    Private Sub FrmAtribMonitoramento_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        GetUsersList()
        GetRepositories()
        GetAttributions()
    End Sub

    ''' <summary>
    ''' Every toolbar button closes the form, whatever its Tag.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnAtualizarUser_Click(sender As Object, e As EventArgs) Handles BtnAtualizarUser.Click
        GetUsersList()
    End Sub

    Private Sub BtnAtualizarRep_Click(sender As Object, e As EventArgs) Handles BtnAtualizarRep.Click
        GetRepositories()
    End Sub

    Private Sub BtnAtualizarAtrib_Click(sender As Object, e As EventArgs) Handles BtnAtualizarAtrib.Click
        GetAttributions()
    End Sub

    Private Sub ChkPorUsuario_CheckedChanged(sender As Object, e As EventArgs) Handles ChkPorUsuario.CheckedChanged
        GetAttributions()
    End Sub

    Private Sub GridViewUser_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewUser.FocusedRowChanged
        ' A new focused user only matters in per-user mode; otherwise the bottom grid already
        ' lists every attribution.
        If ChkPorUsuario.Checked Then GetAttributions()
    End Sub

    Private Sub BtnAdicionar_Click(sender As Object, e As EventArgs) Handles BtnAdicionar.Click
        ' Yes is the default button, so pressing Enter confirms; Remover asks the same question
        ' below.
        If MessageBox.Show(Me, "Confirma esta operação?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            NewAttribution()
        End If
    End Sub

    Private Sub BtnRemover_Click(sender As Object, e As EventArgs) Handles BtnRemover.Click
        If MessageBox.Show(Me, "Confirma esta operação?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo,
                           MessageBoxIcon.Question, MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            DelAttribution()
        End If
    End Sub

    ''' <summary>
    ''' The wait cursor is restored in Finally whether the load works or throws. On failure the grid
    ''' keeps its previous source, and the error is shown only when bShowError is set.
    ''' </summary>
    Private Sub GetUsersList()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Status 1 lists the active users.
            GridControlUser.DataSource = DClass.GetUsersByStatus(1)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUsersList", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub GetRepositories()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' This grid is where NewAttribution takes the focused unit from.
            GridControlRep.DataSource = DClass.GetAllRepositories()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub GetAttributions()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The focused user row is Nothing when the user grid is empty or has no data row
            ' focused; then the full list is shown even with ChkPorUsuario checked.
            Dim Row As DSHelios.UserRow = CType(GridViewUser.GetFocusedDataRow, DSHelios.UserRow)
            If ChkPorUsuario.Checked And Not Row Is Nothing Then
                GridControlAtrib.DataSource = DClass.GetTrackingAttributionsByUser(Row.UserID)
            Else
                GridControlAtrib.DataSource = DClass.GetTrackingAttributions()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetAttributions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The pair added is whatever is focused in the two top grids, not anything in the bottom grid.
    ''' Both IDs are passed to the data layer as strings.
    ''' </summary>
    Private Sub NewAttribution()
        Try
            Dim Row As DSHelios.UserRow = CType(GridViewUser.GetFocusedDataRow, DSHelios.UserRow)
            Dim Row2 As DSHelios.RepositoriesRow = CType(GridViewRep.GetFocusedDataRow, DSHelios.RepositoriesRow)
            If Row Is Nothing Or Row2 Is Nothing Then
                MessageBox.Show(Me, "Selecione um usuário e uma unidade.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' 0 is success; -1 means the data layer already showed the error.
            If DClass.NewTrackingAttribution(CStr(Row.UserID), CStr(Row2.RepositoryID)) = 0 Then
                ' The bottom grid is reloaded only on success, in the mode ChkPorUsuario sets, so
                ' the new attribution shows only if it belongs to the current filter.
                GetAttributions()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Removes the attribution focused in the bottom grid, identified by its user and unit IDs. The
    ''' list is reloaded only when DelTrackingAttribution returns True.
    ''' </summary>
    Private Sub DelAttribution()
        Try
            Dim Row As DSHelios.TrackingAttributionsRow = CType(GridViewAtrib.GetFocusedDataRow, DSHelios.TrackingAttributionsRow)
            If Row Is Nothing Then
                MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If DClass.DelTrackingAttribution(CStr(Row.UserID), Row.RepositoryID) Then
                GetAttributions()
            End If
        Catch ex As Exception
        End Try
    End Sub

End Class
