' Turns choices on this unit configuration form into numbered commands sent through
' DClass.NewCommand for the unit in UnitID. The commands cover rule insert, remove, enable and
' disable (1400 to 1403), a logistics setup (1302) and four USB commands (1600 to 1603). Button
' handlers check the selection or inputs first. They then either call a worker that confirms,
' sends and, on ErrID 0, reloads the rule list with GetUnitRules, or confirm and send themselves.
' Checkbox handlers keep panels in step with their boxes, and the camera buttons validate text
' before passing a channel number to the camera helpers.
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Needs exactly one row selected in both LVRegras and LVRegrasUnidade, otherwise it warns and
    ''' stops. The integer from the LVRegras row text and the integer in LblRegraID are passed on
    ''' with a one-letter state. LblRegraID is the value last copied in by
    ''' LVRegrasUnidade_SelectedIndexChanged.
    ''' </summary>
    Private Sub BtnRegraInserir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRegraInserir.Click
        Try
            Dim RuleIndex As Integer, RuleID As Integer, RuleState As String = ""
            If LVRegras.SelectedItems.Count <> 1 Or LVRegrasUnidade.SelectedItems.Count <> 1 Then
                MessageBox.Show(Me, "Selecione a regra e a posição onde deseja inseri-la antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' CInt throws on non-numeric row or label text, and that exception ends in the Catch
            ' below.
            RuleIndex = CInt(LVRegras.SelectedItems(0).Text)
            RuleID = CInt(LblRegraID.Text)
            ' Select Case True takes the first checked radio; if neither is checked, RuleState
            ' stays empty and the command carries an empty state field.
            Select Case True
                Case RadRegraHabilitada.Checked
                    RuleState = "E"
                Case RadRegraDesabilitada.Checked
                    RuleState = "D"
            End Select
            InserirRegra(UnitID, RuleID, RuleIndex, RuleState)
        Catch ex As Exception
            ' Exceptions are shown only when bShowError is set, otherwise the click ends silently;
            ' every handler below with a Try block follows this same pattern.
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnRegraInserir_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Worker for the insert. After a Yes, it sends command 1400 with the unit, an empty field,
    ''' then RuleIndex, RuleID and RuleState as text, and the rest empty. On ErrID 0 the rule list
    ''' is reloaded before the success message, so the list already shows the change. Any other
    ''' ErrID returns with no message at all.
    ''' </summary>
    Private Sub InserirRegra(ByVal UnitID As String, ByVal RuleIndex As Integer, ByVal RuleID As Integer, ByVal RuleState As String)
        Try
            ' No default button is given, so Yes is the default here, unlike the command handlers
            ' further down, which default to No.
            Dim response As DialogResult = MessageBox.Show(Me, My.Resources.Resource.confirma_inclusao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                If DClass.NewCommand(1400, UnitID, "", CStr(RuleIndex), CStr(RuleID), RuleState, "", "", "", "", "", "", "").ErrID = 0 Then
                    GetUnitRules()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "InserirRegra", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Removal works on the single selected LVRegrasUnidade row, whose text must parse as an
    ''' integer position; besides the unit, that position is all command 1401 needs.
    ''' </summary>
    Private Sub BtnRemoverRegra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRemoverRegra.Click
        Try
            Dim RuleIndex As Integer
            If LVRegrasUnidade.SelectedItems.Count <> 1 Then
                MessageBox.Show(Me, "Selecione a regra antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            RuleIndex = CInt(LVRegrasUnidade.SelectedItems(0).Text)
            RemoverRegra(UnitID, RuleIndex)
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnRegraInserir_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Same confirm, send and reload sequence as InserirRegra, but with the confirma_exclusao text
    ''' and command 1401 carrying only the position.
    ''' </summary>
    Private Sub RemoverRegra(ByVal UnitID As String, ByVal RuleIndex As Integer)
        Try
            Dim response As DialogResult = MessageBox.Show(Me, My.Resources.Resource.confirma_exclusao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                If DClass.NewCommand(1401, UnitID, "", CStr(RuleIndex), "", "", "", "", "", "", "", "", "").ErrID = 0 Then
                    GetUnitRules()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "RemoverRegra", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the selected unit rule into the detail controls: SubItems(0) is the row's own text
    ''' and SubItems(1) the rule text. The event also fires with zero selected items while the
    ''' selection moves, and the early exit keeps SelectedItems(0) from throwing. In that case
    ''' LblRegraID keeps its previous value.
    ''' </summary>
    Private Sub LVRegrasUnidade_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVRegrasUnidade.SelectedIndexChanged
        Try
            If LVRegrasUnidade.SelectedItems.Count = 0 Then Exit Sub
            LblRegraID.Text = LVRegrasUnidade.SelectedItems(0).SubItems(0).Text
            TxtRegra.Text = LVRegrasUnidade.SelectedItems(0).SubItems(1).Text
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "LVRegrasUnidade_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Picks command 1402 or 1403 from the radio pair; if neither radio is checked, nothing is sent
    ''' and no message appears.
    ''' </summary>
    Private Sub BtnStatusRegra_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnStatusRegra.Click
        Try
            Dim RuleIndex As Integer
            If LVRegrasUnidade.SelectedItems.Count <> 1 Then
                MessageBox.Show(Me, "Selecione a regra antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            RuleIndex = CInt(LVRegrasUnidade.SelectedItems(0).Text)
            Select Case True
                Case RadHabilitarRegra.Checked
                    HabilitarRegra(UnitID, RuleIndex)
                Case RadDesabilitarRegra.Checked
                    DesabilitarRegra(UnitID, RuleIndex)
            End Select
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnRegraInserir_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Enable worker: confirms with confirma_alteracao, sends 1402 with the position, and reloads
    ''' with GetUnitRules only on ErrID 0.
    ''' </summary>
    Private Sub HabilitarRegra(ByVal UnitID As String, ByVal RuleIndex As Integer)
        Try
            Dim response As DialogResult = MessageBox.Show(Me, My.Resources.Resource.confirma_alteracao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                If DClass.NewCommand(1402, UnitID, "", CStr(RuleIndex), "", "", "", "", "", "", "", "", "").ErrID = 0 Then
                    GetUnitRules()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "RemoverRegra", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Counterpart of HabilitarRegra that differs only in sending command 1403.
    ''' </summary>
    Private Sub DesabilitarRegra(ByVal UnitID As String, ByVal RuleIndex As Integer)
        Try
            Dim response As DialogResult = MessageBox.Show(Me, My.Resources.Resource.confirma_alteracao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question)
            If response = DialogResult.Yes Then
                If DClass.NewCommand(1403, UnitID, "", CStr(RuleIndex), "", "", "", "", "", "", "", "", "").ErrID = 0 Then
                    GetUnitRules()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "RemoverRegra", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The logistics panel is editable only while its box is ticked; any exception here is
    ''' swallowed without a message.
    ''' </summary>
    Private Sub ChkLogistica_CheckStateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChkLogistica.CheckStateChanged
        Try
            PnlLogistica.Enabled = ChkLogistica.Checked
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Builds command 1302 from the logistics panel. The confirmation defaults to No, so pressing
    ''' Enter cancels. Unlike the rule workers, this handler reports success and failure itself and
    ''' reloads nothing.
    ''' </summary>
    Private Sub BtnRegLogistica_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRegLogistica.Click
        Try
            Dim CommandID As Integer = 1302
            ' OutputOpt is a sum of distinct bit weights, one per output: serial 1, GPRS 2, memory
            ' 8, USB 128. For example, GPRS and USB ticked give 2 + 128 = 130, sent as "130";
            ' nothing ticked sends "0".
            Dim OutputOpt As Integer = 0
            ' InfraOpt becomes 1 when RadDentroFora is checked, 2 when RadEntrandoSaindo is, and
            ' stays 0 if neither is.
            Dim InfraOpt As Integer = 0
            ' WorkOpt is 1 when ChkLogistica is ticked and 0 otherwise; all other panel values are
            ' sent either way.
            Dim WorkOpt As Integer = 0
            Dim IniInputs As String = "", IniInputsStatus As String = "", EndInputs As String = "", EndInputsStatus As String = ""

            If MessageBox.Show(Me, "Confirma envio desse comando?", _
                                   "Pedido de Confirmação", _
                    MessageBoxButtons.YesNo, MessageBoxIcon.Question, _
                    MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If

            'Dados do Output
            If ChkLgtGPRS.Checked = True Then OutputOpt = OutputOpt + 2
            If ChkLgtSerial.Checked = True Then OutputOpt = OutputOpt + 1
            If ChkLgtUSB.Checked = True Then OutputOpt = OutputOpt + 128
            If ChkLgtMemoria.Checked = True Then OutputOpt = OutputOpt + 8

            'Dados da Infraestrutura
            Select Case True
                Case RadDentroFora.Checked
                    InfraOpt = 1
                Case RadEntrandoSaindo.Checked
                    InfraOpt = 2
            End Select

            'Dados do Monitoramento
            If ChkLogistica.Checked = True Then WorkOpt = 1

            ' Each sensor group is first a four-character string of 0 and 1, with sensor 4 first
            ' and sensor 1 last. It is then handed to BinaryToDecimal, whose result replaces the
            ' string. For example, start sensors 1 and 3 ticked give "0101".
            IniInputs = IIf(ChkSensorIni4.Checked = True, "1", "0")
            IniInputs = IniInputs & IIf(ChkSensorIni3.Checked = True, "1", "0")
            IniInputs = IniInputs & IIf(ChkSensorIni2.Checked = True, "1", "0")
            IniInputs = IniInputs & IIf(ChkSensorIni1.Checked = True, "1", "0")
            IniInputs = BinaryToDecimal(IniInputs)

            ' A status character is 1 only when its sensor is ticked and its On radio selected; an
            ' unticked sensor always adds 0. With sensors 1 and 3 ticked and only sensor 3 On, the
            ' string is "0100".
            IniInputsStatus = IIf(ChkSensorIni4.Checked = True, IIf(RadSensorIni4On.Checked, "1", "0"), "0")
            IniInputsStatus = IniInputsStatus & IIf(ChkSensorIni3.Checked = True, IIf(RadSensorIni3On.Checked, "1", "0"), "0")
            IniInputsStatus = IniInputsStatus & IIf(ChkSensorIni2.Checked = True, IIf(RadSensorIni2On.Checked, "1", "0"), "0")
            IniInputsStatus = IniInputsStatus & IIf(ChkSensorIni1.Checked = True, IIf(RadSensorIni1On.Checked, "1", "0"), "0")
            IniInputsStatus = BinaryToDecimal(IniInputsStatus)

            ' End sensors use the same layout as the start sensors, with sensor 4 leftmost.
            EndInputs = IIf(ChkSensorFim4.Checked = True, "1", "0")
            EndInputs = EndInputs & IIf(ChkSensorFim3.Checked = True, "1", "0")
            EndInputs = EndInputs & IIf(ChkSensorFim2.Checked = True, "1", "0")
            EndInputs = EndInputs & IIf(ChkSensorFim1.Checked = True, "1", "0")
            EndInputs = BinaryToDecimal(EndInputs)

            EndInputsStatus = IIf(ChkSensorFim4.Checked = True, IIf(RadSensorFim4On.Checked, "1", "0"), "0")
            EndInputsStatus = EndInputsStatus & IIf(ChkSensorFim3.Checked = True, IIf(RadSensorFim3On.Checked, "1", "0"), "0")
            EndInputsStatus = EndInputsStatus & IIf(ChkSensorFim2.Checked = True, IIf(RadSensorFim2On.Checked, "1", "0"), "0")
            EndInputsStatus = EndInputsStatus & IIf(ChkSensorFim1.Checked = True, IIf(RadSensorFim1On.Checked, "1", "0"), "0")
            EndInputsStatus = BinaryToDecimal(EndInputsStatus)

            ' After the unit and an empty field, the field order is output, infrastructure and
            ' work options, then start mask, start status, end mask and end status; the last three
            ' fields are empty.
            rvs = DClass.NewCommand(CommandID, UnitID, "", _
                                    CStr(OutputOpt), _
                                    CStr(InfraOpt), _
                                    CStr(WorkOpt), _
                                    IniInputs, _
                                    IniInputsStatus, _
                                    EndInputs, _
                                    EndInputsStatus, _
                                    "", "", "")

            ' Any nonzero ErrID shows one generic error text, still with the information icon.
            Select Case rvs.ErrID
                Case 0
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, _
                                    My.Resources.Resource.msgBoxCaption, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                Case Else
                    MessageBox.Show(Me, "Erro ao realizar a operação!", _
                                    My.Resources.Resource.msgBoxCaption, _
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
            End Select

        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Unticking a sensor disables its panel and forces its Off radio, so a disabled panel always
    ''' shows Off; the seven handlers below repeat this for their own sensor.
    ''' </summary>
    Private Sub ChkSensorIni1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorIni1.CheckStateChanged
        PnlInputIni1.Enabled = ChkSensorIni1.Checked
        If ChkSensorIni1.Checked = False Then RadSensorIni1Off.Checked = True
    End Sub

    Private Sub ChkSensorIni2_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorIni2.CheckStateChanged
        PnlInputIni2.Enabled = ChkSensorIni2.Checked
        If ChkSensorIni2.Checked = False Then RadSensorIni2Off.Checked = True
    End Sub

    Private Sub ChkSensorIni3_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorIni3.CheckStateChanged
        PnlInputIni3.Enabled = ChkSensorIni3.Checked
        If ChkSensorIni3.Checked = False Then RadSensorIni3Off.Checked = True
    End Sub

    Private Sub ChkSensorIni4_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorIni4.CheckStateChanged
        PnlInputIni4.Enabled = ChkSensorIni4.Checked
        If ChkSensorIni4.Checked = False Then RadSensorIni4Off.Checked = True
    End Sub

    Private Sub ChkSensorFim1_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorFim1.CheckStateChanged
        PnlInputFim1.Enabled = ChkSensorFim1.Checked
        If ChkSensorFim1.Checked = False Then RadSensorFim1Off.Checked = True
    End Sub

    Private Sub ChkSensorFim2_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorFim2.CheckStateChanged
        PnlInputFim2.Enabled = ChkSensorFim2.Checked
        If ChkSensorFim2.Checked = False Then RadSensorFim2Off.Checked = True
    End Sub

    Private Sub ChkSensorFim3_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorFim3.CheckStateChanged
        PnlInputFim3.Enabled = ChkSensorFim3.Checked
        If ChkSensorFim3.Checked = False Then RadSensorFim3Off.Checked = True
    End Sub

    Private Sub ChkSensorFim4_CheckStateChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkSensorFim4.CheckStateChanged
        PnlInputFim4.Enabled = ChkSensorFim4.Checked
        If ChkSensorFim4.Checked = False Then RadSensorFim4Off.Checked = True
    End Sub

    ''' <summary>
    ''' Sends command 1600 with only the unit filled in, after a confirmation that defaults to No.
    ''' </summary>
    Private Sub BtnUSBGetEspera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUSBGetEspera.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If
            rvs = DClass.NewCommand(1600, UnitID, _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", "", "")
            Select Case rvs.ErrID
                Case 0

            End Select

        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The box value is read before the confirmation and converted with CInt, which rounds a
    ''' fractional Decimal to the nearest integer, halves to even (2.5 becomes 2). The result goes
    ''' out as command 1601 in the field after the empty one.
    ''' </summary>
    Private Sub BtnUSBSetEspera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUSBSetEspera.Click
        Try
            Dim NewTimer As Integer = 0
            NewTimer = CInt(NudUSBEspera.Value)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If
            rvs = DClass.NewCommand(1601, UnitID, _
                           "", _
                           CStr(NewTimer), _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", "", "")
            Select Case rvs.ErrID
                Case 0

            End Select

        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Command 1602, again with only the unit filled in and every other field empty.
    ''' </summary>
    Private Sub BtnUSBGetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUSBGetEventos.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If
            rvs = DClass.NewCommand(1602, UnitID, _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", _
                           "", "", "")
            Select Case rvs.ErrID
                Case 0

            End Select

        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Usbevent packs the eight event checkboxes into one mask whose weights match their names. For
    ''' example, ticking 1, 4 and 128 gives 133, all eight give 255, and none gives 0. The mask is
    ''' built before the confirmation and sent as decimal text with command 1603.
    ''' </summary>
    Private Sub BtnUSBSetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUSBSetEventos.Click
        Try
            Dim Usbevent As Int32 = 0

            Usbevent = 0
            If ChkUsbEventos1.Checked = True Then Usbevent = Usbevent + 1
            If ChkUsbEventos2.Checked = True Then Usbevent = Usbevent + 2
            If ChkUsbEventos4.Checked = True Then Usbevent = Usbevent + 4
            If ChkUsbEventos8.Checked = True Then Usbevent = Usbevent + 8
            If ChkUsbEventos16.Checked = True Then Usbevent = Usbevent + 16
            If ChkUsbEventos32.Checked = True Then Usbevent = Usbevent + 32
            If ChkUsbEventos64.Checked = True Then Usbevent = Usbevent + 64
            If ChkUsbEventos128.Checked = True Then Usbevent = Usbevent + 128

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", _
                 MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) <> DialogResult.Yes Then
                Exit Sub
            End If
            rvs = DClass.NewCommand(1603, UnitID, "", Usbevent.ToString, "", "", "", "", "", "", "", "", "")
            Select Case rvs.ErrID
                Case 0

            End Select

        Catch ex As Exception
            If Not bShowError Then Exit Sub
            MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Trims name and address in place, so the boxes show exactly what was validated. Index 0 of
    ''' CboVidCanal counts as no channel chosen. Otherwise the combo text is converted with CInt and
    ''' passed with the name and address to AdicionarCamera.
    ''' </summary>
    Private Sub btnVidNew_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVidNew.Click
        TxtVidNome.Text = TxtVidNome.Text.Trim
        TxtVidEndereco.Text = TxtVidEndereco.Text.Trim

        If CboVidCanal.SelectedIndex = 0 Or TxtVidNome.Text.Length = 0 Or TxtVidEndereco.Text.Length = 0 Then
            MessageBox.Show(My.Resources.Resource.parametro, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        AdicionarCamera(CInt(CboVidCanal.Text), TxtVidNome.Text, TxtVidEndereco.Text)
    End Sub

    Private Sub BtnVidSet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVidSet.Click
        TxtVidNome.Text = TxtVidNome.Text.Trim
        TxtVidEndereco.Text = TxtVidEndereco.Text.Trim

        ' Name and address must be filled in, and the current combo text must be numeric before
        ' it is taken as the channel.
        If TxtVidNome.Text.Length = 0 Or TxtVidEndereco.Text.Length = 0 Or Not IsNumeric(CboVidCanal.Text) Then
            MessageBox.Show(My.Resources.Resource.parametro, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        ' The edited camera is identified only by the channel in the combo text, not by any
        ' LVCameras selection.
        EditarCamera(CInt(CboVidCanal.Text), TxtVidNome.Text, TxtVidEndereco.Text)
    End Sub

    ''' <summary>
    ''' Removal requires a selected camera in LVCameras, but the channel passed to RemoverCamera is
    ''' read from the combo text, so both must refer to the same camera. Name and address are not
    ''' checked here.
    ''' </summary>
    Private Sub BtnVidDel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVidDel.Click
        If LVCameras.Items.Count = 0 Or LVCameras.SelectedItems.Count = 0 Or Not IsNumeric(CboVidCanal.Text) Then
            MessageBox.Show(My.Resources.Resource.parametro, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End If
        RemoverCamera(CInt(CboVidCanal.Text))
    End Sub

End Class
