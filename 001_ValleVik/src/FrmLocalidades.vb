Public Class FrmLocalidades
    Inherits DevExpress.XtraEditors.XtraForm


    Public Sub New()
        Me.Text = "Localidades"
    End Sub

End Class
