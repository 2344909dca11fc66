Public Class FrmEventosRegiao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Eventos por Região"
    End Sub

End Class
