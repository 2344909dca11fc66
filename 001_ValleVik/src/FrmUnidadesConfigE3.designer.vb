<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUnidadesConfigE3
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
        Dim TrackBarLabel5 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel6 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel7 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel8 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel9 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel10 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel1 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel2 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel3 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Dim TrackBarLabel4 As DevExpress.XtraEditors.Repository.TrackBarLabel = New DevExpress.XtraEditors.Repository.TrackBarLabel()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageAntifurto = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnAntifurto = New DevExpress.XtraEditors.SimpleButton()
        Me.RadAntDesabilitado = New System.Windows.Forms.RadioButton()
        Me.RadAntHabilitado = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TabPageRastreamento = New DevExpress.XtraTab.XtraTabPage()
        Me.NudRasParado = New System.Windows.Forms.NumericUpDown()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.NudRasMovimento = New System.Windows.Forms.NumericUpDown()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.BtnRastreamento = New DevExpress.XtraEditors.SimpleButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TabPageVelocidade = New DevExpress.XtraTab.XtraTabPage()
        Me.NudVelocidade = New System.Windows.Forms.NumericUpDown()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnVelocidade = New DevExpress.XtraEditors.SimpleButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabPageEnergia = New DevExpress.XtraTab.XtraTabPage()
        Me.Line3Dh1 = New ValleVik.Line3Dh()
        Me.BtnHibernacao = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnHibernacao2 = New DevExpress.XtraEditors.SimpleButton()
        Me.NudHibAcordar = New System.Windows.Forms.NumericUpDown()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.NudHibHibernar = New System.Windows.Forms.NumericUpDown()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RadHibLite = New System.Windows.Forms.RadioButton()
        Me.RadHibHabilitado = New System.Windows.Forms.RadioButton()
        Me.RadHibDesabilitado = New System.Windows.Forms.RadioButton()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TabPageAcelerometro = New DevExpress.XtraTab.XtraTabPage()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.BtnAcelerometro = New DevExpress.XtraEditors.SimpleButton()
        Me.ChkHibMovDesabilitado = New System.Windows.Forms.CheckBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TbcHibSensibilidade = New DevExpress.XtraEditors.TrackBarControl()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.TabPageHodometro = New DevExpress.XtraTab.XtraTabPage()
        Me.Line3Dh2 = New ValleVik.Line3Dh()
        Me.RadHodCalcDesabilitado = New System.Windows.Forms.RadioButton()
        Me.BtnHodCalculo = New DevExpress.XtraEditors.SimpleButton()
        Me.RadHodCalcRastreador = New System.Windows.Forms.RadioButton()
        Me.RadHodCalcServidor = New System.Windows.Forms.RadioButton()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NudHodometro = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnHodValor = New DevExpress.XtraEditors.SimpleButton()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPageSMS = New DevExpress.XtraTab.XtraTabPage()
        Me.TxtSMS = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BtnSMS = New DevExpress.XtraEditors.SimpleButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TabPageServidor = New DevExpress.XtraTab.XtraTabPage()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtSrvIP2 = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.NudSrvPorta2 = New System.Windows.Forms.NumericUpDown()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtSrvIP1 = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NudSrvPorta1 = New System.Windows.Forms.NumericUpDown()
        Me.BtnServidor = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TabPageConsulta = New DevExpress.XtraTab.XtraTabPage()
        Me.Line3Dh3 = New ValleVik.Line3Dh()
        Me.BtnReiniciar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.TxtConsultaICCID = New System.Windows.Forms.TextBox()
        Me.BtnConsultaICCID = New DevExpress.XtraEditors.SimpleButton()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabPageAntifurto.SuspendLayout()
        Me.TabPageRastreamento.SuspendLayout()
        CType(Me.NudRasParado, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudRasMovimento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageVelocidade.SuspendLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageEnergia.SuspendLayout()
        CType(Me.NudHibAcordar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudHibHibernar, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageAcelerometro.SuspendLayout()
        CType(Me.TbcHibSensibilidade, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TbcHibSensibilidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageHodometro.SuspendLayout()
        CType(Me.NudHodometro, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageSMS.SuspendLayout()
        Me.TabPageServidor.SuspendLayout()
        CType(Me.NudSrvPorta2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudSrvPorta1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageConsulta.SuspendLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 12)
        Me.XtraTabControl1.MultiLine = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabPageAntifurto
        Me.XtraTabControl1.Size = New System.Drawing.Size(729, 451)
        Me.XtraTabControl1.TabIndex = 0
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageRastreamento, Me.TabPageVelocidade, Me.TabPageAntifurto, Me.TabPageEnergia, Me.TabPageAcelerometro, Me.TabPageHodometro, Me.TabPageSMS, Me.TabPageServidor, Me.TabPageConsulta})
        '
        'TabPageAntifurto
        '
        Me.TabPageAntifurto.Controls.Add(Me.BtnAntifurto)
        Me.TabPageAntifurto.Controls.Add(Me.RadAntDesabilitado)
        Me.TabPageAntifurto.Controls.Add(Me.RadAntHabilitado)
        Me.TabPageAntifurto.Controls.Add(Me.Label1)
        Me.TabPageAntifurto.Name = "TabPageAntifurto"
        Me.TabPageAntifurto.Size = New System.Drawing.Size(723, 423)
        Me.TabPageAntifurto.Text = "Antifurto"
        '
        'BtnAntifurto
        '
        Me.BtnAntifurto.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAntifurto.Appearance.Options.UseFont = True
        Me.BtnAntifurto.Location = New System.Drawing.Point(322, 143)
        Me.BtnAntifurto.Name = "BtnAntifurto"
        Me.BtnAntifurto.Size = New System.Drawing.Size(108, 50)
        Me.BtnAntifurto.TabIndex = 3
        Me.BtnAntifurto.Text = "Configurar"
        '
        'RadAntDesabilitado
        '
        Me.RadAntDesabilitado.AutoSize = True
        Me.RadAntDesabilitado.Location = New System.Drawing.Point(139, 176)
        Me.RadAntDesabilitado.Name = "RadAntDesabilitado"
        Me.RadAntDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadAntDesabilitado.TabIndex = 2
        Me.RadAntDesabilitado.TabStop = True
        Me.RadAntDesabilitado.Text = "Desabilitado"
        Me.RadAntDesabilitado.UseVisualStyleBackColor = True
        '
        'RadAntHabilitado
        '
        Me.RadAntHabilitado.AutoSize = True
        Me.RadAntHabilitado.Location = New System.Drawing.Point(139, 143)
        Me.RadAntHabilitado.Name = "RadAntHabilitado"
        Me.RadAntHabilitado.Size = New System.Drawing.Size(72, 17)
        Me.RadAntHabilitado.TabIndex = 1
        Me.RadAntHabilitado.TabStop = True
        Me.RadAntHabilitado.Text = "Habilitado"
        Me.RadAntHabilitado.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(136, 110)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Configuração do antifurto:"
        '
        'TabPageRastreamento
        '
        Me.TabPageRastreamento.Controls.Add(Me.NudRasParado)
        Me.TabPageRastreamento.Controls.Add(Me.Label23)
        Me.TabPageRastreamento.Controls.Add(Me.Label24)
        Me.TabPageRastreamento.Controls.Add(Me.NudRasMovimento)
        Me.TabPageRastreamento.Controls.Add(Me.Label19)
        Me.TabPageRastreamento.Controls.Add(Me.BtnRastreamento)
        Me.TabPageRastreamento.Controls.Add(Me.Label20)
        Me.TabPageRastreamento.Name = "TabPageRastreamento"
        Me.TabPageRastreamento.Size = New System.Drawing.Size(723, 423)
        Me.TabPageRastreamento.Text = "Rastreamento"
        '
        'NudRasParado
        '
        Me.NudRasParado.Location = New System.Drawing.Point(122, 205)
        Me.NudRasParado.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasParado.Name = "NudRasParado"
        Me.NudRasParado.Size = New System.Drawing.Size(64, 21)
        Me.NudRasParado.TabIndex = 16
        Me.NudRasParado.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasParado.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(192, 207)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(54, 13)
        Me.Label23.TabIndex = 15
        Me.Label23.Text = "Segundos"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(119, 174)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(202, 13)
        Me.Label24.TabIndex = 14
        Me.Label24.Text = "Intervalo de envio quando parado:"
        '
        'NudRasMovimento
        '
        Me.NudRasMovimento.Location = New System.Drawing.Point(122, 135)
        Me.NudRasMovimento.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudRasMovimento.Name = "NudRasMovimento"
        Me.NudRasMovimento.Size = New System.Drawing.Size(64, 21)
        Me.NudRasMovimento.TabIndex = 13
        Me.NudRasMovimento.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudRasMovimento.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.Location = New System.Drawing.Point(192, 137)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(54, 13)
        Me.Label19.TabIndex = 12
        Me.Label19.Text = "Segundos"
        '
        'BtnRastreamento
        '
        Me.BtnRastreamento.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRastreamento.Appearance.Options.UseFont = True
        Me.BtnRastreamento.Location = New System.Drawing.Point(416, 137)
        Me.BtnRastreamento.Name = "BtnRastreamento"
        Me.BtnRastreamento.Size = New System.Drawing.Size(108, 50)
        Me.BtnRastreamento.TabIndex = 11
        Me.BtnRastreamento.Text = "Configurar"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(119, 104)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(248, 13)
        Me.Label20.TabIndex = 10
        Me.Label20.Text = "Intervalo de envio quando em movimento:"
        '
        'TabPageVelocidade
        '
        Me.TabPageVelocidade.Controls.Add(Me.NudVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.Label3)
        Me.TabPageVelocidade.Controls.Add(Me.BtnVelocidade)
        Me.TabPageVelocidade.Controls.Add(Me.Label2)
        Me.TabPageVelocidade.Name = "TabPageVelocidade"
        Me.TabPageVelocidade.Size = New System.Drawing.Size(723, 423)
        Me.TabPageVelocidade.Text = "Velocidade"
        '
        'NudVelocidade
        '
        Me.NudVelocidade.Location = New System.Drawing.Point(139, 171)
        Me.NudVelocidade.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudVelocidade.Name = "NudVelocidade"
        Me.NudVelocidade.Size = New System.Drawing.Size(64, 21)
        Me.NudVelocidade.TabIndex = 9
        Me.NudVelocidade.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudVelocidade.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(209, 173)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(31, 13)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Km/h"
        '
        'BtnVelocidade
        '
        Me.BtnVelocidade.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnVelocidade.Appearance.Options.UseFont = True
        Me.BtnVelocidade.Location = New System.Drawing.Point(322, 154)
        Me.BtnVelocidade.Name = "BtnVelocidade"
        Me.BtnVelocidade.Size = New System.Drawing.Size(108, 50)
        Me.BtnVelocidade.TabIndex = 7
        Me.BtnVelocidade.Text = "Configurar"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(136, 136)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(106, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Velocidade limite:"
        '
        'TabPageEnergia
        '
        Me.TabPageEnergia.Controls.Add(Me.Line3Dh1)
        Me.TabPageEnergia.Controls.Add(Me.BtnHibernacao)
        Me.TabPageEnergia.Controls.Add(Me.BtnHibernacao2)
        Me.TabPageEnergia.Controls.Add(Me.NudHibAcordar)
        Me.TabPageEnergia.Controls.Add(Me.Label15)
        Me.TabPageEnergia.Controls.Add(Me.Label16)
        Me.TabPageEnergia.Controls.Add(Me.NudHibHibernar)
        Me.TabPageEnergia.Controls.Add(Me.Label13)
        Me.TabPageEnergia.Controls.Add(Me.Label14)
        Me.TabPageEnergia.Controls.Add(Me.RadHibLite)
        Me.TabPageEnergia.Controls.Add(Me.RadHibHabilitado)
        Me.TabPageEnergia.Controls.Add(Me.RadHibDesabilitado)
        Me.TabPageEnergia.Controls.Add(Me.Label12)
        Me.TabPageEnergia.Name = "TabPageEnergia"
        Me.TabPageEnergia.Size = New System.Drawing.Size(723, 423)
        Me.TabPageEnergia.Text = "Hibernação"
        '
        'Line3Dh1
        '
        Me.Line3Dh1.colorDown = System.Drawing.SystemColors.ControlLight
        Me.Line3Dh1.colorUp = System.Drawing.SystemColors.ControlDark
        Me.Line3Dh1.Location = New System.Drawing.Point(156, 189)
        Me.Line3Dh1.Name = "Line3Dh1"
        Me.Line3Dh1.Size = New System.Drawing.Size(368, 2)
        Me.Line3Dh1.TabIndex = 18
        '
        'BtnHibernacao
        '
        Me.BtnHibernacao.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHibernacao.Appearance.Options.UseFont = True
        Me.BtnHibernacao.Location = New System.Drawing.Point(415, 82)
        Me.BtnHibernacao.Name = "BtnHibernacao"
        Me.BtnHibernacao.Size = New System.Drawing.Size(108, 50)
        Me.BtnHibernacao.TabIndex = 7
        Me.BtnHibernacao.Text = "Configurar"
        '
        'BtnHibernacao2
        '
        Me.BtnHibernacao2.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHibernacao2.Appearance.Options.UseFont = True
        Me.BtnHibernacao2.Location = New System.Drawing.Point(415, 246)
        Me.BtnHibernacao2.Name = "BtnHibernacao2"
        Me.BtnHibernacao2.Size = New System.Drawing.Size(108, 50)
        Me.BtnHibernacao2.TabIndex = 17
        Me.BtnHibernacao2.Text = "Configurar"
        '
        'NudHibAcordar
        '
        Me.NudHibAcordar.Location = New System.Drawing.Point(156, 324)
        Me.NudHibAcordar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudHibAcordar.Name = "NudHibAcordar"
        Me.NudHibAcordar.Size = New System.Drawing.Size(64, 21)
        Me.NudHibAcordar.TabIndex = 15
        Me.NudHibAcordar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudHibAcordar.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(226, 326)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(44, 13)
        Me.Label15.TabIndex = 14
        Me.Label15.Text = "Minutos"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(153, 294)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(213, 13)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "Período até acordar (após hibernar):"
        '
        'NudHibHibernar
        '
        Me.NudHibHibernar.Location = New System.Drawing.Point(155, 246)
        Me.NudHibHibernar.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudHibHibernar.Name = "NudHibHibernar"
        Me.NudHibHibernar.Size = New System.Drawing.Size(64, 21)
        Me.NudHibHibernar.TabIndex = 12
        Me.NudHibHibernar.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudHibHibernar.Value = New Decimal(New Integer() {90, 0, 0, 0})
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(225, 248)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 13)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "Minutos"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(152, 216)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(126, 13)
        Me.Label14.TabIndex = 10
        Me.Label14.Text = "Período até hibernar:"
        '
        'RadHibLite
        '
        Me.RadHibLite.AutoSize = True
        Me.RadHibLite.Location = New System.Drawing.Point(156, 147)
        Me.RadHibLite.Name = "RadHibLite"
        Me.RadHibLite.Size = New System.Drawing.Size(186, 17)
        Me.RadHibLite.TabIndex = 8
        Me.RadHibLite.TabStop = True
        Me.RadHibLite.Text = "GSM habilitado e GPS desabilitado"
        Me.RadHibLite.UseVisualStyleBackColor = True
        '
        'RadHibHabilitado
        '
        Me.RadHibHabilitado.AutoSize = True
        Me.RadHibHabilitado.Location = New System.Drawing.Point(156, 115)
        Me.RadHibHabilitado.Name = "RadHibHabilitado"
        Me.RadHibHabilitado.Size = New System.Drawing.Size(72, 17)
        Me.RadHibHabilitado.TabIndex = 6
        Me.RadHibHabilitado.TabStop = True
        Me.RadHibHabilitado.Text = "Habilitado"
        Me.RadHibHabilitado.UseVisualStyleBackColor = True
        '
        'RadHibDesabilitado
        '
        Me.RadHibDesabilitado.AutoSize = True
        Me.RadHibDesabilitado.Location = New System.Drawing.Point(156, 82)
        Me.RadHibDesabilitado.Name = "RadHibDesabilitado"
        Me.RadHibDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadHibDesabilitado.TabIndex = 5
        Me.RadHibDesabilitado.TabStop = True
        Me.RadHibDesabilitado.Text = "Desabilitado"
        Me.RadHibDesabilitado.UseVisualStyleBackColor = True
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(153, 49)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(74, 13)
        Me.Label12.TabIndex = 4
        Me.Label12.Text = "Hibernação:"
        '
        'TabPageAcelerometro
        '
        Me.TabPageAcelerometro.Controls.Add(Me.Label27)
        Me.TabPageAcelerometro.Controls.Add(Me.BtnAcelerometro)
        Me.TabPageAcelerometro.Controls.Add(Me.ChkHibMovDesabilitado)
        Me.TabPageAcelerometro.Controls.Add(Me.Label18)
        Me.TabPageAcelerometro.Controls.Add(Me.TbcHibSensibilidade)
        Me.TabPageAcelerometro.Controls.Add(Me.Label25)
        Me.TabPageAcelerometro.Name = "TabPageAcelerometro"
        Me.TabPageAcelerometro.Size = New System.Drawing.Size(723, 423)
        Me.TabPageAcelerometro.Text = "Acelerômetro"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.Location = New System.Drawing.Point(321, 197)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(100, 13)
        Me.Label27.TabIndex = 23
        Me.Label27.Text = "Menor sensibilidade"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'BtnAcelerometro
        '
        Me.BtnAcelerometro.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAcelerometro.Appearance.Options.UseFont = True
        Me.BtnAcelerometro.Location = New System.Drawing.Point(491, 112)
        Me.BtnAcelerometro.Name = "BtnAcelerometro"
        Me.BtnAcelerometro.Size = New System.Drawing.Size(108, 50)
        Me.BtnAcelerometro.TabIndex = 22
        Me.BtnAcelerometro.Text = "Configurar"
        '
        'ChkHibMovDesabilitado
        '
        Me.ChkHibMovDesabilitado.AutoSize = True
        Me.ChkHibMovDesabilitado.Location = New System.Drawing.Point(292, 86)
        Me.ChkHibMovDesabilitado.Name = "ChkHibMovDesabilitado"
        Me.ChkHibMovDesabilitado.Size = New System.Drawing.Size(84, 17)
        Me.ChkHibMovDesabilitado.TabIndex = 21
        Me.ChkHibMovDesabilitado.Text = "Desabilitado"
        Me.ChkHibMovDesabilitado.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(111, 86)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(165, 13)
        Me.Label18.TabIndex = 16
        Me.Label18.Text = "Sensibilidade de Movimento"
        '
        'TbcHibSensibilidade
        '
        Me.TbcHibSensibilidade.EditValue = 1
        Me.TbcHibSensibilidade.Location = New System.Drawing.Point(114, 112)
        Me.TbcHibSensibilidade.Name = "TbcHibSensibilidade"
        Me.TbcHibSensibilidade.Properties.LabelAppearance.ForeColor = System.Drawing.Color.DimGray
        Me.TbcHibSensibilidade.Properties.LabelAppearance.Options.UseForeColor = True
        Me.TbcHibSensibilidade.Properties.LabelAppearance.Options.UseTextOptions = True
        Me.TbcHibSensibilidade.Properties.LabelAppearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        TrackBarLabel5.Label = "+1"
        TrackBarLabel5.Value = 1
        TrackBarLabel6.Label = "2"
        TrackBarLabel6.Value = 2
        TrackBarLabel7.Label = "3"
        TrackBarLabel7.Value = 3
        TrackBarLabel8.Label = "4"
        TrackBarLabel8.Value = 4
        TrackBarLabel9.Label = "5"
        TrackBarLabel9.Value = 5
        TrackBarLabel10.Label = "6"
        TrackBarLabel10.Value = 6
        TrackBarLabel1.Label = "7"
        TrackBarLabel1.Value = 7
        TrackBarLabel2.Label = "8"
        TrackBarLabel2.Value = 8
        TrackBarLabel3.Label = "9"
        TrackBarLabel3.Value = 9
        TrackBarLabel4.Label = "10-"
        TrackBarLabel4.Value = 10
        Me.TbcHibSensibilidade.Properties.Labels.AddRange(New DevExpress.XtraEditors.Repository.TrackBarLabel() {TrackBarLabel5, TrackBarLabel6, TrackBarLabel7, TrackBarLabel8, TrackBarLabel9, TrackBarLabel10, TrackBarLabel1, TrackBarLabel2, TrackBarLabel3, TrackBarLabel4})
        Me.TbcHibSensibilidade.Properties.LargeChange = 1
        Me.TbcHibSensibilidade.Properties.Minimum = 1
        Me.TbcHibSensibilidade.Properties.ShowLabels = True
        Me.TbcHibSensibilidade.Size = New System.Drawing.Size(307, 72)
        Me.TbcHibSensibilidade.TabIndex = 20
        Me.TbcHibSensibilidade.Value = 1
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(111, 197)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(96, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "Maior sensibilidade"
        '
        'TabPageHodometro
        '
        Me.TabPageHodometro.Controls.Add(Me.Line3Dh2)
        Me.TabPageHodometro.Controls.Add(Me.RadHodCalcDesabilitado)
        Me.TabPageHodometro.Controls.Add(Me.BtnHodCalculo)
        Me.TabPageHodometro.Controls.Add(Me.RadHodCalcRastreador)
        Me.TabPageHodometro.Controls.Add(Me.RadHodCalcServidor)
        Me.TabPageHodometro.Controls.Add(Me.Label17)
        Me.TabPageHodometro.Controls.Add(Me.NudHodometro)
        Me.TabPageHodometro.Controls.Add(Me.Label4)
        Me.TabPageHodometro.Controls.Add(Me.BtnHodValor)
        Me.TabPageHodometro.Controls.Add(Me.Label11)
        Me.TabPageHodometro.Name = "TabPageHodometro"
        Me.TabPageHodometro.Size = New System.Drawing.Size(723, 423)
        Me.TabPageHodometro.Text = "Hodômetro"
        '
        'Line3Dh2
        '
        Me.Line3Dh2.colorDown = System.Drawing.SystemColors.ControlLight
        Me.Line3Dh2.colorUp = System.Drawing.SystemColors.ControlDark
        Me.Line3Dh2.Location = New System.Drawing.Point(193, 177)
        Me.Line3Dh2.Name = "Line3Dh2"
        Me.Line3Dh2.Size = New System.Drawing.Size(291, 2)
        Me.Line3Dh2.TabIndex = 19
        '
        'RadHodCalcDesabilitado
        '
        Me.RadHodCalcDesabilitado.AutoSize = True
        Me.RadHodCalcDesabilitado.Location = New System.Drawing.Point(193, 314)
        Me.RadHodCalcDesabilitado.Name = "RadHodCalcDesabilitado"
        Me.RadHodCalcDesabilitado.Size = New System.Drawing.Size(83, 17)
        Me.RadHodCalcDesabilitado.TabIndex = 18
        Me.RadHodCalcDesabilitado.TabStop = True
        Me.RadHodCalcDesabilitado.Text = "Desabilitado"
        Me.RadHodCalcDesabilitado.UseVisualStyleBackColor = True
        '
        'BtnHodCalculo
        '
        Me.BtnHodCalculo.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHodCalculo.Appearance.Options.UseFont = True
        Me.BtnHodCalculo.Location = New System.Drawing.Point(376, 248)
        Me.BtnHodCalculo.Name = "BtnHodCalculo"
        Me.BtnHodCalculo.Size = New System.Drawing.Size(108, 50)
        Me.BtnHodCalculo.TabIndex = 17
        Me.BtnHodCalculo.Text = "Configurar"
        '
        'RadHodCalcRastreador
        '
        Me.RadHodCalcRastreador.AutoSize = True
        Me.RadHodCalcRastreador.Location = New System.Drawing.Point(193, 281)
        Me.RadHodCalcRastreador.Name = "RadHodCalcRastreador"
        Me.RadHodCalcRastreador.Size = New System.Drawing.Size(79, 17)
        Me.RadHodCalcRastreador.TabIndex = 16
        Me.RadHodCalcRastreador.TabStop = True
        Me.RadHodCalcRastreador.Text = "Rastreador"
        Me.RadHodCalcRastreador.UseVisualStyleBackColor = True
        '
        'RadHodCalcServidor
        '
        Me.RadHodCalcServidor.AutoSize = True
        Me.RadHodCalcServidor.Location = New System.Drawing.Point(193, 248)
        Me.RadHodCalcServidor.Name = "RadHodCalcServidor"
        Me.RadHodCalcServidor.Size = New System.Drawing.Size(65, 17)
        Me.RadHodCalcServidor.TabIndex = 15
        Me.RadHodCalcServidor.TabStop = True
        Me.RadHodCalcServidor.Text = "Servidor"
        Me.RadHodCalcServidor.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(190, 215)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(101, 13)
        Me.Label17.TabIndex = 14
        Me.Label17.Text = "Modo de Cálculo:"
        '
        'NudHodometro
        '
        Me.NudHodometro.DecimalPlaces = 1
        Me.NudHodometro.Location = New System.Drawing.Point(193, 114)
        Me.NudHodometro.Maximum = New Decimal(New Integer() {999999, 0, 0, 0})
        Me.NudHodometro.Name = "NudHodometro"
        Me.NudHodometro.Size = New System.Drawing.Size(80, 21)
        Me.NudHodometro.TabIndex = 13
        Me.NudHodometro.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudHodometro.Value = New Decimal(New Integer() {1000, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(279, 116)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(21, 13)
        Me.Label4.TabIndex = 12
        Me.Label4.Text = "Km"
        '
        'BtnHodValor
        '
        Me.BtnHodValor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnHodValor.Appearance.Options.UseFont = True
        Me.BtnHodValor.Location = New System.Drawing.Point(376, 97)
        Me.BtnHodValor.Name = "BtnHodValor"
        Me.BtnHodValor.Size = New System.Drawing.Size(108, 50)
        Me.BtnHodValor.TabIndex = 11
        Me.BtnHodValor.Text = "Configurar"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(190, 81)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(122, 13)
        Me.Label11.TabIndex = 10
        Me.Label11.Text = "Valor do hodômetro:"
        '
        'TabPageSMS
        '
        Me.TabPageSMS.Controls.Add(Me.TxtSMS)
        Me.TabPageSMS.Controls.Add(Me.Label21)
        Me.TabPageSMS.Controls.Add(Me.BtnSMS)
        Me.TabPageSMS.Controls.Add(Me.Label22)
        Me.TabPageSMS.Name = "TabPageSMS"
        Me.TabPageSMS.Size = New System.Drawing.Size(723, 423)
        Me.TabPageSMS.Text = "SMS"
        '
        'TxtSMS
        '
        Me.TxtSMS.Location = New System.Drawing.Point(169, 139)
        Me.TxtSMS.Name = "TxtSMS"
        Me.TxtSMS.Size = New System.Drawing.Size(140, 21)
        Me.TxtSMS.TabIndex = 27
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(115, 142)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(48, 13)
        Me.Label21.TabIndex = 26
        Me.Label21.Text = "Número:"
        '
        'BtnSMS
        '
        Me.BtnSMS.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSMS.Appearance.Options.UseFont = True
        Me.BtnSMS.Location = New System.Drawing.Point(372, 109)
        Me.BtnSMS.Name = "BtnSMS"
        Me.BtnSMS.Size = New System.Drawing.Size(108, 50)
        Me.BtnSMS.TabIndex = 24
        Me.BtnSMS.Text = "Configurar"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(115, 109)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(210, 13)
        Me.Label22.TabIndex = 23
        Me.Label22.Text = "Número SMS para enviar comandos:"
        '
        'TabPageServidor
        '
        Me.TabPageServidor.Controls.Add(Me.Label7)
        Me.TabPageServidor.Controls.Add(Me.TxtSrvIP2)
        Me.TabPageServidor.Controls.Add(Me.Label8)
        Me.TabPageServidor.Controls.Add(Me.NudSrvPorta2)
        Me.TabPageServidor.Controls.Add(Me.Label9)
        Me.TabPageServidor.Controls.Add(Me.Label10)
        Me.TabPageServidor.Controls.Add(Me.TxtSrvIP1)
        Me.TabPageServidor.Controls.Add(Me.Label6)
        Me.TabPageServidor.Controls.Add(Me.NudSrvPorta1)
        Me.TabPageServidor.Controls.Add(Me.BtnServidor)
        Me.TabPageServidor.Controls.Add(Me.Label5)
        Me.TabPageServidor.Name = "TabPageServidor"
        Me.TabPageServidor.Size = New System.Drawing.Size(723, 423)
        Me.TabPageServidor.Text = "Servidor"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(136, 271)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(37, 13)
        Me.Label7.TabIndex = 27
        Me.Label7.Text = "Porta:"
        '
        'TxtSrvIP2
        '
        Me.TxtSrvIP2.Location = New System.Drawing.Point(182, 235)
        Me.TxtSrvIP2.Name = "TxtSrvIP2"
        Me.TxtSrvIP2.Size = New System.Drawing.Size(139, 21)
        Me.TxtSrvIP2.TabIndex = 26
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(136, 238)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(21, 13)
        Me.Label8.TabIndex = 25
        Me.Label8.Text = "IP:"
        '
        'NudSrvPorta2
        '
        Me.NudSrvPorta2.Location = New System.Drawing.Point(182, 269)
        Me.NudSrvPorta2.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NudSrvPorta2.Name = "NudSrvPorta2"
        Me.NudSrvPorta2.Size = New System.Drawing.Size(64, 21)
        Me.NudSrvPorta2.TabIndex = 24
        Me.NudSrvPorta2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudSrvPorta2.Value = New Decimal(New Integer() {1024, 0, 0, 0})
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(136, 205)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(196, 13)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "Endereço do Servidor Secundário:"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(136, 166)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(37, 13)
        Me.Label10.TabIndex = 22
        Me.Label10.Text = "Porta:"
        '
        'TxtSrvIP1
        '
        Me.TxtSrvIP1.Location = New System.Drawing.Point(182, 130)
        Me.TxtSrvIP1.Name = "TxtSrvIP1"
        Me.TxtSrvIP1.Size = New System.Drawing.Size(139, 21)
        Me.TxtSrvIP1.TabIndex = 15
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(136, 133)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(21, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "IP:"
        '
        'NudSrvPorta1
        '
        Me.NudSrvPorta1.Location = New System.Drawing.Point(182, 164)
        Me.NudSrvPorta1.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NudSrvPorta1.Name = "NudSrvPorta1"
        Me.NudSrvPorta1.Size = New System.Drawing.Size(64, 21)
        Me.NudSrvPorta1.TabIndex = 13
        Me.NudSrvPorta1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.NudSrvPorta1.Value = New Decimal(New Integer() {1024, 0, 0, 0})
        '
        'BtnServidor
        '
        Me.BtnServidor.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnServidor.Appearance.Options.UseFont = True
        Me.BtnServidor.Location = New System.Drawing.Point(422, 126)
        Me.BtnServidor.Name = "BtnServidor"
        Me.BtnServidor.Size = New System.Drawing.Size(108, 50)
        Me.BtnServidor.TabIndex = 11
        Me.BtnServidor.Text = "Configurar"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(136, 100)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(181, 13)
        Me.Label5.TabIndex = 10
        Me.Label5.Text = "Endereço do Servidor Primário:"
        '
        'TabPageConsulta
        '
        Me.TabPageConsulta.Controls.Add(Me.Line3Dh3)
        Me.TabPageConsulta.Controls.Add(Me.BtnReiniciar)
        Me.TabPageConsulta.Controls.Add(Me.Label26)
        Me.TabPageConsulta.Controls.Add(Me.TxtConsultaICCID)
        Me.TabPageConsulta.Controls.Add(Me.BtnConsultaICCID)
        Me.TabPageConsulta.Name = "TabPageConsulta"
        Me.TabPageConsulta.Size = New System.Drawing.Size(723, 423)
        Me.TabPageConsulta.Text = "Consultas"
        '
        'Line3Dh3
        '
        Me.Line3Dh3.colorDown = System.Drawing.SystemColors.ControlLight
        Me.Line3Dh3.colorUp = System.Drawing.SystemColors.ControlDark
        Me.Line3Dh3.Location = New System.Drawing.Point(106, 196)
        Me.Line3Dh3.Name = "Line3Dh3"
        Me.Line3Dh3.Size = New System.Drawing.Size(291, 2)
        Me.Line3Dh3.TabIndex = 31
        '
        'BtnReiniciar
        '
        Me.BtnReiniciar.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnReiniciar.Appearance.Options.UseFont = True
        Me.BtnReiniciar.Location = New System.Drawing.Point(106, 124)
        Me.BtnReiniciar.Name = "BtnReiniciar"
        Me.BtnReiniciar.Size = New System.Drawing.Size(167, 50)
        Me.BtnReiniciar.TabIndex = 25
        Me.BtnReiniciar.Text = "Reiniciar (Reboot)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(103, 294)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(40, 13)
        Me.Label26.TabIndex = 30
        Me.Label26.Text = "ICCID:"
        '
        'TxtConsultaICCID
        '
        Me.TxtConsultaICCID.Location = New System.Drawing.Point(149, 291)
        Me.TxtConsultaICCID.Name = "TxtConsultaICCID"
        Me.TxtConsultaICCID.ReadOnly = True
        Me.TxtConsultaICCID.Size = New System.Drawing.Size(244, 21)
        Me.TxtConsultaICCID.TabIndex = 29
        '
        'BtnConsultaICCID
        '
        Me.BtnConsultaICCID.Appearance.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnConsultaICCID.Appearance.Options.UseFont = True
        Me.BtnConsultaICCID.Location = New System.Drawing.Point(106, 222)
        Me.BtnConsultaICCID.Name = "BtnConsultaICCID"
        Me.BtnConsultaICCID.Size = New System.Drawing.Size(167, 50)
        Me.BtnConsultaICCID.TabIndex = 28
        Me.BtnConsultaICCID.Text = "Consultar ICCID"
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
        'FrmUnidadesConfigE3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(753, 475)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "FrmUnidadesConfigE3"
        Me.Text = "FrmUnidadesConfigE3"
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabPageAntifurto.ResumeLayout(False)
        Me.TabPageAntifurto.PerformLayout()
        Me.TabPageRastreamento.ResumeLayout(False)
        Me.TabPageRastreamento.PerformLayout()
        CType(Me.NudRasParado, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudRasMovimento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageVelocidade.ResumeLayout(False)
        Me.TabPageVelocidade.PerformLayout()
        CType(Me.NudVelocidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageEnergia.ResumeLayout(False)
        Me.TabPageEnergia.PerformLayout()
        CType(Me.NudHibAcordar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudHibHibernar, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageAcelerometro.ResumeLayout(False)
        Me.TabPageAcelerometro.PerformLayout()
        CType(Me.TbcHibSensibilidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TbcHibSensibilidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageHodometro.ResumeLayout(False)
        Me.TabPageHodometro.PerformLayout()
        CType(Me.NudHodometro, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageSMS.ResumeLayout(False)
        Me.TabPageSMS.PerformLayout()
        Me.TabPageServidor.ResumeLayout(False)
        Me.TabPageServidor.PerformLayout()
        CType(Me.NudSrvPorta2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudSrvPorta1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageConsulta.ResumeLayout(False)
        Me.TabPageConsulta.PerformLayout()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageAntifurto As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageVelocidade As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnAntifurto As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadAntDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents RadAntHabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents NudVelocidade As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnVelocidade As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TabPageServidor As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtSrvIP1 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NudSrvPorta1 As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnServidor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TabPageHodometro As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NudHodometro As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnHodValor As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TabPageEnergia As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NudHibAcordar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents NudHibHibernar As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadHibLite As System.Windows.Forms.RadioButton
    Friend WithEvents BtnHibernacao As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadHibHabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents RadHibDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TabPageSMS As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TxtSMS As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BtnSMS As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TabPageRastreamento As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents NudRasParado As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents NudRasMovimento As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents BtnRastreamento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BtnReiniciar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPageConsulta As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents RadHodCalcDesabilitado As System.Windows.Forms.RadioButton
    Friend WithEvents BtnHodCalculo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RadHodCalcRastreador As System.Windows.Forms.RadioButton
    Friend WithEvents RadHodCalcServidor As System.Windows.Forms.RadioButton
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents ChkHibMovDesabilitado As System.Windows.Forms.CheckBox
    Friend WithEvents TbcHibSensibilidade As DevExpress.XtraEditors.TrackBarControl
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TxtConsultaICCID As System.Windows.Forms.TextBox
    Friend WithEvents BtnConsultaICCID As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtSrvIP2 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents NudSrvPorta2 As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Line3Dh1 As Line3Dh
    Friend WithEvents BtnHibernacao2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents TabPageAcelerometro As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Line3Dh2 As Line3Dh
    Friend WithEvents BtnAcelerometro As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Line3Dh3 As Line3Dh
End Class
