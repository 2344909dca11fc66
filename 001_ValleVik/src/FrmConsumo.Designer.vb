<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmConsumo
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

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer.
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmConsumo))
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnListar = New System.Windows.Forms.Button()
        Me.GridControlConsumption = New DevExpress.XtraGrid.GridControl()
        Me.FuelConsumptionBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewConsumption = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colKilometers = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLiters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colConsumption = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCost = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlConsumption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.FuelConsumptionBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewConsumption, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'BtnListar
        '
        Me.BtnListar.Image = Global.ValleVik.My.Resources.Resources.Abaixo
        resources.ApplyResources(Me.BtnListar, "BtnListar")
        Me.BtnListar.Name = "BtnListar"
        Me.BtnListar.UseVisualStyleBackColor = True
        '
        'GridControlConsumption
        '
        resources.ApplyResources(Me.GridControlConsumption, "GridControlConsumption")
        Me.GridControlConsumption.DataSource = Me.FuelConsumptionBindingSource
        Me.GridControlConsumption.MainView = Me.GridViewConsumption
        Me.GridControlConsumption.Name = "GridControlConsumption"
        Me.GridControlConsumption.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEdit})
        Me.GridControlConsumption.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewConsumption})
        '
        'FuelConsumptionBindingSource
        '
        Me.FuelConsumptionBindingSource.DataMember = "FuelConsumption"
        Me.FuelConsumptionBindingSource.DataSource = Me.DSHelios
        '
        'GridViewConsumption
        '
        Me.GridViewConsumption.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewConsumption.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewConsumption.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewConsumption.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewConsumption.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewConsumption.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewConsumption.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewConsumption.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewConsumption.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewConsumption.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewConsumption.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewConsumption.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewConsumption.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewConsumption.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewConsumption.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewConsumption.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewConsumption.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewConsumption.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewConsumption.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewConsumption.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewConsumption.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewConsumption.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewConsumption.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colKilometers, Me.colLiters, Me.colConsumption, Me.colCost})
        Me.GridViewConsumption.CustomizationFormBounds = New System.Drawing.Rectangle(935, 322, 216, 199)
        Me.GridViewConsumption.GridControl = Me.GridControlConsumption
        Me.GridViewConsumption.Name = "GridViewConsumption"
        Me.GridViewConsumption.OptionsBehavior.Editable = False
        Me.GridViewConsumption.OptionsBehavior.ReadOnly = True
        Me.GridViewConsumption.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewConsumption.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewConsumption.OptionsView.ShowAutoFilterRow = True
        Me.GridViewConsumption.OptionsView.ShowFooter = True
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
        Me.colRepository.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colRepository.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colRepository.Summary1"), resources.GetString("colRepository.Summary2"))})
        '
        'colKilometers
        '
        resources.ApplyResources(Me.colKilometers, "colKilometers")
        Me.colKilometers.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.colKilometers.FieldName = "Kilometers"
        Me.colKilometers.Name = "colKilometers"
        Me.colKilometers.OptionsColumn.ReadOnly = True
        Me.colKilometers.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colKilometers.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colKilometers.Summary1"), resources.GetString("colKilometers.Summary2"))})
        '
        'colLiters
        '
        resources.ApplyResources(Me.colLiters, "colLiters")
        Me.colLiters.DisplayFormat.FormatString = "0.0"
        Me.colLiters.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colLiters.FieldName = "Liters"
        Me.colLiters.Name = "colLiters"
        Me.colLiters.OptionsColumn.ReadOnly = True
        Me.colLiters.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colLiters.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colLiters.Summary1"), resources.GetString("colLiters.Summary2"))})
        '
        'colConsumption
        '
        resources.ApplyResources(Me.colConsumption, "colConsumption")
        Me.colConsumption.DisplayFormat.FormatString = "0.0"
        Me.colConsumption.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colConsumption.FieldName = "Consumption"
        Me.colConsumption.Name = "colConsumption"
        Me.colConsumption.OptionsColumn.ReadOnly = True
        Me.colConsumption.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colConsumption.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colConsumption.Summary1"), resources.GetString("colConsumption.Summary2"))})
        '
        'colCost
        '
        resources.ApplyResources(Me.colCost, "colCost")
        Me.colCost.DisplayFormat.FormatString = "0.00"
        Me.colCost.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colCost.FieldName = "Cost"
        Me.colCost.Name = "colCost"
        Me.colCost.OptionsColumn.ReadOnly = True
        Me.colCost.Summary.AddRange(New DevExpress.XtraGrid.GridSummaryItem() {New DevExpress.XtraGrid.GridColumnSummaryItem(CType(resources.GetObject("colCost.Summary"), DevExpress.Data.SummaryItemType), resources.GetString("colCost.Summary1"), resources.GetString("colCost.Summary2"))})
        '
        'CheckEdit
        '
        resources.ApplyResources(Me.CheckEdit, "CheckEdit")
        Me.CheckEdit.Name = "CheckEdit"
        Me.CheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbImprimir})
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
        'tbbImprimir
        '
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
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
        Me.DateEdit1.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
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
        Me.DateEdit2.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        '
        'FrmConsumo
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DateEdit2)
        Me.Controls.Add(Me.DateEdit1)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnListar)
        Me.Controls.Add(Me.GridControlConsumption)
        Me.Name = "FrmConsumo"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlConsumption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.FuelConsumptionBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewConsumption, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnListar As System.Windows.Forms.Button
    Friend WithEvents GridControlConsumption As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewConsumption As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents FuelConsumptionBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colKilometers As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLiters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colConsumption As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCost As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
End Class
