' Declares the controls and shared state of a DevExpress form that presents logistics schedule
' rows in a banded grid, with columns pairing fixed and real times for arrival, stopped and
' departure stages, delay reasons and statuses, alongside clock labels driven by a timer. Fields
' hold the events, tracking and delay-reason data tables the form works on. Public events let the
' owner open ranking, replay, reason, tracking and panel windows in response to this form.
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Container that the WinForms designer pattern uses to track non-visual components such as the
    ''' timer and binding source, so they can be disposed together with the form.
    ''' </summary>
    Private components As System.ComponentModel.IContainer
    Friend WithEvents LabelControl4 As LabelControl
    Friend WithEvents LblHora As LabelControl
    Friend WithEvents Label1 As Label
    Friend WithEvents LogisticsSchedule2BindingSource As BindingSource
    ''' <summary>
    ''' A WinForms Timer raises Tick on the UI thread, so its handler can update labels such as
    ''' LblHora directly, without Invoke.
    ''' </summary>
    Friend WithEvents TmrHora As System.Windows.Forms.Timer
    Friend WithEvents GridControlSchedule2 As DevExpress.XtraGrid.GridControl
    ''' <summary>
    ''' In a BandedGridView, columns sit under GridBand headers, so each band heading spans the
    ''' group of columns assigned to it.
    ''' </summary>
    Friend WithEvents GridViewSchedule2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTHour As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTScheduleID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRouteID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRepository As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRoute As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTSequenceID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTReferenceID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTReference As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTLatitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTLongitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTFixedArrivalTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRealArrivalTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTArrivalDelayReasonID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTArrivalStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' An image combo box editor maps each cell value to an image and caption, so the status column
    ''' can show icons instead of raw values.
    ''' </summary>
    Friend WithEvents RepositoryItemStatus2 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colTArrivalDelayReason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCboArrival2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents GridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTFixedStoppedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRealStoppedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colTFixedDepartureTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTRealDepartureTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTDepartureDelayReasonID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTDepartureStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTDepartureDelayReason As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemCboDeparture2 As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colTRepositoryID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' A progress bar editor draws a numeric cell value as a filled bar between the editor's
    ''' minimum and maximum.
    ''' </summary>
    Friend WithEvents RepositoryItemProgress2 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents LblScheduleID As LabelControl
    Friend WithEvents colSequenceStatus As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents ImageListDetails As ImageList

#Region " Variables "
    ''' <summary>
    ''' Kept as text rather than DateTime, so any comparison or query that uses it depends on the
    ''' string's format.
    ''' </summary>
    Public ScheduleDate As String

    ''' <summary>
    ''' The non-generic Queue stores items as Object, so each dequeued item must be cast back to its
    ''' actual type.
    ''' </summary>
    Private Tasks As Queue

    Private dte As DSHelios.EventsDataTable
    Private dre As DSHelios.EventsRow
    Private dtg As DSHelios.ShortTrackingGridDataTable
    ''' <summary>
    ''' Public, unlike the other tables, so code outside the form can read or fill the delay reasons
    ''' directly.
    ''' </summary>
    Public dta As DSHelios.LogisticsScheduleArrivalDelayReasonsDataTable
    Public dtd As DSHelios.LogisticsScheduleDepartureDelayReasonsDataTable

    ''' <summary>
    ''' Dim at class level makes this field Private.
    ''' </summary>
    Dim Periodo As Integer

#End Region

#Region " Events "

    ''' <summary>
    ''' Raising any of these events when no handler is attached does nothing, so the form works even
    ''' if the owner subscribes to only some of them.
    ''' </summary>
    Public Event ShowRankingWindow As ShowRankingWindowEventHandler
    Public Event ShowReplay As ShowReplayEventHandler
    Public Event ShowTimeLineReasonWindow As ShowTimeLineReasonWindowEventHandler
    Public Event ShowTrackingWindow As ShowTrackingWindowEventHandler
    Public Event ShowWindowPanel As ShowWindowPanelEventHandler

#End Region

#Region " Events Handles "
    Private obj As New Object
    ''' <summary>
    ''' Holds Nothing until a status window is assigned, so code that uses it must check for Nothing
    ''' first.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
#End Region

End Class
