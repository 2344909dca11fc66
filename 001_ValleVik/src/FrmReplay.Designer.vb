<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmReplay
    Inherits DevExpress.XtraEditors.XtraForm

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.SpinIntervalo = New DevExpress.XtraEditors.SpinEdit()
        Me.BtnReproduzir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnParar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnProximo = New DevExpress.XtraEditors.SimpleButton()
        Me.LblPosicao = New System.Windows.Forms.Label()
        Me.LblRota = New System.Windows.Forms.Label()
        Me.GridRota = New DevExpress.XtraGrid.GridControl()
        Me.ViewRota = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSequence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridEventos = New DevExpress.XtraGrid.GridControl()
        Me.ViewEventos = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MapCtrl = New MapControl.MapControl()
        Me.TmrReplay = New System.Windows.Forms.Timer(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbRota = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinIntervalo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewRota, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Unidades"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 32)
        Me.GridUnidades.Size = New System.Drawing.Size(290, 220)
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colAccount})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        Me.colRepositoryID.Caption = "Unidade#"
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.Visible = True
        Me.colRepositoryID.VisibleIndex = 0
        Me.colRepositoryID.Width = 55
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 120
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 2
        Me.colAccount.Width = 80
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(12, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "De"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(46, 260)
        Me.DateEdit1.Size = New System.Drawing.Size(256, 20)
        Me.DateEdit1.Name = "DateEdit1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(12, 290)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Até"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(46, 286)
        Me.DateEdit2.Size = New System.Drawing.Size(256, 20)
        Me.DateEdit2.Name = "DateEdit2"
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 314)
        Me.BtnListar.Size = New System.Drawing.Size(290, 26)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Text = "Carregar Posições"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(12, 352)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Intervalo (décimos de segundo)"
        '
        'SpinIntervalo
        '
        Me.SpinIntervalo.Location = New System.Drawing.Point(232, 348)
        Me.SpinIntervalo.Size = New System.Drawing.Size(70, 20)
        Me.SpinIntervalo.Name = "SpinIntervalo"
        Me.SpinIntervalo.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinIntervalo.Properties.MaxValue = New Decimal(New Integer() {100, 0, 0, 0})
        Me.SpinIntervalo.EditValue = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'BtnReproduzir
        '
        Me.BtnReproduzir.Location = New System.Drawing.Point(12, 376)
        Me.BtnReproduzir.Size = New System.Drawing.Size(94, 26)
        Me.BtnReproduzir.Name = "BtnReproduzir"
        Me.BtnReproduzir.Text = "Reproduzir"
        '
        'BtnParar
        '
        Me.BtnParar.Location = New System.Drawing.Point(110, 376)
        Me.BtnParar.Size = New System.Drawing.Size(94, 26)
        Me.BtnParar.Name = "BtnParar"
        Me.BtnParar.Text = "Parar"
        '
        'BtnProximo
        '
        Me.BtnProximo.Location = New System.Drawing.Point(208, 376)
        Me.BtnProximo.Size = New System.Drawing.Size(94, 26)
        Me.BtnProximo.Name = "BtnProximo"
        Me.BtnProximo.Text = "Próxima"
        '
        'LblPosicao
        '
        Me.LblPosicao.Location = New System.Drawing.Point(12, 410)
        Me.LblPosicao.Name = "LblPosicao"
        Me.LblPosicao.AutoSize = True
        Me.LblPosicao.Text = ""
        '
        'LblRota
        '
        Me.LblRota.Location = New System.Drawing.Point(12, 436)
        Me.LblRota.Name = "LblRota"
        Me.LblRota.AutoSize = True
        Me.LblRota.Text = "Rota: nenhuma"
        '
        'GridRota
        '
        Me.GridRota.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridRota.Location = New System.Drawing.Point(12, 456)
        Me.GridRota.Size = New System.Drawing.Size(290, 172)
        Me.GridRota.Name = "GridRota"
        Me.GridRota.MainView = Me.ViewRota
        Me.GridRota.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewRota})
        Me.ViewRota.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSequence, Me.colReference, Me.colArrivalTime, Me.colDepartureTime})
        Me.ViewRota.GridControl = Me.GridRota
        Me.ViewRota.Name = "ViewRota"
        Me.ViewRota.OptionsBehavior.Editable = False
        Me.ViewRota.OptionsView.ShowGroupPanel = False
        Me.colSequence.Caption = "Seq."
        Me.colSequence.FieldName = "Sequence"
        Me.colSequence.Name = "colSequence"
        Me.colSequence.Visible = True
        Me.colSequence.VisibleIndex = 0
        Me.colSequence.Width = 35
        Me.colReference.Caption = "Referência"
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 130
        Me.colArrivalTime.Caption = "Chegada"
        Me.colArrivalTime.FieldName = "ArrivalTime"
        Me.colArrivalTime.Name = "colArrivalTime"
        Me.colArrivalTime.Visible = True
        Me.colArrivalTime.VisibleIndex = 2
        Me.colArrivalTime.Width = 55
        Me.colDepartureTime.Caption = "Partida"
        Me.colDepartureTime.FieldName = "DepartureTime"
        Me.colDepartureTime.Name = "colDepartureTime"
        Me.colDepartureTime.Visible = True
        Me.colDepartureTime.VisibleIndex = 3
        Me.colDepartureTime.Width = 55
        '
        'GridEventos
        '
        Me.GridEventos.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridEventos.Name = "GridEventos"
        Me.GridEventos.MainView = Me.ViewEventos
        Me.GridEventos.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewEventos})
        Me.ViewEventos.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMsgID, Me.colGPSDate, Me.colEvent, Me.colSpeed, Me.colIgnition, Me.colLatitude, Me.colLongitude, Me.colAddress})
        Me.ViewEventos.GridControl = Me.GridEventos
        Me.ViewEventos.Name = "ViewEventos"
        Me.ViewEventos.OptionsBehavior.Editable = False
        Me.ViewEventos.OptionsView.ShowGroupPanel = False
        Me.colMsgID.Caption = "Mensagem#"
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        Me.colMsgID.Visible = True
        Me.colMsgID.VisibleIndex = 0
        Me.colMsgID.Width = 65
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 1
        Me.colGPSDate.Width = 120
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colEvent.Caption = "Evento"
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        Me.colEvent.Visible = True
        Me.colEvent.VisibleIndex = 2
        Me.colEvent.Width = 120
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 3
        Me.colSpeed.Width = 60
        Me.colIgnition.Caption = "Ignição"
        Me.colIgnition.FieldName = "Ignition"
        Me.colIgnition.Name = "colIgnition"
        Me.colIgnition.Visible = True
        Me.colIgnition.VisibleIndex = 4
        Me.colIgnition.Width = 50
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 5
        Me.colLatitude.Width = 75
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 6
        Me.colLongitude.Width = 75
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 7
        Me.colAddress.Width = 170
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(310, 40)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(650, 600)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.SplitterPosition = 260
        '
        'TmrReplay
        '
        Me.TmrReplay.Interval = 1000
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbRota, Me.tbbImprimir, Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(700, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(250, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbRota.Name = "tbbRota"
        Me.tbbRota.Tag = "Rota"
        Me.tbbRota.Text = "Salvar Rota"
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        Me.tbbImprimir.Text = "Imprimir"
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridEventos)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.MapCtrl)
        '
        'FrmReplay
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(960, 640)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GridUnidades)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.SpinIntervalo)
        Me.Controls.Add(Me.BtnReproduzir)
        Me.Controls.Add(Me.BtnParar)
        Me.Controls.Add(Me.BtnProximo)
        Me.Controls.Add(Me.LblPosicao)
        Me.Controls.Add(Me.LblRota)
        Me.Controls.Add(Me.GridRota)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmReplay"
        Me.Text = "Replay"
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinIntervalo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewRota, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridEventos, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewEventos, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents SpinIntervalo As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents BtnReproduzir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnParar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnProximo As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblPosicao As System.Windows.Forms.Label
    Friend WithEvents LblRota As System.Windows.Forms.Label
    Friend WithEvents GridRota As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewRota As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSequence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArrivalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridEventos As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewEventos As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIgnition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents TmrReplay As System.Windows.Forms.Timer
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbRota As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
