Public Class FrmListaPosicoes
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Relatório de Posições"
    End Sub

End Class
