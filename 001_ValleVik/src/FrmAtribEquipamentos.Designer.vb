<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAtribEquipamentos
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAtribEquipamentos))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridControlRep = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRep = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colARepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colARepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.GridControlUnit = New DevExpress.XtraGrid.GridControl()
        Me.UnitsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewUnit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colBUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colBAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridControlAtrib = New DevExpress.XtraGrid.GridControl()
        Me.UnitsListBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewAtrib = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAdicionar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizarRep = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizarUnit = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizarAtrib = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnRemover = New DevExpress.XtraEditors.SimpleButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsListBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Name = "ToolBar1"
        Me.ToolBar1.TabStop = True
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControlRep
        '
        resources.ApplyResources(Me.GridControlRep, "GridControlRep")
        Me.GridControlRep.DataSource = Me.RepositoriesBindingSource
        Me.GridControlRep.MainView = Me.GridViewRep
        Me.GridControlRep.Name = "GridControlRep"
        Me.GridControlRep.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRep})
        '
        'GridViewRep
        '
        Me.GridViewRep.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewRep.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewRep.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewRep.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewRep.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRep.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewRep.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewRep.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewRep.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewRep.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewRep.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewRep.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRep.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewRep.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewRep.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewRep.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRep.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewRep.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewRep.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRep.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewRep.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewRep.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewRep.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewRep.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewRep.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewRep.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewRep.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewRep.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewRep.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewRep.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colARepositoryID, Me.colARepository, Me.colAAccountID, Me.colAAccount})
        Me.GridViewRep.GridControl = Me.GridControlRep
        resources.ApplyResources(Me.GridViewRep, "GridViewRep")
        Me.GridViewRep.Name = "GridViewRep"
        Me.GridViewRep.OptionsBehavior.Editable = False
        Me.GridViewRep.OptionsView.ShowAutoFilterRow = True
        Me.GridViewRep.OptionsView.ShowFooter = True
        Me.GridViewRep.OptionsView.ShowGroupPanel = False
        '
        'colARepositoryID
        '
        resources.ApplyResources(Me.colARepositoryID, "colARepositoryID")
        Me.colARepositoryID.FieldName = "RepositoryID"
        Me.colARepositoryID.Name = "colARepositoryID"
        '
        'colARepository
        '
        resources.ApplyResources(Me.colARepository, "colARepository")
        Me.colARepository.FieldName = "Repository"
        Me.colARepository.Name = "colARepository"
        '
        'colAAccountID
        '
        resources.ApplyResources(Me.colAAccountID, "colAAccountID")
        Me.colAAccountID.FieldName = "AccountID"
        Me.colAAccountID.Name = "colAAccountID"
        '
        'colAAccount
        '
        resources.ApplyResources(Me.colAAccount, "colAAccount")
        Me.colAAccount.FieldName = "Account"
        Me.colAAccount.Name = "colAAccount"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'GridControlUnit
        '
        resources.ApplyResources(Me.GridControlUnit, "GridControlUnit")
        Me.GridControlUnit.DataSource = Me.UnitsListBindingSource
        Me.GridControlUnit.MainView = Me.GridViewUnit
        Me.GridControlUnit.Name = "GridControlUnit"
        Me.GridControlUnit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnit})
        '
        'UnitsListBindingSource
        '
        Me.UnitsListBindingSource.DataMember = "UnitsList"
        Me.UnitsListBindingSource.DataSource = Me.DSHelios
        '
        'GridViewUnit
        '
        Me.GridViewUnit.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewUnit.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewUnit.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewUnit.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewUnit.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnit.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewUnit.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewUnit.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewUnit.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewUnit.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewUnit.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewUnit.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnit.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewUnit.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewUnit.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewUnit.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewUnit.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewUnit.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewUnit.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnit.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewUnit.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewUnit.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewUnit.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewUnit.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewUnit.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewUnit.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewUnit.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewUnit.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewUnit.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewUnit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colBUnitID, Me.colBRepositoryID, Me.colBRepository, Me.colBAccountID, Me.colBAccount})
        Me.GridViewUnit.GridControl = Me.GridControlUnit
        resources.ApplyResources(Me.GridViewUnit, "GridViewUnit")
        Me.GridViewUnit.Name = "GridViewUnit"
        Me.GridViewUnit.OptionsBehavior.Editable = False
        Me.GridViewUnit.OptionsView.ShowAutoFilterRow = True
        Me.GridViewUnit.OptionsView.ShowFooter = True
        Me.GridViewUnit.OptionsView.ShowGroupPanel = False
        '
        'colBUnitID
        '
        resources.ApplyResources(Me.colBUnitID, "colBUnitID")
        Me.colBUnitID.FieldName = "UnitID"
        Me.colBUnitID.Name = "colBUnitID"
        '
        'colBRepositoryID
        '
        resources.ApplyResources(Me.colBRepositoryID, "colBRepositoryID")
        Me.colBRepositoryID.FieldName = "RepositoryID"
        Me.colBRepositoryID.Name = "colBRepositoryID"
        '
        'colBRepository
        '
        resources.ApplyResources(Me.colBRepository, "colBRepository")
        Me.colBRepository.FieldName = "Repository"
        Me.colBRepository.Name = "colBRepository"
        '
        'colBAccountID
        '
        resources.ApplyResources(Me.colBAccountID, "colBAccountID")
        Me.colBAccountID.FieldName = "AccountID"
        Me.colBAccountID.Name = "colBAccountID"
        '
        'colBAccount
        '
        resources.ApplyResources(Me.colBAccount, "colBAccount")
        Me.colBAccount.FieldName = "Account"
        Me.colBAccount.Name = "colBAccount"
        '
        'GridControlAtrib
        '
        resources.ApplyResources(Me.GridControlAtrib, "GridControlAtrib")
        Me.GridControlAtrib.DataSource = Me.UnitsListBindingSource2
        Me.GridControlAtrib.MainView = Me.GridViewAtrib
        Me.GridControlAtrib.Name = "GridControlAtrib"
        Me.GridControlAtrib.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAtrib})
        '
        'UnitsListBindingSource2
        '
        Me.UnitsListBindingSource2.DataMember = "UnitsList"
        Me.UnitsListBindingSource2.DataSource = Me.DSHelios
        '
        'GridViewAtrib
        '
        Me.GridViewAtrib.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewAtrib.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewAtrib.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewAtrib.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewAtrib.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewAtrib.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewAtrib.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewAtrib.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewAtrib.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewAtrib.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewAtrib.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewAtrib.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewAtrib.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewAtrib.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewAtrib.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewAtrib.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewAtrib.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewAtrib.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCUnitID, Me.colCRepositoryID, Me.colCRepository, Me.colCAccountID, Me.colCAccount})
        Me.GridViewAtrib.GridControl = Me.GridControlAtrib
        resources.ApplyResources(Me.GridViewAtrib, "GridViewAtrib")
        Me.GridViewAtrib.Name = "GridViewAtrib"
        Me.GridViewAtrib.OptionsBehavior.Editable = False
        Me.GridViewAtrib.OptionsView.ShowAutoFilterRow = True
        Me.GridViewAtrib.OptionsView.ShowFooter = True
        Me.GridViewAtrib.OptionsView.ShowGroupPanel = False
        '
        'colCUnitID
        '
        resources.ApplyResources(Me.colCUnitID, "colCUnitID")
        Me.colCUnitID.FieldName = "UnitID"
        Me.colCUnitID.Name = "colCUnitID"
        Me.colCUnitID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCRepositoryID
        '
        resources.ApplyResources(Me.colCRepositoryID, "colCRepositoryID")
        Me.colCRepositoryID.FieldName = "RepositoryID"
        Me.colCRepositoryID.Name = "colCRepositoryID"
        Me.colCRepositoryID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colCRepository
        '
        resources.ApplyResources(Me.colCRepository, "colCRepository")
        Me.colCRepository.FieldName = "Repository"
        Me.colCRepository.Name = "colCRepository"
        Me.colCRepository.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colCAccountID
        '
        resources.ApplyResources(Me.colCAccountID, "colCAccountID")
        Me.colCAccountID.FieldName = "AccountID"
        Me.colCAccountID.Name = "colCAccountID"
        Me.colCAccountID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colCAccount
        '
        resources.ApplyResources(Me.colCAccount, "colCAccount")
        Me.colCAccount.FieldName = "Account"
        Me.colCAccount.Name = "colCAccount"
        Me.colCAccount.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'BtnAdicionar
        '
        Me.BtnAdicionar.Appearance.Font = CType(resources.GetObject("BtnAdicionar.Appearance.Font"), System.Drawing.Font)
        Me.BtnAdicionar.Appearance.Options.UseFont = True
        Me.BtnAdicionar.Image = My.Resources.Resources.Direita
        Me.BtnAdicionar.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        resources.ApplyResources(Me.BtnAdicionar, "BtnAdicionar")
        Me.BtnAdicionar.Name = "BtnAdicionar"
        '
        'BtnAtualizarRep
        '
        resources.ApplyResources(Me.BtnAtualizarRep, "BtnAtualizarRep")
        Me.BtnAtualizarRep.Appearance.Font = CType(resources.GetObject("BtnAtualizarRep.Appearance.Font"), System.Drawing.Font)
        Me.BtnAtualizarRep.Appearance.Options.UseFont = True
        Me.BtnAtualizarRep.Image = CType(resources.GetObject("BtnAtualizarRep.Image"), System.Drawing.Image)
        Me.BtnAtualizarRep.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnAtualizarRep.Name = "BtnAtualizarRep"
        '
        'BtnAtualizarUnit
        '
        resources.ApplyResources(Me.BtnAtualizarUnit, "BtnAtualizarUnit")
        Me.BtnAtualizarUnit.Appearance.Font = CType(resources.GetObject("BtnAtualizarUnit.Appearance.Font"), System.Drawing.Font)
        Me.BtnAtualizarUnit.Appearance.Options.UseFont = True
        Me.BtnAtualizarUnit.Image = CType(resources.GetObject("BtnAtualizarUnit.Image"), System.Drawing.Image)
        Me.BtnAtualizarUnit.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnAtualizarUnit.Name = "BtnAtualizarUnit"
        '
        'BtnAtualizarAtrib
        '
        resources.ApplyResources(Me.BtnAtualizarAtrib, "BtnAtualizarAtrib")
        Me.BtnAtualizarAtrib.Appearance.Font = CType(resources.GetObject("BtnAtualizarAtrib.Appearance.Font"), System.Drawing.Font)
        Me.BtnAtualizarAtrib.Appearance.Options.UseFont = True
        Me.BtnAtualizarAtrib.Image = CType(resources.GetObject("BtnAtualizarAtrib.Image"), System.Drawing.Image)
        Me.BtnAtualizarAtrib.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnAtualizarAtrib.Name = "BtnAtualizarAtrib"
        '
        'BtnRemover
        '
        resources.ApplyResources(Me.BtnRemover, "BtnRemover")
        Me.BtnRemover.Appearance.Font = CType(resources.GetObject("BtnRemover.Appearance.Font"), System.Drawing.Font)
        Me.BtnRemover.Appearance.Options.UseFont = True
        Me.BtnRemover.Image = CType(resources.GetObject("BtnRemover.Image"), System.Drawing.Image)
        Me.BtnRemover.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnRemover.Name = "BtnRemover"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'FrmAtribEquipamentos
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.BtnRemover)
        Me.Controls.Add(Me.BtnAtualizarAtrib)
        Me.Controls.Add(Me.BtnAtualizarUnit)
        Me.Controls.Add(Me.BtnAtualizarRep)
        Me.Controls.Add(Me.BtnAdicionar)
        Me.Controls.Add(Me.GridControlAtrib)
        Me.Controls.Add(Me.GridControlUnit)
        Me.Controls.Add(Me.GridControlRep)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.Label3)
        Me.Name = "FrmAtribEquipamentos"
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRep, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsListBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAtrib, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents GridControlRep As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRep As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents GridControlUnit As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewUnit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents UnitsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colBUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlAtrib As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAtrib As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colARepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colARepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents UnitsListBindingSource2 As System.Windows.Forms.BindingSource
    Friend WithEvents colCUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAdicionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizarRep As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizarUnit As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizarAtrib As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRemover As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
