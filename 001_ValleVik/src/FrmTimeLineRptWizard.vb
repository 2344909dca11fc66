' Builds logistics schedule reports through a wizard: the user picks one of eight reports,
' supplies whatever that report needs (a route, a delay reason, a reference or a set of checked
' routes), picks a start and end date on two calendars, and gets the report in a preview window.
' The RadioGroupReports index drives the whole flow: page navigation, lazy loading of lists on
' page change, and the dispatch in Finalizar to one report builder. Each builder fetches rows
' through ModMain.DClass, puts them into DSTimeLine, DSHelios or the report's own dataset, fills
' the title, period and page formats, and calls ShowPreview. The route checkbox grid is backed by
' dt2, which GetRoutes builds, and dr2 follows its focused row. A child status form covers each
' list load.
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views
Imports DevExpress.XtraReports.UI

Public Class FrmTimeLineRptWizard

    ''' <summary>
    ''' Checkbox copy of the routes list. GetRoutes rebuilds it on every call and binds it to
    ''' GridViewRoutes2, and EstatisticaReferencias reads its Selected flags to choose routes.
    ''' </summary>
    Private dt2 As DSHelios.Routes2DataTable
    ''' <summary>
    ''' Row of dt2 that has the focus in GridViewRoutes2. FocusedRowChanged and GetRoutes keep it
    ''' current, and the checkbox handler writes its Selected flag.
    ''' </summary>
    Private dr2 As DSHelios.Routes2Row

    Public Event ShowWindowPanel(ByVal value As String)   'evento para exibir quadro com mensagem


#Region "Formulário"


    ''' <summary>
    ''' Redirects each page move by report index. Forward from the welcome page jumps to the input
    ''' page that report needs; reports 0 and 2 go straight to completion, and reports 5 and 7 share
    ''' the reference page. Forward from any other page goes to completion. Backward from completion
    ''' returns to that report's input page, and backward from any other page returns to welcome. An
    ''' index outside 0 to 7 matches no case, so e.Page keeps the wizard's own target.
    ''' </summary>
    Private Sub ReportWizard_SelectedPageChanging(ByVal sender As System.Object, ByVal e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles ReportWizard.SelectedPageChanging

        Try
            Dim index As Integer = 0
            index = Me.RadioGroupReports.SelectedIndex

            If e.Direction = DevExpress.XtraWizard.Direction.Forward Then
                If e.PrevPage Is Me.WizardPageWelcome Then
                    Select Case index
                        Case 0
                            e.Page = Me.WizardPageCompletion
                        Case 1
                            e.Page = Me.WizardPageRota
                        Case 2
                            e.Page = Me.WizardPageCompletion
                        Case 3
                            e.Page = Me.WizardPageAtrasoChegada
                        Case 4
                            e.Page = Me.WizardPageAtrasoPartida
                        Case 5
                            e.Page = Me.WizardPageReference
                        Case 6
                            e.Page = Me.WizardPageRota2
                        Case 7
                            e.Page = Me.WizardPageReference
                    End Select
                Else
                    e.Page = Me.WizardPageCompletion
                End If
            ElseIf e.Direction = DevExpress.XtraWizard.Direction.Backward Then
                If e.PrevPage Is Me.WizardPageCompletion Then
                    Select Case index
                        Case 0
                            e.Page = Me.WizardPageWelcome
                        Case 1
                            e.Page = Me.WizardPageRota
                        Case 2
                            e.Page = Me.WizardPageWelcome
                        Case 3
                            e.Page = Me.WizardPageAtrasoChegada
                        Case 4
                            e.Page = Me.WizardPageAtrasoPartida
                        Case 5
                            e.Page = Me.WizardPageReference
                        Case 6
                            e.Page = Me.WizardPageRota2
                        Case 7
                            e.Page = Me.WizardPageReference
                    End Select
                Else
                    e.Page = Me.WizardPageWelcome
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Runs after every page change and loads the selected report's list only while its grid or
    ''' list box is still empty, so moving back and forth does not fetch again. Reports 3 and 4 both
    ''' test LbcArrival because GetDelayReasons fills both reason lists in one call. Report 6 tests
    ''' GridViewRoutes2 because GetRoutes fills both route grids. Any failure is swallowed.
    ''' </summary>
    Private Sub ReportWizard_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardPageChangedEventArgs) Handles ReportWizard.SelectedPageChanged
        Try
            Dim index As Integer = 0
            index = Me.RadioGroupReports.SelectedIndex
            Select Case index
                Case 1  'Rota
                    If Me.GridViewRoutes.DataRowCount = 0 Then
                        Me.GetRoutes()
                    End If
                Case 3  'Atraso
                    If Me.LbcArrival.ItemCount = 0 Then
                        Me.GetDelayReasons()
                    End If
                Case 4  'Atraso
                    If Me.LbcArrival.ItemCount = 0 Then
                        Me.GetDelayReasons()
                    End If
                Case 5  'Referencia
                    If Me.GridViewReferences.DataRowCount = 0 Then
                        Me.GetReferences()
                    End If
                Case 6  'Estatistica Referencia
                    If Me.GridViewRoutes2.DataRowCount = 0 Then
                        Me.GetRoutes()
                    End If

                Case 7  'Referencia 2
                    If Me.GridViewReferences.DataRowCount = 0 Then
                        Me.GetReferences()
                    End If
            End Select

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Finish hands control to Finalizar, which checks the dates and runs the selected report
    ''' builder.
    ''' </summary>
    Private Sub ReportWizard_FinishClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportWizard.FinishClick
        Me.Finalizar()
    End Sub


    Private Sub ReportWizard_CancelClick(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles ReportWizard.CancelClick
        Me.FormClose()
    End Sub


    ''' <summary>
    ''' Reloads the reference grid on demand through the same loader the page-change handler uses.
    ''' </summary>
    Private Sub BtnReferencias_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnReferencias.Click
        Me.GetReferences()
    End Sub


    ''' <summary>
    ''' Reloads both route grids; this also replaces dt2, so every route checkbox goes back to
    ''' unchecked.
    ''' </summary>
    Private Sub BtnRotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRotas.Click
        Me.GetRoutes()
    End Sub

    ''' <summary>
    ''' Reloading from the checkbox page clears every route the user had checked, because GetRoutes
    ''' builds a new dt2.
    ''' </summary>
    Private Sub BtnRotas2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRotas2.Click
        Me.GetRoutes()
    End Sub


    ''' <summary>
    ''' Keeps dr2 on the row the user focused, so the checkbox handler knows which route to update.
    ''' If the cast fails, the error is swallowed and dr2 keeps its previous row.
    ''' </summary>
    Private Sub GridViewRoutes2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewRoutes2.FocusedRowChanged
        Try
            Dim currentView As GridView = CType(sender, GridView)
            dr2 = CType(currentView.GetDataRow(e.FocusedRowHandle), DSHelios.Routes2Row)

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' PostEditor pushes the in-cell editor value to the grid first. The checkbox state is then
    ''' written straight into dr2.Selected, and the row and the table are both accepted, so dt2
    ''' carries no pending changes. With no focused row, dr2 is Nothing, the assignment raises, the
    ''' error is swallowed and the flag is not stored.
    ''' </summary>
    Private Sub RepositoryItemCheckEdit_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckEdit.EditValueChanged
        Try
            Me.GridViewRoutes2.PostEditor()
            Dim check As DevExpress.XtraEditors.CheckEdit = TryCast(sender, DevExpress.XtraEditors.CheckEdit)
            dr2.Selected = check.Checked
            dr2.AcceptChanges()
            dt2.AcceptChanges()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Option 1 enables the route checkbox grid so routes can be chosen. Option 0, or no option at
    ''' all (-1), disables it. This matches EstatisticaReferencias, which reads the checks only
    ''' under option 1.
    ''' </summary>
    Private Sub RadioGroupRotas_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RadioGroupRotas.EditValueChanged
        Try
            Select Case Me.RadioGroupRotas.SelectedIndex
                Case -1
                    Me.GridControlRoutes2.Enabled = False
                Case 0
                    Me.GridControlRoutes2.Enabled = False
                Case 1
                    Me.GridControlRoutes2.Enabled = True
            End Select

        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Close is wrapped so that an error raised while closing does not reach the wizard's cancel
    ''' handler.
    ''' </summary>
    Private Sub FormClose()
        Try
            Me.Close()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Fills both delay-reason list boxes from ModMain.DClass. Each row is wrapped in an item
    ''' object that holds its ID and text, and the first entry of each list is selected so
    ''' AtrasosChegada and AtrasosPartida always find a selection when rows exist. Items are
    ''' appended without clearing, which is why the page-change handler calls this only while
    ''' LbcArrival is empty. The progress window is hidden in Finally even when a query fails.
    ''' </summary>
    Private Sub GetDelayReasons()
        Try
            ShowProgressWindow("Aguarde", "Carregando dados...")

            Dim dt As DSHelios.LogisticsScheduleArrivalDelayReasonsDataTable = ModMain.DClass.GetSchedulesArrivalDelayReasons
            Dim dr As DSHelios.LogisticsScheduleArrivalDelayReasonsRow

            For Each dr In dt
                Me.LbcArrival.Items.Add(New ArrivalDelayReasonClass(dr.ArrivalDelayReasonID, dr.ArrivalDelayReason))
            Next
            If Me.LbcArrival.Items.Count > 0 Then
                Me.LbcArrival.SelectedIndex = 0
            End If

            Dim dtm As DSHelios.LogisticsScheduleDepartureDelayReasonsDataTable = ModMain.DClass.GetSchedulesDepartureDelayReasons
            Dim drm As DSHelios.LogisticsScheduleDepartureDelayReasonsRow

            For Each drm In dtm
                Me.LbcDeparture.Items.Add(New DepartureDelayReasonClass(drm.DepartureDelayReasonID, drm.DepartureDelayReason))
            Next
            If Me.LbcDeparture.Items.Count > 0 Then
                Me.LbcDeparture.SelectedIndex = 0
            End If

        Catch ex As Exception
        Finally
            Me.HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Binds the fetched references table to both the binding source and the grid, then refreshes
    ''' the grid so the new rows appear. Reports 5 and 7 read the focused row of this grid.
    ''' </summary>
    Private Sub GetReferences()
        Try
            ShowProgressWindow("Aguarde", "Carregando dados...")

            Dim dt As DSHelios.ReferenceDataTable = ModMain.DClass.GetReferences

            'Atualizar grid
            Me.ReferenceBindingSource.DataSource = dt
            Me.GridControlReferences.DataSource = dt
            Me.GridControlReferences.RefreshDataSource()

        Catch ex As Exception
        Finally
            Me.HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Loads routes once and feeds two grids: RoutesBindingSource serves the single-route page of
    ''' report 1, and a new Routes2 table with an unchecked Selected column serves the multi-route
    ''' page of report 6. Unlike the other loaders, a failure here is shown to the user in a message
    ''' box.
    ''' </summary>
    Private Sub GetRoutes()
        Try
            ShowProgressWindow("Aguarde", "Carregando dados...")

            Dim dt As DSHelios.RoutesDataTable = ModMain.DClass.GetRoutes

            'Atualizar grid
            Me.RoutesBindingSource.DataSource = dt

            ' The checkbox grid gets a fresh table on every load, so a reload resets every
            ' Selected flag to False.
            dt2 = New DSHelios.Routes2DataTable
            For Each dr As DSHelios.RoutesRow In dt
                dr2 = dt2.NewRoutes2Row
                dr2.Selected = False
                dr2.RouteID = dr.RouteID
                dr2.Route = dr.Route
                dt2.Rows.Add(dr2)
            Next

            Me.Routes2BindingSource.DataSource = dt2
            ' The loop left dr2 on the last row; a reload that keeps the focused handle raises no
            ' FocusedRowChanged, so dr2 is set to the focused row here.
            dr2 = CType(Me.GridViewRoutes2.GetFocusedDataRow(), DSHelios.Routes2Row)

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Me.HideProgressWindow()
        End Try
    End Sub


    ''' <summary>
    ''' Checks the dates, then runs the builder for the selected report. Only a start date later
    ''' than the end date is refused; equal dates pass, so a one-day period is allowed. An index
    ''' outside 0 to 7 runs nothing.
    ''' </summary>
    Private Sub Finalizar()
        Try
            'Verificar as datas
            If Me.MonthCalendar1.SelectionStart > Me.MonthCalendar2.SelectionStart Then
                ' Exits before any query, so the user can fix the calendars and press Finish
                ' again.
                MessageBox.Show(Me, "Verifique as datas selecionadas antes de prosseguir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            Select Case Me.RadioGroupReports.SelectedIndex
                Case 0  'Cronograma detalhado
                    Me.CronogramaDetalhado()

                Case 1  'Cronograma detalhado por rota
                    Me.CronogramaDetalhadoPorRota()

                Case 2  'Estatistica Atraso
                    Me.EstatisticaAtraso()

                Case 3  'Atraso Chegada
                    Me.AtrasosChegada()

                Case 4  'Atraso Partida
                    Me.AtrasosPartida()

                Case 5  'Referencias
                    Me.ReferenciaMotivos()

                Case 6  'Estatistica Referencias
                    Me.EstatisticaReferencias()

                Case 7  'Referencia
                    Me.DemonstrativoReferencia()

            End Select

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Relatórios"

    ''' <summary>
    ''' Builds the detailed timeline for every schedule in the period. It fetches the schedules,
    ''' sorts each schedule item by arrival and departure punctuality, and writes the counts into
    ''' the report's summary cells before the preview.
    ''' </summary>
    Private Sub CronogramaDetalhado()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            ' Both dates go to the query as eight-digit year-month-day strings, taken from the
            ' first selected day of each calendar.
            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            'carregar dados
            Me.DSTimeLine.Clear()
            ' Replaces the form's DSTimeLine field with the dataset the query returns; the report
            ' is later bound to this new instance.
            Me.DSTimeLine = ModMain.DClass.GetSchedulesByInterval(dataInicio, dataFim)

            Dim RealCP As Integer = 0   'Realizada Certa no Prazo
            Dim RealCA As Integer = 0   'Realizada Certa Atrasada
            Dim RealPC As Integer = 0   'Realizada Partida no Prazo
            Dim RealPA As Integer = 0   'Realizada Partida Atrasada
            Dim DepPend As Integer = 0  'Partida Pendente - no Prazo
            Dim DepPendA As Integer = 0 'Partida Pendente - Atrasada
            Dim ArrPend As Integer = 0  'Chegada Pendente - no prazo
            Dim ArrPendA As Integer = 0 'Chegada Pendente Atrasada
            Dim Canceled As Integer = 0 'Cancelada

            Dim intervalo As TimeSpan
            ' A time counts as late when it is at least one whole minute after the fixed time; an
            ' early time, or one less than a minute late, counts as on time. Example: fixed 10:00
            ' and real 10:01 gives 1.0 minute, so late, while real 10:00:59 gives about 0.98, so
            ' on time. Items with no real time are measured against the current clock instead, so
            ' a past fixed time with nothing recorded counts as pending and late.
            For Each row As DSTimeLine.ScheduleItemRow In Me.DSTimeLine.ScheduleItem
                ' DoEvents keeps the window painting while a long period is classified.
                Application.DoEvents()
                ' Items with reason ID 3 are counted only as cancelled and skip every time check.
                If row.ArrivalDelayReasonID = 3 Then  'cancelado
                    Canceled += 1
                Else
                    'Chegada
                    If row.IsRealArrivalTimeNull Then
                        intervalo = Now - row.FixedArrivalTime
                        If intervalo.TotalMinutes >= 1 Then
                            DepPendA += 1
                        Else
                            DepPend += 1
                        End If
                    Else
                        ' Covers items that already have a real arrival. Their arrival lateness is
                        ' counted here, and only these items go on to the departure check below,
                        ' so an item still waiting to arrive never enters a departure count.
                        intervalo = row.RealArrivalTime - row.FixedArrivalTime
                        If intervalo.TotalMinutes >= 1 Then
                            RealCA += 1
                        Else
                            RealCP += 1
                        End If

                        'Partida
                        If row.IsRealDepartureTimeNull Then
                            intervalo = Now - row.FixedDepartureTime
                            If intervalo.TotalMinutes >= 1 Then
                                ArrPendA += 1
                            Else
                                ArrPend += 1
                            End If
                        Else
                            intervalo = row.RealDepartureTime - row.FixedDepartureTime
                            If intervalo.TotalMinutes >= 1 Then
                                RealPA += 1
                            Else
                                RealPC += 1
                            End If
                        End If
                    End If
                End If
            Next
            ' The report is bound to the whole DSTimeLine. The summary cells receive the Integer
            ' counters, which are converted to text on assignment.
            Dim Report As New RptLogisticaCronograma
            Report.DataSource = Me.DSTimeLine

            ' The title is the description of the selected report option, in upper case.
            Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
            ' The period label joins the two calendar dates with " a ", each formatted with the
            ' DateFormat2 resource.
            Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                    Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
            Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

            Report.XrTableCellCCP.Text = RealCP
            Report.XrTableCellCCA.Text = RealCA
            Report.XrTableCellPCP.Text = RealPC
            Report.XrTableCellPCA.Text = RealPA
            ' NItens counts every item row, cancelled ones included. Pendentes is the number of
            ' non-cancelled items with no real arrival time, whether on time or late.
            Report.XrTableCellNItens.Text = Me.DSTimeLine.ScheduleItem.Rows.Count
            Report.XrTableCellPendentes.Text = DepPend + DepPendA
            Report.XrTableCellCancelados.Text = Canceled

            ' The cursor is reset before ShowPreview so the preview does not open under a wait
            ' cursor. Finally resets it again when an error cuts the method short.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Application.DoEvents()

            'apresentar relatório
            Report.ShowPreview()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Uses the same counting as CronogramaDetalhado, limited to the route focused in
    ''' GridViewRoutes. With no focused route, nothing is fetched or shown. Errors end the method
    ''' without a message.
    ''' </summary>
    Private Sub CronogramaDetalhadoPorRota()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            Dim row As DSHelios.RoutesRow = CType(Me.GridViewRoutes.GetFocusedDataRow(), DSHelios.RoutesRow)
            Dim rotaID As Integer = 0
            Dim rota As String = String.Empty
            If Not row Is Nothing Then
                rotaID = row.RouteID
                rota = row.Route

                'carregar dados
                Me.DSTimeLine.Clear()
                ' The period's schedules, of the chosen route only.
                Me.DSTimeLine = ModMain.DClass.GetSchedulesByInterval(dataInicio, dataFim)
                ' Matching schedules are copied with ToList before deletion, so the table is not
                ' changed while it is being enumerated. Each schedule's "Detalhes" child rows are
                ' deleted before the schedule itself. Schedules with no route are dropped along
                ' with those of other routes.
                For Each sch As DSTimeLine.ScheduleRow In Me.DSTimeLine.Schedule.Where(Function(x) x.IsRouteIDNull OrElse x.RouteID <> rotaID).ToList
                    For Each it As DataRow In sch.GetChildRows("Detalhes")
                        it.Delete()
                    Next
                    sch.Delete()
                Next
                ' AcceptChanges removes the deleted rows for good, so the loop below and the
                ' report's item count see only the chosen route's items.
                Me.DSTimeLine.AcceptChanges()

                Dim RealCP As Integer = 0   'Realizada Certa no Prazo
                Dim RealCA As Integer = 0   'Realizada Certa Atrasada
                Dim RealPC As Integer = 0   'Realizada Partida no Prazo
                Dim RealPA As Integer = 0   'Realizada Partida Atrasada
                Dim DepPend As Integer = 0  'Partida Pendente - no Prazo
                Dim DepPendA As Integer = 0 'Partida Pendente - Atrasada
                Dim ArrPend As Integer = 0  'Chegada Pendente - no prazo
                Dim ArrPendA As Integer = 0 'Chegada Pendente Atrasada
                Dim Canceled As Integer = 0 'Cancelada

                Dim intervalo As TimeSpan
                ' Classification rules are the same as in CronogramaDetalhado: a real time at
                ' least one whole minute after the fixed time is late, and a missing real time is
                ' measured against the current clock.
                For Each rw As DSTimeLine.ScheduleItemRow In Me.DSTimeLine.ScheduleItem
                    Application.DoEvents()
                    If rw.ArrivalDelayReasonID = 3 Then  'cancelado
                        Canceled += 1
                    Else
                        'Chegada
                        If rw.IsRealArrivalTimeNull Then
                            intervalo = Now - rw.FixedArrivalTime
                            If intervalo.TotalMinutes >= 1 Then
                                DepPendA += 1
                            Else
                                DepPend += 1
                            End If
                        Else
                            intervalo = rw.RealArrivalTime - rw.FixedArrivalTime
                            If intervalo.TotalMinutes >= 1 Then
                                RealCA += 1
                            Else
                                RealCP += 1
                            End If

                            'Partida
                            If rw.IsRealDepartureTimeNull Then
                                intervalo = Now - rw.FixedDepartureTime
                                If intervalo.TotalMinutes >= 1 Then
                                    ArrPendA += 1
                                Else
                                    ArrPend += 1
                                End If
                            Else
                                intervalo = rw.RealDepartureTime - rw.FixedDepartureTime
                                If intervalo.TotalMinutes >= 1 Then
                                    RealPA += 1
                                Else
                                    RealPC += 1
                                End If
                            End If
                        End If
                    End If
                Next

                Dim Report As New RptLogisticaCronogramaRota
                Report.DataSource = Me.DSTimeLine

                Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
                Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                        Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
                ' The route label shows the ID, then the name; for example, route 12 named Norte
                ' gives "12 - Norte".
                Report.XrLabelRota.Text = String.Format("{0} - {1}", rotaID, rota)
                Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
                Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

                Report.XrTableCellCCP.Text = RealCP
                Report.XrTableCellCCA.Text = RealCA
                Report.XrTableCellPCP.Text = RealPC
                Report.XrTableCellPCA.Text = RealPA
                ' After the filtering above, this counts only the chosen route's item rows.
                Report.XrTableCellNItens.Text = Me.DSTimeLine.ScheduleItem.Rows.Count
                Report.XrTableCellPendentes.Text = DepPend + DepPendA
                Report.XrTableCellCancelados.Text = Canceled

                System.Windows.Forms.Cursor.Current = Cursors.Default
                Application.DoEvents()

                'apresentar relatório
                Report.ShowPreview()
            End If

        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Builds the delay statistics report. Query rows are copied field by field (Quantity, Reason,
    ''' ReasonID, Source) into the matching table of the report's own DSHelios dataset rather than
    ''' the form's dataset. No DataSource is assigned here.
    ''' </summary>
    Private Sub EstatisticaAtraso()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            Dim report As RptLogisticaAtrasos = New RptLogisticaAtrasos
            Dim ds As DSHelios = report.DSHelios
            Dim dt As DSHelios.LogisticsScheduleDelaysStatisticsDataTable = New DSHelios.LogisticsScheduleDelaysStatisticsDataTable
            dt = ModMain.DClass.GetSchedulesDelaysStatistics(dataInicio, dataFim)

            ' Each copied row is added to the report's table through its typed Add method, in the
            ' order the query returned it.
            For Each row As DSHelios.LogisticsScheduleDelaysStatisticsRow In dt
                Dim dr As DSHelios.LogisticsScheduleDelaysStatisticsRow = ds.LogisticsScheduleDelaysStatistics.NewLogisticsScheduleDelaysStatisticsRow
                dr.Quantity = row.Quantity
                dr.Reason = row.Reason
                dr.ReasonID = row.ReasonID
                dr.Source = row.Source
                ds.LogisticsScheduleDelaysStatistics.AddLogisticsScheduleDelaysStatisticsRow(dr)
            Next

            report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
            report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                    Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
            report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

            System.Windows.Forms.Cursor.Current = Cursors.Default
            Application.DoEvents()

            'apresentar relatório
            report.ShowPreview()

        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Builds the arrival delay report for the reason selected in LbcArrival. With no selection,
    ''' the cast gives Nothing, reading its ID raises, and the error text is shown in a message box.
    ''' </summary>
    Private Sub AtrasosChegada()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim arrivalDelayReason As ArrivalDelayReasonClass
            arrivalDelayReason = CType(Me.LbcArrival.SelectedItem, ArrivalDelayReasonClass)
            Dim arrivalDelayReasonID As Integer = arrivalDelayReason.ArrivalDelayReasonID
            Dim arrivalDelayReasonDescription As String = arrivalDelayReason.ArrivalDelayReason

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            'carregar dados
            Dim dt As DSHelios.LogisticsScheduleArrivalDelaysDataTable = New DSHelios.LogisticsScheduleArrivalDelaysDataTable
            ' The query filters by the selected reason ID and by the two date strings.
            dt = ModMain.DClass.GetSchedulesArrivalDelays(arrivalDelayReasonID, dataInicio, dataFim)

            'preparar dados
            Me.DSHelios.Clear()
            ' Clearing before Merge makes the report show only this query's rows, not rows left in
            ' the shared DSHelios by an earlier report run.
            Me.DSHelios.Merge(dt)

            'Atualizar relatório
            Dim Report As New RptLogisticaAtrasosChegada
            Report.DataSource = Me.DSHelios
            Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
            Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                    Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
            Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers
            ' The header cell shows the reason text, not its ID.
            Report.XrTableCellMotivo.Text = arrivalDelayReasonDescription

            System.Windows.Forms.Cursor.Current = Cursors.Default
            Application.DoEvents()
            Report.ShowPreview()

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Works like AtrasosChegada for departures, reading LbcDeparture and calling the departure
    ''' delay query. Here an error ends the method with no message.
    ''' </summary>
    Private Sub AtrasosPartida()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim departureDelayReason As DepartureDelayReasonClass
            departureDelayReason = CType(Me.LbcDeparture.SelectedItem, DepartureDelayReasonClass)
            Dim departureDelayReasonID As Integer = departureDelayReason.DepartureDelayReasonID
            Dim departureDelayReasonDescription As String = departureDelayReason.DepartureDelayReason

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            'carregar dados
            Dim dt As DSHelios.LogisticsScheduleDepartureDelaysDataTable = New DSHelios.LogisticsScheduleDepartureDelaysDataTable
            dt = ModMain.DClass.GetSchedulesDepartureDelays(departureDelayReasonID, dataInicio, dataFim)

            'preparar dados
            Me.DSHelios.Clear()
            ' Clearing before Merge keeps rows from earlier report runs out of the shared
            ' DSHelios.
            Me.DSHelios.Merge(dt)

            'Atualizar relatório
            Dim Report As New RptLogisticaAtrasosPartida
            Report.DataSource = Me.DSHelios
            Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
            Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                    Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
            Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers
            Report.XrTableCellMotivo.Text = departureDelayReasonDescription

            System.Windows.Forms.Cursor.Current = Cursors.Default
            Application.DoEvents()
            Report.ShowPreview()

        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' RadioGroupRotas sets the scope. Option 0 asks for the statistics of all routes, and option 1
    ''' asks for the checked routes only. With no option selected (-1), no case matches and nothing
    ''' is built.
    ''' </summary>
    Private Sub EstatisticaReferencias()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")
            Dim index As Integer = Me.RadioGroupRotas.SelectedIndex

            Select Case index
                Case 0
                    Dim dts As DSHelios.LogisticsScheduleReferencesStatisticsDataTable = New DSHelios.LogisticsScheduleReferencesStatisticsDataTable
                    dts = ModMain.DClass.GetSchedulesReferencesStatistics(dataInicio, dataFim)

                    'preparar dados
                    Me.DSHelios.Clear()
                    ' Clearing first replaces any rows an earlier report left in the shared
                    ' dataset.
                    Me.DSHelios.Merge(dts)

                    'Atualizar relatório
                    Dim Report As New RptLogisticaReferenciasEstatistica
                    Report.DataSource = Me.DSHelios
                    Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
                    Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                            Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
                    Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
                    Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    Application.DoEvents()
                    Report.ShowPreview()

                Case 1
                    Dim ordemServicoIDs As String = ""
                    ' The loop variable is local, so the field dr2 keeps following the focused row.
                    For Each dr As DSHelios.Routes2Row In Me.dt2
                        If dr.Selected = True Then
                            ' Checked route IDs are joined with a "|" separator, which is added
                            ' only after the first ID. For example, routes 4, 7 and 12 checked
                            ' give "4|7|12", and that string is passed as the route filter.
                            ordemServicoIDs &= IIf(ordemServicoIDs.Length > 0, "|", "") & dr.RouteID
                        End If
                    Next
                    ' If no route is checked, the method stops here with a prompt, before any
                    ' query. The wait cursor is still reset by Finally.
                    If ordemServicoIDs.Length = 0 Then
                        MessageBox.Show(Me, "Selecione as rotas desejadas antes de prosseguir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                        Exit Sub
                    End If

                    Dim dts2 As DSHelios.LogisticsScheduleReferencesStatisticsDataTable = New DSHelios.LogisticsScheduleReferencesStatisticsDataTable
                    dts2 = ModMain.DClass.GetSchedulesReferencesStatistics2(dataInicio, dataFim, ordemServicoIDs)

                    'preparar dados
                    Me.DSHelios.Clear()
                    Me.DSHelios.Merge(dts2)

                    'Atualizar relatório
                    Dim Report2 As New RptLogisticaReferenciasEstatistica
                    Report2.DataSource = Me.DSHelios
                    Report2.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
                    Report2.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                            Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
                    Report2.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
                    Report2.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

                    System.Windows.Forms.Cursor.Current = Cursors.Default
                    Application.DoEvents()
                    Report2.ShowPreview()

            End Select

        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Builds the reference delay report for the reference focused in GridViewReferences. With no
    ''' focused row, nothing happens. The reference ID and name go into two separate header cells.
    ''' </summary>
    Private Sub ReferenciaMotivos()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim dataInicio As String = Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString("yyyyMMdd")
            Dim dataFim As String = Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString("yyyyMMdd")

            Dim row As DSHelios.ReferenceRow = CType(Me.GridViewReferences.GetFocusedDataRow(), DSHelios.ReferenceRow)
            Dim referenceID As Integer = 0
            Dim reference As String = String.Empty
            If Not row Is Nothing Then
                referenceID = row.ReferenceID
                reference = row.Reference

                'carregar dados
                Dim dts As DSHelios.LogisticsScheduleReferenceDelaysStatisticsDataTable = New DSHelios.LogisticsScheduleReferenceDelaysStatisticsDataTable
                ' The query takes the reference ID and the two date strings.
                dts = ModMain.DClass.GetSchedulesReferenceDelaysStatistics(referenceID, dataInicio, dataFim)

                'preparar dados
                Me.DSHelios.Clear()
                Me.DSHelios.Merge(dts)

                'Atualizar relatório
                Dim Report As New RptLogisticaReferenciaAtrasos
                Report.DataSource = Me.DSHelios
                Report.XrLabelTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
                Report.XrLabelPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                        Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
                Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
                Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers
                Report.XrTableCellReferenceID.Text = referenceID
                Report.XrTableCellReference.Text = reference

                System.Windows.Forms.Cursor.Current = Cursors.Default
                Application.DoEvents()
                Report.ShowPreview()
            End If
        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Works like ReferenciaMotivos, but passes the calendar dates to the query as Date values
    ''' rather than formatted strings. The reference label joins ID and name with a hyphen, for
    ''' example "5-Carga".
    ''' </summary>
    Private Sub DemonstrativoReferencia()
        Try
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim dataInicio As Date = Me.MonthCalendar1.SelectionStart
            Dim dataFim As Date = Me.MonthCalendar2.SelectionStart

            Dim row As DSHelios.ReferenceRow = CType(Me.GridViewReferences.GetFocusedDataRow(), DSHelios.ReferenceRow)
            Dim referenceID As Integer = 0
            Dim reference As String = String.Empty
            If Not row Is Nothing Then
                referenceID = row.ReferenceID
                reference = row.Reference

                'carregar dados
                Dim dt As DSHelios.SchedulesReferenceReportDataTable = New DSHelios.SchedulesReferenceReportDataTable
                dt = ModMain.DClass.GetSchedulesReferenceReport(referenceID, dataInicio, dataFim)

                'preparar dados
                Me.DSHelios.Clear()
                ' Clearing before Merge keeps only this reference's rows in the shared dataset.
                Me.DSHelios.Merge(dt)

                'Atualizar relatório
                Dim Report As New RptLogisticaDemonstrativoReferencia
                Report.DataSource = Me.DSHelios
                Report.XrLblTitle.Text = Me.RadioGroupReports.Properties.Items(Me.RadioGroupReports.SelectedIndex).Description.ToUpper()
                Report.XrLblPeriodo.Text = String.Format("{0} a {1}", Convert.ToDateTime(Me.MonthCalendar1.SelectionStart).ToString(My.Resources.Resource.DateFormat2), _
                                                                        Convert.ToDateTime(Me.MonthCalendar2.SelectionStart).ToString(My.Resources.Resource.DateFormat2))
                Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
                Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers
                Report.XrLblReferencia.Text = String.Format("{0}-{1}", referenceID, reference)

                System.Windows.Forms.Cursor.Current = Cursors.Default
                Application.DoEvents()
                Report.ShowPreview()
            End If
        Catch ex As Exception
        Finally
            System.Windows.Forms.Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Progress window"

    ''' <summary>
    ''' Status child form, created on the first ShowProgressWindow call and reused by every later
    ''' call. HideProgressWindow only hides it, so the same instance stays in place.
    ''' </summary>
    Dim fStatusWnd As FrmStatusWnd

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    ''' <summary>
    ''' Safe to call from any thread: off the UI thread, it re-enters itself through Invoke with the
    ''' same arguments. The status form is embedded as a borderless child (TopLevel False, Parent
    ''' Me) so it sits inside this window. The Cancelled handler is attached once, when the form is
    ''' created. BringToFront runs again after ShowWindow so the form is raised above the wizard's
    ''' controls each time it is shown. Errors appear in a box titled with the method name.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Me.Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub


    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Uses the same thread hand-off as ShowProgressWindow. Before the first show, the field is
    ''' Nothing and the call does nothing.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If (Not fStatusWnd Is Nothing) Then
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
