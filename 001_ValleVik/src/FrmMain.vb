' Declares the controls of the main window, which derives from the DevExpress XtraForm class, as
' Friend WithEvents fields. WithEvents lets methods with Handles clauses on this partial class
' receive the controls' events, and Friend lets other code in the same assembly reach them. The
' fields stay Nothing until something creates and assigns the controls.
Imports DevExpress.XtraEditors
Imports System.Resources
Imports System.ServiceModel
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' These three panels are plain WinForms containers. Replacing a field with a different type
    ''' drops any Handles clause that names an event the new type lacks.
    ''' </summary>
    Friend WithEvents PanelTop As System.Windows.Forms.Panel
    Friend WithEvents PanelBottom As System.Windows.Forms.Panel
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link text is clicked, which sets it apart from the
    ''' plain title label declared below.
    ''' </summary>
    Friend WithEvents LblAlerta As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Each ToolStripMenuItem raises Click when chosen and can hold child items, so these fields
    ''' can form nested menus.
    ''' </summary>
    Friend WithEvents MonitoramentoRegiaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelemetriaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelemetriaHistoricoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelemetriaComparativoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelemetriaPesoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TelemetriaLimitesDeClassificacaoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CadastroDeEquipamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents TransferênciaDeEquipamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents DomíniosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AbastecimentoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConsumoToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    ''' <summary>
    ''' Separators only draw a divider line between menu items and raise no command events of their
    ''' own.
    ''' </summary>
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents RptParametrosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LabelTitle As System.Windows.Forms.Label
    Friend WithEvents PanelRight As System.Windows.Forms.Panel
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    ''' <summary>
    ''' These generically numbered items work like the named menu items; any handler bound to one
    ''' must use the name exactly as it stands.
    ''' </summary>
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents VeículosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents EquipamentosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem7 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem8 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ContasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GruposDeVeiculosToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CercasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Not declared WithEvents, so no Handles clause can bind to this window's events. It is
    ''' Private and starts as Nothing until code in this class assigns it.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

End Class
