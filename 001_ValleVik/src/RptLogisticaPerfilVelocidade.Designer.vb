Public Class RptLogisticaPerfilVelocidade
    Inherits DevExpress.XtraReports.UI.XtraReport

    'Descartar substituições de formulário para limpar a lista de componentes.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Designer de Relatório
    Private components As System.ComponentModel.IContainer

    Public Sub New(ByVal Container As System.ComponentModel.IContainer)
        MyClass.New()

        'Requerido para suporte ao Windows.Forms Class Composition Designer
        Container.Add(Me)
    End Sub
    Public Sub New()
        MyBase.New()

        'Requerido para Compatibilidade com Projetista de Relatório 
        'Arraste controles para a Superfície de Projeto e modifique comportamento de controles usando Tarefas de Etiquetas Inteligentes e Propriedades Padrão.
        InitializeComponent()
        'Adicione qualquer inicialização depois da chamada a InitializeComponent()

    End Sub
    Friend WithEvents Detail As DevExpress.XtraReports.UI.DetailBand
    Private WithEvents PageHeader As DevExpress.XtraReports.UI.PageHeaderBand
    Private WithEvents PageFooter As DevExpress.XtraReports.UI.PageFooterBand
    Friend WithEvents XrPGrafico As DevExpress.XtraReports.UI.XRPictureBox
    Friend WithEvents XrPageInfoDate As DevExpress.XtraReports.UI.XRPageInfo
    Friend WithEvents lblTitle As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents lblUnidade As DevExpress.XtraReports.UI.XRLabel
    Friend WithEvents Line6 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents XrLine1 As DevExpress.XtraReports.UI.XRLine
    Friend WithEvents TopMarginBand1 As DevExpress.XtraReports.UI.TopMarginBand
    Friend WithEvents BottomMarginBand1 As DevExpress.XtraReports.UI.BottomMarginBand
    Friend WithEvents XrPanel1 As DevExpress.XtraReports.UI.XRPanel
    Friend WithEvents XrLabel4 As DevExpress.XtraReports.UI.XRLabel
    'NOTA: O procedimento a seguir é exigido pelo Projetista de Relatório
    'Ele pode ser modificado utilizando o Projetista de Relatório.  
    'Não o modifique utilizando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Detail = New DevExpress.XtraReports.UI.DetailBand()
        Me.XrPGrafico = New DevExpress.XtraReports.UI.XRPictureBox()
        Me.PageHeader = New DevExpress.XtraReports.UI.PageHeaderBand()
        Me.Line6 = New DevExpress.XtraReports.UI.XRLine()
        Me.lblUnidade = New DevExpress.XtraReports.UI.XRLabel()
        Me.lblTitle = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrPageInfoDate = New DevExpress.XtraReports.UI.XRPageInfo()
        Me.PageFooter = New DevExpress.XtraReports.UI.PageFooterBand()
        Me.XrLabel4 = New DevExpress.XtraReports.UI.XRLabel()
        Me.XrLine1 = New DevExpress.XtraReports.UI.XRLine()
        Me.TopMarginBand1 = New DevExpress.XtraReports.UI.TopMarginBand()
        Me.BottomMarginBand1 = New DevExpress.XtraReports.UI.BottomMarginBand()
        Me.XrPanel1 = New DevExpress.XtraReports.UI.XRPanel()
        CType(Me, System.ComponentModel.ISupportInitialize).BeginInit()
        '
        'Detail
        '
        Me.Detail.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPGrafico})
        Me.Detail.Dpi = 254.0!
        Me.Detail.HeightF = 1799.0!
        Me.Detail.Name = "Detail"
        Me.Detail.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Detail.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrPGrafico
        '
        Me.XrPGrafico.BackColor = System.Drawing.Color.Transparent
        Me.XrPGrafico.Dpi = 254.0!
        Me.XrPGrafico.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 106.0!)
        Me.XrPGrafico.Name = "XrPGrafico"
        Me.XrPGrafico.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrPGrafico.SizeF = New System.Drawing.SizeF(2589.0!, 1672.0!)
        '
        'PageHeader
        '
        Me.PageHeader.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPanel1})
        Me.PageHeader.Dpi = 254.0!
        Me.PageHeader.HeightF = 187.5!
        Me.PageHeader.Name = "PageHeader"
        Me.PageHeader.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageHeader.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'Line6
        '
        Me.Line6.BackColor = System.Drawing.Color.Transparent
        Me.Line6.BorderColor = System.Drawing.SystemColors.ControlText
        Me.Line6.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.Line6.BorderWidth = 1.0!
        Me.Line6.Dpi = 254.0!
        Me.Line6.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Line6.LineWidth = 3
        Me.Line6.LocationFloat = New DevExpress.Utils.PointFloat(20.00005!, 90.0!)
        Me.Line6.Name = "Line6"
        Me.Line6.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.Line6.SizeF = New System.Drawing.SizeF(2544.0!, 15.875!)
        Me.Line6.Tag = Nothing
        '
        'lblUnidade
        '
        Me.lblUnidade.BackColor = System.Drawing.Color.Transparent
        Me.lblUnidade.BorderColor = System.Drawing.SystemColors.ControlText
        Me.lblUnidade.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblUnidade.BorderWidth = 1.0!
        Me.lblUnidade.CanGrow = False
        Me.lblUnidade.Dpi = 254.0!
        Me.lblUnidade.Font = New System.Drawing.Font("Tahoma", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUnidade.ForeColor = System.Drawing.Color.White
        Me.lblUnidade.LocationFloat = New DevExpress.Utils.PointFloat(20.00005!, 112.5001!)
        Me.lblUnidade.Multiline = True
        Me.lblUnidade.Name = "lblUnidade"
        Me.lblUnidade.NavigateUrl = Nothing
        Me.lblUnidade.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblUnidade.SizeF = New System.Drawing.SizeF(1693.0!, 50.0!)
        Me.lblUnidade.Tag = Nothing
        Me.lblUnidade.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'lblTitle
        '
        Me.lblTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblTitle.BorderColor = System.Drawing.SystemColors.ControlText
        Me.lblTitle.Borders = CType(0, DevExpress.XtraPrinting.BorderSide)
        Me.lblTitle.BorderWidth = 1.0!
        Me.lblTitle.CanGrow = False
        Me.lblTitle.Dpi = 254.0!
        Me.lblTitle.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblTitle.ForeColor = System.Drawing.Color.Black
        Me.lblTitle.LocationFloat = New DevExpress.Utils.PointFloat(20.00005!, 25.00001!)
        Me.lblTitle.Multiline = True
        Me.lblTitle.Name = "lblTitle"
        Me.lblTitle.NavigateUrl = Nothing
        Me.lblTitle.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.lblTitle.SizeF = New System.Drawing.SizeF(1966.0!, 58.0!)
        Me.lblTitle.Tag = Nothing
        Me.lblTitle.TextAlignment = DevExpress.XtraPrinting.TextAlignment.MiddleLeft
        '
        'XrPageInfoDate
        '
        Me.XrPageInfoDate.Dpi = 254.0!
        Me.XrPageInfoDate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.XrPageInfoDate.Format = "{0:dd/MM/yyyy HH:mm:ss}"
        Me.XrPageInfoDate.LocationFloat = New DevExpress.Utils.PointFloat(2089.0!, 25.00001!)
        Me.XrPageInfoDate.Name = "XrPageInfoDate"
        Me.XrPageInfoDate.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrPageInfoDate.PageInfo = CType(16, DevExpress.XtraPrinting.PageInfo)
        Me.XrPageInfoDate.SizeF = New System.Drawing.SizeF(475.0!, 43.0!)
        Me.XrPageInfoDate.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'PageFooter
        '
        Me.PageFooter.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrLabel4, Me.XrLine1})
        Me.PageFooter.Dpi = 254.0!
        Me.PageFooter.HeightF = 69.0!
        Me.PageFooter.Name = "PageFooter"
        Me.PageFooter.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.PageFooter.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopLeft
        '
        'XrLabel4
        '
        Me.XrLabel4.Dpi = 254.0!
        Me.XrLabel4.Font = New System.Drawing.Font("Tahoma", 9.75!)
        Me.XrLabel4.ForeColor = System.Drawing.Color.Gray
        Me.XrLabel4.LocationFloat = New DevExpress.Utils.PointFloat(2290.0!, 13.22917!)
        Me.XrLabel4.Name = "XrLabel4"
        Me.XrLabel4.Padding = New DevExpress.XtraPrinting.PaddingInfo(5, 5, 0, 0, 254.0!)
        Me.XrLabel4.SizeF = New System.Drawing.SizeF(304.0!, 53.0!)
        Me.XrLabel4.TextAlignment = DevExpress.XtraPrinting.TextAlignment.TopRight
        '
        'XrLine1
        '
        Me.XrLine1.BackColor = System.Drawing.Color.Transparent
        Me.XrLine1.BorderColor = System.Drawing.Color.Gainsboro
        Me.XrLine1.Dpi = 254.0!
        Me.XrLine1.ForeColor = System.Drawing.Color.Gray
        Me.XrLine1.LineWidth = 3
        Me.XrLine1.LocationFloat = New DevExpress.Utils.PointFloat(4.999998!, 0.0!)
        Me.XrLine1.Name = "XrLine1"
        Me.XrLine1.Padding = New DevExpress.XtraPrinting.PaddingInfo(0, 0, 0, 0, 254.0!)
        Me.XrLine1.SizeF = New System.Drawing.SizeF(2589.0!, 13.22917!)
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
        'XrPanel1
        '
        Me.XrPanel1.BorderColor = System.Drawing.Color.DimGray
        Me.XrPanel1.Borders = CType((((DevExpress.XtraPrinting.BorderSide.Left Or DevExpress.XtraPrinting.BorderSide.Top) _
            Or DevExpress.XtraPrinting.BorderSide.Right) _
            Or DevExpress.XtraPrinting.BorderSide.Bottom), DevExpress.XtraPrinting.BorderSide)
        Me.XrPanel1.BorderWidth = 2.0!
        Me.XrPanel1.Controls.AddRange(New DevExpress.XtraReports.UI.XRControl() {Me.XrPageInfoDate, Me.lblTitle, Me.lblUnidade, Me.Line6})
        Me.XrPanel1.Dpi = 254.0!
        Me.XrPanel1.LocationFloat = New DevExpress.Utils.PointFloat(0.0!, 0.0!)
        Me.XrPanel1.Name = "XrPanel1"
        Me.XrPanel1.SizeF = New System.Drawing.SizeF(2589.0!, 187.5!)
        Me.XrPanel1.StylePriority.UseBorderColor = False
        Me.XrPanel1.StylePriority.UseBorders = False
        Me.XrPanel1.StylePriority.UseBorderWidth = False
        '
        'RptLogisticaPerfilVelocidade
        '
        Me.Bands.AddRange(New DevExpress.XtraReports.UI.Band() {Me.Detail, Me.PageHeader, Me.PageFooter, Me.TopMarginBand1, Me.BottomMarginBand1})
        Me.Dpi = 254.0!
        Me.Landscape = True
        Me.Margins = New System.Drawing.Printing.Margins(100, 100, 150, 150)
        Me.PageHeight = 2159
        Me.PageWidth = 2794
        Me.ReportUnit = DevExpress.XtraReports.UI.ReportUnit.TenthsOfAMillimeter
        Me.Version = "9.3"
        CType(Me, System.ComponentModel.ISupportInitialize).EndInit()

    End Sub

End Class
