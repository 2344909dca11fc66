<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDominio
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDominio))
        Me.GridCtrlDomain = New DevExpress.XtraGrid.GridControl()
        Me.DomainBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewDomain = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colDomainID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDomainUI = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDomain = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDomainDesc = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPrimaryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDomainLang = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIPCheck = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAllowSub = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnAtualizar = New System.Windows.Forms.Button()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtSubdominio = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.ChkAllowSub = New System.Windows.Forms.CheckBox()
        Me.btnGravar = New System.Windows.Forms.Button()
        Me.Line3Dh1 = New Line3Dh()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.TxtDominio = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        CType(Me.GridCtrlDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewDomain, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridCtrlDomain
        '
        resources.ApplyResources(Me.GridCtrlDomain, "GridCtrlDomain")
        Me.GridCtrlDomain.DataSource = Me.DomainBindingSource
        Me.GridCtrlDomain.MainView = Me.GridViewDomain
        Me.GridCtrlDomain.Name = "GridCtrlDomain"
        Me.GridCtrlDomain.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewDomain})
        '
        'DomainBindingSource
        '
        Me.DomainBindingSource.DataMember = "Domain"
        Me.DomainBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewDomain
        '
        Me.GridViewDomain.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewDomain.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewDomain.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewDomain.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewDomain.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewDomain.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewDomain.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewDomain.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewDomain.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewDomain.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewDomain.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewDomain.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewDomain.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewDomain.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewDomain.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewDomain.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewDomain.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewDomain.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewDomain.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewDomain.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewDomain.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewDomain.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colDomainID, Me.colDomainUI, Me.colDomain, Me.colDomainDesc, Me.colPrimaryID, Me.colDomainLang, Me.colIPCheck, Me.colAllowSub})
        Me.GridViewDomain.GridControl = Me.GridCtrlDomain
        Me.GridViewDomain.Name = "GridViewDomain"
        Me.GridViewDomain.OptionsBehavior.Editable = False
        Me.GridViewDomain.OptionsView.ShowGroupPanel = False
        '
        'colDomainID
        '
        resources.ApplyResources(Me.colDomainID, "colDomainID")
        Me.colDomainID.FieldName = "DomainID"
        Me.colDomainID.Name = "colDomainID"
        Me.colDomainID.OptionsColumn.ShowInCustomizationForm = False
        '
        'colDomainUI
        '
        resources.ApplyResources(Me.colDomainUI, "colDomainUI")
        Me.colDomainUI.FieldName = "DomainUI"
        Me.colDomainUI.Name = "colDomainUI"
        '
        'colDomain
        '
        resources.ApplyResources(Me.colDomain, "colDomain")
        Me.colDomain.FieldName = "Domain"
        Me.colDomain.Name = "colDomain"
        '
        'colDomainDesc
        '
        resources.ApplyResources(Me.colDomainDesc, "colDomainDesc")
        Me.colDomainDesc.FieldName = "DomainDesc"
        Me.colDomainDesc.Name = "colDomainDesc"
        '
        'colPrimaryID
        '
        resources.ApplyResources(Me.colPrimaryID, "colPrimaryID")
        Me.colPrimaryID.FieldName = "PrimaryID"
        Me.colPrimaryID.Name = "colPrimaryID"
        '
        'colDomainLang
        '
        resources.ApplyResources(Me.colDomainLang, "colDomainLang")
        Me.colDomainLang.FieldName = "DomainLang"
        Me.colDomainLang.Name = "colDomainLang"
        '
        'colIPCheck
        '
        resources.ApplyResources(Me.colIPCheck, "colIPCheck")
        Me.colIPCheck.FieldName = "IPCheck"
        Me.colIPCheck.Name = "colIPCheck"
        '
        'colAllowSub
        '
        Me.colAllowSub.AppearanceHeader.Options.UseTextOptions = True
        Me.colAllowSub.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colAllowSub, "colAllowSub")
        Me.colAllowSub.FieldName = "AllowSub"
        Me.colAllowSub.Name = "colAllowSub"
        Me.colAllowSub.OptionsColumn.FixedWidth = True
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
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TxtSubdominio
        '
        Me.TxtSubdominio.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        resources.ApplyResources(Me.TxtSubdominio, "TxtSubdominio")
        Me.TxtSubdominio.Name = "TxtSubdominio"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'ChkAllowSub
        '
        resources.ApplyResources(Me.ChkAllowSub, "ChkAllowSub")
        Me.ChkAllowSub.Name = "ChkAllowSub"
        Me.ChkAllowSub.UseVisualStyleBackColor = True
        '
        'btnGravar
        '
        resources.ApplyResources(Me.btnGravar, "btnGravar")
        Me.btnGravar.Name = "btnGravar"
        Me.btnGravar.UseVisualStyleBackColor = True
        '
        'Line3Dh1
        '
        resources.ApplyResources(Me.Line3Dh1, "Line3Dh1")
        Me.Line3Dh1.colorDown = System.Drawing.SystemColors.ControlLight
        Me.Line3Dh1.colorUp = System.Drawing.SystemColors.ControlDark
        Me.Line3Dh1.Name = "Line3Dh1"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'TxtDominio
        '
        Me.TxtDominio.CharacterCasing = System.Windows.Forms.CharacterCasing.Lower
        resources.ApplyResources(Me.TxtDominio, "TxtDominio")
        Me.TxtDominio.Name = "TxtDominio"
        Me.TxtDominio.ReadOnly = True
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'FrmDominio
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.TxtDominio)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Line3Dh1)
        Me.Controls.Add(Me.btnGravar)
        Me.Controls.Add(Me.ChkAllowSub)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TxtSubdominio)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.GridCtrlDomain)
        Me.Controls.Add(Me.Label1)
        Me.Name = "FrmDominio"
        CType(Me.GridCtrlDomain, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DomainBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewDomain, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GridCtrlDomain As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewDomain As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents colDomainUI As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDomain As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDomainDesc As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colPrimaryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDomainLang As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIPCheck As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAllowSub As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnAtualizar As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtSubdominio As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ChkAllowSub As System.Windows.Forms.CheckBox
    Friend WithEvents btnGravar As System.Windows.Forms.Button
    Friend WithEvents Line3Dh1 As Line3Dh
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TxtDominio As System.Windows.Forms.TextBox
    Friend WithEvents colDomainID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DomainBindingSource As System.Windows.Forms.BindingSource
End Class
