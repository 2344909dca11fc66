' Code-behind for a tracking form that shows units on a map, lists incoming events and offers
' drop-down grids for picking a unit and a route. On load it shows the form, fills the unit, type
' and route lists under a progress window, binds a fresh events table and subscribes to new-event
' notifications; closing undoes the subscriptions and asks the background worker to stop. Each
' drop-down grid keeps its chosen row handle in a field that starts at Integer.MinValue, and when
' the popup opens the handle is located from RepositoryID or RouteID and focus is restored. Every
' handler traps its own exceptions and shows them only when bShowError is set.
Imports System.Collections.Generic
Imports System.Collections.Concurrent
Imports System.ComponentModel
Imports System.Data.SqlClient
Imports System.Threading
Imports System.Threading.Thread
Imports DevExpress.XtraBars.ToolbarForm
Imports System.Runtime.Serialization.Formatters.Binary
Imports System.Resources
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors

Partial Public Class FrmRastreamento
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents BtnLimparLista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageListDevices As DevExpress.Utils.ImageCollection
    Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DropDownButtonRef As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupControlContainerRef As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents LinkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents BtnAplicar As System.Windows.Forms.Button
    Friend WithEvents LinkNew As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkNone As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkAll As System.Windows.Forms.LinkLabel
    Friend WithEvents lvLista As System.Windows.Forms.ListView
    Friend WithEvents chIcon As System.Windows.Forms.ColumnHeader
    Friend WithEvents chType As System.Windows.Forms.ColumnHeader
    Friend WithEvents chID As System.Windows.Forms.ColumnHeader
    Friend WithEvents DropDownButton1 As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents PopupControlContainerRot As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BtnListaRotas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridRotas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewRotas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnRotaSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRotaAplicar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colEUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents RepositoryParamsStateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents BtnCentralizar As DevExpress.XtraEditors.SimpleButton

    Public Event ShowWindowPanel As ShowWindowPanelEventHandler
    ''' <summary>
    ''' Created in FormLoad, so it stays Nothing until the form has loaded.
    ''' </summary>
    Private Tasks As Queue
    ''' <summary>
    ''' Searched by RepositoryID in BtnCentralizar_Click; if it is Nothing there, the exception is
    ''' swallowed and the map is left as it is.
    ''' </summary>
    Private dtv As DSHelios.TrackingGridDataTable
    ''' <summary>
    ''' A new, empty table is created on each load and is the data source of EventsBindingSource.
    ''' </summary>
    Private dte As DSHelios.EventsDataTable
    ''' <summary>
    ''' Key used by RestoreFocus to find the unit row when no row handle has been cached yet.
    ''' </summary>
    Private RepositoryID As Integer
    Private RouteID As Integer
    ''' <summary>
    ''' Integer.MinValue marks that no unit row has been chosen yet; it equals the DevExpress
    ''' invalid row handle, so a failed lookup leaves the marker in place.
    ''' </summary>
    Private focusedRowHandle As Integer = Integer.MinValue
    ''' <summary>
    ''' Same marker rule as focusedRowHandle, but for the route grid, keyed by RouteID.
    ''' </summary>
    Private focusedRotHandle As Integer = Integer.MinValue
    Private components As System.ComponentModel.IContainer

    Public Sub New()
        InitializeComponent()
    End Sub

#Region "Handles"
    Private Sub FrmRastreamento_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        FormLoad()

    End Sub

    Private Sub FrmRastreamento_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing

        FormClosing()

    End Sub

    Private Sub DropDownButtonUnits_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DropDownButtonUnits.Click

        Try

            ' Toggles the drop-down, so a second click closes a list that is already open.
            If DropDownButtonUnits.IsOpened Then
                DropDownButtonUnits.HideDropDown()
            Else
                DropDownButtonUnits.ShowDropDown()
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "DropDownButtonUnits_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End Try

    End Sub

    Private Sub PopupUnidades_Popup(sender As Object, e As EventArgs) Handles PopupUnidades.Popup

        Try

            ' Queued with BeginInvoke so the focus change runs after the Popup event has returned
            ' and the popup is on screen, not while it is still opening.
            Me.BeginInvoke(New MethodInvoker(AddressOf RestoreFocus))

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "PopupUnidades_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End Try

    End Sub

    Private Sub RestoreFocus()

        Try

            ' LocateByValue scans from row 0 for the first row whose colARepositoryID equals
            ' RepositoryID. If no row matches it returns the invalid handle, which equals the
            ' marker, so the lookup is tried again on the next popup.
            If focusedRowHandle = Integer.MinValue Then
                focusedRowHandle = ViewUnidades.LocateByValue(0, colARepositoryID, RepositoryID)
            End If

            ViewUnidades.FocusedRowHandle = focusedRowHandle

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "RestoreFocus", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End Try

    End Sub

    ' Restaura o foco quando a lista é exibida
    Private Sub PopupControlContainerRot_Popup(sender As Object, e As EventArgs) Handles PopupControlContainerRot.Popup

        Try

            ' Deferred for the same reason as the unit popup, so the route grid's focus is set
            ' once the popup has been shown.
            Me.BeginInvoke(New MethodInvoker(AddressOf RestoreRotFocus))

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "PopupUnidades_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End Try

    End Sub

    Private Sub RestoreRotFocus()

        Try

            ' Only the first time, or after a failed lookup, is the route row found by RouteID in
            ' colRouteID. After that the handle recorded by ViewRotas_MouseUp is reused.
            If focusedRotHandle = Integer.MinValue Then
                focusedRotHandle = ViewRotas.LocateByValue(0, colRouteID, RouteID)
            End If

            ViewRotas.FocusedRowHandle = focusedRotHandle

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "RestoreFocus", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        End Try

    End Sub

    Private Sub BtnEnviarComando_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnviarComando.Click

        EnviarComando()

    End Sub

    Private Sub ViewUnidades_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewUnidades.MouseUp

        Try

            Dim dvw As DevExpress.XtraGrid.Views.Grid.GridView = sender
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            hi = dvw.CalcHitInfo(e.Location)
            ' Clicks outside a data row, such as on a header, are ignored. Clicking the row that
            ' is already focused does not call RowChanged again; for example, clicking handle 3
            ' twice calls it only once.
            If hi.InRow And hi.RowHandle <> focusedRowHandle Then
                focusedRowHandle = hi.RowHandle
                RowChanged(hi.RowHandle)
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "ViewUnidades_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

    Private Sub ViewRotas_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewRotas.MouseUp

        Try

            Dim dvw As DevExpress.XtraGrid.Views.Grid.GridView = sender
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo
            hi = dvw.CalcHitInfo(e.Location)
            ' Only records the route row for the next time the popup opens; unlike the unit grid,
            ' nothing else is refreshed here.
            If hi.InRow And hi.RowHandle <> focusedRotHandle Then
                focusedRotHandle = hi.RowHandle
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "ViewUnidades_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

    Private Sub BtnAtualizarListaUnidades_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizarListaUnidades.Click

        GetRepositoriesList()

    End Sub
    Private Sub BtnLimparLista_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLimparLista.Click

        ClearEvents()

    End Sub

    Private Sub BtnCentralizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCentralizar.Click

        Try

            ' Uses RepositoryID, the unit currently selected, to find its latest tracking row. If
            ' no row matches, the button does nothing.
            Dim r As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(RepositoryID)

            If Not r Is Nothing Then
                ' Coordinates are narrowed to Single for the map control, and 16 is passed as the
                ' zoom level. Any error is discarded without a message.
                MapCtrl.SetCenter(CSng(r.Latitude), CSng(r.Longitude), 16)
            End If

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Functions"

    Private Sub FormLoad()

        Try

            ' Attached before Show so that a map that finishes loading once the form is displayed
            ' still reaches MapLoaded.
            AddHandler MapCtrl.MapLoaded, AddressOf Me.MapLoaded


            Me.Show()

            ' Lets the form paint before the progress window appears and the slower list loading
            ' begins.
            Application.DoEvents()

            ShowProgressWindow("Aguarde", "Carregando dados ...")

            GetRepositoriesList()
            FillTypesList()
            GetRoutes()

            Tasks = New Queue()

            ' The table is created and bound before subscribing to NewEventReceived, so it already
            ' exists when the first event arrives.
            dte = New DSHelios.EventsDataTable

            EventsBindingSource.DataSource = dte

            AddHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived

            Application.DoEvents()

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "FormLoad", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If


        Finally

            ' Runs even when loading fails, so the progress window never stays open.
            HideProgressWindow()

        End Try

    End Sub

    Private Sub FormClosing()

        Try

            ' Detaching stops the shared event source from calling into this form after it closes
            ' and from keeping it referenced.
            RemoveHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived

            RemoveHandler MapCtrl.MapLoaded, AddressOf Me.MapLoaded

            ' CancelAsync only requests a stop; the worker has to check CancellationPending
            ' itself, and the call throws if WorkerSupportsCancellation is False.
            If BWorker.IsBusy Then
                BWorker.CancelAsync()
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "FormClosing", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try


    End Sub

#End Region

End Class
