Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        '
        'DateEditLogFim
        '
        Me.DateEditLogFim.Properties.AccessibleName = resources.GetString("DateEditLogFim.Properties.AccessibleName")
        Me.DateEditLogFim.Properties.Appearance.GradientMode = CType(resources.GetObject("DateEditLogFim.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.DateEditLogFim.Properties.Appearance.Image = CType(resources.GetObject("DateEditLogFim.Properties.Appearance.Image"), System.Drawing.Image)
        Me.DateEditLogFim.Properties.Appearance.Options.UseFont = True
        Me.DateEditLogFim.Properties.AutoHeight = CType(resources.GetObject("DateEditLogFim.Properties.AutoHeight"), Boolean)
        Me.DateEditLogFim.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEditLogFim.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEditLogFim.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEditLogFim.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditLogFim.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEditLogFim.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditLogFim.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEditLogFim.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditLogFim.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEditLogFim.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEditLogFim.Properties.Mask.EditMask = resources.GetString("DateEditLogFim.Properties.Mask.EditMask")
        Me.DateEditLogFim.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditLogFim.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditLogFim.Properties.Mask.MaskType = CType(resources.GetObject("DateEditLogFim.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditLogFim.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEditLogFim.Properties.Mask.PlaceHolder"), Char)
        Me.DateEditLogFim.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEditLogFim.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEditLogFim.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditLogFim.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditLogFim.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditLogFim.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditLogFim.Properties.NullValuePrompt = resources.GetString("DateEditLogFim.Properties.NullValuePrompt")
        Me.DateEditLogFim.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditLogFim.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEditLogFim.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditLogFim.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditLogFim.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEditLogFim.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEditLogFim.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEditLogFim.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEditLogFim.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEditLogFim.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditLogFim.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEditLogFim.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEditLogFim.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditLogFim.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'DateEditLogInicio
        '
        resources.ApplyResources(Me.DateEditLogInicio, "DateEditLogInicio")
        Me.DateEditLogInicio.Name = "DateEditLogInicio"
        Me.DateEditLogInicio.Properties.AccessibleDescription = resources.GetString("DateEditLogInicio.Properties.AccessibleDescription")
        Me.DateEditLogInicio.Properties.AccessibleName = resources.GetString("DateEditLogInicio.Properties.AccessibleName")
        Me.DateEditLogInicio.Properties.Appearance.GradientMode = CType(resources.GetObject("DateEditLogInicio.Properties.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.DateEditLogInicio.Properties.Appearance.Image = CType(resources.GetObject("DateEditLogInicio.Properties.Appearance.Image"), System.Drawing.Image)
        Me.DateEditLogInicio.Properties.Appearance.Options.UseFont = True
        Me.DateEditLogInicio.Properties.AutoHeight = CType(resources.GetObject("DateEditLogInicio.Properties.AutoHeight"), Boolean)
        Me.DateEditLogInicio.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton(CType(resources.GetObject("DateEditLogInicio.Properties.Buttons"), DevExpress.XtraEditors.Controls.ButtonPredefines))})
        Me.DateEditLogInicio.Properties.DisplayFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEditLogInicio.Properties.DisplayFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditLogInicio.Properties.EditFormat.FormatString = "dd/MM/yy HH:mm:ss"
        Me.DateEditLogInicio.Properties.EditFormat.FormatType = DevExpress.Utils.FormatType.Custom
        Me.DateEditLogInicio.Properties.Mask.AutoComplete = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditLogInicio.Properties.Mask.BeepOnError = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.BeepOnError"), Boolean)
        Me.DateEditLogInicio.Properties.Mask.EditMask = resources.GetString("DateEditLogInicio.Properties.Mask.EditMask")
        Me.DateEditLogInicio.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditLogInicio.Properties.Mask.MaskType = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditLogInicio.Properties.Mask.PlaceHolder = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.PlaceHolder"), Char)
        Me.DateEditLogInicio.Properties.Mask.SaveLiteral = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.SaveLiteral"), Boolean)
        Me.DateEditLogInicio.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditLogInicio.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditLogInicio.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditLogInicio.Properties.NullValuePrompt = resources.GetString("DateEditLogInicio.Properties.NullValuePrompt")
        Me.DateEditLogInicio.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditLogInicio.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        Me.DateEditLogInicio.Properties.VistaDisplayMode = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditLogInicio.Properties.VistaEditTime = DevExpress.Utils.DefaultBoolean.[True]
        Me.DateEditLogInicio.Properties.VistaTimeProperties.AccessibleDescription = resources.GetString("DateEditLogInicio.Properties.VistaTimeProperties.AccessibleDescription")
        Me.DateEditLogInicio.Properties.VistaTimeProperties.AccessibleName = resources.GetString("DateEditLogInicio.Properties.VistaTimeProperties.AccessibleName")
        Me.DateEditLogInicio.Properties.VistaTimeProperties.AutoHeight = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.AutoHeight"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.AutoComplete = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.BeepOnError = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.BeepOnError"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.EditMask = resources.GetString("DateEditLogInicio.Properties.VistaTimeProperties.Mask.EditMask")
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.IgnoreMaskBlank"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.MaskType = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.PlaceHolder = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.PlaceHolder"), Char)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.SaveLiteral = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.SaveLiteral"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.ShowPlaceHolders = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.ShowPlaceHolders"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.DateEditLogInicio.Properties.VistaTimeProperties.NullValuePrompt = resources.GetString("DateEditLogInicio.Properties.VistaTimeProperties.NullValuePrompt")
        Me.DateEditLogInicio.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("DateEditLogInicio.Properties.VistaTimeProperties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'RadLogCmdLerIntervalo
        '
        resources.ApplyResources(Me.RadLogCmdLerIntervalo, "RadLogCmdLerIntervalo")
        Me.RadLogCmdLerIntervalo.Name = "RadLogCmdLerIntervalo"
        Me.RadLogCmdLerIntervalo.UseVisualStyleBackColor = True
        '
        'RadLogCmdLerTodos
        '
        resources.ApplyResources(Me.RadLogCmdLerTodos, "RadLogCmdLerTodos")
        Me.RadLogCmdLerTodos.Checked = True
        Me.RadLogCmdLerTodos.Name = "RadLogCmdLerTodos"
        Me.RadLogCmdLerTodos.TabStop = True
        Me.RadLogCmdLerTodos.UseVisualStyleBackColor = True
        '
        'CustomPanel55
        '
        resources.ApplyResources(Me.CustomPanel55, "CustomPanel55")
        Me.CustomPanel55.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel55.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel55.Controls.Add(Me.Label138)
        Me.CustomPanel55.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel55.Name = "CustomPanel55"
        '
        'Label138
        '
        resources.ApplyResources(Me.Label138, "Label138")
        Me.Label138.ForeColor = System.Drawing.Color.Black
        Me.Label138.Name = "Label138"
        '
        'BtnLogComando
        '
        resources.ApplyResources(Me.BtnLogComando, "BtnLogComando")
        Me.BtnLogComando.Appearance.GradientMode = CType(resources.GetObject("BtnLogComando.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnLogComando.Appearance.Image = CType(resources.GetObject("BtnLogComando.Appearance.Image"), System.Drawing.Image)
        Me.BtnLogComando.Appearance.Options.UseFont = True
        Me.BtnLogComando.Name = "BtnLogComando"
        '
        'TP_GSM_Numero
        '
        resources.ApplyResources(Me.TP_GSM_Numero, "TP_GSM_Numero")
        Me.TP_GSM_Numero.Controls.Add(Me.Label141)
        Me.TP_GSM_Numero.Controls.Add(Me.CustomPanel56)
        Me.TP_GSM_Numero.Controls.Add(Me.SimpleButton100)
        Me.TP_GSM_Numero.Controls.Add(Me.Label140)
        Me.TP_GSM_Numero.Name = "TP_GSM_Numero"
        '
        'Label141
        '
        resources.ApplyResources(Me.Label141, "Label141")
        Me.Label141.Name = "Label141"
        '
        'CustomPanel56
        '
        resources.ApplyResources(Me.CustomPanel56, "CustomPanel56")
        Me.CustomPanel56.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel56.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel56.Controls.Add(Me.Label139)
        Me.CustomPanel56.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel56.Name = "CustomPanel56"
        '
        'Label139
        '
        resources.ApplyResources(Me.Label139, "Label139")
        Me.Label139.ForeColor = System.Drawing.Color.Black
        Me.Label139.Name = "Label139"
        '
        'SimpleButton100
        '
        resources.ApplyResources(Me.SimpleButton100, "SimpleButton100")
        Me.SimpleButton100.Name = "SimpleButton100"
        '
        'Label140
        '
        resources.ApplyResources(Me.Label140, "Label140")
        Me.Label140.Name = "Label140"
        '
        'TP_GSM_Estado
        '
        resources.ApplyResources(Me.TP_GSM_Estado, "TP_GSM_Estado")
        Me.TP_GSM_Estado.Controls.Add(Me.BtnGsmGetEstado)
        Me.TP_GSM_Estado.Controls.Add(Me.LblGsmEstado)
        Me.TP_GSM_Estado.Controls.Add(Me.Label43)
        Me.TP_GSM_Estado.Controls.Add(Me.CustomPanel42)
        Me.TP_GSM_Estado.Name = "TP_GSM_Estado"
        '
        'BtnGsmGetEstado
        '
        resources.ApplyResources(Me.BtnGsmGetEstado, "BtnGsmGetEstado")
        Me.BtnGsmGetEstado.Name = "BtnGsmGetEstado"
        '
        'LblGsmEstado
        '
        resources.ApplyResources(Me.LblGsmEstado, "LblGsmEstado")
        Me.LblGsmEstado.Name = "LblGsmEstado"
        '
        'Label43
        '
        resources.ApplyResources(Me.Label43, "Label43")
        Me.Label43.Name = "Label43"
        '
        'CustomPanel42
        '
        resources.ApplyResources(Me.CustomPanel42, "CustomPanel42")
        Me.CustomPanel42.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel42.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel42.Controls.Add(Me.Label13)
        Me.CustomPanel42.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel42.Name = "CustomPanel42"
        '
        'Label13
        '
        resources.ApplyResources(Me.Label13, "Label13")
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Name = "Label13"
        '
        'TP_EN_ConfigurarComportamento
        '
        resources.ApplyResources(Me.TP_EN_ConfigurarComportamento, "TP_EN_ConfigurarComportamento")
        Me.TP_EN_ConfigurarComportamento.Controls.Add(Me.GroupBox4)
        Me.TP_EN_ConfigurarComportamento.Controls.Add(Me.GroupBox3)
        Me.TP_EN_ConfigurarComportamento.Controls.Add(Me.GroupBox2)
        Me.TP_EN_ConfigurarComportamento.Controls.Add(Me.GroupBox1)
        Me.TP_EN_ConfigurarComportamento.Controls.Add(Me.CustomPanel49)
        Me.TP_EN_ConfigurarComportamento.Name = "TP_EN_ConfigurarComportamento"
        '
        'GroupBox4
        '
        resources.ApplyResources(Me.GroupBox4, "GroupBox4")
        Me.GroupBox4.Controls.Add(Me.RadEnProcHibernar)
        Me.GroupBox4.Controls.Add(Me.BtnEnGetProcessador)
        Me.GroupBox4.Controls.Add(Me.BtnEnSetProcessador)
        Me.GroupBox4.Controls.Add(Me.RadEnProcAtivo)
        Me.GroupBox4.Controls.Add(Me.RadEnProcSlowclock)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.TabStop = False
        '
        'RadEnProcHibernar
        '
        resources.ApplyResources(Me.RadEnProcHibernar, "RadEnProcHibernar")
        Me.RadEnProcHibernar.Name = "RadEnProcHibernar"
        Me.RadEnProcHibernar.UseVisualStyleBackColor = True
        '
        'BtnEnGetProcessador
        '
        resources.ApplyResources(Me.BtnEnGetProcessador, "BtnEnGetProcessador")
        Me.BtnEnGetProcessador.Name = "BtnEnGetProcessador"
        '
        'BtnEnSetProcessador
        '
        resources.ApplyResources(Me.BtnEnSetProcessador, "BtnEnSetProcessador")
        Me.BtnEnSetProcessador.Name = "BtnEnSetProcessador"
        '
        'RadEnProcAtivo
        '
        resources.ApplyResources(Me.RadEnProcAtivo, "RadEnProcAtivo")
        Me.RadEnProcAtivo.Checked = True
        Me.RadEnProcAtivo.Name = "RadEnProcAtivo"
        Me.RadEnProcAtivo.TabStop = True
        Me.RadEnProcAtivo.UseVisualStyleBackColor = True
        '
        'RadEnProcSlowclock
        '
        resources.ApplyResources(Me.RadEnProcSlowclock, "RadEnProcSlowclock")
        Me.RadEnProcSlowclock.Name = "RadEnProcSlowclock"
        Me.RadEnProcSlowclock.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        resources.ApplyResources(Me.GroupBox3, "GroupBox3")
        Me.GroupBox3.Controls.Add(Me.BtnEnGetComportamentoSerial)
        Me.GroupBox3.Controls.Add(Me.BtnEnSetComportamentoSerial)
        Me.GroupBox3.Controls.Add(Me.RadEnSerialLigada)
        Me.GroupBox3.Controls.Add(Me.RadEnSerialDesligada)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.TabStop = False
        '
        'BtnEnGetComportamentoSerial
        '
        resources.ApplyResources(Me.BtnEnGetComportamentoSerial, "BtnEnGetComportamentoSerial")
        Me.BtnEnGetComportamentoSerial.Name = "BtnEnGetComportamentoSerial"
        '
        'BtnEnSetComportamentoSerial
        '
        resources.ApplyResources(Me.BtnEnSetComportamentoSerial, "BtnEnSetComportamentoSerial")
        Me.BtnEnSetComportamentoSerial.Name = "BtnEnSetComportamentoSerial"
        '
        'RadEnSerialLigada
        '
        resources.ApplyResources(Me.RadEnSerialLigada, "RadEnSerialLigada")
        Me.RadEnSerialLigada.Checked = True
        Me.RadEnSerialLigada.Name = "RadEnSerialLigada"
        Me.RadEnSerialLigada.TabStop = True
        Me.RadEnSerialLigada.UseVisualStyleBackColor = True
        '
        'RadEnSerialDesligada
        '
        resources.ApplyResources(Me.RadEnSerialDesligada, "RadEnSerialDesligada")
        Me.RadEnSerialDesligada.Name = "RadEnSerialDesligada"
        Me.RadEnSerialDesligada.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        resources.ApplyResources(Me.GroupBox2, "GroupBox2")
        Me.GroupBox2.Controls.Add(Me.RadEnGpsDesligado)
        Me.GroupBox2.Controls.Add(Me.BtnEnGetComportamentoGps)
        Me.GroupBox2.Controls.Add(Me.BtnEnSetComportamentoGps)
        Me.GroupBox2.Controls.Add(Me.RadEnGpsLigado)
        Me.GroupBox2.Controls.Add(Me.RadEnGpsDesativado)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.TabStop = False
        '
        'RadEnGpsDesligado
        '
        resources.ApplyResources(Me.RadEnGpsDesligado, "RadEnGpsDesligado")
        Me.RadEnGpsDesligado.Name = "RadEnGpsDesligado"
        Me.RadEnGpsDesligado.UseVisualStyleBackColor = True
        '
        'BtnEnGetComportamentoGps
        '
        resources.ApplyResources(Me.BtnEnGetComportamentoGps, "BtnEnGetComportamentoGps")
        Me.BtnEnGetComportamentoGps.Name = "BtnEnGetComportamentoGps"
        '
        'BtnEnSetComportamentoGps
        '
        resources.ApplyResources(Me.BtnEnSetComportamentoGps, "BtnEnSetComportamentoGps")
        Me.BtnEnSetComportamentoGps.Name = "BtnEnSetComportamentoGps"
        '
        'RadEnGpsLigado
        '
        resources.ApplyResources(Me.RadEnGpsLigado, "RadEnGpsLigado")
        Me.RadEnGpsLigado.Checked = True
        Me.RadEnGpsLigado.Name = "RadEnGpsLigado"
        Me.RadEnGpsLigado.TabStop = True
        Me.RadEnGpsLigado.UseVisualStyleBackColor = True
        '
        'RadEnGpsDesativado
        '
        resources.ApplyResources(Me.RadEnGpsDesativado, "RadEnGpsDesativado")
        Me.RadEnGpsDesativado.Name = "RadEnGpsDesativado"
        Me.RadEnGpsDesativado.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        resources.ApplyResources(Me.GroupBox1, "GroupBox1")
        Me.GroupBox1.Controls.Add(Me.RadEnGsmParar)
        Me.GroupBox1.Controls.Add(Me.RadEnGsmDesligar)
        Me.GroupBox1.Controls.Add(Me.RadEnGsmDesconectar)
        Me.GroupBox1.Controls.Add(Me.BtnEnGetComportamentoGsm)
        Me.GroupBox1.Controls.Add(Me.BtnEnSetComportamentoGsm)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.TabStop = False
        '
        'RadEnGsmParar
        '
        resources.ApplyResources(Me.RadEnGsmParar, "RadEnGsmParar")
        Me.RadEnGsmParar.Checked = True
        Me.RadEnGsmParar.Name = "RadEnGsmParar"
        Me.RadEnGsmParar.TabStop = True
        Me.RadEnGsmParar.UseVisualStyleBackColor = True
        '
        'RadEnGsmDesligar
        '
        resources.ApplyResources(Me.RadEnGsmDesligar, "RadEnGsmDesligar")
        Me.RadEnGsmDesligar.Name = "RadEnGsmDesligar"
        Me.RadEnGsmDesligar.UseVisualStyleBackColor = True
        '
        'RadEnGsmDesconectar
        '
        resources.ApplyResources(Me.RadEnGsmDesconectar, "RadEnGsmDesconectar")
        Me.RadEnGsmDesconectar.Name = "RadEnGsmDesconectar"
        Me.RadEnGsmDesconectar.UseVisualStyleBackColor = True
        '
        'BtnEnGetComportamentoGsm
        '
        resources.ApplyResources(Me.BtnEnGetComportamentoGsm, "BtnEnGetComportamentoGsm")
        Me.BtnEnGetComportamentoGsm.Name = "BtnEnGetComportamentoGsm"
        '
        'BtnEnSetComportamentoGsm
        '
        resources.ApplyResources(Me.BtnEnSetComportamentoGsm, "BtnEnSetComportamentoGsm")
        Me.BtnEnSetComportamentoGsm.Name = "BtnEnSetComportamentoGsm"
        '
        'CustomPanel49
        '
        resources.ApplyResources(Me.CustomPanel49, "CustomPanel49")
        Me.CustomPanel49.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel49.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel49.Controls.Add(Me.Label1)
        Me.CustomPanel49.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel49.Name = "CustomPanel49"
        '
        'Label1
        '
        resources.ApplyResources(Me.Label1, "Label1")
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Name = "Label1"
        '
        'TP_TRK_Odometro
        '
        resources.ApplyResources(Me.TP_TRK_Odometro, "TP_TRK_Odometro")
        Me.TP_TRK_Odometro.Controls.Add(Me.RadTrkOdomModoNone)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkSetOdometro2)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkOdometro)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkOdometro2)
        Me.TP_TRK_Odometro.Controls.Add(Me.LabelControl1)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkGetKmPorEvento)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkGetOdometro)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkGetOdomPar)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkSetOdomPar)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkSetKmPorEvento)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkSetZerarOdometro2)
        Me.TP_TRK_Odometro.Controls.Add(Me.BtnTrkSetOdometro)
        Me.TP_TRK_Odometro.Controls.Add(Me.ChkTrkTacRed)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label247)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkKmEvt)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label245)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkPulsosTacRed)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label246)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkPulsosTac)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label244)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkSensorTacRed)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label243)
        Me.TP_TRK_Odometro.Controls.Add(Me.SpinTrkSensorTac)
        Me.TP_TRK_Odometro.Controls.Add(Me.RadTrkOdomModoTac)
        Me.TP_TRK_Odometro.Controls.Add(Me.RadTrkOdomModoGPS)
        Me.TP_TRK_Odometro.Controls.Add(Me.RadTrkOdomModoServ)
        Me.TP_TRK_Odometro.Controls.Add(Me.CustomPanel52)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label131)
        Me.TP_TRK_Odometro.Controls.Add(Me.Label154)
        Me.TP_TRK_Odometro.Name = "TP_TRK_Odometro"
        '
        'RadTrkOdomModoNone
        '
        resources.ApplyResources(Me.RadTrkOdomModoNone, "RadTrkOdomModoNone")
        Me.RadTrkOdomModoNone.Checked = True
        Me.RadTrkOdomModoNone.Name = "RadTrkOdomModoNone"
        Me.RadTrkOdomModoNone.TabStop = True
        Me.RadTrkOdomModoNone.UseVisualStyleBackColor = True
        '
        'BtnTrkSetOdometro2
        '
        resources.ApplyResources(Me.BtnTrkSetOdometro2, "BtnTrkSetOdometro2")
        Me.BtnTrkSetOdometro2.Name = "BtnTrkSetOdometro2"
        '
        'SpinTrkOdometro
        '
        resources.ApplyResources(Me.SpinTrkOdometro, "SpinTrkOdometro")
        Me.SpinTrkOdometro.Name = "SpinTrkOdometro"
        Me.SpinTrkOdometro.Properties.AccessibleDescription = resources.GetString("SpinTrkOdometro.Properties.AccessibleDescription")
        Me.SpinTrkOdometro.Properties.AccessibleName = resources.GetString("SpinTrkOdometro.Properties.AccessibleName")
        Me.SpinTrkOdometro.Properties.AutoHeight = CType(resources.GetObject("SpinTrkOdometro.Properties.AutoHeight"), Boolean)
        Me.SpinTrkOdometro.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkOdometro.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkOdometro.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkOdometro.Properties.Mask.EditMask = resources.GetString("SpinTrkOdometro.Properties.Mask.EditMask")
        Me.SpinTrkOdometro.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkOdometro.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkOdometro.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkOdometro.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkOdometro.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkOdometro.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkOdometro.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkOdometro.Properties.MaxValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.SpinTrkOdometro.Properties.NullValuePrompt = resources.GetString("SpinTrkOdometro.Properties.NullValuePrompt")
        Me.SpinTrkOdometro.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkOdometro.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'SpinTrkOdometro2
        '
        resources.ApplyResources(Me.SpinTrkOdometro2, "SpinTrkOdometro2")
        Me.SpinTrkOdometro2.Name = "SpinTrkOdometro2"
        Me.SpinTrkOdometro2.Properties.AccessibleDescription = resources.GetString("SpinTrkOdometro2.Properties.AccessibleDescription")
        Me.SpinTrkOdometro2.Properties.AccessibleName = resources.GetString("SpinTrkOdometro2.Properties.AccessibleName")
        Me.SpinTrkOdometro2.Properties.AutoHeight = CType(resources.GetObject("SpinTrkOdometro2.Properties.AutoHeight"), Boolean)
        Me.SpinTrkOdometro2.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkOdometro2.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkOdometro2.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkOdometro2.Properties.Mask.EditMask = resources.GetString("SpinTrkOdometro2.Properties.Mask.EditMask")
        Me.SpinTrkOdometro2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkOdometro2.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkOdometro2.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkOdometro2.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkOdometro2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkOdometro2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkOdometro2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkOdometro2.Properties.MaxValue = New Decimal(New Integer() {10000000, 0, 0, 0})
        Me.SpinTrkOdometro2.Properties.NullValuePrompt = resources.GetString("SpinTrkOdometro2.Properties.NullValuePrompt")
        Me.SpinTrkOdometro2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkOdometro2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'LabelControl1
        '
        resources.ApplyResources(Me.LabelControl1, "LabelControl1")
        Me.LabelControl1.Appearance.BackColor = CType(resources.GetObject("LabelControl1.Appearance.BackColor"), System.Drawing.Color)
        Me.LabelControl1.Appearance.BackColor2 = CType(resources.GetObject("LabelControl1.Appearance.BackColor2"), System.Drawing.Color)
        Me.LabelControl1.Appearance.DisabledImage = CType(resources.GetObject("LabelControl1.Appearance.DisabledImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.GradientMode = CType(resources.GetObject("LabelControl1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.LabelControl1.Appearance.HoverImage = CType(resources.GetObject("LabelControl1.Appearance.HoverImage"), System.Drawing.Image)
        Me.LabelControl1.Appearance.Image = CType(resources.GetObject("LabelControl1.Appearance.Image"), System.Drawing.Image)
        Me.LabelControl1.Appearance.PressedImage = CType(resources.GetObject("LabelControl1.Appearance.PressedImage"), System.Drawing.Image)
        Me.LabelControl1.Name = "LabelControl1"
        '
        'BtnTrkGetKmPorEvento
        '
        resources.ApplyResources(Me.BtnTrkGetKmPorEvento, "BtnTrkGetKmPorEvento")
        Me.BtnTrkGetKmPorEvento.Name = "BtnTrkGetKmPorEvento"
        '
        'BtnTrkGetOdometro
        '
        resources.ApplyResources(Me.BtnTrkGetOdometro, "BtnTrkGetOdometro")
        Me.BtnTrkGetOdometro.Name = "BtnTrkGetOdometro"
        '
        'BtnTrkGetOdomPar
        '
        resources.ApplyResources(Me.BtnTrkGetOdomPar, "BtnTrkGetOdomPar")
        Me.BtnTrkGetOdomPar.Name = "BtnTrkGetOdomPar"
        '
        'BtnTrkSetOdomPar
        '
        resources.ApplyResources(Me.BtnTrkSetOdomPar, "BtnTrkSetOdomPar")
        Me.BtnTrkSetOdomPar.Name = "BtnTrkSetOdomPar"
        '
        'BtnTrkSetKmPorEvento
        '
        resources.ApplyResources(Me.BtnTrkSetKmPorEvento, "BtnTrkSetKmPorEvento")
        Me.BtnTrkSetKmPorEvento.Name = "BtnTrkSetKmPorEvento"
        '
        'BtnTrkSetZerarOdometro2
        '
        resources.ApplyResources(Me.BtnTrkSetZerarOdometro2, "BtnTrkSetZerarOdometro2")
        Me.BtnTrkSetZerarOdometro2.Name = "BtnTrkSetZerarOdometro2"
        '
        'BtnTrkSetOdometro
        '
        resources.ApplyResources(Me.BtnTrkSetOdometro, "BtnTrkSetOdometro")
        Me.BtnTrkSetOdometro.Name = "BtnTrkSetOdometro"
        '
        'ChkTrkTacRed
        '
        resources.ApplyResources(Me.ChkTrkTacRed, "ChkTrkTacRed")
        Me.ChkTrkTacRed.Name = "ChkTrkTacRed"
        Me.ChkTrkTacRed.UseVisualStyleBackColor = True
        '
        'Label247
        '
        resources.ApplyResources(Me.Label247, "Label247")
        Me.Label247.Name = "Label247"
        '
        'SpinTrkKmEvt
        '
        resources.ApplyResources(Me.SpinTrkKmEvt, "SpinTrkKmEvt")
        Me.SpinTrkKmEvt.Name = "SpinTrkKmEvt"
        Me.SpinTrkKmEvt.Properties.AccessibleDescription = resources.GetString("SpinTrkKmEvt.Properties.AccessibleDescription")
        Me.SpinTrkKmEvt.Properties.AccessibleName = resources.GetString("SpinTrkKmEvt.Properties.AccessibleName")
        Me.SpinTrkKmEvt.Properties.AutoHeight = CType(resources.GetObject("SpinTrkKmEvt.Properties.AutoHeight"), Boolean)
        Me.SpinTrkKmEvt.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkKmEvt.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkKmEvt.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkKmEvt.Properties.Mask.EditMask = resources.GetString("SpinTrkKmEvt.Properties.Mask.EditMask")
        Me.SpinTrkKmEvt.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkKmEvt.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkKmEvt.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkKmEvt.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkKmEvt.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkKmEvt.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkKmEvt.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkKmEvt.Properties.MaxValue = New Decimal(New Integer() {65000, 0, 0, 0})
        Me.SpinTrkKmEvt.Properties.NullValuePrompt = resources.GetString("SpinTrkKmEvt.Properties.NullValuePrompt")
        Me.SpinTrkKmEvt.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkKmEvt.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label245
        '
        resources.ApplyResources(Me.Label245, "Label245")
        Me.Label245.Name = "Label245"
        '
        'SpinTrkPulsosTacRed
        '
        resources.ApplyResources(Me.SpinTrkPulsosTacRed, "SpinTrkPulsosTacRed")
        Me.SpinTrkPulsosTacRed.Name = "SpinTrkPulsosTacRed"
        Me.SpinTrkPulsosTacRed.Properties.AccessibleDescription = resources.GetString("SpinTrkPulsosTacRed.Properties.AccessibleDescription")
        Me.SpinTrkPulsosTacRed.Properties.AccessibleName = resources.GetString("SpinTrkPulsosTacRed.Properties.AccessibleName")
        Me.SpinTrkPulsosTacRed.Properties.AutoHeight = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.AutoHeight"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkPulsosTacRed.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkPulsosTacRed.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.Mask.EditMask = resources.GetString("SpinTrkPulsosTacRed.Properties.Mask.EditMask")
        Me.SpinTrkPulsosTacRed.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkPulsosTacRed.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkPulsosTacRed.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkPulsosTacRed.Properties.MaxValue = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.SpinTrkPulsosTacRed.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinTrkPulsosTacRed.Properties.NullValuePrompt = resources.GetString("SpinTrkPulsosTacRed.Properties.NullValuePrompt")
        Me.SpinTrkPulsosTacRed.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkPulsosTacRed.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label246
        '
        resources.ApplyResources(Me.Label246, "Label246")
        Me.Label246.Name = "Label246"
        '
        'SpinTrkPulsosTac
        '
        resources.ApplyResources(Me.SpinTrkPulsosTac, "SpinTrkPulsosTac")
        Me.SpinTrkPulsosTac.Name = "SpinTrkPulsosTac"
        Me.SpinTrkPulsosTac.Properties.AccessibleDescription = resources.GetString("SpinTrkPulsosTac.Properties.AccessibleDescription")
        Me.SpinTrkPulsosTac.Properties.AccessibleName = resources.GetString("SpinTrkPulsosTac.Properties.AccessibleName")
        Me.SpinTrkPulsosTac.Properties.AutoHeight = CType(resources.GetObject("SpinTrkPulsosTac.Properties.AutoHeight"), Boolean)
        Me.SpinTrkPulsosTac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkPulsosTac.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkPulsosTac.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkPulsosTac.Properties.Mask.EditMask = resources.GetString("SpinTrkPulsosTac.Properties.Mask.EditMask")
        Me.SpinTrkPulsosTac.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkPulsosTac.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkPulsosTac.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkPulsosTac.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkPulsosTac.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkPulsosTac.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkPulsosTac.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkPulsosTac.Properties.MaxValue = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.SpinTrkPulsosTac.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinTrkPulsosTac.Properties.NullValuePrompt = resources.GetString("SpinTrkPulsosTac.Properties.NullValuePrompt")
        Me.SpinTrkPulsosTac.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkPulsosTac.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label244
        '
        resources.ApplyResources(Me.Label244, "Label244")
        Me.Label244.Name = "Label244"
        '
        'SpinTrkSensorTacRed
        '
        resources.ApplyResources(Me.SpinTrkSensorTacRed, "SpinTrkSensorTacRed")
        Me.SpinTrkSensorTacRed.Name = "SpinTrkSensorTacRed"
        Me.SpinTrkSensorTacRed.Properties.AccessibleDescription = resources.GetString("SpinTrkSensorTacRed.Properties.AccessibleDescription")
        Me.SpinTrkSensorTacRed.Properties.AccessibleName = resources.GetString("SpinTrkSensorTacRed.Properties.AccessibleName")
        Me.SpinTrkSensorTacRed.Properties.AutoHeight = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.AutoHeight"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkSensorTacRed.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
    End Sub

End Class
