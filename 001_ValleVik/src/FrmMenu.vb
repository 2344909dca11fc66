' Defines the menu form as a DevExpress XtraForm whose child controls (picture boxes, group
' panels, labels and hyperlink editors) are held as fields and built by InitializeComponent, the
' Windows Forms designer routine in this partial class. It also exposes a FormRequest event for
' outside listeners and keeps a private reference to a status window. The constructor's only job
' is to run InitializeComponent so that every control field holds a live instance before the form
' is shown or touched.
Imports System.ServiceModel
Imports System.ServiceModel.Description
Imports DevExpress.XtraEditors
Imports DevExpress.Utils
Imports DevExpress.XtraBars.Docking
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraPrinting
Imports DevExpress.XtraEditors.Controls
Imports Microsoft.VisualBasic.FileIO
Imports System.Data.SqlClient
Imports DevExpress.XtraEditors.Repository
Imports System.Runtime.InteropServices.Marshal

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Public Class FrmMenu
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets any handler in this class declared with a Handles clause for one of these
    ''' controls attach and detach automatically when the field is assigned. Friend access also lets
    ''' other code in the same assembly reach the controls directly. Each field stays Nothing until
    ''' InitializeComponent creates its control.
    ''' </summary>
    Friend WithEvents PictureBox39 As System.Windows.Forms.PictureBox
    Friend WithEvents GroupControl13 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl9 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl7 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl5 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents PictureBox28 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents HLEUnidadesTransfer As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox43 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox42 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEUnidadesCadastrar As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox47 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarDominios As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox50 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarConfig As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox51 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEGerenciarLocalidades As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox58 As System.Windows.Forms.PictureBox
    Friend WithEvents HLEQuilometragem As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox37 As System.Windows.Forms.PictureBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents PictureBox40 As System.Windows.Forms.PictureBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents PictureBox16 As System.Windows.Forms.PictureBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents PictureBox30 As System.Windows.Forms.PictureBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents PictureBox53 As System.Windows.Forms.PictureBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents HLERepositorioGrupos As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox59 As System.Windows.Forms.PictureBox
    Friend WithEvents HLECercas As DevExpress.XtraEditors.HyperLinkEdit

    ''' <summary>
    ''' Listeners subscribe through the FormRequestEventHandler delegate. In Visual Basic,
    ''' RaiseEvent does nothing and throws nothing when no listener is attached, so raising it is
    ''' harmless before anyone subscribes.
    ''' </summary>
    Public Event FormRequest As FormRequestEventHandler

    ''' <summary>
    ''' Starts as Nothing because no initializer is given. Code that uses it must assign it first or
    ''' check for Nothing.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' InitializeComponent has to run before any statement added here that reads a control field,
    ''' since those fields are still Nothing until it returns.
    ''' </summary>
    Public Sub New()
        '
        ' This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

End Class
