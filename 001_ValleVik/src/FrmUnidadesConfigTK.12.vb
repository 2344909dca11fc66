' These click handlers turn the form's radio buttons, check boxes, text boxes and numeric spinners
' into numbered commands for the unit in UnitID. Each command goes through DClass.NewCommand, and
' its result lands in the shared rvs field. Every handler first asks for confirmation, with No as
' the default button, and sends nothing unless the user answers Yes. The SMS region registers a
' phone number plus an eight-bit notification mask for one of eleven slots, and reads or writes
' one numeric setting. The tracking region reads and writes mode, type, distance, interval, angle,
' compression and repetition settings. Query buttons send fixed codes with empty parameters, while
' setter buttons pick a code from the selected radio button or put a spinner value in the fourth
' argument.
Imports HeliosProxy
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region " RASTREADOR - SMS "

    ''' <summary>
    ''' Sends two commands for whichever SMS number slot is selected: one carries the phone number
    ''' text and one carries a bitmask of that slot's ticked check boxes. The chosen slot decides
    ''' both command codes, so the Select Case below only fills in the two codes, the text and the
    ''' mask, and the two sends after it are shared by all eleven slots.
    ''' </summary>
    Private Sub BtnSmsSetNumeros_Click(sender As System.Object, e As System.EventArgs) Handles BtnSmsSetNumeros.Click
        Try
            ' If no slot radio button is checked, both codes stay 0, the text stays empty and the
            ' mask stays 0, and the two calls below are still made with those values.
            Dim iCmdDadosT As Integer = 0
            Dim iCmdParamT As Integer = 0

            Dim sOp1T As String = ""
            Dim iOp2T As Integer = 0

            ' Button2 (No) is the default, so pressing Enter cancels. Nothing is sent unless the
            ' answer is Yes.
            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Select Case True runs only the first Case whose Checked is True, so if several
                ' slot buttons were somehow checked together, the one earliest in this list wins.
                Select Case True

                    ' The central slot uses data code 906 and parameter code 930, the base of the
                    ' arithmetic step that the numbered slots follow.
                    Case RadSmsNumCentral.Checked
                        iCmdDadosT = 906
                        iCmdParamT = 930

                        ' The number text is passed on exactly as typed, with no trimming, length
                        ' or format check in this handler.
                        sOp1T = TxtSmsNumCentral.Text


                        ' Each box adds a distinct power of two, so the mask is the sum of the
                        ' ticked boxes and always lies between 0 and 255. For example,
                        ' Rastreamento, Gprs and Velocidade ticked give 1 + 32 + 128 = 161, and no
                        ' box ticked gives 0.
                        iOp2T = 0
                        If ChkSmsRastreamentoCentral.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanicoCentral.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmwareCentral.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensoresCentral.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadoresCentral.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprsCentral.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergiaCentral.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidadeCentral.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    ' Slots 1 to 10 repeat the central pattern with their own controls. The data
                    ' code is 906 + 2 × n and the parameter code is that plus 24, so slot 1 gives
                    ' 908 and 932, and slot 10 gives 926 and 950.
                    Case RadSmsNum1.Checked
                        iCmdDadosT = 908
                        iCmdParamT = 932

                        sOp1T = TxtSmsNum1.Text

                        ' The bit weights are identical in every slot: 1 Rastreamento, 2 Panico, 4
                        ' Firmware, 8 Sensores, 16 Atuadores, 32 Gprs, 64 Energia, 128 Velocidade.
                        ' A change to one weight must be made in all eleven blocks to keep them
                        ' consistent.
                        iOp2T = 0
                        If ChkSmsRastreamento1.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico1.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware1.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores1.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores1.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs1.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia1.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade1.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum2.Checked
                        iCmdDadosT = 910
                        iCmdParamT = 934

                        sOp1T = TxtSmsNum2.Text

                        iOp2T = 0
                        If ChkSmsRastreamento2.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico2.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware2.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores2.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores2.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs2.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia2.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade2.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum3.Checked
                        iCmdDadosT = 912
                        iCmdParamT = 936

                        sOp1T = TxtSmsNum3.Text

                        iOp2T = 0
                        If ChkSmsRastreamento3.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico3.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware3.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores3.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores3.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs3.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia3.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade3.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum4.Checked
                        iCmdDadosT = 914
                        iCmdParamT = 938

                        sOp1T = TxtSmsNum4.Text

                        iOp2T = 0
                        If ChkSmsRastreamento4.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico4.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware4.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores4.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores4.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs4.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia4.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade4.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum5.Checked
                        iCmdDadosT = 916
                        iCmdParamT = 940

                        sOp1T = TxtSmsNum5.Text

                        iOp2T = 0
                        If ChkSmsRastreamento5.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico5.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware5.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores5.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores5.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs5.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia5.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade5.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum6.Checked
                        iCmdDadosT = 918
                        iCmdParamT = 942

                        sOp1T = TxtSmsNum6.Text

                        iOp2T = 0
                        If ChkSmsRastreamento6.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico6.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware6.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores6.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores6.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs6.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia6.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade6.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum7.Checked
                        iCmdDadosT = 920
                        iCmdParamT = 944

                        sOp1T = TxtSmsNum7.Text

                        iOp2T = 0
                        If ChkSmsRastreamento7.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico7.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware7.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores7.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores7.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs7.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia7.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade7.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum8.Checked
                        iCmdDadosT = 922
                        iCmdParamT = 946

                        sOp1T = TxtSmsNum8.Text

                        iOp2T = 0
                        If ChkSmsRastreamento8.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico8.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware8.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores8.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores8.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs8.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia8.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade8.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    Case RadSmsNum9.Checked
                        iCmdDadosT = 924
                        iCmdParamT = 948

                        sOp1T = TxtSmsNum9.Text

                        iOp2T = 0
                        If ChkSmsRastreamento9.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico9.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware9.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores9.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores9.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs9.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia9.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade9.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If

                    ' The last slot ends the even sequence of data codes at 926. The odd code 927
                    ' and the next even code 928 are the ones the wait-time handlers below send.
                    Case RadSmsNum10.Checked
                        iCmdDadosT = 926
                        iCmdParamT = 950

                        sOp1T = TxtSmsNum10.Text

                        iOp2T = 0
                        If ChkSmsRastreamento10.Checked = True Then
                            iOp2T = iOp2T + 1
                        End If
                        If ChkSmsPanico10.Checked = True Then
                            iOp2T = iOp2T + 2
                        End If
                        If ChkSmsFirmware10.Checked = True Then
                            iOp2T = iOp2T + 4
                        End If
                        If ChkSmsSensores10.Checked = True Then
                            iOp2T = iOp2T + 8
                        End If
                        If ChkSmsAtuadores10.Checked = True Then
                            iOp2T = iOp2T + 16
                        End If
                        If ChkSmsGprs10.Checked = True Then
                            iOp2T = iOp2T + 32
                        End If
                        If ChkSmsEnergia10.Checked = True Then
                            iOp2T = iOp2T + 64
                        End If
                        If ChkSmsVelocidade10.Checked = True Then
                            iOp2T = iOp2T + 128
                        End If
                End Select


                ' The number is sent first, in the fourth argument, with the other string
                ' arguments empty. The ErrID check takes no action, so the flow continues the same
                ' way whatever the result.
                rvs = DClass.NewCommand(iCmdDadosT, UnitID, "", sOp1T, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If

                ' The mask goes out as decimal text in the same argument position, for example
                ' "161". This call runs whatever ErrID the first call returned; only an exception
                ' from the first call keeps it from being sent.
                rvs = DClass.NewCommand(iCmdParamT, UnitID, "", iOp2T.ToString(), "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If


            End If

        Catch ex As Exception
            ' The full exception text appears only when bShowError is set; otherwise the error is
            ' dropped silently. Any command already sent before the exception stays sent.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try


    End Sub

    ''' <summary>
    ''' Sends the fixed code 927 with no parameter. It is one below the 928 that
    ''' BtnSmsSetEspera_Click sends, the same query-then-set numbering the tracking handlers use.
    ''' </summary>
    Private Sub BtnSmsGetEspera_Click(sender As System.Object, e As System.EventArgs) Handles BtnSmsGetEspera.Click
        Try

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The query carries no value, so every string argument after UnitID is empty.
                rvs = DClass.NewCommand(927, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends code 928 with the spinner value shifted down by one as its parameter.
    ''' </summary>
    Private Sub BtnSmsSetEspera_Click(sender As System.Object, e As System.EventArgs) Handles BtnSmsSetEspera.Click

        Try
            Dim iValor As Integer = 0

            ' The spinner value is reduced by one before sending, so a displayed 1 goes out as 0
            ' and 5 as 4. CInt rounds a fractional Decimal to the nearest integer, with ties to
            ' even. The conversion runs before the confirmation prompt, so it happens even when
            ' the user then answers No.
            iValor = CInt(NudSmsEspera.Value - 1)

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Unlike the SMS number handler, the value is passed as an Integer rather than as
                ' text built with ToString.
                rvs = DClass.NewCommand(928, UnitID, "", iValor, "", "", "", "", "", "", "", "", "")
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

#Region " RASTREADOR - TRACKING "

    ''' <summary>
    ''' Sends code 501 with no parameter. BtnTrkSetModo_Click writes the same setting with 502 or
    ''' 503.
    ''' </summary>
    Private Sub BtnTrkGetModo_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkGetModo.Click
        Try

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(501, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends one command whose code carries the choice: 502 for the enabled radio button and 503
    ''' for the disabled one.
    ''' </summary>
    Private Sub BtnTrkSetModo_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetModo.Click
        Try
            Dim iValorCmd As Integer = 0

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' With neither radio button checked, iValorCmd stays 0 and a command with code 0
                ' is sent.
                Select Case True
                    Case RadTrkModoHabilitado.Checked
                        iValorCmd = 502
                    Case RadTrkModoDesabilitado.Checked
                        iValorCmd = 503
                End Select

                rvs = DClass.NewCommand(iValorCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends four queries in a fixed order: 524, 531, 504 and 533. Each is one below a code that
    ''' BtnTrkSetTipo_Click sends (525 onward for the type, then 532, 505 and 534), so this button
    ''' covers the same group of settings that handler writes.
    ''' </summary>
    Private Sub BtnTrkGetTipo_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkGetTipo.Click
        Try

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(524, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                ' Each call overwrites rvs, so after the handler rvs holds only the result of the
                ' last query, 533. A nonzero ErrID from one query does not stop the next.
                rvs = DClass.NewCommand(531, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(504, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(533, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Writes four settings in turn: first the type chosen by radio button, then distance, interval
    ''' and angle taken from spinners. All four go out after a single confirmation.
    ''' </summary>
    Private Sub BtnTrkSetTipo_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetTipo.Click
        Try
            Dim iValorCmd As Integer = 0

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The six radio buttons map to consecutive codes, Tipo0 to 525 up through Tipo5 to
                ' 530, so the code is 525 plus the digit in the radio button's name. With none
                ' checked, the code stays 0.
                Select Case True
                    Case RadTrkTipo0.Checked
                        iValorCmd = 525

                    Case RadTrkTipo1.Checked
                        iValorCmd = 526

                    Case RadTrkTipo2.Checked
                        iValorCmd = 527

                    Case RadTrkTipo3.Checked
                        iValorCmd = 528

                    Case RadTrkTipo4.Checked
                        iValorCmd = 529

                    Case RadTrkTipo5.Checked
                        iValorCmd = 530


                End Select
                ' The type is sent as the command code itself, with no parameter. The three
                ' spinner commands that follow are sent whatever ErrID this call returns.
                rvs = DClass.NewCommand(iValorCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If

                ' From here iValorCmd holds a parameter value rather than a command code. CType
                ' rounds a fractional Decimal to the nearest integer with ties to even, so 2.5
                ' becomes 2 and 3.5 becomes 4.
                iValorCmd = CType(NudTrkDistancia.Value, Integer)
                rvs = DClass.NewCommand(532, UnitID, "", iValorCmd, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If

                ' The interval goes with code 505, so the full send order is type code, 532, 505,
                ' then 534. If an exception occurs partway, only the commands before it have been
                ' sent.
                iValorCmd = CType(NudTrkIntervalo.Value, Integer)
                rvs = DClass.NewCommand(505, UnitID, "", iValorCmd, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If

                ' The angle is sent last, with code 534. It reuses the same variable, overwriting
                ' the interval value already sent.
                iValorCmd = CType(NudTrkAngulo.Value, Integer)
                rvs = DClass.NewCommand(534, UnitID, "", iValorCmd, "", "", "", "", "", "", "", "", "")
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
    ''' Sends code 506 with no parameter. BtnTrkSetCompressao_Click writes this setting with 507 or
    ''' 508.
    ''' </summary>
    Private Sub BtnTrkGetCompressao_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkGetCompressao.Click
        Try

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(506, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends 507 when the enabled radio button is checked and 508 when the disabled one is checked.
    ''' The code alone carries the choice, with no parameter.
    ''' </summary>
    Private Sub BtnTrkSetCompressao_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetCompressao.Click
        Try

            Dim iValorCmd As Integer = 0

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' With neither radio button checked, the code stays 0 and is sent as 0.
                Select Case True
                    Case RadTrkCompressaoHabilitada.Checked
                        iValorCmd = 507
                    Case RadTrkCompressaoDesabilitada.Checked
                        iValorCmd = 508
                End Select

                rvs = DClass.NewCommand(iValorCmd, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends code 509 with no parameter. BtnTrkSetRepeticoes_Click writes the value with 510.
    ''' </summary>
    Private Sub BtnTrkGetRepeticoes_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkGetRepeticoes.Click
        Try

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(509, UnitID, "", "", "", "", "", "", "", "", "", "", "")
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
    ''' Sends code 510 with the spinner count as its parameter.
    ''' </summary>
    Private Sub BtnTrkSetRepeticoes_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkSetRepeticoes.Click
        Try

            Dim iValorCmd As Integer = 0

            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Here the spinner is read only after the user confirms, unlike
                ' BtnSmsSetEspera_Click. The value is sent without any offset, with the same
                ' ties-to-even rounding as the other CType conversions.
                iValorCmd = CType(NudTrkRepeticoes.Value, Integer)

                rvs = DClass.NewCommand(510, UnitID, "", iValorCmd, "", "", "", "", "", "", "", "", "")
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
    ''' Sends the four queries from BtnTrkGetTipo_Click, in the same order, followed by the
    ''' compression query 506 and the repetition query 509. The mode query 501 is not part of this
    ''' batch, so mode must be read with its own button.
    ''' </summary>
    Private Sub BtnTrkGetTodos_Click(sender As System.Object, e As System.EventArgs) Handles BtnTrkGetTodos.Click
        Try
            If Windows.Forms.MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(524, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(531, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(504, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(533, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                ' A nonzero ErrID from an earlier query does not stop the later ones. Only an
                ' exception ends the batch early, which leaves the remaining queries unsent.
                rvs = DClass.NewCommand(506, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
                rvs = DClass.NewCommand(509, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            ' All handlers share this caption, so the dialog title does not identify which button
            ' raised the error. Only the exception text in the body does.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

#End Region

End Class
