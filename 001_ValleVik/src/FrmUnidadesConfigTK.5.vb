' Resets this configuration form for one unit, lists that unit's cameras, and sends single
' identification commands to the unit through ModMain.DClass.NewCommand. GetUnitConfig is the path
' in: it resets every tab, stores the unit ID in the shared field UnitID, and then fills the
' camera and rule lists. Each ID-tab button asks for a Yes/No confirmation and then passes a fixed
' command number, UnitID and at most one typed value. UnitID must therefore be set by
' GetUnitConfig before any button is used, and the result of each command is kept in the shared
' field rvs. Errors are caught in every method and shown in a dialog only when ModMain.bShowError
' is True.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Runs when the form is about to close. The Catch is empty, so a failure in any step here is
    ''' swallowed and never stops the form from closing.
    ''' </summary>
    Private Sub FrmUnidadesConfigTK_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The MeClosing flag is raised first, before the event handler is removed and the
            ' worker is stopped.
            MeClosing = True
            ' DClass lives on the ModMain module and outlives this form, so without RemoveHandler
            ' it would keep a reference to the form and keep calling OnEventReceived after the
            ' form is gone.
            RemoveHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
            ' CancelAsync only asks the BackgroundWorker to stop. DoWork has to check
            ' CancellationPending itself, so the worker can still be running for a moment after
            ' the form has closed.
            If Me.BWorker.IsBusy Then
                Me.BWorker.CancelAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Public entry point, as in the sibling config forms: clears the tabs, keeps UnID in UnitID,
    ''' which every command and the reply filter use, and lists the unit's cameras and rules.
    ''' </summary>
    Public Sub GetUnitConfig(ByVal UnID As String)
        Try
            ' The reset has to come first because GetUnitCameras only appends items to LVCameras.
            ' Calling it for a second unit without this clear would leave the first unit's cameras
            ' in the list.
            ClearUnitSettings()
            UnitID = UnID
            GetUnitCameras(UnitID)
            GetUnitRules()
        Catch ex As Exception
            ' All three steps share one Try, so an exception in ClearUnitSettings or
            ' GetUnitCameras skips the steps after it for this unit.
            If ModMain.bShowError = True Then MessageBox.Show(Me, ex.ToString, "GetUnitConfig", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the unit's camera rows through DClass.GetUnitCameras, keeps them in the shared field
    ''' dtv, and adds one LVCameras item per row. It can be called from any thread, because it moves
    ''' itself onto the UI thread before touching controls.
    ''' </summary>
    Private Sub GetUnitCameras(ByVal UnitID_ As String)

        Try

            ' When the caller is on a worker thread, BeginInvoke queues the same method with the
            ' same argument on the UI thread and returns at once. The query then runs later on
            ' that thread, not during this call.
            If Me.InvokeRequired Then
                Dim d As New GetUnitCamerasDelegate(AddressOf GetUnitCameras)
                Me.BeginInvoke(d, New Object() {UnitID_})
            Else

                ' The wait cursor is shown while the database query and the list filling run on
                ' the UI thread.
                Windows.Forms.Cursor.Current = Windows.Forms.Cursors.WaitCursor

                ''//Pesquisa no banco de dados
                dtv = ModMain.DClass.GetUnitCameras(UnitID_)

                ' A Nothing table and an empty table both add nothing, so the list keeps whatever
                ' ClearUnitSettings left, which is empty when the call comes from GetUnitConfig.
                If Not dtv Is Nothing Then

                    If dtv.Rows.Count > 0 Then

                        ' Each row is typed as DSHelios.UnitCamerasRow, so ID, Name and Url can be
                        ' read as columns without casting.
                        For Each currentRow As DSHelios.UnitCamerasRow In dtv

                            ' The item text is the camera ID, and the sub-items follow as Name and
                            ' then Url. A row with ID 3, name "Gate" and a URL becomes an item
                            ' reading 3 | Gate | URL in the ListView's first three columns.
                            Dim lvi As New ListViewItem
                            lvi.Text = currentRow.ID
                            lvi.SubItems.Add(currentRow.Name)
                            lvi.SubItems.Add(currentRow.Url)

                            ' Items are appended and never replaced. Clearing LVCameras is left to
                            ' ClearUnitSettings.
                            Me.LVCameras.Items.Add(lvi)

                        Next

                    End If

                End If

            End If

        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "GetUnitCameras", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            ' Finally runs on both branches, including the one that only queued the call, so
            ' pending window messages are pumped before the method returns.
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' Puts every tab back to its idle state before another unit is loaded. Text fields are
    ''' emptied, numeric editors go to their minimum, combos go to their first entry, and most
    ''' radios and checkboxes are unchecked, with a few set as defaults. Everything runs in one Try,
    ''' so the first control that throws leaves all the controls after it unchanged.
    ''' </summary>
    Private Sub ClearUnitSettings()

        Try

            ' "[...]" is the placeholder shown in the read-only labels until a value is written
            ' into them again.
            Me.LblIDModelo.Text = "[...]"
            Me.LblIDFirmware.Text = "[...]"
            Me.LblIDProtocolo.Text = "[...]"

            ''//Aba de Configuração do Equipamento
            Me.TxtIDNumero.Text = ""
            Me.TxtIDSenha.Text = ""

            ' SelectedIndex = 0 throws ArgumentOutOfRangeException when the combo has no items.
            ' That exception would end the reset here, so every combo reset this way needs at
            ' least one entry.
            Me.CboIDEstado.SelectedIndex = 0

            Me.TxtIDRepositorio.Text = ""
            Me.LblUnit.Text = ""
            Me.LblTypeID.Text = ""
            Me.LblType.Text = ""

            ''//Aba de Configuração Entrada - Saída
            Me.LblINPEstado1.Text = "[...]"
            ' Assigning Minimum always stays inside the control's range. Any fixed number could
            ' raise ArgumentOutOfRangeException if the designer's Minimum or Maximum changes.
            Me.NudInpAtraso1.Value = Me.NudInpAtraso1.Minimum

            Me.CboINPDisparo1.SelectedIndex = 0
            Me.CboINPTrabalho1.SelectedIndex = 0

            Me.LblINPEstado2.Text = "[...]"
            Me.NudInpAtraso2.Value = Me.NudInpAtraso2.Minimum

            Me.CboINPDisparo2.SelectedIndex = 0
            Me.CboINPTrabalho2.SelectedIndex = 0

            Me.LblINPEstado3.Text = "[...]"
            Me.NudInpAtraso3.Value = Me.NudInpAtraso3.Minimum

            Me.CboINPDisparo3.SelectedIndex = 0
            Me.CboINPTrabalho3.SelectedIndex = 0

            Me.LblINPEstado4.Text = "[...]"
            Me.NudInpAtraso4.Value = Me.NudInpAtraso4.Minimum
            Me.CboINPDisparo4.SelectedIndex = 0

            Me.LblINPEstadoAna1.Text = "[...]"
            Me.CboINPTrabalho4.SelectedIndex = 0
            Me.CboANATrabalho1.SelectedIndex = 0

            ' Unchecking every radio in a group leaves the group with no option selected, which is
            ' how these tabs show "no value yet" for choices that have no default.
            Me.RadInpPanico249.Checked = False
            Me.RadInpPanico250.Checked = False
            Me.RadInpPanico251.Checked = False
            Me.NudInpPortaPanico.Value = Me.NudInpPortaPanico.Minimum
            Me.NudInpIntervaloPanico.Value = Me.NudInpIntervaloPanico.Minimum
            Me.RadInpEstadoPanicoOn.Checked = False

            Me.RadSerModoDTR.Checked = False
            Me.NudSerEspera.Value = Me.NudSerEspera.Minimum
            Me.ChkSerVelocidade.Checked = False
            Me.ChkSerEnergia.Checked = False
            Me.ChkSerGPRS.Checked = False
            Me.ChkSerAtuadores.Checked = False
            Me.ChkSerSensores.Checked = False
            Me.ChkSerFirmware.Checked = False
            Me.ChkSerPanico.Checked = False
            Me.ChkSerRastreamento.Checked = False


            ''//Aba de Prioridades
            Me.CboSerTaxa.SelectedIndex = 0

            Me.RadSerNMEAOn.Checked = False
            Me.RadSerNMEAOff.Checked = False

            Me.RadSerGSMOn.Checked = False
            Me.RadSerGSMOff.Checked = False

            ''//Aba de Configuração de Energia
            Me.RadEnModoDesabilitado.Checked = False
            Me.RadEnModoIgnicao.Checked = False
            Me.RadEnModoDistancia.Checked = False
            Me.NudEnPorta.Value = Me.NudEnPorta.Minimum

            Me.NudEnAtraso.Value = Me.NudEnAtraso.Minimum
            Me.NudEnHibernando.Value = Me.NudEnHibernando.Minimum
            Me.NudEnAcordado.Value = Me.NudEnAcordado.Minimum

            Me.RadEnGsmParar.Checked = False
            Me.RadEnGsmDesconectar.Checked = False
            Me.RadEnGsmDesligar.Checked = False
            Me.RadEnGpsLigado.Checked = False
            Me.RadEnGpsDesativado.Checked = False
            Me.RadEnGpsDesligado.Checked = False
            RadEnSerialLigada.Checked = False
            RadEnSerialDesligada.Checked = False
            Me.NudEnDistancia.Value = Me.NudEnDistancia.Minimum
            Me.NudEnTensaoMin.Value = Me.NudEnTensaoMin.Minimum
            Me.NudEnTensaoMax.Value = Me.NudEnTensaoMax.Minimum
            Me.RadEnProcAtivo.Checked = False
            Me.RadEnProcSlowclock.Checked = False
            Me.RadEnProcHibernar.Checked = False
            Me.RadEnMovHabilitado.Checked = False
            Me.RadEnMovDesabilitado.Checked = False
            NudEnMovSensibilidade.Value = Me.NudEnMovSensibilidade.Minimum
            ' Some radios are set to True rather than False. This makes that option the starting
            ' choice for its group after every reset.
            Me.RadDentroFora.Checked = True
            Me.RadEntrandoSaindo.Checked = False
            ' Of the logistics output checkboxes, only the GPRS one starts checked. The rest start
            ' unchecked.
            Me.ChkLgtGPRS.Checked = True
            Me.ChkLgtMemoria.Checked = False
            Me.ChkLgtSerial.Checked = False
            Me.ChkLgtUSB.Checked = False
            Me.ChkLogistica.Checked = False

            ''//Aba de Configuração de Sensores
            Me.ChkSensorIni1.Text = "Sensor 1"
            Me.ChkSensorFim1.Text = "Sensor 1"
            Me.ChkSensorIni2.Text = "Sensor 2"
            Me.ChkSensorFim2.Text = "Sensor 2"
            Me.ChkSensorIni3.Text = "Sensor 3"
            Me.ChkSensorFim3.Text = "Sensor 3"
            Me.ChkSensorIni4.Text = "Sensor 4"
            Me.ChkSensorFim4.Text = "Sensor 4"

            ' For each of the four sensors, the start and end checkboxes are unchecked and the Off
            ' radio is selected. Each sensor pair therefore always starts with a defined Off
            ' state, not an empty group.
            Me.ChkSensorIni1.Checked = False
            Me.ChkSensorIni2.Checked = False
            Me.ChkSensorIni3.Checked = False
            Me.ChkSensorIni4.Checked = False

            Me.RadSensorIni1On.Checked = False
            Me.RadSensorIni2On.Checked = False
            Me.RadSensorIni3On.Checked = False
            Me.RadSensorIni4On.Checked = False
            Me.RadSensorIni1Off.Checked = True
            Me.RadSensorIni2Off.Checked = True
            Me.RadSensorIni3Off.Checked = True
            Me.RadSensorIni4Off.Checked = True

            Me.ChkSensorFim1.Checked = False
            Me.ChkSensorFim2.Checked = False
            Me.ChkSensorFim3.Checked = False
            Me.ChkSensorFim4.Checked = False

            Me.RadSensorFim1On.Checked = False
            Me.RadSensorFim2On.Checked = False
            Me.RadSensorFim3On.Checked = False
            Me.RadSensorFim4On.Checked = False
            Me.RadSensorFim1Off.Checked = True
            Me.RadSensorFim2Off.Checked = True
            Me.RadSensorFim3Off.Checked = True
            Me.RadSensorFim4Off.Checked = True

            ''//Aba de Configuração GSM
            Me.TxtGsmPin1.Text = ""

            Me.LblGsmCCID.Text = "[...]"
            Me.LblGsmIMEI.Text = "[...]"

            Me.TxtGsmPin2.Text = ""

            Me.NudGSMRetorno.Value = Me.NudGSMRetorno.Minimum


            ''//Aba de Configuração GPRS

            ''//SIM1 - APN1
            Me.TxtGprsSIM1APN1.Text = ""
            Me.TxtGprsUsuarioSIM1APN1.Text = ""
            Me.TxtGprsSenhaSIM1APN1.Text = ""
            Me.RadGprsProtTcp1.Checked = False
            Me.TxtGprsIPServidor1.Text = ""
            Me.NudGprsPortaServidor1.Value = Me.NudGprsPortaServidor1.Minimum
            Me.NudGprsSincronismo.Value = Me.NudGprsSincronismo.Minimum
            Me.RadGprsSincCompactado.Checked = False
            Me.TxtGprsNomeDNS1.Text = ""
            Me.TxtGprsIPDNS1.Text = ""
            Me.ChkGprsHabilitarDNS1.Checked = False
            Me.NudGprsEspera.Value = Me.NudGprsEspera.Minimum
            Me.LblGprsQualidade.Text = "[...]"

            ''//Opções de Envio
            Me.RadGprsTipoDemanda0.Checked = False
            Me.RadGprsTipoDemanda1.Checked = False
            Me.RadGprsTipoDemanda2.Checked = False
            Me.ChkGprsVelocidade.Checked = False
            Me.ChkGprsEnergia.Checked = False
            Me.ChkGprsGprs.Checked = False
            Me.ChkGprsAtuadores.Checked = False
            Me.ChkGprsSensores.Checked = False
            Me.ChkGprsFirmware.Checked = False
            Me.ChkGprsPanico.Checked = False
            Me.ChkGprsRastreamento.Checked = False

            ''//APN2
            Me.TxtGprsIPDNS2.Text = ""

            ''//SIM1 - APN2
            Me.TxtGprsSIM1APN2.Text = ""
            Me.TxtGprsUsuarioSIM1APN2.Text = ""
            Me.TxtGprsSenhaSIM1APN2.Text = ""

            ''//SIM2 - APN1
            Me.TxtGprsSIM2APN1.Text = ""
            Me.TxtGprsUsuarioSIM2APN1.Text = ""
            Me.TxtGprsSenhaSIM2APN1.Text = ""

            ''//SIM2 - APN2
            Me.TxtGprsSIM2APN2.Text = ""
            Me.TxtGprsUsuarioSIM2APN2.Text = ""
            Me.TxtGprsSenhaSIM2APN2.Text = ""

            Me.RadGprsProtTcp2.Checked = False
            Me.RadGprsProtUdp2.Checked = False
            Me.TxtGprsIPServidor2.Text = ""
            Me.NudGprsPortaServidor2.Value = Me.NudGprsPortaServidor2.Minimum
            Me.TxtGprsNomeDNS2.Text = ""
            Me.ChkGprsHabilitarDNS2.Checked = False
            Me.TxtGprsIPServidorAtualizacao.Text = ""
            Me.NudGprsPortaServidorAtualizacao.Value = Me.NudGprsPortaServidorAtualizacao.Minimum
            Me.TxtGprsNomeDNSAtualizacao.Text = ""
            Me.ChkGprsHabilitarDNSAtualizacao.Checked = False

            ''//Aba de Configuração SMS
            Me.RadGprsReenvioHabilitado.Checked = False
            Me.RadGprsReenvioDesabilitado.Checked = False
            Me.RadSmsValidaQualquer.Checked = False
            Me.RadSmsValidaCadastrados.Checked = False
            Me.RadSmsValidaCentral.Checked = False
            Me.RadSmsValidaNenhum.Checked = False
            ' The central-number radio is the default selection in the SMS number group. The same
            ' default is used for the voice tab further down.
            Me.RadSmsNumCentral.Checked = True
            Me.TxtSmsNumCentral.Text = ""
            Me.TxtSmsNum1.Text = ""
            Me.TxtSmsNum2.Text = ""
            Me.TxtSmsNum3.Text = ""
            Me.TxtSmsNum4.Text = ""
            Me.TxtSmsNum5.Text = ""
            Me.TxtSmsNum6.Text = ""
            Me.TxtSmsNum7.Text = ""
            Me.TxtSmsNum8.Text = ""
            Me.TxtSmsNum9.Text = ""
            Me.TxtSmsNum10.Text = ""
            Me.NudSmsEspera.Value = Me.NudSmsEspera.Minimum

            Me.ChkSmsVelocidadeCentral.Checked = False
            Me.ChkSmsEnergiaCentral.Checked = False
            Me.ChkSmsGprsCentral.Checked = False
            Me.ChkSmsAtuadoresCentral.Checked = False
            Me.ChkSmsSensoresCentral.Checked = False
            Me.ChkSmsFirmwareCentral.Checked = False
            Me.ChkSmsPanicoCentral.Checked = False
            Me.ChkSmsRastreamentoCentral.Checked = False

            Me.ChkSmsVelocidade1.Checked = False
            Me.ChkSmsEnergia1.Checked = False
            Me.ChkSmsGprs1.Checked = False
            Me.ChkSmsAtuadores1.Checked = False
            Me.ChkSmsSensores1.Checked = False
            Me.ChkSmsFirmware1.Checked = False
            Me.ChkSmsPanico1.Checked = False
            Me.ChkSmsRastreamento1.Checked = False

            Me.ChkSmsVelocidade2.Checked = False
            Me.ChkSmsEnergia2.Checked = False
            Me.ChkSmsGprs2.Checked = False
            Me.ChkSmsAtuadores2.Checked = False
            Me.ChkSmsSensores2.Checked = False
            Me.ChkSmsFirmware2.Checked = False
            Me.ChkSmsPanico2.Checked = False
            Me.ChkSmsRastreamento2.Checked = False

            Me.ChkSmsVelocidade3.Checked = False
            Me.ChkSmsEnergia3.Checked = False
            Me.ChkSmsGprs3.Checked = False
            Me.ChkSmsAtuadores3.Checked = False
            Me.ChkSmsSensores3.Checked = False
            Me.ChkSmsFirmware3.Checked = False
            Me.ChkSmsPanico3.Checked = False
            Me.ChkSmsRastreamento3.Checked = False

            Me.ChkSmsVelocidade4.Checked = False
            Me.ChkSmsEnergia4.Checked = False
            Me.ChkSmsGprs4.Checked = False
            Me.ChkSmsAtuadores4.Checked = False
            Me.ChkSmsSensores4.Checked = False
            Me.ChkSmsFirmware4.Checked = False
            Me.ChkSmsPanico4.Checked = False
            Me.ChkSmsRastreamento4.Checked = False

            Me.ChkSmsVelocidade5.Checked = False
            Me.ChkSmsEnergia5.Checked = False
            Me.ChkSmsGprs5.Checked = False
            Me.ChkSmsAtuadores5.Checked = False
            Me.ChkSmsSensores5.Checked = False
            Me.ChkSmsFirmware5.Checked = False
            Me.ChkSmsPanico5.Checked = False
            Me.ChkSmsRastreamento5.Checked = False

            Me.ChkSmsVelocidade6.Checked = False
            Me.ChkSmsEnergia6.Checked = False
            Me.ChkSmsGprs6.Checked = False
            Me.ChkSmsAtuadores6.Checked = False
            Me.ChkSmsSensores6.Checked = False
            Me.ChkSmsFirmware6.Checked = False
            Me.ChkSmsPanico6.Checked = False
            Me.ChkSmsRastreamento6.Checked = False

            Me.ChkSmsVelocidade7.Checked = False
            Me.ChkSmsEnergia7.Checked = False
            Me.ChkSmsGprs7.Checked = False
            Me.ChkSmsAtuadores7.Checked = False
            Me.ChkSmsSensores7.Checked = False
            Me.ChkSmsFirmware7.Checked = False
            Me.ChkSmsPanico7.Checked = False
            Me.ChkSmsRastreamento7.Checked = False

            Me.ChkSmsVelocidade8.Checked = False
            Me.ChkSmsEnergia8.Checked = False
            Me.ChkSmsGprs8.Checked = False
            Me.ChkSmsAtuadores8.Checked = False
            Me.ChkSmsSensores8.Checked = False
            Me.ChkSmsFirmware8.Checked = False
            Me.ChkSmsPanico8.Checked = False
            Me.ChkSmsRastreamento8.Checked = False

            Me.ChkSmsVelocidade9.Checked = False
            Me.ChkSmsEnergia9.Checked = False
            Me.ChkSmsGprs9.Checked = False
            Me.ChkSmsAtuadores9.Checked = False
            Me.ChkSmsSensores9.Checked = False
            Me.ChkSmsFirmware9.Checked = False
            Me.ChkSmsPanico9.Checked = False
            Me.ChkSmsRastreamento9.Checked = False

            Me.ChkSmsVelocidade10.Checked = False
            Me.ChkSmsEnergia10.Checked = False
            Me.ChkSmsGprs10.Checked = False
            Me.ChkSmsAtuadores10.Checked = False
            Me.ChkSmsSensores10.Checked = False
            Me.ChkSmsFirmware10.Checked = False
            Me.ChkSmsPanico10.Checked = False
            Me.ChkSmsRastreamento10.Checked = False

            ''//Aba de Geração de relatórios
            Me.RadTrkModoHabilitado.Checked = False
            Me.RadTrkModoDesabilitado.Checked = False
            Me.NudTrkIntervalo.Value = Me.NudTrkIntervalo.Minimum
            Me.RadTrkCompressaoHabilitada.Checked = False
            Me.RadTrkCompressaoDesabilitada.Checked = False
            Me.NudTrkRepeticoes.Value = Me.NudTrkRepeticoes.Minimum
            Me.ChkTrkGpsGsm.Checked = False
            Me.ChkTrkIO.Checked = False
            Me.ChkTrkSatelites.Checked = False
            Me.ChkTrkAltitude.Checked = False
            Me.ChkTrkVelocidadeDirecao.Checked = False
            Me.ChkTrkLatitudeLongitude.Checked = False
            Me.ChkTrkDataHora.Checked = False
            Me.RadTrkVelHabilitado.Checked = False
            Me.RadTrkVelDesabilitado.Checked = False
            Me.NudTrkVelMinima.Value = Me.NudTrkVelMinima.Minimum
            Me.NudTrkVelMaxima.Value = Me.NudTrkVelMaxima.Minimum
            Me.NudTrkVelTolerancia.Value = Me.NudTrkVelTolerancia.Minimum
            Me.RadTrkTipo0.Checked = False
            Me.RadTrkTipo1.Checked = False
            Me.RadTrkTipo2.Checked = False
            Me.RadTrkTipo3.Checked = False
            Me.RadTrkTipo4.Checked = False
            Me.RadTrkTipo5.Checked = False
            Me.NudTrkDistancia.Value = Me.NudTrkDistancia.Minimum
            Me.NudTrkAngulo.Value = Me.NudTrkAngulo.Minimum
            ' The odometer editors have their Value zeroed and then their Text set from
            ' Properties.MinValue, so the text shown follows the editor's minimum even when that
            ' minimum is not zero.
            Me.SpinTrkOdometro.Value = 0
            Me.SpinTrkOdometro2.Value = 0
            Me.SpinTrkOdometro.Text = Me.SpinTrkOdometro.Properties.MinValue
            Me.SpinTrkOdometro2.Text = Me.SpinTrkOdometro2.Properties.MinValue
            ' The DevExpress spin editors take their lower bound from Properties.MinValue, while
            ' the WinForms numeric editors use Minimum.
            Me.SpinTrkKmEvt.Value = Me.SpinTrkKmEvt.Properties.MinValue
            Me.RadTrkOdomModoServ.Checked = False
            Me.RadTrkOdomModoGPS.Checked = False
            Me.RadTrkOdomModoTac.Checked = False
            Me.ChkTrkTacRed.Checked = False
            Me.SpinTrkSensorTac.Value = Me.SpinTrkSensorTac.Properties.MinValue
            Me.SpinTrkPulsosTac.Value = Me.SpinTrkPulsosTac.Properties.MinValue
            Me.SpinTrkSensorTacRed.Value = Me.SpinTrkSensorTacRed.Properties.MinValue
            Me.SpinTrkPulsosTacRed.Value = Me.SpinTrkPulsosTacRed.Properties.MinValue

            Me.RadLogModoDesativado.Checked = False
            Me.RadLogModoSemGprs.Checked = False
            Me.RadLogModoSempre.Checked = False
            Me.LblLogQtde.Text = "[...]"
            Me.RadLogEnvioHabilitado.Checked = False
            Me.RadLogEnvioDesabilitado.Checked = False
            Me.ChkLogVelocidade.Checked = False
            Me.ChkLogEnergia.Checked = False
            Me.ChkLogGprs.Checked = False
            Me.ChkLogAtuadores.Checked = False
            Me.ChkLogSensores.Checked = False
            Me.ChkLogFirmware.Checked = False
            Me.ChkLogPanico.Checked = False
            Me.ChkLogRastreamento.Checked = False

            ''//Aba de Configuração de Sistema
            Me.CboSisVelocidade.SelectedIndex = 0
            ' Unlike the other numeric editors, the time-zone editor is set to a literal 0. This
            ' holds only while 0 lies between its Minimum and Maximum; otherwise the assignment
            ' throws and the tabs after it are not reset.
            Me.NudSisFuso.Value = 0

            ''//Aba de Configuração de Envio de Voz
            Me.RadVozValidaQualquer.Checked = False
            Me.RadVozValidaCadastrados.Checked = False
            Me.RadVozValidaCentral.Checked = False
            Me.RadVozValidaNenhum.Checked = False
            Me.RadVozNumCentral.Checked = True
            Me.TxtVozNumCentral.Text = ""
            Me.TxtVozNum1.Text = ""
            Me.TxtVozNum2.Text = ""
            Me.TxtVozNum3.Text = ""
            Me.TxtVozNum4.Text = ""
            Me.TxtVozNum5.Text = ""
            Me.TxtVozNum6.Text = ""
            Me.TxtVozNum7.Text = ""
            Me.TxtVozNum8.Text = ""
            Me.TxtVozNum9.Text = ""
            Me.TxtVozNum10.Text = ""

            ''//Aba de configuração USB
            Me.NudUSBEspera.Value = Me.NudUSBEspera.Minimum
            Me.ChkUsbEventos1.Checked = False
            Me.ChkUsbEventos2.Checked = False
            Me.ChkUsbEventos4.Checked = False
            Me.ChkUsbEventos8.Checked = False
            Me.ChkUsbEventos16.Checked = False
            Me.ChkUsbEventos32.Checked = False
            Me.ChkUsbEventos64.Checked = False
            Me.ChkUsbEventos128.Checked = False

            ''//Aba de configuração do Terminal
            Me.RadTrmDestinoSerial.Checked = False
            Me.RadTrmDestinoUsb.Checked = False


            ''//Aba Motoristas
            Me.LVRegrasUnidade.Items.Clear()


            ''//Aba de Configuração de Câmeras
            Me.CboVidCanal.SelectedIndex = 0
            Me.TxtVidNome.Text = ""
            Me.TxtVidEndereco.Text = ""
            ' Emptying LVCameras here is what lets GetUnitCameras append without first checking
            ' what is already in the list.
            Me.LVCameras.Items.Clear()


        Catch ex As Exception
            ' Any failure is reported under this method's name, and the controls not yet reached
            ' keep their previous values.
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "ClearUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    ''' <summary>
    ''' Sends command 100 for the current unit after confirmation. Every argument except the command
    ''' number and UnitID is an empty string.
    ''' </summary>
    Private Sub BtnIDModelo_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDModelo.Click
        Try

            ' MessageBoxDefaultButton.Button2 makes No the default, so pressing Enter on the
            ' dialog does not send the command.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The command result is kept in the shared field rvs, replacing the result of any
                ' earlier command from this form.
                Me.rvs = ModMain.DClass.NewCommand(100, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 101 for the current unit after the same confirmation, with no typed value.
    ''' </summary>
    Private Sub BtnIDFirmware_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDFirmware.Click
        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Me.rvs = ModMain.DClass.NewCommand(101, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 102 for the current unit after the same confirmation, with no typed value.
    ''' </summary>
    Private Sub BtnIDProtocol_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDProtocolo.Click
        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Me.rvs = ModMain.DClass.NewCommand(102, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 103 for the current unit after the same confirmation, with no typed value.
    ''' </summary>
    Private Sub BtnIDGetNumero_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDGetNumero.Click
        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Me.rvs = ModMain.DClass.NewCommand(103, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 104 for the current unit with the text of TxtIDNumero as its only value.
    ''' </summary>
    Private Sub BtnIDSetNumero_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDSetNumero.Click
        Try

            Dim sNumero As String = ""
            ' The text is read before the confirmation dialog, so the value sent is exactly what
            ' the box held when the button was clicked. An empty box sends an empty string.
            sNumero = Me.TxtIDNumero.Text

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The typed value goes in the fourth argument, the same position the password and
                ' repository commands use.
                Me.rvs = ModMain.DClass.NewCommand(104, Me.UnitID, "", sNumero, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If

        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 106 for the current unit with the repository number typed in TxtIDRepositorio.
    ''' </summary>
    Private Sub BtnIDRepositorio_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDRepositorio.Click
        Try

            Dim sRepositorio As Integer = 0
            ' CInt throws on empty or non-numeric text, for example "abc". The Catch then takes
            ' over before the confirmation is shown, so no command is sent.
            sRepositorio = CInt(Me.TxtIDRepositorio.Text)

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Me.rvs = ModMain.DClass.NewCommand(106, Me.UnitID, "", sRepositorio, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If

        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Looks up the repository number typed in TxtIDRepositorio and shows its name, type ID and
    ''' type in three labels. Nothing is sent to the unit.
    ''' </summary>
    Private Sub BtnIDExibir_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDExibir.Click
        Try

            ' The labels are blanked before the lookup. When the lookup finds no match, or fails,
            ' they stay empty instead of showing the previous repository.
            Me.LblUnit.Text = ""
            Me.LblTypeID.Text = ""
            Me.LblType.Text = ""

            ' CInt on the text box follows the same rule as in BtnIDRepositorio_Click: text that
            ' is not a number throws and ends up in the Catch.
            Dim dtCheck As DSHelios.RepositoryDataTable = ModMain.DClass.GetRepository(CInt(Me.TxtIDRepositorio.Text))
            ' The labels are filled only when exactly one row comes back. Zero rows, or more than
            ' one, leave them blank.
            If dtCheck.Rows.Count = 1 Then
                Dim row As DSHelios.RepositoryRow = CType(dtCheck.Rows(0), DSHelios.RepositoryRow)
                Me.LblUnit.Text = row.Repository
                ' The numeric type ID is converted with CStr for the label, while the repository
                ' name and type are already strings.
                Me.LblTypeID.Text = CStr(row.RepositoryTypeID)
                Me.LblType.Text = row.RepositoryType
            End If

        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 105 for the current unit with the text of TxtIDSenha as its only value, in the
    ''' same argument position as the number command.
    ''' </summary>
    Private Sub BtnIDSenha_Click(sender As System.Object, e As System.EventArgs) Handles BtnIDSenha.Click
        Try

            Dim sSenha As String = ""
            ' The text is sent as typed, and an empty box sends an empty string.
            sSenha = Me.TxtIDSenha.Text

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                Me.rvs = ModMain.DClass.NewCommand(105, Me.UnitID, "", sSenha, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

End Class
