Partial Class FrmZoombie
    Inherits System.Windows.Forms.Form

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmZoombie))
        Me.MenuPanel = New System.Windows.Forms.Panel()
        Me.GroupControl11 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox58 = New System.Windows.Forms.PictureBox()
        Me.HLEQuilometragem = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.HLECronogramaEstatistica = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLECronogramaRelatorios = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GroupControl19 = New DevExpress.XtraEditors.GroupControl()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox41 = New System.Windows.Forms.PictureBox()
        Me.GroupControl12 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox38 = New System.Windows.Forms.PictureBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox34 = New System.Windows.Forms.PictureBox()
        Me.PictureBox33 = New System.Windows.Forms.PictureBox()
        Me.HLELogisticaDistancia = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEReferencias = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox35 = New System.Windows.Forms.PictureBox()
        Me.PictureBox32 = New System.Windows.Forms.PictureBox()
        Me.HLELogisticaPerfilVelocidade = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLECronogramaLogistico = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox36 = New System.Windows.Forms.PictureBox()
        Me.HLELogisticaTempoParada = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLERotas = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLELogisticaPercurso = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.HLERanking = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLERotasControle = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox31 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.GroupControl15 = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControl18 = New DevExpress.XtraEditors.GroupControl()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.GroupControl17 = New DevExpress.XtraEditors.GroupControl()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox49 = New System.Windows.Forms.PictureBox()
        Me.PictureBox57 = New System.Windows.Forms.PictureBox()
        Me.PictureBox48 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.HLEListaAlertas = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GroupControl16 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.HLEListaPosicoes = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEAtribuicoes = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox46 = New System.Windows.Forms.PictureBox()
        Me.HLEMonitoramentoRegiao = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEListaComandos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEPersonalizacao = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox45 = New System.Windows.Forms.PictureBox()
        Me.PictureBox25 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.HLEListaEventos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox20 = New System.Windows.Forms.PictureBox()
        Me.PictureBox44 = New System.Windows.Forms.PictureBox()
        Me.HLEListaMensagens = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEMonitoramento = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEVideo = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox24 = New System.Windows.Forms.PictureBox()
        Me.HLEMensagens = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEComandos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox23 = New System.Windows.Forms.PictureBox()
        Me.HLEEventos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLERastreamento = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox26 = New System.Windows.Forms.PictureBox()
        Me.HLEAlertas = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox27 = New System.Windows.Forms.PictureBox()
        Me.HLEReplay = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox39 = New System.Windows.Forms.PictureBox()
        Me.GroupControl13 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox29 = New System.Windows.Forms.PictureBox()
        Me.PictureBox53 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.HLETelemetriaClassificacao = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox54 = New System.Windows.Forms.PictureBox()
        Me.PictureBox56 = New System.Windows.Forms.PictureBox()
        Me.HLETelemetria = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLETelemetriaComparativo = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLETelemetriaPeso = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox55 = New System.Windows.Forms.PictureBox()
        Me.GroupControl9 = New DevExpress.XtraEditors.GroupControl()
        Me.HLEUnidadesTransfer = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox43 = New System.Windows.Forms.PictureBox()
        Me.PictureBox42 = New System.Windows.Forms.PictureBox()
        Me.HLEUnidadesCadastrar = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEAtribEquipamentos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox16 = New System.Windows.Forms.PictureBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.PictureBox52 = New System.Windows.Forms.PictureBox()
        Me.PictureBox18 = New System.Windows.Forms.PictureBox()
        Me.HLEUnidadesConfig = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HLEUnidadesLista = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox17 = New System.Windows.Forms.PictureBox()
        Me.GroupControl7 = New DevExpress.XtraEditors.GroupControl()
        Me.HLEMotoristasCadastro = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox40 = New System.Windows.Forms.PictureBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.PictureBox10 = New System.Windows.Forms.PictureBox()
        Me.PictureBox11 = New System.Windows.Forms.PictureBox()
        Me.HLEMotoristasLista = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GroupControl5 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox37 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.HLEUsuarios = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.HLEGrupos = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.GroupControl3 = New DevExpress.XtraEditors.GroupControl()
        Me.PictureBox51 = New System.Windows.Forms.PictureBox()
        Me.HLEGerenciarLocalidades = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox50 = New System.Windows.Forms.PictureBox()
        Me.HLEGerenciarConfig = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox47 = New System.Windows.Forms.PictureBox()
        Me.HLEGerenciarDominios = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox19 = New System.Windows.Forms.PictureBox()
        Me.PictureBox28 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.HLETrocarUsuario = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox21 = New System.Windows.Forms.PictureBox()
        Me.HLEAtualizar = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.HLEContas = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox30 = New System.Windows.Forms.PictureBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.HLEVeiculosCadastro = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox22 = New System.Windows.Forms.PictureBox()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.HLEUnidadesDaConta = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.HLEVeiculosLista = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.PictureBox12 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.MenuPanel.SuspendLayout()
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl11.SuspendLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEQuilometragem.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLECronogramaEstatistica.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLECronogramaRelatorios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl19.SuspendLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl12.SuspendLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLELogisticaDistancia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEReferencias.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLELogisticaPerfilVelocidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLECronogramaLogistico.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLELogisticaTempoParada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLERotas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLELogisticaPercurso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLERanking.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLERotasControle.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl15.SuspendLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl18.SuspendLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl17.SuspendLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEListaAlertas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl16.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEListaPosicoes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEAtribuicoes.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEMonitoramentoRegiao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEListaComandos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEPersonalizacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEListaEventos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEListaMensagens.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEMonitoramento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEVideo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEMensagens.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEComandos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEEventos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLERastreamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEAlertas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEReplay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl13.SuspendLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLETelemetriaClassificacao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLETelemetria.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLETelemetriaComparativo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLETelemetriaPeso.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl9.SuspendLayout()
        CType(Me.HLEUnidadesTransfer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEUnidadesCadastrar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEAtribEquipamentos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEUnidadesConfig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEUnidadesLista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl7.SuspendLayout()
        CType(Me.HLEMotoristasCadastro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEMotoristasLista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl5.SuspendLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEUsuarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEGrupos.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl3.SuspendLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEGerenciarLocalidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEGerenciarConfig.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEGerenciarDominios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLETrocarUsuario.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEAtualizar.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.HLEContas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEVeiculosCadastro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEUnidadesDaConta.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HLEVeiculosLista.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'MenuPanel
        '
        resources.ApplyResources(Me.MenuPanel, "MenuPanel")
        Me.MenuPanel.BackColor = System.Drawing.Color.Transparent
        Me.MenuPanel.Controls.Add(Me.GroupControl11)
        Me.MenuPanel.Controls.Add(Me.GroupControl15)
        Me.MenuPanel.Controls.Add(Me.GroupControl13)
        Me.MenuPanel.Controls.Add(Me.GroupControl9)
        Me.MenuPanel.Controls.Add(Me.GroupControl7)
        Me.MenuPanel.Controls.Add(Me.GroupControl5)
        Me.MenuPanel.Controls.Add(Me.GroupControl3)
        Me.MenuPanel.Controls.Add(Me.GroupControl2)
        Me.MenuPanel.Name = "MenuPanel"
        '
        'GroupControl11
        '
        Me.GroupControl11.Appearance.BackColor = CType(resources.GetObject("GroupControl11.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl11.Appearance.BorderColor = CType(resources.GetObject("GroupControl11.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl11.Appearance.GradientMode = CType(resources.GetObject("GroupControl11.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl11.Appearance.Options.UseBackColor = True
        Me.GroupControl11.Appearance.Options.UseBorderColor = True
        Me.GroupControl11.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl11.Controls.Add(Me.PictureBox58)
        Me.GroupControl11.Controls.Add(Me.HLEQuilometragem)
        Me.GroupControl11.Controls.Add(Me.PictureBox6)
        Me.GroupControl11.Controls.Add(Me.HLECronogramaEstatistica)
        Me.GroupControl11.Controls.Add(Me.HLECronogramaRelatorios)
        Me.GroupControl11.Controls.Add(Me.GroupControl19)
        Me.GroupControl11.Controls.Add(Me.PictureBox7)
        Me.GroupControl11.Controls.Add(Me.PictureBox41)
        Me.GroupControl11.Controls.Add(Me.GroupControl12)
        Me.GroupControl11.Controls.Add(Me.PictureBox34)
        Me.GroupControl11.Controls.Add(Me.PictureBox33)
        Me.GroupControl11.Controls.Add(Me.HLELogisticaDistancia)
        Me.GroupControl11.Controls.Add(Me.HLEReferencias)
        Me.GroupControl11.Controls.Add(Me.PictureBox35)
        Me.GroupControl11.Controls.Add(Me.PictureBox32)
        Me.GroupControl11.Controls.Add(Me.HLELogisticaPerfilVelocidade)
        Me.GroupControl11.Controls.Add(Me.HLECronogramaLogistico)
        Me.GroupControl11.Controls.Add(Me.PictureBox36)
        Me.GroupControl11.Controls.Add(Me.HLELogisticaTempoParada)
        Me.GroupControl11.Controls.Add(Me.HLERotas)
        Me.GroupControl11.Controls.Add(Me.HLELogisticaPercurso)
        Me.GroupControl11.Controls.Add(Me.PictureBox5)
        Me.GroupControl11.Controls.Add(Me.HLERanking)
        Me.GroupControl11.Controls.Add(Me.HLERotasControle)
        Me.GroupControl11.Controls.Add(Me.PictureBox31)
        Me.GroupControl11.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.GroupControl11, "GroupControl11")
        Me.GroupControl11.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl11.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl11.Name = "GroupControl11"
        Me.GroupControl11.ShowCaption = False
        '
        'PictureBox58
        '
        Me.PictureBox58.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox58, "PictureBox58")
        Me.PictureBox58.Name = "PictureBox58"
        Me.PictureBox58.TabStop = False
        '
        'HLEQuilometragem
        '
        resources.ApplyResources(Me.HLEQuilometragem, "HLEQuilometragem")
        Me.HLEQuilometragem.Name = "HLEQuilometragem"
        Me.HLEQuilometragem.Properties.Appearance.BackColor = CType(resources.GetObject("HLEQuilometragem.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEQuilometragem.Properties.Appearance.Font = CType(resources.GetObject("HLEQuilometragem.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEQuilometragem.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEQuilometragem.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEQuilometragem.Properties.Appearance.Options.UseBackColor = True
        Me.HLEQuilometragem.Properties.Appearance.Options.UseFont = True
        Me.HLEQuilometragem.Properties.Appearance.Options.UseForeColor = True
        Me.HLEQuilometragem.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEQuilometragem.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'HLECronogramaEstatistica
        '
        resources.ApplyResources(Me.HLECronogramaEstatistica, "HLECronogramaEstatistica")
        Me.HLECronogramaEstatistica.Name = "HLECronogramaEstatistica"
        Me.HLECronogramaEstatistica.Properties.Appearance.BackColor = CType(resources.GetObject("HLECronogramaEstatistica.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLECronogramaEstatistica.Properties.Appearance.Font = CType(resources.GetObject("HLECronogramaEstatistica.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLECronogramaEstatistica.Properties.Appearance.ForeColor = CType(resources.GetObject("HLECronogramaEstatistica.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLECronogramaEstatistica.Properties.Appearance.Options.UseBackColor = True
        Me.HLECronogramaEstatistica.Properties.Appearance.Options.UseFont = True
        Me.HLECronogramaEstatistica.Properties.Appearance.Options.UseForeColor = True
        Me.HLECronogramaEstatistica.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLECronogramaEstatistica.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLECronogramaRelatorios
        '
        resources.ApplyResources(Me.HLECronogramaRelatorios, "HLECronogramaRelatorios")
        Me.HLECronogramaRelatorios.Name = "HLECronogramaRelatorios"
        Me.HLECronogramaRelatorios.Properties.Appearance.BackColor = CType(resources.GetObject("HLECronogramaRelatorios.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLECronogramaRelatorios.Properties.Appearance.Font = CType(resources.GetObject("HLECronogramaRelatorios.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLECronogramaRelatorios.Properties.Appearance.ForeColor = CType(resources.GetObject("HLECronogramaRelatorios.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLECronogramaRelatorios.Properties.Appearance.Options.UseBackColor = True
        Me.HLECronogramaRelatorios.Properties.Appearance.Options.UseFont = True
        Me.HLECronogramaRelatorios.Properties.Appearance.Options.UseForeColor = True
        Me.HLECronogramaRelatorios.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLECronogramaRelatorios.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.HLECronogramaRelatorios.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'GroupControl19
        '
        Me.GroupControl19.Appearance.BackColor = CType(resources.GetObject("GroupControl19.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl19.Appearance.GradientMode = CType(resources.GetObject("GroupControl19.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl19.Appearance.Options.UseBackColor = True
        Me.GroupControl19.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl19.Controls.Add(Me.Label4)
        resources.ApplyResources(Me.GroupControl19, "GroupControl19")
        Me.GroupControl19.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl19.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl19.Name = "GroupControl19"
        Me.GroupControl19.ShowCaption = False
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.ForeColor = System.Drawing.Color.SeaGreen
        Me.Label4.Name = "Label4"
        '
        'PictureBox7
        '
        Me.PictureBox7.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'PictureBox41
        '
        Me.PictureBox41.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox41, "PictureBox41")
        Me.PictureBox41.Name = "PictureBox41"
        Me.PictureBox41.TabStop = False
        '
        'GroupControl12
        '
        Me.GroupControl12.Appearance.BackColor = CType(resources.GetObject("GroupControl12.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl12.Appearance.GradientMode = CType(resources.GetObject("GroupControl12.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl12.Appearance.Options.UseBackColor = True
        Me.GroupControl12.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl12.Controls.Add(Me.PictureBox38)
        Me.GroupControl12.Controls.Add(Me.Label6)
        resources.ApplyResources(Me.GroupControl12, "GroupControl12")
        Me.GroupControl12.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl12.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl12.Name = "GroupControl12"
        Me.GroupControl12.ShowCaption = False
        '
        'PictureBox38
        '
        Me.PictureBox38.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox38.Image = My.Resources.Resources.menu_logistica
        resources.ApplyResources(Me.PictureBox38, "PictureBox38")
        Me.PictureBox38.Name = "PictureBox38"
        Me.PictureBox38.TabStop = False
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.BackColor = System.Drawing.Color.Transparent
        Me.Label6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(141, Byte), Integer), CType(CType(188, Byte), Integer), CType(CType(155, Byte), Integer))
        Me.Label6.Name = "Label6"
        '
        'PictureBox34
        '
        Me.PictureBox34.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox34, "PictureBox34")
        Me.PictureBox34.Name = "PictureBox34"
        Me.PictureBox34.TabStop = False
        '
        'PictureBox33
        '
        Me.PictureBox33.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox33, "PictureBox33")
        Me.PictureBox33.Name = "PictureBox33"
        Me.PictureBox33.TabStop = False
        '
        'HLELogisticaDistancia
        '
        resources.ApplyResources(Me.HLELogisticaDistancia, "HLELogisticaDistancia")
        Me.HLELogisticaDistancia.Name = "HLELogisticaDistancia"
        Me.HLELogisticaDistancia.Properties.Appearance.BackColor = CType(resources.GetObject("HLELogisticaDistancia.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLELogisticaDistancia.Properties.Appearance.Font = CType(resources.GetObject("HLELogisticaDistancia.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLELogisticaDistancia.Properties.Appearance.ForeColor = CType(resources.GetObject("HLELogisticaDistancia.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLELogisticaDistancia.Properties.Appearance.Options.UseBackColor = True
        Me.HLELogisticaDistancia.Properties.Appearance.Options.UseFont = True
        Me.HLELogisticaDistancia.Properties.Appearance.Options.UseForeColor = True
        Me.HLELogisticaDistancia.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLELogisticaDistancia.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEReferencias
        '
        resources.ApplyResources(Me.HLEReferencias, "HLEReferencias")
        Me.HLEReferencias.Name = "HLEReferencias"
        Me.HLEReferencias.Properties.Appearance.BackColor = CType(resources.GetObject("HLEReferencias.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEReferencias.Properties.Appearance.Font = CType(resources.GetObject("HLEReferencias.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEReferencias.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEReferencias.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEReferencias.Properties.Appearance.Options.UseBackColor = True
        Me.HLEReferencias.Properties.Appearance.Options.UseFont = True
        Me.HLEReferencias.Properties.Appearance.Options.UseForeColor = True
        Me.HLEReferencias.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEReferencias.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox35
        '
        Me.PictureBox35.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox35, "PictureBox35")
        Me.PictureBox35.Name = "PictureBox35"
        Me.PictureBox35.TabStop = False
        '
        'PictureBox32
        '
        Me.PictureBox32.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox32, "PictureBox32")
        Me.PictureBox32.Name = "PictureBox32"
        Me.PictureBox32.TabStop = False
        '
        'HLELogisticaPerfilVelocidade
        '
        resources.ApplyResources(Me.HLELogisticaPerfilVelocidade, "HLELogisticaPerfilVelocidade")
        Me.HLELogisticaPerfilVelocidade.Name = "HLELogisticaPerfilVelocidade"
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.BackColor = CType(resources.GetObject("HLELogisticaPerfilVelocidade.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.Font = CType(resources.GetObject("HLELogisticaPerfilVelocidade.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.ForeColor = CType(resources.GetObject("HLELogisticaPerfilVelocidade.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.Options.UseBackColor = True
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.Options.UseFont = True
        Me.HLELogisticaPerfilVelocidade.Properties.Appearance.Options.UseForeColor = True
        Me.HLELogisticaPerfilVelocidade.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLELogisticaPerfilVelocidade.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLECronogramaLogistico
        '
        resources.ApplyResources(Me.HLECronogramaLogistico, "HLECronogramaLogistico")
        Me.HLECronogramaLogistico.Name = "HLECronogramaLogistico"
        Me.HLECronogramaLogistico.Properties.Appearance.BackColor = CType(resources.GetObject("HLECronogramaLogistico.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLECronogramaLogistico.Properties.Appearance.Font = CType(resources.GetObject("HLECronogramaLogistico.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLECronogramaLogistico.Properties.Appearance.ForeColor = CType(resources.GetObject("HLECronogramaLogistico.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLECronogramaLogistico.Properties.Appearance.Options.UseBackColor = True
        Me.HLECronogramaLogistico.Properties.Appearance.Options.UseFont = True
        Me.HLECronogramaLogistico.Properties.Appearance.Options.UseForeColor = True
        Me.HLECronogramaLogistico.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLECronogramaLogistico.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox36
        '
        Me.PictureBox36.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox36, "PictureBox36")
        Me.PictureBox36.Name = "PictureBox36"
        Me.PictureBox36.TabStop = False
        '
        'HLELogisticaTempoParada
        '
        resources.ApplyResources(Me.HLELogisticaTempoParada, "HLELogisticaTempoParada")
        Me.HLELogisticaTempoParada.Name = "HLELogisticaTempoParada"
        Me.HLELogisticaTempoParada.Properties.Appearance.BackColor = CType(resources.GetObject("HLELogisticaTempoParada.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLELogisticaTempoParada.Properties.Appearance.Font = CType(resources.GetObject("HLELogisticaTempoParada.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLELogisticaTempoParada.Properties.Appearance.ForeColor = CType(resources.GetObject("HLELogisticaTempoParada.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLELogisticaTempoParada.Properties.Appearance.Options.UseBackColor = True
        Me.HLELogisticaTempoParada.Properties.Appearance.Options.UseFont = True
        Me.HLELogisticaTempoParada.Properties.Appearance.Options.UseForeColor = True
        Me.HLELogisticaTempoParada.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLELogisticaTempoParada.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLERotas
        '
        resources.ApplyResources(Me.HLERotas, "HLERotas")
        Me.HLERotas.Name = "HLERotas"
        Me.HLERotas.Properties.Appearance.BackColor = CType(resources.GetObject("HLERotas.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLERotas.Properties.Appearance.Font = CType(resources.GetObject("HLERotas.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLERotas.Properties.Appearance.ForeColor = CType(resources.GetObject("HLERotas.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLERotas.Properties.Appearance.Options.UseBackColor = True
        Me.HLERotas.Properties.Appearance.Options.UseFont = True
        Me.HLERotas.Properties.Appearance.Options.UseForeColor = True
        Me.HLERotas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLERotas.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLELogisticaPercurso
        '
        resources.ApplyResources(Me.HLELogisticaPercurso, "HLELogisticaPercurso")
        Me.HLELogisticaPercurso.Name = "HLELogisticaPercurso"
        Me.HLELogisticaPercurso.Properties.Appearance.BackColor = CType(resources.GetObject("HLELogisticaPercurso.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLELogisticaPercurso.Properties.Appearance.Font = CType(resources.GetObject("HLELogisticaPercurso.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLELogisticaPercurso.Properties.Appearance.ForeColor = CType(resources.GetObject("HLELogisticaPercurso.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLELogisticaPercurso.Properties.Appearance.Options.UseBackColor = True
        Me.HLELogisticaPercurso.Properties.Appearance.Options.UseFont = True
        Me.HLELogisticaPercurso.Properties.Appearance.Options.UseForeColor = True
        Me.HLELogisticaPercurso.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLELogisticaPercurso.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'HLERanking
        '
        resources.ApplyResources(Me.HLERanking, "HLERanking")
        Me.HLERanking.Name = "HLERanking"
        Me.HLERanking.Properties.Appearance.BackColor = CType(resources.GetObject("HLERanking.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLERanking.Properties.Appearance.Font = CType(resources.GetObject("HLERanking.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLERanking.Properties.Appearance.ForeColor = CType(resources.GetObject("HLERanking.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLERanking.Properties.Appearance.Options.UseBackColor = True
        Me.HLERanking.Properties.Appearance.Options.UseFont = True
        Me.HLERanking.Properties.Appearance.Options.UseForeColor = True
        Me.HLERanking.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLERanking.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLERotasControle
        '
        resources.ApplyResources(Me.HLERotasControle, "HLERotasControle")
        Me.HLERotasControle.Name = "HLERotasControle"
        Me.HLERotasControle.Properties.Appearance.BackColor = CType(resources.GetObject("HLERotasControle.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLERotasControle.Properties.Appearance.Font = CType(resources.GetObject("HLERotasControle.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLERotasControle.Properties.Appearance.ForeColor = CType(resources.GetObject("HLERotasControle.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLERotasControle.Properties.Appearance.Options.UseBackColor = True
        Me.HLERotasControle.Properties.Appearance.Options.UseFont = True
        Me.HLERotasControle.Properties.Appearance.Options.UseForeColor = True
        Me.HLERotasControle.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLERotasControle.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox31
        '
        Me.PictureBox31.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox31, "PictureBox31")
        Me.PictureBox31.Name = "PictureBox31"
        Me.PictureBox31.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'GroupControl15
        '
        Me.GroupControl15.Appearance.BackColor = CType(resources.GetObject("GroupControl15.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl15.Appearance.BorderColor = CType(resources.GetObject("GroupControl15.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl15.Appearance.GradientMode = CType(resources.GetObject("GroupControl15.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl15.Appearance.Options.UseBackColor = True
        Me.GroupControl15.Appearance.Options.UseBorderColor = True
        Me.GroupControl15.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl15.Controls.Add(Me.GroupControl18)
        Me.GroupControl15.Controls.Add(Me.GroupControl17)
        Me.GroupControl15.Controls.Add(Me.PictureBox49)
        Me.GroupControl15.Controls.Add(Me.PictureBox57)
        Me.GroupControl15.Controls.Add(Me.PictureBox48)
        Me.GroupControl15.Controls.Add(Me.PictureBox2)
        Me.GroupControl15.Controls.Add(Me.HLEListaAlertas)
        Me.GroupControl15.Controls.Add(Me.GroupControl16)
        Me.GroupControl15.Controls.Add(Me.HLEListaPosicoes)
        Me.GroupControl15.Controls.Add(Me.HLEAtribuicoes)
        Me.GroupControl15.Controls.Add(Me.PictureBox46)
        Me.GroupControl15.Controls.Add(Me.HLEMonitoramentoRegiao)
        Me.GroupControl15.Controls.Add(Me.HLEListaComandos)
        Me.GroupControl15.Controls.Add(Me.HLEPersonalizacao)
        Me.GroupControl15.Controls.Add(Me.PictureBox45)
        Me.GroupControl15.Controls.Add(Me.PictureBox25)
        Me.GroupControl15.Controls.Add(Me.PictureBox8)
        Me.GroupControl15.Controls.Add(Me.HLEListaEventos)
        Me.GroupControl15.Controls.Add(Me.PictureBox20)
        Me.GroupControl15.Controls.Add(Me.PictureBox44)
        Me.GroupControl15.Controls.Add(Me.HLEListaMensagens)
        Me.GroupControl15.Controls.Add(Me.HLEMonitoramento)
        Me.GroupControl15.Controls.Add(Me.HLEVideo)
        Me.GroupControl15.Controls.Add(Me.PictureBox24)
        Me.GroupControl15.Controls.Add(Me.HLEMensagens)
        Me.GroupControl15.Controls.Add(Me.HLEComandos)
        Me.GroupControl15.Controls.Add(Me.PictureBox4)
        Me.GroupControl15.Controls.Add(Me.PictureBox23)
        Me.GroupControl15.Controls.Add(Me.HLEEventos)
        Me.GroupControl15.Controls.Add(Me.HLERastreamento)
        Me.GroupControl15.Controls.Add(Me.PictureBox26)
        Me.GroupControl15.Controls.Add(Me.HLEAlertas)
        Me.GroupControl15.Controls.Add(Me.PictureBox27)
        Me.GroupControl15.Controls.Add(Me.HLEReplay)
        Me.GroupControl15.Controls.Add(Me.PictureBox39)
        resources.ApplyResources(Me.GroupControl15, "GroupControl15")
        Me.GroupControl15.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl15.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl15.Name = "GroupControl15"
        Me.GroupControl15.ShowCaption = False
        '
        'GroupControl18
        '
        Me.GroupControl18.Appearance.BackColor = CType(resources.GetObject("GroupControl18.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl18.Appearance.GradientMode = CType(resources.GetObject("GroupControl18.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl18.Appearance.Options.UseBackColor = True
        Me.GroupControl18.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl18.Controls.Add(Me.Label8)
        resources.ApplyResources(Me.GroupControl18, "GroupControl18")
        Me.GroupControl18.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl18.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl18.Name = "GroupControl18"
        Me.GroupControl18.ShowCaption = False
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.BackColor = System.Drawing.Color.Transparent
        Me.Label8.ForeColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Label8.Name = "Label8"
        '
        'GroupControl17
        '
        Me.GroupControl17.Appearance.BackColor = CType(resources.GetObject("GroupControl17.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl17.Appearance.GradientMode = CType(resources.GetObject("GroupControl17.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl17.Appearance.Options.UseBackColor = True
        Me.GroupControl17.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl17.Controls.Add(Me.Label12)
        resources.ApplyResources(Me.GroupControl17, "GroupControl17")
        Me.GroupControl17.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl17.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl17.Name = "GroupControl17"
        Me.GroupControl17.ShowCaption = False
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(72, Byte), Integer), CType(CType(92, Byte), Integer), CType(CType(126, Byte), Integer))
        Me.Label12.Name = "Label12"
        '
        'PictureBox49
        '
        Me.PictureBox49.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox49, "PictureBox49")
        Me.PictureBox49.Name = "PictureBox49"
        Me.PictureBox49.TabStop = False
        '
        'PictureBox57
        '
        Me.PictureBox57.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox57, "PictureBox57")
        Me.PictureBox57.Name = "PictureBox57"
        Me.PictureBox57.TabStop = False
        '
        'PictureBox48
        '
        Me.PictureBox48.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox48, "PictureBox48")
        Me.PictureBox48.Name = "PictureBox48"
        Me.PictureBox48.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'HLEListaAlertas
        '
        resources.ApplyResources(Me.HLEListaAlertas, "HLEListaAlertas")
        Me.HLEListaAlertas.Name = "HLEListaAlertas"
        Me.HLEListaAlertas.Properties.Appearance.BackColor = CType(resources.GetObject("HLEListaAlertas.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEListaAlertas.Properties.Appearance.Font = CType(resources.GetObject("HLEListaAlertas.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEListaAlertas.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEListaAlertas.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEListaAlertas.Properties.Appearance.Options.UseBackColor = True
        Me.HLEListaAlertas.Properties.Appearance.Options.UseFont = True
        Me.HLEListaAlertas.Properties.Appearance.Options.UseForeColor = True
        Me.HLEListaAlertas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEListaAlertas.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'GroupControl16
        '
        Me.GroupControl16.Appearance.BackColor = CType(resources.GetObject("GroupControl16.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl16.Appearance.BorderColor = CType(resources.GetObject("GroupControl16.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl16.Appearance.GradientMode = CType(resources.GetObject("GroupControl16.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl16.Appearance.Options.UseBackColor = True
        Me.GroupControl16.Appearance.Options.UseBorderColor = True
        Me.GroupControl16.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl16.Controls.Add(Me.PictureBox1)
        Me.GroupControl16.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.GroupControl16, "GroupControl16")
        Me.GroupControl16.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl16.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl16.Name = "GroupControl16"
        Me.GroupControl16.ShowCaption = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox1.Image = My.Resources.Resources.menu_controle
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.ForeColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Name = "Label3"
        '
        'HLEListaPosicoes
        '
        resources.ApplyResources(Me.HLEListaPosicoes, "HLEListaPosicoes")
        Me.HLEListaPosicoes.Name = "HLEListaPosicoes"
        Me.HLEListaPosicoes.Properties.Appearance.BackColor = CType(resources.GetObject("HLEListaPosicoes.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEListaPosicoes.Properties.Appearance.Font = CType(resources.GetObject("HLEListaPosicoes.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEListaPosicoes.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEListaPosicoes.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEListaPosicoes.Properties.Appearance.Options.UseBackColor = True
        Me.HLEListaPosicoes.Properties.Appearance.Options.UseFont = True
        Me.HLEListaPosicoes.Properties.Appearance.Options.UseForeColor = True
        Me.HLEListaPosicoes.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEListaPosicoes.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEAtribuicoes
        '
        resources.ApplyResources(Me.HLEAtribuicoes, "HLEAtribuicoes")
        Me.HLEAtribuicoes.Name = "HLEAtribuicoes"
        Me.HLEAtribuicoes.Properties.Appearance.BackColor = CType(resources.GetObject("HLEAtribuicoes.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEAtribuicoes.Properties.Appearance.Font = CType(resources.GetObject("HLEAtribuicoes.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEAtribuicoes.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEAtribuicoes.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEAtribuicoes.Properties.Appearance.Options.UseBackColor = True
        Me.HLEAtribuicoes.Properties.Appearance.Options.UseFont = True
        Me.HLEAtribuicoes.Properties.Appearance.Options.UseForeColor = True
        Me.HLEAtribuicoes.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEAtribuicoes.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox46
        '
        Me.PictureBox46.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox46, "PictureBox46")
        Me.PictureBox46.Name = "PictureBox46"
        Me.PictureBox46.TabStop = False
        '
        'HLEMonitoramentoRegiao
        '
        resources.ApplyResources(Me.HLEMonitoramentoRegiao, "HLEMonitoramentoRegiao")
        Me.HLEMonitoramentoRegiao.Name = "HLEMonitoramentoRegiao"
        Me.HLEMonitoramentoRegiao.Properties.Appearance.BackColor = CType(resources.GetObject("HLEMonitoramentoRegiao.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEMonitoramentoRegiao.Properties.Appearance.Font = CType(resources.GetObject("HLEMonitoramentoRegiao.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEMonitoramentoRegiao.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEMonitoramentoRegiao.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEMonitoramentoRegiao.Properties.Appearance.Options.UseBackColor = True
        Me.HLEMonitoramentoRegiao.Properties.Appearance.Options.UseFont = True
        Me.HLEMonitoramentoRegiao.Properties.Appearance.Options.UseForeColor = True
        Me.HLEMonitoramentoRegiao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEMonitoramentoRegiao.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEListaComandos
        '
        resources.ApplyResources(Me.HLEListaComandos, "HLEListaComandos")
        Me.HLEListaComandos.Name = "HLEListaComandos"
        Me.HLEListaComandos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEListaComandos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEListaComandos.Properties.Appearance.Font = CType(resources.GetObject("HLEListaComandos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEListaComandos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEListaComandos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEListaComandos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEListaComandos.Properties.Appearance.Options.UseFont = True
        Me.HLEListaComandos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEListaComandos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEListaComandos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEPersonalizacao
        '
        resources.ApplyResources(Me.HLEPersonalizacao, "HLEPersonalizacao")
        Me.HLEPersonalizacao.Name = "HLEPersonalizacao"
        Me.HLEPersonalizacao.Properties.Appearance.BackColor = CType(resources.GetObject("HLEPersonalizacao.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEPersonalizacao.Properties.Appearance.Font = CType(resources.GetObject("HLEPersonalizacao.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEPersonalizacao.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEPersonalizacao.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEPersonalizacao.Properties.Appearance.Options.UseBackColor = True
        Me.HLEPersonalizacao.Properties.Appearance.Options.UseFont = True
        Me.HLEPersonalizacao.Properties.Appearance.Options.UseForeColor = True
        Me.HLEPersonalizacao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEPersonalizacao.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox45
        '
        Me.PictureBox45.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox45, "PictureBox45")
        Me.PictureBox45.Name = "PictureBox45"
        Me.PictureBox45.TabStop = False
        '
        'PictureBox25
        '
        Me.PictureBox25.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox25, "PictureBox25")
        Me.PictureBox25.Name = "PictureBox25"
        Me.PictureBox25.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'HLEListaEventos
        '
        resources.ApplyResources(Me.HLEListaEventos, "HLEListaEventos")
        Me.HLEListaEventos.Name = "HLEListaEventos"
        Me.HLEListaEventos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEListaEventos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEListaEventos.Properties.Appearance.Font = CType(resources.GetObject("HLEListaEventos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEListaEventos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEListaEventos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEListaEventos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEListaEventos.Properties.Appearance.Options.UseFont = True
        Me.HLEListaEventos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEListaEventos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEListaEventos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox20
        '
        Me.PictureBox20.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox20, "PictureBox20")
        Me.PictureBox20.Name = "PictureBox20"
        Me.PictureBox20.TabStop = False
        '
        'PictureBox44
        '
        Me.PictureBox44.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox44, "PictureBox44")
        Me.PictureBox44.Name = "PictureBox44"
        Me.PictureBox44.TabStop = False
        '
        'HLEListaMensagens
        '
        resources.ApplyResources(Me.HLEListaMensagens, "HLEListaMensagens")
        Me.HLEListaMensagens.Name = "HLEListaMensagens"
        Me.HLEListaMensagens.Properties.Appearance.BackColor = CType(resources.GetObject("HLEListaMensagens.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEListaMensagens.Properties.Appearance.Font = CType(resources.GetObject("HLEListaMensagens.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEListaMensagens.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEListaMensagens.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEListaMensagens.Properties.Appearance.Options.UseBackColor = True
        Me.HLEListaMensagens.Properties.Appearance.Options.UseFont = True
        Me.HLEListaMensagens.Properties.Appearance.Options.UseForeColor = True
        Me.HLEListaMensagens.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEListaMensagens.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEMonitoramento
        '
        resources.ApplyResources(Me.HLEMonitoramento, "HLEMonitoramento")
        Me.HLEMonitoramento.Name = "HLEMonitoramento"
        Me.HLEMonitoramento.Properties.Appearance.BackColor = CType(resources.GetObject("HLEMonitoramento.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEMonitoramento.Properties.Appearance.Font = CType(resources.GetObject("HLEMonitoramento.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEMonitoramento.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEMonitoramento.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEMonitoramento.Properties.Appearance.Options.UseBackColor = True
        Me.HLEMonitoramento.Properties.Appearance.Options.UseFont = True
        Me.HLEMonitoramento.Properties.Appearance.Options.UseForeColor = True
        Me.HLEMonitoramento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEMonitoramento.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEVideo
        '
        resources.ApplyResources(Me.HLEVideo, "HLEVideo")
        Me.HLEVideo.Name = "HLEVideo"
        Me.HLEVideo.Properties.Appearance.BackColor = CType(resources.GetObject("HLEVideo.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEVideo.Properties.Appearance.Font = CType(resources.GetObject("HLEVideo.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEVideo.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEVideo.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEVideo.Properties.Appearance.Options.UseBackColor = True
        Me.HLEVideo.Properties.Appearance.Options.UseFont = True
        Me.HLEVideo.Properties.Appearance.Options.UseForeColor = True
        Me.HLEVideo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEVideo.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox24
        '
        Me.PictureBox24.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox24, "PictureBox24")
        Me.PictureBox24.Name = "PictureBox24"
        Me.PictureBox24.TabStop = False
        '
        'HLEMensagens
        '
        resources.ApplyResources(Me.HLEMensagens, "HLEMensagens")
        Me.HLEMensagens.Name = "HLEMensagens"
        Me.HLEMensagens.Properties.Appearance.BackColor = CType(resources.GetObject("HLEMensagens.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEMensagens.Properties.Appearance.Font = CType(resources.GetObject("HLEMensagens.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEMensagens.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEMensagens.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEMensagens.Properties.Appearance.Options.UseBackColor = True
        Me.HLEMensagens.Properties.Appearance.Options.UseFont = True
        Me.HLEMensagens.Properties.Appearance.Options.UseForeColor = True
        Me.HLEMensagens.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEMensagens.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEComandos
        '
        resources.ApplyResources(Me.HLEComandos, "HLEComandos")
        Me.HLEComandos.Name = "HLEComandos"
        Me.HLEComandos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEComandos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEComandos.Properties.Appearance.Font = CType(resources.GetObject("HLEComandos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEComandos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEComandos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEComandos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEComandos.Properties.Appearance.Options.UseFont = True
        Me.HLEComandos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEComandos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEComandos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'PictureBox23
        '
        Me.PictureBox23.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox23, "PictureBox23")
        Me.PictureBox23.Name = "PictureBox23"
        Me.PictureBox23.TabStop = False
        '
        'HLEEventos
        '
        resources.ApplyResources(Me.HLEEventos, "HLEEventos")
        Me.HLEEventos.Name = "HLEEventos"
        Me.HLEEventos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEEventos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEEventos.Properties.Appearance.Font = CType(resources.GetObject("HLEEventos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEEventos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEEventos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEEventos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEEventos.Properties.Appearance.Options.UseFont = True
        Me.HLEEventos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEEventos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEEventos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLERastreamento
        '
        resources.ApplyResources(Me.HLERastreamento, "HLERastreamento")
        Me.HLERastreamento.Name = "HLERastreamento"
        Me.HLERastreamento.Properties.Appearance.BackColor = CType(resources.GetObject("HLERastreamento.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLERastreamento.Properties.Appearance.Font = CType(resources.GetObject("HLERastreamento.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLERastreamento.Properties.Appearance.ForeColor = CType(resources.GetObject("HLERastreamento.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLERastreamento.Properties.Appearance.Options.UseBackColor = True
        Me.HLERastreamento.Properties.Appearance.Options.UseFont = True
        Me.HLERastreamento.Properties.Appearance.Options.UseForeColor = True
        Me.HLERastreamento.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLERastreamento.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox26
        '
        Me.PictureBox26.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox26, "PictureBox26")
        Me.PictureBox26.Name = "PictureBox26"
        Me.PictureBox26.TabStop = False
        '
        'HLEAlertas
        '
        resources.ApplyResources(Me.HLEAlertas, "HLEAlertas")
        Me.HLEAlertas.Name = "HLEAlertas"
        Me.HLEAlertas.Properties.Appearance.BackColor = CType(resources.GetObject("HLEAlertas.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEAlertas.Properties.Appearance.Font = CType(resources.GetObject("HLEAlertas.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEAlertas.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEAlertas.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEAlertas.Properties.Appearance.Options.UseBackColor = True
        Me.HLEAlertas.Properties.Appearance.Options.UseFont = True
        Me.HLEAlertas.Properties.Appearance.Options.UseForeColor = True
        Me.HLEAlertas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEAlertas.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox27
        '
        Me.PictureBox27.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox27, "PictureBox27")
        Me.PictureBox27.Name = "PictureBox27"
        Me.PictureBox27.TabStop = False
        '
        'HLEReplay
        '
        resources.ApplyResources(Me.HLEReplay, "HLEReplay")
        Me.HLEReplay.Name = "HLEReplay"
        Me.HLEReplay.Properties.Appearance.BackColor = CType(resources.GetObject("HLEReplay.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEReplay.Properties.Appearance.Font = CType(resources.GetObject("HLEReplay.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEReplay.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEReplay.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEReplay.Properties.Appearance.Options.UseBackColor = True
        Me.HLEReplay.Properties.Appearance.Options.UseFont = True
        Me.HLEReplay.Properties.Appearance.Options.UseForeColor = True
        Me.HLEReplay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEReplay.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox39
        '
        Me.PictureBox39.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox39, "PictureBox39")
        Me.PictureBox39.Name = "PictureBox39"
        Me.PictureBox39.TabStop = False
        '
        'GroupControl13
        '
        Me.GroupControl13.Appearance.BackColor = CType(resources.GetObject("GroupControl13.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl13.Appearance.BorderColor = CType(resources.GetObject("GroupControl13.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl13.Appearance.GradientMode = CType(resources.GetObject("GroupControl13.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl13.Appearance.Options.UseBackColor = True
        Me.GroupControl13.Appearance.Options.UseBorderColor = True
        Me.GroupControl13.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl13.Controls.Add(Me.Label7)
        Me.GroupControl13.Controls.Add(Me.PictureBox53)
        Me.GroupControl13.Controls.Add(Me.PictureBox29)
        Me.GroupControl13.Controls.Add(Me.HLETelemetriaClassificacao)
        Me.GroupControl13.Controls.Add(Me.PictureBox54)
        Me.GroupControl13.Controls.Add(Me.PictureBox56)
        Me.GroupControl13.Controls.Add(Me.HLETelemetria)
        Me.GroupControl13.Controls.Add(Me.HLETelemetriaComparativo)
        Me.GroupControl13.Controls.Add(Me.HLETelemetriaPeso)
        Me.GroupControl13.Controls.Add(Me.PictureBox55)
        resources.ApplyResources(Me.GroupControl13, "GroupControl13")
        Me.GroupControl13.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl13.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl13.Name = "GroupControl13"
        Me.GroupControl13.ShowCaption = False
        '
        'PictureBox29
        '
        Me.PictureBox29.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox29, "PictureBox29")
        Me.PictureBox29.Name = "PictureBox29"
        Me.PictureBox29.TabStop = False
        '
        'PictureBox53
        '
        Me.PictureBox53.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox53.Image = My.Resources.Resources.menu_telemetria
        resources.ApplyResources(Me.PictureBox53, "PictureBox53")
        Me.PictureBox53.Name = "PictureBox53"
        Me.PictureBox53.TabStop = False
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.ForeColor = System.Drawing.Color.LightSalmon
        Me.Label7.Name = "Label7"
        '
        'HLETelemetriaClassificacao
        '
        resources.ApplyResources(Me.HLETelemetriaClassificacao, "HLETelemetriaClassificacao")
        Me.HLETelemetriaClassificacao.Name = "HLETelemetriaClassificacao"
        Me.HLETelemetriaClassificacao.Properties.Appearance.BackColor = CType(resources.GetObject("HLETelemetriaClassificacao.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLETelemetriaClassificacao.Properties.Appearance.Font = CType(resources.GetObject("HLETelemetriaClassificacao.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLETelemetriaClassificacao.Properties.Appearance.ForeColor = CType(resources.GetObject("HLETelemetriaClassificacao.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLETelemetriaClassificacao.Properties.Appearance.Options.UseBackColor = True
        Me.HLETelemetriaClassificacao.Properties.Appearance.Options.UseFont = True
        Me.HLETelemetriaClassificacao.Properties.Appearance.Options.UseForeColor = True
        Me.HLETelemetriaClassificacao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLETelemetriaClassificacao.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox54
        '
        Me.PictureBox54.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox54, "PictureBox54")
        Me.PictureBox54.Name = "PictureBox54"
        Me.PictureBox54.TabStop = False
        '
        'PictureBox56
        '
        Me.PictureBox56.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox56, "PictureBox56")
        Me.PictureBox56.Name = "PictureBox56"
        Me.PictureBox56.TabStop = False
        '
        'HLETelemetria
        '
        resources.ApplyResources(Me.HLETelemetria, "HLETelemetria")
        Me.HLETelemetria.Name = "HLETelemetria"
        Me.HLETelemetria.Properties.Appearance.BackColor = CType(resources.GetObject("HLETelemetria.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLETelemetria.Properties.Appearance.Font = CType(resources.GetObject("HLETelemetria.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLETelemetria.Properties.Appearance.ForeColor = CType(resources.GetObject("HLETelemetria.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLETelemetria.Properties.Appearance.Options.UseBackColor = True
        Me.HLETelemetria.Properties.Appearance.Options.UseFont = True
        Me.HLETelemetria.Properties.Appearance.Options.UseForeColor = True
        Me.HLETelemetria.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLETelemetria.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLETelemetriaComparativo
        '
        resources.ApplyResources(Me.HLETelemetriaComparativo, "HLETelemetriaComparativo")
        Me.HLETelemetriaComparativo.Name = "HLETelemetriaComparativo"
        Me.HLETelemetriaComparativo.Properties.Appearance.BackColor = CType(resources.GetObject("HLETelemetriaComparativo.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLETelemetriaComparativo.Properties.Appearance.Font = CType(resources.GetObject("HLETelemetriaComparativo.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLETelemetriaComparativo.Properties.Appearance.ForeColor = CType(resources.GetObject("HLETelemetriaComparativo.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLETelemetriaComparativo.Properties.Appearance.Options.UseBackColor = True
        Me.HLETelemetriaComparativo.Properties.Appearance.Options.UseFont = True
        Me.HLETelemetriaComparativo.Properties.Appearance.Options.UseForeColor = True
        Me.HLETelemetriaComparativo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLETelemetriaComparativo.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLETelemetriaPeso
        '
        resources.ApplyResources(Me.HLETelemetriaPeso, "HLETelemetriaPeso")
        Me.HLETelemetriaPeso.Name = "HLETelemetriaPeso"
        Me.HLETelemetriaPeso.Properties.Appearance.BackColor = CType(resources.GetObject("HLETelemetriaPeso.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLETelemetriaPeso.Properties.Appearance.Font = CType(resources.GetObject("HLETelemetriaPeso.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLETelemetriaPeso.Properties.Appearance.ForeColor = CType(resources.GetObject("HLETelemetriaPeso.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLETelemetriaPeso.Properties.Appearance.Options.UseBackColor = True
        Me.HLETelemetriaPeso.Properties.Appearance.Options.UseFont = True
        Me.HLETelemetriaPeso.Properties.Appearance.Options.UseForeColor = True
        Me.HLETelemetriaPeso.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLETelemetriaPeso.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox55
        '
        Me.PictureBox55.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox55, "PictureBox55")
        Me.PictureBox55.Name = "PictureBox55"
        Me.PictureBox55.TabStop = False
        '
        'GroupControl9
        '
        Me.GroupControl9.Appearance.BackColor = CType(resources.GetObject("GroupControl9.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl9.Appearance.BorderColor = CType(resources.GetObject("GroupControl9.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl9.Appearance.GradientMode = CType(resources.GetObject("GroupControl9.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl9.Appearance.Options.UseBackColor = True
        Me.GroupControl9.Appearance.Options.UseBorderColor = True
        Me.GroupControl9.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl9.Controls.Add(Me.Label10)
        Me.GroupControl9.Controls.Add(Me.PictureBox16)
        Me.GroupControl9.Controls.Add(Me.HLEUnidadesTransfer)
        Me.GroupControl9.Controls.Add(Me.PictureBox43)
        Me.GroupControl9.Controls.Add(Me.PictureBox42)
        Me.GroupControl9.Controls.Add(Me.HLEUnidadesCadastrar)
        Me.GroupControl9.Controls.Add(Me.HLEAtribEquipamentos)
        Me.GroupControl9.Controls.Add(Me.PictureBox52)
        Me.GroupControl9.Controls.Add(Me.PictureBox18)
        Me.GroupControl9.Controls.Add(Me.HLEUnidadesConfig)
        Me.GroupControl9.Controls.Add(Me.HLEUnidadesLista)
        Me.GroupControl9.Controls.Add(Me.PictureBox17)
        resources.ApplyResources(Me.GroupControl9, "GroupControl9")
        Me.GroupControl9.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl9.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl9.Name = "GroupControl9"
        Me.GroupControl9.ShowCaption = False
        '
        'HLEUnidadesTransfer
        '
        resources.ApplyResources(Me.HLEUnidadesTransfer, "HLEUnidadesTransfer")
        Me.HLEUnidadesTransfer.Name = "HLEUnidadesTransfer"
        Me.HLEUnidadesTransfer.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUnidadesTransfer.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUnidadesTransfer.Properties.Appearance.Font = CType(resources.GetObject("HLEUnidadesTransfer.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUnidadesTransfer.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUnidadesTransfer.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUnidadesTransfer.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUnidadesTransfer.Properties.Appearance.Options.UseFont = True
        Me.HLEUnidadesTransfer.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUnidadesTransfer.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUnidadesTransfer.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox43
        '
        Me.PictureBox43.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox43, "PictureBox43")
        Me.PictureBox43.Name = "PictureBox43"
        Me.PictureBox43.TabStop = False
        '
        'PictureBox42
        '
        Me.PictureBox42.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox42, "PictureBox42")
        Me.PictureBox42.Name = "PictureBox42"
        Me.PictureBox42.TabStop = False
        '
        'HLEUnidadesCadastrar
        '
        resources.ApplyResources(Me.HLEUnidadesCadastrar, "HLEUnidadesCadastrar")
        Me.HLEUnidadesCadastrar.Name = "HLEUnidadesCadastrar"
        Me.HLEUnidadesCadastrar.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUnidadesCadastrar.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUnidadesCadastrar.Properties.Appearance.Font = CType(resources.GetObject("HLEUnidadesCadastrar.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUnidadesCadastrar.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUnidadesCadastrar.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUnidadesCadastrar.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUnidadesCadastrar.Properties.Appearance.Options.UseFont = True
        Me.HLEUnidadesCadastrar.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUnidadesCadastrar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUnidadesCadastrar.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEAtribEquipamentos
        '
        resources.ApplyResources(Me.HLEAtribEquipamentos, "HLEAtribEquipamentos")
        Me.HLEAtribEquipamentos.Name = "HLEAtribEquipamentos"
        Me.HLEAtribEquipamentos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEAtribEquipamentos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEAtribEquipamentos.Properties.Appearance.Font = CType(resources.GetObject("HLEAtribEquipamentos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEAtribEquipamentos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEAtribEquipamentos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEAtribEquipamentos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEAtribEquipamentos.Properties.Appearance.Options.UseFont = True
        Me.HLEAtribEquipamentos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEAtribEquipamentos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEAtribEquipamentos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox16
        '
        Me.PictureBox16.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox16.Image = My.Resources.Resources.menu_equipamentos
        resources.ApplyResources(Me.PictureBox16, "PictureBox16")
        Me.PictureBox16.Name = "PictureBox16"
        Me.PictureBox16.TabStop = False
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.BackColor = System.Drawing.Color.Transparent
        Me.Label10.ForeColor = System.Drawing.Color.Khaki
        Me.Label10.Name = "Label10"
        '
        'PictureBox52
        '
        Me.PictureBox52.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox52, "PictureBox52")
        Me.PictureBox52.Name = "PictureBox52"
        Me.PictureBox52.TabStop = False
        '
        'PictureBox18
        '
        Me.PictureBox18.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox18, "PictureBox18")
        Me.PictureBox18.Name = "PictureBox18"
        Me.PictureBox18.TabStop = False
        '
        'HLEUnidadesConfig
        '
        resources.ApplyResources(Me.HLEUnidadesConfig, "HLEUnidadesConfig")
        Me.HLEUnidadesConfig.Name = "HLEUnidadesConfig"
        Me.HLEUnidadesConfig.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUnidadesConfig.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUnidadesConfig.Properties.Appearance.Font = CType(resources.GetObject("HLEUnidadesConfig.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUnidadesConfig.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUnidadesConfig.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUnidadesConfig.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUnidadesConfig.Properties.Appearance.Options.UseFont = True
        Me.HLEUnidadesConfig.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUnidadesConfig.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUnidadesConfig.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'HLEUnidadesLista
        '
        resources.ApplyResources(Me.HLEUnidadesLista, "HLEUnidadesLista")
        Me.HLEUnidadesLista.Name = "HLEUnidadesLista"
        Me.HLEUnidadesLista.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUnidadesLista.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUnidadesLista.Properties.Appearance.Font = CType(resources.GetObject("HLEUnidadesLista.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUnidadesLista.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUnidadesLista.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUnidadesLista.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUnidadesLista.Properties.Appearance.Options.UseFont = True
        Me.HLEUnidadesLista.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUnidadesLista.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUnidadesLista.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox17
        '
        Me.PictureBox17.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox17, "PictureBox17")
        Me.PictureBox17.Name = "PictureBox17"
        Me.PictureBox17.TabStop = False
        '
        'GroupControl7
        '
        Me.GroupControl7.Appearance.BackColor = CType(resources.GetObject("GroupControl7.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl7.Appearance.BorderColor = CType(resources.GetObject("GroupControl7.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl7.Appearance.GradientMode = CType(resources.GetObject("GroupControl7.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl7.Appearance.Options.UseBackColor = True
        Me.GroupControl7.Appearance.Options.UseBorderColor = True
        Me.GroupControl7.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl7.Controls.Add(Me.Label2)
        Me.GroupControl7.Controls.Add(Me.PictureBox40)
        Me.GroupControl7.Controls.Add(Me.HLEMotoristasCadastro)
        Me.GroupControl7.Controls.Add(Me.PictureBox10)
        Me.GroupControl7.Controls.Add(Me.PictureBox11)
        Me.GroupControl7.Controls.Add(Me.HLEMotoristasLista)
        resources.ApplyResources(Me.GroupControl7, "GroupControl7")
        Me.GroupControl7.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl7.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl7.Name = "GroupControl7"
        Me.GroupControl7.ShowCaption = False
        '
        'HLEMotoristasCadastro
        '
        resources.ApplyResources(Me.HLEMotoristasCadastro, "HLEMotoristasCadastro")
        Me.HLEMotoristasCadastro.Name = "HLEMotoristasCadastro"
        Me.HLEMotoristasCadastro.Properties.Appearance.BackColor = CType(resources.GetObject("HLEMotoristasCadastro.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEMotoristasCadastro.Properties.Appearance.Font = CType(resources.GetObject("HLEMotoristasCadastro.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEMotoristasCadastro.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEMotoristasCadastro.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEMotoristasCadastro.Properties.Appearance.Options.UseBackColor = True
        Me.HLEMotoristasCadastro.Properties.Appearance.Options.UseFont = True
        Me.HLEMotoristasCadastro.Properties.Appearance.Options.UseForeColor = True
        Me.HLEMotoristasCadastro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEMotoristasCadastro.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox40
        '
        Me.PictureBox40.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox40.Image = My.Resources.Resources.menu_motoristas
        resources.ApplyResources(Me.PictureBox40, "PictureBox40")
        Me.PictureBox40.Name = "PictureBox40"
        Me.PictureBox40.TabStop = False
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.ForeColor = System.Drawing.Color.Khaki
        Me.Label2.Name = "Label2"
        '
        'PictureBox10
        '
        Me.PictureBox10.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox10, "PictureBox10")
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox11, "PictureBox11")
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.TabStop = False
        '
        'HLEMotoristasLista
        '
        resources.ApplyResources(Me.HLEMotoristasLista, "HLEMotoristasLista")
        Me.HLEMotoristasLista.Name = "HLEMotoristasLista"
        Me.HLEMotoristasLista.Properties.Appearance.BackColor = CType(resources.GetObject("HLEMotoristasLista.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEMotoristasLista.Properties.Appearance.Font = CType(resources.GetObject("HLEMotoristasLista.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEMotoristasLista.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEMotoristasLista.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEMotoristasLista.Properties.Appearance.Options.UseBackColor = True
        Me.HLEMotoristasLista.Properties.Appearance.Options.UseFont = True
        Me.HLEMotoristasLista.Properties.Appearance.Options.UseForeColor = True
        Me.HLEMotoristasLista.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEMotoristasLista.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'GroupControl5
        '
        Me.GroupControl5.Appearance.BackColor = CType(resources.GetObject("GroupControl5.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl5.Appearance.BorderColor = CType(resources.GetObject("GroupControl5.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl5.Appearance.GradientMode = CType(resources.GetObject("GroupControl5.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl5.Appearance.Options.UseBackColor = True
        Me.GroupControl5.Appearance.Options.UseBorderColor = True
        Me.GroupControl5.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl5.Controls.Add(Me.Label1)
        Me.GroupControl5.Controls.Add(Me.PictureBox37)
        Me.GroupControl5.Controls.Add(Me.HLEUsuarios)
        Me.GroupControl5.Controls.Add(Me.PictureBox14)
        Me.GroupControl5.Controls.Add(Me.HLEGrupos)
        Me.GroupControl5.Controls.Add(Me.PictureBox13)
        resources.ApplyResources(Me.GroupControl5, "GroupControl5")
        Me.GroupControl5.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl5.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl5.Name = "GroupControl5"
        Me.GroupControl5.ShowCaption = False
        '
        'PictureBox37
        '
        Me.PictureBox37.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox37.Image = My.Resources.Resources.menu_usuarios
        resources.ApplyResources(Me.PictureBox37, "PictureBox37")
        Me.PictureBox37.Name = "PictureBox37"
        Me.PictureBox37.TabStop = False
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.ForeColor = System.Drawing.Color.Khaki
        Me.Label1.Name = "Label1"
        '
        'HLEUsuarios
        '
        resources.ApplyResources(Me.HLEUsuarios, "HLEUsuarios")
        Me.HLEUsuarios.Name = "HLEUsuarios"
        Me.HLEUsuarios.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUsuarios.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUsuarios.Properties.Appearance.Font = CType(resources.GetObject("HLEUsuarios.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUsuarios.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUsuarios.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUsuarios.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUsuarios.Properties.Appearance.Options.UseFont = True
        Me.HLEUsuarios.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUsuarios.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUsuarios.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox14
        '
        Me.PictureBox14.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'HLEGrupos
        '
        resources.ApplyResources(Me.HLEGrupos, "HLEGrupos")
        Me.HLEGrupos.Name = "HLEGrupos"
        Me.HLEGrupos.Properties.Appearance.BackColor = CType(resources.GetObject("HLEGrupos.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEGrupos.Properties.Appearance.Font = CType(resources.GetObject("HLEGrupos.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEGrupos.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEGrupos.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEGrupos.Properties.Appearance.Options.UseBackColor = True
        Me.HLEGrupos.Properties.Appearance.Options.UseFont = True
        Me.HLEGrupos.Properties.Appearance.Options.UseForeColor = True
        Me.HLEGrupos.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEGrupos.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox13
        '
        Me.PictureBox13.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'GroupControl3
        '
        Me.GroupControl3.Appearance.BackColor = CType(resources.GetObject("GroupControl3.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl3.Appearance.BorderColor = CType(resources.GetObject("GroupControl3.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl3.Appearance.GradientMode = CType(resources.GetObject("GroupControl3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl3.Appearance.Options.UseBackColor = True
        Me.GroupControl3.Appearance.Options.UseBorderColor = True
        Me.GroupControl3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl3.Controls.Add(Me.Label5)
        Me.GroupControl3.Controls.Add(Me.Label11)
        Me.GroupControl3.Controls.Add(Me.PictureBox28)
        Me.GroupControl3.Controls.Add(Me.PictureBox51)
        Me.GroupControl3.Controls.Add(Me.HLEGerenciarLocalidades)
        Me.GroupControl3.Controls.Add(Me.PictureBox50)
        Me.GroupControl3.Controls.Add(Me.HLEGerenciarConfig)
        Me.GroupControl3.Controls.Add(Me.PictureBox47)
        Me.GroupControl3.Controls.Add(Me.HLEGerenciarDominios)
        Me.GroupControl3.Controls.Add(Me.PictureBox19)
        Me.GroupControl3.Controls.Add(Me.HLETrocarUsuario)
        Me.GroupControl3.Controls.Add(Me.PictureBox21)
        Me.GroupControl3.Controls.Add(Me.HLEAtualizar)
        resources.ApplyResources(Me.GroupControl3, "GroupControl3")
        Me.GroupControl3.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl3.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl3.Name = "GroupControl3"
        Me.GroupControl3.ShowCaption = False
        '
        'PictureBox51
        '
        Me.PictureBox51.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox51, "PictureBox51")
        Me.PictureBox51.Name = "PictureBox51"
        Me.PictureBox51.TabStop = False
        '
        'HLEGerenciarLocalidades
        '
        resources.ApplyResources(Me.HLEGerenciarLocalidades, "HLEGerenciarLocalidades")
        Me.HLEGerenciarLocalidades.Name = "HLEGerenciarLocalidades"
        Me.HLEGerenciarLocalidades.Properties.Appearance.BackColor = CType(resources.GetObject("HLEGerenciarLocalidades.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEGerenciarLocalidades.Properties.Appearance.Font = CType(resources.GetObject("HLEGerenciarLocalidades.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEGerenciarLocalidades.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEGerenciarLocalidades.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEGerenciarLocalidades.Properties.Appearance.Options.UseBackColor = True
        Me.HLEGerenciarLocalidades.Properties.Appearance.Options.UseFont = True
        Me.HLEGerenciarLocalidades.Properties.Appearance.Options.UseForeColor = True
        Me.HLEGerenciarLocalidades.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEGerenciarLocalidades.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox50
        '
        Me.PictureBox50.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox50, "PictureBox50")
        Me.PictureBox50.Name = "PictureBox50"
        Me.PictureBox50.TabStop = False
        '
        'HLEGerenciarConfig
        '
        resources.ApplyResources(Me.HLEGerenciarConfig, "HLEGerenciarConfig")
        Me.HLEGerenciarConfig.Name = "HLEGerenciarConfig"
        Me.HLEGerenciarConfig.Properties.Appearance.BackColor = CType(resources.GetObject("HLEGerenciarConfig.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEGerenciarConfig.Properties.Appearance.Font = CType(resources.GetObject("HLEGerenciarConfig.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEGerenciarConfig.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEGerenciarConfig.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEGerenciarConfig.Properties.Appearance.Options.UseBackColor = True
        Me.HLEGerenciarConfig.Properties.Appearance.Options.UseFont = True
        Me.HLEGerenciarConfig.Properties.Appearance.Options.UseForeColor = True
        Me.HLEGerenciarConfig.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEGerenciarConfig.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox47
        '
        Me.PictureBox47.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox47, "PictureBox47")
        Me.PictureBox47.Name = "PictureBox47"
        Me.PictureBox47.TabStop = False
        '
        'HLEGerenciarDominios
        '
        resources.ApplyResources(Me.HLEGerenciarDominios, "HLEGerenciarDominios")
        Me.HLEGerenciarDominios.Name = "HLEGerenciarDominios"
        Me.HLEGerenciarDominios.Properties.Appearance.BackColor = CType(resources.GetObject("HLEGerenciarDominios.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEGerenciarDominios.Properties.Appearance.Font = CType(resources.GetObject("HLEGerenciarDominios.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEGerenciarDominios.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEGerenciarDominios.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEGerenciarDominios.Properties.Appearance.Options.UseBackColor = True
        Me.HLEGerenciarDominios.Properties.Appearance.Options.UseFont = True
        Me.HLEGerenciarDominios.Properties.Appearance.Options.UseForeColor = True
        Me.HLEGerenciarDominios.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEGerenciarDominios.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox19
        '
        Me.PictureBox19.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox19, "PictureBox19")
        Me.PictureBox19.Name = "PictureBox19"
        Me.PictureBox19.TabStop = False
        '
        'PictureBox28
        '
        Me.PictureBox28.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox28.Image = My.Resources.Resources.menu_gerenciar
        resources.ApplyResources(Me.PictureBox28, "PictureBox28")
        Me.PictureBox28.Name = "PictureBox28"
        Me.PictureBox28.TabStop = False
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.ForeColor = System.Drawing.Color.CadetBlue
        Me.Label11.Name = "Label11"
        '
        'HLETrocarUsuario
        '
        resources.ApplyResources(Me.HLETrocarUsuario, "HLETrocarUsuario")
        Me.HLETrocarUsuario.Name = "HLETrocarUsuario"
        Me.HLETrocarUsuario.Properties.Appearance.BackColor = CType(resources.GetObject("HLETrocarUsuario.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLETrocarUsuario.Properties.Appearance.Font = CType(resources.GetObject("HLETrocarUsuario.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLETrocarUsuario.Properties.Appearance.ForeColor = CType(resources.GetObject("HLETrocarUsuario.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLETrocarUsuario.Properties.Appearance.Options.UseBackColor = True
        Me.HLETrocarUsuario.Properties.Appearance.Options.UseFont = True
        Me.HLETrocarUsuario.Properties.Appearance.Options.UseForeColor = True
        Me.HLETrocarUsuario.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLETrocarUsuario.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox21
        '
        Me.PictureBox21.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox21, "PictureBox21")
        Me.PictureBox21.Name = "PictureBox21"
        Me.PictureBox21.TabStop = False
        '
        'HLEAtualizar
        '
        resources.ApplyResources(Me.HLEAtualizar, "HLEAtualizar")
        Me.HLEAtualizar.Name = "HLEAtualizar"
        Me.HLEAtualizar.Properties.Appearance.BackColor = CType(resources.GetObject("HLEAtualizar.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEAtualizar.Properties.Appearance.Font = CType(resources.GetObject("HLEAtualizar.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEAtualizar.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEAtualizar.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEAtualizar.Properties.Appearance.Options.UseBackColor = True
        Me.HLEAtualizar.Properties.Appearance.Options.UseFont = True
        Me.HLEAtualizar.Properties.Appearance.Options.UseForeColor = True
        Me.HLEAtualizar.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEAtualizar.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.BackColor = CType(resources.GetObject("GroupControl2.Appearance.BackColor"), System.Drawing.Color)
        Me.GroupControl2.Appearance.BorderColor = CType(resources.GetObject("GroupControl2.Appearance.BorderColor"), System.Drawing.Color)
        Me.GroupControl2.Appearance.GradientMode = CType(resources.GetObject("GroupControl2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GroupControl2.Appearance.Options.UseBackColor = True
        Me.GroupControl2.Appearance.Options.UseBorderColor = True
        Me.GroupControl2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GroupControl2.Controls.Add(Me.Label9)
        Me.GroupControl2.Controls.Add(Me.PictureBox30)
        Me.GroupControl2.Controls.Add(Me.HLEContas)
        Me.GroupControl2.Controls.Add(Me.HLEVeiculosCadastro)
        Me.GroupControl2.Controls.Add(Me.PictureBox22)
        Me.GroupControl2.Controls.Add(Me.PictureBox15)
        Me.GroupControl2.Controls.Add(Me.HLEUnidadesDaConta)
        Me.GroupControl2.Controls.Add(Me.PictureBox9)
        Me.GroupControl2.Controls.Add(Me.HLEVeiculosLista)
        Me.GroupControl2.Controls.Add(Me.PictureBox12)
        resources.ApplyResources(Me.GroupControl2, "GroupControl2")
        Me.GroupControl2.LookAndFeel.UseDefaultLookAndFeel = False
        Me.GroupControl2.LookAndFeel.UseWindowsXPTheme = True
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.ShowCaption = False
        '
        'HLEContas
        '
        resources.ApplyResources(Me.HLEContas, "HLEContas")
        Me.HLEContas.Name = "HLEContas"
        Me.HLEContas.Properties.Appearance.BackColor = CType(resources.GetObject("HLEContas.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEContas.Properties.Appearance.Font = CType(resources.GetObject("HLEContas.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEContas.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEContas.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEContas.Properties.Appearance.Options.UseBackColor = True
        Me.HLEContas.Properties.Appearance.Options.UseFont = True
        Me.HLEContas.Properties.Appearance.Options.UseForeColor = True
        Me.HLEContas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEContas.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox30
        '
        Me.PictureBox30.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox30.Image = My.Resources.Resources.menu_veiculos
        resources.ApplyResources(Me.PictureBox30, "PictureBox30")
        Me.PictureBox30.Name = "PictureBox30"
        Me.PictureBox30.TabStop = False
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.BackColor = System.Drawing.Color.Transparent
        Me.Label9.ForeColor = System.Drawing.Color.Khaki
        Me.Label9.Name = "Label9"
        '
        'HLEVeiculosCadastro
        '
        resources.ApplyResources(Me.HLEVeiculosCadastro, "HLEVeiculosCadastro")
        Me.HLEVeiculosCadastro.Name = "HLEVeiculosCadastro"
        Me.HLEVeiculosCadastro.Properties.Appearance.BackColor = CType(resources.GetObject("HLEVeiculosCadastro.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEVeiculosCadastro.Properties.Appearance.Font = CType(resources.GetObject("HLEVeiculosCadastro.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEVeiculosCadastro.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEVeiculosCadastro.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEVeiculosCadastro.Properties.Appearance.Options.UseBackColor = True
        Me.HLEVeiculosCadastro.Properties.Appearance.Options.UseFont = True
        Me.HLEVeiculosCadastro.Properties.Appearance.Options.UseForeColor = True
        Me.HLEVeiculosCadastro.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEVeiculosCadastro.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox22
        '
        Me.PictureBox22.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox22, "PictureBox22")
        Me.PictureBox22.Name = "PictureBox22"
        Me.PictureBox22.TabStop = False
        '
        'PictureBox15
        '
        Me.PictureBox15.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'HLEUnidadesDaConta
        '
        resources.ApplyResources(Me.HLEUnidadesDaConta, "HLEUnidadesDaConta")
        Me.HLEUnidadesDaConta.Name = "HLEUnidadesDaConta"
        Me.HLEUnidadesDaConta.Properties.Appearance.BackColor = CType(resources.GetObject("HLEUnidadesDaConta.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEUnidadesDaConta.Properties.Appearance.Font = CType(resources.GetObject("HLEUnidadesDaConta.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEUnidadesDaConta.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEUnidadesDaConta.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEUnidadesDaConta.Properties.Appearance.Options.UseBackColor = True
        Me.HLEUnidadesDaConta.Properties.Appearance.Options.UseFont = True
        Me.HLEUnidadesDaConta.Properties.Appearance.Options.UseForeColor = True
        Me.HLEUnidadesDaConta.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEUnidadesDaConta.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox9
        '
        Me.PictureBox9.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'HLEVeiculosLista
        '
        resources.ApplyResources(Me.HLEVeiculosLista, "HLEVeiculosLista")
        Me.HLEVeiculosLista.Name = "HLEVeiculosLista"
        Me.HLEVeiculosLista.Properties.Appearance.BackColor = CType(resources.GetObject("HLEVeiculosLista.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.HLEVeiculosLista.Properties.Appearance.Font = CType(resources.GetObject("HLEVeiculosLista.Properties.Appearance.Font"), System.Drawing.Font)
        Me.HLEVeiculosLista.Properties.Appearance.ForeColor = CType(resources.GetObject("HLEVeiculosLista.Properties.Appearance.ForeColor"), System.Drawing.Color)
        Me.HLEVeiculosLista.Properties.Appearance.Options.UseBackColor = True
        Me.HLEVeiculosLista.Properties.Appearance.Options.UseFont = True
        Me.HLEVeiculosLista.Properties.Appearance.Options.UseForeColor = True
        Me.HLEVeiculosLista.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.HLEVeiculosLista.Properties.LinkColor = System.Drawing.Color.LightSteelBlue
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.PictureBox12, "PictureBox12")
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.TabStop = False
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(64, Byte), Integer))
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'FrmZoombie
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(29, Byte), Integer))
        Me.Controls.Add(Me.MenuPanel)
        Me.Name = "FrmZoombie"
        Me.MenuPanel.ResumeLayout(False)
        CType(Me.GroupControl11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl11.ResumeLayout(False)
        Me.GroupControl11.PerformLayout()
        CType(Me.PictureBox58, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEQuilometragem.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLECronogramaEstatistica.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLECronogramaRelatorios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl19, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl19.ResumeLayout(False)
        Me.GroupControl19.PerformLayout()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl12.ResumeLayout(False)
        Me.GroupControl12.PerformLayout()
        CType(Me.PictureBox38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLELogisticaDistancia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEReferencias.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLELogisticaPerfilVelocidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLECronogramaLogistico.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLELogisticaTempoParada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLERotas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLELogisticaPercurso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLERanking.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLERotasControle.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl15, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl15.ResumeLayout(False)
        Me.GroupControl15.PerformLayout()
        CType(Me.GroupControl18, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl18.ResumeLayout(False)
        Me.GroupControl18.PerformLayout()
        CType(Me.GroupControl17, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl17.ResumeLayout(False)
        Me.GroupControl17.PerformLayout()
        CType(Me.PictureBox49, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox57, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEListaAlertas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl16, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl16.ResumeLayout(False)
        Me.GroupControl16.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEListaPosicoes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEAtribuicoes.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEMonitoramentoRegiao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEListaComandos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEPersonalizacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEListaEventos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox44, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEListaMensagens.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEMonitoramento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEVideo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEMensagens.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEComandos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEEventos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLERastreamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEAlertas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEReplay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl13, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl13.ResumeLayout(False)
        Me.GroupControl13.PerformLayout()
        CType(Me.PictureBox29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox53, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLETelemetriaClassificacao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox54, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox56, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLETelemetria.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLETelemetriaComparativo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLETelemetriaPeso.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox55, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl9, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl9.ResumeLayout(False)
        Me.GroupControl9.PerformLayout()
        CType(Me.HLEUnidadesTransfer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEUnidadesCadastrar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEAtribEquipamentos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox52, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEUnidadesConfig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEUnidadesLista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl7.ResumeLayout(False)
        Me.GroupControl7.PerformLayout()
        CType(Me.HLEMotoristasCadastro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEMotoristasLista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl5.ResumeLayout(False)
        Me.GroupControl5.PerformLayout()
        CType(Me.PictureBox37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEUsuarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEGrupos.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl3.ResumeLayout(False)
        Me.GroupControl3.PerformLayout()
        CType(Me.PictureBox51, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEGerenciarLocalidades.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox50, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEGerenciarConfig.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEGerenciarDominios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLETrocarUsuario.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEAtualizar.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        CType(Me.HLEContas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEVeiculosCadastro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEUnidadesDaConta.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HLEVeiculosLista.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
