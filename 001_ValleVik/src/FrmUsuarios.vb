Public Class FrmUsuarios
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Friend WithEvents txtCod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents txtUsr As DevExpress.XtraEditors.TextEdit

    Public Sub New()
        Me.Text = "Usuários"
    End Sub

End Class
