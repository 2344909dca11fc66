' Fills a six-week month grid of labels and buttons for a given year and month, and sends the
' yearly figures shown on the form to a report preview. MontarF2 works out which grid cell each
' day of the month falls in, writes the day numbers into the labels, and hides the cells in the
' first and last rows that fall outside the month. It also returns the array of cell texts.
' ImprimirAno copies the year, month button captions and total from the form's controls into a new
' report and shows it. In both methods any exception ends the work without a message.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm


#Region "Montar Calendario F2"

    ''' <summary>
    ''' Returns 42 strings indexed by grid cell, seven cells per row with Sunday first, holding the
    ''' day number or "" when the cell is outside the month. It returns Nothing if anything throws.
    ''' </summary>
    Private Function MontarF2(Ano As Integer, Mes As Integer) As String()

        Try

            ' 42 cells cover six weeks, which is enough for any month. The worst case is a 31-day
            ' month starting on Saturday, which needs offset 6 plus 31 days, so 37 cells.
            Dim VetorDias(41) As String

            ' With Sunday as the first day, Weekday gives 1 for Sunday through 7 for Saturday.
            ' Subtracting 1 gives the zero-based column of day 1.
            Dim PrimeiroDiaSemana As Integer = Weekday(New Date(Ano, Mes, 1), FirstDayOfWeek.Sunday)
            Dim DiasNoMes As Integer = Date.DaysInMonth(Ano, Mes)

            'Apaga o Calendario
            For i As Integer = 0 To 41
                ' Every cell starts as "" so the checks below can tell empty cells from day cells.
                VetorDias(i) = ""
            Next

            'Coloca os dias no vetor
            For j As Integer = 1 To DiasNoMes
                ' The cell index is j + PrimeiroDiaSemana - 2. For a month starting on Wednesday
                ' (4), day 1 lands in cell 3 and cells 0 to 2 stay empty. The integer j is stored
                ' as its string form.
                VetorDias(j + PrimeiroDiaSemana - 2) = j
            Next

            'Linha 0
            If VetorDias(0) = "" Then

                ' Cells in row 0 can come before day 1, so both the label and its button are
                ' hidden when they are empty.
                LblF2D0.Visible = False
                BtnF2D0.Visible = False
            Else

                LblF2D0.Text = VetorDias(0)
                LblF2D0.Visible = True
                BtnF2D0.Visible = True
            End If

            If VetorDias(1) = "" Then

                LblF2D1.Visible = False
                BtnF2D1.Visible = False
            Else

                LblF2D1.Text = VetorDias(1)
                LblF2D1.Visible = True
                BtnF2D1.Visible = True
            End If

            If VetorDias(2) = "" Then

                LblF2D2.Visible = False
                BtnF2D2.Visible = False
            Else

                LblF2D2.Text = VetorDias(2)
                LblF2D2.Visible = True
                BtnF2D2.Visible = True
            End If

            If VetorDias(3) = "" Then

                LblF2D3.Visible = False
                BtnF2D3.Visible = False
            Else

                LblF2D3.Text = VetorDias(3)
                LblF2D3.Visible = True
                BtnF2D3.Visible = True
            End If

            If VetorDias(4) = "" Then

                LblF2D4.Visible = False
                BtnF2D4.Visible = False
            Else

                LblF2D4.Text = VetorDias(4)
                LblF2D4.Visible = True
                BtnF2D4.Visible = True
            End If

            If VetorDias(5) = "" Then

                LblF2D5.Visible = False
                BtnF2D5.Visible = False
            Else

                LblF2D5.Text = VetorDias(5)
                LblF2D5.Visible = True
                BtnF2D5.Visible = True
            End If

            ' Cells 6 to 27 always hold a day, so their visibility is never changed here. Cell 6
            ' holds day 8 minus PrimeiroDiaSemana, which is at least 1. Cell 27 holds at most day
            ' 28, and every month has at least 28 days.
            LblF2D6.Text = VetorDias(6)
            LblF2D7.Text = VetorDias(7)
            LblF2D8.Text = VetorDias(8)
            LblF2D9.Text = VetorDias(9)
            LblF2D10.Text = VetorDias(10)
            LblF2D11.Text = VetorDias(11)
            LblF2D12.Text = VetorDias(12)
            LblF2D13.Text = VetorDias(13)
            LblF2D14.Text = VetorDias(14)
            LblF2D15.Text = VetorDias(15)
            LblF2D16.Text = VetorDias(16)
            LblF2D17.Text = VetorDias(17)
            LblF2D18.Text = VetorDias(18)
            LblF2D19.Text = VetorDias(19)
            LblF2D20.Text = VetorDias(20)
            LblF2D21.Text = VetorDias(21)
            LblF2D22.Text = VetorDias(22)
            LblF2D23.Text = VetorDias(23)
            LblF2D24.Text = VetorDias(24)
            LblF2D25.Text = VetorDias(25)
            LblF2D26.Text = VetorDias(26)
            LblF2D27.Text = VetorDias(27)

            'Linha 4
            If VetorDias(28) = "" Then

                ' From cell 28 on, a cell can fall after the last day. A 28-day month starting on
                ' Sunday fills exactly cells 0 to 27, so rows 4 and 5 are hidden completely.
                LblF2D28.Visible = False
                BtnF2D28.Visible = False
            Else

                LblF2D28.Text = VetorDias(28)
                LblF2D28.Visible = True
                BtnF2D28.Visible = True
            End If

            If VetorDias(29) = "" Then

                LblF2D29.Visible = False
                BtnF2D29.Visible = False
            Else

                LblF2D29.Text = VetorDias(29)
                LblF2D29.Visible = True
                BtnF2D29.Visible = True
            End If

            If VetorDias(30) = "" Then

                LblF2D30.Visible = False
                BtnF2D30.Visible = False
            Else

                LblF2D30.Text = VetorDias(30)
                LblF2D30.Visible = True
                BtnF2D30.Visible = True
            End If

            If VetorDias(31) = "" Then

                LblF2D31.Visible = False
                BtnF2D31.Visible = False
            Else

                LblF2D31.Text = VetorDias(31)
                LblF2D31.Visible = True
                BtnF2D31.Visible = True
            End If

            If VetorDias(32) = "" Then

                LblF2D32.Visible = False
                BtnF2D32.Visible = False
            Else

                LblF2D32.Text = VetorDias(32)
                LblF2D32.Visible = True
                BtnF2D32.Visible = True
            End If

            If VetorDias(33) = "" Then

                LblF2D33.Visible = False
                BtnF2D33.Visible = False
            Else

                LblF2D33.Text = VetorDias(33)
                LblF2D33.Visible = True
                BtnF2D33.Visible = True
            End If

            If VetorDias(34) = "" Then

                LblF2D34.Visible = False
                BtnF2D34.Visible = False
            Else

                LblF2D34.Text = VetorDias(34)
                LblF2D34.Visible = True
                BtnF2D34.Visible = True
            End If

            'Linha 5
            If VetorDias(35) = "" Then

                ' Row 5 is used only when the days run past cell 34. For example, a 31-day month
                ' starting on Friday (6) ends at cell 31 + 6 - 2 = 35.
                LblF2D35.Visible = False
                BtnF2D35.Visible = False
            Else

                LblF2D35.Text = VetorDias(35)
                LblF2D35.Visible = True
                BtnF2D35.Visible = True
            End If

            If VetorDias(36) = "" Then

                LblF2D36.Visible = False
                BtnF2D36.Visible = False
            Else

                LblF2D36.Text = VetorDias(36)
                LblF2D36.Visible = True
                BtnF2D36.Visible = True
            End If

            If VetorDias(37) = "" Then

                LblF2D37.Visible = False
                BtnF2D37.Visible = False
            Else

                LblF2D37.Text = VetorDias(37)
                LblF2D37.Visible = True
                BtnF2D37.Visible = True
            End If

            If VetorDias(38) = "" Then

                LblF2D38.Visible = False
                BtnF2D38.Visible = False
            Else

                LblF2D38.Text = VetorDias(38)
                LblF2D38.Visible = True
                BtnF2D38.Visible = True
            End If

            If VetorDias(39) = "" Then

                LblF2D39.Visible = False
                BtnF2D39.Visible = False
            Else

                LblF2D39.Text = VetorDias(39)
                LblF2D39.Visible = True
                BtnF2D39.Visible = True
            End If

            If VetorDias(40) = "" Then

                LblF2D40.Visible = False
                BtnF2D40.Visible = False
            Else

                LblF2D40.Text = VetorDias(40)
                LblF2D40.Visible = True
                BtnF2D40.Visible = True
            End If

            If VetorDias(41) = "" Then

                LblF2D41.Visible = False
                BtnF2D41.Visible = False
            Else

                LblF2D41.Text = VetorDias(41)
                LblF2D41.Visible = True
                BtnF2D41.Visible = True
            End If

            ' By this point the labels already show the month, and the same texts are returned to
            ' the caller.
            Return VetorDias

        Catch ex As Exception

        End Try

        ' Reached only when the code above threw, so callers receive Nothing instead of an array.
        Return Nothing

    End Function

#End Region

#Region "Imprimir"

    ''' <summary>
    ''' Builds the yearly report from the texts the form's controls currently show. Those controls
    ''' must already be filled before this is called, or the report prints whatever they hold.
    ''' </summary>
    Private Sub ImprimirAno()
        Try

            Dim Report As New RptCronogramaEstatisticaAno
            ' The date and page-number formats come from the resource file, so the report follows
            ' the resource settings rather than the form.
            Report.XrPageInfoDate.Format = My.Resources.Resource.RptDateTimeFormat
            Report.XrPageInfoNumbers.Format = My.Resources.Resource.RptPageNumbers

            ' The year and each month value are taken as display text, not recomputed, so the
            ' report matches the screen exactly.
            Report.XrLblAno.Text = CboF1Ano.Text

            Report.XrLblJan.Text = BtnF1Jan.Text
            Report.XrLblFev.Text = BtnF1Fev.Text
            Report.XrLblMar.Text = BtnF1Mar.Text
            Report.XrLblAbr.Text = BtnF1Abr.Text
            Report.XrLblMai.Text = BtnF1Mai.Text
            Report.XrLblJun.Text = BtnF1Jun.Text
            Report.XrLblJul.Text = BtnF1Jul.Text
            Report.XrLblAgo.Text = BtnF1Ago.Text
            Report.XrLblSet.Text = BtnF1Set.Text
            Report.XrLblOut.Text = BtnF1Out.Text
            Report.XrLblNov.Text = BtnF1Nov.Text
            Report.XrLblDez.Text = BtnF1Dez.Text

            Report.XrLblTotal.Text = LblF1Total.Text

            ' Sets the cursor back to default and processes pending messages before the preview
            ' window opens.
            System.Windows.Forms.Cursor.Current = Cursors.Default
            Application.DoEvents()
            Report.ShowPreview()

        Catch ex As Exception

        End Try
    End Sub

#End Region


End Class
