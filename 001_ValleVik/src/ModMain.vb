Imports System.Threading
Imports System.Runtime.CompilerServices
Imports System.Globalization
Imports System.Resources

Imports DevExpress.UserSkins
Imports DevExpress.LookAndFeel
Imports DevExpress.Skins

''' <summary>
''' Starts the Windows Forms application and holds its shared objects and form references. Main
''' fixes the thread culture, registers the DevExpress skins and Windows visual styles, has
''' StartApplication create the settings, data and message objects and the error window, and then
''' runs FrmMain. StartUpdate, StopUpdate and StopApplication call into MClass and DClass, so they
''' work only after StartApplication has run. UpdateApp calls GetHeliosUpdate from ModUpdate to
''' fetch the updater, starts it from the startup folder, and then shuts this application down
''' through StopApplication.
''' </summary>
Module ModMain
    Public SClass As SettingsClass
    Public DClass As DataClass
    Public MClass As MsgClass
    Public Location As LocationClass
    Public MyManager As ResourceManager
    ''' <summary>
    ''' Set to True by StopApplication before teardown begins and set back to False by
    ''' StartApplication.
    ''' </summary>
    Public IsAppClosing As Boolean = False
    ''' <summary>
    ''' False by default, so an exception that reaches Main's handler, or GetHeliosUpdate's, ends
    ''' the program without any window.
    ''' </summary>
    Public bShowError As Boolean = False

    Public fLogin As FrmLogin
    Public fMenu As FrmMenu
    Public fMonitor As FrmTcpMonitor
    Public fUsuarios As FrmUsuarios
    Public fGrupos As FrmUsuariosGrupos
    Public fMonitoramento As FrmMonitoramento
    Public fMonitoramentoRegiao As FrmMonitoramentoRegiao
    Public fRastreamento As FrmRastreamento
    Public fAlertas As FrmAlertas
    Public fEventos As FrmEventos
    Public fEventosRegiao As FrmEventosRegiao
    Public fAbastecimento As FrmAbastecimento
    Public fConsumo As FrmConsumo
    Public fQuilometragem As FrmQuilometragem
    Public fComandos As FrmComandos
    Public fReplay As FrmReplay
    Public fRanking As FrmRanking
    Public fUnidConfig As FrmUnidadesConfig
    Public fUnidCadastrar As FrmUnidadesCadastrar
    Public fUnidPersonalizar As FrmUnidadesPersonalizar
    Public fUnidLista As FrmListaUnidades
    Public fUnidTransfer As FrmUnidadesTransfer
    Public fListaEventos As FrmListaEventos
    Public fListaComandos As FrmListaComandos
    Public fListaPosicoes As FrmListaPosicoes
    Public fListaMensagens As FrmListaMensagens
    Public fListaAlertas As FrmListaAlertas
    Public fPDR As FrmPDR
    Public fRotas As FrmRotas
    Public fRotasControle As FrmRotasControle
    Public fRegras As FrmUnidadesRegras
    Public fAtribMonit As FrmAtribMonitoramento
    Public fAtribEquip As FrmAtribEquipamentos
    Public fContas As FrmContas
    Public fLogPercurso As FrmLogisticaPercurso
    Public fLogTempoParada As FrmLogisticaTempoParada
    Public fLogPerfilVelocidade As FrmLogisticaPerfilVelocidade
    Public fLogDistancia As FrmLogisticaDistancia
    Public fVeiculos As FrmVeiculos
    Public fMotoristas As FrmMotoristas
    Public fMensagens As FrmMensagens
    Public fTimeLine As FrmTimeLine
    Public fTimeLineExc As FrmTimeLineExcluir
    Public fTimeLineStat As FrmTimeLineEstatisticas
    Public fTimeLineReason As FrmTimeLineReason
    Public fTimeLineRpt As FrmTimeLineRptWizard
    Public fErrorWnd As FrmErrorWnd
    Public fUsuariosLog As FrmUsuariosLog
    Public fVideo As FrmVideo
    Public fTelemetriaComparativo As FrmTelemetriaComparativo
    Public fTelemetriaHistorico As FrmTelemetriaHistorico
    Public fTelemetriaPeso As FrmTelemetriaPeso
    Public fTelemetriaClassificacao As FrmTelemetriaClassificacao
    Public fDominio As FrmDominio
    Public fSettings As FrmSettings
    Public fLocalidades As FrmLocalidades
    Public fListaParametros As FrmListaParametros
    Public fVeiculosGrupo As FrmVeiculosGrupos
    Public fCercas As FrmCercas

    Public Event ShowSystemPanel(ByVal value As String)
    Public Event TripReplay(ByVal ItemList As ListViewItem, ByVal UnitAlias As String, ByVal DTIni As Date, ByVal DTFim As Date)

    Public Sub Main()
        Try
            ' Fixed to en-US with user overrides off (False), so numbers and dates on this thread
            ' format and parse the same on every machine; for example "1.5" parses as one and a
            ' half.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US", False)

            BonusSkins.Register()
            SkinManager.EnableFormSkins()

            ' Both calls must come before any window is created, and
            ' SetCompatibleTextRenderingDefault throws if one already exists.
            System.Windows.Forms.Application.EnableVisualStyles()
            System.Windows.Forms.Application.SetCompatibleTextRenderingDefault(False)

            'Cria objetos para acesso ao Servidor
            StartApplication()

            ' Blocks until FrmMain closes. Exceptions thrown during startup or escaping the
            ' message loop land in the handler below.
            System.Windows.Forms.Application.Run(New FrmMain)
        Catch ex As Exception
            If bShowError Then
                ShowErrorWindow("Helios Application Crash", "Excessão não tratada", ex.Message, ex.ToString)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Builds new shared objects each time it is called. Until fErrorWnd is set here,
    ''' ShowErrorWindow falls back to a plain MessageBox.
    ''' </summary>
    Public Sub StartApplication()
        IsAppClosing = False
        SClass = New SettingsClass
        DClass = New DataClass
        MClass = New MsgClass
        fErrorWnd = New FrmErrorWnd
    End Sub

    ''' <summary>
    ''' Runs in a fixed order: set the flag, stop the TCP updates, log out, then exit. End
    ''' terminates the process at once. If any step throws, the empty handler skips the remaining
    ''' steps, including the exit.
    ''' </summary>
    Public Sub StopApplication()
        Try
            IsAppClosing = True
            StopUpdate()
            DClass.Logout()
            Application.Exit()
            End
        Catch ex As Exception

        End Try
    End Sub

    Public Sub StartUpdate()
        MClass.StartUpdateTcp()
    End Sub

    Public Sub StopUpdate()
        MClass.StopUpdateTcp()
    End Sub

    ''' <summary>
    ''' If the error form cannot be shown, the MessageBox reports that failure instead of the
    ''' original message.
    ''' </summary>
    Public Sub ShowErrorWindow(ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Detail As String)
        Try
            fErrorWnd.ShowWnd(Source, Description, Message, Detail)
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowErrorWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Public Sub CloseErrorWindow()
        Try
            fErrorWnd.CloseWnd()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseErrorWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' GetHeliosUpdate handles its own errors, so the updater is launched even after a cancelled or
    ''' failed download. If the executable is missing, Start throws, the error window appears, and
    ''' the application keeps running.
    ''' </summary>
    Public Sub UpdateApp()
        Try
            GetHeliosUpdate()
            Dim myProcess As Process = New Process
            Dim info As ProcessStartInfo = New ProcessStartInfo
            info.Arguments = "/s /r"
            ' With a StartupPath of C:\App this gives C:\App\HeliosUpdate.exe.
            info.FileName = String.Format("{0}\{1}.exe", System.Windows.Forms.Application.StartupPath, UpdateID)
            myProcess.StartInfo = info
            myProcess.Start()
            StopApplication()
        Catch ex As Exception
            ShowErrorWindow("UpdateApp", "Falha na atualização", ex.Message, ex.ToString)
        End Try
    End Sub

    ''' <summary>
    ''' Atualização cancelada pelo usuário
    ''' </summary>
    Public Sub UpdateCancelled()

    End Sub
End Module
