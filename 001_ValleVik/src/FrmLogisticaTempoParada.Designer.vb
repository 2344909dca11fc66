<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogisticaTempoParada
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
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnListaUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnidUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnidRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.GridLista = New DevExpress.XtraGrid.GridControl()
        Me.ViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStoppedTime = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.PanelControl1.Controls.Add(Me.LabelControl3)
        Me.PanelControl1.Controls.Add(Me.BtnListaUnidades)
        Me.PanelControl1.Controls.Add(Me.GridUnidades)
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(290, 520)
        '
        'LabelControl3
        '
        Me.LabelControl3.Location = New System.Drawing.Point(12, 12)
        Me.LabelControl3.Name = "LabelControl3"
        Me.LabelControl3.Text = "Unidades"
        '
        'BtnListaUnidades
        '
        Me.BtnListaUnidades.Location = New System.Drawing.Point(188, 6)
        Me.BtnListaUnidades.Name = "BtnListaUnidades"
        Me.BtnListaUnidades.Size = New System.Drawing.Size(90, 23)
        Me.BtnListaUnidades.Text = "Atualizar"
        '
        'GridUnidades
        '
        Me.GridUnidades.Location = New System.Drawing.Point(12, 34)
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.Size = New System.Drawing.Size(266, 320)
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        '
        'ViewUnidades
        '
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnidUnitID, Me.colUnidRepository})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ShowAutoFilterRow = True
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        '
        'colUnidUnitID
        '
        Me.colUnidUnitID.Caption = "Unidade"
        Me.colUnidUnitID.FieldName = "UnitID"
        Me.colUnidUnitID.Name = "colUnidUnitID"
        Me.colUnidUnitID.Visible = True
        Me.colUnidUnitID.VisibleIndex = 0
        Me.colUnidUnitID.Width = 80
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
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 367)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 364)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(218, 20)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 393)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 390)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(218, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(188, 420)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
        '
        'LblUnidade
        '
        Me.LblUnidade.Dock = System.Windows.Forms.DockStyle.Top
        Me.LblUnidade.Name = "LblUnidade"
        Me.LblUnidade.Padding = New System.Windows.Forms.Padding(6)
        Me.LblUnidade.Text = ""
        '
        'GridLista
        '
        Me.GridLista.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridLista.MainView = Me.ViewLista
        Me.GridLista.Name = "GridLista"
        Me.GridLista.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewLista})
        '
        'ViewLista
        '
        Me.ViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReference, Me.colArrivalTime, Me.colDepartureTime, Me.colStoppedTime})
        Me.ViewLista.GridControl = Me.GridLista
        Me.ViewLista.Name = "ViewLista"
        Me.ViewLista.OptionsBehavior.Editable = False
        Me.ViewLista.OptionsView.ShowGroupPanel = False
        '
        'colReference
        '
        Me.colReference.Caption = "Referência"
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 0
        Me.colReference.Width = 220
        '
        'colArrivalTime
        '
        Me.colArrivalTime.Caption = "Chegada"
        Me.colArrivalTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colArrivalTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colArrivalTime.FieldName = "ArrivalTime"
        Me.colArrivalTime.Name = "colArrivalTime"
        Me.colArrivalTime.Visible = True
        Me.colArrivalTime.VisibleIndex = 1
        Me.colArrivalTime.Width = 120
        '
        'colDepartureTime
        '
        Me.colDepartureTime.Caption = "Saída"
        Me.colDepartureTime.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colDepartureTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colDepartureTime.FieldName = "DepartureTime"
        Me.colDepartureTime.Name = "colDepartureTime"
        Me.colDepartureTime.Visible = True
        Me.colDepartureTime.VisibleIndex = 2
        Me.colDepartureTime.Width = 120
        '
        'colStoppedTime
        '
        Me.colStoppedTime.Caption = "Tempo Parado"
        Me.colStoppedTime.FieldName = "StoppedTime"
        Me.colStoppedTime.Name = "colStoppedTime"
        Me.colStoppedTime.Visible = True
        Me.colStoppedTime.VisibleIndex = 3
        Me.colStoppedTime.Width = 100
        '
        'FrmLogisticaTempoParada
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.LblUnidade)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmLogisticaTempoParada"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnListaUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnidUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnidRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblUnidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents GridLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArrivalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStoppedTime As DevExpress.XtraGrid.Columns.GridColumn
End Class
