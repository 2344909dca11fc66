Public Class FrmAtribMonitoramento
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Atribuições de Monitoramento"
    End Sub

End Class
