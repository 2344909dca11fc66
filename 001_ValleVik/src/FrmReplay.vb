Imports System.Collections.Generic

''' <summary>
''' Replay of a unit's path: pick a unit and a period, load the unit's events of the period
''' (GetEventsReport1), and play its positions one by one on the map and in the grid. A route
''' (GetRoute, GetRouteItems) can be shown beside it, as the schedule window asks through
''' StartParameters. The path is saved as a new route through FrmReplayRota and printed with
''' RptReplay.
''' </summary>
Public Class FrmReplay
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised with the number of positions loaded and the unit's name.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' All events of the period as loaded. It feeds the events grid and the report, including rows
    ''' that have no position.
    ''' </summary>
    Private dte As DSHelios.EventsDataTable
    ''' <summary>
    ''' The events of the period that carry a position, in time order.
    ''' </summary>
    Private Positions As New List(Of DSHelios.EventsRow)
    ''' <summary>
    ''' Index in Positions of the position shown last. -1 means none yet, so the next step shows
    ''' index 0.
    ''' </summary>
    Private Step_ As Integer = -1
    ''' <summary>
    ''' Name of the unit loaded last. It is used in the marker text, the panel message and the
    ''' report header.
    ''' </summary>
    Private Repository As String = ""

    Public Sub New()
        InitializeComponent()
        Me.Text = "Replay"
    End Sub

    ''' <summary>
    ''' Called once the window is shown: selects the unit (RepositoryID as text) and, when asked,
    ''' shows the route.
    ''' </summary>
    Public Sub StartParameters(ByVal UnitID As String, ByVal HasRoute As Boolean, ByVal RouteID As Integer)
        Try
            ' The unit is found by its RepositoryID. If it is not in the list the focus stays as
            ' it was, and positions are loaded only when BtnListar is clicked.
            Dim rh As Integer = ViewUnidades.LocateByValue("RepositoryID", CInt(UnitID))
            If rh >= 0 Then ViewUnidades.FocusedRowHandle = rh
            ' The route is drawn on its own and does not need positions to be loaded.
            If HasRoute Then LoadRoute(RouteID)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "StartParameters", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#Region "Form"

    Private Sub FrmReplay_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' Drawing waits for the map's MapLoaded event. The handler is removed when the form
            ' closes.
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default period is today up to now.
            DateEdit1.EditValue = Today
            DateEdit2.EditValue = Now
            GetRepositories()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmReplay_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmReplay_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The timer is stopped first so that no tick moves the marker while the form is
            ' closing.
            TmrReplay.Stop()
            RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MapLoaded()
        Try
            ' Once the map is ready it is set up, and any path already loaded is drawn, because
            ' GetPositions can run before the map has finished loading.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Route, MapControl.MapControl.ZoomControl.Button)
            ShowTrack()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are told apart by their Tag text. An unknown tag does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Rota"
                    SaveRoute()
                Case "Imprimir"
                    Imprimir()
            End Select
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub GetRepositories()
        Try
            Cursor.Current = Cursors.WaitCursor
            GridUnidades.DataSource = DClass.GetRepositories
            GridUnidades.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Positions"

    Private Sub BtnListar_Click(sender As Object, e As System.EventArgs) Handles BtnListar.Click
        GetPositions()
    End Sub

    Private Sub GetPositions()
        Try
            ' Stops any running replay before the data it walks through is replaced.
            TmrReplay.Stop()
            If ViewUnidades.FocusedRowHandle < 0 Then
                MessageBox.Show(Me, "Selecione uma unidade antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Both dates are required, and the start must be strictly earlier than the end.
            If DateEdit1.EditValue Is Nothing OrElse DateEdit2.EditValue Is Nothing OrElse DateEdit1.DateTime >= DateEdit2.DateTime Then
                MessageBox.Show(Me, "A data inicial deve ser anterior à data final.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            Cursor.Current = Cursors.WaitCursor
            Dim RepositoryID As Integer = CInt(ViewUnidades.GetRowCellValue(ViewUnidades.FocusedRowHandle, colRepositoryID))
            Repository = CStr(ViewUnidades.GetRowCellValue(ViewUnidades.FocusedRowHandle, colRepository))
            ' The period goes as UTC yyyyMMddHHmmss, the unit list as its RepositoryID.
            Dim DateIni As String = Format(DateEdit1.DateTime.ToUniversalTime, "yyyyMMddHHmmss")
            Dim DateEnd As String = Format(DateEdit2.DateTime.ToUniversalTime, "yyyyMMddHHmmss")
            ' Loads the events of the period for the one selected unit, passed as its RepositoryID
            ' text.
            dte = DClass.GetEventsReport1(DateIni, DateEnd, CStr(RepositoryID))
            ' A Nothing result becomes an empty table, so the grid, Positions and Imprimir all
            ' work on zero rows.
            If dte Is Nothing Then dte = New DSHelios.EventsDataTable
            GridEventos.DataSource = dte
            GridEventos.RefreshDataSource()

            Positions.Clear()
            ' Select with the sort GPSDate returns the rows in ascending GPSDate order, so
            ' Positions is in time order whatever the order of dte.
            For Each row As DSHelios.EventsRow In dte.Select("", "GPSDate")
                ' Only events whose MsgSource is UNIT and that have both coordinates become replay
                ' steps.
                If row.MsgSource = "UNIT" AndAlso Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) Then Positions.Add(row)
            Next
            ' A new load restarts the replay from before the first position.
            Step_ = -1
            ' Draws the new path. With no positions, ShowTrack returns without drawing.
            ShowTrack()
            RaiseEvent ShowWindowPanel(String.Format("{0} posições de {1} no período.", Positions.Count, Repository))
            If Positions.Count = 0 Then
                MessageBox.Show(Me, "Não há posições da unidade no período informado.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetPositions", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Draws the whole path of the period in blue.
    ''' </summary>
    Private Sub ShowTrack()
        Try
            If Positions.Count = 0 Then Exit Sub
            ' Every position becomes a polyline point, in time order, with coordinates narrowed to
            ' Single.
            MapCtrl.ShowPolyline(Positions.Select(Function(r) New Global.MapControl.LatLng(CSng(r.Latitude), CSng(r.Longitude))).ToList, MapControl.MapControl.LineColor.Blue)
            ' Fits the map view to the path just drawn.
            MapCtrl.FitPolyline()
        Catch ex As Exception
        End Try
    End Sub

    Private Function HasPositions() As Boolean
        If Positions.Count = 0 Then
            MessageBox.Show(Me, "Carregue as posições de uma unidade antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return False
        End If
        Return True
    End Function

#End Region

#Region "Play"

    Private Sub BtnReproduzir_Click(sender As Object, e As System.EventArgs) Handles BtnReproduzir.Click
        If Not HasPositions() Then Exit Sub
        ' A finished replay starts again from the first position.
        If Step_ >= Positions.Count - 1 Then Step_ = -1
        ' The spin value is multiplied by 100 ms, so 5 gives a 500 ms interval.
        TmrReplay.Interval = CInt(SpinIntervalo.Value) * 100
        TmrReplay.Start()
    End Sub

    Private Sub BtnParar_Click(sender As Object, e As System.EventArgs) Handles BtnParar.Click
        TmrReplay.Stop()
    End Sub

    Private Sub BtnProximo_Click(sender As Object, e As System.EventArgs) Handles BtnProximo.Click
        If Not HasPositions() Then Exit Sub
        ' Stepping by hand stops automatic play first.
        TmrReplay.Stop()
        NextPosition()
    End Sub

    Private Sub TmrReplay_Tick(sender As Object, e As System.EventArgs) Handles TmrReplay.Tick
        NextPosition()
    End Sub

    ''' <summary>
    ''' Moves to the next position: its row is focused and the unit's marker moves there.
    ''' The replay stops at the last one.
    ''' </summary>
    Private Sub NextPosition()
        Try
            ' At the last index there is nothing further to show. With 3 positions, Step_ = 2
            ' stops here.
            If Step_ >= Positions.Count - 1 Then
                TmrReplay.Stop()
                Exit Sub
            End If
            Step_ += 1
            Dim row As DSHelios.EventsRow = Positions(Step_)
            ' An index into Positions is not a grid row handle, so the grid row is found by its
            ' MsgID.
            ViewEventos.FocusedRowHandle = ViewEventos.LocateByValue("MsgID", row.MsgID)
            Dim info As String = String.Format("<p><b>Unidade:</b> {0}</p><p><b>Data:</b> {1}</p><p><b>Velocidade:</b> {2} km/h</p>", Repository, row.GPSDate.ToString(My.Resources.Resource.DateTimeFormat), row.Speed)
            ' The marker is keyed by RepositoryID. The first step adds it and later steps move it.
            If MapCtrl.MarkerExists(row.RepositoryID) Then
                MapCtrl.MoveMarker(row.RepositoryID, info, row.Latitude, row.Longitude, row.Heading, 0)
            Else
                MapCtrl.AddMarker(row.RepositoryID, info, row.Latitude, row.Longitude, row.Heading, 0)
            End If
            ' Recentres the map on the new position, keeping the current zoom.
            MapCtrl.SetCenter(row.Latitude, row.Longitude, MapCtrl.GetZoom)
            LblPosicao.Text = String.Format("Posição {0} de {1}", Step_ + 1, Positions.Count)
            ' Stops right after the last position is shown instead of waiting for one more tick.
            If Step_ = Positions.Count - 1 Then TmrReplay.Stop()
        Catch ex As Exception
            TmrReplay.Stop()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "NextPosition", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Route"

    ''' <summary>
    ''' Shows the route's planned path in red and its stops in the route grid.
    ''' </summary>
    Private Sub LoadRoute(ByVal RouteID As Integer)
        Try
            Dim dtr As DSHelios.RouteDataTable = DClass.GetRoute(RouteID)
            ' Exactly one route row is required. Otherwise nothing is shown.
            If dtr Is Nothing OrElse dtr.Rows.Count <> 1 Then Exit Sub
            LblRota.Text = "Rota: " & dtr(0).Route
            GridRota.DataSource = DClass.GetRouteItems(RouteID)
            GridRota.RefreshDataSource()
            ' Route coordinates are stored as "lat,lon;lat,lon;..." with a point as decimal separator.
            Dim pts As New List(Of Global.MapControl.LatLng)
            ' For example, "1.5,2.5;3.5,4.5" gives two points. A piece without exactly two parts,
            ' such as the empty piece after a trailing ";", is skipped.
            For Each p As String In dtr(0).Coordinates.Split(";"c)
                Dim ll As String() = p.Split(","c)
                ' Parsed with SClass.CultureInfo, the same culture SaveRoute uses to format the
                ' numbers.
                If ll.Length = 2 Then pts.Add(New Global.MapControl.LatLng(Single.Parse(ll(0), SClass.CultureInfo), Single.Parse(ll(1), SClass.CultureInfo)))
            Next
            If pts.Count > 0 Then MapCtrl.ShowPolyline(pts, MapControl.MapControl.LineColor.Red)
            For Each drRF As DSHelios.ReferenceRow In DClass.GetReferencesByRoute(RouteID).Rows
                ' Each reference on the route gets a marker. A missing RiskID is passed as 1.
                MapCtrl.AddReferenceMarker(drRF.ReferenceID, drRF.Reference, drRF.TypeID, drRF.Type, drRF.Icon, drRF.AreaType, drRF.Latitude, drRF.Longitude, drRF.Radius, drRF.Polygon, If(drRF.IsRiskIDNull, 1, drRF.RiskID))
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LoadRoute", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' The path of the period becomes a new route: its points, in time order, go to FrmReplayRota.
    ''' </summary>
    Private Sub SaveRoute()
        If Not HasPositions() Then Exit Sub
        ' Builds the text that LoadRoute reads: points joined by ";", each written as "lat,lon"
        ' with six decimals in SClass.CultureInfo, so 1.5 becomes 1.500000.
        Dim coords As String = String.Join(";", Positions.Select(Function(r) r.Latitude.ToString("0.000000", SClass.CultureInfo) & "," & r.Longitude.ToString("0.000000", SClass.CultureInfo)))
        Using frm As New FrmReplayRota
            ' The coordinates, and the point count as text, go to the dialog. Using disposes the
            ' dialog once it closes.
            frm.StartMe(coords, CStr(Positions.Count))
            frm.ShowDialog(Me)
        End Using
    End Sub

#End Region

#Region "Print"

    Private Sub Imprimir()
        ' Printing checks the event table, not Positions, so a period that has events but no
        ' positions still prints.
        If dte Is Nothing OrElse dte.Rows.Count = 0 Then
            MessageBox.Show(Me, "Carregue as posições de uma unidade antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        Dim Report As New RptReplay
        ' The report gets its own rows: Merge copies the events into the report's dataset.
        Report.DsHelios.Events.Merge(dte)
        Report.txtUnidade.Text = "Unidade: " & Repository
        Report.txtCriterio.Text = String.Format("Período: {0} a {1}", DateEdit1.DateTime.ToString(My.Resources.Resource.DateTimeFormat), DateEdit2.DateTime.ToString(My.Resources.Resource.DateTimeFormat))
        Cursor.Current = Cursors.Default
        ' DoEvents lets the cursor reset take effect before the preview opens.
        Application.DoEvents()
        Report.ShowPreview()
    End Sub

#End Region

End Class
