' Places a menu panel on the form and turns clicks on the menu's hyperlink editors into requests
' for other screens. Realocar centres MenuPanel against the form's width and height, pinning it to
' the top-left edge when the form is smaller than the panel. Each link handler raises FormRequest
' with a form name string, so opening that screen is left to whoever handles the event. The update
' link calls UpdateApp directly instead, and the Resize and Shown handlers are empty, so neither
' moves the panel.
Partial Public Class FrmMenu
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Inicialização"

    ''' <summary>
    ''' Empty, so resizing the form leaves MenuPanel where it was.
    ''' </summary>
    Private Sub FrmMenu_Resize(sender As Object, e As EventArgs) Handles Me.Resize
    End Sub

    ''' <summary>
    ''' Empty, so showing the form does not position MenuPanel either.
    ''' </summary>
    Private Sub FrmMenu_Shown(sender As Object, e As EventArgs) Handles Me.Shown
    End Sub

    ''' <summary>
    ''' Centres MenuPanel by halving the spare space on each axis and falls back to 0 on any axis
    ''' where the panel is larger than the form, so its top-left corner never goes off-screen.
    ''' </summary>
    Private Sub Realocar()

        ' Any exception is swallowed, leaving MenuPanel at its previous location.
        Try

            ' The division is floating-point, so left is a Double. For a form 1000 wide and a
            ' panel 600 wide, left is (1000 - 600) / 2 = 200.
            Dim left = (Me.Width - MenuPanel.Width) / 2
            ' Without this clamp a panel wider than the form would get a negative left and lose
            ' its left edge.
            If Me.Width < MenuPanel.Width Then left = 0

            ' Twenty-four is added to the form height before centring, which puts the panel 12
            ' pixels lower than exact centring. For a height of 700 and a panel of 500, top is
            ' (724 - 500) / 2 = 112.
            Dim top = ((Me.Height + 24) - MenuPanel.Height) / 2
            If (Me.Height + 24) < MenuPanel.Height Then top = 0

            ' Point takes integers, so the Doubles are converted with VB rounding to the nearest
            ' even value. For example, 200.5 becomes 200.
            Dim pt As New Point(left, top)
            MenuPanel.Location = pt

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Menu"

    ''' <summary>
    ''' The only link that does not raise FormRequest; it runs the update routine in place.
    ''' </summary>
    Private Sub HLEAtualizar_OpenLink(ByVal sender As Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEAtualizar.OpenLink
        UpdateApp()
    End Sub

    ''' <summary>
    ''' From here on, each handler passes a plain string. A misspelt name compiles fine and reaches
    ''' the event receiver unchanged, so these texts must be kept in step with whatever handles
    ''' FormRequest.
    ''' </summary>
    Private Sub HLEMonitoramento_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEMonitoramento.OpenLink
        RaiseEvent FormRequest("FrmMonitoramento")
    End Sub

    Private Sub HLERastreamento_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLERastreamento.OpenLink
        RaiseEvent FormRequest("FrmRastreamento")
    End Sub

    Private Sub HLEComandos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEComandos.OpenLink
        RaiseEvent FormRequest("FrmComandos")
    End Sub

    Private Sub HLEEventos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEEventos.OpenLink
        RaiseEvent FormRequest("FrmEventos")
    End Sub

    Private Sub HLERanking_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLERanking.OpenLink
        RaiseEvent FormRequest("FrmRanking")
    End Sub

    Private Sub HLEReplay_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEReplay.OpenLink
        RaiseEvent FormRequest("FrmReplay")
    End Sub

    Private Sub HLEVideo_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEVideo.OpenLink
        RaiseEvent FormRequest("FrmVideo")
    End Sub

    Private Sub HLEUnidadesCadastrar_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEUnidadesCadastrar.OpenLink
        RaiseEvent FormRequest("FrmUnidadesCadastrar")
    End Sub

    Private Sub HLEUnidadesConfig_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEUnidadesConfig.OpenLink
        RaiseEvent FormRequest("FrmUnidadesConfig")
    End Sub

    ''' <summary>
    ''' The Handles clause, not the method name, decides the wiring: this handler listens to
    ''' HLEUnidadesLista.
    ''' </summary>
    Private Sub HLEListaUnidades_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEUnidadesLista.OpenLink
        RaiseEvent FormRequest("FrmListaUnidades")
    End Sub

    Private Sub HLEAtribEquipamentos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEAtribEquipamentos.OpenLink
        RaiseEvent FormRequest("FrmAtribEquipamentos")
    End Sub

    Private Sub HLEListaEventos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEListaEventos.OpenLink
        RaiseEvent FormRequest("FrmListaEventos")
    End Sub

    Private Sub HLEListaComandos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEListaComandos.OpenLink
        RaiseEvent FormRequest("FrmListaComandos")
    End Sub

    Private Sub HLEListaPosicoes_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEListaPosicoes.OpenLink
        RaiseEvent FormRequest("FrmListaPosicoes")
    End Sub

    Private Sub HLEListaMensagens_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEListaMensagens.OpenLink
        RaiseEvent FormRequest("FrmListaMensagens")
    End Sub

    Private Sub HLEListaAlertas_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEListaAlertas.OpenLink
        RaiseEvent FormRequest("FrmListaAlertas")
    End Sub

    Private Sub HLEAlertas_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEAlertas.OpenLink
        RaiseEvent FormRequest("FrmAlertas")
    End Sub

    ''' <summary>
    ''' The references link requests "FrmPDR", a name that does not follow the link's own name the
    ''' way the other handlers do.
    ''' </summary>
    Private Sub HLEReferencias_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEReferencias.OpenLink
        RaiseEvent FormRequest("FrmPDR")
    End Sub

    Private Sub HLERotas_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLERotas.OpenLink
        RaiseEvent FormRequest("FrmRotas")
    End Sub

    Private Sub HLEUsuarios_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEUsuarios.OpenLink
        RaiseEvent FormRequest("FrmUsuarios")
    End Sub

    Private Sub HLEGrupos_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEGrupos.OpenLink
        RaiseEvent FormRequest("FrmGrupos")
    End Sub

    ''' <summary>
    ''' The four logistics links each request their own form, named after the link.
    ''' </summary>
    Private Sub HLELogisticaPercurso_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLELogisticaPercurso.OpenLink
        RaiseEvent FormRequest("FrmLogisticaPercurso")
    End Sub

    Private Sub HLELogisticaTempoParada_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLELogisticaTempoParada.OpenLink
        RaiseEvent FormRequest("FrmLogisticaTempoParada")
    End Sub

    Private Sub HLELogisticaPerfilVelocidade_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLELogisticaPerfilVelocidade.OpenLink
        RaiseEvent FormRequest("FrmLogisticaPerfilVelocidade")
    End Sub

    Private Sub HLELogisticaDistancia_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLELogisticaDistancia.OpenLink
        RaiseEvent FormRequest("FrmLogisticaDistancia")
    End Sub

    ''' <summary>
    ''' Switching user is requested the same way as any screen, by asking for "FrmLogin".
    ''' </summary>
    Private Sub HLETrocarUsuario_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLETrocarUsuario.OpenLink
        RaiseEvent FormRequest("FrmLogin")
    End Sub

    ''' <summary>
    ''' This handler has no Handles clause, so no control in this file triggers it.
    ''' </summary>
    Private Sub HLECadastroRegras_OpenLink(ByVal sender As System.Object, ByVal e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs)
        RaiseEvent FormRequest("FrmRegras")
    End Sub

#End Region

End Class
