<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmCercas
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmCercas))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.SystemFencesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemRuleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.UnitsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SystemFencesAttributionsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ToolTipCtrl = New System.Windows.Forms.ToolTip(Me.components)
        Me.BtnAtualizarCerca = New System.Windows.Forms.Button()
        Me.BtnAtualizarAtribuicoes = New System.Windows.Forms.Button()
        Me.BtnAtualizarUnidades = New System.Windows.Forms.Button()
        Me.GridCtrlCercas = New DevExpress.XtraGrid.GridControl()
        Me.GridViewCercas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCFenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCFence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ToolBar = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.XtraTabCtrl = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnNewAccount = New System.Windows.Forms.Button()
        Me.CboConta = New System.Windows.Forms.ComboBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.RadGerenciado = New System.Windows.Forms.RadioButton()
        Me.RadNormal = New System.Windows.Forms.RadioButton()
        Me.RadAlerta = New System.Windows.Forms.RadioButton()
        Me.TxtCerca = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RadFora = New System.Windows.Forms.RadioButton()
        Me.RadDentro = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtPdrID = New System.Windows.Forms.TextBox()
        Me.TxtCercaID = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.DtpHorarioFim = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.ChkSeg = New System.Windows.Forms.CheckBox()
        Me.BtnDelEMail = New System.Windows.Forms.Button()
        Me.ChkTer = New System.Windows.Forms.CheckBox()
        Me.BtnAddEMail = New System.Windows.Forms.Button()
        Me.ChkQua = New System.Windows.Forms.CheckBox()
        Me.LstEMails = New System.Windows.Forms.ListBox()
        Me.ChkQui = New System.Windows.Forms.CheckBox()
        Me.TxtEMail = New System.Windows.Forms.TextBox()
        Me.ChkSex = New System.Windows.Forms.CheckBox()
        Me.MapCtrl = New MapControl.MapControl()
        Me.ChkSab = New System.Windows.Forms.CheckBox()
        Me.BtnPDR = New System.Windows.Forms.Button()
        Me.ChkDom = New System.Windows.Forms.CheckBox()
        Me.TxtPDR = New System.Windows.Forms.TextBox()
        Me.ChkEvento = New System.Windows.Forms.CheckBox()
        Me.DtpHorarioIni = New System.Windows.Forms.DateTimePicker()
        Me.ChkEMail = New System.Windows.Forms.CheckBox()
        Me.ChkTolerancia = New System.Windows.Forms.CheckBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.NudTolerancia = New System.Windows.Forms.NumericUpDown()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.BtnAtribuir = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCtrlRep = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRep = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colURepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colURepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.GridCtrlAtrib = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAtrib = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAFenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAFence = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.RadHoraQualquer = New System.Windows.Forms.RadioButton()
        Me.RadHoraApenas = New System.Windows.Forms.RadioButton()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.RadDiaQualquer = New System.Windows.Forms.RadioButton()
        Me.RadDiaApenas = New System.Windows.Forms.RadioButton()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemFencesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemRuleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SystemFencesAttributionsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlCercas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCercas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabCtrl, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabCtrl.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NudTolerancia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabPage2.SuspendLayout()
        CType(Me.GridCtrlRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel4.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Exibir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(2, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(4, "Excluir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(5, "Imprimir24x24.ico")
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'SystemFencesBindingSource
        '
        Me.SystemFencesBindingSource.DataMember = "SystemFences"
        Me.SystemFencesBindingSource.DataSource = Me.DSHelios
        '
        'SystemRuleBindingSource
        '
        Me.SystemRuleBindingSource.DataMember = "SystemRule"
        Me.SystemRuleBindingSource.DataSource = Me.DSHelios
        '
        'UnitsListBindingSource
        '
        Me.UnitsListBindingSource.DataMember = "UnitsList"
        Me.UnitsListBindingSource.DataSource = Me.DSHelios
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'SystemFencesAttributionsBindingSource
        '
        Me.SystemFencesAttributionsBindingSource.DataMember = "SystemFencesAttributions"
        Me.SystemFencesAttributionsBindingSource.DataSource = Me.DSHelios
        '
        'BtnAtualizarCerca
        '
        Me.BtnAtualizarCerca.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAtualizarCerca.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAtualizarCerca.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAtualizarCerca.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAtualizarCerca.Image = Global.ValleVik.My.Resources.Resources.Abaixo
        Me.BtnAtualizarCerca.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnAtualizarCerca.Location = New System.Drawing.Point(264, 78)
        Me.BtnAtualizarCerca.Name = "BtnAtualizarCerca"
        Me.BtnAtualizarCerca.Size = New System.Drawing.Size(27, 24)
        Me.BtnAtualizarCerca.TabIndex = 186
        Me.ToolTipCtrl.SetToolTip(Me.BtnAtualizarCerca, "Atualizar")
        Me.BtnAtualizarCerca.UseVisualStyleBackColor = True
        '
        'BtnAtualizarAtribuicoes
        '
        Me.BtnAtualizarAtribuicoes.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnAtualizarAtribuicoes.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAtualizarAtribuicoes.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAtualizarAtribuicoes.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAtualizarAtribuicoes.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAtualizarAtribuicoes.Image = Global.ValleVik.My.Resources.Resources.Abaixo
        Me.BtnAtualizarAtribuicoes.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnAtualizarAtribuicoes.Location = New System.Drawing.Point(933, 25)
        Me.BtnAtualizarAtribuicoes.Name = "BtnAtualizarAtribuicoes"
        Me.BtnAtualizarAtribuicoes.Size = New System.Drawing.Size(27, 24)
        Me.BtnAtualizarAtribuicoes.TabIndex = 110
        Me.ToolTipCtrl.SetToolTip(Me.BtnAtualizarAtribuicoes, "Atualizar")
        Me.BtnAtualizarAtribuicoes.UseVisualStyleBackColor = True
        '
        'BtnAtualizarUnidades
        '
        Me.BtnAtualizarUnidades.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAtualizarUnidades.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAtualizarUnidades.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAtualizarUnidades.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAtualizarUnidades.Image = Global.ValleVik.My.Resources.Resources.Abaixo
        Me.BtnAtualizarUnidades.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnAtualizarUnidades.Location = New System.Drawing.Point(523, 25)
        Me.BtnAtualizarUnidades.Name = "BtnAtualizarUnidades"
        Me.BtnAtualizarUnidades.Size = New System.Drawing.Size(27, 24)
        Me.BtnAtualizarUnidades.TabIndex = 109
        Me.ToolTipCtrl.SetToolTip(Me.BtnAtualizarUnidades, "Atualizar")
        Me.BtnAtualizarUnidades.UseVisualStyleBackColor = True
        '
        'GridCtrlCercas
        '
        Me.GridCtrlCercas.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlCercas.DataSource = Me.SystemFencesBindingSource
        Me.GridCtrlCercas.Location = New System.Drawing.Point(31, 108)
        Me.GridCtrlCercas.MainView = Me.GridViewCercas
        Me.GridCtrlCercas.Name = "GridCtrlCercas"
        Me.GridCtrlCercas.Size = New System.Drawing.Size(259, 585)
        Me.GridCtrlCercas.TabIndex = 185
        Me.GridCtrlCercas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCercas})
        '
        'GridViewCercas
        '
        Me.GridViewCercas.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.GridViewCercas.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewCercas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewCercas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewCercas.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewCercas.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewCercas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewCercas.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewCercas.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridViewCercas.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewCercas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewCercas.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewCercas.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewCercas.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewCercas.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewCercas.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewCercas.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewCercas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCFenceID, Me.colCFence, Me.colCAccountID, Me.colCAccount})
        Me.GridViewCercas.GridControl = Me.GridCtrlCercas
        Me.GridViewCercas.GroupPanelText = "Cercas Cadastradas"
        Me.GridViewCercas.Name = "GridViewCercas"
        Me.GridViewCercas.OptionsBehavior.Editable = False
        Me.GridViewCercas.OptionsView.ShowAutoFilterRow = True
        Me.GridViewCercas.OptionsView.ShowFooter = True
        Me.GridViewCercas.OptionsView.ShowGroupPanel = False
        '
        'colCFenceID
        '
        Me.colCFenceID.Caption = "Cerca#"
        Me.colCFenceID.FieldName = "FenceID"
        Me.colCFenceID.Name = "colCFenceID"
        '
        'colCFence
        '
        Me.colCFence.Caption = "Cerca"
        Me.colCFence.FieldName = "Fence"
        Me.colCFence.Name = "colCFence"
        Me.colCFence.Visible = True
        Me.colCFence.VisibleIndex = 0
        '
        'colCAccountID
        '
        Me.colCAccountID.Caption = "Conta#"
        Me.colCAccountID.FieldName = "AccountID"
        Me.colCAccountID.Name = "colCAccountID"
        '
        'colCAccount
        '
        Me.colCAccount.Caption = "Conta"
        Me.colCAccount.FieldName = "Account"
        Me.colCAccount.Name = "colCAccount"
        Me.colCAccount.Visible = True
        Me.colCAccount.VisibleIndex = 1
        '
        'ToolBar
        '
        Me.ToolBar.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir})
        Me.ToolBar.Divider = False
        Me.ToolBar.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar.DropDownArrows = True
        Me.ToolBar.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ToolBar.ImageList = Me.ImageListToolBar
        Me.ToolBar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolBar.Location = New System.Drawing.Point(696, 12)
        Me.ToolBar.Name = "ToolBar"
        Me.ToolBar.ShowToolTips = True
        Me.ToolBar.Size = New System.Drawing.Size(300, 34)
        Me.ToolBar.TabIndex = 184
        Me.ToolBar.TabStop = True
        Me.ToolBar.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar.Wrappable = False
        '
        'tbbSair
        '
        Me.tbbSair.ImageIndex = 0
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        Me.tbbSair.Text = "Sair"
        '
        'tbbNovo
        '
        Me.tbbNovo.ImageIndex = 2
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        '
        'tbbGravar
        '
        Me.tbbGravar.ImageIndex = 3
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Salvar"
        '
        'tbbExcluir
        '
        Me.tbbExcluir.ImageIndex = 4
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        '
        'XtraTabCtrl
        '
        Me.XtraTabCtrl.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.XtraTabCtrl.Location = New System.Drawing.Point(12, 30)
        Me.XtraTabCtrl.Name = "XtraTabCtrl"
        Me.XtraTabCtrl.SelectedTabPage = Me.XtraTabPage1
        Me.XtraTabCtrl.Size = New System.Drawing.Size(984, 687)
        Me.XtraTabCtrl.TabIndex = 187
        Me.XtraTabCtrl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Panel4)
        Me.XtraTabPage1.Controls.Add(Me.Panel3)
        Me.XtraTabPage1.Controls.Add(Me.BtnNewAccount)
        Me.XtraTabPage1.Controls.Add(Me.CboConta)
        Me.XtraTabPage1.Controls.Add(Me.Label15)
        Me.XtraTabPage1.Controls.Add(Me.Label12)
        Me.XtraTabPage1.Controls.Add(Me.Label2)
        Me.XtraTabPage1.Controls.Add(Me.Panel2)
        Me.XtraTabPage1.Controls.Add(Me.TxtCerca)
        Me.XtraTabPage1.Controls.Add(Me.Panel1)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.Label9)
        Me.XtraTabPage1.Controls.Add(Me.TxtPdrID)
        Me.XtraTabPage1.Controls.Add(Me.TxtCercaID)
        Me.XtraTabPage1.Controls.Add(Me.Label4)
        Me.XtraTabPage1.Controls.Add(Me.DtpHorarioFim)
        Me.XtraTabPage1.Controls.Add(Me.Label7)
        Me.XtraTabPage1.Controls.Add(Me.ChkSeg)
        Me.XtraTabPage1.Controls.Add(Me.BtnDelEMail)
        Me.XtraTabPage1.Controls.Add(Me.ChkTer)
        Me.XtraTabPage1.Controls.Add(Me.BtnAddEMail)
        Me.XtraTabPage1.Controls.Add(Me.ChkQua)
        Me.XtraTabPage1.Controls.Add(Me.LstEMails)
        Me.XtraTabPage1.Controls.Add(Me.ChkQui)
        Me.XtraTabPage1.Controls.Add(Me.TxtEMail)
        Me.XtraTabPage1.Controls.Add(Me.ChkSex)
        Me.XtraTabPage1.Controls.Add(Me.MapCtrl)
        Me.XtraTabPage1.Controls.Add(Me.ChkSab)
        Me.XtraTabPage1.Controls.Add(Me.BtnPDR)
        Me.XtraTabPage1.Controls.Add(Me.ChkDom)
        Me.XtraTabPage1.Controls.Add(Me.TxtPDR)
        Me.XtraTabPage1.Controls.Add(Me.ChkEvento)
        Me.XtraTabPage1.Controls.Add(Me.DtpHorarioIni)
        Me.XtraTabPage1.Controls.Add(Me.ChkEMail)
        Me.XtraTabPage1.Controls.Add(Me.ChkTolerancia)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.NudTolerancia)
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(978, 659)
        Me.XtraTabPage1.Text = "   Cadastro da Cerca   "
        '
        'BtnNewAccount
        '
        Me.BtnNewAccount.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnNewAccount.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnNewAccount.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.BtnNewAccount.Image = Global.ValleVik.My.Resources.Resources.Direita
        Me.BtnNewAccount.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnNewAccount.Location = New System.Drawing.Point(685, 86)
        Me.BtnNewAccount.Name = "BtnNewAccount"
        Me.BtnNewAccount.Size = New System.Drawing.Size(26, 23)
        Me.BtnNewAccount.TabIndex = 186
        Me.BtnNewAccount.UseVisualStyleBackColor = True
        '
        'CboConta
        '
        Me.CboConta.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboConta.FormattingEnabled = True
        Me.CboConta.Location = New System.Drawing.Point(439, 87)
        Me.CboConta.Name = "CboConta"
        Me.CboConta.Size = New System.Drawing.Size(240, 21)
        Me.CboConta.TabIndex = 184
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label15.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label15.Location = New System.Drawing.Point(295, 89)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(40, 13)
        Me.Label15.TabIndex = 185
        Me.Label15.Text = "Conta:"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label12.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label12.Location = New System.Drawing.Point(15, 31)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(106, 13)
        Me.Label12.TabIndex = 183
        Me.Label12.Text = "Lista de Cercas"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(295, 55)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(50, 16)
        Me.Label2.TabIndex = 91
        Me.Label2.Text = "Cerca:"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.RadGerenciado)
        Me.Panel2.Controls.Add(Me.RadNormal)
        Me.Panel2.Controls.Add(Me.RadAlerta)
        Me.Panel2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel2.Location = New System.Drawing.Point(436, 368)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(282, 24)
        Me.Panel2.TabIndex = 182
        '
        'RadGerenciado
        '
        Me.RadGerenciado.AutoSize = True
        Me.RadGerenciado.Checked = True
        Me.RadGerenciado.Location = New System.Drawing.Point(128, 4)
        Me.RadGerenciado.Name = "RadGerenciado"
        Me.RadGerenciado.Size = New System.Drawing.Size(111, 17)
        Me.RadGerenciado.TabIndex = 180
        Me.RadGerenciado.TabStop = True
        Me.RadGerenciado.Text = "Alerta Gerenciado"
        Me.RadGerenciado.UseVisualStyleBackColor = True
        '
        'RadNormal
        '
        Me.RadNormal.AutoSize = True
        Me.RadNormal.Location = New System.Drawing.Point(0, 4)
        Me.RadNormal.Name = "RadNormal"
        Me.RadNormal.Size = New System.Drawing.Size(58, 17)
        Me.RadNormal.TabIndex = 178
        Me.RadNormal.Text = "Normal"
        Me.RadNormal.UseVisualStyleBackColor = True
        '
        'RadAlerta
        '
        Me.RadAlerta.AutoSize = True
        Me.RadAlerta.Location = New System.Drawing.Point(65, 4)
        Me.RadAlerta.Name = "RadAlerta"
        Me.RadAlerta.Size = New System.Drawing.Size(54, 17)
        Me.RadAlerta.TabIndex = 179
        Me.RadAlerta.Text = "Alerta"
        Me.RadAlerta.UseVisualStyleBackColor = True
        '
        'TxtCerca
        '
        Me.TxtCerca.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCerca.Location = New System.Drawing.Point(501, 55)
        Me.TxtCerca.Name = "TxtCerca"
        Me.TxtCerca.Size = New System.Drawing.Size(210, 21)
        Me.TxtCerca.TabIndex = 92
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RadFora)
        Me.Panel1.Controls.Add(Me.RadDentro)
        Me.Panel1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel1.Location = New System.Drawing.Point(436, 153)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(282, 24)
        Me.Panel1.TabIndex = 181
        '
        'RadFora
        '
        Me.RadFora.AutoSize = True
        Me.RadFora.Checked = True
        Me.RadFora.Location = New System.Drawing.Point(0, 4)
        Me.RadFora.Name = "RadFora"
        Me.RadFora.Size = New System.Drawing.Size(47, 17)
        Me.RadFora.TabIndex = 178
        Me.RadFora.TabStop = True
        Me.RadFora.Text = "Fora"
        Me.RadFora.UseVisualStyleBackColor = True
        '
        'RadDentro
        '
        Me.RadDentro.AutoSize = True
        Me.RadDentro.Location = New System.Drawing.Point(65, 4)
        Me.RadDentro.Name = "RadDentro"
        Me.RadDentro.Size = New System.Drawing.Size(58, 17)
        Me.RadDentro.TabIndex = 179
        Me.RadDentro.Text = "Dentro"
        Me.RadDentro.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label3.Location = New System.Drawing.Point(295, 192)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(109, 13)
        Me.Label3.TabIndex = 93
        Me.Label3.Text = "Ponto de Referência:"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label9.Location = New System.Drawing.Point(295, 159)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 180
        Me.Label9.Text = "Disparar se estiver"
        '
        'TxtPdrID
        '
        Me.TxtPdrID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPdrID.Location = New System.Drawing.Point(436, 188)
        Me.TxtPdrID.Name = "TxtPdrID"
        Me.TxtPdrID.Size = New System.Drawing.Size(56, 21)
        Me.TxtPdrID.TabIndex = 94
        '
        'TxtCercaID
        '
        Me.TxtCercaID.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCercaID.Location = New System.Drawing.Point(439, 55)
        Me.TxtCercaID.Name = "TxtCercaID"
        Me.TxtCercaID.Size = New System.Drawing.Size(56, 21)
        Me.TxtCercaID.TabIndex = 175
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(295, 123)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(78, 16)
        Me.Label4.TabIndex = 95
        Me.Label4.Text = "Condições:"
        '
        'DtpHorarioFim
        '
        Me.DtpHorarioFim.CustomFormat = "HH:mm"
        Me.DtpHorarioFim.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpHorarioFim.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpHorarioFim.Location = New System.Drawing.Point(576, 255)
        Me.DtpHorarioFim.Name = "DtpHorarioFim"
        Me.DtpHorarioFim.ShowUpDown = True
        Me.DtpHorarioFim.Size = New System.Drawing.Size(56, 21)
        Me.DtpHorarioFim.TabIndex = 174
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(560, 259)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(13, 13)
        Me.Label7.TabIndex = 173
        Me.Label7.Text = "e"
        '
        'ChkSeg
        '
        Me.ChkSeg.AutoSize = True
        Me.ChkSeg.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSeg.Location = New System.Drawing.Point(498, 224)
        Me.ChkSeg.Name = "ChkSeg"
        Me.ChkSeg.Size = New System.Drawing.Size(37, 17)
        Me.ChkSeg.TabIndex = 98
        Me.ChkSeg.Text = "2ª"
        Me.ChkSeg.UseVisualStyleBackColor = True
        '
        'BtnDelEMail
        '
        Me.BtnDelEMail.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnDelEMail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDelEMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnDelEMail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnDelEMail.Location = New System.Drawing.Point(695, 404)
        Me.BtnDelEMail.Name = "BtnDelEMail"
        Me.BtnDelEMail.Size = New System.Drawing.Size(26, 23)
        Me.BtnDelEMail.TabIndex = 172
        Me.BtnDelEMail.Text = "-"
        Me.BtnDelEMail.UseVisualStyleBackColor = True
        '
        'ChkTer
        '
        Me.ChkTer.AutoSize = True
        Me.ChkTer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTer.Location = New System.Drawing.Point(531, 224)
        Me.ChkTer.Name = "ChkTer"
        Me.ChkTer.Size = New System.Drawing.Size(37, 17)
        Me.ChkTer.TabIndex = 99
        Me.ChkTer.Text = "3ª"
        Me.ChkTer.UseVisualStyleBackColor = True
        '
        'BtnAddEMail
        '
        Me.BtnAddEMail.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnAddEMail.Font = New System.Drawing.Font("Tahoma", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnAddEMail.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAddEMail.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnAddEMail.Location = New System.Drawing.Point(665, 404)
        Me.BtnAddEMail.Name = "BtnAddEMail"
        Me.BtnAddEMail.Size = New System.Drawing.Size(26, 23)
        Me.BtnAddEMail.TabIndex = 171
        Me.BtnAddEMail.Text = "+"
        Me.BtnAddEMail.UseVisualStyleBackColor = True
        '
        'ChkQua
        '
        Me.ChkQua.AutoSize = True
        Me.ChkQua.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkQua.Location = New System.Drawing.Point(564, 224)
        Me.ChkQua.Name = "ChkQua"
        Me.ChkQua.Size = New System.Drawing.Size(37, 17)
        Me.ChkQua.TabIndex = 100
        Me.ChkQua.Text = "4ª"
        Me.ChkQua.UseVisualStyleBackColor = True
        '
        'LstEMails
        '
        Me.LstEMails.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LstEMails.FormattingEnabled = True
        Me.LstEMails.Location = New System.Drawing.Point(436, 432)
        Me.LstEMails.Name = "LstEMails"
        Me.LstEMails.Size = New System.Drawing.Size(285, 69)
        Me.LstEMails.TabIndex = 170
        '
        'ChkQui
        '
        Me.ChkQui.AutoSize = True
        Me.ChkQui.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkQui.Location = New System.Drawing.Point(597, 224)
        Me.ChkQui.Name = "ChkQui"
        Me.ChkQui.Size = New System.Drawing.Size(37, 17)
        Me.ChkQui.TabIndex = 101
        Me.ChkQui.Text = "5ª"
        Me.ChkQui.UseVisualStyleBackColor = True
        '
        'TxtEMail
        '
        Me.TxtEMail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEMail.Location = New System.Drawing.Point(436, 405)
        Me.TxtEMail.Name = "TxtEMail"
        Me.TxtEMail.Size = New System.Drawing.Size(223, 21)
        Me.TxtEMail.TabIndex = 169
        '
        'ChkSex
        '
        Me.ChkSex.AutoSize = True
        Me.ChkSex.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSex.Location = New System.Drawing.Point(630, 224)
        Me.ChkSex.Name = "ChkSex"
        Me.ChkSex.Size = New System.Drawing.Size(37, 17)
        Me.ChkSex.TabIndex = 102
        Me.ChkSex.Text = "6ª"
        Me.ChkSex.UseVisualStyleBackColor = True
        '
        'MapCtrl
        '
        Me.MapCtrl.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.MapCtrl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.MapCtrl.Location = New System.Drawing.Point(770, 55)
        Me.MapCtrl.Name = "MapCtrl"
        Me.MapCtrl.Size = New System.Drawing.Size(190, 337)
        Me.MapCtrl.TabIndex = 168
        '
        'ChkSab
        '
        Me.ChkSab.AutoSize = True
        Me.ChkSab.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkSab.Location = New System.Drawing.Point(663, 224)
        Me.ChkSab.Name = "ChkSab"
        Me.ChkSab.Size = New System.Drawing.Size(32, 17)
        Me.ChkSab.TabIndex = 103
        Me.ChkSab.Text = "S"
        Me.ChkSab.UseVisualStyleBackColor = True
        '
        'BtnPDR
        '
        Me.BtnPDR.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnPDR.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnPDR.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.BtnPDR.Image = Global.ValleVik.My.Resources.Resources.Direita
        Me.BtnPDR.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnPDR.Location = New System.Drawing.Point(685, 187)
        Me.BtnPDR.Name = "BtnPDR"
        Me.BtnPDR.Size = New System.Drawing.Size(26, 23)
        Me.BtnPDR.TabIndex = 167
        Me.BtnPDR.UseVisualStyleBackColor = True
        '
        'ChkDom
        '
        Me.ChkDom.AutoSize = True
        Me.ChkDom.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkDom.Location = New System.Drawing.Point(696, 224)
        Me.ChkDom.Name = "ChkDom"
        Me.ChkDom.Size = New System.Drawing.Size(33, 17)
        Me.ChkDom.TabIndex = 104
        Me.ChkDom.Text = "D"
        Me.ChkDom.UseVisualStyleBackColor = True
        '
        'TxtPDR
        '
        Me.TxtPDR.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPDR.Location = New System.Drawing.Point(498, 188)
        Me.TxtPDR.Name = "TxtPDR"
        Me.TxtPDR.Size = New System.Drawing.Size(181, 21)
        Me.TxtPDR.TabIndex = 115
        '
        'ChkEvento
        '
        Me.ChkEvento.AutoSize = True
        Me.ChkEvento.Checked = True
        Me.ChkEvento.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkEvento.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEvento.Location = New System.Drawing.Point(298, 372)
        Me.ChkEvento.Name = "ChkEvento"
        Me.ChkEvento.Size = New System.Drawing.Size(128, 17)
        Me.ChkEvento.TabIndex = 114
        Me.ChkEvento.Text = "Evento Cerca Violada"
        Me.ChkEvento.UseVisualStyleBackColor = True
        '
        'DtpHorarioIni
        '
        Me.DtpHorarioIni.CustomFormat = "HH:mm"
        Me.DtpHorarioIni.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DtpHorarioIni.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpHorarioIni.Location = New System.Drawing.Point(498, 255)
        Me.DtpHorarioIni.Name = "DtpHorarioIni"
        Me.DtpHorarioIni.ShowUpDown = True
        Me.DtpHorarioIni.Size = New System.Drawing.Size(56, 21)
        Me.DtpHorarioIni.TabIndex = 106
        '
        'ChkEMail
        '
        Me.ChkEMail.AutoSize = True
        Me.ChkEMail.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkEMail.Location = New System.Drawing.Point(298, 407)
        Me.ChkEMail.Name = "ChkEMail"
        Me.ChkEMail.Size = New System.Drawing.Size(58, 17)
        Me.ChkEMail.TabIndex = 111
        Me.ChkEMail.Text = "E-Mail:"
        Me.ChkEMail.UseVisualStyleBackColor = True
        '
        'ChkTolerancia
        '
        Me.ChkTolerancia.AutoSize = True
        Me.ChkTolerancia.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkTolerancia.Location = New System.Drawing.Point(298, 291)
        Me.ChkTolerancia.Name = "ChkTolerancia"
        Me.ChkTolerancia.Size = New System.Drawing.Size(75, 17)
        Me.ChkTolerancia.TabIndex = 107
        Me.ChkTolerancia.Text = "Tolerância"
        Me.ChkTolerancia.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(295, 338)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(53, 16)
        Me.Label6.TabIndex = 110
        Me.Label6.Text = "Ações:"
        '
        'NudTolerancia
        '
        Me.NudTolerancia.Location = New System.Drawing.Point(436, 291)
        Me.NudTolerancia.Maximum = New Decimal(New Integer() {35565, 0, 0, 0})
        Me.NudTolerancia.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudTolerancia.Name = "NudTolerancia"
        Me.NudTolerancia.Size = New System.Drawing.Size(56, 21)
        Me.NudTolerancia.TabIndex = 108
        Me.NudTolerancia.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(498, 293)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(27, 13)
        Me.Label5.TabIndex = 109
        Me.Label5.Text = "min."
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Controls.Add(Me.BtnRemover)
        Me.XtraTabPage2.Controls.Add(Me.Label14)
        Me.XtraTabPage2.Controls.Add(Me.Label13)
        Me.XtraTabPage2.Controls.Add(Me.BtnAtualizarAtribuicoes)
        Me.XtraTabPage2.Controls.Add(Me.BtnAtualizarUnidades)
        Me.XtraTabPage2.Controls.Add(Me.Label11)
        Me.XtraTabPage2.Controls.Add(Me.Label10)
        Me.XtraTabPage2.Controls.Add(Me.Label8)
        Me.XtraTabPage2.Controls.Add(Me.BtnAtribuir)
        Me.XtraTabPage2.Controls.Add(Me.GridCtrlRep)
        Me.XtraTabPage2.Controls.Add(Me.Label1)
        Me.XtraTabPage2.Controls.Add(Me.GridCtrlAtrib)
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Size = New System.Drawing.Size(978, 659)
        Me.XtraTabPage2.Text = "   Atribuições   "
        '
        'BtnRemover
        '
        Me.BtnRemover.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.BtnRemover.Appearance.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnRemover.Appearance.Options.UseFont = True
        Me.BtnRemover.Image = Global.ValleVik.My.Resources.Resources.Off
        Me.BtnRemover.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnRemover.Location = New System.Drawing.Point(858, 623)
        Me.BtnRemover.Name = "BtnRemover"
        Me.BtnRemover.Size = New System.Drawing.Size(102, 26)
        Me.BtnRemover.TabIndex = 148
        Me.BtnRemover.Text = "Remover"
        '
        'Label14
        '
        Me.Label14.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label14.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label14.Location = New System.Drawing.Point(663, 629)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(240, 13)
        Me.Label14.TabIndex = 147
        Me.Label14.Text = "(Utilizar CTRL para selecionar múltiplos registros)"
        '
        'Label13
        '
        Me.Label13.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label13.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label13.Location = New System.Drawing.Point(310, 629)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(240, 13)
        Me.Label13.TabIndex = 146
        Me.Label13.Text = "(Utilizar CTRL para selecionar múltiplos registros)"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label11.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label11.Location = New System.Drawing.Point(15, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(106, 13)
        Me.Label11.TabIndex = 108
        Me.Label11.Text = "Lista de Cercas"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label10.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label10.Location = New System.Drawing.Point(319, 31)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(122, 13)
        Me.Label10.TabIndex = 107
        Me.Label10.Text = "Lista de Unidades"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label8.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label8.Location = New System.Drawing.Point(663, 31)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(136, 13)
        Me.Label8.TabIndex = 106
        Me.Label8.Text = "Lista de Atribuições"
        '
        'BtnAtribuir
        '
        Me.BtnAtribuir.Appearance.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAtribuir.Appearance.Options.UseFont = True
        Me.BtnAtribuir.Image = Global.ValleVik.My.Resources.Resources.Direita
        Me.BtnAtribuir.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnAtribuir.Location = New System.Drawing.Point(557, 198)
        Me.BtnAtribuir.Name = "BtnAtribuir"
        Me.BtnAtribuir.Size = New System.Drawing.Size(102, 35)
        Me.BtnAtribuir.TabIndex = 101
        Me.BtnAtribuir.Text = "Atribuir"
        '
        'GridCtrlRep
        '
        Me.GridCtrlRep.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlRep.DataSource = Me.RepositoriesBindingSource
        Me.GridCtrlRep.Location = New System.Drawing.Point(311, 55)
        Me.GridCtrlRep.MainView = Me.GridViewRep
        Me.GridCtrlRep.Name = "GridCtrlRep"
        Me.GridCtrlRep.Size = New System.Drawing.Size(239, 562)
        Me.GridCtrlRep.TabIndex = 99
        Me.GridCtrlRep.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRep})
        '
        'GridViewRep
        '
        Me.GridViewRep.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.GridViewRep.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewRep.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRep.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRep.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewRep.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewRep.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRep.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridViewRep.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewRep.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRep.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewRep.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewRep.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewRep.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colURepositoryID, Me.colURepository, Me.colUAccountID, Me.colUAccount})
        Me.GridViewRep.GridControl = Me.GridCtrlRep
        Me.GridViewRep.GroupPanelText = "Lista de Unidades"
        Me.GridViewRep.Name = "GridViewRep"
        Me.GridViewRep.OptionsBehavior.Editable = False
        Me.GridViewRep.OptionsSelection.MultiSelect = True
        Me.GridViewRep.OptionsView.ShowAutoFilterRow = True
        Me.GridViewRep.OptionsView.ShowFooter = True
        Me.GridViewRep.OptionsView.ShowGroupPanel = False
        '
        'colURepositoryID
        '
        Me.colURepositoryID.Caption = "Unidade#"
        Me.colURepositoryID.FieldName = "RepositoryID"
        Me.colURepositoryID.Name = "colURepositoryID"
        '
        'colURepository
        '
        Me.colURepository.Caption = "Unidade"
        Me.colURepository.FieldName = "Repository"
        Me.colURepository.Name = "colURepository"
        Me.colURepository.Visible = True
        Me.colURepository.VisibleIndex = 0
        '
        'colUAccountID
        '
        Me.colUAccountID.Caption = "Conta#"
        Me.colUAccountID.FieldName = "AccountID"
        Me.colUAccountID.Name = "colUAccountID"
        '
        'colUAccount
        '
        Me.colUAccount.Caption = "Conta"
        Me.colUAccount.FieldName = "Account"
        Me.colUAccount.Name = "colUAccount"
        Me.colUAccount.Visible = True
        Me.colUAccount.VisibleIndex = 1
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold)
        Me.Label1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label1.Location = New System.Drawing.Point(273, 195)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(45, 38)
        Me.Label1.TabIndex = 100
        Me.Label1.Text = "+"
        '
        'GridCtrlAtrib
        '
        Me.GridCtrlAtrib.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.GridCtrlAtrib.DataSource = Me.SystemFencesAttributionsBindingSource
        Me.GridCtrlAtrib.Location = New System.Drawing.Point(666, 55)
        Me.GridCtrlAtrib.MainView = Me.GridViewAtrib
        Me.GridCtrlAtrib.Name = "GridCtrlAtrib"
        Me.GridCtrlAtrib.Size = New System.Drawing.Size(294, 562)
        Me.GridCtrlAtrib.TabIndex = 89
        Me.GridCtrlAtrib.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAtrib})
        '
        'GridViewAtrib
        '
        Me.GridViewAtrib.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.GridViewAtrib.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewAtrib.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAtrib.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewAtrib.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAtrib.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewAtrib.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.GridViewAtrib.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.GridViewAtrib.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.GridViewAtrib.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAtrib.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAFenceID, Me.colAFence, Me.colARepositoryID, Me.colARepository, Me.colFAccountID, Me.colFAccount, Me.colRAccount, Me.colRAccountID})
        Me.GridViewAtrib.GridControl = Me.GridCtrlAtrib
        Me.GridViewAtrib.GroupPanelText = "Lista de Veículos"
        Me.GridViewAtrib.Name = "GridViewAtrib"
        Me.GridViewAtrib.OptionsBehavior.Editable = False
        Me.GridViewAtrib.OptionsSelection.MultiSelect = True
        Me.GridViewAtrib.OptionsView.ShowAutoFilterRow = True
        Me.GridViewAtrib.OptionsView.ShowFooter = True
        Me.GridViewAtrib.OptionsView.ShowGroupPanel = False
        '
        'colAFenceID
        '
        Me.colAFenceID.Caption = "Cerca#"
        Me.colAFenceID.FieldName = "FenceID"
        Me.colAFenceID.Name = "colAFenceID"
        '
        'colAFence
        '
        Me.colAFence.Caption = "Cerca"
        Me.colAFence.FieldName = "Fence"
        Me.colAFence.Name = "colAFence"
        Me.colAFence.Visible = True
        Me.colAFence.VisibleIndex = 0
        '
        'colARepositoryID
        '
        Me.colARepositoryID.Caption = "Unidade#"
        Me.colARepositoryID.FieldName = "RepositoryID"
        Me.colARepositoryID.Name = "colARepositoryID"
        '
        'colARepository
        '
        Me.colARepository.Caption = "Unidade"
        Me.colARepository.FieldName = "Repository"
        Me.colARepository.Name = "colARepository"
        Me.colARepository.Visible = True
        Me.colARepository.VisibleIndex = 1
        '
        'colFAccountID
        '
        Me.colFAccountID.Caption = "Conta Cerca#"
        Me.colFAccountID.FieldName = "FAccountID"
        Me.colFAccountID.Name = "colFAccountID"
        '
        'colFAccount
        '
        Me.colFAccount.Caption = "Conta Cerca"
        Me.colFAccount.FieldName = "FAccount"
        Me.colFAccount.Name = "colFAccount"
        '
        'colRAccount
        '
        Me.colRAccount.Caption = "Conta Unidade#"
        Me.colRAccount.FieldName = "RAccount"
        Me.colRAccount.Name = "colRAccount"
        '
        'colRAccountID
        '
        Me.colRAccountID.Caption = "Conta Unidade"
        Me.colRAccountID.FieldName = "RAccountID"
        Me.colRAccountID.Name = "colRAccountID"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.RadHoraQualquer)
        Me.Panel4.Controls.Add(Me.RadHoraApenas)
        Me.Panel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel4.Location = New System.Drawing.Point(298, 253)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(199, 24)
        Me.Panel4.TabIndex = 190
        '
        'RadHoraQualquer
        '
        Me.RadHoraQualquer.AutoSize = True
        Me.RadHoraQualquer.Checked = True
        Me.RadHoraQualquer.Location = New System.Drawing.Point(0, 4)
        Me.RadHoraQualquer.Name = "RadHoraQualquer"
        Me.RadHoraQualquer.Size = New System.Drawing.Size(94, 17)
        Me.RadHoraQualquer.TabIndex = 178
        Me.RadHoraQualquer.TabStop = True
        Me.RadHoraQualquer.Text = "Qualquer hora"
        Me.RadHoraQualquer.UseVisualStyleBackColor = True
        '
        'RadHoraApenas
        '
        Me.RadHoraApenas.AutoSize = True
        Me.RadHoraApenas.Location = New System.Drawing.Point(102, 4)
        Me.RadHoraApenas.Name = "RadHoraApenas"
        Me.RadHoraApenas.Size = New System.Drawing.Size(94, 17)
        Me.RadHoraApenas.TabIndex = 179
        Me.RadHoraApenas.Text = "Apenas entre:"
        Me.RadHoraApenas.UseVisualStyleBackColor = True
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.RadDiaQualquer)
        Me.Panel3.Controls.Add(Me.RadDiaApenas)
        Me.Panel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel3.Location = New System.Drawing.Point(298, 219)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(197, 24)
        Me.Panel3.TabIndex = 189
        '
        'RadDiaQualquer
        '
        Me.RadDiaQualquer.AutoSize = True
        Me.RadDiaQualquer.Checked = True
        Me.RadDiaQualquer.Location = New System.Drawing.Point(0, 4)
        Me.RadDiaQualquer.Name = "RadDiaQualquer"
        Me.RadDiaQualquer.Size = New System.Drawing.Size(86, 17)
        Me.RadDiaQualquer.TabIndex = 178
        Me.RadDiaQualquer.TabStop = True
        Me.RadDiaQualquer.Text = "Qualquer dia"
        Me.RadDiaQualquer.UseVisualStyleBackColor = True
        '
        'RadDiaApenas
        '
        Me.RadDiaApenas.AutoSize = True
        Me.RadDiaApenas.Location = New System.Drawing.Point(102, 4)
        Me.RadDiaApenas.Name = "RadDiaApenas"
        Me.RadDiaApenas.Size = New System.Drawing.Size(65, 17)
        Me.RadDiaApenas.TabIndex = 179
        Me.RadDiaApenas.Text = "Apenas:"
        Me.RadDiaApenas.UseVisualStyleBackColor = True
        '
        'FrmCercas
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 729)
        Me.Controls.Add(Me.BtnAtualizarCerca)
        Me.Controls.Add(Me.GridCtrlCercas)
        Me.Controls.Add(Me.ToolBar)
        Me.Controls.Add(Me.XtraTabCtrl)
        Me.Name = "FrmCercas"
        Me.Text = "Cercas Eletrônicas"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemFencesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemRuleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SystemFencesAttributionsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlCercas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCercas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabCtrl, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabCtrl.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NudTolerancia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabPage2.ResumeLayout(False)
        Me.XtraTabPage2.PerformLayout()
        CType(Me.GridCtrlRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents SystemFencesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemRuleBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents UnitsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SystemFencesAttributionsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ToolTipCtrl As System.Windows.Forms.ToolTip
    Friend WithEvents BtnAtualizarCerca As System.Windows.Forms.Button
    Friend WithEvents GridCtrlCercas As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCercas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colCFenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCFence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolBar As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents XtraTabCtrl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents BtnNewAccount As System.Windows.Forms.Button
    Friend WithEvents CboConta As System.Windows.Forms.ComboBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents RadGerenciado As System.Windows.Forms.RadioButton
    Friend WithEvents RadNormal As System.Windows.Forms.RadioButton
    Friend WithEvents RadAlerta As System.Windows.Forms.RadioButton
    Friend WithEvents TxtCerca As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RadFora As System.Windows.Forms.RadioButton
    Friend WithEvents RadDentro As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TxtPdrID As System.Windows.Forms.TextBox
    Friend WithEvents TxtCercaID As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents DtpHorarioFim As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ChkSeg As System.Windows.Forms.CheckBox
    Friend WithEvents BtnDelEMail As System.Windows.Forms.Button
    Friend WithEvents ChkTer As System.Windows.Forms.CheckBox
    Friend WithEvents BtnAddEMail As System.Windows.Forms.Button
    Friend WithEvents ChkQua As System.Windows.Forms.CheckBox
    Friend WithEvents LstEMails As System.Windows.Forms.ListBox
    Friend WithEvents ChkQui As System.Windows.Forms.CheckBox
    Friend WithEvents TxtEMail As System.Windows.Forms.TextBox
    Friend WithEvents ChkSex As System.Windows.Forms.CheckBox
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents ChkSab As System.Windows.Forms.CheckBox
    Friend WithEvents BtnPDR As System.Windows.Forms.Button
    Friend WithEvents ChkDom As System.Windows.Forms.CheckBox
    Friend WithEvents TxtPDR As System.Windows.Forms.TextBox
    Friend WithEvents ChkEvento As System.Windows.Forms.CheckBox
    Friend WithEvents DtpHorarioIni As System.Windows.Forms.DateTimePicker
    Friend WithEvents ChkEMail As System.Windows.Forms.CheckBox
    Friend WithEvents ChkTolerancia As System.Windows.Forms.CheckBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents NudTolerancia As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BtnAtualizarAtribuicoes As System.Windows.Forms.Button
    Friend WithEvents BtnAtualizarUnidades As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents BtnAtribuir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridCtrlRep As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRep As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colURepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colURepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GridCtrlAtrib As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAtrib As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAFenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAFence As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents RadHoraQualquer As System.Windows.Forms.RadioButton
    Friend WithEvents RadHoraApenas As System.Windows.Forms.RadioButton
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents RadDiaQualquer As System.Windows.Forms.RadioButton
    Friend WithEvents RadDiaApenas As System.Windows.Forms.RadioButton
End Class
