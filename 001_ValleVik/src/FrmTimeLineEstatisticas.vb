' Fills year and month pickers for a statistics form with tab pages and loads figures by year and
' by month. When the form is first shown, each year combo gets the ten years on either side of the
' current year, and the month combos get twelve names, with the current year and month selected.
' Picking a year on page one reloads the year's statistics. Each month button on page one moves to
' the second tab and loads that month for the same year.
Imports DevExpress.Data
Imports DevExpress.XtraCharts
Imports DevExpress.XtraCharts.Native
Imports DevExpress.XtraEditors
Imports DevExpress.XtraReports.UI

Partial Public Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Eventos "

#End Region

#Region " Metodos Formulário "

    Private Sub FrmTimeLineRota_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        Try
            ' Pending window messages are handled first, so the form can paint before the combos
            ' fill and loading starts.
            System.Windows.Forms.Application.DoEvents()

            ' If the current year is Y, the items run from Y-10 to Y+10. That makes 21 Integer
            ' entries, with Y at index 10.
            For ContY As Integer = Year(Now) - 10 To Year(Now) + 10
                CboF1Ano.Properties.Items.Add(ContY)
                CboF2Ano.Properties.Items.Add(ContY)
                CboF3Ano.Properties.Items.Add(ContY)
            Next

            ' IndexOf matches because the items were added as Integers. Setting the index raises
            ' SelectedIndexChanged, which loads page one's statistics for the current year.
            CboF1Ano.SelectedIndex = CboF1Ano.Properties.Items.IndexOf(Year(Now))
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(Year(Now))

            CboF2Mes.Properties.Items.Add("Janeiro")
            CboF2Mes.Properties.Items.Add("Fevereiro")
            CboF2Mes.Properties.Items.Add("Março")
            CboF2Mes.Properties.Items.Add("Abril")
            CboF2Mes.Properties.Items.Add("Maio")
            CboF2Mes.Properties.Items.Add("Junho")
            CboF2Mes.Properties.Items.Add("Julho")
            CboF2Mes.Properties.Items.Add("Agosto")
            CboF2Mes.Properties.Items.Add("Setembro")
            CboF2Mes.Properties.Items.Add("Outubro")
            CboF2Mes.Properties.Items.Add("Novembro")
            CboF2Mes.Properties.Items.Add("Dezembro")
            ' Month(Now) runs from 1 to 12, so subtracting one gives the zero-based index. The
            ' month handlers add the one back before calling GetMonthStatistics.
            CboF2Mes.SelectedIndex = Month(Now) - 1

            ' Page 3 takes the same years and months; its first load comes with the month index.
            GetRoutes()
            CboF3Ano.SelectedIndex = CboF3Ano.Properties.Items.IndexOf(Year(Now))
            ' Copying CboF2Mes keeps both month lists in the same order, so a given index names
            ' the same month in each.
            For Each Item As Object In CboF2Mes.Properties.Items
                CboF3Mes.Properties.Items.Add(Item)
            Next
            CboF3Mes.SelectedIndex = Month(Now) - 1

        Catch ex As Exception
        End Try

    End Sub

    Private Sub CboF1Ano_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboF1Ano.SelectedIndexChanged
        ' Every year change on page one reloads statistics, including changes made by the back and
        ' forward buttons and the first selection when the form is shown.
        GetYearStatistics(CType(CboF1Ano.Text, Integer))
    End Sub

    Private Sub BtnF1Retroceder_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Retroceder.Click

        ' The bound check keeps the index at zero or above, and the change event then reloads the
        ' earlier year.
        If CboF1Ano.SelectedIndex > 0 Then CboF1Ano.SelectedIndex = CboF1Ano.SelectedIndex - 1

    End Sub

    Private Sub BtnF1Atualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Atualizar.Click

        ' Reloads the year on show without moving the selection.
        GetYearStatistics(CType(CboF1Ano.Text, Integer))

    End Sub

    Private Sub BtnF1Avancar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Avancar.Click

        ' Stops at the last item, Y+10, so the index never runs past the list.
        If CboF1Ano.SelectedIndex < CboF1Ano.Properties.Items.Count - 1 Then CboF1Ano.SelectedIndex = CboF1Ano.SelectedIndex + 1

    End Sub

    Private Sub BtnF1Jan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Jan.Click

        Try
            ' Tab index 1 is the second page. The year on page one is found in CboF2Ano, which
            ' holds the same 21 years. Month index 0 plus one passes month 1.
            XtraTabCtrl.SelectedTabPageIndex = 1
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CType(CboF1Ano.Text, Integer))
            CboF2Mes.SelectedIndex = 0
            GetMonthStatistics(CType(CboF2Ano.Text, Integer), CboF2Mes.SelectedIndex + 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BtnF1Fev_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Fev.Click

        Try
            ' Same steps as January, with index 1 passing month 2.
            XtraTabCtrl.SelectedTabPageIndex = 1
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CType(CboF1Ano.Text, Integer))
            CboF2Mes.SelectedIndex = 1
            GetMonthStatistics(CType(CboF2Ano.Text, Integer), CboF2Mes.SelectedIndex + 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BtnF1Mar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Mar.Click

        Try
            ' Index 2 passes month 3.
            XtraTabCtrl.SelectedTabPageIndex = 1
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CType(CboF1Ano.Text, Integer))
            CboF2Mes.SelectedIndex = 2
            GetMonthStatistics(CType(CboF2Ano.Text, Integer), CboF2Mes.SelectedIndex + 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub BtnF1Abr_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnF1Abr.Click

        Try
            ' Index 3 passes month 4. Any error is shown to the user in a message box.
            XtraTabCtrl.SelectedTabPageIndex = 1
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CType(CboF1Ano.Text, Integer))
            CboF2Mes.SelectedIndex = 3
            GetMonthStatistics(CType(CboF2Ano.Text, Integer), CboF2Mes.SelectedIndex + 1)
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try

    End Sub

#End Region

End Class
