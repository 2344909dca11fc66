Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMain))
        Me.TimerDateTime = New System.Windows.Forms.Timer(Me.components)
        Me.MDIMenuStrip = New System.Windows.Forms.MenuStrip()
        Me.MenuToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GerenciarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.AtualizarToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TrocarUsuarioToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LocalidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.DomíniosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ContasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TcpMonitorToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UsuariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CadastroDeGruposToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroDeUsuariosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.HistoricoDeAcoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MotoristasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem6 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CadastroDeMotoristasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ListaDeMotoristasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VeículosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListaDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.GruposDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastrosAuxiliaresToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiposDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MarcasDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ModelosDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CoresDeVeiculosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiposDeCombustiveisToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TiposDePlacasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EquipamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator()
        Me.ListaDeUnidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CadastroDeEquipamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtribuiçõesDeEquipamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConfiguracaoDeUnidadesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TransferênciaDeEquipamentosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControleToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator7 = New System.Windows.Forms.ToolStripSeparator()
        Me.AbastecimentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConsumoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.AlertasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AtribuiçõesDeMonitoramentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AutorizacoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ComandosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PersonalizacaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EventosRegiaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MensagensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitoramentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MonitoramentoRegiaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RastreamentoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplayToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.VideoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptAcoesDosUsuarios = New System.Windows.Forms.ToolStripMenuItem()
        Me.ViagensToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripSeparator()
        Me.RptAlertasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptComandosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptEventosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptMensagensDeTextoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptPosicoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptLiberacoesToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptMacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptParametrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LogisticaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem7 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator8 = New System.Windows.Forms.ToolStripSeparator()
        Me.QuilometragemToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ControleDeRotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CronogramaLogisticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.CronogramaLogísticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.EstatísticasDeCronogramasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExcluirMultiplosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.JustificativasDeAtrasoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PontosDeReferenciaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RotasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.UnidadesMaisProximasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MapaFixoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MacrosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripSeparator()
        Me.RptAnaliseDePercursoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptDistanciaPercorridaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptPerfilDeVelocidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RptTempoDeParadaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RelatoriosDeCronogramaLogisticoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelemetriaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItem8 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator9 = New System.Windows.Forms.ToolStripSeparator()
        Me.TelemetriaHistoricoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelemetriaComparativoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelemetriaPesoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.TelemetriaLimitesDeClassificacaoToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.SairToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.SystemPanel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.WindowPanel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.DateTimePanel = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.PopUpWindowToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.XtraTabbedMdiManager1 = New DevExpress.XtraTabbedMdi.XtraTabbedMdiManager(Me.components)
        Me.PanelTop = New System.Windows.Forms.Panel()
        Me.LabelTitle = New System.Windows.Forms.Label()
        Me.CustomPanelAlertas = New ValleVik.CustomPanel()
        Me.LblAlerta = New System.Windows.Forms.LinkLabel()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PanelBottom = New System.Windows.Forms.Panel()
        Me.PanelRight = New System.Windows.Forms.Panel()
        Me.CercasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.MDIMenuStrip.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelTop.SuspendLayout()
        Me.CustomPanelAlertas.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TimerDateTime
        '
        Me.TimerDateTime.Interval = 1000
        '
        'MDIMenuStrip
        '
        resources.ApplyResources(Me.MDIMenuStrip, "MDIMenuStrip")
        Me.MDIMenuStrip.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.MDIMenuStrip.GripMargin = New System.Windows.Forms.Padding(0)
        Me.MDIMenuStrip.ImageScalingSize = New System.Drawing.Size(36, 36)
        Me.MDIMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuToolStripMenuItem, Me.GerenciarToolStripMenuItem, Me.UsuariosToolStripMenuItem, Me.MotoristasToolStripMenuItem, Me.VeiculosToolStripMenuItem, Me.UnidadesToolStripMenuItem, Me.ControleToolStripMenuItem, Me.LogisticaToolStripMenuItem, Me.TelemetriaToolStripMenuItem, Me.SairToolStripMenuItem})
        Me.MDIMenuStrip.LayoutStyle = System.Windows.Forms.ToolStripLayoutStyle.VerticalStackWithOverflow
        Me.MDIMenuStrip.Name = "MDIMenuStrip"
        Me.MDIMenuStrip.ShowItemToolTips = True
        '
        'MenuToolStripMenuItem
        '
        resources.ApplyResources(Me.MenuToolStripMenuItem, "MenuToolStripMenuItem")
        Me.MenuToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.MenuToolStripMenuItem.Image = My.Resources.Resources.menu_orange
        Me.MenuToolStripMenuItem.Margin = New System.Windows.Forms.Padding(0, 10, 0, 0)
        Me.MenuToolStripMenuItem.Name = "MenuToolStripMenuItem"
        Me.MenuToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'GerenciarToolStripMenuItem
        '
        resources.ApplyResources(Me.GerenciarToolStripMenuItem, "GerenciarToolStripMenuItem")
        Me.GerenciarToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator2, Me.AtualizarToolStripMenuItem, Me.ConfiguracoesToolStripMenuItem, Me.TrocarUsuarioToolStripMenuItem, Me.LocalidadesToolStripMenuItem, Me.DomíniosToolStripMenuItem, Me.ContasToolStripMenuItem, Me.TcpMonitorToolStripMenuItem})
        Me.GerenciarToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.GerenciarToolStripMenuItem.Image = My.Resources.Resources.menu_gerenciar
        Me.GerenciarToolStripMenuItem.Name = "GerenciarToolStripMenuItem"
        Me.GerenciarToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        Me.GerenciarToolStripMenuItem.Tag = "Gerenciar"
        '
        'ToolStripMenuItem3
        '
        resources.ApplyResources(Me.ToolStripMenuItem3, "ToolStripMenuItem3")
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        resources.ApplyResources(Me.ToolStripSeparator2, "ToolStripSeparator2")
        '
        'AtualizarToolStripMenuItem
        '
        Me.AtualizarToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AtualizarToolStripMenuItem, "AtualizarToolStripMenuItem")
        Me.AtualizarToolStripMenuItem.Name = "AtualizarToolStripMenuItem"
        '
        'ConfiguracoesToolStripMenuItem
        '
        Me.ConfiguracoesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ConfiguracoesToolStripMenuItem, "ConfiguracoesToolStripMenuItem")
        Me.ConfiguracoesToolStripMenuItem.Name = "ConfiguracoesToolStripMenuItem"
        '
        'TrocarUsuarioToolStripMenuItem
        '
        Me.TrocarUsuarioToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TrocarUsuarioToolStripMenuItem, "TrocarUsuarioToolStripMenuItem")
        Me.TrocarUsuarioToolStripMenuItem.Name = "TrocarUsuarioToolStripMenuItem"
        '
        'LocalidadesToolStripMenuItem
        '
        Me.LocalidadesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.LocalidadesToolStripMenuItem, "LocalidadesToolStripMenuItem")
        Me.LocalidadesToolStripMenuItem.Name = "LocalidadesToolStripMenuItem"
        '
        'DomíniosToolStripMenuItem
        '
        Me.DomíniosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.DomíniosToolStripMenuItem, "DomíniosToolStripMenuItem")
        Me.DomíniosToolStripMenuItem.Name = "DomíniosToolStripMenuItem"
        '
        'ContasToolStripMenuItem
        '
        Me.ContasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ContasToolStripMenuItem, "ContasToolStripMenuItem")
        Me.ContasToolStripMenuItem.Name = "ContasToolStripMenuItem"
        '
        'TcpMonitorToolStripMenuItem
        '
        Me.TcpMonitorToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TcpMonitorToolStripMenuItem, "TcpMonitorToolStripMenuItem")
        Me.TcpMonitorToolStripMenuItem.Name = "TcpMonitorToolStripMenuItem"
        '
        'UsuariosToolStripMenuItem
        '
        resources.ApplyResources(Me.UsuariosToolStripMenuItem, "UsuariosToolStripMenuItem")
        Me.UsuariosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem5, Me.ToolStripSeparator3, Me.CadastroDeGruposToolStripMenuItem, Me.CadastroDeUsuariosToolStripMenuItem, Me.HistoricoDeAcoesToolStripMenuItem})
        Me.UsuariosToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.UsuariosToolStripMenuItem.Image = My.Resources.Resources.menu_usuarios
        Me.UsuariosToolStripMenuItem.Name = "UsuariosToolStripMenuItem"
        Me.UsuariosToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'ToolStripMenuItem5
        '
        resources.ApplyResources(Me.ToolStripMenuItem5, "ToolStripMenuItem5")
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        resources.ApplyResources(Me.ToolStripSeparator3, "ToolStripSeparator3")
        '
        'CadastroDeGruposToolStripMenuItem
        '
        Me.CadastroDeGruposToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastroDeGruposToolStripMenuItem, "CadastroDeGruposToolStripMenuItem")
        Me.CadastroDeGruposToolStripMenuItem.Name = "CadastroDeGruposToolStripMenuItem"
        '
        'CadastroDeUsuariosToolStripMenuItem
        '
        Me.CadastroDeUsuariosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastroDeUsuariosToolStripMenuItem, "CadastroDeUsuariosToolStripMenuItem")
        Me.CadastroDeUsuariosToolStripMenuItem.Name = "CadastroDeUsuariosToolStripMenuItem"
        '
        'HistoricoDeAcoesToolStripMenuItem
        '
        Me.HistoricoDeAcoesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.HistoricoDeAcoesToolStripMenuItem, "HistoricoDeAcoesToolStripMenuItem")
        Me.HistoricoDeAcoesToolStripMenuItem.Name = "HistoricoDeAcoesToolStripMenuItem"
        '
        'MotoristasToolStripMenuItem
        '
        resources.ApplyResources(Me.MotoristasToolStripMenuItem, "MotoristasToolStripMenuItem")
        Me.MotoristasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem6, Me.ToolStripSeparator4, Me.CadastroDeMotoristasToolStripMenuItem, Me.ListaDeMotoristasToolStripMenuItem})
        Me.MotoristasToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.MotoristasToolStripMenuItem.Image = My.Resources.Resources.menu_motoristas
        Me.MotoristasToolStripMenuItem.Name = "MotoristasToolStripMenuItem"
        Me.MotoristasToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'ToolStripMenuItem6
        '
        resources.ApplyResources(Me.ToolStripMenuItem6, "ToolStripMenuItem6")
        Me.ToolStripMenuItem6.Name = "ToolStripMenuItem6"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        resources.ApplyResources(Me.ToolStripSeparator4, "ToolStripSeparator4")
        '
        'CadastroDeMotoristasToolStripMenuItem
        '
        Me.CadastroDeMotoristasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastroDeMotoristasToolStripMenuItem, "CadastroDeMotoristasToolStripMenuItem")
        Me.CadastroDeMotoristasToolStripMenuItem.Name = "CadastroDeMotoristasToolStripMenuItem"
        '
        'ListaDeMotoristasToolStripMenuItem
        '
        Me.ListaDeMotoristasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ListaDeMotoristasToolStripMenuItem, "ListaDeMotoristasToolStripMenuItem")
        Me.ListaDeMotoristasToolStripMenuItem.Name = "ListaDeMotoristasToolStripMenuItem"
        '
        'VeiculosToolStripMenuItem
        '
        resources.ApplyResources(Me.VeiculosToolStripMenuItem, "VeiculosToolStripMenuItem")
        Me.VeiculosToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VeículosToolStripMenuItem, Me.ToolStripSeparator5, Me.ListaDeVeiculosToolStripMenuItem, Me.CadastroDeVeiculosToolStripMenuItem, Me.GruposDeVeiculosToolStripMenuItem, Me.CadastrosAuxiliaresToolStripMenuItem})
        Me.VeiculosToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.VeiculosToolStripMenuItem.Image = My.Resources.Resources.menu_veiculos
        Me.VeiculosToolStripMenuItem.Name = "VeiculosToolStripMenuItem"
        Me.VeiculosToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'VeículosToolStripMenuItem
        '
        resources.ApplyResources(Me.VeículosToolStripMenuItem, "VeículosToolStripMenuItem")
        Me.VeículosToolStripMenuItem.Name = "VeículosToolStripMenuItem"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        resources.ApplyResources(Me.ToolStripSeparator5, "ToolStripSeparator5")
        '
        'ListaDeVeiculosToolStripMenuItem
        '
        Me.ListaDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ListaDeVeiculosToolStripMenuItem, "ListaDeVeiculosToolStripMenuItem")
        Me.ListaDeVeiculosToolStripMenuItem.Name = "ListaDeVeiculosToolStripMenuItem"
        '
        'CadastroDeVeiculosToolStripMenuItem
        '
        Me.CadastroDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastroDeVeiculosToolStripMenuItem, "CadastroDeVeiculosToolStripMenuItem")
        Me.CadastroDeVeiculosToolStripMenuItem.Name = "CadastroDeVeiculosToolStripMenuItem"
        '
        'GruposDeVeiculosToolStripMenuItem
        '
        Me.GruposDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.GruposDeVeiculosToolStripMenuItem, "GruposDeVeiculosToolStripMenuItem")
        Me.GruposDeVeiculosToolStripMenuItem.Name = "GruposDeVeiculosToolStripMenuItem"
        '
        'CadastrosAuxiliaresToolStripMenuItem
        '
        Me.CadastrosAuxiliaresToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.TiposDeVeiculosToolStripMenuItem, Me.MarcasDeVeiculosToolStripMenuItem, Me.ModelosDeVeiculosToolStripMenuItem, Me.CoresDeVeiculosToolStripMenuItem, Me.TiposDeCombustiveisToolStripMenuItem, Me.TiposDePlacasToolStripMenuItem})
        Me.CadastrosAuxiliaresToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastrosAuxiliaresToolStripMenuItem, "CadastrosAuxiliaresToolStripMenuItem")
        Me.CadastrosAuxiliaresToolStripMenuItem.Name = "CadastrosAuxiliaresToolStripMenuItem"
        '
        'TiposDeVeiculosToolStripMenuItem
        '
        Me.TiposDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TiposDeVeiculosToolStripMenuItem, "TiposDeVeiculosToolStripMenuItem")
        Me.TiposDeVeiculosToolStripMenuItem.Name = "TiposDeVeiculosToolStripMenuItem"
        '
        'MarcasDeVeiculosToolStripMenuItem
        '
        Me.MarcasDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MarcasDeVeiculosToolStripMenuItem, "MarcasDeVeiculosToolStripMenuItem")
        Me.MarcasDeVeiculosToolStripMenuItem.Name = "MarcasDeVeiculosToolStripMenuItem"
        '
        'ModelosDeVeiculosToolStripMenuItem
        '
        Me.ModelosDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ModelosDeVeiculosToolStripMenuItem, "ModelosDeVeiculosToolStripMenuItem")
        Me.ModelosDeVeiculosToolStripMenuItem.Name = "ModelosDeVeiculosToolStripMenuItem"
        '
        'CoresDeVeiculosToolStripMenuItem
        '
        Me.CoresDeVeiculosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CoresDeVeiculosToolStripMenuItem, "CoresDeVeiculosToolStripMenuItem")
        Me.CoresDeVeiculosToolStripMenuItem.Name = "CoresDeVeiculosToolStripMenuItem"
        '
        'TiposDeCombustiveisToolStripMenuItem
        '
        Me.TiposDeCombustiveisToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TiposDeCombustiveisToolStripMenuItem, "TiposDeCombustiveisToolStripMenuItem")
        Me.TiposDeCombustiveisToolStripMenuItem.Name = "TiposDeCombustiveisToolStripMenuItem"
        '
        'TiposDePlacasToolStripMenuItem
        '
        Me.TiposDePlacasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TiposDePlacasToolStripMenuItem, "TiposDePlacasToolStripMenuItem")
        Me.TiposDePlacasToolStripMenuItem.Name = "TiposDePlacasToolStripMenuItem"
        '
        'UnidadesToolStripMenuItem
        '
        resources.ApplyResources(Me.UnidadesToolStripMenuItem, "UnidadesToolStripMenuItem")
        Me.UnidadesToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EquipamentosToolStripMenuItem, Me.ToolStripSeparator6, Me.ListaDeUnidadesToolStripMenuItem, Me.CadastroDeEquipamentosToolStripMenuItem, Me.AtribuiçõesDeEquipamentosToolStripMenuItem, Me.ConfiguracaoDeUnidadesToolStripMenuItem, Me.TransferênciaDeEquipamentosToolStripMenuItem})
        Me.UnidadesToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.UnidadesToolStripMenuItem.Image = My.Resources.Resources.menu_equipamentos
        Me.UnidadesToolStripMenuItem.Name = "UnidadesToolStripMenuItem"
        Me.UnidadesToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'EquipamentosToolStripMenuItem
        '
        resources.ApplyResources(Me.EquipamentosToolStripMenuItem, "EquipamentosToolStripMenuItem")
        Me.EquipamentosToolStripMenuItem.Name = "EquipamentosToolStripMenuItem"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        resources.ApplyResources(Me.ToolStripSeparator6, "ToolStripSeparator6")
        '
        'ListaDeUnidadesToolStripMenuItem
        '
        Me.ListaDeUnidadesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ListaDeUnidadesToolStripMenuItem, "ListaDeUnidadesToolStripMenuItem")
        Me.ListaDeUnidadesToolStripMenuItem.Name = "ListaDeUnidadesToolStripMenuItem"
        '
        'CadastroDeEquipamentosToolStripMenuItem
        '
        Me.CadastroDeEquipamentosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CadastroDeEquipamentosToolStripMenuItem, "CadastroDeEquipamentosToolStripMenuItem")
        Me.CadastroDeEquipamentosToolStripMenuItem.Name = "CadastroDeEquipamentosToolStripMenuItem"
        '
        'AtribuiçõesDeEquipamentosToolStripMenuItem
        '
        Me.AtribuiçõesDeEquipamentosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AtribuiçõesDeEquipamentosToolStripMenuItem, "AtribuiçõesDeEquipamentosToolStripMenuItem")
        Me.AtribuiçõesDeEquipamentosToolStripMenuItem.Name = "AtribuiçõesDeEquipamentosToolStripMenuItem"
        '
        'ConfiguracaoDeUnidadesToolStripMenuItem
        '
        Me.ConfiguracaoDeUnidadesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ConfiguracaoDeUnidadesToolStripMenuItem, "ConfiguracaoDeUnidadesToolStripMenuItem")
        Me.ConfiguracaoDeUnidadesToolStripMenuItem.Name = "ConfiguracaoDeUnidadesToolStripMenuItem"
        '
        'TransferênciaDeEquipamentosToolStripMenuItem
        '
        Me.TransferênciaDeEquipamentosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TransferênciaDeEquipamentosToolStripMenuItem, "TransferênciaDeEquipamentosToolStripMenuItem")
        Me.TransferênciaDeEquipamentosToolStripMenuItem.Name = "TransferênciaDeEquipamentosToolStripMenuItem"
        '
        'ControleToolStripMenuItem
        '
        resources.ApplyResources(Me.ControleToolStripMenuItem, "ControleToolStripMenuItem")
        Me.ControleToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem4, Me.ToolStripSeparator7, Me.AbastecimentoToolStripMenuItem, Me.ConsumoToolStripMenuItem, Me.ToolStripSeparator1, Me.AlertasToolStripMenuItem, Me.AtribuiçõesDeMonitoramentoToolStripMenuItem, Me.AutorizacoesToolStripMenuItem, Me.ComandosToolStripMenuItem, Me.PersonalizacaoToolStripMenuItem, Me.EventosToolStripMenuItem, Me.EventosRegiaoToolStripMenuItem, Me.MensagensToolStripMenuItem, Me.MonitoramentoToolStripMenuItem, Me.MonitoramentoRegiaoToolStripMenuItem, Me.RastreamentoToolStripMenuItem, Me.ReplayToolStripMenuItem, Me.VideoToolStripMenuItem, Me.RptAcoesDosUsuarios, Me.ViagensToolStripMenuItem, Me.ToolStripMenuItem1, Me.RptAlertasToolStripMenuItem, Me.RptComandosToolStripMenuItem, Me.RptEventosToolStripMenuItem, Me.RptMensagensDeTextoToolStripMenuItem, Me.RptPosicoesToolStripMenuItem, Me.RptLiberacoesToolStripMenuItem, Me.RptMacrosToolStripMenuItem, Me.RptParametrosToolStripMenuItem})
        Me.ControleToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.ControleToolStripMenuItem.Image = My.Resources.Resources.menu_controle
        Me.ControleToolStripMenuItem.Name = "ControleToolStripMenuItem"
        Me.ControleToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'ToolStripMenuItem4
        '
        resources.ApplyResources(Me.ToolStripMenuItem4, "ToolStripMenuItem4")
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        '
        'ToolStripSeparator7
        '
        Me.ToolStripSeparator7.Name = "ToolStripSeparator7"
        resources.ApplyResources(Me.ToolStripSeparator7, "ToolStripSeparator7")
        '
        'AbastecimentoToolStripMenuItem
        '
        Me.AbastecimentoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AbastecimentoToolStripMenuItem, "AbastecimentoToolStripMenuItem")
        Me.AbastecimentoToolStripMenuItem.Name = "AbastecimentoToolStripMenuItem"
        '
        'ConsumoToolStripMenuItem
        '
        Me.ConsumoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ConsumoToolStripMenuItem, "ConsumoToolStripMenuItem")
        Me.ConsumoToolStripMenuItem.Name = "ConsumoToolStripMenuItem"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        resources.ApplyResources(Me.ToolStripSeparator1, "ToolStripSeparator1")
        '
        'AlertasToolStripMenuItem
        '
        Me.AlertasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AlertasToolStripMenuItem, "AlertasToolStripMenuItem")
        Me.AlertasToolStripMenuItem.Name = "AlertasToolStripMenuItem"
        '
        'AtribuiçõesDeMonitoramentoToolStripMenuItem
        '
        Me.AtribuiçõesDeMonitoramentoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AtribuiçõesDeMonitoramentoToolStripMenuItem, "AtribuiçõesDeMonitoramentoToolStripMenuItem")
        Me.AtribuiçõesDeMonitoramentoToolStripMenuItem.Name = "AtribuiçõesDeMonitoramentoToolStripMenuItem"
        '
        'AutorizacoesToolStripMenuItem
        '
        Me.AutorizacoesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.AutorizacoesToolStripMenuItem, "AutorizacoesToolStripMenuItem")
        Me.AutorizacoesToolStripMenuItem.Name = "AutorizacoesToolStripMenuItem"
        '
        'ComandosToolStripMenuItem
        '
        Me.ComandosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ComandosToolStripMenuItem, "ComandosToolStripMenuItem")
        Me.ComandosToolStripMenuItem.Name = "ComandosToolStripMenuItem"
        '
        'PersonalizacaoToolStripMenuItem
        '
        Me.PersonalizacaoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.PersonalizacaoToolStripMenuItem, "PersonalizacaoToolStripMenuItem")
        Me.PersonalizacaoToolStripMenuItem.Name = "PersonalizacaoToolStripMenuItem"
        '
        'EventosToolStripMenuItem
        '
        Me.EventosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.EventosToolStripMenuItem, "EventosToolStripMenuItem")
        Me.EventosToolStripMenuItem.Name = "EventosToolStripMenuItem"
        '
        'EventosRegiaoToolStripMenuItem
        '
        Me.EventosRegiaoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.EventosRegiaoToolStripMenuItem, "EventosRegiaoToolStripMenuItem")
        Me.EventosRegiaoToolStripMenuItem.Name = "EventosRegiaoToolStripMenuItem"
        '
        'MensagensToolStripMenuItem
        '
        Me.MensagensToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MensagensToolStripMenuItem, "MensagensToolStripMenuItem")
        Me.MensagensToolStripMenuItem.Name = "MensagensToolStripMenuItem"
        '
        'MonitoramentoToolStripMenuItem
        '
        Me.MonitoramentoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MonitoramentoToolStripMenuItem, "MonitoramentoToolStripMenuItem")
        Me.MonitoramentoToolStripMenuItem.Name = "MonitoramentoToolStripMenuItem"
        '
        'MonitoramentoRegiaoToolStripMenuItem
        '
        Me.MonitoramentoRegiaoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MonitoramentoRegiaoToolStripMenuItem, "MonitoramentoRegiaoToolStripMenuItem")
        Me.MonitoramentoRegiaoToolStripMenuItem.Name = "MonitoramentoRegiaoToolStripMenuItem"
        '
        'RastreamentoToolStripMenuItem
        '
        Me.RastreamentoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RastreamentoToolStripMenuItem, "RastreamentoToolStripMenuItem")
        Me.RastreamentoToolStripMenuItem.Name = "RastreamentoToolStripMenuItem"
        '
        'ReplayToolStripMenuItem
        '
        Me.ReplayToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ReplayToolStripMenuItem, "ReplayToolStripMenuItem")
        Me.ReplayToolStripMenuItem.Name = "ReplayToolStripMenuItem"
        '
        'VideoToolStripMenuItem
        '
        Me.VideoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.VideoToolStripMenuItem, "VideoToolStripMenuItem")
        Me.VideoToolStripMenuItem.Name = "VideoToolStripMenuItem"
        '
        'RptAcoesDosUsuarios
        '
        Me.RptAcoesDosUsuarios.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptAcoesDosUsuarios, "RptAcoesDosUsuarios")
        Me.RptAcoesDosUsuarios.Name = "RptAcoesDosUsuarios"
        '
        'ViagensToolStripMenuItem
        '
        Me.ViagensToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ViagensToolStripMenuItem, "ViagensToolStripMenuItem")
        Me.ViagensToolStripMenuItem.Name = "ViagensToolStripMenuItem"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        resources.ApplyResources(Me.ToolStripMenuItem1, "ToolStripMenuItem1")
        '
        'RptAlertasToolStripMenuItem
        '
        Me.RptAlertasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptAlertasToolStripMenuItem, "RptAlertasToolStripMenuItem")
        Me.RptAlertasToolStripMenuItem.Name = "RptAlertasToolStripMenuItem"
        '
        'RptComandosToolStripMenuItem
        '
        Me.RptComandosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptComandosToolStripMenuItem, "RptComandosToolStripMenuItem")
        Me.RptComandosToolStripMenuItem.Name = "RptComandosToolStripMenuItem"
        '
        'RptEventosToolStripMenuItem
        '
        Me.RptEventosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptEventosToolStripMenuItem, "RptEventosToolStripMenuItem")
        Me.RptEventosToolStripMenuItem.Name = "RptEventosToolStripMenuItem"
        '
        'RptMensagensDeTextoToolStripMenuItem
        '
        Me.RptMensagensDeTextoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptMensagensDeTextoToolStripMenuItem, "RptMensagensDeTextoToolStripMenuItem")
        Me.RptMensagensDeTextoToolStripMenuItem.Name = "RptMensagensDeTextoToolStripMenuItem"
        '
        'RptPosicoesToolStripMenuItem
        '
        Me.RptPosicoesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptPosicoesToolStripMenuItem, "RptPosicoesToolStripMenuItem")
        Me.RptPosicoesToolStripMenuItem.Name = "RptPosicoesToolStripMenuItem"
        '
        'RptLiberacoesToolStripMenuItem
        '
        Me.RptLiberacoesToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptLiberacoesToolStripMenuItem, "RptLiberacoesToolStripMenuItem")
        Me.RptLiberacoesToolStripMenuItem.Name = "RptLiberacoesToolStripMenuItem"
        '
        'RptMacrosToolStripMenuItem
        '
        Me.RptMacrosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptMacrosToolStripMenuItem, "RptMacrosToolStripMenuItem")
        Me.RptMacrosToolStripMenuItem.Name = "RptMacrosToolStripMenuItem"
        '
        'RptParametrosToolStripMenuItem
        '
        Me.RptParametrosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptParametrosToolStripMenuItem, "RptParametrosToolStripMenuItem")
        Me.RptParametrosToolStripMenuItem.Name = "RptParametrosToolStripMenuItem"
        '
        'LogisticaToolStripMenuItem
        '
        resources.ApplyResources(Me.LogisticaToolStripMenuItem, "LogisticaToolStripMenuItem")
        Me.LogisticaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem7, Me.ToolStripSeparator8, Me.QuilometragemToolStripMenuItem, Me.ControleDeRotasToolStripMenuItem, Me.CronogramaLogisticoToolStripMenuItem, Me.PontosDeReferenciaToolStripMenuItem, Me.RotasToolStripMenuItem, Me.UnidadesMaisProximasToolStripMenuItem, Me.MapaFixoToolStripMenuItem, Me.MacrosToolStripMenuItem, Me.CercasToolStripMenuItem, Me.ToolStripMenuItem2, Me.RptAnaliseDePercursoToolStripMenuItem, Me.RptDistanciaPercorridaToolStripMenuItem, Me.RptPerfilDeVelocidadeToolStripMenuItem, Me.RptTempoDeParadaToolStripMenuItem, Me.RelatoriosDeCronogramaLogisticoToolStripMenuItem})
        Me.LogisticaToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.LogisticaToolStripMenuItem.Image = My.Resources.Resources.menu_logistica
        Me.LogisticaToolStripMenuItem.Name = "LogisticaToolStripMenuItem"
        Me.LogisticaToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'ToolStripMenuItem7
        '
        resources.ApplyResources(Me.ToolStripMenuItem7, "ToolStripMenuItem7")
        Me.ToolStripMenuItem7.Name = "ToolStripMenuItem7"
        '
        'ToolStripSeparator8
        '
        Me.ToolStripSeparator8.Name = "ToolStripSeparator8"
        resources.ApplyResources(Me.ToolStripSeparator8, "ToolStripSeparator8")
        '
        'QuilometragemToolStripMenuItem
        '
        Me.QuilometragemToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.QuilometragemToolStripMenuItem, "QuilometragemToolStripMenuItem")
        Me.QuilometragemToolStripMenuItem.Name = "QuilometragemToolStripMenuItem"
        '
        'ControleDeRotasToolStripMenuItem
        '
        Me.ControleDeRotasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ControleDeRotasToolStripMenuItem, "ControleDeRotasToolStripMenuItem")
        Me.ControleDeRotasToolStripMenuItem.Name = "ControleDeRotasToolStripMenuItem"
        '
        'CronogramaLogisticoToolStripMenuItem
        '
        Me.CronogramaLogisticoToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CronogramaLogísticoToolStripMenuItem, Me.EstatísticasDeCronogramasToolStripMenuItem, Me.ExcluirMultiplosToolStripMenuItem, Me.JustificativasDeAtrasoToolStripMenuItem})
        Me.CronogramaLogisticoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CronogramaLogisticoToolStripMenuItem, "CronogramaLogisticoToolStripMenuItem")
        Me.CronogramaLogisticoToolStripMenuItem.Name = "CronogramaLogisticoToolStripMenuItem"
        '
        'CronogramaLogísticoToolStripMenuItem
        '
        Me.CronogramaLogísticoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CronogramaLogísticoToolStripMenuItem, "CronogramaLogísticoToolStripMenuItem")
        Me.CronogramaLogísticoToolStripMenuItem.Name = "CronogramaLogísticoToolStripMenuItem"
        '
        'EstatísticasDeCronogramasToolStripMenuItem
        '
        Me.EstatísticasDeCronogramasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.EstatísticasDeCronogramasToolStripMenuItem, "EstatísticasDeCronogramasToolStripMenuItem")
        Me.EstatísticasDeCronogramasToolStripMenuItem.Name = "EstatísticasDeCronogramasToolStripMenuItem"
        '
        'ExcluirMultiplosToolStripMenuItem
        '
        Me.ExcluirMultiplosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.ExcluirMultiplosToolStripMenuItem, "ExcluirMultiplosToolStripMenuItem")
        Me.ExcluirMultiplosToolStripMenuItem.Name = "ExcluirMultiplosToolStripMenuItem"
        '
        'JustificativasDeAtrasoToolStripMenuItem
        '
        Me.JustificativasDeAtrasoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.JustificativasDeAtrasoToolStripMenuItem, "JustificativasDeAtrasoToolStripMenuItem")
        Me.JustificativasDeAtrasoToolStripMenuItem.Name = "JustificativasDeAtrasoToolStripMenuItem"
        '
        'PontosDeReferenciaToolStripMenuItem
        '
        Me.PontosDeReferenciaToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.PontosDeReferenciaToolStripMenuItem, "PontosDeReferenciaToolStripMenuItem")
        Me.PontosDeReferenciaToolStripMenuItem.Name = "PontosDeReferenciaToolStripMenuItem"
        '
        'RotasToolStripMenuItem
        '
        Me.RotasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RotasToolStripMenuItem, "RotasToolStripMenuItem")
        Me.RotasToolStripMenuItem.Name = "RotasToolStripMenuItem"
        '
        'UnidadesMaisProximasToolStripMenuItem
        '
        Me.UnidadesMaisProximasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.UnidadesMaisProximasToolStripMenuItem, "UnidadesMaisProximasToolStripMenuItem")
        Me.UnidadesMaisProximasToolStripMenuItem.Name = "UnidadesMaisProximasToolStripMenuItem"
        '
        'MapaFixoToolStripMenuItem
        '
        Me.MapaFixoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MapaFixoToolStripMenuItem, "MapaFixoToolStripMenuItem")
        Me.MapaFixoToolStripMenuItem.Name = "MapaFixoToolStripMenuItem"
        '
        'MacrosToolStripMenuItem
        '
        Me.MacrosToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.MacrosToolStripMenuItem, "MacrosToolStripMenuItem")
        Me.MacrosToolStripMenuItem.Name = "MacrosToolStripMenuItem"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        resources.ApplyResources(Me.ToolStripMenuItem2, "ToolStripMenuItem2")
        '
        'RptAnaliseDePercursoToolStripMenuItem
        '
        Me.RptAnaliseDePercursoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptAnaliseDePercursoToolStripMenuItem, "RptAnaliseDePercursoToolStripMenuItem")
        Me.RptAnaliseDePercursoToolStripMenuItem.Name = "RptAnaliseDePercursoToolStripMenuItem"
        '
        'RptDistanciaPercorridaToolStripMenuItem
        '
        Me.RptDistanciaPercorridaToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptDistanciaPercorridaToolStripMenuItem, "RptDistanciaPercorridaToolStripMenuItem")
        Me.RptDistanciaPercorridaToolStripMenuItem.Name = "RptDistanciaPercorridaToolStripMenuItem"
        '
        'RptPerfilDeVelocidadeToolStripMenuItem
        '
        Me.RptPerfilDeVelocidadeToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptPerfilDeVelocidadeToolStripMenuItem, "RptPerfilDeVelocidadeToolStripMenuItem")
        Me.RptPerfilDeVelocidadeToolStripMenuItem.Name = "RptPerfilDeVelocidadeToolStripMenuItem"
        '
        'RptTempoDeParadaToolStripMenuItem
        '
        Me.RptTempoDeParadaToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RptTempoDeParadaToolStripMenuItem, "RptTempoDeParadaToolStripMenuItem")
        Me.RptTempoDeParadaToolStripMenuItem.Name = "RptTempoDeParadaToolStripMenuItem"
        '
        'RelatoriosDeCronogramaLogisticoToolStripMenuItem
        '
        Me.RelatoriosDeCronogramaLogisticoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.RelatoriosDeCronogramaLogisticoToolStripMenuItem, "RelatoriosDeCronogramaLogisticoToolStripMenuItem")
        Me.RelatoriosDeCronogramaLogisticoToolStripMenuItem.Name = "RelatoriosDeCronogramaLogisticoToolStripMenuItem"
        '
        'TelemetriaToolStripMenuItem
        '
        resources.ApplyResources(Me.TelemetriaToolStripMenuItem, "TelemetriaToolStripMenuItem")
        Me.TelemetriaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem8, Me.ToolStripSeparator9, Me.TelemetriaHistoricoToolStripMenuItem, Me.TelemetriaComparativoToolStripMenuItem, Me.TelemetriaPesoToolStripMenuItem, Me.TelemetriaLimitesDeClassificacaoToolStripMenuItem})
        Me.TelemetriaToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.TelemetriaToolStripMenuItem.Image = My.Resources.Resources.menu_telemetria
        Me.TelemetriaToolStripMenuItem.Name = "TelemetriaToolStripMenuItem"
        Me.TelemetriaToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        '
        'ToolStripMenuItem8
        '
        resources.ApplyResources(Me.ToolStripMenuItem8, "ToolStripMenuItem8")
        Me.ToolStripMenuItem8.Name = "ToolStripMenuItem8"
        '
        'ToolStripSeparator9
        '
        Me.ToolStripSeparator9.Name = "ToolStripSeparator9"
        resources.ApplyResources(Me.ToolStripSeparator9, "ToolStripSeparator9")
        '
        'TelemetriaHistoricoToolStripMenuItem
        '
        Me.TelemetriaHistoricoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TelemetriaHistoricoToolStripMenuItem, "TelemetriaHistoricoToolStripMenuItem")
        Me.TelemetriaHistoricoToolStripMenuItem.Name = "TelemetriaHistoricoToolStripMenuItem"
        '
        'TelemetriaComparativoToolStripMenuItem
        '
        Me.TelemetriaComparativoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TelemetriaComparativoToolStripMenuItem, "TelemetriaComparativoToolStripMenuItem")
        Me.TelemetriaComparativoToolStripMenuItem.Name = "TelemetriaComparativoToolStripMenuItem"
        '
        'TelemetriaPesoToolStripMenuItem
        '
        Me.TelemetriaPesoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TelemetriaPesoToolStripMenuItem, "TelemetriaPesoToolStripMenuItem")
        Me.TelemetriaPesoToolStripMenuItem.Name = "TelemetriaPesoToolStripMenuItem"
        '
        'TelemetriaLimitesDeClassificacaoToolStripMenuItem
        '
        Me.TelemetriaLimitesDeClassificacaoToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.TelemetriaLimitesDeClassificacaoToolStripMenuItem, "TelemetriaLimitesDeClassificacaoToolStripMenuItem")
        Me.TelemetriaLimitesDeClassificacaoToolStripMenuItem.Name = "TelemetriaLimitesDeClassificacaoToolStripMenuItem"
        '
        'SairToolStripMenuItem
        '
        resources.ApplyResources(Me.SairToolStripMenuItem, "SairToolStripMenuItem")
        Me.SairToolStripMenuItem.ForeColor = System.Drawing.Color.DarkGray
        Me.SairToolStripMenuItem.Image = My.Resources.Resources.menu_sair
        Me.SairToolStripMenuItem.Name = "SairToolStripMenuItem"
        Me.SairToolStripMenuItem.Padding = New System.Windows.Forms.Padding(0)
        Me.SairToolStripMenuItem.Tag = "Sair"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.SlateGray
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.SystemPanel, Me.WindowPanel, Me.DateTimePanel})
        resources.ApplyResources(Me.StatusStrip1, "StatusStrip1")
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.SizingGrip = False
        '
        'SystemPanel
        '
        resources.ApplyResources(Me.SystemPanel, "SystemPanel")
        Me.SystemPanel.BackColor = System.Drawing.SystemColors.Control
        Me.SystemPanel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.SystemPanel.Name = "SystemPanel"
        Me.SystemPanel.Spring = True
        '
        'WindowPanel
        '
        resources.ApplyResources(Me.WindowPanel, "WindowPanel")
        Me.WindowPanel.BackColor = System.Drawing.SystemColors.Control
        Me.WindowPanel.BorderSides = System.Windows.Forms.ToolStripStatusLabelBorderSides.Right
        Me.WindowPanel.Name = "WindowPanel"
        Me.WindowPanel.Spring = True
        '
        'DateTimePanel
        '
        resources.ApplyResources(Me.DateTimePanel, "DateTimePanel")
        Me.DateTimePanel.BackColor = System.Drawing.SystemColors.Control
        Me.DateTimePanel.Name = "DateTimePanel"
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PopUpWindowToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'PopUpWindowToolStripMenuItem
        '
        Me.PopUpWindowToolStripMenuItem.Name = "PopUpWindowToolStripMenuItem"
        resources.ApplyResources(Me.PopUpWindowToolStripMenuItem, "PopUpWindowToolStripMenuItem")
        '
        'XtraTabbedMdiManager1
        '
        Me.XtraTabbedMdiManager1.ClosePageButtonShowMode = DevExpress.XtraTab.ClosePageButtonShowMode.InActiveTabPageAndTabControlHeader
        Me.XtraTabbedMdiManager1.CloseTabOnMiddleClick = DevExpress.XtraTabbedMdi.CloseTabOnMiddleClick.OnMouseUp
        Me.XtraTabbedMdiManager1.FloatOnDoubleClick = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.FloatOnDrag = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.FloatPageDragMode = DevExpress.XtraTabbedMdi.FloatPageDragMode.Preview
        Me.XtraTabbedMdiManager1.HeaderButtons = CType(((DevExpress.XtraTab.TabButtons.Prev Or DevExpress.XtraTab.TabButtons.[Next]) _
            Or DevExpress.XtraTab.TabButtons.Close), DevExpress.XtraTab.TabButtons)
        Me.XtraTabbedMdiManager1.HeaderButtonsShowMode = DevExpress.XtraTab.TabButtonShowMode.Never
        Me.XtraTabbedMdiManager1.HeaderOrientation = DevExpress.XtraTab.TabOrientation.Horizontal
        Me.XtraTabbedMdiManager1.MdiParent = Me
        Me.XtraTabbedMdiManager1.ShowFloatingDropHint = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.ShowHeaderFocus = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.ShowToolTips = DevExpress.Utils.DefaultBoolean.[True]
        Me.XtraTabbedMdiManager1.UseDocumentSelector = DevExpress.Utils.DefaultBoolean.[True]
        '
        'PanelTop
        '
        Me.PanelTop.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.PanelTop.Controls.Add(Me.LabelTitle)
        Me.PanelTop.Controls.Add(Me.CustomPanelAlertas)
        resources.ApplyResources(Me.PanelTop, "PanelTop")
        Me.PanelTop.ForeColor = System.Drawing.Color.FromArgb(CType(CType(32, Byte), Integer), CType(CType(31, Byte), Integer), CType(CType(53, Byte), Integer))
        Me.PanelTop.Name = "PanelTop"
        '
        'LabelTitle
        '
        resources.ApplyResources(Me.LabelTitle, "LabelTitle")
        Me.LabelTitle.ForeColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.LabelTitle.Name = "LabelTitle"
        '
        'CustomPanelAlertas
        '
        resources.ApplyResources(Me.CustomPanelAlertas, "CustomPanelAlertas")
        Me.CustomPanelAlertas.BackColor = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.CustomPanelAlertas.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(105, Byte), Integer), CType(CType(134, Byte), Integer), CType(CType(186, Byte), Integer))
        Me.CustomPanelAlertas.BorderColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.CustomPanelAlertas.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanelAlertas.BorderWidth = 2
        Me.CustomPanelAlertas.Controls.Add(Me.LblAlerta)
        Me.CustomPanelAlertas.Controls.Add(Me.PictureBox3)
        Me.CustomPanelAlertas.ForeColor = System.Drawing.Color.Black
        Me.CustomPanelAlertas.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanelAlertas.Name = "CustomPanelAlertas"
        '
        'LblAlerta
        '
        Me.LblAlerta.ActiveLinkColor = System.Drawing.Color.White
        resources.ApplyResources(Me.LblAlerta, "LblAlerta")
        Me.LblAlerta.LinkColor = System.Drawing.Color.White
        Me.LblAlerta.Name = "LblAlerta"
        Me.LblAlerta.TabStop = True
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.Alerta24x24
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'PanelBottom
        '
        Me.PanelBottom.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        resources.ApplyResources(Me.PanelBottom, "PanelBottom")
        Me.PanelBottom.Name = "PanelBottom"
        '
        'PanelRight
        '
        Me.PanelRight.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        resources.ApplyResources(Me.PanelRight, "PanelRight")
        Me.PanelRight.Name = "PanelRight"
        '
        'CercasToolStripMenuItem
        '
        Me.CercasToolStripMenuItem.Image = My.Resources.Resources.Direita
        resources.ApplyResources(Me.CercasToolStripMenuItem, "CercasToolStripMenuItem")
        Me.CercasToolStripMenuItem.Name = "CercasToolStripMenuItem"
        '
        'FrmMain
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PanelRight)
        Me.Controls.Add(Me.PanelBottom)
        Me.Controls.Add(Me.MDIMenuStrip)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PanelTop)
        Me.IsMdiContainer = True
        Me.KeyPreview = True
        Me.Name = "FrmMain"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.MDIMenuStrip.ResumeLayout(False)
        Me.MDIMenuStrip.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.XtraTabbedMdiManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelTop.ResumeLayout(False)
        Me.PanelTop.PerformLayout()
        Me.CustomPanelAlertas.ResumeLayout(False)
        Me.CustomPanelAlertas.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
