Partial Class FrmRanking
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRanking))
        Me.GridControlRanking = New DevExpress.XtraGrid.GridControl()
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ObterEsteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ObterTodosToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RankingBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewRanking = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRank = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankTravTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankGSMStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ICboGPRS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.colRankSATStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRankLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ICboDispatch = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.DropDownBtnUnidade = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerUnidade = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnAtualizarListaUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRankUnidade = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlUnidades = New DevExpress.XtraGrid.GridControl()
        Me.TrackingGridBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemGPS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemIGN = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLocal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSM = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemGPRS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colSATStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DropDownBtnReferencia = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerReferencia = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnAtualizarReferencias = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRankReferencias = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlReferencias = New DevExpress.XtraGrid.GridControl()
        Me.ReferenceBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewReferencias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colReferenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNumber = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRegion = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colZIP = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEMail = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAreaType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRadius = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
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
        Me.DropDownBtnEndereco = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerEndereco = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.BtnLimpar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLimpar1 = New DevExpress.XtraEditors.SimpleButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.BtnRankConcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.ListViewGeocoding = New System.Windows.Forms.ListView()
        Me.chGeoRua = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoCep = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoBairro = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoCidade = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoUF = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoPais = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoLat = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chGeoLon = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.BtnExibirPDR = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRankEndereco = New DevExpress.XtraEditors.SimpleButton()
        Me.TxtPais = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCEP = New System.Windows.Forms.TextBox()
        Me.TxtEstado = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNum = New System.Windows.Forms.TextBox()
        Me.TxtCidade = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtRua = New System.Windows.Forms.TextBox()
        Me.ImageListPDC = New System.Windows.Forms.ImageList(Me.components)
        Me.Label1 = New System.Windows.Forms.Label()
        Me.SpinNum = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.GridControlRanking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.RankingBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRanking, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICboGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ICboDispatch, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerUnidade, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerUnidade.SuspendLayout()
        CType(Me.GridControlUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TrackingGridBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerReferencia.SuspendLayout()
        CType(Me.GridControlReferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewReferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerEndereco, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerEndereco.SuspendLayout()
        CType(Me.SpinNum.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControlRanking
        '
        resources.ApplyResources(Me.GridControlRanking, "GridControlRanking")
        Me.GridControlRanking.ContextMenuStrip = Me.ContextMenuStrip1
        Me.GridControlRanking.DataSource = Me.RankingBindingSource
        Me.GridControlRanking.MainView = Me.GridViewRanking
        Me.GridControlRanking.Name = "GridControlRanking"
        Me.GridControlRanking.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ICboGPRS, Me.ICboDispatch})
        Me.GridControlRanking.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRanking})
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ObterEsteToolStripMenuItem, Me.ObterTodosToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        resources.ApplyResources(Me.ContextMenuStrip1, "ContextMenuStrip1")
        '
        'ObterEsteToolStripMenuItem
        '
        Me.ObterEsteToolStripMenuItem.Name = "ObterEsteToolStripMenuItem"
        resources.ApplyResources(Me.ObterEsteToolStripMenuItem, "ObterEsteToolStripMenuItem")
        '
        'ObterTodosToolStripMenuItem
        '
        Me.ObterTodosToolStripMenuItem.Name = "ObterTodosToolStripMenuItem"
        resources.ApplyResources(Me.ObterTodosToolStripMenuItem, "ObterTodosToolStripMenuItem")
        '
        'RankingBindingSource
        '
        Me.RankingBindingSource.DataMember = "Ranking"
        Me.RankingBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewRanking
        '
        Me.GridViewRanking.Appearance.EvenRow.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewRanking.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewRanking.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRanking.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRanking.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewRanking.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewRanking.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRanking.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRanking.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewRanking.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewRanking.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRanking.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRanking.Appearance.OddRow.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.OddRow.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewRanking.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewRanking.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewRanking.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRanking.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewRanking.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRanking.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRanking.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRanking.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRank, Me.colRankDistance, Me.colRankTravTime, Me.colRankRepositoryID, Me.colRankRepository, Me.colRankAccountID, Me.colRankAccount, Me.colRankAddress, Me.colRankGPSDate, Me.colRankGSMStatus, Me.colRankSATStatus, Me.colRankLatitude, Me.colRankLongitude})
        Me.GridViewRanking.GridControl = Me.GridControlRanking
        resources.ApplyResources(Me.GridViewRanking, "GridViewRanking")
        Me.GridViewRanking.Name = "GridViewRanking"
        Me.GridViewRanking.OptionsBehavior.Editable = False
        Me.GridViewRanking.OptionsView.ColumnAutoWidth = False
        Me.GridViewRanking.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewRanking.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewRanking.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRank, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colRank
        '
        resources.ApplyResources(Me.colRank, "colRank")
        Me.colRank.FieldName = "Rank"
        Me.colRank.Name = "colRank"
        '
        'colRankDistance
        '
        resources.ApplyResources(Me.colRankDistance, "colRankDistance")
        Me.colRankDistance.FieldName = "Distance"
        Me.colRankDistance.Name = "colRankDistance"
        '
        'colRankTravTime
        '
        Me.colRankTravTime.AppearanceCell.Options.UseTextOptions = True
        Me.colRankTravTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colRankTravTime, "colRankTravTime")
        Me.colRankTravTime.FieldName = "TravTime"
        Me.colRankTravTime.Name = "colRankTravTime"
        '
        'colRankRepositoryID
        '
        resources.ApplyResources(Me.colRankRepositoryID, "colRankRepositoryID")
        Me.colRankRepositoryID.FieldName = "RepositoryID"
        Me.colRankRepositoryID.Name = "colRankRepositoryID"
        '
        'colRankRepository
        '
        resources.ApplyResources(Me.colRankRepository, "colRankRepository")
        Me.colRankRepository.FieldName = "Repository"
        Me.colRankRepository.Name = "colRankRepository"
        '
        'colRankAccountID
        '
        resources.ApplyResources(Me.colRankAccountID, "colRankAccountID")
        Me.colRankAccountID.FieldName = "AccountID"
        Me.colRankAccountID.Name = "colRankAccountID"
        '
        'colRankAccount
        '
        resources.ApplyResources(Me.colRankAccount, "colRankAccount")
        Me.colRankAccount.FieldName = "Account"
        Me.colRankAccount.Name = "colRankAccount"
        '
        'colRankAddress
        '
        resources.ApplyResources(Me.colRankAddress, "colRankAddress")
        Me.colRankAddress.FieldName = "Address"
        Me.colRankAddress.Name = "colRankAddress"
        '
        'colRankGPSDate
        '
        resources.ApplyResources(Me.colRankGPSDate, "colRankGPSDate")
        Me.colRankGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colRankGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colRankGPSDate.FieldName = "GPSDate"
        Me.colRankGPSDate.Name = "colRankGPSDate"
        '
        'colRankGSMStatus
        '
        resources.ApplyResources(Me.colRankGSMStatus, "colRankGSMStatus")
        Me.colRankGSMStatus.ColumnEdit = Me.ICboGPRS
        Me.colRankGSMStatus.FieldName = "GSMStatus"
        Me.colRankGSMStatus.Name = "colRankGSMStatus"
        '
        'ICboGPRS
        '
        resources.ApplyResources(Me.ICboGPRS, "ICboGPRS")
        Me.ICboGPRS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ICboGPRS.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ICboGPRS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ICboGPRS.Items"), resources.GetObject("ICboGPRS.Items1"), CType(resources.GetObject("ICboGPRS.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ICboGPRS.Items3"), resources.GetObject("ICboGPRS.Items4"), CType(resources.GetObject("ICboGPRS.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ICboGPRS.Items6"), resources.GetObject("ICboGPRS.Items7"), CType(resources.GetObject("ICboGPRS.Items8"), Integer))})
        Me.ICboGPRS.Name = "ICboGPRS"
        Me.ICboGPRS.SmallImages = Me.ImageListStatus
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
        'colRankSATStatus
        '
        resources.ApplyResources(Me.colRankSATStatus, "colRankSATStatus")
        Me.colRankSATStatus.ColumnEdit = Me.ICboGPRS
        Me.colRankSATStatus.FieldName = "SATStatus"
        Me.colRankSATStatus.Name = "colRankSATStatus"
        '
        'colRankLatitude
        '
        resources.ApplyResources(Me.colRankLatitude, "colRankLatitude")
        Me.colRankLatitude.FieldName = "Latitude"
        Me.colRankLatitude.Name = "colRankLatitude"
        '
        'colRankLongitude
        '
        resources.ApplyResources(Me.colRankLongitude, "colRankLongitude")
        Me.colRankLongitude.FieldName = "Longitude"
        Me.colRankLongitude.Name = "colRankLongitude"
        '
        'ICboDispatch
        '
        resources.ApplyResources(Me.ICboDispatch, "ICboDispatch")
        Me.ICboDispatch.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ICboDispatch.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ICboDispatch.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ICboDispatch.Items"), resources.GetObject("ICboDispatch.Items1"), CType(resources.GetObject("ICboDispatch.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ICboDispatch.Items3"), resources.GetObject("ICboDispatch.Items4"), CType(resources.GetObject("ICboDispatch.Items5"), Integer))})
        Me.ICboDispatch.Name = "ICboDispatch"
        Me.ICboDispatch.SmallImages = Me.ImageListStatus
        '
        'DropDownBtnUnidade
        '
        Me.DropDownBtnUnidade.DropDownControl = Me.PopupControlContainerUnidade
        resources.ApplyResources(Me.DropDownBtnUnidade, "DropDownBtnUnidade")
        Me.DropDownBtnUnidade.Name = "DropDownBtnUnidade"
        '
        'PopupControlContainerUnidade
        '
        Me.PopupControlContainerUnidade.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerUnidade.Controls.Add(Me.BtnAtualizarListaUnidades)
        Me.PopupControlContainerUnidade.Controls.Add(Me.BtnRankUnidade)
        Me.PopupControlContainerUnidade.Controls.Add(Me.GridControlUnidades)
        resources.ApplyResources(Me.PopupControlContainerUnidade, "PopupControlContainerUnidade")
        Me.PopupControlContainerUnidade.Manager = Me.BarManager1
        Me.PopupControlContainerUnidade.Name = "PopupControlContainerUnidade"
        '
        'BtnAtualizarListaUnidades
        '
        resources.ApplyResources(Me.BtnAtualizarListaUnidades, "BtnAtualizarListaUnidades")
        Me.BtnAtualizarListaUnidades.Name = "BtnAtualizarListaUnidades"
        '
        'BtnRankUnidade
        '
        resources.ApplyResources(Me.BtnRankUnidade, "BtnRankUnidade")
        Me.BtnRankUnidade.Name = "BtnRankUnidade"
        '
        'GridControlUnidades
        '
        resources.ApplyResources(Me.GridControlUnidades, "GridControlUnidades")
        Me.GridControlUnidades.DataSource = Me.TrackingGridBindingSource
        Me.GridControlUnidades.LookAndFeel.UseWindowsXPTheme = True
        Me.GridControlUnidades.MainView = Me.GridViewUnidades
        Me.GridControlUnidades.Name = "GridControlUnidades"
        Me.GridControlUnidades.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboItemGPS, Me.cboItemIGN, Me.cboItemGPRS})
        Me.GridControlUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnidades})
        '
        'TrackingGridBindingSource
        '
        Me.TrackingGridBindingSource.DataMember = "TrackingGrid"
        Me.TrackingGridBindingSource.DataSource = Me.DSHelios
        '
        'GridViewUnidades
        '
        Me.GridViewUnidades.Appearance.EvenRow.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("GridViewUnidades.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnidades.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewUnidades.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewUnidades.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnidades.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewUnidades.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewUnidades.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewUnidades.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewUnidades.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnidades.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewUnidades.Appearance.OddRow.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewUnidades.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewUnidades.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewUnidades.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnidades.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewUnidades.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnidades.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewUnidades.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colRepositoryTypeID, Me.colRepositoryType, Me.colPlate, Me.colAccountID, Me.colAccount, Me.colDriverID, Me.colDriver, Me.colMsgID, Me.colGPSDate, Me.colGPSStatus, Me.colSource, Me.colLatitude2, Me.colLongitude2, Me.colHeading, Me.colSpeed, Me.colIgnition, Me.colOdometer, Me.colOdometer2, Me.colLocal, Me.colGSM, Me.colSATStatus, Me.colNote})
        Me.GridViewUnidades.CustomizationFormBounds = New System.Drawing.Rectangle(755, 367, 208, 194)
        Me.GridViewUnidades.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
        Me.GridViewUnidades.GridControl = Me.GridControlUnidades
        resources.ApplyResources(Me.GridViewUnidades, "GridViewUnidades")
        Me.GridViewUnidades.Name = "GridViewUnidades"
        Me.GridViewUnidades.OptionsBehavior.Editable = False
        Me.GridViewUnidades.OptionsView.ColumnAutoWidth = False
        Me.GridViewUnidades.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewUnidades.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewUnidades.PaintStyleName = "Skin"
        Me.GridViewUnidades.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRepository, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        'colRepositoryTypeID
        '
        resources.ApplyResources(Me.colRepositoryTypeID, "colRepositoryTypeID")
        Me.colRepositoryTypeID.FieldName = "RepositoryTypeID"
        Me.colRepositoryTypeID.Name = "colRepositoryTypeID"
        '
        'colRepositoryType
        '
        resources.ApplyResources(Me.colRepositoryType, "colRepositoryType")
        Me.colRepositoryType.FieldName = "RepositoryType"
        Me.colRepositoryType.Name = "colRepositoryType"
        '
        'colPlate
        '
        resources.ApplyResources(Me.colPlate, "colPlate")
        Me.colPlate.FieldName = "Plate"
        Me.colPlate.Name = "colPlate"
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
        'colMsgID
        '
        resources.ApplyResources(Me.colMsgID, "colMsgID")
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        '
        'colGPSDate
        '
        resources.ApplyResources(Me.colGPSDate, "colGPSDate")
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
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
        Me.cboItemGPS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPS.Items"), resources.GetObject("cboItemGPS.Items1"), CType(resources.GetObject("cboItemGPS.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPS.Items3"), resources.GetObject("cboItemGPS.Items4"), CType(resources.GetObject("cboItemGPS.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPS.Items6"), resources.GetObject("cboItemGPS.Items7"), CType(resources.GetObject("cboItemGPS.Items8"), Integer))})
        Me.cboItemGPS.Name = "cboItemGPS"
        Me.cboItemGPS.ReadOnly = True
        Me.cboItemGPS.SmallImages = Me.ImageListStatus
        '
        'colSource
        '
        resources.ApplyResources(Me.colSource, "colSource")
        Me.colSource.FieldName = "Source"
        Me.colSource.Name = "colSource"
        '
        'colLatitude2
        '
        resources.ApplyResources(Me.colLatitude2, "colLatitude2")
        Me.colLatitude2.FieldName = "Latitude"
        Me.colLatitude2.Name = "colLatitude2"
        '
        'colLongitude2
        '
        resources.ApplyResources(Me.colLongitude2, "colLongitude2")
        Me.colLongitude2.FieldName = "Longitude"
        Me.colLongitude2.Name = "colLongitude2"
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
        Me.cboItemIGN.ReadOnly = True
        Me.cboItemIGN.SmallImages = Me.ImageListStatus
        '
        'colOdometer
        '
        resources.ApplyResources(Me.colOdometer, "colOdometer")
        Me.colOdometer.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer.FieldName = "Odometer"
        Me.colOdometer.Name = "colOdometer"
        '
        'colOdometer2
        '
        resources.ApplyResources(Me.colOdometer2, "colOdometer2")
        Me.colOdometer2.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer2.FieldName = "Odometer2"
        Me.colOdometer2.Name = "colOdometer2"
        '
        'colLocal
        '
        resources.ApplyResources(Me.colLocal, "colLocal")
        Me.colLocal.FieldName = "Address"
        Me.colLocal.Name = "colLocal"
        '
        'colGSM
        '
        Me.colGSM.AppearanceCell.ForeColor = CType(resources.GetObject("colGSM.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colGSM.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colGSM, "colGSM")
        Me.colGSM.ColumnEdit = Me.cboItemGPRS
        Me.colGSM.FieldName = "GSMStatus"
        Me.colGSM.Name = "colGSM"
        '
        'cboItemGPRS
        '
        resources.ApplyResources(Me.cboItemGPRS, "cboItemGPRS")
        Me.cboItemGPRS.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("cboItemGPRS.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.cboItemGPRS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items"), resources.GetObject("cboItemGPRS.Items1"), CType(resources.GetObject("cboItemGPRS.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items3"), resources.GetObject("cboItemGPRS.Items4"), CType(resources.GetObject("cboItemGPRS.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("cboItemGPRS.Items6"), resources.GetObject("cboItemGPRS.Items7"), CType(resources.GetObject("cboItemGPRS.Items8"), Integer))})
        Me.cboItemGPRS.Name = "cboItemGPRS"
        Me.cboItemGPRS.ReadOnly = True
        Me.cboItemGPRS.SmallImages = Me.ImageListStatus
        '
        'colSATStatus
        '
        resources.ApplyResources(Me.colSATStatus, "colSATStatus")
        Me.colSATStatus.FieldName = "SATStatus"
        Me.colSATStatus.Name = "colSATStatus"
        '
        'colNote
        '
        resources.ApplyResources(Me.colNote, "colNote")
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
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
        'DropDownBtnReferencia
        '
        Me.DropDownBtnReferencia.DropDownControl = Me.PopupControlContainerReferencia
        resources.ApplyResources(Me.DropDownBtnReferencia, "DropDownBtnReferencia")
        Me.DropDownBtnReferencia.Name = "DropDownBtnReferencia"
        '
        'PopupControlContainerReferencia
        '
        Me.PopupControlContainerReferencia.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerReferencia.Controls.Add(Me.BtnAtualizarReferencias)
        Me.PopupControlContainerReferencia.Controls.Add(Me.BtnRankReferencias)
        Me.PopupControlContainerReferencia.Controls.Add(Me.GridControlReferencias)
        resources.ApplyResources(Me.PopupControlContainerReferencia, "PopupControlContainerReferencia")
        Me.PopupControlContainerReferencia.Manager = Me.BarManager1
        Me.PopupControlContainerReferencia.Name = "PopupControlContainerReferencia"
        '
        'BtnAtualizarReferencias
        '
        resources.ApplyResources(Me.BtnAtualizarReferencias, "BtnAtualizarReferencias")
        Me.BtnAtualizarReferencias.Name = "BtnAtualizarReferencias"
        '
        'BtnRankReferencias
        '
        resources.ApplyResources(Me.BtnRankReferencias, "BtnRankReferencias")
        Me.BtnRankReferencias.Name = "BtnRankReferencias"
        '
        'GridControlReferencias
        '
        resources.ApplyResources(Me.GridControlReferencias, "GridControlReferencias")
        Me.GridControlReferencias.DataSource = Me.ReferenceBindingSource
        Me.GridControlReferencias.MainView = Me.GridViewReferencias
        Me.GridControlReferencias.Name = "GridControlReferencias"
        Me.GridControlReferencias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewReferencias})
        '
        'ReferenceBindingSource
        '
        Me.ReferenceBindingSource.DataMember = "Reference"
        Me.ReferenceBindingSource.DataSource = Me.DSHelios
        '
        'GridViewReferencias
        '
        Me.GridViewReferencias.Appearance.EvenRow.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.EvenRow.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferencias.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewReferencias.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewReferencias.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferencias.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewReferencias.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewReferencias.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewReferencias.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferencias.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewReferencias.Appearance.OddRow.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.OddRow.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.OddRow.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewReferencias.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewReferencias.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewReferencias.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewReferencias.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewReferencias.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewReferencias.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewReferencias.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewReferencias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReferenceID, Me.colReference, Me.colAddress, Me.colNumber, Me.colRegion, Me.colZIP, Me.colPhone, Me.colEMail, Me.colAreaType, Me.colLatitude, Me.colLongitude, Me.colRadius, Me.colCoordinates, Me.colCountryID, Me.colCountry, Me.colCountryCode, Me.colStateID, Me.colState, Me.colStateCode, Me.colCityID, Me.colCity, Me.colTypeID, Me.colType, Me.colRiskID, Me.colRisk})
        Me.GridViewReferencias.GridControl = Me.GridControlReferencias
        resources.ApplyResources(Me.GridViewReferencias, "GridViewReferencias")
        Me.GridViewReferencias.Name = "GridViewReferencias"
        Me.GridViewReferencias.OptionsBehavior.Editable = False
        Me.GridViewReferencias.OptionsView.ColumnAutoWidth = False
        Me.GridViewReferencias.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewReferencias.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewReferencias.OptionsView.ShowFooter = True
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
        'DropDownBtnEndereco
        '
        Me.DropDownBtnEndereco.DropDownControl = Me.PopupControlContainerEndereco
        resources.ApplyResources(Me.DropDownBtnEndereco, "DropDownBtnEndereco")
        Me.DropDownBtnEndereco.Name = "DropDownBtnEndereco"
        '
        'PopupControlContainerEndereco
        '
        Me.PopupControlContainerEndereco.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerEndereco.Controls.Add(Me.BtnLimpar2)
        Me.PopupControlContainerEndereco.Controls.Add(Me.BtnLimpar1)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label7)
        Me.PopupControlContainerEndereco.Controls.Add(Me.BtnRankConcluir)
        Me.PopupControlContainerEndereco.Controls.Add(Me.ListViewGeocoding)
        Me.PopupControlContainerEndereco.Controls.Add(Me.BtnExibirPDR)
        Me.PopupControlContainerEndereco.Controls.Add(Me.BtnRankEndereco)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtPais)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label11)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label5)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtCEP)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtEstado)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label4)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtNum)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtCidade)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label3)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label2)
        Me.PopupControlContainerEndereco.Controls.Add(Me.Label6)
        Me.PopupControlContainerEndereco.Controls.Add(Me.TxtRua)
        resources.ApplyResources(Me.PopupControlContainerEndereco, "PopupControlContainerEndereco")
        Me.PopupControlContainerEndereco.Manager = Me.BarManager1
        Me.PopupControlContainerEndereco.Name = "PopupControlContainerEndereco"
        '
        'BtnLimpar2
        '
        resources.ApplyResources(Me.BtnLimpar2, "BtnLimpar2")
        Me.BtnLimpar2.Name = "BtnLimpar2"
        '
        'BtnLimpar1
        '
        resources.ApplyResources(Me.BtnLimpar1, "BtnLimpar1")
        Me.BtnLimpar1.Name = "BtnLimpar1"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'BtnRankConcluir
        '
        Me.BtnRankConcluir.Appearance.Font = CType(resources.GetObject("BtnRankConcluir.Appearance.Font"), System.Drawing.Font)
        Me.BtnRankConcluir.Appearance.Options.UseFont = True
        resources.ApplyResources(Me.BtnRankConcluir, "BtnRankConcluir")
        Me.BtnRankConcluir.Name = "BtnRankConcluir"
        '
        'ListViewGeocoding
        '
        Me.ListViewGeocoding.Activation = System.Windows.Forms.ItemActivation.OneClick
        resources.ApplyResources(Me.ListViewGeocoding, "ListViewGeocoding")
        Me.ListViewGeocoding.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer), CType(CType(234, Byte), Integer))
        Me.ListViewGeocoding.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chGeoRua, Me.chGeoCep, Me.chGeoBairro, Me.chGeoCidade, Me.chGeoUF, Me.chGeoPais, Me.chGeoLat, Me.chGeoLon})
        Me.ListViewGeocoding.FullRowSelect = True
        Me.ListViewGeocoding.HideSelection = False
        Me.ListViewGeocoding.MultiSelect = False
        Me.ListViewGeocoding.Name = "ListViewGeocoding"
        Me.ListViewGeocoding.UseCompatibleStateImageBehavior = False
        Me.ListViewGeocoding.View = System.Windows.Forms.View.Details
        '
        'chGeoRua
        '
        resources.ApplyResources(Me.chGeoRua, "chGeoRua")
        '
        'chGeoCep
        '
        resources.ApplyResources(Me.chGeoCep, "chGeoCep")
        '
        'chGeoBairro
        '
        resources.ApplyResources(Me.chGeoBairro, "chGeoBairro")
        '
        'chGeoCidade
        '
        resources.ApplyResources(Me.chGeoCidade, "chGeoCidade")
        '
        'chGeoUF
        '
        resources.ApplyResources(Me.chGeoUF, "chGeoUF")
        '
        'chGeoPais
        '
        resources.ApplyResources(Me.chGeoPais, "chGeoPais")
        '
        'chGeoLat
        '
        resources.ApplyResources(Me.chGeoLat, "chGeoLat")
        '
        'chGeoLon
        '
        resources.ApplyResources(Me.chGeoLon, "chGeoLon")
        '
        'BtnExibirPDR
        '
        resources.ApplyResources(Me.BtnExibirPDR, "BtnExibirPDR")
        Me.BtnExibirPDR.Name = "BtnExibirPDR"
        '
        'BtnRankEndereco
        '
        Me.BtnRankEndereco.Appearance.Font = CType(resources.GetObject("BtnRankEndereco.Appearance.Font"), System.Drawing.Font)
        Me.BtnRankEndereco.Appearance.Options.UseFont = True
        resources.ApplyResources(Me.BtnRankEndereco, "BtnRankEndereco")
        Me.BtnRankEndereco.Name = "BtnRankEndereco"
        '
        'TxtPais
        '
        Me.TxtPais.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtPais, "TxtPais")
        Me.TxtPais.Name = "TxtPais"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TxtCEP
        '
        Me.TxtCEP.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtCEP, "TxtCEP")
        Me.TxtCEP.Name = "TxtCEP"
        '
        'TxtEstado
        '
        Me.TxtEstado.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtEstado, "TxtEstado")
        Me.TxtEstado.Name = "TxtEstado"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'TxtNum
        '
        Me.TxtNum.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtNum, "TxtNum")
        Me.TxtNum.Name = "TxtNum"
        '
        'TxtCidade
        '
        Me.TxtCidade.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtCidade, "TxtCidade")
        Me.TxtCidade.Name = "TxtCidade"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TxtRua
        '
        Me.TxtRua.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        resources.ApplyResources(Me.TxtRua, "TxtRua")
        Me.TxtRua.Name = "TxtRua"
        '
        'ImageListPDC
        '
        Me.ImageListPDC.ImageStream = CType(resources.GetObject("ImageListPDC.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListPDC.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListPDC.Images.SetKeyName(0, "")
        Me.ImageListPDC.Images.SetKeyName(1, "")
        Me.ImageListPDC.Images.SetKeyName(2, "")
        Me.ImageListPDC.Images.SetKeyName(3, "")
        Me.ImageListPDC.Images.SetKeyName(4, "")
        Me.ImageListPDC.Images.SetKeyName(5, "")
        Me.ImageListPDC.Images.SetKeyName(6, "")
        Me.ImageListPDC.Images.SetKeyName(7, "")
        Me.ImageListPDC.Images.SetKeyName(8, "")
        Me.ImageListPDC.Images.SetKeyName(9, "")
        Me.ImageListPDC.Images.SetKeyName(10, "")
        Me.ImageListPDC.Images.SetKeyName(11, "")
        Me.ImageListPDC.Images.SetKeyName(12, "")
        Me.ImageListPDC.Images.SetKeyName(13, "")
        Me.ImageListPDC.Images.SetKeyName(14, "")
        Me.ImageListPDC.Images.SetKeyName(15, "")
        Me.ImageListPDC.Images.SetKeyName(16, "")
        Me.ImageListPDC.Images.SetKeyName(17, "")
        Me.ImageListPDC.Images.SetKeyName(18, "")
        Me.ImageListPDC.Images.SetKeyName(19, "")
        Me.ImageListPDC.Images.SetKeyName(20, "")
        Me.ImageListPDC.Images.SetKeyName(21, "")
        Me.ImageListPDC.Images.SetKeyName(22, "")
        Me.ImageListPDC.Images.SetKeyName(23, "")
        Me.ImageListPDC.Images.SetKeyName(24, "")
        Me.ImageListPDC.Images.SetKeyName(25, "")
        Me.ImageListPDC.Images.SetKeyName(26, "")
        Me.ImageListPDC.Images.SetKeyName(27, "")
        Me.ImageListPDC.Images.SetKeyName(28, "")
        Me.ImageListPDC.Images.SetKeyName(29, "")
        Me.ImageListPDC.Images.SetKeyName(30, "")
        Me.ImageListPDC.Images.SetKeyName(31, "")
        Me.ImageListPDC.Images.SetKeyName(32, "")
        Me.ImageListPDC.Images.SetKeyName(33, "")
        Me.ImageListPDC.Images.SetKeyName(34, "")
        Me.ImageListPDC.Images.SetKeyName(35, "")
        Me.ImageListPDC.Images.SetKeyName(36, "")
        Me.ImageListPDC.Images.SetKeyName(37, "")
        Me.ImageListPDC.Images.SetKeyName(38, "")
        Me.ImageListPDC.Images.SetKeyName(39, "")
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'SpinNum
        '
        resources.ApplyResources(Me.SpinNum, "SpinNum")
        Me.SpinNum.Name = "SpinNum"
        Me.SpinNum.Properties.Appearance.Options.UseTextOptions = True
        Me.SpinNum.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.SpinNum.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinNum.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinNum.Properties.MinValue = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'FrmRanking
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.SpinNum)
        Me.Controls.Add(Me.PopupControlContainerUnidade)
        Me.Controls.Add(Me.PopupControlContainerReferencia)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DropDownBtnEndereco)
        Me.Controls.Add(Me.DropDownBtnReferencia)
        Me.Controls.Add(Me.DropDownBtnUnidade)
        Me.Controls.Add(Me.GridControlRanking)
        Me.Controls.Add(Me.PopupControlContainerEndereco)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmRanking"
        CType(Me.GridControlRanking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.RankingBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRanking, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICboGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ICboDispatch, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerUnidade, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerUnidade.ResumeLayout(False)
        CType(Me.GridControlUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TrackingGridBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemIGN, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.cboItemGPRS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerReferencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerReferencia.ResumeLayout(False)
        CType(Me.GridControlReferencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ReferenceBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewReferencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerEndereco, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerEndereco.ResumeLayout(False)
        Me.PopupControlContainerEndereco.PerformLayout()
        CType(Me.SpinNum.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
