''' <summary>
''' Text macros for the units with a terminal: list, create, edit and delete the macros
''' (GetMacrosTx, GetMacroTx, NewMacroTx, SetMacroTx, DelMacroTx), and send the macro shown to the
''' focused unit of GetRepositoriesWithMdt through its text-message command (class "M").
''' </summary>
Public Class FrmMensagens
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised only by BtnEnviar_Click, once the service has taken the command without an error ID.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Mensagens"
    End Sub

#Region "Form"

    Private Sub FrmMensagens_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' GetMacros catches its own errors, so a failed macro load does not stop the units
            ' from loading.
            GetMacros()
            GetUnits()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmMensagens_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    ' Novo only clears the editor. Nothing reaches the service until Gravar, and
                    ' the empty ID makes that save a new macro.
                    Limpar()
                Case "Gravar"
                    Gravar()
                Case "Excluir"
                    Excluir()
            End Select
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Macros"

    Private Sub GetMacros()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The grid is rebound to a fresh table on each load, so the focused row can change,
            ' and FocusedRowChanged then refills the editor.
            GridMacros.DataSource = DClass.GetMacrosTx
            GridMacros.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetMacros", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewMacros_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewMacros.FocusedRowChanged
        Try
            ' A negative handle means no data row is focused, for example after a reload that
            ' returned no macros, so the editor is cleared.
            If ViewMacros.FocusedRowHandle < 0 Then
                Limpar()
            Else
                ' The macro is read again from the service by its ID, not copied from the grid
                ' cells. Any error on this path is dropped without a message.
                MostraMacro(CInt(ViewMacros.GetRowCellValue(ViewMacros.FocusedRowHandle, colMacroTxID)))
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Shows the macro as the service holds it now.
    ''' </summary>
    Private Sub MostraMacro(ByVal MacroTxID As Integer)
        Try
            Dim dt As DSHelios.MacroTxtDataTable = DClass.GetMacroTx(MacroTxID)
            ' When the ID returns no row, the editor keeps what it showed before.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then
                TxtMacroID.Text = CStr(dt(0).MacroTxID)
                TxtMacro.Text = dt(0).MacroTx
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "MostraMacro", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub Limpar()
        ' An empty ID is what makes the next Gravar create a macro instead of changing one.
        TxtMacroID.Text = ""
        TxtMacro.Text = ""
        TxtMacro.Focus()
    End Sub

    ''' <summary>
    ''' An empty ID creates a new macro; otherwise the shown macro is changed.
    ''' </summary>
    Private Sub Gravar()
        Try
            ' The trimmed text is written back, so the editor shows exactly what gets saved.
            TxtMacro.Text = TxtMacro.Text.Trim
            If TxtMacro.Text.Length = 0 Then
                MessageBox.Show(Me, "Informe o texto da mensagem antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Any non-numeric ID, including an empty one, takes the create path.
            If Not IsNumeric(TxtMacroID.Text) Then
                Dim res As DataClass.NewItemStruct = DClass.NewMacroTx(TxtMacro.Text)
                ' When there is an error ID, the ID box stays empty, so trying again creates the
                ' macro rather than changing it.
                If res.ErrID <> 0 Then Exit Sub
                TxtMacroID.Text = CStr(res.NewID)
            ElseIf Not DClass.SetMacroTx(TxtMacroID.Text, TxtMacro.Text) Then
                Exit Sub
            End If
            ' The ID is taken before GetMacros, because rebinding the grid can fire
            ' FocusedRowChanged and overwrite TxtMacroID with another macro or with nothing.
            Dim id As Integer = CInt(TxtMacroID.Text)
            GetMacros()
            ' The saved macro is focused again in the new list. If the ID is not found, the handle
            ' is negative and FocusedRowChanged clears the editor.
            ViewMacros.FocusedRowHandle = ViewMacros.LocateByValue("MacroTxID", id)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub Excluir()
        Try
            ' Only a macro that has been saved or shown has a numeric ID. A new, unsaved text
            ' cannot be deleted.
            If Not IsNumeric(TxtMacroID.Text) Then
                MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_selecionar, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Any answer other than Yes, including closing the dialog, cancels the delete.
            If MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_excluir_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Exit Sub
            If DClass.DelMacroTx(CInt(TxtMacroID.Text)) Then
                ' The editor is cleared first, so the deleted ID cannot be sent later as a change
                ' by Gravar.
                Limpar()
                GetMacros()
                MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_Excluir_rv1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

#End Region

#Region "Units with a terminal"

    Private Sub BtnAtualizarUnidades_Click(sender As Object, e As System.EventArgs) Handles BtnAtualizarUnidades.Click
        GetUnits()
    End Sub

    Private Sub GetUnits()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Only units that have a terminal are listed here, so messages are offered only to
            ' them.
            GridUnidades.DataSource = DClass.GetRepositoriesWithMdt
            GridUnidades.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnits", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' The text goes as the first parameter of the unit's text-message command (class "M").
    ''' </summary>
    Private Sub BtnEnviar_Click(sender As Object, e As System.EventArgs) Handles BtnEnviar.Click
        Try
            ' A negative handle means no unit row is focused.
            If ViewUnidades.FocusedRowHandle < 0 Then
                MessageBox.Show(Me, "Selecione uma unidade antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The text sent is whatever the editor shows, even when it has not been saved as a
            ' macro.
            If TxtMacro.Text.Trim = "" Then
                MessageBox.Show(Me, "Informe o texto da mensagem antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The focused grid row is used as a typed UnitsListRow for its RepositoryID, UnitID
            ' and name.
            Dim unit As DSHelios.UnitsListRow = CType(ViewUnidades.GetDataRow(ViewUnidades.FocusedRowHandle), DSHelios.UnitsListRow)
            Dim cmd As DSHelios.RepositoryCommandsRow = Nothing
            Dim dtc As DSHelios.RepositoryCommandsDataTable = DClass.GetRepositoryCommands(unit.RepositoryID)
            ' The unit's command list is searched for the first command of class "M". If the list
            ' is Nothing or has none, the message below is shown.
            If dtc IsNot Nothing Then cmd = dtc.FirstOrDefault(Function(c) c.CmdClass = "M")
            If cmd Is Nothing Then
                MessageBox.Show(Me, "A unidade selecionada não possui comando de mensagem.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The default button is No, so pressing Enter on the dialog does not send.
            If MessageBox.Show(Me, "Confirma envio dessa mensagem?", "Pedido de Confirmação",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub
            ' The command is addressed by the command's CmdID and the unit's UnitID, not its
            ' RepositoryID. The text is sent trimmed.
            Dim nis As DataClass.NewItemStruct = DClass.NewCommand(cmd.CmdID, unit.UnitID, "", TxtMacro.Text.Trim)
            ' On a non-zero ErrID this handler shows nothing.
            If nis.ErrID = 0 Then RaiseEvent ShowWindowPanel(String.Format("Mensagem enviada à unidade {0}.", unit.Repository))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviar_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
