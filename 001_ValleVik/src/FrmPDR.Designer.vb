<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPDR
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
        Me.tbbLocalizar = New System.Windows.Forms.ToolBarButton()
        Me.tbbTipos = New System.Windows.Forms.ToolBarButton()
        Me.LblBusca = New System.Windows.Forms.Label()
        Me.TxtBusca = New System.Windows.Forms.TextBox()
        Me.BtnBuscar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblTipoBusca = New System.Windows.Forms.Label()
        Me.CboTipoBusca = New System.Windows.Forms.ComboBox()
        Me.GridReferencias = New DevExpress.XtraGrid.GridControl()
        Me.ViewReferencias = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colReferenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.LblID = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.LblReferencia = New System.Windows.Forms.Label()
        Me.TxtReferencia = New System.Windows.Forms.TextBox()
        Me.LblTipo = New System.Windows.Forms.Label()
        Me.CboTipo = New System.Windows.Forms.ComboBox()
        Me.LblConta = New System.Windows.Forms.Label()
        Me.CboConta = New System.Windows.Forms.ComboBox()
        Me.LblRisco = New System.Windows.Forms.Label()
        Me.CboRisco = New System.Windows.Forms.ComboBox()
        Me.LblRua = New System.Windows.Forms.Label()
        Me.TxtRua = New System.Windows.Forms.TextBox()
        Me.LblNumero = New System.Windows.Forms.Label()
        Me.TxtNumero = New System.Windows.Forms.TextBox()
        Me.LblCEP = New System.Windows.Forms.Label()
        Me.TxtCEP = New System.Windows.Forms.TextBox()
        Me.LblBairro = New System.Windows.Forms.Label()
        Me.TxtBairro = New System.Windows.Forms.TextBox()
        Me.LblPais = New System.Windows.Forms.Label()
        Me.CboPais = New System.Windows.Forms.ComboBox()
        Me.LblEstado = New System.Windows.Forms.Label()
        Me.CboEstado = New System.Windows.Forms.ComboBox()
        Me.LblCidade = New System.Windows.Forms.Label()
        Me.CboCidade = New System.Windows.Forms.ComboBox()
        Me.LblTelefone = New System.Windows.Forms.Label()
        Me.TxtTelefone = New System.Windows.Forms.TextBox()
        Me.LblEMail = New System.Windows.Forms.Label()
        Me.TxtEMail = New System.Windows.Forms.TextBox()
        Me.LblArea = New System.Windows.Forms.Label()
        Me.RadCirculo = New System.Windows.Forms.RadioButton()
        Me.RadPoligono = New System.Windows.Forms.RadioButton()
        Me.LblLatitude = New System.Windows.Forms.Label()
        Me.TxtLatitude = New System.Windows.Forms.TextBox()
        Me.LblLongitude = New System.Windows.Forms.Label()
        Me.TxtLongitude = New System.Windows.Forms.TextBox()
        Me.LblRaio = New System.Windows.Forms.Label()
        Me.SpinRaio = New DevExpress.XtraEditors.SpinEdit()
        Me.LblPoligono = New System.Windows.Forms.Label()
        Me.TxtPoligono = New System.Windows.Forms.TextBox()
        Me.LblObs = New System.Windows.Forms.Label()
        Me.TxtObs = New System.Windows.Forms.TextBox()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.MapCtrl = New MapControl.MapControl()
        CType(Me.GridReferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewReferencias, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinRaio.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.XtraTabPage2.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolBar1
        '
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbLocalizar, Me.tbbTipos})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.Top
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
        '
        'tbbSair
        '
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'tbbNovo
        '
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        '
        'tbbGravar
        '
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Salvar"
        '
        'tbbExcluir
        '
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        '
        'tbbLocalizar
        '
        Me.tbbLocalizar.Name = "tbbLocalizar"
        Me.tbbLocalizar.Tag = "Localizar"
        Me.tbbLocalizar.Text = "Localizar Endereço"
        '
        'tbbTipos
        '
        Me.tbbTipos.Name = "tbbTipos"
        Me.tbbTipos.Tag = "Tipos"
        Me.tbbTipos.Text = "Tipos no Mapa"
        '
        'LblBusca
        '
        Me.LblBusca.AutoSize = True
        Me.LblBusca.Location = New System.Drawing.Point(8, 13)
        Me.LblBusca.Name = "LblBusca"
        Me.LblBusca.Text = "Nome"
        '
        'TxtBusca
        '
        Me.TxtBusca.Location = New System.Drawing.Point(60, 10)
        Me.TxtBusca.Name = "TxtBusca"
        Me.TxtBusca.Size = New System.Drawing.Size(220, 20)
        '
        'BtnBuscar
        '
        Me.BtnBuscar.Location = New System.Drawing.Point(288, 8)
        Me.BtnBuscar.Name = "BtnBuscar"
        Me.BtnBuscar.Size = New System.Drawing.Size(90, 23)
        Me.BtnBuscar.Text = "Buscar"
        '
        'LblTipoBusca
        '
        Me.LblTipoBusca.AutoSize = True
        Me.LblTipoBusca.Location = New System.Drawing.Point(8, 41)
        Me.LblTipoBusca.Name = "LblTipoBusca"
        Me.LblTipoBusca.Text = "Tipo"
        '
        'CboTipoBusca
        '
        Me.CboTipoBusca.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipoBusca.Location = New System.Drawing.Point(60, 38)
        Me.CboTipoBusca.Name = "CboTipoBusca"
        Me.CboTipoBusca.Size = New System.Drawing.Size(220, 21)
        '
        'GridReferencias
        '
        Me.GridReferencias.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridReferencias.Location = New System.Drawing.Point(8, 68)
        Me.GridReferencias.MainView = Me.ViewReferencias
        Me.GridReferencias.Name = "GridReferencias"
        Me.GridReferencias.Size = New System.Drawing.Size(370, 440)
        Me.GridReferencias.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewReferencias})
        '
        'ViewReferencias
        '
        Me.ViewReferencias.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colReferenceID, Me.colReference, Me.colType, Me.colCity, Me.colAccount})
        Me.ViewReferencias.GridControl = Me.GridReferencias
        Me.ViewReferencias.Name = "ViewReferencias"
        Me.ViewReferencias.OptionsBehavior.Editable = False
        Me.ViewReferencias.OptionsView.ColumnAutoWidth = False
        Me.ViewReferencias.OptionsView.ShowGroupPanel = False
        '
        'colReferenceID
        '
        Me.colReferenceID.Caption = "Ref#"
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.Visible = True
        Me.colReferenceID.VisibleIndex = 0
        Me.colReferenceID.Width = 50
        '
        'colReference
        '
        Me.colReference.Caption = "Referência"
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.Visible = True
        Me.colReference.VisibleIndex = 1
        Me.colReference.Width = 140
        '
        'colType
        '
        Me.colType.Caption = "Tipo"
        Me.colType.FieldName = "Type"
        Me.colType.Name = "colType"
        Me.colType.Visible = True
        Me.colType.VisibleIndex = 2
        Me.colType.Width = 90
        '
        'colCity
        '
        Me.colCity.Caption = "Cidade"
        Me.colCity.FieldName = "City"
        Me.colCity.Name = "colCity"
        Me.colCity.Visible = True
        Me.colCity.VisibleIndex = 3
        Me.colCity.Width = 90
        '
        'colAccount
        '
        Me.colAccount.Caption = "Conta"
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.Visible = True
        Me.colAccount.VisibleIndex = 4
        Me.colAccount.Width = 100
        '
        'LblID
        '
        Me.LblID.AutoSize = True
        Me.LblID.Location = New System.Drawing.Point(8, 13)
        Me.LblID.Name = "LblID"
        Me.LblID.Text = "Ref#"
        '
        'TxtID
        '
        Me.TxtID.Location = New System.Drawing.Point(100, 10)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.Size = New System.Drawing.Size(80, 20)
        Me.TxtID.ReadOnly = True
        '
        'LblReferencia
        '
        Me.LblReferencia.AutoSize = True
        Me.LblReferencia.Location = New System.Drawing.Point(8, 39)
        Me.LblReferencia.Name = "LblReferencia"
        Me.LblReferencia.Text = "Referência"
        '
        'TxtReferencia
        '
        Me.TxtReferencia.Location = New System.Drawing.Point(100, 36)
        Me.TxtReferencia.Name = "TxtReferencia"
        Me.TxtReferencia.Size = New System.Drawing.Size(280, 20)
        '
        'LblTipo
        '
        Me.LblTipo.AutoSize = True
        Me.LblTipo.Location = New System.Drawing.Point(8, 65)
        Me.LblTipo.Name = "LblTipo"
        Me.LblTipo.Text = "Tipo"
        '
        'CboTipo
        '
        Me.CboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipo.Location = New System.Drawing.Point(100, 62)
        Me.CboTipo.Name = "CboTipo"
        Me.CboTipo.Size = New System.Drawing.Size(280, 21)
        '
        'LblConta
        '
        Me.LblConta.AutoSize = True
        Me.LblConta.Location = New System.Drawing.Point(8, 91)
        Me.LblConta.Name = "LblConta"
        Me.LblConta.Text = "Conta"
        '
        'CboConta
        '
        Me.CboConta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConta.Location = New System.Drawing.Point(100, 88)
        Me.CboConta.Name = "CboConta"
        Me.CboConta.Size = New System.Drawing.Size(280, 21)
        '
        'LblRisco
        '
        Me.LblRisco.AutoSize = True
        Me.LblRisco.Location = New System.Drawing.Point(8, 117)
        Me.LblRisco.Name = "LblRisco"
        Me.LblRisco.Text = "Risco"
        '
        'CboRisco
        '
        Me.CboRisco.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboRisco.Location = New System.Drawing.Point(100, 114)
        Me.CboRisco.Name = "CboRisco"
        Me.CboRisco.Size = New System.Drawing.Size(280, 21)
        '
        'LblRua
        '
        Me.LblRua.AutoSize = True
        Me.LblRua.Location = New System.Drawing.Point(8, 143)
        Me.LblRua.Name = "LblRua"
        Me.LblRua.Text = "Endereço"
        '
        'TxtRua
        '
        Me.TxtRua.Location = New System.Drawing.Point(100, 140)
        Me.TxtRua.Name = "TxtRua"
        Me.TxtRua.Size = New System.Drawing.Size(280, 20)
        '
        'LblNumero
        '
        Me.LblNumero.AutoSize = True
        Me.LblNumero.Location = New System.Drawing.Point(8, 169)
        Me.LblNumero.Name = "LblNumero"
        Me.LblNumero.Text = "Número"
        '
        'TxtNumero
        '
        Me.TxtNumero.Location = New System.Drawing.Point(100, 166)
        Me.TxtNumero.Name = "TxtNumero"
        Me.TxtNumero.Size = New System.Drawing.Size(80, 20)
        '
        'LblCEP
        '
        Me.LblCEP.AutoSize = True
        Me.LblCEP.Location = New System.Drawing.Point(196, 169)
        Me.LblCEP.Name = "LblCEP"
        Me.LblCEP.Text = "CEP"
        '
        'TxtCEP
        '
        Me.TxtCEP.Location = New System.Drawing.Point(240, 166)
        Me.TxtCEP.Name = "TxtCEP"
        Me.TxtCEP.Size = New System.Drawing.Size(140, 20)
        '
        'LblBairro
        '
        Me.LblBairro.AutoSize = True
        Me.LblBairro.Location = New System.Drawing.Point(8, 195)
        Me.LblBairro.Name = "LblBairro"
        Me.LblBairro.Text = "Bairro"
        '
        'TxtBairro
        '
        Me.TxtBairro.Location = New System.Drawing.Point(100, 192)
        Me.TxtBairro.Name = "TxtBairro"
        Me.TxtBairro.Size = New System.Drawing.Size(280, 20)
        '
        'LblPais
        '
        Me.LblPais.AutoSize = True
        Me.LblPais.Location = New System.Drawing.Point(8, 221)
        Me.LblPais.Name = "LblPais"
        Me.LblPais.Text = "País"
        '
        'CboPais
        '
        Me.CboPais.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboPais.Location = New System.Drawing.Point(100, 218)
        Me.CboPais.Name = "CboPais"
        Me.CboPais.Size = New System.Drawing.Size(280, 21)
        '
        'LblEstado
        '
        Me.LblEstado.AutoSize = True
        Me.LblEstado.Location = New System.Drawing.Point(8, 247)
        Me.LblEstado.Name = "LblEstado"
        Me.LblEstado.Text = "Estado"
        '
        'CboEstado
        '
        Me.CboEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboEstado.Location = New System.Drawing.Point(100, 244)
        Me.CboEstado.Name = "CboEstado"
        Me.CboEstado.Size = New System.Drawing.Size(280, 21)
        '
        'LblCidade
        '
        Me.LblCidade.AutoSize = True
        Me.LblCidade.Location = New System.Drawing.Point(8, 273)
        Me.LblCidade.Name = "LblCidade"
        Me.LblCidade.Text = "Cidade"
        '
        'CboCidade
        '
        Me.CboCidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboCidade.Location = New System.Drawing.Point(100, 270)
        Me.CboCidade.Name = "CboCidade"
        Me.CboCidade.Size = New System.Drawing.Size(280, 21)
        '
        'LblTelefone
        '
        Me.LblTelefone.AutoSize = True
        Me.LblTelefone.Location = New System.Drawing.Point(8, 299)
        Me.LblTelefone.Name = "LblTelefone"
        Me.LblTelefone.Text = "Telefone"
        '
        'TxtTelefone
        '
        Me.TxtTelefone.Location = New System.Drawing.Point(100, 296)
        Me.TxtTelefone.Name = "TxtTelefone"
        Me.TxtTelefone.Size = New System.Drawing.Size(280, 20)
        '
        'LblEMail
        '
        Me.LblEMail.AutoSize = True
        Me.LblEMail.Location = New System.Drawing.Point(8, 325)
        Me.LblEMail.Name = "LblEMail"
        Me.LblEMail.Text = "E-mail"
        '
        'TxtEMail
        '
        Me.TxtEMail.Location = New System.Drawing.Point(100, 322)
        Me.TxtEMail.Name = "TxtEMail"
        Me.TxtEMail.Size = New System.Drawing.Size(280, 20)
        '
        'LblArea
        '
        Me.LblArea.AutoSize = True
        Me.LblArea.Location = New System.Drawing.Point(8, 351)
        Me.LblArea.Name = "LblArea"
        Me.LblArea.Text = "Área"
        '
        'RadCirculo
        '
        Me.RadCirculo.AutoSize = True
        Me.RadCirculo.Checked = True
        Me.RadCirculo.Location = New System.Drawing.Point(100, 348)
        Me.RadCirculo.Name = "RadCirculo"
        Me.RadCirculo.TabStop = True
        Me.RadCirculo.Text = "Círculo"
        '
        'RadPoligono
        '
        Me.RadPoligono.AutoSize = True
        Me.RadPoligono.Location = New System.Drawing.Point(190, 348)
        Me.RadPoligono.Name = "RadPoligono"
        Me.RadPoligono.Text = "Polígono"
        '
        'LblLatitude
        '
        Me.LblLatitude.AutoSize = True
        Me.LblLatitude.Location = New System.Drawing.Point(8, 377)
        Me.LblLatitude.Name = "LblLatitude"
        Me.LblLatitude.Text = "Latitude"
        '
        'TxtLatitude
        '
        Me.TxtLatitude.Location = New System.Drawing.Point(100, 374)
        Me.TxtLatitude.Name = "TxtLatitude"
        Me.TxtLatitude.Size = New System.Drawing.Size(100, 20)
        '
        'LblLongitude
        '
        Me.LblLongitude.AutoSize = True
        Me.LblLongitude.Location = New System.Drawing.Point(210, 377)
        Me.LblLongitude.Name = "LblLongitude"
        Me.LblLongitude.Text = "Longitude"
        '
        'TxtLongitude
        '
        Me.TxtLongitude.Location = New System.Drawing.Point(280, 374)
        Me.TxtLongitude.Name = "TxtLongitude"
        Me.TxtLongitude.Size = New System.Drawing.Size(100, 20)
        '
        'LblRaio
        '
        Me.LblRaio.AutoSize = True
        Me.LblRaio.Location = New System.Drawing.Point(8, 403)
        Me.LblRaio.Name = "LblRaio"
        Me.LblRaio.Text = "Raio (m)"
        '
        'SpinRaio
        '
        Me.SpinRaio.EditValue = 100
        Me.SpinRaio.Location = New System.Drawing.Point(100, 400)
        Me.SpinRaio.Name = "SpinRaio"
        Me.SpinRaio.Properties.MaxValue = New Decimal(New Integer() {100000, 0, 0, 0})
        Me.SpinRaio.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinRaio.Size = New System.Drawing.Size(80, 20)
        '
        'LblPoligono
        '
        Me.LblPoligono.AutoSize = True
        Me.LblPoligono.Location = New System.Drawing.Point(8, 429)
        Me.LblPoligono.Name = "LblPoligono"
        Me.LblPoligono.Text = "Polígono"
        '
        'TxtPoligono
        '
        Me.TxtPoligono.Location = New System.Drawing.Point(100, 426)
        Me.TxtPoligono.Name = "TxtPoligono"
        Me.TxtPoligono.Size = New System.Drawing.Size(280, 20)
        '
        'LblObs
        '
        Me.LblObs.AutoSize = True
        Me.LblObs.Location = New System.Drawing.Point(8, 455)
        Me.LblObs.Name = "LblObs"
        Me.LblObs.Text = "Observação"
        '
        'TxtObs
        '
        Me.TxtObs.Location = New System.Drawing.Point(100, 452)
        Me.TxtObs.Name = "TxtObs"
        Me.TxtObs.Size = New System.Drawing.Size(280, 50)
        Me.TxtObs.Multiline = True
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblBusca, Me.TxtBusca, Me.BtnBuscar, Me.LblTipoBusca, Me.CboTipoBusca, Me.GridReferencias})
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Text = "Lista"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.AddRange(New System.Windows.Forms.Control() {Me.LblID, Me.TxtID, Me.LblReferencia, Me.TxtReferencia, Me.LblTipo, Me.CboTipo, Me.LblConta, Me.CboConta, Me.LblRisco, Me.CboRisco, Me.LblRua, Me.TxtRua, Me.LblNumero, Me.TxtNumero, Me.LblCEP, Me.TxtCEP, Me.LblBairro, Me.TxtBairro, Me.LblPais, Me.CboPais, Me.LblEstado, Me.CboEstado, Me.LblCidade, Me.CboCidade, Me.LblTelefone, Me.TxtTelefone, Me.LblEMail, Me.TxtEMail, Me.LblArea, Me.RadCirculo, Me.RadPoligono, Me.LblLatitude, Me.TxtLatitude, Me.LblLongitude, Me.TxtLongitude, Me.LblRaio, Me.SpinRaio, Me.LblPoligono, Me.TxtPoligono, Me.LblObs, Me.TxtObs})
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Text = "Cadastro"
        '
        'XtraTabControl1
        '
        Me.XtraTabControl1.Dock = System.Windows.Forms.DockStyle.Left
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.Size = New System.Drawing.Size(396, 540)
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        '
        'FrmPDR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(984, 580)
        Me.Controls.Add(Me.MapCtrl)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmPDR"
        CType(Me.GridReferencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewReferencias, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinRaio.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents tbbLocalizar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbTipos As System.Windows.Forms.ToolBarButton
    Friend WithEvents LblBusca As System.Windows.Forms.Label
    Friend WithEvents TxtBusca As System.Windows.Forms.TextBox
    Friend WithEvents BtnBuscar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblTipoBusca As System.Windows.Forms.Label
    Friend WithEvents CboTipoBusca As System.Windows.Forms.ComboBox
    Friend WithEvents GridReferencias As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewReferencias As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colReferenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LblID As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents LblReferencia As System.Windows.Forms.Label
    Friend WithEvents TxtReferencia As System.Windows.Forms.TextBox
    Friend WithEvents LblTipo As System.Windows.Forms.Label
    Friend WithEvents CboTipo As System.Windows.Forms.ComboBox
    Friend WithEvents LblConta As System.Windows.Forms.Label
    Friend WithEvents CboConta As System.Windows.Forms.ComboBox
    Friend WithEvents LblRisco As System.Windows.Forms.Label
    Friend WithEvents CboRisco As System.Windows.Forms.ComboBox
    Friend WithEvents LblRua As System.Windows.Forms.Label
    Friend WithEvents TxtRua As System.Windows.Forms.TextBox
    Friend WithEvents LblNumero As System.Windows.Forms.Label
    Friend WithEvents TxtNumero As System.Windows.Forms.TextBox
    Friend WithEvents LblCEP As System.Windows.Forms.Label
    Friend WithEvents TxtCEP As System.Windows.Forms.TextBox
    Friend WithEvents LblBairro As System.Windows.Forms.Label
    Friend WithEvents TxtBairro As System.Windows.Forms.TextBox
    Friend WithEvents LblPais As System.Windows.Forms.Label
    Friend WithEvents CboPais As System.Windows.Forms.ComboBox
    Friend WithEvents LblEstado As System.Windows.Forms.Label
    Friend WithEvents CboEstado As System.Windows.Forms.ComboBox
    Friend WithEvents LblCidade As System.Windows.Forms.Label
    Friend WithEvents CboCidade As System.Windows.Forms.ComboBox
    Friend WithEvents LblTelefone As System.Windows.Forms.Label
    Friend WithEvents TxtTelefone As System.Windows.Forms.TextBox
    Friend WithEvents LblEMail As System.Windows.Forms.Label
    Friend WithEvents TxtEMail As System.Windows.Forms.TextBox
    Friend WithEvents LblArea As System.Windows.Forms.Label
    Friend WithEvents RadCirculo As System.Windows.Forms.RadioButton
    Friend WithEvents RadPoligono As System.Windows.Forms.RadioButton
    Friend WithEvents LblLatitude As System.Windows.Forms.Label
    Friend WithEvents TxtLatitude As System.Windows.Forms.TextBox
    Friend WithEvents LblLongitude As System.Windows.Forms.Label
    Friend WithEvents TxtLongitude As System.Windows.Forms.TextBox
    Friend WithEvents LblRaio As System.Windows.Forms.Label
    Friend WithEvents SpinRaio As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents LblPoligono As System.Windows.Forms.Label
    Friend WithEvents TxtPoligono As System.Windows.Forms.TextBox
    Friend WithEvents LblObs As System.Windows.Forms.Label
    Friend WithEvents TxtObs As System.Windows.Forms.TextBox
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents MapCtrl As MapControl.MapControl
End Class
