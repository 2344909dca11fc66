Partial Class RptCronogramaEstatisticaRota
    Inherits DevExpress.XtraReports.UI.XtraReport

    'NOTE: The following procedure is required by the report designer
    'It can be modified using the report designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrTable2 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow2 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr0 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia0 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia3 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia6 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow3 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia7 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr8 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia8 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr9 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia9 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr10 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia10 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr11 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia11 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr12 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia12 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr13 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia13 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow4 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr14 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia14 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr15 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia15 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr16 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr17 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia17 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr18 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia18 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr19 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia19 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr20 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia20 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow5 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr21 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia21 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr22 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia22 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr23 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia23 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr24 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia24 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr25 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia25 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr26 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia26 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr27 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia27 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow6 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr28 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia28 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr29 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia29 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr30 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia30 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr31 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia31 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr32 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia32 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr33 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia33 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr34 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia34 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTableRow7 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrCellVlr35 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia35 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr36 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia36 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr37 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia37 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr38 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia38 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr39 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia39 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr40 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia40 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrCellVlr41 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrLblVlr41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblDia41 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrTable1 = New DevExpress.XtraReports.UI.XRTable()
        Me.XrTableRow1 = New DevExpress.XtraReports.UI.XRTableRow()
        Me.XrTableCell1 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell2 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell7 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell6 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell3 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell4 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrTableCell5 = New DevExpress.XtraReports.UI.XRTableCell()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        Me.XrLblRota = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel2 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblMes = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel1 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLabel5 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblAno = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.XrPageInfoNumbers = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.TopMargin = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMargin = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.XrLabel16 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLblTotal = New DevExpress.XtraReports.UI.XRLabel()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrTable2, Me.XrTable1, Me.XrPanel1})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1820.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrTable2
        '
        Me.XrTable2.BorderColor = System.Drawing.Color.DimGray
        Me.XrTable2.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable2.Dpi = 254.0!
        Me.XrTable2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable2.LocationFloat = New DevExpress.Utils.PointFloat(217.3541!, 522.1225!)
        Me.XrTable2.Name = "XrTable2"
        Me.XrTable2.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow2, Me.XrTableRow3, Me.XrTableRow4, Me.XrTableRow5, Me.XrTableRow6, Me.XrTableRow7})
        Me.XrTable2.SizeF = New System.Drawing.SizeF(1470.0!, 1248.0!)
        Me.XrTable2.StylePriority.UseBorderColor = False
        Me.XrTable2.StylePriority.UseBorders = False
        Me.XrTable2.StylePriority.UseFont = False
        Me.XrTable2.StylePriority.UseTextAlignment = False
        Me.XrTable2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow2
        '
        Me.XrTableRow2.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr0, Me.XrCellVlr1, Me.XrCellVlr2, Me.XrCellVlr3, Me.XrCellVlr4, Me.XrCellVlr5, Me.XrCellVlr6})
        Me.XrTableRow2.Dpi = 254.0!
        Me.XrTableRow2.Name = "XrTableRow2"
        Me.XrTableRow2.Weight = 3.2755905511811023R
        '
        'XrCellVlr0
        '
        Me.XrCellVlr0.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr0, Me.XrLblDia0})
        Me.XrCellVlr0.Dpi = 254.0!
        Me.XrCellVlr0.Name = "XrCellVlr0"
        Me.XrCellVlr0.Weight = 0.82677171361728206R
        '
        'XrLblVlr0
        '
        Me.XrLblVlr0.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr0.Dpi = 254.0!
        Me.XrLblVlr0.LocationFloat = New DevExpress.Utils.PointFloat(2.249802!, 56.31262!)
        Me.XrLblVlr0.Name = "XrLblVlr0"
        Me.XrLblVlr0.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr0.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr0.StylePriority.UseBorders = False
        Me.XrLblVlr0.Text = " "
        '
        'XrLblDia0
        '
        Me.XrLblDia0.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia0.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia0.Dpi = 254.0!
        Me.XrLblDia0.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia0.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia0.Name = "XrLblDia0"
        Me.XrLblDia0.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia0.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia0.StylePriority.UseBorderColor = False
        Me.XrLblDia0.StylePriority.UseBorders = False
        Me.XrLblDia0.StylePriority.UseFont = False
        Me.XrLblDia0.StylePriority.UseTextAlignment = False
        Me.XrLblDia0.Text = " "
        Me.XrLblDia0.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr1
        '
        Me.XrCellVlr1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr1, Me.XrLblDia1})
        Me.XrCellVlr1.Dpi = 254.0!
        Me.XrCellVlr1.Name = "XrCellVlr1"
        Me.XrCellVlr1.Weight = 0.82677161315921642R
        '
        'XrLblVlr1
        '
        Me.XrLblVlr1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr1.Dpi = 254.0!
        Me.XrLblVlr1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr1.Name = "XrLblVlr1"
        Me.XrLblVlr1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr1.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr1.StylePriority.UseBorders = False
        Me.XrLblVlr1.Text = " "
        '
        'XrLblDia1
        '
        Me.XrLblDia1.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia1.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia1.Dpi = 254.0!
        Me.XrLblDia1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia1.Name = "XrLblDia1"
        Me.XrLblDia1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia1.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia1.StylePriority.UseBorderColor = False
        Me.XrLblDia1.StylePriority.UseBorders = False
        Me.XrLblDia1.StylePriority.UseFont = False
        Me.XrLblDia1.StylePriority.UseTextAlignment = False
        Me.XrLblDia1.Text = " "
        Me.XrLblDia1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr2
        '
        Me.XrCellVlr2.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr2, Me.XrLblDia2})
        Me.XrCellVlr2.Dpi = 254.0!
        Me.XrCellVlr2.Name = "XrCellVlr2"
        Me.XrCellVlr2.Weight = 0.82677167323319112R
        '
        'XrLblVlr2
        '
        Me.XrLblVlr2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr2.Dpi = 254.0!
        Me.XrLblVlr2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr2.Name = "XrLblVlr2"
        Me.XrLblVlr2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr2.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr2.StylePriority.UseBorders = False
        Me.XrLblVlr2.Text = " "
        '
        'XrLblDia2
        '
        Me.XrLblDia2.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia2.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia2.Dpi = 254.0!
        Me.XrLblDia2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia2.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia2.Name = "XrLblDia2"
        Me.XrLblDia2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia2.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia2.StylePriority.UseBorderColor = False
        Me.XrLblDia2.StylePriority.UseBorders = False
        Me.XrLblDia2.StylePriority.UseFont = False
        Me.XrLblDia2.StylePriority.UseTextAlignment = False
        Me.XrLblDia2.Text = " "
        Me.XrLblDia2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr3
        '
        Me.XrCellVlr3.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr3, Me.XrLblDia3})
        Me.XrCellVlr3.Dpi = 254.0!
        Me.XrCellVlr3.Name = "XrCellVlr3"
        Me.XrCellVlr3.Weight = 0.82677169244437533R
        '
        'XrLblVlr3
        '
        Me.XrLblVlr3.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr3.Dpi = 254.0!
        Me.XrLblVlr3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr3.Name = "XrLblVlr3"
        Me.XrLblVlr3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr3.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr3.StylePriority.UseBorders = False
        Me.XrLblVlr3.Text = " "
        '
        'XrLblDia3
        '
        Me.XrLblDia3.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia3.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia3.Dpi = 254.0!
        Me.XrLblDia3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia3.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia3.Name = "XrLblDia3"
        Me.XrLblDia3.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia3.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia3.StylePriority.UseBorderColor = False
        Me.XrLblDia3.StylePriority.UseBorders = False
        Me.XrLblDia3.StylePriority.UseFont = False
        Me.XrLblDia3.StylePriority.UseTextAlignment = False
        Me.XrLblDia3.Text = " "
        Me.XrLblDia3.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr4
        '
        Me.XrCellVlr4.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr4, Me.XrLblDia4})
        Me.XrCellVlr4.Dpi = 254.0!
        Me.XrCellVlr4.Name = "XrCellVlr4"
        Me.XrCellVlr4.Weight = 0.8267716956412567R
        '
        'XrLblVlr4
        '
        Me.XrLblVlr4.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr4.Dpi = 254.0!
        Me.XrLblVlr4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr4.Name = "XrLblVlr4"
        Me.XrLblVlr4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr4.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr4.StylePriority.UseBorders = False
        Me.XrLblVlr4.Text = " "
        '
        'XrLblDia4
        '
        Me.XrLblDia4.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia4.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia4.Dpi = 254.0!
        Me.XrLblDia4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia4.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia4.Name = "XrLblDia4"
        Me.XrLblDia4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia4.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia4.StylePriority.UseBorderColor = False
        Me.XrLblDia4.StylePriority.UseBorders = False
        Me.XrLblDia4.StylePriority.UseFont = False
        Me.XrLblDia4.StylePriority.UseTextAlignment = False
        Me.XrLblDia4.Text = " "
        Me.XrLblDia4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr5
        '
        Me.XrCellVlr5.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr5, Me.XrLblDia5})
        Me.XrCellVlr5.Dpi = 254.0!
        Me.XrCellVlr5.Name = "XrCellVlr5"
        Me.XrCellVlr5.Weight = 0.82677167483163218R
        '
        'XrLblVlr5
        '
        Me.XrLblVlr5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr5.Dpi = 254.0!
        Me.XrLblVlr5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr5.Name = "XrLblVlr5"
        Me.XrLblVlr5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr5.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr5.StylePriority.UseBorders = False
        Me.XrLblVlr5.Text = " "
        '
        'XrLblDia5
        '
        Me.XrLblDia5.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia5.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia5.Dpi = 254.0!
        Me.XrLblDia5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia5.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia5.Name = "XrLblDia5"
        Me.XrLblDia5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia5.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia5.StylePriority.UseBorderColor = False
        Me.XrLblDia5.StylePriority.UseBorders = False
        Me.XrLblDia5.StylePriority.UseFont = False
        Me.XrLblDia5.StylePriority.UseTextAlignment = False
        Me.XrLblDia5.Text = " "
        Me.XrLblDia5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr6
        '
        Me.XrCellVlr6.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr6, Me.XrLblDia6})
        Me.XrCellVlr6.Dpi = 254.0!
        Me.XrCellVlr6.Name = "XrCellVlr6"
        Me.XrCellVlr6.Weight = 0.82677172548600898R
        '
        'XrLblVlr6
        '
        Me.XrLblVlr6.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr6.Dpi = 254.0!
        Me.XrLblVlr6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr6.Name = "XrLblVlr6"
        Me.XrLblVlr6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr6.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr6.StylePriority.UseBorders = False
        Me.XrLblVlr6.Text = " "
        '
        'XrLblDia6
        '
        Me.XrLblDia6.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia6.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia6.Dpi = 254.0!
        Me.XrLblDia6.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia6.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia6.Name = "XrLblDia6"
        Me.XrLblDia6.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia6.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia6.StylePriority.UseBorderColor = False
        Me.XrLblDia6.StylePriority.UseBorders = False
        Me.XrLblDia6.StylePriority.UseFont = False
        Me.XrLblDia6.StylePriority.UseTextAlignment = False
        Me.XrLblDia6.Text = " "
        Me.XrLblDia6.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow3
        '
        Me.XrTableRow3.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr7, Me.XrCellVlr8, Me.XrCellVlr9, Me.XrCellVlr10, Me.XrCellVlr11, Me.XrCellVlr12, Me.XrCellVlr13})
        Me.XrTableRow3.Dpi = 254.0!
        Me.XrTableRow3.Name = "XrTableRow3"
        Me.XrTableRow3.Weight = 3.2755905511811023R
        '
        'XrCellVlr7
        '
        Me.XrCellVlr7.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr7, Me.XrLblDia7})
        Me.XrCellVlr7.Dpi = 254.0!
        Me.XrCellVlr7.Name = "XrCellVlr7"
        Me.XrCellVlr7.Text = " "
        Me.XrCellVlr7.Weight = 0.82677171361728206R
        '
        'XrLblVlr7
        '
        Me.XrLblVlr7.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr7.Dpi = 254.0!
        Me.XrLblVlr7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr7.Name = "XrLblVlr7"
        Me.XrLblVlr7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr7.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr7.StylePriority.UseBorders = False
        Me.XrLblVlr7.Text = " "
        '
        'XrLblDia7
        '
        Me.XrLblDia7.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia7.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia7.Dpi = 254.0!
        Me.XrLblDia7.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia7.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia7.Name = "XrLblDia7"
        Me.XrLblDia7.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia7.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia7.StylePriority.UseBorderColor = False
        Me.XrLblDia7.StylePriority.UseBorders = False
        Me.XrLblDia7.StylePriority.UseFont = False
        Me.XrLblDia7.StylePriority.UseTextAlignment = False
        Me.XrLblDia7.Text = " "
        Me.XrLblDia7.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr8
        '
        Me.XrCellVlr8.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr8, Me.XrLblDia8})
        Me.XrCellVlr8.Dpi = 254.0!
        Me.XrCellVlr8.Name = "XrCellVlr8"
        Me.XrCellVlr8.Text = " "
        Me.XrCellVlr8.Weight = 0.82677161315921642R
        '
        'XrLblVlr8
        '
        Me.XrLblVlr8.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr8.Dpi = 254.0!
        Me.XrLblVlr8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr8.Name = "XrLblVlr8"
        Me.XrLblVlr8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr8.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr8.StylePriority.UseBorders = False
        Me.XrLblVlr8.Text = " "
        '
        'XrLblDia8
        '
        Me.XrLblDia8.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia8.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia8.Dpi = 254.0!
        Me.XrLblDia8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia8.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.051758E-05!)
        Me.XrLblDia8.Name = "XrLblDia8"
        Me.XrLblDia8.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia8.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia8.StylePriority.UseBorderColor = False
        Me.XrLblDia8.StylePriority.UseBorders = False
        Me.XrLblDia8.StylePriority.UseFont = False
        Me.XrLblDia8.StylePriority.UseTextAlignment = False
        Me.XrLblDia8.Text = " "
        Me.XrLblDia8.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr9
        '
        Me.XrCellVlr9.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr9, Me.XrLblDia9})
        Me.XrCellVlr9.Dpi = 254.0!
        Me.XrCellVlr9.Name = "XrCellVlr9"
        Me.XrCellVlr9.Text = " "
        Me.XrCellVlr9.Weight = 0.82677167323319112R
        '
        'XrLblVlr9
        '
        Me.XrLblVlr9.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr9.Dpi = 254.0!
        Me.XrLblVlr9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr9.Name = "XrLblVlr9"
        Me.XrLblVlr9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr9.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr9.StylePriority.UseBorders = False
        Me.XrLblVlr9.Text = " "
        '
        'XrLblDia9
        '
        Me.XrLblDia9.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia9.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia9.Dpi = 254.0!
        Me.XrLblDia9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia9.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.051758E-05!)
        Me.XrLblDia9.Name = "XrLblDia9"
        Me.XrLblDia9.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia9.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia9.StylePriority.UseBorderColor = False
        Me.XrLblDia9.StylePriority.UseBorders = False
        Me.XrLblDia9.StylePriority.UseFont = False
        Me.XrLblDia9.StylePriority.UseTextAlignment = False
        Me.XrLblDia9.Text = " "
        Me.XrLblDia9.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr10
        '
        Me.XrCellVlr10.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr10, Me.XrLblDia10})
        Me.XrCellVlr10.Dpi = 254.0!
        Me.XrCellVlr10.Name = "XrCellVlr10"
        Me.XrCellVlr10.Text = " "
        Me.XrCellVlr10.Weight = 0.82677169244437533R
        '
        'XrLblVlr10
        '
        Me.XrLblVlr10.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr10.Dpi = 254.0!
        Me.XrLblVlr10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr10.Name = "XrLblVlr10"
        Me.XrLblVlr10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr10.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr10.StylePriority.UseBorders = False
        Me.XrLblVlr10.Text = " "
        '
        'XrLblDia10
        '
        Me.XrLblDia10.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia10.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia10.Dpi = 254.0!
        Me.XrLblDia10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia10.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.051758E-05!)
        Me.XrLblDia10.Name = "XrLblDia10"
        Me.XrLblDia10.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia10.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia10.StylePriority.UseBorderColor = False
        Me.XrLblDia10.StylePriority.UseBorders = False
        Me.XrLblDia10.StylePriority.UseFont = False
        Me.XrLblDia10.StylePriority.UseTextAlignment = False
        Me.XrLblDia10.Text = " "
        Me.XrLblDia10.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr11
        '
        Me.XrCellVlr11.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr11, Me.XrLblDia11})
        Me.XrCellVlr11.Dpi = 254.0!
        Me.XrCellVlr11.Name = "XrCellVlr11"
        Me.XrCellVlr11.Text = " "
        Me.XrCellVlr11.Weight = 0.8267716956412567R
        '
        'XrLblVlr11
        '
        Me.XrLblVlr11.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr11.Dpi = 254.0!
        Me.XrLblVlr11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr11.Name = "XrLblVlr11"
        Me.XrLblVlr11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr11.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr11.StylePriority.UseBorders = False
        Me.XrLblVlr11.Text = " "
        '
        'XrLblDia11
        '
        Me.XrLblDia11.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia11.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia11.Dpi = 254.0!
        Me.XrLblDia11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia11.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 3.051758E-05!)
        Me.XrLblDia11.Name = "XrLblDia11"
        Me.XrLblDia11.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia11.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia11.StylePriority.UseBorderColor = False
        Me.XrLblDia11.StylePriority.UseBorders = False
        Me.XrLblDia11.StylePriority.UseFont = False
        Me.XrLblDia11.StylePriority.UseTextAlignment = False
        Me.XrLblDia11.Text = " "
        Me.XrLblDia11.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr12
        '
        Me.XrCellVlr12.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr12, Me.XrLblDia12})
        Me.XrCellVlr12.Dpi = 254.0!
        Me.XrCellVlr12.Name = "XrCellVlr12"
        Me.XrCellVlr12.Text = " "
        Me.XrCellVlr12.Weight = 0.82677167483163218R
        '
        'XrLblVlr12
        '
        Me.XrLblVlr12.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr12.Dpi = 254.0!
        Me.XrLblVlr12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr12.Name = "XrLblVlr12"
        Me.XrLblVlr12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr12.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr12.StylePriority.UseBorders = False
        Me.XrLblVlr12.Text = " "
        '
        'XrLblDia12
        '
        Me.XrLblDia12.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia12.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia12.Dpi = 254.0!
        Me.XrLblDia12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia12.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia12.Name = "XrLblDia12"
        Me.XrLblDia12.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia12.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia12.StylePriority.UseBorderColor = False
        Me.XrLblDia12.StylePriority.UseBorders = False
        Me.XrLblDia12.StylePriority.UseFont = False
        Me.XrLblDia12.StylePriority.UseTextAlignment = False
        Me.XrLblDia12.Text = " "
        Me.XrLblDia12.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr13
        '
        Me.XrCellVlr13.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr13, Me.XrLblDia13})
        Me.XrCellVlr13.Dpi = 254.0!
        Me.XrCellVlr13.Name = "XrCellVlr13"
        Me.XrCellVlr13.Text = " "
        Me.XrCellVlr13.Weight = 0.82677172548600898R
        '
        'XrLblVlr13
        '
        Me.XrLblVlr13.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr13.Dpi = 254.0!
        Me.XrLblVlr13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr13.Name = "XrLblVlr13"
        Me.XrLblVlr13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr13.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr13.StylePriority.UseBorders = False
        Me.XrLblVlr13.Text = " "
        '
        'XrLblDia13
        '
        Me.XrLblDia13.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia13.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia13.Dpi = 254.0!
        Me.XrLblDia13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia13.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia13.Name = "XrLblDia13"
        Me.XrLblDia13.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia13.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia13.StylePriority.UseBorderColor = False
        Me.XrLblDia13.StylePriority.UseBorders = False
        Me.XrLblDia13.StylePriority.UseFont = False
        Me.XrLblDia13.StylePriority.UseTextAlignment = False
        Me.XrLblDia13.Text = " "
        Me.XrLblDia13.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow4
        '
        Me.XrTableRow4.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr14, Me.XrCellVlr15, Me.XrCellVlr16, Me.XrCellVlr17, Me.XrCellVlr18, Me.XrCellVlr19, Me.XrCellVlr20})
        Me.XrTableRow4.Dpi = 254.0!
        Me.XrTableRow4.Name = "XrTableRow4"
        Me.XrTableRow4.Weight = 3.2755905511811023R
        '
        'XrCellVlr14
        '
        Me.XrCellVlr14.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr14, Me.XrLblDia14})
        Me.XrCellVlr14.Dpi = 254.0!
        Me.XrCellVlr14.Name = "XrCellVlr14"
        Me.XrCellVlr14.Text = " "
        Me.XrCellVlr14.Weight = 0.82677171361728206R
        '
        'XrLblVlr14
        '
        Me.XrLblVlr14.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr14.Dpi = 254.0!
        Me.XrLblVlr14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr14.Name = "XrLblVlr14"
        Me.XrLblVlr14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr14.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr14.StylePriority.UseBorders = False
        Me.XrLblVlr14.Text = " "
        '
        'XrLblDia14
        '
        Me.XrLblDia14.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia14.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia14.Dpi = 254.0!
        Me.XrLblDia14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia14.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia14.Name = "XrLblDia14"
        Me.XrLblDia14.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia14.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia14.StylePriority.UseBorderColor = False
        Me.XrLblDia14.StylePriority.UseBorders = False
        Me.XrLblDia14.StylePriority.UseFont = False
        Me.XrLblDia14.StylePriority.UseTextAlignment = False
        Me.XrLblDia14.Text = " "
        Me.XrLblDia14.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr15
        '
        Me.XrCellVlr15.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr15, Me.XrLblDia15})
        Me.XrCellVlr15.Dpi = 254.0!
        Me.XrCellVlr15.Name = "XrCellVlr15"
        Me.XrCellVlr15.Text = " "
        Me.XrCellVlr15.Weight = 0.82677161315921642R
        '
        'XrLblVlr15
        '
        Me.XrLblVlr15.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr15.Dpi = 254.0!
        Me.XrLblVlr15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr15.Name = "XrLblVlr15"
        Me.XrLblVlr15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr15.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr15.StylePriority.UseBorders = False
        Me.XrLblVlr15.Text = " "
        '
        'XrLblDia15
        '
        Me.XrLblDia15.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia15.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia15.Dpi = 254.0!
        Me.XrLblDia15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia15.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia15.Name = "XrLblDia15"
        Me.XrLblDia15.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia15.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia15.StylePriority.UseBorderColor = False
        Me.XrLblDia15.StylePriority.UseBorders = False
        Me.XrLblDia15.StylePriority.UseFont = False
        Me.XrLblDia15.StylePriority.UseTextAlignment = False
        Me.XrLblDia15.Text = " "
        Me.XrLblDia15.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr16
        '
        Me.XrCellVlr16.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr16, Me.XrLblDia16})
        Me.XrCellVlr16.Dpi = 254.0!
        Me.XrCellVlr16.Name = "XrCellVlr16"
        Me.XrCellVlr16.Text = " "
        Me.XrCellVlr16.Weight = 0.82677167323319112R
        '
        'XrLblVlr16
        '
        Me.XrLblVlr16.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr16.Dpi = 254.0!
        Me.XrLblVlr16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr16.Name = "XrLblVlr16"
        Me.XrLblVlr16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr16.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr16.StylePriority.UseBorders = False
        Me.XrLblVlr16.Text = " "
        '
        'XrLblDia16
        '
        Me.XrLblDia16.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia16.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia16.Dpi = 254.0!
        Me.XrLblDia16.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia16.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia16.Name = "XrLblDia16"
        Me.XrLblDia16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia16.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia16.StylePriority.UseBorderColor = False
        Me.XrLblDia16.StylePriority.UseBorders = False
        Me.XrLblDia16.StylePriority.UseFont = False
        Me.XrLblDia16.StylePriority.UseTextAlignment = False
        Me.XrLblDia16.Text = " "
        Me.XrLblDia16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr17
        '
        Me.XrCellVlr17.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr17, Me.XrLblDia17})
        Me.XrCellVlr17.Dpi = 254.0!
        Me.XrCellVlr17.Name = "XrCellVlr17"
        Me.XrCellVlr17.Text = " "
        Me.XrCellVlr17.Weight = 0.82677169244437533R
        '
        'XrLblVlr17
        '
        Me.XrLblVlr17.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr17.Dpi = 254.0!
        Me.XrLblVlr17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr17.Name = "XrLblVlr17"
        Me.XrLblVlr17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr17.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr17.StylePriority.UseBorders = False
        Me.XrLblVlr17.Text = " "
        '
        'XrLblDia17
        '
        Me.XrLblDia17.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia17.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia17.Dpi = 254.0!
        Me.XrLblDia17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia17.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia17.Name = "XrLblDia17"
        Me.XrLblDia17.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia17.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia17.StylePriority.UseBorderColor = False
        Me.XrLblDia17.StylePriority.UseBorders = False
        Me.XrLblDia17.StylePriority.UseFont = False
        Me.XrLblDia17.StylePriority.UseTextAlignment = False
        Me.XrLblDia17.Text = " "
        Me.XrLblDia17.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr18
        '
        Me.XrCellVlr18.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr18, Me.XrLblDia18})
        Me.XrCellVlr18.Dpi = 254.0!
        Me.XrCellVlr18.Name = "XrCellVlr18"
        Me.XrCellVlr18.Text = " "
        Me.XrCellVlr18.Weight = 0.8267716956412567R
        '
        'XrLblVlr18
        '
        Me.XrLblVlr18.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr18.Dpi = 254.0!
        Me.XrLblVlr18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr18.Name = "XrLblVlr18"
        Me.XrLblVlr18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr18.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr18.StylePriority.UseBorders = False
        Me.XrLblVlr18.Text = " "
        '
        'XrLblDia18
        '
        Me.XrLblDia18.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia18.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia18.Dpi = 254.0!
        Me.XrLblDia18.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia18.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia18.Name = "XrLblDia18"
        Me.XrLblDia18.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia18.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia18.StylePriority.UseBorderColor = False
        Me.XrLblDia18.StylePriority.UseBorders = False
        Me.XrLblDia18.StylePriority.UseFont = False
        Me.XrLblDia18.StylePriority.UseTextAlignment = False
        Me.XrLblDia18.Text = " "
        Me.XrLblDia18.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr19
        '
        Me.XrCellVlr19.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr19, Me.XrLblDia19})
        Me.XrCellVlr19.Dpi = 254.0!
        Me.XrCellVlr19.Name = "XrCellVlr19"
        Me.XrCellVlr19.Text = " "
        Me.XrCellVlr19.Weight = 0.82677167483163218R
        '
        'XrLblVlr19
        '
        Me.XrLblVlr19.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr19.Dpi = 254.0!
        Me.XrLblVlr19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr19.Name = "XrLblVlr19"
        Me.XrLblVlr19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr19.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr19.StylePriority.UseBorders = False
        Me.XrLblVlr19.Text = " "
        '
        'XrLblDia19
        '
        Me.XrLblDia19.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia19.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia19.Dpi = 254.0!
        Me.XrLblDia19.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia19.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia19.Name = "XrLblDia19"
        Me.XrLblDia19.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia19.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia19.StylePriority.UseBorderColor = False
        Me.XrLblDia19.StylePriority.UseBorders = False
        Me.XrLblDia19.StylePriority.UseFont = False
        Me.XrLblDia19.StylePriority.UseTextAlignment = False
        Me.XrLblDia19.Text = " "
        Me.XrLblDia19.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr20
        '
        Me.XrCellVlr20.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr20, Me.XrLblDia20})
        Me.XrCellVlr20.Dpi = 254.0!
        Me.XrCellVlr20.Name = "XrCellVlr20"
        Me.XrCellVlr20.Text = " "
        Me.XrCellVlr20.Weight = 0.82677172548600898R
        '
        'XrLblVlr20
        '
        Me.XrLblVlr20.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr20.Dpi = 254.0!
        Me.XrLblVlr20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr20.Name = "XrLblVlr20"
        Me.XrLblVlr20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr20.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr20.StylePriority.UseBorders = False
        Me.XrLblVlr20.Text = " "
        '
        'XrLblDia20
        '
        Me.XrLblDia20.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia20.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia20.Dpi = 254.0!
        Me.XrLblDia20.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia20.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia20.Name = "XrLblDia20"
        Me.XrLblDia20.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia20.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia20.StylePriority.UseBorderColor = False
        Me.XrLblDia20.StylePriority.UseBorders = False
        Me.XrLblDia20.StylePriority.UseFont = False
        Me.XrLblDia20.StylePriority.UseTextAlignment = False
        Me.XrLblDia20.Text = " "
        Me.XrLblDia20.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow5
        '
        Me.XrTableRow5.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr21, Me.XrCellVlr22, Me.XrCellVlr23, Me.XrCellVlr24, Me.XrCellVlr25, Me.XrCellVlr26, Me.XrCellVlr27})
        Me.XrTableRow5.Dpi = 254.0!
        Me.XrTableRow5.Name = "XrTableRow5"
        Me.XrTableRow5.Weight = 3.2755905511811023R
        '
        'XrCellVlr21
        '
        Me.XrCellVlr21.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr21, Me.XrLblDia21})
        Me.XrCellVlr21.Dpi = 254.0!
        Me.XrCellVlr21.Name = "XrCellVlr21"
        Me.XrCellVlr21.Text = " "
        Me.XrCellVlr21.Weight = 0.82677171361728206R
        '
        'XrLblVlr21
        '
        Me.XrLblVlr21.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr21.Dpi = 254.0!
        Me.XrLblVlr21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr21.Name = "XrLblVlr21"
        Me.XrLblVlr21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr21.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr21.StylePriority.UseBorders = False
        Me.XrLblVlr21.Text = " "
        '
        'XrLblDia21
        '
        Me.XrLblDia21.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia21.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia21.Dpi = 254.0!
        Me.XrLblDia21.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia21.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia21.Name = "XrLblDia21"
        Me.XrLblDia21.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia21.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia21.StylePriority.UseBorderColor = False
        Me.XrLblDia21.StylePriority.UseBorders = False
        Me.XrLblDia21.StylePriority.UseFont = False
        Me.XrLblDia21.StylePriority.UseTextAlignment = False
        Me.XrLblDia21.Text = " "
        Me.XrLblDia21.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr22
        '
        Me.XrCellVlr22.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr22, Me.XrLblDia22})
        Me.XrCellVlr22.Dpi = 254.0!
        Me.XrCellVlr22.Name = "XrCellVlr22"
        Me.XrCellVlr22.Text = " "
        Me.XrCellVlr22.Weight = 0.82677161315921642R
        '
        'XrLblVlr22
        '
        Me.XrLblVlr22.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr22.Dpi = 254.0!
        Me.XrLblVlr22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr22.Name = "XrLblVlr22"
        Me.XrLblVlr22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr22.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr22.StylePriority.UseBorders = False
        Me.XrLblVlr22.Text = " "
        '
        'XrLblDia22
        '
        Me.XrLblDia22.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia22.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia22.Dpi = 254.0!
        Me.XrLblDia22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia22.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia22.Name = "XrLblDia22"
        Me.XrLblDia22.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia22.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia22.StylePriority.UseBorderColor = False
        Me.XrLblDia22.StylePriority.UseBorders = False
        Me.XrLblDia22.StylePriority.UseFont = False
        Me.XrLblDia22.StylePriority.UseTextAlignment = False
        Me.XrLblDia22.Text = " "
        Me.XrLblDia22.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr23
        '
        Me.XrCellVlr23.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr23, Me.XrLblDia23})
        Me.XrCellVlr23.Dpi = 254.0!
        Me.XrCellVlr23.Name = "XrCellVlr23"
        Me.XrCellVlr23.Text = " "
        Me.XrCellVlr23.Weight = 0.82677167323319112R
        '
        'XrLblVlr23
        '
        Me.XrLblVlr23.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr23.Dpi = 254.0!
        Me.XrLblVlr23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr23.Name = "XrLblVlr23"
        Me.XrLblVlr23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr23.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr23.StylePriority.UseBorders = False
        Me.XrLblVlr23.Text = " "
        '
        'XrLblDia23
        '
        Me.XrLblDia23.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia23.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia23.Dpi = 254.0!
        Me.XrLblDia23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia23.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia23.Name = "XrLblDia23"
        Me.XrLblDia23.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia23.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia23.StylePriority.UseBorderColor = False
        Me.XrLblDia23.StylePriority.UseBorders = False
        Me.XrLblDia23.StylePriority.UseFont = False
        Me.XrLblDia23.StylePriority.UseTextAlignment = False
        Me.XrLblDia23.Text = " "
        Me.XrLblDia23.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr24
        '
        Me.XrCellVlr24.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr24, Me.XrLblDia24})
        Me.XrCellVlr24.Dpi = 254.0!
        Me.XrCellVlr24.Name = "XrCellVlr24"
        Me.XrCellVlr24.Text = " "
        Me.XrCellVlr24.Weight = 0.82677169244437533R
        '
        'XrLblVlr24
        '
        Me.XrLblVlr24.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr24.Dpi = 254.0!
        Me.XrLblVlr24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr24.Name = "XrLblVlr24"
        Me.XrLblVlr24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr24.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr24.StylePriority.UseBorders = False
        Me.XrLblVlr24.Text = " "
        '
        'XrLblDia24
        '
        Me.XrLblDia24.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia24.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia24.Dpi = 254.0!
        Me.XrLblDia24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia24.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia24.Name = "XrLblDia24"
        Me.XrLblDia24.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia24.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia24.StylePriority.UseBorderColor = False
        Me.XrLblDia24.StylePriority.UseBorders = False
        Me.XrLblDia24.StylePriority.UseFont = False
        Me.XrLblDia24.StylePriority.UseTextAlignment = False
        Me.XrLblDia24.Text = " "
        Me.XrLblDia24.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr25
        '
        Me.XrCellVlr25.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr25, Me.XrLblDia25})
        Me.XrCellVlr25.Dpi = 254.0!
        Me.XrCellVlr25.Name = "XrCellVlr25"
        Me.XrCellVlr25.Text = " "
        Me.XrCellVlr25.Weight = 0.8267716956412567R
        '
        'XrLblVlr25
        '
        Me.XrLblVlr25.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr25.Dpi = 254.0!
        Me.XrLblVlr25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr25.Name = "XrLblVlr25"
        Me.XrLblVlr25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr25.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr25.StylePriority.UseBorders = False
        Me.XrLblVlr25.Text = " "
        '
        'XrLblDia25
        '
        Me.XrLblDia25.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia25.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia25.Dpi = 254.0!
        Me.XrLblDia25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia25.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia25.Name = "XrLblDia25"
        Me.XrLblDia25.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia25.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia25.StylePriority.UseBorderColor = False
        Me.XrLblDia25.StylePriority.UseBorders = False
        Me.XrLblDia25.StylePriority.UseFont = False
        Me.XrLblDia25.StylePriority.UseTextAlignment = False
        Me.XrLblDia25.Text = " "
        Me.XrLblDia25.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr26
        '
        Me.XrCellVlr26.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr26, Me.XrLblDia26})
        Me.XrCellVlr26.Dpi = 254.0!
        Me.XrCellVlr26.Name = "XrCellVlr26"
        Me.XrCellVlr26.Text = " "
        Me.XrCellVlr26.Weight = 0.82677167483163218R
        '
        'XrLblVlr26
        '
        Me.XrLblVlr26.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr26.Dpi = 254.0!
        Me.XrLblVlr26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr26.Name = "XrLblVlr26"
        Me.XrLblVlr26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr26.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr26.StylePriority.UseBorders = False
        Me.XrLblVlr26.Text = " "
        '
        'XrLblDia26
        '
        Me.XrLblDia26.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia26.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia26.Dpi = 254.0!
        Me.XrLblDia26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia26.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia26.Name = "XrLblDia26"
        Me.XrLblDia26.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia26.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia26.StylePriority.UseBorderColor = False
        Me.XrLblDia26.StylePriority.UseBorders = False
        Me.XrLblDia26.StylePriority.UseFont = False
        Me.XrLblDia26.StylePriority.UseTextAlignment = False
        Me.XrLblDia26.Text = " "
        Me.XrLblDia26.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr27
        '
        Me.XrCellVlr27.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr27, Me.XrLblDia27})
        Me.XrCellVlr27.Dpi = 254.0!
        Me.XrCellVlr27.Name = "XrCellVlr27"
        Me.XrCellVlr27.Text = " "
        Me.XrCellVlr27.Weight = 0.82677172548600898R
        '
        'XrLblVlr27
        '
        Me.XrLblVlr27.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr27.Dpi = 254.0!
        Me.XrLblVlr27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr27.Name = "XrLblVlr27"
        Me.XrLblVlr27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr27.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr27.StylePriority.UseBorders = False
        Me.XrLblVlr27.Text = " "
        '
        'XrLblDia27
        '
        Me.XrLblDia27.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia27.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia27.Dpi = 254.0!
        Me.XrLblDia27.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia27.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia27.Name = "XrLblDia27"
        Me.XrLblDia27.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia27.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia27.StylePriority.UseBorderColor = False
        Me.XrLblDia27.StylePriority.UseBorders = False
        Me.XrLblDia27.StylePriority.UseFont = False
        Me.XrLblDia27.StylePriority.UseTextAlignment = False
        Me.XrLblDia27.Text = " "
        Me.XrLblDia27.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow6
        '
        Me.XrTableRow6.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr28, Me.XrCellVlr29, Me.XrCellVlr30, Me.XrCellVlr31, Me.XrCellVlr32, Me.XrCellVlr33, Me.XrCellVlr34})
        Me.XrTableRow6.Dpi = 254.0!
        Me.XrTableRow6.Name = "XrTableRow6"
        Me.XrTableRow6.Weight = 3.2755905511811023R
        '
        'XrCellVlr28
        '
        Me.XrCellVlr28.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr28, Me.XrLblDia28})
        Me.XrCellVlr28.Dpi = 254.0!
        Me.XrCellVlr28.Name = "XrCellVlr28"
        Me.XrCellVlr28.Text = " "
        Me.XrCellVlr28.Weight = 0.82677171361728206R
        '
        'XrLblVlr28
        '
        Me.XrLblVlr28.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr28.Dpi = 254.0!
        Me.XrLblVlr28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr28.Name = "XrLblVlr28"
        Me.XrLblVlr28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr28.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr28.StylePriority.UseBorders = False
        Me.XrLblVlr28.Text = " "
        '
        'XrLblDia28
        '
        Me.XrLblDia28.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia28.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia28.Dpi = 254.0!
        Me.XrLblDia28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia28.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia28.Name = "XrLblDia28"
        Me.XrLblDia28.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia28.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia28.StylePriority.UseBorderColor = False
        Me.XrLblDia28.StylePriority.UseBorders = False
        Me.XrLblDia28.StylePriority.UseFont = False
        Me.XrLblDia28.StylePriority.UseTextAlignment = False
        Me.XrLblDia28.Text = " "
        Me.XrLblDia28.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr29
        '
        Me.XrCellVlr29.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr29, Me.XrLblDia29})
        Me.XrCellVlr29.Dpi = 254.0!
        Me.XrCellVlr29.Name = "XrCellVlr29"
        Me.XrCellVlr29.Text = " "
        Me.XrCellVlr29.Weight = 0.82677161315921642R
        '
        'XrLblVlr29
        '
        Me.XrLblVlr29.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr29.Dpi = 254.0!
        Me.XrLblVlr29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr29.Name = "XrLblVlr29"
        Me.XrLblVlr29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr29.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr29.StylePriority.UseBorders = False
        Me.XrLblVlr29.Text = " "
        '
        'XrLblDia29
        '
        Me.XrLblDia29.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia29.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia29.Dpi = 254.0!
        Me.XrLblDia29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia29.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia29.Name = "XrLblDia29"
        Me.XrLblDia29.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia29.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia29.StylePriority.UseBorderColor = False
        Me.XrLblDia29.StylePriority.UseBorders = False
        Me.XrLblDia29.StylePriority.UseFont = False
        Me.XrLblDia29.StylePriority.UseTextAlignment = False
        Me.XrLblDia29.Text = " "
        Me.XrLblDia29.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr30
        '
        Me.XrCellVlr30.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr30, Me.XrLblDia30})
        Me.XrCellVlr30.Dpi = 254.0!
        Me.XrCellVlr30.Name = "XrCellVlr30"
        Me.XrCellVlr30.Text = " "
        Me.XrCellVlr30.Weight = 0.82677167323319112R
        '
        'XrLblVlr30
        '
        Me.XrLblVlr30.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr30.Dpi = 254.0!
        Me.XrLblVlr30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr30.Name = "XrLblVlr30"
        Me.XrLblVlr30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr30.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr30.StylePriority.UseBorders = False
        Me.XrLblVlr30.Text = " "
        '
        'XrLblDia30
        '
        Me.XrLblDia30.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia30.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia30.Dpi = 254.0!
        Me.XrLblDia30.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia30.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia30.Name = "XrLblDia30"
        Me.XrLblDia30.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia30.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia30.StylePriority.UseBorderColor = False
        Me.XrLblDia30.StylePriority.UseBorders = False
        Me.XrLblDia30.StylePriority.UseFont = False
        Me.XrLblDia30.StylePriority.UseTextAlignment = False
        Me.XrLblDia30.Text = " "
        Me.XrLblDia30.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr31
        '
        Me.XrCellVlr31.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr31, Me.XrLblDia31})
        Me.XrCellVlr31.Dpi = 254.0!
        Me.XrCellVlr31.Name = "XrCellVlr31"
        Me.XrCellVlr31.Text = " "
        Me.XrCellVlr31.Weight = 0.82677169244437533R
        '
        'XrLblVlr31
        '
        Me.XrLblVlr31.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr31.Dpi = 254.0!
        Me.XrLblVlr31.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr31.Name = "XrLblVlr31"
        Me.XrLblVlr31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr31.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr31.StylePriority.UseBorders = False
        Me.XrLblVlr31.Text = " "
        '
        'XrLblDia31
        '
        Me.XrLblDia31.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia31.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia31.Dpi = 254.0!
        Me.XrLblDia31.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia31.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia31.Name = "XrLblDia31"
        Me.XrLblDia31.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia31.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia31.StylePriority.UseBorderColor = False
        Me.XrLblDia31.StylePriority.UseBorders = False
        Me.XrLblDia31.StylePriority.UseFont = False
        Me.XrLblDia31.StylePriority.UseTextAlignment = False
        Me.XrLblDia31.Text = " "
        Me.XrLblDia31.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr32
        '
        Me.XrCellVlr32.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr32, Me.XrLblDia32})
        Me.XrCellVlr32.Dpi = 254.0!
        Me.XrCellVlr32.Name = "XrCellVlr32"
        Me.XrCellVlr32.Text = " "
        Me.XrCellVlr32.Weight = 0.8267716956412567R
        '
        'XrLblVlr32
        '
        Me.XrLblVlr32.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr32.Dpi = 254.0!
        Me.XrLblVlr32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr32.Name = "XrLblVlr32"
        Me.XrLblVlr32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr32.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr32.StylePriority.UseBorders = False
        Me.XrLblVlr32.Text = " "
        '
        'XrLblDia32
        '
        Me.XrLblDia32.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia32.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia32.Dpi = 254.0!
        Me.XrLblDia32.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia32.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia32.Name = "XrLblDia32"
        Me.XrLblDia32.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia32.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia32.StylePriority.UseBorderColor = False
        Me.XrLblDia32.StylePriority.UseBorders = False
        Me.XrLblDia32.StylePriority.UseFont = False
        Me.XrLblDia32.StylePriority.UseTextAlignment = False
        Me.XrLblDia32.Text = " "
        Me.XrLblDia32.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr33
        '
        Me.XrCellVlr33.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr33, Me.XrLblDia33})
        Me.XrCellVlr33.Dpi = 254.0!
        Me.XrCellVlr33.Name = "XrCellVlr33"
        Me.XrCellVlr33.Text = " "
        Me.XrCellVlr33.Weight = 0.82677167483163218R
        '
        'XrLblVlr33
        '
        Me.XrLblVlr33.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr33.Dpi = 254.0!
        Me.XrLblVlr33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr33.Name = "XrLblVlr33"
        Me.XrLblVlr33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr33.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr33.StylePriority.UseBorders = False
        Me.XrLblVlr33.Text = " "
        '
        'XrLblDia33
        '
        Me.XrLblDia33.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia33.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia33.Dpi = 254.0!
        Me.XrLblDia33.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia33.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia33.Name = "XrLblDia33"
        Me.XrLblDia33.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia33.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia33.StylePriority.UseBorderColor = False
        Me.XrLblDia33.StylePriority.UseBorders = False
        Me.XrLblDia33.StylePriority.UseFont = False
        Me.XrLblDia33.StylePriority.UseTextAlignment = False
        Me.XrLblDia33.Text = " "
        Me.XrLblDia33.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr34
        '
        Me.XrCellVlr34.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr34, Me.XrLblDia34})
        Me.XrCellVlr34.Dpi = 254.0!
        Me.XrCellVlr34.Name = "XrCellVlr34"
        Me.XrCellVlr34.Text = " "
        Me.XrCellVlr34.Weight = 0.82677172548600898R
        '
        'XrLblVlr34
        '
        Me.XrLblVlr34.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr34.Dpi = 254.0!
        Me.XrLblVlr34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr34.Name = "XrLblVlr34"
        Me.XrLblVlr34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr34.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr34.StylePriority.UseBorders = False
        Me.XrLblVlr34.Text = " "
        '
        'XrLblDia34
        '
        Me.XrLblDia34.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia34.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia34.Dpi = 254.0!
        Me.XrLblDia34.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia34.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia34.Name = "XrLblDia34"
        Me.XrLblDia34.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia34.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia34.StylePriority.UseBorderColor = False
        Me.XrLblDia34.StylePriority.UseBorders = False
        Me.XrLblDia34.StylePriority.UseFont = False
        Me.XrLblDia34.StylePriority.UseTextAlignment = False
        Me.XrLblDia34.Text = " "
        Me.XrLblDia34.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow7
        '
        Me.XrTableRow7.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrCellVlr35, Me.XrCellVlr36, Me.XrCellVlr37, Me.XrCellVlr38, Me.XrCellVlr39, Me.XrCellVlr40, Me.XrCellVlr41})
        Me.XrTableRow7.Dpi = 254.0!
        Me.XrTableRow7.Name = "XrTableRow7"
        Me.XrTableRow7.Weight = 3.2755905511811023R
        '
        'XrCellVlr35
        '
        Me.XrCellVlr35.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr35, Me.XrLblDia35})
        Me.XrCellVlr35.Dpi = 254.0!
        Me.XrCellVlr35.Name = "XrCellVlr35"
        Me.XrCellVlr35.Text = " "
        Me.XrCellVlr35.Weight = 0.82677171361728206R
        '
        'XrLblVlr35
        '
        Me.XrLblVlr35.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr35.Dpi = 254.0!
        Me.XrLblVlr35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr35.Name = "XrLblVlr35"
        Me.XrLblVlr35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr35.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr35.StylePriority.UseBorders = False
        Me.XrLblVlr35.Text = " "
        '
        'XrLblDia35
        '
        Me.XrLblDia35.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia35.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia35.Dpi = 254.0!
        Me.XrLblDia35.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia35.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia35.Name = "XrLblDia35"
        Me.XrLblDia35.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia35.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia35.StylePriority.UseBorderColor = False
        Me.XrLblDia35.StylePriority.UseBorders = False
        Me.XrLblDia35.StylePriority.UseFont = False
        Me.XrLblDia35.StylePriority.UseTextAlignment = False
        Me.XrLblDia35.Text = " "
        Me.XrLblDia35.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr36
        '
        Me.XrCellVlr36.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr36, Me.XrLblDia36})
        Me.XrCellVlr36.Dpi = 254.0!
        Me.XrCellVlr36.Name = "XrCellVlr36"
        Me.XrCellVlr36.Text = " "
        Me.XrCellVlr36.Weight = 0.82677161315921642R
        '
        'XrLblVlr36
        '
        Me.XrLblVlr36.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr36.Dpi = 254.0!
        Me.XrLblVlr36.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr36.Name = "XrLblVlr36"
        Me.XrLblVlr36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr36.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr36.StylePriority.UseBorders = False
        Me.XrLblVlr36.Text = " "
        '
        'XrLblDia36
        '
        Me.XrLblDia36.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia36.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia36.Dpi = 254.0!
        Me.XrLblDia36.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia36.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia36.Name = "XrLblDia36"
        Me.XrLblDia36.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia36.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia36.StylePriority.UseBorderColor = False
        Me.XrLblDia36.StylePriority.UseBorders = False
        Me.XrLblDia36.StylePriority.UseFont = False
        Me.XrLblDia36.StylePriority.UseTextAlignment = False
        Me.XrLblDia36.Text = " "
        Me.XrLblDia36.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr37
        '
        Me.XrCellVlr37.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr37, Me.XrLblDia37})
        Me.XrCellVlr37.Dpi = 254.0!
        Me.XrCellVlr37.Name = "XrCellVlr37"
        Me.XrCellVlr37.Text = " "
        Me.XrCellVlr37.Weight = 0.82677167323319112R
        '
        'XrLblVlr37
        '
        Me.XrLblVlr37.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr37.Dpi = 254.0!
        Me.XrLblVlr37.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr37.Name = "XrLblVlr37"
        Me.XrLblVlr37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr37.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr37.StylePriority.UseBorders = False
        Me.XrLblVlr37.Text = " "
        '
        'XrLblDia37
        '
        Me.XrLblDia37.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia37.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia37.Dpi = 254.0!
        Me.XrLblDia37.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia37.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia37.Name = "XrLblDia37"
        Me.XrLblDia37.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia37.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia37.StylePriority.UseBorderColor = False
        Me.XrLblDia37.StylePriority.UseBorders = False
        Me.XrLblDia37.StylePriority.UseFont = False
        Me.XrLblDia37.StylePriority.UseTextAlignment = False
        Me.XrLblDia37.Text = " "
        Me.XrLblDia37.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr38
        '
        Me.XrCellVlr38.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr38, Me.XrLblDia38})
        Me.XrCellVlr38.Dpi = 254.0!
        Me.XrCellVlr38.Name = "XrCellVlr38"
        Me.XrCellVlr38.Text = " "
        Me.XrCellVlr38.Weight = 0.82677169244437533R
        '
        'XrLblVlr38
        '
        Me.XrLblVlr38.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr38.Dpi = 254.0!
        Me.XrLblVlr38.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr38.Name = "XrLblVlr38"
        Me.XrLblVlr38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr38.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr38.StylePriority.UseBorders = False
        Me.XrLblVlr38.Text = " "
        '
        'XrLblDia38
        '
        Me.XrLblDia38.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia38.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia38.Dpi = 254.0!
        Me.XrLblDia38.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia38.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia38.Name = "XrLblDia38"
        Me.XrLblDia38.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia38.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia38.StylePriority.UseBorderColor = False
        Me.XrLblDia38.StylePriority.UseBorders = False
        Me.XrLblDia38.StylePriority.UseFont = False
        Me.XrLblDia38.StylePriority.UseTextAlignment = False
        Me.XrLblDia38.Text = " "
        Me.XrLblDia38.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr39
        '
        Me.XrCellVlr39.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr39, Me.XrLblDia39})
        Me.XrCellVlr39.Dpi = 254.0!
        Me.XrCellVlr39.Name = "XrCellVlr39"
        Me.XrCellVlr39.Text = " "
        Me.XrCellVlr39.Weight = 0.8267716956412567R
        '
        'XrLblVlr39
        '
        Me.XrLblVlr39.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr39.Dpi = 254.0!
        Me.XrLblVlr39.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr39.Name = "XrLblVlr39"
        Me.XrLblVlr39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr39.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr39.StylePriority.UseBorders = False
        Me.XrLblVlr39.Text = " "
        '
        'XrLblDia39
        '
        Me.XrLblDia39.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia39.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia39.Dpi = 254.0!
        Me.XrLblDia39.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia39.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia39.Name = "XrLblDia39"
        Me.XrLblDia39.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia39.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia39.StylePriority.UseBorderColor = False
        Me.XrLblDia39.StylePriority.UseBorders = False
        Me.XrLblDia39.StylePriority.UseFont = False
        Me.XrLblDia39.StylePriority.UseTextAlignment = False
        Me.XrLblDia39.Text = " "
        Me.XrLblDia39.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr40
        '
        Me.XrCellVlr40.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr40, Me.XrLblDia40})
        Me.XrCellVlr40.Dpi = 254.0!
        Me.XrCellVlr40.Name = "XrCellVlr40"
        Me.XrCellVlr40.Text = " "
        Me.XrCellVlr40.Weight = 0.82677167483163218R
        '
        'XrLblVlr40
        '
        Me.XrLblVlr40.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr40.Dpi = 254.0!
        Me.XrLblVlr40.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr40.Name = "XrLblVlr40"
        Me.XrLblVlr40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr40.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr40.StylePriority.UseBorders = False
        Me.XrLblVlr40.Text = " "
        '
        'XrLblDia40
        '
        Me.XrLblDia40.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia40.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia40.Dpi = 254.0!
        Me.XrLblDia40.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia40.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia40.Name = "XrLblDia40"
        Me.XrLblDia40.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia40.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia40.StylePriority.UseBorderColor = False
        Me.XrLblDia40.StylePriority.UseBorders = False
        Me.XrLblDia40.StylePriority.UseFont = False
        Me.XrLblDia40.StylePriority.UseTextAlignment = False
        Me.XrLblDia40.Text = " "
        Me.XrLblDia40.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrCellVlr41
        '
        Me.XrCellVlr41.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblVlr41, Me.XrLblDia41})
        Me.XrCellVlr41.Dpi = 254.0!
        Me.XrCellVlr41.Name = "XrCellVlr41"
        Me.XrCellVlr41.Text = " "
        Me.XrCellVlr41.Weight = 0.82677172548600898R
        '
        'XrLblVlr41
        '
        Me.XrLblVlr41.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblVlr41.Dpi = 254.0!
        Me.XrLblVlr41.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 56.31262!)
        Me.XrLblVlr41.Name = "XrLblVlr41"
        Me.XrLblVlr41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblVlr41.SizeF = New System.Drawing.SizeF(207.7502!, 126.6874!)
        Me.XrLblVlr41.StylePriority.UseBorders = False
        Me.XrLblVlr41.Text = " "
        '
        'XrLblDia41
        '
        Me.XrLblDia41.BorderColor = System.Drawing.Color.DimGray
        Me.XrLblDia41.Borders = CType((DevExpress.XtraPrinting.BorderSide.Right Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrLblDia41.Dpi = 254.0!
        Me.XrLblDia41.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblDia41.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrLblDia41.Name = "XrLblDia41"
        Me.XrLblDia41.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblDia41.SizeF = New System.Drawing.SizeF(71.93747!, 56.31259!)
        Me.XrLblDia41.StylePriority.UseBorderColor = False
        Me.XrLblDia41.StylePriority.UseBorders = False
        Me.XrLblDia41.StylePriority.UseFont = False
        Me.XrLblDia41.StylePriority.UseTextAlignment = False
        Me.XrLblDia41.Text = " "
        Me.XrLblDia41.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTable1
        '
        Me.XrTable1.BorderColor = System.Drawing.Color.DimGray
        Me.XrTable1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrTable1.Dpi = 254.0!
        Me.XrTable1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrTable1.LocationFloat = New DevExpress.Utils.PointFloat(219.6042!, 349.2525!)
        Me.XrTable1.Name = "XrTable1"
        Me.XrTable1.Rows.AddRange(New DevExpress.XtraReports.UI.XRTableRow() {Me.XrTableRow1})
        Me.XrTable1.SizeF = New System.Drawing.SizeF(1460.75!, 63.5!)
        Me.XrTable1.StylePriority.UseBorderColor = False
        Me.XrTable1.StylePriority.UseBorders = False
        Me.XrTable1.StylePriority.UseFont = False
        Me.XrTable1.StylePriority.UseTextAlignment = False
        Me.XrTable1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleCenter
        '
        'XrTableRow1
        '
        Me.XrTableRow1.Cells.AddRange(New DevExpress.XtraReports.UI.XRTableCell() {Me.XrTableCell1, Me.XrTableCell2, Me.XrTableCell7, Me.XrTableCell6, Me.XrTableCell3, Me.XrTableCell4, Me.XrTableCell5})
        Me.XrTableRow1.Dpi = 254.0!
        Me.XrTableRow1.Name = "XrTableRow1"
        Me.XrTableRow1.Weight = 1.0R
        '
        'XrTableCell1
        '
        Me.XrTableCell1.Dpi = 254.0!
        Me.XrTableCell1.Name = "XrTableCell1"
        Me.XrTableCell1.Text = "Domingo"
        Me.XrTableCell1.Weight = 0.82578824257412357R
        '
        'XrTableCell2
        '
        Me.XrTableCell2.Dpi = 254.0!
        Me.XrTableCell2.Name = "XrTableCell2"
        Me.XrTableCell2.Text = "Segunda"
        Me.XrTableCell2.Weight = 0.82775508420237494R
        '
        'XrTableCell7
        '
        Me.XrTableCell7.Dpi = 254.0!
        Me.XrTableCell7.Name = "XrTableCell7"
        Me.XrTableCell7.Text = "Terça"
        Me.XrTableCell7.Weight = 0.8179138857815011R
        '
        'XrTableCell6
        '
        Me.XrTableCell6.Dpi = 254.0!
        Me.XrTableCell6.Name = "XrTableCell6"
        Me.XrTableCell6.Text = "Quarta"
        Me.XrTableCell6.Weight = 0.82283492472094634R
        '
        'XrTableCell3
        '
        Me.XrTableCell3.Dpi = 254.0!
        Me.XrTableCell3.Name = "XrTableCell3"
        Me.XrTableCell3.Text = "Quinta"
        Me.XrTableCell3.Weight = 0.81889791989849939R
        '
        'XrTableCell4
        '
        Me.XrTableCell4.Dpi = 254.0!
        Me.XrTableCell4.Name = "XrTableCell4"
        Me.XrTableCell4.Text = "Sexta"
        Me.XrTableCell4.Weight = 0.81496113136544576R
        '
        'XrTableCell5
        '
        Me.XrTableCell5.Dpi = 254.0!
        Me.XrTableCell5.Name = "XrTableCell5"
        Me.XrTableCell5.Text = "Sábado"
        Me.XrTableCell5.Weight = 0.82283423687488116R
        '
        'XrPanel1
        '
        Me.XrPanel1.BackColor = System.Drawing.Color.Empty
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Top Or DevExpress.XtraPrinting.BorderSide.Left) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLblRota, Me.XrLabel2, Me.XrLblMes, Me.XrLabel1, Me.XrLblTitle, Me.XrLabel5, Me.XrLblAno, Me.XrPageInfoDate, Me.XrPageInfoNumbers})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(1890.417!, 256.625!)
        Me.XrPanel1.StylePriority.UseBackColor = False
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UseBorderWidth = False
        '
        'XrLblRota
        '
        Me.XrLblRota.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblRota.Dpi = 254.0!
        Me.XrLblRota.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblRota.LocationFloat = New DevExpress.Utils.PointFloat(247.5205!, 82.0!)
        Me.XrLblRota.Name = "XrLblRota"
        Me.XrLblRota.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblRota.SizeF = New System.Drawing.SizeF(956.4874!, 71.95847!)
        Me.XrLblRota.StylePriority.UseBorders = False
        Me.XrLblRota.StylePriority.UseFont = False
        Me.XrLblRota.StylePriority.UseTextAlignment = False
        Me.XrLblRota.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel2
        '
        Me.XrLabel2.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel2.Dpi = 254.0!
        Me.XrLabel2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel2.LocationFloat = New DevExpress.Utils.PointFloat(21.00001!, 82.0!)
        Me.XrLabel2.Name = "XrLabel2"
        Me.XrLabel2.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel2.SizeF = New System.Drawing.SizeF(209.5208!, 71.95847!)
        Me.XrLabel2.StylePriority.UseBorders = False
        Me.XrLabel2.StylePriority.UseFont = False
        Me.XrLabel2.StylePriority.UseTextAlignment = False
        Me.XrLabel2.Text = "Rota:"
        Me.XrLabel2.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLblMes
        '
        Me.XrLblMes.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblMes.Dpi = 254.0!
        Me.XrLblMes.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblMes.LocationFloat = New DevExpress.Utils.PointFloat(801.6876!, 159.6666!)
        Me.XrLblMes.Name = "XrLblMes"
        Me.XrLblMes.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblMes.SizeF = New System.Drawing.SizeF(402.3206!, 71.95843!)
        Me.XrLblMes.StylePriority.UseBorders = False
        Me.XrLblMes.StylePriority.UseFont = False
        Me.XrLblMes.StylePriority.UseTextAlignment = False
        Me.XrLblMes.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel1
        '
        Me.XrLabel1.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel1.Dpi = 254.0!
        Me.XrLabel1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel1.LocationFloat = New DevExpress.Utils.PointFloat(579.4376!, 159.6666!)
        Me.XrLabel1.Name = "XrLabel1"
        Me.XrLabel1.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel1.SizeF = New System.Drawing.SizeF(209.5208!, 71.95847!)
        Me.XrLabel1.StylePriority.UseBorders = False
        Me.XrLabel1.StylePriority.UseFont = False
        Me.XrLabel1.StylePriority.UseTextAlignment = False
        Me.XrLabel1.Text = "Mês:"
        Me.XrLabel1.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLblTitle
        '
        Me.XrLblTitle.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblTitle.Dpi = 254.0!
        Me.XrLblTitle.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblTitle.LocationFloat = New DevExpress.Utils.PointFloat(21.00001!, 10.99997!)
        Me.XrLblTitle.Name = "XrLblTitle"
        Me.XrLblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblTitle.SizeF = New System.Drawing.SizeF(1183.008!, 64.00001!)
        Me.XrLblTitle.StylePriority.UseBorders = False
        Me.XrLblTitle.StylePriority.UseFont = False
        Me.XrLblTitle.StylePriority.UseTextAlignment = False
        Me.XrLblTitle.Text = "Estatística de Cronogramas por Rota"
        Me.XrLblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLabel5
        '
        Me.XrLabel5.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLabel5.Dpi = 254.0!
        Me.XrLabel5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel5.LocationFloat = New DevExpress.Utils.PointFloat(21.00009!, 159.6666!)
        Me.XrLabel5.Name = "XrLabel5"
        Me.XrLabel5.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel5.SizeF = New System.Drawing.SizeF(209.5208!, 71.95847!)
        Me.XrLabel5.StylePriority.UseBorders = False
        Me.XrLabel5.StylePriority.UseFont = False
        Me.XrLabel5.StylePriority.UseTextAlignment = False
        Me.XrLabel5.Text = "Ano:"
        Me.XrLabel5.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLblAno
        '
        Me.XrLblAno.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrLblAno.Dpi = 254.0!
        Me.XrLblAno.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblAno.LocationFloat = New DevExpress.Utils.PointFloat(247.5205!, 159.6666!)
        Me.XrLblAno.Name = "XrLblAno"
        Me.XrLblAno.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblAno.SizeF = New System.Drawing.SizeF(305.6126!, 71.95847!)
        Me.XrLblAno.StylePriority.UseBorders = False
        Me.XrLblAno.StylePriority.UseFont = False
        Me.XrLblAno.StylePriority.UseTextAlignment = False
        Me.XrLblAno.Text = "2010"
        Me.XrLblAno.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Borders = DevExpress.XtraPrinting.BorderSide.None
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(1394.417!, 11.0!)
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
        Me.XrPageInfoNumbers.LocationFloat = New DevExpress.Utils.PointFloat(1394.417!, 53.0!)
        Me.XrPageInfoNumbers.Name = "XrPageInfoNumbers"
        Me.XrPageInfoNumbers.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoNumbers.SizeF = New System.Drawing.SizeF(471.0!, 45.0!)
        Me.XrPageInfoNumbers.StylePriority.UseBorders = False
        Me.XrPageInfoNumbers.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'TopMargin
        '
        Me.TopMargin.Dpi = 254.0!
        Me.TopMargin.HeightF = 100.0!
        Me.TopMargin.Name = "TopMargin"
        Me.TopMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.TopMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'BottomMargin
        '
        Me.BottomMargin.Dpi = 254.0!
        Me.BottomMargin.HeightF = 100.0!
        Me.BottomMargin.Name = "BottomMargin"
        Me.BottomMargin.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.BottomMargin.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLine1
        '
        Me.XrLine1.BorderWidth = 1.0!
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.ForeColor = System.Drawing.Color.Gray
        Me.XrLine1.LineWidth = 5
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 112.3124!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.SizeF = New System.Drawing.SizeF(1890.417!, 58.42004!)
        Me.XrLine1.StylePriority.UseBorderWidth = False
        Me.XrLine1.StylePriority.UseForeColor = False
        '
        'XrLabel16
        '
        Me.XrLabel16.Dpi = 254.0!
        Me.XrLabel16.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLabel16.LocationFloat = New DevExpress.Utils.PointFloat(1221.583!, 38.2291!)
        Me.XrLabel16.Name = "XrLabel16"
        Me.XrLabel16.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel16.SizeF = New System.Drawing.SizeF(209.5208!, 58.42004!)
        Me.XrLabel16.StylePriority.UseFont = False
        Me.XrLabel16.StylePriority.UseTextAlignment = False
        Me.XrLabel16.Text = "Total ="
        Me.XrLabel16.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrLblTotal
        '
        Me.XrLblTotal.Dpi = 254.0!
        Me.XrLblTotal.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrLblTotal.LocationFloat = New DevExpress.Utils.PointFloat(1475.583!, 38.2291!)
        Me.XrLblTotal.Name = "XrLblTotal"
        Me.XrLblTotal.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLblTotal.SizeF = New System.Drawing.SizeF(209.5208!, 58.42004!)
        Me.XrLblTotal.StylePriority.UseFont = False
        Me.XrLblTotal.StylePriority.UseTextAlignment = False
        Me.XrLblTotal.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLine1, Me.XrLblTotal, Me.XrLabel16})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 170.7325!
        Me.PageFooter.Name = "PageFooter"
        '
        'RptCronogramaEstatisticaRota
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.TopMargin, Me.BottomMargin, Me.PageFooter})
        Me.Dpi = 254.0!
        Me.PageHeight = 2969
        Me.PageWidth = 2101
        Me.PaperKind = System.Drawing.Printing.PaperKind.A4
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.SnapGridSize = 31.75!
        Me.Version = "9.3"
        CType(Me.XrTable2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XrTable1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
