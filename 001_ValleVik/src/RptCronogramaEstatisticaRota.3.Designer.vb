Partial Class RptCronogramaEstatisticaRota
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
