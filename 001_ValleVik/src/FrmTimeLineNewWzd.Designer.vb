<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmTimeLineNewWzd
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmTimeLineNewWzd))
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.WzdTimeLine = New DevExpress.XtraWizard.WizardControl()
        Me.WizardPageWelcome = New DevExpress.XtraWizard.WelcomeWizardPage()
        Me.RadioGroupMenu = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl1 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPageUnidade = New DevExpress.XtraWizard.WizardPage()
        Me.BtnListaUnidades = New DevExpress.XtraEditors.SimpleButton()
        Me.GridUnidades = New DevExpress.XtraGrid.GridControl()
        Me.RepositoriesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ViewUnidades = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccountID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAccount = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPageCompletion = New DevExpress.XtraWizard.CompletionWizardPage()
        Me.LabelControlInfo = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl12 = New DevExpress.XtraEditors.LabelControl()
        Me.LblCronograma = New DevExpress.XtraEditors.LabelControl()
        Me.LblRota = New DevExpress.XtraEditors.LabelControl()
        Me.LblUnidade = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControlCronograma = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl6 = New DevExpress.XtraEditors.LabelControl()
        Me.WizardPageRota = New DevExpress.XtraWizard.WizardPage()
        Me.BtnListaRotas = New DevExpress.XtraEditors.SimpleButton()
        Me.GridRotas = New DevExpress.XtraGrid.GridControl()
        Me.ViewRotas = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.WizardPageCronograma = New DevExpress.XtraWizard.WizardPage()
        Me.DateEdit1 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl8 = New DevExpress.XtraEditors.LabelControl()
        Me.LabelControl2 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkSex = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl10 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkSab = New DevExpress.XtraEditors.CheckEdit()
        Me.RadioGroupRepeticao = New DevExpress.XtraEditors.RadioGroup()
        Me.ChkDom = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkAll = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkQui = New DevExpress.XtraEditors.CheckEdit()
        Me.LabelControl9 = New DevExpress.XtraEditors.LabelControl()
        Me.DateEdit2 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl4 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkQua = New DevExpress.XtraEditors.CheckEdit()
        Me.ChkSeg = New DevExpress.XtraEditors.CheckEdit()
        Me.DateEdit3 = New DevExpress.XtraEditors.DateEdit()
        Me.LabelControl3 = New DevExpress.XtraEditors.LabelControl()
        Me.ChkTer = New DevExpress.XtraEditors.CheckEdit()
        Me.WizardPageNomeRota = New DevExpress.XtraWizard.WizardPage()
        Me.PnlControle = New System.Windows.Forms.Panel()
        Me.LabelControl5 = New DevExpress.XtraEditors.LabelControl()
        Me.RadioGroupTipo = New DevExpress.XtraEditors.RadioGroup()
        Me.LabelControl11 = New DevExpress.XtraEditors.LabelControl()
        Me.TxtRota = New System.Windows.Forms.TextBox()
        Me.WizardPageCronograma2 = New DevExpress.XtraWizard.WizardPage()
        Me.LabelControl7 = New DevExpress.XtraEditors.LabelControl()
        Me.MonthCalendar = New System.Windows.Forms.MonthCalendar()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.WzdTimeLine, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WzdTimeLine.SuspendLayout()
        Me.WizardPageWelcome.SuspendLayout()
        CType(Me.RadioGroupMenu.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageUnidade.SuspendLayout()
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageCompletion.SuspendLayout()
        Me.WizardPageRota.SuspendLayout()
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageCronograma.SuspendLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSex.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSab.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RadioGroupRepeticao.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkDom.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkAll.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkQui.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkQua.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkSeg.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChkTer.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageNomeRota.SuspendLayout()
        Me.PnlControle.SuspendLayout()
        CType(Me.RadioGroupTipo.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.WizardPageCronograma2.SuspendLayout()
        Me.SuspendLayout()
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
        'WzdTimeLine
        '
        resources.ApplyResources(Me.WzdTimeLine, "WzdTimeLine")
        Me.WzdTimeLine.Controls.Add(Me.WizardPageWelcome)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageUnidade)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageCompletion)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageRota)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageCronograma)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageNomeRota)
        Me.WzdTimeLine.Controls.Add(Me.WizardPageCronograma2)
        Me.WzdTimeLine.Name = "WzdTimeLine"
        Me.WzdTimeLine.Pages.AddRange(New DevExpress.XtraWizard.BaseWizardPage() {Me.WizardPageWelcome, Me.WizardPageRota, Me.WizardPageNomeRota, Me.WizardPageUnidade, Me.WizardPageCronograma, Me.WizardPageCronograma2, Me.WizardPageCompletion})
        Me.WzdTimeLine.WizardStyle = DevExpress.XtraWizard.WizardStyle.WizardAero
        '
        'WizardPageWelcome
        '
        resources.ApplyResources(Me.WizardPageWelcome, "WizardPageWelcome")
        Me.WizardPageWelcome.Controls.Add(Me.RadioGroupMenu)
        Me.WizardPageWelcome.Controls.Add(Me.LabelControl1)
        Me.WizardPageWelcome.Name = "WizardPageWelcome"
        '
        'RadioGroupMenu
        '
        resources.ApplyResources(Me.RadioGroupMenu, "RadioGroupMenu")
        Me.RadioGroupMenu.Name = "RadioGroupMenu"
        Me.RadioGroupMenu.Properties.AccessibleDescription = resources.GetString("RadioGroupMenu.Properties.AccessibleDescription")
        Me.RadioGroupMenu.Properties.AccessibleName = resources.GetString("RadioGroupMenu.Properties.AccessibleName")
        Me.RadioGroupMenu.Properties.Appearance.Font = CType(resources.GetObject("RadioGroupMenu.Properties.Appearance.Font"), System.Drawing.Font)
        Me.RadioGroupMenu.Properties.Appearance.GradientMode = CType(resources.GetObject("RadioGroupMenu.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.RadioGroupMenu.Properties.Appearance.Image = CType(resources.GetObject("RadioGroupMenu.Properties.Appearance.Image"), System.Drawing.Image)
        Me.RadioGroupMenu.Properties.Appearance.Options.UseFont = True
        Me.RadioGroupMenu.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupMenu.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupMenu.Properties.Items"), resources.GetString("RadioGroupMenu.Properties.Items1")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupMenu.Properties.Items2"), resources.GetString("RadioGroupMenu.Properties.Items3"), CType(resources.GetObject("RadioGroupMenu.Properties.Items4"), Boolean))})
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Appearance.DisabledImage = CType(resources.GetObject("LabelControl1.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Font = CType(resources.GetObject("LabelControl1.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl1.Appearance.ForeColor = CType(resources.GetObject("LabelControl1.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControl1.Appearance.GradientMode = CType(resources.GetObject("LabelControl1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl1.Appearance.HoverImage = CType(resources.GetObject("LabelControl1.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.PressedImage = CType(resources.GetObject("LabelControl1.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl1.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl1.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl1.Name = "LabelControl1"
        '
        'WizardPageUnidade
        '
        resources.ApplyResources(Me.WizardPageUnidade, "WizardPageUnidade")
        Me.WizardPageUnidade.Controls.Add(Me.BtnListaUnidades)
        Me.WizardPageUnidade.Controls.Add(Me.GridUnidades)
        Me.WizardPageUnidade.Name = "WizardPageUnidade"
        '
        'BtnListaUnidades
        '
        resources.ApplyResources(Me.BtnListaUnidades, "BtnListaUnidades")
        Me.BtnListaUnidades.Image = CType(resources.GetObject("BtnListaUnidades.Image"), System.Drawing.Image)
        Me.BtnListaUnidades.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnListaUnidades.Name = "BtnListaUnidades"
        '
        'GridUnidades
        '
        resources.ApplyResources(Me.GridUnidades, "GridUnidades")
        Me.GridUnidades.DataSource = Me.RepositoriesBindingSource
        '
        'GridUnidades.EmbeddedNavigator
        '
        Me.GridUnidades.EmbeddedNavigator.AccessibleDescription = resources.GetString("GridUnidades.EmbeddedNavigator.AccessibleDescription")
        Me.GridUnidades.EmbeddedNavigator.AccessibleName = resources.GetString("GridUnidades.EmbeddedNavigator.AccessibleName")
        Me.GridUnidades.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridUnidades.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridUnidades.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.GridUnidades.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridUnidades.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridUnidades.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
        Me.GridUnidades.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridUnidades.EmbeddedNavigator.ToolTip = resources.GetString("GridUnidades.EmbeddedNavigator.ToolTip")
        Me.GridUnidades.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridUnidades.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridUnidades.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridUnidades.EmbeddedNavigator.ToolTipTitle")
        Me.GridUnidades.MainView = Me.ViewUnidades
        Me.GridUnidades.Name = "GridUnidades"
        Me.GridUnidades.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewUnidades})
        '
        'RepositoriesBindingSource
        '
        Me.RepositoriesBindingSource.DataMember = "Repositories"
        Me.RepositoriesBindingSource.DataSource = Me.DSHelios
        '
        'ViewUnidades
        '
        Me.ViewUnidades.Appearance.Empty.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.Empty.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.Empty.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.Empty.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.Empty.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.Empty.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.Empty.Image = CType(resources.GetObject("ViewUnidades.Appearance.Empty.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.Empty.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.EvenRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.EvenRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.EvenRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.EvenRow.Image = CType(resources.GetObject("ViewUnidades.Appearance.EvenRow.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.EvenRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.BorderColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.BorderColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.FocusedCell.Image = CType(resources.GetObject("ViewUnidades.Appearance.FocusedCell.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.ViewUnidades.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewUnidades.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.FocusedRow.Image = CType(resources.GetObject("ViewUnidades.Appearance.FocusedRow.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.HideSelectionRow.Image = CType(resources.GetObject("ViewUnidades.Appearance.HideSelectionRow.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.OddRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.OddRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.OddRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.OddRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.OddRow.Image = CType(resources.GetObject("ViewUnidades.Appearance.OddRow.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.OddRow.Options.UseBackColor = True
        Me.ViewUnidades.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewUnidades.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewUnidades.Appearance.SelectedRow.Image = CType(resources.GetObject("ViewUnidades.Appearance.SelectedRow.Image"), System.Drawing.Image)
        Me.ViewUnidades.Appearance.SelectedRow.Options.UseBackColor = True
        resources.ApplyResources(Me.ViewUnidades, "ViewUnidades")
        Me.ViewUnidades.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRepositoryID, Me.colRepository, Me.colAccountID, Me.colAccount})
        Me.ViewUnidades.GridControl = Me.GridUnidades
        Me.ViewUnidades.Name = "ViewUnidades"
        Me.ViewUnidades.OptionsBehavior.Editable = False
        Me.ViewUnidades.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewUnidades.OptionsView.EnableAppearanceOddRow = True
        Me.ViewUnidades.OptionsView.ShowAutoFilterRow = True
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
        'colAccountID
        '
        resources.ApplyResources(Me.colAccountID, "colAccountID")
        Me.colAccountID.FieldName = "AccountID"
        Me.colAccountID.Name = "colAccountID"
        '
        'colAccount
        '
        resources.ApplyResources(Me.colAccount, "colAccount")
        Me.colAccount.FieldName = "Account"
        Me.colAccount.Name = "colAccount"
        '
        'WizardPageCompletion
        '
        resources.ApplyResources(Me.WizardPageCompletion, "WizardPageCompletion")
        Me.WizardPageCompletion.Controls.Add(Me.LabelControlInfo)
        Me.WizardPageCompletion.Controls.Add(Me.LabelControl12)
        Me.WizardPageCompletion.Controls.Add(Me.LblCronograma)
        Me.WizardPageCompletion.Controls.Add(Me.LblRota)
        Me.WizardPageCompletion.Controls.Add(Me.LblUnidade)
        Me.WizardPageCompletion.Controls.Add(Me.LabelControlCronograma)
        Me.WizardPageCompletion.Controls.Add(Me.LabelControl6)
        Me.WizardPageCompletion.Name = "WizardPageCompletion"
        '
        'LabelControlInfo
        '
        resources.ApplyResources(Me.LabelControlInfo, "LabelControlInfo")
        Me.LabelControlInfo.Appearance.DisabledImage = CType(resources.GetObject("LabelControlInfo.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControlInfo.Appearance.Font = CType(resources.GetObject("LabelControlInfo.Appearance.Font"), System.Drawing.Font)
        Me.LabelControlInfo.Appearance.ForeColor = CType(resources.GetObject("LabelControlInfo.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControlInfo.Appearance.GradientMode = CType(resources.GetObject("LabelControlInfo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControlInfo.Appearance.HoverImage = CType(resources.GetObject("LabelControlInfo.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControlInfo.Appearance.Image = CType(resources.GetObject("LabelControlInfo.Appearance.Image"), System.Drawing.Image)
        Me.LabelControlInfo.Appearance.PressedImage = CType(resources.GetObject("LabelControlInfo.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControlInfo.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControlInfo.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControlInfo.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControlInfo.Name = "LabelControlInfo"
        '
        'LabelControl12
        '
        resources.ApplyResources(Me.LabelControl12, "LabelControl12")
        Me.LabelControl12.Appearance.DisabledImage = CType(resources.GetObject("LabelControl12.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl12.Appearance.Font = CType(resources.GetObject("LabelControl12.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl12.Appearance.GradientMode = CType(resources.GetObject("LabelControl12.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl12.Appearance.HoverImage = CType(resources.GetObject("LabelControl12.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl12.Appearance.Image = CType(resources.GetObject("LabelControl12.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl12.Appearance.PressedImage = CType(resources.GetObject("LabelControl12.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl12.Name = "LabelControl12"
        '
        'LblCronograma
        '
        resources.ApplyResources(Me.LblCronograma, "LblCronograma")
        Me.LblCronograma.Name = "LblCronograma"
        '
        'LblRota
        '
        resources.ApplyResources(Me.LblRota, "LblRota")
        Me.LblRota.Name = "LblRota"
        '
        'LblUnidade
        '
        resources.ApplyResources(Me.LblUnidade, "LblUnidade")
        Me.LblUnidade.Name = "LblUnidade"
        '
        'LabelControlCronograma
        '
        resources.ApplyResources(Me.LabelControlCronograma, "LabelControlCronograma")
        Me.LabelControlCronograma.Appearance.DisabledImage = CType(resources.GetObject("LabelControlCronograma.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControlCronograma.Appearance.Font = CType(resources.GetObject("LabelControlCronograma.Appearance.Font"), System.Drawing.Font)
        Me.LabelControlCronograma.Appearance.GradientMode = CType(resources.GetObject("LabelControlCronograma.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControlCronograma.Appearance.HoverImage = CType(resources.GetObject("LabelControlCronograma.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControlCronograma.Appearance.Image = CType(resources.GetObject("LabelControlCronograma.Appearance.Image"), System.Drawing.Image)
        Me.LabelControlCronograma.Appearance.PressedImage = CType(resources.GetObject("LabelControlCronograma.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControlCronograma.Name = "LabelControlCronograma"
        '
        'LabelControl6
        '
        resources.ApplyResources(Me.LabelControl6, "LabelControl6")
        Me.LabelControl6.Appearance.DisabledImage = CType(resources.GetObject("LabelControl6.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl6.Appearance.Font = CType(resources.GetObject("LabelControl6.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl6.Appearance.GradientMode = CType(resources.GetObject("LabelControl6.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl6.Appearance.HoverImage = CType(resources.GetObject("LabelControl6.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl6.Appearance.Image = CType(resources.GetObject("LabelControl6.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl6.Appearance.PressedImage = CType(resources.GetObject("LabelControl6.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl6.Name = "LabelControl6"
        '
        'WizardPageRota
        '
        resources.ApplyResources(Me.WizardPageRota, "WizardPageRota")
        Me.WizardPageRota.Controls.Add(Me.BtnListaRotas)
        Me.WizardPageRota.Controls.Add(Me.GridRotas)
        Me.WizardPageRota.Name = "WizardPageRota"
        '
        'BtnListaRotas
        '
        resources.ApplyResources(Me.BtnListaRotas, "BtnListaRotas")
        Me.BtnListaRotas.Image = CType(resources.GetObject("BtnListaRotas.Image"), System.Drawing.Image)
        Me.BtnListaRotas.ImageLocation = DevExpress.XtraEditors.ImageLocation.MiddleLeft
        Me.BtnListaRotas.Name = "BtnListaRotas"
        '
        'GridRotas
        '
        resources.ApplyResources(Me.GridRotas, "GridRotas")
        Me.GridRotas.DataSource = Me.RoutesBindingSource
        '
        'GridRotas.EmbeddedNavigator
        '
        Me.GridRotas.EmbeddedNavigator.AccessibleDescription = resources.GetString("GridRotas.EmbeddedNavigator.AccessibleDescription")
        Me.GridRotas.EmbeddedNavigator.AccessibleName = resources.GetString("GridRotas.EmbeddedNavigator.AccessibleName")
        Me.GridRotas.EmbeddedNavigator.AllowHtmlTextInToolTip = CType(resources.GetObject("GridRotas.EmbeddedNavigator.AllowHtmlTextInToolTip"), DevExpress.Utils.DefaultBoolean)
        Me.GridRotas.EmbeddedNavigator.Anchor = CType(resources.GetObject("GridRotas.EmbeddedNavigator.Anchor"), System.Windows.Forms.AnchorStyles)
        Me.GridRotas.EmbeddedNavigator.BackgroundImage = CType(resources.GetObject("GridRotas.EmbeddedNavigator.BackgroundImage"), System.Drawing.Image)
        Me.GridRotas.EmbeddedNavigator.BackgroundImageLayout = CType(resources.GetObject("GridRotas.EmbeddedNavigator.BackgroundImageLayout"), System.Windows.Forms.ImageLayout)
        Me.GridRotas.EmbeddedNavigator.ImeMode = CType(resources.GetObject("GridRotas.EmbeddedNavigator.ImeMode"), System.Windows.Forms.ImeMode)
        Me.GridRotas.EmbeddedNavigator.MaximumSize = CType(resources.GetObject("GridRotas.EmbeddedNavigator.MaximumSize"), System.Drawing.Size)
        Me.GridRotas.EmbeddedNavigator.TextLocation = CType(resources.GetObject("GridRotas.EmbeddedNavigator.TextLocation"), DevExpress.XtraEditors.NavigatorButtonsTextLocation)
        Me.GridRotas.EmbeddedNavigator.ToolTip = resources.GetString("GridRotas.EmbeddedNavigator.ToolTip")
        Me.GridRotas.EmbeddedNavigator.ToolTipIconType = CType(resources.GetObject("GridRotas.EmbeddedNavigator.ToolTipIconType"), DevExpress.Utils.ToolTipIconType)
        Me.GridRotas.EmbeddedNavigator.ToolTipTitle = resources.GetString("GridRotas.EmbeddedNavigator.ToolTipTitle")
        Me.GridRotas.MainView = Me.ViewRotas
        Me.GridRotas.Name = "GridRotas"
        Me.GridRotas.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.ViewRotas})
        '
        'ViewRotas
        '
        Me.ViewRotas.Appearance.Empty.BackColor = CType(resources.GetObject("ViewRotas.Appearance.Empty.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.Empty.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.Empty.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.Empty.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.Empty.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.Empty.Image = CType(resources.GetObject("ViewRotas.Appearance.Empty.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.Empty.Options.UseBackColor = True
        Me.ViewRotas.Appearance.EvenRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.EvenRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.EvenRow.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.EvenRow.Image = CType(resources.GetObject("ViewRotas.Appearance.EvenRow.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.EvenRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedCell.BackColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.BorderColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.BorderColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.ForeColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.ForeColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedCell.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.FocusedCell.Image = CType(resources.GetObject("ViewRotas.Appearance.FocusedCell.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.FocusedCell.Options.UseBackColor = True
        Me.ViewRotas.Appearance.FocusedCell.Options.UseBorderColor = True
        Me.ViewRotas.Appearance.FocusedCell.Options.UseForeColor = True
        Me.ViewRotas.Appearance.FocusedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.FocusedRow.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.FocusedRow.Image = CType(resources.GetObject("ViewRotas.Appearance.FocusedRow.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.FocusedRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.HideSelectionRow.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.HideSelectionRow.Image = CType(resources.GetObject("ViewRotas.Appearance.HideSelectionRow.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.HideSelectionRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.OddRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.OddRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.OddRow.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.OddRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.OddRow.Image = CType(resources.GetObject("ViewRotas.Appearance.OddRow.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.OddRow.Options.UseBackColor = True
        Me.ViewRotas.Appearance.SelectedRow.BackColor = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.BackColor2 = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.BackColor2"), System.Drawing.Color)
        Me.ViewRotas.Appearance.SelectedRow.GradientMode = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.ViewRotas.Appearance.SelectedRow.Image = CType(resources.GetObject("ViewRotas.Appearance.SelectedRow.Image"), System.Drawing.Image)
        Me.ViewRotas.Appearance.SelectedRow.Options.UseBackColor = True
        resources.ApplyResources(Me.ViewRotas, "ViewRotas")
        Me.ViewRotas.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRoute})
        Me.ViewRotas.GridControl = Me.GridRotas
        Me.ViewRotas.Name = "ViewRotas"
        Me.ViewRotas.OptionsBehavior.Editable = False
        Me.ViewRotas.OptionsView.ColumnAutoWidth = False
        Me.ViewRotas.OptionsView.EnableAppearanceEvenRow = True
        Me.ViewRotas.OptionsView.EnableAppearanceOddRow = True
        Me.ViewRotas.OptionsView.ShowAutoFilterRow = True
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
        '
        'WizardPageCronograma
        '
        resources.ApplyResources(Me.WizardPageCronograma, "WizardPageCronograma")
        Me.WizardPageCronograma.Controls.Add(Me.DateEdit1)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl8)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl2)
        Me.WizardPageCronograma.Controls.Add(Me.ChkSex)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl10)
        Me.WizardPageCronograma.Controls.Add(Me.ChkSab)
        Me.WizardPageCronograma.Controls.Add(Me.RadioGroupRepeticao)
        Me.WizardPageCronograma.Controls.Add(Me.ChkDom)
        Me.WizardPageCronograma.Controls.Add(Me.ChkAll)
        Me.WizardPageCronograma.Controls.Add(Me.ChkQui)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl9)
        Me.WizardPageCronograma.Controls.Add(Me.DateEdit2)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl4)
        Me.WizardPageCronograma.Controls.Add(Me.ChkQua)
        Me.WizardPageCronograma.Controls.Add(Me.ChkSeg)
        Me.WizardPageCronograma.Controls.Add(Me.DateEdit3)
        Me.WizardPageCronograma.Controls.Add(Me.LabelControl3)
        Me.WizardPageCronograma.Controls.Add(Me.ChkTer)
        Me.WizardPageCronograma.Name = "WizardPageCronograma"
        '
        'DateEdit1
        '
        resources.ApplyResources(Me.DateEdit1, "DateEdit1")
        Me.DateEdit1.Name = "DateEdit1"
        Me.DateEdit1.Properties.AccessibleDescription = resources.GetString("DateEdit1.Properties.AccessibleDescription")
        Me.DateEdit1.Properties.AccessibleName = resources.GetString("DateEdit1.Properties.AccessibleName")
        Me.DateEdit1.Properties.AutoHeight = CType(resources.GetObject("DateEdit1.Properties.AutoHeight"), Boolean)
        Me.DateEdit1.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit1.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit1.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit1.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit1.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit1.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEdit1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit1.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEdit1.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEdit1.Properties.Mask.EditMask = resources.GetString("DateEdit1.Properties.Mask.EditMask")
        Me.DateEdit1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit1.Properties.Mask.MaskType = CType(resources.GetObject("DateEdit1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit1.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit1.Properties.Mask.PlaceHolder"), Char)
        Me.DateEdit1.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit1.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit1.Properties.NullValuePrompt = resources.GetString("DateEdit1.Properties.NullValuePrompt")
        Me.DateEdit1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEdit1.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEdit1.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEdit1.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEdit1.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEdit1.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit1.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit1.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEdit1.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit1.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LabelControl8
        '
        resources.ApplyResources(Me.LabelControl8, "LabelControl8")
        Me.LabelControl8.Name = "LabelControl8"
        '
        'LabelControl2
        '
        resources.ApplyResources(Me.LabelControl2, "LabelControl2")
        Me.LabelControl2.Name = "LabelControl2"
        '
        'ChkSex
        '
        resources.ApplyResources(Me.ChkSex, "ChkSex")
        Me.ChkSex.Name = "ChkSex"
        Me.ChkSex.Properties.AccessibleDescription = resources.GetString("ChkSex.Properties.AccessibleDescription")
        Me.ChkSex.Properties.AccessibleName = resources.GetString("ChkSex.Properties.AccessibleName")
        Me.ChkSex.Properties.AutoHeight = CType(resources.GetObject("ChkSex.Properties.AutoHeight"), Boolean)
        Me.ChkSex.Properties.Caption = resources.GetString("ChkSex.Properties.Caption")
        Me.ChkSex.Properties.DisplayValueChecked = resources.GetString("ChkSex.Properties.DisplayValueChecked")
        Me.ChkSex.Properties.DisplayValueGrayed = resources.GetString("ChkSex.Properties.DisplayValueGrayed")
        Me.ChkSex.Properties.DisplayValueUnchecked = resources.GetString("ChkSex.Properties.DisplayValueUnchecked")
        '
        'LabelControl10
        '
        resources.ApplyResources(Me.LabelControl10, "LabelControl10")
        Me.LabelControl10.Name = "LabelControl10"
        '
        'ChkSab
        '
        resources.ApplyResources(Me.ChkSab, "ChkSab")
        Me.ChkSab.Name = "ChkSab"
        Me.ChkSab.Properties.AccessibleDescription = resources.GetString("ChkSab.Properties.AccessibleDescription")
        Me.ChkSab.Properties.AccessibleName = resources.GetString("ChkSab.Properties.AccessibleName")
        Me.ChkSab.Properties.AutoHeight = CType(resources.GetObject("ChkSab.Properties.AutoHeight"), Boolean)
        Me.ChkSab.Properties.Caption = resources.GetString("ChkSab.Properties.Caption")
        Me.ChkSab.Properties.DisplayValueChecked = resources.GetString("ChkSab.Properties.DisplayValueChecked")
        Me.ChkSab.Properties.DisplayValueGrayed = resources.GetString("ChkSab.Properties.DisplayValueGrayed")
        Me.ChkSab.Properties.DisplayValueUnchecked = resources.GetString("ChkSab.Properties.DisplayValueUnchecked")
        '
        'RadioGroupRepeticao
        '
        resources.ApplyResources(Me.RadioGroupRepeticao, "RadioGroupRepeticao")
        Me.RadioGroupRepeticao.Name = "RadioGroupRepeticao"
        Me.RadioGroupRepeticao.Properties.AccessibleDescription = resources.GetString("RadioGroupRepeticao.Properties.AccessibleDescription")
        Me.RadioGroupRepeticao.Properties.AccessibleName = resources.GetString("RadioGroupRepeticao.Properties.AccessibleName")
        Me.RadioGroupRepeticao.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupRepeticao.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupRepeticao.Properties.Items"), resources.GetString("RadioGroupRepeticao.Properties.Items1")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupRepeticao.Properties.Items2"), resources.GetString("RadioGroupRepeticao.Properties.Items3"))})
        '
        'ChkDom
        '
        resources.ApplyResources(Me.ChkDom, "ChkDom")
        Me.ChkDom.Name = "ChkDom"
        Me.ChkDom.Properties.AccessibleDescription = resources.GetString("ChkDom.Properties.AccessibleDescription")
        Me.ChkDom.Properties.AccessibleName = resources.GetString("ChkDom.Properties.AccessibleName")
        Me.ChkDom.Properties.AutoHeight = CType(resources.GetObject("ChkDom.Properties.AutoHeight"), Boolean)
        Me.ChkDom.Properties.Caption = resources.GetString("ChkDom.Properties.Caption")
        Me.ChkDom.Properties.DisplayValueChecked = resources.GetString("ChkDom.Properties.DisplayValueChecked")
        Me.ChkDom.Properties.DisplayValueGrayed = resources.GetString("ChkDom.Properties.DisplayValueGrayed")
        Me.ChkDom.Properties.DisplayValueUnchecked = resources.GetString("ChkDom.Properties.DisplayValueUnchecked")
        '
        'ChkAll
        '
        resources.ApplyResources(Me.ChkAll, "ChkAll")
        Me.ChkAll.Name = "ChkAll"
        Me.ChkAll.Properties.AccessibleDescription = resources.GetString("ChkAll.Properties.AccessibleDescription")
        Me.ChkAll.Properties.AccessibleName = resources.GetString("ChkAll.Properties.AccessibleName")
        Me.ChkAll.Properties.AutoHeight = CType(resources.GetObject("ChkAll.Properties.AutoHeight"), Boolean)
        Me.ChkAll.Properties.Caption = resources.GetString("ChkAll.Properties.Caption")
        Me.ChkAll.Properties.DisplayValueChecked = resources.GetString("ChkAll.Properties.DisplayValueChecked")
        Me.ChkAll.Properties.DisplayValueGrayed = resources.GetString("ChkAll.Properties.DisplayValueGrayed")
        Me.ChkAll.Properties.DisplayValueUnchecked = resources.GetString("ChkAll.Properties.DisplayValueUnchecked")
        '
        'ChkQui
        '
        resources.ApplyResources(Me.ChkQui, "ChkQui")
        Me.ChkQui.Name = "ChkQui"
        Me.ChkQui.Properties.AccessibleDescription = resources.GetString("ChkQui.Properties.AccessibleDescription")
        Me.ChkQui.Properties.AccessibleName = resources.GetString("ChkQui.Properties.AccessibleName")
        Me.ChkQui.Properties.AutoHeight = CType(resources.GetObject("ChkQui.Properties.AutoHeight"), Boolean)
        Me.ChkQui.Properties.Caption = resources.GetString("ChkQui.Properties.Caption")
        Me.ChkQui.Properties.DisplayValueChecked = resources.GetString("ChkQui.Properties.DisplayValueChecked")
        Me.ChkQui.Properties.DisplayValueGrayed = resources.GetString("ChkQui.Properties.DisplayValueGrayed")
        Me.ChkQui.Properties.DisplayValueUnchecked = resources.GetString("ChkQui.Properties.DisplayValueUnchecked")
        '
        'LabelControl9
        '
        resources.ApplyResources(Me.LabelControl9, "LabelControl9")
        Me.LabelControl9.Name = "LabelControl9"
        '
        'DateEdit2
        '
        resources.ApplyResources(Me.DateEdit2, "DateEdit2")
        Me.DateEdit2.Name = "DateEdit2"
        Me.DateEdit2.Properties.AccessibleDescription = resources.GetString("DateEdit2.Properties.AccessibleDescription")
        Me.DateEdit2.Properties.AccessibleName = resources.GetString("DateEdit2.Properties.AccessibleName")
        Me.DateEdit2.Properties.AutoHeight = CType(resources.GetObject("DateEdit2.Properties.AutoHeight"), Boolean)
        Me.DateEdit2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit2.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit2.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit2.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit2.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit2.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEdit2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit2.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEdit2.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEdit2.Properties.Mask.EditMask = resources.GetString("DateEdit2.Properties.Mask.EditMask")
        Me.DateEdit2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit2.Properties.Mask.MaskType = CType(resources.GetObject("DateEdit2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit2.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit2.Properties.Mask.PlaceHolder"), Char)
        Me.DateEdit2.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit2.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit2.Properties.NullValuePrompt = resources.GetString("DateEdit2.Properties.NullValuePrompt")
        Me.DateEdit2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEdit2.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEdit2.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEdit2.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEdit2.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEdit2.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit2.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit2.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEdit2.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit2.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LabelControl4
        '
        resources.ApplyResources(Me.LabelControl4, "LabelControl4")
        Me.LabelControl4.Name = "LabelControl4"
        '
        'ChkQua
        '
        resources.ApplyResources(Me.ChkQua, "ChkQua")
        Me.ChkQua.Name = "ChkQua"
        Me.ChkQua.Properties.AccessibleDescription = resources.GetString("ChkQua.Properties.AccessibleDescription")
        Me.ChkQua.Properties.AccessibleName = resources.GetString("ChkQua.Properties.AccessibleName")
        Me.ChkQua.Properties.AutoHeight = CType(resources.GetObject("ChkQua.Properties.AutoHeight"), Boolean)
        Me.ChkQua.Properties.Caption = resources.GetString("ChkQua.Properties.Caption")
        Me.ChkQua.Properties.DisplayValueChecked = resources.GetString("ChkQua.Properties.DisplayValueChecked")
        Me.ChkQua.Properties.DisplayValueGrayed = resources.GetString("ChkQua.Properties.DisplayValueGrayed")
        Me.ChkQua.Properties.DisplayValueUnchecked = resources.GetString("ChkQua.Properties.DisplayValueUnchecked")
        '
        'ChkSeg
        '
        resources.ApplyResources(Me.ChkSeg, "ChkSeg")
        Me.ChkSeg.Name = "ChkSeg"
        Me.ChkSeg.Properties.AccessibleDescription = resources.GetString("ChkSeg.Properties.AccessibleDescription")
        Me.ChkSeg.Properties.AccessibleName = resources.GetString("ChkSeg.Properties.AccessibleName")
        Me.ChkSeg.Properties.AutoHeight = CType(resources.GetObject("ChkSeg.Properties.AutoHeight"), Boolean)
        Me.ChkSeg.Properties.Caption = resources.GetString("ChkSeg.Properties.Caption")
        Me.ChkSeg.Properties.DisplayValueChecked = resources.GetString("ChkSeg.Properties.DisplayValueChecked")
        Me.ChkSeg.Properties.DisplayValueGrayed = resources.GetString("ChkSeg.Properties.DisplayValueGrayed")
        Me.ChkSeg.Properties.DisplayValueUnchecked = resources.GetString("ChkSeg.Properties.DisplayValueUnchecked")
        '
        'DateEdit3
        '
        resources.ApplyResources(Me.DateEdit3, "DateEdit3")
        Me.DateEdit3.Name = "DateEdit3"
        Me.DateEdit3.Properties.AccessibleDescription = resources.GetString("DateEdit3.Properties.AccessibleDescription")
        Me.DateEdit3.Properties.AccessibleName = resources.GetString("DateEdit3.Properties.AccessibleName")
        Me.DateEdit3.Properties.AutoHeight = CType(resources.GetObject("DateEdit3.Properties.AutoHeight"), Boolean)
        Me.DateEdit3.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEdit3.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEdit3.Properties.DisplayFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit3.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit3.Properties.EditFormat.FormatString = "dd/MM/yyyy"
        Me.DateEdit3.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.DateTime
        Me.DateEdit3.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEdit3.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit3.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEdit3.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEdit3.Properties.Mask.EditMask = resources.GetString("DateEdit3.Properties.Mask.EditMask")
        Me.DateEdit3.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit3.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit3.Properties.Mask.MaskType = CType(resources.GetObject("DateEdit3.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit3.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit3.Properties.Mask.PlaceHolder"), Char)
        Me.DateEdit3.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit3.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit3.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit3.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit3.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit3.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit3.Properties.NullValuePrompt = resources.GetString("DateEdit3.Properties.NullValuePrompt")
        Me.DateEdit3.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit3.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEdit3.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEdit3.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEdit3.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEdit3.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEdit3.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEdit3.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEdit3.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEdit3.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEdit3.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LabelControl3
        '
        resources.ApplyResources(Me.LabelControl3, "LabelControl3")
        Me.LabelControl3.Name = "LabelControl3"
        '
        'ChkTer
        '
        resources.ApplyResources(Me.ChkTer, "ChkTer")
        Me.ChkTer.Name = "ChkTer"
        Me.ChkTer.Properties.AccessibleDescription = resources.GetString("ChkTer.Properties.AccessibleDescription")
        Me.ChkTer.Properties.AccessibleName = resources.GetString("ChkTer.Properties.AccessibleName")
        Me.ChkTer.Properties.AutoHeight = CType(resources.GetObject("ChkTer.Properties.AutoHeight"), Boolean)
        Me.ChkTer.Properties.Caption = resources.GetString("ChkTer.Properties.Caption")
        Me.ChkTer.Properties.DisplayValueChecked = resources.GetString("ChkTer.Properties.DisplayValueChecked")
        Me.ChkTer.Properties.DisplayValueGrayed = resources.GetString("ChkTer.Properties.DisplayValueGrayed")
        Me.ChkTer.Properties.DisplayValueUnchecked = resources.GetString("ChkTer.Properties.DisplayValueUnchecked")
        '
        'WizardPageNomeRota
        '
        resources.ApplyResources(Me.WizardPageNomeRota, "WizardPageNomeRota")
        Me.WizardPageNomeRota.Controls.Add(Me.PnlControle)
        Me.WizardPageNomeRota.Controls.Add(Me.LabelControl11)
        Me.WizardPageNomeRota.Controls.Add(Me.TxtRota)
        Me.WizardPageNomeRota.Name = "WizardPageNomeRota"
        '
        'PnlControle
        '
        resources.ApplyResources(Me.PnlControle, "PnlControle")
        Me.PnlControle.Controls.Add(Me.LabelControl5)
        Me.PnlControle.Controls.Add(Me.RadioGroupTipo)
        Me.PnlControle.Name = "PnlControle"
        '
        'LabelControl5
        '
        resources.ApplyResources(Me.LabelControl5, "LabelControl5")
        Me.LabelControl5.Appearance.DisabledImage = CType(resources.GetObject("LabelControl5.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl5.Appearance.Font = CType(resources.GetObject("LabelControl5.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl5.Appearance.ForeColor = CType(resources.GetObject("LabelControl5.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControl5.Appearance.GradientMode = CType(resources.GetObject("LabelControl5.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl5.Appearance.HoverImage = CType(resources.GetObject("LabelControl5.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl5.Appearance.Image = CType(resources.GetObject("LabelControl5.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl5.Appearance.PressedImage = CType(resources.GetObject("LabelControl5.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl5.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl5.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl5.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl5.Name = "LabelControl5"
        '
        'RadioGroupTipo
        '
        resources.ApplyResources(Me.RadioGroupTipo, "RadioGroupTipo")
        Me.RadioGroupTipo.Name = "RadioGroupTipo"
        Me.RadioGroupTipo.Properties.AccessibleDescription = resources.GetString("RadioGroupTipo.Properties.AccessibleDescription")
        Me.RadioGroupTipo.Properties.AccessibleName = resources.GetString("RadioGroupTipo.Properties.AccessibleName")
        Me.RadioGroupTipo.Properties.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.RadioGroupTipo.Properties.Items.AddRange(New DevExpress.XtraEditors.Controls.RadioGroupItem() {New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupTipo.Properties.Items"), resources.GetString("RadioGroupTipo.Properties.Items1")), New DevExpress.XtraEditors.Controls.RadioGroupItem(resources.GetObject("RadioGroupTipo.Properties.Items2"), resources.GetString("RadioGroupTipo.Properties.Items3"))})
        '
        'LabelControl11
        '
        resources.ApplyResources(Me.LabelControl11, "LabelControl11")
        Me.LabelControl11.Appearance.DisabledImage = CType(resources.GetObject("LabelControl11.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl11.Appearance.Font = CType(resources.GetObject("LabelControl11.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl11.Appearance.ForeColor = CType(resources.GetObject("LabelControl11.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControl11.Appearance.GradientMode = CType(resources.GetObject("LabelControl11.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl11.Appearance.HoverImage = CType(resources.GetObject("LabelControl11.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl11.Appearance.Image = CType(resources.GetObject("LabelControl11.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl11.Appearance.PressedImage = CType(resources.GetObject("LabelControl11.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl11.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl11.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl11.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl11.Name = "LabelControl11"
        '
        'TxtRota
        '
        resources.ApplyResources(Me.TxtRota, "TxtRota")
        Me.TxtRota.Name = "TxtRota"
        '
        'WizardPageCronograma2
        '
        resources.ApplyResources(Me.WizardPageCronograma2, "WizardPageCronograma2")
        Me.WizardPageCronograma2.Controls.Add(Me.LabelControl7)
        Me.WizardPageCronograma2.Controls.Add(Me.MonthCalendar)
        Me.WizardPageCronograma2.Name = "WizardPageCronograma2"
        '
        'LabelControl7
        '
        resources.ApplyResources(Me.LabelControl7, "LabelControl7")
        Me.LabelControl7.Appearance.DisabledImage = CType(resources.GetObject("LabelControl7.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl7.Appearance.Font = CType(resources.GetObject("LabelControl7.Appearance.Font"), System.Drawing.Font)
        Me.LabelControl7.Appearance.ForeColor = CType(resources.GetObject("LabelControl7.Appearance.ForeColor"), System.Drawing.Color)
        Me.LabelControl7.Appearance.GradientMode = CType(resources.GetObject("LabelControl7.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl7.Appearance.HoverImage = CType(resources.GetObject("LabelControl7.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl7.Appearance.Image = CType(resources.GetObject("LabelControl7.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl7.Appearance.PressedImage = CType(resources.GetObject("LabelControl7.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl7.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.LabelControl7.Appearance.TextOptions.WordWrap = DevExpress.Utils.WordWrap.Wrap
        Me.LabelControl7.LineOrientation = DevExpress.XtraEditors.LabelLineOrientation.Vertical
        Me.LabelControl7.Name = "LabelControl7"
        '
        'MonthCalendar
        '
        resources.ApplyResources(Me.MonthCalendar, "MonthCalendar")
        Me.MonthCalendar.MaxSelectionCount = 1
        Me.MonthCalendar.Name = "MonthCalendar"
        '
        'FrmTimeLineNewWzd
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.WzdTimeLine)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmTimeLineNewWzd"
        Me.ShowIcon = False
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Show
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.WzdTimeLine, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WzdTimeLine.ResumeLayout(False)
        Me.WizardPageWelcome.ResumeLayout(False)
        CType(Me.RadioGroupMenu.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageUnidade.ResumeLayout(False)
        CType(Me.GridUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoriesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewUnidades, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageCompletion.ResumeLayout(False)
        Me.WizardPageCompletion.PerformLayout()
        Me.WizardPageRota.ResumeLayout(False)
        CType(Me.GridRotas, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ViewRotas, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageCronograma.ResumeLayout(False)
        Me.WizardPageCronograma.PerformLayout()
        CType(Me.DateEdit1.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit1.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSex.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSab.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RadioGroupRepeticao.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkDom.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkAll.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQui.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit2.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkQua.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkSeg.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties.VistaTimeProperties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DateEdit3.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChkTer.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageNomeRota.ResumeLayout(False)
        Me.WizardPageNomeRota.PerformLayout()
        Me.PnlControle.ResumeLayout(False)
        Me.PnlControle.PerformLayout()
        CType(Me.RadioGroupTipo.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        Me.WizardPageCronograma2.ResumeLayout(False)
        Me.WizardPageCronograma2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DSHelios As DSHelios
    Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents WzdTimeLine As DevExpress.XtraWizard.WizardControl
    Friend WithEvents WizardPageWelcome As DevExpress.XtraWizard.WelcomeWizardPage
    Friend WithEvents RadioGroupMenu As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControl1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPageUnidade As DevExpress.XtraWizard.WizardPage
    Friend WithEvents BtnListaUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WizardPageCompletion As DevExpress.XtraWizard.CompletionWizardPage
    Friend WithEvents LabelControl12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblCronograma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblRota As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblUnidade As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControlCronograma As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPageRota As DevExpress.XtraWizard.WizardPage
    Friend WithEvents BtnListaRotas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridRotas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewRotas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents WizardPageCronograma As DevExpress.XtraWizard.WizardPage
    Friend WithEvents DateEdit1 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LabelControl2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkSex As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkSab As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents RadioGroupRepeticao As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents ChkDom As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkAll As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkQui As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents LabelControl9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents DateEdit2 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkQua As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents ChkSeg As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents DateEdit3 As DevExpress.XtraEditors.DateEdit
    Friend WithEvents LabelControl3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents ChkTer As DevExpress.XtraEditors.CheckEdit
    Friend WithEvents WizardPageNomeRota As DevExpress.XtraWizard.WizardPage
    Friend WithEvents RepositoriesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents LabelControl11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents TxtRota As System.Windows.Forms.TextBox
    Friend WithEvents PnlControle As System.Windows.Forms.Panel
    Friend WithEvents LabelControl5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents RadioGroupTipo As DevExpress.XtraEditors.RadioGroup
    Friend WithEvents LabelControlInfo As DevExpress.XtraEditors.LabelControl
    Friend WithEvents WizardPageCronograma2 As DevExpress.XtraWizard.WizardPage
    Friend WithEvents LabelControl7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents MonthCalendar As System.Windows.Forms.MonthCalendar
End Class
