Option Infer Off
Option Explicit On

Imports System.Data.OleDb
Imports DevExpress.XtraCharts
Imports DevExpress.XtraEditors

Partial Public Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Filtro Mensal"

    '*
    '* Filtro: Maio
    '* 
    Private Sub BtnF1Mai_Click(sender As Object, e As EventArgs) Handles BtnF1Mai.Click
        ' Order matters here. Setting the year index raises CboF2Ano_SelectedIndexChanged, which
        ' loads with whatever month is still selected. Setting the month index raises
        ' CboF2Mes_SelectedIndexChanged, which loads again. The explicit call below covers the
        ' case where neither index changed, since no event fires then. The year lookup passes an
        ' Integer, so it matches only if the year items are stored as Integer, not as text; with
        ' no match the index becomes -1. Exceptions from the triggered handlers surface here and
        ' the Catch shows their message to the user. Index 4 is May, passed
        ' on as month 5.
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 4

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Junho
    '* 
    Private Sub BtnF1Jun_Click(sender As Object, e As EventArgs) Handles BtnF1Jun.Click
        ' Same steps as May; index 5 is June, passed on as month 6.
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 5

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Julho
    '* 
    Private Sub BtnF1Jul_Click(sender As Object, e As EventArgs) Handles BtnF1Jul.Click
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 6

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Agosto
    '* 
    Private Sub BtnF1Ago_Click(sender As Object, e As EventArgs) Handles BtnF1Ago.Click
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 7

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Setembro
    '* 
    Private Sub BtnF1Set_Click(sender As Object, e As EventArgs) Handles BtnF1Set.Click
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 8

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Outubro
    '* 
    Private Sub BtnF1Out_Click(sender As Object, e As EventArgs) Handles BtnF1Out.Click
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 9

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Novembro
    '* 
    Private Sub BtnF1Nov_Click(sender As Object, e As EventArgs) Handles BtnF1Nov.Click
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 10

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    '*
    '* Filtro: Dezembro
    '* 
    Private Sub BtnF1Dez_Click(sender As Object, e As EventArgs) Handles BtnF1Dez.Click
        ' December is index 11, the last item, so month values always run 1 to 12.
        Try
            '* Muda para o separador com o filtro mensal
            XtraTabCtrl.SelectedTabPageIndex() = 1
            '* Atribui o ano selecionado no filtro anual
            CboF2Ano.SelectedIndex = CboF2Ano.Properties.Items.IndexOf(CInt(CboF1Ano.Text))

            '* Atribui o mês selecionado
            CboF2Mes.SelectedIndex() = 11

            '* Obtém a TimeLine
            GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)

        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Fires for any change of the year index, including the one made by the month buttons in the
    ''' yearly view. There is no Try here, so a year text that is not a number throws to whatever
    ''' changed the index.
    ''' </summary>
    Private Sub CboF2Ano_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboF2Ano.SelectedIndexChanged
        GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)
    End Sub

    ''' <summary>
    ''' The back and forward buttons rely on this handler to reload. Index 0 is January, so
    ''' SelectedIndex + 1 gives months 1 to 12, e.g. index 2 loads month 3.
    ''' </summary>
    Private Sub CboF2Mes_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboF2Mes.SelectedIndexChanged
        GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)
    End Sub

    Private Sub BtnF2Retroceder_Click(sender As Object, e As EventArgs) Handles BtnF2Retroceder.Click
        ' Stops at January and does not step back into the previous year.
        If CboF2Mes.SelectedIndex > 0 Then
            ' Only moves the index; the reload comes from CboF2Mes_SelectedIndexChanged.
            CboF2Mes.SelectedIndex() = CboF2Mes.SelectedIndex - 1
        End If
    End Sub

    Private Sub BtnF2Atualizar_Click(sender As Object, e As EventArgs) Handles BtnF2Atualizar.Click
        ' Explicit reload, because keeping the same year and month raises no SelectedIndexChanged,
        ' so nothing else would refresh the data.
        GetMonthStatistics(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1)
    End Sub

    Private Sub BtnF2Avancar_Click(sender As Object, e As EventArgs) Handles BtnF2Avancar.Click
        ' Stops at the last item in the month list and does not move on to the next year.
        If CboF2Mes.SelectedIndex < CboF2Mes.Properties.Items.Count - 1 Then
            CboF2Mes.SelectedIndex() = CboF2Mes.SelectedIndex + 1
        End If

    End Sub

    Private Sub BtnImprimirAno_Click(sender As Object, e As EventArgs) Handles BtnImprimirAno.Click
        ImprimirAno()
    End Sub

    Private Sub BtnImprimirMes_Click(sender As Object, e As EventArgs) Handles BtnImprimirMes.Click
        ImprimirMes()
    End Sub

    Private Sub BtnImprimirRota_Click(sender As Object, e As EventArgs) Handles BtnImprimirRota.Click
        ImprimirRota()
    End Sub

    ''' <summary>
    ''' Page 3 reloads whenever its year, month or focused route changes, as page 2 does for year and month.
    ''' </summary>
    Private Sub CboF3_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboF3Ano.SelectedIndexChanged, CboF3Mes.SelectedIndexChanged, BtnF3Atualizar.Click
        GetRouteStatistics()
    End Sub

    Private Sub GridViewRoutes_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewRoutes.FocusedRowChanged
        GetRouteStatistics()
    End Sub

    Private Sub BtnF3Retroceder_Click(sender As Object, e As EventArgs) Handles BtnF3Retroceder.Click
        If CboF3Mes.SelectedIndex > 0 Then CboF3Mes.SelectedIndex() = CboF3Mes.SelectedIndex - 1
    End Sub

    Private Sub BtnF3Avancar_Click(sender As Object, e As EventArgs) Handles BtnF3Avancar.Click
        If CboF3Mes.SelectedIndex < CboF3Mes.Properties.Items.Count - 1 Then CboF3Mes.SelectedIndex() = CboF3Mes.SelectedIndex + 1
    End Sub

    '*
    '* BtnF2D0
    '* 
    Private Sub BtnF2D0_Click(sender As Object, e As EventArgs) Handles BtnF2D0.Click
        Try
            ' The day comes from the label's text, not from the button name, e.g. a label showing
            ' "17" opens day 17 of the selected month. A blank or non-numeric label makes CInt
            ' throw, and the empty Catch then skips the event, so such a click does nothing.
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D0.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D1
    '* 
    Private Sub BtnF2D1_Click(sender As Object, e As EventArgs) Handles BtnF2D1.Click
        Try
            ' Same pattern as BtnF2D0. Each button reads only its own label, so the labels must be
            ' filled with the day numbers of the loaded month before these clicks mean the right
            ' day.
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D1.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D2
    '* 
    Private Sub BtnF2D2_Click(sender As Object, e As EventArgs) Handles BtnF2D2.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D2.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D3
    '* 
    Private Sub BtnF2D3_Click(sender As Object, e As EventArgs) Handles BtnF2D3.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D3.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D4
    '* 
    Private Sub BtnF2D4_Click(sender As Object, e As EventArgs) Handles BtnF2D4.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D4.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D5
    '* 
    Private Sub BtnF2D5_Click(sender As Object, e As EventArgs) Handles BtnF2D5.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D5.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D6
    '* 
    Private Sub BtnF2D6_Click(sender As Object, e As EventArgs) Handles BtnF2D6.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D6.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D7
    '* 
    Private Sub BtnF2D7_Click(sender As Object, e As EventArgs) Handles BtnF2D7.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D7.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D8
    '* 
    Private Sub BtnF2D8_Click(sender As Object, e As EventArgs) Handles BtnF2D8.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D8.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D9
    '* 
    Private Sub BtnF2D9_Click(sender As Object, e As EventArgs) Handles BtnF2D9.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D9.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D10
    '* 
    Private Sub BtnF2D10_Click(sender As Object, e As EventArgs) Handles BtnF2D10.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D10.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D11
    '* 
    Private Sub BtnF2D11_Click(sender As Object, e As EventArgs) Handles BtnF2D11.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D11.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D12
    '* 
    Private Sub BtnF2D12_Click(sender As Object, e As EventArgs) Handles BtnF2D12.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D12.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D13
    '* 
    Private Sub BtnF2D13_Click(sender As Object, e As EventArgs) Handles BtnF2D13.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D13.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D14
    '* 
    Private Sub BtnF2D14_Click(sender As Object, e As EventArgs) Handles BtnF2D14.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D14.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D15
    '* 
    Private Sub BtnF2D15_Click(sender As Object, e As EventArgs) Handles BtnF2D15.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D15.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D16
    '* 
    Private Sub BtnF2D16_Click(sender As Object, e As EventArgs) Handles BtnF2D16.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D16.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D17
    '* 
    Private Sub BtnF2D17_Click(sender As Object, e As EventArgs) Handles BtnF2D17.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D17.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D18
    '* 
    Private Sub BtnF2D18_Click(sender As Object, e As EventArgs) Handles BtnF2D18.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D18.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D19
    '* 
    Private Sub BtnF2D19_Click(sender As Object, e As EventArgs) Handles BtnF2D19.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D19.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D20
    '* 
    Private Sub BtnF2D20_Click(sender As Object, e As EventArgs) Handles BtnF2D20.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D20.Text))
        Catch ex As Exception

        End Try
    End Sub


    '*
    '* BtnF2D21
    '* 
    Private Sub BtnF2D21_Click(sender As Object, e As EventArgs) Handles BtnF2D21.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D21.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D22
    '* 
    Private Sub BtnF2D22_Click(sender As Object, e As EventArgs) Handles BtnF2D22.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D22.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D23
    '* 
    Private Sub BtnF2D23_Click(sender As Object, e As EventArgs) Handles BtnF2D23.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D23.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D24
    '* 
    Private Sub BtnF2D24_Click(sender As Object, e As EventArgs) Handles BtnF2D24.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D24.Text))
        Catch ex As Exception

        End Try
    End Sub

    '*
    '* BtnF2D25
    '* 
    Private Sub BtnF2D25_Click(sender As Object, e As EventArgs) Handles BtnF2D25.Click
        Try
            RaiseEvent ShowTimeLine(CInt(CboF2Ano.Text), CboF2Mes.SelectedIndex + 1, CInt(LblF2D25.Text))
        Catch ex As Exception

        End Try
    End Sub

#End Region

End Class
