''' <summary>
''' Lists fuel consumption between two chosen dates in a grid, which can also be print-previewed. On
''' load, both date editors get the extended date-time mask and default to the 24 hours ending now.
''' Clicking the list button reads both dates, passes them to DClass.GetFuelConsumption and binds
''' the returned table to the grid's binding source. Each handler catches and discards exceptions.
''' </summary>
Public Class FrmConsumo

    Event ShowWindowPanel(ByVal value As String)


    Private Sub FrmConsumo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Show()

            Me.DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            Me.DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The start date is one day before now, so at 10:00 the window starts at 10:00 the
            ' previous day.
            Me.DateEdit1.EditValue = DateAdd(DateInterval.Day, -1, Now)
            Me.DateEdit2.EditValue = Now
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnListar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListar.Click
        Listar()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Dim TagBut As String = e.Button.Name

            ' Buttons are matched by Name, so a button with no matching case does nothing.
            Select Case TagBut

                Case tbbSair.Name
                    Close()
                Case tbbImprimir.Name
                    GridControlConsumption.ShowPrintPreview()
            End Select
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Listar()
        Try
            Dim SD As Date
            Dim ED As Date

            Dim FCDT As DSHelios.FuelConsumptionDataTable

            ' CDate throws if an editor is empty, and the grid then keeps its previous rows.
            SD = CDate(Me.DateEdit1.EditValue)
            ED = CDate(Me.DateEdit2.EditValue)

            FCDT = DClass.GetFuelConsumption(SD, ED)
            FuelConsumptionBindingSource.DataSource = FCDT
        Catch ex As Exception
        End Try
    End Sub

End Class
