<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPersonalizacao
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPersonalizacao))
        Me.XtraTabControl1 = New DevExpress.XtraTab.XtraTabControl()
        Me.TabCmd = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGravarComandos = New System.Windows.Forms.Button()
        Me.GridCtrlCmd = New DevExpress.XtraGrid.GridControl()
        Me.CommandsProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewCmd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdVisible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.TabEvt = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGravarEventos = New System.Windows.Forms.Button()
        Me.GridCtrlEvt = New DevExpress.XtraGrid.GridControl()
        Me.EventsListBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewEvt = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvtType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvtTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImgCboxSeverity = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.TabPar = New DevExpress.XtraTab.XtraTabPage()
        Me.BtnGravarParametros = New System.Windows.Forms.Button()
        Me.GridCtrlPar = New DevExpress.XtraGrid.GridControl()
        Me.ParametersProfileBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridViewPar = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colParID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameter = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParLabel = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParDefault = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.SpinEdit = New DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit()
        Me.colParVisible = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboEquipamento = New System.Windows.Forms.ComboBox()
        Me.HardwareBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label4 = New System.Windows.Forms.Label()
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.XtraTabControl1.SuspendLayout()
        Me.TabCmd.SuspendLayout()
        CType(Me.GridCtrlCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommandsProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabEvt.SuspendLayout()
        CType(Me.GridCtrlEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventsListBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImgCboxSeverity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPar.SuspendLayout()
        CType(Me.GridCtrlPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ParametersProfileBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewPar, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SpinEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HardwareBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'XtraTabControl1
        '
        resources.ApplyResources(Me.XtraTabControl1, "XtraTabControl1")
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TabCmd
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabCmd, Me.TabEvt, Me.TabPar})
        '
        'TabCmd
        '
        Me.TabCmd.Controls.Add(Me.BtnGravarComandos)
        Me.TabCmd.Controls.Add(Me.GridCtrlCmd)
        Me.TabCmd.Name = "TabCmd"
        resources.ApplyResources(Me.TabCmd, "TabCmd")
        '
        'BtnGravarComandos
        '
        resources.ApplyResources(Me.BtnGravarComandos, "BtnGravarComandos")
        Me.BtnGravarComandos.Name = "BtnGravarComandos"
        Me.BtnGravarComandos.UseVisualStyleBackColor = True
        '
        'GridCtrlCmd
        '
        resources.ApplyResources(Me.GridCtrlCmd, "GridCtrlCmd")
        Me.GridCtrlCmd.DataSource = Me.CommandsProfileBindingSource
        Me.GridCtrlCmd.MainView = Me.GridViewCmd
        Me.GridCtrlCmd.Name = "GridCtrlCmd"
        Me.GridCtrlCmd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewCmd})
        '
        'CommandsProfileBindingSource
        '
        Me.CommandsProfileBindingSource.DataMember = "CommandsProfile"
        Me.CommandsProfileBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewCmd
        '
        Me.GridViewCmd.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewCmd.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewCmd.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewCmd.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewCmd.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewCmd.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewCmd.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewCmd.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewCmd.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewCmd.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewCmd.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewCmd.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewCmd.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewCmd.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewCmd.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewCmd.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewCmd.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewCmd.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewCmd.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewCmd.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewCmd.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewCmd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colCmdID, Me.colCommand, Me.colCmdLabel, Me.colCmdVisible})
        Me.GridViewCmd.GridControl = Me.GridCtrlCmd
        Me.GridViewCmd.Name = "GridViewCmd"
        Me.GridViewCmd.OptionsView.ShowGroupPanel = False
        '
        'colCmdID
        '
        resources.ApplyResources(Me.colCmdID, "colCmdID")
        Me.colCmdID.FieldName = "CmdID"
        Me.colCmdID.Name = "colCmdID"
        Me.colCmdID.OptionsColumn.AllowEdit = False
        '
        'colCommand
        '
        resources.ApplyResources(Me.colCommand, "colCommand")
        Me.colCommand.FieldName = "Command"
        Me.colCommand.Name = "colCommand"
        Me.colCommand.OptionsColumn.AllowEdit = False
        '
        'colCmdLabel
        '
        resources.ApplyResources(Me.colCmdLabel, "colCmdLabel")
        Me.colCmdLabel.FieldName = "CmdLabel"
        Me.colCmdLabel.Name = "colCmdLabel"
        '
        'colCmdVisible
        '
        Me.colCmdVisible.AppearanceHeader.Options.UseTextOptions = True
        Me.colCmdVisible.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colCmdVisible, "colCmdVisible")
        Me.colCmdVisible.FieldName = "CmdVisible"
        Me.colCmdVisible.Name = "colCmdVisible"
        '
        'TabEvt
        '
        Me.TabEvt.Controls.Add(Me.BtnGravarEventos)
        Me.TabEvt.Controls.Add(Me.GridCtrlEvt)
        Me.TabEvt.Name = "TabEvt"
        resources.ApplyResources(Me.TabEvt, "TabEvt")
        '
        'BtnGravarEventos
        '
        resources.ApplyResources(Me.BtnGravarEventos, "BtnGravarEventos")
        Me.BtnGravarEventos.Name = "BtnGravarEventos"
        Me.BtnGravarEventos.UseVisualStyleBackColor = True
        '
        'GridCtrlEvt
        '
        resources.ApplyResources(Me.GridCtrlEvt, "GridCtrlEvt")
        Me.GridCtrlEvt.DataSource = Me.EventsListBindingSource
        Me.GridCtrlEvt.MainView = Me.GridViewEvt
        Me.GridCtrlEvt.Name = "GridCtrlEvt"
        Me.GridCtrlEvt.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.ImgCboxSeverity})
        Me.GridCtrlEvt.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewEvt})
        '
        'EventsListBindingSource
        '
        Me.EventsListBindingSource.DataMember = "EventsList"
        Me.EventsListBindingSource.DataSource = Me.DSHelios
        '
        'GridViewEvt
        '
        Me.GridViewEvt.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewEvt.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewEvt.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewEvt.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("GridViewEvt.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewEvt.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewEvt.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewEvt.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewEvt.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewEvt.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewEvt.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewEvt.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewEvt.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewEvt.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewEvt.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewEvt.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewEvt.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewEvt.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewEvt.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewEvt.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewEvt.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewEvt.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewEvt.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewEvt.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewEvt.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewEvt.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("GridViewEvt.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewEvt.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewEvt.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewEvt.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colEvent, Me.colEventID, Me.colEventLabel, Me.colEvtType, Me.colEvtTypeID, Me.colSeverity, Me.colSeverityID})
        Me.GridViewEvt.GridControl = Me.GridCtrlEvt
        Me.GridViewEvt.GroupCount = 1
        resources.ApplyResources(Me.GridViewEvt, "GridViewEvt")
        Me.GridViewEvt.Name = "GridViewEvt"
        Me.GridViewEvt.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewEvt.OptionsView.ShowGroupPanel = False
        Me.GridViewEvt.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colEvtType, DevExpress.Data.ColumnSortOrder.Ascending)})
        '
        'colEvent
        '
        resources.ApplyResources(Me.colEvent, "colEvent")
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        Me.colEvent.OptionsColumn.ReadOnly = True
        '
        'colEventID
        '
        resources.ApplyResources(Me.colEventID, "colEventID")
        Me.colEventID.FieldName = "EventID"
        Me.colEventID.Name = "colEventID"
        Me.colEventID.OptionsColumn.ReadOnly = True
        '
        'colEventLabel
        '
        resources.ApplyResources(Me.colEventLabel, "colEventLabel")
        Me.colEventLabel.FieldName = "EventLabel"
        Me.colEventLabel.Name = "colEventLabel"
        '
        'colEvtType
        '
        resources.ApplyResources(Me.colEvtType, "colEvtType")
        Me.colEvtType.FieldName = "EvtType"
        Me.colEvtType.Name = "colEvtType"
        Me.colEvtType.OptionsColumn.ReadOnly = True
        '
        'colEvtTypeID
        '
        resources.ApplyResources(Me.colEvtTypeID, "colEvtTypeID")
        Me.colEvtTypeID.FieldName = "EvtTypeID"
        Me.colEvtTypeID.Name = "colEvtTypeID"
        Me.colEvtTypeID.OptionsColumn.ReadOnly = True
        '
        'colSeverity
        '
        resources.ApplyResources(Me.colSeverity, "colSeverity")
        Me.colSeverity.FieldName = "Severity"
        Me.colSeverity.Name = "colSeverity"
        Me.colSeverity.OptionsColumn.ReadOnly = True
        '
        'colSeverityID
        '
        resources.ApplyResources(Me.colSeverityID, "colSeverityID")
        Me.colSeverityID.ColumnEdit = Me.ImgCboxSeverity
        Me.colSeverityID.FieldName = "SeverityID"
        Me.colSeverityID.Name = "colSeverityID"
        '
        'ImgCboxSeverity
        '
        resources.ApplyResources(Me.ImgCboxSeverity, "ImgCboxSeverity")
        Me.ImgCboxSeverity.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("ImgCboxSeverity.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.ImgCboxSeverity.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ImgCboxSeverity.Items"), resources.GetObject("ImgCboxSeverity.Items1"), CType(resources.GetObject("ImgCboxSeverity.Items2"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ImgCboxSeverity.Items3"), resources.GetObject("ImgCboxSeverity.Items4"), CType(resources.GetObject("ImgCboxSeverity.Items5"), Integer)), New DevExpress.XtraEditors.Controls.ImageComboBoxItem(resources.GetString("ImgCboxSeverity.Items6"), resources.GetObject("ImgCboxSeverity.Items7"), CType(resources.GetObject("ImgCboxSeverity.Items8"), Integer))})
        Me.ImgCboxSeverity.Name = "ImgCboxSeverity"
        Me.ImgCboxSeverity.SmallImages = Me.ImageListStatus
        '
        'ImageListStatus
        '
        Me.ImageListStatus.ImageStream = CType(resources.GetObject("ImageListStatus.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListStatus.TransparentColor = System.Drawing.Color.White
        Me.ImageListStatus.Images.SetKeyName(0, "Red16.png")
        Me.ImageListStatus.Images.SetKeyName(1, "Yellow16.png")
        Me.ImageListStatus.Images.SetKeyName(2, "Green16.png")
        Me.ImageListStatus.Images.SetKeyName(3, "Blue16.png")
        '
        'TabPar
        '
        Me.TabPar.Controls.Add(Me.BtnGravarParametros)
        Me.TabPar.Controls.Add(Me.GridCtrlPar)
        Me.TabPar.Name = "TabPar"
        resources.ApplyResources(Me.TabPar, "TabPar")
        '
        'BtnGravarParametros
        '
        resources.ApplyResources(Me.BtnGravarParametros, "BtnGravarParametros")
        Me.BtnGravarParametros.Name = "BtnGravarParametros"
        Me.BtnGravarParametros.UseVisualStyleBackColor = True
        '
        'GridCtrlPar
        '
        resources.ApplyResources(Me.GridCtrlPar, "GridCtrlPar")
        Me.GridCtrlPar.DataSource = Me.ParametersProfileBindingSource
        Me.GridCtrlPar.MainView = Me.GridViewPar
        Me.GridCtrlPar.Name = "GridCtrlPar"
        Me.GridCtrlPar.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.SpinEdit})
        Me.GridCtrlPar.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewPar})
        '
        'ParametersProfileBindingSource
        '
        Me.ParametersProfileBindingSource.DataMember = "ParametersProfile"
        Me.ParametersProfileBindingSource.DataSource = Me.DSHelios
        '
        'GridViewPar
        '
        Me.GridViewPar.Appearance.FocusedCell.BackColor = CType(resources.GetObject("GridViewPar.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("GridViewPar.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("GridViewPar.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedCell.Options.UseBackColor = True
        Me.GridViewPar.Appearance.FocusedCell.Options.UseForeColor = True
        Me.GridViewPar.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewPar.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewPar.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewPar.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewPar.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewPar.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewPar.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewPar.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPar.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewPar.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewPar.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewPar.Appearance.SelectedRow.BackColor = CType(resources.GetObject("GridViewPar.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("GridViewPar.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewPar.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("GridViewPar.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewPar.Appearance.SelectedRow.Options.UseBackColor = True
        Me.GridViewPar.Appearance.SelectedRow.Options.UseForeColor = True
        Me.GridViewPar.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colParID, Me.colParameter, Me.colParLabel, Me.colParDefault, Me.colParVisible})
        Me.GridViewPar.GridControl = Me.GridCtrlPar
        Me.GridViewPar.Name = "GridViewPar"
        Me.GridViewPar.OptionsView.ShowGroupPanel = False
        '
        'colParID
        '
        resources.ApplyResources(Me.colParID, "colParID")
        Me.colParID.FieldName = "ParID"
        Me.colParID.Name = "colParID"
        Me.colParID.OptionsColumn.AllowEdit = False
        '
        'colParameter
        '
        resources.ApplyResources(Me.colParameter, "colParameter")
        Me.colParameter.FieldName = "Parameter"
        Me.colParameter.Name = "colParameter"
        Me.colParameter.OptionsColumn.AllowEdit = False
        '
        'colParLabel
        '
        resources.ApplyResources(Me.colParLabel, "colParLabel")
        Me.colParLabel.FieldName = "ParLabel"
        Me.colParLabel.Name = "colParLabel"
        '
        'colParDefault
        '
        resources.ApplyResources(Me.colParDefault, "colParDefault")
        Me.colParDefault.ColumnEdit = Me.SpinEdit
        Me.colParDefault.FieldName = "ParDefault"
        Me.colParDefault.Name = "colParDefault"
        '
        'SpinEdit
        '
        resources.ApplyResources(Me.SpinEdit, "SpinEdit")
        Me.SpinEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinEdit.DisplayFormat.FormatString = "0"
        Me.SpinEdit.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Numeric
        Me.SpinEdit.Mask.EditMask = resources.GetString("SpinEdit.Mask.EditMask")
        Me.SpinEdit.Mask.MaskType = CType(resources.GetObject("SpinEdit.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinEdit.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinEdit.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinEdit.MaxLength = 1
        Me.SpinEdit.MaxValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinEdit.Name = "SpinEdit"
        '
        'colParVisible
        '
        Me.colParVisible.AppearanceHeader.Options.UseTextOptions = True
        Me.colParVisible.AppearanceHeader.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        resources.ApplyResources(Me.colParVisible, "colParVisible")
        Me.colParVisible.FieldName = "ParVisible"
        Me.colParVisible.Name = "colParVisible"
        '
        'cboEquipamento
        '
        Me.cboEquipamento.DataSource = Me.HardwareBindingSource
        Me.cboEquipamento.DisplayMember = "Hardware"
        Me.cboEquipamento.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboEquipamento, "cboEquipamento")
        Me.cboEquipamento.FormattingEnabled = True
        Me.cboEquipamento.Name = "cboEquipamento"
        Me.cboEquipamento.ValueMember = "HardwareID"
        '
        'HardwareBindingSource
        '
        Me.HardwareBindingSource.DataMember = "Hardware"
        Me.HardwareBindingSource.DataSource = Me.DSHelios
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'FrmPersonalizacao
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.cboEquipamento)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.XtraTabControl1)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPersonalizacao"
        Me.TopMost = True
        CType(Me.XtraTabControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.XtraTabControl1.ResumeLayout(False)
        Me.TabCmd.ResumeLayout(False)
        CType(Me.GridCtrlCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommandsProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewCmd, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabEvt.ResumeLayout(False)
        CType(Me.GridCtrlEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventsListBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImgCboxSeverity, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPar.ResumeLayout(False)
        CType(Me.GridCtrlPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ParametersProfileBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewPar, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SpinEdit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HardwareBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents XtraTabControl1 As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabCmd As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPar As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents GridCtrlPar As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewPar As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents cboEquipamento As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents BtnGravarParametros As System.Windows.Forms.Button
    Friend WithEvents BtnGravarComandos As System.Windows.Forms.Button
    Friend WithEvents GridCtrlCmd As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewCmd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents ParametersProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents colParID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParVisible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CommandsProfileBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colCmdID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdLabel As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colCmdVisible As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents HardwareBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colParDefault As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents SpinEdit As DevExpress.XtraEditors.Repository.RepositoryItemSpinEdit
    Friend WithEvents TabEvt As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents EventsListBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BtnGravarEventos As System.Windows.Forms.Button
    Friend WithEvents GridCtrlEvt As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewEvt As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEventID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvtType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvtTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverityID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImgCboxSeverity As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents ImageListStatus As System.Windows.Forms.ImageList
    Friend WithEvents colEventLabel As DevExpress.XtraGrid.Columns.GridColumn
End Class
