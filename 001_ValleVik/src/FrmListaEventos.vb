Public Class FrmListaEventos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Relatório de Eventos"
    End Sub

End Class
