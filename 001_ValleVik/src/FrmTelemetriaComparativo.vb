''' <summary>
''' Lets the user pick a time range, defaulting to the last hour, and fills the telemetry comparison
''' grid with the table returned by DClass.GetTelemetryComparison. GetReport shows an embedded
''' status window before the query and hides it in a Finally block, so the overlay goes away whether
''' the query succeeds or throws. ShowProgressWindow and HideProgressWindow re-run themselves on the
''' UI thread when called from another thread. Both methods share the fStatusWnd field, which is
''' created lazily.
''' </summary>
Public Class FrmTelemetriaComparativo


    ''' <summary>
    ''' Holds the last table returned by the comparison query; each report replaces it and binds it
    ''' to the grid.
    ''' </summary>
    Private dt As DSHelios.TelemetryComparisonDataTable
    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' CARREGA O FORMULARIO
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub FrmTelemetriaComparativo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
        DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
        ' The start defaults to one hour before the end, so opening the form at 14:30 gives a
        ' range of 13:30 to 14:30.
        DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
        DateEdit2.EditValue = Now
    End Sub

    ''' <summary>
    ''' BOTAO DE GERAR RELATORIO
    ''' </summary>
    ''' <param name="sender"></param>
    ''' <param name="e"></param>
    ''' <remarks></remarks>
    Private Sub BtnRelatorio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRelatorio.Click
        GetReport()
    End Sub

    ''' <summary>
    ''' GERAR RELATORIO
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub GetReport()
        Try
            'MOSTRA A CHECAGEM
            ShowProgressWindow("Aguarde", My.Resources.Resource.frmHistorico_relatorio_dados)

            'FAZ OS RELATORIOS
            Dim dtInicio As DateTime = CType(DateEdit1.EditValue, DateTime)
            ' CType throws if a date editor is empty or not a date, and the Catch below then shows
            ' the full exception text.
            Dim dtFim As DateTime = CType(DateEdit2.EditValue, DateTime)
            dt = DClass.GetTelemetryComparison(dtInicio, dtFim)
            GridControlTlm.DataSource = dt

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "GetReport", MessageBoxButtons.OK, MessageBoxIcon.Error)

        Finally

            'ESCONDE A CHECAGEM
            HideProgressWindow()

        End Try
    End Sub

    ''' <summary>
    ''' MOSTRA A CHECAGEM DE SERVICOS
    ''' </summary>
    ''' <param name="Caption"></param>
    ''' <param name="Description"></param>
    ''' <remarks></remarks>
    Private fStatusWnd As FrmStatusWnd
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf Me.ShowProgressWindow)
                ' Re-enters this same method on the UI thread with the same arguments, so the Else
                ' branch runs only on that thread.
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd()
                    ' TopLevel must be False before Parent is set, because a top-level form cannot
                    ' be added as a child control; the status window then sits as an overlay
                    ' inside this form.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The handler is subscribed only once, because the window is created only on
                    ' the first call; later calls reuse it and only update its text.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' ESCONDE A CHECAGEM DE SERVICOS
    ''' </summary>
    ''' <remarks></remarks>
    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf Me.HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Hiding before any show does nothing, because only ShowProgressWindow creates the
                ' window.
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' CANCELA O RELATORIO
    ''' </summary>
    ''' <remarks></remarks>
    Private Sub Cancelled()
    End Sub

End Class
