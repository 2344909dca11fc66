<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbastecimento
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbastecimento))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbEditar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridControlFuel = New DevExpress.XtraGrid.GridControl()
        Me.FuelSupplyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewFuel = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colFSID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSLiters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSValue = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSOrigin = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFSTimestamp = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.BtnListar = New System.Windows.Forms.Button()
        Me.GridLookUpEditUnidades = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEditViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.ChkUnidade = New System.Windows.Forms.CheckBox()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.Label3 = New System.Windows.Forms.Label()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuelSupplyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewFuel, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditUnidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Edit24x24.png")
        Me.ImageListToolBar.Images.SetKeyName(2, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(4, "Excluir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(5, "Imprimir24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(6, "Edit24x24_2.png")
        Me.ImageListToolBar.Images.SetKeyName(7, "Exibir24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbNovo, Me.tbbEditar, Me.tbbExcluir, Me.tbbImprimir})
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
        'tbbNovo
        '
        resources.ApplyResources(Me.tbbNovo, "tbbNovo")
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        '
        'tbbEditar
        '
        resources.ApplyResources(Me.tbbEditar, "tbbEditar")
        Me.tbbEditar.Name = "tbbEditar"
        '
        'tbbExcluir
        '
        resources.ApplyResources(Me.tbbExcluir, "tbbExcluir")
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        '
        'tbbImprimir
        '
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridControlFuel
        '
        resources.ApplyResources(Me.GridControlFuel, "GridControlFuel")
        Me.GridControlFuel.DataSource = Me.FuelSupplyBindingSource
        Me.GridControlFuel.MainView = Me.GridViewFuel
        Me.GridControlFuel.Name = "GridControlFuel"
        Me.GridControlFuel.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEdit})
        Me.GridControlFuel.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewFuel})
        '
        'FuelSupplyBindingSource
        '
        Me.FuelSupplyBindingSource.DataMember = "FuelSupply"
        Me.FuelSupplyBindingSource.DataSource = Me.DSHelios
        '
        'GridViewFuel
        '
        Me.GridViewFuel.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewFuel.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewFuel.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewFuel.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewFuel.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewFuel.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewFuel.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewFuel.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewFuel.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewFuel.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewFuel.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewFuel.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewFuel.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewFuel.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewFuel.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewFuel.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewFuel.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewFuel.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewFuel.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewFuel.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewFuel.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewFuel.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewFuel.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewFuel.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewFuel.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewFuel.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewFuel.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewFuel.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewFuel.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewFuel.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colFSID, Me.colFSDate, Me.colFSOdometer, Me.colFSLiters, Me.colFSValue, Me.colFSOrigin, Me.colFSTimestamp, Me.colUserID, Me.colUser, Me.colRepositoryID, Me.colRepository})
        Me.GridViewFuel.CustomizationFormBounds = New System.Drawing.Rectangle(935, 322, 216, 199)
        Me.GridViewFuel.GridControl = Me.GridControlFuel
        Me.GridViewFuel.Name = "GridViewFuel"
        Me.GridViewFuel.OptionsBehavior.Editable = False
        Me.GridViewFuel.OptionsBehavior.ReadOnly = True
        Me.GridViewFuel.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewFuel.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewFuel.OptionsView.ShowAutoFilterRow = True
        Me.GridViewFuel.OptionsView.ShowFooter = True
        Me.GridViewFuel.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colFSDate, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colFSID
        '
        resources.ApplyResources(Me.colFSID, "colFSID")
        Me.colFSID.FieldName = "FSID"
        Me.colFSID.Name = "colFSID"
        Me.colFSID.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colFSID.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colFSID.Summary1"), resources.GetString("colFSID.Summary2"))})
        '
        'colFSDate
        '
        resources.ApplyResources(Me.colFSDate, "colFSDate")
        Me.colFSDate.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm"
        Me.colFSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFSDate.FieldName = "FSDate"
        Me.colFSDate.Name = "colFSDate"
        '
        'colFSOdometer
        '
        resources.ApplyResources(Me.colFSOdometer, "colFSOdometer")
        Me.colFSOdometer.DisplayFormat.FormatString = "000000"
        Me.colFSOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFSOdometer.FieldName = "FSOdometer"
        Me.colFSOdometer.Name = "colFSOdometer"
        '
        'colFSLiters
        '
        resources.ApplyResources(Me.colFSLiters, "colFSLiters")
        Me.colFSLiters.DisplayFormat.FormatString = "0.0"
        Me.colFSLiters.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFSLiters.FieldName = "FSLiters"
        Me.colFSLiters.Name = "colFSLiters"
        Me.colFSLiters.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colFSLiters.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colFSLiters.Summary1"), resources.GetString("colFSLiters.Summary2"))})
        '
        'colFSValue
        '
        resources.ApplyResources(Me.colFSValue, "colFSValue")
        Me.colFSValue.DisplayFormat.FormatString = "0.00"
        Me.colFSValue.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFSValue.FieldName = "FSValue"
        Me.colFSValue.Name = "colFSValue"
        Me.colFSValue.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colFSValue.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colFSValue.Summary1"), resources.GetString("colFSValue.Summary2"))})
        '
        'colFSOrigin
        '
        resources.ApplyResources(Me.colFSOrigin, "colFSOrigin")
        Me.colFSOrigin.FieldName = "FSOrigin"
        Me.colFSOrigin.Name = "colFSOrigin"
        '
        'colFSTimestamp
        '
        resources.ApplyResources(Me.colFSTimestamp, "colFSTimestamp")
        Me.colFSTimestamp.DisplayFormat.FormatString = "dd/MM/yyyy HH:mm"
        Me.colFSTimestamp.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colFSTimestamp.FieldName = "FSTimestamp"
        Me.colFSTimestamp.Name = "colFSTimestamp"
        '
        'colUserID
        '
        resources.ApplyResources(Me.colUserID, "colUserID")
        Me.colUserID.FieldName = "UserID"
        Me.colUserID.Name = "colUserID"
        '
        'colUser
        '
        resources.ApplyResources(Me.colUser, "colUser")
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        '
        'colRepositoryID
        '
        resources.ApplyResources(Me.colRepositoryID, "colRepositoryID")
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        '
        'colRepository
        '
        resources.ApplyResources(Me.colRepository, "colRepository")
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        '
        'CheckEdit
        '
        resources.ApplyResources(Me.CheckEdit, "CheckEdit")
        Me.CheckEdit.Name = "CheckEdit"
        Me.CheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Grayed
        '
        'BtnListar
        '
        Me.BtnListar.Image = My.Resources.Resources.Abaixo
        resources.ApplyResources(Me.BtnListar, "BtnListar")
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.UseVisualStyleBackColor = True
        '
        'GridLookUpEditUnidades
        '
        resources.ApplyResources(Me.GridLookUpEditUnidades, "GridLookUpEditUnidades")
        Me.GridLookUpEditUnidades.Name = "GridLookUpEditUnidades"
        Me.GridLookUpEditUnidades.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("GridLookUpEditUnidades.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.GridLookUpEditUnidades.Properties.DataSource = Me.RepositoriesBindingSource
        Me.GridLookUpEditUnidades.Properties.DisplayMember = "Repository"
        Me.GridLookUpEditUnidades.Properties.NullValuePrompt = resources.GetString("GridLookUpEditUnidades.Properties.NullValuePrompt")
        Me.GridLookUpEditUnidades.Properties.ValueMember = "RepositoryID"
        Me.GridLookUpEditUnidades.Properties.View = Me.GridLookUpEditViewUnidades
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'GridLookUpEditViewUnidades
        '
        Me.GridLookUpEditViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccount, Me.colAccountID, Me.colRepository1, Me.colRepositoryID1})
        Me.GridLookUpEditViewUnidades.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridLookUpEditViewUnidades.Name = "GridLookUpEditViewUnidades"
        Me.GridLookUpEditViewUnidades.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridLookUpEditViewUnidades.OptionsView.ShowGroupPanel = False
        '
        'colAccount
        '
        resources.ApplyResources(Me.colAccount, "colAccount")
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'colAccountID
        '
        resources.ApplyResources(Me.colAccountID, "colAccountID")
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        '
        'colRepository1
        '
        resources.ApplyResources(Me.colRepository1, "colRepository1")
        Me.colRepository1.FieldName = "Repository"
        Me.colRepository1.Name = "colRepository1"
        '
        'colRepositoryID1
        '
        resources.ApplyResources(Me.colRepositoryID1, "colRepositoryID1")
        Me.colRepositoryID1.FieldName = "RepositoryID"
        Me.colRepositoryID1.Name = "colRepositoryID1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'ChkUnidade
        '
        resources.ApplyResources(Me.ChkUnidade, "ChkUnidade")
        Me.ChkUnidade.Name = "ChkUnidade"
        Me.ChkUnidade.UseVisualStyleBackColor = True
        '
        'DateEdit2
        '
        resources.ApplyResources(Me.DateEdit2, "DateEdit2")
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit2.Properties.Mask.EditMask = resources.GetString("DateEdit2.Properties.Mask.EditMask")
        Me.DateEdit2.Properties.NullValuePrompt = resources.GetString("DateEdit2.Properties.NullValuePrompt")
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit2.Properties.VistaTimeProperties.NullValuePrompt")
        '
        'DateEdit1
        '
        resources.ApplyResources(Me.DateEdit1, "DateEdit1")
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit1.Properties.Mask.EditMask = resources.GetString("DateEdit1.Properties.Mask.EditMask")
        Me.DateEdit1.Properties.NullValuePrompt = resources.GetString("DateEdit1.Properties.NullValuePrompt")
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit1.Properties.VistaTimeProperties.NullValuePrompt")
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'FrmAbastecimento
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.ChkUnidade)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.GridLookUpEditUnidades)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.GridControlFuel)
        Me.Controls.Add(Me.ToolBar1)
        Me.Name = "FrmAbastecimento"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuelSupplyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewFuel, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditUnidades.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents GridControlFuel As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewFuel As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents tbbEditar As System.Windows.Forms.ToolBarButton
    Friend WithEvents FuelSupplyBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colFSID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSLiters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSValue As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSOrigin As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFSTimestamp As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnListar As System.Windows.Forms.Button
    Friend WithEvents GridLookUpEditUnidades As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEditViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkUnidade As System.Windows.Forms.CheckBox
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
