<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FrmZoombie
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents MenuPanel As System.Windows.Forms.Panel
    Friend WithEvents GroupControl11 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEQuilometragem As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents HLECronogramaEstatistica As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLECronogramaRelatorios As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents GroupControl19 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox41 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl12 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox38 As System.Windows.Forms.PictureBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PictureBox34 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox33 As System.Windows.Forms.PictureBox
    Friend WithEvents HLELogisticaDistancia As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEReferencias As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox35 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox32 As System.Windows.Forms.PictureBox
    Friend WithEvents HLELogisticaPerfilVelocidade As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLECronogramaLogistico As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox36 As System.Windows.Forms.PictureBox
    Friend WithEvents HLELogisticaTempoParada As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLERotas As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLELogisticaPercurso As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents HLERanking As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLERotasControle As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox31 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl15 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl18 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupControl17 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox49 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox57 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox48 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEListaAlertas As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents GroupControl16 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents HLEListaPosicoes As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEAtribuicoes As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox46 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEMonitoramentoRegiao As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEListaComandos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEPersonalizacao As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox45 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox25 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEListaEventos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox20 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox44 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEListaMensagens As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEMonitoramento As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEVideo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox24 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEMensagens As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEComandos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox23 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEEventos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLERastreamento As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox26 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEAlertas As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox27 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEReplay As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox29 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents HLETelemetriaClassificacao As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox54 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox56 As System.Windows.Forms.PictureBox
    Friend WithEvents HLETelemetria As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLETelemetriaComparativo As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLETelemetriaPeso As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox55 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents HLEUnidadesTransfer As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEUnidadesCadastrar As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEAtribEquipamentos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox52 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox18 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEUnidadesConfig As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HLEUnidadesLista As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox17 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents HLEMotoristasCadastro As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEMotoristasLista As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents HLEUsuarios As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGrupos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox13 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarLocalidades As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarConfig As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarDominios As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox19 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HLETrocarUsuario As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox21 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEAtualizar As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents HLEContas As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents HLEVeiculosCadastro As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox22 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox15 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEUnidadesDaConta As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEVeiculosLista As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
End Class
