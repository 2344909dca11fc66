''' <summary>
''' Loads and edits one unit's configuration: server address and port, APN credentials, the
''' movement, emergency and sync intervals, the speed value and the odometer mode. GetUnitConfig
''' clears the controls, then fills each one from the rows DClass returns for that unit, matched by
''' parameter ID. Each Set or Get button asks for a Yes, then sends a numbered command for UnitID
''' through DClass.NewCommand. Events from DClass go into a locked queue that a BackgroundWorker
''' drains, and an event with ID 908 for the unit on screen reloads the settings on the UI thread.
''' Load creates the queue before it subscribes, and FormClosing unsubscribes and cancels the
''' worker.
''' </summary>
Public Class FrmUnidadesConfigEasy

    Public Event ShowWindowPanel(value As String)
    Public Event ShowRuleWindow()

    ''' <summary>
    ''' Unit whose settings are shown. GetUnitConfig sets it, each command is sent for it, and
    ''' UpdateInterface compares incoming events against it.
    ''' </summary>
    Private UnitID As String = String.Empty
    ''' <summary>
    ''' Holds the result of the last NewCommand call from any button.
    ''' </summary>
    Private rvs As DataClass.NewItemStruct
    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow
    Private Par1 As String = String.Empty
    Private Par2 As String = String.Empty
    Private Par3 As String = String.Empty

    ''' <summary>
    ''' Event rows waiting for the worker. OnEventReceived, DoWork and RunWorkerCompleted all touch
    ''' it, always under a lock on its SyncRoot.
    ''' </summary>
    Private Tasks As Queue
    Private dt As DSHelios.EventsDataTable
    Private dr As DSHelios.EventsRow
    ''' <summary>
    ''' Set once the form starts closing, so RunWorkerCompleted stops restarting the worker.
    ''' </summary>
    Private MeClosing As Boolean = False
    ''' <summary>
    ''' Lock object held for a whole DoWork pass, so two drain passes never run at the same time.
    ''' </summary>
    Private obj As New Object

    ''' <summary>
    ''' Status overlay, created on first use and reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmUnidadesConfigEasy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Me.TabCtrlConfig.SelectedTabPage = Me.TabPageServidor

            ' The queue is created before the handler is attached, so OnEventReceived never locks
            ' on a queue that is Nothing.
            Tasks = New Queue
            AddHandler ModMain.DClass.NewEventReceived, New DataClass.NewEventReceivedEventHandler(AddressOf OnEventReceived)
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmUnidadesConfigEasy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            MeClosing = True
            ' A new delegate to the same method equals the one added in Load, so this removes that
            ' subscription.
            RemoveHandler ModMain.DClass.NewEventReceived, New DataClass.NewEventReceivedEventHandler(AddressOf OnEventReceived)

            ' Cancelling only sets CancellationPending. DoWork checks it before each item and
            ' stops between items.
            If BWorker.IsBusy Then
                BWorker.CancelAsync()
            End If

        Catch ex As Exception

        End Try
    End Sub

    Delegate Sub GetUnitConfigCallBack(ByVal UnID As String)
    ''' <summary>
    ''' Reads the unit's stored parameters and shows them in the controls. It can be called from the
    ''' worker thread through UpdateInterface.
    ''' </summary>
    Public Sub GetUnitConfig(ByVal UnID As String)
        Try
            ' BeginInvoke queues this same call on the UI thread and returns at once, so the
            ' caller does not wait for the controls to be filled.
            If Me.TabCtrlConfig.InvokeRequired Then
                Dim x As New GetUnitConfigCallBack(AddressOf GetUnitConfig)
                Me.BeginInvoke(x, New Object() {UnID})
            Else
                ' Clearing first means a parameter missing from the new unit's table shows as
                ' blank or minimum, not the previous unit's value.
                Me.ClearUnitSettings()

                ShowProgressWindow("Aguarde", "Recuperando dados...")

                Me.UnitID = UnID

                dtu = ModMain.DClass.GetUnitConfig(Me.UnitID)

                ' dru is a field and is reused as the loop variable, so after the loop it holds
                ' the last row read.
                For Each dru In dtu

                    Select Case dru.ParameterID
                        Case 12 ' Hodometro
                            ' Only "0" and "4" pick a radio button. Any other value leaves both
                            ' unchecked, because ClearUnitSettings already unchecked them.
                            Select Case dru.Value
                                Case "0"
                                    RadHodCalcServidor.Checked = True
                                    Exit Select
                                Case "4"
                                    RadHodCalcDesabilitado.Checked = True
                                    Exit Select
                            End Select
                        Case 38 ' Velocidade
                            ' The unit's limits are applied before Value is set, because a
                            ' NumericUpDown throws when Value falls outside its range. Such an
                            ' exception ends the loop in the Catch below.
                            Me.NudVelocidade.Minimum = dru.Minimum
                            Me.NudVelocidade.Maximum = dru.Maximum
                            ' "0" means off. Example: with Minimum 10 and Value "0", the checkbox
                            ' is ticked and the spinner shows 10. With Value "80", the checkbox is
                            ' cleared and the spinner shows 80, the text being converted to a
                            ' number.
                            If dru.Value = "0" Then
                                Me.ChkVelocidade.Checked = True
                                Me.NudVelocidade.Value = Me.NudVelocidade.Minimum
                            Else
                                Me.ChkVelocidade.Checked = False
                                Me.NudVelocidade.Value = dru.Value
                            End If

                        Case 68 ' APN Nome
                            ' Maximum gives the longest text the field may take, not a numeric
                            ' limit.
                            Me.TxtApnNome.MaxLength = dru.Maximum
                            Me.TxtApnNome.Text = dru.Value

                        Case 69 ' APN Usuario
                            Me.TxtApnUsuario.MaxLength = dru.Maximum
                            Me.TxtApnUsuario.Text = dru.Value

                        Case 70 ' APN Senha
                            Me.TxtApnSenha.MaxLength = dru.Maximum
                            Me.TxtApnSenha.Text = dru.Value

                        Case 71 ' Servidor IP
                            Me.TxtSrvIP.MaxLength = dru.Maximum
                            Me.TxtSrvIP.Text = dru.Value

                        Case 72 ' Servidor Porta
                            ' As with the other spinners, Minimum and Maximum come from the row
                            ' before the port value is assigned.
                            Me.NudSrvPorta.Minimum = dru.Minimum
                            ' Replaces the designer limit with the unit's own limit.
                            Me.NudSrvPorta.Maximum = dru.Maximum
                            Me.NudSrvPorta.Value = dru.Value

                        ' Sync, movement and emergency below follow the same "0 means off" rule as
                        ' the speed value.
                        Case 75 ' Sincronismo
                            Me.NudSincronismo.Minimum = dru.Minimum
                            Me.NudSincronismo.Maximum = dru.Maximum
                            If dru.Value = "0" Then
                                Me.ChkSincronismo.Checked = True
                                Me.NudSincronismo.Value = Me.NudSincronismo.Minimum
                            Else
                                Me.ChkSincronismo.Checked = False
                                Me.NudSincronismo.Value = dru.Value
                            End If

                        Case 77 ' Movimento
                            Me.NudMovimento.Minimum = dru.Minimum
                            Me.NudMovimento.Maximum = dru.Maximum
                            If dru.Value = "0" Then
                                Me.ChkMovimento.Checked = True
                                Me.NudMovimento.Value = Me.NudMovimento.Minimum
                            Else
                                Me.ChkMovimento.Checked = False
                                Me.NudMovimento.Value = dru.Value
                            End If

                        Case 78 ' Emergencia
                            Me.NudEmergencia.Minimum = dru.Minimum
                            Me.NudEmergencia.Maximum = dru.Maximum
                            If dru.Value = "0" Then
                                Me.ChkEmergencia.Checked = True
                                Me.NudEmergencia.Value = Me.NudEmergencia.Minimum
                            Else
                                Me.ChkEmergencia.Checked = False
                                Me.NudEmergencia.Value = dru.Value
                            End If
                        Case 137 ' URL
                            ' The text comes straight from the row and is not checked.
                            Me.LinkConfig.Text = dru.Value
                    End Select
                Next
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                HideProgressWindow()
                ModMain.ShowErrorWindow("GetUnitConfig", My.Resources.Resource.webservices_exception, ex.Message, ex.ToString())
            End If
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "GetUnitConfig", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            ' Runs on success and on failure, so the overlay opened above never stays up.
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Puts every checkbox, spinner, text box and radio button back to its empty state. Each
    ''' spinner drops to its current Minimum, which may still be the previous unit's limit.
    ''' </summary>
    Private Sub ClearUnitSettings()
        Try
            Me.ChkEmergencia.Checked = False
            Me.ChkMovimento.Checked = False
            Me.ChkSincronismo.Checked = False
            Me.ChkVelocidade.Checked = False
            Me.NudEmergencia.Value = Me.NudEmergencia.Minimum
            Me.NudMovimento.Value = Me.NudMovimento.Minimum
            Me.NudSincronismo.Value = Me.NudSincronismo.Minimum
            Me.NudSrvPorta.Value = Me.NudSrvPorta.Minimum
            Me.NudVelocidade.Value = Me.NudVelocidade.Minimum
            Me.TxtApnNome.Clear()
            Me.TxtApnSenha.Clear()
            Me.TxtApnUsuario.Clear()
            Me.TxtSrvIP.Clear()
            Me.RadHodCalcDesabilitado.Checked = False
            Me.RadHodCalcServidor.Checked = False
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "ClearUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnSetServidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetServidor.Click
        Try
            ' The default button is No, so pressing Enter does not send the command.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                Par1 = TxtSrvIP.Text
                ' Par2 is a String, so the decimal port is stored as its text.
                Par2 = NudSrvPorta.Value
                ' Arguments are command ID, unit, an empty value, then up to ten parameters.
                ' Unused parameter slots are sent as empty strings.
                rvs = ModMain.DClass.NewCommand(885, UnitID, "", Par1, Par2, "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnGetServidor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetServidor.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The Get buttons send only the command ID and the unit, with every parameter
                ' empty.
                rvs = ModMain.DClass.NewCommand(884, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnSetApn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetApn.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                Par1 = TxtApnNome.Text
                Par2 = TxtApnUsuario.Text
                Par3 = TxtApnSenha.Text
                ' Name, user and password go as the first three parameters, in that order.
                rvs = ModMain.DClass.NewCommand(883, UnitID, "", Par1, Par2, Par3, "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnGetApn_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetApn.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = ModMain.DClass.NewCommand(882, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnSetRastreamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetRastreamento.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The three intervals go in this order: movement, emergency, sync. A ticked
                ' Disabled checkbox sends 0 in place of the spinner value.
                Par1 = If(ChkMovimento.Checked, 0D, NudMovimento.Value)
                ' Example: with Emergency ticked and the other two cleared at 30 and 60, the three
                ' parameters are the texts "30", "0" and "60".
                Par2 = If(ChkEmergencia.Checked, 0D, NudEmergencia.Value)
                Par3 = If(ChkSincronismo.Checked, 0D, NudSincronismo.Value)

                rvs = ModMain.DClass.NewCommand(557, UnitID, "", Par1, Par2, Par3, "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnGetRastreamento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetRastreamento.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = ModMain.DClass.NewCommand(556, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnSetVelocidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSetVelocidade.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The speed command carries one parameter, 0 when the Disabled box is ticked.
                Par1 = If(ChkVelocidade.Checked, 0D, NudVelocidade.Value)
                rvs = ModMain.DClass.NewCommand(519, UnitID, "", Par1, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BtnGetVelocidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGetVelocidade.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = ModMain.DClass.NewCommand(518, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs on whatever thread DClass raises the event from. It only enqueues the row and makes
    ''' sure the worker is running.
    ''' </summary>
    Private Sub OnEventReceived(dr As DSHelios.EventsRow)
        Try
            If (dr IsNot Nothing) Then
                SyncLock (Tasks.SyncRoot)
                    Tasks.Enqueue(dr)

                    ' The busy check and the start happen inside the queue lock, so two threads
                    ' cannot both call RunWorkerAsync. That call throws if the worker is already
                    ' busy.
                    If Not BWorker.IsBusy Then
                        BWorker.WorkerReportsProgress = True
                        BWorker.RunWorkerAsync()
                    End If
                End SyncLock
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString(), "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs on a worker thread and drains the queue one row at a time until it is empty or
    ''' cancellation is requested.
    ''' </summary>
    Private Sub BWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock (obj)
            ' And evaluates both sides, and a row added mid-loop is picked up on the next pass.
            While Me.Tasks.Count > 0 And Not BWorker.CancellationPending
                Try
                    ' The queue length is reported as progress, but the ProgressChanged handler
                    ' does nothing.
                    BWorker.ReportProgress(Me.Tasks.Count)

                    Dim o As Object

                    ' Only the dequeue is locked. UpdateInterface runs outside the queue lock, so
                    ' new events can still be queued meanwhile.
                    SyncLock (Me.Tasks.SyncRoot)
                        o = Me.Tasks.Dequeue()
                        dr = DirectCast(o, DSHelios.EventsRow)
                    End SyncLock

                    ' dr is the form's field, and each row overwrites it.
                    Me.UpdateInterface(dr)
                Catch ex As Exception
                    If ModMain.bShowError Then
                        MessageBox.Show(ex.ToString(), "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try
            End While
            ' Marks the run as cancelled, so RunWorkerCompleted reports the cancel message, not
            ' OK.
            e.Cancel = BWorker.CancellationPending
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged

    End Sub

    ''' <summary>
    ''' Runs on the UI thread and passes the outcome to listeners as text.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If (e.Error IsNot Nothing) Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf (e.Cancelled) Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        ' A row can be queued after DoWork sees an empty queue but before IsBusy turns false.
        ' OnEventReceived then skips the start, so this check restarts the worker for it.
        SyncLock (Tasks.SyncRoot)
            If Not MeClosing AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then
                BWorker.RunWorkerAsync()
            End If
        End SyncLock
    End Sub

    ''' <summary>
    ''' Reacts only to events for the unit on screen. Event 908 reloads its configuration, and every
    ''' other event is ignored.
    ''' </summary>
    Private Sub UpdateInterface(dr As DSHelios.EventsRow)
        Try
            If (dr.UnitID = Me.UnitID) Then
                If dr.EventID = 908 Then
                    ' Called from the worker thread, so GetUnitConfig sends itself to the UI
                    ' thread with BeginInvoke.
                    Me.GetUnitConfig(dr.UnitID)
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(ex.ToString(), "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Invoke blocks until the UI thread has shown the overlay, unlike the BeginInvoke in
            ' GetUnitConfig.
            If Me.InvokeRequired Then
                Dim x As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(x, New Object() {Caption, Description})
            Else

                ' The window is built once. Because of this guard, the Cancelled handler is
                ' attached only once.
                If (Me.fStatusWnd Is Nothing) Then
                    Me.fStatusWnd = New FrmStatusWnd

                    ' TopLevel False with Parent Me makes it a child control drawn inside this
                    ' form, not a separate window.
                    Me.fStatusWnd.TopLevel = False
                    Me.fStatusWnd.TopMost = True
                    Me.fStatusWnd.ControlBox = False
                    Me.fStatusWnd.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    Me.fStatusWnd.Parent = Me
                    Me.fStatusWnd.BringToFront()
                    AddHandler Me.fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                Me.fStatusWnd.ShowWindow(Caption, Description)
                ' Raised again after each show so that it stays in front of the tab controls.
                Me.fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Does nothing if the overlay was never created, so calling it twice, as GetUnitConfig does on
    ''' error, is harmless.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim x As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(x)
            Else
                If (Me.fStatusWnd IsNot Nothing) Then
                    Me.fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Target of the status window's Cancelled event. Nothing happens when it fires.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

End Class
