''' <summary>
''' Error dialog that shows a source, a description and a message, lets the user toggle a detail
''' area, and sends the values it was given as a report. ShowWnd stores the four strings in fields,
''' and BtnEnviar_Click later passes those same fields on, so ShowWnd must run before a report can
''' carry anything. Calls from another thread are moved onto the UI thread before the dialog is
''' shown modally, and CloseWnd ends that modal loop. A borderless status form can also be created
''' on first use, hosted inside the dialog, and shown or hidden by private helpers.
''' </summary>
Public Class FrmErrorWnd
    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Starts False, so the first click on the details button expands the dialog.
    ''' </summary>
    Dim Expanded As Boolean = False

    ''' <summary>
    ''' These four fields stay empty strings until ShowWnd fills them, and a send before that passes
    ''' empty values.
    ''' </summary>
    Dim Source As String = ""
    Dim Description As String = ""
    Dim Message As String = ""
    Dim Details As String = ""

    Private fStatusWnd As FrmStatusWnd

    Private Sub BtnDetalhes_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDetalhes.Click
        SetDetail()
    End Sub

    Private Sub BtnEnviar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEnviar.Click
        Try

            ' The Boolean from DClass.NewException only chooses which message box appears, and the
            ' dialog closes in both cases.
            If DClass.NewException(Source, Description, Message, Details) Then
                MessageBox.Show("Enviado com sucesso.", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                MessageBox.Show("O relatório não pode ser enviado.", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            End If

            CloseWnd()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFechar.Click
        Try
            CloseWnd()
        Catch ex As Exception

        End Try
    End Sub

    Delegate Sub ShowWndDelegate(ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Detail As String)
    Public Sub ShowWnd(ByVal Source_ As String, ByVal Description_ As String, ByVal Message_ As String, ByVal Details_ As String)
        Try
            If MyBase.InvokeRequired Then
                Dim y As New ShowWndDelegate(AddressOf ShowWnd)
                ' BeginInvoke queues the call and returns at once, so the calling thread does not
                ' wait while the modal dialog is open; the queued call then takes the Else branch
                ' on the UI thread.
                Me.BeginInvoke(y, New Object() {Source_, Description_, Message_, Details_})
            Else
                Source = Source_
                Description = Description_
                Message = Message_
                Details = Details_

                Me.Text = Source
                Me.LblDescription.Text = Description
                Me.TxtMessage.Text = Message

                ' ShowDialog blocks here until CloseWnd sets DialogResult.
                Me.ShowDialog()
            End If
        Catch ex As Exception

        End Try
    End Sub

    Public Sub CloseWnd()
        Try
            ' Ends the modal dialog as Hide does on .NET; under Mono, Hide leaves the owner disabled.
            Me.DialogResult = DialogResult.Cancel
        Catch ex As Exception
        End Try
    End Sub

    Private Sub SetDetail()
        Try
            ' Each click flips Expanded, so the dialog alternates between 385 pixels high with the
            ' message box visible and 140 pixels high with it hidden.
            Select Case Expanded
                Case False
                    Expanded = True
                    Me.Height = 385
                    Me.TxtMessage.Visible = True
                Case True
                    Expanded = False
                    Me.Height = 140
                    Me.TxtMessage.Visible = False
            End Select
        Catch ex As Exception

        End Try

    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If MyBase.InvokeRequired Then
                Dim y As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                ' Invoke is synchronous, unlike the BeginInvoke in ShowWnd, so the caller waits
                ' until the status form has been created and shown.
                Me.Invoke(y, New Object() {Caption, Description})
            Else

                If fStatusWnd Is Nothing Then 'Verifica se o Form fStatusWnd já foi criado
                    fStatusWnd = New FrmStatusWnd() 'Cria uma nova Instância de fStatusWnd.
                    ' TopLevel must be False before Parent can be set, which makes the status form
                    ' a child drawn inside this dialog.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled 'Adiciona um Handler para o Evento "Cancelled" de fStatusWnd.
                End If

                fStatusWnd.ShowWindow(Caption, Description) 'Chama o membro "ShowWindow" de fStatusWnd
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If MyBase.InvokeRequired Then
                Dim y As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                ' The caller also waits here until the status form has been hidden.
                Me.Invoke(y)
            Else
                If Not fStatusWnd Is Nothing Then 'Verifica se o Form fStatusWnd já foi criado
                    fStatusWnd.HideWindow()  'Faz uma chamada para o método HideWindow de fStatusWnd
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub

    ''' <summary>
    ''' This handler is attached to fStatusWnd.Cancelled and is empty, so cancelling in the status
    ''' form changes nothing in this dialog.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
End Class
