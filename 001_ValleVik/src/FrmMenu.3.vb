Imports System.ServiceModel
Imports DevExpress.XtraEditors
Imports ValleVik.FrmMenu

Partial Public Class FrmMenu
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Some names carry a tab suffix, such as "FrmVeiculos&lt;Tab1&gt;". The menu only passes the
    ''' string on, so any splitting of the suffix is left to the handler.
    ''' </summary>
    Public Delegate Sub FormRequestEventHandler(ByVal FormName As String)

    ''' <summary>
    ''' These signatures must match ShowProgressWindow and HideProgressWindow, because Invoke calls
    ''' those same methods again on the UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

#Region "Obsolete..."

    ''' <summary>
    ''' Comando para abertura do Formulário Geral de Atribuições.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEAtribuicoes_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEAtribuicoes.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmAtribuicoes")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão Geral.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEContas_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEContas.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmContas")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Controle de Rotas de Sistema.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLERotasControle_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLERotasControle.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmRotasControle")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Personalização de Unidades.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEAPersonalizacao_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEPersonalizacao.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmUnidadesPersonalizar")

    End Sub

#End Region

#Region "Frota..."

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Veículos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEVeiculosLista_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEVeiculosLista.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmVeiculos<Tab0>")

    End Sub


    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Veículos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEVeiculosCadastro_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEVeiculosCadastro.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmVeiculos<Tab1>")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Veículos Grupos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLERepositorioGrupos_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLERepositorioGrupos.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmVeiculosGrupos")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Motoristas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEMotoristasLista_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEMotoristasLista.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmMotoristas<Tab0>")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Motoristas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEMotoristasCadastro_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEMotoristasCadastro.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmMotoristas<Tab1>")

    End Sub

#End Region

#Region "Mensagens Evento..."

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Mensagens.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEMensagens_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEMensagens.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmMensagens")

    End Sub

#End Region

#Region "TimeLine (cronogramas)..."

    ''' <summary>
    ''' Comando para abertura do Formulário de visualização de jornadas logísticas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLECronogramaLogistico_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLECronogramaLogistico.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTimeLine")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de visualização de estatísticas de jornadas logísticas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLECronogramaEstatistica_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLECronogramaEstatistica.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTimeLineEstat")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de visualização de relatórios de jornadas logísticas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLECronogramaRelatorios_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLECronogramaRelatorios.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTimeLineReports")

    End Sub

#End Region

#Region "Telemetria..."

    ''' <summary>
    ''' Comando para abertura do Formulário de Localização de Histórico de Telemetria.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLETelemetria_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLETelemetria.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTelemetriaHistorico")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Comparativo de Telemetria.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLETelemetriaComparativo_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLETelemetriaComparativo.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTelemetriaComparativo")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Peso dos Veículos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLETelemetriaPeso_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLETelemetriaPeso.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTelemetriaPeso")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Classificação de telemetria.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLETelemetriaClassificacao_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLETelemetriaClassificacao.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmTelemetriaClassificacao")

    End Sub

#End Region

#Region "Monitoramento..."

    ''' <summary>
    ''' Comando para abertura do Formulário de Monitoramento de Áreas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEMonitoramentoRegiao_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEMonitoramentoRegiao.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmMonitoramentoRegiao")

    End Sub

#End Region

#Region "Gerenciar as Opções de Configuração e Domínios do Sistema..."

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Domínios Corporativos.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEGerenciarDominios_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEGerenciarDominios.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmDominio")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Configurações do Sistema.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEGerenciarConfig_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEGerenciarConfig.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmSettings")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Localidades de Sistema.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEGerenciarLocalidades_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEGerenciarLocalidades.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmLocalidades")

    End Sub

#End Region

#Region "Gestão de Áreas & Quilometragens..."

    ''' <summary>
    ''' Comando para abertura do Formulário de transferência de Veículos entre Unidades.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEUnidadesTransfer_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEUnidadesTransfer.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmUnidadesTransfer")

    End Sub


    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Quilometragens.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLEQuilometragem_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLEQuilometragem.OpenLink

        RaiseEvent FormRequest("FrmQuilometragem")

    End Sub

    ''' <summary>
    ''' Comando para abertura do Formulário de Gestão de Áreas.
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub HLECercas_OpenLink(sender As Object, e As DevExpress.XtraEditors.Controls.OpenLinkEventArgs) Handles HLECercas.OpenLink

        'Abre o formulário correspondente...
        RaiseEvent FormRequest("FrmCercas")

    End Sub

#End Region

    ''' <summary>
    ''' This may be called from any thread. Repeated calls reuse one embedded window and only change
    ''' its caption and description.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            ' Controls may only be touched on the thread that owns the form's handle. Before that
            ' handle exists, InvokeRequired is False on every thread, so no marshalling happens
            ' until the form has been created.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                ' Invoke waits until the UI thread has run the call. The calling thread therefore
                ' must not hold anything the UI thread is waiting on.
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If IsNothing(fStatusWnd) Then
                    fStatusWnd = New FrmStatusWnd
                    ' This must be set before Parent is assigned, because Windows Forms refuses to
                    ' place a top-level form inside another control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    ' With no border and no control box, the user cannot close or move the window.
                    ' It goes away only through HideProgressWindow.
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None

                    ' Assigning Parent embeds the window in this form's client area, so it moves
                    ' and closes with the menu.
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    ' This runs only inside the creation block, so the handler is attached once
                    ' however many times the window is shown.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled

                End If

                ' This runs on every call, including the first, so the caption and description
                ' always reflect the latest request.
                fStatusWnd.ShowWindow(Caption, Description)
                ' Other controls may have been brought forward since the window was created, so it
                ' is raised to the top of the z-order again on every show.
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            ' Any failure is shown to the user and swallowed, so the caller never learns that the
            ' window did not appear.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' This may be called from any thread, and it is safe to call before any show has happened.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try

            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                ' As with the show call, this waits for the UI thread to finish hiding the window.
                Me.Invoke(d)
            Else
                ' If the window was never shown, there is nothing to hide and the call does
                ' nothing.
                If Not IsNothing(fStatusWnd) Then
                    fStatusWnd.HideWindow()
                End If
            End If

        Catch ex As Exception
            ' Failures are shown and swallowed here as well, so callers carry on as if the window
            ' had been hidden.
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()

    End Sub

End Class
