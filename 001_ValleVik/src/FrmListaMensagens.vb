Public Class FrmListaMensagens
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        Me.Text = "Relatório de Mensagens"
    End Sub

End Class
