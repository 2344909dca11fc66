Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents TimerDateTime As System.Windows.Forms.Timer
    Friend WithEvents MDIMenuStrip As System.Windows.Forms.MenuStrip
    Friend WithEvents SairToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GerenciarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtualizarToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracoesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TcpMonitorToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TrocarUsuarioToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LocalidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UsuariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeGruposToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeUsuariosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents HistoricoDeAcoesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MotoristasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeMotoristasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListaDeMotoristasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastrosAuxiliaresToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MarcasDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ModelosDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CoresDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDeCombustiveisToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TiposDePlacasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListaDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConfiguracaoDeUnidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ListaDeUnidadesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtribuiçõesDeEquipamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControleToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlertasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AtribuiçõesDeMonitoramentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AutorizacoesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ComandosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PersonalizacaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EventosToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents EventosRegiaoToolStripMenuItem As ToolStripMenuItem
End Class
