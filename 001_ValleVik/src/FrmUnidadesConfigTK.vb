' Declares the designer-held components and working state of a DevExpress form: a bar manager with
' its four dock controls, a background worker, and paired typed-dataset tables and rows for unit
' configuration, devices, rules and events. Being a partial class, these Friend and Private fields
' are shared with every other part of FrmUnidadesConfigTK.
Imports HeliosProxy.HeliosSvc
Imports System.Threading
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraNavBar.Helpers
Imports DevExpress.XtraEditors
Imports System.IO.Ports

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents Label250 As System.Windows.Forms.Label
    Friend WithEvents DSHelios As DSHelios
    ''' <summary>
    ''' The four BarDockControl fields below are the top, bottom, left and right edges where this
    ''' manager docks its bars.
    ''' </summary>
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker

    Private RepositoryID As Integer

    Private rvs As DataClass.NewItemStruct
    ''' <summary>
    ''' Each typed table field is paired with a row field of that table; UnitCameras has only a
    ''' table field.
    ''' </summary>
    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow
    Private dti As DSHelios.UnitDevicesDataTable
    Private dri As DSHelios.UnitDevicesRow
    Private dtr As DSHelios.UnitRulesDataTable
    Private drr As DSHelios.UnitRulesRow
    Private dtv As DSHelios.UnitCamerasDataTable
    ''' <summary>
    ''' This non-generic Queue stores items as Object, so every dequeued item must be cast back to
    ''' its type.
    ''' </summary>
    Private Tasks As Queue
    Private dt As DSHelios.EventsDataTable
    Private dr As DSHelios.EventsRow

    Public Event ShowWindowPanel As ShowWindowPanelEventHandler
    Public Event ShowRuleWindow As ShowRuleWindowEventHandler

    Private fStatusWnd As FrmStatusWnd
End Class
