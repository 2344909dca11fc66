Public Class FrmUnidadesConfig
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRuleWindow()

    Public Sub New()
        Me.Text = "Configuração de Unidades"
    End Sub

End Class
