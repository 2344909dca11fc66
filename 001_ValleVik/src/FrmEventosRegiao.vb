''' <summary>
''' Events of a period around a point: the point (typed, or the point moved on the map), a radius
''' in metres and the period go to GetEventsByCoordinates; the events found are listed, shown on
''' the map and printed from the grid.
''' </summary>
Public Class FrmEventosRegiao
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Raised once per successful search, after the grid is bound, with a text giving how many
    ''' events were found; a search that stops on a validation message does not raise it.
    ''' </summary>
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' The table from the last search, bound to GridEventos. It is replaced on every search and is
    ''' never Nothing after one, because an empty table stands in for a Nothing result.
    ''' </summary>
    Private dte As DSHelios.EventsDataTable

    Public Sub New()
        InitializeComponent()
        Me.Text = "Eventos por Região"
    End Sub

#Region "Form"

    Private Sub FrmEventosRegiao_Load(sender As Object, e As System.EventArgs) Handles Me.Load
        Try
            ' StartMap needs the map to have finished loading, so it runs from this handler.
            ' FormClosing detaches the handler again.
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded
            ' Both editors take their mask from the same resource, so the start and end of the
            ' period are typed the same way.
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default period is the last day.
            DateEdit1.EditValue = DateAdd(DateInterval.Day, -1, Now)
            DateEdit2.EditValue = Now
        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise the form opens with whatever
            ' was set before the failure.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FrmEventosRegiao_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmEventosRegiao_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Detaches the handler attached in Load, keeping the pair balanced. Any failure here
            ' is ignored, so closing always goes ahead.
            RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are told apart by their Tag text, and a button with any other tag does
            ' nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ' The preview prints the grid as it stands, with the rows of the last search.
                    GridEventos.ShowPrintPreview()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub MapLoaded()
        Try
            ' The map is started with the circle profile and button zoom control. The circle
            ' profile is the one whose moved point feeds MapCtrl_PointMoved.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Circle, MapControl.MapControl.ZoomControl.Button)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' The point moved on the map becomes the centre of the search.
    ''' </summary>
    Private Sub MapCtrl_PointMoved(ByVal latlon As MapControl.LatLng) Handles MapCtrl.PointMoved
        Try
            ' The point is written with SClass.CultureInfo, the same culture GetEvents parses
            ' with, so a point moved on the map reads back as the same number.
            TxtLatitude.Text = latlon.Lat.ToString(SClass.CultureInfo)
            TxtLongitude.Text = latlon.Lng.ToString(SClass.CultureInfo)
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Events"

    Private Sub BtnListar_Click(sender As Object, e As System.EventArgs) Handles BtnListar.Click
        GetEvents()
    End Sub

    Private Sub GetEvents()
        Dim lat, lon As Double
        Try
            ' Coordinates are typed with a point as decimal separator; a comma is taken as well.
            If Not Double.TryParse(TxtLatitude.Text.Trim.Replace(",", "."), Globalization.NumberStyles.Float, SClass.CultureInfo, lat) OrElse
                Not Double.TryParse(TxtLongitude.Text.Trim.Replace(",", "."), Globalization.NumberStyles.Float, SClass.CultureInfo, lon) Then
                ' Reached when either field fails to parse. With a point as the culture's decimal
                ' separator, "-23,5" becomes "-23.5" and passes, but "1,234.5" becomes "1.234.5"
                ' and fails, because NumberStyles.Float allows no group separators.
                MessageBox.Show(Me, "Informe a latitude e a longitude do ponto antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' CInt rounds to the nearest integer, with halves going to the even value, so 0.4
            ' gives 0 and is rejected. The same rounded value is later sent to the service and
            ' used for the circle.
            If CInt(SpinRaio.Value) <= 0 Then
                MessageBox.Show(Me, "Informe o raio da região antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' An equal start and end is rejected, not only a later start. An empty editor stops
            ' the search here, before its DateTime is read.
            If DateEdit1.EditValue Is Nothing OrElse DateEdit2.EditValue Is Nothing OrElse DateEdit1.DateTime >= DateEdit2.DateTime Then
                MessageBox.Show(Me, "A data inicial deve ser anterior à data final.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            ' Set only after validation. The Finally block restores the cursor on every path,
            ' including exceptions.
            Cursor.Current = Cursors.WaitCursor
            ' The period goes as UTC yyyyMMddHHmmss.
            Dim DateIni As String = Format(DateEdit1.DateTime.ToUniversalTime, "yyyyMMddHHmmss")
            Dim DateEnd As String = Format(DateEdit2.DateTime.ToUniversalTime, "yyyyMMddHHmmss")
            ' Lat and lon are narrowed to Single, which keeps about seven significant digits:
            ' -23.5505199 is sent as roughly -23.55052. The radius goes as the rounded integer of
            ' metres.
            dte = DClass.GetEventsByCoordinates(DateIni, DateEnd, CSng(lat), CSng(lon), CInt(SpinRaio.Value))
            ' Substituting an empty table lets the grid, the count message and the focused-row
            ' handler work with zero rows; the message then reads "0 eventos na região.".
            If dte Is Nothing Then dte = New DSHelios.EventsDataTable
            GridEventos.DataSource = dte
            GridEventos.RefreshDataSource()
            RaiseEvent ShowWindowPanel(String.Format("{0} eventos na região.", dte.Rows.Count))

            ' Clears the markers added by focusing rows in the previous result before the new
            ' circle is drawn. Markers then build up again as rows are focused, until the next
            ' search.
            MapCtrl.RemoveAllMarkers()
            MapCtrl.ShowCircunference(CSng(lat), CSng(lon), CInt(SpinRaio.Value), MapControl.MapControl.AreaColor.Blue)
            ' The map is centred on the searched point at zoom level 15, whatever the radius.
            MapCtrl.SetCenter(CSng(lat), CSng(lon), 15)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetEvents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewEventos_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewEventos.FocusedRowChanged
        Try
            ' A negative handle means no data row is focused, for example while the grid is empty.
            If ViewEventos.FocusedRowHandle < 0 Then Exit Sub
            Dim row As DSHelios.EventsRow = CType(ViewEventos.GetDataRow(ViewEventos.FocusedRowHandle), DSHelios.EventsRow)
            ' Only rows whose MsgSource is "UNIT" get a marker; focusing any other row leaves the
            ' map unchanged.
            If row.MsgSource = "UNIT" Then
                ' The marker is keyed by RepositoryID, and ShowInfoWindow opens it by that same
                ' key, so a later row of the same repository reuses that key.
                MapCtrl.AddMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p><p><b>Evento:</b> {1}</p>", row.Repository, row.Event_), row.Latitude, row.Longitude, row.Heading, 0)
                MapCtrl.ShowInfoWindow(row.RepositoryID)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
