''' <summary>
''' Sign-in: domain (from the domain list of the settings), user and password. A successful
''' sign-in loads the user's rights, starts the live feed and ends the dialog, which then raises
''' NewUser; a refused one keeps the form open with the previous user unchanged. Leaving it before
''' the first sign-in ends the program.
''' </summary>
Public Class FrmLogin

    Public Event NewUser()

    Private SignedIn As Boolean = False

    ''' <summary>
    ''' NewUser is raised once the dialog has ended: while it is modal, Mono keeps the previous
    ''' user's windows disabled and won't close them.
    ''' </summary>
    Public Shadows Function ShowDialog(Optional ByVal owner As IWin32Window = Nothing) As DialogResult
        Dim result As DialogResult = MyBase.ShowDialog(owner)
        If result = System.Windows.Forms.DialogResult.OK Then RaiseEvent NewUser()
        Return result
    End Function

    Private Sub FrmLogin_Load(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Load
        Try
            Dim keys As New List(Of String)
            For Each de As DictionaryEntry In SClass.HDomains
                keys.Add(de.Key.ToString)
            Next
            keys.Sort()
            CboDominio.Items.AddRange(keys.ToArray)
            If CboDominio.Items.Contains(SClass.Domain) Then
                CboDominio.SelectedItem = SClass.Domain
            ElseIf CboDominio.Items.Count > 0 Then
                CboDominio.SelectedIndex = 0
            End If
            TxtUsuario.Text = SClass.UsrName
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "FrmLogin_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FrmLogin_Shown(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Shown
        If TxtUsuario.Text.Length > 0 Then TxtSenha.Focus() Else TxtUsuario.Focus()
    End Sub

    Private Sub BtnEntrar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnEntrar.Click
        Entrar()
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancelar.Click
        Me.Close()
    End Sub

    Private Sub Entrar()
        Dim Dominio As String = CboDominio.Text.Trim
        Dim Usuario As String = TxtUsuario.Text.Trim
        Dim Senha As String = TxtSenha.Text

        If Dominio.Length = 0 OrElse Usuario.Length = 0 OrElse Senha.Length = 0 Then
            MessageBox.Show(Me, "Informe o domínio, o usuário e a senha.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If

        ' The previous user stays in force if this sign-in is refused, and is back before the error
        ' window of a failed one shows, so its report and the live feed reach the previous host.
        Dim OldHost As String = SClass.HostAddress
        Dim OldUsr As String = SClass.UsrName
        Dim OldPwd As String = SClass.UsrPwd
        Dim Restore As EventHandler = Sub()
                                          SClass.HostAddress = OldHost
                                          SClass.SetWSUrl()
                                          SClass.UsrName = OldUsr
                                          SClass.UsrPwd = OldPwd
                                      End Sub
        AddHandler fErrorWnd.VisibleChanged, Restore
        Try
            Me.Cursor = Cursors.WaitCursor
            BtnEntrar.Enabled = False

            SClass.HostAddress = CStr(SClass.HDomains(Dominio))
            SClass.SetWSUrl()
            SClass.UsrName = Usuario
            SClass.UsrPwd = Senha

            If DClass.Authenticate(Dominio, Usuario, Senha) AndAlso DClass.GetUserRights() Then
                StartUpdate()
                SignedIn = True
                Me.DialogResult = System.Windows.Forms.DialogResult.OK
                Me.Close()
                Exit Sub
            End If
        Catch ex As Exception
            ShowErrorWindow(My.Resources.Resource.msgBoxCaptionError, My.Resources.Resource.webservices_exception, ex.Message, ex.ToString)
        Finally
            RemoveHandler fErrorWnd.VisibleChanged, Restore
            Me.Cursor = Cursors.Default
            BtnEntrar.Enabled = True
        End Try

        Restore(Me, EventArgs.Empty)
        TxtSenha.Clear()
        TxtSenha.Focus()
    End Sub

    Private Sub FrmLogin_FormClosed(ByVal sender As Object, ByVal e As FormClosedEventArgs) Handles Me.FormClosed
        ' Without a session there is nothing to go back to.
        If Not SignedIn AndAlso SClass.SessionID = String.Empty Then StopApplication()
    End Sub

End Class
