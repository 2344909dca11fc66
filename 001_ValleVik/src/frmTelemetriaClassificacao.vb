' Lets the user view and save three ordered telemetry limits. They are read through
' DClass.GetTelemetryLimits when the form loads and written back through DClass.SetTelemetryLimits
' on save. Three spin editors and a range track bar edit the same values. Each spin editor's
' change handler nudges its neighbours so the first limit stays below the second and the second
' below the third, and those nudges re-enter the other handlers until the values settle. A child
' status window, created on first use and shown or hidden through helpers that move to the UI
' thread, can cover the form.
Imports DevExpress.XtraEditors

Partial Public Class FrmTelemetriaClassificacao
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Created on the first ShowProgressWindow call and kept for reuse; HideProgressWindow only
    ''' hides it.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' These delegate types let the progress helpers call themselves again on the form's UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub FrmTelemetriaClassificacao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        GetData()

    End Sub

    Private Sub SpinEditBom_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEditBom.EditValueChanged
        Try
            ' LblMedio holds the smallest value the second limit may take. Setting SpinEditMedio
            ' here raises its own handler, which checks the third limit in turn; for example, Bom
            ' 25 with Medio 20 pushes Medio to 26.
            LblMedio.Text = SpinEditBom.EditValue + 1
            If CInt(LblMedio.Text) > SpinEditMedio.EditValue Then
                SpinEditMedio.EditValue = CInt(LblMedio.Text)
            End If

            ' The track bar's upper bound follows the third limit, and its selected range is the
            ' first two limits. It is refreshed after every change.
            TrackBar.Properties.Maximum = SpinEditRuim.EditValue
            TrackBar.Value = New DevExpress.XtraEditors.Repository.TrackBarRange(CInt(SpinEditBom.EditValue), CInt(SpinEditMedio.EditValue))

            ' Any exception ends the handler silently, and assignments that already ran stay in
            ' place.
            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub SpinEditMedio_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEditMedio.EditValueChanged
        Try
            ' LblRuim holds the smallest value the third limit may take.
            LblRuim.Text = SpinEditMedio.EditValue + 1

            If CInt(LblRuim.Text) > SpinEditRuim.EditValue Then
                SpinEditRuim.EditValue = CInt(LblRuim.Text)
            ElseIf CInt(LblMedio.Text) > SpinEditMedio.EditValue Then
                LblMedio.Text = SpinEditMedio.EditValue
                SpinEditBom.EditValue = CInt(LblMedio.Text) - 1
            End If

            TrackBar.Properties.Maximum = SpinEditRuim.EditValue
            TrackBar.Value = New DevExpress.XtraEditors.Repository.TrackBarRange(CInt(SpinEditBom.EditValue), CInt(SpinEditMedio.EditValue))

            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub SpinEditRuim_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SpinEditRuim.EditValueChanged
        Try

            LblLimiteRuim.Text = SpinEditRuim.EditValue
            ' Lowering the third limit below the second plus one pulls the second down, which can
            ' cascade to the first. Trace: Bom 10, Medio 20, Ruim set to 5 makes Medio 4, and
            ' Medio's handler then makes Bom 3.
            If CInt(LblRuim.Text) > SpinEditRuim.EditValue Then
                LblRuim.Text = SpinEditRuim.EditValue
                SpinEditMedio.EditValue = CInt(LblRuim.Text) - 1
            End If

            TrackBar.Properties.Maximum = SpinEditRuim.EditValue
            TrackBar.Value = New DevExpress.XtraEditors.Repository.TrackBarRange(CInt(SpinEditBom.EditValue), CInt(SpinEditMedio.EditValue))

            Exit Sub
        Catch ex As Exception
            Exit Sub
        End Try
    End Sub

    Private Sub TrackBar_EditValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TrackBar.EditValueChanged
        ' Dragging either thumb writes the range back to the first two spin editors. Their
        ' handlers reapply the ordering and refresh the track bar.
        SpinEditBom.EditValue = TrackBar.Value.Minimum
        SpinEditMedio.EditValue = TrackBar.Value.Maximum

    End Sub

    Private Sub SpinEditBom_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SpinEditBom.KeyDown
        ' Keystrokes are discarded, so the limits are not typed directly into the editor; they
        ' change through the spin buttons or the track bar.
        e.SuppressKeyPress = True
    End Sub

    Private Sub SpinEditMedio_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SpinEditMedio.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub SpinEditRuim_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles SpinEditRuim.KeyDown
        e.SuppressKeyPress = True
    End Sub

    Private Sub BtnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        SetData()
    End Sub

    Private Sub GetData()
        Try
            Dim dtTelemetryLimits As DSHelios.TelemetryLimitsDataTable
            Dim drTelemetryLimits As DSHelios.TelemetryLimitsRow

            dtTelemetryLimits = DClass.GetTelemetryLimits
            If dtTelemetryLimits IsNot Nothing Then
                ' Only a single-row result is loaded. An empty or multi-row table leaves the
                ' designer values in place.
                If dtTelemetryLimits.Rows.Count = 1 Then

                    drTelemetryLimits = dtTelemetryLimits.Rows(0)
                    LblNome1.Text = drTelemetryLimits.Name1
                    ' Each assignment fires the matching change handler. Assigning Bom, then
                    ' Medio, then Ruim lets later stored values overwrite any adjustment an
                    ' earlier handler made against the designer defaults.
                    SpinEditBom.EditValue = drTelemetryLimits.Limit1
                    LblNome2.Text = drTelemetryLimits.Name2
                    SpinEditMedio.EditValue = drTelemetryLimits.Limit2
                    LblNome3.Text = drTelemetryLimits.Name3
                    SpinEditRuim.EditValue = drTelemetryLimits.Limit3
                    ' The track bar gets one tick per tenth of the third limit; for example, 50
                    ' gives a tick every 5.
                    TrackBar.Properties.TickFrequency = SpinEditRuim.EditValue / 10
                End If
            End If

        Catch ex As Exception
            ' The full exception text, including the stack trace, is shown to the user.
            MessageBox.Show(Me, ex.ToString, "GetData", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub SetData()
        Try
            Dim bRefresh As Boolean

            ' The values saved are the ones the change handlers have already constrained.
            bRefresh = DClass.SetTelemetryLimits(CInt(SpinEditBom.EditValue), CInt(SpinEditMedio.EditValue), CInt(SpinEditRuim.EditValue))
            ' The confirmation appears only on a True result. False ends silently; an exception is reported.
            If bRefresh Then
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.ToString, "SetData", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' When called from a worker thread, the method runs itself again on the UI thread
            ' through Invoke and waits for it to finish.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                ' Only the first call builds and configures the window and subscribes to
                ' Cancelled, so the handler is attached once.
                If fStatusWnd Is Nothing Then
                    'Create a new instance of the status window form
                    fStatusWnd = New FrmStatusWnd
                    ' The owner of the status window form is this current
                    'form and it’s not a top-level window
                    fStatusWnd.TopLevel = False
                    'The Status window should always be on top
                    fStatusWnd.TopMost = True
                    'The Status window should not contain a control box
                    'such as a close button and a Title bar
                    fStatusWnd.ControlBox = False
                    'The Status window should have a border style which is
                    'not sizeable
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    'The owner of the status form is the current form
                    fStatusWnd.Parent = Me
                    'Bring the status window to the front two avoid
                    'overlap with other controls such as a menu
                    fStatusWnd.BringToFront()
                    'Associate the event Cancelled with the method
                    'Cancelled
                    AddHandler fStatusWnd.Cancelled, New FrmStatusWnd.CancelledEventHandler(AddressOf Cancelled)
                End If

                'Call the public method of the status form
                fStatusWnd.ShowWindow(Caption, Description)

                'Show the status window always on the to (put it on
                'front of all other controls)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Does nothing if the window was never shown. The instance is kept for the next
                ' ShowProgressWindow call.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()

    End Sub

End Class
