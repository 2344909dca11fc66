Public Class FrmMonitoramentoRegiao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRankingWindow(ByVal UnitID As String)
    Public Event ShowTrackingWindow(ByVal UnitID As String)

    Public Sub New()
        Me.Text = "Monitoramento por Região"
    End Sub

End Class
