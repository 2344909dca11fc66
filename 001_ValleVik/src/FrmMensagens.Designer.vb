<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMensagens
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
        Me.GridMacros = New DevExpress.XtraGrid.GridControl()
        Me.ViewMacros = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colMacroTxID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMacroTx = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMacroID = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtMacro = New DevExpress.XtraEditors.MemoEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.BtnAtualizarUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnEnviar = New DevExpress.XtraEditors.SimpleButton()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        CType(Me.GridMacros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewMacros, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMacroID.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtMacro.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.AutoSize = True
        Me.Label1.Text = "Mensagens"
        '
        'GridMacros
        '
        Me.GridMacros.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridMacros.Location = New System.Drawing.Point(12, 36)
        Me.GridMacros.Size = New System.Drawing.Size(400, 300)
        Me.GridMacros.Name = "GridMacros"
        Me.GridMacros.MainView = Me.ViewMacros
        Me.GridMacros.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewMacros})
        Me.ViewMacros.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMacroTxID, Me.colMacroTx})
        Me.ViewMacros.GridControl = Me.GridMacros
        Me.ViewMacros.Name = "ViewMacros"
        Me.ViewMacros.OptionsBehavior.Editable = False
        Me.ViewMacros.OptionsView.ShowGroupPanel = False
        Me.colMacroTxID.Caption = "Mensagem#"
        Me.colMacroTxID.FieldName = "MacroTxID"
        Me.colMacroTxID.Name = "colMacroTxID"
        Me.colMacroTxID.Visible = True
        Me.colMacroTxID.VisibleIndex = 0
        Me.colMacroTxID.Width = 70
        Me.colMacroTx.Caption = "Texto"
        Me.colMacroTx.FieldName = "MacroTx"
        Me.colMacroTx.Name = "colMacroTx"
        Me.colMacroTx.Visible = True
        Me.colMacroTx.VisibleIndex = 1
        Me.colMacroTx.Width = 300
        '
        'Label2
        '
        Me.Label2.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label2.Location = New System.Drawing.Point(12, 348)
        Me.Label2.Name = "Label2"
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Código"
        '
        'TxtMacroID
        '
        Me.TxtMacroID.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtMacroID.Location = New System.Drawing.Point(70, 344)
        Me.TxtMacroID.Size = New System.Drawing.Size(80, 20)
        Me.TxtMacroID.Name = "TxtMacroID"
        Me.TxtMacroID.Properties.ReadOnly = True
        '
        'Label3
        '
        Me.Label3.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label3.Location = New System.Drawing.Point(12, 376)
        Me.Label3.Name = "Label3"
        Me.Label3.AutoSize = True
        Me.Label3.Text = "Texto"
        '
        'TxtMacro
        '
        Me.TxtMacro.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TxtMacro.Location = New System.Drawing.Point(70, 374)
        Me.TxtMacro.Size = New System.Drawing.Size(342, 120)
        Me.TxtMacro.Name = "TxtMacro"
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(422, 44)
        Me.Label4.Name = "Label4"
        Me.Label4.AutoSize = True
        Me.Label4.Text = "Unidades com Terminal"
        '
        'BtnAtualizarUnidades
        '
        Me.BtnAtualizarUnidades.Location = New System.Drawing.Point(698, 38)
        Me.BtnAtualizarUnidades.Size = New System.Drawing.Size(90, 26)
        Me.BtnAtualizarUnidades.Name = "BtnAtualizarUnidades"
        Me.BtnAtualizarUnidades.Text = "Atualizar"
        '
        'GridUnidades
        '
        Me.GridUnidades.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridUnidades.Location = New System.Drawing.Point(422, 68)
        Me.GridUnidades.Size = New System.Drawing.Size(366, 300)
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colRepository, Me.colAccount})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.ShowGroupPanel = False
        Me.colUnitID.Caption = "Equipamento"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.Visible = True
        Me.colUnitID.VisibleIndex = 0
        Me.colUnitID.Width = 80
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 130
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 2
        Me.colAccount.Width = 110
        '
        'BtnEnviar
        '
        Me.BtnEnviar.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.BtnEnviar.Location = New System.Drawing.Point(422, 376)
        Me.BtnEnviar.Size = New System.Drawing.Size(200, 26)
        Me.BtnEnviar.Name = "BtnEnviar"
        Me.BtnEnviar.Text = "Enviar Mensagem à Unidade"
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.Location = New System.Drawing.Point(500, 2)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.Size = New System.Drawing.Size(290, 30)
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Gravar"
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'FrmMensagens
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(800, 520)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GridMacros)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.TxtMacroID)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtMacro)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.BtnAtualizarUnidades)
        Me.Controls.Add(Me.GridUnidades)
        Me.Controls.Add(Me.BtnEnviar)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmMensagens"
        Me.Text = "Mensagens"
        CType(Me.GridMacros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewMacros, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMacroID.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtMacro.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridMacros As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewMacros As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colMacroTxID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMacroTx As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtMacroID As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtMacro As DevExpress.XtraEditors.MemoEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizarUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnEnviar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
End Class
