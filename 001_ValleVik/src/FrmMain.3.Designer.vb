Partial Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents MensagensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MonitoramentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RastreamentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplayToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents VideoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptAcoesDosUsuarios As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ViagensToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RptAlertasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptComandosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptEventosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptMensagensDeTextoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptPosicoesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptLiberacoesToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptMacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LogisticaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents QuilometragemToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ControleDeRotasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CronogramaLogisticoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CronogramaLogísticoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EstatísticasDeCronogramasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ExcluirMultiplosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents JustificativasDeAtrasoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PontosDeReferenciaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RotasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents UnidadesMaisProximasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MapaFixoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MacrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RptAnaliseDePercursoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptDistanciaPercorridaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptPerfilDeVelocidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RptTempoDeParadaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RelatoriosDeCronogramaLogisticoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents StatusStrip1 As System.Windows.Forms.StatusStrip
    Friend WithEvents SystemPanel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents WindowPanel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents DateTimePanel As System.Windows.Forms.ToolStripStatusLabel
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents PopUpWindowToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents XtraTabbedMdiManager1 As DevExpress.XtraTabbedMdi.XtraTabbedMdiManager
    Friend WithEvents CustomPanelAlertas As CustomPanel
End Class
