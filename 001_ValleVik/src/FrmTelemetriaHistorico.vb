' Declares a DevExpress form's controls (a banded grid with its columns and bands, a chart with a
' binding source, a map and a label), plus the typed dataset DSRenneren with its Driver and
' Telemetry tables and a set of semi-transparent pens and brushes. The constructor builds the
' controls through InitializeComponent. The pens and brushes are created once per form instance
' and are released in Dispose along with the component container.
Imports System.ComponentModel
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports MapControl
Imports MapControl.GoogleGeocoding


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTelemetriaHistorico
    Inherits DevExpress.XtraEditors.XtraForm

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' This field has the same name as its type, so any DSRenneren that is not qualified as a type
    ''' inside this class refers to this instance.
    ''' </summary>
    Friend WithEvents DSRenneren As ValleVik.DSHelios
    ''' <summary>
    ''' Friend WithEvents lets other code in the assembly reach each column, and lets methods in
    ''' this class handle its events with Handles clauses.
    ''' </summary>
    Friend WithEvents colField17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField21 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField22 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField23 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField24 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField25 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField26 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField27 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField28 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField29 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField30 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField31 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField32 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField33 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField34 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField35 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField36 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField37 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField38 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colHeading As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents Chart As DevExpress.XtraCharts.ChartControl
    Friend WithEvents GraphBindingSource As System.Windows.Forms.BindingSource
    ''' <summary>
    ''' Bands group columns under shared headers in a banded view, and a column shows under the band
    ''' whose Columns collection holds it.
    ''' </summary>
    Friend WithEvents gridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colRepository As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand14 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand15 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand16 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand19 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' The GoogleGeocoding namespace of the same library is imported above, so its types can be
    ''' used unqualified in this class.
    ''' </summary>
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents LblAddress As DevExpress.XtraEditors.LabelControl

#Region " Properties and Variables "

    ''' <summary>
    ''' Typed tables from DSRenneren. They hold nothing until assigned, so code reading them must not
    ''' run before they are filled.
    ''' </summary>
    Dim dtm As DSHelios.DriverDataTable
    Dim dtt As DSHelios.TelemetryDataTable

    ''' <summary>
    ''' Starts at 0, so any code that reads it before it is set works with driver ID 0.
    ''' </summary>
    Dim DriverID As Int32 = 0

    ''' <summary>
    ''' Alpha 100 of 255 is about 39 percent opacity at 3 pixels wide, so overlapping lines stay
    ''' see-through; Pen2 uses the same values in red.
    ''' </summary>
    Dim Pen1 As New Pen(Color.FromArgb(100, Color.Green), 3)
    Dim Pen2 As New Pen(Color.FromArgb(100, Color.Red), 3)
    ''' <summary>
    ''' Alpha 200 of 255 is about 78 percent opacity at 5 pixels wide, which makes it more opaque
    ''' and wider than Pen1 and Pen2.
    ''' </summary>
    Dim Pen3 As New Pen(Color.FromArgb(200, Color.RoyalBlue), 5)
    ''' <summary>
    ''' Alpha 20 of 255, about 8 percent opacity, gives a faint fill; Brush2 is the red counterpart.
    ''' </summary>
    Dim Brush1 As New SolidBrush(Color.FromArgb(20, Color.Green))
    Dim Brush2 As New SolidBrush(Color.FromArgb(20, Color.Red))

    ''' <summary>
    ''' Handlers attach with AddHandler or Handles, and RaiseEvent with no handler attached does
    ''' nothing.
    ''' </summary>
    Public Event ShowWindowPanel As ShowWindowPanelEventHandler

    ''' <summary>
    ''' Stays Nothing until assigned, so code that uses it needs a Nothing check first.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

#End Region

    ''' <summary>
    ''' The control fields have no initializers, so anything that reads them belongs after this
    ''' call.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components stays Nothing when no container was created, and this check prevents a
        ' NullReferenceException on that path.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Pens and brushes hold GDI handles. They are released only on the disposing path, because
        ' when Dispose runs from a finalizer, other managed objects may already have been
        ' finalized.
        If disposing Then
            Pen1.Dispose()
            Pen2.Dispose()
            Pen3.Dispose()
            Brush1.Dispose()
            Brush2.Dispose()
        End If
        ' The base call comes last so that this form's own resources are released before Form
        ' tears down its handle and child controls.
        MyBase.Dispose(disposing)
    End Sub

#Region " Form Load "

#End Region

#Region " Drawing"

#End Region

#Region "CountryList Selection"

#End Region
End Class
