' Switches the form's visible settings page when a navigation bar link is clicked, and shows or
' hides an embedded progress panel. Each LinkClicked handler is bound by its Handles clause to one
' NavBar item and only sets XtraTabControl1.SelectedTabPage, so the bar acts as a menu over one
' tab control that holds every page. The progress helpers share the fStatusWnd field.
' ShowProgressWindow creates it on first use and reuses it afterwards, while HideProgressWindow
' only hides it. Both helpers first move onto the UI thread when called from a worker thread.
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Eventos dos NavBarItenms "

#Region " Myself "

    ''' <summary>
    ''' Every handler in this region is wired by its Handles clause, not by its method name.
    ''' Renaming a method keeps the link working, but renaming a NavBar item or a tab page field
    ''' means editing the Handles clause or the assignment too.
    ''' </summary>
    Private Sub NavBarItemENConfigurarTempos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemENConfigurarTempos.LinkClicked
        ' This handler loads and saves nothing and only changes the visible page. Clicking the
        ' link of the page already shown leaves the selection as it is.
        XtraTabControl1.SelectedTabPage = TP_EN_ConfigurarTempos
    End Sub

    ''' <summary>
    ''' Behaviour page of the EN group; like its neighbours it has no guard, so it works whatever
    ''' page is currently selected.
    ''' </summary>
    Private Sub NavBarItemENConfigurarComportamento_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemENConfigurarComportamento.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_EN_ConfigurarComportamento
    End Sub

    '' Modo
    Private Sub NavBarItemENHabilitar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemENModo.LinkClicked
        ' The method name says Habilitar, but the Handles clause binds it to NavBarItemENModo, so
        ' this is the handler that runs for the Modo link.
        XtraTabControl1.SelectedTabPage = TP_EN_Modo
    End Sub

    '' Porta Ignicao
    Private Sub NavBarItemENPortaIgnicao_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemENPortaIgnicao.LinkClicked
        ' The item is named PortaIgnicao while the page is TP_EN_Porta, so search by the page
        ' field when tracing this link.
        XtraTabControl1.SelectedTabPage = TP_EN_Porta
    End Sub

#Region " GPRS "
    '' Tipo Conexão   
    Private Sub NavBarItemGPRSConexao_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSConexao.LinkClicked
        ' NavBarItemGPRSConexao opens TP_GPRS_Conexao, while the next handler, for Demanda, opens
        ' TP_GPRS_TipoConexao. The two connection pages are easy to swap by mistake.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Conexao
    End Sub

    '' Demanda/Normal
    Private Sub NavBarItemGPRSDemanda_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSDemanda.LinkClicked
        ' The Demanda item leads to the page named TipoConexao, not to a page named after Demanda.
        XtraTabControl1.SelectedTabPage = TP_GPRS_TipoConexao
    End Sub

    '' Espera
    Private Sub NavBarItemGPRSEspera_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSEspera.LinkClicked
        ' GPRS wait page; the SMS and Seguranca groups have their own Espera pages with separate
        ' handlers.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Espera
    End Sub

    '' Eventos
    Private Sub NavBarItemGPRSEventos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSEventos.LinkClicked
        ' GPRS events page, distinct from the EN, SER and USB event pages further down.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Eventos
    End Sub

    '' Configurações da Qualidade do Sinal
    Private Sub NavBarItemGPRSQualidade_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSQualidade.LinkClicked
        ' Opens the signal quality page.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Qualidade
    End Sub

    '' Servidor
    Private Sub NavBarItemGPRSServidor_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSServidor1.LinkClicked
        ' The Handles clause names NavBarItemGPRSServidor1 although the method name has no number.
        ' The second server, DNS and update server each have their own handler lower in the file.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Servidor1
    End Sub

    '' Sincronismo
    Private Sub NavBarItemGPRSSinc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSSinc.LinkClicked
        ' Opens the synchronisation page of the GPRS group.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Sincronismo
    End Sub

    '' Tipo do Protocolo
    Private Sub NavBarItemGPRSTipoProt_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSTipoProt.LinkClicked
        ' GPRS protocol page; the identification group has a separate TP_ID_Protocolo page.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Protocolo
    End Sub

#End Region

#Region " GSM "

    '' Gsm CCID
    Private Sub NavBarItemGSMCCID_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMCCID.LinkClicked
        ' GSM pages follow; each item opens the TP_GSM_ page with the same suffix, except the Cell
        ' handler below.
        XtraTabControl1.SelectedTabPage = TP_GSM_CCID
    End Sub

    '' Gsm Estado
    Private Sub NavBarItemGSMEstado_LinkClicked1(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMEstado.LinkClicked
        ' The trailing 1 in the method name plays no part in binding; the Handles clause ties it
        ' to NavBarItemGSMEstado.
        XtraTabControl1.SelectedTabPage = TP_GSM_Estado
    End Sub

    '' Gsm IMEI
    Private Sub NavBarItemGSMIMEI_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMIMEI.LinkClicked
        ' Opens the IMEI page.
        XtraTabControl1.SelectedTabPage = TP_GSM_IMEI
    End Sub

    '' Gsm PIN
    Private Sub NavBarItemGSMPIN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMPIN.LinkClicked
        ' Opens the PIN page.
        XtraTabControl1.SelectedTabPage = TP_GSM_PIN
    End Sub

    '' Gsm Numero
    Private Sub NavBarItemGSMNumero_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMNumero.LinkClicked
        ' GSM number page, separate from the SMS and voice number pages.
        XtraTabControl1.SelectedTabPage = TP_GSM_Numero
    End Sub

    '' Gsm Cell
    Private Sub NavBarItemGSMCell_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMLBS.LinkClicked
        ' Despite the Cell name, this handler is bound to NavBarItemGSMLBS and opens TP_GSM_LBS.
        XtraTabControl1.SelectedTabPage = TP_GSM_LBS
    End Sub

#End Region

#Region " Identificacao "

    ''' <summary>
    ''' Identification pages: each item opens the matching TP_ID_ page, except the Nome and Status
    ''' handlers below, where item and page names diverge.
    ''' </summary>
    Private Sub NavBarItemIDFirmware_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDFirmware.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Firmware
    End Sub
    ''' <summary>
    ''' Opens the model page.
    ''' </summary>
    Private Sub NavBarItemIDModelo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDModelo.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Modelo
    End Sub
    ''' <summary>
    ''' The method name says Nome, but it handles NavBarItemIDRepositorio and opens
    ''' TP_ID_Repositorio.
    ''' </summary>
    Private Sub NavBarItemIDNome_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDRepositorio.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Repositorio
    End Sub
    ''' <summary>
    ''' Opens the identification number page.
    ''' </summary>
    Private Sub NavBarItemIDNumero_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDNumero.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Numero
    End Sub
    ''' <summary>
    ''' Opens the identification protocol page.
    ''' </summary>
    Private Sub NavBarItemIDProtocolo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDProtocolo.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Protocolo
    End Sub
    ''' <summary>
    ''' Opens the password page of the identification group.
    ''' </summary>
    Private Sub NavBarItemIDSenha_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDSenha.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Senha
    End Sub
    ''' <summary>
    ''' The Status item maps to the page named Estado.
    ''' </summary>
    Private Sub NavBarItemIDStatus_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemIDStatus.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_ID_Estado
    End Sub

#End Region

#Region " Inputs "
    ' Atraso
    Private Sub NavBarItemINPAtraso_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPAtraso.LinkClicked
        ' Input pages: each INP item opens the TP_INP_ page of the same topic. The Pulsos and
        ' Trabalho handlers are placed after the regions but belong to the same group.
        XtraTabControl1.SelectedTabPage = TP_INP_Atraso
    End Sub

    '  Entrada
    Private Sub NavBarItemINPEstado_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPEstado.LinkClicked
        ' The Estado item is labelled Entrada by its comment; the page it opens is TP_INP_Estado.
        XtraTabControl1.SelectedTabPage = TP_INP_Estado
    End Sub

    ' Estado Analógico
    Private Sub NavBarItemINPEstadoAnalogico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPEstadoAnalogico.LinkClicked
        ' Analogue state uses its own page, TP_INP_Estado_Analogico, separate from the digital
        ' state page above.
        XtraTabControl1.SelectedTabPage = TP_INP_Estado_Analogico
    End Sub

    '' Estado Panico
    Private Sub NavBarItemINPEstadoPanico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPEstadoPanico.LinkClicked
        ' The panic group spans four pages (state, mode, port and interval), each with its own
        ' handler.
        XtraTabControl1.SelectedTabPage = TP_INP_EstadoPanico
    End Sub

    '' Modo Panico
    Private Sub NavBarItemINPModoPanico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPModoPanico.LinkClicked
        ' Opens the panic mode page.
        XtraTabControl1.SelectedTabPage = TP_INP_ModoPanico
    End Sub

    ' Porta Panico
    Private Sub NavBarItemINPPortaPanico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPPortaPanico.LinkClicked
        ' Opens the panic port page.
        XtraTabControl1.SelectedTabPage = TP_INP_PortaPanico
    End Sub

    ' Intervalos de Eventos Panico
    Private Sub NavBarItemINPIntervaloEventoPanico_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPIntervaloEventoPanico.LinkClicked
        ' The item is named IntervaloEventoPanico and the page TP_INP_IntervaloPanico.
        XtraTabControl1.SelectedTabPage = TP_INP_IntervaloPanico
    End Sub

    '' Disparos
    Private Sub NavBarItemINPDisparo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPDisparo.LinkClicked
        ' Opens the trigger page.
        XtraTabControl1.SelectedTabPage = TP_INP_Disparo
    End Sub

#End Region

#Region " Log "

    ''' <summary>
    ''' Log pages: the Cmd item opens TP_LOG_Comandos, and the rest use the same suffix as their
    ''' item.
    ''' </summary>
    Private Sub NavBarItemLOGCmd_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemLOGCmd.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_LOG_Comandos
    End Sub
    ''' <summary>
    ''' Opens the log events page.
    ''' </summary>
    Private Sub NavBarItemLOGEventos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemLOGEventos.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_LOG_Eventos
    End Sub
    ''' <summary>
    ''' Opens the log mode page.
    ''' </summary>
    Private Sub NavBarItemLOGModo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemLOGModo.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_LOG_Modo
    End Sub
    ''' <summary>
    ''' Send mode has its own page, separate from the log mode page.
    ''' </summary>
    Private Sub NavBarItemLOGModoEnvio_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemLOGModoEnvio.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_LOG_ModoEnvio
    End Sub
    ''' <summary>
    ''' Opens the log quantity page.
    ''' </summary>
    Private Sub NavBarItemLOGQtde_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemLOGQtde.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_LOG_Qtde
    End Sub

#End Region

#Region " Registros "

    ''' <summary>
    ''' Opens the record configuration page.
    ''' </summary>
    Private Sub NavBarItemREGConfigurar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemREGConfigurar.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_REG_Configurar
    End Sub
    ''' <summary>
    ''' Opens the logistics record page.
    ''' </summary>
    Private Sub NavBarItemREGLogistica_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemREGLogistica.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_REG_Logistica
    End Sub

#End Region

#Region " Seguranca "
    ''' <summary>
    ''' Items in this region use the SER prefix and open TP_SER_ pages.
    ''' </summary>
    Private Sub NavBarItemSERDeteccao_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSERDeteccao.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_Deteccao
    End Sub
    ''' <summary>
    ''' Opens the SER wait page.
    ''' </summary>
    Private Sub NavBarItemSEREspera_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSEREspera.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_Espera
    End Sub
    ''' <summary>
    ''' Opens the SER events page.
    ''' </summary>
    Private Sub NavBarItemSEREventos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSEREventos.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_Eventos
    End Sub
    ''' <summary>
    ''' Opens the rate page of the SER group.
    ''' </summary>
    Private Sub NavBarItemSERTaxa_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSERTaxa.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_Taxa
    End Sub
    ''' <summary>
    ''' Opens the GSM page of the SER group, separate from the GSM region's own pages.
    ''' </summary>
    Private Sub NavBarItemSERGSM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSERGSM.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_GSM
    End Sub
    ''' <summary>
    ''' Opens the NMEA page.
    ''' </summary>
    Private Sub NavBarItemSERNMEA_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSERNMEA.LinkClicked
        XtraTabControl1.SelectedTabPage = TP_SER_NMEA
    End Sub

#End Region

#Region " Sistema "

    ' Comandos Específicos
    Private Sub NavBarItemSISCmdEspec_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSISCmdEspec.LinkClicked
        ' Opens the specific commands page.
        XtraTabControl1.SelectedTabPage = TP_SIS_CmdEspec
    End Sub

    '' Diferença do Fuso-Horário
    Private Sub NavBarItemSISFuso_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSISFuso.LinkClicked
        ' Opens the time zone offset page.
        XtraTabControl1.SelectedTabPage = TP_SIS_Fuso
    End Sub

    '' Unidade de Velocidade
    Private Sub NavBarItemSISUnidVeloc_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSISUnidVeloc.LinkClicked
        ' Opens the speed unit page.
        XtraTabControl1.SelectedTabPage = TP_SIS_UnidVeloc
    End Sub

#End Region

#Region " SMS "

    '' Origem
    Private Sub NavBarItemSMSOrigem_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSMSOrigem.LinkClicked
        ' Opens the SMS origin page.
        XtraTabControl1.SelectedTabPage = TP_SMS_Origem
    End Sub

    '' Espera
    Private Sub NavBarItemSMSEspera_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSMSEspera.LinkClicked
        ' Opens the SMS wait page.
        XtraTabControl1.SelectedTabPage = TP_SMS_Espera
    End Sub

    '' Números
    Private Sub NavBarItemSMSNumeros_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemSMSNumeros.LinkClicked
        ' Opens the SMS numbers page.
        XtraTabControl1.SelectedTabPage = TP_SMS_Numeros
    End Sub

#End Region

#Region " Tracker "

    '' Configurar
    Private Sub NavBarItemTRKConfigurar_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRKConfigurar.LinkClicked
        ' Tracker pages use the TRK prefix, and each item opens the page with the same suffix.
        XtraTabControl1.SelectedTabPage = TP_TRK_Configurar
    End Sub

    '' Modo
    Private Sub NavBarItemTRKModo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRKModo.LinkClicked
        ' Opens the tracker mode page.
        XtraTabControl1.SelectedTabPage = TP_TRK_Modo
    End Sub

    '' Parâmetros
    Private Sub NavBarItemTRKParametros_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRKParametros.LinkClicked
        ' Opens the tracker parameters page.
        XtraTabControl1.SelectedTabPage = TP_TRK_Parametros
    End Sub

    '' Velocidade
    Private Sub NavBarItemTRKVelocidade_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRKVelocidade.LinkClicked
        ' Opens the tracker speed page.
        XtraTabControl1.SelectedTabPage = TP_TRK_Velocidade
    End Sub

    '' Odometro
    Private Sub NavBarItemTRKOdometro_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRKOdometro.LinkClicked
        ' Opens the odometer page.
        XtraTabControl1.SelectedTabPage = TP_TRK_Odometro
    End Sub
#End Region

#Region " Voz "
    '' Origem
    Private Sub NavBarItemVOZChamadas_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemVOZOrigem.LinkClicked
        ' The method name says Chamadas, but it handles NavBarItemVOZOrigem; the page opened is
        ' TP_VOZ_Chamadas.
        XtraTabControl1.SelectedTabPage = TP_VOZ_Chamadas
    End Sub

    '' Números
    Private Sub NavBarItemVOZNumeros_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemVOZNumeros.LinkClicked
        ' Opens the voice numbers page.
        XtraTabControl1.SelectedTabPage = TP_VOZ_Numeros
    End Sub


#End Region

#End Region

    '' Pulsos
    Private Sub NavBarItemINPPulsos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPPulsos.LinkClicked
        ' The handlers from here on sit outside the navigation regions but follow the same
        ' one-line pattern. Region placement has no effect on compilation or on event binding.
        XtraTabControl1.SelectedTabPage = TP_INP_Pulsos
    End Sub

    '' Tendo Trabalho
    Private Sub NavBarItemINPTrabalho_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemINPTrabalho.LinkClicked
        ' Opens the working input page.
        XtraTabControl1.SelectedTabPage = TP_INP_Trabalho
    End Sub

    '' Retorno
    Private Sub NavBarItemGSMRetorno_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGSMRetorno.LinkClicked
        ' Opens the GSM return page.
        XtraTabControl1.SelectedTabPage = TP_GSM_Retorno
    End Sub

    '' SIM
    Private Sub NavBarItemGsmSIM_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGsmSIM.LinkClicked
        ' The item is named NavBarItemGsmSIM, in mixed case, and opens TP_GSM_SIM.
        XtraTabControl1.SelectedTabPage = TP_GSM_SIM
    End Sub

    '' GPRS - Servidor DNS
    Private Sub NavBarItemGPRSServidorDNS_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSServidorDNS.LinkClicked
        ' DNS server page, distinct from the two numbered GPRS server pages.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Servidor_DNS
    End Sub
    '' GPRS - Servidor 2
    Private Sub NavBarItemGPRSServidor2_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSServidor2.LinkClicked
        ' Second server page; the first is opened by the handler for NavBarItemGPRSServidor1.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Servidor2
    End Sub

    '' GPRS - Servidor de Atualizacao
    Private Sub NavBarItemGprsServidorAtualizacao_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGprsServidorAtualizacao.LinkClicked
        ' Opens the update server page.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Atualizacao
    End Sub
    '' GPRS - APN
    Private Sub NavBarItemGprsAPN_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGprsAPN.LinkClicked
        ' Opens the APN page.
        XtraTabControl1.SelectedTabPage = TP_GPRS_APN
    End Sub

    '' Distancia
    Private Sub NavBarItemEnDistancia_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemEnDistancia.LinkClicked
        ' Distance page of the EN group.
        XtraTabControl1.SelectedTabPage = TP_EN_Distancia
    End Sub

    '' Tensoes
    Private Sub NavBarItemEnTensao_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemEnTensao.LinkClicked
        ' Opens the voltage page.
        XtraTabControl1.SelectedTabPage = TP_EN_Tensao
    End Sub

    '' Alarmes
    Private Sub NavBarItemEnAlarmes_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemEnAlarmes.LinkClicked
        ' Opens the alarms page.
        XtraTabControl1.SelectedTabPage = TP_EN_Alarmes
    End Sub

    '' Detectar Movimento do Veículo
    Private Sub NavBarItemENMovimento_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemENMovimento.LinkClicked
        ' Opens the vehicle movement page.
        XtraTabControl1.SelectedTabPage = TP_EN_Movimento
    End Sub

    '' USB Espera
    Private Sub NavBarItemUSBEspera_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemUSBEspera.LinkClicked
        ' Opens the USB wait page.
        XtraTabControl1.SelectedTabPage = TP_USB_Espera
    End Sub

    '' USB Eventos
    Private Sub NavBarItemUSBEventos_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemUSBEventos.LinkClicked
        ' Opens the USB events page.
        XtraTabControl1.SelectedTabPage = TP_USB_Eventos
    End Sub

    '' TRM - Destino do Relatório
    Private Sub NavBarItemTRMDestino_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemTRMDestino.LinkClicked
        ' Opens the report destination page.
        XtraTabControl1.SelectedTabPage = TP_TRM_Destino
    End Sub

    '' GPRS - Reenvio de Dados
    Private Sub NavBarItemGPRSReenvio_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemGPRSReenvio.LinkClicked
        ' Resend page, reached from the GPRS group though declared here.
        XtraTabControl1.SelectedTabPage = TP_GPRS_Reenvio
    End Sub

    '' Vídeo - Configurações
    Private Sub NavBarItemVideo_LinkClicked(ByVal sender As System.Object, ByVal e As DevExpress.XtraNavBar.NavBarLinkEventArgs) Handles NavBarItemVideo.LinkClicked
        ' The Video item opens TP_VID_Config.
        XtraTabControl1.SelectedTabPage = TP_VID_Config
    End Sub

#End Region

#Region "Funções Janela de Status"
    ''' <summary>
    ''' These delegate types fix the signatures that Control.Invoke or an event subscription must
    ''' match. The two progress delegates after them match ShowProgressWindow and HideProgressWindow
    ''' parameter for parameter.
    ''' </summary>
    Private Delegate Sub GetUnitCamerasDelegate(ByVal UnitID As String)

    ''' <summary>
    ''' This callback takes a single DSHelios.EventsRow.
    ''' </summary>
    Public Delegate Sub UpdateInterfaceCallBack(ByVal dr As DSHelios.EventsRow)


    ''' <summary>
    ''' This handler type takes a single string value.
    ''' </summary>
    Public Delegate Sub ShowWindowPanelEventHandler(ByVal value As String)

    ''' <summary>
    ''' This handler type takes no arguments.
    ''' </summary>
    Public Delegate Sub ShowRuleWindowEventHandler()

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Shows the embedded status panel with a caption and description, creating it on first use,
    ''' and can be called from any thread.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Off the UI thread the method calls itself again through Invoke, which blocks until
            ' the UI thread has run it. The argument array must list Caption then Description to
            ' match the delegate.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else

                ' The status window is built only when the field is empty. Later calls reuse it,
                ' so the Cancelled handler is attached only when a new window is created.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel must be False before Parent is set, because WinForms will not
                    ' accept a top-level form as a child control, and the Parent assignment would
                    ' throw.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    ' With no control box and no border, the form shows as a plain panel inside
                    ' this form rather than as a separate window.
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                ' Caption and description are refreshed on every call, whether the window is new
                ' or reused.
                fStatusWnd.ShowWindow(Caption, Description)
                ' The window is raised again because other child controls may have been brought
                ' forward since it was created.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Failures are reported as the full exception text and not rethrown, so the caller
            ' carries on.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Hides the status panel without disposing it, so a later ShowProgressWindow reuses the same
    ''' instance.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try

            ' Off the UI thread, the call is re-issued through Invoke and waits for completion.
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else

                ' Nothing happens if the panel was never shown.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is attached to fStatusWnd.Cancelled. Its body is empty, so a cancel from the
    ''' panel stops nothing in this form.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
#End Region
End Class
