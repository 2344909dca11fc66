Public Class FrmVeiculos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public MyTab As Integer
    Public Event ShowAccountWindow()
    Public Event ShowDriver(ByVal DriverID As Integer)

    Public Sub New()
        Me.Text = "Veículos"
    End Sub

End Class
