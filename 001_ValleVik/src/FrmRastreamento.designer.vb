Partial Class FrmRastreamento
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRastreamento))
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.BtnCentralizar = New DevExpress.XtraEditors.SimpleButton()
        Me.MapCtrl = New MapControl.MapControl()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerRot = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnRotaSair = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRotaAplicar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnListaRotas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridRotas = New DevExpress.XtraGrid.GridControl()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New DSHelios()
        Me.ViewRotas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BtnLimparLista = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel1 = New CustomPanel()
        Me.LblEnd = New System.Windows.Forms.Label()
        Me.LblData = New System.Windows.Forms.Label()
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
        Me.GridEvents = New DevExpress.XtraGrid.GridControl()
        Me.EventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewEvents = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemGPS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemAlerta = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.cboItemStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.DropDownButtonUnits = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupUnidades = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnAtualizarListaUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colARepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnEnviarComando = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDevices = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryParamsStateBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewDevices = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEParID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEParType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryItemImageComboBox1 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListDevices = New DevExpress.Utils.ImageCollection(Me.components)
        Me.colEParameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEParState = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridUnidCmd = New DevExpress.XtraGrid.GridControl()
        Me.RepositoryCommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewUnidCmd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCmdClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageListPDR = New System.Windows.Forms.ImageList(Me.components)
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.SuspendLayout()
        CType(Me.PopupControlContainerRot, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerRot.SuspendLayout()
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.PopupControlContainerRef, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerRef.SuspendLayout()
        CType(Me.GridEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEvents, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemAlerta, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemStatus, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupUnidades.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryParamsStateBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImageListDevices, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainerControl1
        '
        resources.ApplyResources(Me.SplitContainerControl1, "SplitContainerControl1")
        Me.SplitContainerControl1.FixedPanel = DevExpress.XtraEditors.SplitFixedPanel.Panel2
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        '
        'SplitContainerControl1.Panel1
        '
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.BtnCentralizar)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.MapCtrl)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.DropDownButton1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.BtnLimparLista)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.CustomPanel1)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.DropDownButtonRef)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridEvents)
        resources.ApplyResources(Me.SplitContainerControl1.Panel1, "SplitContainerControl1.Panel1")
        '
        'SplitContainerControl1.Panel2
        '
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.DropDownButtonUnits)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.BtnEnviarComando)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridDevices)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.GridUnidCmd)
        resources.ApplyResources(Me.SplitContainerControl1.Panel2, "SplitContainerControl1.Panel2")
        Me.SplitContainerControl1.SplitterPosition = 250
        '
        'BtnCentralizar
        '
        resources.ApplyResources(Me.BtnCentralizar, "BtnCentralizar")
        Me.BtnCentralizar.Name = "BtnCentralizar"
        '
        'MapCtrl
        '
        resources.ApplyResources(Me.MapCtrl, "MapCtrl")
        Me.MapCtrl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MapCtrl.Name = "MapCtrl"
        '
        'DropDownButton1
        '
        resources.ApplyResources(Me.DropDownButton1, "DropDownButton1")
        Me.DropDownButton1.DropDownControl = Me.PopupControlContainerRot
        Me.DropDownButton1.MenuManager = Me.BarManager1
        Me.DropDownButton1.Name = "DropDownButton1"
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
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ViewRotas.Appearance.FocusedCell.BorderColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BorderColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.ViewRotas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewRotas.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.OddRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.Options.UseBackColor = True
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
        'BtnLimparLista
        '
        resources.ApplyResources(Me.BtnLimparLista, "BtnLimparLista")
        Me.BtnLimparLista.Name = "BtnLimparLista"
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BorderColor = System.Drawing.Color.LightGray
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LblEnd)
        Me.CustomPanel1.Controls.Add(Me.LblData)
        Me.CustomPanel1.Curvature = 3
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'LblEnd
        '
        Me.LblEnd.AutoEllipsis = True
        resources.ApplyResources(Me.LblEnd, "LblEnd")
        Me.LblEnd.Name = "LblEnd"
        '
        'LblData
        '
        resources.ApplyResources(Me.LblData, "LblData")
        Me.LblData.Name = "LblData"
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
        'GridEvents
        '
        resources.ApplyResources(Me.GridEvents, "GridEvents")
        Me.GridEvents.DataSource = Me.EventsBindingSource
        Me.GridEvents.MainView = Me.ViewEvents
        Me.GridEvents.Name = "GridEvents"
        Me.GridEvents.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboItemGPS, Me.cboItemAlerta, Me.cboItemIGN, Me.cboItemGPRS, Me.cboItemStatus})
        Me.GridEvents.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEvents})
        '
        'EventsBindingSource
        '
        Me.EventsBindingSource.DataMember = "Events"
        Me.EventsBindingSource.DataSource = Me.DSHelios
        '
        'ViewEvents
        '
        Me.ViewEvents.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewEvents.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewEvents.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewEvents.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewEvents.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewEvents.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewEvents.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewEvents.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewEvents.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewEvents.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewEvents.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewEvents.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewEvents.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewEvents.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewEvents.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewEvents.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewEvents.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewEvents.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewEvents.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewEvents.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewEvents.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewEvents.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewEvents.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewEvents.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewEvents.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewEvents.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewEvents.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewEvents.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewEvents.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewEvents.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewEvents.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewEvents.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ViewEvents.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colRepositoryID, Me.colRepository, Me.colMsgSource, Me.colMsgType, Me.colMsgID, Me.colGPSStatus, Me.colGPSDate, Me.colReceivedDate, Me.colEventID, Me.colEvent, Me.colSeverityID, Me.colSeverity, Me.colLatitude, Me.colLongitude, Me.colHeading, Me.colSpeed, Me.colIgnition, Me.colOdometer, Me.colOdometer2, Me.colParameters, Me.colNwkStatusID, Me.colNwkStatus})
        Me.ViewEvents.CustomizationFormBounds = New System.Drawing.Rectangle(107, 391, 208, 194)
        Me.ViewEvents.GridControl = Me.GridEvents
        resources.ApplyResources(Me.ViewEvents, "ViewEvents")
        Me.ViewEvents.Name = "ViewEvents"
        Me.ViewEvents.OptionsBehavior.Editable = False
        Me.ViewEvents.OptionsView.ColumnAutoWidth = False
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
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
        'colGPSStatus
        '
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
        'ImageListStatus
        '
        Me.ImageListStatus.ImageStream = CType(resources.GetObject("ImageListStatus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatus.TransparentColor = System.Drawing.Color.White
        Me.ImageListStatus.Images.SetKeyName(0, "Red16.png")
        Me.ImageListStatus.Images.SetKeyName(1, "Yellow16.png")
        Me.ImageListStatus.Images.SetKeyName(2, "Green16.png")
        Me.ImageListStatus.Images.SetKeyName(3, "Blue16.png")
        '
        'colGPSDate
        '
        resources.ApplyResources(Me.colGPSDate, "colGPSDate")
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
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
        'colSeverityID
        '
        Me.colSeverityID.AppearanceCell.ForeColor = CType(resources.GetObject("colSeverityID.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colSeverityID.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colSeverityID, "colSeverityID")
        Me.colSeverityID.ColumnEdit = Me.cboItemAlerta
        Me.colSeverityID.FieldName = "SeverityID"
        Me.colSeverityID.Name = "colSeverityID"
        '
        'cboItemAlerta
        '
        resources.ApplyResources(Me.cboItemAlerta, "cboItemAlerta")
        Me.cboItemAlerta.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemAlerta.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemAlerta.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items"), resources.GetObject("cboItemAlerta.Items1"), CType(resources.GetObject("cboItemAlerta.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items3"), resources.GetObject("cboItemAlerta.Items4"), CType(resources.GetObject("cboItemAlerta.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemAlerta.Items6"), resources.GetObject("cboItemAlerta.Items7"), CType(resources.GetObject("cboItemAlerta.Items8"), Integer))})
        Me.cboItemAlerta.Name = "cboItemAlerta"
        Me.cboItemAlerta.SmallImages = Me.ImageListStatus
        '
        'colSeverity
        '
        resources.ApplyResources(Me.colSeverity, "colSeverity")
        Me.colSeverity.FieldName = "Severity"
        Me.colSeverity.Name = "colSeverity"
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
        'cboItemStatus
        '
        resources.ApplyResources(Me.cboItemStatus, "cboItemStatus")
        Me.cboItemStatus.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemStatus.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items"), resources.GetObject("cboItemStatus.Items1"), CType(resources.GetObject("cboItemStatus.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items3"), resources.GetObject("cboItemStatus.Items4"), CType(resources.GetObject("cboItemStatus.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items6"), resources.GetObject("cboItemStatus.Items7"), CType(resources.GetObject("cboItemStatus.Items8"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemStatus.Items9"), resources.GetObject("cboItemStatus.Items10"), CType(resources.GetObject("cboItemStatus.Items11"), Integer))})
        Me.cboItemStatus.Name = "cboItemStatus"
        Me.cboItemStatus.SmallImages = Me.ImageListStatus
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
        Me.GridUnidades.DataSource = Me.RepositoriesBindingSource
        resources.ApplyResources(Me.GridUnidades, "GridUnidades")
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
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
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colARepositoryID, Me.colARepository, Me.colAccountID, Me.colAccount})
        Me.ViewUnidades.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.ViewUnidades.GridControl = Me.GridUnidades
        resources.ApplyResources(Me.ViewUnidades, "ViewUnidades")
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ShowAutoFilterRow = True
        '
        'colARepositoryID
        '
        resources.ApplyResources(Me.colARepositoryID, "colARepositoryID")
        Me.colARepositoryID.FieldName = "RepositoryID"
        Me.colARepositoryID.Name = "colARepositoryID"
        '
        'colARepository
        '
        resources.ApplyResources(Me.colARepository, "colARepository")
        Me.colARepository.FieldName = "Repository"
        Me.colARepository.Name = "colARepository"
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
        'BtnEnviarComando
        '
        resources.ApplyResources(Me.BtnEnviarComando, "BtnEnviarComando")
        Me.BtnEnviarComando.Name = "BtnEnviarComando"
        '
        'GridDevices
        '
        resources.ApplyResources(Me.GridDevices, "GridDevices")
        Me.GridDevices.DataSource = Me.RepositoryParamsStateBindingSource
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
        Me.ViewDevices.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewDevices.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewDevices.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewDevices.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewDevices.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewDevices.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewDevices.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewDevices.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ViewDevices.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEUnitID, Me.colEParID, Me.colEParType, Me.colEParameter, Me.colEParState})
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
        'colEUnitID
        '
        resources.ApplyResources(Me.colEUnitID, "colEUnitID")
        Me.colEUnitID.FieldName = "UnitID"
        Me.colEUnitID.Name = "colEUnitID"
        '
        'colEParID
        '
        resources.ApplyResources(Me.colEParID, "colEParID")
        Me.colEParID.FieldName = "ParID"
        Me.colEParID.Name = "colEParID"
        '
        'colEParType
        '
        resources.ApplyResources(Me.colEParType, "colEParType")
        Me.colEParType.ColumnEdit = Me.RepositoryItemImageComboBox1
        Me.colEParType.FieldName = "ParType"
        Me.colEParType.Name = "colEParType"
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
        'colEParameter
        '
        resources.ApplyResources(Me.colEParameter, "colEParameter")
        Me.colEParameter.FieldName = "Parameter"
        Me.colEParameter.Name = "colEParameter"
        '
        'colEParState
        '
        resources.ApplyResources(Me.colEParState, "colEParState")
        Me.colEParState.FieldName = "ParState"
        Me.colEParState.Name = "colEParState"
        Me.colEParState.OptionsColumn.ReadOnly = True
        '
        'GridUnidCmd
        '
        resources.ApplyResources(Me.GridUnidCmd, "GridUnidCmd")
        Me.GridUnidCmd.DataSource = Me.RepositoryCommandsBindingSource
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
        Me.ViewUnidCmd.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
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
        'FrmRastreamento
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.PopupUnidades)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.PopupControlContainerRef)
        Me.Controls.Add(Me.PopupControlContainerRot)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmRastreamento"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.ResumeLayout(False)
        CType(Me.PopupControlContainerRot, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerRot.ResumeLayout(False)
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        CType(Me.PopupControlContainerRef, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerRef.ResumeLayout(False)
        Me.PopupControlContainerRef.PerformLayout()
        CType(Me.GridEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEvents, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemAlerta, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemStatus, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupUnidades.ResumeLayout(False)
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryParamsStateBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryItemImageComboBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImageListDevices, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

End Class
