Public Class FrmListaUnidades
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event NewHardware()
    Public Event TransferHardware()
    Public Event SetHardware()
    Public Event Personalizar()

    Public Sub New()
        Me.Text = "Lista de Unidades"
    End Sub

End Class
