Public Class FrmPDR
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public MyTab As Integer

    Public Sub NewReference(ByVal lat As String, ByVal lon As String)
    End Sub

    Public Sub New()
        Me.Text = "Pontos de Referência"
    End Sub

End Class
