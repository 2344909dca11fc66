' Lets the user pick a unit from a grid and a date range, then plots speed against time with five
' series: the recorded speed plus four flat lines for maximum, average, minimum and limit speeds.
' Load fills the unit grid and presets the range. The list button calls FillChart, which clears
' the series, reads the focused grid row, converts both dates to UTC strings, fetches limits and
' profile rows through DClass, and adds one point per profile row to every series. A child status
' window reports progress during the fetch and is hidden in a Finally block. The print paths
' either print the chart directly or copy it into a bitmap for a report preview.
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing

Public Class FrmLogisticaPerfilVelocidade

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' FillChart resets these four speeds to zero on each run before filling them from the
    ''' SpeedLimits row, and plots them as constant values at every point.
    ''' </summary>
    Private VelMaxima, VelMedia, VelMinima, VelLimite As Integer
    Private UnitID As String = ""
    Private RepositoryID As Integer = -1
    Private Repository As String = ""
    Private dtp As DSHelios.SpeedProfileDataTable
    Private drp As DSHelios.SpeedProfileRow
    Private dtl As DSHelios.SpeedLimitsDataTable
    Private drl As DSHelios.SpeedLimitsRow
    Private BMP As Bitmap
    Private GRF As Graphics
    Private Base As Integer = 440
    Private BaseMult As Integer
    Private Rows As Integer
    Private ArrPag As New ArrayList
    Private ContPag As Integer = 1
    Private TotPag As Integer = 0
    Private ContMult As Integer
    Private fStatusWnd As FrmStatusWnd

#Region "Private Delegates"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

#End Region

    ''' <summary>
    ''' Clearing on Shown makes the chart open empty, whatever points the series hold before the
    ''' form appears.
    ''' </summary>
    Private Sub FrmPerfilVelocidade_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ClearPoints()
    End Sub

    Private Sub FrmPerfilVelocidade_Load(sender As System.Object, e As System.EventArgs) Handles Me.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            Call GetUnitsList()
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default range runs from one hour before now to now, in local time; FillChart
            ' converts both ends to UTC before querying.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            DockPanel1.ShowSliding()
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnListaUnidades_Click(sender As System.Object, e As System.EventArgs) Handles BtnListaUnidades.Click
        Call GetUnitsList()
    End Sub

    Private Sub BtnListar_Click(sender As System.Object, e As System.EventArgs) Handles BtnListar.Click
        FillChart()
    End Sub

    Private Sub GetUnitsList()
        Dim dt As DSHelios.UnitsListDataTable
        Try
            Cursor.Current = Cursors.WaitCursor
            dt = DClass.GetUnits
            UnitsListBindingSource.DataSource = dt
            GridUnidades.RefreshDataSource()
            ' Focusing the first row gives FillChart a row to read straight away; on an empty list
            ' no row is focused.
            If dt.Rows.Count > 0 Then ViewUnidades.FocusedRowHandle = 0
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillChart()
        Try
            ClearPoints()
            ' With no focused row the cell value is Nothing and ToString throws; the empty Catch
            ' below ends the run with the chart already cleared and the status window hidden by
            ' Finally.
            UnitID = (ViewUnidades.GetFocusedRowCellValue(colUnitID)).ToString
            RepositoryID = CInt((ViewUnidades.GetFocusedRowCellValue(colRepositoryID)).ToString)
            Repository = (ViewUnidades.GetFocusedRowCellValue(colRepository)).ToString
            Dim IniDate As Date = CDate(DateEdit1.EditValue)
            Dim EndDate As Date = CDate(DateEdit2.EditValue)
            ' The bounds go out as 14-digit UTC strings from year to second; at a local offset of
            ' UTC-3, a time of 14:05:09 appears in the string as hour 17, minute 05, second 09.
            Dim DateIni As String = Format(IniDate.ToUniversalTime, "yyyyMMddHHmmss")
            Dim DateEnd As String = Format(EndDate.ToUniversalTime, "yyyyMMddHHmmss")

            ' The title carries the focused unit's Repository name, and ShowReport copies this
            ' title and name into the report.
            ChartControl1.Titles(0).Text = String.Format("Gráfico de Perfil de Velocidade x Tempo [{0}]", Repository)
            Application.DoEvents()
            ShowProgressWindow("Aguarde", "Obtendo parâmetros...")
            ' Limits are queried by the unit, while the profile below is queried by the
            ' repository.
            dtl = DClass.GetSpeedLimits(UnitID, DateIni, DateEnd)
            ' The limit fields are set only when exactly one row comes back; otherwise they are
            ' zero, not the values of the previous run.
            VelMaxima = 0
            VelMedia = 0
            VelMinima = 0
            VelLimite = 0
            If dtl.Rows.Count = 1 Then
                drl = dtl.Rows(0)
                VelMaxima = drl.MaxSpeed
                VelMedia = drl.AvgSpeed
                VelMinima = drl.MinSpeed
                VelLimite = drl.MaxLimit
            End If
            ' The profile uses the same UTC bounds as the limits, but it is keyed by RepositoryID.
            dtp = DClass.GetSpeedProfileReport(RepositoryID, DateIni, DateEnd)
            Dim Item As Integer = 0
            Dim IDate As String
            For Each drp In dtp
                Item += 1
                ' The status text counts the rows as they are plotted: "Item 1", "Item 2", and so
                ' on.
                ShowProgressWindow("Aguarde", "Item " & CStr(Item))
                IDate = Format(drp.EventDate, "dd/MM/yy HH:mm:ss")
                ' Each limit series gets the same value at every event time, so it draws as a
                ' horizontal line across the whole profile.
                ChartControl1.Series("Maxima").Points.Add(New DevExpress.XtraCharts.SeriesPoint(IDate, New Double() {VelMaxima}))
                ChartControl1.Series("Media").Points.Add(New DevExpress.XtraCharts.SeriesPoint(IDate, New Double() {VelMedia}))
                ChartControl1.Series("Minima").Points.Add(New DevExpress.XtraCharts.SeriesPoint(IDate, New Double() {VelMinima}))
                ChartControl1.Series("Limite").Points.Add(New DevExpress.XtraCharts.SeriesPoint(IDate, New Double() {VelLimite}))
                ChartControl1.Series("Velocidade").Points.Add(New DevExpress.XtraCharts.SeriesPoint(IDate, New Double() {drp.Speed}))
            Next
            ' Force chart redraw.
            ChartControl1.Refresh()
        Catch ex As Exception
        Finally
            ' Runs on success and on error, so the status window never stays over the chart after
            ' a fetch.
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Series are found by name; if a name is missing, the lookup throws, and the message is shown
    ''' only when bShowError is set.
    ''' </summary>
    Private Sub ClearPoints()
        Try
            ChartControl1.Series("Maxima").Points.Clear()
            ChartControl1.Series("Media").Points.Clear()
            ChartControl1.Series("Minima").Points.Clear()
            ChartControl1.Series("Limite").Points.Clear()
            ChartControl1.Series("Velocidade").Points.Clear()

            'Force chart redraw.
            ChartControl1.Refresh()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        End Try
    End Sub

#Region "ToolBar"

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The button's Tag picks the action; a tag other than these two does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ShowReport()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub mItemPrintPreview_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mItemPrintPreview.Click
        Try
            ShowReport()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub mItemPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles mItemPrint.Click
        Try
            ' Stretch mode scales the chart to fill the printed page instead of keeping its
            ' on-screen size.
            ChartControl1.OptionsPrint.SizeMode = DevExpress.XtraCharts.Printing.PrintSizeMode.Stretch
            ChartControl1.Print()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Previews the speed-profile report: the chart, drawn into BMP, under the chart title and the
    ''' unit.
    ''' </summary>
    Private Sub ShowReport()
        ' The bitmap matches the control's size, so DrawToBitmap captures the whole chart at
        ' screen resolution; each call replaces the previous bitmap.
        BMP = New Bitmap(ChartControl1.Width, ChartControl1.Height)
        ChartControl1.DrawToBitmap(BMP, New Rectangle(0, 0, BMP.Width, BMP.Height))
        Dim rpt As New RptLogisticaPerfilVelocidade
        rpt.lblTitle.Text = ChartControl1.Titles(0).Text
        rpt.lblUnidade.Text = Repository
        rpt.XrPGrafico.Image = BMP
        rpt.ShowPreview()
    End Sub

#End Region

#Region "Progress Window"

    ''' <summary>
    ''' A call from another thread is passed to the UI thread through Invoke. On the UI thread the
    ''' status form is created on first use and reused afterwards.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else

                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' A form must stop being top-level before it can be given a parent control;
                    ' setting Parent on a top-level form throws.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The handler is added only once, because this branch runs only while
                    ' fStatusWnd is still Nothing.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                ' Bringing it to the front on each update keeps it above the chart while points
                ' are added.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Hiding keeps the instance so the next ShowProgressWindow reuses it; if it was never created,
    ''' nothing happens.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()
    End Sub

#End Region

End Class
