<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesConfigHM
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabCtrlConfig = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageServidor = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGetServidor = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetServidor = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtSrvIP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPageIdentificacao = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGetSenha = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetSenha = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtSenha = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtUnitID = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPageGps = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGetGps = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetGps = New DevExpress.XtraEditors.SimpleButton()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NudGpsDop = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NudGpsPrecisao = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.NudGpsGravacao = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NudGpsCaptura = New System.Windows.Forms.NumericUpDown()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadGpsNmea = New System.Windows.Forms.RadioButton()
        Me.RadGpsLocation = New System.Windows.Forms.RadioButton()
        Me.RadGpsDesabilitado = New System.Windows.Forms.RadioButton()
        Me.TabPageRastreamento = New DevExpress.XtraTab.XtraTabPage()
        Me.RadRasDesabilitado = New System.Windows.Forms.RadioButton()
        Me.NudRasAngulo = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NudRasDistancia = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadRasAngulo = New System.Windows.Forms.RadioButton()
        Me.RasRasDistancia = New System.Windows.Forms.RadioButton()
        Me.RadRasIntervalo = New System.Windows.Forms.RadioButton()
        Me.NudRasEmergencia = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnGetRastreamento = New DevExpress.XtraEditors.SimpleButton()
        Me.NudRasParado = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NudRasMovimento = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnSetRastreamento = New DevExpress.XtraEditors.SimpleButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPageVelocidade = New DevExpress.XtraTab.XtraTabPage()
        Me.ChkVelocidade = New System.Windows.Forms.CheckBox()
        Me.BtnGetVelocidade = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetVelocidade = New DevExpress.XtraEditors.SimpleButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NudVelocidade = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TabPageHodometro = New DevExpress.XtraTab.XtraTabPage()
        Me.RadHodCalcDesabilitado = New System.Windows.Forms.RadioButton()
        Me.BtnHodCalculo = New DevExpress.XtraEditors.SimpleButton()
        Me.RadHodCalcServidor = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DSRenneren = New ValleVik.DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.TabCtrlConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrlConfig.SuspendLayout()
        Me.TabPageServidor.SuspendLayout()
        Me.TabPageIdentificacao.SuspendLayout()
        Me.TabPageGps.SuspendLayout()
        CType(Me.NudGpsDop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudGpsPrecisao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudGpsGravacao, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudGpsCaptura, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageRastreamento.SuspendLayout()
        CType(Me.NudRasAngulo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRasDistancia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRasEmergencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRasParado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRasMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVelocidade.SuspendLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHodometro.SuspendLayout()
        CType(Me.DSRenneren, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabCtrlConfig
        '
        Me.TabCtrlConfig.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TabCtrlConfig.Location = New System.Drawing.Point(12, 12)
        Me.TabCtrlConfig.Name = "TabCtrlConfig"
        Me.TabCtrlConfig.SelectedTabPage = Me.TabPageServidor
        Me.TabCtrlConfig.Size = New System.Drawing.Size(730, 451)
        Me.TabCtrlConfig.TabIndex = 0
        Me.TabCtrlConfig.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageIdentificacao, Me.TabPageGps, Me.TabPageRastreamento, Me.TabPageVelocidade, Me.TabPageHodometro, Me.TabPageServidor})
        '
        'TabPageServidor
        '
        Me.TabPageServidor.Controls.Add(Me.BtnGetServidor)
        Me.TabPageServidor.Controls.Add(Me.BtnSetServidor)
        Me.TabPageServidor.Controls.Add(Me.TxtSrvIP)
        Me.TabPageServidor.Controls.Add(Me.Label7)
        Me.TabPageServidor.Controls.Add(Me.Label8)
        Me.TabPageServidor.Name = "TabPageServidor"
        Me.TabPageServidor.Size = New System.Drawing.Size(724, 423)
        Me.TabPageServidor.Text = "   Servidor de Dados   "
        '
        'BtnGetServidor
        '
        Me.BtnGetServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetServidor.Appearance.Options.UseFont = True
        Me.BtnGetServidor.Location = New System.Drawing.Point(455, 217)
        Me.BtnGetServidor.Name = "BtnGetServidor"
        Me.BtnGetServidor.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetServidor.TabIndex = 38
        Me.BtnGetServidor.Text = "Consultar"
        '
        'BtnSetServidor
        '
        Me.BtnSetServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetServidor.Appearance.Options.UseFont = True
        Me.BtnSetServidor.Location = New System.Drawing.Point(455, 144)
        Me.BtnSetServidor.Name = "BtnSetServidor"
        Me.BtnSetServidor.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetServidor.TabIndex = 37
        Me.BtnSetServidor.Text = "Configurar"
        '
        'TxtSrvIP
        '
        Me.TxtSrvIP.Location = New System.Drawing.Point(177, 182)
        Me.TxtSrvIP.Name = "TxtSrvIP"
        Me.TxtSrvIP.Size = New System.Drawing.Size(254, 21)
        Me.TxtSrvIP.TabIndex = 34
        Me.TxtSrvIP.Text = "http://dados.rastreio.example"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(107, 185)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(56, 13)
        Me.Label7.TabIndex = 33
        Me.Label7.Text = "Endereço:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(107, 144)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(110, 13)
        Me.Label8.TabIndex = 32
        Me.Label8.Text = "Servidor de Dados"
        '
        'TabPageIdentificacao
        '
        Me.TabPageIdentificacao.Controls.Add(Me.BtnGetSenha)
        Me.TabPageIdentificacao.Controls.Add(Me.BtnSetSenha)
        Me.TabPageIdentificacao.Controls.Add(Me.TxtSenha)
        Me.TabPageIdentificacao.Controls.Add(Me.Label26)
        Me.TabPageIdentificacao.Controls.Add(Me.TxtUnitID)
        Me.TabPageIdentificacao.Controls.Add(Me.Label22)
        Me.TabPageIdentificacao.Controls.Add(Me.Label25)
        Me.TabPageIdentificacao.Name = "TabPageIdentificacao"
        Me.TabPageIdentificacao.Size = New System.Drawing.Size(724, 423)
        Me.TabPageIdentificacao.Text = "   Identificação   "
        '
        'BtnGetSenha
        '
        Me.BtnGetSenha.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetSenha.Appearance.Options.UseFont = True
        Me.BtnGetSenha.Location = New System.Drawing.Point(438, 217)
        Me.BtnGetSenha.Name = "BtnGetSenha"
        Me.BtnGetSenha.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetSenha.TabIndex = 60
        Me.BtnGetSenha.Text = "Consultar"
        '
        'BtnSetSenha
        '
        Me.BtnSetSenha.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetSenha.Appearance.Options.UseFont = True
        Me.BtnSetSenha.Location = New System.Drawing.Point(438, 144)
        Me.BtnSetSenha.Name = "BtnSetSenha"
        Me.BtnSetSenha.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetSenha.TabIndex = 59
        Me.BtnSetSenha.Text = "Configurar"
        '
        'TxtSenha
        '
        Me.TxtSenha.Location = New System.Drawing.Point(237, 221)
        Me.TxtSenha.Name = "TxtSenha"
        Me.TxtSenha.Size = New System.Drawing.Size(85, 21)
        Me.TxtSenha.TabIndex = 39
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(167, 224)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(41, 13)
        Me.Label26.TabIndex = 38
        Me.Label26.Text = "Senha:"
        '
        'TxtUnitID
        '
        Me.TxtUnitID.Location = New System.Drawing.Point(237, 182)
        Me.TxtUnitID.Name = "TxtUnitID"
        Me.TxtUnitID.ReadOnly = True
        Me.TxtUnitID.Size = New System.Drawing.Size(145, 21)
        Me.TxtUnitID.TabIndex = 37
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(167, 185)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(50, 13)
        Me.Label22.TabIndex = 36
        Me.Label22.Text = "Unidade:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(167, 144)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(81, 13)
        Me.Label25.TabIndex = 35
        Me.Label25.Text = "Identificação"
        '
        'TabPageGps
        '
        Me.TabPageGps.Controls.Add(Me.BtnGetGps)
        Me.TabPageGps.Controls.Add(Me.BtnSetGps)
        Me.TabPageGps.Controls.Add(Me.Label21)
        Me.TabPageGps.Controls.Add(Me.NudGpsDop)
        Me.TabPageGps.Controls.Add(Me.Label16)
        Me.TabPageGps.Controls.Add(Me.NudGpsPrecisao)
        Me.TabPageGps.Controls.Add(Me.Label18)
        Me.TabPageGps.Controls.Add(Me.Label13)
        Me.TabPageGps.Controls.Add(Me.NudGpsGravacao)
        Me.TabPageGps.Controls.Add(Me.Label15)
        Me.TabPageGps.Controls.Add(Me.Label9)
        Me.TabPageGps.Controls.Add(Me.NudGpsCaptura)
        Me.TabPageGps.Controls.Add(Me.Label10)
        Me.TabPageGps.Controls.Add(Me.RadGpsNmea)
        Me.TabPageGps.Controls.Add(Me.RadGpsLocation)
        Me.TabPageGps.Controls.Add(Me.RadGpsDesabilitado)
        Me.TabPageGps.Name = "TabPageGps"
        Me.TabPageGps.Size = New System.Drawing.Size(724, 423)
        Me.TabPageGps.Text = "   GPS   "
        '
        'BtnGetGps
        '
        Me.BtnGetGps.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetGps.Appearance.Options.UseFont = True
        Me.BtnGetGps.Location = New System.Drawing.Point(472, 253)
        Me.BtnGetGps.Name = "BtnGetGps"
        Me.BtnGetGps.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetGps.TabIndex = 58
        Me.BtnGetGps.Text = "Consultar"
        '
        'BtnSetGps
        '
        Me.BtnSetGps.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetGps.Appearance.Options.UseFont = True
        Me.BtnSetGps.Location = New System.Drawing.Point(472, 180)
        Me.BtnSetGps.Name = "BtnSetGps"
        Me.BtnSetGps.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetGps.TabIndex = 57
        Me.BtnSetGps.Text = "Configurar"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(106, 298)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(137, 13)
        Me.Label21.TabIndex = 56
        Me.Label21.Text = "Diluição de Precisão (DOP):"
        '
        'NudGpsDop
        '
        Me.NudGpsDop.Location = New System.Drawing.Point(282, 296)
        Me.NudGpsDop.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudGpsDop.Name = "NudGpsDop"
        Me.NudGpsDop.Size = New System.Drawing.Size(64, 21)
        Me.NudGpsDop.TabIndex = 55
        Me.NudGpsDop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudGpsDop.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(106, 271)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(51, 13)
        Me.Label16.TabIndex = 53
        Me.Label16.Text = "Precisão:"
        '
        'NudGpsPrecisao
        '
        Me.NudGpsPrecisao.Location = New System.Drawing.Point(282, 269)
        Me.NudGpsPrecisao.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudGpsPrecisao.Name = "NudGpsPrecisao"
        Me.NudGpsPrecisao.Size = New System.Drawing.Size(64, 21)
        Me.NudGpsPrecisao.TabIndex = 52
        Me.NudGpsPrecisao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudGpsPrecisao.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(352, 271)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(40, 13)
        Me.Label18.TabIndex = 51
        Me.Label18.Text = "Metros"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(106, 244)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(118, 13)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "Intervalo de gravação:"
        '
        'NudGpsGravacao
        '
        Me.NudGpsGravacao.Location = New System.Drawing.Point(282, 242)
        Me.NudGpsGravacao.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudGpsGravacao.Name = "NudGpsGravacao"
        Me.NudGpsGravacao.Size = New System.Drawing.Size(64, 21)
        Me.NudGpsGravacao.TabIndex = 49
        Me.NudGpsGravacao.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudGpsGravacao.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(352, 244)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(54, 13)
        Me.Label15.TabIndex = 48
        Me.Label15.Text = "Segundos"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(106, 217)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(110, 13)
        Me.Label9.TabIndex = 47
        Me.Label9.Text = "Intervalo de captura:"
        '
        'NudGpsCaptura
        '
        Me.NudGpsCaptura.Location = New System.Drawing.Point(282, 215)
        Me.NudGpsCaptura.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudGpsCaptura.Name = "NudGpsCaptura"
        Me.NudGpsCaptura.Size = New System.Drawing.Size(64, 21)
        Me.NudGpsCaptura.TabIndex = 46
        Me.NudGpsCaptura.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudGpsCaptura.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(352, 217)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(54, 13)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "Segundos"
        '
        'RadGpsNmea
        '
        Me.RadGpsNmea.AutoSize = True
        Me.RadGpsNmea.Location = New System.Drawing.Point(109, 156)
        Me.RadGpsNmea.Name = "RadGpsNmea"
        Me.RadGpsNmea.Size = New System.Drawing.Size(94, 17)
        Me.RadGpsNmea.TabIndex = 2
        Me.RadGpsNmea.TabStop = True
        Me.RadGpsNmea.Text = "NMEA Listener"
        Me.RadGpsNmea.UseVisualStyleBackColor = True
        '
        'RadGpsLocation
        '
        Me.RadGpsLocation.AutoSize = True
        Me.RadGpsLocation.Location = New System.Drawing.Point(109, 123)
        Me.RadGpsLocation.Name = "RadGpsLocation"
        Me.RadGpsLocation.Size = New System.Drawing.Size(106, 17)
        Me.RadGpsLocation.TabIndex = 1
        Me.RadGpsLocation.TabStop = True
        Me.RadGpsLocation.Text = "Location Listener"
        Me.RadGpsLocation.UseVisualStyleBackColor = True
        '
        'RadGpsDesabilitado
        '
        Me.RadGpsDesabilitado.AutoSize = True
        Me.RadGpsDesabilitado.Location = New System.Drawing.Point(109, 91)
        Me.RadGpsDesabilitado.Name = "RadGpsDesabilitado"
        Me.RadGpsDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadGpsDesabilitado.TabIndex = 0
        Me.RadGpsDesabilitado.TabStop = True
        Me.RadGpsDesabilitado.Text = "Desabilitado"
        Me.RadGpsDesabilitado.UseVisualStyleBackColor = True
        '
        'TabPageRastreamento
        '
        Me.TabPageRastreamento.Controls.Add(Me.RadRasDesabilitado)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasAngulo)
        Me.TabPageRastreamento.Controls.Add(Me.Label6)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasDistancia)
        Me.TabPageRastreamento.Controls.Add(Me.Label5)
        Me.TabPageRastreamento.Controls.Add(Me.RadRasAngulo)
        Me.TabPageRastreamento.Controls.Add(Me.RasRasDistancia)
        Me.TabPageRastreamento.Controls.Add(Me.RadRasIntervalo)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasEmergencia)
        Me.TabPageRastreamento.Controls.Add(Me.Label3)
        Me.TabPageRastreamento.Controls.Add(Me.Label4)
        Me.TabPageRastreamento.Controls.Add(Me.BtnGetRastreamento)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasParado)
        Me.TabPageRastreamento.Controls.Add(Me.Label23)
        Me.TabPageRastreamento.Controls.Add(Me.Label24)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasMovimento)
        Me.TabPageRastreamento.Controls.Add(Me.Label19)
        Me.TabPageRastreamento.Controls.Add(Me.BtnSetRastreamento)
        Me.TabPageRastreamento.Controls.Add(Me.Label20)
        Me.TabPageRastreamento.Name = "TabPageRastreamento"
        Me.TabPageRastreamento.Size = New System.Drawing.Size(724, 423)
        Me.TabPageRastreamento.Text = "   Rastreamento   "
        '
        'RadRasDesabilitado
        '
        Me.RadRasDesabilitado.AutoSize = True
        Me.RadRasDesabilitado.Location = New System.Drawing.Point(146, 84)
        Me.RadRasDesabilitado.Name = "RadRasDesabilitado"
        Me.RadRasDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadRasDesabilitado.TabIndex = 54
        Me.RadRasDesabilitado.TabStop = True
        Me.RadRasDesabilitado.Text = "Desabilitado"
        Me.RadRasDesabilitado.UseVisualStyleBackColor = True
        '
        'NudRasAngulo
        '
        Me.NudRasAngulo.Location = New System.Drawing.Point(240, 309)
        Me.NudRasAngulo.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasAngulo.Name = "NudRasAngulo"
        Me.NudRasAngulo.Size = New System.Drawing.Size(64, 21)
        Me.NudRasAngulo.TabIndex = 53
        Me.NudRasAngulo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasAngulo.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(310, 311)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(35, 13)
        Me.Label6.TabIndex = 52
        Me.Label6.Text = "Graus"
        '
        'NudRasDistancia
        '
        Me.NudRasDistancia.Location = New System.Drawing.Point(240, 266)
        Me.NudRasDistancia.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasDistancia.Name = "NudRasDistancia"
        Me.NudRasDistancia.Size = New System.Drawing.Size(64, 21)
        Me.NudRasDistancia.TabIndex = 51
        Me.NudRasDistancia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasDistancia.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(310, 268)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 13)
        Me.Label5.TabIndex = 50
        Me.Label5.Text = "Metros"
        '
        'RadRasAngulo
        '
        Me.RadRasAngulo.AutoSize = True
        Me.RadRasAngulo.Location = New System.Drawing.Point(148, 309)
        Me.RadRasAngulo.Name = "RadRasAngulo"
        Me.RadRasAngulo.Size = New System.Drawing.Size(58, 17)
        Me.RadRasAngulo.TabIndex = 49
        Me.RadRasAngulo.TabStop = True
        Me.RadRasAngulo.Text = "Ângulo"
        Me.RadRasAngulo.UseVisualStyleBackColor = True
        '
        'RasRasDistancia
        '
        Me.RasRasDistancia.AutoSize = True
        Me.RasRasDistancia.Location = New System.Drawing.Point(148, 266)
        Me.RasRasDistancia.Name = "RasRasDistancia"
        Me.RasRasDistancia.Size = New System.Drawing.Size(68, 17)
        Me.RasRasDistancia.TabIndex = 48
        Me.RasRasDistancia.TabStop = True
        Me.RasRasDistancia.Text = "Distância"
        Me.RasRasDistancia.UseVisualStyleBackColor = True
        '
        'RadRasIntervalo
        '
        Me.RadRasIntervalo.AutoSize = True
        Me.RadRasIntervalo.Location = New System.Drawing.Point(146, 121)
        Me.RadRasIntervalo.Name = "RadRasIntervalo"
        Me.RadRasIntervalo.Size = New System.Drawing.Size(69, 17)
        Me.RadRasIntervalo.TabIndex = 47
        Me.RadRasIntervalo.TabStop = True
        Me.RadRasIntervalo.Text = "Intervalo"
        Me.RadRasIntervalo.UseVisualStyleBackColor = True
        '
        'NudRasEmergencia
        '
        Me.NudRasEmergencia.Location = New System.Drawing.Point(240, 224)
        Me.NudRasEmergencia.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasEmergencia.Name = "NudRasEmergencia"
        Me.NudRasEmergencia.Size = New System.Drawing.Size(64, 21)
        Me.NudRasEmergencia.TabIndex = 45
        Me.NudRasEmergencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasEmergencia.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(310, 226)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 44
        Me.Label3.Text = "Segundos"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(164, 226)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(66, 13)
        Me.Label4.TabIndex = 43
        Me.Label4.Text = "Emergência:"
        '
        'BtnGetRastreamento
        '
        Me.BtnGetRastreamento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetRastreamento.Appearance.Options.UseFont = True
        Me.BtnGetRastreamento.Location = New System.Drawing.Point(456, 227)
        Me.BtnGetRastreamento.Name = "BtnGetRastreamento"
        Me.BtnGetRastreamento.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetRastreamento.TabIndex = 41
        Me.BtnGetRastreamento.Text = "Consultar"
        '
        'NudRasParado
        '
        Me.NudRasParado.Location = New System.Drawing.Point(240, 189)
        Me.NudRasParado.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasParado.Name = "NudRasParado"
        Me.NudRasParado.Size = New System.Drawing.Size(64, 21)
        Me.NudRasParado.TabIndex = 37
        Me.NudRasParado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasParado.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(310, 191)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 36
        Me.Label23.Text = "Segundos"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(164, 191)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(45, 13)
        Me.Label24.TabIndex = 35
        Me.Label24.Text = "Parado:"
        '
        'NudRasMovimento
        '
        Me.NudRasMovimento.Location = New System.Drawing.Point(240, 156)
        Me.NudRasMovimento.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasMovimento.Name = "NudRasMovimento"
        Me.NudRasMovimento.Size = New System.Drawing.Size(64, 21)
        Me.NudRasMovimento.TabIndex = 34
        Me.NudRasMovimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasMovimento.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(310, 158)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 33
        Me.Label19.Text = "Segundos"
        '
        'BtnSetRastreamento
        '
        Me.BtnSetRastreamento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetRastreamento.Appearance.Options.UseFont = True
        Me.BtnSetRastreamento.Location = New System.Drawing.Point(456, 154)
        Me.BtnSetRastreamento.Name = "BtnSetRastreamento"
        Me.BtnSetRastreamento.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetRastreamento.TabIndex = 32
        Me.BtnSetRastreamento.Text = "Configurar"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(164, 158)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(63, 13)
        Me.Label20.TabIndex = 31
        Me.Label20.Text = "Movimento:"
        '
        'TabPageVelocidade
        '
        Me.TabPageVelocidade.Controls.Add(Me.ChkVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.BtnGetVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.BtnSetVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.Label11)
        Me.TabPageVelocidade.Controls.Add(Me.NudVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.Label12)
        Me.TabPageVelocidade.Controls.Add(Me.Label14)
        Me.TabPageVelocidade.Name = "TabPageVelocidade"
        Me.TabPageVelocidade.Size = New System.Drawing.Size(724, 423)
        Me.TabPageVelocidade.Text = "   Velocidade   "
        '
        'ChkVelocidade
        '
        Me.ChkVelocidade.AutoSize = True
        Me.ChkVelocidade.Location = New System.Drawing.Point(278, 149)
        Me.ChkVelocidade.Name = "ChkVelocidade"
        Me.ChkVelocidade.Size = New System.Drawing.Size(84, 17)
        Me.ChkVelocidade.TabIndex = 47
        Me.ChkVelocidade.Text = "Desabilitado"
        Me.ChkVelocidade.UseVisualStyleBackColor = True
        '
        'BtnGetVelocidade
        '
        Me.BtnGetVelocidade.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetVelocidade.Appearance.Options.UseFont = True
        Me.BtnGetVelocidade.Location = New System.Drawing.Point(437, 223)
        Me.BtnGetVelocidade.Name = "BtnGetVelocidade"
        Me.BtnGetVelocidade.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetVelocidade.TabIndex = 46
        Me.BtnGetVelocidade.Text = "Consultar"
        '
        'BtnSetVelocidade
        '
        Me.BtnSetVelocidade.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetVelocidade.Appearance.Options.UseFont = True
        Me.BtnSetVelocidade.Location = New System.Drawing.Point(437, 150)
        Me.BtnSetVelocidade.Name = "BtnSetVelocidade"
        Me.BtnSetVelocidade.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetVelocidade.TabIndex = 45
        Me.BtnSetVelocidade.Text = "Configurar"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(180, 198)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 44
        Me.Label11.Text = "Máxima:"
        '
        'NudVelocidade
        '
        Me.NudVelocidade.Location = New System.Drawing.Point(250, 196)
        Me.NudVelocidade.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudVelocidade.Name = "NudVelocidade"
        Me.NudVelocidade.Size = New System.Drawing.Size(64, 21)
        Me.NudVelocidade.TabIndex = 43
        Me.NudVelocidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudVelocidade.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(320, 198)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 42
        Me.Label12.Text = "Km/h"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(180, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 41
        Me.Label14.Text = "Velocidade"
        '
        'TabPageHodometro
        '
        Me.TabPageHodometro.Controls.Add(Me.RadHodCalcDesabilitado)
        Me.TabPageHodometro.Controls.Add(Me.BtnHodCalculo)
        Me.TabPageHodometro.Controls.Add(Me.RadHodCalcServidor)
        Me.TabPageHodometro.Controls.Add(Me.Label17)
        Me.TabPageHodometro.Name = "TabPageHodometro"
        Me.TabPageHodometro.Size = New System.Drawing.Size(724, 423)
        Me.TabPageHodometro.Text = "   Hodômetro   "
        '
        'RadHodCalcDesabilitado
        '
        Me.RadHodCalcDesabilitado.AutoSize = True
        Me.RadHodCalcDesabilitado.Location = New System.Drawing.Point(218, 236)
        Me.RadHodCalcDesabilitado.Name = "RadHodCalcDesabilitado"
        Me.RadHodCalcDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadHodCalcDesabilitado.TabIndex = 27
        Me.RadHodCalcDesabilitado.TabStop = True
        Me.RadHodCalcDesabilitado.Text = "Desabilitado"
        Me.RadHodCalcDesabilitado.UseVisualStyleBackColor = True
        '
        'BtnHodCalculo
        '
        Me.BtnHodCalculo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHodCalculo.Appearance.Options.UseFont = True
        Me.BtnHodCalculo.Location = New System.Drawing.Point(401, 203)
        Me.BtnHodCalculo.Name = "BtnHodCalculo"
        Me.BtnHodCalculo.Size = New System.Drawing.Size(108, 50)
        Me.BtnHodCalculo.TabIndex = 26
        Me.BtnHodCalculo.Text = "Configurar"
        '
        'RadHodCalcServidor
        '
        Me.RadHodCalcServidor.AutoSize = True
        Me.RadHodCalcServidor.Location = New System.Drawing.Point(218, 203)
        Me.RadHodCalcServidor.Name = "RadHodCalcServidor"
        Me.RadHodCalcServidor.Size = New System.Drawing.Size(65, 17)
        Me.RadHodCalcServidor.TabIndex = 25
        Me.RadHodCalcServidor.TabStop = True
        Me.RadHodCalcServidor.Text = "Servidor"
        Me.RadHodCalcServidor.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(215, 170)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 13)
        Me.Label17.TabIndex = 24
        Me.Label17.Text = "Modo de Cálculo:"
        '
        'DSRenneren
        '
        Me.DSRenneren.DataSetName = "DSRenneren"
        Me.DSRenneren.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSRenneren.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'FrmUnidadesConfigHM
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 475)
        Me.Controls.Add(Me.TabCtrlConfig)
        Me.Name = "FrmUnidadesConfigHM"
        Me.Text = "FrmUnidadesConfigHM"
        CType(Me.TabCtrlConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrlConfig.ResumeLayout(False)
        Me.TabPageServidor.ResumeLayout(False)
        Me.TabPageServidor.PerformLayout()
        Me.TabPageIdentificacao.ResumeLayout(False)
        Me.TabPageIdentificacao.PerformLayout()
        Me.TabPageGps.ResumeLayout(False)
        Me.TabPageGps.PerformLayout()
        CType(Me.NudGpsDop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudGpsPrecisao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudGpsGravacao, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudGpsCaptura, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageRastreamento.ResumeLayout(False)
        Me.TabPageRastreamento.PerformLayout()
        CType(Me.NudRasAngulo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRasDistancia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRasEmergencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRasParado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRasMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVelocidade.ResumeLayout(False)
        Me.TabPageVelocidade.PerformLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHodometro.ResumeLayout(False)
        Me.TabPageHodometro.PerformLayout()
        CType(Me.DSRenneren, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabCtrlConfig As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageServidor As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageRastreamento As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DSRenneren As ValleVik.DSHelios
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtnGetServidor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetServidor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtSrvIP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NudRasAngulo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NudRasDistancia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadRasAngulo As System.Windows.Forms.RadioButton
    Friend WithEvents RasRasDistancia As System.Windows.Forms.RadioButton
    Friend WithEvents RadRasIntervalo As System.Windows.Forms.RadioButton
    Friend WithEvents NudRasEmergencia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnGetRastreamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NudRasParado As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NudRasMovimento As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnSetRastreamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TabPageVelocidade As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents ChkVelocidade As System.Windows.Forms.CheckBox
    Friend WithEvents BtnGetVelocidade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetVelocidade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NudVelocidade As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPageHodometro As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RadHodCalcDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents BtnHodCalculo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadHodCalcServidor As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TabPageGps As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnGetGps As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetGps As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NudGpsDop As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NudGpsPrecisao As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents NudGpsGravacao As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents NudGpsCaptura As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadGpsNmea As System.Windows.Forms.RadioButton
    Friend WithEvents RadGpsLocation As System.Windows.Forms.RadioButton
    Friend WithEvents RadGpsDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents RadRasDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents TabPageIdentificacao As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnGetSenha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetSenha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtSenha As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtUnitID As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
End Class
