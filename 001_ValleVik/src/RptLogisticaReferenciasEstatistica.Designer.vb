<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptLogisticaReferenciasEstatistica
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim XrSummary1 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary2 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary3 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary4 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary5 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Dim XrSummary6 As DevExpress.XtraReports.UI.XRSummary = New DevExpress.XtraReports.UI.XRSummary
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellChegPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercChegPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellChegAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercChegAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPartPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercPartPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPartAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercPartAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellCompletado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercCompletado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPendente = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercPendente = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellCancelado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellPercCancelado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel
        Me.XrLabelTitle = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabelPeriodo = New DevExpress.XtraReports.UI.XRLabel
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrPageInfoNumbers = New DevExpress.XtraReports.UI.XRPageInfo
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell27 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell29 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell28 = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand
        Me.DSHelios = New DSHelios
        Me.GroupFooter = New DevExpress.XtraReports.UI.GroupFooterBand
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow
        Me.XrCellSumChegadaPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercChegadaPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumChegadaAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercChegadaAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPartidaPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercPartidaPontual = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPartidaAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercPartidaAtrasado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumCompletado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercCompletado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPendente = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercPendente = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumCancelado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumPercCancelado = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrCellSumTotal = New DevExpress.XtraReports.UI.XRTableCell
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand
        Me.XrLabel3 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel6 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel7 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel8 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel9 = New DevExpress.XtraReports.UI.XRLabel
        Me.XrLabel10 = New DevExpress.XtraReports.UI.XRLabel
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 79.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(10.99997!, 10.99997!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2618.979!, 64.0!)
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell2, Me.XrCellChegPontual, Me.XrCellPercChegPontual, Me.XrCellChegAtrasado, Me.XrCellPercChegAtrasado, Me.XrCellPartPontual, Me.XrCellPercPartPontual, Me.XrCellPartAtrasado, Me.XrCellPercPartAtrasado, Me.XrCellCompletado, Me.XrCellPercCompletado, Me.XrCellPendente, Me.XrCellPercPendente, Me.XrCellCancelado, Me.XrCellPercCancelado, Me.XrCellTotal})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1
        '
        'XrTableCell2
        '
        Me.XrTableCell2.BorderColor = System.Drawing.Color.Silver
        Me.XrTableCell2.Borders = CType(12, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.Reference")})
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.StylePriority.UseBorderColor = False
        Me.XrTableCell2.StylePriority.UseBorders = False
        Me.XrTableCell2.Text = "XrTableCell2"
        Me.XrTableCell2.Weight = 0.7165958965649908
        '
        'XrCellChegPontual
        '
        Me.XrCellChegPontual.BorderColor = System.Drawing.Color.Silver
        Me.XrCellChegPontual.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellChegPontual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.ArrivalOnTime")})
        Me.XrCellChegPontual.Dpi = 254.0!
        Me.XrCellChegPontual.Name = "XrCellChegPontual"
        Me.XrCellChegPontual.StylePriority.UseBorderColor = False
        Me.XrCellChegPontual.StylePriority.UseBorders = False
        Me.XrCellChegPontual.StylePriority.UseTextAlignment = False
        Me.XrCellChegPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellChegPontual.Weight = 0.1930224251430036
        '
        'XrCellPercChegPontual
        '
        Me.XrCellPercChegPontual.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercChegPontual.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercChegPontual.Dpi = 254.0!
        Me.XrCellPercChegPontual.Name = "XrCellPercChegPontual"
        Me.XrCellPercChegPontual.StylePriority.UseBorderColor = False
        Me.XrCellPercChegPontual.StylePriority.UseBorders = False
        Me.XrCellPercChegPontual.StylePriority.UseTextAlignment = False
        Me.XrCellPercChegPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercChegPontual.Weight = 0.1206390343669933
        '
        'XrCellChegAtrasado
        '
        Me.XrCellChegAtrasado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellChegAtrasado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellChegAtrasado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.ArrivalLate")})
        Me.XrCellChegAtrasado.Dpi = 254.0!
        Me.XrCellChegAtrasado.Name = "XrCellChegAtrasado"
        Me.XrCellChegAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellChegAtrasado.StylePriority.UseBorders = False
        Me.XrCellChegAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellChegAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellChegAtrasado.Weight = 0.19302244355106307
        '
        'XrCellPercChegAtrasado
        '
        Me.XrCellPercChegAtrasado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercChegAtrasado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercChegAtrasado.Dpi = 254.0!
        Me.XrCellPercChegAtrasado.Name = "XrCellPercChegAtrasado"
        Me.XrCellPercChegAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellPercChegAtrasado.StylePriority.UseBorders = False
        Me.XrCellPercChegAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellPercChegAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercChegAtrasado.Weight = 0.12063901595894655
        '
        'XrCellPartPontual
        '
        Me.XrCellPartPontual.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPartPontual.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPartPontual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.DepartureOnTime")})
        Me.XrCellPartPontual.Dpi = 254.0!
        Me.XrCellPartPontual.Name = "XrCellPartPontual"
        Me.XrCellPartPontual.StylePriority.UseBorderColor = False
        Me.XrCellPartPontual.StylePriority.UseBorders = False
        Me.XrCellPartPontual.StylePriority.UseTextAlignment = False
        Me.XrCellPartPontual.Text = "XrCellPartPontual"
        Me.XrCellPartPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPartPontual.Weight = 0.19302244355105996
        '
        'XrCellPercPartPontual
        '
        Me.XrCellPercPartPontual.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercPartPontual.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercPartPontual.Dpi = 254.0!
        Me.XrCellPercPartPontual.Name = "XrCellPercPartPontual"
        Me.XrCellPercPartPontual.StylePriority.UseBorderColor = False
        Me.XrCellPercPartPontual.StylePriority.UseBorders = False
        Me.XrCellPercPartPontual.StylePriority.UseTextAlignment = False
        Me.XrCellPercPartPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercPartPontual.Weight = 0.12063901595894344
        '
        'XrCellPartAtrasado
        '
        Me.XrCellPartAtrasado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPartAtrasado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPartAtrasado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.DepartureLate")})
        Me.XrCellPartAtrasado.Dpi = 254.0!
        Me.XrCellPartAtrasado.Name = "XrCellPartAtrasado"
        Me.XrCellPartAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellPartAtrasado.StylePriority.UseBorders = False
        Me.XrCellPartAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellPartAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPartAtrasado.Weight = 0.19302240673495397
        '
        'XrCellPercPartAtrasado
        '
        Me.XrCellPercPartAtrasado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercPartAtrasado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercPartAtrasado.Dpi = 254.0!
        Me.XrCellPercPartAtrasado.Name = "XrCellPercPartAtrasado"
        Me.XrCellPercPartAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellPercPartAtrasado.StylePriority.UseBorders = False
        Me.XrCellPercPartAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellPercPartAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercPartAtrasado.Weight = 0.1206390527750495
        '
        'XrCellCompletado
        '
        Me.XrCellCompletado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellCompletado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellCompletado.Dpi = 254.0!
        Me.XrCellCompletado.Name = "XrCellCompletado"
        Me.XrCellCompletado.StylePriority.UseBorderColor = False
        Me.XrCellCompletado.StylePriority.UseBorders = False
        Me.XrCellCompletado.StylePriority.UseTextAlignment = False
        Me.XrCellCompletado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellCompletado.Weight = 0.19302242714453072
        '
        'XrCellPercCompletado
        '
        Me.XrCellPercCompletado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercCompletado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercCompletado.Dpi = 254.0!
        Me.XrCellPercCompletado.Name = "XrCellPercCompletado"
        Me.XrCellPercCompletado.StylePriority.UseBorderColor = False
        Me.XrCellPercCompletado.StylePriority.UseBorders = False
        Me.XrCellPercCompletado.StylePriority.UseTextAlignment = False
        Me.XrCellPercCompletado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercCompletado.Weight = 0.12063901749755757
        '
        'XrCellPendente
        '
        Me.XrCellPendente.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPendente.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPendente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.Pending")})
        Me.XrCellPendente.Dpi = 254.0!
        Me.XrCellPendente.Name = "XrCellPendente"
        Me.XrCellPendente.StylePriority.UseBorderColor = False
        Me.XrCellPendente.StylePriority.UseBorders = False
        Me.XrCellPendente.StylePriority.UseTextAlignment = False
        Me.XrCellPendente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPendente.Weight = 0.1930224257252621
        '
        'XrCellPercPendente
        '
        Me.XrCellPercPendente.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercPendente.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercPendente.Dpi = 254.0!
        Me.XrCellPercPendente.Name = "XrCellPercPendente"
        Me.XrCellPercPendente.StylePriority.UseBorderColor = False
        Me.XrCellPercPendente.StylePriority.UseBorders = False
        Me.XrCellPercPendente.StylePriority.UseTextAlignment = False
        Me.XrCellPercPendente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercPendente.Weight = 0.12063901749755751
        '
        'XrCellCancelado
        '
        Me.XrCellCancelado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellCancelado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellCancelado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.Cancelled")})
        Me.XrCellCancelado.Dpi = 254.0!
        Me.XrCellCancelado.Name = "XrCellCancelado"
        Me.XrCellCancelado.StylePriority.UseBorderColor = False
        Me.XrCellCancelado.StylePriority.UseBorders = False
        Me.XrCellCancelado.StylePriority.UseTextAlignment = False
        Me.XrCellCancelado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellCancelado.Weight = 0.1930224271445308
        '
        'XrCellPercCancelado
        '
        Me.XrCellPercCancelado.BorderColor = System.Drawing.Color.Silver
        Me.XrCellPercCancelado.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellPercCancelado.Dpi = 254.0!
        Me.XrCellPercCancelado.Name = "XrCellPercCancelado"
        Me.XrCellPercCancelado.StylePriority.UseBorderColor = False
        Me.XrCellPercCancelado.StylePriority.UseBorders = False
        Me.XrCellPercCancelado.StylePriority.UseTextAlignment = False
        Me.XrCellPercCancelado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellPercCancelado.Weight = 0.12063901555570317
        '
        'XrCellTotal
        '
        Me.XrCellTotal.BorderColor = System.Drawing.Color.Silver
        Me.XrCellTotal.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellTotal.Dpi = 254.0!
        Me.XrCellTotal.Name = "XrCellTotal"
        Me.XrCellTotal.StylePriority.UseBorderColor = False
        Me.XrCellTotal.StylePriority.UseBorders = False
        Me.XrCellTotal.StylePriority.UseTextAlignment = False
        Me.XrCellTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellTotal.Weight = 0.2472847309681706
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrTable1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 307.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.BackColor = System.Drawing.Color.Empty
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
                    Or DevExpress.XtraPrinting.BorderSide.Right) _
                    Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTitle, Me.XrLabel1, Me.XrLabelPeriodo, Me.XrPageInfoDate, Me.XrPageInfoNumbers})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 5.000018!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(2624.979!, 143.0!)
        Me.XrPanel1.StylePriority.UseBackColor = False
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UseBorderWidth = False
        '
        'XrLabelTitle
        '
        Me.XrLabelTitle.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelTitle.Dpi = 254.0!
        Me.XrLabelTitle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelTitle.LocationFloat = New DevExpress.Utils.PointFloat(21.0!, 11.0!)
        Me.XrLabelTitle.Name = "XrLabelTitle"
        Me.XrLabelTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelTitle.SizeF = New System.Drawing.SizeF(1175.0!, 64.0!)
        Me.XrLabelTitle.StylePriority.UseBorders = False
        Me.XrLabelTitle.StylePriority.UseFont = False
        Me.XrLabelTitle.StylePriority.UseTextAlignment = False
        Me.XrLabelTitle.Text = "XrLabelTitle"
        Me.XrLabelTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(21.0!, 79.0!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(191.0!, 48.0!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Período:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelPeriodo
        '
        Me.XrLabelPeriodo.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrLabelPeriodo.Dpi = 254.0!
        Me.XrLabelPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelPeriodo.LocationFloat = New DevExpress.Utils.PointFloat(222.0!, 79.00004!)
        Me.XrLabelPeriodo.Name = "XrLabelPeriodo"
        Me.XrLabelPeriodo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelPeriodo.SizeF = New System.Drawing.SizeF(974.0!, 47.99998!)
        Me.XrLabelPeriodo.StylePriority.UseBorders = False
        Me.XrLabelPeriodo.StylePriority.UseFont = False
        Me.XrLabelPeriodo.StylePriority.UseTextAlignment = False
        Me.XrLabelPeriodo.Text = "XrLabelPeriodo"
        Me.XrLabelPeriodo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(2128.979!, 10.99997!)
        Me.XrPageInfoDate.Name = "XrPageInfoDate"
        Me.XrPageInfoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoDate.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfoDate.SizeF = New System.Drawing.SizeF(471.0!, 42.0!)
        Me.XrPageInfoDate.StylePriority.UseBorders = False
        Me.XrPageInfoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfoNumbers
        '
        Me.XrPageInfoNumbers.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.XrPageInfoNumbers.Dpi = 254.0!
        Me.XrPageInfoNumbers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoNumbers.LocationFloat = New DevExpress.Utils.PointFloat(2128.979!, 53.0!)
        Me.XrPageInfoNumbers.Name = "XrPageInfoNumbers"
        Me.XrPageInfoNumbers.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoNumbers.SizeF = New System.Drawing.SizeF(471.0!, 45.0!)
        Me.XrPageInfoNumbers.StylePriority.UseBorders = False
        Me.XrPageInfoNumbers.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 190.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1, Me.XrTableRow2})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2624.979!, 105.0!)
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell7, Me.XrTableCell9, Me.XrTableCell18, Me.XrTableCell17, Me.XrTableCell14, Me.XrTableCell15})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.StylePriority.UseBorders = False
        Me.XrTableCell1.StylePriority.UseTextAlignment = False
        Me.XrTableCell1.Text = " Ponto de Referência"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.BottomLeft
        Me.XrTableCell1.Weight = 0.8086082868998181
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.StylePriority.UseTextAlignment = False
        Me.XrTableCell7.Text = "Chegada"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell7.Weight = 0.7007937018349581
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.StylePriority.UseBorders = False
        Me.XrTableCell9.StylePriority.UseTextAlignment = False
        Me.XrTableCell9.Text = "Partida"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell9.Weight = 0.7007935220347863
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.StylePriority.UseTextAlignment = False
        Me.XrTableCell18.Text = "Completado (5)"
        Me.XrTableCell18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell18.Weight = 0.35039699859948714
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.StylePriority.UseBorders = False
        Me.XrTableCell17.StylePriority.UseTextAlignment = False
        Me.XrTableCell17.Text = "Pendente (6)"
        Me.XrTableCell17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell17.Weight = 0.3503966695760149
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.StylePriority.UseTextAlignment = False
        Me.XrTableCell14.Text = "Cancelado (7)"
        Me.XrTableCell14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell14.Weight = 0.35039683113410325
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Borders = CType(7, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseBorders = False
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Total (8)"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell15.Weight = 0.276246067877877
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell22, Me.XrTableCell8, Me.XrTableCell23, Me.XrTableCell6, Me.XrTableCell24, Me.XrTableCell10, Me.XrTableCell25, Me.XrTableCell21, Me.XrTableCell19, Me.XrTableCell27, Me.XrTableCell29, Me.XrTableCell3, Me.XrTableCell28, Me.XrTableCell16})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.StylePriority.UseBorders = False
        Me.XrTableCell4.Weight = 1.2256999251805347
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.StylePriority.UseBorders = False
        Me.XrTableCell5.StylePriority.UseFont = False
        Me.XrTableCell5.StylePriority.UseTextAlignment = False
        Me.XrTableCell5.Text = "Pontual (1)"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.3268532209840974
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.StylePriority.UseFont = False
        Me.XrTableCell22.StylePriority.UseTextAlignment = False
        Me.XrTableCell22.Text = "%"
        Me.XrTableCell22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell22.Weight = 0.20428328514288252
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.StylePriority.UseBorders = False
        Me.XrTableCell8.StylePriority.UseFont = False
        Me.XrTableCell8.StylePriority.UseTextAlignment = False
        Me.XrTableCell8.Text = "Atrasado (2)"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell8.Weight = 0.32685334792671006
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseBorders = False
        Me.XrTableCell23.StylePriority.UseFont = False
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "%"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell23.Weight = 0.204283244153465
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.StylePriority.UseFont = False
        Me.XrTableCell6.StylePriority.UseTextAlignment = False
        Me.XrTableCell6.Text = "Pontual (3)"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 0.32685291139988526
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseBorders = False
        Me.XrTableCell24.StylePriority.UseFont = False
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "%"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell24.Weight = 0.20428379793169293
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.StylePriority.UseBorders = False
        Me.XrTableCell10.StylePriority.UseFont = False
        Me.XrTableCell10.StylePriority.UseTextAlignment = False
        Me.XrTableCell10.Text = "Atrasado (4)"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell10.Weight = 0.3268524382677158
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.StylePriority.UseBorders = False
        Me.XrTableCell25.StylePriority.UseFont = False
        Me.XrTableCell25.StylePriority.UseTextAlignment = False
        Me.XrTableCell25.Text = "%"
        Me.XrTableCell25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell25.Weight = 0.20428278805746158
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.32685426832034836
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.StylePriority.UseFont = False
        Me.XrTableCell19.StylePriority.UseTextAlignment = False
        Me.XrTableCell19.Text = "%"
        Me.XrTableCell19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell19.Weight = 0.20428297737508938
        '
        'XrTableCell27
        '
        Me.XrTableCell27.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell27.Dpi = 254.0!
        Me.XrTableCell27.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell27.Name = "XrTableCell27"
        Me.XrTableCell27.StylePriority.UseBorders = False
        Me.XrTableCell27.StylePriority.UseFont = False
        Me.XrTableCell27.StylePriority.UseTextAlignment = False
        Me.XrTableCell27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell27.Weight = 0.3268532653246652
        '
        'XrTableCell29
        '
        Me.XrTableCell29.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell29.Dpi = 254.0!
        Me.XrTableCell29.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell29.Name = "XrTableCell29"
        Me.XrTableCell29.StylePriority.UseBorders = False
        Me.XrTableCell29.StylePriority.UseFont = False
        Me.XrTableCell29.StylePriority.UseTextAlignment = False
        Me.XrTableCell29.Text = "%"
        Me.XrTableCell29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell29.Weight = 0.20428311460801907
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.StylePriority.UseBorders = False
        Me.XrTableCell3.Weight = 0.32685327075793125
        '
        'XrTableCell28
        '
        Me.XrTableCell28.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell28.Dpi = 254.0!
        Me.XrTableCell28.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell28.Name = "XrTableCell28"
        Me.XrTableCell28.StylePriority.UseBorders = False
        Me.XrTableCell28.StylePriority.UseFont = False
        Me.XrTableCell28.StylePriority.UseTextAlignment = False
        Me.XrTableCell28.Text = "%"
        Me.XrTableCell28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell28.Weight = 0.20428331226980068
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Borders = CType(13, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseBorders = False
        Me.XrTableCell16.StylePriority.UseFont = False
        Me.XrTableCell16.Weight = 0.4187376246497261
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 76.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GroupFooter
        '
        Me.GroupFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable3, Me.XrLabel2})
        Me.GroupFooter.Dpi = 254.0!
        Me.GroupFooter.HeightF = 130.0!
        Me.GroupFooter.Name = "GroupFooter"
        '
        'XrTable3
        '
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(605.0001!, 37.0!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow4})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(2024.979!, 64.0!)
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellSumChegadaPontual, Me.XrCellSumPercChegadaPontual, Me.XrCellSumChegadaAtrasado, Me.XrCellSumPercChegadaAtrasado, Me.XrCellSumPartidaPontual, Me.XrCellSumPercPartidaPontual, Me.XrCellSumPartidaAtrasado, Me.XrCellSumPercPartidaAtrasado, Me.XrCellSumCompletado, Me.XrCellSumPercCompletado, Me.XrCellSumPendente, Me.XrCellSumPercPendente, Me.XrCellSumCancelado, Me.XrCellSumPercCancelado, Me.XrCellSumTotal})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1
        '
        'XrCellSumChegadaPontual
        '
        Me.XrCellSumChegadaPontual.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumChegadaPontual.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumChegadaPontual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.ArrivalOnTime")})
        Me.XrCellSumChegadaPontual.Dpi = 254.0!
        Me.XrCellSumChegadaPontual.Name = "XrCellSumChegadaPontual"
        Me.XrCellSumChegadaPontual.StylePriority.UseBorderColor = False
        Me.XrCellSumChegadaPontual.StylePriority.UseBorders = False
        Me.XrCellSumChegadaPontual.StylePriority.UseTextAlignment = False
        XrSummary1.IgnoreNullValues = True
        XrSummary1.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumChegadaPontual.Summary = XrSummary1
        Me.XrCellSumChegadaPontual.Text = "XrCellSumChegadaPontual"
        Me.XrCellSumChegadaPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumChegadaPontual.Weight = 0.25477699477240373
        '
        'XrCellSumPercChegadaPontual
        '
        Me.XrCellSumPercChegadaPontual.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercChegadaPontual.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercChegadaPontual.Dpi = 254.0!
        Me.XrCellSumPercChegadaPontual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumPercChegadaPontual.Name = "XrCellSumPercChegadaPontual"
        Me.XrCellSumPercChegadaPontual.StylePriority.UseBorderColor = False
        Me.XrCellSumPercChegadaPontual.StylePriority.UseBorders = False
        Me.XrCellSumPercChegadaPontual.StylePriority.UseFont = False
        Me.XrCellSumPercChegadaPontual.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercChegadaPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercChegadaPontual.Weight = 0.15923572428688731
        '
        'XrCellSumChegadaAtrasado
        '
        Me.XrCellSumChegadaAtrasado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumChegadaAtrasado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumChegadaAtrasado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.ArrivalLate")})
        Me.XrCellSumChegadaAtrasado.Dpi = 254.0!
        Me.XrCellSumChegadaAtrasado.Name = "XrCellSumChegadaAtrasado"
        Me.XrCellSumChegadaAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellSumChegadaAtrasado.StylePriority.UseBorders = False
        Me.XrCellSumChegadaAtrasado.StylePriority.UseTextAlignment = False
        XrSummary2.IgnoreNullValues = True
        XrSummary2.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumChegadaAtrasado.Summary = XrSummary2
        Me.XrCellSumChegadaAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumChegadaAtrasado.Weight = 0.26273849718066744
        '
        'XrCellSumPercChegadaAtrasado
        '
        Me.XrCellSumPercChegadaAtrasado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercChegadaAtrasado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercChegadaAtrasado.Dpi = 254.0!
        Me.XrCellSumPercChegadaAtrasado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumPercChegadaAtrasado.Name = "XrCellSumPercChegadaAtrasado"
        Me.XrCellSumPercChegadaAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellSumPercChegadaAtrasado.StylePriority.UseBorders = False
        Me.XrCellSumPercChegadaAtrasado.StylePriority.UseFont = False
        Me.XrCellSumPercChegadaAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercChegadaAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercChegadaAtrasado.Weight = 0.15127393020220828
        '
        'XrCellSumPartidaPontual
        '
        Me.XrCellSumPartidaPontual.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPartidaPontual.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPartidaPontual.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.DepartureOnTime")})
        Me.XrCellSumPartidaPontual.Dpi = 254.0!
        Me.XrCellSumPartidaPontual.Name = "XrCellSumPartidaPontual"
        Me.XrCellSumPartidaPontual.StylePriority.UseBorderColor = False
        Me.XrCellSumPartidaPontual.StylePriority.UseBorders = False
        Me.XrCellSumPartidaPontual.StylePriority.UseTextAlignment = False
        XrSummary3.IgnoreNullValues = True
        XrSummary3.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumPartidaPontual.Summary = XrSummary3
        Me.XrCellSumPartidaPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPartidaPontual.Weight = 0.25872348358259145
        '
        'XrCellSumPercPartidaPontual
        '
        Me.XrCellSumPercPartidaPontual.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercPartidaPontual.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercPartidaPontual.Dpi = 254.0!
        Me.XrCellSumPercPartidaPontual.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumPercPartidaPontual.Name = "XrCellSumPercPartidaPontual"
        Me.XrCellSumPercPartidaPontual.StylePriority.UseBorderColor = False
        Me.XrCellSumPercPartidaPontual.StylePriority.UseBorders = False
        Me.XrCellSumPercPartidaPontual.StylePriority.UseFont = False
        Me.XrCellSumPercPartidaPontual.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercPartidaPontual.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercPartidaPontual.Weight = 0.15528936482146719
        '
        'XrCellSumPartidaAtrasado
        '
        Me.XrCellSumPartidaAtrasado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPartidaAtrasado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPartidaAtrasado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.DepartureLate")})
        Me.XrCellSumPartidaAtrasado.Dpi = 254.0!
        Me.XrCellSumPartidaAtrasado.Name = "XrCellSumPartidaAtrasado"
        Me.XrCellSumPartidaAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellSumPartidaAtrasado.StylePriority.UseBorders = False
        Me.XrCellSumPartidaAtrasado.StylePriority.UseTextAlignment = False
        XrSummary4.IgnoreNullValues = True
        XrSummary4.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumPartidaAtrasado.Summary = XrSummary4
        Me.XrCellSumPartidaAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPartidaAtrasado.Weight = 0.25477661170120475
        '
        'XrCellSumPercPartidaAtrasado
        '
        Me.XrCellSumPercPartidaAtrasado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercPartidaAtrasado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercPartidaAtrasado.Dpi = 254.0!
        Me.XrCellSumPercPartidaAtrasado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumPercPartidaAtrasado.Name = "XrCellSumPercPartidaAtrasado"
        Me.XrCellSumPercPartidaAtrasado.StylePriority.UseBorderColor = False
        Me.XrCellSumPercPartidaAtrasado.StylePriority.UseBorders = False
        Me.XrCellSumPercPartidaAtrasado.StylePriority.UseFont = False
        Me.XrCellSumPercPartidaAtrasado.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercPartidaAtrasado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercPartidaAtrasado.Weight = 0.1592356274575527
        '
        'XrCellSumCompletado
        '
        Me.XrCellSumCompletado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumCompletado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumCompletado.Dpi = 254.0!
        Me.XrCellSumCompletado.Name = "XrCellSumCompletado"
        Me.XrCellSumCompletado.StylePriority.UseBorderColor = False
        Me.XrCellSumCompletado.StylePriority.UseBorders = False
        Me.XrCellSumCompletado.StylePriority.UseTextAlignment = False
        Me.XrCellSumCompletado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumCompletado.Weight = 0.25477739121314324
        '
        'XrCellSumPercCompletado
        '
        Me.XrCellSumPercCompletado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercCompletado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercCompletado.Dpi = 254.0!
        Me.XrCellSumPercCompletado.Name = "XrCellSumPercCompletado"
        Me.XrCellSumPercCompletado.StylePriority.UseBorderColor = False
        Me.XrCellSumPercCompletado.StylePriority.UseBorders = False
        Me.XrCellSumPercCompletado.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercCompletado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercCompletado.Weight = 0.1592354320900859
        '
        'XrCellSumPendente
        '
        Me.XrCellSumPendente.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPendente.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPendente.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.Pending")})
        Me.XrCellSumPendente.Dpi = 254.0!
        Me.XrCellSumPendente.Name = "XrCellSumPendente"
        Me.XrCellSumPendente.StylePriority.UseBorderColor = False
        Me.XrCellSumPendente.StylePriority.UseBorders = False
        Me.XrCellSumPendente.StylePriority.UseTextAlignment = False
        XrSummary5.IgnoreNullValues = True
        XrSummary5.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumPendente.Summary = XrSummary5
        Me.XrCellSumPendente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPendente.Weight = 0.25477700206777676
        '
        'XrCellSumPercPendente
        '
        Me.XrCellSumPercPendente.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercPendente.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercPendente.Dpi = 254.0!
        Me.XrCellSumPercPendente.Name = "XrCellSumPercPendente"
        Me.XrCellSumPercPendente.StylePriority.UseBorderColor = False
        Me.XrCellSumPercPendente.StylePriority.UseBorders = False
        Me.XrCellSumPercPendente.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercPendente.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercPendente.Weight = 0.1592354319612481
        '
        'XrCellSumCancelado
        '
        Me.XrCellSumCancelado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumCancelado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumCancelado.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "LogisticsScheduleReferencesStatistics.Cancelled")})
        Me.XrCellSumCancelado.Dpi = 254.0!
        Me.XrCellSumCancelado.Name = "XrCellSumCancelado"
        Me.XrCellSumCancelado.StylePriority.UseBorderColor = False
        Me.XrCellSumCancelado.StylePriority.UseBorders = False
        Me.XrCellSumCancelado.StylePriority.UseTextAlignment = False
        XrSummary6.Running = DevExpress.XtraReports.UI.SummaryRunning.Group
        Me.XrCellSumCancelado.Summary = XrSummary6
        Me.XrCellSumCancelado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumCancelado.Weight = 0.25477700245429
        '
        'XrCellSumPercCancelado
        '
        Me.XrCellSumPercCancelado.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumPercCancelado.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumPercCancelado.Dpi = 254.0!
        Me.XrCellSumPercCancelado.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumPercCancelado.Name = "XrCellSumPercCancelado"
        Me.XrCellSumPercCancelado.StylePriority.UseBorderColor = False
        Me.XrCellSumPercCancelado.StylePriority.UseBorders = False
        Me.XrCellSumPercCancelado.StylePriority.UseFont = False
        Me.XrCellSumPercCancelado.StylePriority.UseTextAlignment = False
        Me.XrCellSumPercCancelado.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumPercCancelado.Weight = 0.1592356254031433
        '
        'XrCellSumTotal
        '
        Me.XrCellSumTotal.BorderColor = System.Drawing.Color.Black
        Me.XrCellSumTotal.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrCellSumTotal.Dpi = 254.0!
        Me.XrCellSumTotal.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrCellSumTotal.Name = "XrCellSumTotal"
        Me.XrCellSumTotal.StylePriority.UseBorderColor = False
        Me.XrCellSumTotal.StylePriority.UseBorders = False
        Me.XrCellSumTotal.StylePriority.UseFont = False
        Me.XrCellSumTotal.StylePriority.UseTextAlignment = False
        Me.XrCellSumTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrCellSumTotal.Weight = 0.3263996839542366
        '
        'XrLabel2
        '
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(365.0!, 42.00002!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(206.375!, 58.0!)
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.Text = "Total:"
        '
        'TopMarginBand1
        '
        Me.TopMarginBand1.Dpi = 254.0!
        Me.TopMarginBand1.HeightF = 150.0!
        Me.TopMarginBand1.Name = "TopMarginBand1"
        '
        'BottomMarginBand1
        '
        Me.BottomMarginBand1.Dpi = 254.0!
        Me.BottomMarginBand1.HeightF = 150.0!
        Me.BottomMarginBand1.Name = "BottomMarginBand1"
        '
        'XrLabel3
        '
        Me.XrLabel3.Dpi = 254.0!
        Me.XrLabel3.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel3.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 0!)
        Me.XrLabel3.Name = "XrLabel3"
        Me.XrLabel3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel3.SizeF = New System.Drawing.SizeF(600.0001!, 34.60751!)
        Me.XrLabel3.StylePriority.UseFont = False
        Me.XrLabel3.Text = "(1) Chegada ao ponto antes do horário limite"
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(605.0002!, 0!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(600.0001!, 34.60747!)
        Me.XrLabel4.StylePriority.UseFont = False
        Me.XrLabel4.Text = "(2) Chegada ao ponto após o horário limite"
        '
        'XrLabel5
        '
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(1205.0!, 0!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(600.0001!, 34.60747!)
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.Text = "(3) Saída do ponto antes do horário limite"
        '
        'XrLabel6
        '
        Me.XrLabel6.Dpi = 254.0!
        Me.XrLabel6.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel6.LocationFloat = New DevExpress.Utils.PointFloat(1805.0!, 8.074442E-05!)
        Me.XrLabel6.Name = "XrLabel6"
        Me.XrLabel6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel6.SizeF = New System.Drawing.SizeF(600.0001!, 34.60746!)
        Me.XrLabel6.StylePriority.UseFont = False
        Me.XrLabel6.Text = "(4) Saída do ponto após o horário limite"
        '
        'XrLabel7
        '
        Me.XrLabel7.Dpi = 254.0!
        Me.XrLabel7.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel7.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 34.60754!)
        Me.XrLabel7.Name = "XrLabel7"
        Me.XrLabel7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel7.SizeF = New System.Drawing.SizeF(600.0002!, 34.60746!)
        Me.XrLabel7.StylePriority.UseFont = False
        Me.XrLabel7.Text = "(5) Soma dos pontos atendidos"
        '
        'XrLabel8
        '
        Me.XrLabel8.Dpi = 254.0!
        Me.XrLabel8.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel8.LocationFloat = New DevExpress.Utils.PointFloat(605.0002!, 34.60754!)
        Me.XrLabel8.Name = "XrLabel8"
        Me.XrLabel8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel8.SizeF = New System.Drawing.SizeF(600.0001!, 34.60747!)
        Me.XrLabel8.StylePriority.UseFont = False
        Me.XrLabel8.Text = "(6) Soma dos pontos não atendidos"
        '
        'XrLabel9
        '
        Me.XrLabel9.Dpi = 254.0!
        Me.XrLabel9.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel9.LocationFloat = New DevExpress.Utils.PointFloat(1205.0!, 34.60754!)
        Me.XrLabel9.Name = "XrLabel9"
        Me.XrLabel9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel9.SizeF = New System.Drawing.SizeF(599.9996!, 34.60747!)
        Me.XrLabel9.StylePriority.UseFont = False
        Me.XrLabel9.Text = "(7) Soma dos pontos cancelados"
        '
        'XrLabel10
        '
        Me.XrLabel10.Dpi = 254.0!
        Me.XrLabel10.Font = New System.Drawing.Font("Tahoma", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel10.LocationFloat = New DevExpress.Utils.PointFloat(1805.0!, 34.60754!)
        Me.XrLabel10.Name = "XrLabel10"
        Me.XrLabel10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel10.SizeF = New System.Drawing.SizeF(699.3129!, 34.60754!)
        Me.XrLabel10.StylePriority.UseFont = False
        Me.XrLabel10.Text = "(8) Soma dos pontos completados, pendentes e cancelados"
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLabel3, Me.XrLabel4, Me.XrLabel5, Me.XrLabel6, Me.XrLabel7, Me.XrLabel8, Me.XrLabel9, Me.XrLabel10})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 97.34346!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.ForeColor = System.Drawing.Color.Silver
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 79.79842!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2624.979!, 17.54504!)
        Me.XrLine1.StylePriority.UseForeColor = False
        '
        'RptLogisticaReferenciasEstatistica
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.GroupFooter, Me.TopMarginBand1, Me.BottomMarginBand1, Me.GroupHeader1})
        Me.DataMember = "LogisticsScheduleReferencesStatistics"
        Me.DataSource = Me.DSHelios
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 150, 150)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 5.291667!
        Me.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.Version = "9.3"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents DSHelios As DSHelios
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabelTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelPeriodo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfoDate As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfoNumbers As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellChegPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellChegAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPartPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPartAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents GroupFooter As DevExpress.XtraReports.UI.GroupFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrCellSumChegadaPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumChegadaAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPartidaPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPartidaAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel2 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellCancelado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumCancelado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell27 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercChegPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercChegAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercPartPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercPartAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercCancelado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercChegadaPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercChegadaAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercPartidaAtrasado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercCancelado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercPartidaPontual As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumTotal As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell29 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell28 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellCompletado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercCompletado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPendente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellPercPendente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumCompletado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercCompletado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPendente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrCellSumPercPendente As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLabel3 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel7 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel6 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel5 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel10 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel9 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel8 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
End Class
