''' <summary>
''' Monitoring of an area: the system fences (the areas FrmCercas manages) are listed, and for the
''' chosen one the units of the tracking grid whose last position lies inside its reference
''' (a circle of Radius metres, or the polygon of an area of type "P"). The live feed moves the
''' units, so the list follows them in and out. From the focused unit it opens tracking or
''' ranking.
''' </summary>
Public Class FrmMonitoramentoRegiao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRankingWindow(ByVal UnitID As String)
    Public Event ShowTrackingWindow(ByVal UnitID As String)

    ''' <summary>
    ''' Has the same signature as OnEventReceived, so calls from the feed thread can be sent to the
    ''' UI thread.
    ''' </summary>
    Private Delegate Sub UpdateGridControlCallBack(ByVal dr As DSHelios.EventsRow)

    ''' <summary>
    ''' Full tracking table, updated by the feed. It is not bound to a grid and is only the source
    ''' that ListUnits filters.
    ''' </summary>
    Private dtv As DSHelios.TrackingGridDataTable
    ''' <summary>
    ''' Bound once to GridUnidades and then only cleared and refilled, so the grid keeps the same
    ''' data source.
    ''' </summary>
    Private dtIn As DSHelios.TrackingGridDataTable
    ''' <summary>
    ''' Reference of the chosen area. It is Nothing until SetArea finds one, and while it is Nothing
    ''' the list stays empty and ShowArea draws nothing.
    ''' </summary>
    Private drArea As DSHelios.ReferenceRow

    Public Sub New()
        InitializeComponent()
        Me.Text = "Monitoramento por Região"
    End Sub

#Region "Form"

    Private Sub FrmMonitoramentoRegiao_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            ' At load no area has been chosen yet, so GetTrackingGrid only binds the empty dtIn.
            GetFences()
            GetTrackingGrid()
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmMonitoramentoRegiao_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmMonitoramentoRegiao_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
            RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MapLoaded()
        Try
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Main, MapControl.MapControl.ZoomControl.Button)
            ' Draws the area only if one was chosen before the map finished loading.
            ShowArea()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Areas"

    Private Sub BtnAtualizar_Click(sender As Object, e As System.EventArgs) Handles BtnAtualizar.Click
        ' drArea is kept, so the units are checked again against the same area row; the reference
        ' is not read again.
        GetFences()
        GetTrackingGrid()
    End Sub

    Private Sub GetFences()
        Try
            Cursor.Current = Cursors.WaitCursor
            GridAreas.DataSource = DClass.GetSystemFences
            GridAreas.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetFences", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub GetTrackingGrid()
        Try
            Cursor.Current = Cursors.WaitCursor
            dtv = DClass.GetTrackingGrid
            ' A Nothing result becomes an empty table, so ListUnits and FindByRepositoryID never
            ' meet Nothing.
            If dtv Is Nothing Then dtv = New DSHelios.TrackingGridDataTable
            ListUnits()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetTrackingGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As System.EventArgs) Handles BtnListar.Click
        Try
            If ViewAreas.FocusedRowHandle < 0 Then
                MessageBox.Show(Me, "Selecione uma área na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            SetArea(CInt(ViewAreas.GetRowCellValue(ViewAreas.FocusedRowHandle, colFenceID)))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The fence names its area by ReferenceID; the reference holds the centre, radius and polygon.
    ''' </summary>
    Private Sub SetArea(ByVal FenceID As Integer)
        Try
            ' Cleared first, so a fence whose reference cannot be read leaves no area rather than
            ' the one chosen before.
            drArea = Nothing
            Dim dtf As DSHelios.SystemFenceDataTable = DClass.GetSystemFence(FenceID)
            ' Exactly one fence and exactly one reference row are needed. Zero or several leave
            ' drArea as Nothing.
            If dtf IsNot Nothing AndAlso dtf.Rows.Count = 1 Then
                Dim dtr As DSHelios.ReferenceDataTable = DClass.GetReference(CType(dtf.Rows(0), DSHelios.SystemFenceRow).ReferenceID)
                If dtr IsNot Nothing AndAlso dtr.Rows.Count = 1 Then drArea = CType(dtr.Rows(0), DSHelios.ReferenceRow)
            End If
            LblArea.Text = If(drArea Is Nothing, "Área sem referência.", "Área: " & drArea.Reference)
            ' ListUnits runs before ShowArea, because ShowArea draws the units already copied into
            ' dtIn.
            ListUnits()
            ShowArea()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetArea", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowArea()
        Try
            ' With no area, the map is left as it is.
            If drArea Is Nothing Then Exit Sub
            ' The map is cleared and redrawn on each call, and UpdateGridControl calls this for
            ' every position received.
            MapCtrl.RemoveAllMarkers()
            MapCtrl.AddReferenceMarker(drArea.ReferenceID, drArea.Reference, drArea.TypeID, drArea.Type, drArea.Icon, drArea.AreaType, drArea.Latitude, drArea.Longitude, drArea.Radius, drArea.Polygon, If(drArea.IsRiskIDNull, 1, drArea.RiskID))
            ' The view fits the area's limits, not the units.
            MapCtrl.FitReferenceLimits(drArea.ReferenceID)
            For Each row As DSHelios.TrackingGridRow In dtIn
                ' Every row in dtIn has a position, because ListUnits copies no row with a null
                ' latitude or longitude.
                MapCtrl.AddMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", row.Repository), row.Latitude, row.Longitude, If(row.IsHeadingNull, 0, row.Heading), 0)
            Next
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies into the list the tracking rows whose position lies inside the chosen area.
    ''' </summary>
    Private Sub ListUnits()
        Try
            If dtIn Is Nothing Then
                dtIn = New DSHelios.TrackingGridDataTable
                GridUnidades.DataSource = dtIn
            End If
            ' Clearing keeps the same table object, so the binding made above still holds.
            dtIn.Clear()
            If drArea IsNot Nothing AndAlso dtv IsNot Nothing Then
                For Each row As DSHelios.TrackingGridRow In dtv
                    If Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) AndAlso IsInside(row.Latitude, row.Longitude) Then
                        ' ImportRow copies the row. Later changes to dtv show here only when
                        ' ListUnits runs again.
                        dtIn.ImportRow(row)
                    End If
                Next
            End If
            GridUnidades.RefreshDataSource()
            ' No status text is sent while no area is chosen.
            If drArea IsNot Nothing Then RaiseEvent ShowWindowPanel(String.Format("{0} unidades na área {1}.", dtIn.Rows.Count, drArea.Reference))
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ListUnits", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Function IsInside(ByVal lat As Double, ByVal lon As Double) As Boolean
        ' A "P" area with a non-empty polygon uses the polygon test. Any other area, including a
        ' "P" area with an empty polygon, uses the circle.
        If drArea.AreaType = "P" AndAlso drArea.Polygon <> "" Then
            ' Polygon vertices as "lat,lon;lat,lon;...", with a point as decimal separator.
            Dim pts As New List(Of Double())
            For Each p As String In drArea.Polygon.Split(";"c)
                Dim ll As String() = p.Split(","c)
                ' Entries that do not split into exactly two parts, such as the empty one after a
                ' trailing ";", are skipped. A bad number makes Double.Parse throw.
                If ll.Length = 2 Then pts.Add(New Double() {Double.Parse(ll(0), SClass.CultureInfo), Double.Parse(ll(1), SClass.CultureInfo)})
            Next
            Dim inside As Boolean = False
            ' j trails i, so each pass tests the edge from pts(j) to pts(i), and the first pass
            ' tests the closing edge from the last vertex to the first. With fewer than three
            ' vertices the result is always False.
            Dim j As Integer = pts.Count - 1
            For i As Integer = 0 To pts.Count - 1
                ' An edge counts when the point's latitude lies between its ends, which also rules
                ' out a division by zero, and the point's longitude is west of the crossing. For
                ' example, in the square of latitude 0 to 10 and longitude 0 to 10, the point
                ' (5,5) crosses only the edge at longitude 10 (5 < 10), giving one crossing, so it
                ' is inside.
                If (pts(i)(0) > lat) <> (pts(j)(0) > lat) AndAlso
                    lon < (pts(j)(1) - pts(i)(1)) * (lat - pts(i)(0)) / (pts(j)(0) - pts(i)(0)) + pts(i)(1) Then
                    inside = Not inside
                End If
                j = i
            Next
            Return inside
        End If
        ' Circle case: a point exactly Radius metres from the centre counts as inside.
        Return Distance(lat, lon, drArea.Latitude, drArea.Longitude) <= drArea.Radius
    End Function

    ''' <summary>
    ''' Great-circle distance in metres.
    ''' </summary>
    Private Function Distance(ByVal lat1 As Double, ByVal lon1 As Double, ByVal lat2 As Double, ByVal lon2 As Double) As Double
        ' Factor for turning degrees into radians.
        Dim r As Double = Math.PI / 180
        ' Haversine term. For two points one degree of latitude apart on the same meridian, a ≈
        ' 7.615e-5.
        Dim a As Double = Math.Sin((lat2 - lat1) * r / 2) ^ 2 + Math.Cos(lat1 * r) * Math.Cos(lat2 * r) * Math.Sin((lon2 - lon1) * r / 2) ^ 2
        ' 6371000 is the Earth's mean radius in metres. With a = 7.615e-5 the angle is about
        ' 0.017453 rad, giving about 111195 m.
        Return 6371000 * 2 * Math.Atan2(Math.Sqrt(a), Math.Sqrt(1 - a))
    End Function

    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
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
        Try
            ' The position is written into dtv, not dtIn; ListUnits below then decides again
            ' whether the unit is in the area.
            If dr.MsgSource <> "UNIT" Then Exit Sub
            Dim row As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(CInt(dr.RepositoryID))
            If row Is Nothing Then Exit Sub
            row.MsgID = dr.MsgID
            row.GPSDate = dr.GPSDate
            row.GPSStatus = dr.GPSStatus
            row.Latitude = dr.Latitude
            row.Longitude = dr.Longitude
            row.Heading = dr.Heading
            row.Speed = dr.Speed
            row.Ignition = dr.Ignition
            row.Address = dr.Address
            ' Accepting the change leaves the row Unchanged before it is copied into dtIn.
            row.AcceptChanges()
            ' The list is rebuilt and the map redrawn after every event, so a unit that enters or
            ' leaves the area appears or disappears at once.
            ListUnits()
            ShowArea()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Unit actions"

    Private Function SelectedUnit() As String
        If ViewUnidades.FocusedRowHandle < 0 Then
            MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End If
        ' The RepositoryID is returned as text, and the empty string above stands for no unit.
        Return CStr(ViewUnidades.GetRowCellValue(ViewUnidades.FocusedRowHandle, colRepositoryID))
    End Function

    Private Sub BtnRastrear_Click(sender As Object, e As System.EventArgs) Handles BtnRastrear.Click
        Dim id As String = SelectedUnit()
        If id <> "" Then RaiseEvent ShowTrackingWindow(id)
    End Sub

    Private Sub BtnRanking_Click(sender As Object, e As System.EventArgs) Handles BtnRanking.Click
        Dim id As String = SelectedUnit()
        If id <> "" Then RaiseEvent ShowRankingWindow(id)
    End Sub

#End Region

End Class
