Partial Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents BtnOntem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAmanha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DateEditDay As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents CustomPanelPendentePontual As CustomPanel
    Friend WithEvents CustomPanelPendenteEmAtraso As CustomPanel
    Friend WithEvents CustomPanelPendenteAtrasado As CustomPanel
    Friend WithEvents LblChegadaPendentePontual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblChegadaPendenteEmAtraso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblChegadaPendenteAtrasada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ImagesStatus As DevExpress.Utils.ImageCollection
    Friend WithEvents LabelControlPontual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlEmAtraso As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlAtrasado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BWorker2 As System.ComponentModel.BackgroundWorker
    Friend WithEvents CustomPanelCompletadoAtrasado As CustomPanel
    Friend WithEvents LblChegadaCompletadaAtrasada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanelStatus As CustomPanel
    Friend WithEvents LabelControlCompletado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanelCompletadoHorario As CustomPanel
    Friend WithEvents LabelControlChegada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblChegadaCompletadaPontual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlPendente As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanelFiltro As CustomPanel
    Friend WithEvents TmrRecalculo As System.Windows.Forms.Timer
    Friend WithEvents LblPartidaCompletadaAtrasada As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlSeparador2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlSeparador1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlPartida As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblPartidaCompletadaPontual As DevExpress.XtraEditors.LabelControl
    Friend WithEvents HyperLinkChegada As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents HyperLinkPartida As DevExpress.XtraEditors.HyperLinkEdit
    Friend WithEvents ChkTransitoReal As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ContextMenuStrip As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents UnidadesMaisProximasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RastrearUnidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ReplayDaUnidadeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LblCancelado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlCancelado As DevExpress.XtraEditors.LabelControl
    Friend WithEvents XtraTabControlMain As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageRoute As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPageDetail As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridControlSchedule As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridControlScheduleItem As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSchedule As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colScheduleID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    ''' <summary>
    ''' True while InitializeComponent sets the editors up, so their change handlers do not filter yet.
    ''' </summary>
    Private IsInitializing As Boolean

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.IsInitializing = True
        Me.components = New System.ComponentModel.Container()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.LblHora = New DevExpress.XtraEditors.LabelControl()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LogisticsSchedule2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TmrHora = New System.Windows.Forms.Timer(Me.components)
        Me.GridControlSchedule2 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSchedule2 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.GridBand1 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTHour = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTScheduleID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRouteID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRepository = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRoute = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTSequenceID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTReferenceID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTReference = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTLatitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTLongitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand2 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTFixedArrivalTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRealArrivalTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTArrivalDelayReasonID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTArrivalStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemStatus2 = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.colTArrivalDelayReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCboArrival2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.GridBand3 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTFixedStoppedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRealStoppedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBand4 = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.colTFixedDepartureTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTRealDepartureTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTDepartureDelayReasonID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTDepartureStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTDepartureDelayReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemCboDeparture2 = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colTRepositoryID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.RepositoryItemProgress2 = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.LblScheduleID = New DevExpress.XtraEditors.LabelControl()
        Me.colSequenceStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.ImageListDetails = New System.Windows.Forms.ImageList(Me.components)
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.LineShape1 = New Microsoft.VisualBasic.PowerPacks.LineShape()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnOntem = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAmanha = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.DateEditDay = New DevExpress.XtraEditors.DateEdit()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.CustomPanelPendentePontual = New ValleVik.CustomPanel()
        Me.CustomPanelPendenteEmAtraso = New ValleVik.CustomPanel()
        Me.CustomPanelPendenteAtrasado = New ValleVik.CustomPanel()
        Me.LblChegadaPendentePontual = New DevExpress.XtraEditors.LabelControl()
        Me.LblChegadaPendenteEmAtraso = New DevExpress.XtraEditors.LabelControl()
        Me.LblChegadaPendenteAtrasada = New DevExpress.XtraEditors.LabelControl()
        Me.ImagesStatus = New DevExpress.Utils.ImageCollection(Me.components)
        Me.LabelControlPontual = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlEmAtraso = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlAtrasado = New DevExpress.XtraEditors.LabelControl()
        Me.BWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.CustomPanelCompletadoAtrasado = New ValleVik.CustomPanel()
        Me.LblChegadaCompletadaAtrasada = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanelStatus = New ValleVik.CustomPanel()
        Me.LabelControlCompletado = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanelCompletadoHorario = New ValleVik.CustomPanel()
        Me.LabelControlChegada = New DevExpress.XtraEditors.LabelControl()
        Me.LblChegadaCompletadaPontual = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlPendente = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanelFiltro = New ValleVik.CustomPanel()
        Me.TmrRecalculo = New System.Windows.Forms.Timer(Me.components)
        Me.LblPartidaCompletadaAtrasada = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlSeparador2 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlSeparador1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlPartida = New DevExpress.XtraEditors.LabelControl()
        Me.LblPartidaCompletadaPontual = New DevExpress.XtraEditors.LabelControl()
        Me.HyperLinkChegada = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.HyperLinkPartida = New DevExpress.XtraEditors.HyperLinkEdit()
        Me.ChkTransitoReal = New DevExpress.XtraEditors.CheckEdit()
        Me.ContextMenuStrip = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.UnidadesMaisProximasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RastrearUnidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ReplayDaUnidadeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.LblCancelado = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlCancelado = New DevExpress.XtraEditors.LabelControl()
        Me.XtraTabControlMain = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPageRoute = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPageDetail = New DevExpress.XtraTab.XtraTabPage()
        Me.GridControlSchedule = New DevExpress.XtraGrid.GridControl()
        Me.GridControlScheduleItem = New DevExpress.XtraGrid.GridControl()
        Me.GridViewSchedule = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colScheduleID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRouteID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRepositoryID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSize = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLength = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTypeID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colType = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colTaskNumber = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colProgress = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCPontualChegada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCPontualPartida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCAtrasadoChegada = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colCAtrasadoPartida = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPPontual = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPAtrasado = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colPEmAtraso = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBandCronograma = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandCompletado = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandPendente = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridViewScheduleItem = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridView()
        Me.colScheduleID1 = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colSequenceID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReferenceID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colReference = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFixedArrivalTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRealArrivalTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArrivalStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArrivalDelayReasonID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colArrivalDelayReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFixedStoppedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRealStoppedTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colFixedDepartureTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colRealDepartureTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartureStatus = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartureDelayReasonID = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDepartureDelayReason = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDistance = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.colDrivingTime = New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn()
        Me.GridBandPontos = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandChegada = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandParada = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.GridBandPartida = New DevExpress.XtraGrid.Views.BandedGrid.GridBand()
        Me.RepositoryItemProgress = New DevExpress.XtraEditors.Repository.RepositoryItemProgressBar()
        Me.RepositoryItemStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.RepositoryItemCboArrival = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.RepositoryItemCboDeparture = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.LblUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.LblRota = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlRota = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.ScheduleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSTimeLine = New ValleVik.DSTimeLine()
        Me.ScheduleItemBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.XtraTabPageTime = New DevExpress.XtraTab.XtraTabPage()
        Me.PnlTime = New System.Windows.Forms.Panel()
        Me.Line3Dh2 = New ValleVik.Line3Dh()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpinEdit2 = New DevExpress.XtraEditors.SpinEdit()
        Me.SpinEdit1 = New DevExpress.XtraEditors.SpinEdit()
        CType(Me.LogisticsSchedule2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSchedule2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSchedule2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlScheduleItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewScheduleItem, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSTimeLine, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScheduleItemBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSTimeLine
        '
        Me.DSTimeLine.DataSetName = "DSTimeLine"
        Me.DSTimeLine.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ScheduleBindingSource
        '
        Me.ScheduleBindingSource.DataMember = "Schedule"
        Me.ScheduleBindingSource.DataSource = Me.DSTimeLine
        '
        'ScheduleItemBindingSource
        '
        Me.ScheduleItemBindingSource.DataMember = "ScheduleItem"
        Me.ScheduleItemBindingSource.DataSource = Me.DSTimeLine
        '
        'LogisticsSchedule2BindingSource
        '
        Me.LogisticsSchedule2BindingSource.DataMember = "Schedule2"
        Me.LogisticsSchedule2BindingSource.DataSource = Me.DSHelios
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'BWorker2
        '
        '
        'TmrHora
        '
        Me.TmrHora.Enabled = True
        Me.TmrHora.Interval = 1000
        '
        'TmrRecalculo
        '
        Me.TmrRecalculo.Interval = 1000
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListToolBar.ImageSize = New System.Drawing.Size(16, 16)
        '
        'ImageListDetails
        '
        Me.ImageListDetails.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        '
        'ImagesStatus
        '
        '
        'ContextMenuStrip
        '
        Me.ContextMenuStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.UnidadesMaisProximasToolStripMenuItem, Me.RastrearUnidadeToolStripMenuItem, Me.ReplayDaUnidadeToolStripMenuItem})
        Me.ContextMenuStrip.Name = "ContextMenuStrip"
        '
        'UnidadesMaisProximasToolStripMenuItem
        '
        Me.UnidadesMaisProximasToolStripMenuItem.Text = "Unidades mais próximas"
        Me.UnidadesMaisProximasToolStripMenuItem.Name = "UnidadesMaisProximasToolStripMenuItem"
        '
        'RastrearUnidadeToolStripMenuItem
        '
        Me.RastrearUnidadeToolStripMenuItem.Text = "Rastrear unidade"
        Me.RastrearUnidadeToolStripMenuItem.Name = "RastrearUnidadeToolStripMenuItem"
        '
        'ReplayDaUnidadeToolStripMenuItem
        '
        Me.ReplayDaUnidadeToolStripMenuItem.Text = "Replay da unidade"
        Me.ReplayDaUnidadeToolStripMenuItem.Name = "ReplayDaUnidadeToolStripMenuItem"
        '
        'tbbSair
        '
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.tbbSair.Name = "tbbSair"
        '
        'tbbNovo
        '
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        Me.tbbNovo.Name = "tbbNovo"
        '
        'tbbExcluir
        '
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        Me.tbbExcluir.Name = "tbbExcluir"
        '
        'tbbImprimir
        '
        Me.tbbImprimir.Tag = "Imprimir"
        Me.tbbImprimir.Text = "Imprimir"
        Me.tbbImprimir.Name = "tbbImprimir"
        '
        'LineShape1
        '
        Me.LineShape1.X1 = 0
        Me.LineShape1.Y1 = 1
        Me.LineShape1.X2 = 2000
        Me.LineShape1.Y2 = 1
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.LineShape1})
        Me.LineShape1.Name = "LineShape1"
        '
        'GridControlSchedule
        '
        Me.GridControlSchedule.MainView = Me.GridViewSchedule
        Me.GridControlSchedule.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSchedule.Name = "GridControlSchedule"
        Me.GridControlSchedule.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemProgress})
        Me.GridControlSchedule.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSchedule})
        Me.GridControlSchedule.ContextMenuStrip = Me.ContextMenuStrip
        '
        'GridViewSchedule
        '
        Me.GridViewSchedule.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBandCronograma, Me.GridBandCompletado, Me.GridBandPendente})
        Me.GridViewSchedule.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colScheduleID, Me.colRouteID, Me.colRoute, Me.colRepositoryID, Me.colRepository, Me.colTime, Me.colSize, Me.colLength, Me.colTypeID, Me.colType, Me.colTaskNumber, Me.colProgress, Me.colCPontualChegada, Me.colCPontualPartida, Me.colCAtrasadoChegada, Me.colCAtrasadoPartida, Me.colPPontual, Me.colPAtrasado, Me.colPEmAtraso})
        Me.GridViewSchedule.GridControl = Me.GridControlSchedule
        Me.GridViewSchedule.Name = "GridViewSchedule"
        Me.GridViewSchedule.OptionsView.ShowGroupPanel = False
        Me.GridViewSchedule.OptionsBehavior.Editable = False
        Me.GridViewSchedule.OptionsView.ShowGroupPanel = True
        '
        'GridBandCronograma
        '
        Me.GridBandCronograma.Caption = "Cronograma"
        Me.GridBandCronograma.Columns.Add(Me.colScheduleID)
        Me.GridBandCronograma.Columns.Add(Me.colRouteID)
        Me.GridBandCronograma.Columns.Add(Me.colRoute)
        Me.GridBandCronograma.Columns.Add(Me.colRepositoryID)
        Me.GridBandCronograma.Columns.Add(Me.colRepository)
        Me.GridBandCronograma.Columns.Add(Me.colTime)
        Me.GridBandCronograma.Columns.Add(Me.colSize)
        Me.GridBandCronograma.Columns.Add(Me.colLength)
        Me.GridBandCronograma.Columns.Add(Me.colTypeID)
        Me.GridBandCronograma.Columns.Add(Me.colType)
        Me.GridBandCronograma.Columns.Add(Me.colTaskNumber)
        Me.GridBandCronograma.Columns.Add(Me.colProgress)
        Me.GridBandCronograma.Name = "GridBandCronograma"
        '
        'GridBandCompletado
        '
        Me.GridBandCompletado.Caption = "Completado"
        Me.GridBandCompletado.Columns.Add(Me.colCPontualChegada)
        Me.GridBandCompletado.Columns.Add(Me.colCPontualPartida)
        Me.GridBandCompletado.Columns.Add(Me.colCAtrasadoChegada)
        Me.GridBandCompletado.Columns.Add(Me.colCAtrasadoPartida)
        Me.GridBandCompletado.Name = "GridBandCompletado"
        '
        'GridBandPendente
        '
        Me.GridBandPendente.Caption = "Pendente"
        Me.GridBandPendente.Columns.Add(Me.colPPontual)
        Me.GridBandPendente.Columns.Add(Me.colPAtrasado)
        Me.GridBandPendente.Columns.Add(Me.colPEmAtraso)
        Me.GridBandPendente.Name = "GridBandPendente"
        '
        'colScheduleID
        '
        Me.colScheduleID.Caption = "Cronograma"
        Me.colScheduleID.FieldName = "ScheduleID"
        Me.colScheduleID.Name = "colScheduleID"
        Me.colScheduleID.Visible = True
        Me.colScheduleID.VisibleIndex = 0
        '
        'colRouteID
        '
        Me.colRouteID.Caption = "Cód. rota"
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        Me.colRouteID.Visible = False
        '
        'colRoute
        '
        Me.colRoute.Caption = "Rota"
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        Me.colRoute.Visible = True
        Me.colRoute.VisibleIndex = 1
        '
        'colRepositoryID
        '
        Me.colRepositoryID.Caption = "Cód."
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.Visible = False
        '
        'colRepository
        '
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 2
        '
        'colTime
        '
        Me.colTime.Caption = "Tempo"
        Me.colTime.FieldName = "Time"
        Me.colTime.Name = "colTime"
        Me.colTime.Visible = True
        Me.colTime.VisibleIndex = 3
        '
        'colSize
        '
        Me.colSize.Caption = "Pontos"
        Me.colSize.FieldName = "Size"
        Me.colSize.Name = "colSize"
        Me.colSize.Visible = True
        Me.colSize.VisibleIndex = 4
        '
        'colLength
        '
        Me.colLength.Caption = "Distância"
        Me.colLength.FieldName = "Length"
        Me.colLength.Name = "colLength"
        Me.colLength.Visible = True
        Me.colLength.VisibleIndex = 5
        '
        'colTypeID
        '
        Me.colTypeID.Caption = "Cód. tipo"
        Me.colTypeID.FieldName = "TypeID"
        Me.colTypeID.Name = "colTypeID"
        Me.colTypeID.Visible = False
        '
        'colType
        '
        Me.colType.Caption = "Tipo"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 6
        '
        'colTaskNumber
        '
        Me.colTaskNumber.Caption = "Tarefa"
        Me.colTaskNumber.FieldName = "TaskNumber"
        Me.colTaskNumber.Name = "colTaskNumber"
        Me.colTaskNumber.Visible = True
        Me.colTaskNumber.VisibleIndex = 7
        '
        'colProgress
        '
        Me.colProgress.Caption = "Progresso"
        Me.colProgress.ColumnEdit = Me.RepositoryItemProgress
        Me.colProgress.FieldName = "Progress"
        Me.colProgress.Name = "colProgress"
        Me.colProgress.Visible = True
        Me.colProgress.VisibleIndex = 8
        '
        'colCPontualChegada
        '
        Me.colCPontualChegada.Caption = "Chegada pontual"
        Me.colCPontualChegada.FieldName = "CPontualChegada"
        Me.colCPontualChegada.Name = "colCPontualChegada"
        Me.colCPontualChegada.Visible = True
        Me.colCPontualChegada.VisibleIndex = 9
        '
        'colCPontualPartida
        '
        Me.colCPontualPartida.Caption = "Partida pontual"
        Me.colCPontualPartida.FieldName = "CPontualPartida"
        Me.colCPontualPartida.Name = "colCPontualPartida"
        Me.colCPontualPartida.Visible = True
        Me.colCPontualPartida.VisibleIndex = 10
        '
        'colCAtrasadoChegada
        '
        Me.colCAtrasadoChegada.Caption = "Chegada atrasada"
        Me.colCAtrasadoChegada.FieldName = "CAtrasadoChegada"
        Me.colCAtrasadoChegada.Name = "colCAtrasadoChegada"
        Me.colCAtrasadoChegada.Visible = True
        Me.colCAtrasadoChegada.VisibleIndex = 11
        '
        'colCAtrasadoPartida
        '
        Me.colCAtrasadoPartida.Caption = "Partida atrasada"
        Me.colCAtrasadoPartida.FieldName = "CAtrasadoPartida"
        Me.colCAtrasadoPartida.Name = "colCAtrasadoPartida"
        Me.colCAtrasadoPartida.Visible = True
        Me.colCAtrasadoPartida.VisibleIndex = 12
        '
        'colPPontual
        '
        Me.colPPontual.Caption = "Pontual"
        Me.colPPontual.FieldName = "PPontual"
        Me.colPPontual.Name = "colPPontual"
        Me.colPPontual.Visible = True
        Me.colPPontual.VisibleIndex = 13
        '
        'colPAtrasado
        '
        Me.colPAtrasado.Caption = "Atrasado"
        Me.colPAtrasado.FieldName = "PAtrasado"
        Me.colPAtrasado.Name = "colPAtrasado"
        Me.colPAtrasado.Visible = True
        Me.colPAtrasado.VisibleIndex = 14
        '
        'colPEmAtraso
        '
        Me.colPEmAtraso.Caption = "Em atraso"
        Me.colPEmAtraso.FieldName = "PEmAtraso"
        Me.colPEmAtraso.Name = "colPEmAtraso"
        Me.colPEmAtraso.Visible = True
        Me.colPEmAtraso.VisibleIndex = 15
        '
        'RepositoryItemProgress
        '
        Me.RepositoryItemProgress.Name = "RepositoryItemProgress"
        '
        'GridControlScheduleItem
        '
        Me.GridControlScheduleItem.MainView = Me.GridViewScheduleItem
        Me.GridControlScheduleItem.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlScheduleItem.Name = "GridControlScheduleItem"
        Me.GridControlScheduleItem.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemStatus, Me.RepositoryItemCboArrival, Me.RepositoryItemCboDeparture})
        Me.GridControlScheduleItem.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewScheduleItem})
        '
        'GridViewScheduleItem
        '
        Me.GridViewScheduleItem.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBandPontos, Me.GridBandChegada, Me.GridBandParada, Me.GridBandPartida})
        Me.GridViewScheduleItem.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colScheduleID1, Me.colSequenceID, Me.colReferenceID, Me.colReference, Me.colLatitude, Me.colLongitude, Me.colDistance, Me.colDrivingTime, Me.colSequenceStatus, Me.colFixedArrivalTime, Me.colRealArrivalTime, Me.colArrivalStatus, Me.colArrivalDelayReasonID, Me.colArrivalDelayReason, Me.colFixedStoppedTime, Me.colRealStoppedTime, Me.colFixedDepartureTime, Me.colRealDepartureTime, Me.colDepartureStatus, Me.colDepartureDelayReasonID, Me.colDepartureDelayReason})
        Me.GridViewScheduleItem.GridControl = Me.GridControlScheduleItem
        Me.GridViewScheduleItem.Name = "GridViewScheduleItem"
        Me.GridViewScheduleItem.OptionsView.ShowGroupPanel = False
        Me.GridViewScheduleItem.OptionsBehavior.Editable = True
        Me.colScheduleID1.OptionsColumn.AllowEdit = False
        Me.colSequenceID.OptionsColumn.AllowEdit = False
        Me.colReferenceID.OptionsColumn.AllowEdit = False
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colLatitude.OptionsColumn.AllowEdit = False
        Me.colLongitude.OptionsColumn.AllowEdit = False
        Me.colDistance.OptionsColumn.AllowEdit = False
        Me.colDrivingTime.OptionsColumn.AllowEdit = False
        Me.colSequenceStatus.OptionsColumn.AllowEdit = False
        Me.colFixedArrivalTime.OptionsColumn.AllowEdit = False
        Me.colRealArrivalTime.OptionsColumn.AllowEdit = False
        Me.colArrivalStatus.OptionsColumn.AllowEdit = False
        Me.colArrivalDelayReasonID.OptionsColumn.AllowEdit = False
        Me.colFixedStoppedTime.OptionsColumn.AllowEdit = False
        Me.colRealStoppedTime.OptionsColumn.AllowEdit = False
        Me.colFixedDepartureTime.OptionsColumn.AllowEdit = False
        Me.colRealDepartureTime.OptionsColumn.AllowEdit = False
        Me.colDepartureStatus.OptionsColumn.AllowEdit = False
        Me.colDepartureDelayReasonID.OptionsColumn.AllowEdit = False
        '
        'GridBandPontos
        '
        Me.GridBandPontos.Caption = "Pontos"
        Me.GridBandPontos.Columns.Add(Me.colScheduleID1)
        Me.GridBandPontos.Columns.Add(Me.colSequenceID)
        Me.GridBandPontos.Columns.Add(Me.colReferenceID)
        Me.GridBandPontos.Columns.Add(Me.colReference)
        Me.GridBandPontos.Columns.Add(Me.colLatitude)
        Me.GridBandPontos.Columns.Add(Me.colLongitude)
        Me.GridBandPontos.Columns.Add(Me.colDistance)
        Me.GridBandPontos.Columns.Add(Me.colDrivingTime)
        Me.GridBandPontos.Columns.Add(Me.colSequenceStatus)
        Me.GridBandPontos.Name = "GridBandPontos"
        '
        'GridBandChegada
        '
        Me.GridBandChegada.Caption = "Chegada"
        Me.GridBandChegada.Columns.Add(Me.colFixedArrivalTime)
        Me.GridBandChegada.Columns.Add(Me.colRealArrivalTime)
        Me.GridBandChegada.Columns.Add(Me.colArrivalStatus)
        Me.GridBandChegada.Columns.Add(Me.colArrivalDelayReasonID)
        Me.GridBandChegada.Columns.Add(Me.colArrivalDelayReason)
        Me.GridBandChegada.Name = "GridBandChegada"
        '
        'GridBandParada
        '
        Me.GridBandParada.Caption = "Parada"
        Me.GridBandParada.Columns.Add(Me.colFixedStoppedTime)
        Me.GridBandParada.Columns.Add(Me.colRealStoppedTime)
        Me.GridBandParada.Name = "GridBandParada"
        '
        'GridBandPartida
        '
        Me.GridBandPartida.Caption = "Partida"
        Me.GridBandPartida.Columns.Add(Me.colFixedDepartureTime)
        Me.GridBandPartida.Columns.Add(Me.colRealDepartureTime)
        Me.GridBandPartida.Columns.Add(Me.colDepartureStatus)
        Me.GridBandPartida.Columns.Add(Me.colDepartureDelayReasonID)
        Me.GridBandPartida.Columns.Add(Me.colDepartureDelayReason)
        Me.GridBandPartida.Name = "GridBandPartida"
        '
        'colScheduleID1
        '
        Me.colScheduleID1.Caption = "Cronograma"
        Me.colScheduleID1.FieldName = "ScheduleID"
        Me.colScheduleID1.Name = "colScheduleID1"
        Me.colScheduleID1.Visible = False
        '
        'colSequenceID
        '
        Me.colSequenceID.Caption = "Seq."
        Me.colSequenceID.FieldName = "SequenceID"
        Me.colSequenceID.Name = "colSequenceID"
        Me.colSequenceID.Visible = True
        Me.colSequenceID.VisibleIndex = 0
        '
        'colReferenceID
        '
        Me.colReferenceID.Caption = "Cód. ponto"
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.Visible = False
        '
        'colReference
        '
        Me.colReference.Caption = "Ponto de referência"
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        '
        'colLatitude
        '
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 2
        '
        'colLongitude
        '
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 3
        '
        'colDistance
        '
        Me.colDistance.Caption = "Distância"
        Me.colDistance.FieldName = "Distance"
        Me.colDistance.Name = "colDistance"
        Me.colDistance.Visible = True
        Me.colDistance.VisibleIndex = 4
        '
        'colDrivingTime
        '
        Me.colDrivingTime.Caption = "Deslocamento"
        Me.colDrivingTime.FieldName = "DrivingTime"
        Me.colDrivingTime.Name = "colDrivingTime"
        Me.colDrivingTime.Visible = True
        Me.colDrivingTime.VisibleIndex = 5
        '
        'colSequenceStatus
        '
        Me.colSequenceStatus.Caption = "Situação"
        Me.colSequenceStatus.ColumnEdit = Me.RepositoryItemStatus
        Me.colSequenceStatus.FieldName = "SequenceStatus"
        Me.colSequenceStatus.Name = "colSequenceStatus"
        Me.colSequenceStatus.Visible = True
        Me.colSequenceStatus.VisibleIndex = 6
        '
        'colFixedArrivalTime
        '
        Me.colFixedArrivalTime.Caption = "Chegada prevista"
        Me.colFixedArrivalTime.FieldName = "FixedArrivalTime"
        Me.colFixedArrivalTime.Name = "colFixedArrivalTime"
        Me.colFixedArrivalTime.Visible = True
        Me.colFixedArrivalTime.VisibleIndex = 7
        '
        'colRealArrivalTime
        '
        Me.colRealArrivalTime.Caption = "Chegada real"
        Me.colRealArrivalTime.FieldName = "RealArrivalTime"
        Me.colRealArrivalTime.Name = "colRealArrivalTime"
        Me.colRealArrivalTime.Visible = True
        Me.colRealArrivalTime.VisibleIndex = 8
        '
        'colArrivalStatus
        '
        Me.colArrivalStatus.Caption = "Situação"
        Me.colArrivalStatus.ColumnEdit = Me.RepositoryItemStatus
        Me.colArrivalStatus.FieldName = "ArrivalStatus"
        Me.colArrivalStatus.Name = "colArrivalStatus"
        Me.colArrivalStatus.Visible = True
        Me.colArrivalStatus.VisibleIndex = 9
        '
        'colArrivalDelayReasonID
        '
        Me.colArrivalDelayReasonID.Caption = "Cód. motivo"
        Me.colArrivalDelayReasonID.FieldName = "ArrivalDelayReasonID"
        Me.colArrivalDelayReasonID.Name = "colArrivalDelayReasonID"
        Me.colArrivalDelayReasonID.Visible = False
        '
        'colArrivalDelayReason
        '
        Me.colArrivalDelayReason.Caption = "Motivo"
        Me.colArrivalDelayReason.ColumnEdit = Me.RepositoryItemCboArrival
        Me.colArrivalDelayReason.FieldName = "ArrivalDelayReason"
        Me.colArrivalDelayReason.Name = "colArrivalDelayReason"
        Me.colArrivalDelayReason.Visible = True
        Me.colArrivalDelayReason.VisibleIndex = 10
        '
        'colFixedStoppedTime
        '
        Me.colFixedStoppedTime.Caption = "Parada prevista"
        Me.colFixedStoppedTime.FieldName = "FixedStoppedTime"
        Me.colFixedStoppedTime.Name = "colFixedStoppedTime"
        Me.colFixedStoppedTime.Visible = True
        Me.colFixedStoppedTime.VisibleIndex = 11
        '
        'colRealStoppedTime
        '
        Me.colRealStoppedTime.Caption = "Parada real"
        Me.colRealStoppedTime.FieldName = "RealStoppedTime"
        Me.colRealStoppedTime.Name = "colRealStoppedTime"
        Me.colRealStoppedTime.Visible = True
        Me.colRealStoppedTime.VisibleIndex = 12
        '
        'colFixedDepartureTime
        '
        Me.colFixedDepartureTime.Caption = "Partida prevista"
        Me.colFixedDepartureTime.FieldName = "FixedDepartureTime"
        Me.colFixedDepartureTime.Name = "colFixedDepartureTime"
        Me.colFixedDepartureTime.Visible = True
        Me.colFixedDepartureTime.VisibleIndex = 13
        '
        'colRealDepartureTime
        '
        Me.colRealDepartureTime.Caption = "Partida real"
        Me.colRealDepartureTime.FieldName = "RealDepartureTime"
        Me.colRealDepartureTime.Name = "colRealDepartureTime"
        Me.colRealDepartureTime.Visible = True
        Me.colRealDepartureTime.VisibleIndex = 14
        '
        'colDepartureStatus
        '
        Me.colDepartureStatus.Caption = "Situação"
        Me.colDepartureStatus.ColumnEdit = Me.RepositoryItemStatus
        Me.colDepartureStatus.FieldName = "DepartureStatus"
        Me.colDepartureStatus.Name = "colDepartureStatus"
        Me.colDepartureStatus.Visible = True
        Me.colDepartureStatus.VisibleIndex = 15
        '
        'colDepartureDelayReasonID
        '
        Me.colDepartureDelayReasonID.Caption = "Cód. motivo"
        Me.colDepartureDelayReasonID.FieldName = "DepartureDelayReasonID"
        Me.colDepartureDelayReasonID.Name = "colDepartureDelayReasonID"
        Me.colDepartureDelayReasonID.Visible = False
        '
        'colDepartureDelayReason
        '
        Me.colDepartureDelayReason.Caption = "Motivo"
        Me.colDepartureDelayReason.ColumnEdit = Me.RepositoryItemCboDeparture
        Me.colDepartureDelayReason.FieldName = "DepartureDelayReason"
        Me.colDepartureDelayReason.Name = "colDepartureDelayReason"
        Me.colDepartureDelayReason.Visible = True
        Me.colDepartureDelayReason.VisibleIndex = 16
        '
        'RepositoryItemStatus
        '
        Me.RepositoryItemStatus.Name = "RepositoryItemStatus"
        Me.RepositoryItemStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Desconhecido", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pontual", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Em atraso", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Atrasado", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelado", 4, 4)})
        Me.RepositoryItemStatus.SmallImages = Me.ImagesStatus
        '
        'RepositoryItemCboArrival
        '
        Me.RepositoryItemCboArrival.Name = "RepositoryItemCboArrival"
        Me.RepositoryItemCboArrival.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemCboDeparture
        '
        Me.RepositoryItemCboDeparture.Name = "RepositoryItemCboDeparture"
        Me.RepositoryItemCboDeparture.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'GridControlSchedule2
        '
        Me.GridControlSchedule2.MainView = Me.GridViewSchedule2
        Me.GridControlSchedule2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridControlSchedule2.Name = "GridControlSchedule2"
        Me.GridControlSchedule2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryItemStatus2, Me.RepositoryItemCboArrival2, Me.RepositoryItemCboDeparture2, Me.RepositoryItemProgress2})
        Me.GridControlSchedule2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSchedule2})
        Me.GridControlSchedule2.ContextMenuStrip = Me.ContextMenuStrip
        '
        'GridViewSchedule2
        '
        Me.GridViewSchedule2.Bands.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.GridBand() {Me.GridBand1, Me.GridBand2, Me.GridBand3, Me.GridBand4})
        Me.GridViewSchedule2.Columns.AddRange(New DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn() {Me.colTHour, Me.colTScheduleID, Me.colTRouteID, Me.colTRepositoryID, Me.colTRepository, Me.colTRoute, Me.colTSequenceID, Me.colTReferenceID, Me.colTReference, Me.colTLatitude, Me.colTLongitude, Me.colTFixedArrivalTime, Me.colTRealArrivalTime, Me.colTArrivalStatus, Me.colTArrivalDelayReasonID, Me.colTArrivalDelayReason, Me.colTFixedStoppedTime, Me.colTRealStoppedTime, Me.colTFixedDepartureTime, Me.colTRealDepartureTime, Me.colTDepartureStatus, Me.colTDepartureDelayReasonID, Me.colTDepartureDelayReason})
        Me.GridViewSchedule2.GridControl = Me.GridControlSchedule2
        Me.GridViewSchedule2.Name = "GridViewSchedule2"
        Me.GridViewSchedule2.OptionsView.ShowGroupPanel = False
        Me.GridViewSchedule2.OptionsBehavior.Editable = True
        Me.colTHour.OptionsColumn.AllowEdit = False
        Me.colTScheduleID.OptionsColumn.AllowEdit = False
        Me.colTRouteID.OptionsColumn.AllowEdit = False
        Me.colTRepositoryID.OptionsColumn.AllowEdit = False
        Me.colTRepository.OptionsColumn.AllowEdit = False
        Me.colTRoute.OptionsColumn.AllowEdit = False
        Me.colTSequenceID.OptionsColumn.AllowEdit = False
        Me.colTReferenceID.OptionsColumn.AllowEdit = False
        Me.colTReference.OptionsColumn.AllowEdit = False
        Me.colTLatitude.OptionsColumn.AllowEdit = False
        Me.colTLongitude.OptionsColumn.AllowEdit = False
        Me.colTFixedArrivalTime.OptionsColumn.AllowEdit = False
        Me.colTRealArrivalTime.OptionsColumn.AllowEdit = False
        Me.colTArrivalStatus.OptionsColumn.AllowEdit = False
        Me.colTArrivalDelayReasonID.OptionsColumn.AllowEdit = False
        Me.colTFixedStoppedTime.OptionsColumn.AllowEdit = False
        Me.colTRealStoppedTime.OptionsColumn.AllowEdit = False
        Me.colTFixedDepartureTime.OptionsColumn.AllowEdit = False
        Me.colTRealDepartureTime.OptionsColumn.AllowEdit = False
        Me.colTDepartureStatus.OptionsColumn.AllowEdit = False
        Me.colTDepartureDelayReasonID.OptionsColumn.AllowEdit = False
        '
        'GridBand1
        '
        Me.GridBand1.Caption = "Cronograma"
        Me.GridBand1.Columns.Add(Me.colTHour)
        Me.GridBand1.Columns.Add(Me.colTScheduleID)
        Me.GridBand1.Columns.Add(Me.colTRouteID)
        Me.GridBand1.Columns.Add(Me.colTRepositoryID)
        Me.GridBand1.Columns.Add(Me.colTRepository)
        Me.GridBand1.Columns.Add(Me.colTRoute)
        Me.GridBand1.Columns.Add(Me.colTSequenceID)
        Me.GridBand1.Columns.Add(Me.colTReferenceID)
        Me.GridBand1.Columns.Add(Me.colTReference)
        Me.GridBand1.Columns.Add(Me.colTLatitude)
        Me.GridBand1.Columns.Add(Me.colTLongitude)
        Me.GridBand1.Name = "GridBand1"
        '
        'GridBand2
        '
        Me.GridBand2.Caption = "Chegada"
        Me.GridBand2.Columns.Add(Me.colTFixedArrivalTime)
        Me.GridBand2.Columns.Add(Me.colTRealArrivalTime)
        Me.GridBand2.Columns.Add(Me.colTArrivalStatus)
        Me.GridBand2.Columns.Add(Me.colTArrivalDelayReasonID)
        Me.GridBand2.Columns.Add(Me.colTArrivalDelayReason)
        Me.GridBand2.Name = "GridBand2"
        '
        'GridBand3
        '
        Me.GridBand3.Caption = "Parada"
        Me.GridBand3.Columns.Add(Me.colTFixedStoppedTime)
        Me.GridBand3.Columns.Add(Me.colTRealStoppedTime)
        Me.GridBand3.Name = "GridBand3"
        '
        'GridBand4
        '
        Me.GridBand4.Caption = "Partida"
        Me.GridBand4.Columns.Add(Me.colTFixedDepartureTime)
        Me.GridBand4.Columns.Add(Me.colTRealDepartureTime)
        Me.GridBand4.Columns.Add(Me.colTDepartureStatus)
        Me.GridBand4.Columns.Add(Me.colTDepartureDelayReasonID)
        Me.GridBand4.Columns.Add(Me.colTDepartureDelayReason)
        Me.GridBand4.Name = "GridBand4"
        '
        'colTHour
        '
        Me.colTHour.Caption = "Hora"
        Me.colTHour.FieldName = "Hour"
        Me.colTHour.Name = "colTHour"
        Me.colTHour.Visible = True
        Me.colTHour.VisibleIndex = 0
        '
        'colTScheduleID
        '
        Me.colTScheduleID.Caption = "Cronograma"
        Me.colTScheduleID.FieldName = "ScheduleID"
        Me.colTScheduleID.Name = "colTScheduleID"
        Me.colTScheduleID.Visible = False
        '
        'colTRouteID
        '
        Me.colTRouteID.Caption = "Cód. rota"
        Me.colTRouteID.FieldName = "RouteID"
        Me.colTRouteID.Name = "colTRouteID"
        Me.colTRouteID.Visible = False
        '
        'colTRepositoryID
        '
        Me.colTRepositoryID.Caption = "Cód."
        Me.colTRepositoryID.FieldName = "RepositoryID"
        Me.colTRepositoryID.Name = "colTRepositoryID"
        Me.colTRepositoryID.Visible = False
        '
        'colTRepository
        '
        Me.colTRepository.Caption = "Unidade"
        Me.colTRepository.FieldName = "Repository"
        Me.colTRepository.Name = "colTRepository"
        Me.colTRepository.Visible = True
        Me.colTRepository.VisibleIndex = 1
        '
        'colTRoute
        '
        Me.colTRoute.Caption = "Rota"
        Me.colTRoute.FieldName = "Route"
        Me.colTRoute.Name = "colTRoute"
        Me.colTRoute.Visible = True
        Me.colTRoute.VisibleIndex = 2
        '
        'colTSequenceID
        '
        Me.colTSequenceID.Caption = "Seq."
        Me.colTSequenceID.FieldName = "SequenceID"
        Me.colTSequenceID.Name = "colTSequenceID"
        Me.colTSequenceID.Visible = True
        Me.colTSequenceID.VisibleIndex = 3
        '
        'colTReferenceID
        '
        Me.colTReferenceID.Caption = "Cód. ponto"
        Me.colTReferenceID.FieldName = "ReferenceID"
        Me.colTReferenceID.Name = "colTReferenceID"
        Me.colTReferenceID.Visible = False
        '
        'colTReference
        '
        Me.colTReference.Caption = "Ponto de referência"
        Me.colTReference.FieldName = "Reference"
        Me.colTReference.Name = "colTReference"
        Me.colTReference.Visible = True
        Me.colTReference.VisibleIndex = 4
        '
        'colTLatitude
        '
        Me.colTLatitude.Caption = "Latitude"
        Me.colTLatitude.FieldName = "Latitude"
        Me.colTLatitude.Name = "colTLatitude"
        Me.colTLatitude.Visible = True
        Me.colTLatitude.VisibleIndex = 5
        '
        'colTLongitude
        '
        Me.colTLongitude.Caption = "Longitude"
        Me.colTLongitude.FieldName = "Longitude"
        Me.colTLongitude.Name = "colTLongitude"
        Me.colTLongitude.Visible = True
        Me.colTLongitude.VisibleIndex = 6
        '
        'colTFixedArrivalTime
        '
        Me.colTFixedArrivalTime.Caption = "Chegada prevista"
        Me.colTFixedArrivalTime.FieldName = "FixedArrivalTime"
        Me.colTFixedArrivalTime.Name = "colTFixedArrivalTime"
        Me.colTFixedArrivalTime.Visible = True
        Me.colTFixedArrivalTime.VisibleIndex = 7
        '
        'colTRealArrivalTime
        '
        Me.colTRealArrivalTime.Caption = "Chegada real"
        Me.colTRealArrivalTime.FieldName = "RealArrivalTime"
        Me.colTRealArrivalTime.Name = "colTRealArrivalTime"
        Me.colTRealArrivalTime.Visible = True
        Me.colTRealArrivalTime.VisibleIndex = 8
        '
        'colTArrivalStatus
        '
        Me.colTArrivalStatus.Caption = "Situação"
        Me.colTArrivalStatus.ColumnEdit = Me.RepositoryItemStatus2
        Me.colTArrivalStatus.FieldName = "ArrivalStatus"
        Me.colTArrivalStatus.Name = "colTArrivalStatus"
        Me.colTArrivalStatus.Visible = True
        Me.colTArrivalStatus.VisibleIndex = 9
        '
        'colTArrivalDelayReasonID
        '
        Me.colTArrivalDelayReasonID.Caption = "Cód. motivo"
        Me.colTArrivalDelayReasonID.FieldName = "ArrivalDelayReasonID"
        Me.colTArrivalDelayReasonID.Name = "colTArrivalDelayReasonID"
        Me.colTArrivalDelayReasonID.Visible = False
        '
        'colTArrivalDelayReason
        '
        Me.colTArrivalDelayReason.Caption = "Motivo"
        Me.colTArrivalDelayReason.ColumnEdit = Me.RepositoryItemCboArrival2
        Me.colTArrivalDelayReason.FieldName = "ArrivalDelayReason"
        Me.colTArrivalDelayReason.Name = "colTArrivalDelayReason"
        Me.colTArrivalDelayReason.Visible = True
        Me.colTArrivalDelayReason.VisibleIndex = 10
        '
        'colTFixedStoppedTime
        '
        Me.colTFixedStoppedTime.Caption = "Parada prevista"
        Me.colTFixedStoppedTime.FieldName = "FixedStoppedTime"
        Me.colTFixedStoppedTime.Name = "colTFixedStoppedTime"
        Me.colTFixedStoppedTime.Visible = True
        Me.colTFixedStoppedTime.VisibleIndex = 11
        '
        'colTRealStoppedTime
        '
        Me.colTRealStoppedTime.Caption = "Parada real"
        Me.colTRealStoppedTime.FieldName = "RealStoppedTime"
        Me.colTRealStoppedTime.Name = "colTRealStoppedTime"
        Me.colTRealStoppedTime.Visible = True
        Me.colTRealStoppedTime.VisibleIndex = 12
        '
        'colTFixedDepartureTime
        '
        Me.colTFixedDepartureTime.Caption = "Partida prevista"
        Me.colTFixedDepartureTime.FieldName = "FixedDepartureTime"
        Me.colTFixedDepartureTime.Name = "colTFixedDepartureTime"
        Me.colTFixedDepartureTime.Visible = True
        Me.colTFixedDepartureTime.VisibleIndex = 13
        '
        'colTRealDepartureTime
        '
        Me.colTRealDepartureTime.Caption = "Partida real"
        Me.colTRealDepartureTime.FieldName = "RealDepartureTime"
        Me.colTRealDepartureTime.Name = "colTRealDepartureTime"
        Me.colTRealDepartureTime.Visible = True
        Me.colTRealDepartureTime.VisibleIndex = 14
        '
        'colTDepartureStatus
        '
        Me.colTDepartureStatus.Caption = "Situação"
        Me.colTDepartureStatus.ColumnEdit = Me.RepositoryItemStatus2
        Me.colTDepartureStatus.FieldName = "DepartureStatus"
        Me.colTDepartureStatus.Name = "colTDepartureStatus"
        Me.colTDepartureStatus.Visible = True
        Me.colTDepartureStatus.VisibleIndex = 15
        '
        'colTDepartureDelayReasonID
        '
        Me.colTDepartureDelayReasonID.Caption = "Cód. motivo"
        Me.colTDepartureDelayReasonID.FieldName = "DepartureDelayReasonID"
        Me.colTDepartureDelayReasonID.Name = "colTDepartureDelayReasonID"
        Me.colTDepartureDelayReasonID.Visible = False
        '
        'colTDepartureDelayReason
        '
        Me.colTDepartureDelayReason.Caption = "Motivo"
        Me.colTDepartureDelayReason.ColumnEdit = Me.RepositoryItemCboDeparture2
        Me.colTDepartureDelayReason.FieldName = "DepartureDelayReason"
        Me.colTDepartureDelayReason.Name = "colTDepartureDelayReason"
        Me.colTDepartureDelayReason.Visible = True
        Me.colTDepartureDelayReason.VisibleIndex = 16
        '
        'RepositoryItemStatus2
        '
        Me.RepositoryItemStatus2.Name = "RepositoryItemStatus2"
        Me.RepositoryItemStatus2.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Desconhecido", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pontual", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Em atraso", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Atrasado", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Cancelado", 4, 4)})
        Me.RepositoryItemStatus2.SmallImages = Me.ImagesStatus
        '
        'RepositoryItemCboArrival2
        '
        Me.RepositoryItemCboArrival2.Name = "RepositoryItemCboArrival2"
        Me.RepositoryItemCboArrival2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemCboDeparture2
        '
        Me.RepositoryItemCboDeparture2.Name = "RepositoryItemCboDeparture2"
        Me.RepositoryItemCboDeparture2.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'RepositoryItemProgress2
        '
        Me.RepositoryItemProgress2.Name = "RepositoryItemProgress2"
        '
        'ToolBar1
        '
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Wrappable = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbExcluir, Me.tbbImprimir})
        Me.ToolBar1.Name = "ToolBar1"
        '
        'CustomPanelFiltro
        '
        Me.CustomPanelFiltro.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanelFiltro.Size = New System.Drawing.Size(1100, 36)
        Me.CustomPanelFiltro.Name = "CustomPanelFiltro"
        Me.CustomPanelFiltro.Controls.Add(Me.PnlTime)
        Me.CustomPanelFiltro.Controls.Add(Me.LblHora)
        Me.CustomPanelFiltro.Controls.Add(Me.LabelControl4)
        Me.CustomPanelFiltro.Controls.Add(Me.ChkTransitoReal)
        Me.CustomPanelFiltro.Controls.Add(Me.BtnAtualizar)
        Me.CustomPanelFiltro.Controls.Add(Me.BtnAmanha)
        Me.CustomPanelFiltro.Controls.Add(Me.DateEditDay)
        Me.CustomPanelFiltro.Controls.Add(Me.BtnOntem)
        '
        'BtnOntem
        '
        Me.BtnOntem.Text = "<"
        Me.BtnOntem.Location = New System.Drawing.Point(8, 6)
        Me.BtnOntem.Size = New System.Drawing.Size(28, 24)
        Me.BtnOntem.Name = "BtnOntem"
        '
        'DateEditDay
        '
        Me.DateEditDay.Location = New System.Drawing.Point(40, 8)
        Me.DateEditDay.Size = New System.Drawing.Size(110, 20)
        Me.DateEditDay.Name = "DateEditDay"
        '
        'BtnAmanha
        '
        Me.BtnAmanha.Text = ">"
        Me.BtnAmanha.Location = New System.Drawing.Point(154, 6)
        Me.BtnAmanha.Size = New System.Drawing.Size(28, 24)
        Me.BtnAmanha.Name = "BtnAmanha"
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.Text = "Atualizar"
        Me.BtnAtualizar.Location = New System.Drawing.Point(188, 6)
        Me.BtnAtualizar.Size = New System.Drawing.Size(80, 24)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'ChkTransitoReal
        '
        Me.ChkTransitoReal.Text = "Trânsito real"
        Me.ChkTransitoReal.Location = New System.Drawing.Point(280, 8)
        Me.ChkTransitoReal.Size = New System.Drawing.Size(110, 20)
        Me.ChkTransitoReal.Name = "ChkTransitoReal"
        '
        'LabelControl4
        '
        Me.LabelControl4.Text = "Hora:"
        Me.LabelControl4.Location = New System.Drawing.Point(364, 10)
        Me.LabelControl4.Name = "LabelControl4"
        '
        'LblHora
        '
        Me.LblHora.Text = "00:00:00"
        Me.LblHora.Location = New System.Drawing.Point(400, 10)
        Me.LblHora.Name = "LblHora"
        '
        'PnlTime
        '
        Me.PnlTime.Location = New System.Drawing.Point(448, 2)
        Me.PnlTime.Size = New System.Drawing.Size(420, 32)
        Me.PnlTime.Visible = False
        Me.PnlTime.Name = "PnlTime"
        Me.PnlTime.Controls.Add(Me.SpinEdit2)
        Me.PnlTime.Controls.Add(Me.Label2)
        Me.PnlTime.Controls.Add(Me.SpinEdit1)
        Me.PnlTime.Controls.Add(Me.Label1)
        Me.PnlTime.Controls.Add(Me.Line3Dh2)
        '
        'Line3Dh2
        '
        Me.Line3Dh2.Location = New System.Drawing.Point(0, 0)
        Me.Line3Dh2.Size = New System.Drawing.Size(420, 2)
        Me.Line3Dh2.Name = "Line3Dh2"
        '
        'Label1
        '
        Me.Label1.Text = "Horas antes:"
        Me.Label1.Location = New System.Drawing.Point(4, 9)
        Me.Label1.Size = New System.Drawing.Size(76, 16)
        Me.Label1.Name = "Label1"
        '
        'SpinEdit1
        '
        Me.SpinEdit1.Location = New System.Drawing.Point(82, 6)
        Me.SpinEdit1.Size = New System.Drawing.Size(60, 20)
        Me.SpinEdit1.Properties.MinValue = 0
        Me.SpinEdit1.Properties.MaxValue = 24
        Me.SpinEdit1.Value = 2
        Me.SpinEdit1.Name = "SpinEdit1"
        '
        'Label2
        '
        Me.Label2.Text = "Horas depois:"
        Me.Label2.Location = New System.Drawing.Point(160, 9)
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.Name = "Label2"
        '
        'SpinEdit2
        '
        Me.SpinEdit2.Location = New System.Drawing.Point(242, 6)
        Me.SpinEdit2.Size = New System.Drawing.Size(60, 20)
        Me.SpinEdit2.Properties.MinValue = 0
        Me.SpinEdit2.Properties.MaxValue = 24
        Me.SpinEdit2.Value = 2
        Me.SpinEdit2.Name = "SpinEdit2"
        '
        'CustomPanelStatus
        '
        Me.CustomPanelStatus.Dock = System.Windows.Forms.DockStyle.Top
        Me.CustomPanelStatus.Size = New System.Drawing.Size(1100, 72)
        Me.CustomPanelStatus.Name = "CustomPanelStatus"
        Me.CustomPanelStatus.Controls.Add(Me.ShapeContainer1)
        Me.CustomPanelStatus.Controls.Add(Me.HyperLinkPartida)
        Me.CustomPanelStatus.Controls.Add(Me.HyperLinkChegada)
        Me.CustomPanelStatus.Controls.Add(Me.LblCancelado)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlCancelado)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlSeparador2)
        Me.CustomPanelStatus.Controls.Add(Me.CustomPanelPendenteAtrasado)
        Me.CustomPanelStatus.Controls.Add(Me.CustomPanelPendenteEmAtraso)
        Me.CustomPanelStatus.Controls.Add(Me.CustomPanelPendentePontual)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlEmAtraso)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlPendente)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlSeparador1)
        Me.CustomPanelStatus.Controls.Add(Me.CustomPanelCompletadoAtrasado)
        Me.CustomPanelStatus.Controls.Add(Me.CustomPanelCompletadoHorario)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlAtrasado)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlPontual)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlPartida)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlChegada)
        Me.CustomPanelStatus.Controls.Add(Me.LabelControlCompletado)
        '
        'LabelControlCompletado
        '
        Me.LabelControlCompletado.Text = "Completados"
        Me.LabelControlCompletado.Location = New System.Drawing.Point(8, 4)
        Me.LabelControlCompletado.Name = "LabelControlCompletado"
        '
        'LabelControlChegada
        '
        Me.LabelControlChegada.Text = "Chegada"
        Me.LabelControlChegada.Location = New System.Drawing.Point(8, 26)
        Me.LabelControlChegada.Name = "LabelControlChegada"
        '
        'LabelControlPartida
        '
        Me.LabelControlPartida.Text = "Partida"
        Me.LabelControlPartida.Location = New System.Drawing.Point(8, 48)
        Me.LabelControlPartida.Name = "LabelControlPartida"
        '
        'LabelControlPontual
        '
        Me.LabelControlPontual.Text = "Pontual"
        Me.LabelControlPontual.Location = New System.Drawing.Point(80, 4)
        Me.LabelControlPontual.Name = "LabelControlPontual"
        '
        'LabelControlAtrasado
        '
        Me.LabelControlAtrasado.Text = "Atrasado"
        Me.LabelControlAtrasado.Location = New System.Drawing.Point(170, 4)
        Me.LabelControlAtrasado.Name = "LabelControlAtrasado"
        '
        'CustomPanelCompletadoHorario
        '
        Me.CustomPanelCompletadoHorario.Location = New System.Drawing.Point(80, 22)
        Me.CustomPanelCompletadoHorario.Size = New System.Drawing.Size(80, 44)
        Me.CustomPanelCompletadoHorario.BackColor = System.Drawing.Color.PaleGreen
        Me.CustomPanelCompletadoHorario.Name = "CustomPanelCompletadoHorario"
        Me.CustomPanelCompletadoHorario.Controls.Add(Me.LblPartidaCompletadaPontual)
        Me.CustomPanelCompletadoHorario.Controls.Add(Me.LblChegadaCompletadaPontual)
        '
        'LblChegadaCompletadaPontual
        '
        Me.LblChegadaCompletadaPontual.Text = "0"
        Me.LblChegadaCompletadaPontual.Location = New System.Drawing.Point(4, 2)
        Me.LblChegadaCompletadaPontual.Name = "LblChegadaCompletadaPontual"
        '
        'LblPartidaCompletadaPontual
        '
        Me.LblPartidaCompletadaPontual.Text = "0"
        Me.LblPartidaCompletadaPontual.Location = New System.Drawing.Point(4, 24)
        Me.LblPartidaCompletadaPontual.Name = "LblPartidaCompletadaPontual"
        '
        'CustomPanelCompletadoAtrasado
        '
        Me.CustomPanelCompletadoAtrasado.Location = New System.Drawing.Point(170, 22)
        Me.CustomPanelCompletadoAtrasado.Size = New System.Drawing.Size(80, 44)
        Me.CustomPanelCompletadoAtrasado.BackColor = System.Drawing.Color.LightSalmon
        Me.CustomPanelCompletadoAtrasado.Name = "CustomPanelCompletadoAtrasado"
        Me.CustomPanelCompletadoAtrasado.Controls.Add(Me.LblPartidaCompletadaAtrasada)
        Me.CustomPanelCompletadoAtrasado.Controls.Add(Me.LblChegadaCompletadaAtrasada)
        '
        'LblChegadaCompletadaAtrasada
        '
        Me.LblChegadaCompletadaAtrasada.Text = "0"
        Me.LblChegadaCompletadaAtrasada.Location = New System.Drawing.Point(4, 2)
        Me.LblChegadaCompletadaAtrasada.Name = "LblChegadaCompletadaAtrasada"
        '
        'LblPartidaCompletadaAtrasada
        '
        Me.LblPartidaCompletadaAtrasada.Text = "0"
        Me.LblPartidaCompletadaAtrasada.Location = New System.Drawing.Point(4, 24)
        Me.LblPartidaCompletadaAtrasada.Name = "LblPartidaCompletadaAtrasada"
        '
        'LabelControlSeparador1
        '
        Me.LabelControlSeparador1.Text = "|"
        Me.LabelControlSeparador1.Location = New System.Drawing.Point(260, 26)
        Me.LabelControlSeparador1.Name = "LabelControlSeparador1"
        '
        'LabelControlPendente
        '
        Me.LabelControlPendente.Text = "Pendentes"
        Me.LabelControlPendente.Location = New System.Drawing.Point(275, 4)
        Me.LabelControlPendente.Name = "LabelControlPendente"
        '
        'LabelControlEmAtraso
        '
        Me.LabelControlEmAtraso.Text = "Em atraso"
        Me.LabelControlEmAtraso.Location = New System.Drawing.Point(365, 4)
        Me.LabelControlEmAtraso.Name = "LabelControlEmAtraso"
        '
        'CustomPanelPendentePontual
        '
        Me.CustomPanelPendentePontual.Location = New System.Drawing.Point(275, 22)
        Me.CustomPanelPendentePontual.Size = New System.Drawing.Size(80, 20)
        Me.CustomPanelPendentePontual.BackColor = System.Drawing.Color.PaleGreen
        Me.CustomPanelPendentePontual.Name = "CustomPanelPendentePontual"
        Me.CustomPanelPendentePontual.Controls.Add(Me.LblChegadaPendentePontual)
        '
        'LblChegadaPendentePontual
        '
        Me.LblChegadaPendentePontual.Text = "0"
        Me.LblChegadaPendentePontual.Location = New System.Drawing.Point(4, 2)
        Me.LblChegadaPendentePontual.Name = "LblChegadaPendentePontual"
        '
        'CustomPanelPendenteEmAtraso
        '
        Me.CustomPanelPendenteEmAtraso.Location = New System.Drawing.Point(365, 22)
        Me.CustomPanelPendenteEmAtraso.Size = New System.Drawing.Size(80, 20)
        Me.CustomPanelPendenteEmAtraso.BackColor = System.Drawing.Color.Khaki
        Me.CustomPanelPendenteEmAtraso.Name = "CustomPanelPendenteEmAtraso"
        Me.CustomPanelPendenteEmAtraso.Controls.Add(Me.LblChegadaPendenteEmAtraso)
        '
        'LblChegadaPendenteEmAtraso
        '
        Me.LblChegadaPendenteEmAtraso.Text = "0"
        Me.LblChegadaPendenteEmAtraso.Location = New System.Drawing.Point(4, 2)
        Me.LblChegadaPendenteEmAtraso.Name = "LblChegadaPendenteEmAtraso"
        '
        'CustomPanelPendenteAtrasado
        '
        Me.CustomPanelPendenteAtrasado.Location = New System.Drawing.Point(455, 22)
        Me.CustomPanelPendenteAtrasado.Size = New System.Drawing.Size(80, 20)
        Me.CustomPanelPendenteAtrasado.BackColor = System.Drawing.Color.LightSalmon
        Me.CustomPanelPendenteAtrasado.Name = "CustomPanelPendenteAtrasado"
        Me.CustomPanelPendenteAtrasado.Controls.Add(Me.LblChegadaPendenteAtrasada)
        '
        'LblChegadaPendenteAtrasada
        '
        Me.LblChegadaPendenteAtrasada.Text = "0"
        Me.LblChegadaPendenteAtrasada.Location = New System.Drawing.Point(4, 2)
        Me.LblChegadaPendenteAtrasada.Name = "LblChegadaPendenteAtrasada"
        '
        'LabelControlSeparador2
        '
        Me.LabelControlSeparador2.Text = "|"
        Me.LabelControlSeparador2.Location = New System.Drawing.Point(545, 26)
        Me.LabelControlSeparador2.Name = "LabelControlSeparador2"
        '
        'LabelControlCancelado
        '
        Me.LabelControlCancelado.Text = "Cancelados"
        Me.LabelControlCancelado.Location = New System.Drawing.Point(560, 4)
        Me.LabelControlCancelado.Name = "LabelControlCancelado"
        '
        'LblCancelado
        '
        Me.LblCancelado.Text = "0"
        Me.LblCancelado.Location = New System.Drawing.Point(560, 26)
        Me.LblCancelado.Name = "LblCancelado"
        '
        'HyperLinkChegada
        '
        Me.HyperLinkChegada.Location = New System.Drawing.Point(650, 6)
        Me.HyperLinkChegada.Size = New System.Drawing.Size(220, 20)
        Me.HyperLinkChegada.EditValue = "Motivos de atraso na chegada"
        Me.HyperLinkChegada.Name = "HyperLinkChegada"
        '
        'HyperLinkPartida
        '
        Me.HyperLinkPartida.Location = New System.Drawing.Point(650, 30)
        Me.HyperLinkPartida.Size = New System.Drawing.Size(220, 20)
        Me.HyperLinkPartida.EditValue = "Motivos de atraso na partida"
        Me.HyperLinkPartida.Name = "HyperLinkPartida"
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.ShapeContainer1.Size = New System.Drawing.Size(1100, 3)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        '
        'XtraTabControlMain
        '
        Me.XtraTabControlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabControlMain.Name = "XtraTabControlMain"
        Me.XtraTabControlMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPageRoute, Me.XtraTabPageTime, Me.XtraTabPageDetail})
        '
        'XtraTabPageRoute
        '
        Me.XtraTabPageRoute.Text = "Por rota"
        Me.XtraTabPageRoute.Name = "XtraTabPageRoute"
        Me.XtraTabPageRoute.Controls.Add(Me.GridControlSchedule)
        '
        'XtraTabPageTime
        '
        Me.XtraTabPageTime.Text = "Por horário"
        Me.XtraTabPageTime.Name = "XtraTabPageTime"
        Me.XtraTabPageTime.Controls.Add(Me.GridControlSchedule2)
        '
        'XtraTabPageDetail
        '
        Me.XtraTabPageDetail.Text = "Detalhes"
        Me.XtraTabPageDetail.Padding = New System.Windows.Forms.Padding(0, 32, 0, 0)
        Me.XtraTabPageDetail.Name = "XtraTabPageDetail"
        Me.XtraTabPageDetail.Controls.Add(Me.GridControlScheduleItem)
        Me.XtraTabPageDetail.Controls.Add(Me.LblScheduleID)
        Me.XtraTabPageDetail.Controls.Add(Me.LabelControl1)
        Me.XtraTabPageDetail.Controls.Add(Me.LblRota)
        Me.XtraTabPageDetail.Controls.Add(Me.LabelControlRota)
        Me.XtraTabPageDetail.Controls.Add(Me.LblUnidade)
        Me.XtraTabPageDetail.Controls.Add(Me.LabelControlUnidade)
        '
        'LabelControlUnidade
        '
        Me.LabelControlUnidade.Text = "Unidade:"
        Me.LabelControlUnidade.Location = New System.Drawing.Point(8, 8)
        Me.LabelControlUnidade.Name = "LabelControlUnidade"
        '
        'LblUnidade
        '
        Me.LblUnidade.Text = ""
        Me.LblUnidade.Location = New System.Drawing.Point(60, 8)
        Me.LblUnidade.Size = New System.Drawing.Size(200, 16)
        Me.LblUnidade.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblUnidade.Name = "LblUnidade"
        '
        'LabelControlRota
        '
        Me.LabelControlRota.Text = "Rota:"
        Me.LabelControlRota.Location = New System.Drawing.Point(280, 8)
        Me.LabelControlRota.Name = "LabelControlRota"
        '
        'LblRota
        '
        Me.LblRota.Text = ""
        Me.LblRota.Location = New System.Drawing.Point(315, 8)
        Me.LblRota.Size = New System.Drawing.Size(250, 16)
        Me.LblRota.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblRota.Name = "LblRota"
        '
        'LabelControl1
        '
        Me.LabelControl1.Text = "Cronograma:"
        Me.LabelControl1.Location = New System.Drawing.Point(590, 8)
        Me.LabelControl1.Name = "LabelControl1"
        '
        'LblScheduleID
        '
        Me.LblScheduleID.Text = "0"
        Me.LblScheduleID.Location = New System.Drawing.Point(665, 8)
        Me.LblScheduleID.Size = New System.Drawing.Size(80, 16)
        Me.LblScheduleID.AutoSizeMode = DevExpress.XtraEditors.LabelAutoSizeMode.None
        Me.LblScheduleID.Name = "LblScheduleID"
        '
        'Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1100, 680)
        Me.Controls.Add(Me.XtraTabControlMain)
        Me.Controls.Add(Me.CustomPanelStatus)
        Me.Controls.Add(Me.CustomPanelFiltro)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmTimeLine"
        Me.Text = "Cronogramas"
        CType(Me.LogisticsSchedule2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSchedule2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSchedule2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlScheduleItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewScheduleItem, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSTimeLine, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScheduleItemBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.IsInitializing = False
    End Sub
End Class
