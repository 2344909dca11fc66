Partial Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVideo))
        Me.SplitContainerControlMap = New DevExpress.XtraEditors.SplitContainerControl()
        Me.MapCtrl = New MapControl.MapControl()
        Me.txtEndereco = New System.Windows.Forms.TextBox()
        Me.SplitContainerControlForm = New DevExpress.XtraEditors.SplitContainerControl()
        Me.SplitContainerControlUnits = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GroupControlIO = New DevExpress.XtraEditors.GroupControl()
        Me.GridDevices = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryParamsStateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.ViewDevices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListDevices = New DevExpress.Utils.ImageCollection(Me.components)
        Me.colParameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControlCmd = New DevExpress.XtraEditors.GroupControl()
        Me.GridUnidCmd = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryCommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewUnidCmd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnEnviarComando = New DevExpress.XtraEditors.SimpleButton()
        Me.DropDownButtonUnits = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupUnidades = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnAtualizarListaUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.UnitsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.LayoutControlMain = New DevExpress.XtraLayout.LayoutControl()
        Me.GroupControlMap = New DevExpress.XtraEditors.GroupControl()
        Me.GroupControlCam1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnPlayCam1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnStopCam1 = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabControlAux = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageVideo = New DevExpress.XtraTab.XtraTabPage()
        Me.LayoutControlAuxCam = New DevExpress.XtraLayout.LayoutControl()
        Me.GroupControlCam2 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnUpCam2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPlayCam2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnStopCam2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlCam4 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnUpCam4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPlayCam4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnStopCam4 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControlCam3 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnUpCam3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnPlayCam3 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnStopCam3 = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup2 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItemCam4 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemCam3 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemCam2 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.XtraTabPageEventos = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlEvt = New DevExpress.XtraGrid.GridControl()
        Me.EventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridView = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemAlerta = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemGPS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemIGN = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNwkStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemGPRS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colNwkStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colMsgStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DropDownButtonRota = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerRot = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnRotaSair = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRotaAplicar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnListaRotas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridRotas = New DevExpress.XtraGrid.GridControl()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewRotas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.DropDownButtonRef = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerRef = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.LinkRefresh = New System.Windows.Forms.LinkLabel()
        Me.BtnSair = New System.Windows.Forms.Button()
        Me.BtnAplicar = New System.Windows.Forms.Button()
        Me.LinkNew = New System.Windows.Forms.LinkLabel()
        Me.LinkNone = New System.Windows.Forms.LinkLabel()
        Me.LinkAll = New System.Windows.Forms.LinkLabel()
        Me.lvLista = New System.Windows.Forms.ListView()
        Me.chIcon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chType = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BtnLimparLista = New DevExpress.XtraEditors.SimpleButton()
        Me.LayoutControlGroup1 = New DevExpress.XtraLayout.LayoutControlGroup()
        Me.LayoutControlItemTabs = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemCam1 = New DevExpress.XtraLayout.LayoutControlItem()
        Me.LayoutControlItemMap = New DevExpress.XtraLayout.LayoutControlItem()
        Me.ImageListPDR = New System.Windows.Forms.ImageList(Me.components)
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainerControlMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlMap.SuspendLayout()
        CType(Me.SplitContainerControlForm, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlForm.SuspendLayout()
        CType(Me.SplitContainerControlUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControlUnits.SuspendLayout()
        CType(Me.GroupControlIO, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlIO.SuspendLayout()
        CType(Me.GridDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryParamsStateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageListDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GroupControlCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlCmd.SuspendLayout()
        CType(Me.GridUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupUnidades.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlMain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControlMain.SuspendLayout()
        CType(Me.GroupControlMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlMap.SuspendLayout()
        CType(Me.GroupControlCam1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlCam1.SuspendLayout()
        CType(Me.XtraTabControlAux, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControlAux.SuspendLayout()
        Me.XtraTabPageVideo.SuspendLayout()
        CType(Me.LayoutControlAuxCam, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.LayoutControlAuxCam.SuspendLayout()
        CType(Me.GroupControlCam2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlCam2.SuspendLayout()
        CType(Me.GroupControlCam4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlCam4.SuspendLayout()
        CType(Me.GroupControlCam3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControlCam3.SuspendLayout()
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemCam4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemCam3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemCam2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPageEventos.SuspendLayout()
        CType(Me.GridControlEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemAlerta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerRot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerRot.SuspendLayout()
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerRef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerRef.SuspendLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemTabs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemCam1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LayoutControlItemMap, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControlMap
        '
        resources.ApplyResources(Me.SplitContainerControlMap, "SplitContainerControlMap")
        Me.SplitContainerControlMap.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControlMap.Horizontal = False
        Me.SplitContainerControlMap.Name = "SplitContainerControlMap"
        '
        'SplitContainerControlMap.Panel1
        '
        Me.SplitContainerControlMap.Panel1.Controls.Add(Me.MapCtrl)
        resources.ApplyResources(Me.SplitContainerControlMap.Panel1, "SplitContainerControlMap.Panel1")
        '
        'SplitContainerControlMap.Panel2
        '
        Me.SplitContainerControlMap.Panel2.Controls.Add(Me.txtEndereco)
        resources.ApplyResources(Me.SplitContainerControlMap.Panel2, "SplitContainerControlMap.Panel2")
        Me.SplitContainerControlMap.SplitterPosition = 35
        '
        'MapCtrl
        '
        resources.ApplyResources(Me.MapCtrl, "MapCtrl")
        Me.MapCtrl.Name = "MapCtrl"
        '
        'txtEndereco
        '
        Me.txtEndereco.BorderStyle = System.Windows.Forms.BorderStyle.None
        resources.ApplyResources(Me.txtEndereco, "txtEndereco")
        Me.txtEndereco.Name = "txtEndereco"
        Me.txtEndereco.ReadOnly = True
        '
        'SplitContainerControlForm
        '
        resources.ApplyResources(Me.SplitContainerControlForm, "SplitContainerControlForm")
        Me.SplitContainerControlForm.Name = "SplitContainerControlForm"
        '
        'SplitContainerControlForm.Panel1
        '
        Me.SplitContainerControlForm.Panel1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.SplitContainerControlForm.Panel1.Controls.Add(Me.SplitContainerControlUnits)
        Me.SplitContainerControlForm.Panel1.Controls.Add(Me.BtnEnviarComando)
        Me.SplitContainerControlForm.Panel1.Controls.Add(Me.DropDownButtonUnits)
        resources.ApplyResources(Me.SplitContainerControlForm.Panel1, "SplitContainerControlForm.Panel1")
        '
        'SplitContainerControlForm.Panel2
        '
        Me.SplitContainerControlForm.Panel2.Controls.Add(Me.LayoutControlMain)
        resources.ApplyResources(Me.SplitContainerControlForm.Panel2, "SplitContainerControlForm.Panel2")
        Me.SplitContainerControlForm.SplitterPosition = 251
        '
        'SplitContainerControlUnits
        '
        resources.ApplyResources(Me.SplitContainerControlUnits, "SplitContainerControlUnits")
        Me.SplitContainerControlUnits.Horizontal = False
        Me.SplitContainerControlUnits.Name = "SplitContainerControlUnits"
        '
        'SplitContainerControlUnits.Panel1
        '
        Me.SplitContainerControlUnits.Panel1.Controls.Add(Me.GroupControlIO)
        resources.ApplyResources(Me.SplitContainerControlUnits.Panel1, "SplitContainerControlUnits.Panel1")
        '
        'SplitContainerControlUnits.Panel2
        '
        Me.SplitContainerControlUnits.Panel2.Controls.Add(Me.GroupControlCmd)
        resources.ApplyResources(Me.SplitContainerControlUnits.Panel2, "SplitContainerControlUnits.Panel2")
        Me.SplitContainerControlUnits.SplitterPosition = 241
        '
        'GroupControlIO
        '
        Me.GroupControlIO.Controls.Add(Me.GridDevices)
        resources.ApplyResources(Me.GroupControlIO, "GroupControlIO")
        Me.GroupControlIO.Name = "GroupControlIO"
        '
        'GridDevices
        '
        Me.GridDevices.DataSource = Me.RepositoryParamsStateBindingSource
        resources.ApplyResources(Me.GridDevices, "GridDevices")
        Me.GridDevices.MainView = Me.ViewDevices
        Me.GridDevices.Name = "GridDevices"
        Me.GridDevices.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemImageComboBox1})
        Me.GridDevices.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewDevices})
        '
        'RepositoryParamsStateBindingSource
        '
        Me.RepositoryParamsStateBindingSource.DataMember = "RepositoryParamsState"
        Me.RepositoryParamsStateBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewDevices
        '
        Me.ViewDevices.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewDevices.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewDevices.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewDevices.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewDevices.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewDevices.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewDevices.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewDevices.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewDevices.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewDevices.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewDevices.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewDevices.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewDevices.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewDevices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID2, Me.colParID, Me.colParType, Me.colParameter, Me.colParState})
        Me.ViewDevices.GridControl = Me.GridDevices
        resources.ApplyResources(Me.ViewDevices, "ViewDevices")
        Me.ViewDevices.Name = "ViewDevices"
        Me.ViewDevices.OptionsBehavior.Editable = False
        Me.ViewDevices.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.ViewDevices.OptionsSelection.EnableAppearanceFocusedRow = False
        Me.ViewDevices.OptionsSelection.EnableAppearanceHideSelection = False
        Me.ViewDevices.OptionsSelection.UseIndicatorForSelection = False
        Me.ViewDevices.OptionsView.ShowGroupPanel = False
        Me.ViewDevices.OptionsView.ShowIndicator = False
        '
        'colUnitID2
        '
        Me.colUnitID2.FieldName = "UnitID"
        Me.colUnitID2.Name = "colUnitID2"
        '
        'colParID
        '
        resources.ApplyResources(Me.colParID, "colParID")
        Me.colParID.FieldName = "ParID"
        Me.colParID.Name = "colParID"
        '
        'colParType
        '
        resources.ApplyResources(Me.colParType, "colParType")
        Me.colParType.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colParType.FieldName = "ParType"
        Me.colParType.Name = "colParType"
        '
        'RepositoryItemImageComboBox1
        '
        resources.ApplyResources(Me.RepositoryItemImageComboBox1, "RepositoryItemImageComboBox1")
        Me.RepositoryItemImageComboBox1.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepositoryItemImageComboBox1.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryItemImageComboBox1.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items"), resources.GetString("RepositoryItemImageComboBox1.Items1"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items3"), resources.GetString("RepositoryItemImageComboBox1.Items4"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("RepositoryItemImageComboBox1.Items6"), resources.GetString("RepositoryItemImageComboBox1.Items7"), CType(resources.GetObject("RepositoryItemImageComboBox1.Items8"), Integer))})
        Me.RepositoryItemImageComboBox1.Name = "RepositoryItemImageComboBox1"
        Me.RepositoryItemImageComboBox1.SmallImages = Me.ImageListDevices
        '
        'ImageListDevices
        '
        Me.ImageListDevices.ImageStream = CType(resources.GetObject("ImageListDevices.ImageStream"), DevExpress.Utils.ImageCollectionStreamer)
        '
        'colParameter
        '
        resources.ApplyResources(Me.colParameter, "colParameter")
        Me.colParameter.FieldName = "Parameter"
        Me.colParameter.Name = "colParameter"
        '
        'colParState
        '
        resources.ApplyResources(Me.colParState, "colParState")
        Me.colParState.FieldName = "ParState"
        Me.colParState.Name = "colParState"
        Me.colParState.OptionsColumn.ReadOnly = True
        '
        'GroupControlCmd
        '
        Me.GroupControlCmd.Controls.Add(Me.GridUnidCmd)
        resources.ApplyResources(Me.GroupControlCmd, "GroupControlCmd")
        Me.GroupControlCmd.Name = "GroupControlCmd"
        '
        'GridUnidCmd
        '
        Me.GridUnidCmd.DataSource = Me.RepositoryCommandsBindingSource
        resources.ApplyResources(Me.GridUnidCmd, "GridUnidCmd")
        Me.GridUnidCmd.MainView = Me.ViewUnidCmd
        Me.GridUnidCmd.Name = "GridUnidCmd"
        Me.GridUnidCmd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidCmd})
        '
        'RepositoryCommandsBindingSource
        '
        Me.RepositoryCommandsBindingSource.DataMember = "RepositoryCommands"
        Me.RepositoryCommandsBindingSource.DataSource = Me.DSHelios
        '
        'ViewUnidCmd
        '
        Me.ViewUnidCmd.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidCmd.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewUnidCmd.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewUnidCmd.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewUnidCmd.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidCmd.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewUnidCmd.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewUnidCmd.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewUnidCmd.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewUnidCmd.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidCmd.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewUnidCmd.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewUnidCmd.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewUnidCmd.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidCmd.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewUnidCmd.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidCmd.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewUnidCmd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewUnidCmd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBUnitID, Me.colBCmdID, Me.colBCmdTypeID, Me.colBCmdType, Me.colBCmdClass, Me.colBCommand})
        Me.ViewUnidCmd.CustomizationFormBounds = New System.Drawing.Rectangle(759, 433, 208, 194)
        Me.ViewUnidCmd.GridControl = Me.GridUnidCmd
        resources.ApplyResources(Me.ViewUnidCmd, "ViewUnidCmd")
        Me.ViewUnidCmd.Name = "ViewUnidCmd"
        Me.ViewUnidCmd.OptionsBehavior.Editable = False
        Me.ViewUnidCmd.OptionsSelection.UseIndicatorForSelection = False
        Me.ViewUnidCmd.OptionsView.ShowGroupPanel = False
        '
        'colBUnitID
        '
        resources.ApplyResources(Me.colBUnitID, "colBUnitID")
        Me.colBUnitID.FieldName = "UnitID"
        Me.colBUnitID.Name = "colBUnitID"
        '
        'colBCmdID
        '
        resources.ApplyResources(Me.colBCmdID, "colBCmdID")
        Me.colBCmdID.FieldName = "CmdID"
        Me.colBCmdID.Name = "colBCmdID"
        '
        'colBCmdTypeID
        '
        resources.ApplyResources(Me.colBCmdTypeID, "colBCmdTypeID")
        Me.colBCmdTypeID.FieldName = "CmdTypeID"
        Me.colBCmdTypeID.Name = "colBCmdTypeID"
        '
        'colBCmdType
        '
        resources.ApplyResources(Me.colBCmdType, "colBCmdType")
        Me.colBCmdType.FieldName = "CmdType"
        Me.colBCmdType.Name = "colBCmdType"
        '
        'colBCmdClass
        '
        resources.ApplyResources(Me.colBCmdClass, "colBCmdClass")
        Me.colBCmdClass.FieldName = "CmdClass"
        Me.colBCmdClass.Name = "colBCmdClass"
        '
        'colBCommand
        '
        resources.ApplyResources(Me.colBCommand, "colBCommand")
        Me.colBCommand.FieldName = "Command"
        Me.colBCommand.Name = "colBCommand"
        '
        'BtnEnviarComando
        '
        resources.ApplyResources(Me.BtnEnviarComando, "BtnEnviarComando")
        Me.BtnEnviarComando.Name = "BtnEnviarComando"
        '
        'DropDownButtonUnits
        '
        resources.ApplyResources(Me.DropDownButtonUnits, "DropDownButtonUnits")
        Me.DropDownButtonUnits.Appearance.Font = CType(resources.GetObject("DropDownButtonUnits.Appearance.Font"), System.Drawing.Font)
        Me.DropDownButtonUnits.Appearance.Options.UseFont = True
        Me.DropDownButtonUnits.DropDownControl = Me.PopupUnidades
        Me.DropDownButtonUnits.MenuManager = Me.BarManager1
        Me.DropDownButtonUnits.Name = "DropDownButtonUnits"
        '
        'PopupUnidades
        '
        Me.PopupUnidades.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupUnidades.Controls.Add(Me.BtnAtualizarListaUnidades)
        Me.PopupUnidades.Controls.Add(Me.GridUnidades)
        resources.ApplyResources(Me.PopupUnidades, "PopupUnidades")
        Me.PopupUnidades.Manager = Me.BarManager1
        Me.PopupUnidades.Name = "PopupUnidades"
        '
        'BtnAtualizarListaUnidades
        '
        Me.BtnAtualizarListaUnidades.Image = CType(resources.GetObject("BtnAtualizarListaUnidades.Image"), System.Drawing.Image)
        Me.BtnAtualizarListaUnidades.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.BtnAtualizarListaUnidades, "BtnAtualizarListaUnidades")
        Me.BtnAtualizarListaUnidades.Name = "BtnAtualizarListaUnidades"
        '
        'GridUnidades
        '
        Me.GridUnidades.AllowRestoreSelectionAndFocusedRow = DevExpress.Utils.DefaultBoolean.[True]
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
        Me.ViewUnidades.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colAccountID, Me.colAccount, Me.colUnitID1})
        Me.ViewUnidades.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.ViewUnidades.GridControl = Me.GridUnidades
        resources.ApplyResources(Me.ViewUnidades, "ViewUnidades")
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ColumnAutoWidth = False
        Me.ViewUnidades.OptionsView.ShowAutoFilterRow = True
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
        'colUnitID1
        '
        resources.ApplyResources(Me.colUnitID1, "colUnitID1")
        Me.colUnitID1.FieldName = "UnitID"
        Me.colUnitID1.Name = "colUnitID1"
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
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
        'LayoutControlMain
        '
        Me.LayoutControlMain.Controls.Add(Me.GroupControlMap)
        Me.LayoutControlMain.Controls.Add(Me.GroupControlCam1)
        Me.LayoutControlMain.Controls.Add(Me.XtraTabControlAux)
        resources.ApplyResources(Me.LayoutControlMain, "LayoutControlMain")
        Me.LayoutControlMain.Name = "LayoutControlMain"
        Me.LayoutControlMain.OptionsView.UseSkinIndents = False
        Me.LayoutControlMain.Root = Me.LayoutControlGroup1
        '
        'GroupControlMap
        '
        Me.GroupControlMap.AppearanceCaption.Options.UseFont = True
        Me.GroupControlMap.Controls.Add(Me.SplitContainerControlMap)
        resources.ApplyResources(Me.GroupControlMap, "GroupControlMap")
        Me.GroupControlMap.Name = "GroupControlMap"
        '
        'GroupControlCam1
        '
        Me.GroupControlCam1.AllowDrop = True
        Me.GroupControlCam1.AppearanceCaption.Options.UseFont = True
        Me.GroupControlCam1.Controls.Add(Me.BtnPlayCam1)
        Me.GroupControlCam1.Controls.Add(Me.BtnStopCam1)
        resources.ApplyResources(Me.GroupControlCam1, "GroupControlCam1")
        Me.GroupControlCam1.Name = "GroupControlCam1"
        '
        'BtnPlayCam1
        '
        resources.ApplyResources(Me.BtnPlayCam1, "BtnPlayCam1")
        Me.BtnPlayCam1.Image = My.Resources.Resources.Direita2
        Me.BtnPlayCam1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnPlayCam1.Name = "BtnPlayCam1"
        '
        'BtnStopCam1
        '
        resources.ApplyResources(Me.BtnStopCam1, "BtnStopCam1")
        Me.BtnStopCam1.Image = CType(resources.GetObject("BtnStopCam1.Image"), System.Drawing.Image)
        Me.BtnStopCam1.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnStopCam1.Name = "BtnStopCam1"
        '
        'XtraTabControlAux
        '
        resources.ApplyResources(Me.XtraTabControlAux, "XtraTabControlAux")
        Me.XtraTabControlAux.Name = "XtraTabControlAux"
        Me.XtraTabControlAux.SelectedTabPage = Me.XtraTabPageVideo
        Me.XtraTabControlAux.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageEventos, Me.XtraTabPageVideo})
        '
        'XtraTabPageVideo
        '
        Me.XtraTabPageVideo.Controls.Add(Me.LayoutControlAuxCam)
        Me.XtraTabPageVideo.Name = "XtraTabPageVideo"
        resources.ApplyResources(Me.XtraTabPageVideo, "XtraTabPageVideo")
        '
        'LayoutControlAuxCam
        '
        Me.LayoutControlAuxCam.Controls.Add(Me.GroupControlCam2)
        Me.LayoutControlAuxCam.Controls.Add(Me.GroupControlCam4)
        Me.LayoutControlAuxCam.Controls.Add(Me.GroupControlCam3)
        resources.ApplyResources(Me.LayoutControlAuxCam, "LayoutControlAuxCam")
        Me.LayoutControlAuxCam.Name = "LayoutControlAuxCam"
        Me.LayoutControlAuxCam.OptionsView.UseSkinIndents = False
        Me.LayoutControlAuxCam.Root = Me.LayoutControlGroup2
        '
        'GroupControlCam2
        '
        Me.GroupControlCam2.AllowDrop = True
        Me.GroupControlCam2.Controls.Add(Me.BtnUpCam2)
        Me.GroupControlCam2.Controls.Add(Me.BtnPlayCam2)
        Me.GroupControlCam2.Controls.Add(Me.BtnStopCam2)
        resources.ApplyResources(Me.GroupControlCam2, "GroupControlCam2")
        Me.GroupControlCam2.Name = "GroupControlCam2"
        '
        'BtnUpCam2
        '
        resources.ApplyResources(Me.BtnUpCam2, "BtnUpCam2")
        Me.BtnUpCam2.Image = My.Resources.Resources.Acima
        Me.BtnUpCam2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnUpCam2.Name = "BtnUpCam2"
        '
        'BtnPlayCam2
        '
        resources.ApplyResources(Me.BtnPlayCam2, "BtnPlayCam2")
        Me.BtnPlayCam2.Image = My.Resources.Resources.Direita2
        Me.BtnPlayCam2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnPlayCam2.Name = "BtnPlayCam2"
        '
        'BtnStopCam2
        '
        resources.ApplyResources(Me.BtnStopCam2, "BtnStopCam2")
        Me.BtnStopCam2.Appearance.ForeColor = CType(resources.GetObject("BtnStopCam2.Appearance.ForeColor"), System.Drawing.Color)
        Me.BtnStopCam2.Appearance.Options.UseForeColor = True
        Me.BtnStopCam2.Image = My.Resources.Resources._Stop
        Me.BtnStopCam2.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnStopCam2.Name = "BtnStopCam2"
        '
        'GroupControlCam4
        '
        Me.GroupControlCam4.AllowDrop = True
        Me.GroupControlCam4.Controls.Add(Me.BtnUpCam4)
        Me.GroupControlCam4.Controls.Add(Me.BtnPlayCam4)
        Me.GroupControlCam4.Controls.Add(Me.BtnStopCam4)
        resources.ApplyResources(Me.GroupControlCam4, "GroupControlCam4")
        Me.GroupControlCam4.Name = "GroupControlCam4"
        '
        'BtnUpCam4
        '
        resources.ApplyResources(Me.BtnUpCam4, "BtnUpCam4")
        Me.BtnUpCam4.Image = My.Resources.Resources.Acima
        Me.BtnUpCam4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnUpCam4.Name = "BtnUpCam4"
        '
        'BtnPlayCam4
        '
        resources.ApplyResources(Me.BtnPlayCam4, "BtnPlayCam4")
        Me.BtnPlayCam4.Image = My.Resources.Resources.Direita2
        Me.BtnPlayCam4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnPlayCam4.Name = "BtnPlayCam4"
        '
        'BtnStopCam4
        '
        resources.ApplyResources(Me.BtnStopCam4, "BtnStopCam4")
        Me.BtnStopCam4.Image = CType(resources.GetObject("BtnStopCam4.Image"), System.Drawing.Image)
        Me.BtnStopCam4.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnStopCam4.Name = "BtnStopCam4"
        '
        'GroupControlCam3
        '
        Me.GroupControlCam3.AllowDrop = True
        Me.GroupControlCam3.Controls.Add(Me.BtnUpCam3)
        Me.GroupControlCam3.Controls.Add(Me.BtnPlayCam3)
        Me.GroupControlCam3.Controls.Add(Me.BtnStopCam3)
        resources.ApplyResources(Me.GroupControlCam3, "GroupControlCam3")
        Me.GroupControlCam3.Name = "GroupControlCam3"
        '
        'BtnUpCam3
        '
        resources.ApplyResources(Me.BtnUpCam3, "BtnUpCam3")
        Me.BtnUpCam3.Image = My.Resources.Resources.Acima
        Me.BtnUpCam3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnUpCam3.Name = "BtnUpCam3"
        '
        'BtnPlayCam3
        '
        resources.ApplyResources(Me.BtnPlayCam3, "BtnPlayCam3")
        Me.BtnPlayCam3.Image = My.Resources.Resources.Direita2
        Me.BtnPlayCam3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnPlayCam3.Name = "BtnPlayCam3"
        '
        'BtnStopCam3
        '
        resources.ApplyResources(Me.BtnStopCam3, "BtnStopCam3")
        Me.BtnStopCam3.Image = CType(resources.GetObject("BtnStopCam3.Image"), System.Drawing.Image)
        Me.BtnStopCam3.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnStopCam3.Name = "BtnStopCam3"
        '
        'LayoutControlGroup2
        '
        resources.ApplyResources(Me.LayoutControlGroup2, "LayoutControlGroup2")
        Me.LayoutControlGroup2.EnableIndentsWithoutBorders = DevExpress.Utils.DefaultBoolean.[True]
        Me.LayoutControlGroup2.GroupBordersVisible = False
        Me.LayoutControlGroup2.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItemCam4, Me.LayoutControlItemCam3, Me.LayoutControlItemCam2})
        Me.LayoutControlGroup2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup2.Name = "LayoutControlGroup2"
        Me.LayoutControlGroup2.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup2.Size = New System.Drawing.Size(603, 205)
        Me.LayoutControlGroup2.TextVisible = False
        '
        'LayoutControlItemCam4
        '
        Me.LayoutControlItemCam4.Control = Me.GroupControlCam4
        resources.ApplyResources(Me.LayoutControlItemCam4, "LayoutControlItemCam4")
        Me.LayoutControlItemCam4.Location = New System.Drawing.Point(402, 0)
        Me.LayoutControlItemCam4.Name = "LayoutControlItemCam4"
        Me.LayoutControlItemCam4.Size = New System.Drawing.Size(201, 205)
        Me.LayoutControlItemCam4.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemCam4.TextToControlDistance = 0
        Me.LayoutControlItemCam4.TextVisible = False
        '
        'LayoutControlItemCam3
        '
        Me.LayoutControlItemCam3.Control = Me.GroupControlCam3
        resources.ApplyResources(Me.LayoutControlItemCam3, "LayoutControlItemCam3")
        Me.LayoutControlItemCam3.Location = New System.Drawing.Point(201, 0)
        Me.LayoutControlItemCam3.Name = "LayoutControlItemCam3"
        Me.LayoutControlItemCam3.Size = New System.Drawing.Size(201, 205)
        Me.LayoutControlItemCam3.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemCam3.TextToControlDistance = 0
        Me.LayoutControlItemCam3.TextVisible = False
        '
        'LayoutControlItemCam2
        '
        Me.LayoutControlItemCam2.Control = Me.GroupControlCam2
        resources.ApplyResources(Me.LayoutControlItemCam2, "LayoutControlItemCam2")
        Me.LayoutControlItemCam2.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItemCam2.Name = "LayoutControlItemCam2"
        Me.LayoutControlItemCam2.Size = New System.Drawing.Size(201, 205)
        Me.LayoutControlItemCam2.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemCam2.TextToControlDistance = 0
        Me.LayoutControlItemCam2.TextVisible = False
        '
        'XtraTabPageEventos
        '
        Me.XtraTabPageEventos.Controls.Add(Me.GridControlEvt)
        Me.XtraTabPageEventos.Controls.Add(Me.DropDownButtonRota)
        Me.XtraTabPageEventos.Controls.Add(Me.DropDownButtonRef)
        Me.XtraTabPageEventos.Controls.Add(Me.BtnLimparLista)
        Me.XtraTabPageEventos.Name = "XtraTabPageEventos"
        resources.ApplyResources(Me.XtraTabPageEventos, "XtraTabPageEventos")
        '
        'GridControlEvt
        '
        resources.ApplyResources(Me.GridControlEvt, "GridControlEvt")
        Me.GridControlEvt.DataSource = Me.EventsBindingSource
        Me.GridControlEvt.MainView = Me.GridView
        Me.GridControlEvt.Name = "GridControlEvt"
        Me.GridControlEvt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboItemGPS, Me.cboItemAlerta, Me.cboItemIGN, Me.cboItemGPRS, Me.cboItemStatus})
        Me.GridControlEvt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridView})
        '
        'EventsBindingSource
        '
        Me.EventsBindingSource.DataMember = "Events"
        Me.EventsBindingSource.DataSource = Me.DSHelios
        '
        'GridView
        '
        Me.GridView.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridView.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridView.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridView.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridView.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridView.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridView.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridView.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridView.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridView.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridView.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridView.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridView.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridView.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridView.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridView.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridView.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridView.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridView.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridView.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridView.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridView.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridView.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridView.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridView.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridView.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridView.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridView.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridView.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridView.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridView.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridView.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridView.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridView.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridView.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridView.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.GridColumn1, Me.GridColumn2, Me.colMsgSource, Me.colMsgType, Me.colMsgID, Me.colReceivedDate, Me.colEventID, Me.colEvent, Me.GridColumn3, Me.GridColumn4, Me.colGPSStatus, Me.colGPSDate, Me.colLatitude, Me.colLongitude, Me.colHeading, Me.colSpeed, Me.colIgnition, Me.colOdometer, Me.colOdometer2, Me.colParameters, Me.colNwkStatusID, Me.colNwkStatus, Me.colAddress, Me.colMsgStatusID, Me.colMsgStatus})
        Me.GridView.CustomizationFormBounds = New System.Drawing.Rectangle(107, 391, 208, 194)
        Me.GridView.GridControl = Me.GridControlEvt
        resources.ApplyResources(Me.GridView, "GridView")
        Me.GridView.Name = "GridView"
        Me.GridView.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridView.OptionsBehavior.Editable = False
        Me.GridView.OptionsView.ColumnAutoWidth = False
        Me.GridView.OptionsView.ShowGroupPanel = False
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        '
        'GridColumn1
        '
        resources.ApplyResources(Me.GridColumn1, "GridColumn1")
        Me.GridColumn1.FieldName = "RepositoryID"
        Me.GridColumn1.Name = "GridColumn1"
        '
        'GridColumn2
        '
        resources.ApplyResources(Me.GridColumn2, "GridColumn2")
        Me.GridColumn2.FieldName = "Repository"
        Me.GridColumn2.Name = "GridColumn2"
        '
        'colMsgSource
        '
        resources.ApplyResources(Me.colMsgSource, "colMsgSource")
        Me.colMsgSource.FieldName = "MsgSource"
        Me.colMsgSource.Name = "colMsgSource"
        '
        'colMsgType
        '
        resources.ApplyResources(Me.colMsgType, "colMsgType")
        Me.colMsgType.FieldName = "MsgType"
        Me.colMsgType.Name = "colMsgType"
        '
        'colMsgID
        '
        resources.ApplyResources(Me.colMsgID, "colMsgID")
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        '
        'colReceivedDate
        '
        resources.ApplyResources(Me.colReceivedDate, "colReceivedDate")
        Me.colReceivedDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colReceivedDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colReceivedDate.FieldName = "ReceivedDate"
        Me.colReceivedDate.Name = "colReceivedDate"
        '
        'colEventID
        '
        resources.ApplyResources(Me.colEventID, "colEventID")
        Me.colEventID.FieldName = "EventID"
        Me.colEventID.Name = "colEventID"
        '
        'colEvent
        '
        resources.ApplyResources(Me.colEvent, "colEvent")
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        '
        'GridColumn3
        '
        Me.GridColumn3.AppearanceCell.ForeColor = CType(resources.GetObject("GridColumn3.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.GridColumn3.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.GridColumn3, "GridColumn3")
        Me.GridColumn3.ColumnEdit = Me.cboItemAlerta
        Me.GridColumn3.FieldName = "SeverityID"
        Me.GridColumn3.Name = "GridColumn3"
        '
        'cboItemAlerta
        '
        resources.ApplyResources(Me.cboItemAlerta, "cboItemAlerta")
        Me.cboItemAlerta.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemAlerta.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemAlerta.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items"), resources.GetObject("cboItemAlerta.Items1"), CType(resources.GetObject("cboItemAlerta.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items3"), resources.GetObject("cboItemAlerta.Items4"), CType(resources.GetObject("cboItemAlerta.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items6"), resources.GetObject("cboItemAlerta.Items7"), CType(resources.GetObject("cboItemAlerta.Items8"), Integer))})
        Me.cboItemAlerta.Name = "cboItemAlerta"
        Me.cboItemAlerta.SmallImages = Me.ImageListStatus
        '
        'ImageListStatus
        '
        Me.ImageListStatus.ImageStream = CType(resources.GetObject("ImageListStatus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatus.TransparentColor = System.Drawing.Color.White
        Me.ImageListStatus.Images.SetKeyName(0, "Red16.png")
        Me.ImageListStatus.Images.SetKeyName(1, "Yellow16.png")
        Me.ImageListStatus.Images.SetKeyName(2, "Green16.png")
        Me.ImageListStatus.Images.SetKeyName(3, "Blue16.png")
        '
        'GridColumn4
        '
        resources.ApplyResources(Me.GridColumn4, "GridColumn4")
        Me.GridColumn4.FieldName = "Severity"
        Me.GridColumn4.Name = "GridColumn4"
        '
        'colGPSStatus
        '
        Me.colGPSStatus.AppearanceCell.ForeColor = CType(resources.GetObject("colGPSStatus.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colGPSStatus.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colGPSStatus, "colGPSStatus")
        Me.colGPSStatus.ColumnEdit = Me.cboItemGPS
        Me.colGPSStatus.FieldName = "GPSStatus"
        Me.colGPSStatus.Name = "colGPSStatus"
        '
        'cboItemGPS
        '
        resources.ApplyResources(Me.cboItemGPS, "cboItemGPS")
        Me.cboItemGPS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemGPS.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemGPS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPS.Items"), resources.GetObject("cboItemGPS.Items1"), CType(resources.GetObject("cboItemGPS.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPS.Items3"), resources.GetObject("cboItemGPS.Items4"), CType(resources.GetObject("cboItemGPS.Items5"), Integer))})
        Me.cboItemGPS.Name = "cboItemGPS"
        Me.cboItemGPS.SmallImages = Me.ImageListStatus
        '
        'colGPSDate
        '
        resources.ApplyResources(Me.colGPSDate, "colGPSDate")
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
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
        'colHeading
        '
        resources.ApplyResources(Me.colHeading, "colHeading")
        Me.colHeading.FieldName = "Heading"
        Me.colHeading.Name = "colHeading"
        '
        'colSpeed
        '
        resources.ApplyResources(Me.colSpeed, "colSpeed")
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        '
        'colIgnition
        '
        Me.colIgnition.AppearanceCell.ForeColor = CType(resources.GetObject("colIgnition.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colIgnition.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colIgnition, "colIgnition")
        Me.colIgnition.ColumnEdit = Me.cboItemIGN
        Me.colIgnition.FieldName = "Ignition"
        Me.colIgnition.Name = "colIgnition"
        '
        'cboItemIGN
        '
        resources.ApplyResources(Me.cboItemIGN, "cboItemIGN")
        Me.cboItemIGN.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemIGN.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemIGN.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemIGN.Items"), resources.GetObject("cboItemIGN.Items1"), CType(resources.GetObject("cboItemIGN.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemIGN.Items3"), resources.GetObject("cboItemIGN.Items4"), CType(resources.GetObject("cboItemIGN.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemIGN.Items6"), resources.GetObject("cboItemIGN.Items7"), CType(resources.GetObject("cboItemIGN.Items8"), Integer))})
        Me.cboItemIGN.Name = "cboItemIGN"
        Me.cboItemIGN.SmallImages = Me.ImageListStatus
        '
        'colOdometer
        '
        resources.ApplyResources(Me.colOdometer, "colOdometer")
        Me.colOdometer.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer.FieldName = "Odometer"
        Me.colOdometer.Name = "colOdometer"
        Me.colOdometer.OptionsColumn.ReadOnly = True
        '
        'colOdometer2
        '
        resources.ApplyResources(Me.colOdometer2, "colOdometer2")
        Me.colOdometer2.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer2.FieldName = "Odometer2"
        Me.colOdometer2.Name = "colOdometer2"
        Me.colOdometer2.OptionsColumn.ReadOnly = True
        '
        'colParameters
        '
        resources.ApplyResources(Me.colParameters, "colParameters")
        Me.colParameters.FieldName = "Parameters"
        Me.colParameters.Name = "colParameters"
        Me.colParameters.OptionsColumn.ReadOnly = True
        '
        'colNwkStatusID
        '
        Me.colNwkStatusID.AppearanceCell.ForeColor = CType(resources.GetObject("colNwkStatusID.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colNwkStatusID.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colNwkStatusID, "colNwkStatusID")
        Me.colNwkStatusID.ColumnEdit = Me.cboItemGPRS
        Me.colNwkStatusID.FieldName = "NwkStatusID"
        Me.colNwkStatusID.Name = "colNwkStatusID"
        '
        'cboItemGPRS
        '
        resources.ApplyResources(Me.cboItemGPRS, "cboItemGPRS")
        Me.cboItemGPRS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemGPRS.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemGPRS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items"), resources.GetObject("cboItemGPRS.Items1"), CType(resources.GetObject("cboItemGPRS.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items3"), resources.GetObject("cboItemGPRS.Items4"), CType(resources.GetObject("cboItemGPRS.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items6"), resources.GetObject("cboItemGPRS.Items7"), CType(resources.GetObject("cboItemGPRS.Items8"), Integer))})
        Me.cboItemGPRS.Name = "cboItemGPRS"
        Me.cboItemGPRS.SmallImages = Me.ImageListStatus
        '
        'colNwkStatus
        '
        resources.ApplyResources(Me.colNwkStatus, "colNwkStatus")
        Me.colNwkStatus.FieldName = "NwkStatus"
        Me.colNwkStatus.Name = "colNwkStatus"
        '
        'colAddress
        '
        resources.ApplyResources(Me.colAddress, "colAddress")
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        '
        'colMsgStatusID
        '
        Me.colMsgStatusID.AppearanceCell.ForeColor = CType(resources.GetObject("colMsgStatusID.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colMsgStatusID.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colMsgStatusID, "colMsgStatusID")
        Me.colMsgStatusID.ColumnEdit = Me.cboItemStatus
        Me.colMsgStatusID.FieldName = "MsgStatusID"
        Me.colMsgStatusID.Name = "colMsgStatusID"
        '
        'cboItemStatus
        '
        resources.ApplyResources(Me.cboItemStatus, "cboItemStatus")
        Me.cboItemStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemStatus.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items"), resources.GetObject("cboItemStatus.Items1"), CType(resources.GetObject("cboItemStatus.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items3"), resources.GetObject("cboItemStatus.Items4"), CType(resources.GetObject("cboItemStatus.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items6"), resources.GetObject("cboItemStatus.Items7"), CType(resources.GetObject("cboItemStatus.Items8"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items9"), resources.GetObject("cboItemStatus.Items10"), CType(resources.GetObject("cboItemStatus.Items11"), Integer))})
        Me.cboItemStatus.Name = "cboItemStatus"
        Me.cboItemStatus.SmallImages = Me.ImageListStatus
        '
        'colMsgStatus
        '
        resources.ApplyResources(Me.colMsgStatus, "colMsgStatus")
        Me.colMsgStatus.FieldName = "MsgStatus"
        Me.colMsgStatus.Name = "colMsgStatus"
        '
        'DropDownButtonRota
        '
        resources.ApplyResources(Me.DropDownButtonRota, "DropDownButtonRota")
        Me.DropDownButtonRota.DropDownControl = Me.PopupControlContainerRot
        Me.DropDownButtonRota.MenuManager = Me.BarManager1
        Me.DropDownButtonRota.Name = "DropDownButtonRota"
        '
        'PopupControlContainerRot
        '
        Me.PopupControlContainerRot.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerRot.Controls.Add(Me.BtnRotaSair)
        Me.PopupControlContainerRot.Controls.Add(Me.BtnRotaAplicar)
        Me.PopupControlContainerRot.Controls.Add(Me.BtnListaRotas)
        Me.PopupControlContainerRot.Controls.Add(Me.GridRotas)
        resources.ApplyResources(Me.PopupControlContainerRot, "PopupControlContainerRot")
        Me.PopupControlContainerRot.Manager = Me.BarManager1
        Me.PopupControlContainerRot.Name = "PopupControlContainerRot"
        '
        'BtnRotaSair
        '
        resources.ApplyResources(Me.BtnRotaSair, "BtnRotaSair")
        Me.BtnRotaSair.Name = "BtnRotaSair"
        '
        'BtnRotaAplicar
        '
        resources.ApplyResources(Me.BtnRotaAplicar, "BtnRotaAplicar")
        Me.BtnRotaAplicar.Name = "BtnRotaAplicar"
        '
        'BtnListaRotas
        '
        Me.BtnListaRotas.Image = CType(resources.GetObject("BtnListaRotas.Image"), System.Drawing.Image)
        Me.BtnListaRotas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.BtnListaRotas, "BtnListaRotas")
        Me.BtnListaRotas.Name = "BtnListaRotas"
        '
        'GridRotas
        '
        Me.GridRotas.DataSource = Me.RoutesBindingSource
        resources.ApplyResources(Me.GridRotas, "GridRotas")
        Me.GridRotas.MainView = Me.ViewRotas
        Me.GridRotas.Name = "GridRotas"
        Me.GridRotas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewRotas})
        '
        'RoutesBindingSource
        '
        Me.RoutesBindingSource.DataMember = "Routes"
        Me.RoutesBindingSource.DataSource = Me.DSHelios
        '
        'ViewRotas
        '
        Me.ViewRotas.Appearance.Empty.BackColor = CType(resources.GetObject("ViewRotas.Appearance.Empty.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.Empty.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.Empty.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.Empty.Options.UseBackColor = True
        Me.ViewRotas.Appearance.EvenRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.EvenRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewRotas.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewRotas.Appearance.OddRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewRotas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRoute})
        Me.ViewRotas.GridControl = Me.GridRotas
        resources.ApplyResources(Me.ViewRotas, "ViewRotas")
        Me.ViewRotas.Name = "ViewRotas"
        Me.ViewRotas.OptionsBehavior.Editable = False
        Me.ViewRotas.OptionsView.ColumnAutoWidth = False
        Me.ViewRotas.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewRotas.OptionsView.EnableAppearanceOddRow = True
        Me.ViewRotas.OptionsView.ShowAutoFilterRow = True
        '
        'colRouteID
        '
        resources.ApplyResources(Me.colRouteID, "colRouteID")
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        '
        'colRoute
        '
        resources.ApplyResources(Me.colRoute, "colRoute")
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        '
        'DropDownButtonRef
        '
        resources.ApplyResources(Me.DropDownButtonRef, "DropDownButtonRef")
        Me.DropDownButtonRef.DropDownControl = Me.PopupControlContainerRef
        Me.DropDownButtonRef.MenuManager = Me.BarManager1
        Me.DropDownButtonRef.Name = "DropDownButtonRef"
        '
        'PopupControlContainerRef
        '
        Me.PopupControlContainerRef.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerRef.Controls.Add(Me.LinkRefresh)
        Me.PopupControlContainerRef.Controls.Add(Me.BtnSair)
        Me.PopupControlContainerRef.Controls.Add(Me.BtnAplicar)
        Me.PopupControlContainerRef.Controls.Add(Me.LinkNew)
        Me.PopupControlContainerRef.Controls.Add(Me.LinkNone)
        Me.PopupControlContainerRef.Controls.Add(Me.LinkAll)
        Me.PopupControlContainerRef.Controls.Add(Me.lvLista)
        resources.ApplyResources(Me.PopupControlContainerRef, "PopupControlContainerRef")
        Me.PopupControlContainerRef.Manager = Me.BarManager1
        Me.PopupControlContainerRef.Name = "PopupControlContainerRef"
        '
        'LinkRefresh
        '
        resources.ApplyResources(Me.LinkRefresh, "LinkRefresh")
        Me.LinkRefresh.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkRefresh.Name = "LinkRefresh"
        Me.LinkRefresh.TabStop = True
        '
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
        Me.BtnSair.UseVisualStyleBackColor = True
        '
        'BtnAplicar
        '
        resources.ApplyResources(Me.BtnAplicar, "BtnAplicar")
        Me.BtnAplicar.Name = "BtnAplicar"
        Me.BtnAplicar.UseVisualStyleBackColor = True
        '
        'LinkNew
        '
        resources.ApplyResources(Me.LinkNew, "LinkNew")
        Me.LinkNew.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkNew.Name = "LinkNew"
        Me.LinkNew.TabStop = True
        '
        'LinkNone
        '
        resources.ApplyResources(Me.LinkNone, "LinkNone")
        Me.LinkNone.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkNone.Name = "LinkNone"
        Me.LinkNone.TabStop = True
        '
        'LinkAll
        '
        resources.ApplyResources(Me.LinkAll, "LinkAll")
        Me.LinkAll.Cursor = System.Windows.Forms.Cursors.Hand
        Me.LinkAll.Name = "LinkAll"
        Me.LinkAll.TabStop = True
        '
        'lvLista
        '
        Me.lvLista.CheckBoxes = True
        Me.lvLista.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chIcon, Me.chType, Me.chID})
        resources.ApplyResources(Me.lvLista, "lvLista")
        Me.lvLista.FullRowSelect = True
        Me.lvLista.Name = "lvLista"
        Me.lvLista.UseCompatibleStateImageBehavior = False
        Me.lvLista.View = System.Windows.Forms.View.Details
        '
        'chIcon
        '
        resources.ApplyResources(Me.chIcon, "chIcon")
        '
        'chType
        '
        resources.ApplyResources(Me.chType, "chType")
        '
        'chID
        '
        resources.ApplyResources(Me.chID, "chID")
        '
        'BtnLimparLista
        '
        resources.ApplyResources(Me.BtnLimparLista, "BtnLimparLista")
        Me.BtnLimparLista.Name = "BtnLimparLista"
        '
        'LayoutControlGroup1
        '
        resources.ApplyResources(Me.LayoutControlGroup1, "LayoutControlGroup1")
        Me.LayoutControlGroup1.GroupBordersVisible = False
        Me.LayoutControlGroup1.Items.AddRange(New DevExpress.XtraLayout.BaseLayoutItem() {Me.LayoutControlItemTabs, Me.LayoutControlItemCam1, Me.LayoutControlItemMap})
        Me.LayoutControlGroup1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlGroup1.Name = "LayoutControlGroup1"
        Me.LayoutControlGroup1.OptionsItemText.TextToControlDistance = 5
        Me.LayoutControlGroup1.Size = New System.Drawing.Size(619, 533)
        Me.LayoutControlGroup1.TextVisible = False
        '
        'LayoutControlItemTabs
        '
        Me.LayoutControlItemTabs.Control = Me.XtraTabControlAux
        resources.ApplyResources(Me.LayoutControlItemTabs, "LayoutControlItemTabs")
        Me.LayoutControlItemTabs.Location = New System.Drawing.Point(0, 290)
        Me.LayoutControlItemTabs.Name = "LayoutControlItemTabs"
        Me.LayoutControlItemTabs.Size = New System.Drawing.Size(619, 243)
        Me.LayoutControlItemTabs.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemTabs.TextToControlDistance = 0
        Me.LayoutControlItemTabs.TextVisible = False
        '
        'LayoutControlItemCam1
        '
        Me.LayoutControlItemCam1.Control = Me.GroupControlCam1
        resources.ApplyResources(Me.LayoutControlItemCam1, "LayoutControlItemCam1")
        Me.LayoutControlItemCam1.Location = New System.Drawing.Point(0, 0)
        Me.LayoutControlItemCam1.Name = "LayoutControlItemCam1"
        Me.LayoutControlItemCam1.Size = New System.Drawing.Size(310, 290)
        Me.LayoutControlItemCam1.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemCam1.TextToControlDistance = 0
        Me.LayoutControlItemCam1.TextVisible = False
        '
        'LayoutControlItemMap
        '
        Me.LayoutControlItemMap.Control = Me.GroupControlMap
        resources.ApplyResources(Me.LayoutControlItemMap, "LayoutControlItemMap")
        Me.LayoutControlItemMap.Location = New System.Drawing.Point(310, 0)
        Me.LayoutControlItemMap.Name = "LayoutControlItemMap"
        Me.LayoutControlItemMap.Size = New System.Drawing.Size(309, 290)
        Me.LayoutControlItemMap.TextSize = New System.Drawing.Size(0, 0)
        Me.LayoutControlItemMap.TextToControlDistance = 0
        Me.LayoutControlItemMap.TextVisible = False
        '
        'ImageListPDR
        '
        Me.ImageListPDR.ImageStream = CType(resources.GetObject("ImageListPDR.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPDR.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPDR.Images.SetKeyName(0, "")
        Me.ImageListPDR.Images.SetKeyName(1, "")
        Me.ImageListPDR.Images.SetKeyName(2, "")
        Me.ImageListPDR.Images.SetKeyName(3, "")
        Me.ImageListPDR.Images.SetKeyName(4, "")
        Me.ImageListPDR.Images.SetKeyName(5, "")
        Me.ImageListPDR.Images.SetKeyName(6, "")
        Me.ImageListPDR.Images.SetKeyName(7, "")
        Me.ImageListPDR.Images.SetKeyName(8, "")
        Me.ImageListPDR.Images.SetKeyName(9, "")
        Me.ImageListPDR.Images.SetKeyName(10, "")
        Me.ImageListPDR.Images.SetKeyName(11, "")
        Me.ImageListPDR.Images.SetKeyName(12, "")
        Me.ImageListPDR.Images.SetKeyName(13, "")
        Me.ImageListPDR.Images.SetKeyName(14, "")
        Me.ImageListPDR.Images.SetKeyName(15, "")
        Me.ImageListPDR.Images.SetKeyName(16, "")
        Me.ImageListPDR.Images.SetKeyName(17, "")
        Me.ImageListPDR.Images.SetKeyName(18, "")
        Me.ImageListPDR.Images.SetKeyName(19, "")
        Me.ImageListPDR.Images.SetKeyName(20, "")
        Me.ImageListPDR.Images.SetKeyName(21, "")
        Me.ImageListPDR.Images.SetKeyName(22, "")
        Me.ImageListPDR.Images.SetKeyName(23, "")
        Me.ImageListPDR.Images.SetKeyName(24, "")
        Me.ImageListPDR.Images.SetKeyName(25, "")
        Me.ImageListPDR.Images.SetKeyName(26, "")
        Me.ImageListPDR.Images.SetKeyName(27, "")
        Me.ImageListPDR.Images.SetKeyName(28, "")
        Me.ImageListPDR.Images.SetKeyName(29, "")
        Me.ImageListPDR.Images.SetKeyName(30, "")
        Me.ImageListPDR.Images.SetKeyName(31, "")
        Me.ImageListPDR.Images.SetKeyName(32, "")
        Me.ImageListPDR.Images.SetKeyName(33, "")
        Me.ImageListPDR.Images.SetKeyName(34, "")
        Me.ImageListPDR.Images.SetKeyName(35, "")
        Me.ImageListPDR.Images.SetKeyName(36, "")
        Me.ImageListPDR.Images.SetKeyName(37, "")
        Me.ImageListPDR.Images.SetKeyName(38, "")
        Me.ImageListPDR.Images.SetKeyName(39, "")
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'FrmVideo
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SplitContainerControlForm)
        Me.Controls.Add(Me.PopupControlContainerRot)
        Me.Controls.Add(Me.PopupControlContainerRef)
        Me.Controls.Add(Me.PopupUnidades)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmVideo"
        CType(Me.SplitContainerControlMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlMap.ResumeLayout(False)
        CType(Me.SplitContainerControlForm, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlForm.ResumeLayout(False)
        CType(Me.SplitContainerControlUnits, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControlUnits.ResumeLayout(False)
        CType(Me.GroupControlIO, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlIO.ResumeLayout(False)
        CType(Me.GridDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryParamsStateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageListDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GroupControlCmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCmd.ResumeLayout(False)
        CType(Me.GridUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupUnidades.ResumeLayout(False)
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlMain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControlMain.ResumeLayout(False)
        CType(Me.GroupControlMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlMap.ResumeLayout(False)
        CType(Me.GroupControlCam1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCam1.ResumeLayout(False)
        CType(Me.XtraTabControlAux, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControlAux.ResumeLayout(False)
        Me.XtraTabPageVideo.ResumeLayout(False)
        CType(Me.LayoutControlAuxCam, System.ComponentModel.ISupportInitialize).EndInit()
        Me.LayoutControlAuxCam.ResumeLayout(False)
        CType(Me.GroupControlCam2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCam2.ResumeLayout(False)
        CType(Me.GroupControlCam4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCam4.ResumeLayout(False)
        CType(Me.GroupControlCam3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControlCam3.ResumeLayout(False)
        CType(Me.LayoutControlGroup2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemCam4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemCam3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemCam2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPageEventos.ResumeLayout(False)
        CType(Me.GridControlEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemAlerta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerRot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerRot.ResumeLayout(False)
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerRef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerRef.ResumeLayout(False)
        Me.PopupControlContainerRef.PerformLayout()
        CType(Me.LayoutControlGroup1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemTabs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemCam1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LayoutControlItemMap, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
End Class
