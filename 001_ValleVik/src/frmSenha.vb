' Dialog that sets a new password for the user chosen in the users window. On load it copies that
' user's code and name into labels and clears both entry boxes. The Save button, or Enter in the
' confirmation box, runs Save. Save requires both entries filled, identical and at least six
' characters long, and it stops a session not logged in as MASTER from changing MASTER's password.
' Only then does it pass the code and password to DClass.SetUserPassword. A progress overlay can
' be shown or hidden from any thread because each call is routed back to the UI thread through
' Invoke.
Imports ValleVik.My.Resources

Public Class FrmSenha

    ''' <summary>
    ''' Progress overlay hosted as a child of this form; created on the first ShowProgressWindow
    ''' call and reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Delegate Sub ShowProgressWindowDelegate(Caption As String, Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        ' Trimming writes back into the boxes, so Save's empty, match and length checks see
        ' trimmed text; "  abc123 " becomes "abc123", six characters, which passes.
        txtSenha1.Text = txtSenha1.Text.Trim
        txtSenha2.Text = txtSenha2.Text.Trim
        Save()
    End Sub

    Private Sub btnSair_Click(sender As Object, e As EventArgs) Handles btnSair.Click
        Try
            Me.Close()
        Catch ex As System.Exception
        End Try

    End Sub

    Private Sub frmSenha_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Reads from the users window the main window opened (fUsuarios), so its code and
            ' user fields must be filled before this dialog loads.
            lblCodUsr.Text = fUsuarios.txtCod.Text
            lblUsuario.Text = fUsuarios.txtUsr.Text
            txtSenha1.Text = ""
            txtSenha2.Text = ""
            txtSenha1.Focus()

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub txtSenha1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha1.KeyPress
        Try
            ' Letters and digits pass; control characters such as Backspace are kept so editing
            ' still works, while spaces and punctuation are discarded by marking the key handled.
            If Not Char.IsLetterOrDigit(e.KeyChar) AndAlso Not Char.IsControl(e.KeyChar) Then
                e.Handled = True
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub txtSenha2_KeyPress(sender As Object, e As KeyPressEventArgs) Handles txtSenha2.KeyPress
        Try
            ' Same filter as the first box, except that Enter, being a control character, also
            ' triggers Save so the user can submit from here.
            If Not Char.IsLetterOrDigit(e.KeyChar) Then
                If Char.IsControl(e.KeyChar) Then
                    If e.KeyChar = Microsoft.VisualBasic.ChrW(Keys.Return) Then
                        Save()
                    End If
                Else
                    e.Handled = True
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Save()
        ' Finally closes the dialog when bClose is set. Each validation branch clears it so the
        ' user can correct the entry, while an exception or a False result from SetUserPassword
        ' leaves it True.
        Dim bClose As Boolean = True
        Try

            ' Disabled so a second click cannot re-enter Save while it runs; every exit path turns
            ' it back on.
            btnGravar.Enabled = False
            '
            '  Required fields
            If _
            ((txtSenha1.Text = "") Or (txtSenha2.Text = "")) Then
                MessageBox.Show(Me, Resource.frmSenha_req_type, Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                ' When both boxes are empty, both Focus calls run and the second box ends up
                ' focused.
                If (txtSenha1.Text = "") Then
                    txtSenha1.Focus()
                End If
                If (txtSenha2.Text = "") Then
                    txtSenha2.Focus()
                End If
                btnGravar.Enabled = True
                bClose = False
                Exit Sub
            End If
            '
            '  Check that both entries match
            If (txtSenha1.Text <> txtSenha2.Text) Then
                MessageBox.Show(Me, Resource.frmSenha_req_equal, Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtSenha1.Focus()
                btnGravar.Enabled = True
                bClose = False
                Exit Sub
            End If
            ' Both entries are equal by now, so one length check covers both: "abc12" (5) is
            ' rejected, "abc123" (6) accepted.
            If txtSenha1.TextLength < 6 Then
                MessageBox.Show(Me, Resource.frmSenha_req_length, Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtSenha1.Focus()
                btnGravar.Enabled = True
                bClose = False
                Exit Sub
            End If
            ' A session logged in as MASTER passes this check for any account, including MASTER.
            ' Any other session is refused only when the target account is MASTER.
            If SClass.UsrName <> "MASTER" And lblUsuario.Text = "MASTER" Then
                MessageBox.Show(Me, "Somente o usuário 'MASTER' pode alterar sua própria senha.", Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                txtSenha1.Focus()
                btnGravar.Enabled = True
                bClose = False
                Exit Sub
            End If

            ' CInt throws if the label is not numeric, which lands in Catch and the form still
            ' closes; the success message appears only on a True result.
            If DClass.SetUserPassword(CInt(lblCodUsr.Text), txtSenha1.Text) Then
                MessageBox.Show(Me, Resource.msgRecorded, Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If

        Finally
            btnGravar.Enabled = True
            Cursor.Current = Cursors.Default
            If bClose Then
                Me.Close()
            End If
        End Try

    End Sub


    Private Sub frmSenha_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        '
        '  Release resources used on form
        Try

            Me.Dispose()

        Catch ex As Exception
        End Try
    End Sub


    Private Sub ShowProgressWindow(Caption As String, Description As String)
        '
        '  Display advisory window and disable action buttons
        Try
            ' Invoke blocks the worker until the UI thread re-enters this same method with the
            ' same arguments, where InvokeRequired is False.
            If Me.InvokeRequired Then
                '
                '  This is a worker thread so delegate the task.
                Me.Invoke(New ShowProgressWindowDelegate(AddressOf Me.ShowProgressWindow), Caption, Description)
            Else

                '  This is the UI thread so perform the task.
                If fStatusWnd Is Nothing Then
                    ' TopLevel False is what allows the overlay to be parented to this form and
                    ' drawn over its controls; the Cancelled handler is attached once, at
                    ' creation.
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                    End With
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()

            End If
        Catch ex As Exception

            MessageBox.Show(ex.ToString, NameOf(ShowProgressWindow), MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    Private Sub HideProgressWindow()
        '
        '  Hide status window
        Try
            If Me.InvokeRequired Then
                '
                '  This is a worker thread so delegate the task.
                Me.Invoke(New HideProgressWindowDelegate(AddressOf Me.HideProgressWindow))
            Else

                '  This is the UI thread so perform the task.
                If Not (fStatusWnd Is Nothing) Then
                    ' Only hidden, so the next ShowProgressWindow call reuses the same instance.
                    fStatusWnd.HideWindow()
                End If

            End If
        Catch ex As Exception

            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try
    End Sub

    ''' <summary>
    ''' Receives the overlay's Cancelled event and takes no action.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

End Class
