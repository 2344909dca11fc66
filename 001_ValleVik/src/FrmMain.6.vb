' Opens the main form's module windows, grouped by region, and shows or hides a shared progress
' window from any thread. Each opener lets the user named MASTER through, or else asks
' DClass.UserRight for a three-digit right code, and does nothing when refused. Allowed windows
' are kept in FrmMain fields, hosted through ShowFormInControl and wired back to ShowWindowPanel.
' The timeline and statistics windows also raise events that chain into other openers here. Some
' openers reuse a window that FindWindow reports as open, while others build a new one on every
' call.
Imports System.Security.Permissions
Imports ValleVik.FrmLogin
Imports ValleVik.ModMain
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar

Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Matches ShowProgressWindow's parameters so a call from another thread can be sent back
    ''' through Invoke; the parameterless delegate below does the same for HideProgressWindow.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, _
                                        ByVal Description As String)

    Private Delegate Sub HideProgressWindowDelegate()

#Region "Modulo Ranking"

    ''' <summary>
    ''' Ranking has no FindWindow check, and neither do the Percurso, TempoParada and Distancia
    ''' logistics openers below. Each call replaces fRanking with a newly hosted form and wires the
    ''' handler on that new instance.
    ''' </summary>
    Private Sub OpenRanking()
        ' OrElse short-circuits, so UserRight is not queried for MASTER.
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("803") Then
            fRanking = New FrmRanking
            ShowFormInControl(fRanking)

            AddHandler fRanking.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    ''' <summary>
    ''' Same steps as the parameterless overload. The unit is then passed to the freshly built form,
    ''' after it is hosted and its handler is wired.
    ''' </summary>
    Private Sub OpenRanking(ByVal UnitID As String)
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("803") Then
            fRanking = New FrmRanking
            ShowFormInControl(fRanking)

            AddHandler fRanking.ShowWindowPanel, AddressOf ShowWindowPanel
            fRanking.SetRepositoryToRank(UnitID)
        End If
    End Sub

#End Region

#Region "Modulo Rotas"

    Private Sub OpenRotasControle()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("804") Then
            ' When FindWindow reports the window open, no second form is built and no handler is
            ' attached twice.
            If Not FindWindow(fRotasControle) Then
                fRotasControle = New FrmRotasControle
                ShowFormInControl(fRotasControle)

                AddHandler fRotasControle.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

#End Region

#Region "Modulo Logistica"

    Private Sub OpenLogisticaPercurso()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("805") Then
            fLogPercurso = New FrmLogisticaPercurso
            ShowFormInControl(fLogPercurso)

            AddHandler fLogPercurso.ShowWindowPanel, AddressOf ShowWindowPanel

        End If
    End Sub

    Private Sub OpenLogisticaTempoParada()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("806") Then
            fLogTempoParada = New FrmLogisticaTempoParada
            ShowFormInControl(fLogTempoParada)

            AddHandler fLogTempoParada.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

    Private Sub OpenLogisticaPerfilVelocidade()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("807") Then
            If Not FindWindow(fLogPerfilVelocidade) Then
                fLogPerfilVelocidade = New FrmLogisticaPerfilVelocidade
                ShowFormInControl(fLogPerfilVelocidade)

                AddHandler fLogPerfilVelocidade.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

    Private Sub OpenLogisticaDistancia()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("808") Then
            fLogDistancia = New FrmLogisticaDistancia
            ShowFormInControl(fLogDistancia)

            AddHandler fLogDistancia.ShowWindowPanel, AddressOf ShowWindowPanel
        End If
    End Sub

#End Region

#Region "Modulo Cronograma"

    Private Sub OpenTimeLine()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("809") Then
            If Not FindWindow(fTimeLine) Then
                fTimeLine = New FrmTimeLine
                ShowFormInControl(fTimeLine)

                AddHandler fTimeLine.ShowWindowPanel, AddressOf ShowWindowPanel
                ' These events let the timeline open other windows through this form's own
                ' openers. Reason and ranking windows opened this way still pass their own right
                ' checks.
                AddHandler fTimeLine.ShowTimeLineReasonWindow, AddressOf OpenTimeLineReason
                AddHandler fTimeLine.ShowTrackingWindow, AddressOf OpenRastreamento
                ' AddressOf binds whichever OpenRanking overload fits the event's delegate
                ' signature.
                AddHandler fTimeLine.ShowRankingWindow, AddressOf OpenRanking
                AddHandler fTimeLine.ShowReplay, AddressOf OpenReplay
            End If
        End If
    End Sub

    ''' <summary>
    ''' The date is applied to a new timeline and to an already open one alike.
    ''' </summary>
    Private Sub OpenTimeLine(ByVal ano As Integer, ByVal mes As Integer, ByVal dia As Integer)
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("809") Then
            If Not FindWindow(fTimeLine) Then
                fTimeLine = New FrmTimeLine
                ShowFormInControl(fTimeLine)

                AddHandler fTimeLine.ShowWindowPanel, AddressOf ShowWindowPanel
                AddHandler fTimeLine.ShowTimeLineReasonWindow, AddressOf OpenTimeLineReason
                AddHandler fTimeLine.ShowTrackingWindow, AddressOf OpenRastreamento
                AddHandler fTimeLine.ShowRankingWindow, AddressOf OpenRanking
                AddHandler fTimeLine.ShowReplay, AddressOf OpenReplay
            End If
            fTimeLine.ShowScheduleDate(ano, mes, dia)
        End If
    End Sub

    ''' <summary>
    ''' ScheduleDate is read as yyyyMMdd: characters 0–3 give the year, 4–5 the month and 6–7 the
    ''' day. When the window is already open, a non-empty value therefore needs at least eight
    ''' digits, or Substring or CInt throws.
    ''' </summary>
    Private Sub OpenTimeLineReason(ByVal ScheduleDate As String)
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("810") Then
            If Not FindWindow(fTimeLineReason) Then
                fTimeLineReason = New FrmTimeLineReason
                ' The date is set before the form is hosted, so it is already in place when
                ' ShowFormInControl displays it.
                fTimeLineReason.ScheduleDate = ScheduleDate
                ShowFormInControl(fTimeLineReason)

                AddHandler fTimeLineReason.ShowWindowPanel, AddressOf ShowWindowPanel
            ElseIf ScheduleDate <> "" Then
                ' An open window moves to the date asked (the menu asks none); its DateTimeChanged
                ' reloads the day.
                fTimeLineReason.DateEditDay.EditValue = New Date(CInt(ScheduleDate.Substring(0, 4)), CInt(ScheduleDate.Substring(4, 2)), CInt(ScheduleDate.Substring(6, 2)))
            End If
        End If
    End Sub

    Private Sub OpenTimeLineReports()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("811") Then
            If Not FindWindow(fTimeLineRpt) Then
                fTimeLineRpt = New FrmTimeLineRptWizard
                ShowFormInControl(fTimeLineRpt)

                AddHandler fTimeLineRpt.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

    Private Sub OpenCronogramaEstatistica()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("812") Then
            If Not FindWindow(fTimeLineStat) Then
                fTimeLineStat = New FrmTimeLineEstatisticas
                ShowFormInControl(fTimeLineStat)

                AddHandler fTimeLineStat.ShowWindowPanel, AddressOf ShowWindowPanel
                ' ShowTimeLine is bound to whichever OpenTimeLine overload fits its delegate. The
                ' statistics window therefore opens the timeline under the same 809 right check.
                AddHandler fTimeLineStat.ShowTimeLine, AddressOf OpenTimeLine
            End If
        End If
    End Sub

    Private Sub OpenTimeLineExcluir()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("813") Then
            If Not FindWindow(fTimeLineExc) Then
                fTimeLineExc = New FrmTimeLineExcluir
                ' Unlike the other openers, this form is shown with Show instead of
                ' ShowFormInControl and gets no ShowWindowPanel handler.
                fTimeLineExc.Show()
            End If
        End If
    End Sub

#End Region

#Region "Modulo Cercas"

    Private Sub OpenCercas()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("814") Then
            If Not FindWindow(fCercas) Then
                fCercas = New FrmCercas
                ShowFormInControl(fCercas)
                ' The lambda ignores any event arguments and just calls OpenContas; this window
                ' gets no ShowWindowPanel handler.
                AddHandler fCercas.ShowAccountWindow, Sub() OpenContas()
            End If
        End If
    End Sub

#End Region

#Region "Modulo Telemetria"

    Private Sub OpenTelemetriaHistorico()
        ' Telemetry rights run 901 Historico, 902 Peso, 903 Comparativo and 904 Classificacao,
        ' which is not the order the methods appear in.
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("901") Then
            If Not FindWindow(fTelemetriaHistorico) Then
                fTelemetriaHistorico = New FrmTelemetriaHistorico
                ShowFormInControl(fTelemetriaHistorico)

                AddHandler fTelemetriaHistorico.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

    Private Sub OpenTelemetriaComparativo()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("903") Then
            If Not FindWindow(fTelemetriaComparativo) Then
                fTelemetriaComparativo = New FrmTelemetriaComparativo
                ShowFormInControl(fTelemetriaComparativo)

                AddHandler fTelemetriaComparativo.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

    Private Sub OpenTelemetriaPeso()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("902") Then
            If Not FindWindow(fTelemetriaPeso) Then
                fTelemetriaPeso = New FrmTelemetriaPeso
                ShowFormInControl(fTelemetriaPeso)

                AddHandler fTelemetriaPeso.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

    Private Sub OpenTelemetriaClassificacao()
        If SClass.UsrName = "MASTER" OrElse DClass.UserRight("904") Then
            If Not FindWindow(fTelemetriaClassificacao) Then
                fTelemetriaClassificacao = New FrmTelemetriaClassificacao
                ShowFormInControl(fTelemetriaClassificacao)

                AddHandler fTelemetriaClassificacao.ShowWindowPanel, AddressOf ShowWindowPanel
            End If
        End If
    End Sub

#End Region

    Private Sub ShowProgressWindow(ByVal Caption As String, _
                               ByVal Description As String)
        Try
            ' Off the UI thread, Invoke blocks until this same method runs again on the UI thread,
            ' where it takes the Else branch.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                ' The status window is built once and kept; later calls only update and reshow it.
                ' That also means the Cancelled handler is attached only once.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel must be False before Parent is set, because WinForms refuses to
                    ' place a top-level form inside another control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                ' Brought to front on every show so it stays above any module forms hosted since
                ' it was created.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' Errors, including a failing Invoke, are shown in a message box instead of reaching
            ' the caller.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Before any ShowProgressWindow call there is nothing to hide. The window is
                ' hidden, not disposed, so the next show reuses it.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", _
                            MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()

    End Sub

End Class
