''' <summary>
''' Commands to the units: pick a unit (GetRepositories), one of its commands
''' (GetRepositoryCommands) and its parameters (Par1..Par10, separated by ";", and an optional
''' schedule), and send it (NewCommand). The queue (GetCommandsQueue) is listed below and follows
''' the commands and replies of the live feed (DClass.NewCommandReceived, raised on the feed's
''' worker thread).
''' </summary>
Public Class FrmComandos
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised with a status text after a command is accepted; the host decides how to display it.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' Same signature as OnCommandReceived, so that handler can post itself to the UI thread
    ''' through BeginInvoke.
    ''' </summary>
    Private Delegate Sub UpdateGridControlCallBack(ByVal dr As DSHelios.CommandsRow)

    ''' <summary>
    ''' Queue table bound once to GridFila and then changed in place by GetCommandsQueue and the
    ''' live updates. It is Nothing until the first queue load.
    ''' </summary>
    Private dtq As DSHelios.CommandsDataTable

    Public Sub New()
        InitializeComponent()
        Me.Text = "Comandos"
    End Sub

#Region "Form"

    ''' <summary>
    ''' Loaded once shown, when the unit grid has its focused row, so the commands listed are the
    ''' focused unit's.
    ''' </summary>
    Private Sub FrmComandos_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try
            ' The schedule picker starts at the current time and stays disabled until ChkAgendar
            ' is checked.
            DateAgendamento.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateAgendamento.EditValue = Now
            DateAgendamento.Enabled = False
            GetRepositories()
            GetCommandsQueue()
            ' The feed handler is attached only after the first queue load has created dtq, which
            ' UpdateGridControl needs.
            AddHandler DClass.NewCommandReceived, AddressOf OnCommandReceived
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmComandos_Shown", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmComandos_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Detached on closing so the feed no longer posts rows to a closed form; the AddressOf
            ' delegate matches the one added in Shown.
            RemoveHandler DClass.NewCommandReceived, AddressOf OnCommandReceived
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Only the button tagged "Sair" has an action.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Units and commands"

    Private Sub BtnAtualizarUnidades_Click(sender As Object, e As System.EventArgs) Handles BtnAtualizarUnidades.Click
        GetRepositories()
    End Sub

    Private Sub GetRepositories()
        Try
            Cursor.Current = Cursors.WaitCursor
            GridUnidades.DataSource = DClass.GetRepositories
            GridUnidades.RefreshDataSource()
            ' The unit list was just rebound and the focused unit may have changed or gone, so the
            ' command list is rebuilt with it.
            GetRepositoryCommands()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewUnidades_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewUnidades.FocusedRowChanged
        GetRepositoryCommands()
    End Sub

    ''' <summary>
    ''' Lists the commands of the focused unit; with no unit the list is emptied.
    ''' </summary>
    Private Sub GetRepositoryCommands()
        Try
            If ViewUnidades.FocusedRowHandle < 0 Then
                GridComandos.DataSource = Nothing
            Else
                ' The RepositoryID cell of the focused unit row decides which commands are listed.
                GridComandos.DataSource = DClass.GetRepositoryCommands(CInt(ViewUnidades.GetRowCellValue(ViewUnidades.FocusedRowHandle, colRepositoryID)))
            End If
            GridComandos.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositoryCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ChkAgendar_CheckedChanged(sender As Object, e As System.EventArgs) Handles ChkAgendar.CheckedChanged
        DateAgendamento.Enabled = ChkAgendar.Checked
    End Sub

    Private Sub BtnEnviar_Click(sender As Object, e As System.EventArgs) Handles BtnEnviar.Click
        EnviarComando()
    End Sub

    ''' <summary>
    ''' A unit and a command must both be focused, but the CmdID and UnitID sent both come from the
    ''' command row. The unit grid only decides which commands are offered.
    ''' </summary>
    Private Sub EnviarComando()
        Dim row As DSHelios.RepositoryCommandsRow
        Dim nis As DataClass.NewItemStruct
        Try
            If ViewUnidades.FocusedRowHandle < 0 OrElse ViewComandos.FocusedRowHandle < 0 Then
                MessageBox.Show(Me, "Selecione a unidade e o comando antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' No (Button2) is the default, so Enter alone does not send the command.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação",
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then Exit Sub

            row = CType(ViewComandos.GetDataRow(ViewComandos.FocusedRowHandle), DSHelios.RepositoryCommandsRow)

            ' Up to ten parameters, in order; the missing ones go empty.
            Dim par(9) As String
            ' For example, "a; b" gives par(0) = "a", par(1) = "b" and par(2) to par(9) = "". An
            ' empty box gives par(0) = "" because Split returns one empty item, and items past the
            ' tenth are dropped.
            Dim typed As String() = TxtParametros.Text.Split(";"c)
            For i As Integer = 0 To 9
                par(i) = If(i < typed.Length, typed(i).Trim, "")
            Next
            ' A schedule goes as UTC yyyyMMddHHmmss; empty sends at once.
            Dim schedule As String = ""
            ' ToUniversalTime treats the picker value as local time, so 14:00 at UTC-3 on the same
            ' day is sent ending in 170000.
            If ChkAgendar.Checked Then schedule = Format(DateAgendamento.DateTime.ToUniversalTime, "yyyyMMddHHmmss")

            Cursor.Current = Cursors.WaitCursor
            nis = DClass.NewCommand(row.CmdID, row.UnitID, schedule, par(0), par(1), par(2), par(3), par(4), par(5), par(6), par(7), par(8), par(9))
            ' ErrID 0 is success; with any other value no status is raised and the queue is left
            ' as it was.
            If nis.ErrID = 0 Then
                RaiseEvent ShowWindowPanel(String.Format("Comando {0} enviado à unidade {1}.", row.Command, row.UnitID))
                GetCommandsQueue()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "EnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Queue"

    Private Sub BtnAtualizarFila_Click(sender As Object, e As System.EventArgs) Handles BtnAtualizarFila.Click
        GetCommandsQueue()
    End Sub

    ''' <summary>
    ''' Refills dtq in place so the grid keeps the same source. Clear then Merge copies the service
    ''' rows, and AcceptChanges marks them unchanged. A Nothing result keeps the previous rows.
    ''' </summary>
    Private Sub GetCommandsQueue()
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dt As DSHelios.CommandsDataTable = DClass.GetCommandsQueue
            If dtq Is Nothing Then
                dtq = New DSHelios.CommandsDataTable
                GridFila.DataSource = dtq
            End If
            If dt IsNot Nothing Then
                dtq.Clear()
                dtq.Merge(dt)
                dtq.AcceptChanges()
            End If
            GridFila.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetCommandsQueue", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the feed's worker thread when InvokeRequired is True. BeginInvoke queues the same
    ''' call on the UI thread and returns at once, so dtq is only changed on the UI thread and the
    ''' feed is not held up.
    ''' </summary>
    Private Sub OnCommandReceived(ByVal dr As DSHelios.CommandsRow)
        Try
            If Me.GridFila.InvokeRequired Then
                Dim d As New UpdateGridControlCallBack(AddressOf OnCommandReceived)
                Me.BeginInvoke(d, New Object() {dr})
            Else
                UpdateGridControl(dr)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A command seen again (its status changed, or its reply came) replaces its row.
    ''' </summary>
    Private Sub UpdateGridControl(ByVal dr As DSHelios.CommandsRow)
        Try
            ' FindByMsgID shows that MsgID is the table key. Removing the old row first keeps
            ' ImportRow from adding a second row with the same key.
            Dim row As DSHelios.CommandsRow = dtq.FindByMsgID(dr.MsgID)
            If row IsNot Nothing Then dtq.RemoveCommandsRow(row)
            dtq.ImportRow(dr)
            dtq.AcceptChanges()
            GridFila.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
