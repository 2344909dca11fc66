' Historical telemetry form for one driver over a chosen time range. On load it sets a default
' one-hour window ending now and fills the driver grid. The report button reads the focused driver
' and the two dates, binds the returned telemetry to the banded grid and draws the chart. Moving
' focus in that grid redraws the map around the focused reading and asks for its address. The map
' is started only after it raises MapLoaded, which is why the handler is attached first on load.
Imports System.Data.SqlClient
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports System.Windows.Forms
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGrid.Views.Base
Imports System.ServiceModel

Partial Public Class FrmTelemetriaHistorico
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' The handler is attached before anything else so the map can start once it reports loaded.
    ''' The default range is the last hour: opened at 14:30 it covers 13:30 to 14:30. Any exception
    ''' is caught and ignored, so steps after a failure are left undone without a message.
    ''' </summary>
    Private Sub FrmTelemetria_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded

            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now

            GetDrivers()
        Catch ex As Exception
        End Try
    End Sub

#Region "Telemetria"
    ''' <summary>
    ''' Each focus change in the telemetry grid redraws the map through RowChanged.
    ''' </summary>
    Private Sub BandedGridViewTlm_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles BandedGridViewTlm.FocusedRowChanged
        RowChanged()
    End Sub

#End Region

#Region "Botões"
    Private Sub BtnRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRelatorio.Click
        ' Obtém o relatório de telemetria
        GetTelemetry()
    End Sub

    Private Sub BtnImprimir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnImprimir.Click
        ' The preview shows the telemetry grid in its current layout.
        GridControlTlm.ShowPrintPreview()
    End Sub
#End Region

    ''' <summary>
    ''' Runs only through the MapLoaded event, so StartMap is never called before the control is
    ''' ready.
    ''' </summary>
    Private Sub MapLoaded()
        Try
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Normal, MapControl.MapControl.ZoomControl.Large)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' dtm is bound both to the binding source and to the driver grid. The Finally block closes the
    ''' progress window on success and on error alike.
    ''' </summary>
    Private Sub GetDrivers()
        Try
            ShowProgressWindow("Aguarde", My.Resources.Resource.frmHistorico_relatorio_dados)
            dtm = ModMain.DClass.GetDrivers()
            DriverBindingSource.DataSource = dtm
            GridControlMot.DataSource = dtm
            GridControlMot.RefreshDataSource()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "GetDrivers", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' DriverID comes from the focused row of the driver grid, so the report follows whichever
    ''' driver is selected at the moment of the click. The chart is drawn only after the grid is
    ''' bound, and an exception at any step skips the rest and shows its message.
    ''' </summary>
    Private Sub GetTelemetry()
        Try
            ShowProgressWindow("Aguarde", My.Resources.Resource.frmHistorico_relatorio_dados)
            DriverID = CInt(GridViewM.GetFocusedRowCellValue(colDriverID))
            Dim dateFrom As Date = CDate(DateEdit1.EditValue)
            Dim dateTo As Date = CDate(DateEdit2.EditValue)
            dtt = ModMain.DClass.GetTelemetryByDriver(DriverID, dateFrom, dateTo)
            GridControlTlm.DataSource = dtt
            DrawChart()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "GetTelemetry", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub RowChanged()
        Try
            Dim rowHandle As Integer = BandedGridViewTlm.FocusedRowHandle
            MapCtrl.ClearMap()
            ' The last reading's address goes too, and a lookup still under way for it is ignored.
            LblAddress.Text = ""
            AddressRequestId += 1
            Dim row As DSHelios.TelemetryRow, previousRow As DSHelios.TelemetryRow, currentRow As DSHelios.TelemetryRow
            ' Handle 0, the first row, centres the map at zoom 16 with one marker of type 3. A
            ' positive handle plots the previous and current readings with type 2; focusing handle
            ' 5 plots rows 4 and 5. A negative handle leaves the map cleared.
            If rowHandle = 0 Then
                ShowProgressWindow("Aguarde", My.Resources.Resource.frmHistorico_relatorio_dados)
                row = CType(BandedGridViewTlm.GetDataRow(rowHandle), DSHelios.TelemetryRow)
                Dim latitude As Single = CSng(row.Latitude)
                Dim longitude As Single = CSng(row.Longitude)
                ' A zero latitude or longitude counts as no position, so no marker is drawn and no
                ' address is requested.
                If latitude <> 0 AndAlso longitude <> 0 Then
                    MapCtrl.SetCenter(CSng(row.Latitude), CSng(row.Longitude), 16)
                    MapCtrl.AddMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", row.Repository), CSng(row.Latitude), CSng(row.Longitude), CInt(Fix(row.Heading)), 3)
                    GetAddress(latitude, longitude)
                End If
            ElseIf rowHandle > 0 Then
                ShowProgressWindow("Aguarde", My.Resources.Resource.frmHistorico_relatorio_dados)
                ' Handle minus one is the row shown just above in the view's current order.
                previousRow = CType(BandedGridViewTlm.GetDataRow(rowHandle - 1), DSHelios.TelemetryRow)
                Dim previousLatitude As Single = CSng(previousRow.Latitude)
                Dim previousLongitude As Single = CSng(previousRow.Longitude)
                currentRow = CType(BandedGridViewTlm.GetDataRow(rowHandle), DSHelios.TelemetryRow)
                Dim currentLatitude As Single = CSng(currentRow.Latitude)
                Dim currentLongitude As Single = CSng(currentRow.Longitude)
                If previousLatitude <> 0 AndAlso previousLongitude <> 0 AndAlso currentLatitude <> 0 AndAlso currentLongitude <> 0 Then
                    MapCtrl.AddMarker(previousRow.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", previousRow.Repository), CSng(previousRow.Latitude), CSng(previousRow.Longitude), CInt(Fix(previousRow.Heading)), 2)
                    MapCtrl.AddMarker(currentRow.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", currentRow.Repository), CSng(currentRow.Latitude), CSng(currentRow.Longitude), CInt(Fix(currentRow.Heading)), 2)
                    ' Both markers are fitted into view instead of being centred on one.
                    MapCtrl.FitAllMarkers()
                    GetAddress(currentLatitude, currentLongitude)
                End If
            End If
        Catch ex As Exception
            ' The progress window is closed before any message, which appears only when
            ' ModMain.bShowError is set.
            HideProgressWindow()
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.Message, "gvReplay_FocusedRowChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            HideProgressWindow()
        End Try
    End Sub

End Class
