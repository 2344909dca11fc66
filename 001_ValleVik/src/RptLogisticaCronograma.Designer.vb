<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RptLogisticaCronograma
    Inherits DevExpress.XtraReports.UI.XtraReport

    'XtraReport overrides Dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the DevExpress Report Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the DevExpress Report Designer
    'It can be modified using the DevExpress Report Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable4 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.DsTimeLine1 = New ValleVik.DSTimeLine()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLabelTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelPeriodo = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfoNumbers = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.DetailReport = New DevExpress.XtraReports.UI.DetailReportBand()
        Me.Detail1 = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrLine3 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine2 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabelDepartureDelayReason = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelRealDepartureTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelFixedDepartureTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelRealStoppedTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelFixedStoppedTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelArrivalDelayReason = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelRealArrivalTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelFixedArrivalTime = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelReference = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabelSequence = New DevExpress.XtraReports.UI.XRLabel()
        Me.GroupHeader1 = New DevExpress.XtraReports.UI.GroupHeaderBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellPDR = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellChegada = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellParado = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellPartida = New DevExpress.XtraReports.UI.XRTableCell()
        Me.ReportFooter = New DevExpress.XtraReports.UI.ReportFooterBand()
        Me.XrTable5 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow8 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCellNItens = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellPendentes = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellCancelados = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTable3 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellCCP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellCCA = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellPCP = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCellPCA = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLine4 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLine5 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsTimeLine1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable4})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 74.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable4
        '
        Me.XrTable4.BorderColor = System.Drawing.Color.DarkGray
        Me.XrTable4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrTable4.BorderWidth = 2.0!
        Me.XrTable4.Dpi = 254.0!
        Me.XrTable4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable4.LocationFloat = New DevExpress.Utils.PointFloat(11.0!, 5.0!)
        Me.XrTable4.Name = "XrTable4"
        Me.XrTable4.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow7})
        Me.XrTable4.SizeF = New System.Drawing.SizeF(2275.0!, 64.0!)
        Me.XrTable4.StylePriority.UseBorderColor = False
        Me.XrTable4.StylePriority.UseBorders = False
        Me.XrTable4.StylePriority.UseBorderWidth = False
        Me.XrTable4.StylePriority.UseFont = False
        Me.XrTable4.StylePriority.UseTextAlignment = False
        Me.XrTable4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell14, Me.XrTableCell18, Me.XrTableCell19, Me.XrTableCell22, Me.XrTableCell20})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 1.0R
        '
        'XrTableCell14
        '
        Me.XrTableCell14.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell14.Dpi = 254.0!
        Me.XrTableCell14.Name = "XrTableCell14"
        Me.XrTableCell14.StylePriority.UseBorders = False
        Me.XrTableCell14.Text = " [Date!dd/MM/yy]"
        Me.XrTableCell14.Weight = 0.34989010989010993R
        '
        'XrTableCell18
        '
        Me.XrTableCell18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell18.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Route")})
        Me.XrTableCell18.Dpi = 254.0!
        Me.XrTableCell18.Name = "XrTableCell18"
        Me.XrTableCell18.StylePriority.UseBorders = False
        Me.XrTableCell18.Text = "XrTableCell18"
        Me.XrTableCell18.Weight = 1.0474725274725274R
        '
        'XrTableCell19
        '
        Me.XrTableCell19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell19.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Unit")})
        Me.XrTableCell19.Dpi = 254.0!
        Me.XrTableCell19.Name = "XrTableCell19"
        Me.XrTableCell19.StylePriority.UseBorders = False
        Me.XrTableCell19.Text = "XrTableCell19"
        Me.XrTableCell19.Weight = 0.8296703296703295R
        '
        'XrTableCell22
        '
        Me.XrTableCell22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell22.Dpi = 254.0!
        Me.XrTableCell22.Name = "XrTableCell22"
        Me.XrTableCell22.StylePriority.UseBorders = False
        Me.XrTableCell22.Text = "[Size] pontos"
        Me.XrTableCell22.Weight = 0.36979060309768974R
        '
        'XrTableCell20
        '
        Me.XrTableCell20.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell20.Dpi = 254.0!
        Me.XrTableCell20.Name = "XrTableCell20"
        Me.XrTableCell20.StylePriority.UseBorders = False
        Me.XrTableCell20.Text = "[Length] m."
        Me.XrTableCell20.Weight = 0.40317642986934327R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell6.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Route")})
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.StylePriority.UseBorders = False
        Me.XrTableCell6.Text = " Rota: [Route]"
        Me.XrTableCell6.Weight = 1.58816120906801R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Borders = CType(((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTableCell7.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Me.DsTimeLine1, "Schedule.Unit")})
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.StylePriority.UseBorders = False
        Me.XrTableCell7.Text = "XrTableCell7"
        Me.XrTableCell7.Weight = 0.7229219143576826R
        '
        'DsTimeLine1
        '
        Me.DsTimeLine1.DataSetName = "DSTimeLine"
        Me.DsTimeLine1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 156.0!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPanel1
        '
        Me.XrPanel1.BackColor = System.Drawing.Color.Empty
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabelTitle, Me.XrLabel1, Me.XrLabelPeriodo, Me.XrPageInfoDate, Me.XrPageInfoNumbers})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 5.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(2757.0!, 143.0!)
        Me.XrPanel1.StylePriority.UseBackColor = False
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UseBorderWidth = False
        '
        'XrLabelTitle
        '
        Me.XrLabelTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelTitle.Dpi = 254.0!
        Me.XrLabelTitle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelTitle.LocationFloat = New DevExpress.Utils.PointFloat(21.0!, 11.0!)
        Me.XrLabelTitle.Name = "XrLabelTitle"
        Me.XrLabelTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelTitle.SizeF = New System.Drawing.SizeF(1180.0!, 64.0!)
        Me.XrLabelTitle.StylePriority.UseBorders = False
        Me.XrLabelTitle.StylePriority.UseFont = False
        Me.XrLabelTitle.StylePriority.UseTextAlignment = False
        Me.XrLabelTitle.Text = "XrLabelTitle"
        Me.XrLabelTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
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
        Me.XrLabelPeriodo.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabelPeriodo.Dpi = 254.0!
        Me.XrLabelPeriodo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelPeriodo.LocationFloat = New DevExpress.Utils.PointFloat(222.0!, 79.0!)
        Me.XrLabelPeriodo.Name = "XrLabelPeriodo"
        Me.XrLabelPeriodo.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelPeriodo.SizeF = New System.Drawing.SizeF(979.0!, 48.0!)
        Me.XrLabelPeriodo.StylePriority.UseBorders = False
        Me.XrLabelPeriodo.StylePriority.UseFont = False
        Me.XrLabelPeriodo.StylePriority.UseTextAlignment = False
        Me.XrLabelPeriodo.Text = "XrLabelPeriodo"
        Me.XrLabelPeriodo.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(2275.0!, 11.0!)
        Me.XrPageInfoDate.Name = "XrPageInfoDate"
        Me.XrPageInfoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoDate.PageInfo = DevExpress.XtraPrinting.PageInfo.DateTime
        Me.XrPageInfoDate.SizeF = New System.Drawing.SizeF(471.0!, 42.0!)
        Me.XrPageInfoDate.StylePriority.UseBorders = False
        Me.XrPageInfoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrPageInfoNumbers
        '
        Me.XrPageInfoNumbers.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfoNumbers.Dpi = 254.0!
        Me.XrPageInfoNumbers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoNumbers.LocationFloat = New DevExpress.Utils.PointFloat(2275.0!, 53.0!)
        Me.XrPageInfoNumbers.Name = "XrPageInfoNumbers"
        Me.XrPageInfoNumbers.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoNumbers.SizeF = New System.Drawing.SizeF(471.0!, 45.0!)
        Me.XrPageInfoNumbers.StylePriority.UseBorders = False
        Me.XrPageInfoNumbers.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 77.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'DetailReport
        '
        Me.DetailReport.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail1, Me.GroupHeader1})
        Me.DetailReport.DataMember = "Schedule.Detalhes"
        Me.DetailReport.DataSource = Me.DsTimeLine1
        Me.DetailReport.Dpi = 254.0!
        Me.DetailReport.Level = 0
        Me.DetailReport.Name = "DetailReport"
        '
        'Detail1
        '
        Me.Detail1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine3, Me.XrLine2, Me.XrLine1, Me.XrLabelDepartureDelayReason, Me.XrLabelRealDepartureTime, Me.XrLabelFixedDepartureTime, Me.XrLabelRealStoppedTime, Me.XrLabelFixedStoppedTime, Me.XrLabelArrivalDelayReason, Me.XrLabelRealArrivalTime, Me.XrLabelFixedArrivalTime, Me.XrLabelReference, Me.XrLabelSequence})
        Me.Detail1.Dpi = 254.0!
        Me.Detail1.HeightF = 66.0!
        Me.Detail1.Name = "Detail1"
        '
        'XrLine3
        '
        Me.XrLine3.BorderColor = System.Drawing.SystemColors.ControlText
        Me.XrLine3.Dpi = 254.0!
        Me.XrLine3.ForeColor = System.Drawing.Color.DimGray
        Me.XrLine3.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine3.LocationFloat = New DevExpress.Utils.PointFloat(799.0!, 0.0!)
        Me.XrLine3.Name = "XrLine3"
        Me.XrLine3.SizeF = New System.Drawing.SizeF(10.0!, 66.0!)
        Me.XrLine3.StylePriority.UseBorderColor = False
        Me.XrLine3.StylePriority.UseForeColor = False
        '
        'XrLine2
        '
        Me.XrLine2.Dpi = 254.0!
        Me.XrLine2.ForeColor = System.Drawing.Color.DimGray
        Me.XrLine2.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine2.LocationFloat = New DevExpress.Utils.PointFloat(1683.0!, 0.0!)
        Me.XrLine2.Name = "XrLine2"
        Me.XrLine2.SizeF = New System.Drawing.SizeF(10.0!, 66.0!)
        Me.XrLine2.StylePriority.UseForeColor = False
        '
        'XrLine1
        '
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.ForeColor = System.Drawing.Color.DimGray
        Me.XrLine1.LineDirection = DevExpress.XtraReports.UI.LineDirection.Vertical
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(1408.0!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(10.0!, 66.0!)
        Me.XrLine1.StylePriority.UseForeColor = False
        '
        'XrLabelDepartureDelayReason
        '
        Me.XrLabelDepartureDelayReason.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.DepartureDelayReason")})
        Me.XrLabelDepartureDelayReason.Dpi = 254.0!
        Me.XrLabelDepartureDelayReason.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelDepartureDelayReason.LocationFloat = New DevExpress.Utils.PointFloat(1968.0!, 11.0!)
        Me.XrLabelDepartureDelayReason.Name = "XrLabelDepartureDelayReason"
        Me.XrLabelDepartureDelayReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelDepartureDelayReason.SizeF = New System.Drawing.SizeF(318.0!, 42.0!)
        Me.XrLabelDepartureDelayReason.StylePriority.UseFont = False
        Me.XrLabelDepartureDelayReason.StylePriority.UseTextAlignment = False
        Me.XrLabelDepartureDelayReason.Text = "XrLabelDepartureDelayReason"
        Me.XrLabelDepartureDelayReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelRealDepartureTime
        '
        Me.XrLabelRealDepartureTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.RealDepartureTime", "{0:HH:mm}")})
        Me.XrLabelRealDepartureTime.Dpi = 254.0!
        Me.XrLabelRealDepartureTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelRealDepartureTime.LocationFloat = New DevExpress.Utils.PointFloat(1836.0!, 11.0!)
        Me.XrLabelRealDepartureTime.Name = "XrLabelRealDepartureTime"
        Me.XrLabelRealDepartureTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelRealDepartureTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelRealDepartureTime.StylePriority.UseFont = False
        Me.XrLabelRealDepartureTime.StylePriority.UseTextAlignment = False
        Me.XrLabelRealDepartureTime.Text = "XrLabelRealDepartureTime"
        Me.XrLabelRealDepartureTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelFixedDepartureTime
        '
        Me.XrLabelFixedDepartureTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.FixedDepartureTime", "{0:HH:mm}")})
        Me.XrLabelFixedDepartureTime.Dpi = 254.0!
        Me.XrLabelFixedDepartureTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelFixedDepartureTime.LocationFloat = New DevExpress.Utils.PointFloat(1704.0!, 11.0!)
        Me.XrLabelFixedDepartureTime.Name = "XrLabelFixedDepartureTime"
        Me.XrLabelFixedDepartureTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelFixedDepartureTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelFixedDepartureTime.StylePriority.UseFont = False
        Me.XrLabelFixedDepartureTime.StylePriority.UseTextAlignment = False
        Me.XrLabelFixedDepartureTime.Text = "XrLabelFixedDepartureTime"
        Me.XrLabelFixedDepartureTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelRealStoppedTime
        '
        Me.XrLabelRealStoppedTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.RealStoppedTime", "{0:HH:mm}")})
        Me.XrLabelRealStoppedTime.Dpi = 254.0!
        Me.XrLabelRealStoppedTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelRealStoppedTime.LocationFloat = New DevExpress.Utils.PointFloat(1556.0!, 11.0!)
        Me.XrLabelRealStoppedTime.Name = "XrLabelRealStoppedTime"
        Me.XrLabelRealStoppedTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelRealStoppedTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelRealStoppedTime.StylePriority.UseFont = False
        Me.XrLabelRealStoppedTime.StylePriority.UseTextAlignment = False
        Me.XrLabelRealStoppedTime.Text = "XrLabelRealStoppedTime"
        Me.XrLabelRealStoppedTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelFixedStoppedTime
        '
        Me.XrLabelFixedStoppedTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.FixedStoppedTime", "{0:HH:mm}")})
        Me.XrLabelFixedStoppedTime.Dpi = 254.0!
        Me.XrLabelFixedStoppedTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelFixedStoppedTime.LocationFloat = New DevExpress.Utils.PointFloat(1429.0!, 11.0!)
        Me.XrLabelFixedStoppedTime.Name = "XrLabelFixedStoppedTime"
        Me.XrLabelFixedStoppedTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelFixedStoppedTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelFixedStoppedTime.StylePriority.UseFont = False
        Me.XrLabelFixedStoppedTime.StylePriority.UseTextAlignment = False
        Me.XrLabelFixedStoppedTime.Text = "XrLabelFixedStoppedTime"
        Me.XrLabelFixedStoppedTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelArrivalDelayReason
        '
        Me.XrLabelArrivalDelayReason.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.ArrivalDelayReason")})
        Me.XrLabelArrivalDelayReason.Dpi = 254.0!
        Me.XrLabelArrivalDelayReason.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelArrivalDelayReason.LocationFloat = New DevExpress.Utils.PointFloat(1064.0!, 11.0!)
        Me.XrLabelArrivalDelayReason.Name = "XrLabelArrivalDelayReason"
        Me.XrLabelArrivalDelayReason.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelArrivalDelayReason.SizeF = New System.Drawing.SizeF(328.0!, 42.0!)
        Me.XrLabelArrivalDelayReason.StylePriority.UseFont = False
        Me.XrLabelArrivalDelayReason.StylePriority.UseTextAlignment = False
        Me.XrLabelArrivalDelayReason.Text = "XrLabelArrivalDelayReason"
        Me.XrLabelArrivalDelayReason.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelRealArrivalTime
        '
        Me.XrLabelRealArrivalTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.RealArrivalTime", "{0:HH:mm}")})
        Me.XrLabelRealArrivalTime.Dpi = 254.0!
        Me.XrLabelRealArrivalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelRealArrivalTime.LocationFloat = New DevExpress.Utils.PointFloat(937.0!, 11.0!)
        Me.XrLabelRealArrivalTime.Name = "XrLabelRealArrivalTime"
        Me.XrLabelRealArrivalTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelRealArrivalTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelRealArrivalTime.StylePriority.UseFont = False
        Me.XrLabelRealArrivalTime.StylePriority.UseTextAlignment = False
        Me.XrLabelRealArrivalTime.Text = "XrLabelRealArrivalTime"
        Me.XrLabelRealArrivalTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelFixedArrivalTime
        '
        Me.XrLabelFixedArrivalTime.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.FixedArrivalTime", "{0:HH:mm}")})
        Me.XrLabelFixedArrivalTime.Dpi = 254.0!
        Me.XrLabelFixedArrivalTime.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelFixedArrivalTime.LocationFloat = New DevExpress.Utils.PointFloat(810.0!, 11.0!)
        Me.XrLabelFixedArrivalTime.Name = "XrLabelFixedArrivalTime"
        Me.XrLabelFixedArrivalTime.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelFixedArrivalTime.SizeF = New System.Drawing.SizeF(120.0!, 42.0!)
        Me.XrLabelFixedArrivalTime.StylePriority.UseFont = False
        Me.XrLabelFixedArrivalTime.StylePriority.UseTextAlignment = False
        Me.XrLabelFixedArrivalTime.Text = "XrLabelFixedArrivalTime"
        Me.XrLabelFixedArrivalTime.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelReference
        '
        Me.XrLabelReference.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.Reference")})
        Me.XrLabelReference.Dpi = 254.0!
        Me.XrLabelReference.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelReference.LocationFloat = New DevExpress.Utils.PointFloat(90.0!, 11.0!)
        Me.XrLabelReference.Name = "XrLabelReference"
        Me.XrLabelReference.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelReference.SizeF = New System.Drawing.SizeF(704.0!, 42.0!)
        Me.XrLabelReference.StylePriority.UseFont = False
        Me.XrLabelReference.StylePriority.UseTextAlignment = False
        Me.XrLabelReference.Text = "XrLabelReference"
        Me.XrLabelReference.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabelSequence
        '
        Me.XrLabelSequence.DataBindings.AddRange(New DevExpress.XtraReports.UI.XRBinding() {New DevExpress.XtraReports.UI.XRBinding("Text", Nothing, "Schedule.Detalhes.Sequence")})
        Me.XrLabelSequence.Dpi = 254.0!
        Me.XrLabelSequence.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabelSequence.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 11.0!)
        Me.XrLabelSequence.Name = "XrLabelSequence"
        Me.XrLabelSequence.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabelSequence.SizeF = New System.Drawing.SizeF(79.0!, 42.0!)
        Me.XrLabelSequence.StylePriority.UseFont = False
        Me.XrLabelSequence.StylePriority.UseTextAlignment = False
        Me.XrLabelSequence.Text = "XrLabelSequence"
        Me.XrLabelSequence.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'GroupHeader1
        '
        Me.GroupHeader1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrTable1})
        Me.GroupHeader1.Dpi = 254.0!
        Me.GroupHeader1.HeightF = 90.0!
        Me.GroupHeader1.Name = "GroupHeader1"
        '
        'XrTable2
        '
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(11.0!, 48.0!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(2270.0!, 42.0!)
        Me.XrTable2.StylePriority.UseFont = False
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Borders = DevExpress.XtraPrinting.BorderSide.Bottom
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell5, Me.XrTableCell1, Me.XrTableCell8, Me.XrTableCell9, Me.XrTableCell2, Me.XrTableCell3, Me.XrTableCell10, Me.XrTableCell4, Me.XrTableCell11, Me.XrTableCell12})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.StylePriority.UseBorders = False
        Me.XrTableRow2.StylePriority.UseFont = False
        Me.XrTableRow2.Weight = 1.0R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Seq"
        Me.XrTableCell5.Weight = 0.092511013215859R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Referência"
        Me.XrTableCell1.Weight = 0.7929515418502204R
        '
        'XrTableCell8
        '
        Me.XrTableCell8.Dpi = 254.0!
        Me.XrTableCell8.Name = "XrTableCell8"
        Me.XrTableCell8.Text = "Prevista"
        Me.XrTableCell8.Weight = 0.1398678414096916R
        '
        'XrTableCell9
        '
        Me.XrTableCell9.Dpi = 254.0!
        Me.XrTableCell9.Name = "XrTableCell9"
        Me.XrTableCell9.Text = "Real"
        Me.XrTableCell9.Weight = 0.13986784140969155R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Motivo"
        Me.XrTableCell2.Weight = 0.3964757709251101R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Prevista"
        Me.XrTableCell3.Weight = 0.1453744493392071R
        '
        'XrTableCell10
        '
        Me.XrTableCell10.Dpi = 254.0!
        Me.XrTableCell10.Name = "XrTableCell10"
        Me.XrTableCell10.Text = "Real"
        Me.XrTableCell10.Weight = 0.16299559471365646R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Prevista"
        Me.XrTableCell4.Weight = 0.14647577092511013R
        '
        'XrTableCell11
        '
        Me.XrTableCell11.Dpi = 254.0!
        Me.XrTableCell11.Name = "XrTableCell11"
        Me.XrTableCell11.Text = "Real"
        Me.XrTableCell11.Weight = 0.14537444933920707R
        '
        'XrTableCell12
        '
        Me.XrTableCell12.Dpi = 254.0!
        Me.XrTableCell12.Name = "XrTableCell12"
        Me.XrTableCell12.Text = "Motivo"
        Me.XrTableCell12.Weight = 0.3381057268722467R
        '
        'XrTable1
        '
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(11.0!, 5.0!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(2270.0!, 42.0!)
        Me.XrTable1.StylePriority.UseFont = False
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellPDR, Me.XrTableCellChegada, Me.XrTableCellParado, Me.XrTableCellPartida})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCellPDR
        '
        Me.XrTableCellPDR.Dpi = 254.0!
        Me.XrTableCellPDR.Name = "XrTableCellPDR"
        Me.XrTableCellPDR.Text = "Ponto de Referência"
        Me.XrTableCellPDR.Weight = 0.8832599118942731R
        '
        'XrTableCellChegada
        '
        Me.XrTableCellChegada.Dpi = 254.0!
        Me.XrTableCellChegada.Name = "XrTableCellChegada"
        Me.XrTableCellChegada.Text = "Chegada"
        Me.XrTableCellChegada.Weight = 0.6784140969162995R
        '
        'XrTableCellParado
        '
        Me.XrTableCellParado.Dpi = 254.0!
        Me.XrTableCellParado.Name = "XrTableCellParado"
        Me.XrTableCellParado.Text = "Parada"
        Me.XrTableCellParado.Weight = 0.30837004405286356R
        '
        'XrTableCellPartida
        '
        Me.XrTableCellPartida.Dpi = 254.0!
        Me.XrTableCellPartida.Name = "XrTableCellPartida"
        Me.XrTableCellPartida.Text = "Partida"
        Me.XrTableCellPartida.Weight = 0.6299559471365639R
        '
        'ReportFooter
        '
        Me.ReportFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable5, Me.XrTable3, Me.XrLine4, Me.XrLine5})
        Me.ReportFooter.Dpi = 254.0!
        Me.ReportFooter.HeightF = 540.0!
        Me.ReportFooter.Name = "ReportFooter"
        '
        'XrTable5
        '
        Me.XrTable5.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable5.BorderWidth = 1.0!
        Me.XrTable5.Dpi = 254.0!
        Me.XrTable5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable5.LocationFloat = New DevExpress.Utils.PointFloat(468.8126!, 332.8125!)
        Me.XrTable5.Name = "XrTable5"
        Me.XrTable5.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow5, Me.XrTableRow8})
        Me.XrTable5.SizeF = New System.Drawing.SizeF(900.0!, 125.5!)
        Me.XrTable5.StylePriority.UseBorders = False
        Me.XrTable5.StylePriority.UseBorderWidth = False
        Me.XrTable5.StylePriority.UseFont = False
        Me.XrTable5.StylePriority.UseTextAlignment = False
        Me.XrTable5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell21, Me.XrTableCell23, Me.XrTableCell24})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 1.0R
        '
        'XrTableCell21
        '
        Me.XrTableCell21.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell21.Dpi = 254.0!
        Me.XrTableCell21.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell21.Name = "XrTableCell21"
        Me.XrTableCell21.StylePriority.UseBorders = False
        Me.XrTableCell21.StylePriority.UseFont = False
        Me.XrTableCell21.StylePriority.UseTextAlignment = False
        Me.XrTableCell21.Text = "Nº de itens"
        Me.XrTableCell21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell21.Weight = 0.8429828652633237R
        '
        'XrTableCell23
        '
        Me.XrTableCell23.Dpi = 254.0!
        Me.XrTableCell23.Name = "XrTableCell23"
        Me.XrTableCell23.StylePriority.UseTextAlignment = False
        Me.XrTableCell23.Text = "Pendentes"
        Me.XrTableCell23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell23.Weight = 0.8429828369932187R
        '
        'XrTableCell24
        '
        Me.XrTableCell24.Dpi = 254.0!
        Me.XrTableCell24.Name = "XrTableCell24"
        Me.XrTableCell24.StylePriority.UseTextAlignment = False
        Me.XrTableCell24.Text = "Cancelados"
        Me.XrTableCell24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell24.Weight = 0.8429828850523968R
        '
        'XrTableRow8
        '
        Me.XrTableRow8.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCellNItens, Me.XrTableCellPendentes, Me.XrTableCellCancelados})
        Me.XrTableRow8.Dpi = 254.0!
        Me.XrTableRow8.Name = "XrTableRow8"
        Me.XrTableRow8.Weight = 1.0R
        '
        'XrTableCellNItens
        '
        Me.XrTableCellNItens.Dpi = 254.0!
        Me.XrTableCellNItens.Name = "XrTableCellNItens"
        Me.XrTableCellNItens.StylePriority.UseTextAlignment = False
        Me.XrTableCellNItens.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellNItens.Weight = 0.8429828652633236R
        '
        'XrTableCellPendentes
        '
        Me.XrTableCellPendentes.Dpi = 254.0!
        Me.XrTableCellPendentes.Name = "XrTableCellPendentes"
        Me.XrTableCellPendentes.StylePriority.UseTextAlignment = False
        Me.XrTableCellPendentes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellPendentes.Weight = 0.8429828369932187R
        '
        'XrTableCellCancelados
        '
        Me.XrTableCellCancelados.Dpi = 254.0!
        Me.XrTableCellCancelados.Name = "XrTableCellCancelados"
        Me.XrTableCellCancelados.StylePriority.UseTextAlignment = False
        Me.XrTableCellCancelados.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellCancelados.Weight = 0.8429828850523969R
        '
        'XrTable3
        '
        Me.XrTable3.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTable3.BorderWidth = 1.0!
        Me.XrTable3.Dpi = 254.0!
        Me.XrTable3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable3.LocationFloat = New DevExpress.Utils.PointFloat(468.8126!, 84.45834!)
        Me.XrTable3.Name = "XrTable3"
        Me.XrTable3.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow6})
        Me.XrTable3.SizeF = New System.Drawing.SizeF(900.0!, 188.25!)
        Me.XrTable3.StylePriority.UseBorders = False
        Me.XrTable3.StylePriority.UseBorderWidth = False
        Me.XrTable3.StylePriority.UseFont = False
        Me.XrTable3.StylePriority.UseTextAlignment = False
        Me.XrTable3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell13, Me.XrTableCell15, Me.XrTableCell16})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 1.0R
        '
        'XrTableCell13
        '
        Me.XrTableCell13.Borders = DevExpress.XtraPrinting.BorderSide.All
        Me.XrTableCell13.Dpi = 254.0!
        Me.XrTableCell13.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTableCell13.Name = "XrTableCell13"
        Me.XrTableCell13.StylePriority.UseBorders = False
        Me.XrTableCell13.StylePriority.UseFont = False
        Me.XrTableCell13.Text = " Estatística"
        Me.XrTableCell13.Weight = 0.8429828652633237R
        '
        'XrTableCell15
        '
        Me.XrTableCell15.Dpi = 254.0!
        Me.XrTableCell15.Name = "XrTableCell15"
        Me.XrTableCell15.StylePriority.UseTextAlignment = False
        Me.XrTableCell15.Text = "Pontual"
        Me.XrTableCell15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell15.Weight = 0.8429828369932187R
        '
        'XrTableCell16
        '
        Me.XrTableCell16.Dpi = 254.0!
        Me.XrTableCell16.Name = "XrTableCell16"
        Me.XrTableCell16.StylePriority.UseTextAlignment = False
        Me.XrTableCell16.Text = "Atrasado"
        Me.XrTableCell16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCell16.Weight = 0.8429828850523968R
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell17, Me.XrTableCellCCP, Me.XrTableCellCCA})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 1.0R
        '
        'XrTableCell17
        '
        Me.XrTableCell17.Dpi = 254.0!
        Me.XrTableCell17.Name = "XrTableCell17"
        Me.XrTableCell17.Text = " Chegada"
        Me.XrTableCell17.Weight = 0.8429828652633237R
        '
        'XrTableCellCCP
        '
        Me.XrTableCellCCP.Dpi = 254.0!
        Me.XrTableCellCCP.Name = "XrTableCellCCP"
        Me.XrTableCellCCP.StylePriority.UseTextAlignment = False
        Me.XrTableCellCCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellCCP.Weight = 0.8429828369932187R
        '
        'XrTableCellCCA
        '
        Me.XrTableCellCCA.Dpi = 254.0!
        Me.XrTableCellCCA.Name = "XrTableCellCCA"
        Me.XrTableCellCCA.StylePriority.UseTextAlignment = False
        Me.XrTableCellCCA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellCCA.Weight = 0.8429828850523969R
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell25, Me.XrTableCellPCP, Me.XrTableCellPCA})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 1.0R
        '
        'XrTableCell25
        '
        Me.XrTableCell25.Dpi = 254.0!
        Me.XrTableCell25.Name = "XrTableCell25"
        Me.XrTableCell25.Text = " Partida"
        Me.XrTableCell25.Weight = 0.8429828652633237R
        '
        'XrTableCellPCP
        '
        Me.XrTableCellPCP.Dpi = 254.0!
        Me.XrTableCellPCP.Name = "XrTableCellPCP"
        Me.XrTableCellPCP.StylePriority.UseTextAlignment = False
        Me.XrTableCellPCP.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellPCP.Weight = 0.8429828369932187R
        '
        'XrTableCellPCA
        '
        Me.XrTableCellPCA.Dpi = 254.0!
        Me.XrTableCellPCA.Name = "XrTableCellPCA"
        Me.XrTableCellPCA.StylePriority.UseTextAlignment = False
        Me.XrTableCellPCA.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        Me.XrTableCellPCA.Weight = 0.8429828850523969R
        '
        'XrLine4
        '
        Me.XrLine4.Dpi = 254.0!
        Me.XrLine4.LineWidth = 3
        Me.XrLine4.LocationFloat = New DevExpress.Utils.PointFloat(5.0!, 11.0!)
        Me.XrLine4.Name = "XrLine4"
        Me.XrLine4.SizeF = New System.Drawing.SizeF(2757.0!, 21.0!)
        '
        'XrLine5
        '
        Me.XrLine5.Dpi = 254.0!
        Me.XrLine5.LineWidth = 3
        Me.XrLine5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 503.8749!)
        Me.XrLine5.Name = "XrLine5"
        Me.XrLine5.SizeF = New System.Drawing.SizeF(2757.0!, 21.0!)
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
        'RptLogisticaCronograma
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.DetailReport, Me.ReportFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.DataMember = "Schedule"
        Me.DataSource = Me.DsTimeLine1
        Me.Dpi = 254.0!
        Me.DrawGrid = False
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(99, 99, 150, 150)
        Me.PageHeight = 2101
        Me.PageWidth = 2969
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 5.291667!
        Me.Version = "9.3"
        CType(Me.XrTable4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsTimeLine1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Friend WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabelTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabel1 As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelPeriodo As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrPageInfoDate As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents XrPageInfoNumbers As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents DsTimeLine1 As DSTimeLine
    Friend WithEvents XrTableCell6 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell7 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents DetailReport As DevExpress.XtraReports.UI.DetailReportBand
    Friend WithEvents Detail1 As DevExpress.XtraReports.UI.DetailBand
    Friend WithEvents XrLabelFixedArrivalTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelReference As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelSequence As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelArrivalDelayReason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelRealArrivalTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelDepartureDelayReason As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelRealDepartureTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelFixedDepartureTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelRealStoppedTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents XrLabelFixedStoppedTime As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents GroupHeader1 As DevExpress.XtraReports.UI.GroupHeaderBand
    Friend WithEvents XrTable1 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow1 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellPDR As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellChegada As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellParado As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellPartida As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine3 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine2 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable2 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow2 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell5 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell1 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell8 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell9 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell2 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell3 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell4 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell10 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell11 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell12 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents ReportFooter As DevExpress.XtraReports.UI.ReportFooterBand
    Friend WithEvents XrTable3 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow3 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell13 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell15 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell16 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow4 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell17 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellCCP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellCCA As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow6 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell25 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellPCP As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellPCA As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrLine4 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine5 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrTable4 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow7 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell14 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell18 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell19 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell22 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell20 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrTable5 As DevExpress.XtraReports.UI.XRTable
    Friend WithEvents XrTableRow5 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCell21 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell23 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCell24 As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableRow8 As DevExpress.XtraReports.UI.XRTableRow
    Friend WithEvents XrTableCellNItens As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellPendentes As DevExpress.XtraReports.UI.XRTableCell
    Friend WithEvents XrTableCellCancelados As DevExpress.XtraReports.UI.XRTableCell

End Class
