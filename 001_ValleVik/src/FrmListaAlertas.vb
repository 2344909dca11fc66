Public Class FrmListaAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Relatório de Alertas"
    End Sub

End Class
