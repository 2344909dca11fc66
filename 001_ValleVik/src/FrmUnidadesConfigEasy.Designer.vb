<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesConfigEasy
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabCtrlConfig = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageRastreamento = New DevExpress.XtraTab.XtraTabPage()
        Me.ChkSincronismo = New System.Windows.Forms.CheckBox()
        Me.ChkEmergencia = New System.Windows.Forms.CheckBox()
        Me.ChkMovimento = New System.Windows.Forms.CheckBox()
        Me.BtnGetRastreamento = New DevExpress.XtraEditors.SimpleButton()
        Me.NudSincronismo = New System.Windows.Forms.NumericUpDown()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.NudEmergencia = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NudMovimento = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnSetRastreamento = New DevExpress.XtraEditors.SimpleButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPageServidor = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGetServidor = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetServidor = New DevExpress.XtraEditors.SimpleButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.NudSrvPorta = New System.Windows.Forms.NumericUpDown()
        Me.TxtSrvIP = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TabPageApn = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGetApn = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSetApn = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtApnSenha = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtApnUsuario = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtApnNome = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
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
        Me.TabPageOutros = New DevExpress.XtraTab.XtraTabPage()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LinkConfig = New System.Windows.Forms.LinkLabel()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.TabCtrlConfig, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabCtrlConfig.SuspendLayout()
        Me.TabPageRastreamento.SuspendLayout()
        CType(Me.NudSincronismo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudEmergencia, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageServidor.SuspendLayout()
        CType(Me.NudSrvPorta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageApn.SuspendLayout()
        Me.TabPageVelocidade.SuspendLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHodometro.SuspendLayout()
        Me.TabPageOutros.SuspendLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabCtrlConfig
        '
        Me.TabCtrlConfig.Anchor = CType(CType(CType(System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom, System.Windows.Forms.AnchorStyles) Or System.Windows.Forms.AnchorStyles.Left, System.Windows.Forms.AnchorStyles) Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.TabCtrlConfig.Location = New System.Drawing.Point(12, 12)
        Me.TabCtrlConfig.Name = "TabCtrlConfig"
        Me.TabCtrlConfig.SelectedTabPage = Me.TabPageRastreamento
        Me.TabCtrlConfig.Size = New System.Drawing.Size(730, 451)
        Me.TabCtrlConfig.TabIndex = 0
        Me.TabCtrlConfig.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageServidor, Me.TabPageApn, Me.TabPageRastreamento, Me.TabPageVelocidade, Me.TabPageHodometro, Me.TabPageOutros})
        '
        'TabPageRastreamento
        '
        Me.TabPageRastreamento.Controls.Add(Me.ChkSincronismo)
        Me.TabPageRastreamento.Controls.Add(Me.ChkEmergencia)
        Me.TabPageRastreamento.Controls.Add(Me.ChkMovimento)
        Me.TabPageRastreamento.Controls.Add(Me.BtnGetRastreamento)
        Me.TabPageRastreamento.Controls.Add(Me.NudSincronismo)
        Me.TabPageRastreamento.Controls.Add(Me.Label1)
        Me.TabPageRastreamento.Controls.Add(Me.Label2)
        Me.TabPageRastreamento.Controls.Add(Me.NudEmergencia)
        Me.TabPageRastreamento.Controls.Add(Me.Label23)
        Me.TabPageRastreamento.Controls.Add(Me.Label24)
        Me.TabPageRastreamento.Controls.Add(Me.NudMovimento)
        Me.TabPageRastreamento.Controls.Add(Me.Label19)
        Me.TabPageRastreamento.Controls.Add(Me.BtnSetRastreamento)
        Me.TabPageRastreamento.Controls.Add(Me.Label20)
        Me.TabPageRastreamento.Name = "TabPageRastreamento"
        Me.TabPageRastreamento.Size = New System.Drawing.Size(724, 423)
        Me.TabPageRastreamento.Text = "   Rastreamento   "
        '
        'ChkSincronismo
        '
        Me.ChkSincronismo.AutoSize = True
        Me.ChkSincronismo.Location = New System.Drawing.Point(301, 268)
        Me.ChkSincronismo.Name = "ChkSincronismo"
        Me.ChkSincronismo.Size = New System.Drawing.Size(84, 17)
        Me.ChkSincronismo.TabIndex = 30
        Me.ChkSincronismo.Text = "Desabilitado"
        Me.ChkSincronismo.UseVisualStyleBackColor = True
        '
        'ChkEmergencia
        '
        Me.ChkEmergencia.AutoSize = True
        Me.ChkEmergencia.Location = New System.Drawing.Point(301, 195)
        Me.ChkEmergencia.Name = "ChkEmergencia"
        Me.ChkEmergencia.Size = New System.Drawing.Size(84, 17)
        Me.ChkEmergencia.TabIndex = 29
        Me.ChkEmergencia.Text = "Desabilitado"
        Me.ChkEmergencia.UseVisualStyleBackColor = True
        '
        'ChkMovimento
        '
        Me.ChkMovimento.AutoSize = True
        Me.ChkMovimento.Location = New System.Drawing.Point(301, 125)
        Me.ChkMovimento.Name = "ChkMovimento"
        Me.ChkMovimento.Size = New System.Drawing.Size(84, 17)
        Me.ChkMovimento.TabIndex = 28
        Me.ChkMovimento.Text = "Desabilitado"
        Me.ChkMovimento.UseVisualStyleBackColor = True
        '
        'BtnGetRastreamento
        '
        Me.BtnGetRastreamento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetRastreamento.Appearance.Options.UseFont = True
        Me.BtnGetRastreamento.Location = New System.Drawing.Point(451, 199)
        Me.BtnGetRastreamento.Name = "BtnGetRastreamento"
        Me.BtnGetRastreamento.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetRastreamento.TabIndex = 27
        Me.BtnGetRastreamento.Text = "Consultar"
        '
        'NudSincronismo
        '
        Me.NudSincronismo.Location = New System.Drawing.Point(157, 267)
        Me.NudSincronismo.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudSincronismo.Name = "NudSincronismo"
        Me.NudSincronismo.Size = New System.Drawing.Size(64, 21)
        Me.NudSincronismo.TabIndex = 26
        Me.NudSincronismo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudSincronismo.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(227, 269)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(54, 13)
        Me.Label1.TabIndex = 25
        Me.Label1.Text = "Segundos"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(154, 236)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(236, 13)
        Me.Label2.TabIndex = 24
        Me.Label2.Text = "Intervalo de mensagens de sincronismo:"
        '
        'NudEmergencia
        '
        Me.NudEmergencia.Location = New System.Drawing.Point(157, 194)
        Me.NudEmergencia.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudEmergencia.Name = "NudEmergencia"
        Me.NudEmergencia.Size = New System.Drawing.Size(64, 21)
        Me.NudEmergencia.TabIndex = 23
        Me.NudEmergencia.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudEmergencia.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(227, 196)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 22
        Me.Label23.Text = "Segundos"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(154, 163)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(235, 13)
        Me.Label24.TabIndex = 21
        Me.Label24.Text = "Intervalo de mensagens de emergência:"
        '
        'NudMovimento
        '
        Me.NudMovimento.Location = New System.Drawing.Point(157, 124)
        Me.NudMovimento.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudMovimento.Name = "NudMovimento"
        Me.NudMovimento.Size = New System.Drawing.Size(64, 21)
        Me.NudMovimento.TabIndex = 20
        Me.NudMovimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudMovimento.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(227, 126)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "Segundos"
        '
        'BtnSetRastreamento
        '
        Me.BtnSetRastreamento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetRastreamento.Appearance.Options.UseFont = True
        Me.BtnSetRastreamento.Location = New System.Drawing.Point(451, 126)
        Me.BtnSetRastreamento.Name = "BtnSetRastreamento"
        Me.BtnSetRastreamento.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetRastreamento.TabIndex = 18
        Me.BtnSetRastreamento.Text = "Configurar"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(154, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(211, 13)
        Me.Label20.TabIndex = 17
        Me.Label20.Text = "Intervalo de mensagens de posição:"
        '
        'TabPageServidor
        '
        Me.TabPageServidor.Controls.Add(Me.BtnGetServidor)
        Me.TabPageServidor.Controls.Add(Me.BtnSetServidor)
        Me.TabPageServidor.Controls.Add(Me.Label10)
        Me.TabPageServidor.Controls.Add(Me.NudSrvPorta)
        Me.TabPageServidor.Controls.Add(Me.TxtSrvIP)
        Me.TabPageServidor.Controls.Add(Me.Label7)
        Me.TabPageServidor.Controls.Add(Me.Label8)
        Me.TabPageServidor.Name = "TabPageServidor"
        Me.TabPageServidor.Size = New System.Drawing.Size(724, 423)
        Me.TabPageServidor.Text = "   Servidor   "
        '
        'BtnGetServidor
        '
        Me.BtnGetServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetServidor.Appearance.Options.UseFont = True
        Me.BtnGetServidor.Location = New System.Drawing.Point(413, 220)
        Me.BtnGetServidor.Name = "BtnGetServidor"
        Me.BtnGetServidor.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetServidor.TabIndex = 31
        Me.BtnGetServidor.Text = "Consultar"
        '
        'BtnSetServidor
        '
        Me.BtnSetServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetServidor.Appearance.Options.UseFont = True
        Me.BtnSetServidor.Location = New System.Drawing.Point(413, 147)
        Me.BtnSetServidor.Name = "BtnSetServidor"
        Me.BtnSetServidor.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetServidor.TabIndex = 30
        Me.BtnSetServidor.Text = "Configurar"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(156, 231)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "Porta:"
        '
        'NudSrvPorta
        '
        Me.NudSrvPorta.Location = New System.Drawing.Point(226, 229)
        Me.NudSrvPorta.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NudSrvPorta.Name = "NudSrvPorta"
        Me.NudSrvPorta.Size = New System.Drawing.Size(64, 21)
        Me.NudSrvPorta.TabIndex = 23
        Me.NudSrvPorta.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudSrvPorta.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'TxtSrvIP
        '
        Me.TxtSrvIP.Location = New System.Drawing.Point(226, 185)
        Me.TxtSrvIP.Name = "TxtSrvIP"
        Me.TxtSrvIP.Size = New System.Drawing.Size(139, 21)
        Me.TxtSrvIP.TabIndex = 21
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(156, 188)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(21, 13)
        Me.Label7.TabIndex = 20
        Me.Label7.Text = "IP:"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(156, 147)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(55, 13)
        Me.Label8.TabIndex = 19
        Me.Label8.Text = "Servidor"
        '
        'TabPageApn
        '
        Me.TabPageApn.Controls.Add(Me.BtnGetApn)
        Me.TabPageApn.Controls.Add(Me.BtnSetApn)
        Me.TabPageApn.Controls.Add(Me.TxtApnSenha)
        Me.TabPageApn.Controls.Add(Me.Label4)
        Me.TabPageApn.Controls.Add(Me.TxtApnUsuario)
        Me.TabPageApn.Controls.Add(Me.Label3)
        Me.TabPageApn.Controls.Add(Me.TxtApnNome)
        Me.TabPageApn.Controls.Add(Me.Label6)
        Me.TabPageApn.Controls.Add(Me.Label5)
        Me.TabPageApn.Name = "TabPageApn"
        Me.TabPageApn.Size = New System.Drawing.Size(724, 423)
        Me.TabPageApn.Text = "   APN   "
        '
        'BtnGetApn
        '
        Me.BtnGetApn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGetApn.Appearance.Options.UseFont = True
        Me.BtnGetApn.Location = New System.Drawing.Point(403, 212)
        Me.BtnGetApn.Name = "BtnGetApn"
        Me.BtnGetApn.Size = New System.Drawing.Size(108, 50)
        Me.BtnGetApn.TabIndex = 29
        Me.BtnGetApn.Text = "Consultar"
        '
        'BtnSetApn
        '
        Me.BtnSetApn.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetApn.Appearance.Options.UseFont = True
        Me.BtnSetApn.Location = New System.Drawing.Point(403, 139)
        Me.BtnSetApn.Name = "BtnSetApn"
        Me.BtnSetApn.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetApn.TabIndex = 28
        Me.BtnSetApn.Text = "Configurar"
        '
        'TxtApnSenha
        '
        Me.TxtApnSenha.Location = New System.Drawing.Point(202, 237)
        Me.TxtApnSenha.Name = "TxtApnSenha"
        Me.TxtApnSenha.Size = New System.Drawing.Size(139, 21)
        Me.TxtApnSenha.TabIndex = 22
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(132, 240)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "Senha:"
        '
        'TxtApnUsuario
        '
        Me.TxtApnUsuario.Location = New System.Drawing.Point(202, 196)
        Me.TxtApnUsuario.Name = "TxtApnUsuario"
        Me.TxtApnUsuario.Size = New System.Drawing.Size(139, 21)
        Me.TxtApnUsuario.TabIndex = 20
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(132, 199)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(47, 13)
        Me.Label3.TabIndex = 19
        Me.Label3.Text = "Usuário:"
        '
        'TxtApnNome
        '
        Me.TxtApnNome.Location = New System.Drawing.Point(202, 155)
        Me.TxtApnNome.Name = "TxtApnNome"
        Me.TxtApnNome.Size = New System.Drawing.Size(139, 21)
        Me.TxtApnNome.TabIndex = 18
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(132, 158)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Nome:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(132, 117)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 13)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "APN"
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
        Me.ChkVelocidade.Location = New System.Drawing.Point(183, 241)
        Me.ChkVelocidade.Name = "ChkVelocidade"
        Me.ChkVelocidade.Size = New System.Drawing.Size(84, 17)
        Me.ChkVelocidade.TabIndex = 40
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
        Me.BtnGetVelocidade.TabIndex = 39
        Me.BtnGetVelocidade.Text = "Consultar"
        '
        'BtnSetVelocidade
        '
        Me.BtnSetVelocidade.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSetVelocidade.Appearance.Options.UseFont = True
        Me.BtnSetVelocidade.Location = New System.Drawing.Point(437, 150)
        Me.BtnSetVelocidade.Name = "BtnSetVelocidade"
        Me.BtnSetVelocidade.Size = New System.Drawing.Size(108, 50)
        Me.BtnSetVelocidade.TabIndex = 38
        Me.BtnSetVelocidade.Text = "Configurar"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(180, 205)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 13)
        Me.Label11.TabIndex = 37
        Me.Label11.Text = "Máxima:"
        '
        'NudVelocidade
        '
        Me.NudVelocidade.Location = New System.Drawing.Point(250, 203)
        Me.NudVelocidade.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudVelocidade.Name = "NudVelocidade"
        Me.NudVelocidade.Size = New System.Drawing.Size(64, 21)
        Me.NudVelocidade.TabIndex = 36
        Me.NudVelocidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudVelocidade.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(320, 205)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 13)
        Me.Label12.TabIndex = 35
        Me.Label12.Text = "Km/h"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(180, 150)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(68, 13)
        Me.Label14.TabIndex = 32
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
        Me.TabPageHodometro.Text = "Hodômetro"
        '
        'RadHodCalcDesabilitado
        '
        Me.RadHodCalcDesabilitado.AutoSize = True
        Me.RadHodCalcDesabilitado.Location = New System.Drawing.Point(218, 219)
        Me.RadHodCalcDesabilitado.Name = "RadHodCalcDesabilitado"
        Me.RadHodCalcDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadHodCalcDesabilitado.TabIndex = 23
        Me.RadHodCalcDesabilitado.TabStop = True
        Me.RadHodCalcDesabilitado.Text = "Desabilitado"
        Me.RadHodCalcDesabilitado.UseVisualStyleBackColor = True
        '
        'BtnHodCalculo
        '
        Me.BtnHodCalculo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHodCalculo.Appearance.Options.UseFont = True
        Me.BtnHodCalculo.Location = New System.Drawing.Point(401, 186)
        Me.BtnHodCalculo.Name = "BtnHodCalculo"
        Me.BtnHodCalculo.Size = New System.Drawing.Size(108, 50)
        Me.BtnHodCalculo.TabIndex = 22
        Me.BtnHodCalculo.Text = "Configurar"
        '
        'RadHodCalcServidor
        '
        Me.RadHodCalcServidor.AutoSize = True
        Me.RadHodCalcServidor.Location = New System.Drawing.Point(218, 186)
        Me.RadHodCalcServidor.Name = "RadHodCalcServidor"
        Me.RadHodCalcServidor.Size = New System.Drawing.Size(65, 17)
        Me.RadHodCalcServidor.TabIndex = 20
        Me.RadHodCalcServidor.TabStop = True
        Me.RadHodCalcServidor.Text = "Servidor"
        Me.RadHodCalcServidor.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(215, 153)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 13)
        Me.Label17.TabIndex = 19
        Me.Label17.Text = "Modo de Cálculo:"
        '
        'TabPageOutros
        '
        Me.TabPageOutros.Controls.Add(Me.Label13)
        Me.TabPageOutros.Controls.Add(Me.LinkConfig)
        Me.TabPageOutros.Name = "TabPageOutros"
        Me.TabPageOutros.Size = New System.Drawing.Size(724, 423)
        Me.TabPageOutros.Text = "   Outros   "
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(162, 138)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(277, 13)
        Me.Label13.TabIndex = 33
        Me.Label13.Text = "Endereço para acesso à página de configuração:"
        '
        'LinkConfig
        '
        Me.LinkConfig.AutoSize = True
        Me.LinkConfig.Location = New System.Drawing.Point(162, 176)
        Me.LinkConfig.Name = "LinkConfig"
        Me.LinkConfig.Size = New System.Drawing.Size(91, 13)
        Me.LinkConfig.TabIndex = 0
        Me.LinkConfig.TabStop = True
        Me.LinkConfig.Text = "http://<ip>:3580"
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
        'FrmUnidadesConfigEasy
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(754, 475)
        Me.Controls.Add(Me.TabCtrlConfig)
        Me.Name = "FrmUnidadesConfigEasy"
        Me.Text = "FrmUnidadesConfigEasy"
        CType(Me.TabCtrlConfig, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabCtrlConfig.ResumeLayout(False)
        Me.TabPageRastreamento.ResumeLayout(False)
        Me.TabPageRastreamento.PerformLayout()
        CType(Me.NudSincronismo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudEmergencia, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageServidor.ResumeLayout(False)
        Me.TabPageServidor.PerformLayout()
        CType(Me.NudSrvPorta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageApn.ResumeLayout(False)
        Me.TabPageApn.PerformLayout()
        Me.TabPageVelocidade.ResumeLayout(False)
        Me.TabPageVelocidade.PerformLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHodometro.ResumeLayout(False)
        Me.TabPageHodometro.PerformLayout()
        Me.TabPageOutros.ResumeLayout(False)
        Me.TabPageOutros.PerformLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabCtrlConfig As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageRastreamento As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageApn As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtnGetRastreamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents NudSincronismo As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents NudEmergencia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NudMovimento As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnSetRastreamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BtnGetApn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetApn As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TxtApnSenha As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtApnUsuario As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtApnNome As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPageServidor As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnGetServidor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetServidor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents NudSrvPorta As System.Windows.Forms.NumericUpDown
    Friend WithEvents TxtSrvIP As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TabPageVelocidade As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnGetVelocidade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSetVelocidade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents NudVelocidade As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TabPageOutros As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents LinkConfig As System.Windows.Forms.LinkLabel
    Friend WithEvents ChkSincronismo As System.Windows.Forms.CheckBox
    Friend WithEvents ChkEmergencia As System.Windows.Forms.CheckBox
    Friend WithEvents ChkMovimento As System.Windows.Forms.CheckBox
    Friend WithEvents ChkVelocidade As System.Windows.Forms.CheckBox
    Friend WithEvents TabPageHodometro As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents RadHodCalcDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents BtnHodCalculo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadHodCalcServidor As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
End Class
