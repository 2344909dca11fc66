Public Class FrmTelemetriaPeso
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Pesos de Telemetria"
    End Sub

End Class
