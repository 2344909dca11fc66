' Shows a grid of one day's logistics schedule rows and lets the user step through days and set
' arrival and departure delay reasons per row through two grid combo editors. When the form is
' shown, both reason lists are loaded into the combos and the date editor is set. Each date change
' stores the day as a yyyyMMdd string and reloads the dataset from DClass for that day. Focusing a
' row stores it in dr, and a combo change then applies the reason rules to that row, writes both
' reason IDs through DClass and copies the final values into the grid. A child status window is
' shown and hidden around loads and saves.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.Grid

Public Class FrmTimeLineReason
    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Day to show as yyyyMMdd. A caller can set it before the form is shown, and an empty string
    ''' means today; DateTimeChanged rewrites it and GetDaySchedule reads it.
    ''' </summary>
    Public ScheduleDate As String = ""

    ''' <summary>
    ''' Row under the grid focus, shared with both combo handlers. It is Nothing until a row is
    ''' focused.
    ''' </summary>
    Private dr As DSHelios.LogisticsScheduleDelaysRow

    Private Sub XtraFrmTimeLineReason_Shown(sender As Object, e As EventArgs) Handles Me.Shown
        Try
            ' Lets the form paint before the blocking reason load.
            Application.DoEvents()
            ' Reasons are loaded before the date is assigned, because a changed date raises
            ' DateTimeChanged and loads the grid whose combos need these items.
            GetDelayReasons()
            Cursor.Current = Cursors.WaitCursor
            If ScheduleDate = "" Then
                DateEditDay.EditValue = New Date(Now.Year, Now.Month, Now.Day)
            Else
                ' Reads fixed positions: characters 0-3 are the year, 4-5 the month and 6-7 the
                ' day. A short or non-numeric string throws, is swallowed, and leaves the date
                ' unset, so nothing loads.
                DateEditDay.EditValue = New Date(CInt(ScheduleDate.Substring(0, 4)), CInt(ScheduleDate.Substring(4, 2)), CInt(ScheduleDate.Substring(6, 2)))
            End If

        Catch ex As Exception

        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub DateEditDay_DateTimeChanged(sender As Object, e As EventArgs) Handles DateEditDay.DateTimeChanged
        Try
            If Not DateEditDay.EditValue Is Nothing Then
                ' Stored in the same yyyyMMdd form that GetDaySchedule passes to DClass.
                ScheduleDate = Convert.ToDateTime(DateEditDay.EditValue).ToString("yyyyMMdd")

                GridViewSchedule.GroupPanelText = "Lista de Cronogramas do dia " & Convert.ToDateTime(DateEditDay.EditValue).ToString("dd/MM/yyyy")
                GetDaySchedule()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnOntem_Click(sender As Object, e As EventArgs) Handles BtnOntem.Click
        Try
            ' Changing EditValue raises DateTimeChanged, which reloads the grid. An empty editor
            ' makes CDate throw, and the click silently does nothing.
            DateEditDay.EditValue = DateAdd(DateInterval.Day, -1, CDate(DateEditDay.EditValue))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnAmanha_Click(sender As Object, e As EventArgs) Handles BtnAmanha.Click
        Try
            DateEditDay.EditValue = DateAdd(DateInterval.Day, 1, CDate(DateEditDay.EditValue))
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        GetDaySchedule()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click

        Imprimir()

    End Sub

    Private Sub GridViewSchedule_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewSchedule.FocusedRowChanged
        Try
            Dim view As GridView = CType(sender, GridView)

            ' GetDataRow returns Nothing for a handle with no data row, such as a group row, and
            ' the combo handlers then fail into their error message.
            dr = CType(view.GetDataRow(e.FocusedRowHandle), DSHelios.LogisticsScheduleDelaysRow)


        Catch ex As Exception

        End Try
    End Sub

    Private Sub RepositoryCboArrival_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryCboArrival.EditValueChanged
        Try
            Dim cbo As ComboBoxEdit = TryCast(sender, ComboBoxEdit)

            ' Snapshot of the row's stored reason taken before any change, so the rules below can
            ' fall back to it.
            Dim DRA As New ArrivalDelayReasonClass(dr.ArrivalDelayReasonID, dr.ArrivalDelayReason)
            Dim SRA As ArrivalDelayReasonClass = CType(cbo.SelectedItem, ArrivalDelayReasonClass)

            ' Picking the reason already stored writes nothing.
            If DRA.ArrivalDelayReasonID <> SRA.ArrivalDelayReasonID Then

                ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule.Enabled = False

                If dr.IsRealArrivalTimeNull Then
                    ' On a row with no real arrival, leaving reason 3 also resets the departure
                    ' reason to the second departure item, Items(1), whose position follows the
                    ' order GetDelayReasons added them in.
                    If DRA.ArrivalDelayReasonID = 3 And SRA.ArrivalDelayReasonID <> 3 Then '3 Fora de Atraso

                        dr.ArrivalDelayReasonID = SRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = SRA.ArrivalDelayReason

                        Dim SRD As DepartureDelayReasonClass = CType(RepositoryCboDeparture.Items(1), DepartureDelayReasonClass)

                        dr.DepartureDelayReasonID = SRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = SRD.DepartureDelayReason

                    ElseIf SRA.ArrivalDelayReasonID = 3 Then
                        ' Choosing 3 sets both reasons to it, and the departure text takes the
                        ' arrival list's text.
                        dr.ArrivalDelayReasonID = SRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = SRA.ArrivalDelayReason

                        dr.DepartureDelayReasonID = SRA.ArrivalDelayReasonID
                        dr.DepartureDelayReason = SRA.ArrivalDelayReason

                    ElseIf SRA.ArrivalDelayReasonID = 1 Then
                        ' Picking reason 1 before arrival is refused, and the old reason is put
                        ' back.
                        dr.ArrivalDelayReasonID = DRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = DRA.ArrivalDelayReason
                    Else
                        dr.ArrivalDelayReasonID = SRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = SRA.ArrivalDelayReason
                    End If
                Else
                    ' Once the row has a real arrival, picking 3 is refused and the old reason
                    ' kept.
                    If SRA.ArrivalDelayReasonID = 3 Then
                        dr.ArrivalDelayReasonID = DRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = DRA.ArrivalDelayReason
                    Else
                        ' Lateness in minutes. With fixed 08:00 and real 08:05 this gives 5, so
                        ' the pick stands unless it is 1. With a real time of 08:00:40 it gives
                        ' about 0.67, and the else branch applies.
                        If (dr.RealArrivalTime - dr.FixedArrivalTime).TotalMinutes >= 1 Then
                            If SRA.ArrivalDelayReasonID = 1 Then
                                dr.ArrivalDelayReasonID = DRA.ArrivalDelayReasonID
                                dr.ArrivalDelayReason = DRA.ArrivalDelayReason
                            Else
                                dr.ArrivalDelayReasonID = SRA.ArrivalDelayReasonID
                                dr.ArrivalDelayReason = SRA.ArrivalDelayReason
                            End If
                        Else
                            ' Less than a minute late, the pick is ignored and the first arrival
                            ' item, Items(0), is stored instead.
                            Dim SRN As ArrivalDelayReasonClass = CType(RepositoryCboArrival.Items(0), ArrivalDelayReasonClass)

                            dr.ArrivalDelayReasonID = SRN.ArrivalDelayReasonID
                            dr.ArrivalDelayReason = SRN.ArrivalDelayReason

                        End If
                    End If
                End If

                ' Writes both IDs keyed by schedule and sequence, even when a rule has restored
                ' the old value.
                DClass.SetScheduleDelayReasons(dr.ScheduleID, dr.SequenceID, dr.ArrivalDelayReasonID, dr.DepartureDelayReasonID)

                ' The row is marked unchanged because the database is written by
                ' SetScheduleDelayReasons above, not through the dataset.
                dr.AcceptChanges()
                DSHelios.AcceptChanges()


                ' Pushing dr's final values into the focused row's cells makes a refused pick show
                ' the restored reason rather than the one chosen.
                Dim DRH As Integer = GridViewSchedule.FocusedRowHandle
                GridViewSchedule.SetRowCellValue(DRH, colArrivalDelayReasonID, dr.ArrivalDelayReasonID)
                GridViewSchedule.SetRowCellValue(DRH, colArrivalDelayReason, dr.ArrivalDelayReason)

                GridControlSchedule.Enabled = True

            End If
        Catch ex As Exception
            ' bShowError chooses between the full exception text and the message alone. A null dr
            ' or a sender that is not a ComboBoxEdit ends up here as an exception.
            MessageBox.Show(Me, If(bShowError, ex.ToString, ex.Message), "RepositoryCboArrival_EditValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Runs on success and on failure, so the grid never stays disabled and the status
            ' window is always hidden.
            GridControlSchedule.Enabled = True
            HideProgressWindow()
        End Try
    End Sub


    ''' <summary>
    ''' Mirrors the arrival handler on the departure fields, using RealDepartureTime and
    ''' FixedDepartureTime for its tests.
    ''' </summary>
    Private Sub RepositoryCboDeparture_EditValueChanged(sender As Object, e As EventArgs) Handles RepositoryCboDeparture.EditValueChanged
        Try
            Dim cbo As ComboBoxEdit = TryCast(sender, ComboBoxEdit)

            Dim DRD As New DepartureDelayReasonClass(dr.DepartureDelayReasonID, dr.DepartureDelayReason)
            Dim SRD As DepartureDelayReasonClass = CType(cbo.SelectedItem, DepartureDelayReasonClass)

            If DRD.DepartureDelayReasonID <> SRD.DepartureDelayReasonID Then
                ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule.Enabled = False

                If dr.IsRealDepartureTimeNull Then
                    If DRD.DepartureDelayReasonID = 3 And SRD.DepartureDelayReasonID <> 3 Then '3 Fora de Atraso

                        ' Leaving reason 3 before departure resets the arrival reason to the
                        ' second arrival item, Items(1).
                        Dim SRA As ArrivalDelayReasonClass = CType(RepositoryCboArrival.Items(1), ArrivalDelayReasonClass)

                        dr.ArrivalDelayReasonID = SRA.ArrivalDelayReasonID
                        dr.ArrivalDelayReason = SRA.ArrivalDelayReason

                        dr.DepartureDelayReasonID = SRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = SRD.DepartureDelayReason

                    ElseIf SRD.DepartureDelayReasonID = 3 Then
                        ' Choosing 3 sets the arrival reason to 3 as well, and the arrival text
                        ' takes the departure list's text.
                        dr.ArrivalDelayReasonID = SRD.DepartureDelayReasonID
                        dr.ArrivalDelayReason = SRD.DepartureDelayReason

                        dr.DepartureDelayReasonID = SRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = SRD.DepartureDelayReason

                    ElseIf SRD.DepartureDelayReasonID = 1 Then
                        dr.DepartureDelayReasonID = DRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = DRD.DepartureDelayReason
                    Else
                        dr.DepartureDelayReasonID = SRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = SRD.DepartureDelayReason
                    End If
                Else
                    ' After a real departure, picking 3 is refused and the old reason kept.
                    If SRD.DepartureDelayReasonID = 3 Then
                        dr.DepartureDelayReasonID = DRD.DepartureDelayReasonID
                        dr.DepartureDelayReason = DRD.DepartureDelayReason
                    Else
                        ' Same one-minute test as for arrival. Three minutes late keeps any pick
                        ' other than 1, while thirty seconds late falls through to Items(0).
                        If (dr.RealDepartureTime - dr.FixedDepartureTime).TotalMinutes >= 1 Then
                            If SRD.DepartureDelayReasonID = 1 Then
                                dr.DepartureDelayReasonID = DRD.DepartureDelayReasonID
                                dr.DepartureDelayReason = DRD.DepartureDelayReason
                            Else
                                dr.DepartureDelayReasonID = SRD.DepartureDelayReasonID
                                dr.DepartureDelayReason = SRD.DepartureDelayReason
                            End If
                        Else
                            Dim SRN As DepartureDelayReasonClass = CType(RepositoryCboDeparture.Items(0), DepartureDelayReasonClass)

                            dr.DepartureDelayReasonID = SRN.DepartureDelayReasonID
                            dr.DepartureDelayReason = SRN.DepartureDelayReason

                        End If
                    End If
                End If


                DClass.SetScheduleDelayReasons(dr.ScheduleID, dr.SequenceID, dr.ArrivalDelayReasonID, dr.DepartureDelayReasonID)

                dr.AcceptChanges()
                DSHelios.AcceptChanges()


                Dim DRH As Integer = GridViewSchedule.FocusedRowHandle
                ' Only the departure cells are pushed here.
                GridViewSchedule.SetRowCellValue(DRH, colDepartureDelayReasonID, dr.DepartureDelayReasonID)
                GridViewSchedule.SetRowCellValue(DRH, colDepartureDelayReason, dr.DepartureDelayReason)

                GridControlSchedule.Enabled = True
            End If
        Catch ex As Exception
            MessageBox.Show(Me, If(bShowError, ex.ToString, ex.Message), "RepositoryCboDeparture_EditValueChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            GridControlSchedule.Enabled = True
            HideProgressWindow()
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(sender As Object, e As ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Only the toolbar button whose Tag is "Sair" acts; the others are ignored.
            If e.Button.Tag = "Sair" Then
                Me.Close()
            End If


        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridViewSchedule_RowCellStyle(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowCellStyleEventArgs) Handles GridViewSchedule.RowCellStyle
        Try
            Dim View As GridView = CType(sender, GridView)
            ' Paints every cell of the focused row with the FocusedRow appearance. Assign also
            ' copies the text options, so the column's own horizontal alignment is put back
            ' afterwards.
            If e.RowHandle = View.FocusedRowHandle Then
                e.Appearance.Assign(View.GetViewInfo.PaintAppearance.GetAppearance("FocusedRow"))
                e.Appearance.TextOptions.HAlignment = e.Column.AppearanceCell.HAlignment
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub GetDaySchedule()
        Try
            ' A call from another thread is posted to the UI thread instead of touching controls
            ' directly.
            If InvokeRequired Then
                Dim d As New GetDayScheduleCallBack(AddressOf GetDaySchedule)
                Me.BeginInvoke(d)
            Else
                Cursor.Current = Cursors.WaitCursor
                ShowProgressWindow("Aguarde", "Recuperando dados...")

                BtnOntem.Enabled = False
                BtnAmanha.Enabled = False
                DateEditDay.Enabled = False
                BtnAtualizar.Enabled = False

                ' The dataset is cleared before the merge so rows of the previously shown day do
                ' not stay mixed with the new day.
                DSHelios.Clear()
                DSHelios.Merge(DClass.GetSchedulesDelaysByDate(ScheduleDate))
                GridControlSchedule.RefreshDataSource()
                GridControlSchedule.ForceInitialize()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, If(bShowError, ex.ToString, ex.Message), "GetDaySchedule", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' The date controls are re-enabled only on the UI thread; a posted call re-enables
            ' them when it runs there.
            If Not InvokeRequired Then
                BtnOntem.Enabled = True
                BtnAmanha.Enabled = True
                DateEditDay.Enabled = True
                BtnAtualizar.Enabled = True
            End If
            HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Appends items without clearing, so it relies on running once per form, from Shown. Item
    ''' order follows the rows DClass returns, and the handlers' Items(0) and Items(1) refer to that
    ''' order.
    ''' </summary>
    Private Sub GetDelayReasons()
        Try

            Dim ArrivalData As DSHelios.LogisticsScheduleArrivalDelayReasonsDataTable = DClass.GetSchedulesArrivalDelayReasons()

            Dim dra As DSHelios.LogisticsScheduleArrivalDelayReasonsRow
            For Each dra In ArrivalData
                RepositoryCboArrival.Items.Add(New ArrivalDelayReasonClass(dra.ArrivalDelayReasonID, dra.ArrivalDelayReason))
            Next

            Dim DepartureData As DSHelios.LogisticsScheduleDepartureDelayReasonsDataTable = DClass.GetSchedulesDepartureDelayReasons()

            Dim drd As DSHelios.LogisticsScheduleDepartureDelayReasonsRow
            For Each drd In DepartureData
                RepositoryCboDeparture.Items.Add(New DepartureDelayReasonClass(drd.DepartureDelayReasonID, drd.DepartureDelayReason))
            Next
        Catch ex As Exception
            MessageBox.Show(Me, If(bShowError, ex.ToString, ex.Message), "GetDelayReasons", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Imprimir()
        Try

            GridControlSchedule.ShowPrintPreview()

        Catch ex As Exception
            ' Print preview errors are silent unless bShowError is set.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "Imprimir", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


#Region "Painel de Status"
    ''' <summary>
    ''' Created on the first ShowProgressWindow call and reused for every later load and save.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    Private Delegate Sub GetDayScheduleCallBack(ByVal ScheduleDate As String)
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Invoke blocks until the UI thread has shown the window, so the caller continues only
            ' after it is visible.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        ' TopLevel False together with Parent Me hosts the window as a child
                        ' control inside this form, brought to the front above the grid.
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()

                        AddHandler .Cancelled, New FrmStatusWnd.CancelledEventHandler(AddressOf Cancelled)
                    End With
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' A hide before any show does nothing, because the window does not exist yet.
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
