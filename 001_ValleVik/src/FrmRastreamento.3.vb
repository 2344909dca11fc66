' Handles route selection and map loading, a progress window hosted inside the form, and live
' event updates for the tracking form. Routes are fetched into dtr and bound to a grid, and
' applying the focused route loads its reference points as map markers. Incoming event rows go
' through UpdateDataSet, which refreshes the unit's tracking row in dtv. Only for the currently
' selected RepositoryID does it also upsert the event into dte and reverse-geocode its position.
' SetAddress fills the date and address labels for the selected unit, geocoding only when the row
' has no address. The progress-window and update methods re-dispatch themselves onto the UI thread
' when called from another thread.
Imports MapAPI

Partial Public Class FrmRastreamento
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created by ShowProgressWindow on first use and then reused; HideProgressWindow only hides
    ''' it.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' Kept as a field so sort settings persist between sort requests; created on the first sort.
    ''' </summary>
    Private ColumnSorter As ListViewItemSorterClass

#Region "Funções Rotas"

    ''' <summary>
    ''' Sorts sender by the given column, refreshing culture, column type and direction on the
    ''' shared sorter on each call.
    ''' </summary>
    Private Sub ListViewItemSort(sender As ListView, column As Integer)
        Try

            If ColumnSorter Is Nothing Then
                ColumnSorter = New ListViewItemSorterClass
                ' Clearing the sorter sends the first call into the assignment branch below, where
                ' assigning ListViewItemSorter makes the ListView sort. Later calls use Sort
                ' explicitly because the sorter is already attached.
                sender.ListViewItemSorter = Nothing
            End If
            ColumnSorter.CultureInfoName = SClass.CultureUI.ToString()
            ColumnSorter.Column = column
            ' The type is detected on each call from the clicked column, so different columns can
            ' compare as different types.
            ColumnSorter.ColumnType = ColumnSorter.DetectColumnType(sender, column)
            ColumnSorter.CompareMethod = CompareMethod.Binary
            ColumnSorter.CompareFromLeftToDiff = False
            ' Runs on every request, including the first, before the sort is performed.
            ColumnSorter.InvertSortOrder()

            ' Perform the sort with these new sort options.

            If sender.ListViewItemSorter Is Nothing Then
                sender.ListViewItemSorter = ColumnSorter
            Else
                sender.Sort()
            End If

        Catch ex As Exception

            ' Errors are shown only when ModMain.bShowError is set; otherwise they are swallowed.
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        End Try

    End Sub

    Private Sub BtnListaRotas_Click(sender As Object, e As EventArgs) Handles BtnListaRotas.Click
        GetRoutes()
    End Sub

    Private Sub BtnRotaSair_Click(sender As Object, e As EventArgs) Handles BtnRotaSair.Click
        PopupControlContainerRot.HidePopup()
    End Sub

    Private Sub BtnRotaAplicar_Click(sender As Object, e As EventArgs) Handles BtnRotaAplicar.Click
        Try

            Dim drv As DSHelios.RoutesRow
            ' FocusedRowHandle is negative when no data row is focused, and then nothing is
            ' loaded.
            Dim index As Integer = ViewRotas.FocusedRowHandle
            If index >= 0 Then
                drv = ViewRotas.GetDataRow(index)
                LoadRoute(drv.RouteID)
            End If
            Exit Sub
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GetRoutes()

        Try

            ' The result is kept in the dtr field and becomes the grid's binding source. If the
            ' fetch throws, the previous binding stays in place.
            dtr = DClass.GetRoutes()

            RoutesBindingSource.DataSource = dtr
            GridRotas.RefreshDataSource()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub LoadRoute(RouteID_ As Integer)

        Try

            ' Each reference row returned for the route yields one AddReferenceMarker call.
            For Each drRF As DSHelios.ReferenceRow In DClass.GetReferencesByRoute(RouteID_).Rows
                ' A null RiskID is passed as 1, and every other field goes straight from the
                ' reference row.
                MapCtrl.AddReferenceMarker(drRF.ReferenceID, drRF.Reference, drRF.TypeID, drRF.Type, drRF.Icon, drRF.AreaType, drRF.Latitude, drRF.Longitude, drRF.Radius, drRF.Polygon, If(drRF.IsRiskIDNull, 1, drRF.RiskID))
            Next

        Catch ex As Exception

            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        End Try

    End Sub

#End Region

#Region "Window Process"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            ' Invoke blocks the calling thread until the UI thread has run this same method.
            If InvokeRequired Then

                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})

            Else

                ' Setup and the Cancelled hookup happen only on first creation, so the handler is
                ' attached once. TopLevel False with Parent Me embeds the window inside this form
                ' instead of opening it separately.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception

            ' Unlike the other handlers here, this shows errors regardless of bShowError.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

        End Try

    End Sub

    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub HideProgressWindow()

        Try

            If InvokeRequired Then

                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Invoke(d)

            Else

                ' Hiding keeps the instance, so the next ShowProgressWindow reuses it without
                ' redoing setup.
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try

    End Sub

    Private Sub Cancelled()

        Try

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Shows the GPS date and address of the selected repository's tracking row, and does nothing
    ''' when the GPS date is null. A stored address is shown directly. Otherwise the position is
    ''' reverse-geocoded, and a non-empty result is written to the row, accepted so it is not a
    ''' pending change, and saved under the row's MsgID. A null or non-OK response leaves the
    ''' address label unchanged.
    ''' </summary>
    Private Async Sub SetAddress()

        Try

            Dim Address As String
            Dim drTr As DSHelios.TrackingGridRow

            drTr = dtv.FindByRepositoryID(RepositoryID)

            If Not drTr.IsGPSDateNull Then

                LblData.Text = drTr.GPSDate.ToString(My.Resources.DateTimeFormatExt)

                If drTr.Address <> "" Then

                    LblEnd.Text = drTr.Address

                Else

                    Address = ""

                    ' As an Async Sub, callers are not awaited; when started on the UI thread, the
                    ' code after Await resumes there.
                    Dim response As ReverseGeocoderResponse = Await Geocoder.ReverseGeocode(drTr.Latitude, drTr.Longitude)

                    If response IsNot Nothing AndAlso response.Status = "OK" Then
                        Address = response.Address.FullAddress
                    End If

                    If Address <> "" Then

                        drTr.Address = Address
                        drTr.AcceptChanges()

                        LblData.Text = drTr.GPSDate.ToString(My.Resources.DateTimeFormatExt)

                        LblEnd.Text = Address
                        SaveAddress(drTr.MsgID, Address)

                    End If

                End If

            End If

            Exit Sub

        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString, "SetAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Private Delegate Sub GetRepositoriesListDelegate()

    Private Delegate Sub GetRepositoryCommandsDelegate(ByVal RID As Integer)

    Private Delegate Sub GetRepositoryParamsStateDelegate(ByVal RID As Integer)

    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

    Public Delegate Sub UpdateDataSetCallBack(ByVal drEv As DSHelios.EventsRow)

    ''' <summary>
    ''' Applies one incoming event to the unit's tracking row and, for the selected repository only,
    ''' to the event table, then geocodes the event position and moves the map icon when the event
    ''' is newer.
    ''' </summary>
    Private Async Sub UpdateDataSet(ByVal drEv As DSHelios.EventsRow)

        Try

            If GridEvents.InvokeRequired Then

                Dim c As UpdateDataSetCallBack = New UpdateDataSetCallBack(AddressOf UpdateDataSet)
                ' BeginInvoke queues the call and returns at once, so worker-thread callers don't
                ' wait for geocoding or UI work.
                BeginInvoke(c, New Object() {drEv})

            Else

                Dim drUnit As DSHelios.EventsRow
                Dim drTr As DSHelios.TrackingGridRow
                Dim LastGPSTicks As Long

                drTr = dtv.FindByRepositoryID(drEv.RepositoryID)

                If Not drTr Is Nothing Then

                    ' A null GPSDate counts as tick 0, so the first event with any later date is
                    ' treated as newer.
                    If drTr.IsGPSDateNull Then
                        LastGPSTicks = 0
                    Else
                        LastGPSTicks = drTr.GPSDate.Ticks
                    End If

                    ' Event 906 sets the status of the message's channel (GSM or SAT) to 1, and
                    ' any other event sets it to 2. Any other MsgType changes neither status.
                    If drEv.EventID = 906 Then
                        If drEv.MsgType = "GSM" Then
                            drTr.GSMStatus = 1
                        ElseIf drEv.MsgType = "SAT" Then
                            drTr.SATStatus = 1
                        End If
                    Else
                        If drEv.MsgType = "GSM" Then
                            drTr.GSMStatus = 2
                        ElseIf drEv.MsgType = "SAT" Then
                            drTr.SATStatus = 2
                        End If
                    End If

                    ' Identity and position fields move forward only for events newer than the
                    ' stored GPS date, while the channel status above is updated either way.
                    ' Example: stored 10:00 and event 09:59 leaves the position untouched.
                    If drEv.GPSDate.Ticks > LastGPSTicks Then

                        drTr.RepositoryID = drEv.RepositoryID
                        drTr.Repository = drEv.Repository

                        drTr.MsgID = drEv.MsgID

                        ' Only UNIT messages update ignition and odometers, and only a GPSStatus
                        ' of 1 also replaces source, date, position, heading, speed and address.
                        If drEv.MsgSource = "UNIT" Then

                            drTr.Ignition = drEv.Ignition
                            drTr.Odometer = drEv.Odometer
                            drTr.Odometer2 = drEv.Odometer2

                            If drEv.GPSStatus = 1 Then
                                drTr.Source = drEv.MsgType
                                drTr.GPSDate = drEv.GPSDate
                                drTr.Latitude = drEv.Latitude
                                drTr.Longitude = drEv.Longitude
                                drTr.Heading = drEv.Heading
                                drTr.Speed = drEv.Speed
                                drTr.Address = drEv.Address
                            End If

                        End If

                        drTr.AcceptChanges()

                    End If

                End If

                ' Events for other repositories stop here, after their tracking row is updated.
                If drEv.RepositoryID <> RepositoryID Then Exit Sub

                ' Looked up by MsgID so a repeated message updates its existing row instead of
                ' adding a duplicate.
                drUnit = dte.FindByMsgID(drEv.MsgID)

                If drUnit Is Nothing Then
                    drUnit = dte.NewEventsRow
                End If

                drUnit.UnitID = drEv.UnitID
                drUnit.RepositoryID = drEv.RepositoryID
                drUnit.Repository = drEv.Repository
                drUnit.MsgSource = drEv.MsgSource
                drUnit.MsgType = drEv.MsgType
                drUnit.MsgID = drEv.MsgID
                drUnit.MsgStatusID = drEv.MsgStatusID
                drUnit.MsgStatus = drEv.MsgStatus
                drUnit.Parameters = drEv.Parameters
                drUnit.GPSDate = drEv.GPSDate
                drUnit.ReceivedDate = drEv.ReceivedDate
                drUnit.EventID = drEv.EventID
                drUnit.Event_ = drEv.Event_
                drUnit.SeverityID = drEv.SeverityID
                drUnit.Severity = drEv.Severity
                drUnit.NwkStatusID = drEv.NwkStatusID
                drUnit.NwkStatus = drEv.NwkStatus

                If drUnit.MsgSource = "UNIT" Then

                    drUnit.GPSStatus = drEv.GPSStatus
                    If drEv.IsLatitudeNull Then
                        drUnit.SetLatitudeNull()
                    Else
                        drUnit.Latitude = drEv.Latitude
                    End If
                    If drEv.IsLongitudeNull Then
                        drUnit.SetLongitudeNull()
                    Else
                        drUnit.Longitude = drEv.Longitude
                    End If
                    drUnit.Heading = drEv.Heading
                    drUnit.Speed = drEv.Speed
                    drUnit.Ignition = drEv.Ignition
                    drUnit.Odometer = drEv.Odometer
                    drUnit.Odometer2 = drEv.Odometer2
                    drUnit.Address = drEv.Address

                    ' Added before the geocoding await, so a repeated delivery finds this row.
                    If drUnit.RowState = DataRowState.Detached Then
                        dte.Rows.Add(drUnit)
                    End If

                    ' Geocoding runs only when both coordinates are present; otherwise the address
                    ' copied from the event stays.
                    If Not drEv.IsLatitudeNull AndAlso Not drEv.IsLongitudeNull Then

                        Dim Address As String = ""

                        Dim response As ReverseGeocoderResponse = Await Geocoder.ReverseGeocode(drEv.Latitude, drEv.Longitude)

                        If response IsNot Nothing AndAlso response.Status = "OK" Then
                            Address = response.Address.FullAddress
                        End If

                        If Address <> "" Then
                            drUnit.Address = Address
                            LblData.Text = drTr.GPSDate.ToString(My.Resources.DateTimeFormatExt)
                            LblEnd.Text = Address
                            SaveAddress(drEv.MsgID, Address)
                        End If

                    End If

                    ' Compares against LastGPSTicks captured before the tracking row was updated,
                    ' so it matches the earlier newer-than check.
                    If drEv.GPSDate.Ticks > LastGPSTicks Then
                        MoveIcon(drEv.RepositoryID)
                        GetRepositoryParamsState(drEv.RepositoryID)
                    End If

                End If

                ' A row from NewEventsRow that is still detached is added here. Existing rows are
                ' accepted so the table holds no pending changes.
                Select Case drUnit.RowState

                    Case DataRowState.Added
                        drUnit.AcceptChanges()
                    Case DataRowState.Deleted
                    Case DataRowState.Detached
                        dte.Rows.Add(drUnit)
                    Case DataRowState.Modified
                        drUnit.AcceptChanges()
                    Case DataRowState.Unchanged
                    Case (DataRowState.Unchanged Or DataRowState.Detached)

                    Case Else

                End Select

            End If

            Exit Sub

        Catch ex As Exception
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString, "UpdateDataSet", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

#End Region

End Class
