' Declares part of a DevExpress XtraForm: its navigation bar groups and items, labels, spin
' editors and combo box editors, plus private fields for a repository identifier, an item
' structure, table and row pairs for unit configuration, unit devices and events, a task queue and
' a status window. The controls are Friend WithEvents, so other parts of this partial class can
' attach handlers with Handles clauses, and those handlers follow whatever object is assigned to
' each field. The private fields are shared state for the rest of the class. Each starts at its
' default, 0 for the Integer and Nothing for the others, until it is assigned.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnidadesConfigST
    Inherits DevExpress.XtraEditors.XtraForm

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' The navigation items and the two groups are WithEvents fields, so assigning a new object to
    ''' one of them moves every Handles-bound handler from the old object to the new one.
    ''' </summary>
    Friend WithEvents NavBarItemTRKModo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKConfigurar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKParametros As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKVelocidade As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRKOdometro As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemLOGModo As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemLOGQtde As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemLOGModoEnvio As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemLOGEventos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemLOGCmd As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupRegras As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemREGConfigurar As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemREGLogistica As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarGroupSistema As DevExpress.XtraNavBar.NavBarGroup
    Friend WithEvents NavBarItemControle As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSISFuso As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemSISCmdEspec As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemTRMDestino As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemUSBEspera As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemUSBEventos As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemVOZOrigem As DevExpress.XtraNavBar.NavBarItem
    Friend WithEvents NavBarItemVOZNumeros As DevExpress.XtraNavBar.NavBarItem
    ''' <summary>
    ''' Spin editors hold numeric values and combo box editors hold a chosen entry, while the labels
    ''' only show text. The numbered names carry no meaning in code, so renaming one means renaming
    ''' it everywhere it is referenced.
    ''' </summary>
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit12 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit2 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit11 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit3 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents SpinEdit10 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit9 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit8 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit7 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit6 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinEdit5 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit15 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit14 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit13 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents ComboBoxEdit12 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SpinEdit2 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit9 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents SpinEdit1 As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpinTrkSensorTac As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents ComboBoxEdit10 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents ComboBoxEdit11 As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label

    ''' <summary>
    ''' This field defaults to 0, so code reading it cannot tell an unset field from one that was
    ''' assigned 0.
    ''' </summary>
    Private RepositoryID As Integer
    Private rvs As DataClass.NewItemStruct

    ''' <summary>
    ''' Each table field is paired with a row field of that table's own row type. A UnitConfigRow
    ''' cannot be stored in dri, or a UnitDevicesRow in dru, because the two row types differ.
    ''' </summary>
    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow
    Private dti As DSHelios.UnitDevicesDataTable
    Private dri As DSHelios.UnitDevicesRow

    ''' <summary>
    ''' Queue is the non-generic collection, so items come back as Object and need a cast, and a
    ''' wrong type fails only at run time. Calling Dequeue on an empty queue throws
    ''' InvalidOperationException.
    ''' </summary>
    Private Tasks As Queue

    ''' <summary>
    ''' The events table and row pair follows the same pattern as the unit pairs above: dr is
    ''' declared with the row type that belongs to dt's table.
    ''' </summary>
    Private dt As DSHelios.EventsDataTable
    Private dr As DSHelios.EventsRow

    ''' <summary>
    ''' This reference stays Nothing until a FrmStatusWnd is assigned. Using any member through it
    ''' before then raises NullReferenceException.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

End Class
