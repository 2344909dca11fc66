Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'NOTA: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        Me.NavBarGroupSisOp.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSISUnidVeloc), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSISFuso), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemSISCmdEspec)})
        CType(Me.NavBarGroupSisOp, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarGroupSisOp"
        resources.ApplyResources(Me.NavBarItemSISUnidVeloc, "NavBarItemSISUnidVeloc")
        CType(Me.NavBarItemSISUnidVeloc, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemSISUnidVeloc"
        resources.ApplyResources(Me.NavBarItemSISFuso, "NavBarItemSISFuso")
        CType(Me.NavBarItemSISFuso, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemSISFuso"
        resources.ApplyResources(Me.NavBarItemSISCmdEspec, "NavBarItemSISCmdEspec")
        CType(Me.NavBarItemSISCmdEspec, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemSISCmdEspec"
        resources.ApplyResources(Me.NavBarGroupTerminal, "NavBarGroupTerminal")
        Me.NavBarGroupTerminal.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemTRMDestino)})
        CType(Me.NavBarGroupTerminal, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarGroupTerminal"
        resources.ApplyResources(Me.NavBarItemTRMDestino, "NavBarItemTRMDestino")
        CType(Me.NavBarItemTRMDestino, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemTRMDestino"
        resources.ApplyResources(Me.NavBarGroupUSB, "NavBarGroupUSB")
        Me.NavBarGroupUSB.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemUSBEspera), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemUSBEventos)})
        CType(Me.NavBarGroupUSB, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarGroupUSB"
        resources.ApplyResources(Me.NavBarItemUSBEspera, "NavBarItemUSBEspera")
        CType(Me.NavBarItemUSBEspera, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemUSBEspera"
        resources.ApplyResources(Me.NavBarItemUSBEventos, "NavBarItemUSBEventos")
        CType(Me.NavBarItemUSBEventos, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemUSBEventos"
        resources.ApplyResources(Me.NavBarGroupVoz, "NavBarGroupVoz")
        Me.NavBarGroupVoz.ItemLinks.AddRange(New DevExpress.XtraNavBar.NavBarItemLink() {New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemVOZOrigem), New DevExpress.XtraNavBar.NavBarItemLink(Me.NavBarItemVOZNumeros)})
        CType(Me.NavBarGroupVoz, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarGroupVoz"
        resources.ApplyResources(Me.NavBarItemVOZOrigem, "NavBarItemVOZOrigem")
        CType(Me.NavBarItemVOZOrigem, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemVOZOrigem"
        resources.ApplyResources(Me.NavBarItemVOZNumeros, "NavBarItemVOZNumeros")
        CType(Me.NavBarItemVOZNumeros, DevExpress.XtraNavBar.ComponentCollectionItem).Name = "NavBarItemVOZNumeros"
        resources.ApplyResources(Me.XtraTabControl1, "XtraTabControl1")
        Me.XtraTabControl1.Name = "XtraTabControl1"
        Me.XtraTabControl1.SelectedTabPage = Me.TP_START
        Me.XtraTabControl1.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TP_START, Me.TP_ID_Modelo, Me.TP_ID_Firmware, Me.TP_ID_Protocolo, Me.TP_ID_Numero, Me.TP_ID_Senha, Me.TP_INP_Estado, Me.TP_INP_Atraso, Me.TP_INP_ModoPanico, Me.TP_INP_PortaPanico, Me.TP_INP_IntervaloPanico, Me.TP_INP_EstadoPanico, Me.TP_SER_Deteccao, Me.TP_SER_Espera, Me.TP_SER_Eventos, Me.TP_SER_Taxa, Me.TP_EN_Modo, Me.TP_EN_Porta, Me.TP_EN_ConfigurarTempos, Me.TP_GSM_PIN, Me.TP_SER_GSM, Me.TP_GSM_CCID, Me.TP_GSM_IMEI, Me.TP_GSM_LBS, Me.TP_GPRS_Conexao, Me.TP_GPRS_Protocolo, Me.TP_GPRS_Sincronismo, Me.TP_GPRS_Servidor1, Me.TP_GPRS_Espera, Me.TP_GPRS_Qualidade, Me.TP_GPRS_TipoConexao, Me.TP_GPRS_Eventos, Me.TP_SMS_Origem, Me.TP_SMS_Numeros, Me.TP_SMS_Espera, Me.TP_TRK_Modo, Me.TP_TRK_Configurar, Me.TP_TRK_Parametros, Me.TP_SER_NMEA, Me.TP_LOG_Modo, Me.TP_LOG_Qtde, Me.TP_LOG_ModoEnvio, Me.TP_LOG_Eventos, Me.TP_REG_Configurar, Me.TP_SIS_UnidVeloc, Me.TP_SIS_Fuso, Me.TP_SIS_CmdEspec, Me.TP_VOZ_Chamadas, Me.TP_VOZ_Numeros, Me.TP_ID_Repositorio, Me.TP_ID_Estado, Me.TP_TRK_Velocidade, Me.TP_LOG_Comandos, Me.TP_GSM_Numero, Me.TP_GSM_Estado, Me.TP_EN_ConfigurarComportamento, Me.TP_TRK_Odometro, Me.TP_INP_Disparo, Me.TP_INP_Pulsos, Me.TP_INP_Trabalho, Me.TP_GSM_Retorno, Me.TP_GSM_SIM, Me.TP_GPRS_Servidor2, Me.TP_GPRS_Servidor_DNS, Me.TP_GPRS_Atualizacao, Me.TP_GPRS_APN, Me.TP_EN_Distancia, Me.TP_EN_Tensao, Me.TP_EN_Alarmes, Me.TP_EN_Movimento, Me.TP_USB_Espera, Me.TP_USB_Eventos, Me.TP_INP_Estado_Analogico, Me.TP_TRM_Destino, Me.TP_REG_Logistica, Me.TP_GPRS_Reenvio, Me.TP_VID_Config})
        Me.XtraTabControl1.TabStop = False
        '
        'TP_START
        '
        resources.ApplyResources(Me.TP_START, "TP_START")
        Me.TP_START.Controls.Add(Me.Label232)
        Me.TP_START.Name = "TP_START"
        '
        'Label232
        '
        resources.ApplyResources(Me.Label232, "Label232")
        Me.Label232.ForeColor = System.Drawing.Color.Silver
        Me.Label232.Name = "Label232"
        '
        'TP_ID_Modelo
        '
        resources.ApplyResources(Me.TP_ID_Modelo, "TP_ID_Modelo")
        Me.TP_ID_Modelo.Controls.Add(Me.CustomPanel18)
        Me.TP_ID_Modelo.Controls.Add(Me.BtnIDModelo)
        Me.TP_ID_Modelo.Controls.Add(Me.LblIDModelo)
        Me.TP_ID_Modelo.Controls.Add(Me.Label3)
        Me.TP_ID_Modelo.Name = "TP_ID_Modelo"
        '
        'CustomPanel18
        '
        resources.ApplyResources(Me.CustomPanel18, "CustomPanel18")
        Me.CustomPanel18.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel18.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel18.Controls.Add(Me.Label95)
        Me.CustomPanel18.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel18.Name = "CustomPanel18"
        '
        'Label95
        '
        resources.ApplyResources(Me.Label95, "Label95")
        Me.Label95.ForeColor = System.Drawing.Color.Black
        Me.Label95.Name = "Label95"
        '
        'BtnIDModelo
        '
        resources.ApplyResources(Me.BtnIDModelo, "BtnIDModelo")
        Me.BtnIDModelo.Name = "BtnIDModelo"
        '
        'LblIDModelo
        '
        resources.ApplyResources(Me.LblIDModelo, "LblIDModelo")
        Me.LblIDModelo.Name = "LblIDModelo"
        '
        'Label3
        '
        resources.ApplyResources(Me.Label3, "Label3")
        Me.Label3.Name = "Label3"
        '
        'TP_ID_Firmware
        '
        resources.ApplyResources(Me.TP_ID_Firmware, "TP_ID_Firmware")
        Me.TP_ID_Firmware.Controls.Add(Me.CustomPanel17)
        Me.TP_ID_Firmware.Controls.Add(Me.BtnIDFirmware)
        Me.TP_ID_Firmware.Controls.Add(Me.LblIDFirmware)
        Me.TP_ID_Firmware.Controls.Add(Me.Label6)
        Me.TP_ID_Firmware.Name = "TP_ID_Firmware"
        '
        'CustomPanel17
        '
        resources.ApplyResources(Me.CustomPanel17, "CustomPanel17")
        Me.CustomPanel17.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel17.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel17.Controls.Add(Me.Label94)
        Me.CustomPanel17.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel17.Name = "CustomPanel17"
        '
        'Label94
        '
        resources.ApplyResources(Me.Label94, "Label94")
        Me.Label94.ForeColor = System.Drawing.Color.Black
        Me.Label94.Name = "Label94"
        '
        'BtnIDFirmware
        '
        resources.ApplyResources(Me.BtnIDFirmware, "BtnIDFirmware")
        Me.BtnIDFirmware.Name = "BtnIDFirmware"
        '
        'LblIDFirmware
        '
        resources.ApplyResources(Me.LblIDFirmware, "LblIDFirmware")
        Me.LblIDFirmware.Name = "LblIDFirmware"
        '
        'Label6
        '
        resources.ApplyResources(Me.Label6, "Label6")
        Me.Label6.Name = "Label6"
        '
        'TP_ID_Protocolo
        '
        resources.ApplyResources(Me.TP_ID_Protocolo, "TP_ID_Protocolo")
        Me.TP_ID_Protocolo.Controls.Add(Me.CustomPanel19)
        Me.TP_ID_Protocolo.Controls.Add(Me.BtnIDProtocolo)
        Me.TP_ID_Protocolo.Controls.Add(Me.LblIDProtocolo)
        Me.TP_ID_Protocolo.Controls.Add(Me.Label8)
        Me.TP_ID_Protocolo.Name = "TP_ID_Protocolo"
        '
        'CustomPanel19
        '
        resources.ApplyResources(Me.CustomPanel19, "CustomPanel19")
        Me.CustomPanel19.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel19.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel19.Controls.Add(Me.Label96)
        Me.CustomPanel19.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel19.Name = "CustomPanel19"
        '
        'Label96
        '
        resources.ApplyResources(Me.Label96, "Label96")
        Me.Label96.ForeColor = System.Drawing.Color.Black
        Me.Label96.Name = "Label96"
        '
        'BtnIDProtocolo
        '
        resources.ApplyResources(Me.BtnIDProtocolo, "BtnIDProtocolo")
        Me.BtnIDProtocolo.Name = "BtnIDProtocolo"
        '
        'LblIDProtocolo
        '
        resources.ApplyResources(Me.LblIDProtocolo, "LblIDProtocolo")
        Me.LblIDProtocolo.Name = "LblIDProtocolo"
        '
        'Label8
        '
        resources.ApplyResources(Me.Label8, "Label8")
        Me.Label8.Name = "Label8"
        '
        'TP_ID_Numero
        '
        resources.ApplyResources(Me.TP_ID_Numero, "TP_ID_Numero")
        Me.TP_ID_Numero.Controls.Add(Me.CustomPanel21)
        Me.TP_ID_Numero.Controls.Add(Me.BtnIDSetNumero)
        Me.TP_ID_Numero.Controls.Add(Me.TxtIDNumero)
        Me.TP_ID_Numero.Controls.Add(Me.BtnIDGetNumero)
        Me.TP_ID_Numero.Controls.Add(Me.Label10)
        Me.TP_ID_Numero.Name = "TP_ID_Numero"
        '
        'CustomPanel21
        '
        resources.ApplyResources(Me.CustomPanel21, "CustomPanel21")
        Me.CustomPanel21.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel21.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel21.Controls.Add(Me.Label98)
        Me.CustomPanel21.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel21.Name = "CustomPanel21"
        '
        'Label98
        '
        resources.ApplyResources(Me.Label98, "Label98")
        Me.Label98.ForeColor = System.Drawing.Color.Black
        Me.Label98.Name = "Label98"
        '
        'BtnIDSetNumero
        '
        resources.ApplyResources(Me.BtnIDSetNumero, "BtnIDSetNumero")
        Me.BtnIDSetNumero.Name = "BtnIDSetNumero"
        '
        'TxtIDNumero
        '
        resources.ApplyResources(Me.TxtIDNumero, "TxtIDNumero")
        Me.TxtIDNumero.Name = "TxtIDNumero"
        Me.TxtIDNumero.Properties.AccessibleDescription = resources.GetString("TxtIDNumero.Properties.AccessibleDescription")
        Me.TxtIDNumero.Properties.AccessibleName = resources.GetString("TxtIDNumero.Properties.AccessibleName")
        Me.TxtIDNumero.Properties.AutoHeight = CType(resources.GetObject("TxtIDNumero.Properties.AutoHeight"), Boolean)
        Me.TxtIDNumero.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtIDNumero.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtIDNumero.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtIDNumero.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtIDNumero.Properties.Mask.EditMask = resources.GetString("TxtIDNumero.Properties.Mask.EditMask")
        Me.TxtIDNumero.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtIDNumero.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtIDNumero.Properties.Mask.MaskType = CType(resources.GetObject("TxtIDNumero.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtIDNumero.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtIDNumero.Properties.Mask.PlaceHolder"), Char)
        Me.TxtIDNumero.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtIDNumero.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtIDNumero.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtIDNumero.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtIDNumero.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtIDNumero.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtIDNumero.Properties.NullValuePrompt = resources.GetString("TxtIDNumero.Properties.NullValuePrompt")
        Me.TxtIDNumero.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtIDNumero.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'BtnIDGetNumero
        '
        resources.ApplyResources(Me.BtnIDGetNumero, "BtnIDGetNumero")
        Me.BtnIDGetNumero.Name = "BtnIDGetNumero"
        '
        'Label10
        '
        resources.ApplyResources(Me.Label10, "Label10")
        Me.Label10.Name = "Label10"
        '
        'TP_ID_Senha
        '
        resources.ApplyResources(Me.TP_ID_Senha, "TP_ID_Senha")
        Me.TP_ID_Senha.Controls.Add(Me.CustomPanel20)
        Me.TP_ID_Senha.Controls.Add(Me.BtnIDSenha)
        Me.TP_ID_Senha.Controls.Add(Me.TxtIDSenha)
        Me.TP_ID_Senha.Controls.Add(Me.Label9)
        Me.TP_ID_Senha.Name = "TP_ID_Senha"
        '
        'CustomPanel20
        '
        resources.ApplyResources(Me.CustomPanel20, "CustomPanel20")
        Me.CustomPanel20.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel20.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel20.Controls.Add(Me.Label97)
        Me.CustomPanel20.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel20.Name = "CustomPanel20"
        '
        'Label97
        '
        resources.ApplyResources(Me.Label97, "Label97")
        Me.Label97.ForeColor = System.Drawing.Color.Black
        Me.Label97.Name = "Label97"
        '
        'BtnIDSenha
        '
        resources.ApplyResources(Me.BtnIDSenha, "BtnIDSenha")
        Me.BtnIDSenha.Name = "BtnIDSenha"
        '
        'TxtIDSenha
        '
        resources.ApplyResources(Me.TxtIDSenha, "TxtIDSenha")
        Me.TxtIDSenha.Name = "TxtIDSenha"
        Me.TxtIDSenha.Properties.AccessibleDescription = resources.GetString("TxtIDSenha.Properties.AccessibleDescription")
        Me.TxtIDSenha.Properties.AccessibleName = resources.GetString("TxtIDSenha.Properties.AccessibleName")
        Me.TxtIDSenha.Properties.AutoHeight = CType(resources.GetObject("TxtIDSenha.Properties.AutoHeight"), Boolean)
        Me.TxtIDSenha.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtIDSenha.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtIDSenha.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtIDSenha.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtIDSenha.Properties.Mask.EditMask = resources.GetString("TxtIDSenha.Properties.Mask.EditMask")
        Me.TxtIDSenha.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtIDSenha.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtIDSenha.Properties.Mask.MaskType = CType(resources.GetObject("TxtIDSenha.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtIDSenha.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtIDSenha.Properties.Mask.PlaceHolder"), Char)
        Me.TxtIDSenha.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtIDSenha.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtIDSenha.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtIDSenha.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtIDSenha.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtIDSenha.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtIDSenha.Properties.NullValuePrompt = resources.GetString("TxtIDSenha.Properties.NullValuePrompt")
        Me.TxtIDSenha.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtIDSenha.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label9
        '
        resources.ApplyResources(Me.Label9, "Label9")
        Me.Label9.Name = "Label9"
        '
        'TP_INP_Estado
        '
        resources.ApplyResources(Me.TP_INP_Estado, "TP_INP_Estado")
        Me.TP_INP_Estado.Controls.Add(Me.BtnINPEstadoTodos)
        Me.TP_INP_Estado.Controls.Add(Me.CustomPanel23)
        Me.TP_INP_Estado.Controls.Add(Me.LblINPEstado4)
        Me.TP_INP_Estado.Controls.Add(Me.LblINPEstado3)
        Me.TP_INP_Estado.Controls.Add(Me.LblINPEstado2)
        Me.TP_INP_Estado.Controls.Add(Me.LblINPEstado1)
        Me.TP_INP_Estado.Controls.Add(Me.BtnINPEstado4)
        Me.TP_INP_Estado.Controls.Add(Me.BtnINPEstado3)
        Me.TP_INP_Estado.Controls.Add(Me.BtnINPEstado2)
        Me.TP_INP_Estado.Controls.Add(Me.Label36)
        Me.TP_INP_Estado.Controls.Add(Me.Label37)
        Me.TP_INP_Estado.Controls.Add(Me.Label38)
        Me.TP_INP_Estado.Controls.Add(Me.BtnINPEstado1)
        Me.TP_INP_Estado.Controls.Add(Me.Label39)
        Me.TP_INP_Estado.Name = "TP_INP_Estado"
        '
        'BtnINPEstadoTodos
        '
        resources.ApplyResources(Me.BtnINPEstadoTodos, "BtnINPEstadoTodos")
        Me.BtnINPEstadoTodos.Name = "BtnINPEstadoTodos"
        '
        'CustomPanel23
        '
        resources.ApplyResources(Me.CustomPanel23, "CustomPanel23")
        Me.CustomPanel23.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel23.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel23.Controls.Add(Me.Label100)
        Me.CustomPanel23.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel23.Name = "CustomPanel23"
        '
        'Label100
        '
        resources.ApplyResources(Me.Label100, "Label100")
        Me.Label100.ForeColor = System.Drawing.Color.Black
        Me.Label100.Name = "Label100"
        '
        'LblINPEstado4
        '
        resources.ApplyResources(Me.LblINPEstado4, "LblINPEstado4")
        Me.LblINPEstado4.Name = "LblINPEstado4"
        '
        'LblINPEstado3
        '
        resources.ApplyResources(Me.LblINPEstado3, "LblINPEstado3")
        Me.LblINPEstado3.Name = "LblINPEstado3"
        '
        'LblINPEstado2
        '
        resources.ApplyResources(Me.LblINPEstado2, "LblINPEstado2")
        Me.LblINPEstado2.Name = "LblINPEstado2"
        '
        'LblINPEstado1
        '
        resources.ApplyResources(Me.LblINPEstado1, "LblINPEstado1")
        Me.LblINPEstado1.Name = "LblINPEstado1"
        '
        'BtnINPEstado4
        '
        resources.ApplyResources(Me.BtnINPEstado4, "BtnINPEstado4")
        Me.BtnINPEstado4.Name = "BtnINPEstado4"
        '
        'BtnINPEstado3
        '
        resources.ApplyResources(Me.BtnINPEstado3, "BtnINPEstado3")
        Me.BtnINPEstado3.Name = "BtnINPEstado3"
        '
        'BtnINPEstado2
        '
        resources.ApplyResources(Me.BtnINPEstado2, "BtnINPEstado2")
        Me.BtnINPEstado2.Name = "BtnINPEstado2"
        '
        'Label36
        '
        resources.ApplyResources(Me.Label36, "Label36")
        Me.Label36.Name = "Label36"
        '
        'Label37
        '
        resources.ApplyResources(Me.Label37, "Label37")
        Me.Label37.Name = "Label37"
        '
        'Label38
        '
        resources.ApplyResources(Me.Label38, "Label38")
        Me.Label38.Name = "Label38"
        '
        'BtnINPEstado1
        '
        resources.ApplyResources(Me.BtnINPEstado1, "BtnINPEstado1")
        Me.BtnINPEstado1.Name = "BtnINPEstado1"
        '
        'Label39
        '
        resources.ApplyResources(Me.Label39, "Label39")
        Me.Label39.Name = "Label39"
        '
        'TP_INP_Atraso
        '
        resources.ApplyResources(Me.TP_INP_Atraso, "TP_INP_Atraso")
        Me.TP_INP_Atraso.Controls.Add(Me.Label40)
        Me.TP_INP_Atraso.Controls.Add(Me.Label7)
        Me.TP_INP_Atraso.Controls.Add(Me.Label5)
        Me.TP_INP_Atraso.Controls.Add(Me.Label4)
        Me.TP_INP_Atraso.Controls.Add(Me.CustomPanel22)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpGetAtraso4)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpSetAtraso4)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpGetAtraso3)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpSetAtraso3)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpGetAtraso2)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpSetAtraso2)
        Me.TP_INP_Atraso.Controls.Add(Me.NudInpAtraso4)
        Me.TP_INP_Atraso.Controls.Add(Me.Label35)
        Me.TP_INP_Atraso.Controls.Add(Me.NudInpAtraso3)
        Me.TP_INP_Atraso.Controls.Add(Me.Label34)
        Me.TP_INP_Atraso.Controls.Add(Me.NudInpAtraso2)
        Me.TP_INP_Atraso.Controls.Add(Me.Label33)
        Me.TP_INP_Atraso.Controls.Add(Me.NudInpAtraso1)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpGetAtraso1)
        Me.TP_INP_Atraso.Controls.Add(Me.BtnInpSetAtraso1)
        Me.TP_INP_Atraso.Controls.Add(Me.Label32)
        Me.TP_INP_Atraso.Name = "TP_INP_Atraso"
        '
        'Label40
        '
        resources.ApplyResources(Me.Label40, "Label40")
        Me.Label40.Name = "Label40"
        '
        'Label7
        '
        resources.ApplyResources(Me.Label7, "Label7")
        Me.Label7.Name = "Label7"
        '
        'Label5
        '
        resources.ApplyResources(Me.Label5, "Label5")
        Me.Label5.Name = "Label5"
        '
        'Label4
        '
        resources.ApplyResources(Me.Label4, "Label4")
        Me.Label4.Name = "Label4"
        '
        'CustomPanel22
        '
        resources.ApplyResources(Me.CustomPanel22, "CustomPanel22")
        Me.CustomPanel22.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel22.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel22.Controls.Add(Me.Label99)
        Me.CustomPanel22.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel22.Name = "CustomPanel22"
        '
        'Label99
        '
        resources.ApplyResources(Me.Label99, "Label99")
        Me.Label99.ForeColor = System.Drawing.Color.Black
        Me.Label99.Name = "Label99"
        '
        'BtnInpGetAtraso4
        '
        resources.ApplyResources(Me.BtnInpGetAtraso4, "BtnInpGetAtraso4")
        Me.BtnInpGetAtraso4.Appearance.GradientMode = CType(resources.GetObject("BtnInpGetAtraso4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpGetAtraso4.Appearance.Image = CType(resources.GetObject("BtnInpGetAtraso4.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpGetAtraso4.Appearance.Options.UseFont = True
        Me.BtnInpGetAtraso4.Name = "BtnInpGetAtraso4"
        '
        'BtnInpSetAtraso4
        '
        resources.ApplyResources(Me.BtnInpSetAtraso4, "BtnInpSetAtraso4")
        Me.BtnInpSetAtraso4.Appearance.GradientMode = CType(resources.GetObject("BtnInpSetAtraso4.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpSetAtraso4.Appearance.Image = CType(resources.GetObject("BtnInpSetAtraso4.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpSetAtraso4.Appearance.Options.UseFont = True
        Me.BtnInpSetAtraso4.Name = "BtnInpSetAtraso4"
        '
        'BtnInpGetAtraso3
        '
        resources.ApplyResources(Me.BtnInpGetAtraso3, "BtnInpGetAtraso3")
        Me.BtnInpGetAtraso3.Appearance.GradientMode = CType(resources.GetObject("BtnInpGetAtraso3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpGetAtraso3.Appearance.Image = CType(resources.GetObject("BtnInpGetAtraso3.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpGetAtraso3.Appearance.Options.UseFont = True
        Me.BtnInpGetAtraso3.Name = "BtnInpGetAtraso3"
        '
        'BtnInpSetAtraso3
        '
        resources.ApplyResources(Me.BtnInpSetAtraso3, "BtnInpSetAtraso3")
        Me.BtnInpSetAtraso3.Appearance.GradientMode = CType(resources.GetObject("BtnInpSetAtraso3.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpSetAtraso3.Appearance.Image = CType(resources.GetObject("BtnInpSetAtraso3.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpSetAtraso3.Appearance.Options.UseFont = True
        Me.BtnInpSetAtraso3.Name = "BtnInpSetAtraso3"
        '
        'BtnInpGetAtraso2
        '
        resources.ApplyResources(Me.BtnInpGetAtraso2, "BtnInpGetAtraso2")
        Me.BtnInpGetAtraso2.Appearance.GradientMode = CType(resources.GetObject("BtnInpGetAtraso2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpGetAtraso2.Appearance.Image = CType(resources.GetObject("BtnInpGetAtraso2.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpGetAtraso2.Appearance.Options.UseFont = True
        Me.BtnInpGetAtraso2.Name = "BtnInpGetAtraso2"
        '
        'BtnInpSetAtraso2
        '
        resources.ApplyResources(Me.BtnInpSetAtraso2, "BtnInpSetAtraso2")
        Me.BtnInpSetAtraso2.Appearance.GradientMode = CType(resources.GetObject("BtnInpSetAtraso2.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpSetAtraso2.Appearance.Image = CType(resources.GetObject("BtnInpSetAtraso2.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpSetAtraso2.Appearance.Options.UseFont = True
        Me.BtnInpSetAtraso2.Name = "BtnInpSetAtraso2"
        '
        'NudInpAtraso4
        '
        resources.ApplyResources(Me.NudInpAtraso4, "NudInpAtraso4")
        Me.NudInpAtraso4.DecimalPlaces = 1
        Me.NudInpAtraso4.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudInpAtraso4.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudInpAtraso4.Name = "NudInpAtraso4"
        '
        'Label35
        '
        resources.ApplyResources(Me.Label35, "Label35")
        Me.Label35.Name = "Label35"
        '
        'NudInpAtraso3
        '
        resources.ApplyResources(Me.NudInpAtraso3, "NudInpAtraso3")
        Me.NudInpAtraso3.DecimalPlaces = 1
        Me.NudInpAtraso3.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudInpAtraso3.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudInpAtraso3.Name = "NudInpAtraso3"
        '
        'Label34
        '
        resources.ApplyResources(Me.Label34, "Label34")
        Me.Label34.Name = "Label34"
        '
        'NudInpAtraso2
        '
        resources.ApplyResources(Me.NudInpAtraso2, "NudInpAtraso2")
        Me.NudInpAtraso2.DecimalPlaces = 1
        Me.NudInpAtraso2.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudInpAtraso2.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudInpAtraso2.Name = "NudInpAtraso2"
        '
        'Label33
        '
        resources.ApplyResources(Me.Label33, "Label33")
        Me.Label33.Name = "Label33"
        '
        'NudInpAtraso1
        '
        resources.ApplyResources(Me.NudInpAtraso1, "NudInpAtraso1")
        Me.NudInpAtraso1.DecimalPlaces = 1
        Me.NudInpAtraso1.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NudInpAtraso1.Maximum = New Decimal(New Integer() {65534, 0, 0, 65536})
        Me.NudInpAtraso1.Name = "NudInpAtraso1"
        '
        'BtnInpGetAtraso1
        '
        resources.ApplyResources(Me.BtnInpGetAtraso1, "BtnInpGetAtraso1")
        Me.BtnInpGetAtraso1.Appearance.GradientMode = CType(resources.GetObject("BtnInpGetAtraso1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpGetAtraso1.Appearance.Image = CType(resources.GetObject("BtnInpGetAtraso1.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpGetAtraso1.Appearance.Options.UseFont = True
        Me.BtnInpGetAtraso1.Name = "BtnInpGetAtraso1"
        '
        'BtnInpSetAtraso1
        '
        resources.ApplyResources(Me.BtnInpSetAtraso1, "BtnInpSetAtraso1")
        Me.BtnInpSetAtraso1.Appearance.GradientMode = CType(resources.GetObject("BtnInpSetAtraso1.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnInpSetAtraso1.Appearance.Image = CType(resources.GetObject("BtnInpSetAtraso1.Appearance.Image"), System.Drawing.Image)
        Me.BtnInpSetAtraso1.Appearance.Options.UseFont = True
        Me.BtnInpSetAtraso1.Name = "BtnInpSetAtraso1"
        '
        'Label32
        '
        resources.ApplyResources(Me.Label32, "Label32")
        Me.Label32.Name = "Label32"
        '
        'TP_INP_ModoPanico
        '
        resources.ApplyResources(Me.TP_INP_ModoPanico, "TP_INP_ModoPanico")
        Me.TP_INP_ModoPanico.Controls.Add(Me.RadInpPanico251)
        Me.TP_INP_ModoPanico.Controls.Add(Me.CustomPanel25)
        Me.TP_INP_ModoPanico.Controls.Add(Me.RadInpPanico250)
        Me.TP_INP_ModoPanico.Controls.Add(Me.RadInpPanico249)
        Me.TP_INP_ModoPanico.Controls.Add(Me.BtnInpGetModoPanico)
        Me.TP_INP_ModoPanico.Controls.Add(Me.BtnInpSetModoPanico)
        Me.TP_INP_ModoPanico.Controls.Add(Me.Label30)
        Me.TP_INP_ModoPanico.Name = "TP_INP_ModoPanico"
        '
        'RadInpPanico251
        '
        resources.ApplyResources(Me.RadInpPanico251, "RadInpPanico251")
        Me.RadInpPanico251.Name = "RadInpPanico251"
        Me.RadInpPanico251.UseVisualStyleBackColor = True
        '
        'CustomPanel25
        '
        resources.ApplyResources(Me.CustomPanel25, "CustomPanel25")
        Me.CustomPanel25.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel25.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel25.Controls.Add(Me.Label102)
        Me.CustomPanel25.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel25.Name = "CustomPanel25"
        '
        'Label102
        '
        resources.ApplyResources(Me.Label102, "Label102")
        Me.Label102.ForeColor = System.Drawing.Color.Black
        Me.Label102.Name = "Label102"
        '
        'RadInpPanico250
        '
        resources.ApplyResources(Me.RadInpPanico250, "RadInpPanico250")
        Me.RadInpPanico250.Name = "RadInpPanico250"
        Me.RadInpPanico250.UseVisualStyleBackColor = True
        '
        'RadInpPanico249
        '
        resources.ApplyResources(Me.RadInpPanico249, "RadInpPanico249")
        Me.RadInpPanico249.Checked = True
        Me.RadInpPanico249.Name = "RadInpPanico249"
        Me.RadInpPanico249.TabStop = True
        Me.RadInpPanico249.UseVisualStyleBackColor = True
        '
        'BtnInpGetModoPanico
        '
        resources.ApplyResources(Me.BtnInpGetModoPanico, "BtnInpGetModoPanico")
        Me.BtnInpGetModoPanico.Name = "BtnInpGetModoPanico"
        '
        'BtnInpSetModoPanico
        '
        resources.ApplyResources(Me.BtnInpSetModoPanico, "BtnInpSetModoPanico")
        Me.BtnInpSetModoPanico.Name = "BtnInpSetModoPanico"
        '
        'Label30
        '
        resources.ApplyResources(Me.Label30, "Label30")
        Me.Label30.Name = "Label30"
        '
        'TP_INP_PortaPanico
        '
        resources.ApplyResources(Me.TP_INP_PortaPanico, "TP_INP_PortaPanico")
        Me.TP_INP_PortaPanico.Controls.Add(Me.CustomPanel26)
        Me.TP_INP_PortaPanico.Controls.Add(Me.NudInpPortaPanico)
        Me.TP_INP_PortaPanico.Controls.Add(Me.BtnInpGetPortaPanico)
        Me.TP_INP_PortaPanico.Controls.Add(Me.BtnInpSetPortaPanico)
        Me.TP_INP_PortaPanico.Controls.Add(Me.Label45)
        Me.TP_INP_PortaPanico.Name = "TP_INP_PortaPanico"
        '
        'CustomPanel26
        '
        resources.ApplyResources(Me.CustomPanel26, "CustomPanel26")
        Me.CustomPanel26.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel26.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel26.Controls.Add(Me.Label103)
        Me.CustomPanel26.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel26.Name = "CustomPanel26"
        '
        'Label103
        '
        resources.ApplyResources(Me.Label103, "Label103")
        Me.Label103.ForeColor = System.Drawing.Color.Black
        Me.Label103.Name = "Label103"
        '
        'NudInpPortaPanico
        '
        resources.ApplyResources(Me.NudInpPortaPanico, "NudInpPortaPanico")
        Me.NudInpPortaPanico.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NudInpPortaPanico.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudInpPortaPanico.Name = "NudInpPortaPanico"
        Me.NudInpPortaPanico.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BtnInpGetPortaPanico
        '
        resources.ApplyResources(Me.BtnInpGetPortaPanico, "BtnInpGetPortaPanico")
        Me.BtnInpGetPortaPanico.Name = "BtnInpGetPortaPanico"
        '
        'BtnInpSetPortaPanico
        '
        resources.ApplyResources(Me.BtnInpSetPortaPanico, "BtnInpSetPortaPanico")
        Me.BtnInpSetPortaPanico.Name = "BtnInpSetPortaPanico"
        '
        'Label45
        '
        resources.ApplyResources(Me.Label45, "Label45")
        Me.Label45.Name = "Label45"
        '
        'TP_INP_IntervaloPanico
        '
        resources.ApplyResources(Me.TP_INP_IntervaloPanico, "TP_INP_IntervaloPanico")
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.Label41)
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.CustomPanel27)
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.NudInpIntervaloPanico)
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.BtnInpGetIntervaloPanico)
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.BtnInpSetIntervaloPanico)
        Me.TP_INP_IntervaloPanico.Controls.Add(Me.Label46)
        Me.TP_INP_IntervaloPanico.Name = "TP_INP_IntervaloPanico"
        '
        'Label41
        '
        resources.ApplyResources(Me.Label41, "Label41")
        Me.Label41.Name = "Label41"
        '
        'CustomPanel27
        '
        resources.ApplyResources(Me.CustomPanel27, "CustomPanel27")
        Me.CustomPanel27.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel27.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel27.Controls.Add(Me.Label104)
        Me.CustomPanel27.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel27.Name = "CustomPanel27"
        '
        'Label104
        '
        resources.ApplyResources(Me.Label104, "Label104")
        Me.Label104.ForeColor = System.Drawing.Color.Black
        Me.Label104.Name = "Label104"
        '
        'NudInpIntervaloPanico
        '
        resources.ApplyResources(Me.NudInpIntervaloPanico, "NudInpIntervaloPanico")
        Me.NudInpIntervaloPanico.Maximum = New Decimal(New Integer() {65534, 0, 0, 0})
        Me.NudInpIntervaloPanico.Minimum = New Decimal(New Integer() {15, 0, 0, 0})
        Me.NudInpIntervaloPanico.Name = "NudInpIntervaloPanico"
        Me.NudInpIntervaloPanico.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'BtnInpGetIntervaloPanico
        '
        resources.ApplyResources(Me.BtnInpGetIntervaloPanico, "BtnInpGetIntervaloPanico")
        Me.BtnInpGetIntervaloPanico.Name = "BtnInpGetIntervaloPanico"
        '
        'BtnInpSetIntervaloPanico
        '
        resources.ApplyResources(Me.BtnInpSetIntervaloPanico, "BtnInpSetIntervaloPanico")
        Me.BtnInpSetIntervaloPanico.Name = "BtnInpSetIntervaloPanico"
        '
        'Label46
        '
        resources.ApplyResources(Me.Label46, "Label46")
        Me.Label46.Name = "Label46"
        '
        'TP_INP_EstadoPanico
        '
        resources.ApplyResources(Me.TP_INP_EstadoPanico, "TP_INP_EstadoPanico")
        Me.TP_INP_EstadoPanico.Controls.Add(Me.CustomPanel24)
        Me.TP_INP_EstadoPanico.Controls.Add(Me.RadInpEstadoPanicoOff)
        Me.TP_INP_EstadoPanico.Controls.Add(Me.RadInpEstadoPanicoOn)
        Me.TP_INP_EstadoPanico.Controls.Add(Me.BtnInpGetEstadoPanico)
        Me.TP_INP_EstadoPanico.Controls.Add(Me.BtnInpSetEstadoPanico)
        Me.TP_INP_EstadoPanico.Controls.Add(Me.Label44)
        Me.TP_INP_EstadoPanico.Name = "TP_INP_EstadoPanico"
        '
        'CustomPanel24
        '
        resources.ApplyResources(Me.CustomPanel24, "CustomPanel24")
        Me.CustomPanel24.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel24.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel24.Controls.Add(Me.Label101)
        Me.CustomPanel24.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel24.Name = "CustomPanel24"
        '
        'Label101
        '
        resources.ApplyResources(Me.Label101, "Label101")
        Me.Label101.ForeColor = System.Drawing.Color.Black
        Me.Label101.Name = "Label101"
        '
        'RadInpEstadoPanicoOff
        '
        resources.ApplyResources(Me.RadInpEstadoPanicoOff, "RadInpEstadoPanicoOff")
        Me.RadInpEstadoPanicoOff.Name = "RadInpEstadoPanicoOff"
        Me.RadInpEstadoPanicoOff.UseVisualStyleBackColor = True
        '
        'RadInpEstadoPanicoOn
        '
        resources.ApplyResources(Me.RadInpEstadoPanicoOn, "RadInpEstadoPanicoOn")
        Me.RadInpEstadoPanicoOn.Checked = True
        Me.RadInpEstadoPanicoOn.Name = "RadInpEstadoPanicoOn"
        Me.RadInpEstadoPanicoOn.TabStop = True
        Me.RadInpEstadoPanicoOn.UseVisualStyleBackColor = True
        '
        'BtnInpGetEstadoPanico
        '
        resources.ApplyResources(Me.BtnInpGetEstadoPanico, "BtnInpGetEstadoPanico")
        Me.BtnInpGetEstadoPanico.Name = "BtnInpGetEstadoPanico"
        '
        'BtnInpSetEstadoPanico
        '
        resources.ApplyResources(Me.BtnInpSetEstadoPanico, "BtnInpSetEstadoPanico")
        Me.BtnInpSetEstadoPanico.Name = "BtnInpSetEstadoPanico"
        '
        'Label44
        '
        resources.ApplyResources(Me.Label44, "Label44")
        Me.Label44.Name = "Label44"
        '
        'TP_SER_Deteccao
        '
        resources.ApplyResources(Me.TP_SER_Deteccao, "TP_SER_Deteccao")
        Me.TP_SER_Deteccao.Controls.Add(Me.CustomPanel33)
        Me.TP_SER_Deteccao.Controls.Add(Me.RadSerModoFluxo)
        Me.TP_SER_Deteccao.Controls.Add(Me.RadSerModoDTR)
        Me.TP_SER_Deteccao.Controls.Add(Me.BtnSerGetDeteccao)
        Me.TP_SER_Deteccao.Controls.Add(Me.BtnSerSetDeteccao)
        Me.TP_SER_Deteccao.Controls.Add(Me.Label31)
        Me.TP_SER_Deteccao.Name = "TP_SER_Deteccao"
        '
        'CustomPanel33
        '
        resources.ApplyResources(Me.CustomPanel33, "CustomPanel33")
        Me.CustomPanel33.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel33.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel33.Controls.Add(Me.Label110)
        Me.CustomPanel33.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel33.Name = "CustomPanel33"
        '
        'Label110
        '
        resources.ApplyResources(Me.Label110, "Label110")
        Me.Label110.ForeColor = System.Drawing.Color.Black
        Me.Label110.Name = "Label110"
        '
        'RadSerModoFluxo
        '
        resources.ApplyResources(Me.RadSerModoFluxo, "RadSerModoFluxo")
        Me.RadSerModoFluxo.Name = "RadSerModoFluxo"
        Me.RadSerModoFluxo.UseVisualStyleBackColor = True
        '
        'RadSerModoDTR
        '
        resources.ApplyResources(Me.RadSerModoDTR, "RadSerModoDTR")
        Me.RadSerModoDTR.Checked = True
        Me.RadSerModoDTR.Name = "RadSerModoDTR"
        Me.RadSerModoDTR.TabStop = True
        Me.RadSerModoDTR.UseVisualStyleBackColor = True
        '
        'BtnSerGetDeteccao
        '
        resources.ApplyResources(Me.BtnSerGetDeteccao, "BtnSerGetDeteccao")
        Me.BtnSerGetDeteccao.Name = "BtnSerGetDeteccao"
        '
        'BtnSerSetDeteccao
        '
        resources.ApplyResources(Me.BtnSerSetDeteccao, "BtnSerSetDeteccao")
        Me.BtnSerSetDeteccao.Name = "BtnSerSetDeteccao"
        '
        'Label31
        '
        resources.ApplyResources(Me.Label31, "Label31")
        Me.Label31.Name = "Label31"
        '
        'TP_SER_Espera
        '
        resources.ApplyResources(Me.TP_SER_Espera, "TP_SER_Espera")
        Me.TP_SER_Espera.Controls.Add(Me.Label42)
        Me.TP_SER_Espera.Controls.Add(Me.CustomPanel34)
        Me.TP_SER_Espera.Controls.Add(Me.BtnSerGetEspera)
        Me.TP_SER_Espera.Controls.Add(Me.BtnSerSetEspera)
        Me.TP_SER_Espera.Controls.Add(Me.NudSerEspera)
        Me.TP_SER_Espera.Controls.Add(Me.Label74)
        Me.TP_SER_Espera.Name = "TP_SER_Espera"
        '
        'Label42
        '
        resources.ApplyResources(Me.Label42, "Label42")
        Me.Label42.Name = "Label42"
        '
        'CustomPanel34
        '
        resources.ApplyResources(Me.CustomPanel34, "CustomPanel34")
        Me.CustomPanel34.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel34.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel34.Controls.Add(Me.Label111)
        Me.CustomPanel34.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel34.Name = "CustomPanel34"
        '
        'Label111
        '
        resources.ApplyResources(Me.Label111, "Label111")
        Me.Label111.ForeColor = System.Drawing.Color.Black
        Me.Label111.Name = "Label111"
        '
        'BtnSerGetEspera
        '
        resources.ApplyResources(Me.BtnSerGetEspera, "BtnSerGetEspera")
        Me.BtnSerGetEspera.Name = "BtnSerGetEspera"
        '
        'BtnSerSetEspera
        '
        resources.ApplyResources(Me.BtnSerSetEspera, "BtnSerSetEspera")
        Me.BtnSerSetEspera.Name = "BtnSerSetEspera"
        '
        'NudSerEspera
        '
        resources.ApplyResources(Me.NudSerEspera, "NudSerEspera")
        Me.NudSerEspera.Maximum = New Decimal(New Integer() {60, 0, 0, 0})
        Me.NudSerEspera.Name = "NudSerEspera"
        '
        'Label74
        '
        resources.ApplyResources(Me.Label74, "Label74")
        Me.Label74.Name = "Label74"
        '
        'TP_SER_Eventos
        '
        resources.ApplyResources(Me.TP_SER_Eventos, "TP_SER_Eventos")
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerVelocidade)
        Me.TP_SER_Eventos.Controls.Add(Me.CustomPanel35)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerEnergia)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerGPRS)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerAtuadores)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerSensores)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerFirmware)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerPanico)
        Me.TP_SER_Eventos.Controls.Add(Me.ChkSerRastreamento)
        Me.TP_SER_Eventos.Controls.Add(Me.BtnSerGetEventos)
        Me.TP_SER_Eventos.Controls.Add(Me.BtnSerSetEventos)
        Me.TP_SER_Eventos.Controls.Add(Me.Label75)
        Me.TP_SER_Eventos.Name = "TP_SER_Eventos"
        '
        'ChkSerVelocidade
        '
        resources.ApplyResources(Me.ChkSerVelocidade, "ChkSerVelocidade")
        Me.ChkSerVelocidade.Name = "ChkSerVelocidade"
        Me.ChkSerVelocidade.UseVisualStyleBackColor = True
        '
        'CustomPanel35
        '
        resources.ApplyResources(Me.CustomPanel35, "CustomPanel35")
        Me.CustomPanel35.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel35.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel35.Controls.Add(Me.Label112)
        Me.CustomPanel35.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel35.Name = "CustomPanel35"
        '
        'Label112
        '
        resources.ApplyResources(Me.Label112, "Label112")
        Me.Label112.ForeColor = System.Drawing.Color.Black
        Me.Label112.Name = "Label112"
        '
        'ChkSerEnergia
        '
        resources.ApplyResources(Me.ChkSerEnergia, "ChkSerEnergia")
        Me.ChkSerEnergia.Name = "ChkSerEnergia"
        Me.ChkSerEnergia.UseVisualStyleBackColor = True
        '
        'ChkSerGPRS
        '
        resources.ApplyResources(Me.ChkSerGPRS, "ChkSerGPRS")
        Me.ChkSerGPRS.Name = "ChkSerGPRS"
        Me.ChkSerGPRS.UseVisualStyleBackColor = True
        '
        'ChkSerAtuadores
        '
        resources.ApplyResources(Me.ChkSerAtuadores, "ChkSerAtuadores")
        Me.ChkSerAtuadores.Name = "ChkSerAtuadores"
        Me.ChkSerAtuadores.UseVisualStyleBackColor = True
        '
        'ChkSerSensores
        '
        resources.ApplyResources(Me.ChkSerSensores, "ChkSerSensores")
        Me.ChkSerSensores.Name = "ChkSerSensores"
        Me.ChkSerSensores.UseVisualStyleBackColor = True
        '
        'ChkSerFirmware
        '
        resources.ApplyResources(Me.ChkSerFirmware, "ChkSerFirmware")
        Me.ChkSerFirmware.Name = "ChkSerFirmware"
        Me.ChkSerFirmware.UseVisualStyleBackColor = True
        '
        'ChkSerPanico
        '
        resources.ApplyResources(Me.ChkSerPanico, "ChkSerPanico")
        Me.ChkSerPanico.Name = "ChkSerPanico"
        Me.ChkSerPanico.UseVisualStyleBackColor = True
        '
        'ChkSerRastreamento
        '
        resources.ApplyResources(Me.ChkSerRastreamento, "ChkSerRastreamento")
        Me.ChkSerRastreamento.Name = "ChkSerRastreamento"
        Me.ChkSerRastreamento.UseVisualStyleBackColor = True
        '
        'BtnSerGetEventos
        '
        resources.ApplyResources(Me.BtnSerGetEventos, "BtnSerGetEventos")
        Me.BtnSerGetEventos.Name = "BtnSerGetEventos"
        '
        'BtnSerSetEventos
        '
        resources.ApplyResources(Me.BtnSerSetEventos, "BtnSerSetEventos")
        Me.BtnSerSetEventos.Name = "BtnSerSetEventos"
        '
        'Label75
        '
        resources.ApplyResources(Me.Label75, "Label75")
        Me.Label75.Name = "Label75"
        '
        'TP_SER_Taxa
        '
        resources.ApplyResources(Me.TP_SER_Taxa, "TP_SER_Taxa")
        Me.TP_SER_Taxa.Controls.Add(Me.CustomPanel36)
        Me.TP_SER_Taxa.Controls.Add(Me.CboSerTaxa)
        Me.TP_SER_Taxa.Controls.Add(Me.BtnSerGetTaxa)
        Me.TP_SER_Taxa.Controls.Add(Me.BtnSerSetTaxa)
        Me.TP_SER_Taxa.Controls.Add(Me.Label76)
        Me.TP_SER_Taxa.Name = "TP_SER_Taxa"
        '
        'CustomPanel36
        '
        resources.ApplyResources(Me.CustomPanel36, "CustomPanel36")
        Me.CustomPanel36.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel36.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel36.Controls.Add(Me.Label113)
        Me.CustomPanel36.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel36.Name = "CustomPanel36"
        '
        'Label113
        '
        resources.ApplyResources(Me.Label113, "Label113")
        Me.Label113.ForeColor = System.Drawing.Color.Black
        Me.Label113.Name = "Label113"
        '
        'CboSerTaxa
        '
        resources.ApplyResources(Me.CboSerTaxa, "CboSerTaxa")
        Me.CboSerTaxa.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSerTaxa.FormattingEnabled = True
        Me.CboSerTaxa.Items.AddRange(New Object() {resources.GetString("CboSerTaxa.Items"), resources.GetString("CboSerTaxa.Items1"), resources.GetString("CboSerTaxa.Items2"), resources.GetString("CboSerTaxa.Items3"), resources.GetString("CboSerTaxa.Items4"), resources.GetString("CboSerTaxa.Items5"), resources.GetString("CboSerTaxa.Items6"), resources.GetString("CboSerTaxa.Items7")})
        Me.CboSerTaxa.Name = "CboSerTaxa"
        '
        'BtnSerGetTaxa
        '
        resources.ApplyResources(Me.BtnSerGetTaxa, "BtnSerGetTaxa")
        Me.BtnSerGetTaxa.Name = "BtnSerGetTaxa"
        '
        'BtnSerSetTaxa
        '
        resources.ApplyResources(Me.BtnSerSetTaxa, "BtnSerSetTaxa")
        Me.BtnSerSetTaxa.Name = "BtnSerSetTaxa"
        '
        'Label76
        '
        resources.ApplyResources(Me.Label76, "Label76")
        Me.Label76.Name = "Label76"
        '
        'TP_EN_Modo
        '
        resources.ApplyResources(Me.TP_EN_Modo, "TP_EN_Modo")
        Me.TP_EN_Modo.Controls.Add(Me.RadEnModoDesabilitado)
        Me.TP_EN_Modo.Controls.Add(Me.CustomPanel2)
        Me.TP_EN_Modo.Controls.Add(Me.RadEnModoDistancia)
        Me.TP_EN_Modo.Controls.Add(Me.RadEnModoIgnicao)
        Me.TP_EN_Modo.Controls.Add(Me.BtnEnGetModo)
        Me.TP_EN_Modo.Controls.Add(Me.BtnEnSetModo)
        Me.TP_EN_Modo.Controls.Add(Me.Label47)
        Me.TP_EN_Modo.Name = "TP_EN_Modo"
        '
        'RadEnModoDesabilitado
        '
        resources.ApplyResources(Me.RadEnModoDesabilitado, "RadEnModoDesabilitado")
        Me.RadEnModoDesabilitado.Name = "RadEnModoDesabilitado"
        Me.RadEnModoDesabilitado.UseVisualStyleBackColor = True
        '
        'CustomPanel2
        '
        resources.ApplyResources(Me.CustomPanel2, "CustomPanel2")
        Me.CustomPanel2.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel2.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel2.Controls.Add(Me.Label82)
        Me.CustomPanel2.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel2.Name = "CustomPanel2"
        '
        'Label82
        '
        resources.ApplyResources(Me.Label82, "Label82")
        Me.Label82.ForeColor = System.Drawing.Color.Black
        Me.Label82.Name = "Label82"
        '
        'RadEnModoDistancia
        '
        resources.ApplyResources(Me.RadEnModoDistancia, "RadEnModoDistancia")
        Me.RadEnModoDistancia.Name = "RadEnModoDistancia"
        Me.RadEnModoDistancia.UseVisualStyleBackColor = True
        '
        'RadEnModoIgnicao
        '
        resources.ApplyResources(Me.RadEnModoIgnicao, "RadEnModoIgnicao")
        Me.RadEnModoIgnicao.Checked = True
        Me.RadEnModoIgnicao.Name = "RadEnModoIgnicao"
        Me.RadEnModoIgnicao.TabStop = True
        Me.RadEnModoIgnicao.UseVisualStyleBackColor = True
        '
        'BtnEnGetModo
        '
        resources.ApplyResources(Me.BtnEnGetModo, "BtnEnGetModo")
        Me.BtnEnGetModo.Name = "BtnEnGetModo"
        '
        'BtnEnSetModo
        '
        resources.ApplyResources(Me.BtnEnSetModo, "BtnEnSetModo")
        Me.BtnEnSetModo.Name = "BtnEnSetModo"
        '
        'Label47
        '
        resources.ApplyResources(Me.Label47, "Label47")
        Me.Label47.Name = "Label47"
        '
        'TP_EN_Porta
        '
        resources.ApplyResources(Me.TP_EN_Porta, "TP_EN_Porta")
        Me.TP_EN_Porta.Controls.Add(Me.CustomPanel3)
        Me.TP_EN_Porta.Controls.Add(Me.BtnEnGetPorta)
        Me.TP_EN_Porta.Controls.Add(Me.BtnEnSetPorta)
        Me.TP_EN_Porta.Controls.Add(Me.NudEnPorta)
        Me.TP_EN_Porta.Controls.Add(Me.Label48)
        Me.TP_EN_Porta.Name = "TP_EN_Porta"
        '
        'CustomPanel3
        '
        resources.ApplyResources(Me.CustomPanel3, "CustomPanel3")
        Me.CustomPanel3.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel3.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel3.Controls.Add(Me.Label83)
        Me.CustomPanel3.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel3.Name = "CustomPanel3"
        '
        'Label83
        '
        resources.ApplyResources(Me.Label83, "Label83")
        Me.Label83.ForeColor = System.Drawing.Color.Black
        Me.Label83.Name = "Label83"
        '
        'BtnEnGetPorta
        '
        resources.ApplyResources(Me.BtnEnGetPorta, "BtnEnGetPorta")
        Me.BtnEnGetPorta.Name = "BtnEnGetPorta"
        '
        'BtnEnSetPorta
        '
        resources.ApplyResources(Me.BtnEnSetPorta, "BtnEnSetPorta")
        Me.BtnEnSetPorta.Name = "BtnEnSetPorta"
        '
        'NudEnPorta
        '
        resources.ApplyResources(Me.NudEnPorta, "NudEnPorta")
        Me.NudEnPorta.Maximum = New Decimal(New Integer() {4, 0, 0, 0})
        Me.NudEnPorta.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NudEnPorta.Name = "NudEnPorta"
        Me.NudEnPorta.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label48
        '
        resources.ApplyResources(Me.Label48, "Label48")
        Me.Label48.Name = "Label48"
    End Sub

End Class
