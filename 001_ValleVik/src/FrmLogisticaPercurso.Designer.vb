<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogisticaPercurso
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
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCronogramas = New DevExpress.XtraGrid.GridControl()
        Me.ViewCronogramas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colScheduleID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSchRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSchRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAnalisar = New DevExpress.XtraEditors.SimpleButton()
        Me.PanelControl2 = New DevExpress.XtraEditors.PanelControl()
        Me.LblUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.LblRota = New DevExpress.XtraEditors.LabelControl()
        Me.LblData = New DevExpress.XtraEditors.LabelControl()
        Me.LblTotais = New DevExpress.XtraEditors.LabelControl()
        Me.GridPercurso = New DevExpress.XtraGrid.GridControl()
        Me.ViewPercurso = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colOrigin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDestiny = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDrivingTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDistance = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStoppedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridCronogramas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewCronogramas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl2.SuspendLayout()
        CType(Me.GridPercurso, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewPercurso, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbImprimir})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        Me.tbbImprimir.Text = "Imprimir"
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Controls.Add(Me.GridCronogramas)
        Me.PanelControl1.Controls.Add(Me.BtnAnalisar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(310, 520)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Data"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(50, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(150, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(208, 10)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'GridCronogramas
        '
        Me.GridCronogramas.Location = New System.Drawing.Point(12, 42)
        Me.GridCronogramas.MainView = Me.ViewCronogramas
        Me.GridCronogramas.Name = "GridCronogramas"
        Me.GridCronogramas.Size = New System.Drawing.Size(286, 400)
        Me.GridCronogramas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewCronogramas})
        '
        'ViewCronogramas
        '
        Me.ViewCronogramas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colScheduleID, Me.colSchRepository, Me.colSchRoute})
        Me.ViewCronogramas.GridControl = Me.GridCronogramas
        Me.ViewCronogramas.Name = "ViewCronogramas"
        Me.ViewCronogramas.OptionsBehavior.Editable = False
        Me.ViewCronogramas.OptionsView.ShowGroupPanel = False
        '
        'colScheduleID
        '
        Me.colScheduleID.Caption = "Cronograma#"
        Me.colScheduleID.FieldName = "ScheduleID"
        Me.colScheduleID.Name = "colScheduleID"
        Me.colScheduleID.Visible = True
        Me.colScheduleID.VisibleIndex = 0
        Me.colScheduleID.Width = 75
        '
        'colSchRepository
        '
        Me.colSchRepository.Caption = "Unidade"
        Me.colSchRepository.FieldName = "Repository"
        Me.colSchRepository.Name = "colSchRepository"
        Me.colSchRepository.Visible = True
        Me.colSchRepository.VisibleIndex = 1
        Me.colSchRepository.Width = 110
        '
        'colSchRoute
        '
        Me.colSchRoute.Caption = "Rota"
        Me.colSchRoute.FieldName = "Route"
        Me.colSchRoute.Name = "colSchRoute"
        Me.colSchRoute.Visible = True
        Me.colSchRoute.VisibleIndex = 2
        Me.colSchRoute.Width = 140
        '
        'BtnAnalisar
        '
        Me.BtnAnalisar.Location = New System.Drawing.Point(208, 450)
        Me.BtnAnalisar.Name = "BtnAnalisar"
        Me.BtnAnalisar.Size = New System.Drawing.Size(90, 23)
        Me.BtnAnalisar.Text = "Analisar"
        '
        'PanelControl2
        '
        Me.PanelControl2.Controls.Add(Me.LblUnidade)
        Me.PanelControl2.Controls.Add(Me.LblRota)
        Me.PanelControl2.Controls.Add(Me.LblData)
        Me.PanelControl2.Controls.Add(Me.LblTotais)
        Me.PanelControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelControl2.Name = "PanelControl2"
        Me.PanelControl2.Size = New System.Drawing.Size(674, 72)
        '
        'LblUnidade
        '
        Me.LblUnidade.Location = New System.Drawing.Point(12, 8)
        Me.LblUnidade.Name = "LblUnidade"
        '
        'LblRota
        '
        Me.LblRota.Location = New System.Drawing.Point(12, 28)
        Me.LblRota.Name = "LblRota"
        '
        'LblData
        '
        Me.LblData.Location = New System.Drawing.Point(400, 8)
        Me.LblData.Name = "LblData"
        '
        'LblTotais
        '
        Me.LblTotais.Location = New System.Drawing.Point(12, 48)
        Me.LblTotais.Name = "LblTotais"
        '
        'GridPercurso
        '
        Me.GridPercurso.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridPercurso.MainView = Me.ViewPercurso
        Me.GridPercurso.Name = "GridPercurso"
        Me.GridPercurso.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewPercurso})
        '
        'ViewPercurso
        '
        Me.ViewPercurso.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colOrigin, Me.colDepartureTime, Me.colDepartureOdometer, Me.colDestiny, Me.colArrivalTime, Me.colArrivalOdometer, Me.colDrivingTime, Me.colDistance, Me.colStoppedTime})
        Me.ViewPercurso.GridControl = Me.GridPercurso
        Me.ViewPercurso.Name = "ViewPercurso"
        Me.ViewPercurso.OptionsBehavior.Editable = False
        Me.ViewPercurso.OptionsView.ColumnAutoWidth = False
        Me.ViewPercurso.OptionsView.ShowGroupPanel = False
        '
        'colOrigin
        '
        Me.colOrigin.Caption = "Origem"
        Me.colOrigin.FieldName = "Origin"
        Me.colOrigin.Name = "colOrigin"
        Me.colOrigin.Visible = True
        Me.colOrigin.VisibleIndex = 0
        Me.colOrigin.Width = 150
        '
        'colDepartureTime
        '
        Me.colDepartureTime.Caption = "Partida"
        Me.colDepartureTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colDepartureTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDepartureTime.FieldName = "DepartureTime"
        Me.colDepartureTime.Name = "colDepartureTime"
        Me.colDepartureTime.Visible = True
        Me.colDepartureTime.VisibleIndex = 1
        Me.colDepartureTime.Width = 110
        '
        'colDepartureOdometer
        '
        Me.colDepartureOdometer.Caption = "Odômetro Partida"
        Me.colDepartureOdometer.DisplayFormat.FormatString = "#,##0.0"
        Me.colDepartureOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDepartureOdometer.FieldName = "DepartureOdometer"
        Me.colDepartureOdometer.Name = "colDepartureOdometer"
        Me.colDepartureOdometer.Visible = True
        Me.colDepartureOdometer.VisibleIndex = 2
        Me.colDepartureOdometer.Width = 100
        '
        'colDestiny
        '
        Me.colDestiny.Caption = "Destino"
        Me.colDestiny.FieldName = "Destiny"
        Me.colDestiny.Name = "colDestiny"
        Me.colDestiny.Visible = True
        Me.colDestiny.VisibleIndex = 3
        Me.colDestiny.Width = 150
        '
        'colArrivalTime
        '
        Me.colArrivalTime.Caption = "Chegada"
        Me.colArrivalTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colArrivalTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colArrivalTime.FieldName = "ArrivalTime"
        Me.colArrivalTime.Name = "colArrivalTime"
        Me.colArrivalTime.Visible = True
        Me.colArrivalTime.VisibleIndex = 4
        Me.colArrivalTime.Width = 110
        '
        'colArrivalOdometer
        '
        Me.colArrivalOdometer.Caption = "Odômetro Chegada"
        Me.colArrivalOdometer.DisplayFormat.FormatString = "#,##0.0"
        Me.colArrivalOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colArrivalOdometer.FieldName = "ArrivalOdometer"
        Me.colArrivalOdometer.Name = "colArrivalOdometer"
        Me.colArrivalOdometer.Visible = True
        Me.colArrivalOdometer.VisibleIndex = 5
        Me.colArrivalOdometer.Width = 100
        '
        'colDrivingTime
        '
        Me.colDrivingTime.Caption = "Tempo Dirigindo"
        Me.colDrivingTime.FieldName = "DrivingTime"
        Me.colDrivingTime.Name = "colDrivingTime"
        Me.colDrivingTime.Visible = True
        Me.colDrivingTime.VisibleIndex = 6
        Me.colDrivingTime.Width = 90
        '
        'colDistance
        '
        Me.colDistance.Caption = "Distância (km)"
        Me.colDistance.DisplayFormat.FormatString = "#,##0.0"
        Me.colDistance.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colDistance.FieldName = "Distance"
        Me.colDistance.Name = "colDistance"
        Me.colDistance.Visible = True
        Me.colDistance.VisibleIndex = 7
        Me.colDistance.Width = 90
        '
        'colStoppedTime
        '
        Me.colStoppedTime.Caption = "Tempo Parado"
        Me.colStoppedTime.FieldName = "StoppedTime"
        Me.colStoppedTime.Name = "colStoppedTime"
        Me.colStoppedTime.Visible = True
        Me.colStoppedTime.VisibleIndex = 8
        Me.colStoppedTime.Width = 90
        '
        'FrmLogisticaPercurso
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridPercurso)
        Me.Controls.Add(Me.PanelControl2)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmLogisticaPercurso"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridCronogramas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewCronogramas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PanelControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl2.ResumeLayout(False)
        Me.PanelControl2.PerformLayout()
        CType(Me.GridPercurso, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewPercurso, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridCronogramas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewCronogramas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colScheduleID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSchRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSchRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAnalisar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents PanelControl2 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LblUnidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblData As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblTotais As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridPercurso As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewPercurso As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colOrigin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDestiny As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArrivalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArrivalOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDrivingTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDistance As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStoppedTime As DevExpress.XtraGrid.Columns.GridColumn
End Class
