''' <summary>
''' Shows the progress of an application update run by ModUpdate, turning the module's events into
''' label text and progress bar steps. The handlers are attached in Load and detached in FormClosed,
''' so the form reacts only while it is open. SetProgressInfo must run at the start of each phase to
''' reset the bar's limit. The status-window helpers follow the same pattern as the configuration
''' form and share the lazily created fStatusWnd field.
''' </summary>
Public Class FrmUpdateApp

    Private fStatusWnd As FrmStatusWnd
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()


    Private Sub FrmUpdateApp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each AddHandler here has a matching RemoveHandler in FormClosed.
        AddHandler ModUpdate.ExtractProgress, AddressOf Me.ExtractProgress
        AddHandler ModUpdate.DownloadProgress, AddressOf Me.DownloadProgress
        AddHandler ModUpdate.SetProgressInfo, AddressOf Me.SetProgressInfo
        AddHandler ModUpdate.Cancelled, AddressOf Me.UpdateCancelled

    End Sub

    Private Sub FrmUpdateApp_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed

        ' RemoveHandler with the same AddressOf target builds an equal delegate, so it detaches
        ' the one added in Load. Without it, the module would keep calling a closed form.
        RemoveHandler ModUpdate.ExtractProgress, AddressOf Me.ExtractProgress
        RemoveHandler ModUpdate.DownloadProgress, AddressOf Me.DownloadProgress
        RemoveHandler ModUpdate.SetProgressInfo, AddressOf Me.SetProgressInfo
        RemoveHandler ModUpdate.Cancelled, AddressOf Me.UpdateCancelled

    End Sub

    ''' <summary>
    ''' Starts a new phase. For example, with a limit of 50 the bar runs from 0 to 50 in steps of 1.
    ''' A negative limit makes Maximum throw, and the empty Catch swallows it.
    ''' </summary>
    Private Sub SetProgressInfo(ByVal info As String, ByVal limit As Integer)
        Try
            Me.LblInfo.Text = info
            Me.LblProgress.Text = ""
            Me.ProgressBar.Step = 1
            Me.ProgressBar.Maximum = limit
            Me.ProgressBar.Value = 0
            ' DoEvents lets the labels repaint while the UI thread is busy.
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub DownloadProgress(ByVal value As Integer)
        Try
            ' Increment stops at Maximum, so events beyond the phase limit leave the bar full.
            Me.ProgressBar.Increment(Me.ProgressBar.Step)
            ' The format pads to at least three digits: 5 becomes 005 KB, and 1234567 becomes
            ' 1,234,567 KB with the culture's separator.
            Me.LblProgress.Text = Format(value, "#,###,###,000") & " KB"
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ExtractProgress(ByVal m As Integer, ByVal n As Integer)
        Try
            Me.ProgressBar.Increment(Me.ProgressBar.Step)
            ' Shows the position as m/n, for example 3/10.
            Me.LblProgress.Text = String.Format("{0}/{1}", m, n)
            Application.DoEvents()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub UpdateCancelled()

        Try

            ' Clears both module flags so the update is no longer marked as cancelled or running.
            ModUpdate.bCancel = False
            ModUpdate.bRunning = False
            Me.LblInfo.Text = "Helios Desktop Update atualizado!"
            Me.LblProgress.Text = ""
            Application.DoEvents()

        Catch ex As Exception

            ' Errors are shown only when bShowError is set; otherwise they are dropped.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

#Region "Funções Janela de Status"

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else

                ' The panel is created once and reused on later calls.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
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

                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' This is the empty handler for the panel's Cancelled event.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

#End Region

End Class
