''' <summary>
''' Shows the subdomains of the current domain in a grid and lets the user record a new one. The
''' grid is filled from DClass.GetSubDomains when the form loads and when the refresh button is
''' pressed. Saving trims the typed name and checks its length, then passes it with the
''' allow-subdomain flag to NewDomain, which reloads the grid only when DClass.NewDomain returns
''' True. A status window, created once and kept in fStatusWnd, can be shown or hidden from any
''' thread because both helpers re-run themselves on the form's thread.
''' </summary>
Public Class FrmDominio

    Private fStatusWnd As FrmStatusWnd

#Region "Form Events"

    Private Sub FrmDominio_Load(sender As Object, e As EventArgs) Handles Me.Load
        TxtDominio.Text = SClass.Domain
        GetSubDomains()
    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        GetSubDomains()
    End Sub

    Private Sub btnGravar_Click(sender As Object, e As EventArgs) Handles btnGravar.Click
        Try
            Dim Domain As String = TxtSubdominio.Text.Trim()
            Dim AllowSub = ChkAllowSub.Checked

            ' Length is counted after Trim, so "  a  " counts as 1 character and is rejected,
            ' while 2 to 50 characters inclusive pass.
            If Domain.Length < 2 Or Domain.Length > 50 Then
                MessageBox.Show("O campo Domínio permite valores entre 2 e 50 caracteres." & vbCrLf & "Verifique antes de prosseguir!", My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK)
                Return
            End If

            NewDomain(Domain, AllowSub)
        Catch ex As Exception

        End Try
    End Sub

#End Region

#Region "Impl"

    Private Sub GetSubDomains()
        Try
            Dim dt As DSHelios.DomainDataTable
            dt = DClass.GetSubDomains()
            ' Errors go to a message box and are not rethrown, so a failed load still leaves the
            ' form open.
            GridCtrlDomain.DataSource = dt
            GridCtrlDomain.RefreshDataSource()
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub NewDomain(Domain As String, AllowSub As Boolean)
        Try
            Dim retorno As Boolean

            ' The new subdomain is recorded under SClass.DomainID, the domain whose name the form
            ' shows in TxtDominio, and a False result shows no message.
            retorno = DClass.NewDomain(SClass.DomainID, Domain, AllowSub)
            If retorno Then
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                GetSubDomains()
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' From another thread, Invoke blocks until this same method runs on the form's thread
            ' with the same arguments, where InvokeRequired is False.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else


                If fStatusWnd Is Nothing Then
                    ' The window is created on the first call and then reused. Setting TopLevel to
                    ' False and Parent to Me makes it a child drawn inside this form, and
                    ' Cancelled is attached only once.
                    fStatusWnd = New FrmStatusWnd

                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                'Mostra a janela, modifica a descrição
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try

            ' Uses the same thread handoff as ShowProgressWindow, and hiding before any window
            ' exists does nothing.
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                'Esconde a janela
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

#End Region

End Class
