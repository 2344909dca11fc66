<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTimeLineRptWizard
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTimeLineRptWizard))
        Me.ReportWizard = New DevExpress.XtraWizard.WizardControl()
        Me.WizardPageWelcome = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroupReports = New DevExpress.XtraEditors.RadioGroup()
        Me.WizardPageRota = New DevExpress.XtraWizard.WizardPage()
        Me.BtnRotas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlRoutes = New DevExpress.XtraGrid.GridControl()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New DSHelios()
        Me.GridViewRoutes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPageCompletion = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.WizardPageReference = New DevExpress.XtraWizard.WizardPage()
        Me.GridControlReferences = New DevExpress.XtraGrid.GridControl()
        Me.ReferenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewReferences = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colReferenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAreaType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRadius = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitudeIE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitudeIE = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitudeSD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitudeSD = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCountryCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStateID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStateCode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRiskID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRisk = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferenceID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnReferencias = New DevExpress.XtraEditors.SimpleButton()
        Me.WizardPageAtrasoChegada = New DevExpress.XtraWizard.WizardPage()
        Me.LbcArrival = New DevExpress.XtraEditors.ListBoxControl()
        Me.WizardPageAtrasoPartida = New DevExpress.XtraWizard.WizardPage()
        Me.LbcDeparture = New DevExpress.XtraEditors.ListBoxControl()
        Me.WizardPageRota2 = New DevExpress.XtraWizard.WizardPage()
        Me.BtnRotas2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlRoutes2 = New DevExpress.XtraGrid.GridControl()
        Me.Routes2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewRoutes2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colRouteID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RadioGroupRotas = New DevExpress.XtraEditors.RadioGroup()
        Me.DSTimeLine = New DSTimeLine()
        CType(Me.ReportWizard, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ReportWizard.SuspendLayout()
        Me.WizardPageWelcome.SuspendLayout()
        CType(Me.RadioGroupReports.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageRota.SuspendLayout()
        CType(Me.GridControlRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageCompletion.SuspendLayout()
        Me.WizardPageReference.SuspendLayout()
        CType(Me.GridControlReferences, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewReferences, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageAtrasoChegada.SuspendLayout()
        CType(Me.LbcArrival, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageAtrasoPartida.SuspendLayout()
        CType(Me.LbcDeparture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageRota2.SuspendLayout()
        CType(Me.GridControlRoutes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Routes2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRoutes2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroupRotas.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSTimeLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportWizard
        '
        resources.ApplyResources(Me.ReportWizard, "ReportWizard")
        Me.ReportWizard.Controls.Add(Me.WizardPageWelcome)
        Me.ReportWizard.Controls.Add(Me.WizardPageRota)
        Me.ReportWizard.Controls.Add(Me.WizardPageCompletion)
        Me.ReportWizard.Controls.Add(Me.WizardPageReference)
        Me.ReportWizard.Controls.Add(Me.WizardPageAtrasoChegada)
        Me.ReportWizard.Controls.Add(Me.WizardPageAtrasoPartida)
        Me.ReportWizard.Controls.Add(Me.WizardPageRota2)
        Me.ReportWizard.Name = "ReportWizard"
        Me.ReportWizard.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WizardPageWelcome, Me.WizardPageRota, Me.WizardPageReference, Me.WizardPageAtrasoChegada, Me.WizardPageAtrasoPartida, Me.WizardPageRota2, Me.WizardPageCompletion})
        Me.ReportWizard.WizardStyle = DevExpress.XtraWizard.WizardStyle.WizardAero
        '
        'WizardPageWelcome
        '
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl10)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl9)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl8)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl7)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl6)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl5)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl4)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl3)
        Me.WizardPageWelcome.Controls.Add(Me.RadioGroupReports)
        Me.WizardPageWelcome.Name = "WizardPageWelcome"
        resources.ApplyResources(Me.WizardPageWelcome, "WizardPageWelcome")
        '
        'LabelControl10
        '
        resources.ApplyResources(Me.LabelControl10, "LabelControl10")
        Me.LabelControl10.Name = "LabelControl10"
        '
        'LabelControl9
        '
        resources.ApplyResources(Me.LabelControl9, "LabelControl9")
        Me.LabelControl9.Name = "LabelControl9"
        '
        'LabelControl8
        '
        resources.ApplyResources(Me.LabelControl8, "LabelControl8")
        Me.LabelControl8.Name = "LabelControl8"
        '
        'LabelControl7
        '
        resources.ApplyResources(Me.LabelControl7, "LabelControl7")
        Me.LabelControl7.Name = "LabelControl7"
        '
        'LabelControl6
        '
        resources.ApplyResources(Me.LabelControl6, "LabelControl6")
        Me.LabelControl6.Name = "LabelControl6"
        '
        'LabelControl5
        '
        resources.ApplyResources(Me.LabelControl5, "LabelControl5")
        Me.LabelControl5.Name = "LabelControl5"
        '
        'LabelControl4
        '
        resources.ApplyResources(Me.LabelControl4, "LabelControl4")
        Me.LabelControl4.Name = "LabelControl4"
        '
        'LabelControl3
        '
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.LabelControl3.Name = "LabelControl3"
        '
        'RadioGroupReports
        '
        resources.ApplyResources(Me.RadioGroupReports, "RadioGroupReports")
        Me.RadioGroupReports.Name = "RadioGroupReports"
        Me.RadioGroupReports.Properties.Appearance.BackColor = CType(resources.GetObject("RadioGroupReports.Properties.Appearance.BackColor"), System.Drawing.Color)
        Me.RadioGroupReports.Properties.Appearance.Font = CType(resources.GetObject("RadioGroupReports.Properties.Appearance.Font"), System.Drawing.Font)
        Me.RadioGroupReports.Properties.Appearance.Options.UseBackColor = True
        Me.RadioGroupReports.Properties.Appearance.Options.UseFont = True
        Me.RadioGroupReports.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupReports.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items"), resources.GetString("RadioGroupReports.Properties.Items1")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items2"), resources.GetString("RadioGroupReports.Properties.Items3")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items4"), resources.GetString("RadioGroupReports.Properties.Items5")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items6"), resources.GetString("RadioGroupReports.Properties.Items7")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items8"), resources.GetString("RadioGroupReports.Properties.Items9")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items10"), resources.GetString("RadioGroupReports.Properties.Items11")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items12"), resources.GetString("RadioGroupReports.Properties.Items13")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupReports.Properties.Items14"), resources.GetString("RadioGroupReports.Properties.Items15"))})
        '
        'WizardPageRota
        '
        Me.WizardPageRota.Controls.Add(Me.BtnRotas)
        Me.WizardPageRota.Controls.Add(Me.GridControlRoutes)
        Me.WizardPageRota.Name = "WizardPageRota"
        resources.ApplyResources(Me.WizardPageRota, "WizardPageRota")
        '
        'BtnRotas
        '
        resources.ApplyResources(Me.BtnRotas, "BtnRotas")
        Me.BtnRotas.Image = CType(resources.GetObject("BtnRotas.Image"), System.Drawing.Image)
        Me.BtnRotas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnRotas.Name = "BtnRotas"
        '
        'GridControlRoutes
        '
        resources.ApplyResources(Me.GridControlRoutes, "GridControlRoutes")
        Me.GridControlRoutes.DataSource = Me.RoutesBindingSource
        Me.GridControlRoutes.MainView = Me.GridViewRoutes
        Me.GridControlRoutes.Name = "GridControlRoutes"
        Me.GridControlRoutes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRoutes})
        '
        'RoutesBindingSource
        '
        Me.RoutesBindingSource.DataMember = "Routes"
        Me.RoutesBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewRoutes
        '
        Me.GridViewRoutes.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRoutes.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRoutes.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewRoutes.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRoutes.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRoutes.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewRoutes.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewRoutes.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewRoutes.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewRoutes.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRoutes.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRoutes.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewRoutes.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewRoutes.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewRoutes.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRoutes.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRoutes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRoute})
        Me.GridViewRoutes.GridControl = Me.GridControlRoutes
        Me.GridViewRoutes.Name = "GridViewRoutes"
        Me.GridViewRoutes.OptionsBehavior.Editable = False
        Me.GridViewRoutes.OptionsView.ShowAutoFilterRow = True
        Me.GridViewRoutes.OptionsView.ShowFooter = True
        Me.GridViewRoutes.OptionsView.ShowGroupPanel = False
        Me.GridViewRoutes.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRoute, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRouteID
        '
        resources.ApplyResources(Me.colRouteID, "colRouteID")
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        Me.colRouteID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colRouteID.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colRouteID.Summary1"), resources.GetString("colRouteID.Summary2"))})
        '
        'colRoute
        '
        resources.ApplyResources(Me.colRoute, "colRoute")
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        '
        'WizardPageCompletion
        '
        Me.WizardPageCompletion.Controls.Add(Me.LabelControl2)
        Me.WizardPageCompletion.Controls.Add(Me.LabelControl1)
        Me.WizardPageCompletion.Controls.Add(Me.MonthCalendar2)
        Me.WizardPageCompletion.Controls.Add(Me.MonthCalendar1)
        resources.ApplyResources(Me.WizardPageCompletion, "WizardPageCompletion")
        Me.WizardPageCompletion.Name = "WizardPageCompletion"
        '
        'LabelControl2
        '
        Me.LabelControl2.Appearance.Font = CType(resources.GetObject("LabelControl2.Appearance.Font"), System.Drawing.Font)
        resources.ApplyResources(Me.LabelControl2, "LabelControl2")
        Me.LabelControl2.Name = "LabelControl2"
        '
        'LabelControl1
        '
        Me.LabelControl1.Appearance.Font = CType(resources.GetObject("LabelControl1.Appearance.Font"), System.Drawing.Font)
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'MonthCalendar2
        '
        resources.ApplyResources(Me.MonthCalendar2, "MonthCalendar2")
        Me.MonthCalendar2.MaxSelectionCount = 1
        Me.MonthCalendar2.Name = "MonthCalendar2"
        '
        'MonthCalendar1
        '
        resources.ApplyResources(Me.MonthCalendar1, "MonthCalendar1")
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Name = "MonthCalendar1"
        '
        'WizardPageReference
        '
        Me.WizardPageReference.Controls.Add(Me.GridControlReferences)
        Me.WizardPageReference.Controls.Add(Me.BtnReferencias)
        Me.WizardPageReference.Name = "WizardPageReference"
        resources.ApplyResources(Me.WizardPageReference, "WizardPageReference")
        '
        'GridControlReferences
        '
        resources.ApplyResources(Me.GridControlReferences, "GridControlReferences")
        Me.GridControlReferences.DataSource = Me.ReferenceBindingSource
        Me.GridControlReferences.MainView = Me.GridViewReferences
        Me.GridControlReferences.Name = "GridControlReferences"
        Me.GridControlReferences.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewReferences})
        '
        'ReferenceBindingSource
        '
        Me.ReferenceBindingSource.DataMember = "Reference"
        Me.ReferenceBindingSource.DataSource = Me.DSHelios
        '
        'GridViewReferences
        '
        Me.GridViewReferences.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewReferences.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewReferences.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewReferences.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewReferences.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferences.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewReferences.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewReferences.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewReferences.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewReferences.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewReferences.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewReferences.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferences.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewReferences.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewReferences.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewReferences.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewReferences.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewReferences.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewReferences.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferences.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewReferences.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewReferences.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewReferences.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewReferences.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewReferences.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferences.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewReferences.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferences.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewReferences.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewReferences.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReferenceID, Me.colReference, Me.colAddress, Me.colNumber, Me.colRegion, Me.colZIP, Me.colPhone, Me.colEMail, Me.colNote, Me.colAreaType, Me.colLatitude, Me.colLongitude, Me.colRadius, Me.colCoordinates, Me.colLatitudeIE, Me.colLongitudeIE, Me.colLatitudeSD, Me.colLongitudeSD, Me.colCountryID, Me.colCountry, Me.colCountryCode, Me.colStateID, Me.colState, Me.colStateCode, Me.colCityID, Me.colCity, Me.colTypeID, Me.colType, Me.colRiskID, Me.colRisk, Me.colReferenceID2})
        Me.GridViewReferences.GridControl = Me.GridControlReferences
        resources.ApplyResources(Me.GridViewReferences, "GridViewReferences")
        Me.GridViewReferences.Name = "GridViewReferences"
        Me.GridViewReferences.OptionsBehavior.Editable = False
        Me.GridViewReferences.OptionsView.ShowAutoFilterRow = True
        Me.GridViewReferences.OptionsView.ShowFooter = True
        Me.GridViewReferences.OptionsView.ShowGroupPanel = False
        Me.GridViewReferences.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colReference, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colReferenceID
        '
        resources.ApplyResources(Me.colReferenceID, "colReferenceID")
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colReferenceID.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colReferenceID.Summary1"), resources.GetString("colReferenceID.Summary2"))})
        '
        'colReference
        '
        resources.ApplyResources(Me.colReference, "colReference")
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        '
        'colAddress
        '
        resources.ApplyResources(Me.colAddress, "colAddress")
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        '
        'colNumber
        '
        resources.ApplyResources(Me.colNumber, "colNumber")
        Me.colNumber.FieldName = "Number"
        Me.colNumber.Name = "colNumber"
        '
        'colRegion
        '
        resources.ApplyResources(Me.colRegion, "colRegion")
        Me.colRegion.FieldName = "Region"
        Me.colRegion.Name = "colRegion"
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
        'colNote
        '
        resources.ApplyResources(Me.colNote, "colNote")
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        '
        'colAreaType
        '
        resources.ApplyResources(Me.colAreaType, "colAreaType")
        Me.colAreaType.FieldName = "AreaType"
        Me.colAreaType.Name = "colAreaType"
        '
        'colLatitude
        '
        resources.ApplyResources(Me.colLatitude, "colLatitude")
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        '
        'colLongitude
        '
        resources.ApplyResources(Me.colLongitude, "colLongitude")
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        '
        'colRadius
        '
        resources.ApplyResources(Me.colRadius, "colRadius")
        Me.colRadius.FieldName = "Radius"
        Me.colRadius.Name = "colRadius"
        '
        'colCoordinates
        '
        resources.ApplyResources(Me.colCoordinates, "colCoordinates")
        Me.colCoordinates.FieldName = "Coordinates"
        Me.colCoordinates.Name = "colCoordinates"
        '
        'colLatitudeIE
        '
        resources.ApplyResources(Me.colLatitudeIE, "colLatitudeIE")
        Me.colLatitudeIE.FieldName = "LatitudeIE"
        Me.colLatitudeIE.Name = "colLatitudeIE"
        '
        'colLongitudeIE
        '
        resources.ApplyResources(Me.colLongitudeIE, "colLongitudeIE")
        Me.colLongitudeIE.FieldName = "LongitudeIE"
        Me.colLongitudeIE.Name = "colLongitudeIE"
        '
        'colLatitudeSD
        '
        resources.ApplyResources(Me.colLatitudeSD, "colLatitudeSD")
        Me.colLatitudeSD.FieldName = "LatitudeSD"
        Me.colLatitudeSD.Name = "colLatitudeSD"
        '
        'colLongitudeSD
        '
        resources.ApplyResources(Me.colLongitudeSD, "colLongitudeSD")
        Me.colLongitudeSD.FieldName = "LongitudeSD"
        Me.colLongitudeSD.Name = "colLongitudeSD"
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
        'colTypeID
        '
        resources.ApplyResources(Me.colTypeID, "colTypeID")
        Me.colTypeID.FieldName = "TypeID"
        Me.colTypeID.Name = "colTypeID"
        '
        'colType
        '
        resources.ApplyResources(Me.colType, "colType")
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        '
        'colRiskID
        '
        resources.ApplyResources(Me.colRiskID, "colRiskID")
        Me.colRiskID.FieldName = "RiskID"
        Me.colRiskID.Name = "colRiskID"
        '
        'colRisk
        '
        resources.ApplyResources(Me.colRisk, "colRisk")
        Me.colRisk.FieldName = "Risk"
        Me.colRisk.Name = "colRisk"
        '
        'colReferenceID2
        '
        resources.ApplyResources(Me.colReferenceID2, "colReferenceID2")
        Me.colReferenceID2.FieldName = "ReferenceID2"
        Me.colReferenceID2.Name = "colReferenceID2"
        '
        'BtnReferencias
        '
        resources.ApplyResources(Me.BtnReferencias, "BtnReferencias")
        Me.BtnReferencias.Image = CType(resources.GetObject("BtnReferencias.Image"), System.Drawing.Image)
        Me.BtnReferencias.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnReferencias.Name = "BtnReferencias"
        '
        'WizardPageAtrasoChegada
        '
        Me.WizardPageAtrasoChegada.Controls.Add(Me.LbcArrival)
        Me.WizardPageAtrasoChegada.Name = "WizardPageAtrasoChegada"
        resources.ApplyResources(Me.WizardPageAtrasoChegada, "WizardPageAtrasoChegada")
        '
        'LbcArrival
        '
        resources.ApplyResources(Me.LbcArrival, "LbcArrival")
        Me.LbcArrival.Appearance.Font = CType(resources.GetObject("LbcArrival.Appearance.Font"), System.Drawing.Font)
        Me.LbcArrival.Appearance.Options.UseFont = True
        Me.LbcArrival.Name = "LbcArrival"
        '
        'WizardPageAtrasoPartida
        '
        Me.WizardPageAtrasoPartida.Controls.Add(Me.LbcDeparture)
        Me.WizardPageAtrasoPartida.Name = "WizardPageAtrasoPartida"
        resources.ApplyResources(Me.WizardPageAtrasoPartida, "WizardPageAtrasoPartida")
        '
        'LbcDeparture
        '
        resources.ApplyResources(Me.LbcDeparture, "LbcDeparture")
        Me.LbcDeparture.Appearance.Font = CType(resources.GetObject("LbcDeparture.Appearance.Font"), System.Drawing.Font)
        Me.LbcDeparture.Appearance.Options.UseFont = True
        Me.LbcDeparture.Name = "LbcDeparture"
        '
        'WizardPageRota2
        '
        Me.WizardPageRota2.Controls.Add(Me.BtnRotas2)
        Me.WizardPageRota2.Controls.Add(Me.GridControlRoutes2)
        Me.WizardPageRota2.Controls.Add(Me.RadioGroupRotas)
        Me.WizardPageRota2.Name = "WizardPageRota2"
        resources.ApplyResources(Me.WizardPageRota2, "WizardPageRota2")
        '
        'BtnRotas2
        '
        resources.ApplyResources(Me.BtnRotas2, "BtnRotas2")
        Me.BtnRotas2.Image = CType(resources.GetObject("BtnRotas2.Image"), System.Drawing.Image)
        Me.BtnRotas2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnRotas2.Name = "BtnRotas2"
        '
        'GridControlRoutes2
        '
        resources.ApplyResources(Me.GridControlRoutes2, "GridControlRoutes2")
        Me.GridControlRoutes2.DataSource = Me.Routes2BindingSource
        Me.GridControlRoutes2.MainView = Me.GridViewRoutes2
        Me.GridControlRoutes2.Name = "GridControlRoutes2"
        Me.GridControlRoutes2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEdit})
        Me.GridControlRoutes2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRoutes2})
        '
        'Routes2BindingSource
        '
        Me.Routes2BindingSource.DataMember = "Routes2"
        Me.Routes2BindingSource.DataSource = Me.DSHelios
        '
        'GridViewRoutes2
        '
        Me.GridViewRoutes2.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes2.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRoutes2.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRoutes2.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewRoutes2.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes2.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRoutes2.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRoutes2.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewRoutes2.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewRoutes2.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewRoutes2.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewRoutes2.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRoutes2.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRoutes2.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRoutes2.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewRoutes2.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewRoutes2.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewRoutes2.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRoutes2.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRoutes2.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRoutes2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected, Me.colRouteID2, Me.colRoute2})
        Me.GridViewRoutes2.GridControl = Me.GridControlRoutes2
        Me.GridViewRoutes2.Name = "GridViewRoutes2"
        Me.GridViewRoutes2.OptionsSelection.MultiSelect = True
        Me.GridViewRoutes2.OptionsView.ShowGroupPanel = False
        Me.GridViewRoutes2.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRoute2, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colSelected
        '
        Me.colSelected.ColumnEdit = Me.CheckEdit
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        resources.ApplyResources(Me.colSelected, "colSelected")
        '
        'CheckEdit
        '
        resources.ApplyResources(Me.CheckEdit, "CheckEdit")
        Me.CheckEdit.Name = "CheckEdit"
        Me.CheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'colRouteID2
        '
        resources.ApplyResources(Me.colRouteID2, "colRouteID2")
        Me.colRouteID2.FieldName = "RouteID"
        Me.colRouteID2.Name = "colRouteID2"
        Me.colRouteID2.OptionsColumn.AllowEdit = False
        '
        'colRoute2
        '
        resources.ApplyResources(Me.colRoute2, "colRoute2")
        Me.colRoute2.FieldName = "Route"
        Me.colRoute2.Name = "colRoute2"
        Me.colRoute2.OptionsColumn.AllowEdit = False
        '
        'RadioGroupRotas
        '
        resources.ApplyResources(Me.RadioGroupRotas, "RadioGroupRotas")
        Me.RadioGroupRotas.Name = "RadioGroupRotas"
        Me.RadioGroupRotas.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupRotas.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupRotas.Properties.Items"), resources.GetString("RadioGroupRotas.Properties.Items1")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupRotas.Properties.Items2"), resources.GetString("RadioGroupRotas.Properties.Items3"))})
        '
        'DSTimeLine
        '
        Me.DSTimeLine.DataSetName = "DSTimeLine"
        Me.DSTimeLine.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'FrmTimeLineRptWizard
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ReportWizard)
        Me.Name = "FrmTimeLineRptWizard"
        CType(Me.ReportWizard, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ReportWizard.ResumeLayout(False)
        Me.WizardPageWelcome.ResumeLayout(False)
        Me.WizardPageWelcome.PerformLayout()
        CType(Me.RadioGroupReports.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageRota.ResumeLayout(False)
        CType(Me.GridControlRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageCompletion.ResumeLayout(False)
        Me.WizardPageCompletion.PerformLayout()
        Me.WizardPageReference.ResumeLayout(False)
        CType(Me.GridControlReferences, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewReferences, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageAtrasoChegada.ResumeLayout(False)
        CType(Me.LbcArrival, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageAtrasoPartida.ResumeLayout(False)
        CType(Me.LbcDeparture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageRota2.ResumeLayout(False)
        CType(Me.GridControlRoutes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Routes2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRoutes2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroupRotas.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSTimeLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents WizardPageWelcome As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents WizardPageRota As DevExpress.XtraWizard.WizardPage
    Friend WithEvents WizardPageCompletion As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents WizardPageReference As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroupReports As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents WizardPageAtrasoChegada As DevExpress.XtraWizard.WizardPage
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DSHelios As DSHelios
    Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControlRoutes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRoutes As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LbcArrival As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents WizardPageAtrasoPartida As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LbcDeparture As DevExpress.XtraEditors.ListBoxControl
    Friend WithEvents ReportWizard As DevExpress.XtraWizard.WizardControl
    Friend WithEvents BtnRotas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnReferencias As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DSTimeLine As DSTimeLine
    Friend WithEvents ReferenceBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridControlReferences As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewReferences As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colReferenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNumber As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRegion As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colZIP As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEMail As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAreaType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRadius As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCoordinates As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitudeIE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitudeIE As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitudeSD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitudeSD As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCountryCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStateID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStateCode As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCityID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRiskID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRisk As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferenceID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WizardPageRota2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents RadioGroupRotas As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents GridControlRoutes2 As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRoutes2 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRouteID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents BtnRotas2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Routes2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
End Class
