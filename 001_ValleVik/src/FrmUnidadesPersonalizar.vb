Public Class FrmUnidadesPersonalizar
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Personalização de Unidades"
    End Sub

End Class
