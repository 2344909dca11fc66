<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsuarios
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
        Me.Label1 = New System.Windows.Forms.Label()
        Me.CboStatus = New System.Windows.Forms.ComboBox()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUsers = New DevExpress.XtraGrid.GridControl()
        Me.ViewUsers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtCod = New DevExpress.XtraEditors.TextEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtUsr = New DevExpress.XtraEditors.TextEdit()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtFone = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtEndereco = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtEMail = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboSituacao = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CboConta = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CboPais = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CboEstado = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CboCidade = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtAnot = New System.Windows.Forms.TextBox()
        Me.BtnSenha = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUserGroups = New DevExpress.XtraGrid.GridControl()
        Me.ViewUserGroups = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.CboGrupo = New System.Windows.Forms.ComboBox()
        Me.BtnAdicionar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUserGroups, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtCod.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.txtUsr.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'Label1 / CboStatus / BtnAtualizar
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Situação"
        Me.CboStatus.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboStatus.Items.AddRange(New Object() {"Ativo", "Inativo"})
        Me.CboStatus.Location = New System.Drawing.Point(70, 18)
        Me.CboStatus.Name = "CboStatus"
        Me.CboStatus.Size = New System.Drawing.Size(150, 21)
        Me.BtnAtualizar.Location = New System.Drawing.Point(226, 17)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.Size = New System.Drawing.Size(68, 23)
        Me.BtnAtualizar.Text = "Listar"
        '
        'GridUsers
        '
        Me.GridUsers.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridUsers.Location = New System.Drawing.Point(12, 54)
        Me.GridUsers.MainView = Me.ViewUsers
        Me.GridUsers.Name = "GridUsers"
        Me.GridUsers.Size = New System.Drawing.Size(282, 499)
        Me.GridUsers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUsers})
        Me.ViewUsers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUserID, Me.colUser, Me.colName})
        Me.ViewUsers.GridControl = Me.GridUsers
        Me.ViewUsers.Name = "ViewUsers"
        Me.ViewUsers.OptionsBehavior.Editable = False
        Me.ViewUsers.OptionsView.ShowGroupPanel = False
        Me.colUserID.Caption = "Usuário#"
        Me.colUserID.FieldName = "UserID"
        Me.colUserID.Name = "colUserID"
        Me.colUserID.Visible = True
        Me.colUserID.VisibleIndex = 0
        Me.colUserID.Width = 60
        Me.colUser.Caption = "Usuário"
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        Me.colUser.Visible = True
        Me.colUser.VisibleIndex = 1
        Me.colUser.Width = 90
        Me.colName.Caption = "Nome"
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        Me.colName.Visible = True
        Me.colName.VisibleIndex = 2
        Me.colName.Width = 130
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
        Me.XtraTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label2, Me.txtCod, Me.Label3, Me.txtUsr, Me.Label4, Me.TxtNome, Me.Label5, Me.TxtFone, Me.Label6, Me.TxtEndereco, Me.Label7, Me.TxtEMail, Me.Label8, Me.CboSituacao, Me.Label9, Me.CboConta, Me.Label10, Me.CboPais, Me.Label11, Me.CboEstado, Me.Label12, Me.CboCidade, Me.Label13, Me.TxtAnot, Me.BtnSenha})
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Registro"
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(16, 19)
        Me.Label2.Text = "ID"
        Me.txtCod.Location = New System.Drawing.Point(116, 16)
        Me.txtCod.Name = "txtCod"
        Me.txtCod.Properties.ReadOnly = True
        Me.txtCod.Size = New System.Drawing.Size(124, 20)
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label3.Location = New System.Drawing.Point(16, 47)
        Me.Label3.Text = "Usuário"
        Me.txtUsr.Location = New System.Drawing.Point(116, 44)
        Me.txtUsr.Name = "txtUsr"
        Me.txtUsr.Properties.MaxLength = 10
        Me.txtUsr.Size = New System.Drawing.Size(200, 20)
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 75)
        Me.Label4.Text = "Nome"
        Me.TxtNome.Location = New System.Drawing.Point(116, 72)
        Me.TxtNome.MaxLength = 80
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(320, 20)
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 103)
        Me.Label5.Text = "Telefone"
        Me.TxtFone.Location = New System.Drawing.Point(116, 100)
        Me.TxtFone.MaxLength = 50
        Me.TxtFone.Name = "TxtFone"
        Me.TxtFone.Size = New System.Drawing.Size(200, 20)
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 131)
        Me.Label6.Text = "Endereço"
        Me.TxtEndereco.Location = New System.Drawing.Point(116, 128)
        Me.TxtEndereco.MaxLength = 80
        Me.TxtEndereco.Name = "TxtEndereco"
        Me.TxtEndereco.Size = New System.Drawing.Size(320, 20)
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 159)
        Me.Label7.Text = "E-Mail"
        Me.TxtEMail.Location = New System.Drawing.Point(116, 156)
        Me.TxtEMail.MaxLength = 100
        Me.TxtEMail.Name = "TxtEMail"
        Me.TxtEMail.Size = New System.Drawing.Size(320, 20)
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 187)
        Me.Label8.Text = "Situação"
        Me.CboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSituacao.Items.AddRange(New Object() {"Ativo", "Inativo"})
        Me.CboSituacao.Location = New System.Drawing.Point(116, 184)
        Me.CboSituacao.Name = "CboSituacao"
        Me.CboSituacao.Size = New System.Drawing.Size(124, 21)
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label9.Location = New System.Drawing.Point(16, 215)
        Me.Label9.Text = "Conta"
        Me.CboConta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConta.Location = New System.Drawing.Point(116, 212)
        Me.CboConta.Name = "CboConta"
        Me.CboConta.Size = New System.Drawing.Size(320, 21)
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 243)
        Me.Label10.Text = "País"
        Me.CboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPais.Location = New System.Drawing.Point(116, 240)
        Me.CboPais.Name = "CboPais"
        Me.CboPais.Size = New System.Drawing.Size(200, 21)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 271)
        Me.Label11.Text = "Estado"
        Me.CboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstado.Location = New System.Drawing.Point(116, 268)
        Me.CboEstado.Name = "CboEstado"
        Me.CboEstado.Size = New System.Drawing.Size(200, 21)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 299)
        Me.Label12.Text = "Cidade"
        Me.CboCidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCidade.Location = New System.Drawing.Point(116, 296)
        Me.CboCidade.Name = "CboCidade"
        Me.CboCidade.Size = New System.Drawing.Size(200, 21)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 327)
        Me.Label13.Text = "Anotações"
        Me.TxtAnot.Location = New System.Drawing.Point(116, 324)
        Me.TxtAnot.MaxLength = 250
        Me.TxtAnot.Multiline = True
        Me.TxtAnot.Name = "TxtAnot"
        Me.TxtAnot.Size = New System.Drawing.Size(320, 80)
        Me.BtnSenha.Location = New System.Drawing.Point(116, 416)
        Me.BtnSenha.Name = "BtnSenha"
        Me.BtnSenha.Size = New System.Drawing.Size(124, 26)
        Me.BtnSenha.Text = "Alterar Senha"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridUserGroups, Me.Label14, Me.CboGrupo, Me.BtnAdicionar, Me.BtnRemover})
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Grupos"
        Me.GridUserGroups.Location = New System.Drawing.Point(16, 16)
        Me.GridUserGroups.MainView = Me.ViewUserGroups
        Me.GridUserGroups.Name = "GridUserGroups"
        Me.GridUserGroups.Size = New System.Drawing.Size(420, 380)
        Me.GridUserGroups.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUserGroups})
        Me.ViewUserGroups.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colGroupID, Me.colGroup, Me.colDescription})
        Me.ViewUserGroups.GridControl = Me.GridUserGroups
        Me.ViewUserGroups.Name = "ViewUserGroups"
        Me.ViewUserGroups.OptionsBehavior.Editable = False
        Me.ViewUserGroups.OptionsView.ShowGroupPanel = False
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
        Me.colGroup.Width = 140
        Me.colDescription.Caption = "Descrição"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = True
        Me.colDescription.VisibleIndex = 2
        Me.colDescription.Width = 200
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 414)
        Me.Label14.Text = "Grupo"
        Me.CboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboGrupo.Location = New System.Drawing.Point(60, 410)
        Me.CboGrupo.Name = "CboGrupo"
        Me.CboGrupo.Size = New System.Drawing.Size(200, 21)
        Me.BtnAdicionar.Location = New System.Drawing.Point(272, 409)
        Me.BtnAdicionar.Name = "BtnAdicionar"
        Me.BtnAdicionar.Size = New System.Drawing.Size(80, 23)
        Me.BtnAdicionar.Text = "Adicionar"
        Me.BtnRemover.Location = New System.Drawing.Point(356, 409)
        Me.BtnRemover.Name = "BtnRemover"
        Me.BtnRemover.Size = New System.Drawing.Size(80, 23)
        Me.BtnRemover.Text = "Remover"
        '
        'FrmUsuarios
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.GridUsers)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.CboStatus)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmUsuarios"
        Me.Text = "Usuários"
        CType(Me.GridUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUserGroups, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtCod.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.txtUsr.Properties, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents CboStatus As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUsers As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUsers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtCod As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents txtUsr As DevExpress.XtraEditors.TextEdit
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtFone As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtEMail As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CboSituacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CboConta As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CboPais As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CboCidade As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtAnot As System.Windows.Forms.TextBox
    Friend WithEvents BtnSenha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUserGroups As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUserGroups As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CboGrupo As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAdicionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
End Class
