Public Class FrmLogisticaPercurso
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Análise de Percurso"
    End Sub

End Class
