<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTimeLineExcluir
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTimeLineExcluir))
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.MonthCalendar2 = New System.Windows.Forms.MonthCalendar()
        Me.MonthCalendar1 = New System.Windows.Forms.MonthCalendar()
        Me.BtnExcluir = New DevExpress.XtraEditors.SimpleButton()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEditRepositories = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridViewRepositories = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnSair = New DevExpress.XtraEditors.SimpleButton()
        Me.ChkUnidade = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditRepositories.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRepositories, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkUnidade.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
        '
        'LabelControl3
        '
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.LabelControl3.Name = "LabelControl3"
        '
        'MonthCalendar2
        '
        resources.ApplyResources(Me.MonthCalendar2, "MonthCalendar2")
        Me.MonthCalendar2.MaxSelectionCount = 1
        Me.MonthCalendar2.Name = "MonthCalendar2"
        '
        'MonthCalendar1
        '
        resources.ApplyResources(Me.MonthCalendar1, "MonthCalendar1")
        Me.MonthCalendar1.MaxSelectionCount = 1
        Me.MonthCalendar1.Name = "MonthCalendar1"
        '
        'BtnExcluir
        '
        resources.ApplyResources(Me.BtnExcluir, "BtnExcluir")
        Me.BtnExcluir.Name = "BtnExcluir"
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RoutesBindingSource
        '
        Me.RoutesBindingSource.DataMember = "Routes"
        Me.RoutesBindingSource.DataSource = Me.DSHelios
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repository"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'GridLookUpEditRepositories
        '
        resources.ApplyResources(Me.GridLookUpEditRepositories, "GridLookUpEditRepositories")
        Me.GridLookUpEditRepositories.Name = "GridLookUpEditRepositories"
        Me.GridLookUpEditRepositories.Properties.AccessibleDescription = resources.GetString("GridLookUpEditRepositories.Properties.AccessibleDescription")
        Me.GridLookUpEditRepositories.Properties.AccessibleName = resources.GetString("GridLookUpEditRepositories.Properties.AccessibleName")
        Me.GridLookUpEditRepositories.Properties.AutoHeight = CType(resources.GetObject("GridLookUpEditRepositories.Properties.AutoHeight"), Boolean)
        Me.GridLookUpEditRepositories.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("GridLookUpEditRepositories.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.GridLookUpEditRepositories.Properties.DataSource = Me.RepositoriesBindingSource
        Me.GridLookUpEditRepositories.Properties.DisplayMember = "Repository"
        Me.GridLookUpEditRepositories.Properties.NullText = resources.GetString("GridLookUpEditRepositories.Properties.NullText")
        Me.GridLookUpEditRepositories.Properties.NullValuePrompt = resources.GetString("GridLookUpEditRepositories.Properties.NullValuePrompt")
        Me.GridLookUpEditRepositories.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("GridLookUpEditRepositories.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.GridLookUpEditRepositories.Properties.ValueMember = "RepositoryID"
        Me.GridLookUpEditRepositories.Properties.View = Me.GridViewRepositories
        '
        'GridViewRepositories
        '
        resources.ApplyResources(Me.GridViewRepositories, "GridViewRepositories")
        Me.GridViewRepositories.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository})
        Me.GridViewRepositories.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.RowFocus
        Me.GridViewRepositories.Name = "GridViewRepositories"
        Me.GridViewRepositories.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewRepositories.OptionsView.ShowGroupPanel = False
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
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
        '
        'ChkUnidade
        '
        resources.ApplyResources(Me.ChkUnidade, "ChkUnidade")
        Me.ChkUnidade.Name = "ChkUnidade"
        Me.ChkUnidade.Properties.AccessibleDescription = resources.GetString("ChkUnidade.Properties.AccessibleDescription")
        Me.ChkUnidade.Properties.AccessibleName = resources.GetString("ChkUnidade.Properties.AccessibleName")
        Me.ChkUnidade.Properties.Appearance.Font = CType(resources.GetObject("ChkUnidade.Properties.Appearance.Font"), System.Drawing.Font)
        Me.ChkUnidade.Properties.Appearance.GradientMode = CType(resources.GetObject("ChkUnidade.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ChkUnidade.Properties.Appearance.Image = CType(resources.GetObject("ChkUnidade.Properties.Appearance.Image"), System.Drawing.Image)
        Me.ChkUnidade.Properties.Appearance.Options.UseFont = True
        Me.ChkUnidade.Properties.AutoHeight = CType(resources.GetObject("ChkUnidade.Properties.AutoHeight"), Boolean)
        Me.ChkUnidade.Properties.Caption = resources.GetString("ChkUnidade.Properties.Caption")
        Me.ChkUnidade.Properties.DisplayValueChecked = resources.GetString("ChkUnidade.Properties.DisplayValueChecked")
        Me.ChkUnidade.Properties.DisplayValueGrayed = resources.GetString("ChkUnidade.Properties.DisplayValueGrayed")
        Me.ChkUnidade.Properties.DisplayValueUnchecked = resources.GetString("ChkUnidade.Properties.DisplayValueUnchecked")
        '
        'LabelControl2
        '
        resources.ApplyResources(Me.LabelControl2, "LabelControl2")
        Me.LabelControl2.Appearance.DisabledImage = CType(resources.GetObject("LabelControl2.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl2.Appearance.Font = CType(resources.GetObject("LabelControl2.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl2.Appearance.GradientMode = CType(resources.GetObject("LabelControl2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl2.Appearance.HoverImage = CType(resources.GetObject("LabelControl2.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl2.Appearance.Image = CType(resources.GetObject("LabelControl2.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl2.Appearance.PressedImage = CType(resources.GetObject("LabelControl2.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl2.Name = "LabelControl2"
        '
        'FrmTimeLineExcluir
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LabelControl2)
        Me.Controls.Add(Me.ChkUnidade)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.GridLookUpEditRepositories)
        Me.Controls.Add(Me.BtnExcluir)
        Me.Controls.Add(Me.LabelControl1)
        Me.Controls.Add(Me.LabelControl3)
        Me.Controls.Add(Me.MonthCalendar2)
        Me.Controls.Add(Me.MonthCalendar1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTimeLineExcluir"
        Me.TopMost = True
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditRepositories.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRepositories, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkUnidade.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MonthCalendar2 As System.Windows.Forms.MonthCalendar
    Friend WithEvents MonthCalendar1 As System.Windows.Forms.MonthCalendar
    Friend WithEvents BtnExcluir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridLookUpEditRepositories As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridViewRepositories As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ChkUnidade As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
End Class
