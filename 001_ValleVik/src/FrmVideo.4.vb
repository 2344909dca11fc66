' Plays up to four camera streams, each in a separate external mplayer process that draws into a
' panel through its window handle and takes slave-mode commands on standard input. Promoting
' camera 2, 3 or 4 to slot 1 swaps panels and data between VideoGroup objects, while each slot
' keeps its own ID. The form also lists routes in a grid and adds a route's reference markers to
' the map. It sorts the list view by column, shows a status overlay marshalled onto the UI thread,
' and fills in a tracking row's address by reverse geocoding, then caches and saves it.
#Region "Imports"
Imports DevExpress.LookAndFeel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports System.ComponentModel
Imports DevExpress.XtraReports.UI
Imports DevExpress.XtraCharts
#End Region

Partial Public Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below can bind. Only cameras 2 to 4 have an Up
    ''' button, because slot 1 is the target of every promotion.
    ''' </summary>
    Friend WithEvents BtnStopCam1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPlayCam1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPlayCam2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnStopCam2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPlayCam3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnStopCam3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnPlayCam4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnStopCam4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpCam2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpCam4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnUpCam3 As DevExpress.XtraEditors.SimpleButton

#Region "NVR"
    ''' <summary>
    ''' Holds the routes table last fetched by GetRoutes, which also binds it to the routes grid.
    ''' </summary>
    Dim dtr As DSHelios.RoutesDataTable
    ''' <summary>
    ''' One camera slot: the camera's metadata, a black panel that hosts the video, and the mplayer
    ''' process rendering into that panel.
    ''' </summary>
    Public Class VideoGroup
        Public ID As Integer = 0
        Public CamID As Integer = 0
        Public UnitID As String = ""
        Public Label As String = ""
        Public Url As String = ""
        Public Visible As Boolean = False
        Public Playing As Boolean = False
        ''' <summary>
        ''' Volume is never read by Play, which always starts the player with -volume 100.
        ''' </summary>
        Public Volume As Integer = 50
        Private args As String = ""
        ''' <summary>
        ''' The running player process. Play replaces it, and CopyValues hands the same instance to
        ''' another slot.
        ''' </summary>
        Private proc As Process = Nothing
        Public VideoPanel As Panel
        ''' <summary>
        ''' With the parameterless constructor ID stays 0, so the panel is named VideoCtrl0. ToCam1
        ''' uses this constructor for its temporary snapshots.
        ''' </summary>
        Public Sub New()
            Me.VideoPanel = New Panel
            Me.VideoPanel.BackColor = System.Drawing.Color.Black
            Me.VideoPanel.Dock = System.Windows.Forms.DockStyle.Fill
            ' The panel name is fixed when the object is built and does not follow later changes
            ' to ID.
            Me.VideoPanel.Name = "VideoCtrl" & Me.ID.ToString
            Me.VideoPanel.Text = "VideoCtrl" & Me.ID.ToString
            Me.VideoPanel.Visible = False

        End Sub
        ''' <summary>
        ''' ID_ is only read, so passing it ByRef has no effect on the caller.
        ''' </summary>
        Public Sub New(ByRef ID_ As Integer)

            Me.ID = ID_
            Me.CamID = ID_
            Me.UnitID = ""
            Me.Label = ""
            Me.Url = ""
            Me.Visible = False
            Me.Playing = False
            Me.Volume = 100
            Me.VideoPanel = New Panel
            Me.VideoPanel.BackColor = System.Drawing.Color.Black
            Me.VideoPanel.Dock = System.Windows.Forms.DockStyle.Fill
            Me.VideoPanel.Name = "VideoCtrl" & Me.ID.ToString
            Me.VideoPanel.Text = "VideoCtrl" & Me.ID.ToString
            Me.VideoPanel.Visible = False

        End Sub
        ''' <summary>
        ''' Copies everything except ID and Volume, so a slot keeps its number
        ''' while taking another camera's data. The panel is shared by reference; both objects end
        ''' up holding the same Panel.
        ''' </summary>
        Public Sub CopyValues(ByVal src As VideoGroup)
            Me.CamID = src.CamID
            Me.UnitID = src.UnitID
            Me.Label = src.Label
            Me.Url = src.Url
            Me.Visible = src.Visible
            Me.Playing = src.Playing
            Me.VideoPanel = src.VideoPanel
            Me.proc = src.proc
        End Sub
        ''' <summary>
        ''' Unlike CopyValues, this copies ID as well. ToCam1 needs that to know which slot the
        ''' snapshot came from. Volume is copied by neither method.
        ''' </summary>
        Public Sub CopyAllValues(ByVal src As VideoGroup)
            Me.ID = src.ID
            Me.CamID = src.CamID
            Me.UnitID = src.UnitID
            Me.Label = src.Label
            Me.Url = src.Url
            Me.Visible = src.Visible
            Me.Playing = src.Playing
            Me.VideoPanel = src.VideoPanel
            Me.proc = src.proc
        End Sub
        ''' <summary>
        ''' Writes one newline-terminated slave command to the player's stdin. Returns False when
        ''' there is no process, the process has exited, or the write throws.
        ''' </summary>
        Public Function SendCommand(ByVal cmd As String) As Boolean
            Try
                If proc IsNot Nothing Then
                    If Not proc.HasExited Then
                        proc.StandardInput.Write(cmd & Convert.ToString(vbLf))
                        Return True
                    Else
                        Return False
                    End If
                Else
                    Return False
                End If
            Catch : Return False : End Try
        End Function
        ''' <summary>
        ''' Kills and disposes any earlier player, then starts a fresh mplayer on Url inside
        ''' VideoPanel. Returns True only once the process has started.
        ''' </summary>
        Public Function Play() As Boolean
            Try
                Try
                    ' Has its own Try because Kill throws when proc is Nothing or has already
                    ' exited, and either case is ignored.
                    proc.Kill()
                Catch
                End Try
                If proc IsNot Nothing Then proc.Dispose()
                proc = New Process
                proc.StartInfo.FileName = "mplayer"
                proc.StartInfo.UseShellExecute = False
                ' Redirecting stdin is what lets SendCommand drive the player. It requires
                ' UseShellExecute to be False.
                proc.StartInfo.RedirectStandardInput = True
                proc.StartInfo.CreateNoWindow = True
                args = ""
                args &= "-noquiet "
                ' -slave makes mplayer read commands such as pause and stop from stdin.
                args &= "-slave "
                args &= "-identify "
                args &= "-nofs "
                args &= "-sub-fuzziness 1 "
                args &= "-vo direct3d, "
                args &= "-ao dsound "
                args &= "-priority abovenormal "

                args &= "-nodr "
                args &= "-double "
                args &= "-nomouseinput "
                args &= "-nokeepaspect "
                args &= "-monitorpixelaspect 1 "
                args &= "-volume 100 "
                args &= "-noslices "
                args &= "-fps 30 "
                args &= "-noconfig all "
                args &= "-nofontconfig "
                ' -wid passes the panel's native handle, so mplayer renders into the panel instead
                ' of its own window.
                args &= "-wid " & Me.VideoPanel.Handle.ToInt32.ToString
                ' This check runs only after the previous player has been killed, so calling Play
                ' with an empty Url still ends the old stream and returns False.
                If Url = "" Then : Return False
                Else
                    Try
                        ' Quoting the Url keeps it a single argument even when it contains spaces
                        ' or ampersands.
                        proc.StartInfo.Arguments = args & " " & Chr(34) & Me.Url & Chr(34)
                        proc.Start()
                        Me.Playing = True
                        Return True
                    Catch ex As Exception
                        Dim msg As String = ex.Message
                        Return False
                    End Try
                End If
            Catch ex As Exception
                Me.Playing = False
            End Try
        End Function
        ''' <summary>
        ''' In slave mode pause toggles. Playing is set to False and True is returned even when
        ''' SendCommand reports that nothing was sent.
        ''' </summary>
        Public Function Pause() As Boolean
            Try
                Me.SendCommand("pause")
                Me.Playing = False
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
        ''' <summary>
        ''' Sends stop but leaves the process alive. The next Play kills it.
        ''' </summary>
        Public Function [Stop]() As Boolean
            Try
                Me.SendCommand("stop")
                Me.Playing = False
                Return True
            Catch ex As Exception
                Return False
            End Try
        End Function
    End Class
#End Region

#Region "Type"
    Dim fPDRType As FrmPDRType
    ''' <summary>
    ''' Removes all four handlers, including this one, so the type form no longer calls back into
    ''' this form after it closes.
    ''' </summary>
    Private Sub TypeClosed()
        Try
            RemoveHandler fPDRType.TypeInserted, AddressOf TypeInserted
            RemoveHandler fPDRType.TypeUpdated, AddressOf TypeUpdated
            RemoveHandler fPDRType.TypeDeleted, AddressOf TypeDeleted
            RemoveHandler fPDRType.TypeClosed, AddressOf TypeClosed
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), "TypeClosed", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "Listview"
    Private Sub lvLista_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvLista.ColumnClick
        ListViewItemSort(lvLista, e.Column)
    End Sub
    ''' <summary>
    ''' The sorter is created once and reused, so InvertSortOrder flips the direction on each column
    ''' click.
    ''' </summary>
    Private cv As ListViewItemSorterClass
    ''' <summary>
    ''' The first call builds the sorter and assigns it to the list view, and the assignment itself
    ''' sorts. Later calls just reconfigure cv and call Sort. For example, clicking column 2 twice
    ''' sorts it one way and then the opposite way.
    ''' </summary>
    Private Sub ListViewItemSort(ByVal sender As ListView, ByVal column As Integer)
        Try
            If cv Is Nothing Then
                cv = New ListViewItemSorterClass
                ' Clearing the sorter makes the check below assign cv, so the first sort comes
                ' from that assignment.
                sender.ListViewItemSorter = Nothing
            End If
            cv.CultureInfoName = SClass.CultureUI.ToString
            cv.Column = column
            cv.ColumnType = cv.DetectColumnType(sender, column)
            cv.CompareMethod = CompareMethod.Binary
            cv.CompareFromLeftToDiff = False
            cv.InvertSortOrder()
            If sender.ListViewItemSorter Is Nothing Then
                sender.ListViewItemSorter = cv
            Else : sender.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub
#End Region

#Region "Routes"
    ' Lista Rotas
    Private Sub BtnListaRotas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListaRotas.Click
        GetRoutes()
    End Sub
    Private Sub BtnRotaSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRotaSair.Click
        PopupControlContainerRot.HidePopup()
    End Sub
    ' Aplicar Rota
    Private Sub BtnRotaAplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRotaAplicar.Click
        Try
            Dim dr As DSHelios.RoutesRow
            Dim index As Integer
            ' A negative handle means no data row is focused, for example an empty grid or a group
            ' row, so no route is applied.
            index = ViewRotas.FocusedRowHandle
            If index >= 0 Then
                dr = CType(ViewRotas.GetDataRow(index), DSHelios.RoutesRow)
                LoadRoute(dr.RouteID)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), "BtnRotaAplicar", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub GetRoutes()
        Try
            ' Each call replaces dtr with a fresh table and rebinds the grid to it.
            dtr = DClass.GetRoutes()
            RoutesBindingSource.DataSource = dtr
            GridRotas.RefreshDataSource()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), "GetRoutes", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    ''' <summary>
    ''' Adds a map marker for each reference on the route and does not clear markers already on the
    ''' map. A null RiskID is passed as 1.
    ''' </summary>
    Private Sub LoadRoute(ByVal RouteID As Integer)
        Dim dtRef As DSHelios.ReferenceDataTable
        Try
            dtRef = DClass.GetReferencesByRoute(RouteID)
            For Each dr As DSHelios.ReferenceRow In dtRef
                MapCtrl.AddReferenceMarker(dr.ReferenceID, dr.Reference, dr.TypeID, dr.Type, dr.Icon, dr.AreaType, dr.Latitude, dr.Longitude, dr.Radius, dr.Polygon, If(dr.IsRiskIDNull, 1, dr.RiskID))
            Next
            ' Pumps pending messages so the map can repaint the new markers right away.
            Application.DoEvents()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), "LoadRoute", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

#Region "NVR General"
    ''' <summary>
    ''' Any error while promoting camera 2 is swallowed, and the same holds for cameras 3 and 4.
    ''' </summary>
    Private Sub BtnUpCam2_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUpCam2.Click
        Try
            ToCam1(CAM2)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BtnUpCam3_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUpCam3.Click
        Try
            ToCam1(CAM3)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub BtnUpCam4_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnUpCam4.Click
        Try
            ToCam1(CAM4)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Swaps the given camera with slot 1. Each side's panel moves to the other group control, and
    ''' the slots exchange data through CopyValues while keeping their IDs. Example with CAM3: its
    ''' panel moves into GroupControlCam1, slot 1's panel moves into GroupControlCam3, CAM3 takes
    ''' slot 1's label, Url and process, and CAM1 takes CAM3's. Because the panel and process move
    ''' together, each stream keeps playing in its new slot without restarting.
    ''' </summary>
    Private Sub ToCam1(ByVal CAM As VideoGroup)
        Try
            ' Snapshots are needed because CAM is the live slot object. Once the Select Case
            ' overwrites it, CAM1 could not get the promoted camera's data back.
            Dim CAM_ As New VideoGroup
            CAM_.CopyAllValues(CAM)
            Dim CAM1_ As New VideoGroup
            CAM1_.CopyValues(Me.CAM1)
            Me.GroupControlCam1.Controls.Remove(Me.CAM1.VideoPanel)
            ' The case is chosen by CAM_.ID, the source slot's number copied by CopyAllValues. Any
            ' other ID skips the panel move and updates only slot 1.
            Select Case CAM_.ID
                Case 2
                    Me.GroupControlCam2.Controls.Remove(CAM_.VideoPanel)
                    Me.GroupControlCam1.Controls.Add(CAM_.VideoPanel)
                    Me.GroupControlCam2.Controls.Add(CAM1_.VideoPanel)
                    Me.CAM2.CopyValues(CAM1_)
                    Me.GroupControlCam2.Text = Me.CAM2.Label
                    Me.BtnUpCam2.Visible = Me.CAM2.Visible
                    Me.BtnPlayCam2.Visible = Me.CAM2.Visible
                    Me.BtnStopCam2.Visible = Me.CAM2.Visible
                Case 3
                    Me.GroupControlCam3.Controls.Remove(CAM_.VideoPanel)
                    Me.GroupControlCam1.Controls.Add(CAM_.VideoPanel)
                    Me.GroupControlCam3.Controls.Add(CAM1_.VideoPanel)
                    Me.CAM3.CopyValues(CAM1_)
                    Me.GroupControlCam3.Text = Me.CAM3.Label
                    Me.BtnUpCam3.Visible = Me.CAM3.Visible
                    Me.BtnPlayCam3.Visible = Me.CAM3.Visible
                    Me.BtnStopCam3.Visible = Me.CAM3.Visible
                Case 4
                    Me.GroupControlCam4.Controls.Remove(CAM_.VideoPanel)
                    Me.GroupControlCam1.Controls.Add(CAM_.VideoPanel)
                    Me.GroupControlCam4.Controls.Add(CAM1_.VideoPanel)
                    Me.CAM4.CopyValues(CAM1_)
                    Me.GroupControlCam4.Text = Me.CAM4.Label
                    Me.BtnUpCam4.Visible = Me.CAM4.Visible
                    Me.BtnPlayCam4.Visible = Me.CAM4.Visible
                    Me.BtnStopCam4.Visible = Me.CAM4.Visible
            End Select
            ' Runs after the case so CAM1 receives the promoted camera's data, and the process and
            ' panel that came with it, while keeping ID 1.
            Me.CAM1.CopyValues(CAM_)
            Me.GroupControlCam1.Text = Me.CAM1.Label
            ' Slot 1 has no Up button, so only Play and Stop follow its visibility.
            Me.BtnPlayCam1.Visible = Me.CAM1.Visible
            Me.BtnStopCam1.Visible = Me.CAM1.Visible
        Catch ex As Exception
            Dim msg As String = ex.Message
        End Try
    End Sub
#End Region

#Region "Status"
    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' When called from a worker thread, re-invokes itself on the UI thread. The status window is
    ''' created on the first call as a borderless child of this form and then reused. Cancelled is
    ''' therefore hooked only once.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        '' Call a delegate method to determine visibility
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd()
                    ' A form must stop being top-level before it can be given a Parent and shown
                    ' as a child control.
                    fStatusWnd.TopLevel = False 'Child
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                ' Raised again on every call so it stays above controls that have been brought
                ' forward since it was created.
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same marshalling as ShowProgressWindow. It does nothing if the window was never
    ''' created, and it hides rather than disposes the window so it can be reused.
    ''' </summary>
    Private Sub HideProgressWindow()
        '' Call a delegate method to determine visibility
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
            MessageBox.Show(ex.ToString(), "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
    ''' <summary>
    ''' Handler for the status window's Cancelled event; it does nothing.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
#End Region

#Region "Address"
    ''' <summary>
    ''' Shows the GPS time of the current tracking row and its address. The address comes from the
    ''' row's cache if present, otherwise from an awaited reverse geocode. In WinForms the code
    ''' after Await resumes on the UI thread, which is where txtEndereco is written.
    ''' </summary>
    Private Async Sub SetAddress()
        Try
            Dim dtvr As DSHelios.TrackingGridRow
            ' If no row matches, dtvr is Nothing, the next line throws, and the Catch handles it.
            dtvr = dtv.FindByRepositoryID(RepositoryID)
            If Not dtvr.IsGPSDateNull Then
                txtEndereco.Text = dtvr.GPSDate.ToString(My.Resources.Resource.DateTimeFormatExt)
                If dtvr.Address <> "" Then
                    txtEndereco.Text &= vbCrLf & dtvr.Address
                    Exit Sub
                End If
                Dim address As String = ""
                Dim rev As MapAPI.ReverseGeocoderResponse = Await MapAPI.Geocoder.ReverseGeocode(dtvr.Latitude, dtvr.Longitude)
                ' Any status other than OK shows the failure and leaves address empty, so nothing
                ' is cached or saved.
                If rev.Status = "OK" Then
                    address = rev.Address.FullAddress
                Else
                    MessageBox.Show("Falha na obtenção de endereço: " & rev.Status)
                End If
                If address <> "" Then
                    ' Caches the address in the row and accepts the change so it is not left
                    ' pending. The next call then takes the early exit above. Persistence happens
                    ' separately, by MsgID, through SaveAddress.
                    dtvr.Address = address
                    dtvr.AcceptChanges()
                    txtEndereco.Text = dtvr.GPSDate.ToString(My.Resources.Resource.DateTimeFormatExt)
                    txtEndereco.Text &= vbCrLf & address
                    SaveAddress(dtvr.MsgID, address)
                End If
            End If
        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString(), "SetAddress", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
#End Region

End Class
