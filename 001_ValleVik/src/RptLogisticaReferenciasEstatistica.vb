' Fills the calculated cells of a DevExpress report that counts on-time, late, pending and
' cancelled arrivals and departures. Each cell's BeforePrint handler reads the current row's
' columns, computes a share, and writes it as a whole percentage; Detail_BeforePrint adds the row
' total. GroupFooter_BeforePrint repeats the same arithmetic on the footer's summary results. All
' handlers replace a zero denominator with 1, so an empty category prints "0%" instead of failing.
Imports DevExpress.XtraReports.UI

Public Class RptLogisticaReferenciasEstatistica

    Private Sub XrCellPercChegPontual_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercChegPontual.BeforePrint
        ' If a column value cannot be converted, the catch clears the cell's text so that no
        ' value from an earlier row remains.
        Try
            ' The on-time and late arrivals together are the base for both arrival percentages.
            ' Other statuses are left out, so these two shares add up to about 100%. A DBNull
            ' column makes Convert.ToInt32 throw, which is handled by the catch below.
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate"))
            ' A zero base becomes 1, so a row with no arrivals gives 0/1 = 0 and prints "0%"
            ' instead of NaN.
            Denominador = IIf(Denominador = 0, 1, Denominador)
            ' In VB, "/" on two integers returns a Double, so the fraction is not truncated. For
            ' example, 3 on time and 1 late gives 3/4 = 0.75.
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) / Denominador
            ' The "0%" format multiplies by 100 and rounds to a whole number, so 0.75 prints as
            ' "75%" and 2/3 prints as "67%".
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellPercChegAtrasado_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercChegAtrasado.BeforePrint
        Try
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            ' Uses the same base as the on-time cell, so 3 on time and 1 late gives 1/4 and prints
            ' "25%". Because each share is rounded separately, the pair can add up to 99% or 101%.
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate")) / Denominador
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellPercPartPontual_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercPartPontual.BeforePrint
        Try
            ' Departures use their own base, built only from the two departure columns and
            ' independent of the arrival counts.
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("DepartureOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("DepartureLate"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("DepartureOnTime")) / Denominador
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellPercPartAtrasado_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercPartAtrasado.BeforePrint
        Try
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("DepartureOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("DepartureLate"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("DepartureLate")) / Denominador
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellCompletado_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellCompletado.BeforePrint
        Try
            ' The completed count is the sum of on-time and late arrivals, converted implicitly to
            ' text. This handler also fills XrCellPercCompletado, so that cell's value depends on
            ' this handler running for each row.
            CType(sender, XRTableCell).Text = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate"))
            ' The completion base adds pending and cancelled to the arrivals. For example, 3 + 1 +
            ' 2 + 2 = 8, so 4 completed prints "50%".
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate")) + Convert.ToInt32(Me.GetCurrentColumnValue("Pending")) + Convert.ToInt32(Me.GetCurrentColumnValue("Cancelled"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Dim Percentual As Double = Convert.ToInt32(Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate"))) / Denominador
            XrCellPercCompletado.Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
            ' Both cells are cleared, because a failure can happen after the completed count has
            ' already been written.
            XrCellPercCompletado.Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellPercPendente_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercPendente.BeforePrint
        Try
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate")) + Convert.ToInt32(Me.GetCurrentColumnValue("Pending")) + Convert.ToInt32(Me.GetCurrentColumnValue("Cancelled"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            ' Pending and cancelled shares use the same four-status base as completion. With the
            ' counts 3, 1, 2, 2, pending is 2/8 and prints "25%".
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("Pending")) / Denominador
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub XrCellPercCancelado_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles XrCellPercCancelado.BeforePrint
        Try
            Dim Denominador As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate")) + Convert.ToInt32(Me.GetCurrentColumnValue("Pending")) + Convert.ToInt32(Me.GetCurrentColumnValue("Cancelled"))
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Dim Percentual As Double = Convert.ToInt32(Me.GetCurrentColumnValue("Cancelled")) / Denominador
            CType(sender, XRTableCell).Text = Percentual.ToString("0%")
        Catch ex As Exception
            CType(sender, XRTableCell).Text = String.Empty
        End Try
    End Sub

    Private Sub Detail_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles Detail.BeforePrint
        Try
            ' The row total is the same four-status sum used as the completion base, but without
            ' the zero guard, so an all-zero row prints 0.
            Dim Total As Integer = Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalOnTime")) + Convert.ToInt32(Me.GetCurrentColumnValue("ArrivalLate")) + Convert.ToInt32(Me.GetCurrentColumnValue("Pending")) + Convert.ToInt32(Me.GetCurrentColumnValue("Cancelled"))
            XrCellTotal.Text = Total
        Catch ex As Exception
            XrCellTotal.Text = String.Empty
        End Try
    End Sub

    Private Sub GroupFooter_BeforePrint(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintEventArgs) Handles GroupFooter.BeforePrint
        Try
            Dim Denominador As Integer
            Dim Percentual As Double
            ' The group figures come from the summary cells' computed results, not from the
            ' percentages printed in the rows. Because each share is recomputed from the summed
            ' counts, it is weighted by volume rather than being an average of row percentages.
            Denominador = Convert.ToInt32(XrCellSumChegadaPontual.Summary.GetResult) + Convert.ToInt32(XrCellSumChegadaAtrasado.Summary.GetResult)
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Percentual = Convert.ToInt32(XrCellSumChegadaPontual.Summary.GetResult) / Denominador
            XrCellSumPercChegadaPontual.Text = Percentual.ToString("0%")
            Percentual = Convert.ToInt32(XrCellSumChegadaAtrasado.Summary.GetResult) / Denominador
            XrCellSumPercChegadaAtrasado.Text = Percentual.ToString("0%")
            Denominador = Convert.ToInt32(XrCellSumPartidaPontual.Summary.GetResult) + Convert.ToInt32(XrCellSumPartidaAtrasado.Summary.GetResult)
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Percentual = Convert.ToInt32(XrCellSumPartidaPontual.Summary.GetResult) / Denominador
            XrCellSumPercPartidaPontual.Text = Percentual.ToString("0%")
            Percentual = Convert.ToInt32(XrCellSumPartidaAtrasado.Summary.GetResult) / Denominador
            XrCellSumPercPartidaAtrasado.Text = Percentual.ToString("0%")
            ' The completed sum is written to the cell's Text first. The lines below then parse it
            ' back, so this assignment must stay ahead of them.
            XrCellSumCompletado.Text = Convert.ToInt32(XrCellSumChegadaPontual.Summary.GetResult) + Convert.ToInt32(XrCellSumChegadaAtrasado.Summary.GetResult)
            Denominador = Convert.ToInt32(XrCellSumChegadaPontual.Summary.GetResult) + Convert.ToInt32(XrCellSumChegadaAtrasado.Summary.GetResult) + Convert.ToInt32(XrCellSumPendente.Summary.GetResult) + Convert.ToInt32(XrCellSumCancelado.Summary.GetResult)
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Percentual = Convert.ToInt32(XrCellSumCompletado.Text) / Denominador
            XrCellSumPercCompletado.Text = Percentual.ToString("0%")
            ' This base equals the one built for the completion share, only reassembled from the
            ' completed text. Pending and cancelled shares therefore use the same total as
            ' completion.
            Denominador = Convert.ToInt32(XrCellSumCompletado.Text) + Convert.ToInt32(XrCellSumPendente.Summary.GetResult) + Convert.ToInt32(XrCellSumCancelado.Summary.GetResult)
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Percentual = Convert.ToInt32(XrCellSumPendente.Summary.GetResult) / Denominador
            XrCellSumPercPendente.Text = Percentual.ToString("0%")
            Denominador = Convert.ToInt32(XrCellSumCompletado.Text) + Convert.ToInt32(XrCellSumPendente.Summary.GetResult) + Convert.ToInt32(XrCellSumCancelado.Summary.GetResult)
            Denominador = IIf(Denominador = 0, 1, Denominador)
            Percentual = Convert.ToInt32(XrCellSumCancelado.Summary.GetResult) / Denominador
            XrCellSumPercCancelado.Text = Percentual.ToString("0%")
            ' The group total is left without the zero guard, so an empty group shows 0.
            Denominador = Convert.ToInt32(XrCellSumCompletado.Text) + Convert.ToInt32(XrCellSumPendente.Summary.GetResult) + Convert.ToInt32(XrCellSumCancelado.Summary.GetResult)
            XrCellSumTotal.Text = Denominador
        Catch ex As Exception
        End Try
    End Sub
End Class
