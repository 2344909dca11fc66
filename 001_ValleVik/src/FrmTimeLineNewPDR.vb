' Inserts a new stop, picked from a list of references, into the schedule shown by a FrmTimeLine.
' The caller first hands that form to SetNew or SetEdit. These read its grid view, schedule ID
' label and yyyyMMdd schedule date, then work out the 1-based SequenceID the stop will take and
' fill in the neighbour labels and default arrival and departure times. Loading the form fills the
' type list, and choosing a type fills lvPDR with its references; Acima and Abaixo move the
' position and recompute the same labels and defaults. Gravar checks the times against the
' neighbouring rows, calls DClass.NewScheduleItem and, when it returns 0, adds the row to the
' parent's DSTimeLine dataset, optionally shifting the later rows first.
Imports System.ServiceModel
Imports ValleVik.DSHelios
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.BandedGrid

Public Class FrmTimeLineNewPDR

    ''' <summary>
    ''' Mode stored in Action; SetNew picks Novo and SetEdit picks Editar, and Acima and Gravar
    ''' branch on it.
    ''' </summary>
    Private Enum ActionEnum
        Novo = 1
        Editar = 2
    End Enum

    ''' <summary>
    ''' Loader whose Lista result is bound to lstTipo.
    ''' </summary>
    Private Tip As ReferenciaTipoClass
    ''' <summary>
    ''' References of the currently selected type; Gravar finds the chosen list item in this table
    ''' again, so it must match what lvPDR shows.
    ''' </summary>
    Private dtr As ReferenceDataTable

    ''' <summary>
    ''' The parent's schedule-item grid view; every neighbour row is read from it by 0-based row
    ''' handle.
    ''' </summary>
    Private XView As BandedGridView
    Private Action As Integer
    ''' <summary>
    ''' Day of the schedule, parsed from the parent's yyyyMMdd string and used only for the default
    ''' times when no row is focused.
    ''' </summary>
    Private ScheduleDate As DateTime
    ''' <summary>
    ''' SequenceID is the stop's 1-based position, so its preceding row sits at handle SequenceID -
    ''' 2.
    ''' </summary>
    Private ScheduleID, SequenceID As Integer
    ''' <summary>
    ''' Bounds that Acima and Abaixo keep SequenceID within; Minimum is always 1, and Maximum
    ''' depends on the mode.
    ''' </summary>
    Private Minimum, Maximum As Integer

    ''' <summary>
    ''' Parent form, whose dataset and delay-reason tables Gravar updates and reads.
    ''' </summary>
    Private frm As FrmTimeLine
    ''' <summary>
    ''' Created on first use by ShowProgressWindow and reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd


    Private Sub frmPDRList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FillTipos()
    End Sub

    ''' <summary>
    ''' Refills lvPDR whenever the selected type changes. With nothing selected, the cast yields
    ''' Nothing and reading RFT_ID throws; that error is shown only when bShowError is set.
    ''' </summary>
    Private Sub lstTipo_SelectedIndexChanged(sender As Object, e As EventArgs) Handles lstTipo.SelectedIndexChanged
        Try
            FillLista(CType(lstTipo.SelectedItem, ReferenciaTipoClass).RFT_ID)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelecionar.Click
        Gravar()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub BtnAcima_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAcima.Click
        Acima()
    End Sub

    Private Sub BtnAbaixo_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnAbaixo.Click
        Abaixo()
    End Sub

    ''' <summary>
    ''' Disposes the form as soon as it starts closing.
    ''' </summary>
    Private Sub frmPDRList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
        Try
            Me.Dispose()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lvPDI_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvPDR.ColumnClick
        ' A Static local keeps one sorter per form across clicks, so InvertSortOrder flips between
        ' ascending and descending when a column is clicked again.
        Static lvwColumnSorter As ListViewItemSorterClass
        Try
            If lvwColumnSorter Is Nothing Then
                lvwColumnSorter = New ListViewItemSorterClass
                ' On first use any sorter already on the list is removed, so the assignment below
                ' installs this one.
                sender.ListViewItemSorter = Nothing
            End If

            lvwColumnSorter.CultureInfoName = SClass.CultureUI.ToString
            lvwColumnSorter.Column = e.Column
            ' The column type is detected from the clicked column's content, so numbers and dates
            ' are compared as such rather than as text.
            lvwColumnSorter.ColumnType = lvwColumnSorter.DetectColumnType(sender, e.Column)
            lvwColumnSorter.CompareMethod = CompareMethod.Binary
            lvwColumnSorter.CompareFromLeftToDiff = False

            ' Change SortOrder.
            lvwColumnSorter.InvertSortOrder()

            ' Perform the sort with these new sort options.
            If sender.ListViewItemSorter Is Nothing Then
                sender.ListViewItemSorter = lvwColumnSorter
            Else
                sender.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning)
        End Try
    End Sub

    ''' <summary>
    ''' Must be called with the parent form before the dialog is used, because Acima, Abaixo and
    ''' Gravar rely on the XView, frm and SequenceID values it sets. Any exception is swallowed and
    ''' leaves whatever was set up to that point.
    ''' </summary>
    Public Sub SetNew(ByVal frm_ As FrmTimeLine)
        Try
            Action = ActionEnum.Novo
            frm = frm_
            XView = frm.GridViewScheduleItem
            ScheduleID = CInt(frm.LblScheduleID.Text)
            ' Expects the parent's date string to start with yyyyMMdd; a non-numeric part throws
            ' and ends setup through the empty Catch.
            ScheduleDate = New Date(CInt(frm.ScheduleDate.Substring(0, 4)), CInt(frm.ScheduleDate.Substring(4, 2)), CInt(frm.ScheduleDate.Substring(6, 2)))
            Minimum = 1
            ' New mode allows one more position than there are rows, so the stop can also go after
            ' the last row; with 3 rows, Maximum is 4.
            Maximum = XView.DataRowCount + 1

            If XView.DataRowCount = 0 Then
                SequenceID = Maximum
            Else
                ' The new stop takes the focused row's place. With focus on handle 1, SequenceID
                ' is 2, the row before is handle 0, and the focused row becomes the one after.
                SequenceID = XView.FocusedRowHandle + 1
            End If

            LblSequencia.Visible = False
            ' A negative handle means no row is focused, so there are no neighbours. The defaults
            ' are then the schedule day at the current clock time, with departure ten minutes
            ' later.
            If XView.FocusedRowHandle < 0 Then
                LblSequencia.Text = SequenceID
                DateEditChegada.EditValue = New DateTime(ScheduleDate.Year, ScheduleDate.Month, ScheduleDate.Day, Now.Hour, Now.Minute, Now.Second)
                DateEditPartida.EditValue = DateAdd(DateInterval.Minute, 10, CDate(DateEditChegada.EditValue))
            Else
                LblSequencia.Text = SequenceID
                If ExisteAnterior() Then
                    LblSeqAntes.Text = XView.FocusedRowHandle
                    ' The previous row is the one above the focused row.
                    LblDataChegadaAntes.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle - 1, "FixedArrivalTime"))
                    LblDataPartidaAntes.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle - 1, "FixedDepartureTime"))
                    BtnAcima.Enabled = True
                Else
                    LblSeqAntes.Text = "--"
                    LblDataChegadaAntes.Text = "--"
                    LblDataPartidaAntes.Text = "--"
                    BtnAcima.Enabled = False
                End If
                If ExistePosterior() Then
                    ' In new mode the following row is the focused row itself, so its handle is
                    ' read directly, and the number shown is its current 1-based position.
                    LblSeqDepois.Text = XView.FocusedRowHandle + 1
                    LblDataChegadaDepois.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle, "FixedArrivalTime"))
                    LblDataPartidaDepois.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle, "FixedDepartureTime"))
                    BtnAbaixo.Enabled = True
                Else
                    LblSeqDepois.Text = "--"
                    LblDataChegadaDepois.Text = "--"
                    LblDataPartidaDepois.Text = "--"
                    BtnAbaixo.Enabled = False
                End If
                ' The defaults leave one minute on each side. A previous departure of 08:00 and a
                ' next arrival of 08:30 give 08:01 and 08:29. Here SequenceID - 2 and SequenceID -
                ' 1 are the previous and focused handles.
                If ExisteAnterior() And ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")))
                ElseIf ExisteAnterior() And Not ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, 10, CDate(DateEditChegada.EditValue))
                ElseIf Not ExisteAnterior() And ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, -10, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' True when a row sits above the focused one, meaning the focused handle is at least 1. Both
    ''' modes use it, since in each the preceding row is handle FocusedRowHandle - 1.
    ''' </summary>
    Private Function ExisteAnterior() As Boolean
        Try
            If XView.FocusedRowHandle - 1 >= 0 Then
                ExisteAnterior = True
            Else
                ExisteAnterior = False
            End If
        Catch ex As Exception
            ExisteAnterior = False
        End Try
    End Function

    ''' <summary>
    ''' Maximum is the row count plus one in new mode and the row count in edit mode. With 3 rows, a
    ''' new stop at position 4 or an edited third row therefore has no follower.
    ''' </summary>
    Private Function ExistePosterior() As Boolean
        Try
            ' True when the stop's position is below Maximum: in new mode the focused row follows
            ' it, in edit mode the row after the focused one. On an exception the function
            ' returns its default, False.
            If SequenceID < Maximum Then
                ExistePosterior = True
            Else
                ExistePosterior = False
            End If
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' Same setup as SetNew, except that SequenceID is the focused row's own position. The
    ''' neighbours are therefore the rows at FocusedRowHandle - 1 and + 1, and Maximum equals the
    ''' row count.
    ''' </summary>
    Public Sub SetEdit(ByVal frm_ As FrmTimeLine)
        Try
            Action = ActionEnum.Editar
            frm = frm_
            XView = frm.GridViewScheduleItem
            ScheduleID = CInt(frm.LblScheduleID.Text)
            ScheduleDate = New Date(CInt(frm.ScheduleDate.Substring(0, 4)), CInt(frm.ScheduleDate.Substring(4, 2)), CInt(frm.ScheduleDate.Substring(6, 2)))
            Minimum = 1
            Maximum = XView.DataRowCount
            ' With 3 rows and focus on handle 1, SequenceID is 2, the previous row is handle 0 and
            ' the next row is handle 2.
            SequenceID = XView.FocusedRowHandle + 1
            LblSequencia.Text = SequenceID

            If XView.FocusedRowHandle < 0 Then
                LblSequencia.Text = SequenceID
                DateEditChegada.EditValue = New DateTime(ScheduleDate.Year, ScheduleDate.Month, ScheduleDate.Day, Now.Hour, Now.Minute, Now.Second)
                DateEditPartida.EditValue = DateAdd(DateInterval.Minute, +10, CDate(DateEditChegada.EditValue))
            Else
                LblSequencia.Text = SequenceID
                If ExisteAnterior() Then
                    LblSeqAntes.Text = XView.FocusedRowHandle
                    LblDataChegadaAntes.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle - 1, "FixedArrivalTime"))
                    LblDataPartidaAntes.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle - 1, "FixedDepartureTime"))
                    BtnAcima.Enabled = True
                Else
                    LblSeqAntes.Text = "--"
                    LblDataChegadaAntes.Text = "--"
                    LblDataPartidaAntes.Text = "--"
                    BtnAcima.Enabled = False
                End If
                If ExistePosterior() Then
                    LblSeqDepois.Text = XView.FocusedRowHandle + 1
                    ' The following row skips the edited row, so its handle is one past the
                    ' focused one.
                    LblDataChegadaDepois.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle + 1, "FixedArrivalTime"))
                    LblDataPartidaDepois.Text = String.Format("{0:dd/MM/yy HH:mm}", XView.GetRowCellValue(XView.FocusedRowHandle + 1, "FixedDepartureTime"))
                    BtnAbaixo.Enabled = True
                Else
                    LblSeqDepois.Text = "--"
                    LblDataChegadaDepois.Text = "--"
                    LblDataPartidaDepois.Text = "--"
                    BtnAbaixo.Enabled = False
                End If
                If ExisteAnterior() And ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")))
                    ' SequenceID equals FocusedRowHandle + 1, the handle of the next row, so the
                    ' defaults fit between the neighbours and ignore the edited row's current
                    ' times.
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID, "FixedArrivalTime")))
                ElseIf ExisteAnterior() And Not ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, 10, CDate(DateEditChegada.EditValue))
                ElseIf Not ExisteAnterior() And ExistePosterior() Then
                    DateEditChegada.EditValue = DateAdd(DateInterval.Minute, -10, CDate(XView.GetRowCellValue(SequenceID, "FixedArrivalTime")))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID, "FixedArrivalTime")))
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The wait cursor is restored in Finally even when loading the types fails.
    ''' </summary>
    Private Sub FillTipos()
        Try
            Cursor.Current = Cursors.WaitCursor
            lstTipo.Items.Clear()
            Tip = New ReferenciaTipoClass
            lstTipo.DataSource = Tip.Lista(True)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillLista(ByVal TypeID As Integer)
        Dim dr As ReferenceRow
        Dim itm As ListViewItem

        Try
            Cursor.Current = Cursors.WaitCursor
            lvPDR.Items.Clear()

            ' The table is kept in dtr because Gravar looks the chosen item up in it again.
            dtr = DClass.GetReferencesByType(TypeID)

            For Each dr In dtr

                itm = New ListViewItem
                ' The pattern ##000 pads to at least three digits, so 7 becomes 007 and 1234 stays
                ' 1234. Gravar uses this text in its ReferenceID filter.
                itm.Text = Format(dr.ReferenceID.ToString("##000"), "")
                itm.SubItems.Add(dr.Reference)
                lvPDR.Items.Add(itm)

            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub


    ''' <summary>
    ''' Moves the insertion point one row up in new mode and recomputes the neighbour labels and
    ''' default times with the same offsets as SetNew.
    ''' </summary>
    Private Sub Acima()
        Try
            If Action = ActionEnum.Novo Then
                If SequenceID > Minimum Then
                    SequenceID = SequenceID - 1
                    XView.FocusedRowHandle = SequenceID
                    ' Reaching Minimum means the stop is now first, so the labels for the row
                    ' before are blanked and moving up is disabled.
                    If SequenceID = Minimum Then
                        LblSeqAntes.Text = "--"
                        LblDataChegadaAntes.Text = "--"
                        LblDataPartidaAntes.Text = "--"
                        BtnAcima.Enabled = False
                        BtnAbaixo.Enabled = True
                    Else
                        ' Going from 3 to 2: the previous row is number 1 at handle 0, and the
                        ' following row is handle 1, shown as number 2.
                        LblSeqAntes.Text = SequenceID - 1
                        LblDataChegadaAntes.Text = XView.GetRowCellValue(SequenceID - 2, "FixedArrivalTime")
                        LblDataPartidaAntes.Text = XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")
                        BtnAcima.Enabled = True
                        BtnAbaixo.Enabled = True
                    End If
                    LblSequencia.Text = SequenceID
                    ' As first stop, arrival is ten minutes before the following row's arrival;
                    ' otherwise it is one minute after the previous row's departure.
                    DateEditChegada.EditValue = If(SequenceID = Minimum, DateAdd(DateInterval.Minute, -10, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime"))), DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime"))))
                    DateEditPartida.EditValue = DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")))
                    LblSeqDepois.Text = SequenceID
                    LblDataChegadaDepois.Text = XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")
                    LblDataPartidaDepois.Text = XView.GetRowCellValue(SequenceID - 1, "FixedDepartureTime")
                End If
            ElseIf Action = ActionEnum.Editar Then

            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Moves the position one row down. It does not check Action, so it runs in both modes, and at
    ''' Maximum it blanks the labels for the row after and disables moving down.
    ''' </summary>
    Private Sub Abaixo()
        Try
            If SequenceID < Maximum Then
                SequenceID = SequenceID + 1
                XView.FocusedRowHandle = SequenceID
                If SequenceID = Maximum Then
                    LblSeqDepois.Text = "--"
                    LblDataChegadaDepois.Text = "--"
                    LblDataPartidaDepois.Text = "--"
                    BtnAcima.Enabled = True
                    BtnAbaixo.Enabled = False
                Else
                    LblSeqDepois.Text = SequenceID
                    ' The following row is at handle SequenceID - 1 after the increment.
                    LblDataChegadaDepois.Text = XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime")
                    LblDataPartidaDepois.Text = XView.GetRowCellValue(SequenceID - 1, "FixedDepartureTime")
                    BtnAcima.Enabled = True
                    BtnAbaixo.Enabled = True
                End If
                LblSeqAntes.Text = SequenceID - 1
                LblSequencia.Text = SequenceID
                ' Arrival must be set before departure, because at Maximum the departure default
                ' is this new arrival plus ten minutes. In new mode with 3 rows, going from 3 to 4
                ' with a previous departure of 09:00 gives 09:01 and 09:11.
                DateEditChegada.EditValue = DateAdd(DateInterval.Minute, 1, CDate(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")))
                LblDataChegadaAntes.Text = XView.GetRowCellValue(SequenceID - 2, "FixedArrivalTime")
                DateEditPartida.EditValue = If(SequenceID = Maximum, DateAdd(DateInterval.Minute, 10, CDate(DateEditChegada.EditValue)), DateAdd(DateInterval.Minute, -1, CDate(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime"))))
                LblDataPartidaAntes.Text = XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime")
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Saves the selected reference at SequenceID through DClass.NewScheduleItem, then mirrors the
    ''' result in the parent's dataset.
    ''' </summary>
    Private Sub Gravar()
        ' Starts at -1, so the local row is added only after a NewScheduleItem call actually
        ' returned 0. Paths that exit early or never call it leave the dataset untouched.
        Dim RetVal As Integer = -1
        Try
            ' Without a selected reference nothing is saved, and an information message is shown
            ' instead.
            If lvPDR.SelectedItems.Count > 0 Then
                Dim ReferenceID As Integer
                Dim chegada As String
                Dim partida As String
                Dim ndist As Integer
                Dim drr As ReferenceRow
                Dim difft As Integer
                Dim nexttick, prevticks As DateTime

                ' Finds the reference by the selected item's text. First throws when no row
                ' matches, which ends in the outer Catch.
                drr = CType(dtr.Select("ReferenceID = " & (lvPDR.SelectedItems(0).Text)).First(), ReferenceRow)
                ReferenceID = drr.ReferenceID
                ' Both times are passed to the service as yyyyMMddHHmmss strings after
                ' ConvertScheduleDateTime.
                chegada = String.Format("{0:yyyyMMddHHmmss}", ConvertScheduleDateTime(Convert.ToDateTime(DateEditChegada.EditValue)))
                partida = String.Format("{0:yyyyMMddHHmmss}", ConvertScheduleDateTime(Convert.ToDateTime(DateEditPartida.EditValue)))
                ' The Decimal value is narrowed to Integer by implicit conversion, which rounds
                ' halves to even.
                ndist = NudDistancia.Value

                If Action = ActionEnum.Novo Then
                    If XView.DataRowCount > 0 Then
                        ' Inserting before the first row: only the following row, at handle 0, can
                        ' clash, by arriving before the new departure.
                        If SequenceID = 1 Then
                            nexttick = Convert.ToDateTime(DateEditPartida.EditValue)
                            prevticks = Convert.ToDateTime(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime"))
                            If nexttick.Ticks > prevticks.Ticks Then
                                If MessageBox.Show(Me, "A data de partida é posterior à data de chegada do próximo item. Deseja que o sistema ajuste os horários posteriores automaticamente?", "Mensagem ao usuário", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                    RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                                    If RetVal = 0 Then
                                        ' The shift equals the overlap in minutes. A first arrival
                                        ' of 08:00 and a new departure of 08:15 give 15, so every
                                        ' existing row moves 15 minutes later and one position
                                        ' down.
                                        difft = DateDiff(DateInterval.Minute, prevticks, nexttick)
                                        ' Walks from the last view row back to index SequenceID -
                                        ' 1, the old row at the insertion point, raising each
                                        ' SequenceID by one and moving both times. AcceptChanges
                                        ' commits each edit, so the table keeps no pending
                                        ' changes.
                                        For i As Integer = frm.DSTimeLine.ScheduleItem.DefaultView.Count - 1 To SequenceID - 1 Step -1
                                            frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("SequenceID") = Convert.ToInt32(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("SequenceID")) + 1
                                            frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedArrivalTime") = Convert.ToDateTime(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedArrivalTime")).AddMinutes(difft)
                                            frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedDepartureTime") = Convert.ToDateTime(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedDepartureTime")).AddMinutes(difft)
                                            frm.DSTimeLine.ScheduleItem.AcceptChanges()
                                        Next
                                    End If
                                Else
                                    ' Declining the shift cancels the save entirely.
                                    Exit Sub
                                End If
                            Else
                                RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                            End If
                        ElseIf SequenceID > 1 And SequenceID <= XView.DataRowCount Then
                            prevticks = Convert.ToDateTime(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime"))
                            nexttick = Convert.ToDateTime(DateEditChegada.EditValue)
                            If prevticks.Ticks > nexttick.Ticks Then
                                MessageBox.Show(Me, "A data de chegada é anterior à data de partida do item anterior", "Mensagem ao usuário", MessageBoxButtons.OK)
                                Exit Sub
                            Else
                                nexttick = Convert.ToDateTime(XView.GetRowCellValue(SequenceID - 1, "FixedArrivalTime"))
                                prevticks = Convert.ToDateTime(DateEditPartida.EditValue)
                                If prevticks.Ticks > nexttick.Ticks Then
                                    If MessageBox.Show(Me, "A data de partida é posterior à data de chegada do próximo item. Deseja que o sistema ajuste os horários posteriores automaticamente?", "Mensagem ao usuário", MessageBoxButtons.YesNo) = Windows.Forms.DialogResult.Yes Then
                                        RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                                        If RetVal = 0 Then
                                            ' The shift runs from the next arrival to the new
                                            ' departure, so 10:00 and 10:05 give 5 minutes.
                                            difft = DateDiff(DateInterval.Minute, nexttick, prevticks)
                                            ' Only rows from the insertion point downward are
                                            ' shifted; earlier rows keep their times.
                                            For i As Integer = frm.DSTimeLine.ScheduleItem.DefaultView.Count - 1 To SequenceID - 1 Step -1
                                                frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("SequenceID") = Convert.ToInt32(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("SequenceID")) + 1
                                                frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedArrivalTime") = Convert.ToDateTime(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedArrivalTime")).AddMinutes(difft)
                                                frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedDepartureTime") = Convert.ToDateTime(frm.DSTimeLine.ScheduleItem.DefaultView.Item(i)("FixedDepartureTime")).AddMinutes(difft)
                                                frm.DSTimeLine.ScheduleItem.AcceptChanges()
                                            Next
                                        End If
                                    Else
                                        Exit Sub
                                    End If
                                Else
                                    RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                                End If
                            End If
                        ElseIf SequenceID > XView.DataRowCount Then
                            prevticks = Convert.ToDateTime(XView.GetRowCellValue(SequenceID - 2, "FixedDepartureTime"))
                            nexttick = Convert.ToDateTime(DateEditChegada.EditValue)
                            If prevticks.Ticks > nexttick.Ticks Then
                                MessageBox.Show(Me, "A data de chegada é anterior à data de partida do item anterior", "Mensagem ao usuário", MessageBoxButtons.OK)
                                Exit Sub
                            Else
                                RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                            End If
                        End If
                    Else
                        ' The schedule is empty, so there is nothing to compare against.
                        RetVal = DClass.NewScheduleItem(ScheduleID, SequenceID, ReferenceID, chegada, partida, CStr(ndist))
                    End If
                ElseIf Action = ActionEnum.Editar Then

                    If SequenceID = 1 Then

                    ElseIf SequenceID > 1 And SequenceID < XView.DataRowCount Then

                    ElseIf SequenceID = XView.DataRowCount Then

                    End If

                End If

                ' On success a matching row is added locally, so the parent grid shows the new
                ' stop without reloading.
                If RetVal = 0 Then
                    Dim NewRow As DSTimeLine.ScheduleItemRow
                    NewRow = frm.DSTimeLine.ScheduleItem.NewScheduleItemRow
                    NewRow.FixedArrivalTime = ConvertScheduleDateTime(CType(DateEditChegada.EditValue, DateTime))
                    NewRow.FixedDepartureTime = ConvertScheduleDateTime(CType(DateEditPartida.EditValue, DateTime))
                    ' The dwell time is the number of minutes from arrival to departure, formatted
                    ' by ConvertMinToHourMin.
                    NewRow.FixedStoppedTime = ConvertMinToHourMin(DateDiff(DateInterval.Minute, NewRow.FixedArrivalTime, NewRow.FixedDepartureTime))
                    NewRow.Reference = drr.Reference
                    NewRow.ReferenceID = drr.ReferenceID
                    NewRow.ScheduleID = ScheduleID
                    NewRow.SequenceID = SequenceID
                    NewRow.Distance = NudDistancia.Value
                    ' Both delay reasons start at ID 2, and their text is taken from the parent's
                    ' dta and dtd tables. If ID 2 is absent there, the lookup yields Nothing and
                    ' the property read throws into the Catch.
                    NewRow.ArrivalDelayReasonID = 2
                    NewRow.ArrivalDelayReason = frm.dta.FindByArrivalDelayReasonID(NewRow.ArrivalDelayReasonID).ArrivalDelayReason
                    NewRow.DepartureDelayReasonID = 2
                    NewRow.DepartureDelayReason = frm.dtd.FindByDepartureDelayReasonID(NewRow.DepartureDelayReasonID).DepartureDelayReason
                    NewRow.ArrivalStatus = 0
                    NewRow.DepartureStatus = 0
                    NewRow.SequenceStatus = 0
                    frm.DSTimeLine.ScheduleItem.AddScheduleItemRow(NewRow)
                    frm.DSTimeLine.ScheduleItem.AcceptChanges()
                    MessageBox.Show(Me, "Concluido com sucesso", "Mensagem ao usuário", MessageBoxButtons.OK)
                End If

            Else
                ' Reached when no reference is selected in lvPDR.
                MessageBox.Show(Me, My.Resources.Resource.frmPDIList_selectitem, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' These delegates let the progress helpers call themselves again on the UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' Switches to the UI thread when needed. It then creates the status window once, as a
    ''' borderless child of this form with its Cancelled event routed to Cancelled, and shows it
    ''' with the given text.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd()
                    ' TopLevel must be False for the window to accept this form as its Parent.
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
            MessageBox.Show(ex.ToString(), "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Switches to the UI thread when needed and hides the status window only if one was ever
    ''' created.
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
            MessageBox.Show(ex.ToString(), "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Handler for fStatusWnd.Cancelled; it takes no action.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
End Class
