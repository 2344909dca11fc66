<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmAbastecimentoRegistro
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
    'Ele pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmAbastecimentoRegistro))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LblID = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.SpnLiters = New DevExpress.XtraEditors.SpinEdit()
        Me.SpnValue = New DevExpress.XtraEditors.SpinEdit()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.BtnSalvar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnSair = New DevExpress.XtraEditors.SimpleButton()
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridLookUpEditUnidades = New DevExpress.XtraEditors.GridLookUpEdit()
        Me.GridLookUpEditViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.SpnOdometer = New DevExpress.XtraEditors.SpinEdit()
        Me.DateEdit = New DevExpress.XtraEditors.DateEdit()
        CType(Me.SpnLiters.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpnValue.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditUnidades.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLookUpEditViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpnOdometer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'LblID
        '
        resources.ApplyResources(Me.LblID, "LblID")
        Me.LblID.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblID.Name = "LblID"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'SpnLiters
        '
        resources.ApplyResources(Me.SpnLiters, "SpnLiters")
        Me.SpnLiters.Name = "SpnLiters"
        Me.SpnLiters.Properties.AccessibleDescription = resources.GetString("SpnLiters.Properties.AccessibleDescription")
        Me.SpnLiters.Properties.AccessibleName = resources.GetString("SpnLiters.Properties.AccessibleName")
        Me.SpnLiters.Properties.AutoHeight = CType(resources.GetObject("SpnLiters.Properties.AutoHeight"), Boolean)
        Me.SpnLiters.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnLiters.Properties.Mask.AutoComplete = CType(resources.GetObject("SpnLiters.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpnLiters.Properties.Mask.BeepOnError = CType(resources.GetObject("SpnLiters.Properties.Mask.BeepOnError"), Boolean)
        Me.SpnLiters.Properties.Mask.EditMask = resources.GetString("SpnLiters.Properties.Mask.EditMask")
        Me.SpnLiters.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpnLiters.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpnLiters.Properties.Mask.MaskType = CType(resources.GetObject("SpnLiters.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpnLiters.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpnLiters.Properties.Mask.PlaceHolder"), Char)
        Me.SpnLiters.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpnLiters.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpnLiters.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpnLiters.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpnLiters.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpnLiters.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpnLiters.Properties.NullValuePrompt = resources.GetString("SpnLiters.Properties.NullValuePrompt")
        Me.SpnLiters.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpnLiters.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpnValue
        '
        resources.ApplyResources(Me.SpnValue, "SpnValue")
        Me.SpnValue.Name = "SpnValue"
        Me.SpnValue.Properties.AccessibleDescription = resources.GetString("SpnValue.Properties.AccessibleDescription")
        Me.SpnValue.Properties.AccessibleName = resources.GetString("SpnValue.Properties.AccessibleName")
        Me.SpnValue.Properties.AutoHeight = CType(resources.GetObject("SpnValue.Properties.AutoHeight"), Boolean)
        Me.SpnValue.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnValue.Properties.EditFormat.FormatString = "c"
        Me.SpnValue.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpnValue.Properties.Mask.AutoComplete = CType(resources.GetObject("SpnValue.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpnValue.Properties.Mask.BeepOnError = CType(resources.GetObject("SpnValue.Properties.Mask.BeepOnError"), Boolean)
        Me.SpnValue.Properties.Mask.EditMask = resources.GetString("SpnValue.Properties.Mask.EditMask")
        Me.SpnValue.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpnValue.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpnValue.Properties.Mask.MaskType = CType(resources.GetObject("SpnValue.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpnValue.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpnValue.Properties.Mask.PlaceHolder"), Char)
        Me.SpnValue.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpnValue.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpnValue.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpnValue.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpnValue.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpnValue.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpnValue.Properties.NullValuePrompt = resources.GetString("SpnValue.Properties.NullValuePrompt")
        Me.SpnValue.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpnValue.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'BtnSalvar
        '
        resources.ApplyResources(Me.BtnSalvar, "BtnSalvar")
        Me.BtnSalvar.Name = "BtnSalvar"
        '
        'BtnSair
        '
        resources.ApplyResources(Me.BtnSair, "BtnSair")
        Me.BtnSair.Name = "BtnSair"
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
        'GridLookUpEditUnidades
        '
        resources.ApplyResources(Me.GridLookUpEditUnidades, "GridLookUpEditUnidades")
        Me.GridLookUpEditUnidades.Name = "GridLookUpEditUnidades"
        Me.GridLookUpEditUnidades.Properties.AccessibleDescription = resources.GetString("GridLookUpEditUnidades.Properties.AccessibleDescription")
        Me.GridLookUpEditUnidades.Properties.AccessibleName = resources.GetString("GridLookUpEditUnidades.Properties.AccessibleName")
        Me.GridLookUpEditUnidades.Properties.AutoHeight = CType(resources.GetObject("GridLookUpEditUnidades.Properties.AutoHeight"), Boolean)
        Me.GridLookUpEditUnidades.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("GridLookUpEditUnidades.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.GridLookUpEditUnidades.Properties.DataSource = Me.RepositoriesBindingSource
        Me.GridLookUpEditUnidades.Properties.DisplayMember = "Repository"
        Me.GridLookUpEditUnidades.Properties.NullValuePrompt = resources.GetString("GridLookUpEditUnidades.Properties.NullValuePrompt")
        Me.GridLookUpEditUnidades.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("GridLookUpEditUnidades.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.GridLookUpEditUnidades.Properties.ValueMember = "RepositoryID"
        Me.GridLookUpEditUnidades.Properties.View = Me.GridLookUpEditViewUnidades
        '
        'GridLookUpEditViewUnidades
        '
        resources.ApplyResources(Me.GridLookUpEditViewUnidades, "GridLookUpEditViewUnidades")
        Me.GridLookUpEditViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colAccount, Me.colAccountID, Me.colRepository1, Me.colRepositoryID1})
        Me.GridLookUpEditViewUnidades.FocusRectStyle = DevExpress.XtraGrid.Views.Grid.DrawFocusRectStyle.CellFocus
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'SpnOdometer
        '
        resources.ApplyResources(Me.SpnOdometer, "SpnOdometer")
        Me.SpnOdometer.Name = "SpnOdometer"
        Me.SpnOdometer.Properties.AccessibleDescription = resources.GetString("SpnOdometer.Properties.AccessibleDescription")
        Me.SpnOdometer.Properties.AccessibleName = resources.GetString("SpnOdometer.Properties.AccessibleName")
        Me.SpnOdometer.Properties.AutoHeight = CType(resources.GetObject("SpnOdometer.Properties.AutoHeight"), Boolean)
        Me.SpnOdometer.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpnOdometer.Properties.DisplayFormat.FormatString = "000000"
        Me.SpnOdometer.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpnOdometer.Properties.EditFormat.FormatString = "000000"
        Me.SpnOdometer.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpnOdometer.Properties.Mask.AutoComplete = CType(resources.GetObject("SpnOdometer.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpnOdometer.Properties.Mask.BeepOnError = CType(resources.GetObject("SpnOdometer.Properties.Mask.BeepOnError"), Boolean)
        Me.SpnOdometer.Properties.Mask.EditMask = resources.GetString("SpnOdometer.Properties.Mask.EditMask")
        Me.SpnOdometer.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpnOdometer.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpnOdometer.Properties.Mask.MaskType = CType(resources.GetObject("SpnOdometer.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpnOdometer.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpnOdometer.Properties.Mask.PlaceHolder"), Char)
        Me.SpnOdometer.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpnOdometer.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpnOdometer.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpnOdometer.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpnOdometer.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpnOdometer.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpnOdometer.Properties.NullValuePrompt = resources.GetString("SpnOdometer.Properties.NullValuePrompt")
        Me.SpnOdometer.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpnOdometer.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'DateEdit
        '
        resources.ApplyResources(Me.DateEdit, "DateEdit")
        Me.DateEdit.Name = "DateEdit"
        Me.DateEdit.Properties.AccessibleDescription = resources.GetString("DateEdit.Properties.AccessibleDescription")
        Me.DateEdit.Properties.AccessibleName = resources.GetString("DateEdit.Properties.AccessibleName")
        Me.DateEdit.Properties.AutoHeight = CType(resources.GetObject("DateEdit.Properties.AutoHeight"), Boolean)
        Me.DateEdit.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEdit.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEdit.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEdit.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEdit.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEdit.Properties.Mask.EditMask = resources.GetString("DateEdit.Properties.Mask.EditMask")
        Me.DateEdit.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit.Properties.Mask.MaskType = CType(resources.GetObject("DateEdit.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit.Properties.Mask.PlaceHolder"), Char)
        Me.DateEdit.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit.Properties.NullValuePrompt = resources.GetString("DateEdit.Properties.NullValuePrompt")
        Me.DateEdit.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEdit.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEdit.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEdit.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEdit.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEdit.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEdit.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEdit.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEdit.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEdit.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'FrmAbastecimentoRegistro
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.DateEdit)
        Me.Controls.Add(Me.SpnOdometer)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.GridLookUpEditUnidades)
        Me.Controls.Add(Me.BtnSair)
        Me.Controls.Add(Me.BtnSalvar)
        Me.Controls.Add(Me.SpnValue)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.SpnLiters)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.LblID)
        Me.Controls.Add(Me.Label1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmAbastecimentoRegistro"
        CType(Me.SpnLiters.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpnValue.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditUnidades.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLookUpEditViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpnOdometer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblID As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents SpnLiters As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents SpnValue As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents BtnSalvar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridLookUpEditUnidades As DevExpress.XtraEditors.GridLookUpEdit
    Friend WithEvents GridLookUpEditViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents SpnOdometer As DevExpress.XtraEditors.SpinEdit
    Friend WithEvents DateEdit As DevExpress.XtraEditors.DateEdit
End Class
