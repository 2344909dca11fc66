Public Class FrmMotoristas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public MyTab As Integer

    Public Sub GetData(ByVal DriverID As Integer)
    End Sub

    Public Sub New()
        Me.Text = "Motoristas"
    End Sub

End Class
