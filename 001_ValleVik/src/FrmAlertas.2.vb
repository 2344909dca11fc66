' Shows two alert grids and a tabbed detail panel for each: pending alerts in dta, loaded by
' GetAlertsPending, and ongoing events in dsa2/dta2/dtn2, loaded by GetAlertsOngoing. Moving the
' focus in either grid clears that grid's panel. ShowInPanel or ShowInPanel2 then fills only the
' selected tab, and vehicle, driver and command tables stay cached in fields until the next clear.
' Starting attendance marks the selected pending alerts as ongoing on the server and removes them
' from dta. HandleAlertPanel reports the remaining count through the ShowAlertPanel and
' HideAlertPanel events. The grids load on Shown, after which the DClass handlers are attached;
' they are detached on closing, and most handlers swallow their exceptions.
Imports DevExpress.XtraGrid.Views
Imports System.ServiceModel

Partial Public Class FrmAlertas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos"

    ''' <summary>
    ''' Load only subscribes to MapCtrl.MapLoaded, so the map is started by MapLoaded once the
    ''' control reports it is ready rather than here.
    ''' </summary>
    Private Sub FrmAlertas_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded 'Evento que lida com o estado do mapa

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FrmEventos_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        Try
            ' DoEvents lets the form finish painting before the two blocking loads run; the queues
            ' are recreated and the DClass event handlers attached only after both grids are
            ' filled.
            Application.DoEvents()
            GetAlertsPending()
            GetAlertsOngoing()
            Tasks = New Queue
            Tasks2 = New Queue
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
            AddHandler DClass.NewAlertReceived, AddressOf OnAlertReceived
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Closing hides the alert panel, requests cancellation of BWorker if it is running
    ''' (CancelAsync only signals, it does not wait), and unsubscribes the DClass handlers so the
    ''' closed form stops receiving them.
    ''' </summary>
    Private Sub FrmEventos_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            RaiseEvent HideAlertPanel()

            If BWorker.IsBusy Then
                BWorker.CancelAsync()
            End If

            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived 'Evento para receber eventos via Streaming do WCF
            RemoveHandler DClass.NewAlertReceived, AddressOf OnAlertReceived

            ' The map is cleared, and its MapLoaded handler removed, only if the map had finished
            ' loading.
            If MapCtrl.Loaded Then
                MapCtrl.ClearMap()
                RemoveHandler MapCtrl.MapLoaded, AddressOf MapLoaded 'Evento que lida com o estado do mapa
            End If

        Catch ex As Exception

        End Try

    End Sub

    Private Sub GridViewAlerts_RowCountChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles GridViewAlerts.RowCountChanged
        Try
            ' dta stays Nothing until the first GetAlertsPending succeeds, so no panel event is
            ' raised before data exists.
            If dta Is Nothing Then Exit Sub
            HandleAlertPanel()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridViewAlerts_FocusedRowChanged(ByVal sender As System.Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewAlerts.FocusedRowChanged
        Try

            ' Clearing first drops the vehicle and driver cached for the previous row, so
            ' ShowInPanel fetches them again for the new one.
            ClearPanel()

            ' A negative handle (no row, or a DevExpress group row) leaves the panel empty.
            If e.FocusedRowHandle >= 0 Then
                ClearPanel()
                ShowInPanel()
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub GridViewAlerts2_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewAlerts2.FocusedRowChanged
        Try

            ' ClearPanel2 also resets the cached commands and clears the map before the new event
            ' is shown.
            ClearPanel2()

            If e.FocusedRowHandle >= 0 Then

                ShowInPanel2()

            End If

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region "Comandos"

    Private Sub BtnMarcar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMarcar.Click
        Try
            ' dra is a form field, so this loop reuses it as the control variable and leaves it on
            ' the last row of dta. Selected is the flag that IniciarAtendimento reads to decide
            ' which alerts to start; if dta is Nothing the exception is swallowed.
            For Each dra In dta
                dra.Selected = True
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnMarcar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMarcar2.Click
        Try
            ' Same as BtnMarcar but over the ongoing events table dta2, again reusing the dra2
            ' field as the loop variable.
            For Each dra2 In dta2
                dra2.Selected = True
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnDesmarcar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDesmarcar.Click
        Try
            ' Clears the Selected flag on every pending alert, reusing the dra field the same way
            ' as BtnMarcar.
            For Each dra In dta
                dra.Selected = False
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnDesmarcar2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnDesmarcar2.Click
        Try
            For Each dra2 In dta2
                dra2.Selected = False
            Next

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnExpandir_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExpandir.Click
        ExpandAllAlertsDetails()
    End Sub

    Private Sub BtnAtualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizar.Click
        ' Reloads the whole pending table from DClass; the previous table is replaced, not merged.
        GetAlertsPending()
    End Sub

    Private Sub BtnAtualizar2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizar2.Click
        GetAlertsOngoing()
    End Sub

    Private Sub BtnImprimir_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnImprimir.Click
        Try
            GridCtrlAlerts.ShowPrintPreview()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnImprimir2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnImprimir2.Click
        Try
            GridCtrlAlerts2.ShowPrintPreview()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnAtendimento_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtendimento.Click
        IniciarAtendimento()
    End Sub

    Private Sub BtnRegistro_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRegistro.Click
        Try
            ' Opens the note form for the focused ongoing event with the current user, its MsgID
            ' and event text; Show is modeless, so several note forms can be open at once.
            If GridViewAlerts2.FocusedRowHandle >= 0 Then
                Dim dre As DSAlerts.EventsRow = DirectCast(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle), DSAlerts.EventsRow)
                If dre IsNot Nothing Then
                    Dim NewFrn As New FrmAlertasNota
                    With NewFrn
                        .Usuario = SClass.UsrName
                        .MsgID = dre.MsgID
                        .Evento = dre.Event_
                    End With
                    NewFrn.Show()
                End If
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnFinalizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFinalizar.Click
        FinalizarAtendimento()
    End Sub

    Private Sub BtnEnviarComando_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnviarComando.Click
        EnviarComando()
    End Sub

#End Region

#Region "Efeitos"

    Private Sub XtraTabCtrlAberto_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabCtrlAberto.SelectedPageChanged
        ' Switching tabs only loads what the new page needs; data already cached for the focused
        ' row is not fetched again.
        ShowInPanel()
    End Sub

    Private Sub XtraTabCtrlAtend_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabCtrlAtend.SelectedPageChanged
        ShowInPanel2()
    End Sub

#End Region

#Region "Google"

    Private Sub PicGoogle_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PicGoogle.Click
        ' The map opens only when the ongoing list has rows, a data row is focused and its source
        ' is "UNIT", the only source for which ShowInPanel2 copies GPS fields.
        Dim drf As DSAlerts.EventsRow = TryCast(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle), DSAlerts.EventsRow)
        If dta2.Rows.Count > 0 AndAlso drf IsNot Nothing AndAlso drf.MsgSource = "UNIT" Then ShowGoogle()
    End Sub

#End Region

#Region "Mapa"

    Private Sub MapLoaded()
        Try

            ' Runs from the MapLoaded event and starts the map with the Map profile and the full
            ' zoom control.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Map, MapControl.MapControl.ZoomControl.FullControl)

        Catch ex As Exception
        End Try

    End Sub

#End Region

#Region "Preenchimento dos Grids"

    Private Sub GetAlertsPending()
        Try
            Application.DoEvents()
            ' The progress window is hidden on both the success and the error path; if the fetch
            ' throws, dta keeps its previous table.
            ShowProgressWindow("Aguarde", "Carregando dados. Aguarde ...")

            dta = DClass.GetAlertsPending()

            AlertsBindingSource.DataSource = dta
            GridCtrlAlerts.RefreshDataSource()

            HideProgressWindow()

            If AlertsBindingSource.Count > 0 Then
                ' Focusing row 0 raises FocusedRowChanged, which is what fills the detail panel
                ' for the first alert.
                GridViewAlerts.FocusedRowHandle = 0
            End If

        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetAlertsQueue", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub GetAlertsOngoing()
        Try
            Application.DoEvents()
            ShowProgressWindow("Aguarde", "Carregando dados. Aguarde ...")

            dsa2 = DClass.GetAlertsOngoing()
            ' dsa2 is bound as a whole dataset rather than just the Events table, so the grid can
            ' show the EventNote rows as the detail rows that ExpandAllAlertsDetails opens.
            dta2 = dsa2.Events
            dtn2 = dsa2.EventNote


            DSAlertsBindingSource.DataSource = dsa2
            GridCtrlAlerts2.RefreshDataSource()

            HideProgressWindow()

            If DSAlertsBindingSource.Count > 0 Then
                ' Detail rows are expanded before row 0 is focused, so the first event's panel is
                ' filled with the grid already expanded.
                ExpandAllAlertsDetails()
                GridViewAlerts2.FocusedRowHandle = 0
            End If

        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetAlertsQueue", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub GetRepositoryCommands(ByVal RepositoryID As Integer)
        Try

            ' Once dtc2 is assigned, ShowInPanel2 will not fetch commands again until ClearPanel2
            ' resets it. The progress window shown by the caller is hidden in ShowInPanel2's
            ' Finally, not here.
            dtc2 = DClass.GetRepositoryCommands(RepositoryID)
            RepositoryCommandsBindingSource.DataSource = dtc2
            GridCtrlUnidCmd.RefreshDataSource()

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Finally
            Application.DoEvents()
        End Try
    End Sub

#End Region

#Region "Métodos"

    Private Sub EnviarComando()
        Try
            ' Both values are grid row handles, not database IDs; a handle of -1 or lower means no
            ' data row is focused, and then nothing is sent.
            Dim EvtID As Integer = GridViewAlerts2.FocusedRowHandle
            Dim CmdID As Integer = GridViewUnidCmd.FocusedRowHandle

            If EvtID > -1 And CmdID > -1 Then

                ' The default button is No (Button2), so pressing Enter does not send the command.
                If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                    Dim drr As DSHelios.RepositoryCommandsRow = DirectCast(GridViewUnidCmd.GetDataRow(CmdID), DSHelios.RepositoryCommandsRow)
                    ' Only the command ID and unit ID come from the focused command row; every
                    ' text argument is passed empty.
                    Dim ni As DataClass.NewItemStruct = DClass.NewCommand(drr.CmdID, drr.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                    ' ErrID 0 means the server created the command, and NewID is its message ID,
                    ' which is then used to fetch the command.
                    If ni.ErrID = 0 Then
                        Dim MsgID = ni.NewID
                        DClass.GetCommandByMsgID(MsgID)
                    End If

                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

#End Region

#Region "DataBinding"

    Private Sub ShowInPanel()
        Try

            ' The focused pending row is stored in the dra field, which the other tabs use to look
            ' up vehicle and driver by RepositoryID.
            dra = DirectCast(GridViewAlerts.GetDataRow(GridViewAlerts.FocusedRowHandle), DSHelios.AlertsRow)

            If XtraTabCtrlAberto.SelectedTabPageIndex = 0 Then

                ' Tab 0 copies the focused alert into a fresh one-row AlertsDataTable so the
                ' detail controls bind to their own row, not the grid's table. The copy is rebuilt
                ' only when AlertsBindingSource1 is empty, i.e. after ClearPanel, so going from
                ' tab 0 to 1 and back on the same row keeps Count at 1 and skips the rebuild.
                If AlertsBindingSource1.Count = 0 AndAlso dra IsNot Nothing Then

                    Dim da As New DSHelios.AlertsDataTable
                    Dim dr As DSHelios.AlertsRow = da.NewAlertsRow

                    dr.UnitID = dra.UnitID
                    dr.RepositoryID = dra.RepositoryID
                    dr.Repository = dra.Repository
                    dr.MsgSource = dra.MsgSource
                    dr.MsgType = dra.MsgType
                    dr.MsgID = dra.MsgID
                    dr.ReceivedDate = dra.ReceivedDate
                    dr.EventID = dra.EventID
                    dr.Event_ = dra.Event_
                    dr.SeverityID = dra.SeverityID
                    dr.Severity = dra.Severity
                    dr.GPSDate = dra.GPSDate

                    ' GPS and vehicle-state fields are copied only for source "UNIT"; for other
                    ' sources they are left unset in the copy.
                    If dra.MsgSource = "UNIT" Then
                        dr.GPSStatus = dra.GPSStatus
                        dr.Latitude = dra.Latitude
                        dr.Longitude = dra.Longitude
                        dr.Heading = dra.Heading
                        dr.Speed = dra.Speed
                        dr.Ignition = dra.Ignition
                        dr.Odometer = dra.Odometer
                        dr.Odometer2 = dra.Odometer2
                        dr.Address = dra.Address
                    End If

                    dr.Parameters = dra.Parameters
                    dr.NwkStatusID = dra.NwkStatusID
                    dr.NwkStatus = dra.NwkStatus
                    dr.MsgStatusID = dra.MsgStatusID
                    dr.MsgStatus = dra.MsgStatus

                    da.AddAlertsRow(dr)
                    AlertsBindingSource1.DataSource = da

                End If

            ElseIf XtraTabCtrlAberto.SelectedTabPageIndex = 1 Then

                ' Tab 1 fetches the vehicle once per focused row; dtv stays cached until
                ' ClearPanel sets it back to Nothing.
                If dra IsNot Nothing AndAlso dtv Is Nothing Then
                    ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                    dtv = DClass.GetVehicle(dra.RepositoryID)
                    VehicleBindingSource.DataSource = dtv
                End If

            ElseIf XtraTabCtrlAberto.SelectedTabPageIndex = 2 Then

                If dra IsNot Nothing AndAlso dtd Is Nothing Then

                    ' The driver is looked up through the vehicle's DriverID, so the vehicle is
                    ' loaded here if tab 1 was never opened for this row.
                    If dtv Is Nothing Then
                        ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                        dtv = DClass.GetVehicle(dra.RepositoryID)
                        VehicleBindingSource.DataSource = dtv
                    End If

                    ' A driver is loaded only when exactly one vehicle row exists and its DriverID
                    ' is not null; otherwise dtd stays Nothing and this check repeats on each
                    ' visit to the tab.
                    If dtv.Rows.Count = 1 AndAlso dtv(0).IsDriverIDNull = False Then
                        ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                        dtd = DClass.GetDriver(dtv(0).DriverID)
                        DriverBindingSource.DataSource = dtd
                    End If

                End If
            End If

        Catch ex As Exception

        Finally

            ' HideProgressWindow runs even when no window was shown or an exception was swallowed.
            HideProgressWindow()
            Application.DoEvents()

        End Try
    End Sub

    Private Sub ShowInPanel2()
        Try

            ' Same pattern as ShowInPanel for the ongoing grid, with the focused event stored in
            ' the dra2 field.
            dra2 = DirectCast(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle), DSAlerts.EventsRow)

            If XtraTabCtrlAtend.SelectedTabPageIndex = 0 Then
                If EventsBindingSource.Count = 0 AndAlso dra2 IsNot Nothing Then

                    Dim da As New DSAlerts.EventsDataTable
                    Dim dr As DSAlerts.EventsRow = da.NewEventsRow

                    dr.UnitID = dra2.UnitID
                    dr.RepositoryID = dra2.RepositoryID
                    dr.Repository = dra2.Repository
                    dr.MsgSource = dra2.MsgSource
                    dr.MsgType = dra2.MsgType
                    dr.MsgID = dra2.MsgID
                    dr.ReceivedDate = dra2.ReceivedDate
                    dr.EventID = dra2.EventID
                    dr.Event_ = dra2.Event_
                    dr.SeverityID = dra2.SeverityID
                    dr.Severity = dra2.Severity
                    dr.GPSDate = dra2.GPSDate

                    If dra2.MsgSource = "UNIT" Then
                        dr.GPSStatus = dra2.GPSStatus
                        dr.Latitude = dra2.Latitude
                        dr.Longitude = dra2.Longitude
                        dr.Heading = dra2.Heading
                        dr.Speed = dra2.Speed
                        dr.Ignition = dra2.Ignition
                        dr.Odometer = dra2.Odometer
                        dr.Odometer2 = dra2.Odometer2
                        dr.Address = dra2.Address
                    End If

                    dr.Parameters = dra2.Parameters
                    dr.NwkStatusID = dra2.NwkStatusID
                    dr.NwkStatus = dra2.NwkStatus
                    dr.MsgStatusID = dra2.MsgStatusID
                    dr.MsgStatus = dra2.MsgStatus

                    ' Typed-dataset getters throw StrongTypingException on DBNull columns, so the
                    ' start and end attendance data are copied only when their date is set.
                    If Not dra2.IsStartDateTimeNull Then
                        dr.StartDateTime = dra2.StartDateTime
                        dr.StartUserID = dra2.StartUserID
                        dr.StartUser = dra2.StartUser
                    End If

                    If Not dra2.IsEndDateTimeNull Then
                        dr.EndDateTime = dra2.EndDateTime
                        dr.EndUserID = dra2.EndUserID
                        dr.EndUser = dra2.EndUser
                    End If

                    da.AddEventsRow(dr)
                    EventsBindingSource.DataSource = da

                End If

            ElseIf XtraTabCtrlAtend.SelectedTabPageIndex = 1 Then

                If dra2 IsNot Nothing AndAlso dtv2 Is Nothing Then
                    ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                    dtv2 = DClass.GetVehicle(dra2.RepositoryID)
                    VehicleBindingSource2.DataSource = dtv2
                End If

            ElseIf XtraTabCtrlAtend.SelectedTabPageIndex = 2 Then

                If dra2 IsNot Nothing AndAlso dtd2 Is Nothing Then

                    If dtv2 Is Nothing Then
                        ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                        dtv2 = DClass.GetVehicle(dra2.RepositoryID)
                        VehicleBindingSource2.DataSource = dtv2
                    End If

                    If dtv2.Rows.Count = 1 AndAlso dtv2(0).IsDriverIDNull = False Then
                        ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                        dtd2 = DClass.GetDriver(dtv2(0).DriverID)
                        DriverBindingSource2.DataSource = dtd2
                    End If

                End If

            ElseIf XtraTabCtrlAtend.SelectedTabPageIndex = 3 Then

                ' The progress window shown here is hidden by the Finally below, since
                ' GetRepositoryCommands does not hide it.
                If dra2 IsNot Nothing AndAlso dtc2 Is Nothing Then
                    ShowProgressWindow("Aguarde", "Carregando dados. Aguarde...")
                    GetRepositoryCommands(dra2.RepositoryID)
                End If

            ElseIf XtraTabCtrlAtend.SelectedTabPageIndex = 4 AndAlso dra2 IsNot Nothing Then

                ' Tab 4 has no cache, so the map and address are requested again on each
                ' selection. Without both coordinates, only a notice is written to the address
                ' box.
                If Not dra2.IsLatitudeNull AndAlso Not dra2.IsLongitudeNull Then
                    GetMap()
                    GetAddress()
                Else
                    TxtEndereco.Text = "(ESTE EVENTO NÃO CONTEM COORDENADAS DE GPS)"
                End If
            End If

        Catch ex As Exception

        Finally

            HideProgressWindow()
            Application.DoEvents()

        End Try
    End Sub

#End Region

#Region "ClearPanel"

    Private Sub ClearPanel()

        Try

            ' Setting the caches to Nothing is what makes ShowInPanel fetch the vehicle and driver
            ' again.
            dtv = Nothing
            dtd = Nothing

            ' Emptying AlertsBindingSource1 brings its Count to 0, which is the condition
            ' ShowInPanel uses to rebuild the tab 0 copy.
            AlertsBindingSource1.DataSource = Nothing
            DriverBindingSource.DataSource = Nothing
            VehicleBindingSource.DataSource = Nothing

        Catch ex As Exception

        End Try

    End Sub

    Private Sub ClearPanel2()

        Try

            dtv2 = Nothing
            dtd2 = Nothing
            ' dtc2 is reset as well so that tab 3 reloads commands for the newly focused event.
            dtc2 = Nothing
            MapCtrl.ClearMap()
            EventsBindingSource.DataSource = Nothing
            DriverBindingSource2.DataSource = Nothing
            VehicleBindingSource2.DataSource = Nothing
            RepositoryCommandsBindingSource.DataSource = Nothing

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Rotinas"

    Private Sub ExpandAllAlertsDetails()
        Try

            ' Loops over row indices from 0 to the row count of dta2 and expands only master rows
            ' that have detail rows; if dta2 is Nothing the exception is swallowed.
            For i As Integer = 0 To dta2.Rows.Count - 1

                If Not GridViewAlerts2.IsMasterRowEmpty(i) Then GridViewAlerts2.SetMasterRowExpanded(i, True)

            Next

        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Collects the selected MsgIDs first and only then deletes rows, because deleting from dta
    ''' while enumerating it would break the For Each. Each alert is marked ongoing on the server
    ''' one at a time. If a call throws, the remaining IDs are skipped and stay selected, the rows
    ''' already processed are accepted, and the error is shown.
    ''' </summary>
    Private Sub IniciarAtendimento()
        ' Example: with 5 pending alerts of which 2 are selected and both calls succeed, the two
        ' rows are deleted, AcceptChanges leaves 3 rows, and ShowAlertPanel(3) is raised.
        Dim lstAlertsSelected As New ArrayList()
        Try

            For Each dr As DSHelios.AlertsRow In dta
                If dr.Selected = True Then lstAlertsSelected.Add(dr.MsgID)
            Next

            For Each MsgID In lstAlertsSelected
                DClass.SetAlertOngoing(CInt(MsgID))
                ' Raises NewAlertReceived, which moves the alert into the ongoing list.
                DClass.GetAlert(CInt(MsgID))
                ' FindByMsgID relies on MsgID being the table's key. Delete only marks the row as
                ' Deleted, so it leaves dta at AcceptChanges.
                dra = dta.FindByMsgID(CInt(MsgID))
                If dra IsNot Nothing Then dra.Delete()
            Next

            If lstAlertsSelected.Count > 0 Then
                dta.AcceptChanges()
                HandleAlertPanel()
            End If

        Catch ex As Exception
            If dta IsNot Nothing Then
                dta.AcceptChanges()
                HandleAlertPanel()
            End If
            MessageBox.Show(Me, ex.Message, "IniciarAtendimento", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            lstAlertsSelected.Clear()
        End Try
    End Sub

    Private Sub HandleAlertPanel()
        Try
            ' Rows.Count still includes rows marked Deleted until AcceptChanges runs, which is why
            ' IniciarAtendimento accepts its changes before calling this. A count of 0 hides the
            ' panel, any other count is passed to ShowAlertPanel.
            If dta.Rows.Count = 0 Then
                RaiseEvent HideAlertPanel()
            Else
                RaiseEvent ShowAlertPanel(dta.Rows.Count)
            End If
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
