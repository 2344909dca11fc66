Imports System.ComponentModel
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Columns
Imports MapControl

Partial Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmRotas))
        Me.GridControlPontos = New DevExpress.XtraGrid.GridControl()
        Me.RoteiroBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewPontos = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBandReferencia = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colSequence = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferenceID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReference = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colNumber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRegion = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colZIP = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCountryID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCountry = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCountryCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStateID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colState = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStateCode = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCityID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCity = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTypeID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRiskID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRisk = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBandChegada = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colArrivalTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colStoppedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartureTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBandDeslocamento = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colDrivingTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDistance = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.BtnAbaixo = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAcima = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.cmPrint = New System.Windows.Forms.ContextMenu()
        Me.mItemPrint = New System.Windows.Forms.MenuItem()
        Me.mItemPreview = New System.Windows.Forms.MenuItem()
        Me.ImageList2 = New System.Windows.Forms.ImageList(Me.components)
        Me.RouteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnAdicionar = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbVer = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlLista = New DevExpress.XtraGrid.GridControl()
        Me.GridViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLength = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRiskID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRisk1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypeID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CboParam = New System.Windows.Forms.ComboBox()
        Me.BtnListar = New System.Windows.Forms.Button()
        Me.CboOperador = New System.Windows.Forms.ComboBox()
        Me.CboCampo = New System.Windows.Forms.ComboBox()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.GrpOptions = New System.Windows.Forms.GroupBox()
        Me.ChkOtimizar = New System.Windows.Forms.CheckBox()
        Me.ChkPedagios = New System.Windows.Forms.CheckBox()
        Me.ChkEstradas = New System.Windows.Forms.CheckBox()
        Me.BtnRoute = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.TedDeslocamento = New DevExpress.XtraEditors.TimeEdit()
        Me.TedPartida = New DevExpress.XtraEditors.TimeEdit()
        Me.TedEspera = New DevExpress.XtraEditors.TimeEdit()
        Me.TedChegada = New DevExpress.XtraEditors.TimeEdit()
        Me.BtnEditar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NudDeslocamento = New System.Windows.Forms.NumericUpDown()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CboTipo = New System.Windows.Forms.ComboBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CboRisco = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.TxtRota = New System.Windows.Forms.TextBox()
        Me.LblDuracao = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.LblDistancia = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.LblData = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.LblRotaID = New System.Windows.Forms.Label()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.MapCtrl = New MapControl.MapControl()
        Me.LblDuration = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblSegments = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.LblDistance = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.LblRota = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        CType(Me.GridControlPontos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoteiroBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPontos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RouteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.GridControlLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.GrpOptions.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.TedDeslocamento.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TedPartida.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TedEspera.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TedChegada.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudDeslocamento, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GridControlPontos
        '
        resources.ApplyResources(Me.GridControlPontos, "GridControlPontos")
        Me.GridControlPontos.DataSource = Me.RoteiroBindingSource
        Me.GridControlPontos.MainView = Me.GridViewPontos
        Me.GridControlPontos.Name = "GridControlPontos"
        Me.GridControlPontos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPontos})
        '
        'RoteiroBindingSource
        '
        Me.RoteiroBindingSource.DataMember = "Roteiro"
        Me.RoteiroBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewPontos
        '
        Me.GridViewPontos.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewPontos.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewPontos.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewPontos.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewPontos.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewPontos.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewPontos.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewPontos.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewPontos.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewPontos.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewPontos.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewPontos.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewPontos.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewPontos.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewPontos.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewPontos.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewPontos.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewPontos.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewPontos.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewPontos.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewPontos.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewPontos.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewPontos.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewPontos.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewPontos.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPontos.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewPontos.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewPontos.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewPontos.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewPontos.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBandReferencia, Me.GridBandChegada, Me.GridBandDeslocamento})
        Me.GridViewPontos.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.GridViewPontos.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colSequence, Me.colReferenceID, Me.colReference, Me.colAddress, Me.colNumber, Me.colRegion, Me.colZIP, Me.colPhone, Me.colLatitude, Me.colLongitude, Me.colCountryID, Me.colCountry, Me.colCountryCode, Me.colStateID, Me.colState, Me.colStateCode, Me.colCityID, Me.colCity, Me.colTypeID, Me.colType, Me.colRiskID, Me.colRisk, Me.colArrivalTime, Me.colStoppedTime, Me.colDepartureTime, Me.colDrivingTime, Me.colDistance})
        Me.GridViewPontos.GridControl = Me.GridControlPontos
        Me.GridViewPontos.Name = "GridViewPontos"
        Me.GridViewPontos.OptionsBehavior.Editable = False
        Me.GridViewPontos.OptionsBehavior.ReadOnly = True
        Me.GridViewPontos.OptionsView.ShowGroupPanel = False
        Me.GridViewPontos.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colSequence, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'GridBandReferencia
        '
        Me.GridBandReferencia.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBandReferencia.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridBandReferencia, "GridBandReferencia")
        Me.GridBandReferencia.Columns.Add(Me.colSequence)
        Me.GridBandReferencia.Columns.Add(Me.colReferenceID)
        Me.GridBandReferencia.Columns.Add(Me.colReference)
        Me.GridBandReferencia.Columns.Add(Me.colAddress)
        Me.GridBandReferencia.Columns.Add(Me.colNumber)
        Me.GridBandReferencia.Columns.Add(Me.colRegion)
        Me.GridBandReferencia.Columns.Add(Me.colZIP)
        Me.GridBandReferencia.Columns.Add(Me.colPhone)
        Me.GridBandReferencia.Columns.Add(Me.colLatitude)
        Me.GridBandReferencia.Columns.Add(Me.colLongitude)
        Me.GridBandReferencia.Columns.Add(Me.colCountryID)
        Me.GridBandReferencia.Columns.Add(Me.colCountry)
        Me.GridBandReferencia.Columns.Add(Me.colCountryCode)
        Me.GridBandReferencia.Columns.Add(Me.colStateID)
        Me.GridBandReferencia.Columns.Add(Me.colState)
        Me.GridBandReferencia.Columns.Add(Me.colStateCode)
        Me.GridBandReferencia.Columns.Add(Me.colCityID)
        Me.GridBandReferencia.Columns.Add(Me.colCity)
        Me.GridBandReferencia.Columns.Add(Me.colTypeID)
        Me.GridBandReferencia.Columns.Add(Me.colType)
        Me.GridBandReferencia.Columns.Add(Me.colRiskID)
        Me.GridBandReferencia.Columns.Add(Me.colRisk)
        '
        'colSequence
        '
        Me.colSequence.AppearanceCell.Font = CType(resources.GetObject("colSequence.AppearanceCell.Font"), System.Drawing.Font)
        Me.colSequence.AppearanceCell.Options.UseFont = True
        resources.ApplyResources(Me.colSequence, "colSequence")
        Me.colSequence.FieldName = "Sequence"
        Me.colSequence.Name = "colSequence"
        Me.colSequence.OptionsColumn.AllowEdit = False
        Me.colSequence.OptionsColumn.AllowMove = False
        Me.colSequence.OptionsColumn.AllowShowHide = False
        Me.colSequence.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colSequence.OptionsColumn.FixedWidth = True
        Me.colSequence.OptionsFilter.AllowFilter = False
        Me.colSequence.SortMode = DevExpress.XtraGrid.ColumnSortMode.Value
        '
        'colReferenceID
        '
        resources.ApplyResources(Me.colReferenceID, "colReferenceID")
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.OptionsColumn.AllowEdit = False
        Me.colReferenceID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colReferenceID.OptionsFilter.AllowFilter = False
        '
        'colReference
        '
        resources.ApplyResources(Me.colReference, "colReference")
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colReference.OptionsFilter.AllowFilter = False
        '
        'colAddress
        '
        resources.ApplyResources(Me.colAddress, "colAddress")
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.OptionsColumn.AllowEdit = False
        Me.colAddress.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colAddress.OptionsFilter.AllowFilter = False
        '
        'colNumber
        '
        resources.ApplyResources(Me.colNumber, "colNumber")
        Me.colNumber.FieldName = "Number"
        Me.colNumber.Name = "colNumber"
        Me.colNumber.OptionsColumn.AllowEdit = False
        Me.colNumber.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colNumber.OptionsFilter.AllowFilter = False
        '
        'colRegion
        '
        resources.ApplyResources(Me.colRegion, "colRegion")
        Me.colRegion.FieldName = "Region"
        Me.colRegion.Name = "colRegion"
        Me.colRegion.OptionsColumn.AllowEdit = False
        Me.colRegion.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colRegion.OptionsFilter.AllowFilter = False
        '
        'colZIP
        '
        resources.ApplyResources(Me.colZIP, "colZIP")
        Me.colZIP.FieldName = "ZIP"
        Me.colZIP.Name = "colZIP"
        Me.colZIP.OptionsColumn.AllowEdit = False
        Me.colZIP.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colZIP.OptionsFilter.AllowFilter = False
        '
        'colPhone
        '
        resources.ApplyResources(Me.colPhone, "colPhone")
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Name = "colPhone"
        Me.colPhone.OptionsColumn.AllowEdit = False
        Me.colPhone.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colPhone.OptionsFilter.AllowFilter = False
        '
        'colLatitude
        '
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.OptionsColumn.AllowEdit = False
        Me.colLatitude.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colLongitude
        '
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.OptionsColumn.AllowEdit = False
        Me.colLongitude.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCountryID
        '
        resources.ApplyResources(Me.colCountryID, "colCountryID")
        Me.colCountryID.FieldName = "CountryID"
        Me.colCountryID.Name = "colCountryID"
        Me.colCountryID.OptionsColumn.AllowEdit = False
        Me.colCountryID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCountry
        '
        resources.ApplyResources(Me.colCountry, "colCountry")
        Me.colCountry.FieldName = "Country"
        Me.colCountry.Name = "colCountry"
        Me.colCountry.OptionsColumn.AllowEdit = False
        Me.colCountry.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCountryCode
        '
        resources.ApplyResources(Me.colCountryCode, "colCountryCode")
        Me.colCountryCode.FieldName = "CountryCode"
        Me.colCountryCode.Name = "colCountryCode"
        Me.colCountryCode.OptionsColumn.AllowEdit = False
        Me.colCountryCode.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colStateID
        '
        resources.ApplyResources(Me.colStateID, "colStateID")
        Me.colStateID.FieldName = "StateID"
        Me.colStateID.Name = "colStateID"
        Me.colStateID.OptionsColumn.AllowEdit = False
        Me.colStateID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colState
        '
        resources.ApplyResources(Me.colState, "colState")
        Me.colState.FieldName = "State"
        Me.colState.Name = "colState"
        Me.colState.OptionsColumn.AllowEdit = False
        Me.colState.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colStateCode
        '
        resources.ApplyResources(Me.colStateCode, "colStateCode")
        Me.colStateCode.FieldName = "StateCode"
        Me.colStateCode.Name = "colStateCode"
        Me.colStateCode.OptionsColumn.AllowEdit = False
        Me.colStateCode.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCityID
        '
        resources.ApplyResources(Me.colCityID, "colCityID")
        Me.colCityID.FieldName = "CityID"
        Me.colCityID.Name = "colCityID"
        Me.colCityID.OptionsColumn.AllowEdit = False
        Me.colCityID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCity
        '
        resources.ApplyResources(Me.colCity, "colCity")
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.OptionsColumn.AllowEdit = False
        Me.colCity.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colTypeID
        '
        resources.ApplyResources(Me.colTypeID, "colTypeID")
        Me.colTypeID.FieldName = "TypeID"
        Me.colTypeID.Name = "colTypeID"
        Me.colTypeID.OptionsColumn.AllowEdit = False
        Me.colTypeID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colType
        '
        resources.ApplyResources(Me.colType, "colType")
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.OptionsColumn.AllowEdit = False
        Me.colType.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colRiskID
        '
        resources.ApplyResources(Me.colRiskID, "colRiskID")
        Me.colRiskID.FieldName = "RiskID"
        Me.colRiskID.Name = "colRiskID"
        Me.colRiskID.OptionsColumn.AllowEdit = False
        Me.colRiskID.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colRisk
        '
        resources.ApplyResources(Me.colRisk, "colRisk")
        Me.colRisk.FieldName = "Risk"
        Me.colRisk.Name = "colRisk"
        Me.colRisk.OptionsColumn.AllowEdit = False
        Me.colRisk.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        '
        'GridBandChegada
        '
        Me.GridBandChegada.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBandChegada.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridBandChegada, "GridBandChegada")
        Me.GridBandChegada.Columns.Add(Me.colArrivalTime)
        Me.GridBandChegada.Columns.Add(Me.colStoppedTime)
        Me.GridBandChegada.Columns.Add(Me.colDepartureTime)
        '
        'colArrivalTime
        '
        Me.colArrivalTime.AppearanceCell.Options.UseTextOptions = True
        Me.colArrivalTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colArrivalTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colArrivalTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colArrivalTime, "colArrivalTime")
        Me.colArrivalTime.FieldName = "ArrivalTime"
        Me.colArrivalTime.Name = "colArrivalTime"
        Me.colArrivalTime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colArrivalTime.OptionsColumn.FixedWidth = True
        Me.colArrivalTime.OptionsFilter.AllowFilter = False
        '
        'colStoppedTime
        '
        Me.colStoppedTime.AppearanceCell.Options.UseTextOptions = True
        Me.colStoppedTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colStoppedTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colStoppedTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colStoppedTime, "colStoppedTime")
        Me.colStoppedTime.FieldName = "StoppedTime"
        Me.colStoppedTime.Name = "colStoppedTime"
        Me.colStoppedTime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colStoppedTime.OptionsColumn.FixedWidth = True
        Me.colStoppedTime.OptionsFilter.AllowFilter = False
        '
        'colDepartureTime
        '
        Me.colDepartureTime.AppearanceCell.Options.UseTextOptions = True
        Me.colDepartureTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDepartureTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colDepartureTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colDepartureTime, "colDepartureTime")
        Me.colDepartureTime.FieldName = "DepartureTime"
        Me.colDepartureTime.Name = "colDepartureTime"
        Me.colDepartureTime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDepartureTime.OptionsColumn.FixedWidth = True
        Me.colDepartureTime.OptionsFilter.AllowFilter = False
        '
        'GridBandDeslocamento
        '
        Me.GridBandDeslocamento.AppearanceHeader.Options.UseTextOptions = True
        Me.GridBandDeslocamento.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.GridBandDeslocamento, "GridBandDeslocamento")
        Me.GridBandDeslocamento.Columns.Add(Me.colDrivingTime)
        Me.GridBandDeslocamento.Columns.Add(Me.colDistance)
        '
        'colDrivingTime
        '
        Me.colDrivingTime.AppearanceCell.Options.UseTextOptions = True
        Me.colDrivingTime.AppearanceCell.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.colDrivingTime.AppearanceHeader.Options.UseTextOptions = True
        Me.colDrivingTime.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colDrivingTime, "colDrivingTime")
        Me.colDrivingTime.FieldName = "DrivingTime"
        Me.colDrivingTime.Name = "colDrivingTime"
        Me.colDrivingTime.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDrivingTime.OptionsColumn.FixedWidth = True
        Me.colDrivingTime.OptionsFilter.AllowFilter = False
        '
        'colDistance
        '
        Me.colDistance.AppearanceHeader.Options.UseTextOptions = True
        Me.colDistance.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colDistance, "colDistance")
        Me.colDistance.FieldName = "Distance"
        Me.colDistance.Name = "colDistance"
        Me.colDistance.OptionsColumn.AllowSort = DevExpress.Utils.DefaultBoolean.[False]
        Me.colDistance.OptionsColumn.FixedWidth = True
        Me.colDistance.OptionsFilter.AllowFilter = False
        '
        'BtnRemover
        '
        resources.ApplyResources(Me.BtnRemover, "BtnRemover")
        Me.BtnRemover.Name = "BtnRemover"
        Me.ToolTip1.SetToolTip(Me.BtnRemover, resources.GetString("BtnRemover.ToolTip"))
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
        'BtnAbaixo
        '
        resources.ApplyResources(Me.BtnAbaixo, "BtnAbaixo")
        Me.BtnAbaixo.Name = "BtnAbaixo"
        '
        'BtnAcima
        '
        resources.ApplyResources(Me.BtnAcima, "BtnAcima")
        Me.BtnAcima.Name = "BtnAcima"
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
        'cmPrint
        '
        Me.cmPrint.MenuItems.AddRange(New System.Windows.Forms.MenuItem() {Me.mItemPrint, Me.mItemPreview})
        '
        'mItemPrint
        '
        Me.mItemPrint.Index = 0
        resources.ApplyResources(Me.mItemPrint, "mItemPrint")
        '
        'mItemPreview
        '
        Me.mItemPreview.Index = 1
        resources.ApplyResources(Me.mItemPreview, "mItemPreview")
        '
        'ImageList2
        '
        Me.ImageList2.ImageStream = CType(resources.GetObject("ImageList2.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList2.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList2.Images.SetKeyName(0, "")
        Me.ImageList2.Images.SetKeyName(1, "")
        Me.ImageList2.Images.SetKeyName(2, "")
        Me.ImageList2.Images.SetKeyName(3, "")
        Me.ImageList2.Images.SetKeyName(4, "")
        Me.ImageList2.Images.SetKeyName(5, "")
        Me.ImageList2.Images.SetKeyName(6, "")
        Me.ImageList2.Images.SetKeyName(7, "")
        Me.ImageList2.Images.SetKeyName(8, "")
        Me.ImageList2.Images.SetKeyName(9, "")
        Me.ImageList2.Images.SetKeyName(10, "")
        '
        'RouteBindingSource
        '
        Me.RouteBindingSource.DataMember = "Route"
        Me.RouteBindingSource.DataSource = Me.DSHelios
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 10000
        Me.ToolTip1.InitialDelay = 100
        Me.ToolTip1.ReshowDelay = 100
        Me.ToolTip1.ShowAlways = True
        '
        'BtnAdicionar
        '
        resources.ApplyResources(Me.BtnAdicionar, "BtnAdicionar")
        Me.BtnAdicionar.Name = "BtnAdicionar"
        Me.ToolTip1.SetToolTip(Me.BtnAdicionar, resources.GetString("BtnAdicionar.ToolTip"))
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbVer, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbImprimir})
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
        'tbbVer
        '
        resources.ApplyResources(Me.tbbVer, "tbbVer")
        Me.tbbVer.Name = "tbbVer"
        Me.tbbVer.Tag = "Ver"
        '
        'tbbNovo
        '
        resources.ApplyResources(Me.tbbNovo, "tbbNovo")
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        '
        'tbbGravar
        '
        resources.ApplyResources(Me.tbbGravar, "tbbGravar")
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        '
        'tbbExcluir
        '
        resources.ApplyResources(Me.tbbExcluir, "tbbExcluir")
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        '
        'tbbImprimir
        '
        Me.tbbImprimir.DropDownMenu = Me.cmPrint
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        '
        'XtraTabControl1
        '
        resources.ApplyResources(Me.XtraTabControl1, "XtraTabControl1")
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.GridControlLista)
        Me.XtraTabPage1.Controls.Add(Me.CboParam)
        Me.XtraTabPage1.Controls.Add(Me.BtnListar)
        Me.XtraTabPage1.Controls.Add(Me.CboOperador)
        Me.XtraTabPage1.Controls.Add(Me.CboCampo)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        resources.ApplyResources(Me.XtraTabPage1, "XtraTabPage1")
        Me.XtraTabPage1.Tag = "Lista"
        '
        'GridControlLista
        '
        resources.ApplyResources(Me.GridControlLista, "GridControlLista")
        Me.GridControlLista.DataSource = Me.RouteBindingSource
        Me.GridControlLista.MainView = Me.GridViewLista
        Me.GridControlLista.Name = "GridControlLista"
        Me.GridControlLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewLista})
        '
        'GridViewLista
        '
        Me.GridViewLista.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewLista.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewLista.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewLista.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewLista.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewLista.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewLista.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewLista.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewLista.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewLista.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewLista.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewLista.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewLista.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewLista.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewLista.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewLista.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewLista.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewLista.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewLista.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewLista.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewLista.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewLista.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewLista.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewLista.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewLista.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewLista.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewLista.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewLista.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewLista.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewLista.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewLista.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRoute, Me.colDescription, Me.colCreationDate, Me.colMode, Me.colLength, Me.colSize, Me.colTime, Me.colCoordinates, Me.colUserID, Me.colUser, Me.colRiskID1, Me.colRisk1, Me.colTypeID1, Me.colType1})
        Me.GridViewLista.GridControl = Me.GridControlLista
        resources.ApplyResources(Me.GridViewLista, "GridViewLista")
        Me.GridViewLista.Name = "GridViewLista"
        Me.GridViewLista.OptionsBehavior.Editable = False
        Me.GridViewLista.OptionsView.ColumnAutoWidth = False
        Me.GridViewLista.OptionsView.ShowFooter = True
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
        'colDescription
        '
        resources.ApplyResources(Me.colDescription, "colDescription")
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        '
        'colCreationDate
        '
        resources.ApplyResources(Me.colCreationDate, "colCreationDate")
        Me.colCreationDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colCreationDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCreationDate.FieldName = "CreationDate"
        Me.colCreationDate.Name = "colCreationDate"
        '
        'colMode
        '
        resources.ApplyResources(Me.colMode, "colMode")
        Me.colMode.FieldName = "Mode"
        Me.colMode.Name = "colMode"
        '
        'colLength
        '
        resources.ApplyResources(Me.colLength, "colLength")
        Me.colLength.FieldName = "Length"
        Me.colLength.Name = "colLength"
        '
        'colSize
        '
        resources.ApplyResources(Me.colSize, "colSize")
        Me.colSize.FieldName = "Size"
        Me.colSize.Name = "colSize"
        '
        'colTime
        '
        resources.ApplyResources(Me.colTime, "colTime")
        Me.colTime.FieldName = "Time"
        Me.colTime.Name = "colTime"
        '
        'colCoordinates
        '
        resources.ApplyResources(Me.colCoordinates, "colCoordinates")
        Me.colCoordinates.FieldName = "Coordinates"
        Me.colCoordinates.Name = "colCoordinates"
        '
        'colUserID
        '
        resources.ApplyResources(Me.colUserID, "colUserID")
        Me.colUserID.FieldName = "UserID"
        Me.colUserID.Name = "colUserID"
        '
        'colUser
        '
        resources.ApplyResources(Me.colUser, "colUser")
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        '
        'colRiskID1
        '
        resources.ApplyResources(Me.colRiskID1, "colRiskID1")
        Me.colRiskID1.FieldName = "RiskID"
        Me.colRiskID1.Name = "colRiskID1"
        '
        'colRisk1
        '
        resources.ApplyResources(Me.colRisk1, "colRisk1")
        Me.colRisk1.FieldName = "Risk"
        Me.colRisk1.Name = "colRisk1"
        '
        'colTypeID1
        '
        resources.ApplyResources(Me.colTypeID1, "colTypeID1")
        Me.colTypeID1.FieldName = "TypeID"
        Me.colTypeID1.Name = "colTypeID1"
        '
        'colType1
        '
        resources.ApplyResources(Me.colType1, "colType1")
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        '
        'CboParam
        '
        Me.CboParam.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        resources.ApplyResources(Me.CboParam, "CboParam")
        Me.CboParam.Name = "CboParam"
        '
        'BtnListar
        '
        Me.BtnListar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnListar.Cursor = System.Windows.Forms.Cursors.Hand
        resources.ApplyResources(Me.BtnListar, "BtnListar")
        Me.BtnListar.Image = My.Resources.Resources.Abaixo
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.UseVisualStyleBackColor = True
        '
        'CboOperador
        '
        Me.CboOperador.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboOperador, "CboOperador")
        Me.CboOperador.Name = "CboOperador"
        '
        'CboCampo
        '
        Me.CboCampo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboCampo, "CboCampo")
        Me.CboCampo.Name = "CboCampo"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.GroupControl2)
        Me.XtraTabPage2.Controls.Add(Me.GroupControl1)
        Me.XtraTabPage2.Controls.Add(Me.CboTipo)
        Me.XtraTabPage2.Controls.Add(Me.Label3)
        Me.XtraTabPage2.Controls.Add(Me.Label2)
        Me.XtraTabPage2.Controls.Add(Me.GridControlPontos)
        Me.XtraTabPage2.Controls.Add(Me.CboRisco)
        Me.XtraTabPage2.Controls.Add(Me.Label12)
        Me.XtraTabPage2.Controls.Add(Me.TxtDescricao)
        Me.XtraTabPage2.Controls.Add(Me.TxtRota)
        Me.XtraTabPage2.Controls.Add(Me.LblDuracao)
        Me.XtraTabPage2.Controls.Add(Me.Label13)
        Me.XtraTabPage2.Controls.Add(Me.LblDistancia)
        Me.XtraTabPage2.Controls.Add(Me.Label9)
        Me.XtraTabPage2.Controls.Add(Me.LblData)
        Me.XtraTabPage2.Controls.Add(Me.Label7)
        Me.XtraTabPage2.Controls.Add(Me.Label5)
        Me.XtraTabPage2.Controls.Add(Me.LblRotaID)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        resources.ApplyResources(Me.XtraTabPage2, "XtraTabPage2")
        Me.XtraTabPage2.Tag = "Cadastro"
        '
        'GroupControl2
        '
        resources.ApplyResources(Me.GroupControl2, "GroupControl2")
        Me.GroupControl2.Controls.Add(Me.BtnAdicionar)
        Me.GroupControl2.Controls.Add(Me.BtnRemover)
        Me.GroupControl2.Controls.Add(Me.BtnAbaixo)
        Me.GroupControl2.Controls.Add(Me.BtnAcima)
        Me.GroupControl2.Controls.Add(Me.GrpOptions)
        Me.GroupControl2.Name = "GroupControl2"
        '
        'GrpOptions
        '
        Me.GrpOptions.Controls.Add(Me.ChkOtimizar)
        Me.GrpOptions.Controls.Add(Me.ChkPedagios)
        Me.GrpOptions.Controls.Add(Me.ChkEstradas)
        Me.GrpOptions.Controls.Add(Me.BtnRoute)
        resources.ApplyResources(Me.GrpOptions, "GrpOptions")
        Me.GrpOptions.Name = "GrpOptions"
        Me.GrpOptions.TabStop = False
        '
        'ChkOtimizar
        '
        resources.ApplyResources(Me.ChkOtimizar, "ChkOtimizar")
        Me.ChkOtimizar.Name = "ChkOtimizar"
        Me.ChkOtimizar.UseVisualStyleBackColor = True
        '
        'ChkPedagios
        '
        resources.ApplyResources(Me.ChkPedagios, "ChkPedagios")
        Me.ChkPedagios.Name = "ChkPedagios"
        Me.ChkPedagios.UseVisualStyleBackColor = True
        '
        'ChkEstradas
        '
        resources.ApplyResources(Me.ChkEstradas, "ChkEstradas")
        Me.ChkEstradas.Name = "ChkEstradas"
        Me.ChkEstradas.UseVisualStyleBackColor = True
        '
        'BtnRoute
        '
        resources.ApplyResources(Me.BtnRoute, "BtnRoute")
        Me.BtnRoute.Name = "BtnRoute"
        '
        'GroupControl1
        '
        resources.ApplyResources(Me.GroupControl1, "GroupControl1")
        Me.GroupControl1.Controls.Add(Me.TedDeslocamento)
        Me.GroupControl1.Controls.Add(Me.TedPartida)
        Me.GroupControl1.Controls.Add(Me.TedEspera)
        Me.GroupControl1.Controls.Add(Me.TedChegada)
        Me.GroupControl1.Controls.Add(Me.BtnEditar)
        Me.GroupControl1.Controls.Add(Me.Label20)
        Me.GroupControl1.Controls.Add(Me.Label6)
        Me.GroupControl1.Controls.Add(Me.Label22)
        Me.GroupControl1.Controls.Add(Me.Label16)
        Me.GroupControl1.Controls.Add(Me.Label15)
        Me.GroupControl1.Controls.Add(Me.Label19)
        Me.GroupControl1.Controls.Add(Me.Label11)
        Me.GroupControl1.Controls.Add(Me.NudDeslocamento)
        Me.GroupControl1.Controls.Add(Me.Label21)
        Me.GroupControl1.Name = "GroupControl1"
        '
        'TedDeslocamento
        '
        resources.ApplyResources(Me.TedDeslocamento, "TedDeslocamento")
        Me.TedDeslocamento.MenuManager = Me.BarManager1
        Me.TedDeslocamento.Name = "TedDeslocamento"
        Me.TedDeslocamento.Properties.Appearance.Font = CType(resources.GetObject("TedDeslocamento.Properties.Appearance.Font"), System.Drawing.Font)
        Me.TedDeslocamento.Properties.Appearance.Options.UseFont = True
        Me.TedDeslocamento.Properties.Appearance.Options.UseTextOptions = True
        Me.TedDeslocamento.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TedDeslocamento.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TedDeslocamento.Properties.Mask.EditMask = resources.GetString("TedDeslocamento.Properties.Mask.EditMask")
        '
        'TedPartida
        '
        resources.ApplyResources(Me.TedPartida, "TedPartida")
        Me.TedPartida.MenuManager = Me.BarManager1
        Me.TedPartida.Name = "TedPartida"
        Me.TedPartida.Properties.Appearance.Font = CType(resources.GetObject("TedPartida.Properties.Appearance.Font"), System.Drawing.Font)
        Me.TedPartida.Properties.Appearance.Options.UseFont = True
        Me.TedPartida.Properties.Appearance.Options.UseTextOptions = True
        Me.TedPartida.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TedPartida.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TedPartida.Properties.Mask.EditMask = resources.GetString("TedPartida.Properties.Mask.EditMask")
        '
        'TedEspera
        '
        resources.ApplyResources(Me.TedEspera, "TedEspera")
        Me.TedEspera.MenuManager = Me.BarManager1
        Me.TedEspera.Name = "TedEspera"
        Me.TedEspera.Properties.Appearance.Font = CType(resources.GetObject("TedEspera.Properties.Appearance.Font"), System.Drawing.Font)
        Me.TedEspera.Properties.Appearance.Options.UseFont = True
        Me.TedEspera.Properties.Appearance.Options.UseTextOptions = True
        Me.TedEspera.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TedEspera.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TedEspera.Properties.Mask.EditMask = resources.GetString("TedEspera.Properties.Mask.EditMask")
        '
        'TedChegada
        '
        resources.ApplyResources(Me.TedChegada, "TedChegada")
        Me.TedChegada.MenuManager = Me.BarManager1
        Me.TedChegada.Name = "TedChegada"
        Me.TedChegada.Properties.Appearance.Font = CType(resources.GetObject("TedChegada.Properties.Appearance.Font"), System.Drawing.Font)
        Me.TedChegada.Properties.Appearance.Options.UseFont = True
        Me.TedChegada.Properties.Appearance.Options.UseTextOptions = True
        Me.TedChegada.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.TedChegada.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.TedChegada.Properties.Mask.EditMask = resources.GetString("TedChegada.Properties.Mask.EditMask")
        '
        'BtnEditar
        '
        Me.BtnEditar.Appearance.ForeColor = CType(resources.GetObject("BtnEditar.Appearance.ForeColor"), System.Drawing.Color)
        Me.BtnEditar.Appearance.Options.UseForeColor = True
        resources.ApplyResources(Me.BtnEditar, "BtnEditar")
        Me.BtnEditar.Name = "BtnEditar"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.ForeColor = System.Drawing.Color.Gray
        Me.Label22.Name = "Label22"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'NudDeslocamento
        '
        resources.ApplyResources(Me.NudDeslocamento, "NudDeslocamento")
        Me.NudDeslocamento.Increment = New Decimal(New Integer() {10, 0, 0, 0})
        Me.NudDeslocamento.Maximum = New Decimal(New Integer() {6371000, 0, 0, 0})
        Me.NudDeslocamento.Name = "NudDeslocamento"
        Me.NudDeslocamento.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'CboTipo
        '
        Me.CboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboTipo, "CboTipo")
        Me.CboTipo.Name = "CboTipo"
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
        'CboRisco
        '
        Me.CboRisco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboRisco, "CboRisco")
        Me.CboRisco.Name = "CboRisco"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TxtDescricao
        '
        resources.ApplyResources(Me.TxtDescricao, "TxtDescricao")
        Me.TxtDescricao.Name = "TxtDescricao"
        '
        'TxtRota
        '
        resources.ApplyResources(Me.TxtRota, "TxtRota")
        Me.TxtRota.Name = "TxtRota"
        '
        'LblDuracao
        '
        Me.LblDuracao.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblDuracao, "LblDuracao")
        Me.LblDuracao.Name = "LblDuracao"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'LblDistancia
        '
        Me.LblDistancia.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblDistancia, "LblDistancia")
        Me.LblDistancia.Name = "LblDistancia"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'LblData
        '
        Me.LblData.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblData, "LblData")
        Me.LblData.Name = "LblData"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'LblRotaID
        '
        Me.LblRotaID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblRotaID, "LblRotaID")
        Me.LblRotaID.Name = "LblRotaID"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.MapCtrl)
        Me.XtraTabPage3.Controls.Add(Me.LblDuration)
        Me.XtraTabPage3.Controls.Add(Me.Label4)
        Me.XtraTabPage3.Controls.Add(Me.LblSegments)
        Me.XtraTabPage3.Controls.Add(Me.Label14)
        Me.XtraTabPage3.Controls.Add(Me.LblDistance)
        Me.XtraTabPage3.Controls.Add(Me.Label18)
        Me.XtraTabPage3.Controls.Add(Me.LblRota)
        Me.XtraTabPage3.Controls.Add(Me.Label17)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.PageVisible = False
        resources.ApplyResources(Me.XtraTabPage3, "XtraTabPage3")
        Me.XtraTabPage3.Tag = "Detalhe"
        '
        'MapCtrl
        '
        resources.ApplyResources(Me.MapCtrl, "MapCtrl")
        Me.MapCtrl.Name = "MapCtrl"
        '
        'LblDuration
        '
        Me.LblDuration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblDuration, "LblDuration")
        Me.LblDuration.Name = "LblDuration"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'LblSegments
        '
        Me.LblSegments.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblSegments, "LblSegments")
        Me.LblSegments.Name = "LblSegments"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'LblDistance
        '
        Me.LblDistance.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblDistance, "LblDistance")
        Me.LblDistance.Name = "LblDistance"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'LblRota
        '
        Me.LblRota.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblRota, "LblRota")
        Me.LblRota.Name = "LblRota"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'FrmRotas
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmRotas"
        CType(Me.GridControlPontos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoteiroBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPontos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RouteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        CType(Me.GridControlLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GrpOptions.ResumeLayout(False)
        Me.GrpOptions.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.TedDeslocamento.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TedPartida.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TedEspera.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TedChegada.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudDeslocamento, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage3.ResumeLayout(False)
        Me.XtraTabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
