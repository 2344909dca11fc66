<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMonitoramentoRegiao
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
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridAreas = New DevExpress.XtraGrid.GridControl()
        Me.ViewAreas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblArea = New System.Windows.Forms.Label()
        Me.BtnRastrear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRanking = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MapCtrl = New MapControl.MapControl()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.GridAreas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewAreas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Áreas"
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.Location = New System.Drawing.Point(232, 6)
        Me.BtnAtualizar.Size = New System.Drawing.Size(90, 26)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.Text = "Atualizar"
        '
        'GridAreas
        '
        Me.GridAreas.Location = New System.Drawing.Point(12, 36)
        Me.GridAreas.Size = New System.Drawing.Size(310, 300)
        Me.GridAreas.Name = "GridAreas"
        Me.GridAreas.MainView = Me.ViewAreas
        Me.GridAreas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewAreas})
        Me.ViewAreas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFenceID, Me.colFence, Me.colAccount1})
        Me.ViewAreas.GridControl = Me.GridAreas
        Me.ViewAreas.Name = "ViewAreas"
        Me.ViewAreas.OptionsBehavior.Editable = False
        Me.ViewAreas.OptionsView.ShowGroupPanel = False
        Me.colFenceID.Caption = "Área#"
        Me.colFenceID.FieldName = "FenceID"
        Me.colFenceID.Name = "colFenceID"
        Me.colFenceID.Visible = True
        Me.colFenceID.VisibleIndex = 0
        Me.colFenceID.Width = 50
        Me.colFence.Caption = "Área"
        Me.colFence.FieldName = "Fence"
        Me.colFence.Name = "colFence"
        Me.colFence.Visible = True
        Me.colFence.VisibleIndex = 1
        Me.colFence.Width = 160
        Me.colAccount1.Caption = "Conta"
        Me.colAccount1.FieldName = "Account"
        Me.colAccount1.Name = "colAccount1"
        Me.colAccount1.Visible = True
        Me.colAccount1.VisibleIndex = 2
        Me.colAccount1.Width = 110
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(12, 342)
        Me.BtnListar.Size = New System.Drawing.Size(150, 26)
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.Text = "Unidades na Área"
        '
        'LblArea
        '
        Me.LblArea.Location = New System.Drawing.Point(12, 376)
        Me.LblArea.Name = "LblArea"
        Me.LblArea.AutoSize = True
        Me.LblArea.Text = ""
        '
        'BtnRastrear
        '
        Me.BtnRastrear.Location = New System.Drawing.Point(12, 400)
        Me.BtnRastrear.Size = New System.Drawing.Size(150, 26)
        Me.BtnRastrear.Name = "BtnRastrear"
        Me.BtnRastrear.Text = "Rastreamento"
        '
        'BtnRanking
        '
        Me.BtnRanking.Location = New System.Drawing.Point(172, 400)
        Me.BtnRanking.Size = New System.Drawing.Size(150, 26)
        Me.BtnRanking.Name = "BtnRanking"
        Me.BtnRanking.Text = "Ranking"
        '
        'GridUnidades
        '
        Me.GridUnidades.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colPlate, Me.colAccount, Me.colGPSDate, Me.colSpeed, Me.colAddress})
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
        Me.colPlate.Caption = "Placa"
        Me.colPlate.FieldName = "Plate"
        Me.colPlate.Name = "colPlate"
        Me.colPlate.Visible = True
        Me.colPlate.VisibleIndex = 2
        Me.colPlate.Width = 70
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 3
        Me.colAccount.Width = 100
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 4
        Me.colGPSDate.Width = 120
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 5
        Me.colSpeed.Width = 60
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 6
        Me.colAddress.Width = 180
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(330, 40)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(570, 560)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.SplitterPosition = 260
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(812, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(80, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridUnidades)
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.MapCtrl)
        '
        'FrmMonitoramentoRegiao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.GridAreas)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.LblArea)
        Me.Controls.Add(Me.BtnRastrear)
        Me.Controls.Add(Me.BtnRanking)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmMonitoramentoRegiao"
        Me.Text = "Monitoramento por Região"
        CType(Me.GridAreas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewAreas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridAreas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewAreas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colFenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblArea As System.Windows.Forms.Label
    Friend WithEvents BtnRastrear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRanking As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
