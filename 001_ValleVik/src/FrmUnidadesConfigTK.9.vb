Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Configuracoes da Central de Alarme"

    ''' <summary>
    ''' Define o comportamento do GPS
    ''' 1116 – Define com GPS Ligado
    ''' 1124 – Define com GPS Desativado
    ''' 1117 – Define com GPS Desligado
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetComportamentoGps_Click(sender As Object, e As EventArgs) Handles BtnEnSetComportamentoGps.Click
        Try
            Dim cmd As Integer = 0
            ' Select Case True runs the first Case whose Checked is True. If more than one of
            ' these buttons could be checked at once, the Case order decides which command is sent
            ' (1116 before 1124 before 1117).
            Select Case True
                Case RadEnGpsLigado.Checked
                    cmd = 1116
                Case RadEnGpsDesativado.Checked
                    cmd = 1124
                Case RadEnGpsDesligado.Checked
                    cmd = 1117
            End Select
            ' Button2 is the default button, so pressing Enter answers No and nothing is sent. The
            ' command number is already fixed before this dialog appears.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Command-only request: the unit ID goes in the second argument and every other
                ' argument is empty.
                rvs = DClass.NewCommand(cmd, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            ' When bShowError is False, the exception is swallowed with no message, so a failed
            ' send looks the same to the user as a successful one.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1118 – Obtém a definição do comportamento SerialClock (Provavelmente irá responder imediatamente)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetComportamentoSerial_Click(sender As Object, e As EventArgs) Handles BtnEnGetComportamentoSerial.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(1118, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1119 – Define com Serial Ligada (Só funciona se, e somente se, o SerialClock estiver OFF)
    ''' 1120 – Define o SerialClock com Serial desligada (Só funciona se, e somente se, o SerialClock estiver OFF)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetComportamentoSerial_Click(sender As Object, e As EventArgs) Handles BtnEnSetComportamentoSerial.Click
        Try
            Dim cmd As Integer = 0
            ' The radio buttons are read when the button is clicked, before the confirmation, so
            ' the choice is fixed even if the user changes it while the dialog is open.
            Select Case True
                Case RadEnSerialLigada.Checked
                    cmd = 1119
                Case RadEnSerialDesligada.Checked
                    cmd = 1120
            End Select
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(cmd, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1122 – Obtém valor atual da distância (Incremento em metros para criação da coordenada)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetDistancia_Click(sender As Object, e As EventArgs) Handles BtnEnGetDistancia.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(1122, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1123 – Define novo valor da distância (Incremento em metros para criação da coordenada)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetDistancia_Click(sender As Object, e As EventArgs) Handles BtnEnSetDistancia.Click
        Try
            Dim cmd As Integer = 1123
            Dim val As Integer = 0
            ' The value is read before confirmation. CInt on a Decimal rounds half to even, so if
            ' the control allows decimals, 10.5 becomes 10 and 11.5 becomes 12.
            val = CInt(NudEnDistancia.Value)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Parameterised commands carry their value in the fourth argument with the third
                ' left empty. The same slot is used by 1127, 1129, 1141, 701, 709 and 713.
                rvs = DClass.NewCommand(cmd, UnitID, "", CStr(val), "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1125 – Obtém o valor atual da tensão principal (Em milivolts) 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetTensaoPrincipal_Click(sender As Object, e As EventArgs) Handles BtnEnGetTensaoPrincipal.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(1125, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1130 – Obtém o valor atual da tensão de backup (Em milivolts)
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetTensaoBackup_Click(sender As Object, e As EventArgs) Handles BtnEnGetTensaoBackup.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(1130, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1126 – Obtém o estado de alarme por tensão baixa ou nível baixo de bateria
    ''' 1128 – Obtém o estado de alarme por tensão alta ou nível alto de bateria 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetAlarmes_Click(sender As Object, e As EventArgs) Handles BtnEnGetAlarmes.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Sends two separate commands after one confirmation. 1128 is sent whatever ErrID
                ' 1126 returned, but an exception in the first call skips the second.
                rvs = DClass.NewCommand(1126, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
                rvs = DClass.NewCommand(1128, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1127 – Define valor (Em milivolts) para o alarme de tensão baixa
    ''' 1129 – Define valor (Em milivolts) para o alarme de tensão alta
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetAlarmes_Click(sender As Object, e As EventArgs) Handles BtnEnSetAlarmes.Click
        Try
            ' Despite its name this is a Decimal. It is converted to text only when passed to
            ' NewCommand.
            Dim ValStr As Decimal = 0
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Unlike the other setters, these values are read after the confirmation.
                ValStr = NudEnTensaoMin.Value
                ' Decimal.ToString uses the current culture and keeps the value's scale. A
                ' fractional value therefore carries that culture's decimal separator, for example
                ' "12,5" under a comma-decimal culture.
                rvs = DClass.NewCommand(1127, UnitID, "", ValStr.ToString, "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
                ValStr = NudEnTensaoMax.Value
                ' The high-voltage limit is sent after the low one, regardless of the ErrID
                ' returned for 1127. Nothing here compares the minimum against the maximum before
                ' sending.
                rvs = DClass.NewCommand(1129, UnitID, "", ValStr.ToString, "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1131 – Obtém o valor do estado do processador
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetProcessador_Click(sender As Object, e As EventArgs) Handles BtnEnGetProcessador.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(1131, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1132 - Entra no modo normal
    ''' 1133 - Entra no modo slowclock
    ''' 1134 - Entre no modo de hibernação
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetProcessador_Click(sender As Object, e As EventArgs) Handles BtnEnSetProcessador.Click
        Try
            Dim cmd As Integer = 0
            ' The mode is fixed here from the first checked button, before the user confirms.
            Select Case True
                Case RadEnProcAtivo.Checked
                    cmd = 1132 'Normal
                Case RadEnProcSlowclock.Checked
                    cmd = 1133 'Slowclock
                Case RadEnProcHibernar.Checked
                    cmd = 1134 'Hibernar (Modo de Hibernação)
            End Select
            ' After confirmation exactly one mode command (1132, 1133 or 1134) is sent; there is
            ' no follow-up read of the processor state here.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(cmd, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' 1137 – Obtém o estado atual do status de movimento
    ''' 1140 – Obtém o valor da sensibilidade de movimento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnGetMovimento_Click(sender As Object, e As EventArgs) Handles BtnEnGetMovimento.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The motion status and sensitivity reads are two independent commands behind one
                ' confirmation. An exception in 1137 prevents 1140 from being sent.
                rvs = DClass.NewCommand(1137, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
                rvs = DClass.NewCommand(1140, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 1138 – Define que o status de movimento está habilitado
    ''' 1139 – Define que o status de movimento está desabilitado
    ''' 
    ''' 1141 – Define o valor da sensibilidade de movimento
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnEnSetMovimento_Click(sender As Object, e As EventArgs) Handles BtnEnSetMovimento.Click
        Try
            Dim cmd As Integer = 0
            Dim val As Integer = 0
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The enable/disable choice is read only after the user confirms, so it reflects
                ' the buttons' state when the dialog closes.
                Select Case True
                    Case RadEnMovHabilitado.Checked
                        cmd = 1138
                    Case RadEnMovDesabilitado.Checked
                        cmd = 1139
                End Select
                ' The enable/disable command goes first, and the sensitivity is always sent
                ' afterwards in the same click, whatever ErrID this call returned.
                rvs = DClass.NewCommand(cmd, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If

                'Sensibilidade
                cmd = 1141
                ' Same half-to-even rounding as the distance value: 2.5 becomes 2 and 3.5 becomes
                ' 4.
                val = CInt(NudEnMovSensibilidade.Value)
                rvs = DClass.NewCommand(cmd, UnitID, "", val.ToString(), "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 700 – Envia o comando que obtém o estado do PIN nº 1 de três digitos que desbloqueia o cartão GSM do modem de comunicação utilizado no envio de mensagens de alarme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetPin1_Click(sender As Object, e As EventArgs) Handles BtnGsmGetPin1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Read request: no value is passed; only the command number and unit change.
                rvs = DClass.NewCommand(700, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 701 – Envia o comando que define o PIN nº 1 de três digitos que desbloqueia o cartão GSM do modem de comunicação utilizado no envio de mensagens de alarme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmSetPin1_Click(sender As Object, e As EventArgs) Handles BtnGsmSetPin1.Click
        Try
            Dim val As String = ""
            ' The text is captured before confirmation and passed as typed, with no trimming or
            ' length handling in this method.
            val = TxtGsmPin1.Text
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The PIN travels in the fourth argument as text, so leading zeros typed by the
                ' user are kept.
                rvs = DClass.NewCommand(701, UnitID, "", val, "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 708 – Envia o comando que obtém o estado do PIN nº 2 de oito digitos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetPin2_Click(sender As Object, e As EventArgs) Handles BtnGsmGetPin2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(708, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 709 – Envia o comando que define o PIN nº 2 de oito digitos
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmSetPin2_Click(sender As Object, e As EventArgs) Handles BtnGsmSetPin2.Click
        Try
            Dim val As String = ""
            ' Same handling as PIN 1: the text is taken before the dialog and sent unchanged in
            ' the fourth argument.
            val = TxtGsmPin2.Text
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(709, UnitID, "", val, "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 702 – Envia o comando que obtém o identificador de 20 dígitos do cartão GSM do modem de comunicação utilizado no envio de mensagens de alarme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetCCID_Click(sender As Object, e As EventArgs) Handles BtnGsmGetCCID.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' All the GSM read commands (700, 702, 703, 705, 708, 712, 715) follow this same
                ' shape and differ only in the command number.
                rvs = DClass.NewCommand(702, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 703 – Envia o comando que obtém a identificação de 15 dígitos (IMEI) do modem GSM de comunicação utilizado no envio de mensagens de alarme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetIMEI_Click(sender As Object, e As EventArgs) Handles BtnGsmGetIMEI.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(703, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 715 – Envia o comando que obtém o estado do enlace com a rede do modem de comunicação utilizado no envio de mensagens de alarme
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetEstado_Click(sender As Object, e As EventArgs) Handles BtnGsmGetEstado.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(715, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 705 – Envia o comando que obtém a identificação da estação móvel transceptora 
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGsmGetCelula_Click(sender As Object, e As EventArgs) Handles BtnGsmGetCelula.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(705, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 712 – Envia o comando que obtém a logica invertida do relê de comando de retorno do gerador
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGSMGetRetorno_Click(sender As Object, e As EventArgs) Handles BtnGSMGetRetorno.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(712, UnitID, "", "", "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' 713 – Define logica de comando do relê de retorno do gerador
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnGSMSetRetorno_Click(sender As Object, e As EventArgs) Handles BtnGSMSetRetorno.Click
        Try
            Dim val As Integer = 0
            ' The value is captured before confirmation and sent as CStr of an Integer, so it
            ' never contains a decimal separator. For example, 1 is sent as "1".
            val = CInt(NudGSMRetorno.Value)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The relay logic value goes in the fourth argument like the other setters; the
                ' third argument stays empty.
                rvs = DClass.NewCommand(713, UnitID, "", CStr(val), "", "", "", "", "", "", "", "", "") 'STX01 
                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

#End Region


End Class
