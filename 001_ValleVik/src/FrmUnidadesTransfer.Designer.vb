<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class FrmUnidadesTransfer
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesTransfer))
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RadPrimario = New System.Windows.Forms.RadioButton()
        Me.RadSubdominio = New System.Windows.Forms.RadioButton()
        Me.DomainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.BtnAtualizar = New System.Windows.Forms.Button()
        Me.GridControlUnit = New DevExpress.XtraGrid.GridControl()
        Me.UnitsList2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewUnit = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.lstDominio = New System.Windows.Forms.ListBox()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UnitsList2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RadPrimario
        '
        resources.ApplyResources(Me.RadPrimario, "RadPrimario")
        Me.RadPrimario.Checked = True
        Me.RadPrimario.Name = "RadPrimario"
        Me.RadPrimario.TabStop = True
        Me.RadPrimario.UseVisualStyleBackColor = True
        '
        'RadSubdominio
        '
        resources.ApplyResources(Me.RadSubdominio, "RadSubdominio")
        Me.RadSubdominio.Name = "RadSubdominio"
        Me.RadSubdominio.UseVisualStyleBackColor = True
        '
        'DomainBindingSource
        '
        Me.DomainBindingSource.DataMember = "Domain"
        Me.DomainBindingSource.DataSource = Me.DSHelios
        '
        'btnGravar
        '
        resources.ApplyResources(Me.btnGravar, "btnGravar")
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.BackColor = System.Drawing.Color.Gainsboro
        resources.ApplyResources(Me.BtnAtualizar, "BtnAtualizar")
        Me.BtnAtualizar.ForeColor = System.Drawing.Color.DarkSlateGray
        Me.BtnAtualizar.Image = My.Resources.Resources.Abaixo
        Me.BtnAtualizar.Name = "BtnAtualizar"
        Me.BtnAtualizar.UseVisualStyleBackColor = True
        '
        'GridControlUnit
        '
        resources.ApplyResources(Me.GridControlUnit, "GridControlUnit")
        Me.GridControlUnit.DataSource = Me.UnitsList2BindingSource
        Me.GridControlUnit.MainView = Me.GridViewUnit
        Me.GridControlUnit.Name = "GridControlUnit"
        Me.GridControlUnit.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnit})
        '
        'UnitsList2BindingSource
        '
        Me.UnitsList2BindingSource.DataMember = "UnitsList2"
        Me.UnitsList2BindingSource.DataSource = Me.DSHelios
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
        Me.GridViewUnit.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected, Me.colUnitID, Me.colRepositoryID, Me.colRepository, Me.colAccountID, Me.colAccount})
        Me.GridViewUnit.GridControl = Me.GridControlUnit
        resources.ApplyResources(Me.GridViewUnit, "GridViewUnit")
        Me.GridViewUnit.Name = "GridViewUnit"
        Me.GridViewUnit.OptionsView.ShowFooter = True
        '
        'colSelected
        '
        resources.ApplyResources(Me.colSelected, "colSelected")
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.OptionsColumn.AllowEdit = False
        '
        'colRepositoryID
        '
        resources.ApplyResources(Me.colRepositoryID, "colRepositoryID")
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.OptionsColumn.AllowEdit = False
        '
        'colRepository
        '
        resources.ApplyResources(Me.colRepository, "colRepository")
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.OptionsColumn.AllowEdit = False
        '
        'colAccountID
        '
        resources.ApplyResources(Me.colAccountID, "colAccountID")
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        Me.colAccountID.OptionsColumn.AllowEdit = False
        '
        'colAccount
        '
        resources.ApplyResources(Me.colAccount, "colAccount")
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        Me.colAccount.OptionsColumn.AllowEdit = False
        '
        'lstDominio
        '
        resources.ApplyResources(Me.lstDominio, "lstDominio")
        Me.lstDominio.DataSource = Me.DomainBindingSource
        Me.lstDominio.DisplayMember = "Domain"
        Me.lstDominio.FormattingEnabled = True
        Me.lstDominio.Name = "lstDominio"
        Me.lstDominio.ValueMember = "DomainID"
        '
        'FrmUnidadesTransfer
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.lstDominio)
        Me.Controls.Add(Me.GridControlUnit)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.RadSubdominio)
        Me.Controls.Add(Me.RadPrimario)
        Me.Name = "FrmUnidadesTransfer"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlUnit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UnitsList2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents RadPrimario As System.Windows.Forms.RadioButton
    Friend WithEvents RadSubdominio As System.Windows.Forms.RadioButton
    Friend WithEvents DomainBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents BtnAtualizar As System.Windows.Forms.Button
    Friend WithEvents GridControlUnit As DevExpress.XtraGrid.GridControl
    Friend WithEvents UnitsList2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GridViewUnit As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents lstDominio As System.Windows.Forms.ListBox
End Class
