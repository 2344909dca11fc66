' Handles the events of a day-timeline form. Choosing a day, stepping it back or forward, or
' refreshing reloads that day's schedule through GetDayScheduleAsync, while the toolbar,
' hyperlinks and context-menu items call other routines or raise events for other windows. Four
' near-identical handlers react to a delay reason picked in one of two grids. Each rewrites the
' focused row's arrival and departure reasons and statuses by fixed rules, writes both reasons
' with DClass.SetScheduleDelayReasons and, when the change spread to both sides, starts
' RunRecalcular. A timer starts BWorker2 once each time the clock's minute changes, and most
' handlers catch and discard every exception, so an error ends the handler without any message
' from this code.
Imports System.ComponentModel
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGrid.Localization
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Any change to the selected day reloads that day's schedule, including the changes made by
    ''' the previous-day and next-day buttons below.
    ''' </summary>
    Private Sub DateEditDay_DateTimeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateEditDay.DateTimeChanged
        Try
            Call GetDayScheduleAsync()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected day back by one. Assigning EditValue raises DateTimeChanged, and that
    ''' handler does the reload, so none is called here.
    ''' </summary>
    Private Sub BtnOntem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnOntem.Click
        Try
            Me.DateEditDay.EditValue = DateAdd(DateInterval.Day, -1, CDate(Me.DateEditDay.EditValue))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the selected day forward by one and, as with the previous-day button, leaves the
    ''' reload to DateTimeChanged.
    ''' </summary>
    Private Sub BtnAmanha_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAmanha.Click
        Try
            Me.DateEditDay.EditValue = DateAdd(DateInterval.Day, 1, CDate(Me.DateEditDay.EditValue))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reloads the current day without changing it. Unlike its neighbours this handler has no Try,
    ''' so an exception thrown synchronously by GetDayScheduleAsync is not caught here.
    ''' </summary>
    Private Sub BtnAtualizar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAtualizar.Click
        Call GetDayScheduleAsync()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Dispatch is on the button's Tag compared with text, and a button whose Tag matches
            ' none of the four cases does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    Call Novo()
                Case "Excluir"
                    Call Excluir()
                Case "Imprimir"
                    Call Imprimir()
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The arrival and departure hyperlinks both open the same reason display through
    ''' ShowTimeLineReason.
    ''' </summary>
    Private Sub HyperLinkChegada_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkChegada.OpenLink
        Try
            Call ShowTimeLineReason()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub HyperLinkPartida_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HyperLinkPartida.OpenLink
        Try
            Call ShowTimeLineReason()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridViewScheduleItem_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewScheduleItem.FocusedRowChanged
    End Sub

    ''' <summary>
    ''' Runs when a new arrival delay reason is picked in the ScheduleItem grid. Nothing is written
    ''' unless the picked ID differs from the row's. The rules then depend on whether a real arrival
    ''' time is recorded, and a move into or out of reason 3 also rewrites the departure side. Only
    ''' those two spreading cases set result, which decides between starting RunRecalcular and
    ''' simply re-enabling the grid.
    ''' </summary>
    Private Sub RepositoryItemCboArrival_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCboArrival.EditValueChanged
        Dim result As Boolean = False
        Try
            ' The edit is applied to whichever row holds focus in GridViewScheduleItem when the
            ' combo value changes.
            Dim ScheduleItemRow As DSTimeLine.ScheduleItemRow = CType(GridViewScheduleItem.GetDataRow(GridViewScheduleItem.FocusedRowHandle), DSTimeLine.ScheduleItemRow)

            Dim CMBArrival As DevExpress.XtraEditors.ComboBoxEdit = TryCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
            ' The snapshot is taken before any field of the row is rewritten, so the branches that
            ' refuse the pick can write the old ID and text back.
            Dim OldArrivalDelayReason As New ArrivalDelayReasonClass(ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.ArrivalDelayReason)
            ' If sender is not a ComboBoxEdit, CMBArrival is Nothing and this line throws. The
            ' Catch then ends the handler before anything is shown or written.
            Dim SelectedArrivalDelayReason As ArrivalDelayReasonClass = DirectCast(CMBArrival.SelectedItem, ArrivalDelayReasonClass)
            If OldArrivalDelayReason.ArrivalDelayReasonID <> SelectedArrivalDelayReason.ArrivalDelayReasonID Then
                ' HideProgressWindow in the Finally runs on every path, including the
                ' unchanged-pick path where this window was never shown.
                Call ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule.Enabled = False
                ' With no real arrival time yet, the pick is judged only against the row's current
                ' reason.
                If ScheduleItemRow.IsRealArrivalTimeNull = True Then
                    ' Leaving reason 3 for another reason sets arrival to the pick and resets
                    ' departure to the second entry of the departure combo, so both sides leave 3
                    ' together. For example, with old 3 and pick 5, arrival becomes 5 and
                    ' departure becomes Items(1).
                    If OldArrivalDelayReason.ArrivalDelayReasonID = 3 And SelectedArrivalDelayReason.ArrivalDelayReasonID <> 3 Then
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        Dim SelectedDepartureDelayReason As DepartureDelayReasonClass = CType(RepositoryItemCboDeparture.Items(1), DepartureDelayReasonClass)
                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    ElseIf SelectedArrivalDelayReason.ArrivalDelayReasonID = 3 Then
                        ' Picking 3 before arrival marks both sides Cancelado and copies the
                        ' arrival pick into the departure reason, so both sides carry reason 3
                        ' afterwards.
                        ScheduleItemRow.ArrivalStatus = Status.Cancelado
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason

                        ScheduleItemRow.DepartureStatus = Status.Cancelado
                        ScheduleItemRow.DepartureDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        result = True
                    Else
                        ' Any other pick before arrival changes the arrival side only and leaves
                        ' result False. A pick of ID 1 is refused and the old reason restored, so
                        ' with old 5 and pick 1 the row keeps 5.
                        If SelectedArrivalDelayReason.ArrivalDelayReasonID = 1 Then
                            ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                        Else
                            ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        End If
                    End If
                Else
                    ' Once a real arrival is recorded, picking 3 is refused and the old reason is
                    ' written back. Neither status is touched.
                    If SelectedArrivalDelayReason.ArrivalDelayReasonID = 3 Then

                        ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                    ElseIf (ScheduleItemRow.RealArrivalTime - ScheduleItemRow.FixedArrivalTime).TotalMinutes >= 1 Then
                        ' This branch is reached when the real arrival is at least one minute past
                        ' the fixed time. For example, fixed 10:00 and real 10:05 give 5.0
                        ' minutes. ID 1 is then refused and any other pick is taken.
                        If SelectedArrivalDelayReason.ArrivalDelayReasonID = 1 Then
                            ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                        Else
                            ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        End If

                    Else
                        ' When the arrival is under one minute late, on time or early, the first
                        ' entry of the arrival combo replaces whatever was chosen and the row's
                        ' DepartureStatus is set to Pontual. For example, 10:00:30 against 10:00
                        ' gives 0.5 minutes and 09:58 gives -2.
                        Dim NewArrivalDelayReason As ArrivalDelayReasonClass = CType(RepositoryItemCboArrival.Items(0), ArrivalDelayReasonClass)
                        ScheduleItemRow.DepartureStatus = Status.Pontual
                        ScheduleItemRow.ArrivalDelayReasonID = NewArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = NewArrivalDelayReason.ArrivalDelayReason
                    End If
                End If

                GridViewScheduleItem.UpdateCurrentRow()
                ' Both reasons are written on every change, including the side this handler did
                ' not edit. The row is accepted locally only once the write succeeded, so the
                ' DataSet keeps no pending change, and SetScheduleDelayReasons is the only
                ' persistence. A failed write (its error already shown) puts the row back as saved.
                If DClass.SetScheduleDelayReasons(ScheduleItemRow.ScheduleID, ScheduleItemRow.SequenceID, ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.DepartureDelayReasonID) Then
                    ScheduleItemRow.AcceptChanges()
                    dsTimeLine.AcceptChanges()
                Else
                    ScheduleItemRow.RejectChanges()
                    result = False
                End If
                ' Only the two spreading branches leave result True. In that case the grid stays
                ' disabled in this handler and RunRecalcular is started, while every other
                ' outcome, including a failed write, re-enables the grid at once.
                If result = True Then
                    Call RunRecalcular()
                Else
                    GridControlSchedule.Enabled = True
                End If
            Else
                ' When the same reason is picked again, the row is only ended for editing, with no
                ' progress window, write or recalculation.
                GridViewScheduleItem.UpdateCurrentRow()
            End If
        Catch ex As Exception

        Finally
            Call HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Departure counterpart of the arrival handler for the same grid. The reason-3 and ID-1 rules
    ''' are the same but are judged on the real and fixed departure times, and leaving 3 resets the
    ''' arrival side instead.
    ''' </summary>
    Private Sub RepositoryItemCboDeparture_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCboDeparture.EditValueChanged
        Dim result As Boolean = False
        Try
            Dim ScheduleItemRow As DSTimeLine.ScheduleItemRow = CType(GridViewScheduleItem.GetDataRow(GridViewScheduleItem.FocusedRowHandle), DSTimeLine.ScheduleItemRow)

            Dim CMBDeparture As DevExpress.XtraEditors.ComboBoxEdit = TryCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
            Dim OldDepartureDelayReason As New DepartureDelayReasonClass(ScheduleItemRow.DepartureDelayReasonID, ScheduleItemRow.DepartureDelayReason)
            Dim SelectedDepartureDelayReason As DepartureDelayReasonClass = DirectCast(CMBDeparture.SelectedItem, DepartureDelayReasonClass)
            If OldDepartureDelayReason.DepartureDelayReasonID <> SelectedDepartureDelayReason.DepartureDelayReasonID Then
                Call ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule.Enabled = False
                If ScheduleItemRow.IsRealDepartureTimeNull = True Then
                    ' Leaving reason 3 before departure sets departure to the pick and resets
                    ' arrival to the second entry of the arrival combo.
                    If OldDepartureDelayReason.DepartureDelayReasonID = 3 And SelectedDepartureDelayReason.DepartureDelayReasonID <> 3 Then

                        Dim SelectedArrivalDelayReason As ArrivalDelayReasonClass = CType(RepositoryItemCboArrival.Items(1), ArrivalDelayReasonClass)
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason

                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    ElseIf SelectedDepartureDelayReason.DepartureDelayReasonID = 3 Then

                        ' Picking 3 before departure cancels both sides and puts reason 3 on both,
                        ' which is the same end state as picking 3 in the arrival combo.
                        ScheduleItemRow.ArrivalStatus = Status.Cancelado
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedDepartureDelayReason.DepartureDelayReason

                        ScheduleItemRow.DepartureStatus = Status.Cancelado
                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    Else
                        ' Other picks before departure change the departure side only, and ID 1 is
                        ' refused so the old reason stays.
                        If SelectedDepartureDelayReason.DepartureDelayReasonID = 1 Then
                            ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                        Else
                            ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        End If
                    End If
                Else

                    ' Once a real departure is recorded, reason 3 can no longer be picked and the
                    ' old reason is restored.
                    If SelectedDepartureDelayReason.DepartureDelayReasonID = 3 Then

                        ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                    ElseIf (ScheduleItemRow.RealDepartureTime - ScheduleItemRow.FixedDepartureTime).TotalMinutes >= 1 Then
                        ' When the departure is at least one whole minute late, any pick except ID
                        ' 1 is taken. For example, fixed 14:20 and real 14:22:30 give 2.5 minutes.
                        If SelectedDepartureDelayReason.DepartureDelayReasonID = 1 Then
                            ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                        Else
                            ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        End If

                    Else
                        ' When the departure is less than a minute late or is early, the departure
                        ' combo's first entry overrides the pick and DepartureStatus is set to
                        ' Pontual.
                        Dim NewDepartureDelayReason As DepartureDelayReasonClass = CType(RepositoryItemCboDeparture.Items(0), DepartureDelayReasonClass)
                        ScheduleItemRow.DepartureStatus = Status.Pontual
                        ScheduleItemRow.DepartureDelayReasonID = NewDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = NewDepartureDelayReason.DepartureDelayReason
                    End If
                End If
                GridViewScheduleItem.UpdateCurrentRow()

                ' Arrival and departure reasons are written together for this ScheduleID and
                ' SequenceID pair; the row is accepted only once written, and put back if not.
                If DClass.SetScheduleDelayReasons(ScheduleItemRow.ScheduleID, ScheduleItemRow.SequenceID, ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.DepartureDelayReasonID) Then
                    ScheduleItemRow.AcceptChanges()
                    dsTimeLine.AcceptChanges()
                Else
                    ScheduleItemRow.RejectChanges()
                    result = False
                End If
                ' result is True only after a move into or out of reason 3 that was also written.
                ' In that case the recalculation runs and the grid stays disabled in this handler.
                If result = True Then
                    Call RunRecalcular()
                Else
                    GridControlSchedule.Enabled = True
                End If
            Else
                GridViewScheduleItem.UpdateCurrentRow()
            End If
        Catch ex As Exception

        Finally
            Call HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Applies the same arrival rules as the ScheduleItem handler to a DSHelios.Schedule2Row in the
    ''' second grid. The second pair of combos supplies the Items(0) and Items(1) defaults, and
    ''' dsHelios accepts the saved row. Unlike the first grid's handlers, an unchanged pick does not
    ''' call UpdateCurrentRow.
    ''' </summary>
    Private Sub RepositoryItemCboArrival2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCboArrival2.EditValueChanged
        Dim result As Boolean = False
        Try
            Dim ScheduleItemRow As DSHelios.Schedule2Row = CType(GridViewSchedule2.GetDataRow(GridViewSchedule2.FocusedRowHandle), DSHelios.Schedule2Row)
            Dim CMBArrival As DevExpress.XtraEditors.ComboBoxEdit = TryCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
            Dim OldArrivalDelayReason As New ArrivalDelayReasonClass(ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.ArrivalDelayReason)
            Dim SelectedArrivalDelayReason As ArrivalDelayReasonClass = DirectCast(CMBArrival.SelectedItem, ArrivalDelayReasonClass)

            If OldArrivalDelayReason.ArrivalDelayReasonID <> SelectedArrivalDelayReason.ArrivalDelayReasonID Then
                Call ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule2.Enabled = False
                If ScheduleItemRow.IsRealArrivalTimeNull = True Then
                    ' The departure default used when leaving reason 3 comes from
                    ' RepositoryItemCboDeparture2, not from the first grid's departure combo.
                    If OldArrivalDelayReason.ArrivalDelayReasonID = 3 And SelectedArrivalDelayReason.ArrivalDelayReasonID <> 3 Then
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        Dim SelectedDepartureDelayReason As DepartureDelayReasonClass = CType(RepositoryItemCboDeparture2.Items(1), DepartureDelayReasonClass)
                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    ElseIf SelectedArrivalDelayReason.ArrivalDelayReasonID = 3 Then
                        ' Cancels both sides with reason 3, as in the first grid.
                        ScheduleItemRow.ArrivalStatus = Status.Cancelado
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason

                        ScheduleItemRow.DepartureStatus = Status.Cancelado
                        ScheduleItemRow.DepartureDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        result = True
                    Else
                        If SelectedArrivalDelayReason.ArrivalDelayReasonID = 1 Then
                            ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                        Else
                            ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        End If
                    End If
                Else
                    ' Once a real arrival is present, reason 3 is refused and the stored reason
                    ' restored.
                    If SelectedArrivalDelayReason.ArrivalDelayReasonID = 3 Then

                        ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                    ElseIf (ScheduleItemRow.RealArrivalTime - ScheduleItemRow.FixedArrivalTime).TotalMinutes >= 1 Then
                        ' The test is >= 1, so exactly one minute already counts as late. For
                        ' example, fixed 08:00 and real 08:01 give 1.0 minute.
                        If SelectedArrivalDelayReason.ArrivalDelayReasonID = 1 Then
                            ScheduleItemRow.ArrivalDelayReasonID = OldArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = OldArrivalDelayReason.ArrivalDelayReason
                        Else
                            ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                            ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason
                        End If

                    Else
                        ' Below one minute late, the first entry of RepositoryItemCboArrival2
                        ' replaces the pick.
                        Dim NewArrivalDelayReason As ArrivalDelayReasonClass = CType(RepositoryItemCboArrival2.Items(0), ArrivalDelayReasonClass)
                        ScheduleItemRow.DepartureStatus = Status.Pontual
                        ScheduleItemRow.ArrivalDelayReasonID = NewArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = NewArrivalDelayReason.ArrivalDelayReason
                    End If
                End If

                ' The pick is posted into this grid's row, which is kept once the database has it;
                ' else (the service's error shown) the row's changes are rejected and the grid enabled.
                GridViewSchedule2.UpdateCurrentRow()
                If DClass.SetScheduleDelayReasons(ScheduleItemRow.ScheduleID, ScheduleItemRow.SequenceID, ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.DepartureDelayReasonID) Then
                    ScheduleItemRow.AcceptChanges()
                    dsHelios.AcceptChanges()
                Else
                    ScheduleItemRow.RejectChanges()
                    result = False
                End If
                ' Only a move into or out of reason 3 reaches RunRecalcular, and
                ' GridControlSchedule2 then stays disabled in this handler.
                If result = True Then
                    Call RunRecalcular()
                Else
                    GridControlSchedule2.Enabled = True
                End If

            End If

        Catch ex As Exception

        Finally
            Call HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Departure counterpart for the second grid. Its rules match
    ''' RepositoryItemCboDeparture_EditValueChanged, with the arrival default taken from
    ''' RepositoryItemCboArrival2 and the saved row accepted by dsHelios.
    ''' </summary>
    Private Sub RepositoryItemCboDeparture2_EditValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RepositoryItemCboDeparture2.EditValueChanged
        Dim result As Boolean = False
        Try
            Dim ScheduleItemRow As DSHelios.Schedule2Row = CType(GridViewSchedule2.GetDataRow(GridViewSchedule2.FocusedRowHandle), DSHelios.Schedule2Row)
            Dim CMBDeparture As DevExpress.XtraEditors.ComboBoxEdit = TryCast(sender, DevExpress.XtraEditors.ComboBoxEdit)
            Dim OldDepartureDelayReason As New DepartureDelayReasonClass(ScheduleItemRow.DepartureDelayReasonID, ScheduleItemRow.DepartureDelayReason)
            Dim SelectedDepartureDelayReason As DepartureDelayReasonClass = DirectCast(CMBDeparture.SelectedItem, DepartureDelayReasonClass)
            If OldDepartureDelayReason.DepartureDelayReasonID <> SelectedDepartureDelayReason.DepartureDelayReasonID Then
                Call ShowProgressWindow("Aguarde", "Gravando alteração...")
                GridControlSchedule2.Enabled = False
                If ScheduleItemRow.IsRealDepartureTimeNull = True Then
                    If OldDepartureDelayReason.DepartureDelayReasonID = 3 And SelectedDepartureDelayReason.DepartureDelayReasonID <> 3 Then

                        ' Leaving reason 3 before departure resets arrival to the second entry of
                        ' the second grid's arrival combo.
                        Dim SelectedArrivalDelayReason As ArrivalDelayReasonClass = CType(RepositoryItemCboArrival2.Items(1), ArrivalDelayReasonClass)
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedArrivalDelayReason.ArrivalDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedArrivalDelayReason.ArrivalDelayReason

                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    ElseIf SelectedDepartureDelayReason.DepartureDelayReasonID = 3 Then

                        ' Picking 3 before departure cancels both sides with reason 3.
                        ScheduleItemRow.ArrivalStatus = Status.Cancelado
                        ScheduleItemRow.ArrivalDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.ArrivalDelayReason = SelectedDepartureDelayReason.DepartureDelayReason

                        ScheduleItemRow.DepartureStatus = Status.Cancelado
                        ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        result = True
                    Else
                        ' Other picks before departure touch only the departure side, and ID 1 is
                        ' refused.
                        If SelectedDepartureDelayReason.DepartureDelayReasonID = 1 Then
                            ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                        Else
                            ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        End If
                    End If
                Else
                    ' Once a real departure exists, reason 3 is refused and the old reason kept.
                    If SelectedDepartureDelayReason.DepartureDelayReasonID = 3 Then

                        ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                    ElseIf (ScheduleItemRow.RealDepartureTime - ScheduleItemRow.FixedDepartureTime).TotalMinutes >= 1 Then
                        ' Departure at least one minute past the fixed time lets any pick except
                        ' ID 1 through.
                        If SelectedDepartureDelayReason.DepartureDelayReasonID = 1 Then
                            ScheduleItemRow.DepartureDelayReasonID = OldDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = OldDepartureDelayReason.DepartureDelayReason
                        Else
                            ScheduleItemRow.DepartureDelayReasonID = SelectedDepartureDelayReason.DepartureDelayReasonID
                            ScheduleItemRow.DepartureDelayReason = SelectedDepartureDelayReason.DepartureDelayReason
                        End If

                    Else
                        ' Under one minute late, the first entry of RepositoryItemCboDeparture2
                        ' overrides the pick and DepartureStatus becomes Pontual.
                        Dim NewDepartureDelayReason As DepartureDelayReasonClass = CType(RepositoryItemCboDeparture2.Items(0), DepartureDelayReasonClass)
                        ScheduleItemRow.DepartureStatus = Status.Pontual
                        ScheduleItemRow.DepartureDelayReasonID = NewDepartureDelayReason.DepartureDelayReasonID
                        ScheduleItemRow.DepartureDelayReason = NewDepartureDelayReason.DepartureDelayReason
                    End If
                End If
                ' The pick is posted into this grid's row, which is kept once the database has it;
                ' else (the service's error shown) the row's changes are rejected and the grid enabled.
                GridViewSchedule2.UpdateCurrentRow()
                If DClass.SetScheduleDelayReasons(ScheduleItemRow.ScheduleID, ScheduleItemRow.SequenceID, ScheduleItemRow.ArrivalDelayReasonID, ScheduleItemRow.DepartureDelayReasonID) Then
                    ScheduleItemRow.AcceptChanges()
                    dsHelios.AcceptChanges()
                Else
                    ScheduleItemRow.RejectChanges()
                    result = False
                End If
                ' Any result other than True, including a rejected write, re-enables the second
                ' grid here.
                If result = True Then
                    Call RunRecalcular()
                Else
                    GridControlSchedule2.Enabled = True
                End If

            End If
        Catch ex As Exception

        Finally
            Call HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Each tick refreshes the displayed hour through SetHour, and this handler has no Try.
    ''' </summary>
    Private Sub TmrHora_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrHora.Tick
        Call SetHour()
    End Sub

    ''' <summary>
    ''' Starts a background recalculation at most once per change of the clock's minute, however
    ''' often the timer ticks.
    ''' </summary>
    Private Sub TmrRecalculo_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TmrRecalculo.Tick
        Try
            ' Static keeps the value between ticks. It is initialised once, on the first tick, to
            ' the minute current then, so the first tick never starts the worker. For example, a
            ' first tick at 10:15:40 stores 15, and a tick at 10:16:00 sees 16, stores it and
            ' starts BWorker2.
            Static MinuteLast As Integer = Now.Minute
            If MinuteLast <> Now.Minute Then
                MinuteLast = Now.Minute
                ' If BWorker2 is still running, RunWorkerAsync throws InvalidOperationException.
                ' MinuteLast is already updated by then, so that minute's run is skipped and the
                ' next change of minute tries again.
                BWorker2.WorkerReportsProgress = False
                BWorker2.RunWorkerAsync()
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads the repository and route IDs from GridViewSchedule's focused row and raises
    ''' ShowTrackingWindow with the repository ID as text. A cell value that cannot convert to
    ''' Integer ends the handler in the Catch.
    ''' </summary>
    Private Sub RastrearUnidadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles RastrearUnidadeToolStripMenuItem.Click
        Try
            Dim RepositoryID As Integer = CType(GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colRepositoryID), Integer)
            Dim RouteID As Integer = CType(GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colRouteID), Integer)
            RaiseEvent ShowTrackingWindow(CStr(RepositoryID), RouteID)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Raises ShowRankingWindow for the focused row's repository ID only, with no route passed.
    ''' </summary>
    Private Sub UnidadesMaisProximasToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles UnidadesMaisProximasToolStripMenuItem.Click
        Try
            Dim RepositoryID As Integer = CType(GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colRepositoryID), Integer)
            RaiseEvent ShowRankingWindow(CStr(RepositoryID))
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Works like the tracking item but raises ShowReplay with True as its second argument,
    ''' together with the repository and route IDs.
    ''' </summary>
    Private Sub ReplayDaUnidadeToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ReplayDaUnidadeToolStripMenuItem.Click
        Try
            Dim RepositoryID As Integer = CType(GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colRepositoryID), Integer)
            Dim RouteID As Integer = CType(GridViewSchedule.GetRowCellValue(GridViewSchedule.FocusedRowHandle, colRouteID), Integer)
            RaiseEvent ShowReplay(CStr(RepositoryID), True, RouteID)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' DevExpress grids use negative row handles for group, service or invalid rows, so the detail
    ''' tab is offered only while a data row has focus.
    ''' </summary>
    Private Sub GridViewSchedule_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewSchedule.FocusedRowChanged
        Try
            If e.FocusedRowHandle >= 0 Then
                XtraTabPageDetail.PageVisible = True
            Else
                XtraTabPageDetail.PageVisible = False
            End If
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' PnlTime is shown only while the time tab is selected.
    ''' </summary>
    Private Sub XtraTabControlMain_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabControlMain.SelectedPageChanged
        Try
            If e.Page Is XtraTabPageRoute Then
                PnlTime.Visible = False
            ElseIf e.Page Is XtraTabPageTime Then
                PnlTime.Visible = True
            ElseIf e.Page Is XtraTabPageDetail Then

                PnlTime.Visible = False
                ' The detail tab is filled according to the tab just left: ShowDetails when coming
                ' from the route tab and ShowDetails2 when coming from the time tab. Arriving from
                ' any other page reloads nothing.
                If e.PrevPage Is XtraTabPageRoute Then
                    Call ShowDetails()
                ElseIf e.PrevPage Is XtraTabPageTime Then
                    Call ShowDetails2()
                End If

            End If
        Catch ex As Exception

        End Try
    End Sub


End Class
