Public Class FrmReplay
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Sub StartParameters(ByVal UnitID As String, ByVal HasRoute As Boolean, ByVal RouteID As Integer)
    End Sub

    Public Sub New()
        Me.Text = "Replay"
    End Sub

End Class
