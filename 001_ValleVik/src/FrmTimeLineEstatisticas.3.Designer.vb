Partial Class FrmTimeLineEstatisticas
    Inherits DevExpress.XtraEditors.XtraForm

End Class
