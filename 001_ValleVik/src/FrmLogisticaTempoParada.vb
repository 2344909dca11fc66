Public Class FrmLogisticaTempoParada
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Tempo de Parada"
    End Sub

End Class
