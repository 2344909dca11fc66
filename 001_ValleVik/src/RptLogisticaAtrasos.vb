''' <summary>
''' When a group header prints, the class sums Quantity over the DSHelios delay statistics rows that
''' share its Source and keeps the total in s. Each percent label divides its row's Quantity by that
''' total, so a header must print before its labels. The chart is filtered to the same Source, and
''' errors are silently ignored.
''' </summary>
Public Class RptLogisticaAtrasos

    'Reports - Logistica Atrasos

    'Números para percentuais
    Dim s As Integer = 0


    Private Sub GroupHeader1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles GroupHeader1.BeforePrint
        Try
            ' Doubling single quotes keeps a Source such as O'Neil valid in the filter expression
            ' ('O''Neil').
            s = CType(DSHelios.LogisticsScheduleDelaysStatistics.Compute("Sum(Quantity)", String.Format("Source = '{0}'", Convert.ToString(GetCurrentColumnValue("Source")).Replace("'", "''"))), Integer)
        Catch oEX As Exception
        End Try
    End Sub

    Private Sub XrLabelPercent_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrLabelPercent.BeforePrint
        Try
            Dim Qty As Integer = Convert.ToInt32(GetCurrentColumnValue("Quantity"))
            Dim Percent As Double
            If s > 0 Then
                ' For example, Qty 3 and s 12 give 0.25, which displays as "25%".
                Percent = CDbl(Convert.ToString(CDbl(Qty) / CDbl(s)))
            Else
                ' A zero or unset total leaves Percent at 0, so the label shows "0%".
                Percent = s
            End If
            CType(sender, DevExpress.XtraReports.UI.XRLabel).Text = Percent.ToString("0%")
        Catch ex As Exception
        End Try
    End Sub

    Private Sub XrChart1_BeforePrint(sender As Object, e As System.Drawing.Printing.PrintEventArgs) Handles XrChart1.BeforePrint
        Try
            ' This limits the first series to the current group's Source.
            XrChart1.Series(0).DataFilters(0).Value = GetCurrentColumnValue("Source")
        Catch ex As Exception

        End Try
    End Sub
End Class
