<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmContas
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
        Me.GridAccounts = New DevExpress.XtraGrid.GridControl()
        Me.ViewAccounts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccountsAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountsAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountsStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridUnits = New DevExpress.XtraGrid.GridControl()
        Me.ViewUnits = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitsRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitsRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridVehicles = New DevExpress.XtraGrid.GridControl()
        Me.ViewVehicles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colVehiclesRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiclesRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiclesPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colVehiclesRepositoryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtConta = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtRegistro = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtNome = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtEMail = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtFones = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtEndereco = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TxtBairro = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtCEP = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CboSituacao = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CboPais = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CboEstado = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.CboCidade = New System.Windows.Forms.ComboBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtAnot = New System.Windows.Forms.TextBox()
        Me.BtnTransferir = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewAccounts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnits, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.XtraTabPage3.SuspendLayout()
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
        'GridAccounts
        '
        Me.GridAccounts.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridAccounts.Location = New System.Drawing.Point(12, 54)
        Me.GridAccounts.MainView = Me.ViewAccounts
        Me.GridAccounts.Name = "GridAccounts"
        Me.GridAccounts.Size = New System.Drawing.Size(282, 499)
        Me.GridAccounts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewAccounts})
        Me.ViewAccounts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccountsAccountID, Me.colAccountsAccount, Me.colAccountsStatus})
        Me.ViewAccounts.GridControl = Me.GridAccounts
        Me.ViewAccounts.Name = "ViewAccounts"
        Me.ViewAccounts.OptionsBehavior.Editable = False
        Me.ViewAccounts.OptionsView.ShowGroupPanel = False
        Me.colAccountsAccountID.Caption = "Conta#"
        Me.colAccountsAccountID.FieldName = "AccountID"
        Me.colAccountsAccountID.Name = "colAccountsAccountID"
        Me.colAccountsAccountID.Visible = True
        Me.colAccountsAccountID.VisibleIndex = 0
        Me.colAccountsAccountID.Width = 60
        Me.colAccountsAccount.Caption = "Conta"
        Me.colAccountsAccount.FieldName = "Account"
        Me.colAccountsAccount.Name = "colAccountsAccount"
        Me.colAccountsAccount.Visible = True
        Me.colAccountsAccount.VisibleIndex = 1
        Me.colAccountsAccount.Width = 130
        Me.colAccountsStatus.Caption = "Situação"
        Me.colAccountsStatus.FieldName = "Status"
        Me.colAccountsStatus.Name = "colAccountsStatus"
        Me.colAccountsStatus.Visible = True
        Me.colAccountsStatus.VisibleIndex = 2
        Me.colAccountsStatus.Width = 80
        '
        'GridUnits
        '
        Me.GridUnits.Location = New System.Drawing.Point(16, 16)
        Me.GridUnits.MainView = Me.ViewUnits
        Me.GridUnits.Name = "GridUnits"
        Me.GridUnits.Size = New System.Drawing.Size(420, 400)
        Me.GridUnits.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnits})
        Me.ViewUnits.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitsRepositoryID, Me.colUnitsRepository})
        Me.ViewUnits.GridControl = Me.GridUnits
        Me.ViewUnits.Name = "ViewUnits"
        Me.ViewUnits.OptionsBehavior.Editable = False
        Me.ViewUnits.OptionsView.ShowGroupPanel = False
        Me.colUnitsRepositoryID.Caption = "Unidade#"
        Me.colUnitsRepositoryID.FieldName = "RepositoryID"
        Me.colUnitsRepositoryID.Name = "colUnitsRepositoryID"
        Me.colUnitsRepositoryID.Visible = True
        Me.colUnitsRepositoryID.VisibleIndex = 0
        Me.colUnitsRepositoryID.Width = 80
        Me.colUnitsRepository.Caption = "Unidade"
        Me.colUnitsRepository.FieldName = "Repository"
        Me.colUnitsRepository.Name = "colUnitsRepository"
        Me.colUnitsRepository.Visible = True
        Me.colUnitsRepository.VisibleIndex = 1
        Me.colUnitsRepository.Width = 300
        '
        'GridVehicles
        '
        Me.GridVehicles.Location = New System.Drawing.Point(16, 16)
        Me.GridVehicles.MainView = Me.ViewVehicles
        Me.GridVehicles.Name = "GridVehicles"
        Me.GridVehicles.Size = New System.Drawing.Size(420, 430)
        Me.GridVehicles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewVehicles})
        Me.ViewVehicles.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colVehiclesRepositoryID, Me.colVehiclesRepository, Me.colVehiclesPlate, Me.colVehiclesRepositoryType})
        Me.ViewVehicles.GridControl = Me.GridVehicles
        Me.ViewVehicles.Name = "ViewVehicles"
        Me.ViewVehicles.OptionsBehavior.Editable = False
        Me.ViewVehicles.OptionsView.ShowGroupPanel = False
        Me.colVehiclesRepositoryID.Caption = "Veículo#"
        Me.colVehiclesRepositoryID.FieldName = "RepositoryID"
        Me.colVehiclesRepositoryID.Name = "colVehiclesRepositoryID"
        Me.colVehiclesRepositoryID.Visible = True
        Me.colVehiclesRepositoryID.VisibleIndex = 0
        Me.colVehiclesRepositoryID.Width = 70
        Me.colVehiclesRepository.Caption = "Veículo"
        Me.colVehiclesRepository.FieldName = "Repository"
        Me.colVehiclesRepository.Name = "colVehiclesRepository"
        Me.colVehiclesRepository.Visible = True
        Me.colVehiclesRepository.VisibleIndex = 1
        Me.colVehiclesRepository.Width = 150
        Me.colVehiclesPlate.Caption = "Placa"
        Me.colVehiclesPlate.FieldName = "Plate"
        Me.colVehiclesPlate.Name = "colVehiclesPlate"
        Me.colVehiclesPlate.Visible = True
        Me.colVehiclesPlate.VisibleIndex = 2
        Me.colVehiclesPlate.Width = 80
        Me.colVehiclesRepositoryType.Caption = "Tipo"
        Me.colVehiclesRepositoryType.FieldName = "RepositoryType"
        Me.colVehiclesRepositoryType.Name = "colVehiclesRepositoryType"
        Me.colVehiclesRepositoryType.Visible = True
        Me.colVehiclesRepositoryType.VisibleIndex = 3
        Me.colVehiclesRepositoryType.Width = 100
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(314, 54)
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabControl1.Size = New System.Drawing.Size(458, 499)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TxtID, Me.Label2, Me.TxtConta, Me.Label3, Me.TxtRegistro, Me.Label4, Me.TxtNome, Me.Label5, Me.TxtEMail, Me.Label6, Me.TxtFones, Me.Label7, Me.TxtEndereco, Me.Label8, Me.TxtBairro, Me.Label9, Me.TxtCEP, Me.Label10, Me.CboSituacao, Me.Label11, Me.CboPais, Me.Label12, Me.CboEstado, Me.Label13, Me.CboCidade, Me.Label14, Me.TxtAnot})
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Registro"
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(16, 15)
        Me.Label1.Text = "ID"
        Me.TxtID.Location = New System.Drawing.Point(116, 12)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.Size = New System.Drawing.Size(124, 20)
        Me.TxtID.ReadOnly = True
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.Location = New System.Drawing.Point(16, 41)
        Me.Label2.Text = "Conta"
        Me.TxtConta.Location = New System.Drawing.Point(116, 38)
        Me.TxtConta.Name = "TxtConta"
        Me.TxtConta.Size = New System.Drawing.Size(200, 20)
        Me.TxtConta.MaxLength = 50
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 67)
        Me.Label3.Text = "Registro"
        Me.TxtRegistro.Location = New System.Drawing.Point(116, 64)
        Me.TxtRegistro.Name = "TxtRegistro"
        Me.TxtRegistro.Size = New System.Drawing.Size(200, 20)
        Me.TxtRegistro.MaxLength = 50
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 93)
        Me.Label4.Text = "Nome"
        Me.TxtNome.Location = New System.Drawing.Point(116, 90)
        Me.TxtNome.Name = "TxtNome"
        Me.TxtNome.Size = New System.Drawing.Size(320, 20)
        Me.TxtNome.MaxLength = 100
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 119)
        Me.Label5.Text = "E-Mail"
        Me.TxtEMail.Location = New System.Drawing.Point(116, 116)
        Me.TxtEMail.Name = "TxtEMail"
        Me.TxtEMail.Size = New System.Drawing.Size(320, 20)
        Me.TxtEMail.MaxLength = 100
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 145)
        Me.Label6.Text = "Telefones"
        Me.TxtFones.Location = New System.Drawing.Point(116, 142)
        Me.TxtFones.Name = "TxtFones"
        Me.TxtFones.Size = New System.Drawing.Size(320, 20)
        Me.TxtFones.MaxLength = 100
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 171)
        Me.Label7.Text = "Endereço"
        Me.TxtEndereco.Location = New System.Drawing.Point(116, 168)
        Me.TxtEndereco.Name = "TxtEndereco"
        Me.TxtEndereco.Size = New System.Drawing.Size(320, 20)
        Me.TxtEndereco.MaxLength = 100
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 197)
        Me.Label8.Text = "Bairro"
        Me.TxtBairro.Location = New System.Drawing.Point(116, 194)
        Me.TxtBairro.Name = "TxtBairro"
        Me.TxtBairro.Size = New System.Drawing.Size(200, 20)
        Me.TxtBairro.MaxLength = 50
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(16, 223)
        Me.Label9.Text = "CEP"
        Me.TxtCEP.Location = New System.Drawing.Point(116, 220)
        Me.TxtCEP.Name = "TxtCEP"
        Me.TxtCEP.Size = New System.Drawing.Size(124, 20)
        Me.TxtCEP.MaxLength = 20
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(16, 249)
        Me.Label10.Text = "Situação"
        Me.CboSituacao.Location = New System.Drawing.Point(116, 246)
        Me.CboSituacao.Name = "CboSituacao"
        Me.CboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSituacao.Size = New System.Drawing.Size(200, 21)
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(16, 275)
        Me.Label11.Text = "País"
        Me.CboPais.Location = New System.Drawing.Point(116, 272)
        Me.CboPais.Name = "CboPais"
        Me.CboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPais.Size = New System.Drawing.Size(200, 21)
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(16, 301)
        Me.Label12.Text = "Estado"
        Me.CboEstado.Location = New System.Drawing.Point(116, 298)
        Me.CboEstado.Name = "CboEstado"
        Me.CboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstado.Size = New System.Drawing.Size(200, 21)
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(16, 327)
        Me.Label13.Text = "Cidade"
        Me.CboCidade.Location = New System.Drawing.Point(116, 324)
        Me.CboCidade.Name = "CboCidade"
        Me.CboCidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCidade.Size = New System.Drawing.Size(200, 21)
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(16, 353)
        Me.Label14.Text = "Anotações"
        Me.TxtAnot.Location = New System.Drawing.Point(116, 350)
        Me.TxtAnot.Name = "TxtAnot"
        Me.TxtAnot.MaxLength = 250
        Me.TxtAnot.Multiline = True
        Me.TxtAnot.Size = New System.Drawing.Size(320, 80)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.GridUnits, Me.BtnTransferir})
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Unidades"
        Me.BtnTransferir.Location = New System.Drawing.Point(316, 424)
        Me.BtnTransferir.Name = "BtnTransferir"
        Me.BtnTransferir.Size = New System.Drawing.Size(120, 26)
        Me.BtnTransferir.Text = "Transferir Unidades"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Controls.Add(Me.GridVehicles)
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Text = "Veículos"
        '
        'FrmContas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.GridAccounts)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmContas"
        Me.Text = "Contas"
        CType(Me.GridAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewAccounts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnits, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage3.ResumeLayout(False)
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
    Friend WithEvents GridAccounts As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewAccounts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAccountsAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountsAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountsStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridUnits As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnits As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitsRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitsRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridVehicles As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewVehicles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colVehiclesRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiclesRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiclesPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colVehiclesRepositoryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtConta As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtRegistro As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtNome As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtEMail As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtFones As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TxtBairro As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtCEP As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CboSituacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CboPais As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents CboCidade As System.Windows.Forms.ComboBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtAnot As System.Windows.Forms.TextBox
    Friend WithEvents BtnTransferir As DevExpress.XtraEditors.SimpleButton
End Class
