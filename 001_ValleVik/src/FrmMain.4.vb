' Main MDI shell form that turns menu clicks and named requests into child windows inside a tabbed
' MDI area. Menu handlers and FormRequest call the same Open* methods, so both entry points behave
' alike. The login dialog raises NewUser, which closes the open windows, reopens the menu form and
' rebuilds the title from SClass. FindWindow and ShowFormInControl cooperate: the first reselects
' an existing tab whose caption matches a form, and the second docks a new form as a tab and
' restyles the tab headers. The status panels are updated through BeginInvoke when called off the
' form's thread.
Imports System.Data.SqlClient
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel
Imports DevExpress.UserSkins
Imports DevExpress.Utils
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraBars.Helpers
Imports DevExpress.XtraEditors
Imports DevExpress.XtraTabbedMdi
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Form Events "

    Private Sub GruposDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GruposDeVeiculosToolStripMenuItem.Click
        ' Each menu handler below only delegates to an Open* method; FormRequest calls the same
        ' methods, so a window behaves the same whether it is opened from this menu strip or from
        ' the menu form.
        OpenVeiculosGrupos()
    End Sub

    Private Sub TiposDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDeVeiculosToolStripMenuItem.Click

    End Sub

    Private Sub MarcasDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MarcasDeVeiculosToolStripMenuItem.Click
        ' This handler and the next open the same modal form and differ only in MyTab (0 here, 1
        ' below); Using disposes the dialog once ShowDialog returns, so every click builds a fresh
        ' instance owned by this form.
        Using frm As New FrmVeiculosModelo With {.MyTab = 0}
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub ModelosDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ModelosDeVeiculosToolStripMenuItem.Click
        Using frm As New FrmVeiculosModelo With {.MyTab = 1}
            frm.ShowDialog(Me)
        End Using
    End Sub

    Private Sub CoresDeVeiculosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CoresDeVeiculosToolStripMenuItem.Click

    End Sub

    Private Sub TiposDeCombustiveisToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDeCombustiveisToolStripMenuItem.Click

    End Sub

    Private Sub TiposDePlacasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TiposDePlacasToolStripMenuItem.Click

    End Sub

    Private Sub ListaDeUnidadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaDeUnidadesToolStripMenuItem.Click
        OpenListaUnidades()
    End Sub

    Private Sub ConfiguraçãoDeUnidadesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConfiguracaoDeUnidadesToolStripMenuItem.Click
        OpenUnidadesConfig()
    End Sub

    Private Sub AtribuiçõesDeEquipamentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtribuiçõesDeEquipamentosToolStripMenuItem.Click
        OpenAtribuicaoEquipamentos()
    End Sub

    Private Sub CadastroDeEquipamentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeEquipamentosToolStripMenuItem.Click
        OpenUnidadesCadastrar()
    End Sub

    Private Sub TransferênciaDeEquipamentosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TransferênciaDeEquipamentosToolStripMenuItem.Click
        OpenUnidadesTransfer()
    End Sub

    Private Sub ListaDeMotoristasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListaDeMotoristasToolStripMenuItem.Click
        OpenMotoristasTab0()
    End Sub

    Private Sub CadastroDeMotoristasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CadastroDeMotoristasToolStripMenuItem.Click
        OpenMotoristasTab1()
    End Sub

    Private Sub AbastecimentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AbastecimentoToolStripMenuItem.Click
        OpenAbastecimento()
    End Sub

    Private Sub ConsumoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ConsumoToolStripMenuItem.Click
        OpenConsumo()
    End Sub

    Private Sub AlertasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AlertasToolStripMenuItem.Click
        OpenAlertas()
    End Sub

    Private Sub ComandosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComandosToolStripMenuItem.Click
        OpenComandos()
    End Sub

    Private Sub EventosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventosToolStripMenuItem.Click
        OpenEventos()
    End Sub

    Private Sub EventosRegiaoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EventosRegiaoToolStripMenuItem.Click
        OpenEventosRegiao()
    End Sub

    Private Sub MensagensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MensagensToolStripMenuItem.Click
        OpenMensagens()
    End Sub

    Private Sub MonitoramentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitoramentoToolStripMenuItem.Click
        OpenMonitoramento()
    End Sub

    Private Sub MonitoramentoRegiaoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MonitoramentoRegiaoToolStripMenuItem.Click
        OpenMonitoramentoRegiao()
    End Sub

    Private Sub RastreamentoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RastreamentoToolStripMenuItem.Click
        OpenRastreamento()
    End Sub

    Private Sub AtribuiçõesDeMonitoramentoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AtribuiçõesDeMonitoramentoToolStripMenuItem.Click
        OpenAtribuicoes()
    End Sub

    Private Sub PersonalizacaoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PersonalizacaoToolStripMenuItem.Click
        OpenUnidadesPersonalizar()
    End Sub

    Private Sub QuilometragemToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QuilometragemToolStripMenuItem.Click
        OpenQuilometragem()
    End Sub

    Private Sub VideoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VideoToolStripMenuItem.Click
        OpenVideo()
    End Sub

    Private Sub PontosDeReferenciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PontosDeReferenciaToolStripMenuItem.Click
        OpenPDR()
    End Sub

    Private Sub RotasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RotasToolStripMenuItem.Click
        OpenRotas()
    End Sub

    Private Sub ControleDeRotasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ControleDeRotasToolStripMenuItem.Click
        OpenRotasControle()
    End Sub

    Private Sub UnidadesMaisProximasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles UnidadesMaisProximasToolStripMenuItem.Click
        OpenRanking()
    End Sub

    Private Sub MapaFixoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MapaFixoToolStripMenuItem.Click

    End Sub

    Private Sub MacrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MacrosToolStripMenuItem.Click

    End Sub

    Private Sub CronogramaLogisticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CronogramaLogisticoToolStripMenuItem.Click

    End Sub

    Private Sub CronogramaLogísticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CronogramaLogísticoToolStripMenuItem.Click
        OpenTimeLine()
    End Sub

    Private Sub JustificativasDeAtrasoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles JustificativasDeAtrasoToolStripMenuItem.Click
        OpenTimeLineReason("")
    End Sub

    Private Sub RelatoriosDeCronogramaLogisticoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RelatoriosDeCronogramaLogisticoToolStripMenuItem.Click
        OpenTimeLineReports()
    End Sub

    Private Sub CronogramaEstatToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EstatísticasDeCronogramasToolStripMenuItem.Click
        OpenCronogramaEstatistica()
    End Sub

    Private Sub ExcluirMultiplosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ExcluirMultiplosToolStripMenuItem.Click
        OpenTimeLineExcluir()
    End Sub

    Private Sub CercasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CercasToolStripMenuItem.Click
        OpenCercas()
    End Sub

    Private Sub ReplayToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ReplayToolStripMenuItem.Click
        OpenReplay()
    End Sub

    Private Sub ViagensToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ViagensToolStripMenuItem.Click

    End Sub

    Private Sub RptAlertasToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptAlertasToolStripMenuItem.Click
        OpenListaAlertas()
    End Sub

    Private Sub RptAnaliseDePercursoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptAnaliseDePercursoToolStripMenuItem.Click
        OpenLogisticaPercurso()
    End Sub

    Private Sub RptTempoDeParadaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptTempoDeParadaToolStripMenuItem.Click
        OpenLogisticaTempoParada()
    End Sub

    Private Sub RptPerfilDeVelocidadeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptPerfilDeVelocidadeToolStripMenuItem.Click
        OpenLogisticaPerfilVelocidade()
    End Sub

    Private Sub RptDistanciaPercorridaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptDistanciaPercorridaToolStripMenuItem.Click
        OpenLogisticaDistancia()
    End Sub

    Private Sub RptAlertasToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        OpenListaAlertas()
    End Sub

    Private Sub RptComandosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptComandosToolStripMenuItem.Click
        OpenListaComandos()
    End Sub

    Private Sub EventosToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptEventosToolStripMenuItem.Click
        OpenListaEventos()
    End Sub

    Private Sub RptPosicoesToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptPosicoesToolStripMenuItem.Click
        OpenListaPosicoes()
    End Sub

    Private Sub RptMensagensDeTextoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptMensagensDeTextoToolStripMenuItem.Click
        OpenListaMensagens()
    End Sub

    Private Sub RptParametrosToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RptParametrosToolStripMenuItem.Click
        OpenListaParametros()
    End Sub

    Private Sub TelemetriaPesoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelemetriaPesoToolStripMenuItem.Click
        OpenTelemetriaPeso()
    End Sub

    Private Sub TelemetriaComparativoToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelemetriaComparativoToolStripMenuItem.Click
        OpenTelemetriaComparativo()
    End Sub

    Private Sub TelemetriaHistoricoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelemetriaHistoricoToolStripMenuItem.Click
        OpenTelemetriaHistorico()
    End Sub

    Private Sub TelemetriaLimitesDeClassificacaoToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TelemetriaLimitesDeClassificacaoToolStripMenuItem.Click
        OpenTelemetriaClassificacao()
    End Sub

    Private Sub SetText()
        '
        '.: Seta o Titulo do Formulário
        '
        Dim text As String = String.Empty
        text = String.Format("{0}  v{1}", My.Application.Info.ProductName.ToUpper, My.Application.Info.Version.ToString)

        '
        '.: Exibe o Dominio
        '
        If SClass.Domain <> "" Then
            text += String.Format(" - {0}@{1}", SClass.UsrName.ToLower, SClass.Domain)
        End If

        '
        '.: Carrega o texto no label
        '
        LabelTitle.Text = text

    End Sub

    ''' <summary>
    ''' Handler for the login dialog's NewUser event, subscribed in OpenLogin. Windows are closed
    ''' first so nothing from the previous session stays open; the menu is then reopened and the
    ''' title rebuilt from the SClass values current after the login.
    ''' </summary>
    Private Sub NewUser()
        '
        '.: Acompanha o Login
        '
        CloseWindows()
        OpenMenu()
        SetText()

    End Sub

    ' Both panels are told also from other threads (the live feed's, the pool thread ending a window's
    ' worker), so their texts are set on this form's thread.
    Private Delegate Sub ShowPanelCallBack(ByVal value As String)

    ''' <summary>
    ''' When called from another thread, BeginInvoke posts this same method to the form's thread
    ''' without waiting, and on that second pass InvokeRequired is false, so the text is assigned
    ''' there; any exception, for example when the form has no handle, is discarded.
    ''' </summary>
    Private Sub ShowSystemPanel(ByVal value As String)
        Try
            If Me.InvokeRequired Then
                Me.BeginInvoke(New ShowPanelCallBack(AddressOf ShowSystemPanel), New Object() {value})
            Else
                SystemPanel.Text = value
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Same marshalling pattern as ShowSystemPanel, applied to the window panel.
    ''' </summary>
    Private Sub ShowWindowPanel(ByVal value As String)
        Try
            If Me.InvokeRequired Then
                Me.BeginInvoke(New ShowPanelCallBack(AddressOf ShowWindowPanel), New Object() {value})
            Else
                WindowPanel.Text = value
            End If
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Unlike the two panels above, this one has no InvokeRequired check; its caller here is the
    ''' TimerDateTime tick handler.
    ''' </summary>
    Private Sub ShowDateTimePanel(ByVal value As String)
        Try
            DateTimePanel.Text = value
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TimerDateTime_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerDateTime.Tick
        ' On every tick the panel shows the current local time, formatted with the pattern kept in
        ' the resource DateTimeFormatExt.
        ShowDateTimePanel(Format(Date.Now, My.Resources.Resource.DateTimeFormatExt))
    End Sub

#End Region

#Region " Form Request "

    ''' <summary>
    ''' Maps a form name raised by the menu form's FormRequest event (attached in OpenMenu) to its
    ''' opener. Names that match no Case are ignored. A few names do not match their opener's name:
    ''' "FrmTimeLineEstat" opens OpenCronogramaEstatistica and "FrmSettings" opens
    ''' OpenConfiguracoes.
    ''' </summary>
    Private Sub FormRequest(ByVal FormName As String)
        Select Case FormName
            Case "FrmLogin"
                OpenLogin()
            Case "FrmMonitoramento"
                OpenMonitoramento()
            Case "FrmMonitoramentoRegiao"
                OpenMonitoramentoRegiao()
            Case "FrmAlertas"
                OpenAlertas()
            Case "FrmComandos"
                OpenComandos()
            Case "FrmEventos"
                OpenEventos()
            Case "FrmEventosRegiao"
                OpenEventosRegiao()
            Case "FrmRanking"
                OpenRanking()
            Case "FrmReplay"
                OpenReplay()
            Case "FrmVideo"
                OpenVideo()
            Case "FrmAtribEquipamentos"
                OpenAtribuicaoEquipamentos()
            Case "FrmListaUnidades"
                OpenListaUnidades()
            Case "FrmListaEventos"
                OpenListaEventos()
            Case "FrmListaComandos"
                OpenListaComandos()
            Case "FrmListaPosicoes"
                OpenListaPosicoes()
            Case "FrmListaMensagens"
                OpenListaMensagens()
            Case "FrmListaAlertas"
                OpenListaAlertas()
            Case "FrmPDR"
                OpenPDR()
            Case "FrmRotas"
                OpenRotas()
            Case "FrmRotasControle"
                OpenRotasControle()
            Case "FrmUsuarios"
                OpenUsuarios()
            Case "FrmGrupos"
                OpenGrupos()
            Case "FrmRegras"
                OpenRegras()
            Case "FrmAtribuicoes"
                OpenAtribuicoes()
            Case "FrmContas"
                OpenContas()
            Case "FrmLogisticaPercurso"
                OpenLogisticaPercurso()
            Case "FrmLogisticaTempoParada"
                OpenLogisticaTempoParada()
            Case "FrmLogisticaPerfilVelocidade"
                OpenLogisticaPerfilVelocidade()
            Case "FrmLogisticaDistancia"
                OpenLogisticaDistancia()
            ' The "<Tab0>" and "<Tab1>" suffixes are part of the requested name and pick which tab
            ' the vehicle or driver window opens on; a plain "FrmVeiculos" would match nothing.
            Case "FrmVeiculos<Tab0>"
                OpenVeiculosTab0()
            Case "FrmVeiculos<Tab1>"
                OpenVeiculosTab1()
            Case "FrmVeiculosGrupos"
                OpenVeiculosGrupos()
            Case "FrmMotoristas<Tab0>"
                OpenMotoristasTab0()
            Case "FrmMotoristas<Tab1>"
                OpenMotoristasTab1()
            Case "FrmMensagens"
                OpenMensagens()
            Case "FrmRastreamento"
                OpenRastreamento()
            Case "FrmTimeLine"
                OpenTimeLine()
            Case "FrmTimeLineReports"
                OpenTimeLineReports()
            Case "FrmTimeLineEstat"
                OpenCronogramaEstatistica()
            Case "FrmQuilometragem"
                OpenQuilometragem()
            Case "FrmTelemetriaHistorico"
                OpenTelemetriaHistorico()
            Case "FrmTelemetriaComparativo"
                OpenTelemetriaComparativo()
            Case "FrmTelemetriaPeso"
                OpenTelemetriaPeso()
            Case "FrmTelemetriaClassificacao"
                OpenTelemetriaClassificacao()
            Case "FrmDominio"
                OpenDominio()
            Case "FrmSettings"
                OpenConfiguracoes()
            Case "FrmLocalidades"
                OpenLocalidades()
            Case "FrmUnidadesPersonalizar"
                OpenUnidadesPersonalizar()
            Case "FrmUnidadesConfig"
                OpenUnidadesConfig()
            Case "FrmUnidadesCadastrar"
                OpenUnidadesCadastrar()
            Case "FrmUnidadesTransfer"
                OpenUnidadesTransfer()
            Case "FrmAbastecimento"
                OpenAbastecimento()
            Case "FrmConsumo"
                OpenConsumo()
            Case "FrmCercas"
                OpenCercas()
        End Select
    End Sub

#End Region

#Region " Open From "

    Private Sub OpenLogin()
        Try
            ' Only one login dialog is kept in fLogin; the previous one is disposed before a new
            ' instance replaces it.
            If Not IsNothing(fLogin) Then fLogin.Dispose()
            fLogin = New FrmLogin()
            ' The handler is attached before ShowDialog because NewUser is raised before it
            ' returns. It is detached afterwards so the next login dialog does not stack a
            ' second subscription.
            AddHandler fLogin.NewUser, AddressOf NewUser
            fLogin.ShowDialog()
            RemoveHandler fLogin.NewUser, AddressOf NewUser
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OpenMenu()
        Try
            ' If the menu already has a tab, FindWindow selects it and nothing else runs.
            ' FormRequest is attached only when a new menu form is created, so repeated calls do
            ' not add duplicate subscriptions; the handler is attached after the form is shown as
            ' a tab.
            If FindWindow(fMenu) = False Then
                fMenu = New FrmMenu()
                ShowFormInControl(fMenu)
                AddHandler fMenu.FormRequest, AddressOf FormRequest
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OpenMonitor()
        Try
            ' Only the user named "MASTER" gets this window; everyone else returns silently. There
            ' is no FindWindow check, so each call creates and docks a new monitor form.
            If SClass.UsrName <> "MASTER" Then
                Exit Sub
            End If
            fMonitor = New FrmTcpMonitor()
            ShowFormInControl(fMonitor)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OpenDominio()
        ' The domain window opens for "MASTER" or for a user holding right "102"; otherwise the
        ' call does nothing. This method has no Try block, so an exception while creating or
        ' showing the form reaches the caller, which for a request is FormRequest.
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("102") Then
            If FindWindow(fDominio) = False Then
                fDominio = New FrmDominio()
                ShowFormInControl(fDominio)
            End If
        End If
    End Sub

    Private Sub OpenConfiguracoes()
        Try
            ' The settings dialog is kept in fSettings after it closes and is disposed only on the
            ' next call, just before a new instance is built.
            If Not IsNothing(fSettings) Then fSettings.Dispose()
            fSettings = New FrmSettings()
            fSettings.ShowDialog()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub OpenLocalidades()
        Try
            ' Using disposes this dialog as soon as ShowDialog returns, so no reference outlives
            ' the call.
            Using frm As New FrmLocalidades()
                frm.ShowDialog()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns True and selects the matching tab when a page's caption equals frm.Text; the match
    ''' uses caption text, not form identity. Example: if fDominio.Text is "Domínio" and a tab
    ''' titled "Domínio" is open, that tab becomes active and callers skip creating a new form.
    ''' Nothing, no match, or any exception all give False, so the caller goes on to create a new
    ''' window.
    ''' </summary>
    Private Function FindWindow(ByVal frm As Form) As Boolean
        Try
            If IsNothing(frm) = False Then
                For Each Pagina As XtraMdiTabPage In XtraTabbedMdiManager1.Pages
                    If frm.Text = Pagina.Text Then
                        XtraTabbedMdiManager1.SelectedPage = Pagina
                        Return True
                    End If
                Next
            End If
            Return False
        Catch
            Return False
        End Try
    End Function

    Public Sub ShowFormInControl(ByVal frm As XtraForm)
        Try
            ' MdiParent must be set before Show so the tabbed MDI manager creates a page for the
            ' form; the Pages(frm) lookup below depends on that page already existing.
            frm.MdiParent = Me
            frm.Show()
            ' The header element comes from the skin resolved through the page's tab control
            ' look-and-feel, not from this page alone, so each call applies the same margins (6
            ' top, 5 bottom, 12 left and right) to that skin's tab headers.
            Dim headerElement As SkinElement = TabSkins.GetSkin(XtraTabbedMdiManager1.Pages(frm).TabControl.LookAndFeel.ActiveLookAndFeel)(TabSkins.SkinTabHeader)
            headerElement.ContentMargins.Top = 6
            headerElement.ContentMargins.Bottom = 5
            headerElement.ContentMargins.Left = 12
            headerElement.ContentMargins.Right = 12
            ' LayoutChanged makes the MDI manager recompute tab sizes so the new header margins
            ' take effect right away; without it the change would wait for the next layout pass.
            XtraTabbedMdiManager1.LayoutChanged()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Overload for plain Form with the same steps as the XtraForm version; VB overload resolution
    ''' sends XtraForm arguments to the other overload, and any failure is discarded the same way.
    ''' </summary>
    Public Sub ShowFormInControl(ByVal frm As Form)
        Try
            frm.MdiParent = Me
            frm.Show()
            Dim headerElement As SkinElement = TabSkins.GetSkin(XtraTabbedMdiManager1.Pages(frm).TabControl.LookAndFeel.ActiveLookAndFeel)(TabSkins.SkinTabHeader)
            headerElement.ContentMargins.Top = 6
            headerElement.ContentMargins.Bottom = 5
            headerElement.ContentMargins.Left = 12
            headerElement.ContentMargins.Right = 12
            XtraTabbedMdiManager1.LayoutChanged()
        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
