''' <summary>
''' Lets the user view, clear and save a text note for one repository. A caller fills the form
''' through ShowNote. Saving writes the note with DClass.SetRepositoryNote and, only when that
''' returns True, raises NoteChanged with the ID and text and closes the form. The form also holds
''' an embedded progress window, created on first use and then reused, that ShowProgressWindow and
''' HideProgressWindow show and hide from any thread.
''' </summary>
Public Class FrmLembrete

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event NoteChanged(ByVal RepositoryID As Integer, ByVal Note As String)

    Dim fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' The ID is kept as label text because the save handler reads it back from there. Any error
    ''' while filling the controls is silently ignored.
    ''' </summary>
    Public Sub ShowNote(ByVal RepositoryID As Integer, ByVal Repository As String, ByVal Note As String)

        Try

            Me.LblUnitID.Text = RepositoryID
            Me.LblUnidade.Text = Repository
            Me.TxtLembrete.Text = Note

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BtnLimpar_Click(sender As Object, e As EventArgs) Handles BtnLimpar.Click
        Me.TxtLembrete.Text = ""
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click

        Try

            Dim RepositoryID As String
            Dim Note As String

            RepositoryID = Me.LblUnitID.Text
            Note = Me.TxtLembrete.Text

            ' CInt parses the label text. If it is not a number, CInt throws, the exception is
            ' reported, nothing is saved and the window stays open.
            If DClass.SetRepositoryNote(CInt(RepositoryID), Note) Then
                RaiseEvent NoteChanged(CInt(RepositoryID), Note)
                Me.Close()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "BtnGravar_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            ' Off the UI thread, Invoke runs this same method on the form's thread and blocks
            ' until it finishes. The re-entered call then takes the Else branch.
            If Me.InvokeRequired Then

                Dim in_DelegateShow As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(in_DelegateShow, Caption, Description)

            Else

                'inicializa janela de processamento
                If IsNothing(fStatusWnd) Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel False lets the status form be parented inside this form, so it
                    ' draws over its controls instead of opening as a separate window.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' Attached only when the window is created, so repeated calls do not subscribe
                    ' twice.
                    AddHandler fStatusWnd.Cancelled, AddressOf Me.Cancelled
                End If

                'display o status form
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

                Dim in_DelegateShow As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(in_DelegateShow)

            Else

                ' Before any show, the window does not exist yet, so the call does nothing.
                If Not IsNothing(fStatusWnd) Then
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
