''' <summary>
''' Live monitoring of every unit: the tracking grid with each unit's last position, kept current
''' by the live feed (DClass.NewEventReceived, raised on the feed's worker thread), and the units
''' on the map. From the focused unit it opens tracking or ranking, starts a new reference at the
''' unit's position and edits the unit's note (FrmLembrete); FrmPDRLoad picks the reference types
''' shown on the map.
''' </summary>
Public Class FrmMonitoramento
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRankingWindow(ByVal UnitID As String)
    Public Event ShowTrackingWindow(ByVal UnitID As String)
    Public Event NewReference(ByVal lat As String, ByVal lon As String)

    ''' <summary>
    ''' Has the same signature as OnEventReceived, so a call from the feed thread can be handed to
    ''' the UI thread through BeginInvoke.
    ''' </summary>
    Private Delegate Sub UpdateGridControlCallBack(ByVal dr As DSHelios.EventsRow)

    ''' <summary>
    ''' Table behind the grid and the markers. GetTrackingGrid replaces it, and UpdateGridControl
    ''' changes its rows in place, finding them by RepositoryID.
    ''' </summary>
    Private dtv As DSHelios.TrackingGridDataTable
    ''' <summary>
    ''' WithEvents, so NoteChanged reaches fLembrete_NoteChanged. Assigning a new window detaches
    ''' the handler from the one assigned before.
    ''' </summary>
    Private WithEvents fLembrete As FrmLembrete
    ''' <summary>
    ''' Kept after being opened, so its ticks are kept too; FormClosing disposes it.
    ''' </summary>
    Private WithEvents fPDRLoad As FrmPDRLoad

    Public Sub New()
        InitializeComponent()
        Me.Text = "Monitoramento"
    End Sub

#Region "Form"

    Private Sub FrmMonitoramento_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' The map starts only when its control raises MapLoaded. Until then, markers added by
            ' GetTrackingGrid may not appear, so MapLoaded draws them again.
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            GetTrackingGrid()
            ' Subscribed once the grid is loaded, so every event received has a row to move.
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmMonitoramento_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmMonitoramento_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' DClass outlives this window; its event would keep calling a closed form.
            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
            ' Also removed here, because the handler was added with AddHandler rather than
            ' Handles.
            RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            If fPDRLoad IsNot Nothing AndAlso Not fPDRLoad.IsDisposed Then fPDRLoad.Dispose()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "Sair"
                    ' The only button handled is Sair; errors here are dropped.
                    Me.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MapLoaded()
        Try
            ' The map is started first, then the markers are added, then it fits them.
            ' FitAllMarkers needs the markers in place.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Main, MapControl.MapControl.ZoomControl.Button)
            ShowMarkers()
            MapCtrl.FitAllMarkers()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Tracking Grid"

    Private Sub BtnAtualizar_Click(sender As Object, e As System.EventArgs) Handles BtnAtualizar.Click
        GetTrackingGrid()
    End Sub

    Public Sub GetTrackingGrid()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' A Nothing result becomes an empty table, so ShowMarkers, FindByRepositoryID and the
            ' row count never meet a Nothing table.
            dtv = DClass.GetTrackingGrid
            If dtv Is Nothing Then dtv = New DSHelios.TrackingGridDataTable
            GridUnidades.DataSource = dtv
            GridUnidades.RefreshDataSource()
            ShowMarkers()
            ' The count covers every row, including units with no position and therefore no
            ' marker.
            RaiseEvent ShowWindowPanel(String.Format("{0} unidades em monitoramento.", dtv.Rows.Count))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetTrackingGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ShowMarkers()
        Try
            ' All markers are cleared before they are rebuilt from dtv, so a refresh does not add
            ' duplicates.
            MapCtrl.RemoveAllMarkers()
            For Each row As DSHelios.TrackingGridRow In dtv
                ' A unit without both coordinates stays in the grid but gets no marker.
                If Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) Then
                    ' A null heading is drawn as 0.
                    MapCtrl.AddMarker(row.RepositoryID, MarkerInfo(row), row.Latitude, row.Longitude, If(row.IsHeadingNull, 0, row.Heading), 0)
                End If
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Function MarkerInfo(ByVal row As DSHelios.TrackingGridRow) As String
        ' HTML for the marker's info window: the unit and its account.
        Return String.Format("<p><b>Unidade:</b> {0}</p><p><b>Conta:</b> {1}</p>", row.Repository, row.Account)
    End Function

    ''' <summary>
    ''' The feed raises this on its worker thread; the grid and the map are changed on the UI thread.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            ' BeginInvoke queues the call and returns at once, so the feed thread does not wait.
            ' On the UI thread InvokeRequired is False, and the same method then calls
            ' UpdateGridControl.
            If Me.GridUnidades.InvokeRequired Then
                Dim d As New UpdateGridControlCallBack(AddressOf OnEventReceived)
                Me.BeginInvoke(d, New Object() {dr})
            Else
                UpdateGridControl(dr)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub UpdateGridControl(ByVal dr As DSHelios.EventsRow)
        Dim row As DSHelios.TrackingGridRow
        Try
            ' Only a unit's own messages carry a position.
            If dr.MsgSource <> "UNIT" Then Exit Sub
            ' Only units already in dtv are updated. A unit not in the table is ignored until
            ' Atualizar reloads it.
            row = dtv.FindByRepositoryID(CInt(dr.RepositoryID))
            If row Is Nothing Then Exit Sub

            ' Each position field of the event is copied onto the unit's row. Source takes
            ' MsgSource, which can only be "UNIT" here.
            row.MsgID = dr.MsgID
            row.Source = dr.MsgSource
            row.GPSDate = dr.GPSDate
            row.GPSStatus = dr.GPSStatus
            row.Latitude = dr.Latitude
            row.Longitude = dr.Longitude
            row.Heading = dr.Heading
            row.Speed = dr.Speed
            row.Ignition = dr.Ignition
            row.Odometer = dr.Odometer
            row.Odometer2 = dr.Odometer2
            row.Address = dr.Address
            ' Accepting the change leaves the row Unchanged, so the live updates do not pile up as
            ' pending edits in the table.
            row.AcceptChanges()
            GridUnidades.RefreshDataSource()

            ' The unit's marker is moved to the new position with a fresh info text.
            MapCtrl.MoveMarker(row.RepositoryID, MarkerInfo(row), row.Latitude, row.Longitude, row.Heading, 0)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function FocusedUnit() As DSHelios.TrackingGridRow
        ' Negative handles, meaning no focus or a group row, give Nothing.
        If ViewUnidades.FocusedRowHandle < 0 Then Return Nothing
        Return CType(ViewUnidades.GetDataRow(ViewUnidades.FocusedRowHandle), DSHelios.TrackingGridRow)
    End Function

    ''' <summary>
    ''' The same as FocusedUnit but tells the user when nothing is chosen. It is used by the
    ''' buttons, while focus changes use the silent form.
    ''' </summary>
    Private Function SelectedUnit() As DSHelios.TrackingGridRow
        Dim row As DSHelios.TrackingGridRow = FocusedUnit()
        If row Is Nothing Then
            MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        Return row
    End Function

    Private Sub ViewUnidades_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewUnidades.FocusedRowChanged
        Try
            Dim row As DSHelios.TrackingGridRow = FocusedUnit()
            If row IsNot Nothing AndAlso Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) Then
                ' The map keeps its current zoom and is only centred on the unit.
                MapCtrl.SetCenter(row.Latitude, row.Longitude, MapCtrl.GetZoom)
                MapCtrl.ShowInfoWindow(row.RepositoryID)
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MapCtrl_MarkerClicked(ByVal RepositoryID As Integer) Handles MapCtrl.MarkerClicked
        Try
            ' Focusing the grid row also fires FocusedRowChanged, which centres the map and opens
            ' the info window. A unit not found in the view gives a negative handle and is
            ' ignored.
            Dim rh As Integer = ViewUnidades.LocateByValue("RepositoryID", RepositoryID)
            If rh >= 0 Then ViewUnidades.FocusedRowHandle = rh
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Unit actions"

    Private Sub BtnRastrear_Click(sender As Object, e As System.EventArgs) Handles BtnRastrear.Click
        Dim row As DSHelios.TrackingGridRow = SelectedUnit()
        ' The unit goes out as its RepositoryID in text form.
        If row IsNot Nothing Then RaiseEvent ShowTrackingWindow(CStr(row.RepositoryID))
    End Sub

    Private Sub BtnRanking_Click(sender As Object, e As System.EventArgs) Handles BtnRanking.Click
        Dim row As DSHelios.TrackingGridRow = SelectedUnit()
        If row IsNot Nothing Then RaiseEvent ShowRankingWindow(CStr(row.RepositoryID))
    End Sub

    Private Sub BtnReferencia_Click(sender As Object, e As System.EventArgs) Handles BtnReferencia.Click
        Dim row As DSHelios.TrackingGridRow = SelectedUnit()
        If row Is Nothing Then Exit Sub
        If row.IsLatitudeNull OrElse row.IsLongitudeNull Then
            MessageBox.Show(Me, "A unidade selecionada não possui posição.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        ' Coordinates go with a point as decimal separator, as they are stored.
        RaiseEvent NewReference(row.Latitude.ToString(SClass.CultureInfo), row.Longitude.ToString(SClass.CultureInfo))
    End Sub

    Private Sub BtnLembrete_Click(sender As Object, e As System.EventArgs) Handles BtnLembrete.Click
        Try
            Dim row As DSHelios.TrackingGridRow = SelectedUnit()
            If row Is Nothing Then Exit Sub
            ' Each click opens a new note window, owned by this form and not modal.
            fLembrete = New FrmLembrete
            ' A null note is passed as an empty string.
            fLembrete.ShowNote(row.RepositoryID, row.Repository, If(row.IsNoteNull, "", row.Note))
            fLembrete.Show(Me)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnLembrete_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fLembrete_NoteChanged(ByVal RepositoryID As Integer, ByVal Note As String) Handles fLembrete.NoteChanged
        Try
            Dim row As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(RepositoryID)
            If row IsNot Nothing Then
                ' The note is written into the row found by RepositoryID in the current dtv, so it
                ' still lands after a reload.
                row.Note = Note
                row.AcceptChanges()
                GridUnidades.RefreshDataSource()
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Reference types"

    Private Sub BtnTipos_Click(sender As Object, e As System.EventArgs) Handles BtnTipos.Click
        Try
            ' The window only hides on Sair, so its ticks are kept between openings.
            If fPDRLoad Is Nothing OrElse fPDRLoad.IsDisposed Then fPDRLoad = New FrmPDRLoad
            fPDRLoad.Show()
            ' BringToFront raises a window that is already open but behind others.
            fPDRLoad.BringToFront()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnTipos_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub fPDRLoad_LoadPDRType(ByVal refTipo As Integer, ByVal refState As Boolean) Handles fPDRLoad.LoadPDRType
        Try
            ' A ticked type adds a marker for each reference of that type. An unticked type has
            ' all its reference markers removed. A null RiskID is drawn as 1.
            If refState Then
                For Each dr As DSHelios.ReferenceRow In DClass.GetReferencesByType(refTipo).Rows
                    MapCtrl.AddReferenceMarker(dr.ReferenceID, dr.Reference, dr.TypeID, dr.Type, dr.Icon, dr.AreaType, dr.Latitude, dr.Longitude, dr.Radius, dr.Polygon, If(dr.IsRiskIDNull, 1, dr.RiskID))
                Next
            Else
                MapCtrl.RemoveReferenceMarkers(refTipo)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LoadPDRType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
