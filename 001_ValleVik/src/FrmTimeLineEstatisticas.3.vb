' Loads schedule statistics through DClass into the tabs of a DevExpress form: a route list, a
' year view with one button per month, a month view, and a per-route month view, each month view
' having 42 day cells. Each loader shows the wait cursor and a progress window, blanks its cells,
' writes each row's QTY into the matching cell while summing a total label, and uses its Finally
' to hide the window and restore the cursor whether or not the fetch failed. Loader errors appear
' in a message box. Clicking a day button on the month view turns that cell into a year, month and
' day and raises ShowTimeLine; any error there is silently dropped.
Partial Public Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Binds the route table from DClass.GetRoutes to RoutesBindingSource and focuses the first row
    ''' when there is one. GetRouteStatistics exits while FocusedRowHandle is negative, so this
    ''' focus gives it a route to read. An empty table leaves the focus as the grid sets it.
    ''' </summary>
    Private Sub GetRoutes()
        Try
            Cursor.Current = Cursors.WaitCursor
            ShowProgressWindow("Aguarde", "Recuperando dados...")

            Dim oDs As DSHelios.RoutesDataTable
            oDs = DClass.GetRoutes

            RoutesBindingSource.DataSource = oDs
            If oDs.Rows.Count > 0 Then
                GridViewRoutes.FocusedRowHandle = 0
            End If

        Catch ex As Exception
            ' Any failure in the fetch or the binding ends up here. The Finally below still runs
            ' after the message box closes.
            MessageBox.Show(ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Writes each month's count for year Ano into the twelve month buttons and the year's sum into
    ''' LblF1Total. Months with no row keep the blank text LimparF1 gave them, so the clear must
    ''' come before the loop.
    ''' </summary>
    Private Sub GetYearStatistics(ByVal Ano As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor

            ShowProgressWindow("Aguarde", "Recuperando dados...")

            Dim TotalAno As Integer = 0

            'Zera a limpa os anteriores
            LimparF1()

            Dim oDs As DSHelios.ScheduleStatYearDataTable
            oDs = DClass.GetSchedulesStatYear(Ano)

            Dim oDr As DSHelios.ScheduleStatYearRow
            For Each oDr In oDs
                ' The row is summed before the Select. A row whose MONTH is outside 1 to 12
                ' therefore still counts toward the total without filling any button. For example,
                ' rows (MONTH 3, QTY 10) and (MONTH 7, QTY 5) give Mar 10, Jul 5 and a total of
                ' 15.
                TotalAno += oDr.QTY

                Select Case oDr.MONTH
                    Case 1
                        BtnF1Jan.Text = oDr.QTY
                    Case 2
                        BtnF1Fev.Text = oDr.QTY
                    Case 3
                        BtnF1Mar.Text = oDr.QTY
                    Case 4
                        BtnF1Abr.Text = oDr.QTY
                    Case 5
                        BtnF1Mai.Text = oDr.QTY
                    Case 6
                        BtnF1Jun.Text = oDr.QTY
                    Case 7
                        BtnF1Jul.Text = oDr.QTY
                    Case 8
                        BtnF1Ago.Text = oDr.QTY
                    Case 9
                        BtnF1Set.Text = oDr.QTY
                    Case 10
                        BtnF1Out.Text = oDr.QTY
                    Case 11
                        BtnF1Nov.Text = oDr.QTY
                    Case 12
                        BtnF1Dez.Text = oDr.QTY
                End Select

            Next
            ' This is set after the loop, so an empty result shows 0 rather than leaving
            ' LimparF1's blank.
            LblF1Total.Text = TotalAno

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills page 2's 42 day buttons for month Mes of year Ano and puts the sum in LblF2Total.
    ''' MontarF2 supplies the text of the 42 cells. A cell counts as a day only when its text is
    ''' numeric, and a row's QTY lands on every cell whose number equals the row's DAY.
    ''' </summary>
    Private Sub GetMonthStatistics(ByVal Ano As Integer, ByVal Mes As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            ShowProgressWindow("Aguarde", "Recuperando dados...")

            Dim TotalMes As Integer = 0
            'Zera a limpa os anteriores
            LimparF2()

            ' DiasDoMes is indexed from 0 to 41 below. MontarF2 must therefore return at least 42
            ' entries; otherwise the loop throws and the error box appears.
            Dim DiasDoMes() As String = MontarF2(Ano, Mes)

            Dim oDs As DSHelios.ScheduleStatMonthDataTable
            oDs = DClass.GetSchedulesStatMonth(Ano, Mes)

            Dim oDr As DSHelios.ScheduleStatMonthRow
            For Each oDr In oDs
                TotalMes += oDr.QTY
                ' All 42 cells are scanned for each row, so the work is rows times 42. A DAY with
                ' no numeric cell equal to it still adds to the total but fills no button.
                For i As Integer = 0 To 41
                    ' IsNumeric guards the CInt below, so blank or non-numeric cells are skipped
                    ' instead of throwing.
                    If IsNumeric(DiasDoMes(i)) Then
                        If oDr.DAY = CInt(DiasDoMes(i)) Then
                            ' Index i selects BtnF2D{i}. For example, if cell 3 holds "1" and a
                            ' row has DAY 1 and QTY 4, BtnF2D3 shows 4.
                            Select Case i
                                Case 0
                                    BtnF2D0.Text = oDr.QTY
                                Case 1
                                    BtnF2D1.Text = oDr.QTY
                                Case 2
                                    BtnF2D2.Text = oDr.QTY
                                Case 3
                                    BtnF2D3.Text = oDr.QTY
                                Case 4
                                    BtnF2D4.Text = oDr.QTY
                                Case 5
                                    BtnF2D5.Text = oDr.QTY
                                Case 6
                                    BtnF2D6.Text = oDr.QTY
                                Case 7
                                    BtnF2D7.Text = oDr.QTY
                                Case 8
                                    BtnF2D8.Text = oDr.QTY
                                Case 9
                                    BtnF2D9.Text = oDr.QTY
                                Case 10
                                    BtnF2D10.Text = oDr.QTY
                                Case 11
                                    BtnF2D11.Text = oDr.QTY
                                Case 12
                                    BtnF2D12.Text = oDr.QTY
                                Case 13
                                    BtnF2D13.Text = oDr.QTY
                                Case 14
                                    BtnF2D14.Text = oDr.QTY
                                Case 15
                                    BtnF2D15.Text = oDr.QTY
                                Case 16
                                    BtnF2D16.Text = oDr.QTY
                                Case 17
                                    BtnF2D17.Text = oDr.QTY
                                Case 18
                                    BtnF2D18.Text = oDr.QTY
                                Case 19
                                    BtnF2D19.Text = oDr.QTY
                                Case 20
                                    BtnF2D20.Text = oDr.QTY
                                Case 21
                                    BtnF2D21.Text = oDr.QTY
                                Case 22
                                    BtnF2D22.Text = oDr.QTY
                                Case 23
                                    BtnF2D23.Text = oDr.QTY
                                Case 24
                                    BtnF2D24.Text = oDr.QTY
                                Case 25
                                    BtnF2D25.Text = oDr.QTY
                                Case 26
                                    BtnF2D26.Text = oDr.QTY
                                Case 27
                                    BtnF2D27.Text = oDr.QTY
                                Case 28
                                    BtnF2D28.Text = oDr.QTY
                                Case 29
                                    BtnF2D29.Text = oDr.QTY
                                Case 30
                                    BtnF2D30.Text = oDr.QTY
                                Case 31
                                    BtnF2D31.Text = oDr.QTY
                                Case 32
                                    BtnF2D32.Text = oDr.QTY
                                Case 33
                                    BtnF2D33.Text = oDr.QTY
                                Case 34
                                    BtnF2D34.Text = oDr.QTY
                                Case 35
                                    BtnF2D35.Text = oDr.QTY
                                Case 36
                                    BtnF2D36.Text = oDr.QTY
                                Case 37
                                    BtnF2D37.Text = oDr.QTY
                                Case 38
                                    BtnF2D38.Text = oDr.QTY
                                Case 39
                                    BtnF2D39.Text = oDr.QTY
                                Case 40
                                    BtnF2D40.Text = oDr.QTY
                                Case 41
                                    BtnF2D41.Text = oDr.QTY
                            End Select
                        End If
                    End If


                Next


            Next
            ' An empty result sets this to 0. An exception before this line leaves the previous
            ' total, because LimparF2 does not clear it.
            LblF2Total.Text = TotalMes

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Fills page 3's 42-cell day grid (laid out as MontarF2 does page 2's) for the focused route:
    ''' each button shows that day's count, and LblF3Total shows the month's total.
    ''' </summary>
    Private Sub GetRouteStatistics()
        Try
            ' Exit Sub inside the Try still runs the Finally, so HideProgressWindow is called here
            ' even though no window was shown. The route row and both combos are required because
            ' each one feeds a value below.
            If GridViewRoutes.FocusedRowHandle < 0 OrElse CboF3Ano.SelectedIndex < 0 OrElse CboF3Mes.SelectedIndex < 0 Then Exit Sub
            Cursor.Current = Cursors.WaitCursor
            ShowProgressWindow("Aguarde", "Recuperando dados...")

            Dim Ano As Integer = CInt(CboF3Ano.Text)
            ' The month comes from the combo position, so its items must stay in calendar order
            ' with January first.
            Dim Mes As Integer = CboF3Mes.SelectedIndex + 1
            ' With Sunday as the first day of the week, Weekday returns 1 for Sunday through 7 for
            ' Saturday.
            Dim PrimeiroDiaSemana As Integer = Weekday(New Date(Ano, Mes, 1), FirstDayOfWeek.Sunday)
            Dim TotalMes As Integer = 0

            For i As Integer = 0 To 41
                ' Maps cell i to a day number. With a month starting on Wednesday
                ' (PrimeiroDiaSemana 4), cells 0 to 2 give -2 to 0 and are hidden, cell 3 is day
                ' 1, and day 31 falls on cell 33. The latest possible start, Saturday in a 31-day
                ' month, puts day 31 on cell 36, still inside the 42 cells.
                Dim Dia As Integer = i - PrimeiroDiaSemana + 2
                ' Controls.Find with True searches nested containers. Taking element (0) requires
                ' every LblF3D and BtnF3D name from 0 to 41 to exist; otherwise the empty result
                ' throws and the Catch reports it.
                Dim Lbl As Control = XtraTabPage3.Controls.Find("LblF3D" & i, True)(0)
                Dim Btn As Control = XtraTabPage3.Controls.Find("BtnF3D" & i, True)(0)
                ' Kept apart from Lbl.Visible, which reads False while the page is hidden.
                Dim DiaDoMes As Boolean = Dia >= 1 AndAlso Dia <= Date.DaysInMonth(Ano, Mes)
                Lbl.Visible = DiaDoMes
                Btn.Visible = DiaDoMes
                Lbl.Text = If(DiaDoMes, CStr(Dia), "")
                ' Buttons are blanked before the fetch. Days without a row therefore show nothing,
                ' including any count left from a previous route or month.
                Btn.Text = ""
            Next

            Dim oDs As DSHelios.ScheduleStatRouteDataTable
            ' The route id is taken from the colRouteID cell of the focused row that GetRoutes'
            ' binding supplies.
            oDs = DClass.GetSchedulesStatisticsRoute(CInt(GridViewRoutes.GetFocusedRowCellValue(colRouteID)), Ano, Mes)
            For Each oDr As DSHelios.ScheduleStatRouteRow In oDs
                TotalMes += oDr.QTY
                ' This inverts the mapping above: cell = DAY + PrimeiroDiaSemana - 2. For example,
                ' DAY 15 in a Wednesday-start month goes to BtnF3D17. A DAY with no matching cell
                ' makes the (0) index throw, which stops the loop before LblF3Total is set.
                XtraTabPage3.Controls.Find("BtnF3D" & (oDr.DAY + PrimeiroDiaSemana - 2), True)(0).Text = oDr.QTY
            Next
            LblF3Total.Text = TotalMes

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Erro", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally
            HideProgressWindow()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Blanks the twelve month buttons and the year total. Months missing from the next fetch then
    ''' show nothing rather than the previous year's values.
    ''' </summary>
    Private Sub LimparF1()
        BtnF1Jan.Text = ""
        BtnF1Fev.Text = ""
        BtnF1Mar.Text = ""
        BtnF1Abr.Text = ""
        BtnF1Mai.Text = ""
        BtnF1Jun.Text = ""
        BtnF1Jul.Text = ""
        BtnF1Ago.Text = ""
        BtnF1Set.Text = ""
        BtnF1Out.Text = ""
        BtnF1Nov.Text = ""
        BtnF1Dez.Text = ""
        LblF1Total.Text = ""
    End Sub
    ''' <summary>
    ''' Blanks page 2's 42 day labels and 42 day buttons, but leaves LblF2Total unchanged.
    ''' </summary>
    Private Sub LimparF2()
        ' The click handlers below read these labels as the day number. A label left blank makes
        ' its button's click raise nothing until the label is filled again.
        LblF2D0.Text = ""
        LblF2D1.Text = ""
        LblF2D2.Text = ""
        LblF2D3.Text = ""
        LblF2D4.Text = ""
        LblF2D5.Text = ""
        LblF2D6.Text = ""
        LblF2D7.Text = ""
        LblF2D8.Text = ""
        LblF2D9.Text = ""
        LblF2D10.Text = ""
        LblF2D11.Text = ""
        LblF2D12.Text = ""
        LblF2D13.Text = ""
        LblF2D14.Text = ""
        LblF2D15.Text = ""
        LblF2D16.Text = ""
        LblF2D17.Text = ""
        LblF2D18.Text = ""
        LblF2D19.Text = ""
        LblF2D20.Text = ""
        LblF2D21.Text = ""
        LblF2D22.Text = ""
        LblF2D23.Text = ""
        LblF2D24.Text = ""
        LblF2D25.Text = ""
        LblF2D26.Text = ""
        LblF2D27.Text = ""
        LblF2D28.Text = ""
        LblF2D29.Text = ""
        LblF2D30.Text = ""
        LblF2D31.Text = ""
        LblF2D32.Text = ""
        LblF2D33.Text = ""
        LblF2D34.Text = ""
        LblF2D35.Text = ""
        LblF2D36.Text = ""
        LblF2D37.Text = ""
        LblF2D38.Text = ""
        LblF2D39.Text = ""
        LblF2D40.Text = ""
        LblF2D41.Text = ""

        ' Buttons are cleared separately because GetMonthStatistics writes counts only to buttons
        ' whose day matches a row. Any button without a row must already be empty.
        BtnF2D0.Text = ""
        BtnF2D1.Text = ""
        BtnF2D2.Text = ""
        BtnF2D3.Text = ""
        BtnF2D4.Text = ""
        BtnF2D5.Text = ""
        BtnF2D6.Text = ""
        BtnF2D7.Text = ""
        BtnF2D8.Text = ""
        BtnF2D9.Text = ""
        BtnF2D10.Text = ""
        BtnF2D11.Text = ""
        BtnF2D12.Text = ""
        BtnF2D13.Text = ""
        BtnF2D14.Text = ""
        BtnF2D15.Text = ""
        BtnF2D16.Text = ""
        BtnF2D17.Text = ""
        BtnF2D18.Text = ""
        BtnF2D19.Text = ""
        BtnF2D20.Text = ""
        BtnF2D21.Text = ""
        BtnF2D22.Text = ""
        BtnF2D23.Text = ""
        BtnF2D24.Text = ""
        BtnF2D25.Text = ""
        BtnF2D26.Text = ""
        BtnF2D27.Text = ""
        BtnF2D28.Text = ""
        BtnF2D29.Text = ""
        BtnF2D30.Text = ""
        BtnF2D31.Text = ""
        BtnF2D32.Text = ""
        BtnF2D33.Text = ""
        BtnF2D34.Text = ""
        BtnF2D35.Text = ""
        BtnF2D36.Text = ""
        BtnF2D37.Text = ""
        BtnF2D38.Text = ""
        BtnF2D39.Text = ""
        BtnF2D40.Text = ""
        BtnF2D41.Text = ""
    End Sub

    ''' <summary>
    ''' Opens the timeline for the day in cell 26. The year comes from CboF2Ano's text, the month
    ''' from the combo position plus one, and the day from LblF2D26. A blank or non-numeric year or
    ''' label makes CInt throw, and the empty Catch drops the click without raising ShowTimeLine.
    ''' </summary>
    Private Sub BtnF2D26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D26.Click
        Try
            ' CboF2Ano is read through the TextEdit cast, so its edit text, not a selected index,
            ' supplies the year.
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D26.Text)

            ' Listeners receive the date as three separate integers. No date is built or checked
            ' before the event is raised.
            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Same steps as BtnF2D26_Click. Across these handlers only the button handled and the label
    ''' read differ, here LblF2D27.
    ''' </summary>
    Private Sub BtnF2D27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D27.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D27.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each handler's label index must equal its button index, so the click sends the day whose
    ''' count that button shows.
    ''' </summary>
    Private Sub BtnF2D28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D28.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D28.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' When LblF2D29 is blank, the swallowed CInt error skips RaiseEvent and the click has no
    ''' effect.
    ''' </summary>
    Private Sub BtnF2D29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D29.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D29.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads LblF2D30. Pairing it with another label would send a day different from the one this
    ''' button's count belongs to.
    ''' </summary>
    Private Sub BtnF2D30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D30.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D30.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cell 31 follows the same pattern, with LblF2D31 as the day source.
    ''' </summary>
    Private Sub BtnF2D31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D31.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D31.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnF2D32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D32.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D32.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' As with the other cells, the year text is parsed again on every click rather than cached.
    ''' </summary>
    Private Sub BtnF2D33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D33.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D33.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnF2D34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D34.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D34.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cell 35 raises ShowTimeLine only when LblF2D35 holds a number.
    ''' </summary>
    Private Sub BtnF2D35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D35.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D35.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnF2D36_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D36.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D36.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Reads LblF2D37. Month and year are shared with every other cell, so only the day changes
    ''' between these handlers.
    ''' </summary>
    Private Sub BtnF2D37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D37.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D37.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnF2D38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D38.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D38.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Cell 39 sends the day held in LblF2D39. Errors are dropped just as in the cells before it.
    ''' </summary>
    Private Sub BtnF2D39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D39.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D39.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnF2D40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D40.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D40.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' This is the last of the 42 cells. Like the others, it raises ShowTimeLine only when LblF2D41
    ''' holds a number and the year text parses.
    ''' </summary>
    Private Sub BtnF2D41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF2D41.Click
        Try
            Dim Ano As Integer = CInt(CType(CboF2Ano, DevExpress.XtraEditors.TextEdit).Text)
            Dim Mes As Integer = CboF2Mes.SelectedIndex + 1
            Dim Dia As Integer = CInt(LblF2D41.Text)

            RaiseEvent ShowTimeLine(Ano, Mes, Dia)

        Catch ex As Exception

        End Try
    End Sub

End Class
