' Designer-attributed partial of a DevExpress XtraForm that declares the alert window's shared
' state and three events, with no logic of its own; the other parts of the class read and write
' these fields as common state.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer.
    Private components As System.ComponentModel.IContainer

#Region " Variaveis "
    ' Variáveis globais
    Dim Tasks As Queue
    ''' <summary>
    ''' The typed table and row fields start as Nothing, so code that uses them must assign them
    ''' first.
    ''' </summary>
    Dim dta As DSHelios.AlertsDataTable
    Dim dra As DSHelios.AlertsRow
    Dim Tasks2 As Queue
    Dim dsa2 As DSAlerts
    Dim dta2 As DSAlerts.EventsDataTable
    Dim dra2 As DSAlerts.EventsRow
    Dim dtn2 As DSAlerts.EventNoteDataTable
    Dim drn2 As DSAlerts.EventNoteRow
    Dim dre As DSHelios.EventsRow
    ''' <summary>
    ''' A Boolean field starts as False until code sets it.
    ''' </summary>
    Dim StopWorker As Boolean
#End Region ' Variaveis

#Region " Declaração de Eventos "
    ''' <summary>
    ''' RaiseEvent on any of these events does nothing when no handler is attached.
    ''' </summary>
    Public Event ShowAlertPanel As ShowAlertPanelEventHandler
    Public Event HideAlertPanel As HideAlertPanelEventHandler
    Public Event ShowLastAlert As ShowLastAlertEventHandler
#End Region ' Declaração de Eventos

    Dim dtd As DSHelios.DriverDataTable
    Dim dtv As DSHelios.VehicleDataTable
    Dim dtd2 As DSHelios.DriverDataTable
    Dim dtv2 As DSHelios.VehicleDataTable
    Dim dtc2 As DSHelios.RepositoryCommandsDataTable
    ''' <summary>
    ''' obj and obj2 are created with the form instance, so they are never Nothing.
    ''' </summary>
    Dim obj As New Object
    Dim obj2 As New Object
    Dim fStatusWnd As FrmStatusWnd

End Class
