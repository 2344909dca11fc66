Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        '
        'TP_EN_ConfigurarTempos
        '
        resources.ApplyResources(Me.TP_EN_ConfigurarTempos, "TP_EN_ConfigurarTempos")
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label144)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label143)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label27)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.CustomPanel1)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.BtnEnGetConfiguracao)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.BtnEnSetConfiguracao)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.NudEnAcordado)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.NudEnHibernando)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.NudEnAtraso)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label51)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label50)
        Me.TP_EN_ConfigurarTempos.Controls.Add(Me.Label49)
        Me.TP_EN_ConfigurarTempos.Name = "TP_EN_ConfigurarTempos"
        '
        'Label144
        '
        resources.ApplyResources(Me.Label144, "Label144")
        Me.Label144.Name = "Label144"
        '
        'Label143
        '
        resources.ApplyResources(Me.Label143, "Label143")
        Me.Label143.Name = "Label143"
        '
        'Label27
        '
        resources.ApplyResources(Me.Label27, "Label27")
        Me.Label27.Name = "Label27"
        '
        'CustomPanel1
        '
        resources.ApplyResources(Me.CustomPanel1, "CustomPanel1")
        Me.CustomPanel1.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel1.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel1.Controls.Add(Me.Label18)
        Me.CustomPanel1.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel1.Name = "CustomPanel1"
        '
        'Label18
        '
        resources.ApplyResources(Me.Label18, "Label18")
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Name = "Label18"
        '
        'BtnEnGetConfiguracao
        '
        resources.ApplyResources(Me.BtnEnGetConfiguracao, "BtnEnGetConfiguracao")
        Me.BtnEnGetConfiguracao.Name = "BtnEnGetConfiguracao"
        '
        'BtnEnSetConfiguracao
        '
        resources.ApplyResources(Me.BtnEnSetConfiguracao, "BtnEnSetConfiguracao")
        Me.BtnEnSetConfiguracao.Name = "BtnEnSetConfiguracao"
        '
        'NudEnAcordado
        '
        resources.ApplyResources(Me.NudEnAcordado, "NudEnAcordado")
        Me.NudEnAcordado.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudEnAcordado.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudEnAcordado.Name = "NudEnAcordado"
        Me.NudEnAcordado.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NudEnHibernando
        '
        resources.ApplyResources(Me.NudEnHibernando, "NudEnHibernando")
        Me.NudEnHibernando.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudEnHibernando.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.NudEnHibernando.Name = "NudEnHibernando"
        Me.NudEnHibernando.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'NudEnAtraso
        '
        resources.ApplyResources(Me.NudEnAtraso, "NudEnAtraso")
        Me.NudEnAtraso.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudEnAtraso.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudEnAtraso.Name = "NudEnAtraso"
        Me.NudEnAtraso.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label51
        '
        resources.ApplyResources(Me.Label51, "Label51")
        Me.Label51.Name = "Label51"
        '
        'Label50
        '
        resources.ApplyResources(Me.Label50, "Label50")
        Me.Label50.Name = "Label50"
        '
        'Label49
        '
        resources.ApplyResources(Me.Label49, "Label49")
        Me.Label49.Name = "Label49"
        '
        'TP_GSM_PIN
        '
        resources.ApplyResources(Me.TP_GSM_PIN, "TP_GSM_PIN")
        Me.TP_GSM_PIN.Controls.Add(Me.BtnGsmGetPin2)
        Me.TP_GSM_PIN.Controls.Add(Me.BtnGsmSetPin2)
        Me.TP_GSM_PIN.Controls.Add(Me.TxtGsmPin2)
        Me.TP_GSM_PIN.Controls.Add(Me.Label156)
        Me.TP_GSM_PIN.Controls.Add(Me.CustomPanel16)
        Me.TP_GSM_PIN.Controls.Add(Me.BtnGsmGetPin1)
        Me.TP_GSM_PIN.Controls.Add(Me.BtnGsmSetPin1)
        Me.TP_GSM_PIN.Controls.Add(Me.TxtGsmPin1)
        Me.TP_GSM_PIN.Controls.Add(Me.Label12)
        Me.TP_GSM_PIN.Name = "TP_GSM_PIN"
        '
        'BtnGsmGetPin2
        '
        resources.ApplyResources(Me.BtnGsmGetPin2, "BtnGsmGetPin2")
        Me.BtnGsmGetPin2.Name = "BtnGsmGetPin2"
        '
        'BtnGsmSetPin2
        '
        resources.ApplyResources(Me.BtnGsmSetPin2, "BtnGsmSetPin2")
        Me.BtnGsmSetPin2.Name = "BtnGsmSetPin2"
        '
        'TxtGsmPin2
        '
        resources.ApplyResources(Me.TxtGsmPin2, "TxtGsmPin2")
        Me.TxtGsmPin2.Name = "TxtGsmPin2"
        Me.TxtGsmPin2.Properties.AccessibleDescription = resources.GetString("TxtGsmPin2.Properties.AccessibleDescription")
        Me.TxtGsmPin2.Properties.AccessibleName = resources.GetString("TxtGsmPin2.Properties.AccessibleName")
        Me.TxtGsmPin2.Properties.AutoHeight = CType(resources.GetObject("TxtGsmPin2.Properties.AutoHeight"), Boolean)
        Me.TxtGsmPin2.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmPin2.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmPin2.Properties.Mask.EditMask = resources.GetString("TxtGsmPin2.Properties.Mask.EditMask")
        Me.TxtGsmPin2.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmPin2.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmPin2.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmPin2.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmPin2.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmPin2.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmPin2.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmPin2.Properties.NullValuePrompt = resources.GetString("TxtGsmPin2.Properties.NullValuePrompt")
        Me.TxtGsmPin2.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmPin2.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label156
        '
        resources.ApplyResources(Me.Label156, "Label156")
        Me.Label156.Name = "Label156"
        '
        'CustomPanel16
        '
        resources.ApplyResources(Me.CustomPanel16, "CustomPanel16")
        Me.CustomPanel16.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel16.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel16.Controls.Add(Me.Label93)
        Me.CustomPanel16.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel16.Name = "CustomPanel16"
        '
        'Label93
        '
        resources.ApplyResources(Me.Label93, "Label93")
        Me.Label93.ForeColor = System.Drawing.Color.Black
        Me.Label93.Name = "Label93"
        '
        'BtnGsmGetPin1
        '
        resources.ApplyResources(Me.BtnGsmGetPin1, "BtnGsmGetPin1")
        Me.BtnGsmGetPin1.Name = "BtnGsmGetPin1"
        '
        'BtnGsmSetPin1
        '
        resources.ApplyResources(Me.BtnGsmSetPin1, "BtnGsmSetPin1")
        Me.BtnGsmSetPin1.Name = "BtnGsmSetPin1"
        '
        'TxtGsmPin1
        '
        resources.ApplyResources(Me.TxtGsmPin1, "TxtGsmPin1")
        Me.TxtGsmPin1.Name = "TxtGsmPin1"
        Me.TxtGsmPin1.Properties.AccessibleDescription = resources.GetString("TxtGsmPin1.Properties.AccessibleDescription")
        Me.TxtGsmPin1.Properties.AccessibleName = resources.GetString("TxtGsmPin1.Properties.AccessibleName")
        Me.TxtGsmPin1.Properties.AutoHeight = CType(resources.GetObject("TxtGsmPin1.Properties.AutoHeight"), Boolean)
        Me.TxtGsmPin1.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtGsmPin1.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtGsmPin1.Properties.Mask.EditMask = resources.GetString("TxtGsmPin1.Properties.Mask.EditMask")
        Me.TxtGsmPin1.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtGsmPin1.Properties.Mask.MaskType = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtGsmPin1.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.PlaceHolder"), Char)
        Me.TxtGsmPin1.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtGsmPin1.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtGsmPin1.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtGsmPin1.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtGsmPin1.Properties.NullValuePrompt = resources.GetString("TxtGsmPin1.Properties.NullValuePrompt")
        Me.TxtGsmPin1.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtGsmPin1.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label12
        '
        resources.ApplyResources(Me.Label12, "Label12")
        Me.Label12.Name = "Label12"
        '
        'TP_SER_GSM
        '
        resources.ApplyResources(Me.TP_SER_GSM, "TP_SER_GSM")
        Me.TP_SER_GSM.Controls.Add(Me.CustomPanel13)
        Me.TP_SER_GSM.Controls.Add(Me.RadSerGSMOff)
        Me.TP_SER_GSM.Controls.Add(Me.RadSerGSMOn)
        Me.TP_SER_GSM.Controls.Add(Me.BtnSerGetGSM)
        Me.TP_SER_GSM.Controls.Add(Me.BtnSerSetGSM)
        Me.TP_SER_GSM.Controls.Add(Me.Label23)
        Me.TP_SER_GSM.Name = "TP_SER_GSM"
        '
        'CustomPanel13
        '
        resources.ApplyResources(Me.CustomPanel13, "CustomPanel13")
        Me.CustomPanel13.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel13.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel13.Controls.Add(Me.Label90)
        Me.CustomPanel13.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel13.Name = "CustomPanel13"
        '
        'Label90
        '
        resources.ApplyResources(Me.Label90, "Label90")
        Me.Label90.ForeColor = System.Drawing.Color.Black
        Me.Label90.Name = "Label90"
        '
        'RadSerGSMOff
        '
        resources.ApplyResources(Me.RadSerGSMOff, "RadSerGSMOff")
        Me.RadSerGSMOff.Name = "RadSerGSMOff"
        Me.RadSerGSMOff.UseVisualStyleBackColor = True
        '
        'RadSerGSMOn
        '
        resources.ApplyResources(Me.RadSerGSMOn, "RadSerGSMOn")
        Me.RadSerGSMOn.Checked = True
        Me.RadSerGSMOn.Name = "RadSerGSMOn"
        Me.RadSerGSMOn.TabStop = True
        Me.RadSerGSMOn.UseVisualStyleBackColor = True
        '
        'BtnSerGetGSM
        '
        resources.ApplyResources(Me.BtnSerGetGSM, "BtnSerGetGSM")
        Me.BtnSerGetGSM.Name = "BtnSerGetGSM"
        '
        'BtnSerSetGSM
        '
        resources.ApplyResources(Me.BtnSerSetGSM, "BtnSerSetGSM")
        Me.BtnSerSetGSM.Name = "BtnSerSetGSM"
        '
        'Label23
        '
        resources.ApplyResources(Me.Label23, "Label23")
        Me.Label23.Name = "Label23"
        '
        'TP_GSM_CCID
        '
        resources.ApplyResources(Me.TP_GSM_CCID, "TP_GSM_CCID")
        Me.TP_GSM_CCID.Controls.Add(Me.CustomPanel12)
        Me.TP_GSM_CCID.Controls.Add(Me.BtnGsmGetCCID)
        Me.TP_GSM_CCID.Controls.Add(Me.LblGsmCCID)
        Me.TP_GSM_CCID.Controls.Add(Me.Label14)
        Me.TP_GSM_CCID.Name = "TP_GSM_CCID"
        '
        'CustomPanel12
        '
        resources.ApplyResources(Me.CustomPanel12, "CustomPanel12")
        Me.CustomPanel12.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel12.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel12.Controls.Add(Me.Label89)
        Me.CustomPanel12.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel12.Name = "CustomPanel12"
        '
        'Label89
        '
        resources.ApplyResources(Me.Label89, "Label89")
        Me.Label89.ForeColor = System.Drawing.Color.Black
        Me.Label89.Name = "Label89"
        '
        'BtnGsmGetCCID
        '
        resources.ApplyResources(Me.BtnGsmGetCCID, "BtnGsmGetCCID")
        Me.BtnGsmGetCCID.Name = "BtnGsmGetCCID"
        '
        'LblGsmCCID
        '
        resources.ApplyResources(Me.LblGsmCCID, "LblGsmCCID")
        Me.LblGsmCCID.Name = "LblGsmCCID"
        '
        'Label14
        '
        resources.ApplyResources(Me.Label14, "Label14")
        Me.Label14.Name = "Label14"
        '
        'TP_GSM_IMEI
        '
        resources.ApplyResources(Me.TP_GSM_IMEI, "TP_GSM_IMEI")
        Me.TP_GSM_IMEI.Controls.Add(Me.CustomPanel15)
        Me.TP_GSM_IMEI.Controls.Add(Me.BtnGsmGetIMEI)
        Me.TP_GSM_IMEI.Controls.Add(Me.LblGsmIMEI)
        Me.TP_GSM_IMEI.Controls.Add(Me.Label25)
        Me.TP_GSM_IMEI.Name = "TP_GSM_IMEI"
        '
        'CustomPanel15
        '
        resources.ApplyResources(Me.CustomPanel15, "CustomPanel15")
        Me.CustomPanel15.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel15.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel15.Controls.Add(Me.Label92)
        Me.CustomPanel15.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel15.Name = "CustomPanel15"
        '
        'Label92
        '
        resources.ApplyResources(Me.Label92, "Label92")
        Me.Label92.ForeColor = System.Drawing.Color.Black
        Me.Label92.Name = "Label92"
        '
        'BtnGsmGetIMEI
        '
        resources.ApplyResources(Me.BtnGsmGetIMEI, "BtnGsmGetIMEI")
        Me.BtnGsmGetIMEI.Name = "BtnGsmGetIMEI"
        '
        'LblGsmIMEI
        '
        resources.ApplyResources(Me.LblGsmIMEI, "LblGsmIMEI")
        Me.LblGsmIMEI.Name = "LblGsmIMEI"
        '
        'Label25
        '
        resources.ApplyResources(Me.Label25, "Label25")
        Me.Label25.Name = "Label25"
        '
        'TP_GSM_LBS
        '
        resources.ApplyResources(Me.TP_GSM_LBS, "TP_GSM_LBS")
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal7)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal6)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal5)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal4)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal3)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal2)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmSignal1)
        Me.TP_GSM_LBS.Controls.Add(Me.Label231)
        Me.TP_GSM_LBS.Controls.Add(Me.Label230)
        Me.TP_GSM_LBS.Controls.Add(Me.Label147)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmLAC)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID7)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID6)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID5)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID4)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID3)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID2)
        Me.TP_GSM_LBS.Controls.Add(Me.CustomPanel14)
        Me.TP_GSM_LBS.Controls.Add(Me.BtnGsmGetCelula)
        Me.TP_GSM_LBS.Controls.Add(Me.LblGsmCellID1)
        Me.TP_GSM_LBS.Controls.Add(Me.Label68)
        Me.TP_GSM_LBS.Name = "TP_GSM_LBS"
        '
        'LblGsmSignal7
        '
        resources.ApplyResources(Me.LblGsmSignal7, "LblGsmSignal7")
        Me.LblGsmSignal7.Name = "LblGsmSignal7"
        '
        'LblGsmSignal6
        '
        resources.ApplyResources(Me.LblGsmSignal6, "LblGsmSignal6")
        Me.LblGsmSignal6.Name = "LblGsmSignal6"
        '
        'LblGsmSignal5
        '
        resources.ApplyResources(Me.LblGsmSignal5, "LblGsmSignal5")
        Me.LblGsmSignal5.Name = "LblGsmSignal5"
        '
        'LblGsmSignal4
        '
        resources.ApplyResources(Me.LblGsmSignal4, "LblGsmSignal4")
        Me.LblGsmSignal4.Name = "LblGsmSignal4"
        '
        'LblGsmSignal3
        '
        resources.ApplyResources(Me.LblGsmSignal3, "LblGsmSignal3")
        Me.LblGsmSignal3.Name = "LblGsmSignal3"
        '
        'LblGsmSignal2
        '
        resources.ApplyResources(Me.LblGsmSignal2, "LblGsmSignal2")
        Me.LblGsmSignal2.Name = "LblGsmSignal2"
        '
        'LblGsmSignal1
        '
        resources.ApplyResources(Me.LblGsmSignal1, "LblGsmSignal1")
        Me.LblGsmSignal1.Name = "LblGsmSignal1"
        '
        'Label231
        '
        resources.ApplyResources(Me.Label231, "Label231")
        Me.Label231.Name = "Label231"
        '
        'Label230
        '
        resources.ApplyResources(Me.Label230, "Label230")
        Me.Label230.Name = "Label230"
        '
        'Label147
        '
        resources.ApplyResources(Me.Label147, "Label147")
        Me.Label147.Name = "Label147"
        '
        'LblGsmLAC
        '
        resources.ApplyResources(Me.LblGsmLAC, "LblGsmLAC")
        Me.LblGsmLAC.Name = "LblGsmLAC"
        '
        'LblGsmCellID7
        '
        resources.ApplyResources(Me.LblGsmCellID7, "LblGsmCellID7")
        Me.LblGsmCellID7.Name = "LblGsmCellID7"
        '
        'LblGsmCellID6
        '
        resources.ApplyResources(Me.LblGsmCellID6, "LblGsmCellID6")
        Me.LblGsmCellID6.Name = "LblGsmCellID6"
        '
        'LblGsmCellID5
        '
        resources.ApplyResources(Me.LblGsmCellID5, "LblGsmCellID5")
        Me.LblGsmCellID5.Name = "LblGsmCellID5"
        '
        'LblGsmCellID4
        '
        resources.ApplyResources(Me.LblGsmCellID4, "LblGsmCellID4")
        Me.LblGsmCellID4.Name = "LblGsmCellID4"
        '
        'LblGsmCellID3
        '
        resources.ApplyResources(Me.LblGsmCellID3, "LblGsmCellID3")
        Me.LblGsmCellID3.Name = "LblGsmCellID3"
        '
        'LblGsmCellID2
        '
        resources.ApplyResources(Me.LblGsmCellID2, "LblGsmCellID2")
        Me.LblGsmCellID2.Name = "LblGsmCellID2"
        '
        'CustomPanel14
        '
        resources.ApplyResources(Me.CustomPanel14, "CustomPanel14")
        Me.CustomPanel14.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel14.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel14.Controls.Add(Me.Label91)
        Me.CustomPanel14.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel14.Name = "CustomPanel14"
        '
        'Label91
        '
        resources.ApplyResources(Me.Label91, "Label91")
        Me.Label91.ForeColor = System.Drawing.Color.Black
        Me.Label91.Name = "Label91"
        '
        'BtnGsmGetCelula
        '
        resources.ApplyResources(Me.BtnGsmGetCelula, "BtnGsmGetCelula")
        Me.BtnGsmGetCelula.Appearance.GradientMode = CType(resources.GetObject("BtnGsmGetCelula.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGsmGetCelula.Appearance.Image = CType(resources.GetObject("BtnGsmGetCelula.Appearance.Image"), System.Drawing.Image)
        Me.BtnGsmGetCelula.Appearance.Options.UseFont = True
        Me.BtnGsmGetCelula.Name = "BtnGsmGetCelula"
        '
        'LblGsmCellID1
        '
        resources.ApplyResources(Me.LblGsmCellID1, "LblGsmCellID1")
        Me.LblGsmCellID1.Name = "LblGsmCellID1"
        '
        'Label68
        '
        resources.ApplyResources(Me.Label68, "Label68")
        Me.Label68.Name = "Label68"
        '
        'TP_GPRS_Conexao
        '
        resources.ApplyResources(Me.TP_GPRS_Conexao, "TP_GPRS_Conexao")
        Me.TP_GPRS_Conexao.Controls.Add(Me.CustomPanel65)
        Me.TP_GPRS_Conexao.Controls.Add(Me.Label195)
        Me.TP_GPRS_Conexao.Controls.Add(Me.Label196)
        Me.TP_GPRS_Conexao.Controls.Add(Me.CustomPanel70)
        Me.TP_GPRS_Conexao.Controls.Add(Me.Label194)
        Me.TP_GPRS_Conexao.Controls.Add(Me.Label179)
        Me.TP_GPRS_Conexao.Controls.Add(Me.CustomPanel4)
        Me.TP_GPRS_Conexao.Name = "TP_GPRS_Conexao"
        '
        'CustomPanel65
        '
        resources.ApplyResources(Me.CustomPanel65, "CustomPanel65")
        Me.CustomPanel65.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel65.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel65.Controls.Add(Me.Label184)
        Me.CustomPanel65.Controls.Add(Me.Label185)
        Me.CustomPanel65.Controls.Add(Me.CustomPanel66)
        Me.CustomPanel65.Controls.Add(Me.CustomPanel67)
        Me.CustomPanel65.Curvature = 5
        Me.CustomPanel65.Name = "CustomPanel65"
        '
        'Label184
        '
        resources.ApplyResources(Me.Label184, "Label184")
        Me.Label184.Name = "Label184"
        '
        'Label185
        '
        resources.ApplyResources(Me.Label185, "Label185")
        Me.Label185.Name = "Label185"
        '
        'CustomPanel66
        '
        resources.ApplyResources(Me.CustomPanel66, "CustomPanel66")
        Me.CustomPanel66.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel66.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel66.Controls.Add(Me.Label186)
        Me.CustomPanel66.Controls.Add(Me.TxtGprsSenhaSIM2APN1)
        Me.CustomPanel66.Controls.Add(Me.Label187)
        Me.CustomPanel66.Controls.Add(Me.TxtGprsUsuarioSIM2APN1)
        Me.CustomPanel66.Controls.Add(Me.Label188)
        Me.CustomPanel66.Controls.Add(Me.TxtGprsSIM2APN1)
        Me.CustomPanel66.Controls.Add(Me.BtnGprsSetConexaoSIM2APN1)
        Me.CustomPanel66.Controls.Add(Me.BtnGprsGetConexaoSIM2APN1)
        Me.CustomPanel66.Curvature = 5
        Me.CustomPanel66.Name = "CustomPanel66"
        '
        'Label186
        '
        resources.ApplyResources(Me.Label186, "Label186")
        Me.Label186.Name = "Label186"
        '
        'TxtGprsSenhaSIM2APN1
        '
        resources.ApplyResources(Me.TxtGprsSenhaSIM2APN1, "TxtGprsSenhaSIM2APN1")
        Me.TxtGprsSenhaSIM2APN1.Name = "TxtGprsSenhaSIM2APN1"
        '
        'Label187
        '
        resources.ApplyResources(Me.Label187, "Label187")
        Me.Label187.Name = "Label187"
        '
        'TxtGprsUsuarioSIM2APN1
        '
        resources.ApplyResources(Me.TxtGprsUsuarioSIM2APN1, "TxtGprsUsuarioSIM2APN1")
        Me.TxtGprsUsuarioSIM2APN1.Name = "TxtGprsUsuarioSIM2APN1"
        '
        'Label188
        '
        resources.ApplyResources(Me.Label188, "Label188")
        Me.Label188.Name = "Label188"
        '
        'TxtGprsSIM2APN1
        '
        resources.ApplyResources(Me.TxtGprsSIM2APN1, "TxtGprsSIM2APN1")
        Me.TxtGprsSIM2APN1.Name = "TxtGprsSIM2APN1"
        '
        'BtnGprsSetConexaoSIM2APN1
        '
        resources.ApplyResources(Me.BtnGprsSetConexaoSIM2APN1, "BtnGprsSetConexaoSIM2APN1")
        Me.BtnGprsSetConexaoSIM2APN1.Name = "BtnGprsSetConexaoSIM2APN1"
        '
        'BtnGprsGetConexaoSIM2APN1
        '
        resources.ApplyResources(Me.BtnGprsGetConexaoSIM2APN1, "BtnGprsGetConexaoSIM2APN1")
        Me.BtnGprsGetConexaoSIM2APN1.Name = "BtnGprsGetConexaoSIM2APN1"
        '
        'CustomPanel67
        '
        resources.ApplyResources(Me.CustomPanel67, "CustomPanel67")
        Me.CustomPanel67.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel67.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel67.Controls.Add(Me.Label189)
        Me.CustomPanel67.Controls.Add(Me.TxtGprsSenhaSIM2APN2)
        Me.CustomPanel67.Controls.Add(Me.Label190)
        Me.CustomPanel67.Controls.Add(Me.TxtGprsUsuarioSIM2APN2)
        Me.CustomPanel67.Controls.Add(Me.Label193)
        Me.CustomPanel67.Controls.Add(Me.TxtGprsSIM2APN2)
        Me.CustomPanel67.Controls.Add(Me.BtnGprsSetConexaoSIM2APN2)
        Me.CustomPanel67.Controls.Add(Me.BtnGprsGetConexaoSIM2APN2)
        Me.CustomPanel67.Curvature = 5
        Me.CustomPanel67.Name = "CustomPanel67"
        '
        'Label189
        '
        resources.ApplyResources(Me.Label189, "Label189")
        Me.Label189.Name = "Label189"
        '
        'TxtGprsSenhaSIM2APN2
        '
        resources.ApplyResources(Me.TxtGprsSenhaSIM2APN2, "TxtGprsSenhaSIM2APN2")
        Me.TxtGprsSenhaSIM2APN2.Name = "TxtGprsSenhaSIM2APN2"
        '
        'Label190
        '
        resources.ApplyResources(Me.Label190, "Label190")
        Me.Label190.Name = "Label190"
        '
        'TxtGprsUsuarioSIM2APN2
        '
        resources.ApplyResources(Me.TxtGprsUsuarioSIM2APN2, "TxtGprsUsuarioSIM2APN2")
        Me.TxtGprsUsuarioSIM2APN2.Name = "TxtGprsUsuarioSIM2APN2"
        '
        'Label193
        '
        resources.ApplyResources(Me.Label193, "Label193")
        Me.Label193.Name = "Label193"
        '
        'TxtGprsSIM2APN2
        '
        resources.ApplyResources(Me.TxtGprsSIM2APN2, "TxtGprsSIM2APN2")
        Me.TxtGprsSIM2APN2.Name = "TxtGprsSIM2APN2"
        '
        'BtnGprsSetConexaoSIM2APN2
        '
        resources.ApplyResources(Me.BtnGprsSetConexaoSIM2APN2, "BtnGprsSetConexaoSIM2APN2")
        Me.BtnGprsSetConexaoSIM2APN2.Name = "BtnGprsSetConexaoSIM2APN2"
        '
        'BtnGprsGetConexaoSIM2APN2
        '
        resources.ApplyResources(Me.BtnGprsGetConexaoSIM2APN2, "BtnGprsGetConexaoSIM2APN2")
        Me.BtnGprsGetConexaoSIM2APN2.Name = "BtnGprsGetConexaoSIM2APN2"
        '
        'Label195
        '
        resources.ApplyResources(Me.Label195, "Label195")
        Me.Label195.Name = "Label195"
        '
        'Label196
        '
        resources.ApplyResources(Me.Label196, "Label196")
        Me.Label196.Name = "Label196"
        '
        'CustomPanel70
        '
        resources.ApplyResources(Me.CustomPanel70, "CustomPanel70")
        Me.CustomPanel70.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel70.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel70.Controls.Add(Me.Label192)
        Me.CustomPanel70.Controls.Add(Me.Label191)
        Me.CustomPanel70.Controls.Add(Me.CustomPanel63)
        Me.CustomPanel70.Controls.Add(Me.CustomPanel64)
        Me.CustomPanel70.Curvature = 5
        Me.CustomPanel70.Name = "CustomPanel70"
        '
        'Label192
        '
        resources.ApplyResources(Me.Label192, "Label192")
        Me.Label192.Name = "Label192"
        '
        'Label191
        '
        resources.ApplyResources(Me.Label191, "Label191")
        Me.Label191.Name = "Label191"
        '
        'CustomPanel63
        '
        resources.ApplyResources(Me.CustomPanel63, "CustomPanel63")
        Me.CustomPanel63.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel63.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel63.Controls.Add(Me.Label52)
        Me.CustomPanel63.Controls.Add(Me.TxtGprsSenhaSIM1APN1)
        Me.CustomPanel63.Controls.Add(Me.Label55)
        Me.CustomPanel63.Controls.Add(Me.TxtGprsUsuarioSIM1APN1)
        Me.CustomPanel63.Controls.Add(Me.Label57)
        Me.CustomPanel63.Controls.Add(Me.TxtGprsSIM1APN1)
        Me.CustomPanel63.Controls.Add(Me.BtnGprsSetConexaoSIM1APN1)
        Me.CustomPanel63.Controls.Add(Me.BtnGprsGetConexaoSIM1APN1)
        Me.CustomPanel63.Curvature = 5
        Me.CustomPanel63.Name = "CustomPanel63"
        '
        'Label52
        '
        resources.ApplyResources(Me.Label52, "Label52")
        Me.Label52.Name = "Label52"
        '
        'TxtGprsSenhaSIM1APN1
        '
        resources.ApplyResources(Me.TxtGprsSenhaSIM1APN1, "TxtGprsSenhaSIM1APN1")
        Me.TxtGprsSenhaSIM1APN1.Name = "TxtGprsSenhaSIM1APN1"
        '
        'Label55
        '
        resources.ApplyResources(Me.Label55, "Label55")
        Me.Label55.Name = "Label55"
        '
        'TxtGprsUsuarioSIM1APN1
        '
        resources.ApplyResources(Me.TxtGprsUsuarioSIM1APN1, "TxtGprsUsuarioSIM1APN1")
        Me.TxtGprsUsuarioSIM1APN1.Name = "TxtGprsUsuarioSIM1APN1"
        '
        'Label57
        '
        resources.ApplyResources(Me.Label57, "Label57")
        Me.Label57.Name = "Label57"
        '
        'TxtGprsSIM1APN1
        '
        resources.ApplyResources(Me.TxtGprsSIM1APN1, "TxtGprsSIM1APN1")
        Me.TxtGprsSIM1APN1.Name = "TxtGprsSIM1APN1"
        '
        'BtnGprsSetConexaoSIM1APN1
        '
        resources.ApplyResources(Me.BtnGprsSetConexaoSIM1APN1, "BtnGprsSetConexaoSIM1APN1")
        Me.BtnGprsSetConexaoSIM1APN1.Name = "BtnGprsSetConexaoSIM1APN1"
        '
        'BtnGprsGetConexaoSIM1APN1
        '
        resources.ApplyResources(Me.BtnGprsGetConexaoSIM1APN1, "BtnGprsGetConexaoSIM1APN1")
        Me.BtnGprsGetConexaoSIM1APN1.Name = "BtnGprsGetConexaoSIM1APN1"
        '
        'CustomPanel64
        '
        resources.ApplyResources(Me.CustomPanel64, "CustomPanel64")
        Me.CustomPanel64.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel64.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel64.Controls.Add(Me.Label181)
        Me.CustomPanel64.Controls.Add(Me.TxtGprsSenhaSIM1APN2)
        Me.CustomPanel64.Controls.Add(Me.Label182)
        Me.CustomPanel64.Controls.Add(Me.TxtGprsUsuarioSIM1APN2)
        Me.CustomPanel64.Controls.Add(Me.Label183)
        Me.CustomPanel64.Controls.Add(Me.TxtGprsSIM1APN2)
        Me.CustomPanel64.Controls.Add(Me.BtnGprsSetConexaoSIM1APN2)
        Me.CustomPanel64.Controls.Add(Me.BtnGprsGetConexaoSIM1APN2)
        Me.CustomPanel64.Curvature = 5
        Me.CustomPanel64.Name = "CustomPanel64"
        '
        'Label181
        '
        resources.ApplyResources(Me.Label181, "Label181")
        Me.Label181.Name = "Label181"
        '
        'TxtGprsSenhaSIM1APN2
        '
        resources.ApplyResources(Me.TxtGprsSenhaSIM1APN2, "TxtGprsSenhaSIM1APN2")
        Me.TxtGprsSenhaSIM1APN2.Name = "TxtGprsSenhaSIM1APN2"
        '
        'Label182
        '
        resources.ApplyResources(Me.Label182, "Label182")
        Me.Label182.Name = "Label182"
        '
        'TxtGprsUsuarioSIM1APN2
        '
        resources.ApplyResources(Me.TxtGprsUsuarioSIM1APN2, "TxtGprsUsuarioSIM1APN2")
        Me.TxtGprsUsuarioSIM1APN2.Name = "TxtGprsUsuarioSIM1APN2"
        '
        'Label183
        '
        resources.ApplyResources(Me.Label183, "Label183")
        Me.Label183.Name = "Label183"
        '
        'TxtGprsSIM1APN2
        '
        resources.ApplyResources(Me.TxtGprsSIM1APN2, "TxtGprsSIM1APN2")
        Me.TxtGprsSIM1APN2.Name = "TxtGprsSIM1APN2"
        '
        'BtnGprsSetConexaoSIM1APN2
        '
        resources.ApplyResources(Me.BtnGprsSetConexaoSIM1APN2, "BtnGprsSetConexaoSIM1APN2")
        Me.BtnGprsSetConexaoSIM1APN2.Name = "BtnGprsSetConexaoSIM1APN2"
        '
        'BtnGprsGetConexaoSIM1APN2
        '
        resources.ApplyResources(Me.BtnGprsGetConexaoSIM1APN2, "BtnGprsGetConexaoSIM1APN2")
        Me.BtnGprsGetConexaoSIM1APN2.Name = "BtnGprsGetConexaoSIM1APN2"
        '
        'Label194
        '
        resources.ApplyResources(Me.Label194, "Label194")
        Me.Label194.Name = "Label194"
        '
        'Label179
        '
        resources.ApplyResources(Me.Label179, "Label179")
        Me.Label179.Name = "Label179"
        '
        'CustomPanel4
        '
        resources.ApplyResources(Me.CustomPanel4, "CustomPanel4")
        Me.CustomPanel4.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel4.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel4.Controls.Add(Me.Label84)
        Me.CustomPanel4.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel4.Name = "CustomPanel4"
        '
        'Label84
        '
        resources.ApplyResources(Me.Label84, "Label84")
        Me.Label84.ForeColor = System.Drawing.Color.Black
        Me.Label84.Name = "Label84"
        '
        'TP_GPRS_Protocolo
        '
        resources.ApplyResources(Me.TP_GPRS_Protocolo, "TP_GPRS_Protocolo")
        Me.TP_GPRS_Protocolo.Controls.Add(Me.Label78)
        Me.TP_GPRS_Protocolo.Controls.Add(Me.CustomPanel72)
        Me.TP_GPRS_Protocolo.Controls.Add(Me.Label67)
        Me.TP_GPRS_Protocolo.Controls.Add(Me.CustomPanel71)
        Me.TP_GPRS_Protocolo.Controls.Add(Me.CustomPanel8)
        Me.TP_GPRS_Protocolo.Name = "TP_GPRS_Protocolo"
        '
        'Label78
        '
        resources.ApplyResources(Me.Label78, "Label78")
        Me.Label78.Name = "Label78"
        '
        'CustomPanel72
        '
        resources.ApplyResources(Me.CustomPanel72, "CustomPanel72")
        Me.CustomPanel72.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel72.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel72.Controls.Add(Me.Label197)
        Me.CustomPanel72.Controls.Add(Me.BtnGprsSetProtocolo2)
        Me.CustomPanel72.Controls.Add(Me.BtnGprsGetProtocolo2)
        Me.CustomPanel72.Controls.Add(Me.RadGprsProtUdp2)
        Me.CustomPanel72.Controls.Add(Me.RadGprsProtTcp2)
        Me.CustomPanel72.Curvature = 5
        Me.CustomPanel72.Name = "CustomPanel72"
        '
        'Label197
        '
        resources.ApplyResources(Me.Label197, "Label197")
        Me.Label197.Name = "Label197"
        '
        'BtnGprsSetProtocolo2
        '
        resources.ApplyResources(Me.BtnGprsSetProtocolo2, "BtnGprsSetProtocolo2")
        Me.BtnGprsSetProtocolo2.Name = "BtnGprsSetProtocolo2"
        '
        'BtnGprsGetProtocolo2
        '
        resources.ApplyResources(Me.BtnGprsGetProtocolo2, "BtnGprsGetProtocolo2")
        Me.BtnGprsGetProtocolo2.Name = "BtnGprsGetProtocolo2"
        '
        'RadGprsProtUdp2
        '
        resources.ApplyResources(Me.RadGprsProtUdp2, "RadGprsProtUdp2")
        Me.RadGprsProtUdp2.Name = "RadGprsProtUdp2"
        Me.RadGprsProtUdp2.UseVisualStyleBackColor = True
        '
        'RadGprsProtTcp2
        '
        resources.ApplyResources(Me.RadGprsProtTcp2, "RadGprsProtTcp2")
        Me.RadGprsProtTcp2.Checked = True
        Me.RadGprsProtTcp2.Name = "RadGprsProtTcp2"
        Me.RadGprsProtTcp2.TabStop = True
        Me.RadGprsProtTcp2.UseVisualStyleBackColor = True
        '
        'Label67
        '
        resources.ApplyResources(Me.Label67, "Label67")
        Me.Label67.Name = "Label67"
        '
        'CustomPanel71
        '
        resources.ApplyResources(Me.CustomPanel71, "CustomPanel71")
        Me.CustomPanel71.BackColor = System.Drawing.Color.Transparent
        Me.CustomPanel71.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomPanel71.Controls.Add(Me.Label61)
        Me.CustomPanel71.Controls.Add(Me.BtnGprsSetProtocolo1)
        Me.CustomPanel71.Controls.Add(Me.BtnGprsGetProtocolo1)
        Me.CustomPanel71.Controls.Add(Me.RadGprsProtUdp1)
        Me.CustomPanel71.Controls.Add(Me.RadGprsProtTcp1)
        Me.CustomPanel71.Curvature = 5
        Me.CustomPanel71.Name = "CustomPanel71"
        '
        'Label61
        '
        resources.ApplyResources(Me.Label61, "Label61")
        Me.Label61.Name = "Label61"
        '
        'BtnGprsSetProtocolo1
        '
        resources.ApplyResources(Me.BtnGprsSetProtocolo1, "BtnGprsSetProtocolo1")
        Me.BtnGprsSetProtocolo1.Name = "BtnGprsSetProtocolo1"
        '
        'BtnGprsGetProtocolo1
        '
        resources.ApplyResources(Me.BtnGprsGetProtocolo1, "BtnGprsGetProtocolo1")
        Me.BtnGprsGetProtocolo1.Name = "BtnGprsGetProtocolo1"
        '
        'RadGprsProtUdp1
        '
        resources.ApplyResources(Me.RadGprsProtUdp1, "RadGprsProtUdp1")
        Me.RadGprsProtUdp1.Name = "RadGprsProtUdp1"
        Me.RadGprsProtUdp1.UseVisualStyleBackColor = True
        '
        'RadGprsProtTcp1
        '
        resources.ApplyResources(Me.RadGprsProtTcp1, "RadGprsProtTcp1")
        Me.RadGprsProtTcp1.Checked = True
        Me.RadGprsProtTcp1.Name = "RadGprsProtTcp1"
        Me.RadGprsProtTcp1.TabStop = True
        Me.RadGprsProtTcp1.UseVisualStyleBackColor = True
        '
        'CustomPanel8
        '
        resources.ApplyResources(Me.CustomPanel8, "CustomPanel8")
        Me.CustomPanel8.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel8.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel8.Controls.Add(Me.Label85)
        Me.CustomPanel8.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel8.Name = "CustomPanel8"
        '
        'Label85
        '
        resources.ApplyResources(Me.Label85, "Label85")
        Me.Label85.ForeColor = System.Drawing.Color.Black
        Me.Label85.Name = "Label85"
        '
        'TP_GPRS_Sincronismo
        '
        resources.ApplyResources(Me.TP_GPRS_Sincronismo, "TP_GPRS_Sincronismo")
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.Label24)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.CustomPanel11)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.BtnGprsGetSincronismo)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.BtnGprsSetSincronismo)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.Label72)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.NudGprsSincronismo)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.RadGprsSincExtendido)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.RadGprsSincCompactado)
        Me.TP_GPRS_Sincronismo.Controls.Add(Me.Label70)
        Me.TP_GPRS_Sincronismo.Name = "TP_GPRS_Sincronismo"
        '
        'Label24
        '
        resources.ApplyResources(Me.Label24, "Label24")
        Me.Label24.Name = "Label24"
        '
        'CustomPanel11
        '
        resources.ApplyResources(Me.CustomPanel11, "CustomPanel11")
        Me.CustomPanel11.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel11.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel11.Controls.Add(Me.Label88)
        Me.CustomPanel11.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel11.Name = "CustomPanel11"
        '
        'Label88
        '
        resources.ApplyResources(Me.Label88, "Label88")
        Me.Label88.ForeColor = System.Drawing.Color.Black
        Me.Label88.Name = "Label88"
        '
        'BtnGprsGetSincronismo
        '
        resources.ApplyResources(Me.BtnGprsGetSincronismo, "BtnGprsGetSincronismo")
        Me.BtnGprsGetSincronismo.Appearance.GradientMode = CType(resources.GetObject("BtnGprsGetSincronismo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsGetSincronismo.Appearance.Image = CType(resources.GetObject("BtnGprsGetSincronismo.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsGetSincronismo.Appearance.Options.UseFont = True
        Me.BtnGprsGetSincronismo.Name = "BtnGprsGetSincronismo"
        '
        'BtnGprsSetSincronismo
        '
        resources.ApplyResources(Me.BtnGprsSetSincronismo, "BtnGprsSetSincronismo")
        Me.BtnGprsSetSincronismo.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetSincronismo.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetSincronismo.Appearance.Image = CType(resources.GetObject("BtnGprsSetSincronismo.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetSincronismo.Appearance.Options.UseFont = True
        Me.BtnGprsSetSincronismo.Name = "BtnGprsSetSincronismo"
        '
        'Label72
        '
        resources.ApplyResources(Me.Label72, "Label72")
        Me.Label72.Name = "Label72"
        '
        'NudGprsSincronismo
        '
        resources.ApplyResources(Me.NudGprsSincronismo, "NudGprsSincronismo")
        Me.NudGprsSincronismo.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudGprsSincronismo.Name = "NudGprsSincronismo"
        '
        'RadGprsSincExtendido
        '
        resources.ApplyResources(Me.RadGprsSincExtendido, "RadGprsSincExtendido")
        Me.RadGprsSincExtendido.Name = "RadGprsSincExtendido"
        Me.RadGprsSincExtendido.UseVisualStyleBackColor = True
        '
        'RadGprsSincCompactado
        '
        resources.ApplyResources(Me.RadGprsSincCompactado, "RadGprsSincCompactado")
        Me.RadGprsSincCompactado.Checked = True
        Me.RadGprsSincCompactado.Name = "RadGprsSincCompactado"
        Me.RadGprsSincCompactado.TabStop = True
        Me.RadGprsSincCompactado.UseVisualStyleBackColor = True
        '
        'Label70
        '
        resources.ApplyResources(Me.Label70, "Label70")
        Me.Label70.Name = "Label70"
        '
        'TP_GPRS_Servidor1
        '
        resources.ApplyResources(Me.TP_GPRS_Servidor1, "TP_GPRS_Servidor1")
        Me.TP_GPRS_Servidor1.Controls.Add(Me.Label64)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.ChkGprsHabilitarDNS1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.TxtGprsIPServidor1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.Label66)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.TxtGprsNomeDNS1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.CustomPanel10)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.BtnGprsGetServidor1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.BtnGprsSetServidor1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.NudGprsPortaServidor1)
        Me.TP_GPRS_Servidor1.Controls.Add(Me.Label65)
        Me.TP_GPRS_Servidor1.Name = "TP_GPRS_Servidor1"
        '
        'Label64
        '
        resources.ApplyResources(Me.Label64, "Label64")
        Me.Label64.Name = "Label64"
        '
        'ChkGprsHabilitarDNS1
        '
        resources.ApplyResources(Me.ChkGprsHabilitarDNS1, "ChkGprsHabilitarDNS1")
        Me.ChkGprsHabilitarDNS1.Name = "ChkGprsHabilitarDNS1"
        Me.ChkGprsHabilitarDNS1.UseVisualStyleBackColor = True
        '
        'TxtGprsIPServidor1
        '
        resources.ApplyResources(Me.TxtGprsIPServidor1, "TxtGprsIPServidor1")
        Me.TxtGprsIPServidor1.Name = "TxtGprsIPServidor1"
        '
        'Label66
        '
        resources.ApplyResources(Me.Label66, "Label66")
        Me.Label66.Name = "Label66"
        '
        'TxtGprsNomeDNS1
        '
        resources.ApplyResources(Me.TxtGprsNomeDNS1, "TxtGprsNomeDNS1")
        Me.TxtGprsNomeDNS1.Name = "TxtGprsNomeDNS1"
        '
        'CustomPanel10
        '
        resources.ApplyResources(Me.CustomPanel10, "CustomPanel10")
        Me.CustomPanel10.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel10.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel10.Controls.Add(Me.Label87)
        Me.CustomPanel10.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel10.Name = "CustomPanel10"
        '
        'Label87
        '
        resources.ApplyResources(Me.Label87, "Label87")
        Me.Label87.ForeColor = System.Drawing.Color.Black
        Me.Label87.Name = "Label87"
        '
        'BtnGprsGetServidor1
        '
        resources.ApplyResources(Me.BtnGprsGetServidor1, "BtnGprsGetServidor1")
        Me.BtnGprsGetServidor1.Appearance.GradientMode = CType(resources.GetObject("BtnGprsGetServidor1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsGetServidor1.Appearance.Image = CType(resources.GetObject("BtnGprsGetServidor1.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsGetServidor1.Appearance.Options.UseFont = True
        Me.BtnGprsGetServidor1.Name = "BtnGprsGetServidor1"
        '
        'BtnGprsSetServidor1
        '
        resources.ApplyResources(Me.BtnGprsSetServidor1, "BtnGprsSetServidor1")
        Me.BtnGprsSetServidor1.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetServidor1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetServidor1.Appearance.Image = CType(resources.GetObject("BtnGprsSetServidor1.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetServidor1.Appearance.Options.UseFont = True
        Me.BtnGprsSetServidor1.Name = "BtnGprsSetServidor1"
        '
        'NudGprsPortaServidor1
        '
        resources.ApplyResources(Me.NudGprsPortaServidor1, "NudGprsPortaServidor1")
        Me.NudGprsPortaServidor1.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudGprsPortaServidor1.Name = "NudGprsPortaServidor1"
        '
        'Label65
        '
        resources.ApplyResources(Me.Label65, "Label65")
        Me.Label65.Name = "Label65"
        '
        'TP_GPRS_Espera
        '
        resources.ApplyResources(Me.TP_GPRS_Espera, "TP_GPRS_Espera")
        Me.TP_GPRS_Espera.Controls.Add(Me.Label63)
        Me.TP_GPRS_Espera.Controls.Add(Me.CustomPanel6)
        Me.TP_GPRS_Espera.Controls.Add(Me.BtnGprsGetEspera)
        Me.TP_GPRS_Espera.Controls.Add(Me.BtnGprsSetEspera)
        Me.TP_GPRS_Espera.Controls.Add(Me.NudGprsEspera)
        Me.TP_GPRS_Espera.Controls.Add(Me.Label59)
        Me.TP_GPRS_Espera.Name = "TP_GPRS_Espera"
        '
        'Label63
        '
        resources.ApplyResources(Me.Label63, "Label63")
        Me.Label63.Name = "Label63"
        '
        'CustomPanel6
        '
        resources.ApplyResources(Me.CustomPanel6, "CustomPanel6")
        Me.CustomPanel6.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel6.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel6.Controls.Add(Me.Label54)
        Me.CustomPanel6.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel6.Name = "CustomPanel6"
        '
        'Label54
        '
        resources.ApplyResources(Me.Label54, "Label54")
        Me.Label54.ForeColor = System.Drawing.Color.Black
        Me.Label54.Name = "Label54"
        '
        'BtnGprsGetEspera
        '
        resources.ApplyResources(Me.BtnGprsGetEspera, "BtnGprsGetEspera")
        Me.BtnGprsGetEspera.Name = "BtnGprsGetEspera"
        '
        'BtnGprsSetEspera
        '
        resources.ApplyResources(Me.BtnGprsSetEspera, "BtnGprsSetEspera")
        Me.BtnGprsSetEspera.Name = "BtnGprsSetEspera"
        '
        'NudGprsEspera
        '
        resources.ApplyResources(Me.NudGprsEspera, "NudGprsEspera")
        Me.NudGprsEspera.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NudGprsEspera.Name = "NudGprsEspera"
        '
        'Label59
        '
        resources.ApplyResources(Me.Label59, "Label59")
        Me.Label59.Name = "Label59"
        '
        'TP_GPRS_Qualidade
        '
        resources.ApplyResources(Me.TP_GPRS_Qualidade, "TP_GPRS_Qualidade")
        Me.TP_GPRS_Qualidade.Controls.Add(Me.CustomPanel9)
        Me.TP_GPRS_Qualidade.Controls.Add(Me.LblGprsQualidade)
        Me.TP_GPRS_Qualidade.Controls.Add(Me.BtnGprsGetQualidade)
        Me.TP_GPRS_Qualidade.Controls.Add(Me.Label62)
        Me.TP_GPRS_Qualidade.Name = "TP_GPRS_Qualidade"
        '
        'CustomPanel9
        '
        resources.ApplyResources(Me.CustomPanel9, "CustomPanel9")
        Me.CustomPanel9.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel9.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel9.Controls.Add(Me.Label86)
        Me.CustomPanel9.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel9.Name = "CustomPanel9"
        '
        'Label86
        '
        resources.ApplyResources(Me.Label86, "Label86")
        Me.Label86.ForeColor = System.Drawing.Color.Black
        Me.Label86.Name = "Label86"
        '
        'LblGprsQualidade
        '
        resources.ApplyResources(Me.LblGprsQualidade, "LblGprsQualidade")
        Me.LblGprsQualidade.Name = "LblGprsQualidade"
        '
        'BtnGprsGetQualidade
        '
        resources.ApplyResources(Me.BtnGprsGetQualidade, "BtnGprsGetQualidade")
        Me.BtnGprsGetQualidade.Name = "BtnGprsGetQualidade"
        '
        'Label62
        '
        resources.ApplyResources(Me.Label62, "Label62")
        Me.Label62.Name = "Label62"
        '
        'TP_GPRS_TipoConexao
        '
        resources.ApplyResources(Me.TP_GPRS_TipoConexao, "TP_GPRS_TipoConexao")
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.RadGprsTipoDemanda2)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.CustomPanel5)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.RadGprsTipoDemanda1)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.RadGprsTipoDemanda0)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.BtnGetGprsDemanda)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.BtnGprsSetDemanda)
        Me.TP_GPRS_TipoConexao.Controls.Add(Me.Label58)
        Me.TP_GPRS_TipoConexao.Name = "TP_GPRS_TipoConexao"
        '
        'RadGprsTipoDemanda2
        '
        resources.ApplyResources(Me.RadGprsTipoDemanda2, "RadGprsTipoDemanda2")
        Me.RadGprsTipoDemanda2.Name = "RadGprsTipoDemanda2"
        Me.RadGprsTipoDemanda2.UseVisualStyleBackColor = True
        '
        'CustomPanel5
        '
        resources.ApplyResources(Me.CustomPanel5, "CustomPanel5")
        Me.CustomPanel5.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel5.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel5.Controls.Add(Me.Label53)
        Me.CustomPanel5.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel5.Name = "CustomPanel5"
        '
        'Label53
        '
        resources.ApplyResources(Me.Label53, "Label53")
        Me.Label53.ForeColor = System.Drawing.Color.Black
        Me.Label53.Name = "Label53"
        '
        'RadGprsTipoDemanda1
        '
        resources.ApplyResources(Me.RadGprsTipoDemanda1, "RadGprsTipoDemanda1")
        Me.RadGprsTipoDemanda1.Name = "RadGprsTipoDemanda1"
        Me.RadGprsTipoDemanda1.UseVisualStyleBackColor = True
        '
        'RadGprsTipoDemanda0
        '
        resources.ApplyResources(Me.RadGprsTipoDemanda0, "RadGprsTipoDemanda0")
        Me.RadGprsTipoDemanda0.Checked = True
        Me.RadGprsTipoDemanda0.Name = "RadGprsTipoDemanda0"
        Me.RadGprsTipoDemanda0.TabStop = True
        Me.RadGprsTipoDemanda0.UseVisualStyleBackColor = True
        '
        'BtnGetGprsDemanda
        '
        resources.ApplyResources(Me.BtnGetGprsDemanda, "BtnGetGprsDemanda")
        Me.BtnGetGprsDemanda.Appearance.GradientMode = CType(resources.GetObject("BtnGetGprsDemanda.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGetGprsDemanda.Appearance.Image = CType(resources.GetObject("BtnGetGprsDemanda.Appearance.Image"), System.Drawing.Image)
        Me.BtnGetGprsDemanda.Appearance.Options.UseFont = True
        Me.BtnGetGprsDemanda.Name = "BtnGetGprsDemanda"
        '
        'BtnGprsSetDemanda
        '
        resources.ApplyResources(Me.BtnGprsSetDemanda, "BtnGprsSetDemanda")
        Me.BtnGprsSetDemanda.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetDemanda.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetDemanda.Appearance.Image = CType(resources.GetObject("BtnGprsSetDemanda.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetDemanda.Appearance.Options.UseFont = True
        Me.BtnGprsSetDemanda.Name = "BtnGprsSetDemanda"
        '
        'Label58
        '
        resources.ApplyResources(Me.Label58, "Label58")
        Me.Label58.Name = "Label58"
        '
        'TP_GPRS_Eventos
        '
        resources.ApplyResources(Me.TP_GPRS_Eventos, "TP_GPRS_Eventos")
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsVelocidade)
        Me.TP_GPRS_Eventos.Controls.Add(Me.CustomPanel7)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsEnergia)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsGprs)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsAtuadores)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsSensores)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsFirmware)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsPanico)
        Me.TP_GPRS_Eventos.Controls.Add(Me.ChkGprsRastreamento)
        Me.TP_GPRS_Eventos.Controls.Add(Me.BtnGprsGetEventos)
        Me.TP_GPRS_Eventos.Controls.Add(Me.BtnGprsSetEventos)
        Me.TP_GPRS_Eventos.Controls.Add(Me.Label60)
    End Sub

End Class
