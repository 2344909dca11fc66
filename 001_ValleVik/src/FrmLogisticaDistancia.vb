Public Class FrmLogisticaDistancia
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Distância Percorrida"
    End Sub

End Class
