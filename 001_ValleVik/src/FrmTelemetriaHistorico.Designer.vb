Partial Class FrmTelemetriaHistorico
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: O procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTelemetriaHistorico))
        Dim XyDiagram3 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram()
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series()
        Dim SideBySideBarSeriesLabel3 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Dim SideBySideBarSeriesLabel4 As DevExpress.XtraCharts.SideBySideBarSeriesLabel = New DevExpress.XtraCharts.SideBySideBarSeriesLabel()
        Me.SplitContainerTelemetria = New DevExpress.XtraEditors.SplitContainerControl()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRelatorio = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel1 = New ValleVik.CustomPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListaMotoristas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlMot = New DevExpress.XtraGrid.GridControl()
        Me.DriverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSRenneren = New ValleVik.DSHelios()
        Me.GridViewM = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDriverID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.col_Region = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentification1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentification2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIdentification3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverLicense1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverLicense2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colExpires = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBirthDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountryCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStateID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStateCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.LblAddress = New DevExpress.XtraEditors.LabelControl()
        Me.MapCtrl = New MapControl.MapControl()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.Chart = New DevExpress.XtraCharts.ChartControl()
        Me.GraphBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridControlTlm = New DevExpress.XtraGrid.GridControl()
        Me.TelemetryBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BandedGridViewTlm = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.gridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colMsgID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colIButton = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colModule = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHourmeter = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colOdometer = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField21 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField22 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField23 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField24 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand14 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField25 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField26 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand15 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField27 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField28 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField29 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand16 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField30 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField31 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField32 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand19 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colLatitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRepositoryID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField33 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField34 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField35 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField36 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField37 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField38 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.DigitalBackgroundLayerComponent3 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.DigitalGauge4 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalGauge()
        Me.DigitalBackgroundLayerComponent4 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        Me.DigitalBackgroundLayerComponent5 = New DevExpress.XtraGauges.Win.Gauges.Digital.DigitalBackgroundLayerComponent()
        CType(Me.SplitContainerTelemetria, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerTelemetria.SuspendLayout()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlMot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSRenneren, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GraphBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlTlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TelemetryBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BandedGridViewTlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalGauge4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DigitalBackgroundLayerComponent5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerTelemetria
        '
        resources.ApplyResources(Me.SplitContainerTelemetria, "SplitContainerTelemetria")
        Me.SplitContainerTelemetria.Name = "SplitContainerTelemetria"
        '
        'SplitContainerTelemetria.Panel1
        '
        Me.SplitContainerTelemetria.Panel1.Controls.Add(Me.BtnImprimir)
        Me.SplitContainerTelemetria.Panel1.Controls.Add(Me.BtnRelatorio)
        Me.SplitContainerTelemetria.Panel1.Controls.Add(Me.CustomPanel1)
        Me.SplitContainerTelemetria.Panel1.Controls.Add(Me.BtnListaMotoristas)
        Me.SplitContainerTelemetria.Panel1.Controls.Add(Me.GridControlMot)
        resources.ApplyResources(Me.SplitContainerTelemetria.Panel1, "SplitContainerTelemetria.Panel1")
        '
        'SplitContainerTelemetria.Panel2
        '
        Me.SplitContainerTelemetria.Panel2.Controls.Add(Me.GroupControl2)
        Me.SplitContainerTelemetria.Panel2.Controls.Add(Me.GroupControl1)
        Me.SplitContainerTelemetria.Panel2.Controls.Add(Me.GridControlTlm)
        resources.ApplyResources(Me.SplitContainerTelemetria.Panel2, "SplitContainerTelemetria.Panel2")
        Me.SplitContainerTelemetria.SplitterPosition = 255
        '
        'BtnImprimir
        '
        resources.ApplyResources(Me.BtnImprimir, "BtnImprimir")
        Me.BtnImprimir.Appearance.Font = CType(resources.GetObject("BtnImprimir.Appearance.Font"), System.Drawing.Font)
        Me.BtnImprimir.Appearance.Options.UseFont = True
        Me.BtnImprimir.Name = "BtnImprimir"
        '
        'BtnRelatorio
        '
        resources.ApplyResources(Me.BtnRelatorio, "BtnRelatorio")
        Me.BtnRelatorio.Appearance.Font = CType(resources.GetObject("BtnRelatorio.Appearance.Font"), System.Drawing.Font)
        Me.BtnRelatorio.Appearance.Options.UseFont = True
        Me.BtnRelatorio.Name = "BtnRelatorio"
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LabelControl1)
        Me.CustomPanel1.Controls.Add(Me.DateEdit2)
        Me.CustomPanel1.Controls.Add(Me.DateEdit1)
        Me.CustomPanel1.Curvature = 5
        Me.CustomPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'DateEdit2
        '
        resources.ApplyResources(Me.DateEdit2, "DateEdit2")
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.Mask.EditMask = resources.GetString("DateEdit2.Properties.Mask.EditMask")
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'DateEdit1
        '
        resources.ApplyResources(Me.DateEdit1, "DateEdit1")
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.Mask.EditMask = resources.GetString("DateEdit1.Properties.Mask.EditMask")
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'BtnListaMotoristas
        '
        resources.ApplyResources(Me.BtnListaMotoristas, "BtnListaMotoristas")
        Me.BtnListaMotoristas.Image = CType(resources.GetObject("BtnListaMotoristas.Image"), System.Drawing.Image)
        Me.BtnListaMotoristas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnListaMotoristas.Name = "BtnListaMotoristas"
        '
        'GridControlMot
        '
        resources.ApplyResources(Me.GridControlMot, "GridControlMot")
        Me.GridControlMot.DataSource = Me.DriverBindingSource
        Me.GridControlMot.MainView = Me.GridViewM
        Me.GridControlMot.Name = "GridControlMot"
        Me.GridControlMot.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewM})
        '
        'DriverBindingSource
        '
        Me.DriverBindingSource.DataMember = "Driver"
        Me.DriverBindingSource.DataSource = Me.DSRenneren
        '
        'DSRenneren
        '
        Me.DSRenneren.DataSetName = "DSRenneren"
        Me.DSRenneren.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSRenneren.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewM
        '
        Me.GridViewM.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewM.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewM.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewM.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewM.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewM.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewM.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewM.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewM.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewM.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewM.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewM.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewM.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewM.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewM.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewM.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewM.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewM.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewM.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewM.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewM.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewM.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewM.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewM.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewM.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewM.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewM.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewM.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewM.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewM.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewM.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewM.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDriverID, Me.colDriver, Me.colAddress, Me.col_Region, Me.colZIP, Me.colPhone, Me.colEMail, Me.colIdentification1, Me.colIdentification2, Me.colIdentification3, Me.colDriverLicense1, Me.colDriverLicense2, Me.colCategory, Me.colExpires, Me.colBirthDate, Me.colNote, Me.colStatusID, Me.colStatus, Me.colCountryID, Me.colCountry, Me.colCountryCode, Me.colStateID, Me.colState, Me.colStateCode, Me.colCityID, Me.colCity})
        Me.GridViewM.GridControl = Me.GridControlMot
        resources.ApplyResources(Me.GridViewM, "GridViewM")
        Me.GridViewM.Name = "GridViewM"
        Me.GridViewM.OptionsBehavior.Editable = False
        Me.GridViewM.OptionsView.ShowFooter = True
        '
        'colDriverID
        '
        resources.ApplyResources(Me.colDriverID, "colDriverID")
        Me.colDriverID.FieldName = "DriverID"
        Me.colDriverID.Name = "colDriverID"
        '
        'colDriver
        '
        resources.ApplyResources(Me.colDriver, "colDriver")
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Name = "colDriver"
        '
        'colAddress
        '
        resources.ApplyResources(Me.colAddress, "colAddress")
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        '
        'col_Region
        '
        resources.ApplyResources(Me.col_Region, "col_Region")
        Me.col_Region.FieldName = "_Region"
        Me.col_Region.Name = "col_Region"
        '
        'colZIP
        '
        resources.ApplyResources(Me.colZIP, "colZIP")
        Me.colZIP.FieldName = "ZIP"
        Me.colZIP.Name = "colZIP"
        '
        'colPhone
        '
        resources.ApplyResources(Me.colPhone, "colPhone")
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Name = "colPhone"
        '
        'colEMail
        '
        resources.ApplyResources(Me.colEMail, "colEMail")
        Me.colEMail.FieldName = "EMail"
        Me.colEMail.Name = "colEMail"
        '
        'colIdentification1
        '
        resources.ApplyResources(Me.colIdentification1, "colIdentification1")
        Me.colIdentification1.FieldName = "Identification1"
        Me.colIdentification1.Name = "colIdentification1"
        '
        'colIdentification2
        '
        resources.ApplyResources(Me.colIdentification2, "colIdentification2")
        Me.colIdentification2.FieldName = "Identification2"
        Me.colIdentification2.Name = "colIdentification2"
        '
        'colIdentification3
        '
        resources.ApplyResources(Me.colIdentification3, "colIdentification3")
        Me.colIdentification3.FieldName = "Identification3"
        Me.colIdentification3.Name = "colIdentification3"
        '
        'colDriverLicense1
        '
        resources.ApplyResources(Me.colDriverLicense1, "colDriverLicense1")
        Me.colDriverLicense1.FieldName = "DriverLicense1"
        Me.colDriverLicense1.Name = "colDriverLicense1"
        '
        'colDriverLicense2
        '
        resources.ApplyResources(Me.colDriverLicense2, "colDriverLicense2")
        Me.colDriverLicense2.FieldName = "DriverLicense2"
        Me.colDriverLicense2.Name = "colDriverLicense2"
        '
        'colCategory
        '
        resources.ApplyResources(Me.colCategory, "colCategory")
        Me.colCategory.FieldName = "Category"
        Me.colCategory.Name = "colCategory"
        '
        'colExpires
        '
        resources.ApplyResources(Me.colExpires, "colExpires")
        Me.colExpires.FieldName = "Expires"
        Me.colExpires.Name = "colExpires"
        '
        'colBirthDate
        '
        resources.ApplyResources(Me.colBirthDate, "colBirthDate")
        Me.colBirthDate.FieldName = "BirthDate"
        Me.colBirthDate.Name = "colBirthDate"
        '
        'colNote
        '
        resources.ApplyResources(Me.colNote, "colNote")
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        '
        'colStatusID
        '
        resources.ApplyResources(Me.colStatusID, "colStatusID")
        Me.colStatusID.FieldName = "StatusID"
        Me.colStatusID.Name = "colStatusID"
        '
        'colStatus
        '
        resources.ApplyResources(Me.colStatus, "colStatus")
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Name = "colStatus"
        '
        'colCountryID
        '
        resources.ApplyResources(Me.colCountryID, "colCountryID")
        Me.colCountryID.FieldName = "CountryID"
        Me.colCountryID.Name = "colCountryID"
        '
        'colCountry
        '
        resources.ApplyResources(Me.colCountry, "colCountry")
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        '
        'colCountryCode
        '
        resources.ApplyResources(Me.colCountryCode, "colCountryCode")
        Me.colCountryCode.FieldName = "CountryCode"
        Me.colCountryCode.Name = "colCountryCode"
        '
        'colStateID
        '
        resources.ApplyResources(Me.colStateID, "colStateID")
        Me.colStateID.FieldName = "StateID"
        Me.colStateID.Name = "colStateID"
        '
        'colState
        '
        resources.ApplyResources(Me.colState, "colState")
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        '
        'colStateCode
        '
        resources.ApplyResources(Me.colStateCode, "colStateCode")
        Me.colStateCode.FieldName = "StateCode"
        Me.colStateCode.Name = "colStateCode"
        '
        'colCityID
        '
        resources.ApplyResources(Me.colCityID, "colCityID")
        Me.colCityID.FieldName = "CityID"
        Me.colCityID.Name = "colCityID"
        '
        'colCity
        '
        resources.ApplyResources(Me.colCity, "colCity")
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        '
        'GroupControl2
        '
        resources.ApplyResources(Me.GroupControl2, "GroupControl2")
        Me.GroupControl2.Controls.Add(Me.LblAddress)
        Me.GroupControl2.Controls.Add(Me.MapCtrl)
        Me.GroupControl2.Name = "GroupControl2"
        '
        'LblAddress
        '
        Me.LblAddress.Appearance.TextOptions.VAlignment = DevExpress.Utils.VertAlignment.Bottom
        Me.LblAddress.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.LblAddress, "LblAddress")
        Me.LblAddress.Name = "LblAddress"
        '
        'MapCtrl
        '
        resources.ApplyResources(Me.MapCtrl, "MapCtrl")
        Me.MapCtrl.Name = "MapCtrl"
        '
        'GroupControl1
        '
        resources.ApplyResources(Me.GroupControl1, "GroupControl1")
        Me.GroupControl1.Controls.Add(Me.Chart)
        Me.GroupControl1.Name = "GroupControl1"
        '
        'Chart
        '
        Me.Chart.DataSource = Me.GraphBindingSource
        XyDiagram3.AxisX.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram3.AxisX.Range.SideMarginsEnabled = True
        XyDiagram3.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram3.AxisY.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram3.AxisY.Range.SideMarginsEnabled = True
        XyDiagram3.AxisY.VisibleInPanesSerializable = "-1"
        Me.Chart.Diagram = XyDiagram3
        resources.ApplyResources(Me.Chart, "Chart")
        Me.Chart.Legend.Antialiasing = True
        Me.Chart.Name = "Chart"
        Series3.ArgumentDataMember = "Key"
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        SideBySideBarSeriesLabel3.LineVisible = True
        Series3.Label = SideBySideBarSeriesLabel3
        resources.ApplyResources(Series3, "Series1")
        Series3.SeriesPointsSorting = DevExpress.XtraCharts.SortingMode.Ascending
        Series3.ShowInLegend = False
        Series3.ValueDataMembersSerializable = "Value"
        Me.Chart.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series3}
        SideBySideBarSeriesLabel4.LineVisible = True
        Me.Chart.SeriesTemplate.Label = SideBySideBarSeriesLabel4
        '
        'GraphBindingSource
        '
        Me.GraphBindingSource.DataMember = "Graph"
        Me.GraphBindingSource.DataSource = Me.DSRenneren
        '
        'GridControlTlm
        '
        resources.ApplyResources(Me.GridControlTlm, "GridControlTlm")
        Me.GridControlTlm.DataSource = Me.TelemetryBindingSource
        Me.GridControlTlm.MainView = Me.BandedGridViewTlm
        Me.GridControlTlm.Name = "GridControlTlm"
        Me.GridControlTlm.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.BandedGridViewTlm})
        '
        'TelemetryBindingSource
        '
        Me.TelemetryBindingSource.DataMember = "Telemetry"
        Me.TelemetryBindingSource.DataSource = Me.DSRenneren
        '
        'BandedGridViewTlm
        '
        Me.BandedGridViewTlm.Appearance.FocusedCell.BackColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BandedGridViewTlm.Appearance.FocusedCell.Options.UseBackColor = True
        Me.BandedGridViewTlm.Appearance.FocusedCell.Options.UseForeColor = True
        Me.BandedGridViewTlm.Appearance.FocusedRow.BackColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("BandedGridViewTlm.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BandedGridViewTlm.Appearance.FocusedRow.Options.UseBackColor = True
        Me.BandedGridViewTlm.Appearance.FocusedRow.Options.UseForeColor = True
        Me.BandedGridViewTlm.Appearance.HeaderPanel.Options.UseTextOptions = True
        Me.BandedGridViewTlm.Appearance.HeaderPanel.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("BandedGridViewTlm.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("BandedGridViewTlm.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.BandedGridViewTlm.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.BandedGridViewTlm.Appearance.SelectedRow.BackColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("BandedGridViewTlm.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("BandedGridViewTlm.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.BandedGridViewTlm.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("BandedGridViewTlm.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BandedGridViewTlm.Appearance.SelectedRow.Options.UseBackColor = True
        Me.BandedGridViewTlm.Appearance.SelectedRow.Options.UseForeColor = True
        Me.BandedGridViewTlm.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.gridBand1, Me.gridBand2, Me.gridBand3, Me.gridBand4, Me.gridBand5, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand9, Me.gridBand10, Me.gridBand11, Me.gridBand12, Me.gridBand13, Me.gridBand14, Me.gridBand15, Me.gridBand16, Me.gridBand19})
        Me.BandedGridViewTlm.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colMsgID, Me.colGPSDate, Me.colLatitude, Me.colLongitude, Me.colHeading, Me.colSpeed, Me.colRepositoryID, Me.colRepository, Me.colIButton, Me.colModule, Me.colHourmeter, Me.colOdometer, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10, Me.colField11, Me.colField12, Me.colField13, Me.colField14, Me.colField15, Me.colField16, Me.colField17, Me.colField18, Me.colField19, Me.colField20, Me.colField21, Me.colField22, Me.colField23, Me.colField24, Me.colField25, Me.colField26, Me.colField27, Me.colField28, Me.colField29, Me.colField30, Me.colField31, Me.colField32, Me.colField33, Me.colField34, Me.colField35, Me.colField36, Me.colField37, Me.colField38})
        Me.BandedGridViewTlm.GridControl = Me.GridControlTlm
        Me.BandedGridViewTlm.Name = "BandedGridViewTlm"
        Me.BandedGridViewTlm.OptionsBehavior.Editable = False
        Me.BandedGridViewTlm.OptionsView.ColumnAutoWidth = False
        Me.BandedGridViewTlm.OptionsView.ShowFooter = True
        Me.BandedGridViewTlm.OptionsView.ShowGroupPanel = False
        '
        'gridBand1
        '
        resources.ApplyResources(Me.gridBand1, "gridBand1")
        Me.gridBand1.Columns.Add(Me.colMsgID)
        Me.gridBand1.Columns.Add(Me.colGPSDate)
        Me.gridBand1.Columns.Add(Me.colIButton)
        Me.gridBand1.Columns.Add(Me.colModule)
        Me.gridBand1.Columns.Add(Me.colHourmeter)
        Me.gridBand1.Columns.Add(Me.colOdometer)
        Me.gridBand1.Columns.Add(Me.colRepository)
        '
        'colMsgID
        '
        Me.colMsgID.AppearanceCell.BackColor = CType(resources.GetObject("colMsgID.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colMsgID.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colMsgID, "colMsgID")
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        Me.colMsgID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colMsgID.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colMsgID.Summary1"), resources.GetString("colMsgID.Summary2"))})
        '
        'colGPSDate
        '
        Me.colGPSDate.AppearanceCell.BackColor = CType(resources.GetObject("colGPSDate.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colGPSDate.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colGPSDate, "colGPSDate")
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        '
        'colIButton
        '
        Me.colIButton.AppearanceCell.BackColor = CType(resources.GetObject("colIButton.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colIButton.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colIButton, "colIButton")
        Me.colIButton.FieldName = "IButton"
        Me.colIButton.Name = "colIButton"
        '
        'colModule
        '
        Me.colModule.AppearanceCell.BackColor = CType(resources.GetObject("colModule.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colModule.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colModule, "colModule")
        Me.colModule.FieldName = "[Module]"
        Me.colModule.Name = "colModule"
        '
        'colHourmeter
        '
        Me.colHourmeter.AppearanceCell.BackColor = CType(resources.GetObject("colHourmeter.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colHourmeter.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colHourmeter, "colHourmeter")
        Me.colHourmeter.FieldName = "Hourmeter"
        Me.colHourmeter.Name = "colHourmeter"
        '
        'colOdometer
        '
        Me.colOdometer.AppearanceCell.BackColor = CType(resources.GetObject("colOdometer.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colOdometer.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colOdometer, "colOdometer")
        Me.colOdometer.FieldName = "Odometer"
        Me.colOdometer.Name = "colOdometer"
        '
        'colRepository
        '
        Me.colRepository.AppearanceCell.BackColor = CType(resources.GetObject("colRepository.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colRepository.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colRepository, "colRepository")
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        '
        'gridBand2
        '
        resources.ApplyResources(Me.gridBand2, "gridBand2")
        Me.gridBand2.Columns.Add(Me.colField2)
        Me.gridBand2.Columns.Add(Me.colField1)
        '
        'colField2
        '
        Me.colField2.AppearanceCell.BackColor = CType(resources.GetObject("colField2.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField2.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField2, "colField2")
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        Me.colField2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField2.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField1
        '
        Me.colField1.AppearanceCell.BackColor = CType(resources.GetObject("colField1.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField1.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField1, "colField1")
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        Me.colField1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField1.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand3
        '
        resources.ApplyResources(Me.gridBand3, "gridBand3")
        Me.gridBand3.Columns.Add(Me.colField3)
        '
        'colField3
        '
        Me.colField3.AppearanceCell.BackColor = CType(resources.GetObject("colField3.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField3.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField3, "colField3")
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        Me.colField3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField3.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand4
        '
        resources.ApplyResources(Me.gridBand4, "gridBand4")
        Me.gridBand4.Columns.Add(Me.colField4)
        Me.gridBand4.Columns.Add(Me.colField5)
        '
        'colField4
        '
        Me.colField4.AppearanceCell.BackColor = CType(resources.GetObject("colField4.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField4.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField4, "colField4")
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        Me.colField4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField4.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField5
        '
        Me.colField5.AppearanceCell.BackColor = CType(resources.GetObject("colField5.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField5.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField5, "colField5")
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        Me.colField5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField5.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand5
        '
        resources.ApplyResources(Me.gridBand5, "gridBand5")
        Me.gridBand5.Columns.Add(Me.colField6)
        Me.gridBand5.Columns.Add(Me.colField7)
        '
        'colField6
        '
        Me.colField6.AppearanceCell.BackColor = CType(resources.GetObject("colField6.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField6.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField6, "colField6")
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        Me.colField6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField6.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField7
        '
        Me.colField7.AppearanceCell.BackColor = CType(resources.GetObject("colField7.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField7.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField7, "colField7")
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        Me.colField7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField7.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand6
        '
        resources.ApplyResources(Me.gridBand6, "gridBand6")
        Me.gridBand6.Columns.Add(Me.colField8)
        '
        'colField8
        '
        Me.colField8.AppearanceCell.BackColor = CType(resources.GetObject("colField8.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField8.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField8, "colField8")
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        Me.colField8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField8.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand7
        '
        resources.ApplyResources(Me.gridBand7, "gridBand7")
        Me.gridBand7.Columns.Add(Me.colField9)
        '
        'colField9
        '
        Me.colField9.AppearanceCell.BackColor = CType(resources.GetObject("colField9.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField9.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField9, "colField9")
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        Me.colField9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField9.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand8
        '
        resources.ApplyResources(Me.gridBand8, "gridBand8")
        Me.gridBand8.Columns.Add(Me.colField10)
        '
        'colField10
        '
        Me.colField10.AppearanceCell.BackColor = CType(resources.GetObject("colField10.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField10.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField10, "colField10")
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        Me.colField10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField10.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand9
        '
        resources.ApplyResources(Me.gridBand9, "gridBand9")
        Me.gridBand9.Columns.Add(Me.colField12)
        Me.gridBand9.Columns.Add(Me.colField13)
        Me.gridBand9.Columns.Add(Me.colField14)
        '
        'colField12
        '
        Me.colField12.AppearanceCell.BackColor = CType(resources.GetObject("colField12.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField12.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField12, "colField12")
        Me.colField12.FieldName = "Field12"
        Me.colField12.Name = "colField12"
        Me.colField12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField12.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField13
        '
        Me.colField13.AppearanceCell.BackColor = CType(resources.GetObject("colField13.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField13.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField13, "colField13")
        Me.colField13.FieldName = "Field13"
        Me.colField13.Name = "colField13"
        '
        'colField14
        '
        Me.colField14.AppearanceCell.BackColor = CType(resources.GetObject("colField14.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField14.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField14, "colField14")
        Me.colField14.FieldName = "Field14"
        Me.colField14.Name = "colField14"
        '
        'gridBand10
        '
        resources.ApplyResources(Me.gridBand10, "gridBand10")
        Me.gridBand10.Columns.Add(Me.colField15)
        Me.gridBand10.Columns.Add(Me.colField16)
        Me.gridBand10.Columns.Add(Me.colField17)
        '
        'colField15
        '
        Me.colField15.AppearanceCell.BackColor = CType(resources.GetObject("colField15.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField15.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField15, "colField15")
        Me.colField15.FieldName = "Field15"
        Me.colField15.Name = "colField15"
        Me.colField15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField15.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField16
        '
        Me.colField16.AppearanceCell.BackColor = CType(resources.GetObject("colField16.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField16.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField16, "colField16")
        Me.colField16.FieldName = "Field16"
        Me.colField16.Name = "colField16"
        '
        'colField17
        '
        Me.colField17.AppearanceCell.BackColor = CType(resources.GetObject("colField17.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField17.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField17, "colField17")
        Me.colField17.FieldName = "Field17"
        Me.colField17.Name = "colField17"
        '
        'gridBand11
        '
        resources.ApplyResources(Me.gridBand11, "gridBand11")
        Me.gridBand11.Columns.Add(Me.colField18)
        Me.gridBand11.Columns.Add(Me.colField19)
        Me.gridBand11.Columns.Add(Me.colField20)
        '
        'colField18
        '
        Me.colField18.AppearanceCell.BackColor = CType(resources.GetObject("colField18.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField18.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField18, "colField18")
        Me.colField18.FieldName = "Field18"
        Me.colField18.Name = "colField18"
        Me.colField18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField18.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField19
        '
        Me.colField19.AppearanceCell.BackColor = CType(resources.GetObject("colField19.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField19.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField19, "colField19")
        Me.colField19.FieldName = "Field19"
        Me.colField19.Name = "colField19"
        '
        'colField20
        '
        Me.colField20.AppearanceCell.BackColor = CType(resources.GetObject("colField20.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField20.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField20, "colField20")
        Me.colField20.FieldName = "Field20"
        Me.colField20.Name = "colField20"
        '
        'gridBand12
        '
        resources.ApplyResources(Me.gridBand12, "gridBand12")
        Me.gridBand12.Columns.Add(Me.colField21)
        Me.gridBand12.Columns.Add(Me.colField22)
        Me.gridBand12.Columns.Add(Me.colField23)
        '
        'colField21
        '
        Me.colField21.AppearanceCell.BackColor = CType(resources.GetObject("colField21.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField21.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField21, "colField21")
        Me.colField21.FieldName = "Field21"
        Me.colField21.Name = "colField21"
        Me.colField21.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField21.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField22
        '
        Me.colField22.AppearanceCell.BackColor = CType(resources.GetObject("colField22.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField22.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField22, "colField22")
        Me.colField22.FieldName = "Field22"
        Me.colField22.Name = "colField22"
        '
        'colField23
        '
        Me.colField23.AppearanceCell.BackColor = CType(resources.GetObject("colField23.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField23.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField23, "colField23")
        Me.colField23.FieldName = "Field23"
        Me.colField23.Name = "colField23"
        '
        'gridBand13
        '
        resources.ApplyResources(Me.gridBand13, "gridBand13")
        Me.gridBand13.Columns.Add(Me.colField24)
        Me.gridBand13.Columns.Add(Me.colField11)
        '
        'colField24
        '
        Me.colField24.AppearanceCell.BackColor = CType(resources.GetObject("colField24.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField24.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField24, "colField24")
        Me.colField24.FieldName = "Field24"
        Me.colField24.Name = "colField24"
        Me.colField24.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField24.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField11
        '
        Me.colField11.AppearanceCell.BackColor = CType(resources.GetObject("colField11.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField11.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField11, "colField11")
        Me.colField11.FieldName = "Field11"
        Me.colField11.Name = "colField11"
        Me.colField11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField11.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand14
        '
        resources.ApplyResources(Me.gridBand14, "gridBand14")
        Me.gridBand14.Columns.Add(Me.colField25)
        Me.gridBand14.Columns.Add(Me.colField26)
        '
        'colField25
        '
        Me.colField25.AppearanceCell.BackColor = CType(resources.GetObject("colField25.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField25.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField25, "colField25")
        Me.colField25.FieldName = "Field25"
        Me.colField25.Name = "colField25"
        Me.colField25.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField25.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField26
        '
        Me.colField26.AppearanceCell.BackColor = CType(resources.GetObject("colField26.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField26.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField26, "colField26")
        Me.colField26.FieldName = "Field26"
        Me.colField26.Name = "colField26"
        Me.colField26.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField26.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand15
        '
        resources.ApplyResources(Me.gridBand15, "gridBand15")
        Me.gridBand15.Columns.Add(Me.colField27)
        Me.gridBand15.Columns.Add(Me.colField28)
        Me.gridBand15.Columns.Add(Me.colField29)
        '
        'colField27
        '
        Me.colField27.AppearanceCell.BackColor = CType(resources.GetObject("colField27.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField27.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField27, "colField27")
        Me.colField27.FieldName = "Field27"
        Me.colField27.Name = "colField27"
        Me.colField27.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField27.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField28
        '
        Me.colField28.AppearanceCell.BackColor = CType(resources.GetObject("colField28.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField28.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField28, "colField28")
        Me.colField28.FieldName = "Field28"
        Me.colField28.Name = "colField28"
        '
        'colField29
        '
        Me.colField29.AppearanceCell.BackColor = CType(resources.GetObject("colField29.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField29.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField29, "colField29")
        Me.colField29.FieldName = "Field29"
        Me.colField29.Name = "colField29"
        '
        'gridBand16
        '
        resources.ApplyResources(Me.gridBand16, "gridBand16")
        Me.gridBand16.Columns.Add(Me.colField30)
        Me.gridBand16.Columns.Add(Me.colField31)
        Me.gridBand16.Columns.Add(Me.colField32)
        '
        'colField30
        '
        Me.colField30.AppearanceCell.BackColor = CType(resources.GetObject("colField30.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField30.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField30, "colField30")
        Me.colField30.FieldName = "Field30"
        Me.colField30.Name = "colField30"
        Me.colField30.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField30.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField31
        '
        Me.colField31.AppearanceCell.BackColor = CType(resources.GetObject("colField31.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField31.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField31, "colField31")
        Me.colField31.FieldName = "Field31"
        Me.colField31.Name = "colField31"
        '
        'colField32
        '
        Me.colField32.AppearanceCell.BackColor = CType(resources.GetObject("colField32.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField32.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField32, "colField32")
        Me.colField32.FieldName = "Field32"
        Me.colField32.Name = "colField32"
        '
        'gridBand19
        '
        resources.ApplyResources(Me.gridBand19, "gridBand19")
        Me.gridBand19.Columns.Add(Me.colLatitude)
        Me.gridBand19.Columns.Add(Me.colLongitude)
        Me.gridBand19.Columns.Add(Me.colHeading)
        Me.gridBand19.Columns.Add(Me.colSpeed)
        '
        'colLatitude
        '
        Me.colLatitude.AppearanceCell.BackColor = CType(resources.GetObject("colLatitude.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colLatitude.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colLatitude, "colLatitude")
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        '
        'colLongitude
        '
        Me.colLongitude.AppearanceCell.BackColor = CType(resources.GetObject("colLongitude.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colLongitude.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colLongitude, "colLongitude")
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        '
        'colHeading
        '
        Me.colHeading.AppearanceCell.BackColor = CType(resources.GetObject("colHeading.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colHeading.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colHeading, "colHeading")
        Me.colHeading.FieldName = "Heading"
        Me.colHeading.Name = "colHeading"
        '
        'colSpeed
        '
        Me.colSpeed.AppearanceCell.BackColor = CType(resources.GetObject("colSpeed.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colSpeed.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colSpeed, "colSpeed")
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        '
        'colRepositoryID
        '
        Me.colRepositoryID.AppearanceCell.BackColor = CType(resources.GetObject("colRepositoryID.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colRepositoryID.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colRepositoryID, "colRepositoryID")
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        '
        'colField33
        '
        Me.colField33.AppearanceCell.BackColor = CType(resources.GetObject("colField33.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField33.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField33, "colField33")
        Me.colField33.FieldName = "Field33"
        Me.colField33.Name = "colField33"
        Me.colField33.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField33.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField34
        '
        Me.colField34.AppearanceCell.BackColor = CType(resources.GetObject("colField34.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField34.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField34, "colField34")
        Me.colField34.FieldName = "Field34"
        Me.colField34.Name = "colField34"
        '
        'colField35
        '
        Me.colField35.AppearanceCell.BackColor = CType(resources.GetObject("colField35.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField35.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField35, "colField35")
        Me.colField35.FieldName = "Field35"
        Me.colField35.Name = "colField35"
        '
        'colField36
        '
        Me.colField36.AppearanceCell.BackColor = CType(resources.GetObject("colField36.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField36.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField36, "colField36")
        Me.colField36.FieldName = "Field36"
        Me.colField36.Name = "colField36"
        Me.colField36.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField36.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField37
        '
        Me.colField37.AppearanceCell.BackColor = CType(resources.GetObject("colField37.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField37.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField37, "colField37")
        Me.colField37.FieldName = "Field37"
        Me.colField37.Name = "colField37"
        '
        'colField38
        '
        Me.colField38.AppearanceCell.BackColor = CType(resources.GetObject("colField38.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colField38.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colField38, "colField38")
        Me.colField38.FieldName = "Field38"
        Me.colField38.Name = "colField38"
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Exibir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(2, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(4, "Excluir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(5, "Imprimir24x24.ico")
        '
        'DigitalBackgroundLayerComponent3
        '
        Me.DigitalBackgroundLayerComponent3.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(217.85!, 99.9625!)
        Me.DigitalBackgroundLayerComponent3.Name = "digitalBackgroundLayerComponent1"
        Me.DigitalBackgroundLayerComponent3.ShapeType = CType(20, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent3.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(26.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent3.ZOrder = 1000
        '
        'DigitalGauge4
        '
        Me.DigitalGauge4.AppearanceOff.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#EEECDF")
        Me.DigitalGauge4.AppearanceOn.ContentBrush = New DevExpress.XtraGauges.Core.Drawing.SolidBrushObject("Color:#524E48")
        Me.DigitalGauge4.Bounds = New System.Drawing.Rectangle(6, 6, 238, 238)
        Me.DigitalGauge4.DigitCount = 5
        Me.DigitalGauge4.Name = "DigitalGauge4"
        Me.DigitalGauge4.Padding = New DevExpress.XtraGauges.Core.Base.TextSpacing(26, 20, 26, 20)
        Me.DigitalGauge4.Text = "00,000"
        '
        'DigitalBackgroundLayerComponent4
        '
        Me.DigitalBackgroundLayerComponent4.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(265.8125!, 99.9625!)
        Me.DigitalBackgroundLayerComponent4.Name = "digitalBackgroundLayerComponent1"
        Me.DigitalBackgroundLayerComponent4.ShapeType = CType(20, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent4.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(26.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent4.ZOrder = 1000
        '
        'DigitalBackgroundLayerComponent5
        '
        Me.DigitalBackgroundLayerComponent5.BottomRight = New DevExpress.XtraGauges.Core.Base.PointF2D(217.85!, 99.9625!)
        Me.DigitalBackgroundLayerComponent5.Name = "digitalBackgroundLayerComponent1"
        Me.DigitalBackgroundLayerComponent5.ShapeType = CType(20, DevExpress.XtraGauges.Core.Model.DigitalBackgroundShapeSetType)
        Me.DigitalBackgroundLayerComponent5.TopLeft = New DevExpress.XtraGauges.Core.Base.PointF2D(26.0!, 0.0!)
        Me.DigitalBackgroundLayerComponent5.ZOrder = 1000
        '
        'FrmTelemetriaHistorico
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerTelemetria)
        Me.Name = "FrmTelemetriaHistorico"
        CType(Me.SplitContainerTelemetria, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerTelemetria.ResumeLayout(False)
        Me.CustomPanel1.ResumeLayout(False)
        Me.CustomPanel1.PerformLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlMot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSRenneren, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        CType(XyDiagram3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SideBySideBarSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Chart, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GraphBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlTlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TelemetryBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BandedGridViewTlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalGauge4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DigitalBackgroundLayerComponent5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
