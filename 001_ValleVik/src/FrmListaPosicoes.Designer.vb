<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmListaPosicoes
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
        Me.PanelControl1 = New DevExpress.XtraEditors.PanelControl()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnidUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLista = New DevExpress.XtraGrid.GridControl()
        Me.ViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PanelControl1
        '
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.GridUnidades)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Controls.Add(Me.BtnImprimir)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Location = New System.Drawing.Point(0, 0)
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(300, 560)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 8)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Unidades"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 26)
        Me.GridUnidades.Size = New System.Drawing.Size(276, 300)
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.GridUnidades.Name = "GridUnidades"
        '
        'ViewUnidades
        '
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnidUnitID, Me.colUnidRepository})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsSelection.MultiSelect = True
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        '
        'colUnidUnitID
        '
        Me.colUnidUnitID.Caption = "Unidade"
        Me.colUnidUnitID.FieldName = "UnitID"
        Me.colUnidUnitID.Name = "colUnidUnitID"
        Me.colUnidUnitID.Visible = True
        Me.colUnidUnitID.VisibleIndex = 0
        Me.colUnidUnitID.Width = 90
        '
        'colUnidRepository
        '
        Me.colUnidRepository.Caption = "Veículo"
        Me.colUnidRepository.FieldName = "Repository"
        Me.colUnidRepository.Name = "colUnidRepository"
        Me.colUnidRepository.Visible = True
        Me.colUnidRepository.VisibleIndex = 1
        Me.colUnidRepository.Width = 150
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 337)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 334)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(228, 20)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 363)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 360)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(228, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 390)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Location = New System.Drawing.Point(108, 390)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.BtnImprimir.Size = New System.Drawing.Size(90, 23)
        Me.BtnImprimir.Text = "Imprimir"
        '
        'GridLista
        '
        Me.GridLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridLista.MainView = Me.ViewLista
        Me.GridLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewLista})
        Me.GridLista.Name = "GridLista"
        '
        'ViewLista
        '
        Me.ViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepository, Me.colUnitID, Me.colGPSDate, Me.colLatitude, Me.colLongitude, Me.colSpeed, Me.colHeading, Me.colIgnition, Me.colAddress})
        Me.ViewLista.GridControl = Me.GridLista
        Me.ViewLista.Name = "ViewLista"
        Me.ViewLista.OptionsBehavior.Editable = False
        Me.ViewLista.OptionsView.ShowGroupPanel = False
        '
        'colRepository
        '
        Me.colRepository.Caption = "Veículo"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 0
        Me.colRepository.Width = 100
        '
        'colUnitID
        '
        Me.colUnitID.Caption = "Unidade"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 1
        Me.colUnitID.Width = 80
        '
        'colGPSDate
        '
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 2
        Me.colGPSDate.Width = 110
        '
        'colLatitude
        '
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 3
        Me.colLatitude.Width = 80
        '
        'colLongitude
        '
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 4
        Me.colLongitude.Width = 80
        '
        'colSpeed
        '
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 5
        Me.colSpeed.Width = 60
        '
        'colHeading
        '
        Me.colHeading.Caption = "Direção"
        Me.colHeading.FieldName = "Heading"
        Me.colHeading.Name = "colHeading"
        Me.colHeading.Visible = True
        Me.colHeading.VisibleIndex = 6
        Me.colHeading.Width = 60
        '
        'colIgnition
        '
        Me.colIgnition.Caption = "Ignição"
        Me.colIgnition.FieldName = "Ignition"
        Me.colIgnition.Name = "colIgnition"
        Me.colIgnition.Visible = True
        Me.colIgnition.VisibleIndex = 7
        Me.colIgnition.Width = 60
        '
        'colAddress
        '
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 8
        Me.colAddress.Width = 220
        '
        'FrmListaPosicoes
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.PanelControl1)
        Me.Name = "FrmListaPosicoes"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnidUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHeading As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIgnition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
End Class
