''' <summary>
''' Edits fence rules and assigns them to repositories, using three grids for fences, repositories
''' and fence–repository links, all filled through DClass when the form is first shown. While the
''' first tab is selected, picking a fence row loads it through GetFence, which first resets the
''' editor with Limpar and then fills the controls. GetPDR shows the rule's reference area on the
''' map. Gravar reads the controls back in the same encodings GetFence decodes: severity 0–2,
''' operator 1/2, a seven-character day mask, minutes since midnight and semicolon-joined e-mails.
''' Gravar then updates or creates depending on whether TxtCercaID holds an id. Atribuir and Remover
''' change links on the server and patch the bound dta table in place, and a lazily created child
''' overlay shows progress around slow calls.
''' </summary>
Public Class FrmCercas
    ''' <summary>
    ''' Fence list bound to GridCtrlCercas; GetFences replaces it as a whole on each refresh.
    ''' </summary>
    Private dtf As DSHelios.SystemFencesDataTable
    ''' <summary>
    ''' Repository list bound to GridCtrlRep; Atribuir reads its selected rows.
    ''' </summary>
    Private dtr As DSHelios.RepositoriesDataTable
    ''' <summary>
    ''' Link table bound to GridCtrlAtrib; Atribuir adds rows to it and Remover deletes rows from
    ''' it, so the grid follows server changes without a refetch.
    ''' </summary>
    Private dta As DSHelios.SystemFencesAttributionsDataTable
    ''' <summary>
    ''' Account list behind CboConta, rebuilt each time the drop-down opens.
    ''' </summary>
    Private Contas As BasicClass
    ''' <summary>
    ''' Reference picker window; Selecionar reuses it while it is not disposed and creates a new one
    ''' otherwise.
    ''' </summary>
    Private fPDRList As FrmPDRList

    ''' <summary>
    ''' Result of NewSystemFence: ErrID 0 means the fence was created and NewID carries its id.
    ''' </summary>
    Private rvs As DataClass.NewItemStruct
    ''' <summary>
    ''' Result of the update and delete calls; True means the server accepted the change.
    ''' </summary>
    Private rvb As Boolean

    ''' <summary>
    ''' Raised with the tab index to open; this form only raises it and does not handle it.
    ''' </summary>
    Event ShowAccountWindow(ByVal tabIndex As Integer)
    ''' <summary>
    ''' Progress overlay hosted as a child control of this form; ShowProgressWindow creates it on
    ''' first use and reuses it afterwards.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' Used by ShowProgressWindow and HideProgressWindow to run themselves on the UI thread through
    ''' Invoke when called from another thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' Loading in Shown instead of Load lets the form appear before the progress overlay and the
    ''' data calls start.
    ''' </summary>
    Private Sub FrmCerca_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        FormLoad()
    End Sub

    Private Sub BtnAtualizarCerca_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarCerca.Click
        GetFences()
    End Sub

    ''' <summary>
    ''' Toolbar buttons are routed by their Name to ButtonClicked.
    ''' </summary>
    Private Sub ToolBar_ButtonClick(sender As System.Object, e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar.ButtonClick
        ButtonClicked(e.Button.Name)
    End Sub

    ''' <summary>
    ''' A click on the row that already has focus does not raise FocusedRowChanged, so this handler
    ''' reloads that row into the editor. Loading happens only on the first tab, where the toolbar's
    ''' edit buttons are enabled. Conversion or load failures are swallowed by the empty Catch.
    ''' </summary>
    Private Sub ViewCercas_RowClick(sender As System.Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles GridViewCercas.RowClick
        Try
            If XtraTabCtrl.SelectedTabPageIndex = 0 Then
                Dim nCercaID As Integer = GridViewCercas.GetFocusedRowCellValue(colCFenceID)
                GetFence(nCercaID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Covers focus changes made by keyboard or by code, for example when Gravar focuses a newly
    ''' created fence, which then reloads it from the server.
    ''' </summary>
    Private Sub GridViewCercas_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewCercas.FocusedRowChanged
        Try
            If XtraTabCtrl.SelectedTabPageIndex = 0 Then
                Dim nCercaID As Integer = GridViewCercas.GetFocusedRowCellValue(colCFenceID)
                GetFence(nCercaID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnPDR_Click(sender As System.Object, e As System.EventArgs) Handles BtnPDR.Click
        Selecionar()
    End Sub

    ''' <summary>
    ''' Keeps the box permanently checked: any uncheck is undone at once, and setting True again
    ''' raises the event once more without changing anything.
    ''' </summary>
    Private Sub ChkEvento_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkEvento.CheckedChanged
        ChkEvento.Checked = True
    End Sub

    ''' <summary>
    ''' Accepts an address only when it has an "@" after the first character and a "." at index 3 or
    ''' later, both found by IndexOf on the first occurrence.
    ''' </summary>
    Private Sub BtnAddEMail_Click(sender As System.Object, e As System.EventArgs) Handles BtnAddEMail.Click
        Try
            Dim email As String = TxtEMail.Text.Trim
            If TxtEMail.Text.Length > 0 Then
                If TxtEMail.Text.IndexOf("@") > 0 Then
                    If TxtEMail.Text.IndexOf(".") > 2 Then
                        ' An address already in the list is not added again, but the text box is
                        ' still cleared.
                        If Not LstEMails.Items.Contains(TxtEMail.Text) Then
                            LstEMails.Items.Add(TxtEMail.Text)
                        End If
                        TxtEMail.Clear()
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub BtnDelEMail_Click(sender As System.Object, e As System.EventArgs) Handles BtnDelEMail.Click
        Try
            ' SelectedIndex is -1 when nothing is selected, so the click then does nothing.
            If LstEMails.SelectedIndex > -1 Then LstEMails.Items.RemoveAt(LstEMails.SelectedIndex)
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Filters keys by character code. Lowercase a–z (97–122), "." (46), "_" (95) and digits
    ''' (48–57) always pass, and Backspace passes through the outer test. Any other key is dropped
    ''' by setting Handled, except "@", which is the only entry in ValidChars. Uppercase letters and
    ''' spaces are rejected.
    ''' </summary>
    Private Sub TxtEMail_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtEMail.KeyPress
        Try
            Dim ValidChars As String = "@"
            If Not e.KeyChar = ChrW(Keys.Back) Then
                If Asc(e.KeyChar) < 97 Or Asc(e.KeyChar) > 122 Then
                    If Not Asc(e.KeyChar) = 46 And _
                       Not Asc(e.KeyChar) = 95 Then
                        If Asc(e.KeyChar) < 48 Or Asc(e.KeyChar) > 57 Then
                            If ValidChars.IndexOf(e.KeyChar) = -1 Then
                                e.Handled = True
                            Else
                                ' Only one "@" may be typed; a second one is dropped while the
                                ' text already contains one.
                                If TxtEMail.Text.Contains("@") And e.KeyChar = "@" Then
                                    e.Handled = True
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' New, Save and Delete act on the editor, so they are enabled only on the first tab.
    ''' </summary>
    Private Sub XtraTabCtrl_SelectedPageChanged(sender As System.Object, e As DevExpress.XtraTab.TabPageChangedEventArgs) Handles XtraTabCtrl.SelectedPageChanged
        Try
            If XtraTabCtrl.SelectedTabPageIndex = 0 Then
                tbbExcluir.Enabled = True
                tbbGravar.Enabled = True
                tbbNovo.Enabled = True
                ' On returning to the first tab, the editor is reloaded if the focused grid row
                ' changed while another tab was showing. Example: the editor shows fence 12 and
                ' the focused row is now 15, so GetFence(15) runs.
                If GridViewCercas.GetRowCellValue(GridViewCercas.FocusedRowHandle, colCFenceID) <> TxtCercaID.Text Then
                    GetFence(GridViewCercas.GetRowCellValue(GridViewCercas.FocusedRowHandle, colCFenceID))
                End If
            Else
                tbbExcluir.Enabled = False
                tbbGravar.Enabled = False
                tbbNovo.Enabled = False
            End If
        Catch Err As Exception

        End Try
    End Sub

    ''' <summary>
    ''' The id and reference boxes reject every key. Their values are set only by GetFence, GetPDR,
    ''' NewPDR and Gravar.
    ''' </summary>
    Private Sub TxtCercaID_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCercaID.KeyPress
        e.Handled = True
    End Sub

    Private Sub TxtPdrID_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPdrID.KeyPress
        e.Handled = True
    End Sub

    Private Sub TxtPDR_KeyPress(sender As System.Object, e As System.Windows.Forms.KeyPressEventArgs) Handles TxtPDR.KeyPress
        e.Handled = True
    End Sub

    Private Sub BtnAtualizarUnidades_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarUnidades.Click
        GetRepositories()
    End Sub

    Private Sub BtnAtualizarAtribuicoes_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarAtribuicoes.Click
        GetFencesAttributions()
    End Sub

    Private Sub BtnAtribuir_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtribuir.Click
        Atribuir()
    End Sub

    Private Sub BtnRemover_Click(sender As System.Object, e As System.EventArgs) Handles BtnRemover.Click
        Remover()
    End Sub

    ''' <summary>
    ''' The full account list is fetched each time the drop-down opens, replacing the single account
    ''' that GetFence placed there.
    ''' </summary>
    Private Sub CboConta_DropDown(sender As Object, e As System.EventArgs) Handles CboConta.DropDown
        GetAccounts()
    End Sub

    Private Sub BtnNewAccount_Click(sender As System.Object, e As System.EventArgs) Handles BtnNewAccount.Click
        RaiseEvent ShowAccountWindow(1)
    End Sub

    ''' <summary>
    ''' Errors are swallowed here, and the Finally block hides the overlay whether or not loading
    ''' succeeded.
    ''' </summary>
    Private Sub FormLoad()
        Try
            ShowProgressWindow("Aguarde", "Obtendo dados...")
            ' The default interval is the previous whole hour up to the current one. For example,
            ' at 14:37 the pickers show 13:00 and 14:00; at 00:37 both show 00:00, on the same day.
            DtpHorarioIni.Value = New Date(Now.Year, Now.Month, Now.Day, Math.Max(Now.Hour - 1, 0), 0, 0)
            DtpHorarioFim.Value = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, 0, 0)
            ' A new rule starts with the RadAlerta severity, which Gravar stores as 1.
            RadAlerta.Checked = True
            ' The three loads are independent, each filling its own table and grid. Atribuir
            ' depends on dta being loaded, because it adds rows to it.
            GetFences()
            GetRepositories()
            GetFencesAttributions()
        Catch ex As Exception
        Finally
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Returns the editor to the blank state used for a new fence: no id, name, reference, account
    ''' or e-mails, any day, any time, and the default hour window. The severity and inside/outside
    ''' radios are not reset, so they carry over from the previous fence.
    ''' </summary>
    Private Sub Limpar()
        Try
            ' DataSource must be cleared before Items.Clear, because the item collection of a
            ' bound ComboBox cannot be modified.
            CboConta.DataSource = Nothing
            CboConta.Items.Clear()
            ChkDom.Checked = False
            ChkEMail.Checked = False
            ChkQua.Checked = False
            ChkQui.Checked = False
            ChkSab.Checked = False
            ChkSeg.Checked = False
            ChkSex.Checked = False
            ChkTer.Checked = False
            ChkTolerancia.Checked = False
            LstEMails.Items.Clear()
            RadDiaQualquer.Checked = True
            RadHoraQualquer.Checked = True
            TxtCerca.Clear()
            ' An empty id is what makes the next Gravar create a fence instead of updating one.
            TxtCercaID.Clear()
            TxtEMail.Clear()
            TxtPDR.Clear()
            TxtPdrID.Clear()
            ' Removes the previous reference area so it is not left drawn under a new or different
            ' fence.
            MapCtrl.ClearMap()
            DtpHorarioIni.Value = New Date(Now.Year, Now.Month, Now.Day, Math.Max(Now.Hour - 1, 0), 0, 0)
            DtpHorarioFim.Value = New Date(Now.Year, Now.Month, Now.Day, Now.Hour, 0, 0)
            TxtCerca.Focus()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Each edit button is disabled while its action runs and enabled again afterwards. Gravar and
    ''' Excluir catch their own errors, so control always returns here to re-enable the button.
    ''' </summary>
    Private Sub ButtonClicked(ByVal name As String)
        Try
            Select Case name
                Case Me.tbbSair.Name
                    Me.Close()

                Case Me.tbbNovo.Name
                    tbbNovo.Enabled = False
                    Limpar()
                    tbbNovo.Enabled = True

                Case Me.tbbGravar.Name
                    tbbGravar.Enabled = False
                    Gravar()
                    tbbGravar.Enabled = True

                Case Me.tbbExcluir.Name
                    tbbExcluir.Enabled = False
                    Excluir()
                    tbbExcluir.Enabled = True

            End Select
        Catch Err As Exception

        End Try
    End Sub

    ''' <summary>
    ''' On failure the previous table stays bound and nothing is shown.
    ''' </summary>
    Private Sub GetRepositories()
        Try
            dtr = DClass.GetRepositories
            GridCtrlRep.DataSource = dtr
        Catch Err As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Unlike the other two loaders, this one reports a failure to the user.
    ''' </summary>
    Private Sub GetFences()
        Try
            dtf = DClass.GetSystemFences
            GridCtrlCercas.DataSource = dtf
        Catch Err As Exception
            MessageBox.Show(Me, Err.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    ''' <summary>
    ''' Replaces dta with server state, which also replaces any rows Atribuir added locally.
    ''' </summary>
    Private Sub GetFencesAttributions()
        Try
            dta = DClass.GetSystemFencesAttributions
            GridCtrlAtrib.DataSource = dta
        Catch Err As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads one fence into the editor. Limpar runs first, so any field the fence does not set
    ''' keeps its default. Nothing is filled unless exactly one row comes back. If a field read
    ''' throws, for example a null column in the typed row, filling stops at that point and the
    ''' Catch swallows the error.
    ''' </summary>
    Private Sub GetFence(ByVal ID As Integer)
        Try
            Dim dt As DSHelios.SystemFenceDataTable
            Dim dr As DSHelios.SystemFenceRow
            Limpar()
            dt = DClass.GetSystemFence(ID)
            If dt IsNot Nothing Then
                If dt.Rows.Count = 1 Then
                    dr = dt.Rows.Item(0)
                    With dr
                        TxtCercaID.Text = .FenceID
                        TxtCerca.Text = .Fence
                        ' The combo gets only the fence's own account, unbound, so Gravar's
                        ' SelectedItem cast works without fetching every account. Opening the
                        ' drop-down replaces this single item with the full list.
                        Dim cont As New BasicClass(.AccountID, .Account)
                        CboConta.DataSource = Nothing
                        CboConta.Items.Clear()
                        CboConta.Items.Add(cont)
                        CboConta.SelectedIndex = 0
                        ' A SeverityID other than 0, 1 or 2 leaves the severity radios as they
                        ' were.
                        Select Case .SeverityID
                            Case 0
                                RadNormal.Checked = True
                            Case 1
                                RadAlerta.Checked = True
                            Case 2
                                RadGerenciado.Checked = True
                        End Select
                        ' GetPDR refills TxtPdrID and TxtPDR from the server and draws the
                        ' reference area.
                        GetPDR(.ReferenceID)
                        ' The condition as Gravar writes it: 1 inside the reference area, 2 outside.
                        RadDentro.Checked = (.Operator = 1)
                        RadFora.Checked = (.Operator = 2)
                        ' Weekdays holds one character per day starting with Sunday; "0" means off
                        ' and any other character means on, matching what Gravar writes. Example:
                        ' "0111110" checks Monday through Friday. A string shorter than seven
                        ' characters throws, which ends the load.
                        If .HasWeekdays Then
                            RadDiaApenas.Checked = True
                            ChkDom.Checked = CBool(IIf(.Weekdays.Substring(0, 1) = "0", False, True))
                            ChkSeg.Checked = CBool(IIf(.Weekdays.Substring(1, 1) = "0", False, True))
                            ChkTer.Checked = CBool(IIf(.Weekdays.Substring(2, 1) = "0", False, True))
                            ChkQua.Checked = CBool(IIf(.Weekdays.Substring(3, 1) = "0", False, True))
                            ChkQui.Checked = CBool(IIf(.Weekdays.Substring(4, 1) = "0", False, True))
                            ChkSex.Checked = CBool(IIf(.Weekdays.Substring(5, 1) = "0", False, True))
                            ChkSab.Checked = CBool(IIf(.Weekdays.Substring(6, 1) = "0", False, True))
                        End If
                        ' TimeIni and TimeEnd are minutes since midnight, added to today's date.
                        ' Example: 510 gives 08:30 and 1080 gives 18:00.
                        If .HasTime Then
                            RadHoraApenas.Checked = True
                            Dim baseTime As New DateTime(Now.Year, Now.Month, Now.Day)
                            Dim horaIni As DateTime = baseTime.AddMinutes(Convert.ToInt32(.TimeIni))
                            Dim horaFim As DateTime = baseTime.AddMinutes(Convert.ToInt32(.TimeEnd))
                            DtpHorarioIni.Value = horaIni
                            DtpHorarioFim.Value = horaFim
                        End If
                        If .HasDelay Then
                            ChkTolerancia.Checked = True
                            ' Assigning a value outside NudTolerancia's Minimum and Maximum
                            ' throws, which ends the load.
                            NudTolerancia.Value = Convert.ToInt32(.Delay)
                        End If
                        LstEMails.Items.Clear()
                        If .HasEMails Then
                            ChkEMail.Checked = True
                            Dim mails() As String = .EMails.Split(";"c)
                            For Each mail As String In mails
                                LstEMails.Items.Add(mail)
                            Next
                        End If
                    End With
                End If
            End If
        Catch Err As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Fetches the accounts into a new BasicClass and binds its list to the combo. The wait cursor
    ''' is restored in Finally.
    ''' </summary>
    Private Sub GetAccounts()
        Try
            Cursor.Current = Cursors.WaitCursor
            CboConta.DataSource = Nothing
            CboConta.Items.Clear()
            Contas = New BasicClass
            Contas.FillDataTable(DClass.GetAccounts)
            CboConta.DataSource = Contas.Lista(False)
        Catch ex As Exception
            ' The error text appears only when bShowError is set; otherwise the combo is left
            ' empty.
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Reads every control into the values the server expects and validates them in a fixed order:
    ''' name, reference, days, time range, e-mails. The first check that fails shows a message and
    ''' nothing is saved. Otherwise the fence is updated when TxtCercaID holds an id and created
    ''' when it is empty.
    ''' </summary>
    Private Sub Gravar()
        Try
            Dim update As Boolean = IIf(TxtCercaID.Text.Length > 0, True, False)
            Dim cercaID As Integer
            If update Then
                cercaID = CInt(TxtCercaID.Text)
            Else
                cercaID = 0
            End If
            Dim cerca As String = TxtCerca.Text.Trim
            ' A BasicClass item must be selected in CboConta. With none selected, this cast throws
            ' and the save ends in the Catch, which shows the error.
            Dim accountID As Integer = DirectCast(CboConta.SelectedItem, BasicClass).ID
            ' If no severity radio is checked, 0 is sent.
            Dim nSeveridade As Integer = 0
            Select Case True
                Case RadNormal.Checked
                    nSeveridade = 0
                Case RadAlerta.Checked
                    nSeveridade = 1
                Case RadGerenciado.Checked
                    nSeveridade = 2
            End Select
            ' If neither the inside nor the outside radio is checked, the condition is sent as 0.
            Dim n_tipo_condicao As Integer = 0
            Select Case True
                Case RadDentro.Checked
                    n_tipo_condicao = 1
                Case RadFora.Checked
                    n_tipo_condicao = 2
            End Select
            Dim reference_id As Integer = 0
            ' A reference id left at 0 is rejected by the validation below.
            If TxtPdrID.Text.Length > 0 Then reference_id = CInt(TxtPdrID.Text)
            Dim has_weekdays As Boolean = RadDiaApenas.Checked
            Dim weekdays As String = "0000000"
            If has_weekdays Then
                ' One character per day from Sunday to Saturday. Example: only Monday and
                ' Wednesday checked gives "0101000".
                weekdays = IIf(ChkDom.Checked, "1", "0") & _
                            IIf(ChkSeg.Checked, "1", "0") & _
                            IIf(ChkTer.Checked, "1", "0") & _
                            IIf(ChkQua.Checked, "1", "0") & _
                            IIf(ChkQui.Checked, "1", "0") & _
                            IIf(ChkSex.Checked, "1", "0") & _
                            IIf(ChkSab.Checked, "1", "0")
            End If
            Dim has_time As Boolean = RadHoraApenas.Checked
            Dim time_ini As Integer = 0
            Dim time_end As Integer = 0
            If has_time Then
                ' Minutes since midnight, the reverse of GetFence's conversion. Example: 08:30
                ' gives 8*60+30 = 510.
                time_ini = (DtpHorarioIni.Value.Hour * 60) + DtpHorarioIni.Value.Minute
                time_end = (DtpHorarioFim.Value.Hour * 60) + DtpHorarioFim.Value.Minute
            End If
            Dim has_delay As Boolean = ChkTolerancia.Checked
            Dim delay As Integer = 0
            If has_delay Then
                ' The tolerance is sent as a whole number taken from the numeric control.
                delay = CInt(NudTolerancia.Value).ToString
            End If
            Dim has_emails As Boolean = ChkEMail.Checked
            Dim emails As String = String.Empty
            If has_emails Then
                For i As Integer = 0 To LstEMails.Items.Count - 1
                    emails &= IIf(emails.Length > 0, ";", "") & LstEMails.Items.Item(i)
                Next
            End If

            If cerca.Length = 0 Then
                MessageBox.Show(Me, "Preencha o nome da cerca antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf reference_id = 0 Then
                MessageBox.Show(Me, "Selecione o ponto de referência antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf has_weekdays And weekdays = "0000000" Then
                MessageBox.Show(Me, "Selecione os dias da semana antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf has_time And (DtpHorarioIni.Value.Ticks > DtpHorarioFim.Value.Ticks) Then
                MessageBox.Show(Me, "Preencha corretamente o intervalo antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ElseIf has_emails And emails.Length = 0 Then
                MessageBox.Show(Me, "Preencha corretamente os e-mails antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
            Else
                If update Then
                    ' A False result shows no message and leaves the editor unchanged.
                    rvb = DClass.SetSystemFence(cercaID, cerca, n_tipo_condicao, has_weekdays, weekdays, has_time, time_ini, time_end, has_delay, delay, has_emails, emails, accountID, reference_id, nSeveridade)
                    If rvb Then
                        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                Else
                    rvs = DClass.NewSystemFence(cerca, n_tipo_condicao, has_weekdays, weekdays, has_time, time_ini, time_end, has_delay, delay, has_emails, emails, accountID, reference_id, nSeveridade)
                    ' On success the new id is kept in the editor so the next save updates this
                    ' fence. The grid is then reloaded and its row focused, which reloads the
                    ' fence into the editor.
                    If rvs.ErrID = 0 Then
                        cercaID = rvs.NewID
                        TxtCercaID.Text = cercaID
                        GetFences()
                        GridViewCercas.FocusedRowHandle = GridViewCercas.LocateByValue(0, colCFenceID, cercaID)
                        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

        End Try
    End Sub

    ''' <summary>
    ''' Asks for confirmation, then deletes the fence whose id is in the editor. A new, unsaved
    ''' fence has no numeric id, so a message is shown instead. Exit Sub on No still passes through
    ''' Finally, which re-enables the button.
    ''' </summary>
    Private Sub Excluir()
        Try
            tbbExcluir.Enabled = False
            If MessageBox.Show(Me, My.Resources.Resource.confirma_exclusao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            If IsNumeric(TxtCercaID.Text) Then
                Dim id As Integer = CInt(TxtCercaID.Text)
                rvb = DClass.DelSystemFence(id)
                If rvb Then
                    ' After a successful delete the editor is cleared and the grid reloaded, so
                    ' the deleted fence disappears from both.
                    Limpar()
                    GetFences()
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                MessageBox.Show(Me, My.Resources.Resource.frmPDI_excluir_novo, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch Err As Exception

        Finally
            tbbExcluir.Enabled = True
        End Try
    End Sub

    ''' <summary>
    ''' Shows the reference picker, creating a new one if none exists yet or the last one was closed
    ''' and disposed. Each handler is removed before it is added, so repeated calls leave exactly
    ''' one subscription; RemoveHandler does nothing when the handler is not attached.
    ''' </summary>
    Private Sub Selecionar()
        Try
            If Not IsNothing(fPDRList) Then
                If Not fPDRList.IsDisposed Then
                    fPDRList.Show()
                Else
                    fPDRList = New FrmPDRList
                    fPDRList.Show()
                End If
            Else
                fPDRList = New FrmPDRList
                fPDRList.Show()
            End If
            RemoveHandler fPDRList.NewPDR, AddressOf NewPDR
            RemoveHandler fPDRList.ClosePDR, AddressOf ClosePDR
            AddHandler fPDRList.NewPDR, AddressOf NewPDR
            AddHandler fPDRList.ClosePDR, AddressOf ClosePDR
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Runs when the picker asks to close. The handlers are detached first so the closed window no
    ''' longer calls into this form.
    ''' </summary>
    Private Sub ClosePDR()
        Try
            RemoveHandler fPDRList.NewPDR, AddressOf NewPDR
            RemoveHandler fPDRList.ClosePDR, AddressOf ClosePDR
            fPDRList.Close()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Receives the chosen reference from the picker. GetPDR then fetches it again and overwrites
    ''' the same two boxes with server values before drawing the area.
    ''' </summary>
    Private Sub NewPDR(ByVal npdr As Integer, ByVal pdr As String)
        Try
            TxtPdrID.Text = npdr
            TxtPDR.Text = pdr
            GetPDR(npdr)
        Catch ex As Exception
            Cursor.Current = Cursors.Default
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the reference fields and draws the area only when exactly one row comes back. "C"
    ''' draws a circle from the centre point and radius, "P" draws the polygon string, and any other
    ''' type draws nothing. The overlay is hidden on both the normal and the error path.
    ''' </summary>
    Private Sub GetPDR(ByVal ReferenceID As Integer)
        Try
            ShowProgressWindow("Aguarde", "Obtendo dados...")
            Dim dt As DSHelios.ReferenceDataTable = DClass.GetReference(ReferenceID)
            If dt.Rows.Count = 1 Then
                Dim ref As DSHelios.ReferenceRow = dt.Rows.Item(0)
                TxtPdrID.Text = ref.ReferenceID
                TxtPDR.Text = ref.Reference

                Dim atype As String = ref.AreaType
                Dim polygon As String = ref.Polygon
                Dim radius As Integer = ref.Radius
                Dim lat As Double = ref.Latitude
                Dim lng As Double = ref.Longitude

                If atype = "C" Then
                    MapCtrl.ShowCircularPoint(lat, lng, radius, MapControl.MapControl.AreaColor.Blue)
                ElseIf atype = "P" Then
                    MapCtrl.ShowPolygonalPoint(lat, lng, polygon, MapControl.MapControl.AreaColor.Blue)
                End If
            End If
            HideProgressWindow()
        Catch ex As Exception
            HideProgressWindow()
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Links the focused fence to every selected repository. Each grid needs at least one selected
    ''' row. For each repository, pairs already in the link grid are skipped; the rest are sent to
    ''' the server. On success the row is appended to dta with both captions and account fields, so
    ''' the grid shows it without a reload. A pair the server refuses is skipped silently, and the
    ''' final message is shown either way.
    ''' </summary>
    Private Sub Atribuir()
        Dim AttributioNSuccess As Boolean = True
        Try
            If GridViewCercas.SelectedRowsCount = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.FrmRegraCerca_atribuir, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If GridViewRep.SelectedRowsCount = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmGrupo_incluir_req2, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            ShowProgressWindow("Aguarde", "Adicionando...")
            GridCtrlCercas.Enabled = False
            GridCtrlRep.Enabled = False
            Dim sFenceCaption As String
            Dim nFenceID As Integer
            Dim sRepositoryCaption As String
            Dim nRepositoryID As Integer
            Dim sFenceAccountID As String
            Dim sFenceAccountCaption As String
            Dim sRepositoryAccountID As String
            Dim sRepositoryAccountCaption As String

            ' The fence comes from the focused row, not the selection, so with several fences
            ' selected only the focused one is linked.
            Dim nIndex As Integer = GridViewCercas.FocusedRowHandle
            Dim drCerca As DSHelios.SystemFencesRow = GridViewCercas.GetDataRow(nIndex)
            nFenceID = drCerca.FenceID
            sFenceCaption = drCerca.Fence
            sFenceAccountID = drCerca.AccountID
            sFenceAccountCaption = drCerca.Account

            Dim selectedIndexes() As Integer = GridViewRep.GetSelectedRows
            For Each nIdx As Integer In selectedIndexes
                Dim drUnidade As DSHelios.RepositoriesRow = GridViewRep.GetDataRow(nIdx)
                nRepositoryID = drUnidade.RepositoryID
                sRepositoryCaption = drUnidade.Repository
                sRepositoryAccountID = drUnidade.AccountID
                sRepositoryAccountCaption = drUnidade.Account

                ' The duplicate check looks only at the rows the link grid currently holds.
                If AttributionExists(nFenceID, nRepositoryID) = False Then
                    Dim ok As Boolean = DClass.NewSystemFenceAttribution(nFenceID, nRepositoryID)
                    If ok AndAlso ok = AttributioNSuccess Then
                        Dim drA As DSHelios.SystemFencesAttributionsRow = dta.NewSystemFencesAttributionsRow
                        drA.Fence = sFenceCaption
                        drA.FenceID = nFenceID
                        drA.FAccountID = sFenceAccountID
                        drA.FAccount = sFenceAccountCaption
                        drA.Repository = sRepositoryCaption
                        drA.RepositoryID = nRepositoryID
                        drA.RAccount = sRepositoryAccountCaption
                        drA.RAccountID = sRepositoryAccountID
                        dta.Rows.Add(drA)
                        ' AcceptChanges marks the new row as unchanged, matching the rows loaded
                        ' from the server.
                        dta.AcceptChanges()
                    End If
                End If
            Next
            ' Resets each grid's selection to its focused row, so the next assignment starts from
            ' a single selection.
            GridViewCercas.ClearSelection()
            GridViewCercas.SelectRow(GridViewCercas.FocusedRowHandle)
            GridViewRep.ClearSelection()
            GridViewRep.SelectRow(GridViewRep.FocusedRowHandle)
            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            GridCtrlCercas.Enabled = True
            GridCtrlRep.Enabled = True
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' After confirmation, deletes each selected link on the server and removes its row from dta.
    ''' Handles are processed from last to first because removing a row shifts the handles after it.
    ''' Example: with rows 1 and 3 selected, removing 3 first keeps 1 valid; going forward, the old
    ''' row 3 would move to handle 2 after row 1 was removed.
    ''' </summary>
    Private Sub Remover()
        Dim AttributioNSuccess As Boolean = True
        Try
            If GridViewAtrib.SelectedRowsCount = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If
            If MessageBox.Show(Me, My.Resources.Resource.frmGrupo_remover_req2, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.No Then Exit Sub
            ShowProgressWindow("Aguarde", "Removendo...")
            GridCtrlAtrib.Enabled = False
            Dim sFenceID As String
            Dim sRepositoryID As String
            For Each nIdx As Integer In GridViewAtrib.GetSelectedRows.Reverse
                Dim drA As DSHelios.SystemFencesAttributionsRow = GridViewAtrib.GetDataRow(nIdx)
                sFenceID = drA.FenceID
                sRepositoryID = drA.RepositoryID
                ' The fence and repository ids are passed as strings.
                Dim ok As Boolean = DClass.DelSystemFenceAttribution(sFenceID, sRepositoryID)
                If ok AndAlso ok = AttributioNSuccess Then
                    drA.Delete()
                End If
                ' AcceptChanges makes the Delete final, so the row leaves the table and the grid
                ' at once instead of staying as a deleted row.
                dta.AcceptChanges()
                ' A confirmation is shown for each link removed, so removing three links shows
                ' three messages.
                If ok Then
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Next
            ' Focus and selection move to the first remaining link, if any links are left.
            GridViewAtrib.ClearSelection()
            If GridViewAtrib.DataRowCount > 0 Then
                GridViewAtrib.FocusedRowHandle = 0
                GridViewAtrib.SelectRow(0)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
        Finally
            GridCtrlAtrib.Enabled = True
            HideProgressWindow()
        End Try
    End Sub

    ''' <summary>
    ''' Scans the link grid row by row; a match needs both the repository id, compared as text, and
    ''' the fence id. Atribuir passes an Integer, which converts to its text form, for example 42
    ''' becomes "42". If the scan throws, the function ends without a Return and yields False.
    ''' </summary>
    Private Function AttributionExists(ByVal FenceID As Integer, ByVal RepositoryID As String) As Boolean
        Try
            For i As Integer = 0 To GridViewAtrib.DataRowCount - 1
                If GridViewAtrib.GetRowCellValue(i, colARepositoryID).ToString = RepositoryID Then
                    If GridViewAtrib.GetRowCellValue(i, colAFenceID) = FenceID Then
                        Return True
                    End If
                End If
            Next
            Return False
        Catch ex As Exception

        End Try
    End Function

    ''' <summary>
    ''' When called from another thread, the method runs itself on the UI thread through Invoke. On
    ''' first use the overlay is created as a non-top-level form, which is required before a form
    ''' can take another control as Parent, and its Cancelled event is subscribed once. Later calls
    ''' only update the text and bring the overlay to the front.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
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
                ' The overlay is brought to the front again on each call, so controls added or
                ' shown since it was created do not cover it.
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same thread marshaling as ShowProgressWindow. Before the overlay has been shown for
    ''' the first time there is nothing to hide, so the call does nothing.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If Not (fStatusWnd Is Nothing) Then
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
