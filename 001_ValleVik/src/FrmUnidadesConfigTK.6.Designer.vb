Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'Inicialização de componente em Tela - parte número 8.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        '
        'SpinTrkSensorTacRed.Properties
        '
        Me.SpinTrkSensorTacRed.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.Mask.EditMask = resources.GetString("SpinTrkSensorTacRed.Properties.Mask.EditMask")
        Me.SpinTrkSensorTacRed.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkSensorTacRed.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkSensorTacRed.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkSensorTacRed.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinTrkSensorTacRed.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinTrkSensorTacRed.Properties.NullValuePrompt = resources.GetString("SpinTrkSensorTacRed.Properties.NullValuePrompt")
        Me.SpinTrkSensorTacRed.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkSensorTacRed.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        resources.ApplyResources(Me.Label243, "Label243")
        Me.Label243.Name = "Label243"
        resources.ApplyResources(Me.SpinTrkSensorTac, "SpinTrkSensorTac")
        Me.SpinTrkSensorTac.Name = "SpinTrkSensorTac"
        '
        'SpinTrkSensorTac.Properties
        '
        Me.SpinTrkSensorTac.Properties.AccessibleDescription = resources.GetString("SpinTrkSensorTac.Properties.AccessibleDescription")
        Me.SpinTrkSensorTac.Properties.AccessibleName = resources.GetString("SpinTrkSensorTac.Properties.AccessibleName")
        Me.SpinTrkSensorTac.Properties.AutoHeight = CType(resources.GetObject("SpinTrkSensorTac.Properties.AutoHeight"), Boolean)
        Me.SpinTrkSensorTac.Properties.Buttons.AddRange(New DevExpress.XtraEditors.Controls.EditorButton() {New DevExpress.XtraEditors.Controls.EditorButton()})
        Me.SpinTrkSensorTac.Properties.Mask.AutoComplete = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.SpinTrkSensorTac.Properties.Mask.BeepOnError = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.BeepOnError"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.EditMask = resources.GetString("SpinTrkSensorTac.Properties.Mask.EditMask")
        Me.SpinTrkSensorTac.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.MaskType = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.SpinTrkSensorTac.Properties.Mask.PlaceHolder = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.PlaceHolder"), Char)
        Me.SpinTrkSensorTac.Properties.Mask.SaveLiteral = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.SaveLiteral"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.SpinTrkSensorTac.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("SpinTrkSensorTac.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.SpinTrkSensorTac.Properties.MaxValue = New Decimal(New Integer() {4, 0, 0, 0})
        Me.SpinTrkSensorTac.Properties.MinValue = New Decimal(New Integer() {1, 0, 0, 0})
        Me.SpinTrkSensorTac.Properties.NullValuePrompt = resources.GetString("SpinTrkSensorTac.Properties.NullValuePrompt")
        Me.SpinTrkSensorTac.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("SpinTrkSensorTac.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        resources.ApplyResources(Me.RadTrkOdomModoTac, "RadTrkOdomModoTac")
        Me.RadTrkOdomModoTac.Name = "RadTrkOdomModoTac"
        Me.RadTrkOdomModoTac.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkOdomModoGPS, "RadTrkOdomModoGPS")
        Me.RadTrkOdomModoGPS.Name = "RadTrkOdomModoGPS"
        Me.RadTrkOdomModoGPS.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.RadTrkOdomModoServ, "RadTrkOdomModoServ")
        Me.RadTrkOdomModoServ.Name = "RadTrkOdomModoServ"
        Me.RadTrkOdomModoServ.UseVisualStyleBackColor = True
        resources.ApplyResources(Me.CustomPanel52, "CustomPanel52")
        Me.CustomPanel52.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel52.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel52.Controls.Add(Me.Label155)
        Me.CustomPanel52.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel52.Name = "CustomPanel52"
        '
        'Label155
        '
        resources.ApplyResources(Me.Label155, "Label155")
        Me.Label155.ForeColor = System.Drawing.Color.Black
        Me.Label155.Name = "Label155"
        resources.ApplyResources(Me.Label131, "Label131")
        Me.Label131.Name = "Label131"
        resources.ApplyResources(Me.Label154, "Label154")
        Me.Label154.Name = "Label154"
        resources.ApplyResources(Me.TP_INP_Disparo, "TP_INP_Disparo")
        Me.TP_INP_Disparo.Controls.Add(Me.CboINPDisparo4)
        Me.TP_INP_Disparo.Controls.Add(Me.CboINPDisparo3)
        Me.TP_INP_Disparo.Controls.Add(Me.CboINPDisparo2)
        Me.TP_INP_Disparo.Controls.Add(Me.CboINPDisparo1)
        Me.TP_INP_Disparo.Controls.Add(Me.CustomPanel57)
        Me.TP_INP_Disparo.Controls.Add(Me.Label165)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPGetDisparo4)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPSetDisparo1)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPGetDisparo1)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPSetDisparo4)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPGetDisparo3)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPSetDisparo3)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPGetDisparo2)
        Me.TP_INP_Disparo.Controls.Add(Me.BtnINPSetDisparo2)
        Me.TP_INP_Disparo.Controls.Add(Me.Label162)
        Me.TP_INP_Disparo.Controls.Add(Me.Label163)
        Me.TP_INP_Disparo.Controls.Add(Me.Label164)
        Me.TP_INP_Disparo.Name = "TP_INP_Disparo"
        '
        'CboINPDisparo4
        '
        resources.ApplyResources(Me.CboINPDisparo4, "CboINPDisparo4")
        Me.CboINPDisparo4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPDisparo4.FormattingEnabled = True
        Me.CboINPDisparo4.Items.AddRange(New Object() {resources.GetString("CboINPDisparo4.Items"), resources.GetString("CboINPDisparo4.Items1"), resources.GetString("CboINPDisparo4.Items2")})
        Me.CboINPDisparo4.Name = "CboINPDisparo4"
        '
        'CboINPDisparo3
        '
        resources.ApplyResources(Me.CboINPDisparo3, "CboINPDisparo3")
        Me.CboINPDisparo3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPDisparo3.FormattingEnabled = True
        Me.CboINPDisparo3.Items.AddRange(New Object() {resources.GetString("CboINPDisparo3.Items"), resources.GetString("CboINPDisparo3.Items1"), resources.GetString("CboINPDisparo3.Items2")})
        Me.CboINPDisparo3.Name = "CboINPDisparo3"
        '
        'CboINPDisparo2
        '
        resources.ApplyResources(Me.CboINPDisparo2, "CboINPDisparo2")
        Me.CboINPDisparo2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPDisparo2.FormattingEnabled = True
        Me.CboINPDisparo2.Items.AddRange(New Object() {resources.GetString("CboINPDisparo2.Items"), resources.GetString("CboINPDisparo2.Items1"), resources.GetString("CboINPDisparo2.Items2")})
        Me.CboINPDisparo2.Name = "CboINPDisparo2"
        '
        'CboINPDisparo1
        '
        resources.ApplyResources(Me.CboINPDisparo1, "CboINPDisparo1")
        Me.CboINPDisparo1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPDisparo1.FormattingEnabled = True
        Me.CboINPDisparo1.Items.AddRange(New Object() {resources.GetString("CboINPDisparo1.Items"), resources.GetString("CboINPDisparo1.Items1"), resources.GetString("CboINPDisparo1.Items2")})
        Me.CboINPDisparo1.Name = "CboINPDisparo1"
        '
        'CustomPanel57
        '
        resources.ApplyResources(Me.CustomPanel57, "CustomPanel57")
        Me.CustomPanel57.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel57.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel57.Controls.Add(Me.Label161)
        Me.CustomPanel57.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel57.Name = "CustomPanel57"
        '
        'Label161
        '
        resources.ApplyResources(Me.Label161, "Label161")
        Me.Label161.ForeColor = System.Drawing.Color.Black
        Me.Label161.Name = "Label161"
        '
        'Label165
        '
        resources.ApplyResources(Me.Label165, "Label165")
        Me.Label165.Name = "Label165"
        '
        'BtnINPGetDisparo4
        '
        resources.ApplyResources(Me.BtnINPGetDisparo4, "BtnINPGetDisparo4")
        Me.BtnINPGetDisparo4.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetDisparo4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetDisparo4.Appearance.Image = CType(resources.GetObject("BtnINPGetDisparo4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetDisparo4.Appearance.Options.UseFont = True
        Me.BtnINPGetDisparo4.Name = "BtnINPGetDisparo4"
        '
        'BtnINPSetDisparo1
        '
        resources.ApplyResources(Me.BtnINPSetDisparo1, "BtnINPSetDisparo1")
        Me.BtnINPSetDisparo1.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetDisparo1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetDisparo1.Appearance.Image = CType(resources.GetObject("BtnINPSetDisparo1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetDisparo1.Appearance.Options.UseFont = True
        Me.BtnINPSetDisparo1.Name = "BtnINPSetDisparo1"
        '
        'BtnINPGetDisparo1
        '
        resources.ApplyResources(Me.BtnINPGetDisparo1, "BtnINPGetDisparo1")
        Me.BtnINPGetDisparo1.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetDisparo1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetDisparo1.Appearance.Image = CType(resources.GetObject("BtnINPGetDisparo1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetDisparo1.Appearance.Options.UseFont = True
        Me.BtnINPGetDisparo1.Name = "BtnINPGetDisparo1"
        '
        'BtnINPSetDisparo4
        '
        resources.ApplyResources(Me.BtnINPSetDisparo4, "BtnINPSetDisparo4")
        Me.BtnINPSetDisparo4.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetDisparo4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetDisparo4.Appearance.Image = CType(resources.GetObject("BtnINPSetDisparo4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetDisparo4.Appearance.Options.UseFont = True
        Me.BtnINPSetDisparo4.Name = "BtnINPSetDisparo4"
        '
        'BtnINPGetDisparo3
        '
        resources.ApplyResources(Me.BtnINPGetDisparo3, "BtnINPGetDisparo3")
        Me.BtnINPGetDisparo3.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetDisparo3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetDisparo3.Appearance.Image = CType(resources.GetObject("BtnINPGetDisparo3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetDisparo3.Appearance.Options.UseFont = True
        Me.BtnINPGetDisparo3.Name = "BtnINPGetDisparo3"
        '
        'BtnINPSetDisparo3
        '
        resources.ApplyResources(Me.BtnINPSetDisparo3, "BtnINPSetDisparo3")
        Me.BtnINPSetDisparo3.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetDisparo3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetDisparo3.Appearance.Image = CType(resources.GetObject("BtnINPSetDisparo3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetDisparo3.Appearance.Options.UseFont = True
        Me.BtnINPSetDisparo3.Name = "BtnINPSetDisparo3"
        '
        'BtnINPGetDisparo2
        '
        resources.ApplyResources(Me.BtnINPGetDisparo2, "BtnINPGetDisparo2")
        Me.BtnINPGetDisparo2.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetDisparo2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetDisparo2.Appearance.Image = CType(resources.GetObject("BtnINPGetDisparo2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetDisparo2.Appearance.Options.UseFont = True
        Me.BtnINPGetDisparo2.Name = "BtnINPGetDisparo2"
        '
        'BtnINPSetDisparo2
        '
        resources.ApplyResources(Me.BtnINPSetDisparo2, "BtnINPSetDisparo2")
        Me.BtnINPSetDisparo2.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetDisparo2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetDisparo2.Appearance.Image = CType(resources.GetObject("BtnINPSetDisparo2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetDisparo2.Appearance.Options.UseFont = True
        Me.BtnINPSetDisparo2.Name = "BtnINPSetDisparo2"
        '
        'Label162
        '
        resources.ApplyResources(Me.Label162, "Label162")
        Me.Label162.Name = "Label162"
        '
        'Label163
        '
        resources.ApplyResources(Me.Label163, "Label163")
        Me.Label163.Name = "Label163"
        '
        'Label164
        '
        resources.ApplyResources(Me.Label164, "Label164")
        Me.Label164.Name = "Label164"
        '
        'TP_INP_Pulsos
        '
        resources.ApplyResources(Me.TP_INP_Pulsos, "TP_INP_Pulsos")
        Me.TP_INP_Pulsos.Controls.Add(Me.TxtINPPulsos4)
        Me.TP_INP_Pulsos.Controls.Add(Me.TxtINPPulsos3)
        Me.TP_INP_Pulsos.Controls.Add(Me.TxtINPPulsos2)
        Me.TP_INP_Pulsos.Controls.Add(Me.TxtINPPulsos1)
        Me.TP_INP_Pulsos.Controls.Add(Me.CustomPanel58)
        Me.TP_INP_Pulsos.Controls.Add(Me.Label158)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPGetPulsos4)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPSetPulsos1)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPGetPulsos1)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPSetPulsos4)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPGetPulsos3)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPSetPulsos3)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPGetPulsos2)
        Me.TP_INP_Pulsos.Controls.Add(Me.BtnINPSetPulsos2)
        Me.TP_INP_Pulsos.Controls.Add(Me.Label159)
        Me.TP_INP_Pulsos.Controls.Add(Me.Label160)
        Me.TP_INP_Pulsos.Controls.Add(Me.Label166)
        Me.TP_INP_Pulsos.Name = "TP_INP_Pulsos"
        '
        'TxtINPPulsos4
        '
        resources.ApplyResources(Me.TxtINPPulsos4, "TxtINPPulsos4")
        Me.TxtINPPulsos4.Name = "TxtINPPulsos4"
        '
        'TxtINPPulsos3
        '
        resources.ApplyResources(Me.TxtINPPulsos3, "TxtINPPulsos3")
        Me.TxtINPPulsos3.Name = "TxtINPPulsos3"
        '
        'TxtINPPulsos2
        '
        resources.ApplyResources(Me.TxtINPPulsos2, "TxtINPPulsos2")
        Me.TxtINPPulsos2.Name = "TxtINPPulsos2"
        '
        'TxtINPPulsos1
        '
        resources.ApplyResources(Me.TxtINPPulsos1, "TxtINPPulsos1")
        Me.TxtINPPulsos1.Name = "TxtINPPulsos1"
        '
        'CustomPanel58
        '
        resources.ApplyResources(Me.CustomPanel58, "CustomPanel58")
        Me.CustomPanel58.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel58.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel58.Controls.Add(Me.Label157)
        Me.CustomPanel58.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel58.Name = "CustomPanel58"
        '
        'Label157
        '
        resources.ApplyResources(Me.Label157, "Label157")
        Me.Label157.ForeColor = System.Drawing.Color.Black
        Me.Label157.Name = "Label157"
        '
        'Label158
        '
        resources.ApplyResources(Me.Label158, "Label158")
        Me.Label158.Name = "Label158"
        '
        'BtnINPGetPulsos4
        '
        resources.ApplyResources(Me.BtnINPGetPulsos4, "BtnINPGetPulsos4")
        Me.BtnINPGetPulsos4.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetPulsos4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetPulsos4.Appearance.Image = CType(resources.GetObject("BtnINPGetPulsos4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetPulsos4.Appearance.Options.UseFont = True
        Me.BtnINPGetPulsos4.Name = "BtnINPGetPulsos4"
        '
        'BtnINPSetPulsos1
        '
        resources.ApplyResources(Me.BtnINPSetPulsos1, "BtnINPSetPulsos1")
        Me.BtnINPSetPulsos1.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetPulsos1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetPulsos1.Appearance.Image = CType(resources.GetObject("BtnINPSetPulsos1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetPulsos1.Appearance.Options.UseFont = True
        Me.BtnINPSetPulsos1.Name = "BtnINPSetPulsos1"
        '
        'BtnINPGetPulsos1
        '
        resources.ApplyResources(Me.BtnINPGetPulsos1, "BtnINPGetPulsos1")
        Me.BtnINPGetPulsos1.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetPulsos1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetPulsos1.Appearance.Image = CType(resources.GetObject("BtnINPGetPulsos1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetPulsos1.Appearance.Options.UseFont = True
        Me.BtnINPGetPulsos1.Name = "BtnINPGetPulsos1"
        '
        'BtnINPSetPulsos4
        '
        resources.ApplyResources(Me.BtnINPSetPulsos4, "BtnINPSetPulsos4")
        Me.BtnINPSetPulsos4.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetPulsos4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetPulsos4.Appearance.Image = CType(resources.GetObject("BtnINPSetPulsos4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetPulsos4.Appearance.Options.UseFont = True
        Me.BtnINPSetPulsos4.Name = "BtnINPSetPulsos4"
        '
        'BtnINPGetPulsos3
        '
        resources.ApplyResources(Me.BtnINPGetPulsos3, "BtnINPGetPulsos3")
        Me.BtnINPGetPulsos3.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetPulsos3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetPulsos3.Appearance.Image = CType(resources.GetObject("BtnINPGetPulsos3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetPulsos3.Appearance.Options.UseFont = True
        Me.BtnINPGetPulsos3.Name = "BtnINPGetPulsos3"
        '
        'BtnINPSetPulsos3
        '
        resources.ApplyResources(Me.BtnINPSetPulsos3, "BtnINPSetPulsos3")
        Me.BtnINPSetPulsos3.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetPulsos3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetPulsos3.Appearance.Image = CType(resources.GetObject("BtnINPSetPulsos3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetPulsos3.Appearance.Options.UseFont = True
        Me.BtnINPSetPulsos3.Name = "BtnINPSetPulsos3"
        '
        'BtnINPGetPulsos2
        '
        resources.ApplyResources(Me.BtnINPGetPulsos2, "BtnINPGetPulsos2")
        Me.BtnINPGetPulsos2.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetPulsos2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetPulsos2.Appearance.Image = CType(resources.GetObject("BtnINPGetPulsos2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetPulsos2.Appearance.Options.UseFont = True
        Me.BtnINPGetPulsos2.Name = "BtnINPGetPulsos2"
        '
        'BtnINPSetPulsos2
        '
        resources.ApplyResources(Me.BtnINPSetPulsos2, "BtnINPSetPulsos2")
        Me.BtnINPSetPulsos2.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetPulsos2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetPulsos2.Appearance.Image = CType(resources.GetObject("BtnINPSetPulsos2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetPulsos2.Appearance.Options.UseFont = True
        Me.BtnINPSetPulsos2.Name = "BtnINPSetPulsos2"
        '
        'Label159
        '
        resources.ApplyResources(Me.Label159, "Label159")
        Me.Label159.Name = "Label159"
        '
        'Label160
        '
        resources.ApplyResources(Me.Label160, "Label160")
        Me.Label160.Name = "Label160"
        '
        'Label166
        '
        resources.ApplyResources(Me.Label166, "Label166")
        Me.Label166.Name = "Label166"
        '
        'TP_INP_Trabalho
        '
        resources.ApplyResources(Me.TP_INP_Trabalho, "TP_INP_Trabalho")
        Me.TP_INP_Trabalho.Controls.Add(Me.Label235)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label234)
        Me.TP_INP_Trabalho.Controls.Add(Me.CboANATrabalho1)
        Me.TP_INP_Trabalho.Controls.Add(Me.SimpleButton1)
        Me.TP_INP_Trabalho.Controls.Add(Me.SimpleButton2)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label233)
        Me.TP_INP_Trabalho.Controls.Add(Me.CboINPTrabalho4)
        Me.TP_INP_Trabalho.Controls.Add(Me.CboINPTrabalho3)
        Me.TP_INP_Trabalho.Controls.Add(Me.CboINPTrabalho2)
        Me.TP_INP_Trabalho.Controls.Add(Me.CboINPTrabalho1)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label168)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPGetTrabalho4)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPSetTrabalho1)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPGetTrabalho1)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPSetTrabalho4)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPGetTrabalho3)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPSetTrabalho3)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPGetTrabalho2)
        Me.TP_INP_Trabalho.Controls.Add(Me.BtnINPSetTrabalho2)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label169)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label170)
        Me.TP_INP_Trabalho.Controls.Add(Me.Label171)
        Me.TP_INP_Trabalho.Controls.Add(Me.CustomPanel59)
        Me.TP_INP_Trabalho.Name = "TP_INP_Trabalho"
        '
        'Label235
        '
        resources.ApplyResources(Me.Label235, "Label235")
        Me.Label235.Name = "Label235"
        '
        'Label234
        '
        resources.ApplyResources(Me.Label234, "Label234")
        Me.Label234.Name = "Label234"
        '
        'CboANATrabalho1
        '
        resources.ApplyResources(Me.CboANATrabalho1, "CboANATrabalho1")
        Me.CboANATrabalho1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboANATrabalho1.FormattingEnabled = True
        Me.CboANATrabalho1.Items.AddRange(New Object() {resources.GetString("CboANATrabalho1.Items"), resources.GetString("CboANATrabalho1.Items1")})
        Me.CboANATrabalho1.Name = "CboANATrabalho1"
        '
        'SimpleButton1
        '
        resources.ApplyResources(Me.SimpleButton1, "SimpleButton1")
        Me.SimpleButton1.Appearance.GradientMode = CType(resources.GetObject("SimpleButton1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SimpleButton1.Appearance.Image = CType(resources.GetObject("SimpleButton1.Appearance.Image"), System.Drawing.Image)
        Me.SimpleButton1.Appearance.Options.UseFont = True
        Me.SimpleButton1.Name = "SimpleButton1"
        '
        'SimpleButton2
        '
        resources.ApplyResources(Me.SimpleButton2, "SimpleButton2")
        Me.SimpleButton2.Appearance.GradientMode = CType(resources.GetObject("SimpleButton2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.SimpleButton2.Appearance.Image = CType(resources.GetObject("SimpleButton2.Appearance.Image"), System.Drawing.Image)
        Me.SimpleButton2.Appearance.Options.UseFont = True
        Me.SimpleButton2.Name = "SimpleButton2"
        '
        'Label233
        '
        resources.ApplyResources(Me.Label233, "Label233")
        Me.Label233.Name = "Label233"
        '
        'CboINPTrabalho4
        '
        resources.ApplyResources(Me.CboINPTrabalho4, "CboINPTrabalho4")
        Me.CboINPTrabalho4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPTrabalho4.FormattingEnabled = True
        Me.CboINPTrabalho4.Items.AddRange(New Object() {resources.GetString("CboINPTrabalho4.Items"), resources.GetString("CboINPTrabalho4.Items1")})
        Me.CboINPTrabalho4.Name = "CboINPTrabalho4"
        '
        'CboINPTrabalho3
        '
        resources.ApplyResources(Me.CboINPTrabalho3, "CboINPTrabalho3")
        Me.CboINPTrabalho3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPTrabalho3.FormattingEnabled = True
        Me.CboINPTrabalho3.Items.AddRange(New Object() {resources.GetString("CboINPTrabalho3.Items"), resources.GetString("CboINPTrabalho3.Items1")})
        Me.CboINPTrabalho3.Name = "CboINPTrabalho3"
        '
        'CboINPTrabalho2
        '
        resources.ApplyResources(Me.CboINPTrabalho2, "CboINPTrabalho2")
        Me.CboINPTrabalho2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPTrabalho2.FormattingEnabled = True
        Me.CboINPTrabalho2.Items.AddRange(New Object() {resources.GetString("CboINPTrabalho2.Items"), resources.GetString("CboINPTrabalho2.Items1")})
        Me.CboINPTrabalho2.Name = "CboINPTrabalho2"
        '
        'CboINPTrabalho1
        '
        resources.ApplyResources(Me.CboINPTrabalho1, "CboINPTrabalho1")
        Me.CboINPTrabalho1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboINPTrabalho1.FormattingEnabled = True
        Me.CboINPTrabalho1.Items.AddRange(New Object() {resources.GetString("CboINPTrabalho1.Items"), resources.GetString("CboINPTrabalho1.Items1")})
        Me.CboINPTrabalho1.Name = "CboINPTrabalho1"
        '
        'Label168
        '
        resources.ApplyResources(Me.Label168, "Label168")
        Me.Label168.Name = "Label168"
        '
        'BtnINPGetTrabalho4
        '
        resources.ApplyResources(Me.BtnINPGetTrabalho4, "BtnINPGetTrabalho4")
        Me.BtnINPGetTrabalho4.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetTrabalho4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetTrabalho4.Appearance.Image = CType(resources.GetObject("BtnINPGetTrabalho4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetTrabalho4.Appearance.Options.UseFont = True
        Me.BtnINPGetTrabalho4.Name = "BtnINPGetTrabalho4"
        '
        'BtnINPSetTrabalho1
        '
        resources.ApplyResources(Me.BtnINPSetTrabalho1, "BtnINPSetTrabalho1")
        Me.BtnINPSetTrabalho1.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetTrabalho1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetTrabalho1.Appearance.Image = CType(resources.GetObject("BtnINPSetTrabalho1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetTrabalho1.Appearance.Options.UseFont = True
        Me.BtnINPSetTrabalho1.Name = "BtnINPSetTrabalho1"
        '
        'BtnINPGetTrabalho1
        '
        resources.ApplyResources(Me.BtnINPGetTrabalho1, "BtnINPGetTrabalho1")
        Me.BtnINPGetTrabalho1.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetTrabalho1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetTrabalho1.Appearance.Image = CType(resources.GetObject("BtnINPGetTrabalho1.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetTrabalho1.Appearance.Options.UseFont = True
        Me.BtnINPGetTrabalho1.Name = "BtnINPGetTrabalho1"
        '
        'BtnINPSetTrabalho4
        '
        resources.ApplyResources(Me.BtnINPSetTrabalho4, "BtnINPSetTrabalho4")
        Me.BtnINPSetTrabalho4.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetTrabalho4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetTrabalho4.Appearance.Image = CType(resources.GetObject("BtnINPSetTrabalho4.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetTrabalho4.Appearance.Options.UseFont = True
        Me.BtnINPSetTrabalho4.Name = "BtnINPSetTrabalho4"
        '
        'BtnINPGetTrabalho3
        '
        resources.ApplyResources(Me.BtnINPGetTrabalho3, "BtnINPGetTrabalho3")
        Me.BtnINPGetTrabalho3.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetTrabalho3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetTrabalho3.Appearance.Image = CType(resources.GetObject("BtnINPGetTrabalho3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetTrabalho3.Appearance.Options.UseFont = True
        Me.BtnINPGetTrabalho3.Name = "BtnINPGetTrabalho3"
        '
        'BtnINPSetTrabalho3
        '
        resources.ApplyResources(Me.BtnINPSetTrabalho3, "BtnINPSetTrabalho3")
        Me.BtnINPSetTrabalho3.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetTrabalho3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetTrabalho3.Appearance.Image = CType(resources.GetObject("BtnINPSetTrabalho3.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetTrabalho3.Appearance.Options.UseFont = True
        Me.BtnINPSetTrabalho3.Name = "BtnINPSetTrabalho3"
        '
        'BtnINPGetTrabalho2
        '
        resources.ApplyResources(Me.BtnINPGetTrabalho2, "BtnINPGetTrabalho2")
        Me.BtnINPGetTrabalho2.Appearance.GradientMode = CType(resources.GetObject("BtnINPGetTrabalho2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPGetTrabalho2.Appearance.Image = CType(resources.GetObject("BtnINPGetTrabalho2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPGetTrabalho2.Appearance.Options.UseFont = True
        Me.BtnINPGetTrabalho2.Name = "BtnINPGetTrabalho2"
        '
        'BtnINPSetTrabalho2
        '
        resources.ApplyResources(Me.BtnINPSetTrabalho2, "BtnINPSetTrabalho2")
        Me.BtnINPSetTrabalho2.Appearance.GradientMode = CType(resources.GetObject("BtnINPSetTrabalho2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnINPSetTrabalho2.Appearance.Image = CType(resources.GetObject("BtnINPSetTrabalho2.Appearance.Image"), System.Drawing.Image)
        Me.BtnINPSetTrabalho2.Appearance.Options.UseFont = True
        Me.BtnINPSetTrabalho2.Name = "BtnINPSetTrabalho2"
        '
        'Label169
        '
        resources.ApplyResources(Me.Label169, "Label169")
        Me.Label169.Name = "Label169"
        '
        'Label170
        '
        resources.ApplyResources(Me.Label170, "Label170")
        Me.Label170.Name = "Label170"
        '
        'Label171
        '
        resources.ApplyResources(Me.Label171, "Label171")
        Me.Label171.Name = "Label171"
        '
        'CustomPanel59
        '
        resources.ApplyResources(Me.CustomPanel59, "CustomPanel59")
        Me.CustomPanel59.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel59.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel59.Controls.Add(Me.Label167)
        Me.CustomPanel59.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel59.Name = "CustomPanel59"
        '
        'Label167
        '
        resources.ApplyResources(Me.Label167, "Label167")
        Me.Label167.ForeColor = System.Drawing.Color.Black
        Me.Label167.Name = "Label167"
        '
        'TP_GSM_Retorno
        '
        resources.ApplyResources(Me.TP_GSM_Retorno, "TP_GSM_Retorno")
        Me.TP_GSM_Retorno.Controls.Add(Me.Label152)
        Me.TP_GSM_Retorno.Controls.Add(Me.NudGSMRetorno)
        Me.TP_GSM_Retorno.Controls.Add(Me.CustomPanel61)
        Me.TP_GSM_Retorno.Controls.Add(Me.BtnGSMGetRetorno)
        Me.TP_GSM_Retorno.Controls.Add(Me.BtnGSMSetRetorno)
        Me.TP_GSM_Retorno.Controls.Add(Me.Label177)
        Me.TP_GSM_Retorno.Name = "TP_GSM_Retorno"
        '
        'Label152
        '
        resources.ApplyResources(Me.Label152, "Label152")
        Me.Label152.Name = "Label152"
        '
        'NudGSMRetorno
        '
        resources.ApplyResources(Me.NudGSMRetorno, "NudGSMRetorno")
        Me.NudGSMRetorno.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.NudGSMRetorno.Name = "NudGSMRetorno"
        '
        'CustomPanel61
        '
        resources.ApplyResources(Me.CustomPanel61, "CustomPanel61")
        Me.CustomPanel61.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel61.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel61.Controls.Add(Me.Label153)
        Me.CustomPanel61.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel61.Name = "CustomPanel61"
        '
        'Label153
        '
        resources.ApplyResources(Me.Label153, "Label153")
        Me.Label153.ForeColor = System.Drawing.Color.Black
        Me.Label153.Name = "Label153"
        '
        'BtnGSMGetRetorno
        '
        resources.ApplyResources(Me.BtnGSMGetRetorno, "BtnGSMGetRetorno")
        Me.BtnGSMGetRetorno.Name = "BtnGSMGetRetorno"
        '
        'BtnGSMSetRetorno
        '
        resources.ApplyResources(Me.BtnGSMSetRetorno, "BtnGSMSetRetorno")
        Me.BtnGSMSetRetorno.Name = "BtnGSMSetRetorno"
        '
        'Label177
        '
        resources.ApplyResources(Me.Label177, "Label177")
        Me.Label177.Name = "Label177"
        '
        'TP_GSM_SIM
        '
        resources.ApplyResources(Me.TP_GSM_SIM, "TP_GSM_SIM")
        Me.TP_GSM_SIM.Controls.Add(Me.CustomPanel62)
        Me.TP_GSM_SIM.Controls.Add(Me.BtnGsmGetSIM)
        Me.TP_GSM_SIM.Controls.Add(Me.LblGsmSIM)
        Me.TP_GSM_SIM.Controls.Add(Me.Label180)
        Me.TP_GSM_SIM.Name = "TP_GSM_SIM"
        '
        'CustomPanel62
        '
        resources.ApplyResources(Me.CustomPanel62, "CustomPanel62")
        Me.CustomPanel62.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel62.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel62.Controls.Add(Me.Label178)
        Me.CustomPanel62.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel62.Name = "CustomPanel62"
        '
        'Label178
        '
        resources.ApplyResources(Me.Label178, "Label178")
        Me.Label178.ForeColor = System.Drawing.Color.Black
        Me.Label178.Name = "Label178"
        '
        'BtnGsmGetSIM
        '
        resources.ApplyResources(Me.BtnGsmGetSIM, "BtnGsmGetSIM")
        Me.BtnGsmGetSIM.Name = "BtnGsmGetSIM"
        '
        'LblGsmSIM
        '
        resources.ApplyResources(Me.LblGsmSIM, "LblGsmSIM")
        Me.LblGsmSIM.Name = "LblGsmSIM"
        '
        'Label180
        '
        resources.ApplyResources(Me.Label180, "Label180")
        Me.Label180.Name = "Label180"
        '
        'TP_GPRS_Servidor2
        '
        resources.ApplyResources(Me.TP_GPRS_Servidor2, "TP_GPRS_Servidor2")
        Me.TP_GPRS_Servidor2.Controls.Add(Me.Label199)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.ChkGprsHabilitarDNS2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.TxtGprsIPServidor2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.Label200)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.TxtGprsNomeDNS2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.CustomPanel68)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.BtnGprsGetServidor2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.BtnGprsSetServidor2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.NudGprsPortaServidor2)
        Me.TP_GPRS_Servidor2.Controls.Add(Me.Label202)
        Me.TP_GPRS_Servidor2.Name = "TP_GPRS_Servidor2"
        '
        'Label199
        '
        resources.ApplyResources(Me.Label199, "Label199")
        Me.Label199.Name = "Label199"
        '
        'ChkGprsHabilitarDNS2
        '
        resources.ApplyResources(Me.ChkGprsHabilitarDNS2, "ChkGprsHabilitarDNS2")
        Me.ChkGprsHabilitarDNS2.Name = "ChkGprsHabilitarDNS2"
        Me.ChkGprsHabilitarDNS2.UseVisualStyleBackColor = True
        '
        'TxtGprsIPServidor2
        '
        resources.ApplyResources(Me.TxtGprsIPServidor2, "TxtGprsIPServidor2")
        Me.TxtGprsIPServidor2.Name = "TxtGprsIPServidor2"
        '
        'Label200
        '
        resources.ApplyResources(Me.Label200, "Label200")
        Me.Label200.Name = "Label200"
        '
        'TxtGprsNomeDNS2
        '
        resources.ApplyResources(Me.TxtGprsNomeDNS2, "TxtGprsNomeDNS2")
        Me.TxtGprsNomeDNS2.Name = "TxtGprsNomeDNS2"
        '
        'CustomPanel68
        '
        resources.ApplyResources(Me.CustomPanel68, "CustomPanel68")
        Me.CustomPanel68.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel68.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel68.Controls.Add(Me.Label201)
        Me.CustomPanel68.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel68.Name = "CustomPanel68"
        '
        'Label201
        '
        resources.ApplyResources(Me.Label201, "Label201")
        Me.Label201.ForeColor = System.Drawing.Color.Black
        Me.Label201.Name = "Label201"
        '
        'BtnGprsGetServidor2
        '
        resources.ApplyResources(Me.BtnGprsGetServidor2, "BtnGprsGetServidor2")
        Me.BtnGprsGetServidor2.Appearance.GradientMode = CType(resources.GetObject("BtnGprsGetServidor2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsGetServidor2.Appearance.Image = CType(resources.GetObject("BtnGprsGetServidor2.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsGetServidor2.Appearance.Options.UseFont = True
        Me.BtnGprsGetServidor2.Name = "BtnGprsGetServidor2"
        '
        'BtnGprsSetServidor2
        '
        resources.ApplyResources(Me.BtnGprsSetServidor2, "BtnGprsSetServidor2")
        Me.BtnGprsSetServidor2.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetServidor2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetServidor2.Appearance.Image = CType(resources.GetObject("BtnGprsSetServidor2.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetServidor2.Appearance.Options.UseFont = True
        Me.BtnGprsSetServidor2.Name = "BtnGprsSetServidor2"
        '
        'NudGprsPortaServidor2
        '
        resources.ApplyResources(Me.NudGprsPortaServidor2, "NudGprsPortaServidor2")
        Me.NudGprsPortaServidor2.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudGprsPortaServidor2.Name = "NudGprsPortaServidor2"
        '
        'Label202
        '
        resources.ApplyResources(Me.Label202, "Label202")
        Me.Label202.Name = "Label202"
        '
        'TP_GPRS_Servidor_DNS
        '
        resources.ApplyResources(Me.TP_GPRS_Servidor_DNS, "TP_GPRS_Servidor_DNS")
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.TxtGprsIPDNS2)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.TxtGprsIPDNS1)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.Label203)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.Label204)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.CustomPanel69)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.BtnGprsGetDNS)
        Me.TP_GPRS_Servidor_DNS.Controls.Add(Me.BtnGprsSetDNS)
        Me.TP_GPRS_Servidor_DNS.Name = "TP_GPRS_Servidor_DNS"
        '
        'TxtGprsIPDNS2
        '
        resources.ApplyResources(Me.TxtGprsIPDNS2, "TxtGprsIPDNS2")
        Me.TxtGprsIPDNS2.Name = "TxtGprsIPDNS2"
        '
        'TxtGprsIPDNS1
        '
        resources.ApplyResources(Me.TxtGprsIPDNS1, "TxtGprsIPDNS1")
        Me.TxtGprsIPDNS1.Name = "TxtGprsIPDNS1"
        '
        'Label203
        '
        resources.ApplyResources(Me.Label203, "Label203")
        Me.Label203.Name = "Label203"
        '
        'Label204
        '
        resources.ApplyResources(Me.Label204, "Label204")
        Me.Label204.Name = "Label204"
        '
        'CustomPanel69
        '
        resources.ApplyResources(Me.CustomPanel69, "CustomPanel69")
        Me.CustomPanel69.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel69.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel69.Controls.Add(Me.Label207)
        Me.CustomPanel69.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel69.Name = "CustomPanel69"
        '
        'Label207
        '
        resources.ApplyResources(Me.Label207, "Label207")
        Me.Label207.ForeColor = System.Drawing.Color.Black
        Me.Label207.Name = "Label207"
        '
        'BtnGprsGetDNS
        '
        resources.ApplyResources(Me.BtnGprsGetDNS, "BtnGprsGetDNS")
        Me.BtnGprsGetDNS.Appearance.GradientMode = CType(resources.GetObject("BtnGprsGetDNS.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsGetDNS.Appearance.Image = CType(resources.GetObject("BtnGprsGetDNS.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsGetDNS.Appearance.Options.UseFont = True
        Me.BtnGprsGetDNS.Name = "BtnGprsGetDNS"
        '
        'BtnGprsSetDNS
        '
        resources.ApplyResources(Me.BtnGprsSetDNS, "BtnGprsSetDNS")
        Me.BtnGprsSetDNS.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetDNS.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetDNS.Appearance.Image = CType(resources.GetObject("BtnGprsSetDNS.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetDNS.Appearance.Options.UseFont = True
        Me.BtnGprsSetDNS.Name = "BtnGprsSetDNS"
        '
        'TP_GPRS_Atualizacao
        '
        resources.ApplyResources(Me.TP_GPRS_Atualizacao, "TP_GPRS_Atualizacao")
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.Label198)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.ChkGprsHabilitarDNSAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.TxtGprsIPServidorAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.Label205)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.TxtGprsNomeDNSAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.CustomPanel73)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.BtnGprsGetServidorAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.BtnGprsSetServidorAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.NudGprsPortaServidorAtualizacao)
        Me.TP_GPRS_Atualizacao.Controls.Add(Me.Label208)
        Me.TP_GPRS_Atualizacao.Name = "TP_GPRS_Atualizacao"
        '
        'Label198
        '
        resources.ApplyResources(Me.Label198, "Label198")
        Me.Label198.Name = "Label198"
        '
        'ChkGprsHabilitarDNSAtualizacao
        '
        resources.ApplyResources(Me.ChkGprsHabilitarDNSAtualizacao, "ChkGprsHabilitarDNSAtualizacao")
        Me.ChkGprsHabilitarDNSAtualizacao.Name = "ChkGprsHabilitarDNSAtualizacao"
        Me.ChkGprsHabilitarDNSAtualizacao.UseVisualStyleBackColor = True
        '
        'TxtGprsIPServidorAtualizacao
        '
        resources.ApplyResources(Me.TxtGprsIPServidorAtualizacao, "TxtGprsIPServidorAtualizacao")
        Me.TxtGprsIPServidorAtualizacao.Name = "TxtGprsIPServidorAtualizacao"
        '
        'Label205
        '
        resources.ApplyResources(Me.Label205, "Label205")
        Me.Label205.Name = "Label205"
        '
        'TxtGprsNomeDNSAtualizacao
        '
        resources.ApplyResources(Me.TxtGprsNomeDNSAtualizacao, "TxtGprsNomeDNSAtualizacao")
        Me.TxtGprsNomeDNSAtualizacao.Name = "TxtGprsNomeDNSAtualizacao"
        '
        'CustomPanel73
        '
        resources.ApplyResources(Me.CustomPanel73, "CustomPanel73")
        Me.CustomPanel73.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel73.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel73.Controls.Add(Me.Label206)
        Me.CustomPanel73.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel73.Name = "CustomPanel73"
        '
        'Label206
        '
        resources.ApplyResources(Me.Label206, "Label206")
        Me.Label206.ForeColor = System.Drawing.Color.Black
        Me.Label206.Name = "Label206"
        '
        'BtnGprsGetServidorAtualizacao
        '
        resources.ApplyResources(Me.BtnGprsGetServidorAtualizacao, "BtnGprsGetServidorAtualizacao")
        Me.BtnGprsGetServidorAtualizacao.Appearance.GradientMode = CType(resources.GetObject("BtnGprsGetServidorAtualizacao.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsGetServidorAtualizacao.Appearance.Image = CType(resources.GetObject("BtnGprsGetServidorAtualizacao.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsGetServidorAtualizacao.Appearance.Options.UseFont = True
        Me.BtnGprsGetServidorAtualizacao.Name = "BtnGprsGetServidorAtualizacao"
        '
        'BtnGprsSetServidorAtualizacao
        '
        resources.ApplyResources(Me.BtnGprsSetServidorAtualizacao, "BtnGprsSetServidorAtualizacao")
        Me.BtnGprsSetServidorAtualizacao.Appearance.GradientMode = CType(resources.GetObject("BtnGprsSetServidorAtualizacao.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnGprsSetServidorAtualizacao.Appearance.Image = CType(resources.GetObject("BtnGprsSetServidorAtualizacao.Appearance.Image"), System.Drawing.Image)
        Me.BtnGprsSetServidorAtualizacao.Appearance.Options.UseFont = True
        Me.BtnGprsSetServidorAtualizacao.Name = "BtnGprsSetServidorAtualizacao"
        '
        'NudGprsPortaServidorAtualizacao
        '
        resources.ApplyResources(Me.NudGprsPortaServidorAtualizacao, "NudGprsPortaServidorAtualizacao")
        Me.NudGprsPortaServidorAtualizacao.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudGprsPortaServidorAtualizacao.Name = "NudGprsPortaServidorAtualizacao"
        '
        'Label208
        '
        resources.ApplyResources(Me.Label208, "Label208")
        Me.Label208.Name = "Label208"
        '
        'TP_GPRS_APN
        '
        resources.ApplyResources(Me.TP_GPRS_APN, "TP_GPRS_APN")
        Me.TP_GPRS_APN.Controls.Add(Me.CustomPanel74)
        Me.TP_GPRS_APN.Controls.Add(Me.LblGprsAPN)
        Me.TP_GPRS_APN.Controls.Add(Me.BtnGprsGetAPN)
        Me.TP_GPRS_APN.Controls.Add(Me.Label211)
        Me.TP_GPRS_APN.Name = "TP_GPRS_APN"
        '
        'CustomPanel74
        '
        resources.ApplyResources(Me.CustomPanel74, "CustomPanel74")
        Me.CustomPanel74.BackColor = System.Drawing.Color.SlateGray
    End Sub

End Class
