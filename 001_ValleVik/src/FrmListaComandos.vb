Public Class FrmListaComandos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Relatório de Comandos"
    End Sub

End Class
