<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsuariosGrupos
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
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridGroups = New DevExpress.XtraGrid.GridControl()
        Me.ViewGroups = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtGrupo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtDescricao = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtTipo = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.GridGroupRights = New DevExpress.XtraGrid.GridControl()
        Me.ViewGroupRights = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGRightID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGRight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GridRights = New DevExpress.XtraGrid.GridControl()
        Me.ViewRights = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRightID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRight = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModule = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAdicionar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridGroupRights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewGroupRights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridRights, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewRights, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(459, 12)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(309, 36)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Salvar"
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.Location = New System.Drawing.Point(226, 17)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.Size = New System.Drawing.Size(68, 23)
        Me.BtnAtualizar.Text = "Listar"
        '
        'GridGroups
        '
        Me.GridGroups.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridGroups.Location = New System.Drawing.Point(12, 54)
        Me.GridGroups.MainView = Me.ViewGroups
        Me.GridGroups.Name = "GridGroups"
        Me.GridGroups.Size = New System.Drawing.Size(282, 499)
        Me.GridGroups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewGroups})
        Me.ViewGroups.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroupID, Me.colGroup, Me.colType})
        Me.ViewGroups.GridControl = Me.GridGroups
        Me.ViewGroups.Name = "ViewGroups"
        Me.ViewGroups.OptionsBehavior.Editable = False
        Me.ViewGroups.OptionsView.ShowGroupPanel = False
        Me.colGroupID.Caption = "Grupo#"
        Me.colGroupID.FieldName = "GroupID"
        Me.colGroupID.Name = "colGroupID"
        Me.colGroupID.Visible = True
        Me.colGroupID.VisibleIndex = 0
        Me.colGroupID.Width = 60
        Me.colGroup.Caption = "Grupo"
        Me.colGroup.FieldName = "Group"
        Me.colGroup.Name = "colGroup"
        Me.colGroup.Visible = True
        Me.colGroup.VisibleIndex = 1
        Me.colGroup.Width = 160
        Me.colType.Caption = "Tipo"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 2
        Me.colType.Width = 50
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(314, 54)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(458, 499)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtID, Me.Label2, Me.TxtGrupo, Me.Label3, Me.TxtDescricao, Me.Label4, Me.TxtTipo})
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Registro"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 19)
        Me.Label1.Text = "ID"
        Me.TxtID.Location = New System.Drawing.Point(116, 16)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.ReadOnly = True
        Me.TxtID.Size = New System.Drawing.Size(124, 20)
        Me.TxtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(16, 47)
        Me.Label2.Text = "Grupo"
        Me.TxtGrupo.Location = New System.Drawing.Point(116, 44)
        Me.TxtGrupo.MaxLength = 50
        Me.TxtGrupo.Name = "TxtGrupo"
        Me.TxtGrupo.Size = New System.Drawing.Size(200, 20)
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 75)
        Me.Label3.Text = "Descrição"
        Me.TxtDescricao.Location = New System.Drawing.Point(116, 72)
        Me.TxtDescricao.MaxLength = 150
        Me.TxtDescricao.Name = "TxtDescricao"
        Me.TxtDescricao.Size = New System.Drawing.Size(320, 20)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 103)
        Me.Label4.Text = "Tipo"
        Me.TxtTipo.Location = New System.Drawing.Point(116, 100)
        Me.TxtTipo.MaxLength = 1
        Me.TxtTipo.Name = "TxtTipo"
        Me.TxtTipo.Size = New System.Drawing.Size(60, 20)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label5, Me.GridGroupRights, Me.BtnRemover, Me.Label6, Me.GridRights, Me.BtnAdicionar})
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Direitos"
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 8)
        Me.Label5.Text = "Direitos do grupo"
        Me.GridGroupRights.Location = New System.Drawing.Point(16, 26)
        Me.GridGroupRights.MainView = Me.ViewGroupRights
        Me.GridGroupRights.Name = "GridGroupRights"
        Me.GridGroupRights.Size = New System.Drawing.Size(400, 150)
        Me.GridGroupRights.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewGroupRights})
        Me.ViewGroupRights.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGRightID, Me.colGRight, Me.colGModule})
        Me.ViewGroupRights.GridControl = Me.GridGroupRights
        Me.ViewGroupRights.Name = "ViewGroupRights"
        Me.ViewGroupRights.OptionsBehavior.Editable = False
        Me.ViewGroupRights.OptionsView.ShowGroupPanel = False
        Me.colGRightID.Caption = "Direito#"
        Me.colGRightID.FieldName = "RightID"
        Me.colGRightID.Name = "colGRightID"
        Me.colGRightID.Visible = True
        Me.colGRightID.VisibleIndex = 0
        Me.colGRightID.Width = 60
        Me.colGRight.Caption = "Direito"
        Me.colGRight.FieldName = "Right"
        Me.colGRight.Name = "colGRight"
        Me.colGRight.Visible = True
        Me.colGRight.VisibleIndex = 1
        Me.colGRight.Width = 220
        Me.colGModule.Caption = "Módulo"
        Me.colGModule.FieldName = "Module"
        Me.colGModule.Name = "colGModule"
        Me.colGModule.Visible = True
        Me.colGModule.VisibleIndex = 2
        Me.colGModule.Width = 120
        Me.BtnRemover.Location = New System.Drawing.Point(336, 180)
        Me.BtnRemover.Name = "BtnRemover"
        Me.BtnRemover.Size = New System.Drawing.Size(80, 23)
        Me.BtnRemover.Text = "Remover"
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 210)
        Me.Label6.Text = "Todos os direitos"
        Me.GridRights.Location = New System.Drawing.Point(16, 228)
        Me.GridRights.MainView = Me.ViewRights
        Me.GridRights.Name = "GridRights"
        Me.GridRights.Size = New System.Drawing.Size(400, 150)
        Me.GridRights.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewRights})
        Me.ViewRights.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRightID, Me.colRight, Me.colModule})
        Me.ViewRights.GridControl = Me.GridRights
        Me.ViewRights.Name = "ViewRights"
        Me.ViewRights.OptionsBehavior.Editable = False
        Me.ViewRights.OptionsView.ShowGroupPanel = False
        Me.colRightID.Caption = "Direito#"
        Me.colRightID.FieldName = "RightID"
        Me.colRightID.Name = "colRightID"
        Me.colRightID.Visible = True
        Me.colRightID.VisibleIndex = 0
        Me.colRightID.Width = 60
        Me.colRight.Caption = "Direito"
        Me.colRight.FieldName = "Right"
        Me.colRight.Name = "colRight"
        Me.colRight.Visible = True
        Me.colRight.VisibleIndex = 1
        Me.colRight.Width = 220
        Me.colModule.Caption = "Módulo"
        Me.colModule.FieldName = "Module"
        Me.colModule.Name = "colModule"
        Me.colModule.Visible = True
        Me.colModule.VisibleIndex = 2
        Me.colModule.Width = 120
        Me.BtnAdicionar.Location = New System.Drawing.Point(336, 382)
        Me.BtnAdicionar.Name = "BtnAdicionar"
        Me.BtnAdicionar.Size = New System.Drawing.Size(80, 23)
        Me.BtnAdicionar.Text = "Adicionar"
        '
        'FrmUsuariosGrupos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.GridGroups)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmUsuariosGrupos"
        Me.Text = "Grupos de Usuários"
        CType(Me.GridGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridGroupRights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewGroupRights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridRights, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewRights, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridGroups As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewGroups As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtGrupo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtDescricao As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtTipo As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GridGroupRights As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewGroupRights As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGRightID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGRight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents GridRights As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewRights As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRightID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRight As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModule As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAdicionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
End Class
