''' <summary>
''' Demonstrativo de um ponto de referência: cada parada programada nele no período, com a rota,
''' os horários previstos e realizados de chegada, parada e partida e os motivos de atraso.
''' Preenchido por FrmTimeLineRptWizard com a tabela SchedulesReferenceReport do DSHelios.
''' </summary>
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptLogisticaDemonstrativoReferencia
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLbl1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblPeriodo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfoNumbers = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrLblReferencia = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellDate = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellRoute = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellSequence = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellFixedArrivalTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellRealArrivalTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellArrivalDelayReason = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellFixedStoppedTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellRealStoppedTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellFixedDepartureTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellRealDepartureTime = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellDepartureDelayReason = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblTitle, Me.XrLbl1, Me.XrLblPeriodo, Me.XrPageInfoDate, Me.XrPageInfoNumbers})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 5.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(2760.0!, 143.0!)
        '
        'XrLblTitle
        '
        Me.XrLblTitle.Dpi = 254.0!
        Me.XrLblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblTitle.LocationFloat = New DevExpress.Utils.PointFloat(21.0!, 11.0!)
        Me.XrLblTitle.Name = "XrLblTitle"
        Me.XrLblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblTitle.SizeF = New System.Drawing.SizeF(1175.0!, 64.0!)
        Me.XrLblTitle.Text = "XrLblTitle"
        Me.XrLblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLbl1
        '
        Me.XrLbl1.Dpi = 254.0!
        Me.XrLbl1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLbl1.LocationFloat = New DevExpress.Utils.PointFloat(21.0!, 79.0!)
        Me.XrLbl1.Name = "XrLbl1"
        Me.XrLbl1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLbl1.SizeF = New System.Drawing.SizeF(191.0!, 48.0!)
        Me.XrLbl1.Text = "Período:"
        Me.XrLbl1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLblPeriodo
        '
        Me.XrLblPeriodo.Dpi = 254.0!
        Me.XrLblPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblPeriodo.LocationFloat = New DevExpress.Utils.PointFloat(217.0!, 79.0!)
        Me.XrLblPeriodo.Name = "XrLblPeriodo"
        Me.XrLblPeriodo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblPeriodo.SizeF = New System.Drawing.SizeF(979.0!, 48.0!)
        Me.XrLblPeriodo.Text = "XrLblPeriodo"
        Me.XrLblPeriodo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(2240.0!, 11.0!)
        Me.XrPageInfoDate.Name = "XrPageInfoDate"
        Me.XrPageInfoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoDate.PageInfo = CType(16, DevExpress.XtraPrinting.PageInfo)
        Me.XrPageInfoDate.SizeF = New System.Drawing.SizeF(471.0!, 42.0!)
        Me.XrPageInfoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfoNumbers
        '
        Me.XrPageInfoNumbers.Dpi = 254.0!
        Me.XrPageInfoNumbers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoNumbers.LocationFloat = New DevExpress.Utils.PointFloat(2240.0!, 53.0!)
        Me.XrPageInfoNumbers.Name = "XrPageInfoNumbers"
        Me.XrPageInfoNumbers.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoNumbers.SizeF = New System.Drawing.SizeF(471.0!, 42.0!)
        Me.XrPageInfoNumbers.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLblReferencia
        '
        Me.XrLblReferencia.Dpi = 254.0!
        Me.XrLblReferencia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblReferencia.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 160.0!)
        Me.XrLblReferencia.Name = "XrLblReferencia"
        Me.XrLblReferencia.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblReferencia.SizeF = New System.Drawing.SizeF(2760.0!, 58.0!)
        Me.XrLblReferencia.Text = "XrLblReferencia"
        Me.XrLblReferencia.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell1.Text = "Data"
        Me.XrTableCell1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell1.Weight = 0.8
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell2.Text = "Rota"
        Me.XrTableCell2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell2.Weight = 2.0
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell3.Text = "Seq."
        Me.XrTableCell3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell3.Weight = 0.4
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell4.Text = "Chegada prevista"
        Me.XrTableCell4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell4.Weight = 0.7
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell5.Text = "Chegada real"
        Me.XrTableCell5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell5.Weight = 0.7
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell6.Text = "Motivo do atraso na chegada"
        Me.XrTableCell6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell6.Weight = 1.6
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell7.Text = "Parada prevista"
        Me.XrTableCell7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell7.Weight = 0.7
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell8.Text = "Parada real"
        Me.XrTableCell8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell8.Weight = 0.7
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell9.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell9.Text = "Partida prevista"
        Me.XrTableCell9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell9.Weight = 0.7
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell10.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell10.Text = "Partida real"
        Me.XrTableCell10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell10.Weight = 0.7
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell11.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCell11.Text = "Motivo do atraso na partida"
        Me.XrTableCell11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell11.Weight = 1.6
        '
        'XrTableCellDate
        '
        Me.XrTableCellDate.Dpi = 254.0!
        Me.XrTableCellDate.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellDate.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.[Date]", "{0:dd/MM/yyyy}")})
        Me.XrTableCellDate.Name = "XrTableCellDate"
        Me.XrTableCellDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellDate.Weight = 0.8
        '
        'XrTableCellRoute
        '
        Me.XrTableCellRoute.Dpi = 254.0!
        Me.XrTableCellRoute.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellRoute.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.Route")})
        Me.XrTableCellRoute.Name = "XrTableCellRoute"
        Me.XrTableCellRoute.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellRoute.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCellRoute.Weight = 2.0
        '
        'XrTableCellSequence
        '
        Me.XrTableCellSequence.Dpi = 254.0!
        Me.XrTableCellSequence.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellSequence.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.Sequence")})
        Me.XrTableCellSequence.Name = "XrTableCellSequence"
        Me.XrTableCellSequence.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellSequence.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellSequence.Weight = 0.4
        '
        'XrTableCellFixedArrivalTime
        '
        Me.XrTableCellFixedArrivalTime.Dpi = 254.0!
        Me.XrTableCellFixedArrivalTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellFixedArrivalTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.FixedArrivalTime", "{0:HH:mm}")})
        Me.XrTableCellFixedArrivalTime.Name = "XrTableCellFixedArrivalTime"
        Me.XrTableCellFixedArrivalTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellFixedArrivalTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellFixedArrivalTime.Weight = 0.7
        '
        'XrTableCellRealArrivalTime
        '
        Me.XrTableCellRealArrivalTime.Dpi = 254.0!
        Me.XrTableCellRealArrivalTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellRealArrivalTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.RealArrivalTime", "{0:HH:mm}")})
        Me.XrTableCellRealArrivalTime.Name = "XrTableCellRealArrivalTime"
        Me.XrTableCellRealArrivalTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellRealArrivalTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellRealArrivalTime.Weight = 0.7
        '
        'XrTableCellArrivalDelayReason
        '
        Me.XrTableCellArrivalDelayReason.Dpi = 254.0!
        Me.XrTableCellArrivalDelayReason.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellArrivalDelayReason.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.ArrivalDelayReason")})
        Me.XrTableCellArrivalDelayReason.Name = "XrTableCellArrivalDelayReason"
        Me.XrTableCellArrivalDelayReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellArrivalDelayReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCellArrivalDelayReason.Weight = 1.6
        '
        'XrTableCellFixedStoppedTime
        '
        Me.XrTableCellFixedStoppedTime.Dpi = 254.0!
        Me.XrTableCellFixedStoppedTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellFixedStoppedTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.FixedStoppedTime")})
        Me.XrTableCellFixedStoppedTime.Name = "XrTableCellFixedStoppedTime"
        Me.XrTableCellFixedStoppedTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellFixedStoppedTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellFixedStoppedTime.Weight = 0.7
        '
        'XrTableCellRealStoppedTime
        '
        Me.XrTableCellRealStoppedTime.Dpi = 254.0!
        Me.XrTableCellRealStoppedTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellRealStoppedTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.RealStoppedTime")})
        Me.XrTableCellRealStoppedTime.Name = "XrTableCellRealStoppedTime"
        Me.XrTableCellRealStoppedTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellRealStoppedTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellRealStoppedTime.Weight = 0.7
        '
        'XrTableCellFixedDepartureTime
        '
        Me.XrTableCellFixedDepartureTime.Dpi = 254.0!
        Me.XrTableCellFixedDepartureTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellFixedDepartureTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.FixedDepartureTime", "{0:HH:mm}")})
        Me.XrTableCellFixedDepartureTime.Name = "XrTableCellFixedDepartureTime"
        Me.XrTableCellFixedDepartureTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellFixedDepartureTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellFixedDepartureTime.Weight = 0.7
        '
        'XrTableCellRealDepartureTime
        '
        Me.XrTableCellRealDepartureTime.Dpi = 254.0!
        Me.XrTableCellRealDepartureTime.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellRealDepartureTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.RealDepartureTime", "{0:HH:mm}")})
        Me.XrTableCellRealDepartureTime.Name = "XrTableCellRealDepartureTime"
        Me.XrTableCellRealDepartureTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellRealDepartureTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellRealDepartureTime.Weight = 0.7
        '
        'XrTableCellDepartureDelayReason
        '
        Me.XrTableCellDepartureDelayReason.Dpi = 254.0!
        Me.XrTableCellDepartureDelayReason.Borders = CType(15, DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCellDepartureDelayReason.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "SchedulesReferenceReport.DepartureDelayReason")})
        Me.XrTableCellDepartureDelayReason.Name = "XrTableCellDepartureDelayReason"
        Me.XrTableCellDepartureDelayReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrTableCellDepartureDelayReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        Me.XrTableCellDepartureDelayReason.Weight = 1.6
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5, Me.XrTableCell6, Me.XrTableCell7, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell10, Me.XrTableCell11})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 230.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2760!, 100.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1, Me.XrLblReferencia, Me.XrTable1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 340.0!
        Me.PageHeader.Name = "PageHeader"
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellDate, Me.XrTableCellRoute, Me.XrTableCellSequence, Me.XrTableCellFixedArrivalTime, Me.XrTableCellRealArrivalTime, Me.XrTableCellArrivalDelayReason, Me.XrTableCellFixedStoppedTime, Me.XrTableCellRealStoppedTime, Me.XrTableCellFixedDepartureTime, Me.XrTableCellRealDepartureTime, Me.XrTableCellDepartureDelayReason})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 1
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 0.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2760!, 60.0!)
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 60.0!
        Me.Detail.Name = "Detail"
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 76.0!
        Me.PageFooter.Name = "PageFooter"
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
        'RptLogisticaDemonstrativoReferencia
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.TopMarginBand1, Me.PageHeader, Me.Detail, Me.PageFooter, Me.BottomMarginBand1})
        Me.DataMember = "SchedulesReferenceReport"
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 150, 150)
        Me.PageHeight = 2100
        Me.PageWidth = 2970
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "15.2"
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLbl1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLblPeriodo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfoDate As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfoNumbers As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrLblReferencia As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellDate As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellRoute As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellSequence As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellFixedArrivalTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellRealArrivalTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellArrivalDelayReason As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellFixedStoppedTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellRealStoppedTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellFixedDepartureTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellRealDepartureTime As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellDepartureDelayReason As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
End Class
