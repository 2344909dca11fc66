' Drives a unit-tracking map form. GetRepositoriesList loads the units, and selecting one
' (RowChanged, SetUnit, SetTracking) clears the parameter, command and event grids and the trail,
' centres the map on the unit's position from dtv, and reloads its parameters and commands.
' Incoming event rows go onto the shared Tasks queue, and BWorker drains it through UpdateDataSet.
' MoveIcon extends the selected unit's blue trail from LatLngList. The reference-type region fills
' a checked list whose checks add or remove map reference markers, and it keeps that list in step
' with an FrmPDRType editor through its events.
Imports MapControl.LatLng

Partial Public Class FrmRastreamento
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Repositories loaded by GetRepositoriesList. SetUnit(ID) and SetTracking look units up here,
    ''' so before that load dtu is Nothing and the lookup throws; the error is caught and shown only
    ''' when bShowError is set.
    ''' </summary>
    Private dtu As DSHelios.RepositoriesDataTable
    ''' <summary>
    ''' Route table that SetTracking checks before loading a route; a route ID not found here makes
    ''' SetTracking do nothing.
    ''' </summary>
    Private dtr As DSHelios.RoutesDataTable

    ''' <summary>
    ''' Trail points for the selected unit, appended by MoveIcon and emptied by ClearEvents on every
    ''' selection, so the polyline only shows movement since the current unit was chosen.
    ''' </summary>
    Private LatLngList As New List(Of Global.MapControl.LatLng)
    ''' <summary>
    ''' Lock object taken by BWorker_DoWork; no other method in this class locks it.
    ''' </summary>
    Private obj As New Object
    ''' <summary>
    ''' Currently open type editor. Its four events are attached in LinkNew_LinkClicked and detached
    ''' in TypeClosed.
    ''' </summary>
    Private fPDRType As FrmPDRType

    ''' <summary>
    ''' Starts the map with the satellite profile and button zoom, then loads dtv. Any exception is
    ''' dropped without a message, and a failing StartMap also skips the tracking load.
    ''' </summary>
    Private Sub MapLoaded()
        Try
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.Satellite, MapControl.MapControl.ZoomControl.Button)
            GetTrackingGrid()
        Catch ex As System.Exception
        End Try
    End Sub

    ''' <summary>
    ''' Replaces dtv, the position table that SetUnit and MoveIcon read. On failure dtv keeps its
    ''' previous contents.
    ''' </summary>
    Public Sub GetTrackingGrid()
        Try
            dtv = DClass.GetTrackingGrid
        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetTrackingGrid", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Resolves the unit name from dtu and hands off to the two-argument overload; an unknown ID
    ''' does nothing.
    ''' </summary>
    Public Sub SetUnit(ByVal RepositoryID_ As Integer)
        Try
            Dim row As DSHelios.RepositoriesRow
            row = dtu.FindByRepositoryID(RepositoryID_)
            If Not row Is Nothing Then SetUnit(row.RepositoryID, row.Repository)
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetUnit", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Selection sequence: record the ID and show the name on the dropdown, then clear the three
    ''' grids and the trail before anything is loaded. Only a tracking row with both coordinates set
    ''' leads to centring at zoom 16, a marker with its info window, parameter and command loading,
    ''' and SetAddress. A unit without a position is left selected with empty grids. The progress
    ''' window is hidden in Finally on every path.
    ''' </summary>
    Public Sub SetUnit(ByVal RepositoryID_ As Integer, ByVal Repository_ As String)
        Dim row As DSHelios.TrackingGridRow
        Try
            ShowProgressWindow("Aguarde", "Obtendo dados...")
            RepositoryID = RepositoryID_
            DropDownButtonUnits.Text = Repository_

            ClearRepositoryParamsState()
            ClearRepositoryCommands()
            ClearEvents()

            row = dtv.FindByRepositoryID(CInt(RepositoryID))
            If Not row Is Nothing Then
                If Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) Then
                    MapCtrl.SetCenter(CType(row.Latitude, Single), CType(row.Longitude, Single), 16)
                    ' Marker ID is the repository ID, which ShowMarker, ShowInfoWindow and
                    ' MoveMarker later use to address the same marker.
                    MapCtrl.AddMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p><p><b>Conta:</b> {1}</p>", row.Repository, row.Account), CType(row.Latitude, Single), CType(row.Longitude, Single), row.Heading, 0)
                    MapCtrl.ShowMarker(row.RepositoryID)
                    MapCtrl.ShowInfoWindow(row.RepositoryID)
                    GetRepositoryParamsState(RepositoryID)
                    GetRepositoryCommands(RepositoryID)
                    SetAddress()
                End If
            End If
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetUnit", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Needs both the unit in dtu and the route in dtr; if either is missing nothing changes.
    ''' SetUnit runs first because it clears events and the polyline, so the route from LoadRoute is
    ''' drawn onto an empty trail rather than wiped afterwards.
    ''' </summary>
    Public Sub SetTracking(ByVal RepositoryID_ As Integer, ByVal RouteID_ As Integer)
        Try
            Dim rowr As DSHelios.RepositoriesRow
            Dim rowrt As DSHelios.RoutesRow
            rowr = dtu.FindByRepositoryID(RepositoryID_)
            rowrt = dtr.FindByRouteID(RouteID_)
            If Not rowr Is Nothing Then
                If Not rowrt Is Nothing Then
                    SetUnit(rowr.RepositoryID, rowr.Repository)
                    RouteID = RouteID_
                    LoadRoute(RouteID)

                End If
            End If
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetUnit", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' When called off the UI thread, the method posts itself back with BeginInvoke and returns at
    ''' once; the load then happens later on the UI thread. After rebinding, the parameter and
    ''' command grids are cleared because they belonged to the previous unit list.
    ''' </summary>
    Private Sub GetRepositoriesList()
        Dim hr As GetRepositoriesListDelegate
        Try
            If Me.InvokeRequired Then
                hr = New GetRepositoriesListDelegate(AddressOf GetRepositoriesList)
                BeginInvoke(hr)
            Else
                ShowProgressWindow("Aguarde", "Obtendo dados...")
                dtu = DClass.GetRepositories
                RepositoriesBindingSource.DataSource = dtu
                GridUnidades.RefreshDataSource()
                ClearRepositoryParamsState()
                ClearRepositoryCommands()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
            Application.DoEvents()
        End Try


    End Sub

    ''' <summary>
    ''' Same marshalling pattern as GetRepositoriesList: off the UI thread the call is re-posted and
    ''' the grid is filled later, not before this method returns.
    ''' </summary>
    Private Sub GetRepositoryParamsState(ByVal RID As Integer)
        Dim hr As GetRepositoryParamsStateDelegate
        Dim dtdevstate As DSHelios.RepositoryParamsStateDataTable
        Try
            If Me.InvokeRequired Then
                hr = New GetRepositoryParamsStateDelegate(AddressOf GetRepositoryParamsState)
                BeginInvoke(hr, New Object() {RID})
            Else
                ' Each call binds a new table, replacing the previous unit's parameter rows rather
                ' than merging with them.
                dtdevstate = DClass.GetRepositoryParamsState(RID)
                RepositoryParamsStateBindingSource.DataSource = dtdevstate
                GridDevices.RefreshDataSource()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitIOStatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' Binds a fresh command table for the unit. EnviarComando reads CmdID and UnitID from the
    ''' focused row of this grid.
    ''' </summary>
    Private Sub GetRepositoryCommands(ByVal RID As Integer)
        Dim hr As GetRepositoryCommandsDelegate
        Dim dtCmds As DSHelios.RepositoryCommandsDataTable
        Try
            If Me.InvokeRequired Then
                hr = New GetRepositoryCommandsDelegate(AddressOf GetRepositoryCommands)
                BeginInvoke(hr, New Object() {RID})
            Else
                dtCmds = DClass.GetRepositoryCommands(RID)
                RepositoryCommandsBindingSource.DataSource = dtCmds
                GridUnidCmd.RefreshDataSource()

            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try

    End Sub

    ''' <summary>
    ''' i is a row handle of ViewUnidades; negative handles select nothing, but the dropdown is
    ''' closed either way.
    ''' </summary>
    Private Sub RowChanged(ByVal i As Integer)
        Dim row As DSHelios.RepositoriesRow
        Try
            If i > -1 Then
                row = CType(Me.ViewUnidades.GetDataRow(i), DSHelios.RepositoriesRow)
                SetUnit(row.RepositoryID, row.Repository)
            End If
            DropDownButtonUnits.HideDropDown()
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RowChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClearRepositoryParamsState()
        Try

            ' Each DeleteRow shifts the remaining rows up, so deleting index 0 until the count
            ' reaches zero empties the view whatever its size.
            While ViewDevices.DataRowCount > 0

                ViewDevices.DeleteRow(0)

            End While
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitDevicesState", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClearRepositoryCommands()
        Try


            While ViewUnidCmd.DataRowCount > 0

                ViewUnidCmd.DeleteRow(0)

            End While
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ClearEvents()
        Try


            ' Same delete-from-the-top loop as the other Clear methods, applied to the event grid.
            While ViewEvents.DataRowCount > 0

                ViewEvents.DeleteRow(0)

            End While
            ' Resetting the point list and the drawn polyline together keeps the map trail and
            ' LatLngList consistent for the next MoveIcon.
            Me.LatLngList.Clear()
            MapCtrl.ClearPolyline()

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearEvents", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sends the focused command to its unit after a permission check and a confirmation prompt.
    ''' </summary>
    Private Sub EnviarComando()
        Dim row As DSHelios.RepositoryCommandsRow
        Dim nis As DataClass.NewItemStruct
        Dim index As Integer
        Try
            ' User ID 1 skips the right check; every other user needs right "702", or the method
            ' warns and returns before touching the grid.
            If SClass.UsrID <> 1 AndAlso Not DClass.UserRight("702") Then
                MessageBox.Show(Me, "Seu acesso a essa função não está autorizado!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return
            End If

            index = ViewUnidCmd.FocusedRowHandle
            If index > -1 Then
                ' The default button is No (Button2), so pressing Enter cancels the send.
                If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação",
                            MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                    row = CType(Me.ViewUnidCmd.GetDataRow(index), DSHelios.RepositoryCommandsRow)
                    ' The command goes out with the row's CmdID and UnitID and eleven empty string
                    ' arguments.
                    nis = DClass.NewCommand(row.CmdID, row.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "EnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' If DClass.SetAddress throws, the implicit return value is never assigned and the function
    ''' returns False.
    ''' </summary>
    Private Function SaveAddress(ByVal MsgID As Integer, ByVal Address As String) As Boolean
        Try
            SaveAddress = DClass.SetAddress(MsgID, Address)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SaveAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    ''' <summary>
    ''' Called per incoming event row. Enqueueing and the IsBusy check share Tasks.SyncRoot with the
    ''' dequeue in DoWork and the restart check in RunWorkerCompleted, so a row cannot slip between
    ''' the queue and the decision to start the worker.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            SyncLock Tasks.SyncRoot
                Tasks.Enqueue(dr)
                If Not BWorker.IsBusy Then
                    BWorker.WorkerReportsProgress = True
                    BWorker.RunWorkerAsync()
                End If
            End SyncLock
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "OnEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BWorker_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        ' The worker runs its whole drain under obj.
        SyncLock obj

            ' The loop stops when the queue is empty or cancellation is requested. The remaining
            ' count is reported as progress, which the empty ProgressChanged handler ignores.
            While Tasks.Count > 0 And Not BWorker.CancellationPending
                Try
                    BWorker.ReportProgress(Tasks.Count)
                    Dim row As DSHelios.EventsRow
                    SyncLock Tasks.SyncRoot
                        ' Only the dequeue is under Tasks.SyncRoot, so OnEventReceived can keep
                        ' enqueueing while UpdateDataSet runs for the current row.
                        row = CType(Tasks.Dequeue, DSHelios.EventsRow)
                    End SyncLock
                    ' A failing row is caught inside the loop, so the drain moves on to the next
                    ' row instead of ending the run.
                    UpdateDataSet(row)
                Catch ex As Exception
                    If bShowError Then MessageBox.Show(ex.ToString, "BWorker_DoWork", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End While
            ' Marks the run as cancelled so RunWorkerCompleted reports it and does not start a new
            ' run.
            e.Cancel = BWorker.CancellationPending

        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged

    End Sub

    ''' <summary>
    ''' Reports the outcome through ShowWindowPanel: the error message, a cancellation text, or
    ''' "OK".
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If Not (e.Error Is Nothing) Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        ' Rows queued after the last loop check are picked up by a new run.
        SyncLock Tasks.SyncRoot
            If Not e.Cancelled AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then BWorker.RunWorkerAsync()
        End SyncLock
    End Sub


    ''' <summary>
    ''' Acts only when RepID is the selected unit and dtv has a row for it with both coordinates.
    ''' Other units' positions change nothing here. The map recentres at the current zoom instead of
    ''' a fixed level. Example: three such calls add three points, and the blue polyline is redrawn
    ''' through all three each time.
    ''' </summary>
    Private Sub MoveIcon(ByVal RepID As Integer)
        Dim row As DSHelios.TrackingGridRow
        Try
            If dtv.Rows.Count > 0 Then
                row = dtv.FindByRepositoryID(RepID)
                If Not row Is Nothing Then
                    If Not (row.IsLatitudeNull OrElse row.IsLongitudeNull) Then
                        If RepID = RepositoryID Then
                            MapCtrl.SetCenter(CType(row.Latitude, Single), CType(row.Longitude, Single), MapCtrl.GetZoom)
                            MapCtrl.MoveMarker(row.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", row.Repository), CType(row.Latitude, Single), CType(row.Longitude, Single), row.Heading, 0)
                            LatLngList.Add(New Global.MapControl.LatLng(CType(row.Latitude, Single), CType(row.Longitude, Single)))
                            MapCtrl.ShowPolyline(LatLngList, MapControl.MapControl.LineColor.Blue)
                        End If
                    End If
                End If
            End If
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "MoveIcon", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' refState False removes every reference marker of refType. True fetches the references of
    ''' that type and adds one marker each, with a null RiskID passed as 1.
    ''' </summary>
    Private Sub LoadPDRType(ByVal refType As Integer, ByVal refState As Boolean)
        Dim dr As DSHelios.ReferenceRow
        Try
            Select Case refState
                Case False
                    MapCtrl.RemoveReferenceMarkers(refType)
                Case True
                    For Each dr In DClass.GetReferencesByType(refType).Rows
                        MapCtrl.AddReferenceMarker(dr.ReferenceID, dr.Reference, dr.TypeID, dr.Type, dr.Icon, dr.AreaType, CType(dr.Latitude, Single), CType(dr.Longitude, Single), dr.Radius, dr.Polygon, If(dr.IsRiskIDNull, 1, dr.RiskID))
                    Next
            End Select
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ApplyPDIType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Closes the reference-type popup.
    ''' </summary>
    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        PopupControlContainerRef.HidePopup()
    End Sub

#Region "Tipo de Cercas"
    ''' <summary>
    ''' Rebuilds the type list: the item text is left empty, subitem 1 holds the type name, and
    ''' subitem 2 holds TypeID as text. BtnAplicar_Click, TypeUpdated and TypeDeleted find types by
    ''' that index 2. The wait cursor is restored in Finally.
    ''' </summary>
    Private Sub FillTypesList()
        Dim dt As DSHelios.ReferenceTypeDataTable
        Dim dr As DSHelios.ReferenceTypeRow
        Dim lvItem As ListViewItem
        Try
            Cursor.Current = Cursors.WaitCursor
            Me.lvLista.Items.Clear()
            dt = DClass.GetReferencesTypes
            For Each dr In dt
                lvItem = New ListViewItem
                lvItem.ImageIndex = dr.Icon
                lvItem.SubItems.Add(dr.Type)
                lvItem.SubItems.Add(CType(dr.TypeID, String))
                lvLista.Items.Add(lvItem)
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "frmPlantas_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Applies every type, checked or not, so unchecking a type removes its markers. BtnSair is
    ''' disabled during the loop and re-enabled in Finally. A subitem 2 that does not convert to an
    ''' Integer throws and ends the loop, leaving later types unapplied.
    ''' </summary>
    Private Sub BtnAplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAplicar.Click
        Dim row As Integer
        Dim id As Integer
        Dim state As Boolean
        Try
            BtnSair.Enabled = False
            For row = 0 To lvLista.Items.Count - 1
                id = CType(lvLista.Items(row).SubItems(2).Text, Integer)
                state = lvLista.Items(row).Checked
                LoadPDRType(id, state)
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkAll_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            BtnSair.Enabled = True
        End Try

    End Sub

    ''' <summary>
    ''' If an editor was opened before, its handlers are detached first so the old form no longer
    ''' edits this list. Then a new editor is wired to all four events and shown without blocking.
    ''' </summary>
    Private Sub LinkNew_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNew.LinkClicked
        Try
            If fPDRType IsNot Nothing Then TypeClosed()
            fPDRType = New FrmPDRType
            AddHandler fPDRType.TypeInserted, AddressOf Me.TypeInserted
            AddHandler fPDRType.TypeUpdated, AddressOf Me.TypeUpdated
            AddHandler fPDRType.TypeDeleted, AddressOf Me.TypeDeleted
            AddHandler fPDRType.TypeClosed, AddressOf Me.TypeClosed
            fPDRType.Show()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNone_LinkNew", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Reloads the list from the data source, dropping all check marks.
    ''' </summary>
    Private Sub LinkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRefresh.LinkClicked
        FillTypesList()
    End Sub

    ''' <summary>
    ''' Only sets the checks; markers change when BtnAplicar is clicked.
    ''' </summary>
    Private Sub LinkAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAll.LinkClicked
        Dim row As Integer
        Try
            For row = 0 To lvLista.Items.Count - 1
                Me.lvLista.Items(row).Checked = True
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkAll_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only clears the checks; markers are removed when BtnAplicar is clicked.
    ''' </summary>
    Private Sub LinkNone_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNone.LinkClicked
        Dim row As Integer
        Try
            For row = 0 To lvLista.Items.Count - 1
                Me.lvLista.Items(row).Checked = False
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNone_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds the new type with the same column layout as FillTypesList, then re-sorts by column 1,
    ''' the type name. The existing ColumnSorter is reused when present, with its column type
    ''' detected again.
    ''' </summary>
    Private Sub TypeInserted(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Dim lvItem As ListViewItem
        Try
            lvItem = New ListViewItem()
            lvItem.ImageIndex = Convert.ToInt32(Icone)
            lvItem.SubItems.Add(Tipo)
            lvItem.SubItems.Add(ID)
            lvLista.Items.Add(lvItem)
            If ColumnSorter Is Nothing Then
                ListViewItemSort(lvLista, 1)
            Else
                ColumnSorter.Column = 1
                ColumnSorter.ColumnType = ColumnSorter.DetectColumnType(lvLista, 1)
                lvLista.Sort()
            End If
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ShowAllItems", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Matches by the ID text in subitem 2 and updates every matching item's icon and name.
    ''' </summary>
    Private Sub TypeUpdated(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Dim row As Integer
        Try


            For row = 0 To lvLista.Items.Count - 1
                If Me.lvLista.Items(row).SubItems(2).Text = ID Then
                    Me.lvLista.Items(row).ImageIndex = Icone
                    Me.lvLista.Items(row).SubItems(1).Text = Tipo
                    Me.lvLista.Items(row).SubItems(2).Text = ID
                End If
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub TypeDeleted(ByVal ID As String)
        Dim row As Integer
        Try
            ' Walks backwards so that RemoveAt never shifts an unvisited item into the index just
            ' checked. Going forwards, IDs at indexes 1 and 2 would leave the second one
            ' unremoved.
            For row = lvLista.Items.Count - 1 To 0 Step -1
                If Me.lvLista.Items(row).SubItems(2).Text = ID Then
                    Me.lvLista.Items.RemoveAt(row)
                End If
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    ''' <summary>
    ''' Detaches the editor's four events. fPDRType stays set, so a later LinkNew call may run this
    ''' again, and removing handlers that are not attached has no effect.
    ''' </summary>
    Private Sub TypeClosed()
        Try
            RemoveHandler fPDRType.TypeInserted, AddressOf Me.TypeInserted
            RemoveHandler fPDRType.TypeUpdated, AddressOf Me.TypeUpdated
            RemoveHandler fPDRType.TypeDeleted, AddressOf Me.TypeDeleted
            RemoveHandler fPDRType.TypeClosed, AddressOf Me.TypeClosed
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Sorts the list by the clicked column.
    ''' </summary>
    Private Sub lvLista_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvLista.ColumnClick
        ListViewItemSort(lvLista, e.Column)
    End Sub
#End Region
End Class
