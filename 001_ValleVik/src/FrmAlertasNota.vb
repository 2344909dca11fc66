''' <summary>
''' Lets the user record a text note against an alert identified by MsgID. The caller fills Usuario,
''' MsgID and Evento, the Shown handler displays them, and the save button passes any non-blank
''' typed text to DClass.NewAlertNote, closing the form only when that call returns True. Exceptions
''' in both steps are swallowed silently. The progress region keeps a single embedded FrmStatusWnd,
''' created on first use, and moves show and hide calls onto the form's UI thread.
''' </summary>
Public Class FrmAlertasNota
    ''' <summary>
    ''' Set these before showing the form, because Shown copies them into the labels only once.
    ''' </summary>
    Public Usuario As String = ""
    Public MsgID As Integer = 0
    Public Evento As String = ""

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmAlertasNota_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        Try
            LblUsuario.Text = Usuario
            LblMsgID.Text = MsgID
            LblEvento.Text = Evento
        Catch ex As Exception

        End Try


    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        Gravar()
    End Sub

    Private Sub Gravar()
        Try
            ' Blank or whitespace-only text does nothing: nothing is saved, no message appears and
            ' the form stays open. Non-blank text is passed untrimmed.
            If TxtRegistro.Text.Trim.Length > 0 Then
                ' If MsgID was never assigned, it is still 0 here. A False result keeps the form
                ' open with the typed text intact so the user can retry.
                If DClass.NewAlertNote(MsgID, TxtRegistro.Text) Then
                    Me.Close()
                Else
                    MessageBox.Show(Me, "Houve um erro ao tentar gravar esse registro, e a operação não foi concluída!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

#Region "Progress bar"

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            ' When called from another thread, the method re-invokes itself synchronously on the
            ' form's thread with the same arguments, because controls may only be touched there.
            If Me.InvokeRequired Then

                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})

            Else

                ' The window is created once and reused. TopLevel False with Parent Me embeds it
                ' as a child control over the form's contents, not as a separate window.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    With fStatusWnd
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                    End With
                    ' The handler is attached only when the window is created, so later calls
                    ' never subscribe it twice.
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
                Exit Sub
            End If

            ' Hiding before any show does nothing, since the window does not exist yet.
            If Not fStatusWnd Is Nothing Then
                fStatusWnd.HideWindow()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub Cancelled()


    End Sub

#End Region
End Class
