' Part of a video-monitoring form for one selected unit: it shows up to four camera feeds, fills
' the device-state and command grids, sends a confirmed command, and keeps the map and its
' reference-type list in step. The loaders GetCameras, GetParamsState, GetCommands and Reconnected
' can be called from any thread. When off the UI thread, they re-post themselves through
' BeginInvoke and do the work only on the UI thread. The form-wide table dtc and the four
' VideoGroup slots CAM1–CAM4 are shared by these loaders. ClearCameras rebuilds the slots, so it
' belongs before GetCameras. Incoming events go into the Tasks queue and are drained by the
' BWorker background worker.
Imports System.Data.SqlClient
Imports DevExpress
Imports MapLib
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraCharts
Imports DevExpress.XtraNavBar
Imports System.Device.Location
Imports System.Drawing.Drawing2D
Imports System.Drawing.Imaging
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraEditors
Imports System.Collections.Generic


Partial Public Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Resets the four camera slots to an empty state: it clears the camera table, blanks the
    ''' captions, hides the buttons, stops each stream, removes the old video panel and installs a
    ''' fresh VideoGroup per slot.
    ''' </summary>
    Private Sub ClearCameras()
        Try
            ' dtc may be Nothing before the first load; it is cleared only when it exists and
            ' holds rows.
            If Not dtc Is Nothing Then
                If dtc.Rows.Count > 0 Then
                    dtc.Clear()
                End If
            End If

            GroupControlCam1.Text = ""
            GroupControlCam2.Text = ""
            GroupControlCam3.Text = ""
            GroupControlCam4.Text = ""

            BtnUpCam2.Visible = False
            BtnUpCam3.Visible = False
            BtnUpCam4.Visible = False
            BtnPlayCam1.Visible = False
            BtnPlayCam2.Visible = False
            BtnPlayCam3.Visible = False
            BtnPlayCam4.Visible = False
            BtnStopCam1.Visible = False
            BtnStopCam2.Visible = False
            BtnStopCam3.Visible = False
            BtnStopCam4.Visible = False

            ' Each stream is stopped before its panel is removed and the slot object is replaced,
            ' so no playback is left running on a discarded panel.
            CType(CAM1, VideoGroup).Stop()
            CType(CAM2, VideoGroup).Stop()
            CType(CAM3, VideoGroup).Stop()
            CType(CAM4, VideoGroup).Stop()


            ' The child control is removed by the key "VideoCtrl" followed by the slot's current
            ' CamID, e.g. CamID 3 removes "VideoCtrl3". A CamID outside 1–4 matches no case, and
            ' nothing is removed from that group.
            Select Case CType(CAM1, VideoGroup).CamID
                Case 1 : GroupControlCam1.Controls.RemoveByKey("VideoCtrl1")
                Case 2 : GroupControlCam1.Controls.RemoveByKey("VideoCtrl2")
                Case 3 : GroupControlCam1.Controls.RemoveByKey("VideoCtrl3")
                Case 4 : GroupControlCam1.Controls.RemoveByKey("VideoCtrl4")
            End Select

            Select Case CType(CAM2, VideoGroup).CamID
                Case 1 : GroupControlCam2.Controls.RemoveByKey("VideoCtrl1")
                Case 2 : GroupControlCam2.Controls.RemoveByKey("VideoCtrl2")
                Case 3 : GroupControlCam2.Controls.RemoveByKey("VideoCtrl3")
                Case 4 : GroupControlCam2.Controls.RemoveByKey("VideoCtrl4")
            End Select

            Select Case CType(CAM3, VideoGroup).CamID
                Case 1 : GroupControlCam3.Controls.RemoveByKey("VideoCtrl1")
                Case 2 : GroupControlCam3.Controls.RemoveByKey("VideoCtrl2")
                Case 3 : GroupControlCam3.Controls.RemoveByKey("VideoCtrl3")
                Case 4 : GroupControlCam3.Controls.RemoveByKey("VideoCtrl4")

            End Select


            Select Case CType(CAM4, VideoGroup).CamID
                Case 1 : GroupControlCam4.Controls.RemoveByKey("VideoCtrl1")
                Case 2 : GroupControlCam4.Controls.RemoveByKey("VideoCtrl2")
                Case 3 : GroupControlCam4.Controls.RemoveByKey("VideoCtrl3")
                Case 4 : GroupControlCam4.Controls.RemoveByKey("VideoCtrl4")
            End Select

            ' New slots are created with fixed IDs 1 to 4. GetCameras and Reconnected rely on this
            ' to route a camera row to the slot whose number equals its CamID.
            CAM1 = New VideoGroup(1)
            CAM2 = New VideoGroup(2)
            CAM3 = New VideoGroup(3)
            CAM4 = New VideoGroup(4)

            ' Each new slot's panel is added to its group box so later Play calls have a place on
            ' the form to render.
            GroupControlCam1.Controls.Add(CType(CAM1, VideoGroup).VideoPanel)
            GroupControlCam2.Controls.Add(CType(CAM2, VideoGroup).VideoPanel)
            GroupControlCam3.Controls.Add(CType(CAM3, VideoGroup).VideoPanel)
            GroupControlCam4.Controls.Add(CType(CAM4, VideoGroup).VideoPanel)

            ' Pumps pending messages so the emptied group boxes repaint before any follow-up
            ' loading.
            Application.DoEvents()

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ClearUnitDevicesState", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Delegate Sub GetCamerasDelegate(ByVal RepositoryID As Integer)
    ''' <summary>
    ''' Loads the unit's camera rows into dtc and configures the matching slot for each one:
    ''' caption, unit, stream URL and visible buttons.
    ''' </summary>
    Private Sub GetCameras(ByVal RepositoryID As Integer)
        Try
            ' From a worker thread the call is queued to the UI thread with the same RepositoryID
            ' and returns at once. BeginInvoke does not wait, so the caller cannot assume the
            ' cameras are loaded when this returns.
            Select Case Me.InvokeRequired
                Case True
                    Dim d As New GetCamerasDelegate(AddressOf GetCameras)
                    Me.BeginInvoke(d, New Object() {RepositoryID})
                Case False

                    dtc = DClass.GetRepositoryCameras(RepositoryID)

                    If Not dtc Is Nothing Then
                        If dtc.Rows.Count > 0 Then
                            For Each dr As DSHelios.RepositoryCamerasRow In dtc

                                ' The slot is picked by the row's CamID, not by row order. A row
                                ' with CamID 3 named "Gate" gets the caption "Câmera 3: Gate" in
                                ' GroupControlCam3. Rows with other CamID values are ignored.
                                Select Case dr.CamID
                                    Case 1
                                        With CType(CAM1, VideoGroup)
                                            .CamID = dr.CamID
                                            .Label = String.Format("Câmera {0}: {1}", dr.CamID, dr.Name)
                                            .UnitID = dr.UnitID
                                            .Url = dr.Url
                                            .Visible = True
                                            GroupControlCam1.Text = .Label
                                            BtnPlayCam1.Visible = .Visible
                                            BtnStopCam1.Visible = .Visible
                                            .VideoPanel.Visible = .Visible
                                        End With
                                        ' Slot 1 starts playing as soon as it is configured. The
                                        ' branches for slots 2–4 set URL and visibility but issue
                                        ' no Play call here.
                                        CAM1.Play()
                                    Case 2
                                        With CType(CAM2, VideoGroup)
                                            .CamID = dr.CamID
                                            .Label = String.Format("Câmera {0}: {1}", dr.CamID, dr.Name)
                                            .UnitID = dr.UnitID
                                            .Url = dr.Url
                                            .Visible = True
                                            GroupControlCam2.Text = .Label
                                            ' Slots 2–4 also reveal their BtnUp button, which
                                            ' ClearCameras hid. Slot 1's branch has no such
                                            ' button.
                                            BtnUpCam2.Visible = .Visible
                                            BtnPlayCam2.Visible = .Visible
                                            BtnStopCam2.Visible = .Visible
                                            .VideoPanel.Visible = .Visible
                                        End With
                                    Case 3
                                        With CType(CAM3, VideoGroup)
                                            .CamID = dr.CamID
                                            .Label = String.Format("Câmera {0}: {1}", dr.CamID, dr.Name)
                                            .UnitID = dr.UnitID
                                            .Url = dr.Url
                                            .Visible = True
                                            GroupControlCam3.Text = .Label
                                            BtnUpCam3.Visible = .Visible
                                            BtnPlayCam3.Visible = .Visible
                                            BtnStopCam3.Visible = .Visible
                                            .VideoPanel.Visible = .Visible
                                        End With
                                    Case 4
                                        With CType(CAM4, VideoGroup)
                                            .CamID = dr.CamID
                                            .Label = String.Format("Câmera {0}: {1}", dr.CamID, dr.Name)
                                            .UnitID = dr.UnitID
                                            .Url = dr.Url
                                            .Visible = True
                                            GroupControlCam4.Text = .Label
                                            BtnUpCam4.Visible = .Visible
                                            BtnPlayCam4.Visible = .Visible
                                            BtnStopCam4.Visible = .Visible
                                            .VideoPanel.Visible = .Visible
                                        End With
                                End Select
                            Next
                        End If
                    End If

            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitCameras", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    Private Delegate Sub GetParamsStateDelegate(ByVal RepositoryID As Integer)
    ''' <summary>
    ''' Fetches the unit's current parameter states and rebinds them to the device grid, marshalling
    ''' to the UI thread first if needed.
    ''' </summary>
    Private Sub GetParamsState(ByVal RepositoryID As Integer)
        Try
            Dim Params As DSHelios.RepositoryParamsStateDataTable
            Select Case Me.InvokeRequired
                Case True
                    Dim d As New GetParamsStateDelegate(AddressOf GetParamsState)
                    Me.BeginInvoke(d, New Object() {RepositoryID})
                Case False
                    Params = DClass.GetRepositoryParamsState(RepositoryID)
                    ' Replacing the binding source's DataSource swaps in a fresh table on each
                    ' call. RefreshDataSource then makes the grid redraw from it.
                    RepositoryParamsStateBindingSource.DataSource = Params
                    GridDevices.RefreshDataSource()
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitIOStatus", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    Private Delegate Sub GetCommandsDelegate(ByVal RepositoryID As Integer)
    ''' <summary>
    ''' Fetches the commands available for the unit and binds them to the command grid, so
    ''' EnviarComando can read the focused row. It follows the same UI-thread marshalling as the
    ''' other loaders.
    ''' </summary>
    Private Sub GetCommands(ByVal RepositoryID As Integer)
        Try
            Dim tblCmd As DSHelios.RepositoryCommandsDataTable
            Select Case Me.InvokeRequired
                Case True
                    Dim d As New GetCommandsDelegate(AddressOf GetCommands)
                    Me.BeginInvoke(d, New Object() {RepositoryID})
                Case False
                    tblCmd = DClass.GetRepositoryCommands(RepositoryID)
                    RepositoryCommandsBindingSource.DataSource = tblCmd
                    GridUnidCmd.RefreshDataSource()
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitCommands", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Sends the command on the focused row of the command grid, after a permission check and a
    ''' Yes/No confirmation.
    ''' </summary>
    Private Sub EnviarComando()
        Try
            ' User ID 1 bypasses the right check. Every other user needs the right "702", or the
            ' method warns and stops.
            If SClass.UsrID <> 1 AndAlso Not DClass.UserRight("702") Then
                MessageBox.Show(Me, "Seu acesso a essa função não está autorizado!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Exit Sub
            End If

            Dim rowIdx As Integer = ViewUnidCmd.FocusedRowHandle
            ' Negative row handles, such as no focus or a non-data row, are skipped without a
            ' prompt.
            If rowIdx > -1 Then
                ' Button2 (No) is the default, so pressing Enter cancels the send.
                If MessageBox.Show(Me, "Confirma envio desse comando?", _
                                    "Pedido de Confirmação", MessageBoxButtons.YesNo, _
                                     MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                    Dim dr As DSHelios.RepositoryCommandsRow = ViewUnidCmd.GetDataRow(rowIdx)
                    ' The command is created from the row's CmdID and UnitID alone. All remaining
                    ' arguments are passed as empty strings.
                    Dim ni As DataClass.NewItemStruct = DClass.NewCommand(dr.CmdID, dr.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                End If

            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "EnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Stores an address text for a message ID and returns the data layer's result. It returns
    ''' False when the call throws, after showing the error if bShowError is set.
    ''' </summary>
    Private Function SaveAddress(ByVal MsgID As Integer, ByVal Address As String) As Boolean
        Try
            Return DClass.SetAddress(MsgID, Address)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "SaveAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        Return False
    End Function

    Private Delegate Sub ReconnectedDelegate()
    ''' <summary>
    ''' After a reconnection, re-reads the camera rows for the form's current RepositoryID field and
    ''' restarts each matching slot with its possibly changed URL.
    ''' </summary>
    Private Sub Reconnected()
        Try
            Select Case Me.InvokeRequired
                Case True
                    Dim d As New ReconnectedDelegate(AddressOf Reconnected)
                    ' This delegate takes no arguments, because the work reads the RepositoryID
                    ' field rather than a parameter.
                    Me.BeginInvoke(d)
                Case False
                    dtc = DClass.GetRepositoryCameras(RepositoryID)
                    If Not dtc Is Nothing Then
                        If dtc.Rows.Count > 0 Then
                            For Each dr As DSHelios.RepositoryCamerasRow In dtc
                                ' Each row is matched against the CamID the slots already hold,
                                ' not fixed numbers. Rows whose CamID matches no slot are skipped.
                                ' Unlike GetCameras, every matched slot is told to Play.
                                Select Case dr.CamID
                                    Case CType(CAM1, VideoGroup).CamID
                                        CType(CAM1, VideoGroup).Url = dr.Url
                                        CType(CAM1, VideoGroup).Play()
                                    Case CType(CAM2, VideoGroup).CamID
                                        CType(CAM2, VideoGroup).Url = dr.Url
                                        CType(CAM2, VideoGroup).Play()
                                    Case CType(CAM3, VideoGroup).CamID
                                        CType(CAM3, VideoGroup).Url = dr.Url
                                        CType(CAM3, VideoGroup).Play()
                                    Case CType(CAM4, VideoGroup).CamID
                                        CType(CAM4, VideoGroup).Url = dr.Url
                                        CType(CAM4, VideoGroup).Play()
                                End Select
                            Next
                        End If
                    End If
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Reconnected", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Application.DoEvents()
        End Try
    End Sub

    ''' <summary>
    ''' Called with each incoming event row. It queues the row and makes sure the background worker
    ''' is running to process it.
    ''' </summary>
    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            'Add the event in queue to show in grid
            SyncLock Tasks.SyncRoot
                ' Enqueueing, the IsBusy check and the start happen under the same lock used by
                ' RunWorkerCompleted's restart, so the two paths cannot both start the worker.
                Tasks.Enqueue(dr)
                If Not BWorker.IsBusy Then
                    ' RunWorkerAsync throws if the worker is already running; the IsBusy test
                    ' guards against that.
                    BWorker.WorkerReportsProgress = True
                    BWorker.RunWorkerAsync()
                End If
            End SyncLock
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "OnEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Drains the event queue on the worker thread until it is empty or cancellation is requested,
    ''' passing each row to UpdateDataSet.
    ''' </summary>
    Private Sub BWorker_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        ' Holding obj for the whole drain lets only one drain loop run at a time.
        SyncLock obj
            While Tasks.Count > 0 And BWorker.CancellationPending = False
                Try
                    ' Progress reports the count before dequeuing. With 3 queued rows it reports
                    ' 3, 2, then 1.
                    BWorker.ReportProgress(Tasks.Count)
                    Dim dr As DSHelios.EventsRow
                    ' Only the dequeue takes Tasks.SyncRoot, so OnEventReceived can keep adding
                    ' rows while UpdateDataSet runs.
                    SyncLock Tasks.SyncRoot
                        dr = Tasks.Dequeue()
                    End SyncLock
                    UpdateDataSet(dr)
                Catch ex As Exception
                    If bShowError Then MessageBox.Show(ex.ToString, "BWorker_DoWork", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End Try
            End While
            ' Copying the pending flag into e.Cancel is what makes e.Cancelled true in the
            ' completion handler.
            e.Cancel = BWorker.CancellationPending
        End SyncLock
    End Sub

    Private Sub BWorker_ProgressChanged(ByVal sender As Object, ByVal e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged

    End Sub

    Private Sub BWorker_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        ' Reports the run's outcome through ShowWindowPanel: the error message, the cancellation
        ' text, or "OK".
        If (Not (e.Error Is Nothing)) Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf (e.Cancelled) Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        ' Rows queued after the last loop check are picked up by a new run.
        SyncLock Tasks.SyncRoot
            ' A cancelled run is not restarted even if rows remain; they wait until the next
            ' OnEventReceived starts the worker.
            If Not e.Cancelled AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy Then BWorker.RunWorkerAsync()
        End SyncLock
    End Sub

    ''' <summary>
    ''' Re-centres the map on a unit and moves its marker, but only when RepID is the unit this form
    ''' is showing.
    ''' </summary>
    Private Sub MoveIcon(ByVal RepID As Integer)
        Try

            ' An empty tracking table, a missing row, or a null latitude or longitude leaves the
            ' map unchanged.
            If dtv.Rows.Count > 0 Then
                Dim TG As DSHelios.TrackingGridRow = dtv.FindByRepositoryID(RepID)
                If TG Is Nothing OrElse TG.IsLatitudeNull OrElse TG.IsLongitudeNull Then Exit Sub
                If RepID = RepositoryID Then
                    ' The current zoom is passed back in, so only the centre changes.
                    MapCtrl.SetCenter(TG.Latitude, TG.Longitude, MapCtrl.GetZoom)
                    ' The marker is keyed by RepositoryID, with an HTML label giving the unit
                    ' name. The unit's heading is passed along, and the last argument is 0.
                    MapCtrl.MoveMarker(TG.RepositoryID, String.Format("<p><b>Unidade:</b> {0}</p>", TG.Repository), TG.Latitude, TG.Longitude, TG.Heading, 0)
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "MoveIcon", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Shows or hides all map reference markers of one reference type. True adds a marker for every
    ''' reference of that type; False removes that type's markers.
    ''' </summary>
    Private Sub LoadPDRType(ByVal refType As Integer, ByVal refState As Boolean)
        Try
            Select Case refState
                Case True
                    For Each dr As DSHelios.ReferenceRow In DClass.GetReferencesByType(refType).Rows
                        ' A reference with no RiskID is drawn with risk 1.
                        MapCtrl.AddReferenceMarker(dr.ReferenceID, dr.Reference, dr.TypeID, dr.Type, dr.Icon, dr.AreaType, dr.Latitude, dr.Longitude, dr.Radius, dr.Polygon, If(dr.IsRiskIDNull, 1, dr.RiskID))
                    Next
                Case False
                    MapCtrl.RemoveReferenceMarkers(refType)
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LoadPDRType", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        PopupControlContainerRef.HidePopup()
    End Sub

    ''' <summary>
    ''' Rebuilds the reference-type list from the database. Each item's text is left empty: sub-item
    ''' 1 holds the type name and sub-item 2 the TypeID. BtnAplicar, TypeUpdated and TypeDeleted all
    ''' read sub-item 2 as the key.
    ''' </summary>
    Private Sub FillTypesList()
        Try
            lvLista.Items.Clear()
            Dim tblType As DSHelios.ReferenceTypeDataTable
            tblType = DClass.GetReferencesTypes
            For Each tblRow As DSHelios.ReferenceTypeRow In tblType
                Dim objItem As New ListViewItem
                ' The type's Icon value is used directly as an index into the list's image list.
                objItem.ImageIndex = tblRow.Icon
                objItem.SubItems.Add(tblRow.Type)
                objItem.SubItems.Add(tblRow.TypeID)
                lvLista.Items.Add(objItem)
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "FillTypesList", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Applies the check state of every listed type to the map: checked types are loaded and
    ''' unchecked ones removed.
    ''' </summary>
    Private Sub BtnAplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAplicar.Click
        Try
            ' BtnSair is disabled while markers load and re-enabled in Finally, even when an error
            ' ends the loop.
            BtnSair.Enabled = False

            Dim cont As Integer
            For cont = 0 To lvLista.Items.Count - 1
                ' A non-numeric TypeID text makes CInt throw. This ends the loop, and types
                ' processed before it stay applied.
                Dim refID As Integer = CInt(lvLista.Items(cont).SubItems(2).Text)
                Dim refState As Boolean = lvLista.Items(cont).Checked
                LoadPDRType(refID, refState)
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnAplicar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            BtnSair.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Each click creates a new FrmPDRType and replaces the one held in fPDRType, unhooked first. Its
    ''' events are wired to this list so the list stays in sync.
    ''' </summary>
    Private Sub LinkNew_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNew.LinkClicked
        Try
            ' TypeClosed is called directly before replacing an existing editor form.
            If fPDRType IsNot Nothing Then TypeClosed()
            fPDRType = New FrmPDRType
            AddHandler fPDRType.TypeInserted, AddressOf TypeInserted
            AddHandler fPDRType.TypeUpdated, AddressOf TypeUpdated
            AddHandler fPDRType.TypeDeleted, AddressOf TypeDeleted
            AddHandler fPDRType.TypeClosed, AddressOf TypeClosed
            fPDRType.Show()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNew", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Discards the current items and check marks, and reloads the types from the database.
    ''' </summary>
    Private Sub LinkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRefresh.LinkClicked
        FillTypesList()
    End Sub

    ''' <summary>
    ''' Only ticks every item; nothing changes on the map until BtnAplicar is clicked.
    ''' </summary>
    Private Sub LinkAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAll.LinkClicked
        Try
            Dim cont As Integer
            For cont = 0 To lvLista.Items.Count - 1
                lvLista.Items(cont).Checked = True
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkAll", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Only unticks every item; markers stay on the map until BtnAplicar is clicked.
    ''' </summary>
    Private Sub LinkNone_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNone.LinkClicked
        Try
            Dim cont As Integer
            For cont = 0 To lvLista.Items.Count - 1
                lvLista.Items(cont).Checked = False
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNone", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Adds a type created in the editor form, with the same sub-item layout as FillTypesList, then
    ''' re-sorts the list by type name (column 1).
    ''' </summary>
    Private Sub TypeInserted(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Try
            Dim itmX As New ListViewItem
            itmX.ImageIndex = Convert.ToInt32(Icone)
            itmX.SubItems.Add(Tipo)
            itmX.SubItems.Add(ID)
            lvLista.Items.Add(itmX)
            ' Without a comparer yet, ListViewItemSort sorts the list by column 1. Otherwise the
            ' existing comparer cv is pointed at column 1 and its column type is re-detected, so
            ' names sort as the right kind of value.
            If cv Is Nothing Then
                ListViewItemSort(lvLista, 1)
            Else
                cv.Column = 1
                cv.ColumnType = cv.DetectColumnType(lvLista, 1)
                lvLista.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Typeinserted", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Finds every item whose sub-item 2 equals ID and updates its icon and type name in place. An
    ''' unknown ID changes nothing.
    ''' </summary>
    Private Sub TypeUpdated(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Try
            Dim cont As Integer
            For cont = 0 To lvLista.Items.Count - 1
                If lvLista.Items(cont).SubItems(2).Text = ID Then
                    lvLista.Items(cont).ImageIndex = Icone
                    lvLista.Items(cont).SubItems(1).Text = Tipo
                    lvLista.Items(cont).SubItems(2).Text = ID
                End If
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Removes every item whose sub-item 2 equals ID. Duplicate IDs are all removed.
    ''' </summary>
    Private Sub TypeDeleted(ByVal ID As String)
        Try
            Dim cont As Integer
            ' The loop runs backwards, so RemoveAt does not shift the indices of items not yet
            ' visited.
            For cont = lvLista.Items.Count - 1 To 0 Step -1
                If lvLista.Items(cont).SubItems(2).Text = ID Then
                    lvLista.Items.RemoveAt(cont)
                End If
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeDeleted", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


End Class
