<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculos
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
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabLista = New DevExpress.XtraTab.XtraTabPage()
        Me.TabRegistro = New DevExpress.XtraTab.XtraTabPage()
        Me.LblBuscaPlaca = New System.Windows.Forms.Label()
        Me.TxtBuscaPlaca = New System.Windows.Forms.TextBox()
        Me.LblBuscaID = New System.Windows.Forms.Label()
        Me.TxtBuscaID = New System.Windows.Forms.TextBox()
        Me.LblBuscaConta = New System.Windows.Forms.Label()
        Me.CboBuscaConta = New System.Windows.Forms.ComboBox()
        Me.BtnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridVehicles = New DevExpress.XtraGrid.GridControl()
        Me.ViewVehicles = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBrand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colModel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtRID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtVeiculo = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboTipo = New System.Windows.Forms.ComboBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CboSubTipo = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CboConta = New System.Windows.Forms.ComboBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CboGrupo = New System.Windows.Forms.ComboBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtPlaca = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboTipoPlaca = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtChassi = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtNumero = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CboMarca = New System.Windows.Forms.ComboBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CboModelo = New System.Windows.Forms.ComboBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtAnoFab = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtAnoModelo = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CboCor = New System.Windows.Forms.ComboBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CboCombustivel = New System.Windows.Forms.ComboBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.CboSituacao = New System.Windows.Forms.ComboBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CboMotorista = New System.Windows.Forms.ComboBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CboPais = New System.Windows.Forms.ComboBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CboEstado = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.CboCidade = New System.Windows.Forms.ComboBox()
        Me.BtnContas = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMarcas = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnModelos = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnMotorista = New DevExpress.XtraEditors.SimpleButton()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtAnot = New System.Windows.Forms.TextBox()
        CType(Me.GridVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewVehicles, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabLista.SuspendLayout()
        Me.TabRegistro.SuspendLayout()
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
        Me.ToolBar1.Size = New System.Drawing.Size(309, 36)
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        Me.ToolBar1.Name = "ToolBar1"
        '
        'tbbSair
        '
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'tbbNovo
        '
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        '
        'tbbGravar
        '
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Salvar"
        '
        'tbbExcluir
        '
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabControl1.Location = New System.Drawing.Point(12, 54)
        Me.XtraTabControl1.Size = New System.Drawing.Size(760, 499)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabLista, Me.TabRegistro})
        Me.XtraTabControl1.SelectedTabPage = Me.TabLista
        Me.XtraTabControl1.Name = "XtraTabControl1"
        '
        'TabLista
        '
        Me.TabLista.Text = "  Lista  "
        Me.TabLista.Controls.Add(Me.LblBuscaPlaca)
        Me.TabLista.Controls.Add(Me.TxtBuscaPlaca)
        Me.TabLista.Controls.Add(Me.LblBuscaID)
        Me.TabLista.Controls.Add(Me.TxtBuscaID)
        Me.TabLista.Controls.Add(Me.LblBuscaConta)
        Me.TabLista.Controls.Add(Me.CboBuscaConta)
        Me.TabLista.Controls.Add(Me.BtnBuscar)
        Me.TabLista.Controls.Add(Me.BtnListar)
        Me.TabLista.Controls.Add(Me.GridVehicles)
        Me.TabLista.Name = "TabLista"
        '
        'TabRegistro
        '
        Me.TabRegistro.Text = "  Registro  "
        Me.TabRegistro.Controls.Add(Me.Label1)
        Me.TabRegistro.Controls.Add(Me.TxtRID)
        Me.TabRegistro.Controls.Add(Me.Label2)
        Me.TabRegistro.Controls.Add(Me.TxtVeiculo)
        Me.TabRegistro.Controls.Add(Me.Label3)
        Me.TabRegistro.Controls.Add(Me.CboTipo)
        Me.TabRegistro.Controls.Add(Me.Label4)
        Me.TabRegistro.Controls.Add(Me.CboSubTipo)
        Me.TabRegistro.Controls.Add(Me.Label5)
        Me.TabRegistro.Controls.Add(Me.CboConta)
        Me.TabRegistro.Controls.Add(Me.Label6)
        Me.TabRegistro.Controls.Add(Me.CboGrupo)
        Me.TabRegistro.Controls.Add(Me.Label7)
        Me.TabRegistro.Controls.Add(Me.TxtPlaca)
        Me.TabRegistro.Controls.Add(Me.Label8)
        Me.TabRegistro.Controls.Add(Me.CboTipoPlaca)
        Me.TabRegistro.Controls.Add(Me.Label9)
        Me.TabRegistro.Controls.Add(Me.TxtChassi)
        Me.TabRegistro.Controls.Add(Me.Label10)
        Me.TabRegistro.Controls.Add(Me.TxtNumero)
        Me.TabRegistro.Controls.Add(Me.Label11)
        Me.TabRegistro.Controls.Add(Me.CboMarca)
        Me.TabRegistro.Controls.Add(Me.Label12)
        Me.TabRegistro.Controls.Add(Me.CboModelo)
        Me.TabRegistro.Controls.Add(Me.Label13)
        Me.TabRegistro.Controls.Add(Me.TxtAnoFab)
        Me.TabRegistro.Controls.Add(Me.Label14)
        Me.TabRegistro.Controls.Add(Me.TxtAnoModelo)
        Me.TabRegistro.Controls.Add(Me.Label15)
        Me.TabRegistro.Controls.Add(Me.CboCor)
        Me.TabRegistro.Controls.Add(Me.Label16)
        Me.TabRegistro.Controls.Add(Me.CboCombustivel)
        Me.TabRegistro.Controls.Add(Me.Label17)
        Me.TabRegistro.Controls.Add(Me.CboSituacao)
        Me.TabRegistro.Controls.Add(Me.Label18)
        Me.TabRegistro.Controls.Add(Me.CboMotorista)
        Me.TabRegistro.Controls.Add(Me.Label19)
        Me.TabRegistro.Controls.Add(Me.CboPais)
        Me.TabRegistro.Controls.Add(Me.Label20)
        Me.TabRegistro.Controls.Add(Me.CboEstado)
        Me.TabRegistro.Controls.Add(Me.Label21)
        Me.TabRegistro.Controls.Add(Me.CboCidade)
        Me.TabRegistro.Controls.Add(Me.BtnContas)
        Me.TabRegistro.Controls.Add(Me.BtnMarcas)
        Me.TabRegistro.Controls.Add(Me.BtnModelos)
        Me.TabRegistro.Controls.Add(Me.BtnMotorista)
        Me.TabRegistro.Controls.Add(Me.Label22)
        Me.TabRegistro.Controls.Add(Me.TxtAnot)
        Me.TabRegistro.Name = "TabRegistro"
        '
        'LblBuscaPlaca
        '
        Me.LblBuscaPlaca.AutoSize = True
        Me.LblBuscaPlaca.Location = New System.Drawing.Point(10, 15)
        Me.LblBuscaPlaca.Text = "Placa"
        Me.LblBuscaPlaca.Name = "LblBuscaPlaca"
        '
        'TxtBuscaPlaca
        '
        Me.TxtBuscaPlaca.Location = New System.Drawing.Point(50, 12)
        Me.TxtBuscaPlaca.Size = New System.Drawing.Size(90, 21)
        Me.TxtBuscaPlaca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtBuscaPlaca.Name = "TxtBuscaPlaca"
        '
        'LblBuscaID
        '
        Me.LblBuscaID.AutoSize = True
        Me.LblBuscaID.Location = New System.Drawing.Point(150, 15)
        Me.LblBuscaID.Text = "Identificação"
        Me.LblBuscaID.Name = "LblBuscaID"
        '
        'TxtBuscaID
        '
        Me.TxtBuscaID.Location = New System.Drawing.Point(230, 12)
        Me.TxtBuscaID.Size = New System.Drawing.Size(100, 21)
        Me.TxtBuscaID.Name = "TxtBuscaID"
        '
        'LblBuscaConta
        '
        Me.LblBuscaConta.AutoSize = True
        Me.LblBuscaConta.Location = New System.Drawing.Point(340, 15)
        Me.LblBuscaConta.Text = "Conta"
        Me.LblBuscaConta.Name = "LblBuscaConta"
        '
        'CboBuscaConta
        '
        Me.CboBuscaConta.Location = New System.Drawing.Point(385, 12)
        Me.CboBuscaConta.Size = New System.Drawing.Size(150, 21)
        Me.CboBuscaConta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboBuscaConta.Name = "CboBuscaConta"
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Location = New System.Drawing.Point(545, 10)
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.Name = "BtnBuscar"
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(625, 10)
        Me.BtnListar.Size = New System.Drawing.Size(75, 23)
        Me.BtnListar.Text = "Listar"
        Me.BtnListar.Name = "BtnListar"
        '
        'GridVehicles
        '
        Me.GridVehicles.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridVehicles.Location = New System.Drawing.Point(10, 42)
        Me.GridVehicles.Size = New System.Drawing.Size(735, 420)
        Me.GridVehicles.MainView = Me.ViewVehicles
        Me.GridVehicles.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewVehicles})
        Me.GridVehicles.Name = "GridVehicles"
        '
        'ViewVehicles
        '
        Me.ViewVehicles.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colPlate, Me.colRepositoryType, Me.colBrand, Me.colModel, Me.colAccount, Me.colDriver, Me.colStatus})
        Me.ViewVehicles.GridControl = Me.GridVehicles
        Me.ViewVehicles.OptionsBehavior.Editable = False
        Me.ViewVehicles.OptionsView.ShowGroupPanel = False
        '
        'colRepositoryID
        '
        Me.colRepositoryID.Caption = "Veículo#"
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Visible = True
        Me.colRepositoryID.VisibleIndex = 0
        Me.colRepositoryID.Width = 60
        '
        'colRepository
        '
        Me.colRepository.Caption = "Identificação"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        Me.colRepository.Width = 120
        '
        'colPlate
        '
        Me.colPlate.Caption = "Placa"
        Me.colPlate.FieldName = "Plate"
        Me.colPlate.Visible = True
        Me.colPlate.VisibleIndex = 2
        Me.colPlate.Width = 70
        '
        'colRepositoryType
        '
        Me.colRepositoryType.Caption = "Tipo"
        Me.colRepositoryType.FieldName = "RepositoryType"
        Me.colRepositoryType.Visible = True
        Me.colRepositoryType.VisibleIndex = 3
        '
        'colBrand
        '
        Me.colBrand.Caption = "Marca"
        Me.colBrand.FieldName = "Brand"
        Me.colBrand.Visible = True
        Me.colBrand.VisibleIndex = 4
        '
        'colModel
        '
        Me.colModel.Caption = "Modelo"
        Me.colModel.FieldName = "Model"
        Me.colModel.Visible = True
        Me.colModel.VisibleIndex = 5
        '
        'colAccount
        '
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 6
        '
        'colDriver
        '
        Me.colDriver.Caption = "Motorista"
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Visible = True
        Me.colDriver.VisibleIndex = 7
        '
        'colStatus
        '
        Me.colStatus.Caption = "Situação"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 8
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Text = "Veículo#"
        Me.Label1.Name = "Label1"
        '
        'TxtRID
        '
        Me.TxtRID.Location = New System.Drawing.Point(125, 15)
        Me.TxtRID.Size = New System.Drawing.Size(100, 21)
        Me.TxtRID.ReadOnly = True
        Me.TxtRID.Name = "TxtRID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 45)
        Me.Label2.Text = "Identificação"
        Me.Label2.Name = "Label2"
        '
        'TxtVeiculo
        '
        Me.TxtVeiculo.Location = New System.Drawing.Point(125, 42)
        Me.TxtVeiculo.Size = New System.Drawing.Size(200, 21)
        Me.TxtVeiculo.MaxLength = 50
        Me.TxtVeiculo.Name = "TxtVeiculo"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 72)
        Me.Label3.Text = "Tipo"
        Me.Label3.Name = "Label3"
        '
        'CboTipo
        '
        Me.CboTipo.Location = New System.Drawing.Point(125, 69)
        Me.CboTipo.Size = New System.Drawing.Size(200, 21)
        Me.CboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipo.Name = "CboTipo"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 99)
        Me.Label4.Text = "Subtipo"
        Me.Label4.Name = "Label4"
        '
        'CboSubTipo
        '
        Me.CboSubTipo.Location = New System.Drawing.Point(125, 96)
        Me.CboSubTipo.Size = New System.Drawing.Size(200, 21)
        Me.CboSubTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSubTipo.Name = "CboSubTipo"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 126)
        Me.Label5.Text = "Conta"
        Me.Label5.Name = "Label5"
        '
        'CboConta
        '
        Me.CboConta.Location = New System.Drawing.Point(125, 123)
        Me.CboConta.Size = New System.Drawing.Size(200, 21)
        Me.CboConta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConta.Name = "CboConta"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 153)
        Me.Label6.Text = "Grupo"
        Me.Label6.Name = "Label6"
        '
        'CboGrupo
        '
        Me.CboGrupo.Location = New System.Drawing.Point(125, 150)
        Me.CboGrupo.Size = New System.Drawing.Size(200, 21)
        Me.CboGrupo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboGrupo.Name = "CboGrupo"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 180)
        Me.Label7.Text = "Placa"
        Me.Label7.Name = "Label7"
        '
        'TxtPlaca
        '
        Me.TxtPlaca.Location = New System.Drawing.Point(125, 177)
        Me.TxtPlaca.Size = New System.Drawing.Size(100, 21)
        Me.TxtPlaca.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPlaca.Name = "TxtPlaca"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 207)
        Me.Label8.Text = "Tipo de placa"
        Me.Label8.Name = "Label8"
        '
        'CboTipoPlaca
        '
        Me.CboTipoPlaca.Location = New System.Drawing.Point(125, 204)
        Me.CboTipoPlaca.Size = New System.Drawing.Size(200, 21)
        Me.CboTipoPlaca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipoPlaca.Name = "CboTipoPlaca"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 234)
        Me.Label9.Text = "Chassi"
        Me.Label9.Name = "Label9"
        '
        'TxtChassi
        '
        Me.TxtChassi.Location = New System.Drawing.Point(125, 231)
        Me.TxtChassi.Size = New System.Drawing.Size(200, 21)
        Me.TxtChassi.Name = "TxtChassi"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 261)
        Me.Label10.Text = "Número"
        Me.Label10.Name = "Label10"
        '
        'TxtNumero
        '
        Me.TxtNumero.Location = New System.Drawing.Point(125, 258)
        Me.TxtNumero.Size = New System.Drawing.Size(100, 21)
        Me.TxtNumero.Name = "TxtNumero"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(370, 18)
        Me.Label11.Text = "Marca"
        Me.Label11.Name = "Label11"
        '
        'CboMarca
        '
        Me.CboMarca.Location = New System.Drawing.Point(490, 15)
        Me.CboMarca.Size = New System.Drawing.Size(170, 21)
        Me.CboMarca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMarca.Name = "CboMarca"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(370, 45)
        Me.Label12.Text = "Modelo"
        Me.Label12.Name = "Label12"
        '
        'CboModelo
        '
        Me.CboModelo.Location = New System.Drawing.Point(490, 42)
        Me.CboModelo.Size = New System.Drawing.Size(170, 21)
        Me.CboModelo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboModelo.Name = "CboModelo"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(370, 72)
        Me.Label13.Text = "Ano de fabricação"
        Me.Label13.Name = "Label13"
        '
        'TxtAnoFab
        '
        Me.TxtAnoFab.Location = New System.Drawing.Point(490, 69)
        Me.TxtAnoFab.Size = New System.Drawing.Size(60, 21)
        Me.TxtAnoFab.MaxLength = 4
        Me.TxtAnoFab.Name = "TxtAnoFab"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(370, 99)
        Me.Label14.Text = "Ano do modelo"
        Me.Label14.Name = "Label14"
        '
        'TxtAnoModelo
        '
        Me.TxtAnoModelo.Location = New System.Drawing.Point(490, 96)
        Me.TxtAnoModelo.Size = New System.Drawing.Size(60, 21)
        Me.TxtAnoModelo.MaxLength = 4
        Me.TxtAnoModelo.Name = "TxtAnoModelo"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(370, 126)
        Me.Label15.Text = "Cor"
        Me.Label15.Name = "Label15"
        '
        'CboCor
        '
        Me.CboCor.Location = New System.Drawing.Point(490, 123)
        Me.CboCor.Size = New System.Drawing.Size(170, 21)
        Me.CboCor.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCor.Name = "CboCor"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(370, 153)
        Me.Label16.Text = "Combustível"
        Me.Label16.Name = "Label16"
        '
        'CboCombustivel
        '
        Me.CboCombustivel.Location = New System.Drawing.Point(490, 150)
        Me.CboCombustivel.Size = New System.Drawing.Size(170, 21)
        Me.CboCombustivel.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCombustivel.Name = "CboCombustivel"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(370, 180)
        Me.Label17.Text = "Situação"
        Me.Label17.Name = "Label17"
        '
        'CboSituacao
        '
        Me.CboSituacao.Location = New System.Drawing.Point(490, 177)
        Me.CboSituacao.Size = New System.Drawing.Size(170, 21)
        Me.CboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSituacao.Name = "CboSituacao"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(370, 207)
        Me.Label18.Text = "Motorista"
        Me.Label18.Name = "Label18"
        '
        'CboMotorista
        '
        Me.CboMotorista.Location = New System.Drawing.Point(490, 204)
        Me.CboMotorista.Size = New System.Drawing.Size(170, 21)
        Me.CboMotorista.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboMotorista.Name = "CboMotorista"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(370, 234)
        Me.Label19.Text = "País"
        Me.Label19.Name = "Label19"
        '
        'CboPais
        '
        Me.CboPais.Location = New System.Drawing.Point(490, 231)
        Me.CboPais.Size = New System.Drawing.Size(170, 21)
        Me.CboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPais.Name = "CboPais"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(370, 261)
        Me.Label20.Text = "Estado"
        Me.Label20.Name = "Label20"
        '
        'CboEstado
        '
        Me.CboEstado.Location = New System.Drawing.Point(490, 258)
        Me.CboEstado.Size = New System.Drawing.Size(170, 21)
        Me.CboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstado.Name = "CboEstado"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(370, 288)
        Me.Label21.Text = "Cidade"
        Me.Label21.Name = "Label21"
        '
        'CboCidade
        '
        Me.CboCidade.Location = New System.Drawing.Point(490, 285)
        Me.CboCidade.Size = New System.Drawing.Size(170, 21)
        Me.CboCidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCidade.Name = "CboCidade"
        '
        'BtnContas
        '
        Me.BtnContas.Location = New System.Drawing.Point(330, 123)
        Me.BtnContas.Size = New System.Drawing.Size(28, 21)
        Me.BtnContas.Text = "..."
        Me.BtnContas.Name = "BtnContas"
        '
        'BtnMarcas
        '
        Me.BtnMarcas.Location = New System.Drawing.Point(665, 15)
        Me.BtnMarcas.Size = New System.Drawing.Size(28, 21)
        Me.BtnMarcas.Text = "..."
        Me.BtnMarcas.Name = "BtnMarcas"
        '
        'BtnModelos
        '
        Me.BtnModelos.Location = New System.Drawing.Point(665, 42)
        Me.BtnModelos.Size = New System.Drawing.Size(28, 21)
        Me.BtnModelos.Text = "..."
        Me.BtnModelos.Name = "BtnModelos"
        '
        'BtnMotorista
        '
        Me.BtnMotorista.Location = New System.Drawing.Point(665, 204)
        Me.BtnMotorista.Size = New System.Drawing.Size(28, 21)
        Me.BtnMotorista.Text = "..."
        Me.BtnMotorista.Name = "BtnMotorista"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(15, 323)
        Me.Label22.Text = "Anotações"
        Me.Label22.Name = "Label22"
        '
        'TxtAnot
        '
        Me.TxtAnot.Location = New System.Drawing.Point(125, 320)
        Me.TxtAnot.Size = New System.Drawing.Size(610, 110)
        Me.TxtAnot.Multiline = True
        Me.TxtAnot.MaxLength = 250
        Me.TxtAnot.Name = "TxtAnot"
        '
        'FrmVeiculos
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "FrmVeiculos"
        Me.Text = "Veículos"
        CType(Me.GridVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewVehicles, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabRegistro.ResumeLayout(False)
        Me.TabLista.ResumeLayout(False)
        Me.XtraTabControl1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabLista As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabRegistro As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents LblBuscaPlaca As System.Windows.Forms.Label
    Friend WithEvents TxtBuscaPlaca As System.Windows.Forms.TextBox
    Friend WithEvents LblBuscaID As System.Windows.Forms.Label
    Friend WithEvents TxtBuscaID As System.Windows.Forms.TextBox
    Friend WithEvents LblBuscaConta As System.Windows.Forms.Label
    Friend WithEvents CboBuscaConta As System.Windows.Forms.ComboBox
    Friend WithEvents BtnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridVehicles As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewVehicles As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBrand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colModel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriver As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtRID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtVeiculo As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CboSubTipo As System.Windows.Forms.ComboBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CboConta As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CboGrupo As System.Windows.Forms.ComboBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtPlaca As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CboTipoPlaca As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtChassi As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TxtNumero As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CboMarca As System.Windows.Forms.ComboBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CboModelo As System.Windows.Forms.ComboBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtAnoFab As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtAnoModelo As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CboCor As System.Windows.Forms.ComboBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CboCombustivel As System.Windows.Forms.ComboBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents CboSituacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CboMotorista As System.Windows.Forms.ComboBox
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CboPais As System.Windows.Forms.ComboBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents CboCidade As System.Windows.Forms.ComboBox
    Friend WithEvents BtnContas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMarcas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnModelos As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnMotorista As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtAnot As System.Windows.Forms.TextBox
End Class
