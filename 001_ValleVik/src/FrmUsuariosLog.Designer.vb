<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmUsuariosLog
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUsuariosLog))
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DockManager1 = New DevExpress.XtraBars.Docking.DockManager(Me.components)
        Me.hideContainerLeft = New DevExpress.XtraBars.Docking.AutoHideContainer()
        Me.DockPanel1 = New DevExpress.XtraBars.Docking.DockPanel()
        Me.DockPanel1_Container = New DevExpress.XtraBars.Docking.ControlContainer()
        Me.ChkListaUsuarios = New DevExpress.XtraEditors.CheckEdit()
        Me.CboUserStatus = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnListar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnListaUsuarios = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUsers = New DevExpress.XtraGrid.GridControl()
        Me.UserBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New DSHelios()
        Me.ViewUsers = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colName = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.CustomPanel1 = New CustomPanel()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.GridView1 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridLog = New DevExpress.XtraGrid.GridControl()
        Me.UserLogBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewLog = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMethodID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMethod = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepItemMemoExEdit = New DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.hideContainerLeft.SuspendLayout()
        Me.DockPanel1.SuspendLayout()
        Me.DockPanel1_Container.SuspendLayout()
        CType(Me.ChkListaUsuarios.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CboUserStatus.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUsers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CustomPanel1.SuspendLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.UserLogBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewLog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepItemMemoExEdit, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
        Me.BarManager1.DockManager = Me.DockManager1
        Me.BarManager1.Form = Me
        Me.BarManager1.MaxItemId = 0
        '
        'barDockControlTop
        '
        Me.barDockControlTop.CausesValidation = False
        resources.ApplyResources(Me.barDockControlTop, "barDockControlTop")
        '
        'barDockControlBottom
        '
        Me.barDockControlBottom.CausesValidation = False
        resources.ApplyResources(Me.barDockControlBottom, "barDockControlBottom")
        '
        'barDockControlLeft
        '
        Me.barDockControlLeft.CausesValidation = False
        resources.ApplyResources(Me.barDockControlLeft, "barDockControlLeft")
        '
        'barDockControlRight
        '
        Me.barDockControlRight.CausesValidation = False
        resources.ApplyResources(Me.barDockControlRight, "barDockControlRight")
        '
        'DockManager1
        '
        Me.DockManager1.AutoHideContainers.AddRange(New DevExpress.XtraBars.Docking.AutoHideContainer() {Me.hideContainerLeft})
        Me.DockManager1.DockingOptions.FloatOnDblClick = False
        Me.DockManager1.DockingOptions.ShowAutoHideButton = False
        Me.DockManager1.DockingOptions.ShowCloseButton = False
        Me.DockManager1.DockingOptions.ShowMaximizeButton = False
        Me.DockManager1.Form = Me
        Me.DockManager1.MenuManager = Me.BarManager1
        Me.DockManager1.TopZIndexControls.AddRange(New String() {"DevExpress.XtraBars.BarDockControl", "System.Windows.Forms.StatusBar", "DevExpress.XtraBars.Ribbon.RibbonStatusBar", "DevExpress.XtraBars.Ribbon.RibbonControl"})
        '
        'hideContainerLeft
        '
        Me.hideContainerLeft.BackColor = System.Drawing.Color.FromArgb(235, 236, 239)
        Me.hideContainerLeft.Controls.Add(Me.DockPanel1)
        resources.ApplyResources(Me.hideContainerLeft, "hideContainerLeft")
        Me.hideContainerLeft.Name = "hideContainerLeft"
        '
        'DockPanel1
        '
        Me.DockPanel1.Controls.Add(Me.DockPanel1_Container)
        Me.DockPanel1.Dock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.FloatVertical = True
        Me.DockPanel1.ID = New System.Guid("bf6d36e0-2604-415e-9a53-d08d58baaf92")
        resources.ApplyResources(Me.DockPanel1, "DockPanel1")
        Me.DockPanel1.Name = "DockPanel1"
        Me.DockPanel1.OriginalSize = New System.Drawing.Size(290, 200)
        Me.DockPanel1.SavedDock = DevExpress.XtraBars.Docking.DockingStyle.Left
        Me.DockPanel1.SavedIndex = 0
        Me.DockPanel1.Visibility = DevExpress.XtraBars.Docking.DockVisibility.AutoHide
        '
        'DockPanel1_Container
        '
        Me.DockPanel1_Container.Controls.Add(Me.ChkListaUsuarios)
        Me.DockPanel1_Container.Controls.Add(Me.CboUserStatus)
        Me.DockPanel1_Container.Controls.Add(Me.BtnListar)
        Me.DockPanel1_Container.Controls.Add(Me.BtnListaUsuarios)
        Me.DockPanel1_Container.Controls.Add(Me.GridUsers)
        Me.DockPanel1_Container.Controls.Add(Me.CustomPanel1)
        resources.ApplyResources(Me.DockPanel1_Container, "DockPanel1_Container")
        Me.DockPanel1_Container.Name = "DockPanel1_Container"
        '
        'ChkListaUsuarios
        '
        resources.ApplyResources(Me.ChkListaUsuarios, "ChkListaUsuarios")
        Me.ChkListaUsuarios.MenuManager = Me.BarManager1
        Me.ChkListaUsuarios.Name = "ChkListaUsuarios"
        Me.ChkListaUsuarios.Properties.Caption = resources.GetString("ChkListaUsuarios.Properties.Caption")
        '
        'CboUserStatus
        '
        resources.ApplyResources(Me.CboUserStatus, "CboUserStatus")
        Me.CboUserStatus.MenuManager = Me.BarManager1
        Me.CboUserStatus.Name = "CboUserStatus"
        Me.CboUserStatus.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("CboUserStatus.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.CboUserStatus.Properties.Items.AddRange(New Object() {resources.GetString("CboUserStatus.Properties.Items"), resources.GetString("CboUserStatus.Properties.Items1")})
        Me.CboUserStatus.Properties.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BtnListar
        '
        resources.ApplyResources(Me.BtnListar, "BtnListar")
        Me.BtnListar.Name = "BtnListar"
        '
        'BtnListaUsuarios
        '
        resources.ApplyResources(Me.BtnListaUsuarios, "BtnListaUsuarios")
        Me.BtnListaUsuarios.Image = CType(resources.GetObject("BtnListaUsuarios.Image"), System.Drawing.Image)
        Me.BtnListaUsuarios.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleCenter
        Me.BtnListaUsuarios.Name = "BtnListaUsuarios"
        '
        'GridUsers
        '
        Me.GridUsers.DataSource = Me.UserBindingSource
        resources.ApplyResources(Me.GridUsers, "GridUsers")
        Me.GridUsers.MainView = Me.ViewUsers
        Me.GridUsers.Name = "GridUsers"
        Me.GridUsers.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUsers})
        '
        'UserBindingSource
        '
        Me.UserBindingSource.DataMember = "User"
        Me.UserBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ViewUsers
        '
        Me.ViewUsers.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewUsers.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewUsers.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewUsers.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewUsers.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUsers.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewUsers.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewUsers.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewUsers.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewUsers.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewUsers.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewUsers.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUsers.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewUsers.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewUsers.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewUsers.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewUsers.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewUsers.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewUsers.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewUsers.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUsers.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewUsers.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewUsers.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewUsers.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewUsers.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUsers.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewUsers.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewUsers.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewUsers.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUsers.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewUsers.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewUsers.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUserID, Me.colUser, Me.colName})
        Me.ViewUsers.GridControl = Me.GridUsers
        resources.ApplyResources(Me.ViewUsers, "ViewUsers")
        Me.ViewUsers.Name = "ViewUsers"
        Me.ViewUsers.OptionsBehavior.Editable = False
        Me.ViewUsers.OptionsView.ShowAutoFilterRow = True
        Me.ViewUsers.OptionsView.ShowGroupPanel = False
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
        'colName
        '
        resources.ApplyResources(Me.colName, "colName")
        Me.colName.FieldName = "Name"
        Me.colName.Name = "colName"
        '
        'CustomPanel1
        '
        Me.CustomPanel1.BackColor = System.Drawing.Color.Empty
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.Empty
        Me.CustomPanel1.BorderColor = System.Drawing.SystemColors.ControlDark
        Me.CustomPanel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel1.Controls.Add(Me.LabelControl1)
        Me.CustomPanel1.Controls.Add(Me.DateEdit2)
        Me.CustomPanel1.Controls.Add(Me.DateEdit1)
        Me.CustomPanel1.Curvature = 5
        Me.CustomPanel1.GradientMode = LinearGradientMode.Vertical
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Name = "LabelControl1"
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
        'GridView1
        '
        Me.GridView1.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colUnitID, Me.colUnit, Me.colAccountID, Me.colAccount})
        Me.GridView1.Name = "GridView1"
        '
        'colUnitID
        '
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        '
        'colUnit
        '
        Me.colUnit.FieldName = "Unit"
        Me.colUnit.Name = "colUnit"
        resources.ApplyResources(Me.colUnit, "colUnit")
        '
        'colAccountID
        '
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        resources.ApplyResources(Me.colAccountID, "colAccountID")
        '
        'colAccount
        '
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        resources.ApplyResources(Me.colAccount, "colAccount")
        '
        'BtnImprimir
        '
        resources.ApplyResources(Me.BtnImprimir, "BtnImprimir")
        Me.BtnImprimir.Name = "BtnImprimir"
        '
        'BtnAtualizar
        '
        resources.ApplyResources(Me.BtnAtualizar, "BtnAtualizar")
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'GridLog
        '
        resources.ApplyResources(Me.GridLog, "GridLog")
        Me.GridLog.DataSource = Me.UserLogBindingSource
        Me.GridLog.MainView = Me.ViewLog
        Me.GridLog.Name = "GridLog"
        Me.GridLog.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepItemMemoExEdit})
        Me.GridLog.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewLog})
        '
        'UserLogBindingSource
        '
        Me.UserLogBindingSource.DataMember = "UserLog"
        Me.UserLogBindingSource.DataSource = Me.DSHelios
        '
        'ViewLog
        '
        Me.ViewLog.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewLog.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewLog.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewLog.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewLog.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewLog.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewLog.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewLog.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewLog.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewLog.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("ViewLog.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewLog.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewLog.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewLog.Appearance.FocusedRow.Options.UseForeColor = True
        Me.ViewLog.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewLog.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewLog.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewLog.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("ViewLog.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewLog.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewLog.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewLog.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.ViewLog.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewLog.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewLog.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewLog.Appearance.SelectedRow.ForeColor = CType(resources.GetObject("ViewLog.Appearance.SelectedRow.ForeColor"), System.Drawing.Color)
        Me.ViewLog.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewLog.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewLog.Appearance.SelectedRow.Options.UseBackColor = True
        Me.ViewLog.Appearance.SelectedRow.Options.UseForeColor = True
        Me.ViewLog.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colID, Me.colDate, Me.colMethodID, Me.colMethod, Me.colDescription, Me.colParameters})
        Me.ViewLog.CustomizationFormBounds = New System.Drawing.Rectangle(107, 391, 208, 194)
        Me.ViewLog.GridControl = Me.GridLog
        Me.ViewLog.Name = "ViewLog"
        Me.ViewLog.OptionsBehavior.ReadOnly = True
        Me.ViewLog.OptionsView.ShowAutoFilterRow = True
        Me.ViewLog.OptionsView.ShowGroupPanel = False
        '
        'colID
        '
        resources.ApplyResources(Me.colID, "colID")
        Me.colID.FieldName = "ID"
        Me.colID.Name = "colID"
        Me.colID.OptionsColumn.AllowEdit = False
        Me.colID.OptionsColumn.ReadOnly = True
        '
        'colDate
        '
        resources.ApplyResources(Me.colDate, "colDate")
        Me.colDate.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.colDate.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.colDate.FieldName = "[Date]"
        Me.colDate.Name = "colDate"
        Me.colDate.OptionsColumn.AllowEdit = False
        '
        'colMethodID
        '
        resources.ApplyResources(Me.colMethodID, "colMethodID")
        Me.colMethodID.FieldName = "MethodID"
        Me.colMethodID.Name = "colMethodID"
        Me.colMethodID.OptionsColumn.AllowEdit = False
        '
        'colMethod
        '
        resources.ApplyResources(Me.colMethod, "colMethod")
        Me.colMethod.FieldName = "Method"
        Me.colMethod.Name = "colMethod"
        Me.colMethod.OptionsColumn.AllowEdit = False
        '
        'colDescription
        '
        resources.ApplyResources(Me.colDescription, "colDescription")
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.OptionsColumn.AllowEdit = False
        '
        'colParameters
        '
        resources.ApplyResources(Me.colParameters, "colParameters")
        Me.colParameters.ColumnEdit = Me.RepItemMemoExEdit
        Me.colParameters.FieldName = "Parameters"
        Me.colParameters.Name = "colParameters"
        Me.colParameters.OptionsFilter.AllowAutoFilter = False
        Me.colParameters.OptionsFilter.AllowFilter = False
        '
        'RepItemMemoExEdit
        '
        resources.ApplyResources(Me.RepItemMemoExEdit, "RepItemMemoExEdit")
        Me.RepItemMemoExEdit.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepItemMemoExEdit.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepItemMemoExEdit.Name = "RepItemMemoExEdit"
        Me.RepItemMemoExEdit.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.RepItemMemoExEdit.WordWrap = False
        '
        'FrmUsuariosLog
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.BtnAtualizar)
        Me.Controls.Add(Me.GridLog)
        Me.Controls.Add(Me.hideContainerLeft)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmUsuariosLog"
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DockManager1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.hideContainerLeft.ResumeLayout(False)
        Me.DockPanel1.ResumeLayout(False)
        Me.DockPanel1_Container.ResumeLayout(False)
        CType(Me.ChkListaUsuarios.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CboUserStatus.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridUsers, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUsers, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CustomPanel1.ResumeLayout(False)
        Me.CustomPanel1.PerformLayout()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.UserLogBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewLog, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepItemMemoExEdit, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents DockManager1 As DevExpress.XtraBars.Docking.DockManager
    Friend WithEvents DSHelios As DSHelios
    Friend WithEvents GridView1 As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DockPanel1 As DevExpress.XtraBars.Docking.DockPanel
    Friend WithEvents DockPanel1_Container As DevExpress.XtraBars.Docking.ControlContainer
    Friend WithEvents BtnListar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnListaUsuarios As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUsers As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUsers As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents CustomPanel1 As CustomPanel
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridLog As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewLog As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents UserBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colName As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents CboUserStatus As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents UserLogBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMethodID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMethod As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ChkListaUsuarios As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RepItemMemoExEdit As DevExpress.XtraEditors.Repository.RepositoryItemMemoExEdit
    Friend WithEvents hideContainerLeft As DevExpress.XtraBars.Docking.AutoHideContainer
End Class
