' Keeps two alert grids in step with incoming data and offers map, address and progress-window
' helpers for the focused alert. OnEventReceived and OnAlertReceived queue incoming rows. Each
' queue has its own BackgroundWorker that drains it, and each item is handed to UpdateGridControl
' or UpdateGridControl2, which re-post themselves to the UI thread through BeginInvoke.
' UpdateGridControl upserts alerts with SeverityID 2 and MsgStatusID 1 into dta.
' UpdateGridControl2 moves SeverityID 2 alerts with MsgStatusID 2 from dta into dta2 with their
' notes, and removes them from dta2 once MsgStatusID is 3. The shared fields dre, dsa2, dra and
' dra2 are overwritten by whichever call runs next, so they hold no state between calls.
Imports System.ComponentModel
Imports System.Threading
Imports DevExpress.XtraGrid.Views.Grid
Imports System.Drawing.Drawing2D
Imports DevExpress.XtraGrid.Views.Base
Imports System.Globalization
Imports System.Drawing.Printing
Imports DevExpress.XtraPrinting
Imports MapAPI
Imports ValleVik.ModMain
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts

Partial Public Class FrmAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Delegate Sub ShowLastAlertEventHandler(ByVal Repository As String, ByVal GPSDate As String, ByVal Event_ As String)

    Public Delegate Sub ShowAlertPanelEventHandler(ByVal n As Integer)
    Public Delegate Sub HideAlertPanelEventHandler()

    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

    ''' <summary>
    ''' Used by ShowProgressWindow to call itself again on the form's thread when it is reached from
    ''' another thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' Lets UpdateGridControl post itself to the UI thread when the worker calls it.
    ''' </summary>
    Public Delegate Sub UpdateGridControlCallBack(dr As DSHelios.EventsRow)
    ''' <summary>
    ''' Lets UpdateGridControl2 post itself to the UI thread when the worker calls it.
    ''' </summary>
    Public Delegate Sub UpdateGridControlCallBack2(ds As DSAlerts)

    ''' <summary>
    ''' Selected MsgIDs are collected first and then finalized one by one. An exception stops
    ''' the remaining IDs and is reported to the user.
    ''' </summary>
    Private Sub FinalizarAtendimento()
        Dim t As New ArrayList
        Try

            For Each dre As DSAlerts.EventsRow In dta2
                If dre.Selected = True Then
                    t.Add(dre.MsgID)
                End If
            Next

            ' Walking the copied IDs rather than dta2 means rows that leave dta2 during the loop
            ' do not disturb the enumeration.
            For Each n As Integer In t
                DClass.SetAlertFinalized(n)
                ' Raises NewAlertReceived, which takes the alert off the ongoing list.
                DClass.GetAlert(n)
            Next

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "FinalizarAtendimento", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The list is cleared on success and on failure, so IDs processed before an exception
            ' are simply dropped.
            t.Clear()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the result of DClass.SetAddress. If that call throws, the function ends without a
    ''' Return and yields False.
    ''' </summary>
    Private Function SaveAddress(ByVal MsgID As Integer, ByVal Address As String) As Boolean
        Try

            Return DClass.SetAddress(MsgID, Address)

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SaveAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Function

    Private Sub GetMap()
        Try

            ' Lets pending UI messages run before the grid and map are read.
            Application.DoEvents()

            ' The focused row is taken from the grid view, so sorting or filtering does not
            ' change which alert is used.
            Dim dr As DSAlerts.EventsRow = TryCast(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle), DSAlerts.EventsRow)

            ' Both coordinates must be non-null before the map is centred, at zoom 17, and marked
            ' with the unit name and heading.
            If dr IsNot Nothing AndAlso Not dr.IsLatitudeNull AndAlso Not dr.IsLongitudeNull Then
                MapCtrl.SetCenter(dr.Latitude, dr.Longitude, 17)
                MapCtrl.AddMarker(dr.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", dr.Repository), dr.Latitude, dr.Longitude, dr.Heading, 0)
            End If

        Catch ex As Exception
            ' Closes any progress window left open so a failed map call does not leave it on
            ' screen.
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetMap", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowGoogle()
        Try
            ' Maps the focused grid row back to its index in dta2. With no focused row IndexOf
            ' gives -1, the indexer then throws, and the empty Catch ignores it.
            Dim n As Integer = dta2.Rows.IndexOf(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle))

            ' The invariant culture keeps the decimal point a dot whatever the local settings are.
            ' For example, -23.5 becomes "-23.500000", which the query string expects.
            Dim Lat As String = dta2(n).Latitude.ToString("0.000000", CultureInfo.InvariantCulture)
            Dim Lon As String = dta2(n).Longitude.ToString("0.000000", CultureInfo.InvariantCulture)

            ' Process.Start with a URL opens it in the system's default handler.
            Process.Start(String.Format("http://maps.google.com/maps?q={0},{1}", Lat, Lon))

        Catch ex As Exception

        End Try
    End Sub

    Private Sub OnEventReceived(dr As DSHelios.EventsRow)
        Try
            ' Every event is queued first. If the worker is already busy, its running loop or the
            ' restart in BWorker_RunWorkerCompleted will pick the event up.
            Tasks.Enqueue(dr)
            If BWorker.IsBusy <> True Then
                ' Start the asynchronous operation.
                BWorker.WorkerReportsProgress = True
                BWorker.RunWorkerAsync()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Drains Tasks until it is empty or StopWorker is set. The outer SyncLock on obj keeps any two
    ''' drain loops from running at once.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BWorker.DoWork
        Try
            SyncLock obj
                ' And evaluates both operands. The loop re-checks the queue count on every pass,
                ' so items added while it runs are also handled.
                While Tasks.Count > 0 And Not StopWorker
                    Try
                        ' Perform a time consuming operation and report progress.
                        BWorker.ReportProgress(Tasks.Count)
                        Dim o As Object
                        ' Only the dequeue is locked on the queue's SyncRoot, so the lock is held
                        ' for as short a time as possible.
                        SyncLock Tasks.SyncRoot
                            o = Tasks.Dequeue()
                            dre = CType(o, DSHelios.EventsRow)
                        End SyncLock
                        ' Called off the UI thread, this only posts the update through BeginInvoke
                        ' and does not wait for it. The loop can therefore queue many grid updates
                        ' quickly.
                        UpdateGridControl(dre)
                    Catch ex As Exception
                        ' An error on one item is reported and the loop goes on with the next
                        ' item.
                        If bShowError Then MessageBox.Show(Me, ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End While
            End SyncLock
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub

    ''' <summary>
    ''' Reports the worker outcome through ShowWindowPanel, then restarts the worker for items
    ''' enqueued after the loop ended. While IsBusy was still True, OnEventReceived would not have
    ''' started it for them.
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        Try
            If Not (e.[Error] Is Nothing) Then
                RaiseEvent ShowWindowPanel(e.[Error].Message)
            ElseIf e.Cancelled = True Then
                RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
            Else
                RaiseEvent ShowWindowPanel("OK")
            End If
            If Tasks.Count > 0 AndAlso Not StopWorker AndAlso Not BWorker.IsBusy Then
                BWorker.RunWorkerAsync()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Upserts an event into dta, keyed by MsgID. Off the UI thread it re-posts itself and returns
    ''' at once.
    ''' </summary>
    Private Sub UpdateGridControl(dr As DSHelios.EventsRow)
        Try

            If Me.GridCtrlAlerts.InvokeRequired Then

                Dim d As New UpdateGridControlCallBack(AddressOf UpdateGridControl)
                Me.BeginInvoke(d, New Object() {dr})

            Else

                ' Only events with SeverityID 2 and MsgStatusID 1 reach dta. All other events are
                ' ignored here.
                If dr.SeverityID = 2 And dr.MsgStatusID = 1 Then

                    ' If the MsgID is already in dta, that row is updated in place. Otherwise a
                    ' new detached row is filled in.
                    Dim drAlerts As DSHelios.AlertsRow = dta.FindByMsgID(dr.MsgID)
                    If drAlerts Is Nothing Then
                        drAlerts = dta.NewAlertsRow
                    End If

                    drAlerts.Selected = False
                    drAlerts.UnitID = dr.UnitID
                    drAlerts.RepositoryID = dr.RepositoryID
                    drAlerts.Repository = dr.Repository
                    drAlerts.MsgSource = dr.MsgSource
                    drAlerts.MsgType = dr.MsgType
                    drAlerts.MsgID = dr.MsgID
                    drAlerts.MsgStatusID = dr.MsgStatusID
                    drAlerts.MsgStatus = dr.MsgStatus
                    drAlerts.Parameters = dr.Parameters
                    drAlerts.GPSDate = dr.GPSDate
                    drAlerts.ReceivedDate = dr.ReceivedDate
                    drAlerts.EventID = dr.EventID
                    drAlerts.Event_ = dr.Event_
                    drAlerts.SeverityID = dr.SeverityID
                    drAlerts.Severity = dr.Severity
                    drAlerts.NwkStatusID = dr.NwkStatusID
                    drAlerts.NwkStatus = dr.NwkStatus

                    ' Position, motion and address fields are copied only when the source is
                    ' "UNIT". For other sources these columns keep their old values, or their
                    ' defaults on a new row.
                    If drAlerts.MsgSource = "UNIT" Then
                        drAlerts.GPSStatus = dr.GPSStatus
                        drAlerts.Latitude = dr.Latitude
                        drAlerts.Longitude = dr.Longitude
                        drAlerts.Heading = dr.Heading
                        drAlerts.Speed = dr.Speed
                        drAlerts.Ignition = dr.Ignition
                        drAlerts.Odometer = dr.Odometer
                        drAlerts.Odometer2 = dr.Odometer2
                        drAlerts.Address = dr.Address
                    End If

                    ' A new detached row is added to the table. An existing Added or Modified row
                    ' has its changes accepted, so dta holds no pending edits. Unchanged and
                    ' Deleted rows are left as they are.
                    Select Case drAlerts.RowState
                        Case DataRowState.Added
                            drAlerts.AcceptChanges()
                        Case DataRowState.Detached
                            dta.Rows.Add(drAlerts)
                        Case DataRowState.Modified
                            drAlerts.AcceptChanges()
                        Case DataRowState.Unchanged
                        Case DataRowState.Deleted
                    End Select

                    ' Pumps messages so the grid repaints between queued updates.
                    Application.DoEvents()
                End If

            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub OnAlertReceived(ds As DSAlerts)
        Try
            ' Same queue-then-start pattern as OnEventReceived, but for full alert datasets on the
            ' second worker.
            Tasks2.Enqueue(ds)
            If BWorker2.IsBusy <> True Then
                ' Start the asynchronous operation.
                BWorker2.WorkerReportsProgress = True
                BWorker2.RunWorkerAsync()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Twin of BWorker_DoWork for Tasks2. It uses its own lock object, obj2, so both queues can
    ''' drain at the same time.
    ''' </summary>
    Private Sub BWorker2_DoWork(ByVal sender As Object, ByVal e As DoWorkEventArgs) Handles BWorker2.DoWork
        Try
            SyncLock obj2
                While Tasks2.Count > 0 And Not StopWorker
                    Try
                        ' Perform a time consuming operation and report progress.
                        BWorker2.ReportProgress(Tasks2.Count)
                        Dim o As Object
                        SyncLock Tasks2.SyncRoot
                            o = Tasks2.Dequeue()
                            dsa2 = CType(o, DSAlerts)
                        End SyncLock
                        UpdateGridControl2(dsa2)
                    Catch ex As Exception
                        If bShowError Then MessageBox.Show(Me, ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try
                End While
            End SyncLock
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BWorker2_ProgressChanged(ByVal sender As Object, ByVal e As ProgressChangedEventArgs) Handles BWorker2.ProgressChanged
    End Sub

    ''' <summary>
    ''' Like BWorker_RunWorkerCompleted, it reports the result and restarts the worker if Tasks2
    ''' still holds items.
    ''' </summary>
    Private Sub BWorker2_RunWorkerCompleted(ByVal sender As Object, ByVal e As RunWorkerCompletedEventArgs) Handles BWorker2.RunWorkerCompleted
        Try
            If Not (e.[Error] Is Nothing) Then
                RaiseEvent ShowWindowPanel(e.[Error].Message)
            ElseIf e.Cancelled = True Then
                RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
            Else
                RaiseEvent ShowWindowPanel("OK")
            End If
            If Tasks2.Count > 0 AndAlso Not StopWorker AndAlso Not BWorker2.IsBusy Then
                BWorker2.RunWorkerAsync()
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Applies one alert dataset to the ongoing list dta2 and its notes table dtn2, keyed by MsgID.
    ''' It also removes the alert from dta once it is in progress.
    ''' </summary>
    Private Sub UpdateGridControl2(ds As DSAlerts)
        Try

            If Me.GridCtrlAlerts2.InvokeRequired Then

                Dim d As New UpdateGridControlCallBack2(AddressOf UpdateGridControl2)
                Me.BeginInvoke(d, New Object() {ds})

            Else

                ' Only the first Events row of the dataset is used. An empty table throws here,
                ' and the Catch below reports it.
                dra2 = ds.Events(0)

                ' MsgStatusID 2 moves the alert into dta2, and MsgStatusID 3 removes it from dta2.
                ' Other combinations change nothing.
                If dra2.SeverityID = 2 And dra2.MsgStatusID = 2 Then
                    'Ordinária - Em atendimento 

                    dra = dta.FindByMsgID(dra2.MsgID)
                    If dra IsNot Nothing Then
                        ' Marks the row in dta as deleted so the alert leaves the first grid once
                        ' it is being handled.
                        dra.Delete()
                    End If

                    ' Same upsert pattern as UpdateGridControl, but against dta2.
                    Dim drAlerts2 As DSAlerts.EventsRow = dta2.FindByMsgID(dra2.MsgID)
                    If drAlerts2 Is Nothing Then
                        drAlerts2 = dta2.NewEventsRow
                    End If

                    drAlerts2.Selected = False
                    drAlerts2.UnitID = dra2.UnitID
                    drAlerts2.RepositoryID = dra2.RepositoryID
                    drAlerts2.Repository = dra2.Repository
                    drAlerts2.MsgSource = dra2.MsgSource
                    drAlerts2.MsgType = dra2.MsgType
                    drAlerts2.MsgID = dra2.MsgID
                    drAlerts2.MsgStatusID = dra2.MsgStatusID
                    drAlerts2.MsgStatus = dra2.MsgStatus
                    drAlerts2.Parameters = dra2.Parameters
                    drAlerts2.GPSDate = dra2.GPSDate
                    drAlerts2.ReceivedDate = dra2.ReceivedDate
                    drAlerts2.EventID = dra2.EventID
                    drAlerts2.Event_ = dra2.Event_
                    drAlerts2.SeverityID = dra2.SeverityID
                    drAlerts2.Severity = dra2.Severity
                    drAlerts2.NwkStatusID = dra2.NwkStatusID
                    drAlerts2.NwkStatus = dra2.NwkStatus

                    If drAlerts2.MsgSource = "UNIT" Then
                        drAlerts2.GPSStatus = dra2.GPSStatus
                        drAlerts2.Latitude = dra2.Latitude
                        drAlerts2.Longitude = dra2.Longitude
                        drAlerts2.Heading = dra2.Heading
                        drAlerts2.Speed = dra2.Speed
                        drAlerts2.Ignition = dra2.Ignition
                        drAlerts2.Odometer = dra2.Odometer
                        drAlerts2.Odometer2 = dra2.Odometer2
                        drAlerts2.Address = dra2.Address
                    End If

                    ' Start and end details are copied only when present, so a null in the
                    ' incoming row never clears values already held.
                    If Not dra2.IsStartDateTimeNull Then
                        drAlerts2.StartDateTime = dra2.StartDateTime
                        drAlerts2.StartUserID = dra2.StartUserID
                        drAlerts2.StartUser = dra2.StartUser
                    End If

                    If Not dra2.IsEndDateTimeNull Then
                        drAlerts2.EndDateTime = dra2.EndDateTime
                        drAlerts2.EndUserID = dra2.EndUserID
                        drAlerts2.EndUser = dra2.EndUser
                    End If

                    Select Case drAlerts2.RowState
                        Case DataRowState.Added
                            drAlerts2.AcceptChanges()
                        Case DataRowState.Detached
                            dta2.Rows.Add(drAlerts2)
                        Case DataRowState.Modified
                            drAlerts2.AcceptChanges()
                        Case DataRowState.Unchanged
                        Case DataRowState.Deleted
                    End Select

                    ' Notes are upserted by the composite key MsgID plus NoteID. Repeated
                    ' deliveries of the same note update it rather than adding a duplicate.
                    For Each drn2 In ds.EventNote.Rows

                        Dim drAlertsNotes2 As DSAlerts.EventNoteRow = dtn2.FindByMsgIDNoteID(drn2.MsgID, drn2.NoteID)

                        If drAlertsNotes2 Is Nothing Then
                            drAlertsNotes2 = dtn2.NewEventNoteRow
                        End If

                        drAlertsNotes2.NoteID = drn2.NoteID
                        drAlertsNotes2.Note = drn2.Note
                        drAlertsNotes2.Date = drn2.Date
                        drAlertsNotes2.MsgID = drn2.MsgID
                        drAlertsNotes2.UserID = drn2.UserID
                        drAlertsNotes2.User = drn2.User

                        Select Case drAlertsNotes2.RowState
                            Case DataRowState.Added
                                drAlertsNotes2.AcceptChanges()
                            Case DataRowState.Detached
                                dtn2.AddEventNoteRow(drAlertsNotes2)
                            Case DataRowState.Modified
                                drAlertsNotes2.AcceptChanges()
                            Case DataRowState.Unchanged
                            Case DataRowState.Deleted
                        End Select

                        Application.DoEvents()

                    Next

                ElseIf dra2.SeverityID = 2 And dra2.MsgStatusID = 3 Then 'Ordinária - Finalizado 

                    ' dra2 is reused to hold the dta2 row, which is Nothing when the alert is not
                    ' listed.
                    dra2 = dta2.FindByMsgID(dra2.MsgID)

                    If dra2 IsNot Nothing Then
                        dra2.Delete()
                    End If

                    ' Commits the deletion across dta2, so the row leaves the table rather than
                    ' staying in the Deleted state.
                    dta2.AcceptChanges()

                    Application.DoEvents()

                End If

            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "UpdateGridControl", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Uses Invoke rather than BeginInvoke, so a caller on another thread waits until the window is
    ''' shown.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try

            If Me.InvokeRequired Then

                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})

            Else

                ' The status window is created only once. Its handler is attached at that point,
                ' so later calls do not add duplicate handlers.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        ' TopLevel must be False before the form can be parented inside this form
                        ' as a child control.
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                    End With
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Only hides the window. The instance stays in fStatusWnd for the next ShowProgressWindow
    ''' call.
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

    ''' <summary>
    ''' Fills TxtEndereco with the focused alert's GPS time and address, reverse-geocoding and
    ''' storing the address when the row has none. Only rows whose source is "UNIT" are handled.
    ''' </summary>
    Private Async Sub GetAddress()
        Try

            Dim n As Integer = dta2.Rows.IndexOf(GridViewAlerts2.GetDataRow(GridViewAlerts2.FocusedRowHandle))

            If dta2(n).MsgSource = "UNIT" Then

                TxtEndereco.Text = dta2(n).GPSDate.ToString(My.Resources.Resource.DateTimeFormatExt)

                ' A stored address is shown directly, and no geocoder request is made.
                If dta2(n).Address <> "" Then
                    TxtEndereco.Text += vbCrLf + dta2(n).Address
                Else

                    ' The MsgID is saved before the Await because the focused row, and even dta2,
                    ' can change while the request is pending.
                    Dim AlertMsgID As Integer = dta2(n).MsgID
                    Dim r As ReverseGeocoderResponse = Await Geocoder.ReverseGeocode(dta2(n).Latitude, dta2(n).Longitude)

                    If r.Status = "OK" Then

                        Dim address As String = r.Address.FullAddress

                        If address <> "" Then

                            ' After the Await the row is looked up again by MsgID, not by the
                            ' earlier index. If the alert has since left dta2, nothing is written.
                            dra2 = dta2.FindByMsgID(AlertMsgID)

                            If dra2 IsNot Nothing Then
                                dra2.Address = address
                                ' Accepting the change keeps the cached address from showing as a
                                ' pending edit in dta2.
                                dra2.AcceptChanges()
                                TxtEndereco.Text = dra2.GPSDate.ToString(My.Resources.Resource.DateTimeFormatExt)
                                TxtEndereco.Text += vbCrLf + address
                                EditorRow20.Properties.Value = address
                                Application.DoEvents()
                                ' Persists the address through DClass. The Boolean result is not
                                ' checked.
                                SaveAddress(AlertMsgID, address)
                            End If

                        End If

                    Else
                        ' A non-OK geocoder status is shown to the user. An OK status with an
                        ' empty address leaves only the date in TxtEndereco.
                        MessageBox.Show("Falha na obtenção de endereço: " & r.Status)
                    End If

                End If

            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SetAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
