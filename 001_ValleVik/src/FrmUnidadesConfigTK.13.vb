' Sends configuration and query commands for the unit identified by UnitID, building them from the
' form's tracking, odometer and log controls. Every command goes through DClass.NewCommand with a
' numeric code, UnitID and, when needed, one value in the fourth argument. Most button handlers
' first ask a Yes/No question whose default is No, then read spin, numeric or radio controls and
' send one or several commands in a fixed order. Every reply is stored in the shared rvs field, so
' after a handler only the last reply remains there. Radio change handlers call SetKmEvt to
' re-range the km-per-event spinner for the chosen odometer mode, and the odometer spinner caps
' the trip-odometer spinner. An exception stops the remaining sends in that handler and is shown
' only when bShowError is set.
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Controles de Tela "

#Region " Comandos Acima "

    ''' <summary>
    ''' Sends six settings in a fixed order: position type, distance (532), interval (505), angle
    ''' (534), compression and repetitions (510). All values are read from the controls at click
    ''' time, after confirmation.
    ''' </summary>
    Private Sub BtnTrkSetTodos_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkSetTodos.Click
        Try

            ' Holds the code picked by a radio group; it is reused later for the compression
            ' choice, so its value there depends on which compression radio is checked.
            Dim iCmd As Integer = 0

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Tipo de Posição 
            '------------------
            Select Case True
                ' Select Case True runs the first Case whose Checked is True, so RadTrkTipo0 to
                ' RadTrkTipo5 map to codes 525 to 530 in order; for example, RadTrkTipo3 checked
                ' gives 528.
                Case RadTrkTipo0.Checked
                    iCmd = 525
                Case RadTrkTipo1.Checked
                    iCmd = 526
                Case RadTrkTipo2.Checked
                    iCmd = 527
                Case RadTrkTipo3.Checked
                    iCmd = 528
                Case RadTrkTipo4.Checked
                    iCmd = 529
                Case RadTrkTipo5.Checked
                    iCmd = 530
            End Select

            ' Enviar Comando
            rvs = DClass.NewCommand(iCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Distância
            '------------
            Dim novaDist As Integer = CInt(NudTrkDistancia.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(532, UnitID, "", novaDist, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Tempo
            Dim novoTempo As Integer = CInt(NudTrkIntervalo.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(505, UnitID, "", novoTempo, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Ângulo para envio de posição
            '------------------------------
            Dim novoAngulo As Integer = CInt(NudTrkAngulo.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(534, UnitID, "", novoAngulo, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Compressão
            '-----------
            Select Case True
                ' RadTrkCompressaoHabilitada gives 507 and RadTrkCompressaoDesabilitada gives 508;
                ' either code overwrites the position-type code still held in iCmd.
                Case RadTrkCompressaoHabilitada.Checked
                    iCmd = 507
                Case RadTrkCompressaoDesabilitada.Checked
                    iCmd = 508
            End Select

            ' Enviar Comando
            rvs = DClass.NewCommand(iCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")
            If rvs.ErrID = 0 Then
            End If

            ' Repetições
            '-------------
            Dim qtdRepeticoes As Integer = CInt(NudTrkRepeticoes.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(510, UnitID, "", qtdRepeticoes, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            ' Any exception, whether from CInt on a control value or from NewCommand, skips every
            ' command after it; the handler does nothing to reverse commands already sent. The
            ' message box appears only when bShowError is True.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Single query with code 511 after confirmation; the reply is left in rvs for whatever reads
    ''' it next.
    ''' </summary>
    Private Sub BtnTrkGetParametros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkGetParametros.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(511, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds a field mask from seven check boxes and sends it as text with code 512. The mask is
    ''' computed before the confirmation prompt, but nothing is sent unless the user answers Yes.
    ''' </summary>
    Private Sub BtnTrkSetParametros_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkSetParametros.Click
        Try

            ' Starts at 0, so with no box checked the mask sent is "0".
            Dim iCmd As Integer = 0

            ' Dados do Evento 
            '-----------------
            iCmd = 0

            ' Each check box adds a different power of two, so the sum is a bit mask from 0 to
            ' 127. For example, ChkTrkGpsGsm, ChkTrkAltitude and ChkTrkDataHora checked give 64 +
            ' 8 + 1 = 73, sent as "73".
            If ChkTrkGpsGsm.Checked Then
                iCmd += 64
            End If

            If ChkTrkIO.Checked Then
                iCmd += 32
            End If

            If ChkTrkSatelites.Checked Then
                iCmd += 16
            End If

            If ChkTrkAltitude.Checked Then
                iCmd += 8
            End If

            If ChkTrkVelocidadeDirecao.Checked Then
                iCmd += 4
            End If

            If ChkTrkLatitudeLongitude.Checked Then
                iCmd += 2
            End If

            ' Lowest bit of the mask; all seven boxes checked give 127.
            If ChkTrkDataHora.Checked Then
                iCmd += 1
            End If

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(512, UnitID, "", iCmd.ToString, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' One confirmation covers four queries sent in this order: 513, 516, 518 and 520. An exception
    ''' on any of them stops the rest, and only the reply to the last one sent stays in rvs.
    ''' </summary>
    Private Sub BtnTrkGetVelocidade_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkGetVelocidade.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(513, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '--------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(516, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '--------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(518, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '--------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(520, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the lower limit (517), upper limit (519) and tolerance (521), then the enable or
    ''' disable code, all after one confirmation.
    ''' </summary>
    Private Sub BtnTrkSetVelocidade_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkSetVelocidade.Click
        Try

            ' Receives the enable/disable code; it stays 0 if neither velocity radio is checked.
            Dim iCmd As Integer = 0
            ' Reused for each numeric value in turn; CInt rounds the control's Decimal Value to
            ' the nearest integer, with halves going to the even neighbour, so 2.5 becomes 2.
            Dim iVal As Integer = 0

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Limite inferior
            iVal = CInt(NudTrkVelMinima.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(517, UnitID, "", iVal, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Limite superior
            iVal = CInt(NudTrkVelMaxima.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(519, UnitID, "", iVal, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Tempo de tolerância
            iVal = CInt(NudTrkVelTolerancia.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(521, UnitID, "", iVal, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            ' Habilita/desabilita
            Select Case True
                ' RadTrkVelHabilitado sends 514 and RadTrkVelDesabilitado sends 515; this goes
                ' last, after the three limits.
                Case RadTrkVelHabilitado.Checked
                    iCmd = 514
                Case RadTrkVelDesabilitado.Checked
                    iCmd = 515
            End Select

            ' Enviar Comando
            rvs = DClass.NewCommand(iCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Odometer query with code 535 after confirmation.
    ''' </summary>
    Private Sub BtnTrkGetOdometro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkGetOdometro.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(535, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sets the odometer with the CommandID.SetOdometer member instead of a literal code; the value
    ''' is taken from SpinTrkOdometro.
    ''' </summary>
    Private Sub BtnTrkSetOdometro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkSetOdometro.Click
        Try

            Dim iVal As Integer = 0

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' CInt raises OverflowException when the spin value is outside Integer range; the
            ' Catch below then reports it and nothing is sent.
            iVal = CInt(SpinTrkOdometro.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(CommandID.SetOdometer, UnitID, "", iVal, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the trip-odometer spinner's MaxValue equal to the odometer value, so SpinTrkOdometro2
    ''' cannot exceed it; for example, an odometer of 1200 caps the trip value at 1200. Any error
    ''' here is swallowed without a message.
    ''' </summary>
    Private Sub SpinTrkOdometro_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinTrkOdometro.ValueChanged
        Try
            ' Atualiza no grupo valor em tempo real
            SpinTrkOdometro2.Properties.MaxValue = SpinTrkOdometro.Value
        Catch ex As Exception
            ' Nothing
        End Try
    End Sub

    ''' <summary>
    ''' Resets the trip odometer without a confirmation prompt. Only when ErrID is 0 does the
    ''' spinner show zero; on any other ErrID the displayed value is left as it was.
    ''' </summary>
    Private Sub BtnTrkSetZerarOdometro2_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetZerarOdometro2.Click
        Try

            ' Zera o valor no campo de tempo real
            rvs = DClass.NewCommand(CommandID.ResetTripOdometer, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verifica retorno
            Select Case rvs.ErrID
                Case 0      ' ok

                    ' Mostra Zerado
                    SpinTrkOdometro2.Value = 0

            End Select

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "btnSave_Click", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the trip-odometer spinner's Text, not its numeric Value, with code 536 and no
    ''' confirmation, so the value goes out exactly as the control displays it. The Select has no
    ''' branch that acts on the result.
    ''' </summary>
    Private Sub BtnTrkSetOdometro2_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetOdometro2.Click
        Try

            Dim newValue As String = SpinTrkOdometro2.Text

            ' Envia o valor do campo de tempo real
            rvs = DClass.NewCommand(536, UnitID, "", newValue, "", "", "", "", "", "", "", "", "")

            ' Verifica retorno
            Select Case rvs.ErrID
                Case 0      ' ok

            End Select

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnTrkOdometro_Click", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Km-per-event query with code 550; BtnTrkGetOdomPar_Click sends the same code as its last
    ''' query.
    ''' </summary>
    Private Sub BtnTrkGetKmPorEvento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkGetKmPorEvento.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(550, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends SpinTrkKmEvt with code 551, the same command BtnTrkSetOdomPar_Click sends last. The
    ''' spinner's allowed range at that moment comes from SetKmEvt.
    ''' </summary>
    Private Sub BtnTrkSetKmPorEvento_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkSetKmPorEvento.Click
        Try

            Dim iVal As Integer = 0

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            iVal = CInt(SpinTrkKmEvt.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(551, UnitID, "", iVal, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' One confirmation covers six odometer queries sent in this order: 537, 542, 544, 546, 548 and
    ''' 550. An exception stops the remaining ones.
    ''' </summary>
    Private Sub BtnTrkGetOdomPar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnTrkGetOdomPar.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(537, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(542, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(544, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(546, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(548, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Enviar Comando
            rvs = DClass.NewCommand(550, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the odometer mode first, then sensor (543), pulses (545), redundancy sensor (547),
    ''' redundancy pulses (549) and km per event (551). Each value is rounded to Integer by CInt.
    ''' </summary>
    Private Sub BtnTrkSetOdomPar_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetOdomPar.Click
        Try

            ' Stays 0 when no mode radio is checked, and that 0 is then sent as the mode code.
            Dim iCmd As Integer = 0
            ' Reused for each of the five numeric values in turn.
            Dim iInt As Integer

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Modo do Odômetro
            Select Case True
                ' RadTrkOdomModoNone gives 552, RadTrkOdomModoServ gives 538 and RadTrkOdomModoGPS
                ' gives 539; RadTrkOdomModoTac gives 540, or 541 when ChkTrkTacRed is also
                ' checked.
                Case RadTrkOdomModoNone.Checked
                    iCmd = 552
                Case RadTrkOdomModoServ.Checked
                    iCmd = 538
                Case RadTrkOdomModoGPS.Checked
                    iCmd = 539
                Case RadTrkOdomModoTac.Checked
                    ' ChkTrkTacRed only affects the mode code; the redundancy sensor and pulse
                    ' values below are sent in every mode.
                    If ChkTrkTacRed.Checked Then
                        iCmd = 541
                    Else
                        iCmd = 540
                    End If
            End Select

            ' Enviar Comando
            rvs = DClass.NewCommand(iCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Sensor
            iInt = CInt(SpinTrkSensorTac.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(543, UnitID, "", iInt, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Pulsos
            iInt = CInt(SpinTrkPulsosTac.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(545, UnitID, "", iInt, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Sensor Redundância
            iInt = CInt(SpinTrkSensorTacRed.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(547, UnitID, "", iInt, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Pulsos Redundância
            iInt = CInt(SpinTrkPulsosTacRed.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(549, UnitID, "", iInt, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

            '-----------------------------------------------

            ' Km por Evento
            iInt = CInt(SpinTrkKmEvt.Value)

            ' Enviar Comando
            rvs = DClass.NewCommand(551, UnitID, "", iInt, "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' These three handlers run on every CheckedChanged, whether the radio became checked or
    ''' unchecked. SetKmEvt reads the current state of all three radios rather than the sender, so
    ''' repeated calls agree.
    ''' </summary>
    Private Sub RadTrkOdomModoServ_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadTrkOdomModoServ.CheckedChanged
        SetKmEvt()
    End Sub

    Private Sub RadTrkOdomModoGPS_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadTrkOdomModoGPS.CheckedChanged
        SetKmEvt()
    End Sub

    Private Sub RadTrkOdomModoTac_CheckedChanged(sender As Object, e As System.EventArgs) Handles RadTrkOdomModoTac.CheckedChanged
        SetKmEvt()
    End Sub

    ''' <summary>
    ''' Re-ranges the km-per-event spinner from the checked odometer mode and resets its value to
    ''' the new minimum. Serv gives range 0 to 1, value 0 and a disabled spinner; GPS or Tac give
    ''' range 1 to 65000, value 1 and an enabled spinner. RadTrkOdomModoNone has no case and no
    ''' handler calling this method, so choosing it leaves the previous range and value in place.
    ''' Any value the user entered is lost on each call that matches a case.
    ''' </summary>
    Private Sub SetKmEvt()
        Select Case True
            Case RadTrkOdomModoServ.Checked
                SpinTrkKmEvt.Properties.MinValue = 0
                SpinTrkKmEvt.Properties.MaxValue = 1
                ' The value is set after both bounds change, so it always equals the new MinValue,
                ' whatever the old value was.
                SpinTrkKmEvt.Value = SpinTrkKmEvt.Properties.MinValue
                SpinTrkKmEvt.Enabled = False
            Case RadTrkOdomModoGPS.Checked
                SpinTrkKmEvt.Properties.MinValue = 1
                SpinTrkKmEvt.Properties.MaxValue = 65000
                SpinTrkKmEvt.Value = SpinTrkKmEvt.Properties.MinValue
                SpinTrkKmEvt.Enabled = True
            Case RadTrkOdomModoTac.Checked
                SpinTrkKmEvt.Properties.MinValue = 1
                SpinTrkKmEvt.Properties.MaxValue = 65000
                SpinTrkKmEvt.Value = SpinTrkKmEvt.Properties.MinValue
                SpinTrkKmEvt.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' Log mode query with code 600 after confirmation.
    ''' </summary>
    Private Sub BtnLogGetModo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLogGetModo.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(600, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends one log-mode code chosen by radio after confirmation.
    ''' </summary>
    Private Sub BtnLogSetModo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLogSetModo.Click
        Try

            ' Stays 0 if none of the three log radios is checked, and that 0 is then sent.
            Dim iCmd As Integer = 0

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Modo
            Select Case True
                ' RadLogModoDesativado gives 601, RadLogModoSemGprs gives 602 and RadLogModoSempre
                ' gives 603.
                Case RadLogModoDesativado.Checked
                    iCmd = 601
                Case RadLogModoSemGprs.Checked
                    iCmd = 602
                Case RadLogModoSempre.Checked
                    iCmd = 603
            End Select

            ' Enviar Comando
            rvs = DClass.NewCommand(iCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Log count query with code 604 after confirmation.
    ''' </summary>
    Private Sub BtnLogGetQtde_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLogGetQtde.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(604, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Log send query with code 606 after confirmation; like the other queries, its reply is only
    ''' kept in rvs.
    ''' </summary>
    Private Sub BtnLogGetEnvio_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnLogGetEnvio.Click
        Try

            'Envia apenas se confirmado
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> Windows.Forms.DialogResult.Yes Then Return

            ' Enviar Comando
            rvs = DClass.NewCommand(606, UnitID, "", "", "", "", "", "", "", "", "", "", "")

            ' Verificar Retorno
            If rvs.ErrID = 0 Then
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

#End Region     ' Comandos Acima

#End Region     ' Controles de Tela

End Class
