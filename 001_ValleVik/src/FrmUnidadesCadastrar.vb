''' <summary>
''' Registers a batch of units: the user types one identifier per line, picks a hardware row, a
''' target (the domain held in SClass or one of its sub-domains) and an active/inactive state, and
''' Gravar sends each line to DClass.NewUnit. Load fills the domain text, the sub-domain list, the
''' hardware list and the state combo, in that order. Selecting a hardware row stores its Hardware
''' value in a field that each profile button hands to a new FrmPersonalizacao opened on its own
''' tab. Lines that fail to save are written back into the text box for another try. A child status
''' window can be shown and hidden from any thread through Invoke.
''' </summary>
Public Class FrmUnidadesCadastrar
    ''' <summary>
    ''' Table returned by DClass.GetHardwareList and bound to lstEquipamento through
    ''' HardwareBindingSource.
    ''' </summary>
    Private hdt As DSHelios.HardwareDataTable
    ''' <summary>
    ''' Hardware value of the row last selected in lstEquipamento; it stays empty until that list
    ''' reports a selection, and each profile button passes it on as it stands.
    ''' </summary>
    Private Hardware As String = ""
    ''' <summary>
    ''' Embedded status window, created on the first ShowProgressWindow call and reused afterwards.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmUnidadesCadastrar_Load(sender As Object, e As EventArgs) _
        Handles MyBase.Load
        ' The domain text is set before the lists load; GetSubDomains then checks RadDominio,
        ' which enables this box.
        Me.TxtDominio.Text = SClass.Domain
        GetSubDomains()
        GetHardwares()
        GetStatus()
    End Sub

    Private Sub BtnPerfilComandos_Click(sender As System.Object,
                                        e As System.EventArgs) _
        Handles BtnPerfilComandos.Click
        Try
            Dim fPer As New FrmPersonalizacao
            ' The three profile buttons differ only in this tab value; any exception while opening
            ' the form is caught and dropped.
            fPer.ShowTab(FrmPersonalizacao.TabPage.Cmd)
            fPer.Hardware = Hardware
            fPer.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnPerfilEventos_Click(sender As System.Object,
                                       e As System.EventArgs) _
        Handles BtnPerfilEventos.Click
        Try
            Dim fPer As New FrmPersonalizacao
            fPer.ShowTab(FrmPersonalizacao.TabPage.Evt)
            fPer.Hardware = Hardware
            fPer.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnPerfilParametros_Click(sender As System.Object,
                                          e As System.EventArgs) _
        Handles BtnPerfilParametros.Click
        Try
            Dim fPer As New FrmPersonalizacao
            fPer.ShowTab(FrmPersonalizacao.TabPage.Par)
            fPer.Hardware = Hardware
            fPer.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub btnGravar_Click(sender As System.Object,
                                e As System.EventArgs) _
        Handles btnGravar.Click

        Gravar()

    End Sub

    Private Sub lstEquipamento_SelectedIndexChanged(sender As System.Object,
                                                    e As System.EventArgs) _
        Handles lstEquipamento.SelectedIndexChanged
        Try
            Dim pHdr As DataRowView
            Dim hdatr As DSHelios.HardwareRow


            ' The list is bound to the hardware table, so each item is a DataRowView whose Row is
            ' a typed HardwareRow; if a cast fails, Hardware keeps its previous value.
            pHdr = CType(Me.lstEquipamento.SelectedItem, DataRowView)
            hdatr = CType(pHdr.Row, DSHelios.HardwareRow)

            Hardware = hdatr.Hardware
        Catch ex As Exception
        End Try
    End Sub

    Private Sub RadDominio_CheckedChanged(sender As Object, e As EventArgs) _
        Handles RadDominio.CheckedChanged
        If RadDominio.Checked Then
            TxtDominio.Enabled = True
            lstDominio.Enabled = False
        End If
    End Sub

    Private Sub RadSubdominio_CheckedChanged(sender As Object, e As EventArgs) _
        Handles RadSubdominio.CheckedChanged
        If RadSubdominio.Checked Then
            TxtDominio.Enabled = False
            lstDominio.Enabled = True
        End If
    End Sub

    Private Sub TxtDominio_KeyDown(sender As Object,
                                   e As System.Windows.Forms.KeyEventArgs) _
        Handles TxtDominio.KeyDown
        ' Every key press is suppressed, so the domain text set on load cannot be typed over even
        ' while the box is enabled.
        e.SuppressKeyPress = True
    End Sub

    Private Sub GetSubDomains()
        Try
            Dim sdt As DSHelios.DomainDataTable = DClass.GetSubDomains

            DomainBindingSource.DataSource = sdt
            lstDominio.DataSource = DomainBindingSource.DataSource

            ' The sub-domain option is offered only when at least one sub-domain exists; either
            ' way the form starts in domain mode.
            If Me.lstDominio.Items.Count > 0 Then
                Me.RadSubdominio.Enabled = True
            Else
                Me.RadSubdominio.Enabled = False
            End If

            Me.RadDominio.Checked = True
            Me.lstDominio.Enabled = False

        Catch ex As Exception
        End Try

    End Sub

    Private Sub GetHardwares()

        Try

            Me.hdt = DClass.GetHardwareList

            Me.HardwareBindingSource.DataSource = hdt
            Me.lstEquipamento.DataSource = Me.HardwareBindingSource.DataSource

        Catch ex As Exception
        End Try

    End Sub

    Private Sub GetStatus()
        Try
            Me.cboEstado.Items.Add("Inativo")
            Me.cboEstado.Items.Add("Ativo")
            ' Index 0 is "Inativo" and 1 is "Ativo"; Gravar sends this index as the status, so new
            ' units default to 1.
            Me.cboEstado.SelectedIndex = 1
        Catch ex As Exception
        End Try
    End Sub


    Private Sub Gravar()

        Dim listDone As ArrayList = New ArrayList

        Try

            ' Text made only of blanks is treated as empty.
            If Me.txtUnidades.Text.Trim.Length = 0 Then
                MessageBox.Show("Preencha a lista de unidades antes de prosseguir!",
                                My.Resources.Resource.msgBoxCaptionError,
                                MessageBoxButtons.OK)

                Exit Sub
            End If

            Dim it As Integer

            Dim listUnit As ArrayList = New ArrayList
            Dim listError As ArrayList = New ArrayList
            ' Splitting on Cr alone leaves the Lf of each CrLf at the start of the next piece,
            ' e.g. "A\r\nB" gives "A" and "\nB"; the Trim in the loop removes it.
            Dim units() As String = Me.txtUnidades.Text.Split(ControlChars.Cr)
            listUnit.AddRange(units)

            Dim domain As Integer
            Dim hdr As Integer
            Dim status As Integer

            ' The first checked radio button decides: RadDominio uses the domain id from SClass,
            ' RadSubdominio the selected sub-domain's value.
            Select Case True
                Case Me.RadDominio.Checked
                    domain = SClass.DomainID

                Case Me.RadSubdominio.Checked
                    domain = CType(Me.lstDominio.SelectedValue, Integer)

            End Select

            status = Me.cboEstado.SelectedIndex

            ' The hardware list's SelectedValue is converted to the integer sent to NewUnit as the
            ' hardware.
            hdr = CType(Me.lstEquipamento.SelectedValue, Integer)

            For Each item As String In listUnit
                item = item.Trim
                ' Blank lines are skipped: they are neither saved nor reported as failures.
                If item.Length <> 0 Then
                    ' A False result marks only this entry as failed; the loop goes on with the
                    ' rest of the batch.
                    If DClass.NewUnit(domain, hdr, item, status) Then
                        it += 1
                        listDone.Add(item)
                    Else
                        listError.Add(item)
                    End If
                End If
            Next

            ' The box is emptied and then refilled below with only the failed entries, one per
            ' line, so pressing Gravar again retries just those.
            Me.txtUnidades.Clear()

            If listError.Count > 0 Then
                MessageBox.Show("Alguns equipamentos não puderam ser inseridos!",
                                My.Resources.Resource.msgBoxCaptionError,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)

                For i As Integer = 0 To listError.Count - 1
                    If i <> 0 Then Me.txtUnidades.AppendText(vbCrLf)
                    Me.txtUnidades.AppendText(CStr(listError.Item(i)))
                Next
            Else
                MessageBox.Show(Me,
                                My.Resources.Resource.msgRecorded,
                                My.Resources.Resource.msgBoxCaption,
                                MessageBoxButtons.OK,
                                MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            ' An exception inside the loop leaves the text box as typed; this removes the lines
            ' already saved, e.g. "A", "B", "C" with A saved and B throwing leaves "B" and "C".
            If listDone.Count > 0 Then
                Dim rest As New List(Of String)
                For Each line As String In Me.txtUnidades.Text.Split(ControlChars.Cr)
                    If line.Trim.Length <> 0 AndAlso Not listDone.Contains(line.Trim) Then rest.Add(line.Trim)
                Next
                Me.txtUnidades.Text = String.Join(vbCrLf, rest)
            End If
            MessageBox.Show(ex.Message,
                            My.Resources.Resource.msgBoxCaptionError,
                            MessageBoxButtons.OK,
                            MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ShowProgressWindow(ByVal Caption As String,
                                   ByVal Description As String)

        Try

            ' Called from another thread, the method re-enters itself through Invoke with the same
            ' arguments, so the form and the status window are touched only on the UI thread.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    ' Made a non-top-level child of this form so it draws inside it; the Cancelled
                    ' handler is attached only here, once per window instance.
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled

                End If

                ' Each call updates caption and description on the same window and raises it above
                ' the other controls.
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception

            MessageBox.Show(ex.ToString,
                "ShowProgressWindow",
                MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub HideProgressWindow()

        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' The window is only hidden, not disposed, so the next ShowProgressWindow call
                ' reuses it.
                If Not fStatusWnd Is Nothing Then fStatusWnd.HideWindow()
            End If

        Catch ex As Exception

            MessageBox.Show(ex.ToString,
                "CloseProgressWindow",
                MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    ''' <summary>
    ''' These delegate signatures match ShowProgressWindow and HideProgressWindow so that
    ''' Control.Invoke can call them.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String,
                                                    ByVal Description As String)

    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' Handler for fStatusWnd.Cancelled, attached in ShowProgressWindow when the window is created.
    ''' </summary>
    Private Sub Cancelled()

    End Sub


End Class
