' Loads a tracking unit's stored configuration into this form's editors and sends configuration
' commands back to that unit. GetUnitConfig first clears every editor, then routes each config row
' by parameter ID to a radio group, a numeric editor (its range comes from the row) or a text box,
' with a progress overlay shown meanwhile. Each button handler asks for confirmation and then
' issues one or two NewCommand calls for the unit ID that GetUnitConfig stored, so GetUnitConfig
' must run before any command targets a unit. Events from the shared data class are queued under
' Tasks.SyncRoot and drained by the background worker, which hands each row to the UI thread;
' there only an event 908 carrying an ICCID parameter for the current unit changes the form.
' Closing the form unhooks the event source, cancels the worker and blocks it from restarting.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports System.Threading

Public Class FrmUnidadesConfigE3

    ''' <summary>
    ''' Set only by GetUnitConfig and used by every command and by the unit filter in
    ''' UpdateInterface. Until GetUnitConfig runs it stays empty, so commands carry an empty unit ID
    ''' and events only match rows whose UnitID is also empty.
    ''' </summary>
    Private UnitID As String = String.Empty
    Private RepositoryID As Integer
    ''' <summary>
    ''' Holds the result of the most recent NewCommand call. Each handler overwrites it, and a
    ''' handler that sends nothing leaves the previous result in place.
    ''' </summary>
    Private rvs As DataClass.NewItemStruct
    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow
    Private dti As DSHelios.UnitDevicesDataTable
    Private dri As DSHelios.UnitDevicesRow
    ''' <summary>
    ''' Shared scratch fields reused by every send handler. Numeric editor values are converted to
    ''' strings on assignment, so a moving interval of 30 is sent as "30".
    ''' </summary>
    Private Par1 As String = String.Empty, Par2 As String = String.Empty, Par3 As String = String.Empty, Par4 As String = String.Empty, Par5 As String = String.Empty
    ''' <summary>
    ''' A non-generic queue that OnEventReceived fills and BWorker_DoWork empties. Each Enqueue and
    ''' Dequeue happens under its SyncRoot, which is also the lock RunWorkerCompleted takes before
    ''' it restarts the worker.
    ''' </summary>
    Private Tasks As System.Collections.Queue
    ''' <summary>
    ''' Lets UpdateInterface re-invoke itself on the UI thread when it is called from the worker
    ''' thread.
    ''' </summary>
    Public Delegate Sub UpdateInterfaceCallBack(ByVal dr As DSHelios.EventsRow)
    Private dt As DSHelios.EventsDataTable
    ''' <summary>
    ''' The row the worker most recently dequeued. Only BWorker_DoWork writes it, and it is passed
    ''' straight to UpdateInterface.
    ''' </summary>
    Private dr As DSHelios.EventsRow
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Set in FormClosing so that RunWorkerCompleted stops restarting the worker after the form
    ''' starts to close.
    ''' </summary>
    Private MeClosing As Boolean = False
    ''' <summary>
    ''' Raised when the worker finishes, with the error message, the cancellation text or "OK".
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRuleWindow()
    ''' <summary>
    ''' DoWork holds this lock for its whole drain loop, so at most one loop processes the queue at
    ''' a time.
    ''' </summary>
    Private obj As New Object
    ''' <summary>
    ''' Created on the first ShowProgressWindow call, embedded in this form as a child control, and
    ''' reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmUnidadesConfigE3_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            XtraTabControl1.SelectedTabPage = TabPageRastreamento
            ' The queue must exist before the handler is attached, because OnEventReceived
            ' enqueues without checking Tasks for Nothing.
            Tasks = New System.Collections.Queue
            AddHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmUnidadesConfigE3_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Set before anything else so that a completion arriving during shutdown does not
            ' start a new run.
            MeClosing = True
            ' Unhooked before the worker is cancelled so that no new rows are queued after
            ' cancellation. CancelAsync only raises CancellationPending, which the DoWork loop
            ' checks before each row.
            RemoveHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
            If BWorker.IsBusy Then BWorker.CancelAsync()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Resets the editors and fetches the config rows for UnID. Each row whose parameter ID matches
    ''' a case updates its editor, and any other parameter ID is ignored. In the radio groups, a
    ''' value that matches no case leaves every option unchecked, because ClearUnitSettings has
    ''' already cleared them.
    ''' </summary>
    Public Sub GetUnitConfig(ByVal UnID As String)
        Try
            ClearUnitSettings()
            ShowProgressWindow("Aguarde", "Recuperando dados...")
            UnitID = UnID
            ' The loop variable is the dru field itself, so after the loop it refers to the last
            ' row.
            dtu = ModMain.DClass.GetUnitConfig(UnitID)
            For Each dru In dtu
                Select Case dru.ParameterID
                    Case 12 'hodômetro cálculo (origem)
                        Select Case dru.Value
                            Case "0" 'GPS
                                RadHodCalcServidor.Checked = True
                            Case "1" 'GSM
                                RadHodCalcRastreador.Checked = True
                            Case "4" 'Desabilitado
                                RadHodCalcDesabilitado.Checked = True
                        End Select
                    Case 38 'velocidade limite
                        ' Minimum and Maximum are applied before Value so that Value is checked
                        ' against this row's range. A value outside that range throws, and the
                        ' Catch then skips every row after it.
                        NudVelocidade.Minimum = dru.Minimum
                        NudVelocidade.Maximum = dru.Maximum
                        NudVelocidade.Value = CDec(dru.Value)
                    Case 71 'servidor primário IP
                        ' For text parameters, the row's Maximum field is used as the text length
                        ' limit.
                        TxtSrvIP1.MaxLength = dru.Maximum
                        TxtSrvIP1.Text = dru.Value
                    Case 72 'servidor primário porta
                        NudSrvPorta1.Minimum = dru.Minimum
                        NudSrvPorta1.Maximum = dru.Maximum
                        NudSrvPorta1.Value = CDec(dru.Value)
                    Case 73 'servidor secundário IP
                        TxtSrvIP2.MaxLength = dru.Maximum
                        TxtSrvIP2.Text = dru.Value
                    Case 74 'servidor secundário porta
                        NudSrvPorta2.Minimum = dru.Minimum
                        NudSrvPorta2.Maximum = dru.Maximum
                        NudSrvPorta2.Value = CDec(dru.Value)
                    Case 76 'rastreamento parado
                        NudRasParado.Minimum = dru.Minimum
                        NudRasParado.Maximum = dru.Maximum
                        NudRasParado.Value = CDec(dru.Value)
                    Case 77  'rastreamento movimento
                        NudRasMovimento.Minimum = dru.Minimum
                        NudRasMovimento.Maximum = dru.Maximum
                        NudRasMovimento.Value = CDec(dru.Value)
                    Case 128 'Sms número
                        TxtSMS.MaxLength = dru.Maximum
                        TxtSMS.Text = dru.Value
                    Case 129 'hibernacao habilita
                        ' The values are compared as two-character strings, so "0" or "1" matches
                        ' no case. These are the same three strings that BtnHibernacao_Click sends
                        ' with command 1142.
                        Select Case dru.Value
                            Case "00"
                                RadHibDesabilitado.Checked = True
                            Case "01"
                                RadHibHabilitado.Checked = True
                            Case "02"
                                RadHibLite.Checked = True
                        End Select
                    Case 130 'hibernacao hora hibernar
                        NudHibHibernar.Minimum = dru.Minimum
                        NudHibHibernar.Maximum = dru.Maximum
                        NudHibHibernar.Value = CDec(dru.Value)
                    Case 131 'hibernacao hora acordar
                        NudHibAcordar.Minimum = dru.Minimum
                        NudHibAcordar.Maximum = dru.Maximum
                        NudHibAcordar.Value = CDec(dru.Value)
                    Case 132 'hibernacao sensib de movimento
                        Select Case dru.Value
                            ' "0" means motion sensing is off. The track bar is set to the same
                            ' level ClearUnitSettings uses, 4.
                            Case "0"
                                ChkHibMovDesabilitado.Checked = True
                                TbcHibSensibilidade.Value = 4
                            Case Else
                                ChkHibMovDesabilitado.Checked = False
                                ' Any value other than "0" is parsed as the sensitivity level. For
                                ' example, "6" clears the disabled box and moves the slider to 6.
                                ' A non-numeric value throws and ends the loop through the Catch.
                                TbcHibSensibilidade.Value = CInt(dru.Value)
                        End Select
                    Case 133 'consulta ICCID
                        TxtConsultaICCID.MaxLength = dru.Maximum
                        TxtConsultaICCID.Text = dru.Value
                    Case 135 'antifurto
                        Select Case dru.Value
                            Case "0"
                                RadAntDesabilitado.Checked = True
                            Case "1"
                                RadAntHabilitado.Checked = True
                        End Select
                End Select
            Next
        Catch ex As Exception
            ' Both the error window and the message box depend on bShowError. The overlay is
            ' hidden here before the error is shown, and the Finally hides it again on both paths.
            If bShowError Then
                HideProgressWindow()
                ModMain.ShowErrorWindow("GetUnitConfig", My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
            End If
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitConfig", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Called before every load so that a parameter missing from the new unit's rows does not keep
    ''' the previous unit's selection. Numeric editors fall to their current Minimum, which may
    ''' still be the range an earlier unit's rows set. Sensitivity returns to 4, the level
    ''' GetUnitConfig also uses for "0".
    ''' </summary>
    Private Sub ClearUnitSettings()
        Try
            RadAntDesabilitado.Checked = False
            RadAntHabilitado.Checked = False
            RadHibDesabilitado.Checked = False
            RadHibHabilitado.Checked = False
            RadHibLite.Checked = False
            RadHodCalcDesabilitado.Checked = False
            RadHodCalcRastreador.Checked = False
            RadHodCalcServidor.Checked = False
            TxtConsultaICCID.Clear()
            TxtSMS.Clear()
            TxtSrvIP1.Clear()
            TxtSrvIP2.Clear()
            NudHibAcordar.Value = NudHibAcordar.Minimum
            NudHibHibernar.Value = NudHibHibernar.Minimum
            ' GetUnitConfig never loads the odometer editor, so after a load it always shows its
            ' minimum.
            NudHodometro.Value = NudHodometro.Minimum
            NudRasMovimento.Value = NudRasMovimento.Minimum
            NudRasParado.Value = NudRasParado.Minimum
            NudSrvPorta1.Value = NudSrvPorta1.Minimum
            NudSrvPorta2.Value = NudSrvPorta2.Minimum
            NudVelocidade.Value = NudVelocidade.Minimum
            TbcHibSensibilidade.Value = 4
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnRastreamento_Click(sender As Object, e As EventArgs) Handles BtnRastreamento.Click
        Try
            ' Button2 (No) is the default, so pressing Enter cancels. Every send handler below
            ' uses the same prompt.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The moving interval goes in the first parameter and the stopped interval in the
                ' second, in the order command 505 takes them here.
                Par1 = NudRasMovimento.Value
                Par2 = NudRasParado.Value
                rvs = ModMain.DClass.NewCommand(505, UnitID, "", Par1, Par2, "", "", "", "", "", "", "", "") 'rastreamento
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnVelocidade_Click(sender As Object, e As EventArgs) Handles BtnVelocidade.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The editor's range comes from parameter 38 in GetUnitConfig, so the value sent
                ' stays within the limits the unit reported.
                Par1 = NudVelocidade.Value
                rvs = ModMain.DClass.NewCommand(519, UnitID, "", Par1, "", "", "", "", "", "", "", "", "") 'velocidade
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnAntifurto_Click(sender As Object, e As EventArgs) Handles BtnAntifurto.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Select Case True sends the command for the first checked option. If neither
                ' option is checked, nothing is sent.
                Select Case True
                    Case RadAntHabilitado.Checked
                        rvs = ModMain.DClass.NewCommand(282, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'antifurto
                    Case RadAntDesabilitado.Checked
                        rvs = ModMain.DClass.NewCommand(283, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'antifurto
                End Select
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnHibernacao_Click(sender As Object, e As EventArgs) Handles BtnHibernacao.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' One command, 1142, carries the mode as "00", "01" or "02", the same values
                ' parameter 129 is loaded from.
                Select Case True
                    Case RadHibDesabilitado.Checked
                        rvs = ModMain.DClass.NewCommand(1142, UnitID, "", "00", "", "", "", "", "", "", "", "", "") 'hibernacao DESABILITADO
                    Case RadHibHabilitado.Checked
                        rvs = ModMain.DClass.NewCommand(1142, UnitID, "", "01", "", "", "", "", "", "", "", "", "") 'hibernacao NORMAL
                    Case RadHibLite.Checked
                        rvs = ModMain.DClass.NewCommand(1142, UnitID, "", "02", "", "", "", "", "", "", "", "", "") 'hibernacao lite
                End Select
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnHibernacao2_Click(sender As Object, e As EventArgs) Handles BtnHibernacao2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The hibernate time and the wake time go out as two separate commands, 1106 then
                ' 1108. The second is sent whatever the first returns in ErrID, but an exception
                ' from the first skips it.
                Par1 = NudHibHibernar.Value
                rvs = ModMain.DClass.NewCommand(1106, UnitID, "", Par1, "", "", "", "", "", "", "", "", "") 'hibernar
                If rvs.ErrID = 0 Then
                End If
                Par2 = NudHibAcordar.Value
                rvs = ModMain.DClass.NewCommand(1108, UnitID, "", Par2, "", "", "", "", "", "", "", "", "") 'acordar
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnAcelerometro_Click(sender As Object, e As EventArgs) Handles BtnAcelerometro.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' A checked disabled box sends "0" in place of the slider level. This mirrors
                ' parameter 132, where "0" checks the box on load.
                If ChkHibMovDesabilitado.Checked = True Then
                    Par1 = "0"
                Else
                    Par1 = TbcHibSensibilidade.Value
                End If
                rvs = ModMain.DClass.NewCommand(1141, UnitID, "", Par1, "", "", "", "", "", "", "", "", "") 'sensibilidade de movimento
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnHodValor_Click(sender As Object, e As EventArgs) Handles BtnHodValor.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The editor value is multiplied by 1000 before it is sent. For example, 125
                ' becomes "125000".
                Par1 = NudHodometro.Value * 1000
                rvs = ModMain.DClass.NewCommand(CommandID.SetOdometer, UnitID, "", Par1, "", "", "", "", "", "", "", "", "") 'hodômetro
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnHodCalculo_Click(sender As Object, e As EventArgs) Handles BtnHodCalculo.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Each option maps to its own command with no parameters. The server option
                ' corresponds to value "0" of parameter 12, the tracker option to "1" and the
                ' disabled option to "4".
                Select Case True
                    Case RadHodCalcDesabilitado.Checked
                        rvs = ModMain.DClass.NewCommand(552, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'modo calculo
                    Case RadHodCalcServidor.Checked
                        rvs = ModMain.DClass.NewCommand(538, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'modo calculo
                    Case RadHodCalcRastreador.Checked
                        rvs = ModMain.DClass.NewCommand(539, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'modo calculo
                End Select
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSMS_Click(sender As Object, e As EventArgs) Handles BtnSMS.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The number is passed as typed, so an empty box sends an empty parameter.
                Par1 = TxtSMS.Text
                rvs = ModMain.DClass.NewCommand(906, UnitID, "", Par1, "", "", "", "", "", "", "", "", "") 'número SMS
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnServidor_Click(sender As Object, e As EventArgs) Handles BtnServidor.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The primary server goes first through command 881, and the secondary server
                ' follows through 886. Each command carries an IP text and a port, and the
                ' secondary uses Par3 and Par4.
                Par1 = TxtSrvIP1.Text
                Par2 = NudSrvPorta1.Value
                rvs = ModMain.DClass.NewCommand(881, UnitID, "", Par1, Par2, "", "", "", "", "", "", "", "") 'server primário
                If rvs.ErrID = 0 Then
                End If
                Par3 = TxtSrvIP2.Text
                Par4 = NudSrvPorta2.Value
                rvs = ModMain.DClass.NewCommand(886, UnitID, "", Par3, Par4, "", "", "", "", "", "", "", "") 'server secundário
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnReiniciar_Click(sender As Object, e As EventArgs) Handles BtnReiniciar.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Takes no parameters; only the unit ID is sent.
                rvs = ModMain.DClass.NewCommand(1502, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'reiniciar
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnConsulta_Click(sender As Object, e As EventArgs)
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = ModMain.DClass.NewCommand(1514, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The text box is not filled here. UpdateInterface fills it when an event 908 with an ICCID
    ''' parameter arrives for this unit.
    ''' </summary>
    Private Sub BtnConsultaICCID_Click(sender As Object, e As EventArgs) Handles BtnConsultaICCID.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = ModMain.DClass.NewCommand(702, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'consulta ICCID
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Called by the data class for each new event. Nothing rows are dropped, and every other row
    ''' is queued. The worker is started only if it is idle, and the check is made under the same
    ''' lock that RunWorkerCompleted uses to restart it.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            If dr Is Nothing Then Return
            SyncLock Tasks.SyncRoot
                Tasks.Enqueue(dr)
                If Not BWorker.IsBusy Then
                    ' Set before each start because DoWork calls ReportProgress, which throws
                    ' unless progress reporting is enabled.
                    BWorker.WorkerReportsProgress = True
                    BWorker.RunWorkerAsync()
                End If
            End SyncLock
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Drains the queue on the worker thread until the queue is empty or cancellation is requested.
    ''' Before each dequeue it reports the current queue length; with 3 rows queued it reports 3,
    ''' then 2, then 1. UpdateInterface applies each row on the UI thread through a blocking Invoke,
    ''' so rows take effect in arrival order. Exceptions are caught per row, so one bad row does not
    ''' end the loop.
    ''' </summary>
    Private Sub BWorker_DoWork(sender As Object, e As DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            While (Tasks.Count > 0 And Not BWorker.CancellationPending)
                Try
                    BWorker.ReportProgress(Tasks.Count)
                    SyncLock Tasks.SyncRoot
                        dr = Tasks.Dequeue
                    End SyncLock
                    UpdateInterface(dr)
                Catch ex As Exception
                    If bShowError Then MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End While
            ' Lets RunWorkerCompleted report cancellation when the loop ended because
            ' CancellationPending was set.
            e.Cancel = BWorker.CancellationPending
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(sender As Object, e As ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub

    ''' <summary>
    ''' Turns the worker's outcome into the text for ShowWindowPanel. An error takes precedence over
    ''' cancellation, and cancellation takes precedence over success.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(sender As Object, e As RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If Not e.Error Is Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        ' Rows queued after the last loop check are picked up by a new run.
        SyncLock Tasks.SyncRoot
            ' MeClosing stops a restart once the form is closing, and the IsBusy check keeps
            ' RunWorkerAsync from being called while a run is active.
            If Not MeClosing AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then BWorker.RunWorkerAsync()
        End SyncLock
    End Sub

    ''' <summary>
    ''' When called off the UI thread, it re-invokes itself through Invoke, waits for that call and
    ''' returns. Rows for any unit other than UnitID are ignored.
    ''' </summary>
    Private Sub UpdateInterface(ByVal dr As DSHelios.EventsRow)
        Try
            If Me.InvokeRequired Then
                Me.Invoke(New UpdateInterfaceCallBack(AddressOf UpdateInterface), New Object() {dr})
                Return
            End If
            If UnitID <> dr.UnitID Then Return
            Dim Par, Val As String
            Select Case dr.EventID
                Case 908
                    ' The parameters are expected as NAME=VALUE. For example, "ICCID = X1" splits
                    ' into "ICCID " and " X1", which are trimmed to "ICCID" and "X1". Text without
                    ' "=" yields one piece, so index 1 throws into the Catch. With "A=B=C", only
                    ' "A" and "B" are used.
                    Dim _parameters As String() = dr.Parameters.Split("="c)
                    Par = _parameters(0).Trim()
                    Val = _parameters(1).Trim()
                    If Par = "ICCID" Then
                        TxtConsultaICCID.Text = Val
                    End If
            End Select
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateInterface", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Marshals to the UI thread and creates the overlay on first use. After that it only updates
    ''' the caption and brings the overlay forward.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel must be False before Parent is set, because a top-level form cannot
                    ' be added as a child control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The Cancelled handler is attached only when the window is created, so
                    ' repeated calls do not attach it again.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                ' Called again after ShowWindow so that the overlay stays above the form's other
                ' controls.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Marshals to the UI thread. It does nothing if no progress window has been created yet, for
    ''' example when GetUnitConfig fails before ShowProgressWindow has run.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Attached to the status window's Cancelled event in ShowProgressWindow.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

End Class
