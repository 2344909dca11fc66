Partial Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    'OBSERVAÇÃO: o procedimento a seguir é exigido pelo Windows Form Designer
    'Pode ser modificado usando o Windows Form Designer.  
    'Não o modifique usando o editor de códigos.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmUnidadesConfigTK))
        '
        'RadTrkCompressaoHabilitada
        '
        Me.RadTrkCompressaoHabilitada.Name = "RadTrkCompressaoHabilitada"
        Me.RadTrkCompressaoHabilitada.TabStop = True
        Me.RadTrkCompressaoHabilitada.UseVisualStyleBackColor = True
        '
        'Label17
        '
        resources.ApplyResources(Me.Label17, "Label17")
        Me.Label17.Name = "Label17"
        '
        'BtnTrkGetTodos
        '
        resources.ApplyResources(Me.BtnTrkGetTodos, "BtnTrkGetTodos")
        Me.BtnTrkGetTodos.Appearance.GradientMode = CType(resources.GetObject("BtnTrkGetTodos.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkGetTodos.Appearance.Image = CType(resources.GetObject("BtnTrkGetTodos.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkGetTodos.Appearance.Options.UseFont = True
        Me.BtnTrkGetTodos.Name = "BtnTrkGetTodos"
        '
        'BtnTrkSetTodos
        '
        resources.ApplyResources(Me.BtnTrkSetTodos, "BtnTrkSetTodos")
        Me.BtnTrkSetTodos.Appearance.GradientMode = CType(resources.GetObject("BtnTrkSetTodos.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnTrkSetTodos.Appearance.Image = CType(resources.GetObject("BtnTrkSetTodos.Appearance.Image"), System.Drawing.Image)
        Me.BtnTrkSetTodos.Appearance.Options.UseFont = True
        Me.BtnTrkSetTodos.Name = "BtnTrkSetTodos"
        '
        'Label16
        '
        resources.ApplyResources(Me.Label16, "Label16")
        Me.Label16.Name = "Label16"
        '
        'TP_TRK_Parametros
        '
        resources.ApplyResources(Me.TP_TRK_Parametros, "TP_TRK_Parametros")
        Me.TP_TRK_Parametros.Controls.Add(Me.CustomPanel47)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkDataHora)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkLatitudeLongitude)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkVelocidadeDirecao)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkAltitude)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkSatelites)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkIO)
        Me.TP_TRK_Parametros.Controls.Add(Me.ChkTrkGpsGsm)
        Me.TP_TRK_Parametros.Controls.Add(Me.BtnTrkGetParametros)
        Me.TP_TRK_Parametros.Controls.Add(Me.BtnTrkSetParametros)
        Me.TP_TRK_Parametros.Controls.Add(Me.Label21)
        Me.TP_TRK_Parametros.Name = "TP_TRK_Parametros"
        '
        'CustomPanel47
        '
        resources.ApplyResources(Me.CustomPanel47, "CustomPanel47")
        Me.CustomPanel47.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel47.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel47.Controls.Add(Me.Label124)
        Me.CustomPanel47.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel47.Name = "CustomPanel47"
        '
        'Label124
        '
        resources.ApplyResources(Me.Label124, "Label124")
        Me.Label124.ForeColor = System.Drawing.Color.Black
        Me.Label124.Name = "Label124"
        '
        'ChkTrkDataHora
        '
        resources.ApplyResources(Me.ChkTrkDataHora, "ChkTrkDataHora")
        Me.ChkTrkDataHora.Name = "ChkTrkDataHora"
        Me.ChkTrkDataHora.UseVisualStyleBackColor = True
        '
        'ChkTrkLatitudeLongitude
        '
        resources.ApplyResources(Me.ChkTrkLatitudeLongitude, "ChkTrkLatitudeLongitude")
        Me.ChkTrkLatitudeLongitude.Name = "ChkTrkLatitudeLongitude"
        Me.ChkTrkLatitudeLongitude.UseVisualStyleBackColor = True
        '
        'ChkTrkVelocidadeDirecao
        '
        resources.ApplyResources(Me.ChkTrkVelocidadeDirecao, "ChkTrkVelocidadeDirecao")
        Me.ChkTrkVelocidadeDirecao.Name = "ChkTrkVelocidadeDirecao"
        Me.ChkTrkVelocidadeDirecao.UseVisualStyleBackColor = True
        '
        'ChkTrkAltitude
        '
        resources.ApplyResources(Me.ChkTrkAltitude, "ChkTrkAltitude")
        Me.ChkTrkAltitude.Name = "ChkTrkAltitude"
        Me.ChkTrkAltitude.UseVisualStyleBackColor = True
        '
        'ChkTrkSatelites
        '
        resources.ApplyResources(Me.ChkTrkSatelites, "ChkTrkSatelites")
        Me.ChkTrkSatelites.Name = "ChkTrkSatelites"
        Me.ChkTrkSatelites.UseVisualStyleBackColor = True
        '
        'ChkTrkIO
        '
        resources.ApplyResources(Me.ChkTrkIO, "ChkTrkIO")
        Me.ChkTrkIO.Name = "ChkTrkIO"
        Me.ChkTrkIO.UseVisualStyleBackColor = True
        '
        'ChkTrkGpsGsm
        '
        resources.ApplyResources(Me.ChkTrkGpsGsm, "ChkTrkGpsGsm")
        Me.ChkTrkGpsGsm.Name = "ChkTrkGpsGsm"
        Me.ChkTrkGpsGsm.UseVisualStyleBackColor = True
        '
        'BtnTrkGetParametros
        '
        resources.ApplyResources(Me.BtnTrkGetParametros, "BtnTrkGetParametros")
        Me.BtnTrkGetParametros.Name = "BtnTrkGetParametros"
        '
        'BtnTrkSetParametros
        '
        resources.ApplyResources(Me.BtnTrkSetParametros, "BtnTrkSetParametros")
        Me.BtnTrkSetParametros.Name = "BtnTrkSetParametros"
        '
        'Label21
        '
        resources.ApplyResources(Me.Label21, "Label21")
        Me.Label21.Name = "Label21"
        '
        'TP_SER_NMEA
        '
        resources.ApplyResources(Me.TP_SER_NMEA, "TP_SER_NMEA")
        Me.TP_SER_NMEA.Controls.Add(Me.CustomPanel45)
        Me.TP_SER_NMEA.Controls.Add(Me.RadSerNMEAOff)
        Me.TP_SER_NMEA.Controls.Add(Me.RadSerNMEAOn)
        Me.TP_SER_NMEA.Controls.Add(Me.BtnSerGetNMEA)
        Me.TP_SER_NMEA.Controls.Add(Me.BtnSerSetNMEA)
        Me.TP_SER_NMEA.Controls.Add(Me.Label11)
        Me.TP_SER_NMEA.Name = "TP_SER_NMEA"
        '
        'CustomPanel45
        '
        resources.ApplyResources(Me.CustomPanel45, "CustomPanel45")
        Me.CustomPanel45.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel45.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel45.Controls.Add(Me.Label122)
        Me.CustomPanel45.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel45.Name = "CustomPanel45"
        '
        'Label122
        '
        resources.ApplyResources(Me.Label122, "Label122")
        Me.Label122.ForeColor = System.Drawing.Color.Black
        Me.Label122.Name = "Label122"
        '
        'RadSerNMEAOff
        '
        resources.ApplyResources(Me.RadSerNMEAOff, "RadSerNMEAOff")
        Me.RadSerNMEAOff.Name = "RadSerNMEAOff"
        Me.RadSerNMEAOff.UseVisualStyleBackColor = True
        '
        'RadSerNMEAOn
        '
        resources.ApplyResources(Me.RadSerNMEAOn, "RadSerNMEAOn")
        Me.RadSerNMEAOn.Checked = True
        Me.RadSerNMEAOn.Name = "RadSerNMEAOn"
        Me.RadSerNMEAOn.TabStop = True
        Me.RadSerNMEAOn.UseVisualStyleBackColor = True
        '
        'BtnSerGetNMEA
        '
        resources.ApplyResources(Me.BtnSerGetNMEA, "BtnSerGetNMEA")
        Me.BtnSerGetNMEA.Name = "BtnSerGetNMEA"
        '
        'BtnSerSetNMEA
        '
        resources.ApplyResources(Me.BtnSerSetNMEA, "BtnSerSetNMEA")
        Me.BtnSerSetNMEA.Name = "BtnSerSetNMEA"
        '
        'Label11
        '
        resources.ApplyResources(Me.Label11, "Label11")
        Me.Label11.Name = "Label11"
        '
        'TP_LOG_Modo
        '
        resources.ApplyResources(Me.TP_LOG_Modo, "TP_LOG_Modo")
        Me.TP_LOG_Modo.Controls.Add(Me.RadLogModoSempre)
        Me.TP_LOG_Modo.Controls.Add(Me.CustomPanel29)
        Me.TP_LOG_Modo.Controls.Add(Me.RadLogModoSemGprs)
        Me.TP_LOG_Modo.Controls.Add(Me.RadLogModoDesativado)
        Me.TP_LOG_Modo.Controls.Add(Me.BtnLogGetModo)
        Me.TP_LOG_Modo.Controls.Add(Me.BtnLogSetModo)
        Me.TP_LOG_Modo.Controls.Add(Me.Label22)
        Me.TP_LOG_Modo.Name = "TP_LOG_Modo"
        '
        'RadLogModoSempre
        '
        resources.ApplyResources(Me.RadLogModoSempre, "RadLogModoSempre")
        Me.RadLogModoSempre.Name = "RadLogModoSempre"
        Me.RadLogModoSempre.UseVisualStyleBackColor = True
        '
        'CustomPanel29
        '
        resources.ApplyResources(Me.CustomPanel29, "CustomPanel29")
        Me.CustomPanel29.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel29.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel29.Controls.Add(Me.Label106)
        Me.CustomPanel29.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel29.Name = "CustomPanel29"
        '
        'Label106
        '
        resources.ApplyResources(Me.Label106, "Label106")
        Me.Label106.ForeColor = System.Drawing.Color.Black
        Me.Label106.Name = "Label106"
        '
        'RadLogModoSemGprs
        '
        resources.ApplyResources(Me.RadLogModoSemGprs, "RadLogModoSemGprs")
        Me.RadLogModoSemGprs.Name = "RadLogModoSemGprs"
        Me.RadLogModoSemGprs.UseVisualStyleBackColor = True
        '
        'RadLogModoDesativado
        '
        resources.ApplyResources(Me.RadLogModoDesativado, "RadLogModoDesativado")
        Me.RadLogModoDesativado.Checked = True
        Me.RadLogModoDesativado.Name = "RadLogModoDesativado"
        Me.RadLogModoDesativado.TabStop = True
        Me.RadLogModoDesativado.UseVisualStyleBackColor = True
        '
        'BtnLogGetModo
        '
        resources.ApplyResources(Me.BtnLogGetModo, "BtnLogGetModo")
        Me.BtnLogGetModo.Name = "BtnLogGetModo"
        '
        'BtnLogSetModo
        '
        resources.ApplyResources(Me.BtnLogSetModo, "BtnLogSetModo")
        Me.BtnLogSetModo.Name = "BtnLogSetModo"
        '
        'Label22
        '
        resources.ApplyResources(Me.Label22, "Label22")
        Me.Label22.Name = "Label22"
        '
        'TP_LOG_Qtde
        '
        resources.ApplyResources(Me.TP_LOG_Qtde, "TP_LOG_Qtde")
        Me.TP_LOG_Qtde.Controls.Add(Me.CustomPanel31)
        Me.TP_LOG_Qtde.Controls.Add(Me.LblLogQtde)
        Me.TP_LOG_Qtde.Controls.Add(Me.BtnLogGetQtde)
        Me.TP_LOG_Qtde.Controls.Add(Me.Label26)
        Me.TP_LOG_Qtde.Name = "TP_LOG_Qtde"
        '
        'CustomPanel31
        '
        resources.ApplyResources(Me.CustomPanel31, "CustomPanel31")
        Me.CustomPanel31.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel31.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel31.Controls.Add(Me.Label108)
        Me.CustomPanel31.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel31.Name = "CustomPanel31"
        '
        'Label108
        '
        resources.ApplyResources(Me.Label108, "Label108")
        Me.Label108.ForeColor = System.Drawing.Color.Black
        Me.Label108.Name = "Label108"
        '
        'LblLogQtde
        '
        resources.ApplyResources(Me.LblLogQtde, "LblLogQtde")
        Me.LblLogQtde.Name = "LblLogQtde"
        '
        'BtnLogGetQtde
        '
        resources.ApplyResources(Me.BtnLogGetQtde, "BtnLogGetQtde")
        Me.BtnLogGetQtde.Name = "BtnLogGetQtde"
        '
        'Label26
        '
        resources.ApplyResources(Me.Label26, "Label26")
        Me.Label26.Name = "Label26"
        '
        'TP_LOG_ModoEnvio
        '
        resources.ApplyResources(Me.TP_LOG_ModoEnvio, "TP_LOG_ModoEnvio")
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.CustomPanel30)
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.RadLogEnvioDesabilitado)
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.RadLogEnvioHabilitado)
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.BtnLogGetEnvio)
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.BtnLogSetEnvio)
        Me.TP_LOG_ModoEnvio.Controls.Add(Me.Label28)
        Me.TP_LOG_ModoEnvio.Name = "TP_LOG_ModoEnvio"
        '
        'CustomPanel30
        '
        resources.ApplyResources(Me.CustomPanel30, "CustomPanel30")
        Me.CustomPanel30.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel30.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel30.Controls.Add(Me.Label107)
        Me.CustomPanel30.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel30.Name = "CustomPanel30"
        '
        'Label107
        '
        resources.ApplyResources(Me.Label107, "Label107")
        Me.Label107.ForeColor = System.Drawing.Color.Black
        Me.Label107.Name = "Label107"
        '
        'RadLogEnvioDesabilitado
        '
        resources.ApplyResources(Me.RadLogEnvioDesabilitado, "RadLogEnvioDesabilitado")
        Me.RadLogEnvioDesabilitado.Name = "RadLogEnvioDesabilitado"
        Me.RadLogEnvioDesabilitado.UseVisualStyleBackColor = True
        '
        'RadLogEnvioHabilitado
        '
        resources.ApplyResources(Me.RadLogEnvioHabilitado, "RadLogEnvioHabilitado")
        Me.RadLogEnvioHabilitado.Checked = True
        Me.RadLogEnvioHabilitado.Name = "RadLogEnvioHabilitado"
        Me.RadLogEnvioHabilitado.TabStop = True
        Me.RadLogEnvioHabilitado.UseVisualStyleBackColor = True
        '
        'BtnLogGetEnvio
        '
        resources.ApplyResources(Me.BtnLogGetEnvio, "BtnLogGetEnvio")
        Me.BtnLogGetEnvio.Name = "BtnLogGetEnvio"
        '
        'BtnLogSetEnvio
        '
        resources.ApplyResources(Me.BtnLogSetEnvio, "BtnLogSetEnvio")
        Me.BtnLogSetEnvio.Name = "BtnLogSetEnvio"
        '
        'Label28
        '
        resources.ApplyResources(Me.Label28, "Label28")
        Me.Label28.Name = "Label28"
        '
        'TP_LOG_Eventos
        '
        resources.ApplyResources(Me.TP_LOG_Eventos, "TP_LOG_Eventos")
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogVelocidade)
        Me.TP_LOG_Eventos.Controls.Add(Me.CustomPanel28)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogEnergia)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogGprs)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogAtuadores)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogSensores)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogFirmware)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogPanico)
        Me.TP_LOG_Eventos.Controls.Add(Me.ChkLogRastreamento)
        Me.TP_LOG_Eventos.Controls.Add(Me.BtnLogGetEventos)
        Me.TP_LOG_Eventos.Controls.Add(Me.BtnLogSetEventos)
        Me.TP_LOG_Eventos.Controls.Add(Me.Label29)
        Me.TP_LOG_Eventos.Name = "TP_LOG_Eventos"
        '
        'ChkLogVelocidade
        '
        resources.ApplyResources(Me.ChkLogVelocidade, "ChkLogVelocidade")
        Me.ChkLogVelocidade.Name = "ChkLogVelocidade"
        Me.ChkLogVelocidade.UseVisualStyleBackColor = True
        '
        'CustomPanel28
        '
        resources.ApplyResources(Me.CustomPanel28, "CustomPanel28")
        Me.CustomPanel28.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel28.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel28.Controls.Add(Me.Label105)
        Me.CustomPanel28.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel28.Name = "CustomPanel28"
        '
        'Label105
        '
        resources.ApplyResources(Me.Label105, "Label105")
        Me.Label105.ForeColor = System.Drawing.Color.Black
        Me.Label105.Name = "Label105"
        '
        'ChkLogEnergia
        '
        resources.ApplyResources(Me.ChkLogEnergia, "ChkLogEnergia")
        Me.ChkLogEnergia.Name = "ChkLogEnergia"
        Me.ChkLogEnergia.UseVisualStyleBackColor = True
        '
        'ChkLogGprs
        '
        resources.ApplyResources(Me.ChkLogGprs, "ChkLogGprs")
        Me.ChkLogGprs.Name = "ChkLogGprs"
        Me.ChkLogGprs.UseVisualStyleBackColor = True
        '
        'ChkLogAtuadores
        '
        resources.ApplyResources(Me.ChkLogAtuadores, "ChkLogAtuadores")
        Me.ChkLogAtuadores.Name = "ChkLogAtuadores"
        Me.ChkLogAtuadores.UseVisualStyleBackColor = True
        '
        'ChkLogSensores
        '
        resources.ApplyResources(Me.ChkLogSensores, "ChkLogSensores")
        Me.ChkLogSensores.Name = "ChkLogSensores"
        Me.ChkLogSensores.UseVisualStyleBackColor = True
        '
        'ChkLogFirmware
        '
        resources.ApplyResources(Me.ChkLogFirmware, "ChkLogFirmware")
        Me.ChkLogFirmware.Name = "ChkLogFirmware"
        Me.ChkLogFirmware.UseVisualStyleBackColor = True
        '
        'ChkLogPanico
        '
        resources.ApplyResources(Me.ChkLogPanico, "ChkLogPanico")
        Me.ChkLogPanico.Name = "ChkLogPanico"
        Me.ChkLogPanico.UseVisualStyleBackColor = True
        '
        'ChkLogRastreamento
        '
        resources.ApplyResources(Me.ChkLogRastreamento, "ChkLogRastreamento")
        Me.ChkLogRastreamento.Name = "ChkLogRastreamento"
        Me.ChkLogRastreamento.UseVisualStyleBackColor = True
        '
        'BtnLogGetEventos
        '
        resources.ApplyResources(Me.BtnLogGetEventos, "BtnLogGetEventos")
        Me.BtnLogGetEventos.Name = "BtnLogGetEventos"
        '
        'BtnLogSetEventos
        '
        resources.ApplyResources(Me.BtnLogSetEventos, "BtnLogSetEventos")
        Me.BtnLogSetEventos.Name = "BtnLogSetEventos"
        '
        'Label29
        '
        resources.ApplyResources(Me.Label29, "Label29")
        Me.Label29.Name = "Label29"
        '
        'TP_REG_Configurar
        '
        resources.ApplyResources(Me.TP_REG_Configurar, "TP_REG_Configurar")
        Me.TP_REG_Configurar.Controls.Add(Me.PopupControlContainer1)
        Me.TP_REG_Configurar.Controls.Add(Me.LVRegrasUnidade)
        Me.TP_REG_Configurar.Controls.Add(Me.DropDownButtonStatus)
        Me.TP_REG_Configurar.Controls.Add(Me.PopupControlContainer2)
        Me.TP_REG_Configurar.Controls.Add(Me.DropDownButtonInserir)
        Me.TP_REG_Configurar.Controls.Add(Me.BtnRegCadastro)
        Me.TP_REG_Configurar.Controls.Add(Me.BtnRemoverRegra)
        Me.TP_REG_Configurar.Controls.Add(Me.CustomPanel32)
        Me.TP_REG_Configurar.Name = "TP_REG_Configurar"
        '
        'PopupControlContainer1
        '
        resources.ApplyResources(Me.PopupControlContainer1, "PopupControlContainer1")
        Me.PopupControlContainer1.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer1.Controls.Add(Me.LblRegraID)
        Me.PopupControlContainer1.Controls.Add(Me.Label130)
        Me.PopupControlContainer1.Controls.Add(Me.RadRegraDesabilitada)
        Me.PopupControlContainer1.Controls.Add(Me.RadRegraHabilitada)
        Me.PopupControlContainer1.Controls.Add(Me.BtnListaRegras)
        Me.PopupControlContainer1.Controls.Add(Me.BtnRegraInserir)
        Me.PopupControlContainer1.Controls.Add(Me.LVRegras)
        Me.PopupControlContainer1.Name = "PopupControlContainer1"
        '
        'LblRegraID
        '
        resources.ApplyResources(Me.LblRegraID, "LblRegraID")
        Me.LblRegraID.Name = "LblRegraID"
        '
        'Label130
        '
        resources.ApplyResources(Me.Label130, "Label130")
        Me.Label130.Name = "Label130"
        '
        'RadRegraDesabilitada
        '
        resources.ApplyResources(Me.RadRegraDesabilitada, "RadRegraDesabilitada")
        Me.RadRegraDesabilitada.Name = "RadRegraDesabilitada"
        Me.RadRegraDesabilitada.UseVisualStyleBackColor = True
        '
        'RadRegraHabilitada
        '
        resources.ApplyResources(Me.RadRegraHabilitada, "RadRegraHabilitada")
        Me.RadRegraHabilitada.Checked = True
        Me.RadRegraHabilitada.Name = "RadRegraHabilitada"
        Me.RadRegraHabilitada.TabStop = True
        Me.RadRegraHabilitada.UseVisualStyleBackColor = True
        '
        'BtnListaRegras
        '
        resources.ApplyResources(Me.BtnListaRegras, "BtnListaRegras")
        Me.BtnListaRegras.Image = CType(resources.GetObject("BtnListaRegras.Image"), System.Drawing.Image)
        Me.BtnListaRegras.Name = "BtnListaRegras"
        '
        'BtnRegraInserir
        '
        resources.ApplyResources(Me.BtnRegraInserir, "BtnRegraInserir")
        Me.BtnRegraInserir.Name = "BtnRegraInserir"
        '
        'LVRegras
        '
        resources.ApplyResources(Me.LVRegras, "LVRegras")
        Me.LVRegras.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chID, Me.chRegra})
        Me.LVRegras.FullRowSelect = True
        Me.LVRegras.HideSelection = False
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
        'LVRegrasUnidade
        '
        resources.ApplyResources(Me.LVRegrasUnidade, "LVRegrasUnidade")
        Me.LVRegrasUnidade.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.chRuleIndex, Me.chRule, Me.chRuleID, Me.chRuleState})
        Me.LVRegrasUnidade.FullRowSelect = True
        Me.LVRegrasUnidade.HideSelection = False
        Me.LVRegrasUnidade.MultiSelect = False
        Me.LVRegrasUnidade.Name = "LVRegrasUnidade"
        Me.LVRegrasUnidade.UseCompatibleStateImageBehavior = False
        Me.LVRegrasUnidade.View = System.Windows.Forms.View.Details
        '
        'chRuleIndex
        '
        resources.ApplyResources(Me.chRuleIndex, "chRuleIndex")
        '
        'chRule
        '
        resources.ApplyResources(Me.chRule, "chRule")
        '
        'chRuleID
        '
        resources.ApplyResources(Me.chRuleID, "chRuleID")
        '
        'chRuleState
        '
        resources.ApplyResources(Me.chRuleState, "chRuleState")
        '
        'DropDownButtonStatus
        '
        resources.ApplyResources(Me.DropDownButtonStatus, "DropDownButtonStatus")
        Me.DropDownButtonStatus.DropDownControl = Me.PopupControlContainer2
        Me.DropDownButtonStatus.Name = "DropDownButtonStatus"
        '
        'PopupControlContainer2
        '
        resources.ApplyResources(Me.PopupControlContainer2, "PopupControlContainer2")
        Me.PopupControlContainer2.BorderStyle = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
        Me.PopupControlContainer2.Controls.Add(Me.BtnStatusRegra)
        Me.PopupControlContainer2.Controls.Add(Me.Label73)
        Me.PopupControlContainer2.Controls.Add(Me.RadDesabilitarRegra)
        Me.PopupControlContainer2.Controls.Add(Me.RadHabilitarRegra)
        Me.PopupControlContainer2.Controls.Add(Me.TxtRegra)
        Me.PopupControlContainer2.Name = "PopupControlContainer2"
        '
        'BtnStatusRegra
        '
        resources.ApplyResources(Me.BtnStatusRegra, "BtnStatusRegra")
        Me.BtnStatusRegra.Name = "BtnStatusRegra"
        '
        'Label73
        '
        resources.ApplyResources(Me.Label73, "Label73")
        Me.Label73.Name = "Label73"
        '
        'RadDesabilitarRegra
        '
        resources.ApplyResources(Me.RadDesabilitarRegra, "RadDesabilitarRegra")
        Me.RadDesabilitarRegra.Checked = True
        Me.RadDesabilitarRegra.Name = "RadDesabilitarRegra"
        Me.RadDesabilitarRegra.TabStop = True
        Me.RadDesabilitarRegra.UseVisualStyleBackColor = True
        '
        'RadHabilitarRegra
        '
        resources.ApplyResources(Me.RadHabilitarRegra, "RadHabilitarRegra")
        Me.RadHabilitarRegra.Name = "RadHabilitarRegra"
        Me.RadHabilitarRegra.UseVisualStyleBackColor = True
        '
        'TxtRegra
        '
        resources.ApplyResources(Me.TxtRegra, "TxtRegra")
        Me.TxtRegra.Name = "TxtRegra"
        Me.TxtRegra.ReadOnly = True
        '
        'DropDownButtonInserir
        '
        resources.ApplyResources(Me.DropDownButtonInserir, "DropDownButtonInserir")
        Me.DropDownButtonInserir.DropDownControl = Me.PopupControlContainer1
        Me.DropDownButtonInserir.Name = "DropDownButtonInserir"
        '
        'BtnRegCadastro
        '
        resources.ApplyResources(Me.BtnRegCadastro, "BtnRegCadastro")
        Me.BtnRegCadastro.Name = "BtnRegCadastro"
        '
        'BtnRemoverRegra
        '
        resources.ApplyResources(Me.BtnRemoverRegra, "BtnRemoverRegra")
        Me.BtnRemoverRegra.Name = "BtnRemoverRegra"
        '
        'CustomPanel32
        '
        resources.ApplyResources(Me.CustomPanel32, "CustomPanel32")
        Me.CustomPanel32.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel32.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel32.Controls.Add(Me.Label109)
        Me.CustomPanel32.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel32.Name = "CustomPanel32"
        '
        'Label109
        '
        resources.ApplyResources(Me.Label109, "Label109")
        Me.Label109.ForeColor = System.Drawing.Color.Black
        Me.Label109.Name = "Label109"
        '
        'TP_SIS_UnidVeloc
        '
        resources.ApplyResources(Me.TP_SIS_UnidVeloc, "TP_SIS_UnidVeloc")
        Me.TP_SIS_UnidVeloc.Controls.Add(Me.CustomPanel39)
        Me.TP_SIS_UnidVeloc.Controls.Add(Me.CboSisVelocidade)
        Me.TP_SIS_UnidVeloc.Controls.Add(Me.BtnSisGetVelocidade)
        Me.TP_SIS_UnidVeloc.Controls.Add(Me.BtnSisSetVelocidade)
        Me.TP_SIS_UnidVeloc.Controls.Add(Me.Label20)
        Me.TP_SIS_UnidVeloc.Name = "TP_SIS_UnidVeloc"
        '
        'CustomPanel39
        '
        resources.ApplyResources(Me.CustomPanel39, "CustomPanel39")
        Me.CustomPanel39.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel39.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel39.Controls.Add(Me.Label116)
        Me.CustomPanel39.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel39.Name = "CustomPanel39"
        '
        'Label116
        '
        resources.ApplyResources(Me.Label116, "Label116")
        Me.Label116.ForeColor = System.Drawing.Color.Black
        Me.Label116.Name = "Label116"
        '
        'CboSisVelocidade
        '
        resources.ApplyResources(Me.CboSisVelocidade, "CboSisVelocidade")
        Me.CboSisVelocidade.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboSisVelocidade.Items.AddRange(New Object() {resources.GetString("CboSisVelocidade.Items"), resources.GetString("CboSisVelocidade.Items1"), resources.GetString("CboSisVelocidade.Items2")})
        Me.CboSisVelocidade.Name = "CboSisVelocidade"
        '
        'BtnSisGetVelocidade
        '
        resources.ApplyResources(Me.BtnSisGetVelocidade, "BtnSisGetVelocidade")
        Me.BtnSisGetVelocidade.Name = "BtnSisGetVelocidade"
        '
        'BtnSisSetVelocidade
        '
        resources.ApplyResources(Me.BtnSisSetVelocidade, "BtnSisSetVelocidade")
        Me.BtnSisSetVelocidade.Name = "BtnSisSetVelocidade"
        '
        'Label20
        '
        resources.ApplyResources(Me.Label20, "Label20")
        Me.Label20.Name = "Label20"
        '
        'TP_SIS_Fuso
        '
        resources.ApplyResources(Me.TP_SIS_Fuso, "TP_SIS_Fuso")
        Me.TP_SIS_Fuso.Controls.Add(Me.CustomPanel38)
        Me.TP_SIS_Fuso.Controls.Add(Me.NudSisFuso)
        Me.TP_SIS_Fuso.Controls.Add(Me.BtnSisGetFuso)
        Me.TP_SIS_Fuso.Controls.Add(Me.BtnSisSetFuso)
        Me.TP_SIS_Fuso.Controls.Add(Me.Label19)
        Me.TP_SIS_Fuso.Name = "TP_SIS_Fuso"
        '
        'CustomPanel38
        '
        resources.ApplyResources(Me.CustomPanel38, "CustomPanel38")
        Me.CustomPanel38.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel38.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel38.Controls.Add(Me.Label115)
        Me.CustomPanel38.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel38.Name = "CustomPanel38"
        '
        'Label115
        '
        resources.ApplyResources(Me.Label115, "Label115")
        Me.Label115.ForeColor = System.Drawing.Color.Black
        Me.Label115.Name = "Label115"
        '
        'NudSisFuso
        '
        resources.ApplyResources(Me.NudSisFuso, "NudSisFuso")
        Me.NudSisFuso.Maximum = New Decimal(New Integer() {13, 0, 0, 0})
        Me.NudSisFuso.Minimum = New Decimal(New Integer() {12, 0, 0, -2147483648})
        Me.NudSisFuso.Name = "NudSisFuso"
        '
        'BtnSisGetFuso
        '
        resources.ApplyResources(Me.BtnSisGetFuso, "BtnSisGetFuso")
        Me.BtnSisGetFuso.Name = "BtnSisGetFuso"
        '
        'BtnSisSetFuso
        '
        resources.ApplyResources(Me.BtnSisSetFuso, "BtnSisSetFuso")
        Me.BtnSisSetFuso.Name = "BtnSisSetFuso"
        '
        'Label19
        '
        resources.ApplyResources(Me.Label19, "Label19")
        Me.Label19.Name = "Label19"
        '
        'TP_SIS_CmdEspec
        '
        resources.ApplyResources(Me.TP_SIS_CmdEspec, "TP_SIS_CmdEspec")
        Me.TP_SIS_CmdEspec.Controls.Add(Me.BtnSisUpdate)
        Me.TP_SIS_CmdEspec.Controls.Add(Me.BtnSisClear)
        Me.TP_SIS_CmdEspec.Controls.Add(Me.CustomPanel37)
        Me.TP_SIS_CmdEspec.Controls.Add(Me.BtnSisReboot)
        Me.TP_SIS_CmdEspec.Controls.Add(Me.BtnSisReset)
        Me.TP_SIS_CmdEspec.Name = "TP_SIS_CmdEspec"
        '
        'BtnSisUpdate
        '
        resources.ApplyResources(Me.BtnSisUpdate, "BtnSisUpdate")
        Me.BtnSisUpdate.Name = "BtnSisUpdate"
        '
        'BtnSisClear
        '
        resources.ApplyResources(Me.BtnSisClear, "BtnSisClear")
        Me.BtnSisClear.Name = "BtnSisClear"
        '
        'CustomPanel37
        '
        resources.ApplyResources(Me.CustomPanel37, "CustomPanel37")
        Me.CustomPanel37.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel37.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel37.Controls.Add(Me.Label114)
        Me.CustomPanel37.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel37.Name = "CustomPanel37"
        '
        'Label114
        '
        resources.ApplyResources(Me.Label114, "Label114")
        Me.Label114.ForeColor = System.Drawing.Color.Black
        Me.Label114.Name = "Label114"
        '
        'BtnSisReboot
        '
        resources.ApplyResources(Me.BtnSisReboot, "BtnSisReboot")
        Me.BtnSisReboot.Name = "BtnSisReboot"
        '
        'BtnSisReset
        '
        resources.ApplyResources(Me.BtnSisReset, "BtnSisReset")
        Me.BtnSisReset.Name = "BtnSisReset"
        '
        'TP_VOZ_Chamadas
        '
        resources.ApplyResources(Me.TP_VOZ_Chamadas, "TP_VOZ_Chamadas")
        Me.TP_VOZ_Chamadas.Controls.Add(Me.BtnVozGetValidacao)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.BtnVozSetValidacao)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.CustomPanel48)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.RadVozValidaNenhum)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.RadVozValidaCentral)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.RadVozValidaCadastrados)
        Me.TP_VOZ_Chamadas.Controls.Add(Me.RadVozValidaQualquer)
        Me.TP_VOZ_Chamadas.Name = "TP_VOZ_Chamadas"
        '
        'BtnVozGetValidacao
        '
        resources.ApplyResources(Me.BtnVozGetValidacao, "BtnVozGetValidacao")
        Me.BtnVozGetValidacao.Name = "BtnVozGetValidacao"
        '
        'BtnVozSetValidacao
        '
        resources.ApplyResources(Me.BtnVozSetValidacao, "BtnVozSetValidacao")
        Me.BtnVozSetValidacao.Name = "BtnVozSetValidacao"
        '
        'CustomPanel48
        '
        resources.ApplyResources(Me.CustomPanel48, "CustomPanel48")
        Me.CustomPanel48.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel48.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel48.Controls.Add(Me.Label125)
        Me.CustomPanel48.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel48.Name = "CustomPanel48"
        '
        'Label125
        '
        resources.ApplyResources(Me.Label125, "Label125")
        Me.Label125.ForeColor = System.Drawing.Color.Black
        Me.Label125.Name = "Label125"
        '
        'RadVozValidaNenhum
        '
        resources.ApplyResources(Me.RadVozValidaNenhum, "RadVozValidaNenhum")
        Me.RadVozValidaNenhum.Name = "RadVozValidaNenhum"
        Me.RadVozValidaNenhum.UseVisualStyleBackColor = True
        '
        'RadVozValidaCentral
        '
        resources.ApplyResources(Me.RadVozValidaCentral, "RadVozValidaCentral")
        Me.RadVozValidaCentral.Name = "RadVozValidaCentral"
        Me.RadVozValidaCentral.UseVisualStyleBackColor = True
        '
        'RadVozValidaCadastrados
        '
        resources.ApplyResources(Me.RadVozValidaCadastrados, "RadVozValidaCadastrados")
        Me.RadVozValidaCadastrados.Name = "RadVozValidaCadastrados"
        Me.RadVozValidaCadastrados.UseVisualStyleBackColor = True
        '
        'RadVozValidaQualquer
        '
        resources.ApplyResources(Me.RadVozValidaQualquer, "RadVozValidaQualquer")
        Me.RadVozValidaQualquer.Checked = True
        Me.RadVozValidaQualquer.Name = "RadVozValidaQualquer"
        Me.RadVozValidaQualquer.TabStop = True
        Me.RadVozValidaQualquer.UseVisualStyleBackColor = True
        '
        'TP_VOZ_Numeros
        '
        resources.ApplyResources(Me.TP_VOZ_Numeros, "TP_VOZ_Numeros")
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNumCentral)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNumCentral)
        Me.TP_VOZ_Numeros.Controls.Add(Me.CustomPanel50)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum10)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum10)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum9)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum9)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum8)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum8)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum7)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum7)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum6)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum6)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum5)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum5)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum4)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum4)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum3)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum3)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum2)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum2)
        Me.TP_VOZ_Numeros.Controls.Add(Me.TxtVozNum1)
        Me.TP_VOZ_Numeros.Controls.Add(Me.RadVozNum1)
        Me.TP_VOZ_Numeros.Controls.Add(Me.BtnVozGetNumeros)
        Me.TP_VOZ_Numeros.Controls.Add(Me.BtnVozSetNumeros)
        Me.TP_VOZ_Numeros.Name = "TP_VOZ_Numeros"
        '
        'TxtVozNumCentral
        '
        resources.ApplyResources(Me.TxtVozNumCentral, "TxtVozNumCentral")
        Me.TxtVozNumCentral.Name = "TxtVozNumCentral"
        '
        'RadVozNumCentral
        '
        resources.ApplyResources(Me.RadVozNumCentral, "RadVozNumCentral")
        Me.RadVozNumCentral.Checked = True
        Me.RadVozNumCentral.Name = "RadVozNumCentral"
        Me.RadVozNumCentral.TabStop = True
        Me.RadVozNumCentral.UseVisualStyleBackColor = True
        '
        'CustomPanel50
        '
        resources.ApplyResources(Me.CustomPanel50, "CustomPanel50")
        Me.CustomPanel50.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel50.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel50.Controls.Add(Me.Label127)
        Me.CustomPanel50.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel50.Name = "CustomPanel50"
        '
        'Label127
        '
        resources.ApplyResources(Me.Label127, "Label127")
        Me.Label127.ForeColor = System.Drawing.Color.Black
        Me.Label127.Name = "Label127"
        '
        'TxtVozNum10
        '
        resources.ApplyResources(Me.TxtVozNum10, "TxtVozNum10")
        Me.TxtVozNum10.Name = "TxtVozNum10"
        '
        'RadVozNum10
        '
        resources.ApplyResources(Me.RadVozNum10, "RadVozNum10")
        Me.RadVozNum10.Name = "RadVozNum10"
        Me.RadVozNum10.UseVisualStyleBackColor = True
        '
        'TxtVozNum9
        '
        resources.ApplyResources(Me.TxtVozNum9, "TxtVozNum9")
        Me.TxtVozNum9.Name = "TxtVozNum9"
        '
        'RadVozNum9
        '
        resources.ApplyResources(Me.RadVozNum9, "RadVozNum9")
        Me.RadVozNum9.Name = "RadVozNum9"
        Me.RadVozNum9.UseVisualStyleBackColor = True
        '
        'TxtVozNum8
        '
        resources.ApplyResources(Me.TxtVozNum8, "TxtVozNum8")
        Me.TxtVozNum8.Name = "TxtVozNum8"
        '
        'RadVozNum8
        '
        resources.ApplyResources(Me.RadVozNum8, "RadVozNum8")
        Me.RadVozNum8.Name = "RadVozNum8"
        Me.RadVozNum8.UseVisualStyleBackColor = True
        '
        'TxtVozNum7
        '
        resources.ApplyResources(Me.TxtVozNum7, "TxtVozNum7")
        Me.TxtVozNum7.Name = "TxtVozNum7"
        '
        'RadVozNum7
        '
        resources.ApplyResources(Me.RadVozNum7, "RadVozNum7")
        Me.RadVozNum7.Name = "RadVozNum7"
        Me.RadVozNum7.UseVisualStyleBackColor = True
        '
        'TxtVozNum6
        '
        resources.ApplyResources(Me.TxtVozNum6, "TxtVozNum6")
        Me.TxtVozNum6.Name = "TxtVozNum6"
        '
        'RadVozNum6
        '
        resources.ApplyResources(Me.RadVozNum6, "RadVozNum6")
        Me.RadVozNum6.Name = "RadVozNum6"
        Me.RadVozNum6.UseVisualStyleBackColor = True
        '
        'TxtVozNum5
        '
        resources.ApplyResources(Me.TxtVozNum5, "TxtVozNum5")
        Me.TxtVozNum5.Name = "TxtVozNum5"
        '
        'RadVozNum5
        '
        resources.ApplyResources(Me.RadVozNum5, "RadVozNum5")
        Me.RadVozNum5.Name = "RadVozNum5"
        Me.RadVozNum5.UseVisualStyleBackColor = True
        '
        'TxtVozNum4
        '
        resources.ApplyResources(Me.TxtVozNum4, "TxtVozNum4")
        Me.TxtVozNum4.Name = "TxtVozNum4"
        '
        'RadVozNum4
        '
        resources.ApplyResources(Me.RadVozNum4, "RadVozNum4")
        Me.RadVozNum4.Name = "RadVozNum4"
        Me.RadVozNum4.UseVisualStyleBackColor = True
        '
        'TxtVozNum3
        '
        resources.ApplyResources(Me.TxtVozNum3, "TxtVozNum3")
        Me.TxtVozNum3.Name = "TxtVozNum3"
        '
        'RadVozNum3
        '
        resources.ApplyResources(Me.RadVozNum3, "RadVozNum3")
        Me.RadVozNum3.Name = "RadVozNum3"
        Me.RadVozNum3.UseVisualStyleBackColor = True
        '
        'TxtVozNum2
        '
        resources.ApplyResources(Me.TxtVozNum2, "TxtVozNum2")
        Me.TxtVozNum2.Name = "TxtVozNum2"
        '
        'RadVozNum2
        '
        resources.ApplyResources(Me.RadVozNum2, "RadVozNum2")
        Me.RadVozNum2.Name = "RadVozNum2"
        Me.RadVozNum2.UseVisualStyleBackColor = True
        '
        'TxtVozNum1
        '
        resources.ApplyResources(Me.TxtVozNum1, "TxtVozNum1")
        Me.TxtVozNum1.Name = "TxtVozNum1"
        '
        'RadVozNum1
        '
        resources.ApplyResources(Me.RadVozNum1, "RadVozNum1")
        Me.RadVozNum1.Name = "RadVozNum1"
        Me.RadVozNum1.UseVisualStyleBackColor = True
        '
        'BtnVozGetNumeros
        '
        resources.ApplyResources(Me.BtnVozGetNumeros, "BtnVozGetNumeros")
        Me.BtnVozGetNumeros.Name = "BtnVozGetNumeros"
        '
        'BtnVozSetNumeros
        '
        resources.ApplyResources(Me.BtnVozSetNumeros, "BtnVozSetNumeros")
        Me.BtnVozSetNumeros.Name = "BtnVozSetNumeros"
        '
        'TP_ID_Repositorio
        '
        resources.ApplyResources(Me.TP_ID_Repositorio, "TP_ID_Repositorio")
        Me.TP_ID_Repositorio.Controls.Add(Me.LblType)
        Me.TP_ID_Repositorio.Controls.Add(Me.Label151)
        Me.TP_ID_Repositorio.Controls.Add(Me.LblTypeID)
        Me.TP_ID_Repositorio.Controls.Add(Me.Label149)
        Me.TP_ID_Repositorio.Controls.Add(Me.LblUnit)
        Me.TP_ID_Repositorio.Controls.Add(Me.BtnIDExibir)
        Me.TP_ID_Repositorio.Controls.Add(Me.Label71)
        Me.TP_ID_Repositorio.Controls.Add(Me.CustomPanel51)
        Me.TP_ID_Repositorio.Controls.Add(Me.BtnIDRepositorio)
        Me.TP_ID_Repositorio.Controls.Add(Me.TxtIDRepositorio)
        Me.TP_ID_Repositorio.Controls.Add(Me.Label129)
        Me.TP_ID_Repositorio.Name = "TP_ID_Repositorio"
        '
        'LblType
        '
        resources.ApplyResources(Me.LblType, "LblType")
        Me.LblType.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblType.Name = "LblType"
        '
        'Label151
        '
        resources.ApplyResources(Me.Label151, "Label151")
        Me.Label151.Name = "Label151"
        '
        'LblTypeID
        '
        resources.ApplyResources(Me.LblTypeID, "LblTypeID")
        Me.LblTypeID.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblTypeID.Name = "LblTypeID"
        '
        'Label149
        '
        resources.ApplyResources(Me.Label149, "Label149")
        Me.Label149.Name = "Label149"
        '
        'LblUnit
        '
        resources.ApplyResources(Me.LblUnit, "LblUnit")
        Me.LblUnit.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblUnit.Name = "LblUnit"
        '
        'BtnIDExibir
        '
        resources.ApplyResources(Me.BtnIDExibir, "BtnIDExibir")
        Me.BtnIDExibir.Appearance.GradientMode = CType(resources.GetObject("BtnIDExibir.Appearance.GradientMode"), System.Drawing.Drawing2D.LinearGradientMode)
        Me.BtnIDExibir.Appearance.Image = CType(resources.GetObject("BtnIDExibir.Appearance.Image"), System.Drawing.Image)
        Me.BtnIDExibir.Appearance.Options.UseTextOptions = True
        Me.BtnIDExibir.Appearance.TextOptions.HAlignment = DevExpress.Utils.HorzAlignment.Near
        Me.BtnIDExibir.Image = My.Resources.Resources.Esquerda2
        Me.BtnIDExibir.Name = "BtnIDExibir"
        '
        'Label71
        '
        resources.ApplyResources(Me.Label71, "Label71")
        Me.Label71.Name = "Label71"
        '
        'CustomPanel51
        '
        resources.ApplyResources(Me.CustomPanel51, "CustomPanel51")
        Me.CustomPanel51.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel51.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel51.Controls.Add(Me.Label128)
        Me.CustomPanel51.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel51.Name = "CustomPanel51"
        '
        'Label128
        '
        resources.ApplyResources(Me.Label128, "Label128")
        Me.Label128.ForeColor = System.Drawing.Color.Black
        Me.Label128.Name = "Label128"
        '
        'BtnIDRepositorio
        '
        resources.ApplyResources(Me.BtnIDRepositorio, "BtnIDRepositorio")
        Me.BtnIDRepositorio.Name = "BtnIDRepositorio"
        '
        'TxtIDRepositorio
        '
        resources.ApplyResources(Me.TxtIDRepositorio, "TxtIDRepositorio")
        Me.TxtIDRepositorio.Name = "TxtIDRepositorio"
        Me.TxtIDRepositorio.Properties.AccessibleDescription = resources.GetString("TxtIDRepositorio.Properties.AccessibleDescription")
        Me.TxtIDRepositorio.Properties.AccessibleName = resources.GetString("TxtIDRepositorio.Properties.AccessibleName")
        Me.TxtIDRepositorio.Properties.AutoHeight = CType(resources.GetObject("TxtIDRepositorio.Properties.AutoHeight"), Boolean)
        Me.TxtIDRepositorio.Properties.Mask.AutoComplete = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.AutoComplete"), DevExpress.XtraEditors.Mask.AutoCompleteType)
        Me.TxtIDRepositorio.Properties.Mask.BeepOnError = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.BeepOnError"), Boolean)
        Me.TxtIDRepositorio.Properties.Mask.EditMask = resources.GetString("TxtIDRepositorio.Properties.Mask.EditMask")
        Me.TxtIDRepositorio.Properties.Mask.IgnoreMaskBlank = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.IgnoreMaskBlank"), Boolean)
        Me.TxtIDRepositorio.Properties.Mask.MaskType = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.MaskType"), DevExpress.XtraEditors.Mask.MaskType)
        Me.TxtIDRepositorio.Properties.Mask.PlaceHolder = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.PlaceHolder"), Char)
        Me.TxtIDRepositorio.Properties.Mask.SaveLiteral = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.SaveLiteral"), Boolean)
        Me.TxtIDRepositorio.Properties.Mask.ShowPlaceHolders = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.ShowPlaceHolders"), Boolean)
        Me.TxtIDRepositorio.Properties.Mask.UseMaskAsDisplayFormat = CType(resources.GetObject("TxtIDRepositorio.Properties.Mask.UseMaskAsDisplayFormat"), Boolean)
        Me.TxtIDRepositorio.Properties.NullValuePrompt = resources.GetString("TxtIDRepositorio.Properties.NullValuePrompt")
        Me.TxtIDRepositorio.Properties.NullValuePromptShowForEmptyValue = CType(resources.GetObject("TxtIDRepositorio.Properties.NullValuePromptShowForEmptyValue"), Boolean)
        '
        'Label129
        '
        resources.ApplyResources(Me.Label129, "Label129")
        Me.Label129.Name = "Label129"
        '
        'TP_ID_Estado
        '
        resources.ApplyResources(Me.TP_ID_Estado, "TP_ID_Estado")
        Me.TP_ID_Estado.Controls.Add(Me.CboIDEstado)
        Me.TP_ID_Estado.Controls.Add(Me.CustomPanel53)
        Me.TP_ID_Estado.Controls.Add(Me.BtnIDSetEstado)
        Me.TP_ID_Estado.Controls.Add(Me.Label133)
        Me.TP_ID_Estado.Name = "TP_ID_Estado"
        '
        'CboIDEstado
        '
        resources.ApplyResources(Me.CboIDEstado, "CboIDEstado")
        Me.CboIDEstado.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboIDEstado.FormattingEnabled = True
        Me.CboIDEstado.Items.AddRange(New Object() {resources.GetString("CboIDEstado.Items"), resources.GetString("CboIDEstado.Items1"), resources.GetString("CboIDEstado.Items2")})
        Me.CboIDEstado.Name = "CboIDEstado"
        '
        'CustomPanel53
        '
        resources.ApplyResources(Me.CustomPanel53, "CustomPanel53")
        Me.CustomPanel53.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel53.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel53.Controls.Add(Me.Label132)
        Me.CustomPanel53.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel53.Name = "CustomPanel53"
        '
        'Label132
        '
        resources.ApplyResources(Me.Label132, "Label132")
        Me.Label132.ForeColor = System.Drawing.Color.Black
        Me.Label132.Name = "Label132"
        '
        'BtnIDSetEstado
        '
        resources.ApplyResources(Me.BtnIDSetEstado, "BtnIDSetEstado")
        Me.BtnIDSetEstado.Name = "BtnIDSetEstado"
        '
        'Label133
        '
        resources.ApplyResources(Me.Label133, "Label133")
        Me.Label133.Name = "Label133"
        '
        'TP_TRK_Velocidade
        '
        resources.ApplyResources(Me.TP_TRK_Velocidade, "TP_TRK_Velocidade")
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label142)
        Me.TP_TRK_Velocidade.Controls.Add(Me.RadTrkVelDesabilitado)
        Me.TP_TRK_Velocidade.Controls.Add(Me.RadTrkVelHabilitado)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label126)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label119)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label81)
        Me.TP_TRK_Velocidade.Controls.Add(Me.NudTrkVelTolerancia)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label137)
        Me.TP_TRK_Velocidade.Controls.Add(Me.NudTrkVelMaxima)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label135)
        Me.TP_TRK_Velocidade.Controls.Add(Me.CustomPanel54)
        Me.TP_TRK_Velocidade.Controls.Add(Me.NudTrkVelMinima)
        Me.TP_TRK_Velocidade.Controls.Add(Me.BtnTrkGetVelocidade)
        Me.TP_TRK_Velocidade.Controls.Add(Me.BtnTrkSetVelocidade)
        Me.TP_TRK_Velocidade.Controls.Add(Me.Label136)
        Me.TP_TRK_Velocidade.Name = "TP_TRK_Velocidade"
        '
        'Label142
        '
        resources.ApplyResources(Me.Label142, "Label142")
        Me.Label142.Name = "Label142"
        '
        'RadTrkVelDesabilitado
        '
        resources.ApplyResources(Me.RadTrkVelDesabilitado, "RadTrkVelDesabilitado")
        Me.RadTrkVelDesabilitado.Name = "RadTrkVelDesabilitado"
        Me.RadTrkVelDesabilitado.UseVisualStyleBackColor = True
        '
        'RadTrkVelHabilitado
        '
        resources.ApplyResources(Me.RadTrkVelHabilitado, "RadTrkVelHabilitado")
        Me.RadTrkVelHabilitado.Checked = True
        Me.RadTrkVelHabilitado.Name = "RadTrkVelHabilitado"
        Me.RadTrkVelHabilitado.TabStop = True
        Me.RadTrkVelHabilitado.UseVisualStyleBackColor = True
        '
        'Label126
        '
        resources.ApplyResources(Me.Label126, "Label126")
        Me.Label126.Name = "Label126"
        '
        'Label119
        '
        resources.ApplyResources(Me.Label119, "Label119")
        Me.Label119.Name = "Label119"
        '
        'Label81
        '
        resources.ApplyResources(Me.Label81, "Label81")
        Me.Label81.Name = "Label81"
        '
        'NudTrkVelTolerancia
        '
        resources.ApplyResources(Me.NudTrkVelTolerancia, "NudTrkVelTolerancia")
        Me.NudTrkVelTolerancia.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NudTrkVelTolerancia.Name = "NudTrkVelTolerancia"
        '
        'Label137
        '
        resources.ApplyResources(Me.Label137, "Label137")
        Me.Label137.Name = "Label137"
        '
        'NudTrkVelMaxima
        '
        resources.ApplyResources(Me.NudTrkVelMaxima, "NudTrkVelMaxima")
        Me.NudTrkVelMaxima.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NudTrkVelMaxima.Name = "NudTrkVelMaxima"
        '
        'Label135
        '
        resources.ApplyResources(Me.Label135, "Label135")
        Me.Label135.Name = "Label135"
        '
        'CustomPanel54
        '
        resources.ApplyResources(Me.CustomPanel54, "CustomPanel54")
        Me.CustomPanel54.BackColor = System.Drawing.Color.SlateGray
        Me.CustomPanel54.BackColor2 = System.Drawing.Color.LightSteelBlue
        Me.CustomPanel54.Controls.Add(Me.Label134)
        Me.CustomPanel54.GradientMode = System.Drawing.Drawing2D.LinearGradientMode.Vertical
        Me.CustomPanel54.Name = "CustomPanel54"
        '
        'Label134
        '
        resources.ApplyResources(Me.Label134, "Label134")
        Me.Label134.ForeColor = System.Drawing.Color.Black
        Me.Label134.Name = "Label134"
        '
        'NudTrkVelMinima
        '
        resources.ApplyResources(Me.NudTrkVelMinima, "NudTrkVelMinima")
        Me.NudTrkVelMinima.Maximum = New Decimal(New Integer() {254, 0, 0, 0})
        Me.NudTrkVelMinima.Name = "NudTrkVelMinima"
        '
        'BtnTrkGetVelocidade
        '
        resources.ApplyResources(Me.BtnTrkGetVelocidade, "BtnTrkGetVelocidade")
        Me.BtnTrkGetVelocidade.Name = "BtnTrkGetVelocidade"
        '
        'BtnTrkSetVelocidade
        '
        resources.ApplyResources(Me.BtnTrkSetVelocidade, "BtnTrkSetVelocidade")
        Me.BtnTrkSetVelocidade.Name = "BtnTrkSetVelocidade"
        '
        'Label136
        '
        resources.ApplyResources(Me.Label136, "Label136")
        Me.Label136.Name = "Label136"
        '
        'TP_LOG_Comandos
        '
        resources.ApplyResources(Me.TP_LOG_Comandos, "TP_LOG_Comandos")
        Me.TP_LOG_Comandos.Controls.Add(Me.RadLogCmdCancelar)
        Me.TP_LOG_Comandos.Controls.Add(Me.RadLogCmdLimpar)
        Me.TP_LOG_Comandos.Controls.Add(Me.DateEditLogFim)
        Me.TP_LOG_Comandos.Controls.Add(Me.DateEditLogInicio)
        Me.TP_LOG_Comandos.Controls.Add(Me.RadLogCmdLerIntervalo)
        Me.TP_LOG_Comandos.Controls.Add(Me.RadLogCmdLerTodos)
        Me.TP_LOG_Comandos.Controls.Add(Me.CustomPanel55)
        Me.TP_LOG_Comandos.Controls.Add(Me.BtnLogComando)
        Me.TP_LOG_Comandos.Name = "TP_LOG_Comandos"
        '
        'RadLogCmdCancelar
        '
        resources.ApplyResources(Me.RadLogCmdCancelar, "RadLogCmdCancelar")
        Me.RadLogCmdCancelar.Name = "RadLogCmdCancelar"
        Me.RadLogCmdCancelar.UseVisualStyleBackColor = True
        '
        'RadLogCmdLimpar
        '
        resources.ApplyResources(Me.RadLogCmdLimpar, "RadLogCmdLimpar")
        Me.RadLogCmdLimpar.Name = "RadLogCmdLimpar"
        Me.RadLogCmdLimpar.UseVisualStyleBackColor = True
        '
        'DateEditLogFim
        '
        resources.ApplyResources(Me.DateEditLogFim, "DateEditLogFim")
        Me.DateEditLogFim.Name = "DateEditLogFim"
        Me.DateEditLogFim.Properties.AccessibleDescription = resources.GetString("DateEditLogFim.Properties.AccessibleDescription")
    End Sub
End Class
