<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMotoristas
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
        Me.LblBusca = New System.Windows.Forms.Label()
        Me.TxtBusca = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridDrivers = New DevExpress.XtraGrid.GridControl()
        Me.ViewDrivers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDriverID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPhone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverLicense1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCategory = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtMotorista = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtEndereco = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.TxtBairro = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtCEP = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtFone = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtEMail = New System.Windows.Forms.TextBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CboPais = New System.Windows.Forms.ComboBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CboEstado = New System.Windows.Forms.ComboBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CboCidade = New System.Windows.Forms.ComboBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtIdent1 = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtIdent2 = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.TxtIdent3 = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtCNH1 = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtCNH2 = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.TxtCategoria = New System.Windows.Forms.TextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.DateValidade = New DevExpress.XtraEditors.DateEdit()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.DateNascimento = New DevExpress.XtraEditors.DateEdit()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.TxtIButton = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.CboSituacao = New System.Windows.Forms.ComboBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtAnot = New System.Windows.Forms.TextBox()
        CType(Me.GridDrivers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewDrivers, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.TabLista.Controls.Add(Me.LblBusca)
        Me.TabLista.Controls.Add(Me.TxtBusca)
        Me.TabLista.Controls.Add(Me.BtnBuscar)
        Me.TabLista.Controls.Add(Me.BtnListar)
        Me.TabLista.Controls.Add(Me.GridDrivers)
        Me.TabLista.Name = "TabLista"
        '
        'TabRegistro
        '
        Me.TabRegistro.Text = "  Registro  "
        Me.TabRegistro.Controls.Add(Me.Label1)
        Me.TabRegistro.Controls.Add(Me.TxtID)
        Me.TabRegistro.Controls.Add(Me.Label2)
        Me.TabRegistro.Controls.Add(Me.TxtMotorista)
        Me.TabRegistro.Controls.Add(Me.Label3)
        Me.TabRegistro.Controls.Add(Me.TxtEndereco)
        Me.TabRegistro.Controls.Add(Me.Label4)
        Me.TabRegistro.Controls.Add(Me.TxtBairro)
        Me.TabRegistro.Controls.Add(Me.Label5)
        Me.TabRegistro.Controls.Add(Me.TxtCEP)
        Me.TabRegistro.Controls.Add(Me.Label6)
        Me.TabRegistro.Controls.Add(Me.TxtFone)
        Me.TabRegistro.Controls.Add(Me.Label7)
        Me.TabRegistro.Controls.Add(Me.TxtEMail)
        Me.TabRegistro.Controls.Add(Me.Label8)
        Me.TabRegistro.Controls.Add(Me.CboPais)
        Me.TabRegistro.Controls.Add(Me.Label9)
        Me.TabRegistro.Controls.Add(Me.CboEstado)
        Me.TabRegistro.Controls.Add(Me.Label10)
        Me.TabRegistro.Controls.Add(Me.CboCidade)
        Me.TabRegistro.Controls.Add(Me.Label11)
        Me.TabRegistro.Controls.Add(Me.TxtIdent1)
        Me.TabRegistro.Controls.Add(Me.Label12)
        Me.TabRegistro.Controls.Add(Me.TxtIdent2)
        Me.TabRegistro.Controls.Add(Me.Label13)
        Me.TabRegistro.Controls.Add(Me.TxtIdent3)
        Me.TabRegistro.Controls.Add(Me.Label14)
        Me.TabRegistro.Controls.Add(Me.TxtCNH1)
        Me.TabRegistro.Controls.Add(Me.Label15)
        Me.TabRegistro.Controls.Add(Me.TxtCNH2)
        Me.TabRegistro.Controls.Add(Me.Label16)
        Me.TabRegistro.Controls.Add(Me.TxtCategoria)
        Me.TabRegistro.Controls.Add(Me.Label17)
        Me.TabRegistro.Controls.Add(Me.DateValidade)
        Me.TabRegistro.Controls.Add(Me.Label18)
        Me.TabRegistro.Controls.Add(Me.DateNascimento)
        Me.TabRegistro.Controls.Add(Me.Label19)
        Me.TabRegistro.Controls.Add(Me.TxtIButton)
        Me.TabRegistro.Controls.Add(Me.Label20)
        Me.TabRegistro.Controls.Add(Me.CboSituacao)
        Me.TabRegistro.Controls.Add(Me.Label21)
        Me.TabRegistro.Controls.Add(Me.TxtAnot)
        Me.TabRegistro.Name = "TabRegistro"
        '
        'LblBusca
        '
        Me.LblBusca.AutoSize = True
        Me.LblBusca.Location = New System.Drawing.Point(10, 15)
        Me.LblBusca.Text = "Nome"
        Me.LblBusca.Name = "LblBusca"
        '
        'TxtBusca
        '
        Me.TxtBusca.Location = New System.Drawing.Point(60, 12)
        Me.TxtBusca.Size = New System.Drawing.Size(220, 21)
        Me.TxtBusca.Name = "TxtBusca"
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Location = New System.Drawing.Point(290, 10)
        Me.BtnBuscar.Size = New System.Drawing.Size(75, 23)
        Me.BtnBuscar.Text = "Buscar"
        Me.BtnBuscar.Name = "BtnBuscar"
        '
        'BtnListar
        '
        Me.BtnListar.Location = New System.Drawing.Point(370, 10)
        Me.BtnListar.Size = New System.Drawing.Size(75, 23)
        Me.BtnListar.Text = "Listar"
        Me.BtnListar.Name = "BtnListar"
        '
        'GridDrivers
        '
        Me.GridDrivers.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left) Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridDrivers.Location = New System.Drawing.Point(10, 42)
        Me.GridDrivers.Size = New System.Drawing.Size(735, 420)
        Me.GridDrivers.MainView = Me.ViewDrivers
        Me.GridDrivers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewDrivers})
        Me.GridDrivers.Name = "GridDrivers"
        '
        'ViewDrivers
        '
        Me.ViewDrivers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDriverID, Me.colDriver, Me.colPhone, Me.colDriverLicense1, Me.colCategory, Me.colStatus, Me.colCity})
        Me.ViewDrivers.GridControl = Me.GridDrivers
        Me.ViewDrivers.OptionsBehavior.Editable = False
        Me.ViewDrivers.OptionsView.ShowGroupPanel = False
        '
        'colDriverID
        '
        Me.colDriverID.Caption = "Motorista#"
        Me.colDriverID.FieldName = "DriverID"
        Me.colDriverID.Visible = True
        Me.colDriverID.VisibleIndex = 0
        Me.colDriverID.Width = 70
        '
        'colDriver
        '
        Me.colDriver.Caption = "Motorista"
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Visible = True
        Me.colDriver.VisibleIndex = 1
        Me.colDriver.Width = 200
        '
        'colPhone
        '
        Me.colPhone.Caption = "Telefone"
        Me.colPhone.FieldName = "Phone"
        Me.colPhone.Visible = True
        Me.colPhone.VisibleIndex = 2
        '
        'colDriverLicense1
        '
        Me.colDriverLicense1.Caption = "CNH"
        Me.colDriverLicense1.FieldName = "DriverLicense1"
        Me.colDriverLicense1.Visible = True
        Me.colDriverLicense1.VisibleIndex = 3
        '
        'colCategory
        '
        Me.colCategory.Caption = "Categoria"
        Me.colCategory.FieldName = "Category"
        Me.colCategory.Visible = True
        Me.colCategory.VisibleIndex = 4
        Me.colCategory.Width = 60
        '
        'colStatus
        '
        Me.colStatus.Caption = "Situação"
        Me.colStatus.FieldName = "Status"
        Me.colStatus.Visible = True
        Me.colStatus.VisibleIndex = 5
        '
        'colCity
        '
        Me.colCity.Caption = "Cidade"
        Me.colCity.FieldName = "City"
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Text = "ID"
        Me.Label1.Name = "Label1"
        '
        'TxtID
        '
        Me.TxtID.Location = New System.Drawing.Point(125, 15)
        Me.TxtID.Size = New System.Drawing.Size(100, 21)
        Me.TxtID.ReadOnly = True
        Me.TxtID.Name = "TxtID"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(15, 45)
        Me.Label2.Text = "Motorista"
        Me.Label2.Name = "Label2"
        '
        'TxtMotorista
        '
        Me.TxtMotorista.Location = New System.Drawing.Point(125, 42)
        Me.TxtMotorista.Size = New System.Drawing.Size(240, 21)
        Me.TxtMotorista.MaxLength = 50
        Me.TxtMotorista.Name = "TxtMotorista"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(15, 72)
        Me.Label3.Text = "Endereço"
        Me.Label3.Name = "Label3"
        '
        'TxtEndereco
        '
        Me.TxtEndereco.Location = New System.Drawing.Point(125, 69)
        Me.TxtEndereco.Size = New System.Drawing.Size(240, 21)
        Me.TxtEndereco.Name = "TxtEndereco"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(15, 99)
        Me.Label4.Text = "Bairro"
        Me.Label4.Name = "Label4"
        '
        'TxtBairro
        '
        Me.TxtBairro.Location = New System.Drawing.Point(125, 96)
        Me.TxtBairro.Size = New System.Drawing.Size(240, 21)
        Me.TxtBairro.Name = "TxtBairro"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(15, 126)
        Me.Label5.Text = "CEP"
        Me.Label5.Name = "Label5"
        '
        'TxtCEP
        '
        Me.TxtCEP.Location = New System.Drawing.Point(125, 123)
        Me.TxtCEP.Size = New System.Drawing.Size(100, 21)
        Me.TxtCEP.Name = "TxtCEP"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(15, 153)
        Me.Label6.Text = "Telefone"
        Me.Label6.Name = "Label6"
        '
        'TxtFone
        '
        Me.TxtFone.Location = New System.Drawing.Point(125, 150)
        Me.TxtFone.Size = New System.Drawing.Size(160, 21)
        Me.TxtFone.Name = "TxtFone"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(15, 180)
        Me.Label7.Text = "E-mail"
        Me.Label7.Name = "Label7"
        '
        'TxtEMail
        '
        Me.TxtEMail.Location = New System.Drawing.Point(125, 177)
        Me.TxtEMail.Size = New System.Drawing.Size(240, 21)
        Me.TxtEMail.Name = "TxtEMail"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(15, 207)
        Me.Label8.Text = "País"
        Me.Label8.Name = "Label8"
        '
        'CboPais
        '
        Me.CboPais.Location = New System.Drawing.Point(125, 204)
        Me.CboPais.Size = New System.Drawing.Size(240, 21)
        Me.CboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPais.Name = "CboPais"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(15, 234)
        Me.Label9.Text = "Estado"
        Me.Label9.Name = "Label9"
        '
        'CboEstado
        '
        Me.CboEstado.Location = New System.Drawing.Point(125, 231)
        Me.CboEstado.Size = New System.Drawing.Size(240, 21)
        Me.CboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstado.Name = "CboEstado"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(15, 261)
        Me.Label10.Text = "Cidade"
        Me.Label10.Name = "Label10"
        '
        'CboCidade
        '
        Me.CboCidade.Location = New System.Drawing.Point(125, 258)
        Me.CboCidade.Size = New System.Drawing.Size(240, 21)
        Me.CboCidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCidade.Name = "CboCidade"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(385, 18)
        Me.Label11.Text = "Identidade"
        Me.Label11.Name = "Label11"
        '
        'TxtIdent1
        '
        Me.TxtIdent1.Location = New System.Drawing.Point(505, 15)
        Me.TxtIdent1.Size = New System.Drawing.Size(160, 21)
        Me.TxtIdent1.Name = "TxtIdent1"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(385, 45)
        Me.Label12.Text = "CPF"
        Me.Label12.Name = "Label12"
        '
        'TxtIdent2
        '
        Me.TxtIdent2.Location = New System.Drawing.Point(505, 42)
        Me.TxtIdent2.Size = New System.Drawing.Size(160, 21)
        Me.TxtIdent2.Name = "TxtIdent2"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(385, 72)
        Me.Label13.Text = "Outro documento"
        Me.Label13.Name = "Label13"
        '
        'TxtIdent3
        '
        Me.TxtIdent3.Location = New System.Drawing.Point(505, 69)
        Me.TxtIdent3.Size = New System.Drawing.Size(160, 21)
        Me.TxtIdent3.Name = "TxtIdent3"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(385, 99)
        Me.Label14.Text = "CNH"
        Me.Label14.Name = "Label14"
        '
        'TxtCNH1
        '
        Me.TxtCNH1.Location = New System.Drawing.Point(505, 96)
        Me.TxtCNH1.Size = New System.Drawing.Size(160, 21)
        Me.TxtCNH1.Name = "TxtCNH1"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(385, 126)
        Me.Label15.Text = "CNH (registro)"
        Me.Label15.Name = "Label15"
        '
        'TxtCNH2
        '
        Me.TxtCNH2.Location = New System.Drawing.Point(505, 123)
        Me.TxtCNH2.Size = New System.Drawing.Size(160, 21)
        Me.TxtCNH2.Name = "TxtCNH2"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(385, 153)
        Me.Label16.Text = "Categoria"
        Me.Label16.Name = "Label16"
        '
        'TxtCategoria
        '
        Me.TxtCategoria.Location = New System.Drawing.Point(505, 150)
        Me.TxtCategoria.Size = New System.Drawing.Size(60, 21)
        Me.TxtCategoria.Name = "TxtCategoria"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(385, 180)
        Me.Label17.Text = "Validade da CNH"
        Me.Label17.Name = "Label17"
        '
        'DateValidade
        '
        Me.DateValidade.Location = New System.Drawing.Point(505, 177)
        Me.DateValidade.Size = New System.Drawing.Size(120, 21)
        Me.DateValidade.Name = "DateValidade"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(385, 207)
        Me.Label18.Text = "Nascimento"
        Me.Label18.Name = "Label18"
        '
        'DateNascimento
        '
        Me.DateNascimento.Location = New System.Drawing.Point(505, 204)
        Me.DateNascimento.Size = New System.Drawing.Size(120, 21)
        Me.DateNascimento.Name = "DateNascimento"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(385, 234)
        Me.Label19.Text = "iButton"
        Me.Label19.Name = "Label19"
        '
        'TxtIButton
        '
        Me.TxtIButton.Location = New System.Drawing.Point(505, 231)
        Me.TxtIButton.Size = New System.Drawing.Size(160, 21)
        Me.TxtIButton.Name = "TxtIButton"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(385, 261)
        Me.Label20.Text = "Situação"
        Me.Label20.Name = "Label20"
        '
        'CboSituacao
        '
        Me.CboSituacao.Location = New System.Drawing.Point(505, 258)
        Me.CboSituacao.Size = New System.Drawing.Size(160, 21)
        Me.CboSituacao.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSituacao.Name = "CboSituacao"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(15, 293)
        Me.Label21.Text = "Anotações"
        Me.Label21.Name = "Label21"
        '
        'TxtAnot
        '
        Me.TxtAnot.Location = New System.Drawing.Point(125, 290)
        Me.TxtAnot.Size = New System.Drawing.Size(610, 120)
        Me.TxtAnot.Multiline = True
        Me.TxtAnot.MaxLength = 250
        Me.TxtAnot.Name = "TxtAnot"
        '
        'FrmMotoristas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Name = "FrmMotoristas"
        Me.Text = "Motoristas"
        CType(Me.GridDrivers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewDrivers, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents LblBusca As System.Windows.Forms.Label
    Friend WithEvents TxtBusca As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridDrivers As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewDrivers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colDriverID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriver As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriverLicense1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCategory As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtMotorista As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TxtBairro As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtCEP As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtFone As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtEMail As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CboPais As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CboCidade As System.Windows.Forms.ComboBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TxtIdent1 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TxtIdent2 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TxtIdent3 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtCNH1 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TxtCNH2 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TxtCategoria As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents DateValidade As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents DateNascimento As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TxtIButton As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents CboSituacao As System.Windows.Forms.ComboBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TxtAnot As System.Windows.Forms.TextBox
End Class
