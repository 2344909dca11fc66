<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQuilometragem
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmQuilometragem))
        Me.GridControlKm = New DevExpress.XtraGrid.GridControl()
        Me.KmReportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewKm = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CheckEdit = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colPlate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepositoryType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGSMStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSATStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriverID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDriver = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnZerarParcial = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.CheckEditAll = New DevExpress.XtraEditors.CheckEdit()
        Me.BtnCorrigirOdometro = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.GridControlKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.KmReportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewKm, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CheckEditAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GridControlKm
        '
        resources.ApplyResources(Me.GridControlKm, "GridControlKm")
        Me.GridControlKm.DataSource = Me.KmReportBindingSource
        Me.GridControlKm.MainView = Me.GridViewKm
        Me.GridControlKm.Name = "GridControlKm"
        Me.GridControlKm.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEdit})
        Me.GridControlKm.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewKm})
        '
        'KmReportBindingSource
        '
        Me.KmReportBindingSource.DataMember = "KmReport"
        Me.KmReportBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewKm
        '
        Me.GridViewKm.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewKm.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewKm.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewKm.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewKm.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewKm.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewKm.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewKm.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewKm.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewKm.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewKm.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewKm.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewKm.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewKm.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewKm.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewKm.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewKm.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewKm.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewKm.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewKm.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewKm.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewKm.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewKm.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewKm.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewKm.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewKm.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewKm.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewKm.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewKm.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewKm.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewKm.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewKm.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected, Me.colRepositoryID, Me.colRepository, Me.colPlate, Me.colRepositoryTypeID, Me.colRepositoryType, Me.colAccountID, Me.colAccount, Me.colGPSDate, Me.colGPSStatus, Me.colOdometer, Me.colOdometer2, Me.colGSMStatus, Me.colSATStatus, Me.colDriverID, Me.colDriver})
        Me.GridViewKm.CustomizationFormBounds = New System.Drawing.Rectangle(935, 322, 216, 199)
        Me.GridViewKm.GridControl = Me.GridControlKm
        Me.GridViewKm.Name = "GridViewKm"
        Me.GridViewKm.OptionsView.EnableAppearanceEvenRow = True
        Me.GridViewKm.OptionsView.EnableAppearanceOddRow = True
        Me.GridViewKm.OptionsView.ShowAutoFilterRow = True
        '
        'colSelected
        '
        resources.ApplyResources(Me.colSelected, "colSelected")
        Me.colSelected.ColumnEdit = Me.CheckEdit
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        '
        'CheckEdit
        '
        resources.ApplyResources(Me.CheckEdit, "CheckEdit")
        Me.CheckEdit.Name = "CheckEdit"
        Me.CheckEdit.NullStyle = DevExpress.XtraEditors.Controls.StyleIndeterminate.Unchecked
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
        'colPlate
        '
        resources.ApplyResources(Me.colPlate, "colPlate")
        Me.colPlate.FieldName = "Plate"
        Me.colPlate.Name = "colPlate"
        Me.colPlate.OptionsColumn.AllowEdit = False
        Me.colPlate.OptionsColumn.ReadOnly = True
        '
        'colRepositoryTypeID
        '
        resources.ApplyResources(Me.colRepositoryTypeID, "colRepositoryTypeID")
        Me.colRepositoryTypeID.FieldName = "RepositoryTypeID"
        Me.colRepositoryTypeID.Name = "colRepositoryTypeID"
        '
        'colRepositoryType
        '
        resources.ApplyResources(Me.colRepositoryType, "colRepositoryType")
        Me.colRepositoryType.FieldName = "RepositoryType"
        Me.colRepositoryType.Name = "colRepositoryType"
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
        'colGPSDate
        '
        resources.ApplyResources(Me.colGPSDate, "colGPSDate")
        Me.colGPSDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colGPSDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.OptionsColumn.AllowEdit = False
        '
        'colGPSStatus
        '
        resources.ApplyResources(Me.colGPSStatus, "colGPSStatus")
        Me.colGPSStatus.FieldName = "GPSStatus"
        Me.colGPSStatus.Name = "colGPSStatus"
        '
        'colOdometer
        '
        Me.colOdometer.AppearanceCell.Font = CType(resources.GetObject("colOdometer.AppearanceCell.Font"), System.Drawing.Font)
        Me.colOdometer.AppearanceCell.ForeColor = CType(resources.GetObject("colOdometer.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colOdometer.AppearanceCell.Options.UseFont = True
        Me.colOdometer.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colOdometer, "colOdometer")
        Me.colOdometer.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer.FieldName = "Odometer"
        Me.colOdometer.Name = "colOdometer"
        Me.colOdometer.OptionsColumn.AllowEdit = False
        Me.colOdometer.OptionsColumn.ReadOnly = True
        '
        'colOdometer2
        '
        Me.colOdometer2.AppearanceCell.Font = CType(resources.GetObject("colOdometer2.AppearanceCell.Font"), System.Drawing.Font)
        Me.colOdometer2.AppearanceCell.ForeColor = CType(resources.GetObject("colOdometer2.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colOdometer2.AppearanceCell.Options.UseFont = True
        Me.colOdometer2.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colOdometer2, "colOdometer2")
        Me.colOdometer2.DisplayFormat.FormatString = "#0.0"
        Me.colOdometer2.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colOdometer2.FieldName = "Odometer2"
        Me.colOdometer2.Name = "colOdometer2"
        Me.colOdometer2.OptionsColumn.AllowEdit = False
        Me.colOdometer2.OptionsColumn.ReadOnly = True
        '
        'colGSMStatus
        '
        resources.ApplyResources(Me.colGSMStatus, "colGSMStatus")
        Me.colGSMStatus.FieldName = "GSMStatus"
        Me.colGSMStatus.Name = "colGSMStatus"
        '
        'colSATStatus
        '
        resources.ApplyResources(Me.colSATStatus, "colSATStatus")
        Me.colSATStatus.FieldName = "SATStatus"
        Me.colSATStatus.Name = "colSATStatus"
        '
        'colDriverID
        '
        resources.ApplyResources(Me.colDriverID, "colDriverID")
        Me.colDriverID.FieldName = "DriverID"
        Me.colDriverID.Name = "colDriverID"
        Me.colDriverID.OptionsColumn.AllowEdit = False
        '
        'colDriver
        '
        resources.ApplyResources(Me.colDriver, "colDriver")
        Me.colDriver.FieldName = "Driver"
        Me.colDriver.Name = "colDriver"
        Me.colDriver.OptionsColumn.AllowEdit = False
        '
        'BtnZerarParcial
        '
        resources.ApplyResources(Me.BtnZerarParcial, "BtnZerarParcial")
        Me.BtnZerarParcial.Name = "BtnZerarParcial"
        '
        'BtnAtualizar
        '
        resources.ApplyResources(Me.BtnAtualizar, "BtnAtualizar")
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'BWorker
        '
        '
        'BtnImprimir
        '
        resources.ApplyResources(Me.BtnImprimir, "BtnImprimir")
        Me.BtnImprimir.Name = "BtnImprimir"
        '
        'CheckEditAll
        '
        resources.ApplyResources(Me.CheckEditAll, "CheckEditAll")
        Me.CheckEditAll.Name = "CheckEditAll"
        Me.CheckEditAll.Properties.Caption = resources.GetString("CheckEditAll.Properties.Caption")
        '
        'BtnCorrigirOdometro
        '
        resources.ApplyResources(Me.BtnCorrigirOdometro, "BtnCorrigirOdometro")
        Me.BtnCorrigirOdometro.Name = "BtnCorrigirOdometro"
        '
        'FrmQuilometragem
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnCorrigirOdometro)
        Me.Controls.Add(Me.CheckEditAll)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.BtnZerarParcial)
        Me.Controls.Add(Me.GridControlKm)
        Me.Name = "FrmQuilometragem"
        CType(Me.GridControlKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.KmReportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewKm, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CheckEditAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GridControlKm As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewKm As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents BtnZerarParcial As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents KmReportBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents colPlate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriverID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDriver As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents colSelected As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CheckEdit As DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit
    Friend WithEvents CheckEditAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepositoryTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGSMStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSATStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnCorrigirOdometro As DevExpress.XtraEditors.SimpleButton
End Class
