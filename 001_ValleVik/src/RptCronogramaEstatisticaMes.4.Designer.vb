Partial Class RptCronogramaEstatisticaMes
    Inherits DevExpress.XtraReports.UI.XtraReport

End Class
