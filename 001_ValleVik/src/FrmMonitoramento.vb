Public Class FrmMonitoramento
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRankingWindow(ByVal UnitID As String)
    Public Event ShowTrackingWindow(ByVal UnitID As String)
    Public Event NewReference(ByVal lat As String, ByVal lon As String)

    Public Sub New()
        Me.Text = "Monitoramento"
    End Sub

End Class
