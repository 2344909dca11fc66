' Runs a video monitoring form: a drop-down grid picks a unit, four camera panels play that unit's
' video, and a map shows its last GPS position next to grids of parameters, commands and received
' events. Load shows the form first, builds the four camera groups, then loads units, types and
' routes and subscribes to DClass events. When the map reports it is ready it is started and the
' tracking table is fetched, which SetRepository later reads to place the marker. Picking a unit
' clears every per-unit view before reloading them for the new RepositoryID, and closing detaches
' the handlers that load attached.
Imports System.ServiceModel
Imports MapAPI
Imports MapControl
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraBars
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Data.Filtering

Partial Public Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents GroupControlCam2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlCam3 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlCam4 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridView As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colIgnition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboItemIGN As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNwkStatusID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboItemGPRS As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colNwkStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatusID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboItemStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colMsgStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageListStatus As System.Windows.Forms.ImageList
    Friend WithEvents RepositoryParamsStateBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoryCommandsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colUnitID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MapCtrl As MapControl.MapControl

    ''' <summary>
    ''' Created in FrmLoad before the DClass handlers are attached, so handlers never see it unset.
    ''' </summary>
    Private Tasks As Queue
    ''' <summary>
    ''' Tracking rows keyed by repository, filled by GetTrackingGrid after the map loads;
    ''' SetRepository skips the map marker while it is still Nothing.
    ''' </summary>
    Private dtv As DSHelios.TrackingGridDataTable
    Private dtu As DSHelios.UnitsListDataTable
    ''' <summary>
    ''' Events table created in FrmLoad and bound to EventsBindingSource; ClearEvents empties it
    ''' through GridView.
    ''' </summary>
    Private dte As DSHelios.EventsDataTable

    ''' <summary>
    ''' The four camera groups are only created in FrmLoad, so the play/stop buttons depend on load
    ''' having reached that point.
    ''' </summary>
    Private CAM1 As VideoGroup
    Private CAM2 As VideoGroup
    Private CAM3 As VideoGroup
    Private CAM4 As VideoGroup

    Public Event ShowWindowPanel As ShowWindowPanelEventHandler

    Private Sub FrmRastreamento_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        FrmLoad()
    End Sub

    Private Sub FrmRastreamento_FormClosing(sender As System.Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmClosing()
    End Sub
    '########################################################################
    'Grid de Veículos
    '########################################################################

    Private Sub DropDownButtonUnits_Click(ByVal sender As Object, e As EventArgs) Handles DropDownButtonUnits.Click
        Try
            ' Toggles the drop-down, so a second click on the button closes the unit list instead
            ' of reopening it.
            If DropDownButtonUnits.IsOpened Then
                DropDownButtonUnits.HideDropDown()
            Else
                DropDownButtonUnits.ShowDropDown()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "DropDownButtonUnits_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    '########################################################################
    'Grid de Veículos
    '########################################################################

    Private Sub PopupUnidades_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles PopupUnidades.Popup
        Try
            ' Posted with BeginInvoke so focus is restored after the popup has finished opening,
            ' not while the Popup event is still running.
            Me.BeginInvoke(New MethodInvoker(AddressOf RestoreFocus))
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "PopupUnidades_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RestoreFocus()
        Try
            ' Integer.MinValue marks that no row handle is remembered; in that case the row is
            ' looked up by the selected RepositoryID instead.
            If focusedRowHandle = Integer.MinValue And RepositoryID <> Nothing Then focusedRowHandle = ViewUnidades.LocateByValue(0, colRepositoryID, RepositoryID)
            ' A lookup that finds nothing gives a negative handle, so focus falls back to the
            ' first row.
            If focusedRowHandle < 0 Then focusedRowHandle = 0
            ViewUnidades.FocusedRowHandle = focusedRowHandle
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RestoreFocus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '########################################################################
    'Grid de Rotas
    '########################################################################

    Private Sub PopupControlContainerRot_Popup(ByVal sender As Object, ByVal e As EventArgs) Handles PopupControlContainerRot.Popup
        Try
            ' Same deferred focus restore as the units popup, but for the routes grid.
            Me.BeginInvoke(New MethodInvoker(AddressOf RestoreRotFocus))
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "PopupUnidades_Popup", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub RestoreRotFocus()
        Try
            ' Mirrors RestoreFocus: with no remembered handle the route row is found by RouteID,
            ' and a miss falls back to row 0.
            If focusedRotHandle = Integer.MinValue And RouteID <> Nothing Then focusedRotHandle = ViewRotas.LocateByValue(0, colRouteID, RouteID)
            If focusedRotHandle < 0 Then focusedRotHandle = 0
            ViewRotas.FocusedRowHandle = focusedRotHandle
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RestoreFocus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    '########################################################################
    'Comandos para Unidades
    '########################################################################

    Private Sub BtnEnviarComando_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnEnviarComando.Click
        EnviarComando()
    End Sub

    Private Sub ViewUnidades_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewUnidades.MouseUp
        Try
            ' Hit-testing the mouse position gives the row under the cursor; that row, not the
            ' currently focused one, becomes the selection.
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(e.Location)
            ' Stored even when negative (a click outside any data row); RestoreFocus then
            ' relocates the row or falls back to row 0 on the next popup.
            focusedRowHandle = hi.RowHandle
            If focusedRowHandle > -1 Then
                Dim row As DSHelios.UnitsListRow = ViewUnidades.GetDataRow(focusedRowHandle)
                ' The drop-down is closed and repainted before SetRepository starts its slower
                ' loading.
                DropDownButtonUnits.HideDropDown()
                Application.DoEvents()
                SetRepository(row.RepositoryID, row.Repository)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ViewUnidades_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ViewRotas_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ViewRotas.MouseUp
        Try
            Dim hi As DevExpress.XtraGrid.Views.Grid.ViewInfo.GridHitInfo = CType(sender, DevExpress.XtraGrid.Views.Grid.GridView).CalcHitInfo(e.Location)
            ' Only remembers which route row was clicked so RestoreRotFocus can refocus it;
            ' nothing else is loaded here.
            If hi.InRow And hi.RowHandle <> focusedRotHandle Then
                focusedRotHandle = hi.RowHandle
            End If
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ViewUnidades_MouseUp", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnAtualizarListaUnidades_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAtualizarListaUnidades.Click
        GetRepositories()
    End Sub

    Private Sub BtnLimparLista_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnLimparLista.Click
        ClearEvents()
    End Sub

    Private Sub BtnPlayCam1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayCam1.Click
        ' Each play/stop button drives only its own camera group; the four pairs differ only in
        ' which group they call.
        CAM1.Play()
    End Sub

    Private Sub BtnStopCam1_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStopCam1.Click
        CAM1.Stop()
    End Sub

    Private Sub BtnPlayCam2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayCam2.Click
        CAM2.Play()
    End Sub

    Private Sub BtnStopCam2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStopCam2.Click
        CAM2.Stop()
    End Sub

    Private Sub BtnPlayCam3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayCam3.Click
        CAM3.Play()
    End Sub

    Private Sub BtnStopCam3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStopCam3.Click
        CAM3.Stop()
    End Sub

    Private Sub BtnPlayCam4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPlayCam4.Click
        CAM4.Play()
    End Sub

    Private Sub BtnStopCam4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnStopCam4.Click
        CAM4.Stop()
    End Sub


#Region "Form"

    Private Sub FrmLoad()
        Try
            ' Shown and pumped first so the form is painted before the progress window appears on
            ' top of it.
            Me.Show()
            Application.DoEvents()
            ShowProgressWindow("Aguarde", "Carregando dados ...")

            ' Attached before anything else so that MapLoaded, which starts the map and loads the
            ' tracking table, runs whenever the map becomes ready.
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded

            ' The numbers 1 to 4 passed to each group match the group box its panel is placed into
            ' below.
            CAM1 = New VideoGroup(1)
            CAM2 = New VideoGroup(2)
            CAM3 = New VideoGroup(3)
            CAM4 = New VideoGroup(4)

            GroupControlCam1.Controls.Add(CAM1.VideoPanel)
            GroupControlCam2.Controls.Add(CAM2.VideoPanel)
            GroupControlCam3.Controls.Add(CAM3.VideoPanel)
            GroupControlCam4.Controls.Add(CAM4.VideoPanel)

            Application.DoEvents()
        Catch ex As Exception
            ShowProgressWindow("Aguarde", "Carregando dados ...")
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FormLoad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' A separate Try block, so a failure while building the cameras still lets the unit, type
        ' and route lists load.
        Try
            Application.DoEvents()

            XtraTabControlAux.SelectedTabPage = XtraTabPageEventos
            GetRepositories()
            FillTypesList()
            GetRoutes()

            ' The queue and the events table are created before the DClass handlers are attached,
            ' so an event arriving right away finds them ready.
            Tasks = New Queue
            dte = New DSHelios.EventsDataTable
            EventsBindingSource.DataSource = dte
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
            AddHandler DClass.Reconnected, AddressOf Reconnected

            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmLoad", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' In Finally so the progress window is closed whether loading succeeded or failed.
            HideProgressWindow()
        End Try
    End Sub

    Private Sub FrmClosing()
        Try
            ' Cameras are cleared first, then every handler attached in FrmLoad is removed so
            ' DClass and the map stop calling into a closed form.
            ClearCameras()
            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
            RemoveHandler DClass.Reconnected, AddressOf Reconnected
            RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            ' CancelAsync only requests cancellation; the worker must check for it and stop on its
            ' own.
            If BWorker.IsBusy Then BWorker.CancelAsync()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FormClosing", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

    Private Sub MapLoaded()
        Try
            ' Starts the map with the normal profile and both zoom controls combined as flags,
            ' then loads the tracking table used for markers.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Normal, MapControl.MapControl.ZoomControl.ZoomBottom Or MapControl.MapControl.ZoomControl.ZoomPanel)
            GetTrackingGrid()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "MapLoaded", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub GetTrackingGrid()
        Try
            dtv = DClass.GetTrackingGrid()
        Catch ex As Exception
            ' Closes any open progress window so a failed fetch does not leave it on screen.
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetTrackingGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GetRepositories()
        Try
            ' When called off the UI thread, the method re-posts itself to the UI thread with
            ' BeginInvoke and returns at once, without waiting for the reload.
            If Me.InvokeRequired Then
                Dim d As New GetRepositoriesDelegate(AddressOf Me.GetRepositories)
                Me.BeginInvoke(d)
            Else
                ShowProgressWindow("Aguarde", "Carregando dados ...")
                dtu = DClass.GetRepositoriesWithCameras()
                UnitsListBindingSource.DataSource = dtu
                GridUnidades.RefreshDataSource()
                ' The unit list was replaced, so the cameras, parameters and commands of the
                ' previously selected unit are cleared.
                ClearCameras()
                ClearParamsState()
                ClearCommands()
                HideProgressWindow()
            End If
        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub SetRepository(ByVal RepositoryID_ As Integer, ByVal Repository_ As String)
        Try
            ShowProgressWindow("Aguarde", "Carregando dados ...")
            ' RepositoryID is shared form state; RestoreFocus uses it to refocus this unit's row
            ' the next time the drop-down opens.
            RepositoryID = RepositoryID_
            DropDownButtonUnits.Text = Repository_

            ' Every per-unit view is cleared before anything is reloaded, so nothing from the
            ' previous unit stays if a later load fails.
            ClearParamsState()
            ClearCommands()
            ClearEvents()
            ClearCameras()
            MapCtrl.ClearMap()

            If dtv IsNot Nothing Then
                Dim row As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(RepositoryID)
                ' A marker is drawn only when the unit has a tracking row, both coordinates are
                ' present and GPSStatus equals 1; otherwise the map stays empty.
                If row IsNot Nothing AndAlso Not row.IsLatitudeNull AndAlso Not row.IsLongitudeNull AndAlso row.GPSStatus = 1 Then
                    ' Centers at zoom 16 on the unit's coordinates, cast to Single as the map API
                    ' takes them.
                    MapCtrl.SetCenter(CType(row.Latitude, Single), CType(row.Longitude, Single), 16)
                    MapCtrl.AddMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p><p><b>Conta:</b> {1}</p>", row.Repository, row.Account), CType(row.Latitude, Single), CType(row.Longitude, Single), row.Heading, MapControl.MapControl.MarkerStatus.stGPS)
                End If
            End If

            ' Parameters, commands and address are loaded before the cameras, so the video streams
            ' start last.
            GetParamsState(RepositoryID)
            GetCommands(RepositoryID)
            SetAddress()

            GetCameras(RepositoryID)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetRepository", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' In Finally so the progress window shown at the top closes even when a step throws.
            HideProgressWindow()
        End Try
    End Sub

    Private Sub ClearParamsState()
        Try
            ' Row 0 is deleted repeatedly because each deletion shifts the remaining rows up; the
            ' loop ends once the view has no data rows, and an empty view skips it.
            Do While ViewDevices.DataRowCount > 0
                ViewDevices.DeleteRow(0)
            Loop
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitDevicesState", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClearCommands()
        Try
            Do While ViewUnidCmd.DataRowCount > 0
                ViewUnidCmd.DeleteRow(0)
            Loop
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClearEvents()
        Try
            ' Same delete-first-row loop as the other clear methods, applied to the events grid,
            ' which also backs the clear list button.
            Do While GridView.DataRowCount > 0
                GridView.DeleteRow(0)
            Loop
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearEvents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
