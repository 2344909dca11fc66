Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraTab
Imports DevExpress.Utils.Menu
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid
Imports DevExpress.XtraVerticalGrid
Imports DevExpress.Data.Filtering

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        Me.CboINPDisparo3 = New System.Windows.Forms.ComboBox()
        Me.CboINPDisparo2 = New System.Windows.Forms.ComboBox()
        Me.CboINPDisparo1 = New System.Windows.Forms.ComboBox()
        Me.CustomPanel57 = New ValleVik.CustomPanel()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.BtnINPGetDisparo4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetDisparo1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetDisparo1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetDisparo4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetDisparo3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetDisparo3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetDisparo2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetDisparo2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.TP_INP_Pulsos = New DevExpress.XtraTab.XtraTabPage()
        Me.TxtINPPulsos4 = New System.Windows.Forms.TextBox()
        Me.TxtINPPulsos3 = New System.Windows.Forms.TextBox()
        Me.TxtINPPulsos2 = New System.Windows.Forms.TextBox()
        Me.TxtINPPulsos1 = New System.Windows.Forms.TextBox()
        Me.CustomPanel58 = New ValleVik.CustomPanel()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.BtnINPGetPulsos4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetPulsos1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetPulsos1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetPulsos4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetPulsos3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetPulsos3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetPulsos2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetPulsos2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.TP_INP_Trabalho = New DevExpress.XtraTab.XtraTabPage()
        Me.Label235 = New System.Windows.Forms.Label()
        Me.Label234 = New System.Windows.Forms.Label()
        Me.CboANATrabalho1 = New System.Windows.Forms.ComboBox()
        Me.SimpleButton1 = New DevExpress.XtraEditors.SimpleButton()
        Me.SimpleButton2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label233 = New System.Windows.Forms.Label()
        Me.CboINPTrabalho4 = New System.Windows.Forms.ComboBox()
        Me.CboINPTrabalho3 = New System.Windows.Forms.ComboBox()
        Me.CboINPTrabalho2 = New System.Windows.Forms.ComboBox()
        Me.CboINPTrabalho1 = New System.Windows.Forms.ComboBox()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.BtnINPGetTrabalho4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetTrabalho1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetTrabalho1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetTrabalho4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetTrabalho3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetTrabalho3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPGetTrabalho2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnINPSetTrabalho2 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Label170 = New System.Windows.Forms.Label()
        Me.Label171 = New System.Windows.Forms.Label()
        Me.CustomPanel59 = New ValleVik.CustomPanel()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TP_GSM_Retorno = New DevExpress.XtraTab.XtraTabPage()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.NudGSMRetorno = New System.Windows.Forms.NumericUpDown()
        Me.CustomPanel61 = New ValleVik.CustomPanel()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.BtnGSMGetRetorno = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGSMSetRetorno = New DevExpress.XtraEditors.SimpleButton()
        Me.Label177 = New System.Windows.Forms.Label()
        Me.TP_GSM_SIM = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel62 = New ValleVik.CustomPanel()
        Me.Label178 = New System.Windows.Forms.Label()
        Me.BtnGsmGetSIM = New DevExpress.XtraEditors.SimpleButton()
        Me.LblGsmSIM = New System.Windows.Forms.Label()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.TP_GPRS_Servidor2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label199 = New System.Windows.Forms.Label()
        Me.ChkGprsHabilitarDNS2 = New System.Windows.Forms.CheckBox()
        Me.TxtGprsIPServidor2 = New System.Windows.Forms.TextBox()
        Me.Label200 = New System.Windows.Forms.Label()
        Me.TxtGprsNomeDNS2 = New System.Windows.Forms.TextBox()
        Me.CustomPanel68 = New ValleVik.CustomPanel()
        Me.Label201 = New System.Windows.Forms.Label()
        Me.BtnGprsGetServidor2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGprsSetServidor2 = New DevExpress.XtraEditors.SimpleButton()
        Me.NudGprsPortaServidor2 = New System.Windows.Forms.NumericUpDown()
        Me.Label202 = New System.Windows.Forms.Label()
        Me.TP_GPRS_Servidor_DNS = New DevExpress.XtraTab.XtraTabPage()
        Me.TxtGprsIPDNS2 = New System.Windows.Forms.TextBox()
        Me.TxtGprsIPDNS1 = New System.Windows.Forms.TextBox()
        Me.Label203 = New System.Windows.Forms.Label()
        Me.Label204 = New System.Windows.Forms.Label()
        Me.CustomPanel69 = New ValleVik.CustomPanel()
        Me.Label207 = New System.Windows.Forms.Label()
        Me.BtnGprsGetDNS = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGprsSetDNS = New DevExpress.XtraEditors.SimpleButton()
        Me.TP_GPRS_Atualizacao = New DevExpress.XtraTab.XtraTabPage()
        Me.Label198 = New System.Windows.Forms.Label()
        Me.ChkGprsHabilitarDNSAtualizacao = New System.Windows.Forms.CheckBox()
        Me.TxtGprsIPServidorAtualizacao = New System.Windows.Forms.TextBox()
        Me.Label205 = New System.Windows.Forms.Label()
        Me.TxtGprsNomeDNSAtualizacao = New System.Windows.Forms.TextBox()
        Me.CustomPanel73 = New ValleVik.CustomPanel()
        Me.Label206 = New System.Windows.Forms.Label()
        Me.BtnGprsGetServidorAtualizacao = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGprsSetServidorAtualizacao = New DevExpress.XtraEditors.SimpleButton()
        Me.NudGprsPortaServidorAtualizacao = New System.Windows.Forms.NumericUpDown()
        Me.Label208 = New System.Windows.Forms.Label()
        Me.TP_GPRS_APN = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel74 = New ValleVik.CustomPanel()
        Me.Label209 = New System.Windows.Forms.Label()
        Me.LblGprsAPN = New System.Windows.Forms.Label()
        Me.BtnGprsGetAPN = New DevExpress.XtraEditors.SimpleButton()
        Me.Label211 = New System.Windows.Forms.Label()
        Me.TP_EN_Distancia = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel75 = New ValleVik.CustomPanel()
        Me.Label210 = New System.Windows.Forms.Label()
        Me.BtnEnGetDistancia = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEnSetDistancia = New DevExpress.XtraEditors.SimpleButton()
        Me.NudEnDistancia = New System.Windows.Forms.NumericUpDown()
        Me.Label212 = New System.Windows.Forms.Label()
        Me.TP_EN_Tensao = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnEnGetTensaoBackup = New DevExpress.XtraEditors.SimpleButton()
        Me.LblEnTensaoBackup = New System.Windows.Forms.Label()
        Me.Label217 = New System.Windows.Forms.Label()
        Me.CustomPanel76 = New ValleVik.CustomPanel()
        Me.Label213 = New System.Windows.Forms.Label()
        Me.LblEnTensaoPrincipal = New System.Windows.Forms.Label()
        Me.BtnEnGetTensaoPrincipal = New DevExpress.XtraEditors.SimpleButton()
        Me.Label215 = New System.Windows.Forms.Label()
        Me.TP_EN_Alarmes = New DevExpress.XtraTab.XtraTabPage()
        Me.Label219 = New System.Windows.Forms.Label()
        Me.NudEnTensaoMax = New System.Windows.Forms.NumericUpDown()
        Me.Label220 = New System.Windows.Forms.Label()
        Me.Label218 = New System.Windows.Forms.Label()
        Me.CustomPanel77 = New ValleVik.CustomPanel()
        Me.Label214 = New System.Windows.Forms.Label()
        Me.BtnEnGetAlarmes = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEnSetAlarmes = New DevExpress.XtraEditors.SimpleButton()
        Me.NudEnTensaoMin = New System.Windows.Forms.NumericUpDown()
        Me.Label216 = New System.Windows.Forms.Label()
        Me.TP_EN_Movimento = New DevExpress.XtraTab.XtraTabPage()
        Me.Label224 = New System.Windows.Forms.Label()
        Me.RadEnMovDesabilitado = New System.Windows.Forms.RadioButton()
        Me.RadEnMovHabilitado = New System.Windows.Forms.RadioButton()
        Me.Label223 = New System.Windows.Forms.Label()
        Me.CustomPanel78 = New ValleVik.CustomPanel()
        Me.Label221 = New System.Windows.Forms.Label()
        Me.BtnEnGetMovimento = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnEnSetMovimento = New DevExpress.XtraEditors.SimpleButton()
        Me.NudEnMovSensibilidade = New System.Windows.Forms.NumericUpDown()
        Me.Label222 = New System.Windows.Forms.Label()
        Me.TP_USB_Espera = New DevExpress.XtraTab.XtraTabPage()
        Me.Label225 = New System.Windows.Forms.Label()
        Me.CustomPanel79 = New ValleVik.CustomPanel()
        Me.Label226 = New System.Windows.Forms.Label()
        Me.BtnUSBGetEspera = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUSBSetEspera = New DevExpress.XtraEditors.SimpleButton()
        Me.NudUSBEspera = New System.Windows.Forms.NumericUpDown()
        Me.Label227 = New System.Windows.Forms.Label()
        Me.TP_USB_Eventos = New DevExpress.XtraTab.XtraTabPage()
        Me.ChkUsbEventos128 = New System.Windows.Forms.CheckBox()
        Me.CustomPanel80 = New ValleVik.CustomPanel()
        Me.Label228 = New System.Windows.Forms.Label()
        Me.ChkUsbEventos64 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos32 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos16 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos8 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos4 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos2 = New System.Windows.Forms.CheckBox()
        Me.ChkUsbEventos1 = New System.Windows.Forms.CheckBox()
        Me.BtnUSBGetEventos = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnUSBSetEventos = New DevExpress.XtraEditors.SimpleButton()
        Me.Label229 = New System.Windows.Forms.Label()
        Me.TP_INP_Estado_Analogico = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel81 = New ValleVik.CustomPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.LblINPEstadoAna1 = New System.Windows.Forms.Label()
        Me.BtnINPEstadoAna1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label237 = New System.Windows.Forms.Label()
        Me.TP_TRM_Destino = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel82 = New ValleVik.CustomPanel()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.RadTrmDestinoUsb = New System.Windows.Forms.RadioButton()
        Me.RadTrmDestinoSerial = New System.Windows.Forms.RadioButton()
        Me.BtnTrmDestino = New DevExpress.XtraEditors.SimpleButton()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.TP_REG_Logistica = New DevExpress.XtraTab.XtraTabPage()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.RadDentroFora = New System.Windows.Forms.RadioButton()
        Me.RadEntrandoSaindo = New System.Windows.Forms.RadioButton()
        Me.Label242 = New System.Windows.Forms.Label()
        Me.Line3Dh1 = New ValleVik.Line3Dh()
        Me.Line3Dv1 = New ValleVik.Line3Dv()
        Me.BtnRegLogistica = New DevExpress.XtraEditors.SimpleButton()
        Me.PnlLogistica = New System.Windows.Forms.Panel()
        Me.Label240 = New System.Windows.Forms.Label()
        Me.Label238 = New System.Windows.Forms.Label()
        Me.ChkSensorFim4 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorFim3 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorFim2 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorFim1 = New System.Windows.Forms.CheckBox()
        Me.PnlInputFim4 = New System.Windows.Forms.Panel()
        Me.RadSensorFim4Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorFim4On = New System.Windows.Forms.RadioButton()
        Me.PnlInputIni1 = New System.Windows.Forms.Panel()
        Me.RadSensorIni1Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorIni1On = New System.Windows.Forms.RadioButton()
        Me.PnlInputFim3 = New System.Windows.Forms.Panel()
        Me.RadSensorFim3Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorFim3On = New System.Windows.Forms.RadioButton()
        Me.PnlInputIni2 = New System.Windows.Forms.Panel()
        Me.RadSensorIni2Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorIni2On = New System.Windows.Forms.RadioButton()
        Me.PnlInputFim2 = New System.Windows.Forms.Panel()
        Me.RadSensorFim2Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorFim2On = New System.Windows.Forms.RadioButton()
        Me.PnlInputIni3 = New System.Windows.Forms.Panel()
        Me.RadSensorIni3Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorIni3On = New System.Windows.Forms.RadioButton()
        Me.PnlInputFim1 = New System.Windows.Forms.Panel()
        Me.RadSensorFim1Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorFim1On = New System.Windows.Forms.RadioButton()
        Me.PnlInputIni4 = New System.Windows.Forms.Panel()
        Me.RadSensorIni4Off = New System.Windows.Forms.RadioButton()
        Me.RadSensorIni4On = New System.Windows.Forms.RadioButton()
        Me.ChkSensorIni4 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorIni1 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorIni3 = New System.Windows.Forms.CheckBox()
        Me.ChkSensorIni2 = New System.Windows.Forms.CheckBox()
        Me.ChkLgtSerial = New System.Windows.Forms.CheckBox()
        Me.Label241 = New System.Windows.Forms.Label()
        Me.ChkLogistica = New System.Windows.Forms.CheckBox()
        Me.ChkLgtMemoria = New System.Windows.Forms.CheckBox()
        Me.CustomPanel83 = New ValleVik.CustomPanel()
        Me.Label236 = New System.Windows.Forms.Label()
        Me.Label239 = New System.Windows.Forms.Label()
        Me.ChkLgtGPRS = New System.Windows.Forms.CheckBox()
        Me.ChkLgtUSB = New System.Windows.Forms.CheckBox()
        Me.TP_GPRS_Reenvio = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel84 = New ValleVik.CustomPanel()
        Me.Label248 = New System.Windows.Forms.Label()
        Me.RadGprsReenvioDesabilitado = New System.Windows.Forms.RadioButton()
        Me.RadGprsReenvioHabilitado = New System.Windows.Forms.RadioButton()
        Me.BtnGprsGetReenvio = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnGprsSetReenvio = New DevExpress.XtraEditors.SimpleButton()
        Me.Label249 = New System.Windows.Forms.Label()
        Me.TP_VID_Config = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnVidDel = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnVidSet = New DevExpress.XtraEditors.SimpleButton()
        Me.CboVidCanal = New System.Windows.Forms.ComboBox()
        Me.Label253 = New System.Windows.Forms.Label()
        Me.LVCameras = New System.Windows.Forms.ListView()
        Me.ColumnCanal = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnNome = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnEndereco = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label251 = New System.Windows.Forms.Label()
        Me.TxtVidNome = New System.Windows.Forms.TextBox()
        Me.TxtVidEndereco = New System.Windows.Forms.TextBox()
        Me.Label252 = New System.Windows.Forms.Label()
        Me.btnVidNew = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel85 = New ValleVik.CustomPanel()
        Me.Label250 = New System.Windows.Forms.Label()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.SplitContainerControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl2.SuspendLayout()
        CType(Me.GroupControlConfiguracoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlConfiguracoes.SuspendLayout()
        CType(Me.NavBarControl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TP_START.SuspendLayout()
        Me.TP_ID_Modelo.SuspendLayout()
        Me.CustomPanel18.SuspendLayout()
        Me.TP_ID_Firmware.SuspendLayout()
        Me.CustomPanel17.SuspendLayout()
        Me.TP_ID_Protocolo.SuspendLayout()
        Me.CustomPanel19.SuspendLayout()
        Me.TP_ID_Numero.SuspendLayout()
        Me.CustomPanel21.SuspendLayout()
        CType(Me.TxtIDNumero.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_ID_Senha.SuspendLayout()
        Me.CustomPanel20.SuspendLayout()
        CType(Me.TxtIDSenha.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_INP_Estado.SuspendLayout()
        Me.CustomPanel23.SuspendLayout()
        Me.TP_INP_Atraso.SuspendLayout()
        Me.CustomPanel22.SuspendLayout()
        CType(Me.NudInpAtraso4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudInpAtraso3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudInpAtraso2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudInpAtraso1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_INP_ModoPanico.SuspendLayout()
        Me.CustomPanel25.SuspendLayout()
        Me.TP_INP_PortaPanico.SuspendLayout()
        Me.CustomPanel26.SuspendLayout()
        CType(Me.NudInpPortaPanico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_INP_IntervaloPanico.SuspendLayout()
        Me.CustomPanel27.SuspendLayout()
        CType(Me.NudInpIntervaloPanico, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_INP_EstadoPanico.SuspendLayout()
        Me.CustomPanel24.SuspendLayout()
        Me.TP_SER_Deteccao.SuspendLayout()
        Me.CustomPanel33.SuspendLayout()
        Me.TP_SER_Espera.SuspendLayout()
        Me.CustomPanel34.SuspendLayout()
        CType(Me.NudSerEspera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_SER_Eventos.SuspendLayout()
        Me.CustomPanel35.SuspendLayout()
        Me.TP_SER_Taxa.SuspendLayout()
        Me.CustomPanel36.SuspendLayout()
        Me.TP_EN_Modo.SuspendLayout()
        Me.CustomPanel2.SuspendLayout()
        Me.TP_EN_Porta.SuspendLayout()
        Me.CustomPanel3.SuspendLayout()
        CType(Me.NudEnPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_EN_ConfigurarTempos.SuspendLayout()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.NudEnAcordado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEnHibernando, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEnAtraso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GSM_PIN.SuspendLayout()
        CType(Me.TxtGsmPin2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel16.SuspendLayout()
        CType(Me.TxtGsmPin1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_SER_GSM.SuspendLayout()
        Me.CustomPanel13.SuspendLayout()
        Me.TP_GSM_CCID.SuspendLayout()
        Me.CustomPanel12.SuspendLayout()
        Me.TP_GSM_IMEI.SuspendLayout()
        Me.CustomPanel15.SuspendLayout()
        Me.TP_GSM_LBS.SuspendLayout()
        Me.CustomPanel14.SuspendLayout()
        Me.TP_GPRS_Conexao.SuspendLayout()
        Me.CustomPanel65.SuspendLayout()
        Me.CustomPanel66.SuspendLayout()
        Me.CustomPanel67.SuspendLayout()
        Me.CustomPanel70.SuspendLayout()
        Me.CustomPanel63.SuspendLayout()
        Me.CustomPanel64.SuspendLayout()
        Me.CustomPanel4.SuspendLayout()
        Me.TP_GPRS_Protocolo.SuspendLayout()
        Me.CustomPanel72.SuspendLayout()
        Me.CustomPanel71.SuspendLayout()
        Me.CustomPanel8.SuspendLayout()
        Me.TP_GPRS_Sincronismo.SuspendLayout()
        Me.CustomPanel11.SuspendLayout()
        CType(Me.NudGprsSincronismo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GPRS_Servidor1.SuspendLayout()
        Me.CustomPanel10.SuspendLayout()
        CType(Me.NudGprsPortaServidor1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GPRS_Espera.SuspendLayout()
        Me.CustomPanel6.SuspendLayout()
        CType(Me.NudGprsEspera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GPRS_Qualidade.SuspendLayout()
        Me.CustomPanel9.SuspendLayout()
        Me.TP_GPRS_TipoConexao.SuspendLayout()
        Me.CustomPanel5.SuspendLayout()
        Me.TP_GPRS_Eventos.SuspendLayout()
        Me.CustomPanel7.SuspendLayout()
        Me.TP_SMS_Origem.SuspendLayout()
        Me.CustomPanel40.SuspendLayout()
        Me.TP_SMS_Numeros.SuspendLayout()
        Me.CustomPanel43.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_SMS_Espera.SuspendLayout()
        Me.CustomPanel41.SuspendLayout()
        CType(Me.NudSmsEspera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_TRK_Modo.SuspendLayout()
        Me.CustomPanel46.SuspendLayout()
        Me.TP_TRK_Configurar.SuspendLayout()
        Me.CustomPanel60.SuspendLayout()
        CType(Me.NudTrkIntervalo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTrkDistancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTrkAngulo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel44.SuspendLayout()
        CType(Me.NudTrkRepeticoes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_TRK_Parametros.SuspendLayout()
        Me.CustomPanel47.SuspendLayout()
        Me.TP_SER_NMEA.SuspendLayout()
        Me.CustomPanel45.SuspendLayout()
        Me.TP_LOG_Modo.SuspendLayout()
        Me.CustomPanel29.SuspendLayout()
        Me.TP_LOG_Qtde.SuspendLayout()
        Me.CustomPanel31.SuspendLayout()
        Me.TP_LOG_ModoEnvio.SuspendLayout()
        Me.CustomPanel30.SuspendLayout()
        Me.TP_LOG_Eventos.SuspendLayout()
        Me.CustomPanel28.SuspendLayout()
        Me.TP_REG_Configurar.SuspendLayout()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer1.SuspendLayout()
        CType(Me.PopupControlContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer2.SuspendLayout()
        Me.CustomPanel32.SuspendLayout()
        Me.TP_SIS_UnidVeloc.SuspendLayout()
        Me.CustomPanel39.SuspendLayout()
        Me.TP_SIS_Fuso.SuspendLayout()
        Me.CustomPanel38.SuspendLayout()
        CType(Me.NudSisFuso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_SIS_CmdEspec.SuspendLayout()
        Me.CustomPanel37.SuspendLayout()
        Me.TP_VOZ_Chamadas.SuspendLayout()
        Me.CustomPanel48.SuspendLayout()
        Me.TP_VOZ_Numeros.SuspendLayout()
        Me.CustomPanel50.SuspendLayout()
        Me.TP_ID_Repositorio.SuspendLayout()
        Me.CustomPanel51.SuspendLayout()
        CType(Me.TxtIDRepositorio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_ID_Estado.SuspendLayout()
        Me.CustomPanel53.SuspendLayout()
        Me.TP_TRK_Velocidade.SuspendLayout()
        CType(Me.NudTrkVelTolerancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTrkVelMaxima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel54.SuspendLayout()
        CType(Me.NudTrkVelMinima, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_LOG_Comandos.SuspendLayout()
        CType(Me.DateEditLogFim.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditLogFim.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditLogInicio.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditLogInicio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel55.SuspendLayout()
        Me.TP_GSM_Numero.SuspendLayout()
        Me.CustomPanel56.SuspendLayout()
        Me.TP_GSM_Estado.SuspendLayout()
        Me.CustomPanel42.SuspendLayout()
        Me.TP_EN_ConfigurarComportamento.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.CustomPanel49.SuspendLayout()
        Me.TP_TRK_Odometro.SuspendLayout()
        CType(Me.SpinTrkOdometro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkOdometro2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkKmEvt.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkPulsosTacRed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkPulsosTac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkSensorTacRed.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinTrkSensorTac.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel52.SuspendLayout()
        Me.TP_INP_Disparo.SuspendLayout()
        Me.CustomPanel57.SuspendLayout()
        Me.TP_INP_Pulsos.SuspendLayout()
        Me.CustomPanel58.SuspendLayout()
        Me.TP_INP_Trabalho.SuspendLayout()
        Me.CustomPanel59.SuspendLayout()
        Me.TP_GSM_Retorno.SuspendLayout()
        CType(Me.NudGSMRetorno, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel61.SuspendLayout()
        Me.TP_GSM_SIM.SuspendLayout()
        Me.CustomPanel62.SuspendLayout()
        Me.TP_GPRS_Servidor2.SuspendLayout()
        Me.CustomPanel68.SuspendLayout()
        CType(Me.NudGprsPortaServidor2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GPRS_Servidor_DNS.SuspendLayout()
        Me.CustomPanel69.SuspendLayout()
        Me.TP_GPRS_Atualizacao.SuspendLayout()
        Me.CustomPanel73.SuspendLayout()
        CType(Me.NudGprsPortaServidorAtualizacao, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_GPRS_APN.SuspendLayout()
        Me.CustomPanel74.SuspendLayout()
        Me.TP_EN_Distancia.SuspendLayout()
        Me.CustomPanel75.SuspendLayout()
        CType(Me.NudEnDistancia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_EN_Tensao.SuspendLayout()
        Me.CustomPanel76.SuspendLayout()
        Me.TP_EN_Alarmes.SuspendLayout()
        CType(Me.NudEnTensaoMax, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel77.SuspendLayout()
        CType(Me.NudEnTensaoMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_EN_Movimento.SuspendLayout()
        Me.CustomPanel78.SuspendLayout()
        CType(Me.NudEnMovSensibilidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_USB_Espera.SuspendLayout()
        Me.CustomPanel79.SuspendLayout()
        CType(Me.NudUSBEspera, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TP_USB_Eventos.SuspendLayout()
        Me.CustomPanel80.SuspendLayout()
        Me.TP_INP_Estado_Analogico.SuspendLayout()
        Me.CustomPanel81.SuspendLayout()
        Me.TP_TRM_Destino.SuspendLayout()
        Me.CustomPanel82.SuspendLayout()
        Me.TP_REG_Logistica.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.PnlLogistica.SuspendLayout()
        Me.PnlInputFim4.SuspendLayout()
        Me.PnlInputIni1.SuspendLayout()
        Me.PnlInputFim3.SuspendLayout()
        Me.PnlInputIni2.SuspendLayout()
        Me.PnlInputFim2.SuspendLayout()
        Me.PnlInputIni3.SuspendLayout()
        Me.PnlInputFim1.SuspendLayout()
        Me.PnlInputIni4.SuspendLayout()
        Me.CustomPanel83.SuspendLayout()
        Me.TP_GPRS_Reenvio.SuspendLayout()
        Me.CustomPanel84.SuspendLayout()
        Me.TP_VID_Config.SuspendLayout()
        Me.CustomPanel85.SuspendLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.NavBarControl.ActiveGroup = Me.NavBarGroupVideo
        Me.NavBarControl.ContentButtonHint = Nothing
        Me.NavBarControl.Groups.AddRange(New DevExpress.XtraNavBar.NavBarGroup() {Me.NavBarGroupEnergia, Me.NavBarGroupGPRS, Me.NavBarGroupGSM, Me.NavBarGroupID, Me.NavBarGroupSensores, Me.NavBarGroupSerial, Me.NavBarGroupSMS, Me.NavBarGroupRastreamento, Me.NavBarGroupLog, Me.NavBarGroupRegras, Me.NavBarGroupSisOp, Me.NavBarGroupTerminal, Me.NavBarGroupUSB, Me.NavBarGroupVideo, Me.NavBarGroupVoz})
        Me.NavBarControl.Items.AddRange(New DevExpress.XtraNavBar.NavBarItem() {Me.NavBarItemIDModelo, Me.NavBarItemIDFirmware, Me.NavBarItemIDProtocolo, Me.NavBarItemIDNumero, Me.NavBarItemIDRepositorio, Me.NavBarItemTRKModo, Me.NavBarItemTRKConfigurar, Me.NavBarItemTRKParametros, Me.NavBarItemLOGModo, Me.NavBarItemLOGQtde, Me.NavBarItemLOGModoEnvio, Me.NavBarItemLOGEventos, Me.NavBarItemINPEstado, Me.NavBarItemINPAtraso, Me.NavBarItemINPModoPanico, Me.NavBarItemINPPortaPanico, Me.NavBarItemINPIntervaloEventoPanico, Me.NavBarItemINPEstadoPanico, Me.NavBarItemGSMPIN, Me.NavBarItemGSMCCID, Me.NavBarItemGSMIMEI, Me.NavBarItemGPRSConexao, Me.NavBarItemGPRSServidor1, Me.NavBarItemGPRSTipoProt, Me.NavBarItemGPRSSinc, Me.NavBarItemGPRSEspera, Me.NavBarItemGSMLBS, Me.NavBarItemGPRSQualidade, Me.NavBarItemGPRSDemanda, Me.NavBarItemGPRSEventos, Me.NavBarItemENModo, Me.NavBarItemENPortaIgnicao, Me.NavBarItemENConfigurarTempos, Me.NavBarItemSMSOrigem, Me.NavBarItemSMSNumeros, Me.NavBarItemSMSEspera, Me.NavBarItemSERDeteccao, Me.NavBarItemSEREspera, Me.NavBarItemSEREventos, Me.NavBarItemSERTaxa, Me.NavBarItemVOZOrigem, Me.NavBarItemVOZNumeros, Me.NavBarItemREGConfigurar, Me.NavBarItemSISUnidVeloc, Me.NavBarItemSISFuso, Me.NavBarItemSISCmdEspec, Me.NavBarItemIDSenha, Me.NavBarItemIDStatus, Me.NavBarItemSERNMEA, Me.NavBarItemSERGSM, Me.NavBarItemTRKVelocidade, Me.NavBarItemLOGCmd, Me.NavBarItemGSMNumero, Me.NavBarItemGSMEstado, Me.NavBarItemENConfigurarComportamento, Me.NavBarItemTRKOdometro, Me.NavBarItemINPDisparo, Me.NavBarItemINPPulsos, Me.NavBarItemINPTrabalho, Me.NavBarItemGSMRetorno, Me.NavBarItemGsmSIM, Me.NavBarItemGPRSServidor2, Me.NavBarItemGPRSServidorDNS, Me.NavBarItemGprsServidorAtualizacao, Me.NavBarItemGprsAPN, Me.NavBarItemEnDistancia, Me.NavBarItemEnTensao, Me.NavBarItemEnAlarmes, Me.NavBarItemENMovimento, Me.NavBarItemUSBEspera, Me.NavBarItemUSBEventos, Me.NavBarItemINPEstadoAnalogico, Me.NavBarItemTRMDestino, Me.NavBarItemREGLogistica, Me.NavBarItemGPRSReenvio, Me.NavBarItemVideo})
        Me.NavBarControl.Name = "NavBarControl"
        Me.NavBarControl.OptionsNavPane.ExpandedWidth = CType(resources.GetObject("resource.ExpandedWidth"), Integer)
        '
        'NavBarGroupVideo
        '
        resources.ApplyResources(Me.NavBarGroupVideo, "NavBarGroupVideo")
        Me.NavBarGroupVideo.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemVideo)})
        Me.NavBarGroupVideo.Name = "NavBarGroupVideo"
        '
        'NavBarItemVideo
        '
        resources.ApplyResources(Me.NavBarItemVideo, "NavBarItemVideo")
        Me.NavBarItemVideo.Name = "NavBarItemVideo"
        '
        'NavBarGroupEnergia
        '
        resources.ApplyResources(Me.NavBarGroupEnergia, "NavBarGroupEnergia")
        Me.NavBarGroupEnergia.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemENModo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemENPortaIgnicao), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemEnDistancia), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemENConfigurarTempos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemENConfigurarComportamento), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemEnTensao), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemEnAlarmes), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemENMovimento)})
        Me.NavBarGroupEnergia.Name = "NavBarGroupEnergia"
        '
        'NavBarItemENModo
        '
        resources.ApplyResources(Me.NavBarItemENModo, "NavBarItemENModo")
        Me.NavBarItemENModo.Name = "NavBarItemENModo"
        '
        'NavBarItemENPortaIgnicao
        '
        resources.ApplyResources(Me.NavBarItemENPortaIgnicao, "NavBarItemENPortaIgnicao")
        Me.NavBarItemENPortaIgnicao.Name = "NavBarItemENPortaIgnicao"
        '
        'NavBarItemEnDistancia
        '
        resources.ApplyResources(Me.NavBarItemEnDistancia, "NavBarItemEnDistancia")
        Me.NavBarItemEnDistancia.Name = "NavBarItemEnDistancia"
        '
        'NavBarItemENConfigurarTempos
        '
        resources.ApplyResources(Me.NavBarItemENConfigurarTempos, "NavBarItemENConfigurarTempos")
        Me.NavBarItemENConfigurarTempos.Name = "NavBarItemENConfigurarTempos"
        '
        'NavBarItemENConfigurarComportamento
        '
        resources.ApplyResources(Me.NavBarItemENConfigurarComportamento, "NavBarItemENConfigurarComportamento")
        Me.NavBarItemENConfigurarComportamento.Name = "NavBarItemENConfigurarComportamento"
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
        'NavBarGroupGPRS
        '
        resources.ApplyResources(Me.NavBarGroupGPRS, "NavBarGroupGPRS")
        Me.NavBarGroupGPRS.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSConexao), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSServidor1), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSServidor2), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSServidorDNS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGprsServidorAtualizacao), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSDemanda), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSTipoProt), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSSinc), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSEventos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSEspera), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSQualidade), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGprsAPN), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGPRSReenvio)})
        Me.NavBarGroupGPRS.Name = "NavBarGroupGPRS"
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
        'NavBarItemGPRSDemanda
        '
        resources.ApplyResources(Me.NavBarItemGPRSDemanda, "NavBarItemGPRSDemanda")
        Me.NavBarItemGPRSDemanda.Name = "NavBarItemGPRSDemanda"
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
        'NavBarItemGPRSEventos
        '
        resources.ApplyResources(Me.NavBarItemGPRSEventos, "NavBarItemGPRSEventos")
        Me.NavBarItemGPRSEventos.Name = "NavBarItemGPRSEventos"
        '
        'NavBarItemGPRSEspera
        '
        resources.ApplyResources(Me.NavBarItemGPRSEspera, "NavBarItemGPRSEspera")
        Me.NavBarItemGPRSEspera.Name = "NavBarItemGPRSEspera"
        '
        'NavBarItemGPRSQualidade
        '
        resources.ApplyResources(Me.NavBarItemGPRSQualidade, "NavBarItemGPRSQualidade")
        Me.NavBarItemGPRSQualidade.Name = "NavBarItemGPRSQualidade"
        '
        'NavBarItemGprsAPN
        '
        resources.ApplyResources(Me.NavBarItemGprsAPN, "NavBarItemGprsAPN")
        Me.NavBarItemGprsAPN.Name = "NavBarItemGprsAPN"
        '
        'NavBarItemGPRSReenvio
        '
        resources.ApplyResources(Me.NavBarItemGPRSReenvio, "NavBarItemGPRSReenvio")
        Me.NavBarItemGPRSReenvio.Name = "NavBarItemGPRSReenvio"
        '
        'NavBarGroupGSM
        '
        resources.ApplyResources(Me.NavBarGroupGSM, "NavBarGroupGSM")
        Me.NavBarGroupGSM.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMLBS), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMCCID), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMEstado), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMIMEI), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMPIN), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMNumero), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGsmSIM), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemGSMRetorno)})
        Me.NavBarGroupGSM.Name = "NavBarGroupGSM"
        '
        'NavBarItemGSMLBS
        '
        resources.ApplyResources(Me.NavBarItemGSMLBS, "NavBarItemGSMLBS")
        Me.NavBarItemGSMLBS.Name = "NavBarItemGSMLBS"
        '
        'NavBarItemGSMCCID
        '
        resources.ApplyResources(Me.NavBarItemGSMCCID, "NavBarItemGSMCCID")
        Me.NavBarItemGSMCCID.Name = "NavBarItemGSMCCID"
        '
        'NavBarItemGSMEstado
        '
        resources.ApplyResources(Me.NavBarItemGSMEstado, "NavBarItemGSMEstado")
        Me.NavBarItemGSMEstado.Name = "NavBarItemGSMEstado"
        '
        'NavBarItemGSMIMEI
        '
        resources.ApplyResources(Me.NavBarItemGSMIMEI, "NavBarItemGSMIMEI")
        Me.NavBarItemGSMIMEI.Name = "NavBarItemGSMIMEI"
        '
        'NavBarItemGSMPIN
        '
        resources.ApplyResources(Me.NavBarItemGSMPIN, "NavBarItemGSMPIN")
        Me.NavBarItemGSMPIN.Name = "NavBarItemGSMPIN"
        '
        'NavBarItemGSMNumero
        '
        resources.ApplyResources(Me.NavBarItemGSMNumero, "NavBarItemGSMNumero")
        Me.NavBarItemGSMNumero.Name = "NavBarItemGSMNumero"
        Me.NavBarItemGSMNumero.Visible = False
        '
        'NavBarItemGsmSIM
        '
        resources.ApplyResources(Me.NavBarItemGsmSIM, "NavBarItemGsmSIM")
        Me.NavBarItemGsmSIM.Name = "NavBarItemGsmSIM"
        '
        'NavBarItemGSMRetorno
        '
        resources.ApplyResources(Me.NavBarItemGSMRetorno, "NavBarItemGSMRetorno")
        Me.NavBarItemGSMRetorno.Name = "NavBarItemGSMRetorno"
        '
        'NavBarGroupID
        '
        resources.ApplyResources(Me.NavBarGroupID, "NavBarGroupID")
        Me.NavBarGroupID.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDModelo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDFirmware), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDProtocolo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDNumero), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDSenha), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDRepositorio), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemIDStatus)})
        Me.NavBarGroupID.Name = "NavBarGroupID"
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
        'NavBarItemIDSenha
        '
        resources.ApplyResources(Me.NavBarItemIDSenha, "NavBarItemIDSenha")
        Me.NavBarItemIDSenha.Name = "NavBarItemIDSenha"
        '
        'NavBarItemIDRepositorio
        '
        resources.ApplyResources(Me.NavBarItemIDRepositorio, "NavBarItemIDRepositorio")
        Me.NavBarItemIDRepositorio.Name = "NavBarItemIDRepositorio"
        '
        'NavBarItemIDStatus
        '
        resources.ApplyResources(Me.NavBarItemIDStatus, "NavBarItemIDStatus")
        Me.NavBarItemIDStatus.Name = "NavBarItemIDStatus"
        '
        'NavBarGroupSensores
        '
        resources.ApplyResources(Me.NavBarGroupSensores, "NavBarGroupSensores")
        Me.NavBarGroupSensores.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPEstado), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPEstadoAnalogico), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPTrabalho), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPDisparo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPAtraso), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPPulsos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPModoPanico), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPPortaPanico), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPIntervaloEventoPanico), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemINPEstadoPanico)})
        Me.NavBarGroupSensores.Name = "NavBarGroupSensores"
        '
        'NavBarItemINPEstado
        '
        resources.ApplyResources(Me.NavBarItemINPEstado, "NavBarItemINPEstado")
        Me.NavBarItemINPEstado.Name = "NavBarItemINPEstado"
        '
        'NavBarItemINPEstadoAnalogico
        '
        resources.ApplyResources(Me.NavBarItemINPEstadoAnalogico, "NavBarItemINPEstadoAnalogico")
        Me.NavBarItemINPEstadoAnalogico.Name = "NavBarItemINPEstadoAnalogico"
        '
        'NavBarItemINPTrabalho
        '
        resources.ApplyResources(Me.NavBarItemINPTrabalho, "NavBarItemINPTrabalho")
        Me.NavBarItemINPTrabalho.Name = "NavBarItemINPTrabalho"
        '
        'NavBarItemINPDisparo
        '
        resources.ApplyResources(Me.NavBarItemINPDisparo, "NavBarItemINPDisparo")
        Me.NavBarItemINPDisparo.Name = "NavBarItemINPDisparo"
        '
        'NavBarItemINPAtraso
        '
        resources.ApplyResources(Me.NavBarItemINPAtraso, "NavBarItemINPAtraso")
        Me.NavBarItemINPAtraso.Name = "NavBarItemINPAtraso"
        '
        'NavBarItemINPPulsos
        '
        resources.ApplyResources(Me.NavBarItemINPPulsos, "NavBarItemINPPulsos")
        Me.NavBarItemINPPulsos.Name = "NavBarItemINPPulsos"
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
        'NavBarGroupSerial
        '
        resources.ApplyResources(Me.NavBarGroupSerial, "NavBarGroupSerial")
        Me.NavBarGroupSerial.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSERDeteccao), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSEREspera), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSEREventos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSERTaxa), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSERNMEA), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSERGSM)})
        Me.NavBarGroupSerial.Name = "NavBarGroupSerial"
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
        'NavBarGroupSMS
        '
        resources.ApplyResources(Me.NavBarGroupSMS, "NavBarGroupSMS")
        Me.NavBarGroupSMS.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSMSOrigem), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSMSNumeros), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSMSEspera)})
        Me.NavBarGroupSMS.Name = "NavBarGroupSMS"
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
        'NavBarGroupRastreamento
        '
        resources.ApplyResources(Me.NavBarGroupRastreamento, "NavBarGroupRastreamento")
        Me.NavBarGroupRastreamento.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRKModo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRKConfigurar), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRKParametros), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRKVelocidade), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRKOdometro)})
        Me.NavBarGroupRastreamento.Name = "NavBarGroupRastreamento"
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
        'NavBarItemTRKVelocidade
        '
        resources.ApplyResources(Me.NavBarItemTRKVelocidade, "NavBarItemTRKVelocidade")
        Me.NavBarItemTRKVelocidade.Name = "NavBarItemTRKVelocidade"
        '
        'NavBarItemTRKOdometro
        '
        resources.ApplyResources(Me.NavBarItemTRKOdometro, "NavBarItemTRKOdometro")
        Me.NavBarItemTRKOdometro.Name = "NavBarItemTRKOdometro"
        '
        'NavBarGroupLog
        '
        resources.ApplyResources(Me.NavBarGroupLog, "NavBarGroupLog")
        Me.NavBarGroupLog.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemLOGModo), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemLOGQtde), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemLOGModoEnvio), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemLOGEventos), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemLOGCmd)})
        Me.NavBarGroupLog.Name = "NavBarGroupLog"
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
        'NavBarItemLOGCmd
        '
        resources.ApplyResources(Me.NavBarItemLOGCmd, "NavBarItemLOGCmd")
        Me.NavBarItemLOGCmd.Name = "NavBarItemLOGCmd"
        '
        'NavBarGroupRegras
        '
        resources.ApplyResources(Me.NavBarGroupRegras, "NavBarGroupRegras")
        Me.NavBarGroupRegras.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemREGConfigurar), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemREGLogistica)})
        Me.NavBarGroupRegras.Name = "NavBarGroupRegras"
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
        'NavBarGroupSisOp
        '
        resources.ApplyResources(Me.NavBarGroupSisOp, "NavBarGroupSisOp")


    End Sub


End Class
