<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmVeiculosGrupos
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmVeiculosGrupos))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ImageListIcons = New System.Windows.Forms.ImageList(Me.components)
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.RepositoryGroupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridGroup = New DevExpress.XtraGrid.GridControl()
        Me.ViewGroup = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryGroupID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryGroup = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryGroupNote = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryGroupIcon = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeZoneID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeZone = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTimeZoneOffset = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtID = New System.Windows.Forms.TextBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CboIcon = New DevExpress.XtraEditors.ImageComboBoxEdit()
        Me.TxtAnot = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblOffset = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtGrupo = New System.Windows.Forms.TextBox()
        Me.CboFuso = New System.Windows.Forms.ComboBox()
        Me.BtnAtualizar = New System.Windows.Forms.Button()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.BarDockControl1 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl2 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl3 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl4 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl5 = New DevExpress.XtraBars.BarDockControl()
        Me.BarDockControl6 = New DevExpress.XtraBars.BarDockControl()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryGroupBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewGroup, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.XtraTabPage1.SuspendLayout()
        CType(Me.CboIcon.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(2, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Excluir24x24.ico")
        '
        'ImageListIcons
        '
        Me.ImageListIcons.ImageStream = CType(resources.GetObject("ImageListIcons.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListIcons.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListIcons.Images.SetKeyName(0, "0.png")
        Me.ImageListIcons.Images.SetKeyName(1, "1.png")
        Me.ImageListIcons.Images.SetKeyName(2, "2.png")
        Me.ImageListIcons.Images.SetKeyName(3, "3.png")
        Me.ImageListIcons.Images.SetKeyName(4, "4.png")
        Me.ImageListIcons.Images.SetKeyName(5, "5.png")
        Me.ImageListIcons.Images.SetKeyName(6, "6.png")
        Me.ImageListIcons.Images.SetKeyName(7, "7.png")
        Me.ImageListIcons.Images.SetKeyName(8, "8.png")
        Me.ImageListIcons.Images.SetKeyName(9, "9.png")
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        Me.barDockControlTop.Dock = System.Windows.Forms.DockStyle.Top
        Me.barDockControlTop.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlTop.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        Me.barDockControlBottom.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.barDockControlBottom.Location = New System.Drawing.Point(0, 565)
        Me.barDockControlBottom.Size = New System.Drawing.Size(784, 0)
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        Me.barDockControlLeft.Dock = System.Windows.Forms.DockStyle.Left
        Me.barDockControlLeft.Location = New System.Drawing.Point(0, 0)
        Me.barDockControlLeft.Size = New System.Drawing.Size(0, 565)
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        Me.barDockControlRight.Dock = System.Windows.Forms.DockStyle.Right
        Me.barDockControlRight.Location = New System.Drawing.Point(784, 0)
        Me.barDockControlRight.Size = New System.Drawing.Size(0, 565)
        '
        'RepositoryGroupBindingSource
        '
        Me.RepositoryGroupBindingSource.DataMember = "RepositoryGroup"
        Me.RepositoryGroupBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridGroup
        '
        Me.GridGroup.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.GridGroup.DataSource = Me.RepositoryGroupBindingSource
        Me.GridGroup.Location = New System.Drawing.Point(12, 54)
        Me.GridGroup.MainView = Me.ViewGroup
        Me.GridGroup.Name = "GridGroup"
        Me.GridGroup.Size = New System.Drawing.Size(282, 494)
        Me.GridGroup.TabIndex = 179
        Me.GridGroup.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewGroup})
        '
        'ViewGroup
        '
        Me.ViewGroup.Appearance.FocusedCell.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.FocusedCell.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.FocusedCell.ForeColor = System.Drawing.Color.White
        Me.ViewGroup.Appearance.FocusedCell.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ViewGroup.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewGroup.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewGroup.Appearance.FocusedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.FocusedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.FocusedRow.ForeColor = System.Drawing.Color.White
        Me.ViewGroup.Appearance.FocusedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ViewGroup.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewGroup.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewGroup.Appearance.HideSelectionRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.HideSelectionRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.HideSelectionRow.ForeColor = System.Drawing.Color.White
        Me.ViewGroup.Appearance.HideSelectionRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ViewGroup.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewGroup.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewGroup.Appearance.SelectedRow.BackColor = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.SelectedRow.BackColor2 = System.Drawing.Color.FromArgb(CType(CType(77, Byte), Integer), CType(CType(109, Byte), Integer), CType(CType(166, Byte), Integer))
        Me.ViewGroup.Appearance.SelectedRow.ForeColor = System.Drawing.Color.White
        Me.ViewGroup.Appearance.SelectedRow.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.ViewGroup.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewGroup.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewGroup.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Me.ViewGroup.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryGroupID, Me.colRepositoryGroup, Me.colRepositoryGroupNote, Me.colRepositoryGroupIcon, Me.colTimeZoneID, Me.colTimeZone, Me.colTimeZoneOffset})
        Me.ViewGroup.GridControl = Me.GridGroup
        Me.ViewGroup.GroupPanelText = "Lista de unidades"
        Me.ViewGroup.Name = "ViewGroup"
        Me.ViewGroup.OptionsBehavior.Editable = False
        Me.ViewGroup.OptionsView.ShowAutoFilterRow = True
        Me.ViewGroup.OptionsView.ShowGroupPanel = False
        '
        'colRepositoryGroupID
        '
        Me.colRepositoryGroupID.Caption = "Grupo#"
        Me.colRepositoryGroupID.FieldName = "RepositoryGroupID"
        Me.colRepositoryGroupID.Name = "colRepositoryGroupID"
        Me.colRepositoryGroupID.Visible = True
        Me.colRepositoryGroupID.VisibleIndex = 0
        Me.colRepositoryGroupID.Width = 133
        '
        'colRepositoryGroup
        '
        Me.colRepositoryGroup.Caption = "Grupo"
        Me.colRepositoryGroup.FieldName = "RepositoryGroup"
        Me.colRepositoryGroup.Name = "colRepositoryGroup"
        Me.colRepositoryGroup.Visible = True
        Me.colRepositoryGroup.VisibleIndex = 1
        Me.colRepositoryGroup.Width = 592
        '
        'colRepositoryGroupNote
        '
        Me.colRepositoryGroupNote.Caption = "Anotação"
        Me.colRepositoryGroupNote.FieldName = "RepositoryGroupNote"
        Me.colRepositoryGroupNote.Name = "colRepositoryGroupNote"
        '
        'colRepositoryGroupIcon
        '
        Me.colRepositoryGroupIcon.Caption = "Icon"
        Me.colRepositoryGroupIcon.FieldName = "RepositoryGroupIcon"
        Me.colRepositoryGroupIcon.Name = "colRepositoryGroupIcon"
        '
        'colTimeZoneID
        '
        Me.colTimeZoneID.Caption = "Fuso Horário#"
        Me.colTimeZoneID.FieldName = "TimeZoneID"
        Me.colTimeZoneID.Name = "colTimeZoneID"
        '
        'colTimeZone
        '
        Me.colTimeZone.Caption = "Fuso Horário"
        Me.colTimeZone.FieldName = "TimeZone"
        Me.colTimeZone.Name = "colTimeZone"
        '
        'colTimeZoneOffset
        '
        Me.colTimeZoneOffset.Caption = "Fuso Horário Offset"
        Me.colTimeZoneOffset.FieldName = "TimeZoneOffset"
        Me.colTimeZoneOffset.Name = "colTimeZoneOffset"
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
        Me.XtraTabControl1.TabIndex = 178
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Controls.Add(Me.Label5)
        Me.XtraTabPage1.Controls.Add(Me.TxtID)
        Me.XtraTabPage1.Controls.Add(Me.Label3)
        Me.XtraTabPage1.Controls.Add(Me.CboIcon)
        Me.XtraTabPage1.Controls.Add(Me.TxtAnot)
        Me.XtraTabPage1.Controls.Add(Me.Label2)
        Me.XtraTabPage1.Controls.Add(Me.Label4)
        Me.XtraTabPage1.Controls.Add(Me.LblOffset)
        Me.XtraTabPage1.Controls.Add(Me.Label6)
        Me.XtraTabPage1.Controls.Add(Me.TxtGrupo)
        Me.XtraTabPage1.Controls.Add(Me.CboFuso)
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Size = New System.Drawing.Size(452, 471)
        Me.XtraTabPage1.Text = "  Registro  "
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label5.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label5.Location = New System.Drawing.Point(23, 120)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(44, 13)
        Me.Label5.TabIndex = 75
        Me.Label5.Text = "Ícone"
        '
        'TxtID
        '
        Me.TxtID.BackColor = System.Drawing.SystemColors.Window
        Me.TxtID.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtID.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold)
        Me.TxtID.ForeColor = System.Drawing.SystemColors.WindowText
        Me.TxtID.Location = New System.Drawing.Point(116, 28)
        Me.TxtID.Name = "TxtID"
        Me.TxtID.ReadOnly = True
        Me.TxtID.Size = New System.Drawing.Size(124, 20)
        Me.TxtID.TabIndex = 0
        Me.TxtID.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label3.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label3.Location = New System.Drawing.Point(23, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(21, 13)
        Me.Label3.TabIndex = 49
        Me.Label3.Text = "ID"
        '
        'CboIcon
        '
        Me.CboIcon.EditValue = ""
        Me.CboIcon.Location = New System.Drawing.Point(116, 114)
        Me.CboIcon.Name = "CboIcon"
        Me.CboIcon.Properties.Appearance.Options.UseFont = True
        Me.CboIcon.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CboIcon.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(DevExpress.XtraEditors.Controls.ButtonPredefines.Combo)})
        Me.CboIcon.Properties.ButtonsStyle = DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Me.CboIcon.Properties.DropDownRows = 5
        Me.CboIcon.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 1, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 2, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 3, 3), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 4, 4), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 5, 5), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 6, 6), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 7, 7), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 8, 8), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("", 9, 9)})
        Me.CboIcon.Properties.SmallImages = Me.ImageListIcons
        Me.CboIcon.Size = New System.Drawing.Size(63, 42)
        Me.CboIcon.TabIndex = 4
        '
        'TxtAnot
        '
        Me.TxtAnot.BackColor = System.Drawing.SystemColors.Window
        Me.TxtAnot.Location = New System.Drawing.Point(116, 165)
        Me.TxtAnot.MaxLength = 250
        Me.TxtAnot.Multiline = True
        Me.TxtAnot.Name = "TxtAnot"
        Me.TxtAnot.Size = New System.Drawing.Size(319, 259)
        Me.TxtAnot.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label2.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label2.Location = New System.Drawing.Point(23, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(46, 13)
        Me.Label2.TabIndex = 43
        Me.Label2.Text = "Grupo"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Label4.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label4.Location = New System.Drawing.Point(23, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(91, 13)
        Me.Label4.TabIndex = 70
        Me.Label4.Text = "Fuso Horário"
        '
        'LblOffset
        '
        Me.LblOffset.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblOffset.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.LblOffset.Location = New System.Drawing.Point(247, 85)
        Me.LblOffset.Name = "LblOffset"
        Me.LblOffset.Size = New System.Drawing.Size(113, 21)
        Me.LblOffset.TabIndex = 73
        Me.LblOffset.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.Label6.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.Label6.Location = New System.Drawing.Point(23, 178)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(66, 13)
        Me.Label6.TabIndex = 66
        Me.Label6.Text = "Anotações"
        '
        'TxtGrupo
        '
        Me.TxtGrupo.BackColor = System.Drawing.SystemColors.Window
        Me.TxtGrupo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtGrupo.Location = New System.Drawing.Point(116, 56)
        Me.TxtGrupo.MaxLength = 20
        Me.TxtGrupo.Name = "TxtGrupo"
        Me.TxtGrupo.Size = New System.Drawing.Size(124, 21)
        Me.TxtGrupo.TabIndex = 1
        '
        'CboFuso
        '
        Me.CboFuso.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboFuso.FormattingEnabled = True
        Me.CboFuso.Location = New System.Drawing.Point(116, 85)
        Me.CboFuso.Name = "CboFuso"
        Me.CboFuso.Size = New System.Drawing.Size(124, 21)
        Me.CboFuso.TabIndex = 3
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.BackColor = System.Drawing.SystemColors.Control
        Me.BtnAtualizar.Cursor = System.Windows.Forms.Cursors.Default
        Me.BtnAtualizar.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        Me.BtnAtualizar.ForeColor = System.Drawing.SystemColors.ControlText
        Me.BtnAtualizar.Image = Global.ValleVik.My.Resources.Resources.Abaixo
        Me.BtnAtualizar.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.BtnAtualizar.Location = New System.Drawing.Point(267, 24)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.Size = New System.Drawing.Size(27, 24)
        Me.BtnAtualizar.TabIndex = 177
        Me.BtnAtualizar.UseVisualStyleBackColor = True
        '
        'ToolBar1
        '
        Me.ToolBar1.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ToolBar1.Appearance = System.Windows.Forms.ToolBarAppearance.Flat
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbImprimir})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.Dock = System.Windows.Forms.DockStyle.None
        Me.ToolBar1.DropDownArrows = True
        Me.ToolBar1.Font = New System.Drawing.Font("Verdana", 8.25!)
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.ImeMode = System.Windows.Forms.ImeMode.NoControl
        Me.ToolBar1.Location = New System.Drawing.Point(459, 12)
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.ShowToolTips = True
        Me.ToolBar1.Size = New System.Drawing.Size(309, 42)
        Me.ToolBar1.TabIndex = 176
        Me.ToolBar1.TabStop = True
        Me.ToolBar1.TextAlign = System.Windows.Forms.ToolBarTextAlign.Right
        Me.ToolBar1.Wrappable = False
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
        Me.tbbNovo.ImageIndex = 1
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        Me.tbbNovo.Text = "Novo"
        '
        'tbbGravar
        '
        Me.tbbGravar.ImageIndex = 2
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        Me.tbbGravar.Text = "Salvar"
        '
        'tbbExcluir
        '
        Me.tbbExcluir.ImageIndex = 3
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        Me.tbbExcluir.Text = "Excluir"
        '
        'tbbImprimir
        '
        Me.tbbImprimir.ImageIndex = 4
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbImprimir.Tag = "Imprimir"
        Me.tbbImprimir.Text = "Imprimir"
        Me.tbbImprimir.Visible = False
        '
        'BarDockControl1
        '
        Me.BarDockControl1.CausesValidation = False
        Me.BarDockControl1.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl1.Location = New System.Drawing.Point(784, 0)
        Me.BarDockControl1.Size = New System.Drawing.Size(0, 565)
        '
        'BarDockControl2
        '
        Me.BarDockControl2.CausesValidation = False
        Me.BarDockControl2.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl2.Location = New System.Drawing.Point(0, 565)
        Me.BarDockControl2.Size = New System.Drawing.Size(784, 0)
        '
        'BarDockControl3
        '
        Me.BarDockControl3.CausesValidation = False
        Me.BarDockControl3.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl3.Location = New System.Drawing.Point(784, 0)
        Me.BarDockControl3.Size = New System.Drawing.Size(0, 565)
        '
        'BarDockControl4
        '
        Me.BarDockControl4.CausesValidation = False
        Me.BarDockControl4.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl4.Location = New System.Drawing.Point(0, 565)
        Me.BarDockControl4.Size = New System.Drawing.Size(784, 0)
        '
        'BarDockControl5
        '
        Me.BarDockControl5.CausesValidation = False
        Me.BarDockControl5.Dock = System.Windows.Forms.DockStyle.Right
        Me.BarDockControl5.Location = New System.Drawing.Point(784, 0)
        Me.BarDockControl5.Size = New System.Drawing.Size(0, 565)
        '
        'BarDockControl6
        '
        Me.BarDockControl6.CausesValidation = False
        Me.BarDockControl6.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.BarDockControl6.Location = New System.Drawing.Point(0, 565)
        Me.BarDockControl6.Size = New System.Drawing.Size(784, 0)
        '
        'FrmVeiculosGrupo
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(784, 565)
        Me.Controls.Add(Me.GridGroup)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.BarDockControl1)
        Me.Controls.Add(Me.BarDockControl2)
        Me.Controls.Add(Me.BarDockControl3)
        Me.Controls.Add(Me.BarDockControl4)
        Me.Controls.Add(Me.BarDockControl5)
        Me.Controls.Add(Me.BarDockControl6)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmVeiculosGrupo"
        Me.Text = "Grupo de Veículos"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryGroupBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewGroup, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.XtraTabPage1.ResumeLayout(False)
        Me.XtraTabPage1.PerformLayout()
        CType(Me.CboIcon.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ImageListIcons As System.Windows.Forms.ImageList
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents RepositoryGroupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents GridGroup As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewGroup As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryGroupID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryGroup As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryGroupNote As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryGroupIcon As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeZoneID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeZone As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTimeZoneOffset As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtID As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CboIcon As DevExpress.XtraEditors.ImageComboBoxEdit
    Friend WithEvents TxtAnot As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents LblOffset As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtGrupo As System.Windows.Forms.TextBox
    Friend WithEvents CboFuso As System.Windows.Forms.ComboBox
    Friend WithEvents BtnAtualizar As System.Windows.Forms.Button
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents BarDockControl1 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl2 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl3 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl4 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl5 As DevExpress.XtraBars.BarDockControl
    Friend WithEvents BarDockControl6 As DevExpress.XtraBars.BarDockControl
End Class
