<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmLogisticaDistancia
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
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLista = New DevExpress.XtraGrid.GridControl()
        Me.ViewLista = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKMTotal = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMaxSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAvgSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PanelControl1.SuspendLayout()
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
        Me.PanelControl1.Controls.Add(Me.LabelControl1)
        Me.PanelControl1.Controls.Add(Me.DateEdit1)
        Me.PanelControl1.Controls.Add(Me.LabelControl2)
        Me.PanelControl1.Controls.Add(Me.DateEdit2)
        Me.PanelControl1.Controls.Add(Me.BtnListar)
        Me.PanelControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelControl1.Name = "PanelControl1"
        Me.PanelControl1.Size = New System.Drawing.Size(260, 520)
        '
        'LabelControl1
        '
        Me.LabelControl1.Location = New System.Drawing.Point(12, 15)
        Me.LabelControl1.Name = "LabelControl1"
        Me.LabelControl1.Text = "Início"
        '
        'DateEdit1
        '
        Me.DateEdit1.Location = New System.Drawing.Point(60, 12)
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Size = New System.Drawing.Size(188, 20)
        '
        'LabelControl2
        '
        Me.LabelControl2.Location = New System.Drawing.Point(12, 41)
        Me.LabelControl2.Name = "LabelControl2"
        Me.LabelControl2.Text = "Fim"
        '
        'DateEdit2
        '
        Me.DateEdit2.Location = New System.Drawing.Point(60, 38)
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Size = New System.Drawing.Size(188, 20)
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(158, 68)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Size = New System.Drawing.Size(90, 23)
        Me.BtnListar.Text = "Listar"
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
        Me.ViewLista.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colPlate, Me.colKMTotal, Me.colMaxSpeed, Me.colAvgSpeed})
        Me.ViewLista.GridControl = Me.GridLista
        Me.ViewLista.Name = "ViewLista"
        Me.ViewLista.OptionsBehavior.Editable = False
        Me.ViewLista.OptionsView.ShowGroupPanel = False
        '
        'colRepositoryID
        '
        Me.colRepositoryID.Caption = "Unidade#"
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.Visible = True
        Me.colRepositoryID.VisibleIndex = 0
        Me.colRepositoryID.Width = 70
        '
        'colRepository
        '
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 180
        '
        'colPlate
        '
        Me.colPlate.Caption = "Placa"
        Me.colPlate.FieldName = "Plate"
        Me.colPlate.Name = "colPlate"
        Me.colPlate.Visible = True
        Me.colPlate.VisibleIndex = 2
        Me.colPlate.Width = 90
        '
        'colKMTotal
        '
        Me.colKMTotal.Caption = "Distância (km)"
        Me.colKMTotal.DisplayFormat.FormatString = "#,##0.0"
        Me.colKMTotal.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKMTotal.FieldName = "KMTotal"
        Me.colKMTotal.Name = "colKMTotal"
        Me.colKMTotal.Visible = True
        Me.colKMTotal.VisibleIndex = 3
        Me.colKMTotal.Width = 100
        '
        'colMaxSpeed
        '
        Me.colMaxSpeed.Caption = "Vel. Máxima (km/h)"
        Me.colMaxSpeed.FieldName = "MaxSpeed"
        Me.colMaxSpeed.Name = "colMaxSpeed"
        Me.colMaxSpeed.Visible = True
        Me.colMaxSpeed.VisibleIndex = 4
        Me.colMaxSpeed.Width = 110
        '
        'colAvgSpeed
        '
        Me.colAvgSpeed.Caption = "Vel. Média (km/h)"
        Me.colAvgSpeed.FieldName = "AvgSpeed"
        Me.colAvgSpeed.Name = "colAvgSpeed"
        Me.colAvgSpeed.Visible = True
        Me.colAvgSpeed.VisibleIndex = 5
        Me.colAvgSpeed.Width = 110
        '
        'FrmLogisticaDistancia
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 560)
        Me.Controls.Add(Me.GridLista)
        Me.Controls.Add(Me.PanelControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmLogisticaDistancia"
        CType(Me.PanelControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PanelControl1.ResumeLayout(False)
        Me.PanelControl1.PerformLayout()
        CType(Me.GridLista, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLista, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents PanelControl1 As DevExpress.XtraEditors.PanelControl
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridLista As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLista As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKMTotal As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMaxSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAvgSpeed As DevExpress.XtraGrid.Columns.GridColumn
End Class
