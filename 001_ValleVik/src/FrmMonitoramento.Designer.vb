<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMonitoramento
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
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRastrear = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRanking = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnReferencia = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnLembrete = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnTipos = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.MapCtrl = New MapControl.MapControl()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainerControl1.Panel1.SuspendLayout()
        Me.SplitContainerControl1.Panel2.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.Location = New System.Drawing.Point(12, 6)
        Me.BtnAtualizar.Size = New System.Drawing.Size(100, 26)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.Text = "Atualizar"
        '
        'BtnRastrear
        '
        Me.BtnRastrear.Location = New System.Drawing.Point(118, 6)
        Me.BtnRastrear.Size = New System.Drawing.Size(110, 26)
        Me.BtnRastrear.Name = "BtnRastrear"
        Me.BtnRastrear.Text = "Rastreamento"
        '
        'BtnRanking
        '
        Me.BtnRanking.Location = New System.Drawing.Point(234, 6)
        Me.BtnRanking.Size = New System.Drawing.Size(100, 26)
        Me.BtnRanking.Name = "BtnRanking"
        Me.BtnRanking.Text = "Ranking"
        '
        'BtnReferencia
        '
        Me.BtnReferencia.Location = New System.Drawing.Point(340, 6)
        Me.BtnReferencia.Size = New System.Drawing.Size(120, 26)
        Me.BtnReferencia.Name = "BtnReferencia"
        Me.BtnReferencia.Text = "Nova Referência"
        '
        'BtnLembrete
        '
        Me.BtnLembrete.Location = New System.Drawing.Point(466, 6)
        Me.BtnLembrete.Size = New System.Drawing.Size(100, 26)
        Me.BtnLembrete.Name = "BtnLembrete"
        Me.BtnLembrete.Text = "Lembrete"
        '
        'BtnTipos
        '
        Me.BtnTipos.Location = New System.Drawing.Point(572, 6)
        Me.BtnTipos.Size = New System.Drawing.Size(140, 26)
        Me.BtnTipos.Name = "BtnTipos"
        Me.BtnTipos.Text = "Tipos de Referência"
        '
        'GridUnidades
        '
        Me.GridUnidades.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colPlate, Me.colAccount, Me.colDriver, Me.colGPSDate, Me.colSpeed, Me.colIgnition, Me.colAddress, Me.colNote, Me.colLatitude, Me.colLongitude})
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
        Me.colDriver.Caption = "Motorista"
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Name = "colDriver"
        Me.colDriver.Visible = True
        Me.colDriver.VisibleIndex = 4
        Me.colDriver.Width = 100
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 5
        Me.colGPSDate.Width = 120
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 6
        Me.colSpeed.Width = 60
        Me.colIgnition.Caption = "Ignição"
        Me.colIgnition.FieldName = "Ignition"
        Me.colIgnition.Name = "colIgnition"
        Me.colIgnition.Visible = True
        Me.colIgnition.VisibleIndex = 7
        Me.colIgnition.Width = 50
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 8
        Me.colAddress.Width = 180
        Me.colNote.Caption = "Lembrete"
        Me.colNote.FieldName = "Note"
        Me.colNote.Name = "colNote"
        Me.colNote.Visible = True
        Me.colNote.VisibleIndex = 9
        Me.colNote.Width = 120
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.SplitContainerControl1.Location = New System.Drawing.Point(0, 40)
        Me.SplitContainerControl1.Size = New System.Drawing.Size(900, 560)
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Horizontal = True
        Me.SplitContainerControl1.SplitterPosition = 540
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
        'FrmMonitoramento
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(900, 600)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.BtnRastrear)
        Me.Controls.Add(Me.BtnRanking)
        Me.Controls.Add(Me.BtnReferencia)
        Me.Controls.Add(Me.BtnLembrete)
        Me.Controls.Add(Me.BtnTipos)
        Me.Controls.Add(Me.SplitContainerControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmMonitoramento"
        Me.Text = "Monitoramento"
        CType(Me.SplitContainerControl1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainerControl1.Panel1.ResumeLayout(False)
        Me.SplitContainerControl1.Panel2.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRastrear As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRanking As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnReferencia As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnLembrete As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnTipos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriver As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIgnition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
