<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTimeLineReason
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTimeLineReason))
        Me.CustomPanel5 = New ValleVik.CustomPanel()
        Me.DateEditDay = New DevExpress.XtraEditors.DateEdit()
        Me.BtnOntem = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAmanha = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.GridControlSchedule = New DevExpress.XtraGrid.GridControl()
        Me.LogisticsScheduleDelaysBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.GridViewSchedule = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUnit = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colScheduleID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSequenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReferenceID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReference = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colFixedArrivalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRealArrivalTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalDelayReasonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colArrivalDelayReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryCboArrival = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.colFixedDepartureTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRealDepartureTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureDelayReasonID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDepartureDelayReason = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepositoryCboDeparture = New DevExpress.XtraEditors.Repository.RepositoryItemComboBox()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.ToolBar1 = New System.Windows.Forms.ToolBar()
        Me.tbbSair = New System.Windows.Forms.ToolBarButton()
        Me.tbbSep1 = New System.Windows.Forms.ToolBarButton()
        Me.tbbVer = New System.Windows.Forms.ToolBarButton()
        Me.tbbNovo = New System.Windows.Forms.ToolBarButton()
        Me.tbbGravar = New System.Windows.Forms.ToolBarButton()
        Me.tbbExcluir = New System.Windows.Forms.ToolBarButton()
        Me.tbbSep2 = New System.Windows.Forms.ToolBarButton()
        Me.tbbImprimir = New System.Windows.Forms.ToolBarButton()
        Me.tbbHelp = New System.Windows.Forms.ToolBarButton()
        Me.CustomPanel5.SuspendLayout()
        CType(Me.DateEditDay.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEditDay.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LogisticsScheduleDelaysBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewSchedule, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCboArrival, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCboDeparture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'CustomPanel5
        '
        resources.ApplyResources(Me.CustomPanel5, "CustomPanel5")
        Me.CustomPanel5.BorderColor = System.Drawing.Color.FromArgb(CType(CType(140, Byte), Integer), CType(CType(116, Byte), Integer), CType(CType(100, Byte), Integer))
        Me.CustomPanel5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel5.Controls.Add(Me.DateEditDay)
        Me.CustomPanel5.Controls.Add(Me.BtnOntem)
        Me.CustomPanel5.Controls.Add(Me.BtnAmanha)
        Me.CustomPanel5.Controls.Add(Me.BtnAtualizar)
        Me.CustomPanel5.Curvature = 6
        Me.CustomPanel5.Name = "CustomPanel5"
        '
        'DateEditDay
        '
        resources.ApplyResources(Me.DateEditDay, "DateEditDay")
        Me.DateEditDay.Name = "DateEditDay"
        Me.DateEditDay.Properties.AccessibleDescription = resources.GetString("DateEditDay.Properties.AccessibleDescription")
        Me.DateEditDay.Properties.AccessibleName = resources.GetString("DateEditDay.Properties.AccessibleName")
        Me.DateEditDay.Properties.AllowNullInput = DevExpress.Utils.DefaultBoolean.[False]
        Me.DateEditDay.Properties.Appearance.Font = CType(resources.GetObject("DateEditDay.Properties.Appearance.Font"), System.Drawing.Font)
        Me.DateEditDay.Properties.Appearance.GradientMode = CType(resources.GetObject("DateEditDay.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.DateEditDay.Properties.Appearance.Image = CType(resources.GetObject("DateEditDay.Properties.Appearance.Image"), System.Drawing.Image)
        Me.DateEditDay.Properties.Appearance.Options.UseFont = True
        Me.DateEditDay.Properties.Appearance.Options.UseTextOptions = True
        Me.DateEditDay.Properties.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.DateEditDay.Properties.AutoHeight = CType(resources.GetObject("DateEditDay.Properties.AutoHeight"), Boolean)
        Me.DateEditDay.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.DateEditDay.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEditDay.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEditDay.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEditDay.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEditDay.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEditDay.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEditDay.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEditDay.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditDay.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEditDay.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEditDay.Properties.Mask.EditMask = resources.GetString("DateEditDay.Properties.Mask.EditMask")
        Me.DateEditDay.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditDay.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditDay.Properties.Mask.MaskType = CType(resources.GetObject("DateEditDay.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditDay.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEditDay.Properties.Mask.PlaceHolder"), Char)
        Me.DateEditDay.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEditDay.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEditDay.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditDay.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditDay.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditDay.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditDay.Properties.NullValuePrompt = resources.GetString("DateEditDay.Properties.NullValuePrompt")
        Me.DateEditDay.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditDay.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEditDay.Properties.ShowWeekNumbers = True
        Me.DateEditDay.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEditDay.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEditDay.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEditDay.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEditDay.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEditDay.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditDay.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEditDay.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEditDay.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditDay.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'BtnOntem
        '
        resources.ApplyResources(Me.BtnOntem, "BtnOntem")
        Me.BtnOntem.Appearance.GradientMode = CType(resources.GetObject("BtnOntem.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnOntem.Appearance.Image = CType(resources.GetObject("BtnOntem.Appearance.Image"), System.Drawing.Image)
        Me.BtnOntem.Appearance.Options.UseFont = True
        Me.BtnOntem.Image = My.Resources.Resources.Esquerda
        Me.BtnOntem.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.BtnOntem.Name = "BtnOntem"
        '
        'BtnAmanha
        '
        resources.ApplyResources(Me.BtnAmanha, "BtnAmanha")
        Me.BtnAmanha.Image = My.Resources.Resources.Direita
        Me.BtnAmanha.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopLeft
        Me.BtnAmanha.Name = "BtnAmanha"
        '
        'BtnAtualizar
        '
        resources.ApplyResources(Me.BtnAtualizar, "BtnAtualizar")
        Me.BtnAtualizar.Appearance.GradientMode = CType(resources.GetObject("BtnAtualizar.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnAtualizar.Appearance.Image = CType(resources.GetObject("BtnAtualizar.Appearance.Image"), System.Drawing.Image)
        Me.BtnAtualizar.Appearance.Options.UseFont = True
        Me.BtnAtualizar.Appearance.Options.UseTextOptions = True
        Me.BtnAtualizar.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.BtnAtualizar.ImageLocation = DevExpress.XtraEditors.ImageLocation.TopRight
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'GridControlSchedule
        '
        resources.ApplyResources(Me.GridControlSchedule, "GridControlSchedule")
        Me.GridControlSchedule.DataSource = Me.LogisticsScheduleDelaysBindingSource
        '
        '
        '
        Me.GridControlSchedule.EmbeddedNavigator.AccessibleDescription = resources.GetString("GridControlSchedule.EmbeddedNavigator.AccessibleDescription")
        Me.GridControlSchedule.EmbeddedNavigator.AccessibleName = resources.GetString("GridControlSchedule.EmbeddedNavigator.AccessibleName")
        Me.GridControlSchedule.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridControlSchedule.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridControlSchedule.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.GridControlSchedule.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridControlSchedule.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridControlSchedule.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
        Me.GridControlSchedule.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridControlSchedule.EmbeddedNavigator.ToolTip = resources.GetString("GridControlSchedule.EmbeddedNavigator.ToolTip")
        Me.GridControlSchedule.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridControlSchedule.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridControlSchedule.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridControlSchedule.EmbeddedNavigator.ToolTipTitle")
        Me.GridControlSchedule.MainView = Me.GridViewSchedule
        Me.GridControlSchedule.Name = "GridControlSchedule"
        Me.GridControlSchedule.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.RepositoryCboArrival, Me.RepositoryCboDeparture})
        Me.GridControlSchedule.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewSchedule})
        '
        'LogisticsScheduleDelaysBindingSource
        '
        Me.LogisticsScheduleDelaysBindingSource.DataMember = "LogisticsScheduleDelays"
        Me.LogisticsScheduleDelaysBindingSource.DataSource = Me.DSHelios
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.Locale = New System.Globalization.CultureInfo("pt-BR")
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GridViewSchedule
        '
        Me.GridViewSchedule.Appearance.FocusedRow.BackColor = CType(resources.GetObject("GridViewSchedule.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("GridViewSchedule.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.FocusedRow.ForeColor = CType(resources.GetObject("GridViewSchedule.Appearance.FocusedRow.ForeColor"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("GridViewSchedule.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewSchedule.Appearance.FocusedRow.Image = CType(resources.GetObject("GridViewSchedule.Appearance.FocusedRow.Image"), System.Drawing.Image)
        Me.GridViewSchedule.Appearance.FocusedRow.Options.UseBackColor = True
        Me.GridViewSchedule.Appearance.FocusedRow.Options.UseForeColor = True
        Me.GridViewSchedule.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("GridViewSchedule.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("GridViewSchedule.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.HideSelectionRow.ForeColor = CType(resources.GetObject("GridViewSchedule.Appearance.HideSelectionRow.ForeColor"), System.Drawing.Color)
        Me.GridViewSchedule.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("GridViewSchedule.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.GridViewSchedule.Appearance.HideSelectionRow.Image = CType(resources.GetObject("GridViewSchedule.Appearance.HideSelectionRow.Image"), System.Drawing.Image)
        Me.GridViewSchedule.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.GridViewSchedule.Appearance.HideSelectionRow.Options.UseForeColor = True
        Me.GridViewSchedule.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.Simple
        resources.ApplyResources(Me.GridViewSchedule, "GridViewSchedule")
        Me.GridViewSchedule.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colRouteID, Me.colRoute, Me.colUnitID, Me.colUnit, Me.colScheduleID, Me.colSequenceID, Me.colReferenceID, Me.colReference, Me.colFixedArrivalTime, Me.colRealArrivalTime, Me.colArrivalDelayReasonID, Me.colArrivalDelayReason, Me.colFixedDepartureTime, Me.colRealDepartureTime, Me.colDepartureDelayReasonID, Me.colDepartureDelayReason})
        Me.GridViewSchedule.CustomizationFormBounds = New System.Drawing.Rectangle(914, 272, 216, 199)
        Me.GridViewSchedule.GridControl = Me.GridControlSchedule
        Me.GridViewSchedule.GroupCount = 1
        Me.GridViewSchedule.Name = "GridViewSchedule"
        Me.GridViewSchedule.OptionsBehavior.AutoExpandAllGroups = True
        Me.GridViewSchedule.OptionsSelection.EnableAppearanceFocusedCell = False
        Me.GridViewSchedule.OptionsView.AllowCellMerge = True
        Me.GridViewSchedule.SortInfo.AddRange(New DevExpress.XtraGrid.Columns.GridColumnSortInfo() {New DevExpress.XtraGrid.Columns.GridColumnSortInfo(Me.colRepository, DevExpress.Data.ColumnSortOrder.Ascending)})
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
        'colRouteID
        '
        resources.ApplyResources(Me.colRouteID, "colRouteID")
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        '
        'colRoute
        '
        resources.ApplyResources(Me.colRoute, "colRoute")
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        Me.colRoute.OptionsColumn.AllowEdit = False
        Me.colRoute.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colUnitID
        '
        resources.ApplyResources(Me.colUnitID, "colUnitID")
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.OptionsColumn.AllowEdit = False
        Me.colUnitID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colUnit
        '
        resources.ApplyResources(Me.colUnit, "colUnit")
        Me.colUnit.FieldName = "Unit"
        Me.colUnit.Name = "colUnit"
        Me.colUnit.OptionsColumn.AllowEdit = False
        Me.colUnit.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colScheduleID
        '
        resources.ApplyResources(Me.colScheduleID, "colScheduleID")
        Me.colScheduleID.FieldName = "ScheduleID"
        Me.colScheduleID.Name = "colScheduleID"
        Me.colScheduleID.OptionsColumn.AllowEdit = False
        Me.colScheduleID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[True]
        '
        'colSequenceID
        '
        resources.ApplyResources(Me.colSequenceID, "colSequenceID")
        Me.colSequenceID.FieldName = "SequenceID"
        Me.colSequenceID.Name = "colSequenceID"
        '
        'colReferenceID
        '
        resources.ApplyResources(Me.colReferenceID, "colReferenceID")
        Me.colReferenceID.FieldName = "ReferenceID"
        Me.colReferenceID.Name = "colReferenceID"
        Me.colReferenceID.OptionsColumn.AllowEdit = False
        Me.colReferenceID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colReference
        '
        resources.ApplyResources(Me.colReference, "colReference")
        Me.colReference.FieldName = "Reference"
        Me.colReference.Name = "colReference"
        Me.colReference.OptionsColumn.AllowEdit = False
        Me.colReference.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colFixedArrivalTime
        '
        Me.colFixedArrivalTime.AppearanceCell.ForeColor = CType(resources.GetObject("colFixedArrivalTime.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colFixedArrivalTime.AppearanceCell.GradientMode = CType(resources.GetObject("colFixedArrivalTime.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colFixedArrivalTime.AppearanceCell.Image = CType(resources.GetObject("colFixedArrivalTime.AppearanceCell.Image"), System.Drawing.Image)
        Me.colFixedArrivalTime.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colFixedArrivalTime, "colFixedArrivalTime")
        Me.colFixedArrivalTime.DisplayFormat.FormatString = "HH:mm"
        Me.colFixedArrivalTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFixedArrivalTime.FieldName = "FixedArrivalTime"
        Me.colFixedArrivalTime.Name = "colFixedArrivalTime"
        Me.colFixedArrivalTime.OptionsColumn.AllowEdit = False
        Me.colFixedArrivalTime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colRealArrivalTime
        '
        Me.colRealArrivalTime.AppearanceCell.ForeColor = CType(resources.GetObject("colRealArrivalTime.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colRealArrivalTime.AppearanceCell.GradientMode = CType(resources.GetObject("colRealArrivalTime.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colRealArrivalTime.AppearanceCell.Image = CType(resources.GetObject("colRealArrivalTime.AppearanceCell.Image"), System.Drawing.Image)
        Me.colRealArrivalTime.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colRealArrivalTime, "colRealArrivalTime")
        Me.colRealArrivalTime.DisplayFormat.FormatString = "HH:mm"
        Me.colRealArrivalTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRealArrivalTime.FieldName = "RealArrivalTime"
        Me.colRealArrivalTime.Name = "colRealArrivalTime"
        Me.colRealArrivalTime.OptionsColumn.AllowEdit = False
        Me.colRealArrivalTime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colArrivalDelayReasonID
        '
        Me.colArrivalDelayReasonID.AppearanceCell.ForeColor = CType(resources.GetObject("colArrivalDelayReasonID.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colArrivalDelayReasonID.AppearanceCell.GradientMode = CType(resources.GetObject("colArrivalDelayReasonID.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colArrivalDelayReasonID.AppearanceCell.Image = CType(resources.GetObject("colArrivalDelayReasonID.AppearanceCell.Image"), System.Drawing.Image)
        Me.colArrivalDelayReasonID.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colArrivalDelayReasonID, "colArrivalDelayReasonID")
        Me.colArrivalDelayReasonID.FieldName = "ArrivalDelayReasonID"
        Me.colArrivalDelayReasonID.Name = "colArrivalDelayReasonID"
        Me.colArrivalDelayReasonID.OptionsColumn.AllowEdit = False
        Me.colArrivalDelayReasonID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colArrivalDelayReason
        '
        Me.colArrivalDelayReason.AppearanceCell.Font = CType(resources.GetObject("colArrivalDelayReason.AppearanceCell.Font"), System.Drawing.Font)
        Me.colArrivalDelayReason.AppearanceCell.ForeColor = CType(resources.GetObject("colArrivalDelayReason.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colArrivalDelayReason.AppearanceCell.GradientMode = CType(resources.GetObject("colArrivalDelayReason.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colArrivalDelayReason.AppearanceCell.Image = CType(resources.GetObject("colArrivalDelayReason.AppearanceCell.Image"), System.Drawing.Image)
        Me.colArrivalDelayReason.AppearanceCell.Options.UseFont = True
        Me.colArrivalDelayReason.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colArrivalDelayReason, "colArrivalDelayReason")
        Me.colArrivalDelayReason.ColumnEdit = Me.RepositoryCboArrival
        Me.colArrivalDelayReason.FieldName = "ArrivalDelayReason"
        Me.colArrivalDelayReason.Name = "colArrivalDelayReason"
        Me.colArrivalDelayReason.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'RepositoryCboArrival
        '
        resources.ApplyResources(Me.RepositoryCboArrival, "RepositoryCboArrival")
        Me.RepositoryCboArrival.Appearance.ForeColor = CType(resources.GetObject("RepositoryCboArrival.Appearance.ForeColor"), System.Drawing.Color)
        Me.RepositoryCboArrival.Appearance.GradientMode = CType(resources.GetObject("RepositoryCboArrival.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.RepositoryCboArrival.Appearance.Image = CType(resources.GetObject("RepositoryCboArrival.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryCboArrival.Appearance.Options.UseForeColor = True
        Me.RepositoryCboArrival.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepositoryCboArrival.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryCboArrival.DropDownRows = 15
        Me.RepositoryCboArrival.Name = "RepositoryCboArrival"
        Me.RepositoryCboArrival.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'colFixedDepartureTime
        '
        Me.colFixedDepartureTime.AppearanceCell.ForeColor = CType(resources.GetObject("colFixedDepartureTime.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colFixedDepartureTime.AppearanceCell.GradientMode = CType(resources.GetObject("colFixedDepartureTime.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colFixedDepartureTime.AppearanceCell.Image = CType(resources.GetObject("colFixedDepartureTime.AppearanceCell.Image"), System.Drawing.Image)
        Me.colFixedDepartureTime.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colFixedDepartureTime, "colFixedDepartureTime")
        Me.colFixedDepartureTime.DisplayFormat.FormatString = "HH:mm"
        Me.colFixedDepartureTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colFixedDepartureTime.FieldName = "FixedDepartureTime"
        Me.colFixedDepartureTime.Name = "colFixedDepartureTime"
        Me.colFixedDepartureTime.OptionsColumn.AllowEdit = False
        Me.colFixedDepartureTime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colRealDepartureTime
        '
        Me.colRealDepartureTime.AppearanceCell.ForeColor = CType(resources.GetObject("colRealDepartureTime.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colRealDepartureTime.AppearanceCell.GradientMode = CType(resources.GetObject("colRealDepartureTime.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colRealDepartureTime.AppearanceCell.Image = CType(resources.GetObject("colRealDepartureTime.AppearanceCell.Image"), System.Drawing.Image)
        Me.colRealDepartureTime.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colRealDepartureTime, "colRealDepartureTime")
        Me.colRealDepartureTime.DisplayFormat.FormatString = "HH:mm"
        Me.colRealDepartureTime.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.colRealDepartureTime.FieldName = "RealDepartureTime"
        Me.colRealDepartureTime.Name = "colRealDepartureTime"
        Me.colRealDepartureTime.OptionsColumn.AllowEdit = False
        Me.colRealDepartureTime.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colDepartureDelayReasonID
        '
        Me.colDepartureDelayReasonID.AppearanceCell.ForeColor = CType(resources.GetObject("colDepartureDelayReasonID.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colDepartureDelayReasonID.AppearanceCell.GradientMode = CType(resources.GetObject("colDepartureDelayReasonID.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colDepartureDelayReasonID.AppearanceCell.Image = CType(resources.GetObject("colDepartureDelayReasonID.AppearanceCell.Image"), System.Drawing.Image)
        Me.colDepartureDelayReasonID.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colDepartureDelayReasonID, "colDepartureDelayReasonID")
        Me.colDepartureDelayReasonID.FieldName = "DepartureDelayReasonID"
        Me.colDepartureDelayReasonID.Name = "colDepartureDelayReasonID"
        Me.colDepartureDelayReasonID.OptionsColumn.AllowEdit = False
        Me.colDepartureDelayReasonID.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'colDepartureDelayReason
        '
        Me.colDepartureDelayReason.AppearanceCell.Font = CType(resources.GetObject("colDepartureDelayReason.AppearanceCell.Font"), System.Drawing.Font)
        Me.colDepartureDelayReason.AppearanceCell.ForeColor = CType(resources.GetObject("colDepartureDelayReason.AppearanceCell.ForeColor"), System.Drawing.Color)
        Me.colDepartureDelayReason.AppearanceCell.GradientMode = CType(resources.GetObject("colDepartureDelayReason.AppearanceCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.colDepartureDelayReason.AppearanceCell.Image = CType(resources.GetObject("colDepartureDelayReason.AppearanceCell.Image"), System.Drawing.Image)
        Me.colDepartureDelayReason.AppearanceCell.Options.UseFont = True
        Me.colDepartureDelayReason.AppearanceCell.Options.UseForeColor = True
        resources.ApplyResources(Me.colDepartureDelayReason, "colDepartureDelayReason")
        Me.colDepartureDelayReason.ColumnEdit = Me.RepositoryCboDeparture
        Me.colDepartureDelayReason.FieldName = "DepartureDelayReason"
        Me.colDepartureDelayReason.Name = "colDepartureDelayReason"
        Me.colDepartureDelayReason.OptionsColumn.AllowMerge = DevExpress.Utils.DefaultBoolean.[False]
        '
        'RepositoryCboDeparture
        '
        resources.ApplyResources(Me.RepositoryCboDeparture, "RepositoryCboDeparture")
        Me.RepositoryCboDeparture.Appearance.ForeColor = CType(resources.GetObject("RepositoryCboDeparture.Appearance.ForeColor"), System.Drawing.Color)
        Me.RepositoryCboDeparture.Appearance.GradientMode = CType(resources.GetObject("RepositoryCboDeparture.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.RepositoryCboDeparture.Appearance.Image = CType(resources.GetObject("RepositoryCboDeparture.Appearance.Image"), System.Drawing.Image)
        Me.RepositoryCboDeparture.Appearance.Options.UseForeColor = True
        Me.RepositoryCboDeparture.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("RepositoryCboDeparture.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.RepositoryCboDeparture.DropDownRows = 15
        Me.RepositoryCboDeparture.Name = "RepositoryCboDeparture"
        Me.RepositoryCboDeparture.TextEditStyle = DevExpress.XtraEditors.Controls.TextEditStyles.DisableTextEditor
        '
        'BtnImprimir
        '
        resources.ApplyResources(Me.BtnImprimir, "BtnImprimir")
        Me.BtnImprimir.Name = "BtnImprimir"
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
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbSep1, Me.tbbVer, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbSep2, Me.tbbImprimir, Me.tbbHelp})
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
        'tbbSep1
        '
        resources.ApplyResources(Me.tbbSep1, "tbbSep1")
        Me.tbbSep1.Name = "tbbSep1"
        Me.tbbSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbVer
        '
        resources.ApplyResources(Me.tbbVer, "tbbVer")
        Me.tbbVer.Name = "tbbVer"
        Me.tbbVer.Tag = "Ver"
        '
        'tbbNovo
        '
        resources.ApplyResources(Me.tbbNovo, "tbbNovo")
        Me.tbbNovo.Name = "tbbNovo"
        Me.tbbNovo.Tag = "Novo"
        '
        'tbbGravar
        '
        resources.ApplyResources(Me.tbbGravar, "tbbGravar")
        Me.tbbGravar.Name = "tbbGravar"
        Me.tbbGravar.Tag = "Gravar"
        '
        'tbbExcluir
        '
        resources.ApplyResources(Me.tbbExcluir, "tbbExcluir")
        Me.tbbExcluir.Name = "tbbExcluir"
        Me.tbbExcluir.Tag = "Excluir"
        '
        'tbbSep2
        '
        resources.ApplyResources(Me.tbbSep2, "tbbSep2")
        Me.tbbSep2.Name = "tbbSep2"
        Me.tbbSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        '
        'tbbImprimir
        '
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Tag = "Imprimir"
        '
        'tbbHelp
        '
        resources.ApplyResources(Me.tbbHelp, "tbbHelp")
        Me.tbbHelp.Name = "tbbHelp"
        Me.tbbHelp.Tag = "Help"
        '
        'FrmTimeLineReason
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.BtnImprimir)
        Me.Controls.Add(Me.CustomPanel5)
        Me.Controls.Add(Me.GridControlSchedule)
        Me.Name = "FrmTimeLineReason"
        Me.CustomPanel5.ResumeLayout(False)
        CType(Me.DateEditDay.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEditDay.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LogisticsScheduleDelaysBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewSchedule, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCboArrival, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCboDeparture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CustomPanel5 As ValleVik.CustomPanel
    Friend WithEvents DateEditDay As DevExpress.XtraEditors.DateEdit
    Friend WithEvents BtnOntem As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAmanha As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridControlSchedule As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewSchedule As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents colScheduleID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReferenceID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFixedArrivalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRealArrivalTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colFixedDepartureTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRealDepartureTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colUnit As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents RepositoryCboArrival As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents RepositoryCboDeparture As DevExpress.XtraEditors.Repository.RepositoryItemComboBox
    Friend WithEvents colArrivalDelayReasonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colArrivalDelayReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureDelayReasonID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colDepartureDelayReason As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents ToolBar1 As System.Windows.Forms.ToolBar
    Friend WithEvents tbbSair As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSep1 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbVer As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbNovo As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbGravar As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbExcluir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbSep2 As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbImprimir As System.Windows.Forms.ToolBarButton
    Friend WithEvents tbbHelp As System.Windows.Forms.ToolBarButton
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents LogisticsScheduleDelaysBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSequenceID As DevExpress.XtraGrid.Columns.GridColumn
End Class
