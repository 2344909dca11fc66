<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTelemetriaComparativo
    Inherits DevExpress.XtraEditors.XtraForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTelemetriaComparativo))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanel1 = New ValleVik.CustomPanel()
        Me.BtnRelatorio = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.GridControlTlm = New DevExpress.XtraGrid.GridControl()
        Me.TelemetryComparisonBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewTlm = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDriverID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand5 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField3 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand6 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField4 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand7 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField5 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField6 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand8 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField7 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand9 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField8 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand10 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField9 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand11 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField15 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField10 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField11 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField13 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField14 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField12 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField19 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField20 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand13 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField16 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand12 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colField17 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colField18 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.gridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTotal = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRatingID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.colRating = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemProgressBar1 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlTlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TelemetryComparisonBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewTlm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'CustomPanel1
        '
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LabelControl1)
        Me.CustomPanel1.Controls.Add(Me.BtnRelatorio)
        Me.CustomPanel1.Controls.Add(Me.DateEdit2)
        Me.CustomPanel1.Controls.Add(Me.DateEdit1)
        Me.CustomPanel1.Curvature = 5
        Me.CustomPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'BtnRelatorio
        '
        Me.BtnRelatorio.Appearance.Font = CType(resources.GetObject("BtnRelatorio.Appearance.Font"), System.Drawing.Font)
        Me.BtnRelatorio.Appearance.Options.UseFont = True
        resources.ApplyResources(Me.BtnRelatorio, "BtnRelatorio")
        Me.BtnRelatorio.Name = "BtnRelatorio"
        '
        'DateEdit2
        '
        resources.ApplyResources(Me.DateEdit2, "DateEdit2")
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.Mask.EditMask = resources.GetString("DateEdit2.Properties.Mask.EditMask")
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'DateEdit1
        '
        resources.ApplyResources(Me.DateEdit1, "DateEdit1")
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.Mask.EditMask = resources.GetString("DateEdit1.Properties.Mask.EditMask")
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'GridControlTlm
        '
        resources.ApplyResources(Me.GridControlTlm, "GridControlTlm")
        Me.GridControlTlm.DataSource = Me.TelemetryComparisonBindingSource
        Me.GridControlTlm.MainView = Me.GridViewTlm
        Me.GridControlTlm.Name = "GridControlTlm"
        Me.GridControlTlm.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgressBar1, Me.RepositoryItemImageComboBox1})
        Me.GridControlTlm.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewTlm})
        '
        'TelemetryComparisonBindingSource
        '
        Me.TelemetryComparisonBindingSource.DataMember = "TelemetryComparison"
        Me.TelemetryComparisonBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewTlm
        '
        Me.GridViewTlm.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewTlm.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewTlm.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewTlm.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewTlm.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewTlm.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewTlm.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewTlm.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewTlm.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewTlm.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewTlm.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewTlm.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewTlm.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewTlm.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewTlm.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewTlm.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewTlm.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewTlm.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewTlm.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewTlm.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewTlm.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewTlm.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewTlm.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewTlm.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewTlm.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewTlm.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewTlm.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewTlm.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewTlm.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewTlm.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.gridBand4, Me.gridBand5, Me.gridBand6, Me.gridBand7, Me.gridBand8, Me.gridBand9, Me.gridBand10, Me.gridBand11, Me.gridBand2, Me.gridBand13, Me.gridBand12, Me.gridBand3})
        Me.GridViewTlm.ColumnPanelRowHeight = 35
        Me.GridViewTlm.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colDriverID, Me.colDriver, Me.colField1, Me.colField2, Me.colField3, Me.colField4, Me.colField5, Me.colField6, Me.colField7, Me.colField8, Me.colField9, Me.colField10, Me.colField11, Me.colField12, Me.colField13, Me.colField14, Me.colField15, Me.colField16, Me.colField17, Me.colField18, Me.colField19, Me.colField20, Me.colTotal, Me.colRatingID, Me.colRating})
        Me.GridViewTlm.GridControl = Me.GridControlTlm
        Me.GridViewTlm.Name = "GridViewTlm"
        Me.GridViewTlm.OptionsBehavior.Editable = False
        Me.GridViewTlm.OptionsCustomization.AllowChangeBandParent = True
        Me.GridViewTlm.OptionsView.ColumnAutoWidth = False
        Me.GridViewTlm.OptionsView.ShowFooter = True
        Me.GridViewTlm.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colDriver, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridBand1
        '
        Me.GridBand1.AppearanceHeader.Font = CType(resources.GetObject("GridBand1.AppearanceHeader.Font"), System.Drawing.Font)
        Me.GridBand1.AppearanceHeader.Options.UseFont = True
        resources.ApplyResources(Me.GridBand1, "GridBand1")
        Me.GridBand1.Columns.Add(Me.colDriverID)
        Me.GridBand1.Columns.Add(Me.colDriver)
        '
        'colDriverID
        '
        Me.colDriverID.AppearanceCell.BackColor = CType(resources.GetObject("colDriverID.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colDriverID.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colDriverID, "colDriverID")
        Me.colDriverID.FieldName = "DriverID"
        Me.colDriverID.Name = "colDriverID"
        '
        'colDriver
        '
        Me.colDriver.AppearanceCell.BackColor = CType(resources.GetObject("colDriver.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colDriver.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colDriver, "colDriver")
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Name = "colDriver"
        Me.colDriver.OptionsColumn.AllowMove = False
        '
        'gridBand4
        '
        resources.ApplyResources(Me.gridBand4, "gridBand4")
        Me.gridBand4.Columns.Add(Me.colField1)
        Me.gridBand4.Columns.Add(Me.colField2)
        '
        'colField1
        '
        resources.ApplyResources(Me.colField1, "colField1")
        Me.colField1.FieldName = "Field1"
        Me.colField1.Name = "colField1"
        Me.colField1.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField1.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField2
        '
        resources.ApplyResources(Me.colField2, "colField2")
        Me.colField2.FieldName = "Field2"
        Me.colField2.Name = "colField2"
        Me.colField2.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField2.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand5
        '
        resources.ApplyResources(Me.gridBand5, "gridBand5")
        Me.gridBand5.Columns.Add(Me.colField3)
        '
        'colField3
        '
        resources.ApplyResources(Me.colField3, "colField3")
        Me.colField3.FieldName = "Field3"
        Me.colField3.Name = "colField3"
        Me.colField3.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField3.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand6
        '
        resources.ApplyResources(Me.gridBand6, "gridBand6")
        Me.gridBand6.Columns.Add(Me.colField4)
        '
        'colField4
        '
        Me.colField4.AppearanceHeader.Options.UseTextOptions = True
        Me.colField4.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField4, "colField4")
        Me.colField4.FieldName = "Field4"
        Me.colField4.Name = "colField4"
        Me.colField4.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField4.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand7
        '
        resources.ApplyResources(Me.gridBand7, "gridBand7")
        Me.gridBand7.Columns.Add(Me.colField5)
        Me.gridBand7.Columns.Add(Me.colField6)
        '
        'colField5
        '
        resources.ApplyResources(Me.colField5, "colField5")
        Me.colField5.FieldName = "Field5"
        Me.colField5.Name = "colField5"
        Me.colField5.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField5.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField6
        '
        resources.ApplyResources(Me.colField6, "colField6")
        Me.colField6.FieldName = "Field6"
        Me.colField6.Name = "colField6"
        Me.colField6.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField6.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand8
        '
        resources.ApplyResources(Me.gridBand8, "gridBand8")
        Me.gridBand8.Columns.Add(Me.colField7)
        '
        'colField7
        '
        Me.colField7.AppearanceHeader.Options.UseTextOptions = True
        Me.colField7.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField7, "colField7")
        Me.colField7.FieldName = "Field7"
        Me.colField7.Name = "colField7"
        Me.colField7.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField7.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand9
        '
        resources.ApplyResources(Me.gridBand9, "gridBand9")
        Me.gridBand9.Columns.Add(Me.colField8)
        '
        'colField8
        '
        Me.colField8.AppearanceHeader.Options.UseTextOptions = True
        Me.colField8.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField8, "colField8")
        Me.colField8.FieldName = "Field8"
        Me.colField8.Name = "colField8"
        Me.colField8.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField8.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand10
        '
        resources.ApplyResources(Me.gridBand10, "gridBand10")
        Me.gridBand10.Columns.Add(Me.colField9)
        '
        'colField9
        '
        resources.ApplyResources(Me.colField9, "colField9")
        Me.colField9.FieldName = "Field9"
        Me.colField9.Name = "colField9"
        Me.colField9.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField9.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand11
        '
        resources.ApplyResources(Me.gridBand11, "gridBand11")
        Me.gridBand11.Columns.Add(Me.colField15)
        Me.gridBand11.Columns.Add(Me.colField10)
        '
        'colField15
        '
        resources.ApplyResources(Me.colField15, "colField15")
        Me.colField15.FieldName = "Field15"
        Me.colField15.Name = "colField15"
        Me.colField15.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField15.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField10
        '
        resources.ApplyResources(Me.colField10, "colField10")
        Me.colField10.FieldName = "Field10"
        Me.colField10.Name = "colField10"
        Me.colField10.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField10.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand2
        '
        resources.ApplyResources(Me.gridBand2, "gridBand2")
        Me.gridBand2.Columns.Add(Me.colField11)
        Me.gridBand2.Columns.Add(Me.colField13)
        Me.gridBand2.Columns.Add(Me.colField14)
        Me.gridBand2.Columns.Add(Me.colField12)
        Me.gridBand2.Columns.Add(Me.colField19)
        Me.gridBand2.Columns.Add(Me.colField20)
        '
        'colField11
        '
        resources.ApplyResources(Me.colField11, "colField11")
        Me.colField11.FieldName = "Field11"
        Me.colField11.Name = "colField11"
        Me.colField11.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField11.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField13
        '
        resources.ApplyResources(Me.colField13, "colField13")
        Me.colField13.FieldName = "Field13"
        Me.colField13.Name = "colField13"
        Me.colField13.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField13.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField14
        '
        resources.ApplyResources(Me.colField14, "colField14")
        Me.colField14.FieldName = "Field14"
        Me.colField14.Name = "colField14"
        Me.colField14.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField14.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField12
        '
        Me.colField12.AppearanceHeader.Options.UseTextOptions = True
        Me.colField12.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField12, "colField12")
        Me.colField12.FieldName = "Field12"
        Me.colField12.Name = "colField12"
        Me.colField12.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField12.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField19
        '
        Me.colField19.AppearanceHeader.Options.UseTextOptions = True
        Me.colField19.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField19, "colField19")
        Me.colField19.FieldName = "Field19"
        Me.colField19.Name = "colField19"
        Me.colField19.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField19.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField20
        '
        Me.colField20.AppearanceHeader.Options.UseTextOptions = True
        Me.colField20.AppearanceHeader.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        resources.ApplyResources(Me.colField20, "colField20")
        Me.colField20.FieldName = "Field20"
        Me.colField20.Name = "colField20"
        Me.colField20.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField20.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand13
        '
        resources.ApplyResources(Me.gridBand13, "gridBand13")
        Me.gridBand13.Columns.Add(Me.colField16)
        '
        'colField16
        '
        resources.ApplyResources(Me.colField16, "colField16")
        Me.colField16.FieldName = "Field16"
        Me.colField16.Name = "colField16"
        Me.colField16.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField16.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand12
        '
        resources.ApplyResources(Me.gridBand12, "gridBand12")
        Me.gridBand12.Columns.Add(Me.colField17)
        Me.gridBand12.Columns.Add(Me.colField18)
        '
        'colField17
        '
        resources.ApplyResources(Me.colField17, "colField17")
        Me.colField17.FieldName = "Field17"
        Me.colField17.Name = "colField17"
        Me.colField17.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField17.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'colField18
        '
        resources.ApplyResources(Me.colField18, "colField18")
        Me.colField18.FieldName = "Field18"
        Me.colField18.Name = "colField18"
        Me.colField18.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colField18.Summary"), DevExpress.Data.SummaryItemType))})
        '
        'gridBand3
        '
        Me.gridBand3.AppearanceHeader.Font = CType(resources.GetObject("gridBand3.AppearanceHeader.Font"), System.Drawing.Font)
        Me.gridBand3.AppearanceHeader.Options.UseFont = True
        resources.ApplyResources(Me.gridBand3, "gridBand3")
        Me.gridBand3.Columns.Add(Me.colTotal)
        Me.gridBand3.Columns.Add(Me.colRatingID)
        Me.gridBand3.Columns.Add(Me.colRating)
        '
        'colTotal
        '
        Me.colTotal.AppearanceCell.BackColor = CType(resources.GetObject("colTotal.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colTotal.AppearanceCell.Options.UseBackColor = True
        Me.colTotal.AppearanceHeader.Font = CType(resources.GetObject("colTotal.AppearanceHeader.Font"), System.Drawing.Font)
        Me.colTotal.AppearanceHeader.Options.UseFont = True
        Me.colTotal.FieldName = "Total"
        Me.colTotal.Name = "colTotal"
        Me.colTotal.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colTotal.Summary"), DevExpress.Data.SummaryItemType))})
        resources.ApplyResources(Me.colTotal, "colTotal")
        '
        'colRatingID
        '
        Me.colRatingID.AppearanceCell.BackColor = CType(resources.GetObject("colRatingID.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colRatingID.AppearanceCell.Options.UseBackColor = True
        Me.colRatingID.AppearanceHeader.Font = CType(resources.GetObject("colRatingID.AppearanceHeader.Font"), System.Drawing.Font)
        Me.colRatingID.AppearanceHeader.Options.UseFont = True
        resources.ApplyResources(Me.colRatingID, "colRatingID")
        Me.colRatingID.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colRatingID.FieldName = "RatingID"
        Me.colRatingID.Name = "colRatingID"
        '
        'RepositoryItemImageComboBox1
        '
        resources.ApplyResources(Me.RepositoryItemImageComboBox1, "RepositoryItemImageComboBox1")
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepositoryItemImageComboBox1.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items"), resources.GetObject("RepositoryItemImageComboBox1.Items1"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items3"), resources.GetObject("RepositoryItemImageComboBox1.Items4"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items6"), resources.GetObject("RepositoryItemImageComboBox1.Items7"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items8"), Integer))})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.ImageListStatus
        '
        'ImageListStatus
        '
        Me.ImageListStatus.ImageStream = CType(resources.GetObject("ImageListStatus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatus.TransparentColor = System.Drawing.Color.White
        Me.ImageListStatus.Images.SetKeyName(0, "Green16.png")
        Me.ImageListStatus.Images.SetKeyName(1, "Yellow16.png")
        Me.ImageListStatus.Images.SetKeyName(2, "Red16.png")
        '
        'colRating
        '
        Me.colRating.AppearanceCell.BackColor = CType(resources.GetObject("colRating.AppearanceCell.BackColor"), System.Drawing.Color)
        Me.colRating.AppearanceCell.Options.UseBackColor = True
        resources.ApplyResources(Me.colRating, "colRating")
        Me.colRating.FieldName = "Rating"
        Me.colRating.Name = "colRating"
        Me.colRating.OptionsColumn.ShowInCustomizationForm = False
        '
        'RepositoryItemProgressBar1
        '
        Me.RepositoryItemProgressBar1.Maximum = 10
        Me.RepositoryItemProgressBar1.Name = "RepositoryItemProgressBar1"
        Me.RepositoryItemProgressBar1.PercentView = False
        Me.RepositoryItemProgressBar1.ShowTitle = True
        '
        'FrmTelemetriaComparativo
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.GridControlTlm)
        Me.Controls.Add(Me.CustomPanel1)
        Me.Name = "FrmTelemetriaComparativo"
        Me.CustomPanel1.ResumeLayout(False)
        Me.CustomPanel1.PerformLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlTlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TelemetryComparisonBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewTlm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemProgressBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanel1 As ValleVik.CustomPanel
    Friend WithEvents BtnRelatorio As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents GridControlTlm As DevExpress.XtraGrid.GridControl
    Friend WithEvents TelemetryComparisonBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents GridViewTlm As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colDriverID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDriver As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField1 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField2 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField3 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField4 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField5 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField6 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField7 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField8 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField9 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField10 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField11 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField12 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField13 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField14 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField15 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField16 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField17 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField18 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField19 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colField20 As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTotal As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRating As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemProgressBar1 As DevExpress.XtraEditors.Repository.RepositoryItemProgressBar
    Friend WithEvents colRatingID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageListStatus As System.Windows.Forms.ImageList
    Friend WithEvents GridBand1 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand4 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand5 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand6 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand7 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand8 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand9 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand10 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand11 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand2 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand13 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand12 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents gridBand3 As DevExpress.XtraGrid.Views.BandedGrid.GridBand
End Class
