Partial Class FrmUnidadesConfigST
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigST))
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlConfiguracoes = New DevExpress.XtraEditors.GroupControl()
        Me.NavBarControl = New DevExpress.XtraNavBar.NavBarControl()
        Me.NavBarGroupConfig = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItemEventos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSM = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemRede = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemRastreamento = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemServico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroupSistema = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItemControle = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarGroupRegras = New DevExpress.XtraNavBar.NavBarGroup()
        Me.NavBarItemREGConfigurar = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemREGLogistica = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDModelo = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDFirmware = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDProtocolo = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDNumero = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRKModo = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRKConfigurar = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRKParametros = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemLOGModo = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemLOGQtde = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemLOGModoEnvio = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemLOGEventos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPEstado = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPAtraso = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPModoPanico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPPortaPanico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPIntervaloEventoPanico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPEstadoPanico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMPIN = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMCCID = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMIMEI = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSConexao = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSServidor1 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSTipoProt = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSSinc = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSEspera = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMLBS = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSQualidade = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSDemanda = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSEventos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemENConfigurarTempos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSMSOrigem = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSMSNumeros = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSMSEspera = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSERDeteccao = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSEREspera = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSEREventos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSERTaxa = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemVOZOrigem = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemVOZNumeros = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSISFuso = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSISCmdEspec = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDSenha = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemIDStatus = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSERNMEA = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemSERGSM = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRKVelocidade = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemLOGCmd = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMNumero = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMEstado = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRKOdometro = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPDisparo = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPPulsos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPTrabalho = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGSMRetorno = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGsmSIM = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSServidor2 = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSServidorDNS = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGprsServidorAtualizacao = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGprsAPN = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemEnTensao = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemEnAlarmes = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemENMovimento = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemUSBEspera = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemUSBEventos = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemINPEstadoAnalogico = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemTRMDestino = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemGPRSReenvio = New DevExpress.XtraNavBar.NavBarItem()
        Me.NavBarItemVideo = New DevExpress.XtraNavBar.NavBarItem()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TP_START = New DevExpress.XtraTab.XtraTabPage()
        Me.Label232 = New System.Windows.Forms.Label()
        Me.TP_Network = New DevExpress.XtraTab.XtraTabPage()
        Me.TxtNwkPorta2 = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtNwkIP2 = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNwkPorta1 = New System.Windows.Forms.TextBox()
        Me.TxtNwkPIN = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CboNwkAutenticacao = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.TxtNwkSMS = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.TxtNwkIP1 = New System.Windows.Forms.TextBox()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.TxtNwkSenha = New System.Windows.Forms.TextBox()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.TxtNwkUsuario = New System.Windows.Forms.TextBox()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.TxtNwkAPN = New System.Windows.Forms.TextBox()
        Me.BtnNwkSet = New DevExpress.XtraEditors.SimpleButton()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.CustomPanel18 = New ValleVik.CustomPanel()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.TP_Report = New DevExpress.XtraTab.XtraTabPage()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.BtnTrkSet = New DevExpress.XtraEditors.SimpleButton()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CustomPanel1 = New ValleVik.CustomPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TP_Event = New DevExpress.XtraTab.XtraTabPage()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.SpinEdit12 = New DevExpress.XtraEditors.SpinEdit()
        Me.ComboBoxEdit2 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.SpinEdit11 = New DevExpress.XtraEditors.SpinEdit()
        Me.ComboBoxEdit3 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.SpinEdit10 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit9 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit8 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit7 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit6 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit5 = New DevExpress.XtraEditors.SpinEdit()
        Me.ComboBoxEdit15 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit14 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit13 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.ComboBoxEdit12 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.ComboBoxEdit9 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinTrkSensorTac = New DevExpress.XtraEditors.SpinEdit()
        Me.ComboBoxEdit10 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.ComboBoxEdit11 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.BtnEvtSet = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel2 = New ValleVik.CustomPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TP_GSM = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGSMSet = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtGsmCallFone2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.TxtGsmCallFone1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.TxtGsmRecFone5 = New DevExpress.XtraEditors.TextEdit()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.TxtGsmRecFone4 = New DevExpress.XtraEditors.TextEdit()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.TxtGsmRecFone3 = New DevExpress.XtraEditors.TextEdit()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.TxtGsmRecFone2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.TxtGsmRecFone1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.TxtGsmSMS3 = New DevExpress.XtraEditors.TextEdit()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.TxtGsmSMS2 = New DevExpress.XtraEditors.TextEdit()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.TxtGsmSMS1 = New DevExpress.XtraEditors.TextEdit()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.RadGprsSincExtendido = New System.Windows.Forms.RadioButton()
        Me.RadGprsSincCompactado = New System.Windows.Forms.RadioButton()
        Me.CustomPanel3 = New ValleVik.CustomPanel()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.TP_Service = New DevExpress.XtraTab.XtraTabPage()
        Me.ComboBoxEdit8 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.ComboBoxEdit7 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.ComboBoxEdit6 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.ComboBoxEdit4 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.TextBox42 = New System.Windows.Forms.TextBox()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.TextBox43 = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.TextBox44 = New System.Windows.Forms.TextBox()
        Me.ComboBoxEdit5 = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.TextBox46 = New System.Windows.Forms.TextBox()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.TextBox47 = New System.Windows.Forms.TextBox()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TextBox48 = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.TextBox49 = New System.Windows.Forms.TextBox()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.TextBox50 = New System.Windows.Forms.TextBox()
        Me.BtnSvcSet = New DevExpress.XtraEditors.SimpleButton()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.CustomPanel4 = New ValleVik.CustomPanel()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.TP_Control = New DevExpress.XtraTab.XtraTabPage()
        Me.TxtSisVolume = New System.Windows.Forms.TextBox()
        Me.TxtSisPhone = New System.Windows.Forms.TextBox()
        Me.BtnSisReboot = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisSetVolume = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisRequestVolume = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisRequestGeofence = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisSetPhone = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisRequestPhone = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisInitGeofence = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisInitMessageNumber = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisInitTraveledDistance = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisEraseAll = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisVersion = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisICCID = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisIMSI = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisDisable2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisDisable1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisEnable2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisEnable1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisAck = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisPreset = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisStatusRequest = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSisReset = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel5 = New ValleVik.CustomPanel()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.TP_Geofence = New DevExpress.XtraTab.XtraTabPage()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControlConfiguracoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlConfiguracoes.SuspendLayout()
        CType(Me.NavBarControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TP_START.SuspendLayout()
        Me.TP_Network.SuspendLayout()
        CType(Me.CboNwkAutenticacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel18.SuspendLayout()
        Me.TP_Report.SuspendLayout()
        Me.CustomPanel1.SuspendLayout()
        Me.TP_Event.SuspendLayout()
        CType(Me.SpinEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit15.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit14.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit13.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit12.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkSensorTac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit11.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel2.SuspendLayout()
        Me.TP_GSM.SuspendLayout()
        CType(Me.TxtGsmCallFone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmCallFone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmRecFone5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmRecFone4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmRecFone3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmRecFone2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmRecFone1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmSMS3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmSMS2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtGsmSMS1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel3.SuspendLayout()
        Me.TP_Service.SuspendLayout()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel4.SuspendLayout()
        Me.TP_Control.SuspendLayout()
        Me.CustomPanel5.SuspendLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl2
        '
        resources.ApplyResources(Me.SplitContainerControl2, "SplitContainerControl2")
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        '
        'SplitContainerControl2.Panel1
        '
        resources.ApplyResources(Me.SplitContainerControl2.Panel1, "SplitContainerControl2.Panel1")
        Me.SplitContainerControl2.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControlConfiguracoes)
        '
        'SplitContainerControl2.Panel2
        '
        resources.ApplyResources(Me.SplitContainerControl2.Panel2, "SplitContainerControl2.Panel2")
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabControl1)
        Me.SplitContainerControl2.SplitterPosition = 224
        '
        'GroupControlConfiguracoes
        '
        resources.ApplyResources(Me.GroupControlConfiguracoes, "GroupControlConfiguracoes")
        Me.GroupControlConfiguracoes.Controls.Add(Me.NavBarControl)
        Me.GroupControlConfiguracoes.Name = "GroupControlConfiguracoes"
        '
        'NavBarControl
        '
        resources.ApplyResources(Me.NavBarControl, "NavBarControl")
        Me.NavBarControl.ActiveGroup = Me.NavBarGroupConfig
        Me.NavBarControl.ContentButtonHint = Nothing
        Me.NavBarControl.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroupConfig, Me.NavBarGroupSistema, Me.NavBarGroupRegras})
        Me.NavBarControl.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItemIDModelo, Me.NavBarItemIDFirmware, Me.NavBarItemIDProtocolo, Me.NavBarItemIDNumero, Me.NavBarItemRastreamento, Me.NavBarItemTRKModo, Me.NavBarItemTRKConfigurar, Me.NavBarItemTRKParametros, Me.NavBarItemLOGModo, Me.NavBarItemLOGQtde, Me.NavBarItemLOGModoEnvio, Me.NavBarItemLOGEventos, Me.NavBarItemINPEstado, Me.NavBarItemINPAtraso, Me.NavBarItemINPModoPanico, Me.NavBarItemINPPortaPanico, Me.NavBarItemINPIntervaloEventoPanico, Me.NavBarItemINPEstadoPanico, Me.NavBarItemGSMPIN, Me.NavBarItemGSMCCID, Me.NavBarItemGSMIMEI, Me.NavBarItemGPRSConexao, Me.NavBarItemGPRSServidor1, Me.NavBarItemGPRSTipoProt, Me.NavBarItemGPRSSinc, Me.NavBarItemGPRSEspera, Me.NavBarItemGSMLBS, Me.NavBarItemGPRSQualidade, Me.NavBarItemGPRSDemanda, Me.NavBarItemGPRSEventos, Me.NavBarItemEventos, Me.NavBarItemGSM, Me.NavBarItemENConfigurarTempos, Me.NavBarItemSMSOrigem, Me.NavBarItemSMSNumeros, Me.NavBarItemSMSEspera, Me.NavBarItemSERDeteccao, Me.NavBarItemSEREspera, Me.NavBarItemSEREventos, Me.NavBarItemSERTaxa, Me.NavBarItemVOZOrigem, Me.NavBarItemVOZNumeros, Me.NavBarItemREGConfigurar, Me.NavBarItemControle, Me.NavBarItemSISFuso, Me.NavBarItemSISCmdEspec, Me.NavBarItemIDSenha, Me.NavBarItemIDStatus, Me.NavBarItemSERNMEA, Me.NavBarItemSERGSM, Me.NavBarItemTRKVelocidade, Me.NavBarItemLOGCmd, Me.NavBarItemGSMNumero, Me.NavBarItemGSMEstado, Me.NavBarItemServico, Me.NavBarItemTRKOdometro, Me.NavBarItemINPDisparo, Me.NavBarItemINPPulsos, Me.NavBarItemINPTrabalho, Me.NavBarItemGSMRetorno, Me.NavBarItemGsmSIM, Me.NavBarItemGPRSServidor2, Me.NavBarItemGPRSServidorDNS, Me.NavBarItemGprsServidorAtualizacao, Me.NavBarItemGprsAPN, Me.NavBarItemRede, Me.NavBarItemEnTensao, Me.NavBarItemEnAlarmes, Me.NavBarItemENMovimento, Me.NavBarItemUSBEspera, Me.NavBarItemUSBEventos, Me.NavBarItemINPEstadoAnalogico, Me.NavBarItemTRMDestino, Me.NavBarItemREGLogistica, Me.NavBarItemGPRSReenvio, Me.NavBarItemVideo})
        Me.NavBarControl.Name = "NavBarControl"
        Me.NavBarControl.OptionsNavPane.ExpandedWidth = CType(resources.GetObject("resource.ExpandedWidth"), Integer)
        '
        'NavBarGroupConfig
        '
        resources.ApplyResources(Me.NavBarGroupConfig, "NavBarGroupConfig")
        Me.NavBarGroupConfig.Expanded = True
        Me.NavBarGroupConfig.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemEventos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemRede), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemRastreamento), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemServico)})
        Me.NavBarGroupConfig.Name = "NavBarGroupConfig"
        '
        'NavBarItemEventos
        '
        resources.ApplyResources(Me.NavBarItemEventos, "NavBarItemEventos")
        Me.NavBarItemEventos.Name = "NavBarItemEventos"
        '
        'NavBarItemGSM
        '
        resources.ApplyResources(Me.NavBarItemGSM, "NavBarItemGSM")
        Me.NavBarItemGSM.Name = "NavBarItemGSM"
        '
        'NavBarItemRede
        '
        resources.ApplyResources(Me.NavBarItemRede, "NavBarItemRede")
        Me.NavBarItemRede.Name = "NavBarItemRede"
        '
        'NavBarItemRastreamento
        '
        resources.ApplyResources(Me.NavBarItemRastreamento, "NavBarItemRastreamento")
        Me.NavBarItemRastreamento.Name = "NavBarItemRastreamento"
        '
        'NavBarItemServico
        '
        resources.ApplyResources(Me.NavBarItemServico, "NavBarItemServico")
        Me.NavBarItemServico.Name = "NavBarItemServico"
        '
        'NavBarGroupSistema
        '
        resources.ApplyResources(Me.NavBarGroupSistema, "NavBarGroupSistema")
        Me.NavBarGroupSistema.Expanded = True
        Me.NavBarGroupSistema.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemControle)})
        Me.NavBarGroupSistema.Name = "NavBarGroupSistema"
        '
        'NavBarItemControle
        '
        resources.ApplyResources(Me.NavBarItemControle, "NavBarItemControle")
        Me.NavBarItemControle.Name = "NavBarItemControle"
        '
        'NavBarGroupRegras
        '
        resources.ApplyResources(Me.NavBarGroupRegras, "NavBarGroupRegras")
        Me.NavBarGroupRegras.Expanded = True
        Me.NavBarGroupRegras.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemREGConfigurar), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemREGLogistica)})
        Me.NavBarGroupRegras.Name = "NavBarGroupRegras"
        Me.NavBarGroupRegras.Visible = False
        '
        'NavBarItemREGConfigurar
        '
        resources.ApplyResources(Me.NavBarItemREGConfigurar, "NavBarItemREGConfigurar")
        Me.NavBarItemREGConfigurar.Name = "NavBarItemREGConfigurar"
        '
        'NavBarItemREGLogistica
        '
        resources.ApplyResources(Me.NavBarItemREGLogistica, "NavBarItemREGLogistica")
        Me.NavBarItemREGLogistica.Name = "NavBarItemREGLogistica"
        '
        'NavBarItemIDModelo
        '
        resources.ApplyResources(Me.NavBarItemIDModelo, "NavBarItemIDModelo")
        Me.NavBarItemIDModelo.Name = "NavBarItemIDModelo"
        '
        'NavBarItemIDFirmware
        '
        resources.ApplyResources(Me.NavBarItemIDFirmware, "NavBarItemIDFirmware")
        Me.NavBarItemIDFirmware.Name = "NavBarItemIDFirmware"
        '
        'NavBarItemIDProtocolo
        '
        resources.ApplyResources(Me.NavBarItemIDProtocolo, "NavBarItemIDProtocolo")
        Me.NavBarItemIDProtocolo.Name = "NavBarItemIDProtocolo"
        '
        'NavBarItemIDNumero
        '
        resources.ApplyResources(Me.NavBarItemIDNumero, "NavBarItemIDNumero")
        Me.NavBarItemIDNumero.Name = "NavBarItemIDNumero"
        '
        'NavBarItemTRKModo
        '
        resources.ApplyResources(Me.NavBarItemTRKModo, "NavBarItemTRKModo")
        Me.NavBarItemTRKModo.Name = "NavBarItemTRKModo"
        '
        'NavBarItemTRKConfigurar
        '
        resources.ApplyResources(Me.NavBarItemTRKConfigurar, "NavBarItemTRKConfigurar")
        Me.NavBarItemTRKConfigurar.Name = "NavBarItemTRKConfigurar"
        '
        'NavBarItemTRKParametros
        '
        resources.ApplyResources(Me.NavBarItemTRKParametros, "NavBarItemTRKParametros")
        Me.NavBarItemTRKParametros.Name = "NavBarItemTRKParametros"
        '
        'NavBarItemLOGModo
        '
        resources.ApplyResources(Me.NavBarItemLOGModo, "NavBarItemLOGModo")
        Me.NavBarItemLOGModo.Name = "NavBarItemLOGModo"
        '
        'NavBarItemLOGQtde
        '
        resources.ApplyResources(Me.NavBarItemLOGQtde, "NavBarItemLOGQtde")
        Me.NavBarItemLOGQtde.Name = "NavBarItemLOGQtde"
        '
        'NavBarItemLOGModoEnvio
        '
        resources.ApplyResources(Me.NavBarItemLOGModoEnvio, "NavBarItemLOGModoEnvio")
        Me.NavBarItemLOGModoEnvio.Name = "NavBarItemLOGModoEnvio"
        '
        'NavBarItemLOGEventos
        '
        resources.ApplyResources(Me.NavBarItemLOGEventos, "NavBarItemLOGEventos")
        Me.NavBarItemLOGEventos.Name = "NavBarItemLOGEventos"
        '
        'NavBarItemINPEstado
        '
        resources.ApplyResources(Me.NavBarItemINPEstado, "NavBarItemINPEstado")
        Me.NavBarItemINPEstado.Name = "NavBarItemINPEstado"
        '
        'NavBarItemINPAtraso
        '
        resources.ApplyResources(Me.NavBarItemINPAtraso, "NavBarItemINPAtraso")
        Me.NavBarItemINPAtraso.Name = "NavBarItemINPAtraso"
        '
        'NavBarItemINPModoPanico
        '
        resources.ApplyResources(Me.NavBarItemINPModoPanico, "NavBarItemINPModoPanico")
        Me.NavBarItemINPModoPanico.Name = "NavBarItemINPModoPanico"
        '
        'NavBarItemINPPortaPanico
        '
        resources.ApplyResources(Me.NavBarItemINPPortaPanico, "NavBarItemINPPortaPanico")
        Me.NavBarItemINPPortaPanico.Name = "NavBarItemINPPortaPanico"
        '
        'NavBarItemINPIntervaloEventoPanico
        '
        resources.ApplyResources(Me.NavBarItemINPIntervaloEventoPanico, "NavBarItemINPIntervaloEventoPanico")
        Me.NavBarItemINPIntervaloEventoPanico.Name = "NavBarItemINPIntervaloEventoPanico"
        '
        'NavBarItemINPEstadoPanico
        '
        resources.ApplyResources(Me.NavBarItemINPEstadoPanico, "NavBarItemINPEstadoPanico")
        Me.NavBarItemINPEstadoPanico.Name = "NavBarItemINPEstadoPanico"
        '
        'NavBarItemGSMPIN
        '
        resources.ApplyResources(Me.NavBarItemGSMPIN, "NavBarItemGSMPIN")
        Me.NavBarItemGSMPIN.Name = "NavBarItemGSMPIN"
        '
        'NavBarItemGSMCCID
        '
        resources.ApplyResources(Me.NavBarItemGSMCCID, "NavBarItemGSMCCID")
        Me.NavBarItemGSMCCID.Name = "NavBarItemGSMCCID"
        '
        'NavBarItemGSMIMEI
        '
        resources.ApplyResources(Me.NavBarItemGSMIMEI, "NavBarItemGSMIMEI")
        Me.NavBarItemGSMIMEI.Name = "NavBarItemGSMIMEI"
        '
        'NavBarItemGPRSConexao
        '
        resources.ApplyResources(Me.NavBarItemGPRSConexao, "NavBarItemGPRSConexao")
        Me.NavBarItemGPRSConexao.Name = "NavBarItemGPRSConexao"
        '
        'NavBarItemGPRSServidor1
        '
        resources.ApplyResources(Me.NavBarItemGPRSServidor1, "NavBarItemGPRSServidor1")
        Me.NavBarItemGPRSServidor1.Name = "NavBarItemGPRSServidor1"
        '
        'NavBarItemGPRSTipoProt
        '
        resources.ApplyResources(Me.NavBarItemGPRSTipoProt, "NavBarItemGPRSTipoProt")
        Me.NavBarItemGPRSTipoProt.Name = "NavBarItemGPRSTipoProt"
        '
        'NavBarItemGPRSSinc
        '
        resources.ApplyResources(Me.NavBarItemGPRSSinc, "NavBarItemGPRSSinc")
        Me.NavBarItemGPRSSinc.Name = "NavBarItemGPRSSinc"
        '
        'NavBarItemGPRSEspera
        '
        resources.ApplyResources(Me.NavBarItemGPRSEspera, "NavBarItemGPRSEspera")
        Me.NavBarItemGPRSEspera.Name = "NavBarItemGPRSEspera"
        '
        'NavBarItemGSMLBS
        '
        resources.ApplyResources(Me.NavBarItemGSMLBS, "NavBarItemGSMLBS")
        Me.NavBarItemGSMLBS.Name = "NavBarItemGSMLBS"
        '
        'NavBarItemGPRSQualidade
        '
        resources.ApplyResources(Me.NavBarItemGPRSQualidade, "NavBarItemGPRSQualidade")
        Me.NavBarItemGPRSQualidade.Name = "NavBarItemGPRSQualidade"
        '
        'NavBarItemGPRSDemanda
        '
        resources.ApplyResources(Me.NavBarItemGPRSDemanda, "NavBarItemGPRSDemanda")
        Me.NavBarItemGPRSDemanda.Name = "NavBarItemGPRSDemanda"
        '
        'NavBarItemGPRSEventos
        '
        resources.ApplyResources(Me.NavBarItemGPRSEventos, "NavBarItemGPRSEventos")
        Me.NavBarItemGPRSEventos.Name = "NavBarItemGPRSEventos"
        '
        'NavBarItemENConfigurarTempos
        '
        resources.ApplyResources(Me.NavBarItemENConfigurarTempos, "NavBarItemENConfigurarTempos")
        Me.NavBarItemENConfigurarTempos.Name = "NavBarItemENConfigurarTempos"
        '
        'NavBarItemSMSOrigem
        '
        resources.ApplyResources(Me.NavBarItemSMSOrigem, "NavBarItemSMSOrigem")
        Me.NavBarItemSMSOrigem.Name = "NavBarItemSMSOrigem"
        '
        'NavBarItemSMSNumeros
        '
        resources.ApplyResources(Me.NavBarItemSMSNumeros, "NavBarItemSMSNumeros")
        Me.NavBarItemSMSNumeros.Name = "NavBarItemSMSNumeros"
        '
        'NavBarItemSMSEspera
        '
        resources.ApplyResources(Me.NavBarItemSMSEspera, "NavBarItemSMSEspera")
        Me.NavBarItemSMSEspera.Name = "NavBarItemSMSEspera"
        '
        'NavBarItemSERDeteccao
        '
        resources.ApplyResources(Me.NavBarItemSERDeteccao, "NavBarItemSERDeteccao")
        Me.NavBarItemSERDeteccao.Name = "NavBarItemSERDeteccao"
        '
        'NavBarItemSEREspera
        '
        resources.ApplyResources(Me.NavBarItemSEREspera, "NavBarItemSEREspera")
        Me.NavBarItemSEREspera.Name = "NavBarItemSEREspera"
        '
        'NavBarItemSEREventos
        '
        resources.ApplyResources(Me.NavBarItemSEREventos, "NavBarItemSEREventos")
        Me.NavBarItemSEREventos.Name = "NavBarItemSEREventos"
        '
        'NavBarItemSERTaxa
        '
        resources.ApplyResources(Me.NavBarItemSERTaxa, "NavBarItemSERTaxa")
        Me.NavBarItemSERTaxa.Name = "NavBarItemSERTaxa"
        '
        'NavBarItemVOZOrigem
        '
        resources.ApplyResources(Me.NavBarItemVOZOrigem, "NavBarItemVOZOrigem")
        Me.NavBarItemVOZOrigem.Name = "NavBarItemVOZOrigem"
        '
        'NavBarItemVOZNumeros
        '
        resources.ApplyResources(Me.NavBarItemVOZNumeros, "NavBarItemVOZNumeros")
        Me.NavBarItemVOZNumeros.Name = "NavBarItemVOZNumeros"
        '
        'NavBarItemSISFuso
        '
        resources.ApplyResources(Me.NavBarItemSISFuso, "NavBarItemSISFuso")
        Me.NavBarItemSISFuso.Name = "NavBarItemSISFuso"
        '
        'NavBarItemSISCmdEspec
        '
        resources.ApplyResources(Me.NavBarItemSISCmdEspec, "NavBarItemSISCmdEspec")
        Me.NavBarItemSISCmdEspec.Name = "NavBarItemSISCmdEspec"
        '
        'NavBarItemIDSenha
        '
        resources.ApplyResources(Me.NavBarItemIDSenha, "NavBarItemIDSenha")
        Me.NavBarItemIDSenha.Name = "NavBarItemIDSenha"
        '
        'NavBarItemIDStatus
        '
        resources.ApplyResources(Me.NavBarItemIDStatus, "NavBarItemIDStatus")
        Me.NavBarItemIDStatus.Name = "NavBarItemIDStatus"
        '
        'NavBarItemSERNMEA
        '
        resources.ApplyResources(Me.NavBarItemSERNMEA, "NavBarItemSERNMEA")
        Me.NavBarItemSERNMEA.Name = "NavBarItemSERNMEA"
        '
        'NavBarItemSERGSM
        '
        resources.ApplyResources(Me.NavBarItemSERGSM, "NavBarItemSERGSM")
        Me.NavBarItemSERGSM.Name = "NavBarItemSERGSM"
        '
        'NavBarItemTRKVelocidade
        '
        resources.ApplyResources(Me.NavBarItemTRKVelocidade, "NavBarItemTRKVelocidade")
        Me.NavBarItemTRKVelocidade.Name = "NavBarItemTRKVelocidade"
        '
        'NavBarItemLOGCmd
        '
        resources.ApplyResources(Me.NavBarItemLOGCmd, "NavBarItemLOGCmd")
        Me.NavBarItemLOGCmd.Name = "NavBarItemLOGCmd"
        '
        'NavBarItemGSMNumero
        '
        resources.ApplyResources(Me.NavBarItemGSMNumero, "NavBarItemGSMNumero")
        Me.NavBarItemGSMNumero.Name = "NavBarItemGSMNumero"
        Me.NavBarItemGSMNumero.Visible = False
        '
        'NavBarItemGSMEstado
        '
        resources.ApplyResources(Me.NavBarItemGSMEstado, "NavBarItemGSMEstado")
        Me.NavBarItemGSMEstado.Name = "NavBarItemGSMEstado"
        '
        'NavBarItemTRKOdometro
        '
        resources.ApplyResources(Me.NavBarItemTRKOdometro, "NavBarItemTRKOdometro")
        Me.NavBarItemTRKOdometro.Name = "NavBarItemTRKOdometro"
        '
        'NavBarItemINPDisparo
        '
        resources.ApplyResources(Me.NavBarItemINPDisparo, "NavBarItemINPDisparo")
        Me.NavBarItemINPDisparo.Name = "NavBarItemINPDisparo"
        '
        'NavBarItemINPPulsos
        '
        resources.ApplyResources(Me.NavBarItemINPPulsos, "NavBarItemINPPulsos")
        Me.NavBarItemINPPulsos.Name = "NavBarItemINPPulsos"
        '
        'NavBarItemINPTrabalho
        '
        resources.ApplyResources(Me.NavBarItemINPTrabalho, "NavBarItemINPTrabalho")
        Me.NavBarItemINPTrabalho.Name = "NavBarItemINPTrabalho"
        '
        'NavBarItemGSMRetorno
        '
        resources.ApplyResources(Me.NavBarItemGSMRetorno, "NavBarItemGSMRetorno")
        Me.NavBarItemGSMRetorno.Name = "NavBarItemGSMRetorno"
        '
        'NavBarItemGsmSIM
        '
        resources.ApplyResources(Me.NavBarItemGsmSIM, "NavBarItemGsmSIM")
        Me.NavBarItemGsmSIM.Name = "NavBarItemGsmSIM"
        '
        'NavBarItemGPRSServidor2
        '
        resources.ApplyResources(Me.NavBarItemGPRSServidor2, "NavBarItemGPRSServidor2")
        Me.NavBarItemGPRSServidor2.Name = "NavBarItemGPRSServidor2"
        '
        'NavBarItemGPRSServidorDNS
        '
        resources.ApplyResources(Me.NavBarItemGPRSServidorDNS, "NavBarItemGPRSServidorDNS")
        Me.NavBarItemGPRSServidorDNS.Name = "NavBarItemGPRSServidorDNS"
        '
        'NavBarItemGprsServidorAtualizacao
        '
        resources.ApplyResources(Me.NavBarItemGprsServidorAtualizacao, "NavBarItemGprsServidorAtualizacao")
        Me.NavBarItemGprsServidorAtualizacao.Name = "NavBarItemGprsServidorAtualizacao"
        '
        'NavBarItemGprsAPN
        '
        resources.ApplyResources(Me.NavBarItemGprsAPN, "NavBarItemGprsAPN")
        Me.NavBarItemGprsAPN.Name = "NavBarItemGprsAPN"
        '
        'NavBarItemEnTensao
        '
        resources.ApplyResources(Me.NavBarItemEnTensao, "NavBarItemEnTensao")
        Me.NavBarItemEnTensao.Name = "NavBarItemEnTensao"
        '
        'NavBarItemEnAlarmes
        '
        resources.ApplyResources(Me.NavBarItemEnAlarmes, "NavBarItemEnAlarmes")
        Me.NavBarItemEnAlarmes.Name = "NavBarItemEnAlarmes"
        '
        'NavBarItemENMovimento
        '
        resources.ApplyResources(Me.NavBarItemENMovimento, "NavBarItemENMovimento")
        Me.NavBarItemENMovimento.Name = "NavBarItemENMovimento"
        '
        'NavBarItemUSBEspera
        '
        resources.ApplyResources(Me.NavBarItemUSBEspera, "NavBarItemUSBEspera")
        Me.NavBarItemUSBEspera.Name = "NavBarItemUSBEspera"
        '
        'NavBarItemUSBEventos
        '
        resources.ApplyResources(Me.NavBarItemUSBEventos, "NavBarItemUSBEventos")
        Me.NavBarItemUSBEventos.Name = "NavBarItemUSBEventos"
        '
        'NavBarItemINPEstadoAnalogico
        '
        resources.ApplyResources(Me.NavBarItemINPEstadoAnalogico, "NavBarItemINPEstadoAnalogico")
        Me.NavBarItemINPEstadoAnalogico.Name = "NavBarItemINPEstadoAnalogico"
        '
        'NavBarItemTRMDestino
        '
        resources.ApplyResources(Me.NavBarItemTRMDestino, "NavBarItemTRMDestino")
        Me.NavBarItemTRMDestino.Name = "NavBarItemTRMDestino"
        '
        'NavBarItemGPRSReenvio
        '
        resources.ApplyResources(Me.NavBarItemGPRSReenvio, "NavBarItemGPRSReenvio")
        Me.NavBarItemGPRSReenvio.Name = "NavBarItemGPRSReenvio"
        '
        'NavBarItemVideo
        '
        resources.ApplyResources(Me.NavBarItemVideo, "NavBarItemVideo")
        Me.NavBarItemVideo.Name = "NavBarItemVideo"
        '
        'XtraTabControl1
        '
        resources.ApplyResources(Me.XtraTabControl1, "XtraTabControl1")
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TP_START
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TP_START, Me.TP_Network, Me.TP_Report, Me.TP_Event, Me.TP_GSM, Me.TP_Service, Me.TP_Control})
        Me.XtraTabControl1.TabStop = False
        '
        'TP_START
        '
        resources.ApplyResources(Me.TP_START, "TP_START")
        Me.TP_START.Controls.Add(Me.Label232)
        Me.TP_START.Name = "TP_START"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Silver
        Me.Label232.Name = "Label232"
        '
        'TP_Network
        '
        resources.ApplyResources(Me.TP_Network, "TP_Network")
        Me.TP_Network.Controls.Add(Me.TxtNwkPorta2)
        Me.TP_Network.Controls.Add(Me.Label3)
        Me.TP_Network.Controls.Add(Me.TxtNwkIP2)
        Me.TP_Network.Controls.Add(Me.Label4)
        Me.TP_Network.Controls.Add(Me.TxtNwkPorta1)
        Me.TP_Network.Controls.Add(Me.TxtNwkPIN)
        Me.TP_Network.Controls.Add(Me.Label2)
        Me.TP_Network.Controls.Add(Me.CboNwkAutenticacao)
        Me.TP_Network.Controls.Add(Me.TxtNwkSMS)
        Me.TP_Network.Controls.Add(Me.Label1)
        Me.TP_Network.Controls.Add(Me.Label64)
        Me.TP_Network.Controls.Add(Me.TxtNwkIP1)
        Me.TP_Network.Controls.Add(Me.Label65)
        Me.TP_Network.Controls.Add(Me.Label52)
        Me.TP_Network.Controls.Add(Me.TxtNwkSenha)
        Me.TP_Network.Controls.Add(Me.Label55)
        Me.TP_Network.Controls.Add(Me.TxtNwkUsuario)
        Me.TP_Network.Controls.Add(Me.Label57)
        Me.TP_Network.Controls.Add(Me.TxtNwkAPN)
        Me.TP_Network.Controls.Add(Me.BtnNwkSet)
        Me.TP_Network.Controls.Add(Me.Label31)
        Me.TP_Network.Controls.Add(Me.CustomPanel18)
        Me.TP_Network.Name = "TP_Network"
        '
        'TxtNwkPorta2
        '
        resources.ApplyResources(Me.TxtNwkPorta2, "TxtNwkPorta2")
        Me.TxtNwkPorta2.Name = "TxtNwkPorta2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TxtNwkIP2
        '
        resources.ApplyResources(Me.TxtNwkIP2, "TxtNwkIP2")
        Me.TxtNwkIP2.Name = "TxtNwkIP2"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TxtNwkPorta1
        '
        resources.ApplyResources(Me.TxtNwkPorta1, "TxtNwkPorta1")
        Me.TxtNwkPorta1.Name = "TxtNwkPorta1"
        '
        'TxtNwkPIN
        '
        resources.ApplyResources(Me.TxtNwkPIN, "TxtNwkPIN")
        Me.TxtNwkPIN.Name = "TxtNwkPIN"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'CboNwkAutenticacao
        '
        resources.ApplyResources(Me.CboNwkAutenticacao, "CboNwkAutenticacao")
        Me.CboNwkAutenticacao.MenuManager = Me.BarManager1
        Me.CboNwkAutenticacao.Name = "CboNwkAutenticacao"
        Me.CboNwkAutenticacao.Properties.AccessibleDescription = resources.GetString("CboNwkAutenticacao.Properties.AccessibleDescription")
        Me.CboNwkAutenticacao.Properties.AccessibleName = resources.GetString("CboNwkAutenticacao.Properties.AccessibleName")
        Me.CboNwkAutenticacao.Properties.AutoHeight = CType(resources.GetObject("CboNwkAutenticacao.Properties.AutoHeight"), Boolean)
        Me.CboNwkAutenticacao.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("CboNwkAutenticacao.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CboNwkAutenticacao.Properties.NullValuePrompt = resources.GetString("CboNwkAutenticacao.Properties.NullValuePrompt")
        Me.CboNwkAutenticacao.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("CboNwkAutenticacao.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        Me.barDockControlTop.Appearance.GradientMode = CType(resources.GetObject("barDockControlTop.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlTop.Appearance.Image = CType(resources.GetObject("barDockControlTop.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlTop.CausesValidation = False
        '
        'barDockControlBottom
        '
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        Me.barDockControlBottom.Appearance.GradientMode = CType(resources.GetObject("barDockControlBottom.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlBottom.Appearance.Image = CType(resources.GetObject("barDockControlBottom.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlBottom.CausesValidation = False
        '
        'barDockControlLeft
        '
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        Me.barDockControlLeft.Appearance.GradientMode = CType(resources.GetObject("barDockControlLeft.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlLeft.Appearance.Image = CType(resources.GetObject("barDockControlLeft.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlLeft.CausesValidation = False
        '
        'barDockControlRight
        '
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        Me.barDockControlRight.Appearance.GradientMode = CType(resources.GetObject("barDockControlRight.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.barDockControlRight.Appearance.Image = CType(resources.GetObject("barDockControlRight.Appearance.Image"), System.Drawing.Image)
        Me.barDockControlRight.CausesValidation = False
        '
        'TxtNwkSMS
        '
        resources.ApplyResources(Me.TxtNwkSMS, "TxtNwkSMS")
        Me.TxtNwkSMS.Name = "TxtNwkSMS"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'TxtNwkIP1
        '
        resources.ApplyResources(Me.TxtNwkIP1, "TxtNwkIP1")
        Me.TxtNwkIP1.Name = "TxtNwkIP1"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'TxtNwkSenha
        '
        resources.ApplyResources(Me.TxtNwkSenha, "TxtNwkSenha")
        Me.TxtNwkSenha.Name = "TxtNwkSenha"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'TxtNwkUsuario
        '
        resources.ApplyResources(Me.TxtNwkUsuario, "TxtNwkUsuario")
        Me.TxtNwkUsuario.Name = "TxtNwkUsuario"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'TxtNwkAPN
        '
        resources.ApplyResources(Me.TxtNwkAPN, "TxtNwkAPN")
        Me.TxtNwkAPN.Name = "TxtNwkAPN"
        '
        'BtnNwkSet
        '
        resources.ApplyResources(Me.BtnNwkSet, "BtnNwkSet")
        Me.BtnNwkSet.Name = "BtnNwkSet"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'CustomPanel18
        '
        resources.ApplyResources(Me.CustomPanel18, "CustomPanel18")
        Me.CustomPanel18.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel18.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel18.Controls.Add(Me.Label95)
        Me.CustomPanel18.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel18.Name = "CustomPanel18"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        '
        'TP_Report
        '
        resources.ApplyResources(Me.TP_Report, "TP_Report")
        Me.TP_Report.Controls.Add(Me.TextBox15)
        Me.TP_Report.Controls.Add(Me.TextBox6)
        Me.TP_Report.Controls.Add(Me.Label6)
        Me.TP_Report.Controls.Add(Me.TextBox7)
        Me.TP_Report.Controls.Add(Me.Label7)
        Me.TP_Report.Controls.Add(Me.TextBox8)
        Me.TP_Report.Controls.Add(Me.TextBox10)
        Me.TP_Report.Controls.Add(Me.Label9)
        Me.TP_Report.Controls.Add(Me.Label10)
        Me.TP_Report.Controls.Add(Me.TextBox11)
        Me.TP_Report.Controls.Add(Me.Label11)
        Me.TP_Report.Controls.Add(Me.Label12)
        Me.TP_Report.Controls.Add(Me.TextBox12)
        Me.TP_Report.Controls.Add(Me.Label13)
        Me.TP_Report.Controls.Add(Me.TextBox13)
        Me.TP_Report.Controls.Add(Me.Label14)
        Me.TP_Report.Controls.Add(Me.TextBox14)
        Me.TP_Report.Controls.Add(Me.BtnTrkSet)
        Me.TP_Report.Controls.Add(Me.Label15)
        Me.TP_Report.Controls.Add(Me.CustomPanel1)
        Me.TP_Report.Name = "TP_Report"
        '
        'TextBox15
        '
        resources.ApplyResources(Me.TextBox15, "TextBox15")
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox6
        '
        resources.ApplyResources(Me.TextBox6, "TextBox6")
        Me.TextBox6.Name = "TextBox6"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TextBox7
        '
        resources.ApplyResources(Me.TextBox7, "TextBox7")
        Me.TextBox7.Name = "TextBox7"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'TextBox8
        '
        resources.ApplyResources(Me.TextBox8, "TextBox8")
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox10
        '
        resources.ApplyResources(Me.TextBox10, "TextBox10")
        Me.TextBox10.Name = "TextBox10"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TextBox11
        '
        resources.ApplyResources(Me.TextBox11, "TextBox11")
        Me.TextBox11.Name = "TextBox11"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TextBox12
        '
        resources.ApplyResources(Me.TextBox12, "TextBox12")
        Me.TextBox12.Name = "TextBox12"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'TextBox13
        '
        resources.ApplyResources(Me.TextBox13, "TextBox13")
        Me.TextBox13.Name = "TextBox13"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'TextBox14
        '
        resources.ApplyResources(Me.TextBox14, "TextBox14")
        Me.TextBox14.Name = "TextBox14"
        '
        'BtnTrkSet
        '
        resources.ApplyResources(Me.BtnTrkSet, "BtnTrkSet")
        Me.BtnTrkSet.Name = "BtnTrkSet"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel1.Controls.Add(Me.Label5)
        Me.CustomPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Name = "Label5"
        '
        'TP_Event
        '
        resources.ApplyResources(Me.TP_Event, "TP_Event")
        Me.TP_Event.Controls.Add(Me.Label16)
        Me.TP_Event.Controls.Add(Me.Label17)
        Me.TP_Event.Controls.Add(Me.Label18)
        Me.TP_Event.Controls.Add(Me.Label19)
        Me.TP_Event.Controls.Add(Me.SpinEdit12)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit2)
        Me.TP_Event.Controls.Add(Me.Label20)
        Me.TP_Event.Controls.Add(Me.SpinEdit11)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit3)
        Me.TP_Event.Controls.Add(Me.Label21)
        Me.TP_Event.Controls.Add(Me.Label22)
        Me.TP_Event.Controls.Add(Me.SpinEdit10)
        Me.TP_Event.Controls.Add(Me.SpinEdit9)
        Me.TP_Event.Controls.Add(Me.SpinEdit8)
        Me.TP_Event.Controls.Add(Me.SpinEdit7)
        Me.TP_Event.Controls.Add(Me.SpinEdit6)
        Me.TP_Event.Controls.Add(Me.SpinEdit5)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit15)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit14)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit13)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit12)
        Me.TP_Event.Controls.Add(Me.SpinEdit2)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit9)
        Me.TP_Event.Controls.Add(Me.SpinEdit1)
        Me.TP_Event.Controls.Add(Me.SpinTrkSensorTac)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit10)
        Me.TP_Event.Controls.Add(Me.Label36)
        Me.TP_Event.Controls.Add(Me.Label33)
        Me.TP_Event.Controls.Add(Me.Label34)
        Me.TP_Event.Controls.Add(Me.Label35)
        Me.TP_Event.Controls.Add(Me.Label27)
        Me.TP_Event.Controls.Add(Me.Label23)
        Me.TP_Event.Controls.Add(Me.Label24)
        Me.TP_Event.Controls.Add(Me.ComboBoxEdit11)
        Me.TP_Event.Controls.Add(Me.Label25)
        Me.TP_Event.Controls.Add(Me.Label26)
        Me.TP_Event.Controls.Add(Me.Label28)
        Me.TP_Event.Controls.Add(Me.Label29)
        Me.TP_Event.Controls.Add(Me.BtnEvtSet)
        Me.TP_Event.Controls.Add(Me.CustomPanel2)
        Me.TP_Event.Name = "TP_Event"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'SpinEdit12
        '
        resources.ApplyResources(Me.SpinEdit12, "SpinEdit12")
        Me.SpinEdit12.Name = "SpinEdit12"
        Me.SpinEdit12.Properties.AccessibleDescription = resources.GetString("SpinEdit12.Properties.AccessibleDescription")
        Me.SpinEdit12.Properties.AccessibleName = resources.GetString("SpinEdit12.Properties.AccessibleName")
        Me.SpinEdit12.Properties.AutoHeight = CType(resources.GetObject("SpinEdit12.Properties.AutoHeight"), Boolean)
        Me.SpinEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit12.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit12.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit12.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit12.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit12.Properties.Mask.EditMask = resources.GetString("SpinEdit12.Properties.Mask.EditMask")
        Me.SpinEdit12.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit12.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit12.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit12.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit12.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit12.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit12.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit12.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit12.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit12.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit12.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit12.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit12.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit12.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit12.Properties.NullValuePrompt = resources.GetString("SpinEdit12.Properties.NullValuePrompt")
        Me.SpinEdit12.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit12.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit2
        '
        resources.ApplyResources(Me.ComboBoxEdit2, "ComboBoxEdit2")
        Me.ComboBoxEdit2.Name = "ComboBoxEdit2"
        Me.ComboBoxEdit2.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit2.Properties.AccessibleDescription")
        Me.ComboBoxEdit2.Properties.AccessibleName = resources.GetString("ComboBoxEdit2.Properties.AccessibleName")
        Me.ComboBoxEdit2.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit2.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit2.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit2.Properties.NullValuePrompt")
        Me.ComboBoxEdit2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'SpinEdit11
        '
        resources.ApplyResources(Me.SpinEdit11, "SpinEdit11")
        Me.SpinEdit11.Name = "SpinEdit11"
        Me.SpinEdit11.Properties.AccessibleDescription = resources.GetString("SpinEdit11.Properties.AccessibleDescription")
        Me.SpinEdit11.Properties.AccessibleName = resources.GetString("SpinEdit11.Properties.AccessibleName")
        Me.SpinEdit11.Properties.AutoHeight = CType(resources.GetObject("SpinEdit11.Properties.AutoHeight"), Boolean)
        Me.SpinEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit11.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit11.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit11.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit11.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit11.Properties.Mask.EditMask = resources.GetString("SpinEdit11.Properties.Mask.EditMask")
        Me.SpinEdit11.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit11.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit11.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit11.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit11.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit11.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit11.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit11.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit11.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit11.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit11.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit11.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit11.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit11.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit11.Properties.NullValuePrompt = resources.GetString("SpinEdit11.Properties.NullValuePrompt")
        Me.SpinEdit11.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit11.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit3
        '
        resources.ApplyResources(Me.ComboBoxEdit3, "ComboBoxEdit3")
        Me.ComboBoxEdit3.Name = "ComboBoxEdit3"
        Me.ComboBoxEdit3.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit3.Properties.AccessibleDescription")
        Me.ComboBoxEdit3.Properties.AccessibleName = resources.GetString("ComboBoxEdit3.Properties.AccessibleName")
        Me.ComboBoxEdit3.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit3.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit3.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit3.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit3.Properties.NullValuePrompt")
        Me.ComboBoxEdit3.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit3.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'SpinEdit10
        '
        resources.ApplyResources(Me.SpinEdit10, "SpinEdit10")
        Me.SpinEdit10.Name = "SpinEdit10"
        Me.SpinEdit10.Properties.AccessibleDescription = resources.GetString("SpinEdit10.Properties.AccessibleDescription")
        Me.SpinEdit10.Properties.AccessibleName = resources.GetString("SpinEdit10.Properties.AccessibleName")
        Me.SpinEdit10.Properties.AutoHeight = CType(resources.GetObject("SpinEdit10.Properties.AutoHeight"), Boolean)
        Me.SpinEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit10.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit10.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit10.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit10.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit10.Properties.Mask.EditMask = resources.GetString("SpinEdit10.Properties.Mask.EditMask")
        Me.SpinEdit10.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit10.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit10.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit10.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit10.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit10.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit10.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit10.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit10.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit10.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit10.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit10.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit10.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit10.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit10.Properties.NullValuePrompt = resources.GetString("SpinEdit10.Properties.NullValuePrompt")
        Me.SpinEdit10.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit10.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit9
        '
        resources.ApplyResources(Me.SpinEdit9, "SpinEdit9")
        Me.SpinEdit9.Name = "SpinEdit9"
        Me.SpinEdit9.Properties.AccessibleDescription = resources.GetString("SpinEdit9.Properties.AccessibleDescription")
        Me.SpinEdit9.Properties.AccessibleName = resources.GetString("SpinEdit9.Properties.AccessibleName")
        Me.SpinEdit9.Properties.AutoHeight = CType(resources.GetObject("SpinEdit9.Properties.AutoHeight"), Boolean)
        Me.SpinEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit9.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit9.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit9.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit9.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit9.Properties.Mask.EditMask = resources.GetString("SpinEdit9.Properties.Mask.EditMask")
        Me.SpinEdit9.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit9.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit9.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit9.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit9.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit9.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit9.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit9.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit9.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit9.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit9.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit9.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit9.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit9.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit9.Properties.NullValuePrompt = resources.GetString("SpinEdit9.Properties.NullValuePrompt")
        Me.SpinEdit9.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit9.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit8
        '
        resources.ApplyResources(Me.SpinEdit8, "SpinEdit8")
        Me.SpinEdit8.Name = "SpinEdit8"
        Me.SpinEdit8.Properties.AccessibleDescription = resources.GetString("SpinEdit8.Properties.AccessibleDescription")
        Me.SpinEdit8.Properties.AccessibleName = resources.GetString("SpinEdit8.Properties.AccessibleName")
        Me.SpinEdit8.Properties.AutoHeight = CType(resources.GetObject("SpinEdit8.Properties.AutoHeight"), Boolean)
        Me.SpinEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit8.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit8.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit8.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit8.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit8.Properties.Mask.EditMask = resources.GetString("SpinEdit8.Properties.Mask.EditMask")
        Me.SpinEdit8.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit8.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit8.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit8.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit8.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit8.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit8.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit8.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit8.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit8.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit8.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit8.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit8.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit8.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit8.Properties.NullValuePrompt = resources.GetString("SpinEdit8.Properties.NullValuePrompt")
        Me.SpinEdit8.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit8.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit7
        '
        resources.ApplyResources(Me.SpinEdit7, "SpinEdit7")
        Me.SpinEdit7.Name = "SpinEdit7"
        Me.SpinEdit7.Properties.AccessibleDescription = resources.GetString("SpinEdit7.Properties.AccessibleDescription")
        Me.SpinEdit7.Properties.AccessibleName = resources.GetString("SpinEdit7.Properties.AccessibleName")
        Me.SpinEdit7.Properties.AutoHeight = CType(resources.GetObject("SpinEdit7.Properties.AutoHeight"), Boolean)
        Me.SpinEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit7.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit7.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit7.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit7.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit7.Properties.Mask.EditMask = resources.GetString("SpinEdit7.Properties.Mask.EditMask")
        Me.SpinEdit7.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit7.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit7.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit7.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit7.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit7.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit7.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit7.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit7.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit7.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit7.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit7.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit7.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit7.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit7.Properties.NullValuePrompt = resources.GetString("SpinEdit7.Properties.NullValuePrompt")
        Me.SpinEdit7.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit7.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit6
        '
        resources.ApplyResources(Me.SpinEdit6, "SpinEdit6")
        Me.SpinEdit6.Name = "SpinEdit6"
        Me.SpinEdit6.Properties.AccessibleDescription = resources.GetString("SpinEdit6.Properties.AccessibleDescription")
        Me.SpinEdit6.Properties.AccessibleName = resources.GetString("SpinEdit6.Properties.AccessibleName")
        Me.SpinEdit6.Properties.AutoHeight = CType(resources.GetObject("SpinEdit6.Properties.AutoHeight"), Boolean)
        Me.SpinEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit6.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit6.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit6.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit6.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit6.Properties.Mask.EditMask = resources.GetString("SpinEdit6.Properties.Mask.EditMask")
        Me.SpinEdit6.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit6.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit6.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit6.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit6.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit6.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit6.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit6.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit6.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit6.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit6.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit6.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit6.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit6.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit6.Properties.NullValuePrompt = resources.GetString("SpinEdit6.Properties.NullValuePrompt")
        Me.SpinEdit6.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit6.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit5
        '
        resources.ApplyResources(Me.SpinEdit5, "SpinEdit5")
        Me.SpinEdit5.Name = "SpinEdit5"
        Me.SpinEdit5.Properties.AccessibleDescription = resources.GetString("SpinEdit5.Properties.AccessibleDescription")
        Me.SpinEdit5.Properties.AccessibleName = resources.GetString("SpinEdit5.Properties.AccessibleName")
        Me.SpinEdit5.Properties.AutoHeight = CType(resources.GetObject("SpinEdit5.Properties.AutoHeight"), Boolean)
        Me.SpinEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit5.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit5.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit5.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit5.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit5.Properties.Mask.EditMask = resources.GetString("SpinEdit5.Properties.Mask.EditMask")
        Me.SpinEdit5.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit5.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit5.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit5.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit5.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit5.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit5.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit5.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit5.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit5.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit5.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit5.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit5.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit5.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit5.Properties.NullValuePrompt = resources.GetString("SpinEdit5.Properties.NullValuePrompt")
        Me.SpinEdit5.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit5.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit15
        '
        resources.ApplyResources(Me.ComboBoxEdit15, "ComboBoxEdit15")
        Me.ComboBoxEdit15.Name = "ComboBoxEdit15"
        Me.ComboBoxEdit15.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit15.Properties.AccessibleDescription")
        Me.ComboBoxEdit15.Properties.AccessibleName = resources.GetString("ComboBoxEdit15.Properties.AccessibleName")
        Me.ComboBoxEdit15.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit15.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit15.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit15.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit15.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit15.Properties.NullValuePrompt")
        Me.ComboBoxEdit15.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit15.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit14
        '
        resources.ApplyResources(Me.ComboBoxEdit14, "ComboBoxEdit14")
        Me.ComboBoxEdit14.Name = "ComboBoxEdit14"
        Me.ComboBoxEdit14.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit14.Properties.AccessibleDescription")
        Me.ComboBoxEdit14.Properties.AccessibleName = resources.GetString("ComboBoxEdit14.Properties.AccessibleName")
        Me.ComboBoxEdit14.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit14.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit14.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit14.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit14.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit14.Properties.NullValuePrompt")
        Me.ComboBoxEdit14.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit14.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit13
        '
        resources.ApplyResources(Me.ComboBoxEdit13, "ComboBoxEdit13")
        Me.ComboBoxEdit13.Name = "ComboBoxEdit13"
        Me.ComboBoxEdit13.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit13.Properties.AccessibleDescription")
        Me.ComboBoxEdit13.Properties.AccessibleName = resources.GetString("ComboBoxEdit13.Properties.AccessibleName")
        Me.ComboBoxEdit13.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit13.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit13.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit13.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit13.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit13.Properties.NullValuePrompt")
        Me.ComboBoxEdit13.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit13.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit12
        '
        resources.ApplyResources(Me.ComboBoxEdit12, "ComboBoxEdit12")
        Me.ComboBoxEdit12.Name = "ComboBoxEdit12"
        Me.ComboBoxEdit12.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit12.Properties.AccessibleDescription")
        Me.ComboBoxEdit12.Properties.AccessibleName = resources.GetString("ComboBoxEdit12.Properties.AccessibleName")
        Me.ComboBoxEdit12.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit12.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit12.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit12.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit12.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit12.Properties.NullValuePrompt")
        Me.ComboBoxEdit12.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit12.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit2
        '
        resources.ApplyResources(Me.SpinEdit2, "SpinEdit2")
        Me.SpinEdit2.Name = "SpinEdit2"
        Me.SpinEdit2.Properties.AccessibleDescription = resources.GetString("SpinEdit2.Properties.AccessibleDescription")
        Me.SpinEdit2.Properties.AccessibleName = resources.GetString("SpinEdit2.Properties.AccessibleName")
        Me.SpinEdit2.Properties.AutoHeight = CType(resources.GetObject("SpinEdit2.Properties.AutoHeight"), Boolean)
        Me.SpinEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit2.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit2.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit2.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit2.Properties.Mask.EditMask = resources.GetString("SpinEdit2.Properties.Mask.EditMask")
        Me.SpinEdit2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit2.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit2.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit2.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit2.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit2.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit2.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit2.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit2.Properties.NullValuePrompt = resources.GetString("SpinEdit2.Properties.NullValuePrompt")
        Me.SpinEdit2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit9
        '
        resources.ApplyResources(Me.ComboBoxEdit9, "ComboBoxEdit9")
        Me.ComboBoxEdit9.Name = "ComboBoxEdit9"
        Me.ComboBoxEdit9.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit9.Properties.AccessibleDescription")
        Me.ComboBoxEdit9.Properties.AccessibleName = resources.GetString("ComboBoxEdit9.Properties.AccessibleName")
        Me.ComboBoxEdit9.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit9.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit9.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit9.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit9.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit9.Properties.NullValuePrompt")
        Me.ComboBoxEdit9.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit9.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinEdit1
        '
        resources.ApplyResources(Me.SpinEdit1, "SpinEdit1")
        Me.SpinEdit1.Name = "SpinEdit1"
        Me.SpinEdit1.Properties.AccessibleDescription = resources.GetString("SpinEdit1.Properties.AccessibleDescription")
        Me.SpinEdit1.Properties.AccessibleName = resources.GetString("SpinEdit1.Properties.AccessibleName")
        Me.SpinEdit1.Properties.AutoHeight = CType(resources.GetObject("SpinEdit1.Properties.AutoHeight"), Boolean)
        Me.SpinEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit1.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinEdit1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinEdit1.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinEdit1.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinEdit1.Properties.Mask.EditMask = resources.GetString("SpinEdit1.Properties.Mask.EditMask")
        Me.SpinEdit1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinEdit1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinEdit1.Properties.Mask.MaskType = CType(resources.GetObject("SpinEdit1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit1.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinEdit1.Properties.Mask.PlaceHolder"), Char)
        Me.SpinEdit1.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinEdit1.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinEdit1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinEdit1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinEdit1.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinEdit1.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit1.Properties.NullValuePrompt = resources.GetString("SpinEdit1.Properties.NullValuePrompt")
        Me.SpinEdit1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinEdit1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinTrkSensorTac
        '
        resources.ApplyResources(Me.SpinTrkSensorTac, "SpinTrkSensorTac")
        Me.SpinTrkSensorTac.Name = "SpinTrkSensorTac"
        Me.SpinTrkSensorTac.Properties.AccessibleDescription = resources.GetString("SpinTrkSensorTac.Properties.AccessibleDescription")
        Me.SpinTrkSensorTac.Properties.AccessibleName = resources.GetString("SpinTrkSensorTac.Properties.AccessibleName")
        Me.SpinTrkSensorTac.Properties.AutoHeight = CType(resources.GetObject("SpinTrkSensorTac.Properties.AutoHeight"), Boolean)
        Me.SpinTrkSensorTac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkSensorTac.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkSensorTac.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.EditMask = resources.GetString("SpinTrkSensorTac.Properties.Mask.EditMask")
        Me.SpinTrkSensorTac.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkSensorTac.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkSensorTac.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkSensorTac.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinTrkSensorTac.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinTrkSensorTac.Properties.NullValuePrompt = resources.GetString("SpinTrkSensorTac.Properties.NullValuePrompt")
        Me.SpinTrkSensorTac.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkSensorTac.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'ComboBoxEdit10
        '
        resources.ApplyResources(Me.ComboBoxEdit10, "ComboBoxEdit10")
        Me.ComboBoxEdit10.Name = "ComboBoxEdit10"
        Me.ComboBoxEdit10.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit10.Properties.AccessibleDescription")
        Me.ComboBoxEdit10.Properties.AccessibleName = resources.GetString("ComboBoxEdit10.Properties.AccessibleName")
        Me.ComboBoxEdit10.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit10.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit10.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit10.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit10.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit10.Properties.NullValuePrompt")
        Me.ComboBoxEdit10.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit10.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'ComboBoxEdit11
        '
        resources.ApplyResources(Me.ComboBoxEdit11, "ComboBoxEdit11")
        Me.ComboBoxEdit11.Name = "ComboBoxEdit11"
        Me.ComboBoxEdit11.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit11.Properties.AccessibleDescription")
        Me.ComboBoxEdit11.Properties.AccessibleName = resources.GetString("ComboBoxEdit11.Properties.AccessibleName")
        Me.ComboBoxEdit11.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit11.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit11.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit11.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit11.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit11.Properties.NullValuePrompt")
        Me.ComboBoxEdit11.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit11.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'BtnEvtSet
        '
        resources.ApplyResources(Me.BtnEvtSet, "BtnEvtSet")
        Me.BtnEvtSet.Name = "BtnEvtSet"
        '
        'CustomPanel2
        '
        resources.ApplyResources(Me.CustomPanel2, "CustomPanel2")
        Me.CustomPanel2.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel2.Controls.Add(Me.Label8)
        Me.CustomPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel2.Name = "CustomPanel2"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.ForeColor = System.Drawing.Color.Black
        Me.Label8.Name = "Label8"
        '
        'TP_GSM
        '
        resources.ApplyResources(Me.TP_GSM, "TP_GSM")
        Me.TP_GSM.Controls.Add(Me.BtnGSMSet)
        Me.TP_GSM.Controls.Add(Me.TxtGsmCallFone2)
        Me.TP_GSM.Controls.Add(Me.Label47)
        Me.TP_GSM.Controls.Add(Me.TxtGsmCallFone1)
        Me.TP_GSM.Controls.Add(Me.Label48)
        Me.TP_GSM.Controls.Add(Me.Label49)
        Me.TP_GSM.Controls.Add(Me.TxtGsmRecFone5)
        Me.TP_GSM.Controls.Add(Me.Label45)
        Me.TP_GSM.Controls.Add(Me.TxtGsmRecFone4)
        Me.TP_GSM.Controls.Add(Me.Label46)
        Me.TP_GSM.Controls.Add(Me.TxtGsmRecFone3)
        Me.TP_GSM.Controls.Add(Me.Label42)
        Me.TP_GSM.Controls.Add(Me.TxtGsmRecFone2)
        Me.TP_GSM.Controls.Add(Me.Label43)
        Me.TP_GSM.Controls.Add(Me.TxtGsmRecFone1)
        Me.TP_GSM.Controls.Add(Me.Label44)
        Me.TP_GSM.Controls.Add(Me.Label41)
        Me.TP_GSM.Controls.Add(Me.RadioButton1)
        Me.TP_GSM.Controls.Add(Me.RadioButton2)
        Me.TP_GSM.Controls.Add(Me.TxtGsmSMS3)
        Me.TP_GSM.Controls.Add(Me.Label40)
        Me.TP_GSM.Controls.Add(Me.TxtGsmSMS2)
        Me.TP_GSM.Controls.Add(Me.Label39)
        Me.TP_GSM.Controls.Add(Me.TxtGsmSMS1)
        Me.TP_GSM.Controls.Add(Me.Label38)
        Me.TP_GSM.Controls.Add(Me.Label72)
        Me.TP_GSM.Controls.Add(Me.RadGprsSincExtendido)
        Me.TP_GSM.Controls.Add(Me.RadGprsSincCompactado)
        Me.TP_GSM.Controls.Add(Me.CustomPanel3)
        Me.TP_GSM.Name = "TP_GSM"
        '
        'BtnGSMSet
        '
        resources.ApplyResources(Me.BtnGSMSet, "BtnGSMSet")
        Me.BtnGSMSet.Name = "BtnGSMSet"
        '
        'TxtGsmCallFone2
        '
        resources.ApplyResources(Me.TxtGsmCallFone2, "TxtGsmCallFone2")
        Me.TxtGsmCallFone2.Name = "TxtGsmCallFone2"
        Me.TxtGsmCallFone2.Properties.AccessibleDescription = resources.GetString("TxtGsmCallFone2.Properties.AccessibleDescription")
        Me.TxtGsmCallFone2.Properties.AccessibleName = resources.GetString("TxtGsmCallFone2.Properties.AccessibleName")
        Me.TxtGsmCallFone2.Properties.AutoHeight = CType(resources.GetObject("TxtGsmCallFone2.Properties.AutoHeight"), Boolean)
        Me.TxtGsmCallFone2.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmCallFone2.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmCallFone2.Properties.Mask.EditMask = resources.GetString("TxtGsmCallFone2.Properties.Mask.EditMask")
        Me.TxtGsmCallFone2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmCallFone2.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmCallFone2.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmCallFone2.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmCallFone2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmCallFone2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmCallFone2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmCallFone2.Properties.NullValuePrompt = resources.GetString("TxtGsmCallFone2.Properties.NullValuePrompt")
        Me.TxtGsmCallFone2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmCallFone2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'TxtGsmCallFone1
        '
        resources.ApplyResources(Me.TxtGsmCallFone1, "TxtGsmCallFone1")
        Me.TxtGsmCallFone1.Name = "TxtGsmCallFone1"
        Me.TxtGsmCallFone1.Properties.AccessibleDescription = resources.GetString("TxtGsmCallFone1.Properties.AccessibleDescription")
        Me.TxtGsmCallFone1.Properties.AccessibleName = resources.GetString("TxtGsmCallFone1.Properties.AccessibleName")
        Me.TxtGsmCallFone1.Properties.AutoHeight = CType(resources.GetObject("TxtGsmCallFone1.Properties.AutoHeight"), Boolean)
        Me.TxtGsmCallFone1.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmCallFone1.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmCallFone1.Properties.Mask.EditMask = resources.GetString("TxtGsmCallFone1.Properties.Mask.EditMask")
        Me.TxtGsmCallFone1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmCallFone1.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmCallFone1.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmCallFone1.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmCallFone1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmCallFone1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmCallFone1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmCallFone1.Properties.NullValuePrompt = resources.GetString("TxtGsmCallFone1.Properties.NullValuePrompt")
        Me.TxtGsmCallFone1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmCallFone1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'TxtGsmRecFone5
        '
        resources.ApplyResources(Me.TxtGsmRecFone5, "TxtGsmRecFone5")
        Me.TxtGsmRecFone5.Name = "TxtGsmRecFone5"
        Me.TxtGsmRecFone5.Properties.AccessibleDescription = resources.GetString("TxtGsmRecFone5.Properties.AccessibleDescription")
        Me.TxtGsmRecFone5.Properties.AccessibleName = resources.GetString("TxtGsmRecFone5.Properties.AccessibleName")
        Me.TxtGsmRecFone5.Properties.AutoHeight = CType(resources.GetObject("TxtGsmRecFone5.Properties.AutoHeight"), Boolean)
        Me.TxtGsmRecFone5.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmRecFone5.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmRecFone5.Properties.Mask.EditMask = resources.GetString("TxtGsmRecFone5.Properties.Mask.EditMask")
        Me.TxtGsmRecFone5.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmRecFone5.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmRecFone5.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmRecFone5.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmRecFone5.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmRecFone5.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmRecFone5.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmRecFone5.Properties.NullValuePrompt = resources.GetString("TxtGsmRecFone5.Properties.NullValuePrompt")
        Me.TxtGsmRecFone5.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmRecFone5.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'TxtGsmRecFone4
        '
        resources.ApplyResources(Me.TxtGsmRecFone4, "TxtGsmRecFone4")
        Me.TxtGsmRecFone4.Name = "TxtGsmRecFone4"
        Me.TxtGsmRecFone4.Properties.AccessibleDescription = resources.GetString("TxtGsmRecFone4.Properties.AccessibleDescription")
        Me.TxtGsmRecFone4.Properties.AccessibleName = resources.GetString("TxtGsmRecFone4.Properties.AccessibleName")
        Me.TxtGsmRecFone4.Properties.AutoHeight = CType(resources.GetObject("TxtGsmRecFone4.Properties.AutoHeight"), Boolean)
        Me.TxtGsmRecFone4.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmRecFone4.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmRecFone4.Properties.Mask.EditMask = resources.GetString("TxtGsmRecFone4.Properties.Mask.EditMask")
        Me.TxtGsmRecFone4.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmRecFone4.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmRecFone4.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmRecFone4.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmRecFone4.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmRecFone4.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmRecFone4.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmRecFone4.Properties.NullValuePrompt = resources.GetString("TxtGsmRecFone4.Properties.NullValuePrompt")
        Me.TxtGsmRecFone4.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmRecFone4.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'TxtGsmRecFone3
        '
        resources.ApplyResources(Me.TxtGsmRecFone3, "TxtGsmRecFone3")
        Me.TxtGsmRecFone3.Name = "TxtGsmRecFone3"
        Me.TxtGsmRecFone3.Properties.AccessibleDescription = resources.GetString("TxtGsmRecFone3.Properties.AccessibleDescription")
        Me.TxtGsmRecFone3.Properties.AccessibleName = resources.GetString("TxtGsmRecFone3.Properties.AccessibleName")
        Me.TxtGsmRecFone3.Properties.AutoHeight = CType(resources.GetObject("TxtGsmRecFone3.Properties.AutoHeight"), Boolean)
        Me.TxtGsmRecFone3.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmRecFone3.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmRecFone3.Properties.Mask.EditMask = resources.GetString("TxtGsmRecFone3.Properties.Mask.EditMask")
        Me.TxtGsmRecFone3.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmRecFone3.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmRecFone3.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmRecFone3.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmRecFone3.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmRecFone3.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmRecFone3.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmRecFone3.Properties.NullValuePrompt = resources.GetString("TxtGsmRecFone3.Properties.NullValuePrompt")
        Me.TxtGsmRecFone3.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmRecFone3.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'TxtGsmRecFone2
        '
        resources.ApplyResources(Me.TxtGsmRecFone2, "TxtGsmRecFone2")
        Me.TxtGsmRecFone2.Name = "TxtGsmRecFone2"
        Me.TxtGsmRecFone2.Properties.AccessibleDescription = resources.GetString("TxtGsmRecFone2.Properties.AccessibleDescription")
        Me.TxtGsmRecFone2.Properties.AccessibleName = resources.GetString("TxtGsmRecFone2.Properties.AccessibleName")
        Me.TxtGsmRecFone2.Properties.AutoHeight = CType(resources.GetObject("TxtGsmRecFone2.Properties.AutoHeight"), Boolean)
        Me.TxtGsmRecFone2.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmRecFone2.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmRecFone2.Properties.Mask.EditMask = resources.GetString("TxtGsmRecFone2.Properties.Mask.EditMask")
        Me.TxtGsmRecFone2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmRecFone2.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmRecFone2.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmRecFone2.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmRecFone2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmRecFone2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmRecFone2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmRecFone2.Properties.NullValuePrompt = resources.GetString("TxtGsmRecFone2.Properties.NullValuePrompt")
        Me.TxtGsmRecFone2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmRecFone2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'TxtGsmRecFone1
        '
        resources.ApplyResources(Me.TxtGsmRecFone1, "TxtGsmRecFone1")
        Me.TxtGsmRecFone1.Name = "TxtGsmRecFone1"
        Me.TxtGsmRecFone1.Properties.AccessibleDescription = resources.GetString("TxtGsmRecFone1.Properties.AccessibleDescription")
        Me.TxtGsmRecFone1.Properties.AccessibleName = resources.GetString("TxtGsmRecFone1.Properties.AccessibleName")
        Me.TxtGsmRecFone1.Properties.AutoHeight = CType(resources.GetObject("TxtGsmRecFone1.Properties.AutoHeight"), Boolean)
        Me.TxtGsmRecFone1.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmRecFone1.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmRecFone1.Properties.Mask.EditMask = resources.GetString("TxtGsmRecFone1.Properties.Mask.EditMask")
        Me.TxtGsmRecFone1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmRecFone1.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmRecFone1.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmRecFone1.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmRecFone1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmRecFone1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmRecFone1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmRecFone1.Properties.NullValuePrompt = resources.GetString("TxtGsmRecFone1.Properties.NullValuePrompt")
        Me.TxtGsmRecFone1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmRecFone1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'RadioButton1
        '
        resources.ApplyResources(Me.RadioButton1, "RadioButton1")
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        resources.ApplyResources(Me.RadioButton2, "RadioButton2")
        Me.RadioButton2.Checked = True
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.TabStop = True
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'TxtGsmSMS3
        '
        resources.ApplyResources(Me.TxtGsmSMS3, "TxtGsmSMS3")
        Me.TxtGsmSMS3.Name = "TxtGsmSMS3"
        Me.TxtGsmSMS3.Properties.AccessibleDescription = resources.GetString("TxtGsmSMS3.Properties.AccessibleDescription")
        Me.TxtGsmSMS3.Properties.AccessibleName = resources.GetString("TxtGsmSMS3.Properties.AccessibleName")
        Me.TxtGsmSMS3.Properties.AutoHeight = CType(resources.GetObject("TxtGsmSMS3.Properties.AutoHeight"), Boolean)
        Me.TxtGsmSMS3.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmSMS3.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmSMS3.Properties.Mask.EditMask = resources.GetString("TxtGsmSMS3.Properties.Mask.EditMask")
        Me.TxtGsmSMS3.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmSMS3.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmSMS3.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmSMS3.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmSMS3.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmSMS3.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmSMS3.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmSMS3.Properties.NullValuePrompt = resources.GetString("TxtGsmSMS3.Properties.NullValuePrompt")
        Me.TxtGsmSMS3.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmSMS3.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'TxtGsmSMS2
        '
        resources.ApplyResources(Me.TxtGsmSMS2, "TxtGsmSMS2")
        Me.TxtGsmSMS2.Name = "TxtGsmSMS2"
        Me.TxtGsmSMS2.Properties.AccessibleDescription = resources.GetString("TxtGsmSMS2.Properties.AccessibleDescription")
        Me.TxtGsmSMS2.Properties.AccessibleName = resources.GetString("TxtGsmSMS2.Properties.AccessibleName")
        Me.TxtGsmSMS2.Properties.AutoHeight = CType(resources.GetObject("TxtGsmSMS2.Properties.AutoHeight"), Boolean)
        Me.TxtGsmSMS2.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmSMS2.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmSMS2.Properties.Mask.EditMask = resources.GetString("TxtGsmSMS2.Properties.Mask.EditMask")
        Me.TxtGsmSMS2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmSMS2.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmSMS2.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmSMS2.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmSMS2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmSMS2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmSMS2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmSMS2.Properties.NullValuePrompt = resources.GetString("TxtGsmSMS2.Properties.NullValuePrompt")
        Me.TxtGsmSMS2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmSMS2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'TxtGsmSMS1
        '
        resources.ApplyResources(Me.TxtGsmSMS1, "TxtGsmSMS1")
        Me.TxtGsmSMS1.Name = "TxtGsmSMS1"
        Me.TxtGsmSMS1.Properties.AccessibleDescription = resources.GetString("TxtGsmSMS1.Properties.AccessibleDescription")
        Me.TxtGsmSMS1.Properties.AccessibleName = resources.GetString("TxtGsmSMS1.Properties.AccessibleName")
        Me.TxtGsmSMS1.Properties.AutoHeight = CType(resources.GetObject("TxtGsmSMS1.Properties.AutoHeight"), Boolean)
        Me.TxtGsmSMS1.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmSMS1.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmSMS1.Properties.Mask.EditMask = resources.GetString("TxtGsmSMS1.Properties.Mask.EditMask")
        Me.TxtGsmSMS1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmSMS1.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmSMS1.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmSMS1.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmSMS1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmSMS1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmSMS1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmSMS1.Properties.NullValuePrompt = resources.GetString("TxtGsmSMS1.Properties.NullValuePrompt")
        Me.TxtGsmSMS1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmSMS1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'RadGprsSincExtendido
        '
        resources.ApplyResources(Me.RadGprsSincExtendido, "RadGprsSincExtendido")
        Me.RadGprsSincExtendido.Name = "RadGprsSincExtendido"
        Me.RadGprsSincExtendido.UseVisualStyleBackColor = True
        '
        'RadGprsSincCompactado
        '
        resources.ApplyResources(Me.RadGprsSincCompactado, "RadGprsSincCompactado")
        Me.RadGprsSincCompactado.Checked = True
        Me.RadGprsSincCompactado.Name = "RadGprsSincCompactado"
        Me.RadGprsSincCompactado.TabStop = True
        Me.RadGprsSincCompactado.UseVisualStyleBackColor = True
        '
        'CustomPanel3
        '
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel3.Controls.Add(Me.Label37)
        Me.CustomPanel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.ForeColor = System.Drawing.Color.Black
        Me.Label37.Name = "Label37"
        '
        'TP_Service
        '
        resources.ApplyResources(Me.TP_Service, "TP_Service")
        Me.TP_Service.Controls.Add(Me.ComboBoxEdit8)
        Me.TP_Service.Controls.Add(Me.Label79)
        Me.TP_Service.Controls.Add(Me.ComboBoxEdit7)
        Me.TP_Service.Controls.Add(Me.Label78)
        Me.TP_Service.Controls.Add(Me.ComboBoxEdit6)
        Me.TP_Service.Controls.Add(Me.Label77)
        Me.TP_Service.Controls.Add(Me.ComboBoxEdit4)
        Me.TP_Service.Controls.Add(Me.Label50)
        Me.TP_Service.Controls.Add(Me.TextBox42)
        Me.TP_Service.Controls.Add(Me.Label63)
        Me.TP_Service.Controls.Add(Me.TextBox43)
        Me.TP_Service.Controls.Add(Me.Label66)
        Me.TP_Service.Controls.Add(Me.TextBox44)
        Me.TP_Service.Controls.Add(Me.ComboBoxEdit5)
        Me.TP_Service.Controls.Add(Me.TextBox46)
        Me.TP_Service.Controls.Add(Me.Label68)
        Me.TP_Service.Controls.Add(Me.Label69)
        Me.TP_Service.Controls.Add(Me.TextBox47)
        Me.TP_Service.Controls.Add(Me.Label70)
        Me.TP_Service.Controls.Add(Me.Label71)
        Me.TP_Service.Controls.Add(Me.TextBox48)
        Me.TP_Service.Controls.Add(Me.Label73)
        Me.TP_Service.Controls.Add(Me.TextBox49)
        Me.TP_Service.Controls.Add(Me.Label74)
        Me.TP_Service.Controls.Add(Me.TextBox50)
        Me.TP_Service.Controls.Add(Me.BtnSvcSet)
        Me.TP_Service.Controls.Add(Me.Label75)
        Me.TP_Service.Controls.Add(Me.CustomPanel4)
        Me.TP_Service.Name = "TP_Service"
        '
        'ComboBoxEdit8
        '
        resources.ApplyResources(Me.ComboBoxEdit8, "ComboBoxEdit8")
        Me.ComboBoxEdit8.MenuManager = Me.BarManager1
        Me.ComboBoxEdit8.Name = "ComboBoxEdit8"
        Me.ComboBoxEdit8.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit8.Properties.AccessibleDescription")
        Me.ComboBoxEdit8.Properties.AccessibleName = resources.GetString("ComboBoxEdit8.Properties.AccessibleName")
        Me.ComboBoxEdit8.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit8.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit8.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit8.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit8.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit8.Properties.NullValuePrompt")
        Me.ComboBoxEdit8.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit8.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label79
        '
        resources.ApplyResources(Me.Label79, "Label79")
        Me.Label79.Name = "Label79"
        '
        'ComboBoxEdit7
        '
        resources.ApplyResources(Me.ComboBoxEdit7, "ComboBoxEdit7")
        Me.ComboBoxEdit7.MenuManager = Me.BarManager1
        Me.ComboBoxEdit7.Name = "ComboBoxEdit7"
        Me.ComboBoxEdit7.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit7.Properties.AccessibleDescription")
        Me.ComboBoxEdit7.Properties.AccessibleName = resources.GetString("ComboBoxEdit7.Properties.AccessibleName")
        Me.ComboBoxEdit7.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit7.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit7.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit7.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit7.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit7.Properties.NullValuePrompt")
        Me.ComboBoxEdit7.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit7.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'ComboBoxEdit6
        '
        resources.ApplyResources(Me.ComboBoxEdit6, "ComboBoxEdit6")
        Me.ComboBoxEdit6.MenuManager = Me.BarManager1
        Me.ComboBoxEdit6.Name = "ComboBoxEdit6"
        Me.ComboBoxEdit6.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit6.Properties.AccessibleDescription")
        Me.ComboBoxEdit6.Properties.AccessibleName = resources.GetString("ComboBoxEdit6.Properties.AccessibleName")
        Me.ComboBoxEdit6.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit6.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit6.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit6.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit6.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit6.Properties.NullValuePrompt")
        Me.ComboBoxEdit6.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit6.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label77
        '
        resources.ApplyResources(Me.Label77, "Label77")
        Me.Label77.Name = "Label77"
        '
        'ComboBoxEdit4
        '
        resources.ApplyResources(Me.ComboBoxEdit4, "ComboBoxEdit4")
        Me.ComboBoxEdit4.MenuManager = Me.BarManager1
        Me.ComboBoxEdit4.Name = "ComboBoxEdit4"
        Me.ComboBoxEdit4.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit4.Properties.AccessibleDescription")
        Me.ComboBoxEdit4.Properties.AccessibleName = resources.GetString("ComboBoxEdit4.Properties.AccessibleName")
        Me.ComboBoxEdit4.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit4.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit4.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit4.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit4.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit4.Properties.NullValuePrompt")
        Me.ComboBoxEdit4.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit4.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'TextBox42
        '
        resources.ApplyResources(Me.TextBox42, "TextBox42")
        Me.TextBox42.Name = "TextBox42"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'TextBox43
        '
        resources.ApplyResources(Me.TextBox43, "TextBox43")
        Me.TextBox43.Name = "TextBox43"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'TextBox44
        '
        resources.ApplyResources(Me.TextBox44, "TextBox44")
        Me.TextBox44.Name = "TextBox44"
        '
        'ComboBoxEdit5
        '
        resources.ApplyResources(Me.ComboBoxEdit5, "ComboBoxEdit5")
        Me.ComboBoxEdit5.MenuManager = Me.BarManager1
        Me.ComboBoxEdit5.Name = "ComboBoxEdit5"
        Me.ComboBoxEdit5.Properties.AccessibleDescription = resources.GetString("ComboBoxEdit5.Properties.AccessibleDescription")
        Me.ComboBoxEdit5.Properties.AccessibleName = resources.GetString("ComboBoxEdit5.Properties.AccessibleName")
        Me.ComboBoxEdit5.Properties.AutoHeight = CType(resources.GetObject("ComboBoxEdit5.Properties.AutoHeight"), Boolean)
        Me.ComboBoxEdit5.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ComboBoxEdit5.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ComboBoxEdit5.Properties.NullValuePrompt = resources.GetString("ComboBoxEdit5.Properties.NullValuePrompt")
        Me.ComboBoxEdit5.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("ComboBoxEdit5.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'TextBox46
        '
        resources.ApplyResources(Me.TextBox46, "TextBox46")
        Me.TextBox46.Name = "TextBox46"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'Label69
        '
        resources.ApplyResources(Me.Label69, "Label69")
        Me.Label69.Name = "Label69"
        '
        'TextBox47
        '
        resources.ApplyResources(Me.TextBox47, "TextBox47")
        Me.TextBox47.Name = "TextBox47"
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'TextBox48
        '
        resources.ApplyResources(Me.TextBox48, "TextBox48")
        Me.TextBox48.Name = "TextBox48"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'TextBox49
        '
        resources.ApplyResources(Me.TextBox49, "TextBox49")
        Me.TextBox49.Name = "TextBox49"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'TextBox50
        '
        resources.ApplyResources(Me.TextBox50, "TextBox50")
        Me.TextBox50.Name = "TextBox50"
        '
        'BtnSvcSet
        '
        resources.ApplyResources(Me.BtnSvcSet, "BtnSvcSet")
        Me.BtnSvcSet.Name = "BtnSvcSet"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'CustomPanel4
        '
        resources.ApplyResources(Me.CustomPanel4, "CustomPanel4")
        Me.CustomPanel4.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel4.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel4.Controls.Add(Me.Label76)
        Me.CustomPanel4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel4.Name = "CustomPanel4"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.ForeColor = System.Drawing.Color.Black
        Me.Label76.Name = "Label76"
        '
        'TP_Control
        '
        resources.ApplyResources(Me.TP_Control, "TP_Control")
        Me.TP_Control.Controls.Add(Me.TxtSisVolume)
        Me.TP_Control.Controls.Add(Me.TxtSisPhone)
        Me.TP_Control.Controls.Add(Me.BtnSisReboot)
        Me.TP_Control.Controls.Add(Me.BtnSisSetVolume)
        Me.TP_Control.Controls.Add(Me.BtnSisRequestVolume)
        Me.TP_Control.Controls.Add(Me.BtnSisRequestGeofence)
        Me.TP_Control.Controls.Add(Me.BtnSisSetPhone)
        Me.TP_Control.Controls.Add(Me.BtnSisRequestPhone)
        Me.TP_Control.Controls.Add(Me.BtnSisInitGeofence)
        Me.TP_Control.Controls.Add(Me.BtnSisInitMessageNumber)
        Me.TP_Control.Controls.Add(Me.BtnSisInitTraveledDistance)
        Me.TP_Control.Controls.Add(Me.BtnSisEraseAll)
        Me.TP_Control.Controls.Add(Me.BtnSisVersion)
        Me.TP_Control.Controls.Add(Me.BtnSisICCID)
        Me.TP_Control.Controls.Add(Me.BtnSisIMSI)
        Me.TP_Control.Controls.Add(Me.BtnSisDisable2)
        Me.TP_Control.Controls.Add(Me.BtnSisDisable1)
        Me.TP_Control.Controls.Add(Me.BtnSisEnable2)
        Me.TP_Control.Controls.Add(Me.BtnSisEnable1)
        Me.TP_Control.Controls.Add(Me.BtnSisAck)
        Me.TP_Control.Controls.Add(Me.BtnSisPreset)
        Me.TP_Control.Controls.Add(Me.BtnSisStatusRequest)
        Me.TP_Control.Controls.Add(Me.BtnSisReset)
        Me.TP_Control.Controls.Add(Me.CustomPanel5)
        Me.TP_Control.Name = "TP_Control"
        '
        'TxtSisVolume
        '
        resources.ApplyResources(Me.TxtSisVolume, "TxtSisVolume")
        Me.TxtSisVolume.Name = "TxtSisVolume"
        '
        'TxtSisPhone
        '
        resources.ApplyResources(Me.TxtSisPhone, "TxtSisPhone")
        Me.TxtSisPhone.Name = "TxtSisPhone"
        '
        'BtnSisReboot
        '
        resources.ApplyResources(Me.BtnSisReboot, "BtnSisReboot")
        Me.BtnSisReboot.Name = "BtnSisReboot"
        '
        'BtnSisSetVolume
        '
        resources.ApplyResources(Me.BtnSisSetVolume, "BtnSisSetVolume")
        Me.BtnSisSetVolume.Name = "BtnSisSetVolume"
        '
        'BtnSisRequestVolume
        '
        resources.ApplyResources(Me.BtnSisRequestVolume, "BtnSisRequestVolume")
        Me.BtnSisRequestVolume.Name = "BtnSisRequestVolume"
        '
        'BtnSisRequestGeofence
        '
        resources.ApplyResources(Me.BtnSisRequestGeofence, "BtnSisRequestGeofence")
        Me.BtnSisRequestGeofence.Name = "BtnSisRequestGeofence"
        '
        'BtnSisSetPhone
        '
        resources.ApplyResources(Me.BtnSisSetPhone, "BtnSisSetPhone")
        Me.BtnSisSetPhone.Name = "BtnSisSetPhone"
        '
        'BtnSisRequestPhone
        '
        resources.ApplyResources(Me.BtnSisRequestPhone, "BtnSisRequestPhone")
        Me.BtnSisRequestPhone.Name = "BtnSisRequestPhone"
        '
        'BtnSisInitGeofence
        '
        resources.ApplyResources(Me.BtnSisInitGeofence, "BtnSisInitGeofence")
        Me.BtnSisInitGeofence.Name = "BtnSisInitGeofence"
        '
        'BtnSisInitMessageNumber
        '
        resources.ApplyResources(Me.BtnSisInitMessageNumber, "BtnSisInitMessageNumber")
        Me.BtnSisInitMessageNumber.Name = "BtnSisInitMessageNumber"
        '
        'BtnSisInitTraveledDistance
        '
        resources.ApplyResources(Me.BtnSisInitTraveledDistance, "BtnSisInitTraveledDistance")
        Me.BtnSisInitTraveledDistance.Name = "BtnSisInitTraveledDistance"
        '
        'BtnSisEraseAll
        '
        resources.ApplyResources(Me.BtnSisEraseAll, "BtnSisEraseAll")
        Me.BtnSisEraseAll.Name = "BtnSisEraseAll"
        '
        'BtnSisVersion
        '
        resources.ApplyResources(Me.BtnSisVersion, "BtnSisVersion")
        Me.BtnSisVersion.Name = "BtnSisVersion"
        '
        'BtnSisICCID
        '
        resources.ApplyResources(Me.BtnSisICCID, "BtnSisICCID")
        Me.BtnSisICCID.Name = "BtnSisICCID"
        '
        'BtnSisIMSI
        '
        resources.ApplyResources(Me.BtnSisIMSI, "BtnSisIMSI")
        Me.BtnSisIMSI.Name = "BtnSisIMSI"
        '
        'BtnSisDisable2
        '
        resources.ApplyResources(Me.BtnSisDisable2, "BtnSisDisable2")
        Me.BtnSisDisable2.Name = "BtnSisDisable2"
        '
        'BtnSisDisable1
        '
        resources.ApplyResources(Me.BtnSisDisable1, "BtnSisDisable1")
        Me.BtnSisDisable1.Name = "BtnSisDisable1"
        '
        'BtnSisEnable2
        '
        resources.ApplyResources(Me.BtnSisEnable2, "BtnSisEnable2")
        Me.BtnSisEnable2.Name = "BtnSisEnable2"
        '
        'BtnSisEnable1
        '
        resources.ApplyResources(Me.BtnSisEnable1, "BtnSisEnable1")
        Me.BtnSisEnable1.Name = "BtnSisEnable1"
        '
        'BtnSisAck
        '
        resources.ApplyResources(Me.BtnSisAck, "BtnSisAck")
        Me.BtnSisAck.Name = "BtnSisAck"
        '
        'BtnSisPreset
        '
        resources.ApplyResources(Me.BtnSisPreset, "BtnSisPreset")
        Me.BtnSisPreset.Name = "BtnSisPreset"
        '
        'BtnSisStatusRequest
        '
        resources.ApplyResources(Me.BtnSisStatusRequest, "BtnSisStatusRequest")
        Me.BtnSisStatusRequest.Name = "BtnSisStatusRequest"
        '
        'BtnSisReset
        '
        resources.ApplyResources(Me.BtnSisReset, "BtnSisReset")
        Me.BtnSisReset.Name = "BtnSisReset"
        '
        'CustomPanel5
        '
        resources.ApplyResources(Me.CustomPanel5, "CustomPanel5")
        Me.CustomPanel5.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel5.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel5.Controls.Add(Me.Label83)
        Me.CustomPanel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel5.Name = "CustomPanel5"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Name = "Label83"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'TP_Geofence
        '
        resources.ApplyResources(Me.TP_Geofence, "TP_Geofence")
        Me.TP_Geofence.Name = "TP_Geofence"
        '
        'FrmUnidadesConfigST
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControl2)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmUnidadesConfigST"
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl2.ResumeLayout(False)
        CType(Me.GroupControlConfiguracoes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlConfiguracoes.ResumeLayout(False)
        CType(Me.NavBarControl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TP_START.ResumeLayout(False)
        Me.TP_Network.ResumeLayout(False)
        Me.TP_Network.PerformLayout()
        CType(Me.CboNwkAutenticacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel18.ResumeLayout(False)
        Me.TP_Report.ResumeLayout(False)
        Me.TP_Report.PerformLayout()
        Me.CustomPanel1.ResumeLayout(False)
        Me.TP_Event.ResumeLayout(False)
        Me.TP_Event.PerformLayout()
        CType(Me.SpinEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit15.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit14.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit13.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit12.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit9.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinTrkSensorTac.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit10.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit11.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel2.ResumeLayout(False)
        Me.TP_GSM.ResumeLayout(False)
        Me.TP_GSM.PerformLayout()
        CType(Me.TxtGsmCallFone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmCallFone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmRecFone5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmRecFone4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmRecFone3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmRecFone2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmRecFone1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmSMS3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmSMS2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtGsmSMS1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel3.ResumeLayout(False)
        Me.TP_Service.ResumeLayout(False)
        Me.TP_Service.PerformLayout()
        CType(Me.ComboBoxEdit8.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit7.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit6.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit4.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ComboBoxEdit5.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel4.ResumeLayout(False)
        Me.TP_Control.ResumeLayout(False)
        Me.TP_Control.PerformLayout()
        Me.CustomPanel5.ResumeLayout(False)
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
