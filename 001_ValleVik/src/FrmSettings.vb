' A modal settings dialog that loads the shared values in SClass into its controls on Load, lets
' the user change the UI language, skin, proxy and a domain-to-host-address list, and writes
' everything back when saving. GetData fills the controls, and Gravar reverses that mapping.
' Gravar then calls SClass.SetWSUrl and SClass.WriteSettings and closes through Sair. The domain
' list lives only in ListViewDomains until Gravar flattens it into SClass.Domains. A child status
' window can also be shown or hidden from any thread, with calls marshaled to the UI thread.
Option Explicit On

Imports System.Text.RegularExpressions
Imports DevExpress.Skins
Imports DevExpress.LookAndFeel

Public Class FrmSettings
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' Created on the first ShowProgressWindow call and reused after that; HideProgressWindow only
    ''' hides it, so one instance lasts as long as this form.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd


    ''' <summary>
    ''' Errors are reported inside GetData itself, so this outer catch only silences anything that
    ''' escapes it.
    ''' </summary>
    Private Sub frmProxy_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            GetData()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Applies the skin at once to the default look and feel and also stores it in SClass, so the
    ''' choice stays in memory even if the dialog is closed without Gravar.
    ''' </summary>
    Private Sub CboSkins_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboSkins.SelectedIndexChanged
        Try
            SClass.SkinName = CboSkins.Text
            UserLookAndFeel.Default.SkinName = SClass.SkinName
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Fills every control from SClass; it is called only from Load, because the Items.Add calls
    ''' would add duplicate entries if it ran twice.
    ''' </summary>
    Private Sub GetData()
        Try

            ' The order matters: indices 0, 1 and 2 mean pt, en and es here and in Gravar, and any
            ' unknown culture code falls back to index 0.
            CboCulture.Items.Add("Português")
            CboCulture.Items.Add("English")
            CboCulture.Items.Add("Español")
            Dim item As ListViewItem
            Select Case SClass.CultureUI
                Case "pt"
                    CboCulture.SelectedIndex = 0
                Case "en"
                    CboCulture.SelectedIndex = 1
                Case "es"
                    CboCulture.SelectedIndex = 2
                Case Else
                    CboCulture.SelectedIndex = 0
            End Select

            ' Fills and unlocks the proxy fields only when a proxy is saved; if this turns the
            ' checkbox on, chbEnable_CheckedChanged also runs and loads the same values.
            If SClass.Proxy Then
                chbEnable.Checked = SClass.Proxy
                txtIP.Text = SClass.ProxyAddress
                ' If this assignment throws, control jumps to the catch, and the domain list and
                ' skin list below are not filled.
                nudPort.Value = SClass.ProxyPort
                txtUser.Text = SClass.ProxyUser
                txtPwd.Text = SClass.ProxyPwd

                txtIP.Enabled = True
                nudPort.Enabled = True
                txtUser.Enabled = True
                txtPwd.Enabled = True
            End If

            ' Preenche lista de Proxy Ignorado
            For Each de As DictionaryEntry In SClass.HDomains
                ' Each entry becomes one row with the key (domain) in the first column and the
                ' value (host address) in the second, the same layout Gravar reads back.
                item = New ListViewItem
                item.Text = de.Key.ToString
                item.SubItems.Add(de.Value.ToString)
                ListViewDomains.Items.Add(item)
            Next


            ' Criar lista de skins
            For Each skin As SkinContainer In SkinManager.Default.Skins
                CboSkins.Items.Add(skin.SkinName)
            Next

            ' Selects the saved skin by matching its name among the items just added.
            CboSkins.Text = SClass.SkinName

        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise they are dropped silently.
            If bShowError Then MessageBox.Show(ex.Message, "setData", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checking the box reloads the last saved proxy values from SClass and discards any typed
    ''' ones; unchecking blanks the fields, resets the port to 8080 and locks them, the same
    ''' defaults Gravar saves when the proxy is off.
    ''' </summary>
    Private Sub chbEnable_CheckedChanged(sender As Object, e As EventArgs) Handles chbEnable.CheckedChanged
        Try

            If chbEnable.Checked Then
                chbEnable.Checked = chbEnable.Checked
                txtIP.Text = SClass.ProxyAddress
                nudPort.Value = SClass.ProxyPort
                txtUser.Text = SClass.ProxyUser
                txtPwd.Text = SClass.ProxyPwd

                txtIP.Enabled = True
                nudPort.Enabled = True
                txtUser.Enabled = True
                txtPwd.Enabled = True
            Else
                chbEnable.Checked = chbEnable.Checked
                txtIP.Text = ""
                nudPort.Value = 8080
                txtUser.Text = ""
                txtPwd.Text = ""

                txtIP.Enabled = False
                nudPort.Enabled = False
                txtUser.Enabled = False
                txtPwd.Enabled = False
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "chbEnable_CheckedChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub


    Private Sub Sair()
        Try
            ' Closing ends the modal loop; disposing the dialog inside it (here or in Closing)
            ' keeps Mono's loop from returning. OpenConfiguracoes makes a new one each time.
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub


    ''' <summary>
    ''' Clamps a typed port above Maximum when focus leaves, e.g. a Maximum of 65535 and a typed
    ''' 70000 give 65535; non-numeric text makes CInt throw, and the empty catch ignores it.
    ''' </summary>
    Private Sub nudPort_LostFocus(sender As Object, e As EventArgs) Handles nudPort.LostFocus
        Try
            If CInt(nudPort.Text) > nudPort.Maximum Then nudPort.Value = nudPort.Maximum
        Catch ex As Exception

        End Try
    End Sub


    Private Sub frmProxy_Closing(sender As Object, e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Try
            Sair()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "btnExit_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        Gravar()
    End Sub

    ''' <summary>
    ''' The order is culture, proxy validation, proxy values, SetWSUrl, domain string,
    ''' WriteSettings, then close; a rejected address exits early, leaving the dialog open and
    ''' nothing written to disk, though the culture is already set in SClass.
    ''' </summary>
    Private Sub Gravar()
        Dim sDomains As String
        Try

            ' Muda a cultura
            Select Case CboCulture.SelectedIndex
                ' A SelectedIndex of -1 matches no case, so both culture values keep their old
                ' setting.
                Case 0
                    SClass.Culture = "pt"
                    SClass.CultureUI = "pt"
                Case 1
                    SClass.Culture = "en"
                    SClass.CultureUI = "en"
                Case 2
                    SClass.Culture = "es"
                    SClass.CultureUI = "es"
            End Select

            ' Escreve as Configurações de Proxy
            If chbEnable.Checked Then
                ' Four dot-separated groups of one to three digits, where a three-digit group must
                ' start with 1 or 2. IsMatch passes only if the whole text is such an address.
                Dim exp As New Regex("^[1-2]?\d{1,2}\.[1-2]?\d{1,2}\.[1-2]?\d{1,2}\.[1-2]?\d{1,2}$")
                If Not exp.IsMatch(txtIP.Text) Then
                    MessageBox.Show(My.Resources.Resource.frmProxy_ip,
                                    My.Resources.Resource.msgBoxCaptionError,
                                    MessageBoxButtons.OK, MessageBoxIcon.Error)
                    Exit Sub
                End If

                SClass.Proxy = chbEnable.Checked
                SClass.ProxyAddress = txtIP.Text
                ' The value is converted to an Integer port; the user name and password are
                ' trimmed, but the address is not, and the pattern already rejects spaces.
                SClass.ProxyPort = CInt(nudPort.Value)
                SClass.ProxyUser = txtUser.Text.Trim
                SClass.ProxyPwd = txtPwd.Text.Trim

            Else
                SClass.Proxy = chbEnable.Checked
                SClass.ProxyAddress = ""
                SClass.ProxyPort = 8080
                SClass.ProxyUser = ""
                SClass.ProxyPwd = ""
            End If

            ' Called only after the proxy fields have been assigned, so any use it makes of them
            ' sees the new values.
            SClass.SetWSUrl()

            ' Monta os dominios para gravação nas settings
            sDomains = String.Empty
            For i As Integer = 0 To ListViewDomains.Items.Count - 1
                sDomains &= IIf(sDomains.Length > 0, "|", "") & String.Format("{0}@{1}", ListViewDomains.Items.Item(i).SubItems.Item(0).Text, ListViewDomains.Items.Item(i).SubItems.Item(1).Text)
            Next
            SClass.Domains = sDomains

            ' If WriteSettings throws, Sair is not reached and the dialog stays open, showing the
            ' error when bShowError is set.
            SClass.WriteSettings()

            Sair()

        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "btnSave_Click", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnAdicionar_Click(sender As Object, e As EventArgs) Handles BtnAdicionar.Click
        ' The domain is trimmed but the host address is passed as typed.
        AdicionarDominio(TxtDominio.Text.Trim, TxtHostAddress.Text)
    End Sub

    ''' <summary>
    ''' Copies the selected row into the text boxes so that Editar can change its host address.
    ''' </summary>
    Private Sub ListViewDomains_SelectedIndexChanged(sender As Object, e As EventArgs) Handles ListViewDomains.SelectedIndexChanged
        Try
            If ListViewDomains.SelectedIndices.Count > 0 Then
                TxtDominio.Text = ListViewDomains.Items(ListViewDomains.SelectedItems(0).Index).SubItems(0).Text
                TxtHostAddress.Text = ListViewDomains.Items(ListViewDomains.SelectedItems(0).Index).SubItems(1).Text
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnEditar_Click(sender As Object, e As EventArgs) Handles BtnEditar.Click
        EditarDominio(TxtDominio.Text.Trim, TxtHostAddress.Text)
    End Sub

    Private Sub BtnRemover_Click(sender As Object, e As EventArgs) Handles BtnRemover.Click
        Try
            ' Only the first selected row is removed, even when several are selected.
            If ListViewDomains.SelectedIndices.Count > 0 Then
                RemoverDominio(ListViewDomains.SelectedIndices(0))
            End If

        Catch ex As Exception

        End Try

    End Sub

#Region " Manuseio do Dictionary de Dominios do Proxy "

    ''' <summary>
    ''' Rejects empty input and any domain already in the first column (compared by string
    ''' equality), and clears the text boxes only after a row is added.
    ''' </summary>
    Private Sub AdicionarDominio(ByVal Dominio As String, ByVal HostAddress As String)
        Try

            If Dominio.Length = 0 Or HostAddress.Length = 0 Then
                MessageBox.Show(My.Resources.Resource.frmProxy_HostAddress,
                                My.Resources.Resource.msgBoxCaptionError,
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim LVDom As ListView = ListViewDomains
            Dim item As ListViewItem


            If LVDom.Items.Count > 0 Then
                For i As Integer = 0 To LVDom.Items.Count - 1
                    If LVDom.Items.Item(i).SubItems(0).Text = Dominio Then
                        MessageBox.Show("O domínio digitado já existe na lista!",
                                        My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        Exit Sub
                    End If
                Next
            End If

            item = New ListViewItem
            item.Text = Dominio
            item.SubItems.Add(HostAddress)
            LVDom.Items.Add(item)

            TxtDominio.Clear()
            TxtHostAddress.Clear()

            LVDom = Nothing


        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "AdicionarDominio", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Finds the first row whose domain equals Dominio and replaces its host address; if no row
    ''' matches, nothing changes and no message is shown, so this never adds rows.
    ''' </summary>
    Private Sub EditarDominio(ByVal Dominio As String, ByVal HostAddress As String)
        Try

            If Dominio.Length = 0 Or HostAddress.Length = 0 Then
                MessageBox.Show(My.Resources.Resource.frmProxy_HostAddress,
                                My.Resources.Resource.msgBoxCaptionError,
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
                Exit Sub
            End If

            Dim LVDom As ListView = ListViewDomains


            If LVDom.Items.Count > 0 Then
                For i As Integer = 0 To LVDom.Items.Count - 1
                    If LVDom.Items.Item(i).SubItems(0).Text = Dominio Then
                        LVDom.Items.Item(i).SubItems.Item(1).Text = HostAddress
                        Exit Sub
                    End If
                Next
            End If

            LVDom = Nothing

        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "AdicionarDominio", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' An index outside the list makes RemoveAt throw, and the message is shown only when
    ''' bShowError is set.
    ''' </summary>
    Private Sub RemoverDominio(ByVal i As Integer)
        Try
            ListViewDomains.Items.RemoveAt(i)

        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "RemoverDominio", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " Manuseio da janela de Status de Progresso "

    ''' <summary>
    ''' These delegates let the show and hide methods re-enter themselves on the UI thread through
    ''' Invoke.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' When called from a worker thread, this method calls itself on the UI thread and waits for
    ''' it; on the first UI-thread call it builds the status form as a borderless child of this form
    ''' and subscribes to its Cancelled event once.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try

            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else

                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' A form must stop being top-level before it can be given a Parent, because
                    ' WinForms rejects a top-level control as a child.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled

                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Marshals to the UI thread the same way; if the status window was never created, there is
    ''' nothing to hide.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else

                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString(), "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub Cancelled()

    End Sub

#End Region

End Class
