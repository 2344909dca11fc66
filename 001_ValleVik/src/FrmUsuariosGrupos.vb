Public Class FrmUsuariosGrupos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Grupos de Usuários"
    End Sub

End Class
