' Opens the main form's child windows on request, each behind a permission check, and drives the
' alert panel and its sound. Every Open method first lets the user named MASTER through, or else
' asks DClass.UserRight for a numeric right code, and returns silently when that fails. Most then
' reuse one window held in a form field: they create and show it only when FindWindow returns
' False, and usually wire the child's events back to methods here, so one window can open another.
' Each hop repeats its own right check. Monitoring, tracking, replay and video windows are instead
' created anew on every call.
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Variables"

#End Region

#Region "Ativar Janela"
    'Abre o formulário para o usuário
    Private Sub ShowAlertPanel(ByVal n As Integer)
        ' The panel is made visible on every call, but StartPlay runs only when PlayAlert is
        ' False, so a second alert while the sound is playing leaves it running rather than
        ' starting it again. Any exception here ends the method with no further effect, so the
        ' window raising the event never sees it.
        Try
            CustomPanelAlertas.Visible = True
            If Not PlayAlert Then StartPlay()
        Catch ex As Exception

        End Try
    End Sub

    'Acesso ao Open alert do FrmAlerts
    Private Sub HideAlertPanel()
        ' Hiding the panel and stopping the sound go together, the reverse of ShowAlertPanel.
        ' Unlike that method, there is no Try here, so an exception reaches whoever raised
        ' HideAlertPanel.
        CustomPanelAlertas.Visible = False
        StopPlay()
    End Sub

    'Acesso ao ShowLastAlert do FrmAlerts
    Private Sub ShowLastAlert(ByVal Unit As String, ByVal [GPSDate] As String, ByVal [Event] As String)
    End Sub

#End Region

#Region "Abrir Formulários"

    'Fecha as janelas abertas
    Private Sub CloseWindows()
        Try
            ' MdiChildren returns an array snapshot, so closing a form inside the loop does not
            ' disturb the iteration. If one Close throws, the Catch ends the loop and the
            ' remaining children stay open.
            For Each form As Form In Me.MdiChildren
                form.Close()
            Next
        Catch ex As Exception

        End Try
    End Sub

#Region "Acesso ao Menu Sistema"

    Private Sub OpenUsuarios()
        Try
            ' This is the pattern used by every Open method. The user named MASTER skips the
            ' check; anyone else needs DClass.UserRight to return True for the code, here 201, or
            ' the request is dropped without a message.
            If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("201") Then
                Exit Sub
            End If
            ' FindWindow decides reuse. When it returns True nothing is created; when it returns
            ' False, a new window replaces fUsuarios. The handler is attached after
            ' ShowFormInControl, so a ShowWindowPanel raised while the form is being shown is not
            ' received here.
            If Not FindWindow(fUsuarios) Then
                fUsuarios = New FrmUsuarios
                ShowFormInControl(fUsuarios)
                AddHandler fUsuarios.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenGrupos()
        Try
            If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("202") Then
                Exit Sub
            End If
            If Not FindWindow(fGrupos) Then
                fGrupos = New FrmUsuariosGrupos
                ShowFormInControl(fGrupos)
                AddHandler fGrupos.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub OpenLog()
        Try
            If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("203") Then
                Exit Sub
            End If
            If Not FindWindow(fUsuariosLog) Then
                fUsuariosLog = New FrmUsuariosLog
                ShowFormInControl(fUsuariosLog)
                AddHandler fUsuariosLog.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Acesso ao Menu Unidades"

    ''' <summary>
    ''' Unlike the three system windows above, the unit methods have no Try block. An exception from
    ''' FindWindow, construction or showing propagates to whatever called them.
    ''' </summary>
    Private Sub OpenListaUnidades()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("401") Then
            Exit Sub
        End If
        If Not FindWindow(fUnidLista) Then
            fUnidLista = New FrmListaUnidades
            ShowFormInControl(fUnidLista)
            AddHandler fUnidLista.ShowWindowPanel, AddressOf ShowWindowPanel
            ' The unit list acts as a hub: its four events open other windows through their own
            ' Open methods, and each of those checks its own right again. For example, a user
            ' holding 401 but not 405 sees the list, but NewHardware opens nothing.
            AddHandler fUnidLista.NewHardware, AddressOf OpenUnidadesCadastrar
            AddHandler fUnidLista.TransferHardware, AddressOf OpenUnidadesTransfer
            AddHandler fUnidLista.SetHardware, AddressOf OpenUnidadesConfig
            AddHandler fUnidLista.Personalizar, AddressOf OpenUnidadesPersonalizar
        End If
    End Sub

    Private Sub OpenUnidadesConfig()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("402") Then
            Exit Sub
        End If
        If Not FindWindow(fUnidConfig) Then
            fUnidConfig = New FrmUnidadesConfig
            ShowFormInControl(fUnidConfig)
            AddHandler fUnidConfig.ShowWindowPanel, AddressOf ShowWindowPanel
            ' ShowRuleWindow chains to OpenRegras, which requires right 403 regardless of the 402
            ' checked here.
            AddHandler fUnidConfig.ShowRuleWindow, AddressOf OpenRegras
        End If
    End Sub

    Private Sub OpenUnidadesCadastrar()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("405") Then
            Exit Sub
        End If
        ' None of the registration window's events are wired back here; it is only created and
        ' shown, and the same holds for the transfer window below.
        If Not FindWindow(fUnidCadastrar) Then
            fUnidCadastrar = New FrmUnidadesCadastrar
            ShowFormInControl(fUnidCadastrar)
        End If
    End Sub

    Private Sub OpenUnidadesTransfer()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("406") Then
            Exit Sub
        End If
        If Not FindWindow(fUnidTransfer) Then
            fUnidTransfer = New FrmUnidadesTransfer
            ShowFormInControl(fUnidTransfer)
        End If
    End Sub

    Private Sub OpenAtribuicaoEquipamentos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("404") Then
            Exit Sub
        End If
        If Not FindWindow(fAtribEquip) Then
            fAtribEquip = New FrmAtribEquipamentos
            ShowFormInControl(fAtribEquip)
            AddHandler fAtribEquip.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenRegras()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("403") Then
            Exit Sub
        End If
        If Not FindWindow(fRegras) Then
            fRegras = New FrmUnidadesRegras
            ShowFormInControl(fRegras)
            AddHandler fRegras.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub


#End Region

#Region "Acesso ao Menu Veículos"

    Private Sub OpenVeiculosTab0()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("501") Then
            Exit Sub
        End If
        ' MyTab is set before ShowFormInControl so the new window starts on the chosen tab. If a
        ' vehicle window is already open, FindWindow returns True and that window's tab is left as
        ' it is.
        If Not FindWindow(fVeiculos) Then
            fVeiculos = New FrmVeiculos
            fVeiculos.MyTab = 0
            ShowFormInControl(fVeiculos)
            AddHandler fVeiculos.ShowWindowPanel, AddressOf ShowWindowPanel
            ' The lambda discards whatever the event passes and opens the accounts window, which
            ' has its own check. ShowDriver forwards a driver ID to the OpenMotoristas overload
            ' that takes one.
            AddHandler fVeiculos.ShowAccountWindow, Sub() OpenContas()
            AddHandler fVeiculos.ShowDriver, AddressOf OpenMotoristas
        End If
    End Sub

    Private Sub OpenVeiculosTab1()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("501") Then
            Exit Sub
        End If
        ' This differs from OpenVeiculosTab0 only in the starting tab. Both share fVeiculos, so
        ' whichever runs first sets the tab of the single open window.
        If Not FindWindow(fVeiculos) Then
            fVeiculos = New FrmVeiculos
            fVeiculos.MyTab = 1
            ShowFormInControl(fVeiculos)
            AddHandler fVeiculos.ShowWindowPanel, AddressOf ShowWindowPanel
            AddHandler fVeiculos.ShowAccountWindow, Sub() OpenContas()
            AddHandler fVeiculos.ShowDriver, AddressOf OpenMotoristas
        End If
    End Sub

    Private Sub OpenVeiculosGrupos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("501") Then
            Exit Sub
        End If
        If Not FindWindow(fVeiculosGrupo) Then
            fVeiculosGrupo = New FrmVeiculosGrupos
            ShowFormInControl(fVeiculosGrupo)
        End If
    End Sub

#End Region

#Region "Acesso ao Menu Contas"
    ''' <summary>
    ''' This is reached from the menu and from the vehicle window's ShowAccountWindow event. The Try
    ''' keeps an exception raised while opening from that event from propagating back into the
    ''' vehicle window.
    ''' </summary>
    Private Sub OpenContas()
        Try
            If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("501") Then
                Exit Sub
            End If
            If Not FindWindow(fContas) Then
                fContas = New FrmContas
                ShowFormInControl(fContas)
                AddHandler fContas.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Acesso ao Menu Motoristas"

    Private Sub OpenMotoristasTab0()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("601") Then
            Exit Sub
        End If
        If Not FindWindow(fMotoristas) Then
            fMotoristas = New FrmMotoristas
            fMotoristas.MyTab = 0
            ShowFormInControl(fMotoristas)
            AddHandler fMotoristas.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenMotoristasTab1()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("601") Then
            Exit Sub
        End If
        ' Both this method and the DriverID overload below create the drivers window on tab 1.
        If Not FindWindow(fMotoristas) Then
            fMotoristas = New FrmMotoristas
            fMotoristas.MyTab = 1
            ShowFormInControl(fMotoristas)
            AddHandler fMotoristas.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenMotoristas(ByVal DriverID As Integer)
        ' Worked case: a user other than MASTER without right 601 picks driver 42 in the vehicle
        ' window. The method exits here before GetData, so neither the window nor the driver
        ' appears.
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("601") Then
            Exit Sub
        End If
        If Not FindWindow(fMotoristas) Then
            fMotoristas = New FrmMotoristas
            fMotoristas.MyTab = 1
            ShowFormInControl(fMotoristas)
            AddHandler fMotoristas.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
        ' DriverID is loaded whether this call creates the window or finds it open. GetData runs
        ' after ShowFormInControl, so the form is already placed before its data loads.
        fMotoristas.GetData(DriverID)
    End Sub

#End Region

#Region "Acesso ao Menu Combustível"

    Private Sub OpenAbastecimento()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("719") Then
            Exit Sub
        End If
        If Not FindWindow(fAbastecimento) Then
            fAbastecimento = New FrmAbastecimento
            ShowFormInControl(fAbastecimento)
            AddHandler fAbastecimento.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenConsumo()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("720") Then
            Exit Sub
        End If
        If Not FindWindow(fConsumo) Then
            fConsumo = New FrmConsumo
            ShowFormInControl(fConsumo)
            AddHandler fConsumo.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

#End Region

#Region "Acesso ao Menu Eventos"

    ''' <summary>
    ''' In this class the alert panel and sound are started only through this window's events, so a
    ''' user without right 701 never has them raised from here.
    ''' </summary>
    Private Sub OpenAlertas()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("701") Then
            Exit Sub
        End If
        If Not FindWindow(fAlertas) Then
            fAlertas = New FrmAlertas
            AddHandler fAlertas.ShowWindowPanel, AddressOf ShowWindowPanel
            ' The alert panel and its sound are driven by the alert window's events. They are
            ' connected only when the alert window is created here, and before it is shown: Mono
            ' raises Shown, which lists the pending alerts, inside Show.
            AddHandler fAlertas.ShowAlertPanel, AddressOf ShowAlertPanel
            AddHandler fAlertas.HideAlertPanel, AddressOf HideAlertPanel
            AddHandler fAlertas.ShowLastAlert, AddressOf ShowLastAlert
            ShowFormInControl(fAlertas)
        End If
    End Sub

    Private Sub OpenComandos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("702") Then
            Exit Sub
        End If
        If Not FindWindow(fComandos) Then
            fComandos = New FrmComandos
            ShowFormInControl(fComandos)
            AddHandler fComandos.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenEventos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("703") Then
            Exit Sub
        End If
        If Not FindWindow(fEventos) Then
            fEventos = New FrmEventos
            ShowFormInControl(fEventos)
            AddHandler fEventos.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    ''' <summary>
    ''' Right codes in the 700 range do not follow menu order: regional events use 716 and mileage
    ''' 717, while messages below use 707.
    ''' </summary>
    Private Sub OpenEventosRegiao()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("716") Then
            Exit Sub
        End If
        If Not FindWindow(fEventosRegiao) Then
            fEventosRegiao = New FrmEventosRegiao
            ShowFormInControl(fEventosRegiao)
            AddHandler fEventosRegiao.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenQuilometragem()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("717") Then
            Exit Sub
        End If
        If Not FindWindow(fQuilometragem) Then
            fQuilometragem = New FrmQuilometragem
            ShowFormInControl(fQuilometragem)
            AddHandler fQuilometragem.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenMensagens()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("707") Then
            Exit Sub
        End If
        If Not FindWindow(fMensagens) Then
            fMensagens = New FrmMensagens
            ShowFormInControl(fMensagens)
            AddHandler fMensagens.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

#End Region

#Region "Acesso ao Menu Monitoramento"

    Private Sub OpenMonitoramento()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("704") Then
            Exit Sub
        End If
        ' There is no FindWindow check here. Each call builds a new monitoring window and
        ' overwrites fMonitoramento, so the field refers only to the latest one while earlier
        ' windows stay open with their own handlers.
        fMonitoramento = New FrmMonitoramento
        ShowFormInControl(fMonitoramento)
        AddHandler fMonitoramento.ShowWindowPanel, AddressOf ShowWindowPanel
        ' The lambdas take the unit ID string from the event and select the single-string
        ' overloads of OpenRanking and OpenRastreamento. Each of those repeats its right check
        ' before anything opens.
        AddHandler fMonitoramento.ShowRankingWindow, Sub(UnitID As String) OpenRanking(UnitID)
        AddHandler fMonitoramento.ShowTrackingWindow, Sub(UnitID As String) OpenRastreamento(UnitID)
        ' AddressOf resolves against the NewReference event's delegate to one of the two OpenPDR
        ' overloads. Whichever is chosen creates nothing when FindWindow finds fPDR open.
        AddHandler fMonitoramento.NewReference, AddressOf OpenPDR
    End Sub

    Private Sub OpenMonitoramentoRegiao()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("704") Then
            Exit Sub
        End If
        ' The regional monitoring window shares right 704 and the same forwarding lambdas as
        ' OpenMonitoramento, but has no NewReference link.
        fMonitoramentoRegiao = New FrmMonitoramentoRegiao
        ShowFormInControl(fMonitoramentoRegiao)
        AddHandler fMonitoramentoRegiao.ShowWindowPanel, AddressOf ShowWindowPanel
        AddHandler fMonitoramentoRegiao.ShowRankingWindow, Sub(UnitID As String) OpenRanking(UnitID)
        AddHandler fMonitoramentoRegiao.ShowTrackingWindow, Sub(UnitID As String) OpenRastreamento(UnitID)
    End Sub

    ''' <summary>
    ''' The three tracking overloads share right 704 with monitoring and always create a new
    ''' tracking window. They differ only in what they pass to it after showing it.
    ''' </summary>
    Private Sub OpenRastreamento()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("704") Then
            Exit Sub
        End If
        fRastreamento = New FrmRastreamento
        ShowFormInControl(fRastreamento)
        AddHandler fRastreamento.ShowWindowPanel, AddressOf ShowWindowPanel
    End Sub


    Private Sub OpenRastreamento(ByVal UnitID As String)
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("704") Then
            Exit Sub
        End If
        fRastreamento = New FrmRastreamento
        ShowFormInControl(fRastreamento)
        AddHandler fRastreamento.ShowWindowPanel, AddressOf ShowWindowPanel
        ' SetUnit runs after ShowFormInControl, so the unit is applied to a window that is already
        ' placed. If the right check fails, the unit ID from the monitoring event is dropped.
        fRastreamento.SetUnit(UnitID)
    End Sub

    Private Sub OpenRastreamento(ByVal UnitID As String, RouteID As Integer)
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("704") Then
            Exit Sub
        End If
        fRastreamento = New FrmRastreamento
        ShowFormInControl(fRastreamento)
        AddHandler fRastreamento.ShowWindowPanel, AddressOf ShowWindowPanel
        ' The unit and route ID are handed over together, once the window is shown and its handler
        ' attached.
        fRastreamento.SetTracking(UnitID, RouteID)
    End Sub

    Private Sub OpenAtribuicoes()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("705") Then
            Exit Sub
        End If
        If Not FindWindow(fAtribMonit) Then
            fAtribMonit = New FrmAtribMonitoramento
            ShowFormInControl(fAtribMonit)
            AddHandler fAtribMonit.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenUnidadesPersonalizar()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("706") Then
            Exit Sub
        End If
        ' This window is also reached from the unit list's Personalizar event, and it is checked
        ' under right 706 whichever way it is opened.
        If Not FindWindow(fUnidPersonalizar) Then
            fUnidPersonalizar = New FrmUnidadesPersonalizar
            ShowFormInControl(fUnidPersonalizar)
            AddHandler fUnidPersonalizar.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenReplay()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("708") Then
            Exit Sub
        End If
        ' Like the monitoring windows, replay and video windows are built anew on each call, so
        ' several can be open at once.
        fReplay = New FrmReplay
        ShowFormInControl(fReplay)
        AddHandler fReplay.ShowWindowPanel, AddressOf ShowWindowPanel
    End Sub

    Private Sub OpenVideo()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("718") Then
            Exit Sub
        End If
        fVideo = New FrmVideo
        ShowFormInControl(fVideo)
        AddHandler fVideo.ShowWindowPanel, AddressOf ShowWindowPanel
    End Sub

    Private Sub OpenReplay(ByVal UnitID As String, ByVal HasRoute As Boolean, ByVal RouteID As Integer)
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("708") Then
            Exit Sub
        End If
        fReplay = New FrmReplay()
        ShowFormInControl(fReplay)
        AddHandler fReplay.ShowWindowPanel, AddressOf ShowWindowPanel
        ' StartParameters runs last, after showing and wiring, and receives UnitID, HasRoute and
        ' RouteID unchanged.
        fReplay.StartParameters(UnitID, HasRoute, RouteID)
    End Sub

#End Region

#Region "Acesso ao Menu Relatórios"

    ''' <summary>
    ''' The report windows follow the single-instance pattern, with rights drawn from 711 to 715.
    ''' </summary>
    Private Sub OpenListaAlertas()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("711") Then
            Exit Sub
        End If
        If Not FindWindow(fListaAlertas) Then
            fListaAlertas = New FrmListaAlertas
            ShowFormInControl(fListaAlertas)
            AddHandler fListaAlertas.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenListaComandos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("712") Then
            Exit Sub
        End If
        If Not FindWindow(fListaComandos) Then
            fListaComandos = New FrmListaComandos
            ShowFormInControl(fListaComandos)
            AddHandler fListaComandos.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenListaEventos()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("713") Then
            Exit Sub
        End If
        If Not FindWindow(fListaEventos) Then
            fListaEventos = New FrmListaEventos
            ShowFormInControl(fListaEventos)
            AddHandler fListaEventos.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenListaPosicoes()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("714") Then
            Exit Sub
        End If
        If Not FindWindow(fListaPosicoes) Then
            fListaPosicoes = New FrmListaPosicoes
            ShowFormInControl(fListaPosicoes)
            AddHandler fListaPosicoes.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenListaMensagens()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("715") Then
            Exit Sub
        End If
        If Not FindWindow(fListaMensagens) Then
            fListaMensagens = New FrmListaMensagens
            ShowFormInControl(fListaMensagens)
            AddHandler fListaMensagens.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenListaParametros()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("714") Then
            Exit Sub
        End If
        If Not FindWindow(fListaParametros) Then
            fListaParametros = New FrmListaParametros
            ShowFormInControl(fListaParametros)
            AddHandler fListaParametros.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub


#End Region

#Region "Acesso ao Menu Indicadores"

    Private Sub OpenPDR()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("801") Then
            Exit Sub
        End If
        ' MyTab 0 is set only when the window is created; a reference window that is already open
        ' keeps its tab.
        If Not FindWindow(fPDR) Then
            fPDR = New FrmPDR
            fPDR.MyTab = 0
            ShowFormInControl(fPDR)
            AddHandler fPDR.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenPDR(ByVal lat As String, ByVal lon As String)
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("801") Then
            Exit Sub
        End If
        ' NewReference runs after ShowFormInControl and before the handler is attached, and only
        ' on this creation path. The coordinates stay strings here and are passed through
        ' unchanged.
        If Not FindWindow(fPDR) Then
            fPDR = New FrmPDR
            ShowFormInControl(fPDR)
            fPDR.NewReference(lat, lon)
            AddHandler fPDR.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

#End Region

    Private Sub OpenRotas()
        If SClass.UsrName <> "MASTER" AndAlso Not DClass.UserRight("802") Then
            Exit Sub
        End If
        ' The route window is single-instance under right 802, with ShowWindowPanel wired after
        ' showing, like most windows here.
        If Not FindWindow(fRotas) Then
            fRotas = New FrmRotas
            ShowFormInControl(fRotas)
            AddHandler fRotas.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub
#End Region

End Class
