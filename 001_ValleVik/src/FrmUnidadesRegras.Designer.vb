Partial Class FrmUnidadesRegras
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesRegras))
        Me.TxtRule = New System.Windows.Forms.TextBox()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.PnlReferencia = New System.Windows.Forms.Panel()
        Me.PCEditReferencia = New DevExpress.XtraEditors.PopupContainerEdit()
        Me.PopupContainerControlReferencia = New DevExpress.XtraEditors.PopupContainerControl()
        Me.BtnSelecionar = New System.Windows.Forms.Button()
        Me.CboTipo = New System.Windows.Forms.ComboBox()
        Me.lvPDR = New System.Windows.Forms.ListView()
        Me.chPDIn = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chPDI = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.CboZoneControl = New System.Windows.Forms.ComboBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Line3Dh9 = New Line3Dh()
        Me.Line3Dh8 = New Line3Dh()
        Me.Line3Dh7 = New Line3Dh()
        Me.Line3Dh6 = New Line3Dh()
        Me.Line3Dh5 = New Line3Dh()
        Me.Line3Dh4 = New Line3Dh()
        Me.Line3Dh3 = New Line3Dh()
        Me.Line3Dh2 = New Line3Dh()
        Me.Line3Dh1 = New Line3Dh()
        Me.NudTolerance = New System.Windows.Forms.NumericUpDown()
        Me.NudSpeedMax = New System.Windows.Forms.NumericUpDown()
        Me.NudSpeedMin = New System.Windows.Forms.NumericUpDown()
        Me.CboGPRS = New System.Windows.Forms.ComboBox()
        Me.CboMainPower = New System.Windows.Forms.ComboBox()
        Me.ChkSchedule = New System.Windows.Forms.CheckBox()
        Me.ChkZone = New System.Windows.Forms.CheckBox()
        Me.ChkSensor4 = New System.Windows.Forms.CheckBox()
        Me.ChkSensor3 = New System.Windows.Forms.CheckBox()
        Me.ChkSensor2 = New System.Windows.Forms.CheckBox()
        Me.ChkSensor1 = New System.Windows.Forms.CheckBox()
        Me.PnlInput4 = New System.Windows.Forms.Panel()
        Me.RadSensor4Off = New System.Windows.Forms.RadioButton()
        Me.RadSensor4On = New System.Windows.Forms.RadioButton()
        Me.PnlInput3 = New System.Windows.Forms.Panel()
        Me.RadSensor3Off = New System.Windows.Forms.RadioButton()
        Me.RadSensor3On = New System.Windows.Forms.RadioButton()
        Me.PnlInput2 = New System.Windows.Forms.Panel()
        Me.RadSensor2Off = New System.Windows.Forms.RadioButton()
        Me.RadSensor2On = New System.Windows.Forms.RadioButton()
        Me.PnlInput1 = New System.Windows.Forms.Panel()
        Me.RadSensor1Off = New System.Windows.Forms.RadioButton()
        Me.RadSensor1On = New System.Windows.Forms.RadioButton()
        Me.ChkTolerance = New System.Windows.Forms.CheckBox()
        Me.ChkSpeedMax = New System.Windows.Forms.CheckBox()
        Me.ChkSpeedMin = New System.Windows.Forms.CheckBox()
        Me.ChkGPRS = New System.Windows.Forms.CheckBox()
        Me.ChkMainPower = New System.Windows.Forms.CheckBox()
        Me.PnlSchedule = New System.Windows.Forms.Panel()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.ChkScheduleAll = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleDom = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleSab = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleSex = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleQui = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleQua = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleTer = New System.Windows.Forms.CheckBox()
        Me.ChkScheduleSeg = New System.Windows.Forms.CheckBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.DtpSchedule2 = New System.Windows.Forms.DateTimePicker()
        Me.DtpSchedule1 = New System.Windows.Forms.DateTimePicker()
        Me.cboScheduleControl = New System.Windows.Forms.ComboBox()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.DropDownButton2 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerVoz = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.RadVoz10 = New System.Windows.Forms.RadioButton()
        Me.RadVoz9 = New System.Windows.Forms.RadioButton()
        Me.RadVoz8 = New System.Windows.Forms.RadioButton()
        Me.RadVoz7 = New System.Windows.Forms.RadioButton()
        Me.RadVoz6 = New System.Windows.Forms.RadioButton()
        Me.RadVoz5 = New System.Windows.Forms.RadioButton()
        Me.RadVoz4 = New System.Windows.Forms.RadioButton()
        Me.RadVoz3 = New System.Windows.Forms.RadioButton()
        Me.RadVoz2 = New System.Windows.Forms.RadioButton()
        Me.RadVoz1 = New System.Windows.Forms.RadioButton()
        Me.RadVozCentral = New System.Windows.Forms.RadioButton()
        Me.BarManager1 = New DevExpress.XtraBars.BarManager(Me.components)
        Me.barDockControlTop = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlBottom = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlLeft = New DevExpress.XtraBars.BarDockControl()
        Me.barDockControlRight = New DevExpress.XtraBars.BarDockControl()
        Me.DropDownButton1 = New DevExpress.XtraEditors.DropDownButton()
        Me.PopupControlContainerSMS = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.RadSMS10 = New System.Windows.Forms.RadioButton()
        Me.RadSMS9 = New System.Windows.Forms.RadioButton()
        Me.RadSMS8 = New System.Windows.Forms.RadioButton()
        Me.RadSMS7 = New System.Windows.Forms.RadioButton()
        Me.RadSMS6 = New System.Windows.Forms.RadioButton()
        Me.RadSMS5 = New System.Windows.Forms.RadioButton()
        Me.RadSMS4 = New System.Windows.Forms.RadioButton()
        Me.RadSMS3 = New System.Windows.Forms.RadioButton()
        Me.RadSMS2 = New System.Windows.Forms.RadioButton()
        Me.RadSMS1 = New System.Windows.Forms.RadioButton()
        Me.RadSMSCentral = New System.Windows.Forms.RadioButton()
        Me.PopupControlContainer4 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.NudOutput4Ativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput4Inativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput4Oscilacoes = New System.Windows.Forms.NumericUpDown()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.PictureBox9 = New System.Windows.Forms.PictureBox()
        Me.RadOutput4Oscilar = New System.Windows.Forms.RadioButton()
        Me.RadOutput4Inativo = New System.Windows.Forms.RadioButton()
        Me.RadOutput4Ativo = New System.Windows.Forms.RadioButton()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.PopupControlContainer3 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.NudOutput3Ativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput3Inativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput3Oscilacoes = New System.Windows.Forms.NumericUpDown()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.RadOutput3Oscilar = New System.Windows.Forms.RadioButton()
        Me.RadOutput3Inativo = New System.Windows.Forms.RadioButton()
        Me.RadOutput3Ativo = New System.Windows.Forms.RadioButton()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.PopupControlContainer2 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.NudOutput2Ativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput2Inativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput2Oscilacoes = New System.Windows.Forms.NumericUpDown()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.RadOutput2Oscilar = New System.Windows.Forms.RadioButton()
        Me.RadOutput2Inativo = New System.Windows.Forms.RadioButton()
        Me.RadOutput2Ativo = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.PopupControlContainer1 = New DevExpress.XtraBars.PopupControlContainer(Me.components)
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.NudOutput1Ativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput1Inativo = New System.Windows.Forms.NumericUpDown()
        Me.NudOutput1Oscilacoes = New System.Windows.Forms.NumericUpDown()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.PictureBox15 = New System.Windows.Forms.PictureBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.PictureBox14 = New System.Windows.Forms.PictureBox()
        Me.PictureBox13 = New System.Windows.Forms.PictureBox()
        Me.RadOutput1Oscilar = New System.Windows.Forms.RadioButton()
        Me.RadOutput1Inativo = New System.Windows.Forms.RadioButton()
        Me.RadOutput1Ativo = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.DropDownButtonOutput4 = New DevExpress.XtraEditors.DropDownButton()
        Me.DropDownButtonOutput3 = New DevExpress.XtraEditors.DropDownButton()
        Me.DropDownButtonOutput2 = New DevExpress.XtraEditors.DropDownButton()
        Me.DropDownButtonOutput1 = New DevExpress.XtraEditors.DropDownButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Line3Dh20 = New Line3Dh()
        Me.ChkVoice = New System.Windows.Forms.CheckBox()
        Me.Line3Dh18 = New Line3Dh()
        Me.Line3Dh19 = New Line3Dh()
        Me.ChkSerial = New System.Windows.Forms.CheckBox()
        Me.ChkUSB = New System.Windows.Forms.CheckBox()
        Me.Line3Dh13 = New Line3Dh()
        Me.Line3Dh12 = New Line3Dh()
        Me.Line3Dh11 = New Line3Dh()
        Me.Line3Dh10 = New Line3Dh()
        Me.Line3Dh16 = New Line3Dh()
        Me.NudTracking = New System.Windows.Forms.NumericUpDown()
        Me.Line3Dh15 = New Line3Dh()
        Me.ChkLogging = New System.Windows.Forms.CheckBox()
        Me.Line3Dh14 = New Line3Dh()
        Me.ChkOutput4 = New System.Windows.Forms.CheckBox()
        Me.ChkTracking = New System.Windows.Forms.CheckBox()
        Me.ChkOutput3 = New System.Windows.Forms.CheckBox()
        Me.ChkPolling = New System.Windows.Forms.CheckBox()
        Me.ChkOutput2 = New System.Windows.Forms.CheckBox()
        Me.ChkSMS = New System.Windows.Forms.CheckBox()
        Me.ChkOutput1 = New System.Windows.Forms.CheckBox()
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
        Me.RadAtiva = New System.Windows.Forms.RadioButton()
        Me.RadInativa = New System.Windows.Forms.RadioButton()
        Me.LVRegras = New System.Windows.Forms.ListView()
        Me.chID = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.chRegra = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.LblRuleID = New System.Windows.Forms.Label()
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl2.SuspendLayout()
        Me.PnlReferencia.SuspendLayout()
        CType(Me.PCEditReferencia.Properties, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupContainerControlReferencia, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupContainerControlReferencia.SuspendLayout()
        CType(Me.NudTolerance, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudSpeedMax, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudSpeedMin, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlInput4.SuspendLayout()
        Me.PnlInput3.SuspendLayout()
        Me.PnlInput2.SuspendLayout()
        Me.PnlInput1.SuspendLayout()
        Me.PnlSchedule.SuspendLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupControl1.SuspendLayout()
        CType(Me.PopupControlContainerVoz, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerVoz.SuspendLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainerSMS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainerSMS.SuspendLayout()
        CType(Me.PopupControlContainer4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer4.SuspendLayout()
        Me.Panel4.SuspendLayout()
        CType(Me.NudOutput4Ativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput4Inativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput4Oscilacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainer3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer3.SuspendLayout()
        Me.Panel3.SuspendLayout()
        CType(Me.NudOutput3Ativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput3Inativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput3Oscilacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainer2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.NudOutput2Ativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput2Inativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput2Oscilacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PopupControlContainer1.SuspendLayout()
        Me.Panel1.SuspendLayout()
        CType(Me.NudOutput1Ativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput1Inativo, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudOutput1Oscilacoes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NudTracking, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TxtRule
        '
        resources.ApplyResources(Me.TxtRule, "TxtRule")
        Me.TxtRule.Name = "TxtRule"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'GroupControl2
        '
        Me.GroupControl2.Appearance.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Font = CType(resources.GetObject("GroupControl2.AppearanceCaption.Font"), System.Drawing.Font)
        Me.GroupControl2.AppearanceCaption.Options.UseFont = True
        Me.GroupControl2.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl2.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl2.Controls.Add(Me.PnlReferencia)
        Me.GroupControl2.Controls.Add(Me.PopupContainerControlReferencia)
        Me.GroupControl2.Controls.Add(Me.Label2)
        Me.GroupControl2.Controls.Add(Me.Line3Dh9)
        Me.GroupControl2.Controls.Add(Me.Line3Dh8)
        Me.GroupControl2.Controls.Add(Me.Line3Dh7)
        Me.GroupControl2.Controls.Add(Me.Line3Dh6)
        Me.GroupControl2.Controls.Add(Me.Line3Dh5)
        Me.GroupControl2.Controls.Add(Me.Line3Dh4)
        Me.GroupControl2.Controls.Add(Me.Line3Dh3)
        Me.GroupControl2.Controls.Add(Me.Line3Dh2)
        Me.GroupControl2.Controls.Add(Me.Line3Dh1)
        Me.GroupControl2.Controls.Add(Me.NudTolerance)
        Me.GroupControl2.Controls.Add(Me.NudSpeedMax)
        Me.GroupControl2.Controls.Add(Me.NudSpeedMin)
        Me.GroupControl2.Controls.Add(Me.CboGPRS)
        Me.GroupControl2.Controls.Add(Me.CboMainPower)
        Me.GroupControl2.Controls.Add(Me.ChkSchedule)
        Me.GroupControl2.Controls.Add(Me.ChkZone)
        Me.GroupControl2.Controls.Add(Me.ChkSensor4)
        Me.GroupControl2.Controls.Add(Me.ChkSensor3)
        Me.GroupControl2.Controls.Add(Me.ChkSensor2)
        Me.GroupControl2.Controls.Add(Me.ChkSensor1)
        Me.GroupControl2.Controls.Add(Me.PnlInput4)
        Me.GroupControl2.Controls.Add(Me.PnlInput3)
        Me.GroupControl2.Controls.Add(Me.PnlInput2)
        Me.GroupControl2.Controls.Add(Me.PnlInput1)
        Me.GroupControl2.Controls.Add(Me.ChkTolerance)
        Me.GroupControl2.Controls.Add(Me.ChkSpeedMax)
        Me.GroupControl2.Controls.Add(Me.ChkSpeedMin)
        Me.GroupControl2.Controls.Add(Me.ChkGPRS)
        Me.GroupControl2.Controls.Add(Me.ChkMainPower)
        Me.GroupControl2.Controls.Add(Me.PnlSchedule)
        resources.ApplyResources(Me.GroupControl2, "GroupControl2")
        Me.GroupControl2.Name = "GroupControl2"
        '
        'PnlReferencia
        '
        Me.PnlReferencia.Controls.Add(Me.PCEditReferencia)
        Me.PnlReferencia.Controls.Add(Me.CboZoneControl)
        resources.ApplyResources(Me.PnlReferencia, "PnlReferencia")
        Me.PnlReferencia.Name = "PnlReferencia"
        '
        'PCEditReferencia
        '
        resources.ApplyResources(Me.PCEditReferencia, "PCEditReferencia")
        Me.PCEditReferencia.Name = "PCEditReferencia"
        Me.PCEditReferencia.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("PCEditReferencia.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.PCEditReferencia.Properties.CloseOnOuterMouseClick = False
        Me.PCEditReferencia.Properties.PopupControl = Me.PopupContainerControlReferencia
        '
        'PopupContainerControlReferencia
        '
        resources.ApplyResources(Me.PopupContainerControlReferencia, "PopupContainerControlReferencia")
        Me.PopupContainerControlReferencia.Controls.Add(Me.BtnSelecionar)
        Me.PopupContainerControlReferencia.Controls.Add(Me.CboTipo)
        Me.PopupContainerControlReferencia.Controls.Add(Me.lvPDR)
        Me.PopupContainerControlReferencia.Controls.Add(Me.Label28)
        Me.PopupContainerControlReferencia.Controls.Add(Me.Label29)
        Me.PopupContainerControlReferencia.Name = "PopupContainerControlReferencia"
        '
        'BtnSelecionar
        '
        resources.ApplyResources(Me.BtnSelecionar, "BtnSelecionar")
        Me.BtnSelecionar.Name = "BtnSelecionar"
        Me.BtnSelecionar.UseVisualStyleBackColor = True
        '
        'CboTipo
        '
        resources.ApplyResources(Me.CboTipo, "CboTipo")
        Me.CboTipo.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboTipo.FormattingEnabled = True
        Me.CboTipo.Name = "CboTipo"
        '
        'lvPDR
        '
        Me.lvPDR.Activation = System.Windows.Forms.ItemActivation.OneClick
        resources.ApplyResources(Me.lvPDR, "lvPDR")
        Me.lvPDR.BackColor = System.Drawing.Color.White
        Me.lvPDR.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chPDIn, Me.chPDI})
        Me.lvPDR.FullRowSelect = True
        Me.lvPDR.HideSelection = False
        Me.lvPDR.MultiSelect = False
        Me.lvPDR.Name = "lvPDR"
        Me.lvPDR.UseCompatibleStateImageBehavior = False
        Me.lvPDR.View = System.Windows.Forms.View.Details
        '
        'chPDIn
        '
        resources.ApplyResources(Me.chPDIn, "chPDIn")
        '
        'chPDI
        '
        resources.ApplyResources(Me.chPDI, "chPDI")
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'CboZoneControl
        '
        Me.CboZoneControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboZoneControl, "CboZoneControl")
        Me.CboZoneControl.Items.AddRange(New Object() {resources.GetString("CboZoneControl.Items"), resources.GetString("CboZoneControl.Items1"), resources.GetString("CboZoneControl.Items2"), resources.GetString("CboZoneControl.Items3")})
        Me.CboZoneControl.Name = "CboZoneControl"
        '
        'Label2
        '
        resources.ApplyResources(Me.Label2, "Label2")
        Me.Label2.Name = "Label2"
        '
        'Line3Dh9
        '
        Me.Line3Dh9.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh9.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh9, "Line3Dh9")
        Me.Line3Dh9.Name = "Line3Dh9"
        '
        'Line3Dh8
        '
        Me.Line3Dh8.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh8.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh8, "Line3Dh8")
        Me.Line3Dh8.Name = "Line3Dh8"
        '
        'Line3Dh7
        '
        Me.Line3Dh7.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh7.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh7, "Line3Dh7")
        Me.Line3Dh7.Name = "Line3Dh7"
        '
        'Line3Dh6
        '
        Me.Line3Dh6.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh6.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh6, "Line3Dh6")
        Me.Line3Dh6.Name = "Line3Dh6"
        '
        'Line3Dh5
        '
        Me.Line3Dh5.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh5.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh5, "Line3Dh5")
        Me.Line3Dh5.Name = "Line3Dh5"
        '
        'Line3Dh4
        '
        Me.Line3Dh4.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh4.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh4, "Line3Dh4")
        Me.Line3Dh4.Name = "Line3Dh4"
        '
        'Line3Dh3
        '
        Me.Line3Dh3.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh3.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh3, "Line3Dh3")
        Me.Line3Dh3.Name = "Line3Dh3"
        '
        'Line3Dh2
        '
        Me.Line3Dh2.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh2.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh2, "Line3Dh2")
        Me.Line3Dh2.Name = "Line3Dh2"
        '
        'Line3Dh1
        '
        Me.Line3Dh1.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh1.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh1, "Line3Dh1")
        Me.Line3Dh1.Name = "Line3Dh1"
        '
        'NudTolerance
        '
        resources.ApplyResources(Me.NudTolerance, "NudTolerance")
        Me.NudTolerance.Maximum = New Decimal(New Integer() {255, 0, 0, 0})
        Me.NudTolerance.Name = "NudTolerance"
        '
        'NudSpeedMax
        '
        resources.ApplyResources(Me.NudSpeedMax, "NudSpeedMax")
        Me.NudSpeedMax.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NudSpeedMax.Name = "NudSpeedMax"
        '
        'NudSpeedMin
        '
        resources.ApplyResources(Me.NudSpeedMin, "NudSpeedMin")
        Me.NudSpeedMin.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NudSpeedMin.Name = "NudSpeedMin"
        '
        'CboGPRS
        '
        Me.CboGPRS.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboGPRS, "CboGPRS")
        Me.CboGPRS.Items.AddRange(New Object() {resources.GetString("CboGPRS.Items"), resources.GetString("CboGPRS.Items1"), resources.GetString("CboGPRS.Items2")})
        Me.CboGPRS.Name = "CboGPRS"
        '
        'CboMainPower
        '
        Me.CboMainPower.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.CboMainPower, "CboMainPower")
        Me.CboMainPower.Items.AddRange(New Object() {resources.GetString("CboMainPower.Items"), resources.GetString("CboMainPower.Items1"), resources.GetString("CboMainPower.Items2"), resources.GetString("CboMainPower.Items3"), resources.GetString("CboMainPower.Items4")})
        Me.CboMainPower.Name = "CboMainPower"
        '
        'ChkSchedule
        '
        resources.ApplyResources(Me.ChkSchedule, "ChkSchedule")
        Me.ChkSchedule.Name = "ChkSchedule"
        Me.ChkSchedule.UseVisualStyleBackColor = True
        '
        'ChkZone
        '
        resources.ApplyResources(Me.ChkZone, "ChkZone")
        Me.ChkZone.Name = "ChkZone"
        Me.ChkZone.UseVisualStyleBackColor = True
        '
        'ChkSensor4
        '
        resources.ApplyResources(Me.ChkSensor4, "ChkSensor4")
        Me.ChkSensor4.Name = "ChkSensor4"
        Me.ChkSensor4.UseVisualStyleBackColor = True
        '
        'ChkSensor3
        '
        resources.ApplyResources(Me.ChkSensor3, "ChkSensor3")
        Me.ChkSensor3.Name = "ChkSensor3"
        Me.ChkSensor3.UseVisualStyleBackColor = True
        '
        'ChkSensor2
        '
        resources.ApplyResources(Me.ChkSensor2, "ChkSensor2")
        Me.ChkSensor2.Name = "ChkSensor2"
        Me.ChkSensor2.UseVisualStyleBackColor = True
        '
        'ChkSensor1
        '
        resources.ApplyResources(Me.ChkSensor1, "ChkSensor1")
        Me.ChkSensor1.Name = "ChkSensor1"
        Me.ChkSensor1.UseVisualStyleBackColor = True
        '
        'PnlInput4
        '
        Me.PnlInput4.Controls.Add(Me.RadSensor4Off)
        Me.PnlInput4.Controls.Add(Me.RadSensor4On)
        resources.ApplyResources(Me.PnlInput4, "PnlInput4")
        Me.PnlInput4.Name = "PnlInput4"
        '
        'RadSensor4Off
        '
        resources.ApplyResources(Me.RadSensor4Off, "RadSensor4Off")
        Me.RadSensor4Off.Name = "RadSensor4Off"
        Me.RadSensor4Off.UseVisualStyleBackColor = True
        '
        'RadSensor4On
        '
        resources.ApplyResources(Me.RadSensor4On, "RadSensor4On")
        Me.RadSensor4On.Name = "RadSensor4On"
        Me.RadSensor4On.UseVisualStyleBackColor = True
        '
        'PnlInput3
        '
        Me.PnlInput3.Controls.Add(Me.RadSensor3Off)
        Me.PnlInput3.Controls.Add(Me.RadSensor3On)
        resources.ApplyResources(Me.PnlInput3, "PnlInput3")
        Me.PnlInput3.Name = "PnlInput3"
        '
        'RadSensor3Off
        '
        resources.ApplyResources(Me.RadSensor3Off, "RadSensor3Off")
        Me.RadSensor3Off.Name = "RadSensor3Off"
        Me.RadSensor3Off.UseVisualStyleBackColor = True
        '
        'RadSensor3On
        '
        resources.ApplyResources(Me.RadSensor3On, "RadSensor3On")
        Me.RadSensor3On.Name = "RadSensor3On"
        Me.RadSensor3On.UseVisualStyleBackColor = True
        '
        'PnlInput2
        '
        Me.PnlInput2.Controls.Add(Me.RadSensor2Off)
        Me.PnlInput2.Controls.Add(Me.RadSensor2On)
        resources.ApplyResources(Me.PnlInput2, "PnlInput2")
        Me.PnlInput2.Name = "PnlInput2"
        '
        'RadSensor2Off
        '
        resources.ApplyResources(Me.RadSensor2Off, "RadSensor2Off")
        Me.RadSensor2Off.Name = "RadSensor2Off"
        Me.RadSensor2Off.UseVisualStyleBackColor = True
        '
        'RadSensor2On
        '
        resources.ApplyResources(Me.RadSensor2On, "RadSensor2On")
        Me.RadSensor2On.Name = "RadSensor2On"
        Me.RadSensor2On.UseVisualStyleBackColor = True
        '
        'PnlInput1
        '
        Me.PnlInput1.Controls.Add(Me.RadSensor1Off)
        Me.PnlInput1.Controls.Add(Me.RadSensor1On)
        resources.ApplyResources(Me.PnlInput1, "PnlInput1")
        Me.PnlInput1.Name = "PnlInput1"
        '
        'RadSensor1Off
        '
        resources.ApplyResources(Me.RadSensor1Off, "RadSensor1Off")
        Me.RadSensor1Off.Name = "RadSensor1Off"
        Me.RadSensor1Off.UseVisualStyleBackColor = True
        '
        'RadSensor1On
        '
        resources.ApplyResources(Me.RadSensor1On, "RadSensor1On")
        Me.RadSensor1On.Name = "RadSensor1On"
        Me.RadSensor1On.UseVisualStyleBackColor = True
        '
        'ChkTolerance
        '
        resources.ApplyResources(Me.ChkTolerance, "ChkTolerance")
        Me.ChkTolerance.Name = "ChkTolerance"
        Me.ChkTolerance.UseVisualStyleBackColor = True
        '
        'ChkSpeedMax
        '
        resources.ApplyResources(Me.ChkSpeedMax, "ChkSpeedMax")
        Me.ChkSpeedMax.Name = "ChkSpeedMax"
        Me.ChkSpeedMax.UseVisualStyleBackColor = True
        '
        'ChkSpeedMin
        '
        resources.ApplyResources(Me.ChkSpeedMin, "ChkSpeedMin")
        Me.ChkSpeedMin.Name = "ChkSpeedMin"
        Me.ChkSpeedMin.UseVisualStyleBackColor = True
        '
        'ChkGPRS
        '
        resources.ApplyResources(Me.ChkGPRS, "ChkGPRS")
        Me.ChkGPRS.Name = "ChkGPRS"
        Me.ChkGPRS.UseVisualStyleBackColor = True
        '
        'ChkMainPower
        '
        resources.ApplyResources(Me.ChkMainPower, "ChkMainPower")
        Me.ChkMainPower.Name = "ChkMainPower"
        Me.ChkMainPower.UseVisualStyleBackColor = True
        '
        'PnlSchedule
        '
        Me.PnlSchedule.Controls.Add(Me.Label27)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleAll)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleDom)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleSab)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleSex)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleQui)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleQua)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleTer)
        Me.PnlSchedule.Controls.Add(Me.ChkScheduleSeg)
        Me.PnlSchedule.Controls.Add(Me.Label71)
        Me.PnlSchedule.Controls.Add(Me.DtpSchedule2)
        Me.PnlSchedule.Controls.Add(Me.DtpSchedule1)
        Me.PnlSchedule.Controls.Add(Me.cboScheduleControl)
        resources.ApplyResources(Me.PnlSchedule, "PnlSchedule")
        Me.PnlSchedule.Name = "PnlSchedule"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'ChkScheduleAll
        '
        resources.ApplyResources(Me.ChkScheduleAll, "ChkScheduleAll")
        Me.ChkScheduleAll.Name = "ChkScheduleAll"
        Me.ChkScheduleAll.UseVisualStyleBackColor = True
        '
        'ChkScheduleDom
        '
        resources.ApplyResources(Me.ChkScheduleDom, "ChkScheduleDom")
        Me.ChkScheduleDom.Name = "ChkScheduleDom"
        Me.ChkScheduleDom.UseVisualStyleBackColor = True
        '
        'ChkScheduleSab
        '
        resources.ApplyResources(Me.ChkScheduleSab, "ChkScheduleSab")
        Me.ChkScheduleSab.Name = "ChkScheduleSab"
        Me.ChkScheduleSab.UseVisualStyleBackColor = True
        '
        'ChkScheduleSex
        '
        resources.ApplyResources(Me.ChkScheduleSex, "ChkScheduleSex")
        Me.ChkScheduleSex.Name = "ChkScheduleSex"
        Me.ChkScheduleSex.UseVisualStyleBackColor = True
        '
        'ChkScheduleQui
        '
        resources.ApplyResources(Me.ChkScheduleQui, "ChkScheduleQui")
        Me.ChkScheduleQui.Name = "ChkScheduleQui"
        Me.ChkScheduleQui.UseVisualStyleBackColor = True
        '
        'ChkScheduleQua
        '
        resources.ApplyResources(Me.ChkScheduleQua, "ChkScheduleQua")
        Me.ChkScheduleQua.Name = "ChkScheduleQua"
        Me.ChkScheduleQua.UseVisualStyleBackColor = True
        '
        'ChkScheduleTer
        '
        resources.ApplyResources(Me.ChkScheduleTer, "ChkScheduleTer")
        Me.ChkScheduleTer.Name = "ChkScheduleTer"
        Me.ChkScheduleTer.UseVisualStyleBackColor = True
        '
        'ChkScheduleSeg
        '
        resources.ApplyResources(Me.ChkScheduleSeg, "ChkScheduleSeg")
        Me.ChkScheduleSeg.Name = "ChkScheduleSeg"
        Me.ChkScheduleSeg.UseVisualStyleBackColor = True
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'DtpSchedule2
        '
        resources.ApplyResources(Me.DtpSchedule2, "DtpSchedule2")
        Me.DtpSchedule2.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpSchedule2.Name = "DtpSchedule2"
        Me.DtpSchedule2.ShowUpDown = True
        Me.DtpSchedule2.Value = New Date(2005, 4, 15, 10, 59, 0, 0)
        '
        'DtpSchedule1
        '
        resources.ApplyResources(Me.DtpSchedule1, "DtpSchedule1")
        Me.DtpSchedule1.Format = System.Windows.Forms.DateTimePickerFormat.Custom
        Me.DtpSchedule1.Name = "DtpSchedule1"
        Me.DtpSchedule1.ShowUpDown = True
        Me.DtpSchedule1.Value = New Date(2005, 4, 15, 10, 59, 0, 0)
        '
        'cboScheduleControl
        '
        Me.cboScheduleControl.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        resources.ApplyResources(Me.cboScheduleControl, "cboScheduleControl")
        Me.cboScheduleControl.Items.AddRange(New Object() {resources.GetString("cboScheduleControl.Items"), resources.GetString("cboScheduleControl.Items1")})
        Me.cboScheduleControl.Name = "cboScheduleControl"
        '
        'GroupControl1
        '
        Me.GroupControl1.AppearanceCaption.Font = CType(resources.GetObject("GroupControl1.AppearanceCaption.Font"), System.Drawing.Font)
        Me.GroupControl1.AppearanceCaption.Options.UseFont = True
        Me.GroupControl1.AppearanceCaption.Options.UseTextOptions = True
        Me.GroupControl1.AppearanceCaption.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Center
        Me.GroupControl1.Controls.Add(Me.DropDownButton2)
        Me.GroupControl1.Controls.Add(Me.DropDownButton1)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainerVoz)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainerSMS)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainer4)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainer3)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainer2)
        Me.GroupControl1.Controls.Add(Me.PopupControlContainer1)
        Me.GroupControl1.Controls.Add(Me.DropDownButtonOutput4)
        Me.GroupControl1.Controls.Add(Me.DropDownButtonOutput3)
        Me.GroupControl1.Controls.Add(Me.DropDownButtonOutput2)
        Me.GroupControl1.Controls.Add(Me.DropDownButtonOutput1)
        Me.GroupControl1.Controls.Add(Me.Label1)
        Me.GroupControl1.Controls.Add(Me.Line3Dh20)
        Me.GroupControl1.Controls.Add(Me.ChkVoice)
        Me.GroupControl1.Controls.Add(Me.Line3Dh18)
        Me.GroupControl1.Controls.Add(Me.Line3Dh19)
        Me.GroupControl1.Controls.Add(Me.ChkSerial)
        Me.GroupControl1.Controls.Add(Me.ChkUSB)
        Me.GroupControl1.Controls.Add(Me.Line3Dh13)
        Me.GroupControl1.Controls.Add(Me.Line3Dh12)
        Me.GroupControl1.Controls.Add(Me.Line3Dh11)
        Me.GroupControl1.Controls.Add(Me.Line3Dh10)
        Me.GroupControl1.Controls.Add(Me.Line3Dh16)
        Me.GroupControl1.Controls.Add(Me.NudTracking)
        Me.GroupControl1.Controls.Add(Me.Line3Dh15)
        Me.GroupControl1.Controls.Add(Me.ChkLogging)
        Me.GroupControl1.Controls.Add(Me.Line3Dh14)
        Me.GroupControl1.Controls.Add(Me.ChkOutput4)
        Me.GroupControl1.Controls.Add(Me.ChkTracking)
        Me.GroupControl1.Controls.Add(Me.ChkOutput3)
        Me.GroupControl1.Controls.Add(Me.ChkPolling)
        Me.GroupControl1.Controls.Add(Me.ChkOutput2)
        Me.GroupControl1.Controls.Add(Me.ChkSMS)
        Me.GroupControl1.Controls.Add(Me.ChkOutput1)
        resources.ApplyResources(Me.GroupControl1, "GroupControl1")
        Me.GroupControl1.Name = "GroupControl1"
        '
        'DropDownButton2
        '
        Me.DropDownButton2.DropDownControl = Me.PopupControlContainerVoz
        resources.ApplyResources(Me.DropDownButton2, "DropDownButton2")
        Me.DropDownButton2.Name = "DropDownButton2"
        '
        'PopupControlContainerVoz
        '
        Me.PopupControlContainerVoz.Appearance.BackColor = CType(resources.GetObject("PopupControlContainerVoz.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainerVoz.Appearance.Options.UseBackColor = True
        Me.PopupControlContainerVoz.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerVoz.CloseOnLostFocus = False
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz10)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz9)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz8)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz7)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz6)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz5)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz4)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz3)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz2)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVoz1)
        Me.PopupControlContainerVoz.Controls.Add(Me.RadVozCentral)
        resources.ApplyResources(Me.PopupControlContainerVoz, "PopupControlContainerVoz")
        Me.PopupControlContainerVoz.Manager = Me.BarManager1
        Me.PopupControlContainerVoz.Name = "PopupControlContainerVoz"
        '
        'RadVoz10
        '
        resources.ApplyResources(Me.RadVoz10, "RadVoz10")
        Me.RadVoz10.Name = "RadVoz10"
        Me.RadVoz10.TabStop = True
        Me.RadVoz10.UseVisualStyleBackColor = True
        '
        'RadVoz9
        '
        resources.ApplyResources(Me.RadVoz9, "RadVoz9")
        Me.RadVoz9.Name = "RadVoz9"
        Me.RadVoz9.TabStop = True
        Me.RadVoz9.UseVisualStyleBackColor = True
        '
        'RadVoz8
        '
        resources.ApplyResources(Me.RadVoz8, "RadVoz8")
        Me.RadVoz8.Name = "RadVoz8"
        Me.RadVoz8.TabStop = True
        Me.RadVoz8.UseVisualStyleBackColor = True
        '
        'RadVoz7
        '
        resources.ApplyResources(Me.RadVoz7, "RadVoz7")
        Me.RadVoz7.Name = "RadVoz7"
        Me.RadVoz7.TabStop = True
        Me.RadVoz7.UseVisualStyleBackColor = True
        '
        'RadVoz6
        '
        resources.ApplyResources(Me.RadVoz6, "RadVoz6")
        Me.RadVoz6.Name = "RadVoz6"
        Me.RadVoz6.TabStop = True
        Me.RadVoz6.UseVisualStyleBackColor = True
        '
        'RadVoz5
        '
        resources.ApplyResources(Me.RadVoz5, "RadVoz5")
        Me.RadVoz5.Name = "RadVoz5"
        Me.RadVoz5.TabStop = True
        Me.RadVoz5.UseVisualStyleBackColor = True
        '
        'RadVoz4
        '
        resources.ApplyResources(Me.RadVoz4, "RadVoz4")
        Me.RadVoz4.Name = "RadVoz4"
        Me.RadVoz4.TabStop = True
        Me.RadVoz4.UseVisualStyleBackColor = True
        '
        'RadVoz3
        '
        resources.ApplyResources(Me.RadVoz3, "RadVoz3")
        Me.RadVoz3.Name = "RadVoz3"
        Me.RadVoz3.TabStop = True
        Me.RadVoz3.UseVisualStyleBackColor = True
        '
        'RadVoz2
        '
        resources.ApplyResources(Me.RadVoz2, "RadVoz2")
        Me.RadVoz2.Name = "RadVoz2"
        Me.RadVoz2.TabStop = True
        Me.RadVoz2.UseVisualStyleBackColor = True
        '
        'RadVoz1
        '
        resources.ApplyResources(Me.RadVoz1, "RadVoz1")
        Me.RadVoz1.Name = "RadVoz1"
        Me.RadVoz1.TabStop = True
        Me.RadVoz1.UseVisualStyleBackColor = True
        '
        'RadVozCentral
        '
        resources.ApplyResources(Me.RadVozCentral, "RadVozCentral")
        Me.RadVozCentral.Name = "RadVozCentral"
        Me.RadVozCentral.TabStop = True
        Me.RadVozCentral.UseVisualStyleBackColor = True
        '
        'BarManager1
        '
        Me.BarManager1.DockControls.Add(Me.barDockControlTop)
        Me.BarManager1.DockControls.Add(Me.barDockControlBottom)
        Me.BarManager1.DockControls.Add(Me.barDockControlLeft)
        Me.BarManager1.DockControls.Add(Me.barDockControlRight)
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
        'DropDownButton1
        '
        Me.DropDownButton1.DropDownControl = Me.PopupControlContainerSMS
        resources.ApplyResources(Me.DropDownButton1, "DropDownButton1")
        Me.DropDownButton1.Name = "DropDownButton1"
        '
        'PopupControlContainerSMS
        '
        Me.PopupControlContainerSMS.Appearance.BackColor = CType(resources.GetObject("PopupControlContainerSMS.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainerSMS.Appearance.Options.UseBackColor = True
        Me.PopupControlContainerSMS.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainerSMS.CloseOnLostFocus = False
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS10)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS9)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS8)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS7)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS6)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS5)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS4)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS3)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS2)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMS1)
        Me.PopupControlContainerSMS.Controls.Add(Me.RadSMSCentral)
        resources.ApplyResources(Me.PopupControlContainerSMS, "PopupControlContainerSMS")
        Me.PopupControlContainerSMS.Manager = Me.BarManager1
        Me.PopupControlContainerSMS.Name = "PopupControlContainerSMS"
        '
        'RadSMS10
        '
        resources.ApplyResources(Me.RadSMS10, "RadSMS10")
        Me.RadSMS10.Name = "RadSMS10"
        Me.RadSMS10.TabStop = True
        Me.RadSMS10.UseVisualStyleBackColor = True
        '
        'RadSMS9
        '
        resources.ApplyResources(Me.RadSMS9, "RadSMS9")
        Me.RadSMS9.Name = "RadSMS9"
        Me.RadSMS9.TabStop = True
        Me.RadSMS9.UseVisualStyleBackColor = True
        '
        'RadSMS8
        '
        resources.ApplyResources(Me.RadSMS8, "RadSMS8")
        Me.RadSMS8.Name = "RadSMS8"
        Me.RadSMS8.TabStop = True
        Me.RadSMS8.UseVisualStyleBackColor = True
        '
        'RadSMS7
        '
        resources.ApplyResources(Me.RadSMS7, "RadSMS7")
        Me.RadSMS7.Name = "RadSMS7"
        Me.RadSMS7.TabStop = True
        Me.RadSMS7.UseVisualStyleBackColor = True
        '
        'RadSMS6
        '
        resources.ApplyResources(Me.RadSMS6, "RadSMS6")
        Me.RadSMS6.Name = "RadSMS6"
        Me.RadSMS6.TabStop = True
        Me.RadSMS6.UseVisualStyleBackColor = True
        '
        'RadSMS5
        '
        resources.ApplyResources(Me.RadSMS5, "RadSMS5")
        Me.RadSMS5.Name = "RadSMS5"
        Me.RadSMS5.TabStop = True
        Me.RadSMS5.UseVisualStyleBackColor = True
        '
        'RadSMS4
        '
        resources.ApplyResources(Me.RadSMS4, "RadSMS4")
        Me.RadSMS4.Name = "RadSMS4"
        Me.RadSMS4.TabStop = True
        Me.RadSMS4.UseVisualStyleBackColor = True
        '
        'RadSMS3
        '
        resources.ApplyResources(Me.RadSMS3, "RadSMS3")
        Me.RadSMS3.Name = "RadSMS3"
        Me.RadSMS3.TabStop = True
        Me.RadSMS3.UseVisualStyleBackColor = True
        '
        'RadSMS2
        '
        resources.ApplyResources(Me.RadSMS2, "RadSMS2")
        Me.RadSMS2.Name = "RadSMS2"
        Me.RadSMS2.TabStop = True
        Me.RadSMS2.UseVisualStyleBackColor = True
        '
        'RadSMS1
        '
        resources.ApplyResources(Me.RadSMS1, "RadSMS1")
        Me.RadSMS1.Name = "RadSMS1"
        Me.RadSMS1.TabStop = True
        Me.RadSMS1.UseVisualStyleBackColor = True
        '
        'RadSMSCentral
        '
        resources.ApplyResources(Me.RadSMSCentral, "RadSMSCentral")
        Me.RadSMSCentral.Name = "RadSMSCentral"
        Me.RadSMSCentral.TabStop = True
        Me.RadSMSCentral.UseVisualStyleBackColor = True
        '
        'PopupControlContainer4
        '
        Me.PopupControlContainer4.Appearance.BackColor = CType(resources.GetObject("PopupControlContainer4.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainer4.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer4.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer4.CloseOnLostFocus = False
        Me.PopupControlContainer4.Controls.Add(Me.Panel4)
        Me.PopupControlContainer4.Controls.Add(Me.RadOutput4Oscilar)
        Me.PopupControlContainer4.Controls.Add(Me.RadOutput4Inativo)
        Me.PopupControlContainer4.Controls.Add(Me.RadOutput4Ativo)
        Me.PopupControlContainer4.Controls.Add(Me.Label26)
        resources.ApplyResources(Me.PopupControlContainer4, "PopupControlContainer4")
        Me.PopupControlContainer4.Manager = Me.BarManager1
        Me.PopupControlContainer4.Name = "PopupControlContainer4"
        '
        'Panel4
        '
        Me.Panel4.Controls.Add(Me.Label21)
        Me.Panel4.Controls.Add(Me.Label22)
        Me.Panel4.Controls.Add(Me.Label23)
        Me.Panel4.Controls.Add(Me.NudOutput4Ativo)
        Me.Panel4.Controls.Add(Me.NudOutput4Inativo)
        Me.Panel4.Controls.Add(Me.NudOutput4Oscilacoes)
        Me.Panel4.Controls.Add(Me.Label24)
        Me.Panel4.Controls.Add(Me.PictureBox7)
        Me.Panel4.Controls.Add(Me.Label25)
        Me.Panel4.Controls.Add(Me.PictureBox8)
        Me.Panel4.Controls.Add(Me.PictureBox9)
        resources.ApplyResources(Me.Panel4, "Panel4")
        Me.Panel4.Name = "Panel4"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'NudOutput4Ativo
        '
        Me.NudOutput4Ativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput4Ativo, "NudOutput4Ativo")
        Me.NudOutput4Ativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput4Ativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput4Ativo.Name = "NudOutput4Ativo"
        '
        'NudOutput4Inativo
        '
        Me.NudOutput4Inativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput4Inativo, "NudOutput4Inativo")
        Me.NudOutput4Inativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput4Inativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput4Inativo.Name = "NudOutput4Inativo"
        '
        'NudOutput4Oscilacoes
        '
        resources.ApplyResources(Me.NudOutput4Oscilacoes, "NudOutput4Oscilacoes")
        Me.NudOutput4Oscilacoes.Maximum = New Decimal(New Integer() {32766, 0, 0, 0})
        Me.NudOutput4Oscilacoes.Name = "NudOutput4Oscilacoes"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'PictureBox7
        '
        resources.ApplyResources(Me.PictureBox7, "PictureBox7")
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.TabStop = False
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'PictureBox8
        '
        resources.ApplyResources(Me.PictureBox8, "PictureBox8")
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.TabStop = False
        '
        'PictureBox9
        '
        resources.ApplyResources(Me.PictureBox9, "PictureBox9")
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.TabStop = False
        '
        'RadOutput4Oscilar
        '
        resources.ApplyResources(Me.RadOutput4Oscilar, "RadOutput4Oscilar")
        Me.RadOutput4Oscilar.Name = "RadOutput4Oscilar"
        Me.RadOutput4Oscilar.TabStop = True
        Me.RadOutput4Oscilar.UseVisualStyleBackColor = True
        '
        'RadOutput4Inativo
        '
        resources.ApplyResources(Me.RadOutput4Inativo, "RadOutput4Inativo")
        Me.RadOutput4Inativo.Name = "RadOutput4Inativo"
        Me.RadOutput4Inativo.TabStop = True
        Me.RadOutput4Inativo.UseVisualStyleBackColor = True
        '
        'RadOutput4Ativo
        '
        resources.ApplyResources(Me.RadOutput4Ativo, "RadOutput4Ativo")
        Me.RadOutput4Ativo.Name = "RadOutput4Ativo"
        Me.RadOutput4Ativo.TabStop = True
        Me.RadOutput4Ativo.UseVisualStyleBackColor = True
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'PopupControlContainer3
        '
        Me.PopupControlContainer3.Appearance.BackColor = CType(resources.GetObject("PopupControlContainer3.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainer3.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer3.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer3.CloseOnLostFocus = False
        Me.PopupControlContainer3.Controls.Add(Me.Panel3)
        Me.PopupControlContainer3.Controls.Add(Me.RadOutput3Oscilar)
        Me.PopupControlContainer3.Controls.Add(Me.RadOutput3Inativo)
        Me.PopupControlContainer3.Controls.Add(Me.RadOutput3Ativo)
        Me.PopupControlContainer3.Controls.Add(Me.Label20)
        resources.ApplyResources(Me.PopupControlContainer3, "PopupControlContainer3")
        Me.PopupControlContainer3.Manager = Me.BarManager1
        Me.PopupControlContainer3.Name = "PopupControlContainer3"
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label17)
        Me.Panel3.Controls.Add(Me.NudOutput3Ativo)
        Me.Panel3.Controls.Add(Me.NudOutput3Inativo)
        Me.Panel3.Controls.Add(Me.NudOutput3Oscilacoes)
        Me.Panel3.Controls.Add(Me.Label18)
        Me.Panel3.Controls.Add(Me.PictureBox4)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.PictureBox5)
        Me.Panel3.Controls.Add(Me.PictureBox6)
        resources.ApplyResources(Me.Panel3, "Panel3")
        Me.Panel3.Name = "Panel3"
        '
        'Label15
        '
        resources.ApplyResources(Me.Label15, "Label15")
        Me.Label15.Name = "Label15"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'NudOutput3Ativo
        '
        Me.NudOutput3Ativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput3Ativo, "NudOutput3Ativo")
        Me.NudOutput3Ativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput3Ativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput3Ativo.Name = "NudOutput3Ativo"
        '
        'NudOutput3Inativo
        '
        Me.NudOutput3Inativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput3Inativo, "NudOutput3Inativo")
        Me.NudOutput3Inativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput3Inativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput3Inativo.Name = "NudOutput3Inativo"
        '
        'NudOutput3Oscilacoes
        '
        resources.ApplyResources(Me.NudOutput3Oscilacoes, "NudOutput3Oscilacoes")
        Me.NudOutput3Oscilacoes.Maximum = New Decimal(New Integer() {32766, 0, 0, 0})
        Me.NudOutput3Oscilacoes.Name = "NudOutput3Oscilacoes"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.Name = "Label18"
        '
        'PictureBox4
        '
        resources.ApplyResources(Me.PictureBox4, "PictureBox4")
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.TabStop = False
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'PictureBox5
        '
        resources.ApplyResources(Me.PictureBox5, "PictureBox5")
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        resources.ApplyResources(Me.PictureBox6, "PictureBox6")
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.TabStop = False
        '
        'RadOutput3Oscilar
        '
        resources.ApplyResources(Me.RadOutput3Oscilar, "RadOutput3Oscilar")
        Me.RadOutput3Oscilar.Name = "RadOutput3Oscilar"
        Me.RadOutput3Oscilar.TabStop = True
        Me.RadOutput3Oscilar.UseVisualStyleBackColor = True
        '
        'RadOutput3Inativo
        '
        resources.ApplyResources(Me.RadOutput3Inativo, "RadOutput3Inativo")
        Me.RadOutput3Inativo.Name = "RadOutput3Inativo"
        Me.RadOutput3Inativo.TabStop = True
        Me.RadOutput3Inativo.UseVisualStyleBackColor = True
        '
        'RadOutput3Ativo
        '
        resources.ApplyResources(Me.RadOutput3Ativo, "RadOutput3Ativo")
        Me.RadOutput3Ativo.Name = "RadOutput3Ativo"
        Me.RadOutput3Ativo.TabStop = True
        Me.RadOutput3Ativo.UseVisualStyleBackColor = True
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'PopupControlContainer2
        '
        Me.PopupControlContainer2.Appearance.BackColor = CType(resources.GetObject("PopupControlContainer2.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainer2.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer2.CloseOnLostFocus = False
        Me.PopupControlContainer2.Controls.Add(Me.Panel2)
        Me.PopupControlContainer2.Controls.Add(Me.RadOutput2Oscilar)
        Me.PopupControlContainer2.Controls.Add(Me.RadOutput2Inativo)
        Me.PopupControlContainer2.Controls.Add(Me.RadOutput2Ativo)
        Me.PopupControlContainer2.Controls.Add(Me.Label14)
        resources.ApplyResources(Me.PopupControlContainer2, "PopupControlContainer2")
        Me.PopupControlContainer2.Manager = Me.BarManager1
        Me.PopupControlContainer2.Name = "PopupControlContainer2"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Label9)
        Me.Panel2.Controls.Add(Me.Label10)
        Me.Panel2.Controls.Add(Me.Label11)
        Me.Panel2.Controls.Add(Me.NudOutput2Ativo)
        Me.Panel2.Controls.Add(Me.NudOutput2Inativo)
        Me.Panel2.Controls.Add(Me.NudOutput2Oscilacoes)
        Me.Panel2.Controls.Add(Me.Label12)
        Me.Panel2.Controls.Add(Me.PictureBox1)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Controls.Add(Me.PictureBox2)
        Me.Panel2.Controls.Add(Me.PictureBox3)
        resources.ApplyResources(Me.Panel2, "Panel2")
        Me.Panel2.Name = "Panel2"
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'NudOutput2Ativo
        '
        Me.NudOutput2Ativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput2Ativo, "NudOutput2Ativo")
        Me.NudOutput2Ativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput2Ativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput2Ativo.Name = "NudOutput2Ativo"
        '
        'NudOutput2Inativo
        '
        Me.NudOutput2Inativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput2Inativo, "NudOutput2Inativo")
        Me.NudOutput2Inativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput2Inativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput2Inativo.Name = "NudOutput2Inativo"
        '
        'NudOutput2Oscilacoes
        '
        resources.ApplyResources(Me.NudOutput2Oscilacoes, "NudOutput2Oscilacoes")
        Me.NudOutput2Oscilacoes.Maximum = New Decimal(New Integer() {32766, 0, 0, 0})
        Me.NudOutput2Oscilacoes.Name = "NudOutput2Oscilacoes"
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'PictureBox1
        '
        resources.ApplyResources(Me.PictureBox1, "PictureBox1")
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.TabStop = False
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.Name = "Label13"
        '
        'PictureBox2
        '
        resources.ApplyResources(Me.PictureBox2, "PictureBox2")
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        resources.ApplyResources(Me.PictureBox3, "PictureBox3")
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.TabStop = False
        '
        'RadOutput2Oscilar
        '
        resources.ApplyResources(Me.RadOutput2Oscilar, "RadOutput2Oscilar")
        Me.RadOutput2Oscilar.Name = "RadOutput2Oscilar"
        Me.RadOutput2Oscilar.TabStop = True
        Me.RadOutput2Oscilar.UseVisualStyleBackColor = True
        '
        'RadOutput2Inativo
        '
        resources.ApplyResources(Me.RadOutput2Inativo, "RadOutput2Inativo")
        Me.RadOutput2Inativo.Name = "RadOutput2Inativo"
        Me.RadOutput2Inativo.TabStop = True
        Me.RadOutput2Inativo.UseVisualStyleBackColor = True
        '
        'RadOutput2Ativo
        '
        resources.ApplyResources(Me.RadOutput2Ativo, "RadOutput2Ativo")
        Me.RadOutput2Ativo.Name = "RadOutput2Ativo"
        Me.RadOutput2Ativo.TabStop = True
        Me.RadOutput2Ativo.UseVisualStyleBackColor = True
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'PopupControlContainer1
        '
        Me.PopupControlContainer1.Appearance.BackColor = CType(resources.GetObject("PopupControlContainer1.Appearance.BackColor"), System.Drawing.Color)
        Me.PopupControlContainer1.Appearance.Options.UseBackColor = True
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.CloseOnLostFocus = False
        Me.PopupControlContainer1.Controls.Add(Me.Panel1)
        Me.PopupControlContainer1.Controls.Add(Me.RadOutput1Oscilar)
        Me.PopupControlContainer1.Controls.Add(Me.RadOutput1Inativo)
        Me.PopupControlContainer1.Controls.Add(Me.RadOutput1Ativo)
        Me.PopupControlContainer1.Controls.Add(Me.Label3)
        resources.ApplyResources(Me.PopupControlContainer1, "PopupControlContainer1")
        Me.PopupControlContainer1.Manager = Me.BarManager1
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.NudOutput1Ativo)
        Me.Panel1.Controls.Add(Me.NudOutput1Inativo)
        Me.Panel1.Controls.Add(Me.NudOutput1Oscilacoes)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.PictureBox15)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.PictureBox14)
        Me.Panel1.Controls.Add(Me.PictureBox13)
        resources.ApplyResources(Me.Panel1, "Panel1")
        Me.Panel1.Name = "Panel1"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'NudOutput1Ativo
        '
        Me.NudOutput1Ativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput1Ativo, "NudOutput1Ativo")
        Me.NudOutput1Ativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput1Ativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput1Ativo.Name = "NudOutput1Ativo"
        '
        'NudOutput1Inativo
        '
        Me.NudOutput1Inativo.DecimalPlaces = 1
        resources.ApplyResources(Me.NudOutput1Inativo, "NudOutput1Inativo")
        Me.NudOutput1Inativo.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudOutput1Inativo.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudOutput1Inativo.Name = "NudOutput1Inativo"
        '
        'NudOutput1Oscilacoes
        '
        resources.ApplyResources(Me.NudOutput1Oscilacoes, "NudOutput1Oscilacoes")
        Me.NudOutput1Oscilacoes.Maximum = New Decimal(New Integer() {32766, 0, 0, 0})
        Me.NudOutput1Oscilacoes.Name = "NudOutput1Oscilacoes"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'PictureBox15
        '
        resources.ApplyResources(Me.PictureBox15, "PictureBox15")
        Me.PictureBox15.Name = "PictureBox15"
        Me.PictureBox15.TabStop = False
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'PictureBox14
        '
        resources.ApplyResources(Me.PictureBox14, "PictureBox14")
        Me.PictureBox14.Name = "PictureBox14"
        Me.PictureBox14.TabStop = False
        '
        'PictureBox13
        '
        resources.ApplyResources(Me.PictureBox13, "PictureBox13")
        Me.PictureBox13.Name = "PictureBox13"
        Me.PictureBox13.TabStop = False
        '
        'RadOutput1Oscilar
        '
        resources.ApplyResources(Me.RadOutput1Oscilar, "RadOutput1Oscilar")
        Me.RadOutput1Oscilar.Name = "RadOutput1Oscilar"
        Me.RadOutput1Oscilar.TabStop = True
        Me.RadOutput1Oscilar.UseVisualStyleBackColor = True
        '
        'RadOutput1Inativo
        '
        resources.ApplyResources(Me.RadOutput1Inativo, "RadOutput1Inativo")
        Me.RadOutput1Inativo.Name = "RadOutput1Inativo"
        Me.RadOutput1Inativo.TabStop = True
        Me.RadOutput1Inativo.UseVisualStyleBackColor = True
        '
        'RadOutput1Ativo
        '
        resources.ApplyResources(Me.RadOutput1Ativo, "RadOutput1Ativo")
        Me.RadOutput1Ativo.Name = "RadOutput1Ativo"
        Me.RadOutput1Ativo.TabStop = True
        Me.RadOutput1Ativo.UseVisualStyleBackColor = True
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'DropDownButtonOutput4
        '
        Me.DropDownButtonOutput4.DropDownControl = Me.PopupControlContainer4
        resources.ApplyResources(Me.DropDownButtonOutput4, "DropDownButtonOutput4")
        Me.DropDownButtonOutput4.Name = "DropDownButtonOutput4"
        '
        'DropDownButtonOutput3
        '
        Me.DropDownButtonOutput3.DropDownControl = Me.PopupControlContainer3
        resources.ApplyResources(Me.DropDownButtonOutput3, "DropDownButtonOutput3")
        Me.DropDownButtonOutput3.Name = "DropDownButtonOutput3"
        '
        'DropDownButtonOutput2
        '
        Me.DropDownButtonOutput2.DropDownControl = Me.PopupControlContainer2
        resources.ApplyResources(Me.DropDownButtonOutput2, "DropDownButtonOutput2")
        Me.DropDownButtonOutput2.Name = "DropDownButtonOutput2"
        '
        'DropDownButtonOutput1
        '
        Me.DropDownButtonOutput1.DropDownControl = Me.PopupControlContainer1
        resources.ApplyResources(Me.DropDownButtonOutput1, "DropDownButtonOutput1")
        Me.DropDownButtonOutput1.Name = "DropDownButtonOutput1"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.Name = "Label1"
        '
        'Line3Dh20
        '
        Me.Line3Dh20.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh20.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh20, "Line3Dh20")
        Me.Line3Dh20.Name = "Line3Dh20"
        '
        'ChkVoice
        '
        resources.ApplyResources(Me.ChkVoice, "ChkVoice")
        Me.ChkVoice.Name = "ChkVoice"
        Me.ChkVoice.UseVisualStyleBackColor = True
        '
        'Line3Dh18
        '
        Me.Line3Dh18.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh18.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh18, "Line3Dh18")
        Me.Line3Dh18.Name = "Line3Dh18"
        '
        'Line3Dh19
        '
        Me.Line3Dh19.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh19.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh19, "Line3Dh19")
        Me.Line3Dh19.Name = "Line3Dh19"
        '
        'ChkSerial
        '
        resources.ApplyResources(Me.ChkSerial, "ChkSerial")
        Me.ChkSerial.Name = "ChkSerial"
        Me.ChkSerial.UseVisualStyleBackColor = True
        '
        'ChkUSB
        '
        resources.ApplyResources(Me.ChkUSB, "ChkUSB")
        Me.ChkUSB.Name = "ChkUSB"
        Me.ChkUSB.UseVisualStyleBackColor = True
        '
        'Line3Dh13
        '
        Me.Line3Dh13.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh13.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh13, "Line3Dh13")
        Me.Line3Dh13.Name = "Line3Dh13"
        '
        'Line3Dh12
        '
        Me.Line3Dh12.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh12.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh12, "Line3Dh12")
        Me.Line3Dh12.Name = "Line3Dh12"
        '
        'Line3Dh11
        '
        Me.Line3Dh11.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh11.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh11, "Line3Dh11")
        Me.Line3Dh11.Name = "Line3Dh11"
        '
        'Line3Dh10
        '
        Me.Line3Dh10.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh10.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh10, "Line3Dh10")
        Me.Line3Dh10.Name = "Line3Dh10"
        '
        'Line3Dh16
        '
        Me.Line3Dh16.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh16.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh16, "Line3Dh16")
        Me.Line3Dh16.Name = "Line3Dh16"
        '
        'NudTracking
        '
        resources.ApplyResources(Me.NudTracking, "NudTracking")
        Me.NudTracking.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudTracking.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NudTracking.Name = "NudTracking"
        Me.NudTracking.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Line3Dh15
        '
        Me.Line3Dh15.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh15.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh15, "Line3Dh15")
        Me.Line3Dh15.Name = "Line3Dh15"
        '
        'ChkLogging
        '
        resources.ApplyResources(Me.ChkLogging, "ChkLogging")
        Me.ChkLogging.Name = "ChkLogging"
        Me.ChkLogging.UseVisualStyleBackColor = True
        '
        'Line3Dh14
        '
        Me.Line3Dh14.colorDown = System.Drawing.Color.LightGray
        Me.Line3Dh14.colorUp = System.Drawing.Color.Transparent
        resources.ApplyResources(Me.Line3Dh14, "Line3Dh14")
        Me.Line3Dh14.Name = "Line3Dh14"
        '
        'ChkOutput4
        '
        resources.ApplyResources(Me.ChkOutput4, "ChkOutput4")
        Me.ChkOutput4.Name = "ChkOutput4"
        Me.ChkOutput4.UseVisualStyleBackColor = True
        '
        'ChkTracking
        '
        resources.ApplyResources(Me.ChkTracking, "ChkTracking")
        Me.ChkTracking.Name = "ChkTracking"
        Me.ChkTracking.UseVisualStyleBackColor = True
        '
        'ChkOutput3
        '
        resources.ApplyResources(Me.ChkOutput3, "ChkOutput3")
        Me.ChkOutput3.Name = "ChkOutput3"
        Me.ChkOutput3.UseVisualStyleBackColor = True
        '
        'ChkPolling
        '
        resources.ApplyResources(Me.ChkPolling, "ChkPolling")
        Me.ChkPolling.Name = "ChkPolling"
        Me.ChkPolling.UseVisualStyleBackColor = True
        '
        'ChkOutput2
        '
        resources.ApplyResources(Me.ChkOutput2, "ChkOutput2")
        Me.ChkOutput2.Name = "ChkOutput2"
        Me.ChkOutput2.UseVisualStyleBackColor = True
        '
        'ChkSMS
        '
        resources.ApplyResources(Me.ChkSMS, "ChkSMS")
        Me.ChkSMS.Name = "ChkSMS"
        Me.ChkSMS.UseVisualStyleBackColor = True
        '
        'ChkOutput1
        '
        resources.ApplyResources(Me.ChkOutput1, "ChkOutput1")
        Me.ChkOutput1.Name = "ChkOutput1"
        Me.ChkOutput1.UseVisualStyleBackColor = True
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ImageStream = CType(resources.GetObject("ImageListToolBar.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageListToolBar.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageListToolBar.Images.SetKeyName(0, "Sair24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(1, "Novo24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(2, "Salvar24x24.ico")
        Me.ImageListToolBar.Images.SetKeyName(3, "Excluir24x24.ico")
        '
        'ToolBar1
        '
        resources.ApplyResources(Me.ToolBar1, "ToolBar1")
        Me.ToolBar1.Buttons.AddRange(New System.Windows.Forms.ToolBarButton() {Me.tbbSair, Me.tbbSep1, Me.tbbVer, Me.tbbNovo, Me.tbbGravar, Me.tbbExcluir, Me.tbbSep2, Me.tbbImprimir, Me.tbbHelp})
        Me.ToolBar1.Divider = False
        Me.ToolBar1.ImageList = Me.ImageListToolBar
        Me.ToolBar1.Name = "ToolBar1"
        '
        'tbbSair
        '
        resources.ApplyResources(Me.tbbSair, "tbbSair")
        Me.tbbSair.Name = "tbbSair"
        Me.tbbSair.Tag = "Sair"
        '
        'tbbSep1
        '
        Me.tbbSep1.Name = "tbbSep1"
        Me.tbbSep1.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        resources.ApplyResources(Me.tbbSep1, "tbbSep1")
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
        Me.tbbSep2.Name = "tbbSep2"
        Me.tbbSep2.Style = System.Windows.Forms.ToolBarButtonStyle.Separator
        resources.ApplyResources(Me.tbbSep2, "tbbSep2")
        '
        'tbbImprimir
        '
        resources.ApplyResources(Me.tbbImprimir, "tbbImprimir")
        Me.tbbImprimir.Name = "tbbImprimir"
        Me.tbbImprimir.Style = System.Windows.Forms.ToolBarButtonStyle.DropDownButton
        Me.tbbImprimir.Tag = "Imprimir"
        '
        'tbbHelp
        '
        resources.ApplyResources(Me.tbbHelp, "tbbHelp")
        Me.tbbHelp.Name = "tbbHelp"
        Me.tbbHelp.Tag = "Help"
        '
        'RadAtiva
        '
        resources.ApplyResources(Me.RadAtiva, "RadAtiva")
        Me.RadAtiva.Checked = True
        Me.RadAtiva.Name = "RadAtiva"
        Me.RadAtiva.TabStop = True
        Me.RadAtiva.UseVisualStyleBackColor = True
        '
        'RadInativa
        '
        resources.ApplyResources(Me.RadInativa, "RadInativa")
        Me.RadInativa.Name = "RadInativa"
        Me.RadInativa.UseVisualStyleBackColor = True
        '
        'LVRegras
        '
        Me.LVRegras.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chID, Me.chRegra})
        Me.LVRegras.FullRowSelect = True
        Me.LVRegras.HideSelection = False
        resources.ApplyResources(Me.LVRegras, "LVRegras")
        Me.LVRegras.MultiSelect = False
        Me.LVRegras.Name = "LVRegras"
        Me.LVRegras.UseCompatibleStateImageBehavior = False
        Me.LVRegras.View = System.Windows.Forms.View.Details
        '
        'chID
        '
        resources.ApplyResources(Me.chID, "chID")
        '
        'chRegra
        '
        resources.ApplyResources(Me.chRegra, "chRegra")
        '
        'LblRuleID
        '
        Me.LblRuleID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        resources.ApplyResources(Me.LblRuleID, "LblRuleID")
        Me.LblRuleID.Name = "LblRuleID"
        '
        'FrmUnidadesRegras
        '
        resources.ApplyResources(Me, "$this")
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.Controls.Add(Me.LblRuleID)
        Me.Controls.Add(Me.LVRegras)
        Me.Controls.Add(Me.RadInativa)
        Me.Controls.Add(Me.RadAtiva)
        Me.Controls.Add(Me.ToolBar1)
        Me.Controls.Add(Me.TxtRule)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.GroupControl2)
        Me.Controls.Add(Me.GroupControl1)
        Me.Controls.Add(Me.barDockControlLeft)
        Me.Controls.Add(Me.barDockControlRight)
        Me.Controls.Add(Me.barDockControlBottom)
        Me.Controls.Add(Me.barDockControlTop)
        Me.Name = "FrmUnidadesRegras"
        CType(Me.GroupControl2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl2.ResumeLayout(False)
        Me.GroupControl2.PerformLayout()
        Me.PnlReferencia.ResumeLayout(False)
        CType(Me.PCEditReferencia.Properties, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupContainerControlReferencia, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupContainerControlReferencia.ResumeLayout(False)
        Me.PopupContainerControlReferencia.PerformLayout()
        CType(Me.NudTolerance, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudSpeedMax, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudSpeedMin, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlInput4.ResumeLayout(False)
        Me.PnlInput4.PerformLayout()
        Me.PnlInput3.ResumeLayout(False)
        Me.PnlInput3.PerformLayout()
        Me.PnlInput2.ResumeLayout(False)
        Me.PnlInput2.PerformLayout()
        Me.PnlInput1.ResumeLayout(False)
        Me.PnlInput1.PerformLayout()
        Me.PnlSchedule.ResumeLayout(False)
        Me.PnlSchedule.PerformLayout()
        CType(Me.GroupControl1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupControl1.ResumeLayout(False)
        Me.GroupControl1.PerformLayout()
        CType(Me.PopupControlContainerVoz, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerVoz.ResumeLayout(False)
        Me.PopupControlContainerVoz.PerformLayout()
        CType(Me.BarManager1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainerSMS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainerSMS.ResumeLayout(False)
        Me.PopupControlContainerSMS.PerformLayout()
        CType(Me.PopupControlContainer4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer4.ResumeLayout(False)
        Me.PopupControlContainer4.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        CType(Me.NudOutput4Ativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput4Inativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput4Oscilacoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainer3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer3.ResumeLayout(False)
        Me.PopupControlContainer3.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        CType(Me.NudOutput3Ativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput3Inativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput3Oscilacoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainer2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer2.ResumeLayout(False)
        Me.PopupControlContainer2.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        CType(Me.NudOutput2Ativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput2Inativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput2Oscilacoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PopupControlContainer1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PopupControlContainer1.ResumeLayout(False)
        Me.PopupControlContainer1.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.NudOutput1Ativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput1Inativo, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudOutput1Oscilacoes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NudTracking, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
