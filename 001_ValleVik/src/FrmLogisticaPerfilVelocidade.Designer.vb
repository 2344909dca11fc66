<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogisticaPerfilVelocidade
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
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents ContextMenu1 As System.Windows.Forms.ContextMenu
    Friend WithEvents mItemPrint As System.Windows.Forms.MenuItem
    Friend WithEvents mItemPrintPreview As System.Windows.Forms.MenuItem
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents UnitsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnListaUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CustomPanel1 As ValleVik.CustomPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChartControl1 As DevExpress.XtraCharts.ChartControl
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn

    '''<summary>
    '''Required method for Designer support - do not modify
    '''the contents of this method with the code editor.
    '''</summary>
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmLogisticaPerfilVelocidade))
        Dim XyDiagram1 As DevExpress.XtraCharts.XYDiagram = New DevExpress.XtraCharts.XYDiagram
        Dim Series1 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim PointSeriesLabel1 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView1 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim Series2 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim PointSeriesLabel2 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView2 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim Series3 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim PointSeriesLabel3 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView3 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim Series4 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim PointSeriesLabel4 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView4 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim Series5 As DevExpress.XtraCharts.Series = New DevExpress.XtraCharts.Series
        Dim PointSeriesLabel5 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim SplineSeriesView1 As DevExpress.XtraCharts.SplineSeriesView = New DevExpress.XtraCharts.SplineSeriesView
        Dim PointSeriesLabel6 As DevExpress.XtraCharts.PointSeriesLabel = New DevExpress.XtraCharts.PointSeriesLabel
        Dim LineSeriesView5 As DevExpress.XtraCharts.LineSeriesView = New DevExpress.XtraCharts.LineSeriesView
        Dim ChartTitle1 As DevExpress.XtraCharts.ChartTitle = New DevExpress.XtraCharts.ChartTitle
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar
        Me.tbbSair = New System.Windows.Forms.ToolBarButton
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton
        Me.ContextMenu1 = New System.Windows.Forms.ContextMenu
        Me.mItemPrint = New System.Windows.Forms.MenuItem
        Me.mItemPrintPreview = New System.Windows.Forms.MenuItem
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton
        Me.Label1 = New System.Windows.Forms.Label
        Me.BtnListaUnidades = New DevExpress.XtraEditors.SimpleButton
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl
        Me.UnitsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn
        Me.CustomPanel1 = New ValleVik.CustomPanel
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit
        Me.ChartControl1 = New DevExpress.XtraCharts.ChartControl
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerLeft.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(PointSeriesLabel6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Imprimir24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbImprimir})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.TabStop = True
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'tbbImprimir
        '
        Me.tbbImprimir.DropDownMenu = Me.ContextMenu1
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbImprimir.Tag = "Imprimir"
        '
        'ContextMenu1
        '
        Me.ContextMenu1.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mItemPrint, Me.mItemPrintPreview})
        '
        'mItemPrint
        '
        Me.mItemPrint.Index = 0
        resources.ApplyResources(Me.mItemPrint, "mItemPrint")
        '
        'mItemPrintPreview
        '
        Me.mItemPrintPreview.Index = 1
        resources.ApplyResources(Me.mItemPrintPreview, "mItemPrintPreview")
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerLeft})
        Me.DockManager1.DockingOptions.FloatOnDblClick = False
        Me.DockManager1.DockingOptions.ShowAutoHideButton = False
        Me.DockManager1.DockingOptions.ShowCloseButton = False
        Me.DockManager1.DockingOptions.ShowMaximizeButton = False
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerLeft
        '
        Me.hideContainerLeft.BackColor = System.Drawing.Color.FromArgb(CType(CType(235, Byte), Integer), CType(CType(236, Byte), Integer), CType(CType(239, Byte), Integer))
        Me.hideContainerLeft.Controls.Add(Me.DockPanel1)
        resources.ApplyResources(Me.hideContainerLeft, "hideContainerLeft")
        Me.hideContainerLeft.Name = "hideContainerLeft"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.FloatVertical = True
        Me.DockPanel1.ID = New System.Guid("e827687d-80cd-438f-b768-29f8034d8365")
        resources.ApplyResources(Me.DockPanel1, "DockPanel1")
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(289, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.BtnListar)
        Me.DockPanel1_Container.Controls.Add(Me.Label1)
        Me.DockPanel1_Container.Controls.Add(Me.BtnListaUnidades)
        Me.DockPanel1_Container.Controls.Add(Me.GridUnidades)
        Me.DockPanel1_Container.Controls.Add(Me.CustomPanel1)
        resources.ApplyResources(Me.DockPanel1_Container, "DockPanel1_Container")
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'BtnListar
        '
        resources.ApplyResources(Me.BtnListar, "BtnListar")
        Me.BtnListar.Name = "BtnListar"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Name = "Label1"
        '
        'BtnListaUnidades
        '
        Me.BtnListaUnidades.Image = CType(resources.GetObject("BtnListaUnidades.Image"), System.Drawing.Image)
        Me.BtnListaUnidades.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        resources.ApplyResources(Me.BtnListaUnidades, "BtnListaUnidades")
        Me.BtnListaUnidades.Name = "BtnListaUnidades"
        '
        'GridUnidades
        '
        Me.GridUnidades.DataSource = Me.UnitsListBindingSource
        resources.ApplyResources(Me.GridUnidades, "GridUnidades")
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        '
        'UnitsListBindingSource
        '
        Me.UnitsListBindingSource.DataMember = "UnitsList"
        Me.UnitsListBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewUnidades
        '
        Me.ViewUnidades.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewUnidades.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewUnidades.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewUnidades.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colUnitID, Me.colAccountID, Me.colAccount})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        resources.ApplyResources(Me.ViewUnidades, "ViewUnidades")
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ColumnAutoWidth = False
        Me.ViewUnidades.OptionsView.ShowAutoFilterRow = True
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        '
        'colRepositoryID
        '
        resources.ApplyResources(Me.colRepositoryID, "colRepositoryID")
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        '
        'colRepository
        '
        resources.ApplyResources(Me.colRepository, "colRepository")
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        '
        'colAccountID
        '
        resources.ApplyResources(Me.colAccountID, "colAccountID")
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        '
        'colAccount
        '
        resources.ApplyResources(Me.colAccount, "colAccount")
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'CustomPanel1
        '
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LabelControl1)
        Me.CustomPanel1.Controls.Add(Me.DateEdit2)
        Me.CustomPanel1.Controls.Add(Me.DateEdit1)
        Me.CustomPanel1.Curvature = 5
        Me.CustomPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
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
        'ChartControl1
        '
        resources.ApplyResources(Me.ChartControl1, "ChartControl1")
        XyDiagram1.AxisX.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisX.Range.SideMarginsEnabled = True
        XyDiagram1.AxisX.VisibleInPanesSerializable = "-1"
        XyDiagram1.AxisY.Range.ScrollingRange.SideMarginsEnabled = True
        XyDiagram1.AxisY.Range.SideMarginsEnabled = True
        XyDiagram1.AxisY.VisibleInPanesSerializable = "-1"
        Me.ChartControl1.Diagram = XyDiagram1
        Me.ChartControl1.Name = "ChartControl1"
        Series1.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PointSeriesLabel1.LineVisible = True
        Series1.Label = PointSeriesLabel1
        Series1.LabelsVisibility = DevExpress.Utils.DefaultBoolean.[False]
        resources.ApplyResources(Series1, "Series1")
        LineSeriesView1.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Series1.View = LineSeriesView1
        Series2.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PointSeriesLabel2.LineVisible = True
        Series2.Label = PointSeriesLabel2
        resources.ApplyResources(Series2, "Series2")
        LineSeriesView2.Color = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Series2.View = LineSeriesView2
        Series3.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PointSeriesLabel3.LineVisible = True
        Series3.Label = PointSeriesLabel3
        resources.ApplyResources(Series3, "Series3")
        LineSeriesView3.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(0, Byte), Integer))
        Series3.View = LineSeriesView3
        Series4.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PointSeriesLabel4.LineVisible = True
        Series4.Label = PointSeriesLabel4
        resources.ApplyResources(Series4, "Series4")
        LineSeriesView4.Color = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Series4.View = LineSeriesView4
        Series5.ArgumentScaleType = DevExpress.XtraCharts.ScaleType.Qualitative
        PointSeriesLabel5.LineVisible = True
        Series5.Label = PointSeriesLabel5
        resources.ApplyResources(Series5, "Series5")
        SplineSeriesView1.Color = System.Drawing.Color.SteelBlue
        Series5.View = SplineSeriesView1
        Me.ChartControl1.SeriesSerializable = New DevExpress.XtraCharts.Series() {Series1, Series2, Series3, Series4, Series5}
        PointSeriesLabel6.LineVisible = True
        Me.ChartControl1.SeriesTemplate.Label = PointSeriesLabel6
        Me.ChartControl1.SeriesTemplate.View = LineSeriesView5
        resources.ApplyResources(ChartTitle1, "ChartTitle1")
        Me.ChartControl1.Titles.AddRange(New DevExpress.XtraCharts.ChartTitle() {ChartTitle1})
        '
        '$this
        '
        resources.ApplyResources(Me, "$this")
        Me.Controls.Add(Me.ChartControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.hideContainerLeft)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmLogisticaPerfilVelocidade"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerLeft.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        Me.DockPanel1_Container.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.CustomPanel1.PerformLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(XyDiagram1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(SplineSeriesView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Series5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(PointSeriesLabel6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(LineSeriesView5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChartControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
