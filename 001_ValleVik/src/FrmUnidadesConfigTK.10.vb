' Queues configuration commands for the unit in UnitID from the GSM and GPRS menus of this form.
' Each button handler asks for confirmation first, then calls DClass.NewCommand once per setting,
' passing a numeric command code, UnitID and eleven string slots, and stores each result in the
' shared field rvs. Read buttons send every slot blank. Write buttons put the value from a text
' box, numeric box or radio choice into the second string slot, and some write buttons pick
' between two command codes instead of sending a value. The checkbox handlers only enable or
' disable the DNS name boxes that the write handlers read.
Imports DevExpress.XtraEditors

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Menu GSM"

    ''' <summary>
    ''' Queues the single read command 714 for the current unit, with no parameters, once the user
    ''' confirms.
    ''' </summary>
    Private Sub BtnGsmGetSIM_Click(sender As System.Object, e As System.EventArgs) Handles BtnGsmGetSIM.Click
        Try
            Dim Dialog As DialogResult
            ' Button2 ("No") is the default button, so pressing Enter on this prompt sends
            ' nothing. Only an explicit Yes reaches NewCommand. Every handler in this file uses
            ' the same prompt.
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' After UnitID come eleven string slots, and a read command leaves all of them
                ' empty. The result overwrites the form-level rvs, so whatever an earlier handler
                ' left there is lost.
                rvs = DClass.NewCommand(714, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                ' An ErrID of zero is the only case in which NewID is read. Any other ErrID is
                ' passed over silently, without a message to the user.
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            ' An exception from the dialog or from NewCommand ends up here. The full exception
            ' text appears only when the form-level bShowError flag is set; otherwise the failure
            ' is swallowed. The caption is the same fixed text in every handler of this file.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region


#Region "Menu GPRS"

    ''' <summary>
    ''' Reads the first APN of SIM 1 by queuing three commands in a fixed order: 800, 802, 804. Each
    ''' is even-numbered, and the matching write handler sends the next odd code for the same
    ''' setting.
    ''' </summary>
    Private Sub BtnGprsGetConexaoSIM1APN1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetConexaoSIM1APN1.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                'Pega Configurações da conexão primária/primária
                rvs = DClass.NewCommand(800, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' Each NewCommand call runs whatever the previous ErrID was, so a failed 800 does
                ' not stop 802 or 804 from being queued.
                rvs = DClass.NewCommand(802, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(804, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            ' If the second or third call throws, the commands queued before it stay queued. The
            ' handler does not undo them; it only reports the exception here, or hides it.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first APN of SIM 1 as three commands: 801 carries the APN name, 803 the user name
    ''' and 805 the password, each taken from its text box.
    ''' </summary>
    Private Sub BtnGprsSetConexaoSIM1APN1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetConexaoSIM1APN1.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' The text boxes are read only after the user confirms, so edits made while the
                ' prompt is open cannot slip in. The Text value is sent exactly as typed, with no
                ' trimming or validation, and an empty box sends an empty string.
                strValue = TxtGprsSIM1APN1.Text
                ' The value always travels in the second of the eleven string slots. The first
                ' slot and all later ones stay empty for these write commands.
                rvs = DClass.NewCommand(801, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsUsuarioSIM1APN1.Text
                rvs = DClass.NewCommand(803, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsSenhaSIM1APN1.Text
                rvs = DClass.NewCommand(805, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the second APN of SIM 1 using codes 836, 838 and 840. This is the same three-step
    ''' pattern as the SIM 1 APN 1 reader, shifted to a different code block.
    ''' </summary>
    Private Sub BtnGprsGetConexaoSIM1APN2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetConexaoSIM1APN2.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                'Pega Configurações da conexão primária/backup
                rvs = DClass.NewCommand(836, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(838, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(840, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the second APN of SIM 1 with codes 837, 839 and 841, one greater than the reader's
    ''' codes. They carry the APN, user name and password in that order.
    ''' </summary>
    Private Sub BtnGprsSetConexaoSIM1APN2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetConexaoSIM1APN2.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If Dialog = DialogResult.Yes Then
                ' Each field is sent as its own command in turn. If one NewCommand call fails with
                ' a nonzero ErrID, the following fields are still sent.
                strValue = TxtGprsSIM1APN2.Text
                rvs = DClass.NewCommand(837, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsUsuarioSIM1APN2.Text
                rvs = DClass.NewCommand(839, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsSenhaSIM1APN2.Text
                rvs = DClass.NewCommand(841, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first APN of SIM 2 with codes 842, 844 and 846, following the same order as the
    ''' other APN readers.
    ''' </summary>
    Private Sub BtnGprsGetConexaoSIM2APN1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetConexaoSIM2APN1.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                'Pega Configurações da conexão backup/primária
                rvs = DClass.NewCommand(842, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(844, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(846, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first APN of SIM 2 with codes 843, 845 and 847, taking the APN, user name and
    ''' password from the SIM 2 APN 1 text boxes.
    ''' </summary>
    Private Sub BtnGprsSetConexaoSIM2APN1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetConexaoSIM2APN1.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If Dialog = DialogResult.Yes Then
                strValue = TxtGprsSIM2APN1.Text
                rvs = DClass.NewCommand(843, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsUsuarioSIM2APN1.Text
                rvs = DClass.NewCommand(845, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsSenhaSIM2APN1.Text
                rvs = DClass.NewCommand(847, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the second APN of SIM 2 with codes 848, 850 and 852. This reader closes the run of
    ''' four blocks that starts at 836.
    ''' </summary>
    Private Sub BtnGprsGetConexaoSIM2APN2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetConexaoSIM2APN2.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                'Pega Configurações da conexão backup/backup
                rvs = DClass.NewCommand(848, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(850, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(852, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the second APN of SIM 2 with codes 849, 851 and 853. As in the other APN writers, the
    ''' password box text is passed through unchanged in the second string slot.
    ''' </summary>
    Private Sub BtnGprsSetConexaoSIM2APN2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetConexaoSIM2APN2.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)

            If Dialog = DialogResult.Yes Then
                strValue = TxtGprsSIM2APN2.Text
                rvs = DClass.NewCommand(849, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsUsuarioSIM2APN2.Text
                rvs = DClass.NewCommand(851, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                strValue = TxtGprsSenhaSIM2APN2.Text
                rvs = DClass.NewCommand(853, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first protocol setting with the single blank command 806. Its write counterpart is
    ''' 807.
    ''' </summary>
    Private Sub BtnGprsGetProtocolo1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetProtocolo1.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                rvs = DClass.NewCommand(806, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 807 with a one-letter value chosen by the radio buttons. The TCP radio yields
    ''' "E" and the UDP radio yields "D".
    ''' </summary>
    Private Sub BtnGprsSetProtocolo1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetProtocolo1.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""

            ' Select Case True takes the first Case whose expression is True, so the TCP radio is
            ' tested before the UDP radio. When neither radio is checked, strValue keeps its
            ' initial empty string.
            Select Case True
                Case RadGprsProtTcp1.Checked
                    strValue = "E"
                Case RadGprsProtUdp1.Checked
                    strValue = "D"
            End Select
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' strValue is computed before the prompt, so the letter sent is the one selected
                ' when the button was clicked.
                rvs = DClass.NewCommand(807, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the second protocol setting with command 855. The numbering here does not follow the
    ''' even/odd pattern of the 800 block; its writer uses 856.
    ''' </summary>
    Private Sub BtnGprsGetProtocolo2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetProtocolo2.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                rvs = DClass.NewCommand(855, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Sends command 856 with "E" for the TCP radio or "D" for the UDP radio of the second protocol
    ''' group.
    ''' </summary>
    Private Sub BtnGprsSetProtocolo2_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetProtocolo2.Click
        Try
            Dim Dialog As DialogResult
            Dim strValue As String = ""

            Select Case True
                Case RadGprsProtTcp2.Checked
                    strValue = "E"
                Case RadGprsProtUdp2.Checked
                    strValue = "D"
            End Select
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' Apart from the command code and the radio group it reads, this handler matches
                ' the first protocol writer step for step.
                rvs = DClass.NewCommand(856, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the synchronisation settings with two blank commands in order: 812, then 814.
    ''' </summary>
    Private Sub BtnGprsGetSincronismo_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetSincronismo.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                rvs = DClass.NewCommand(812, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(814, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the synchronisation settings in two steps. First the numeric period is sent with code
    ''' 813. Then the format is chosen by sending code 815 or 816, which carry no value.
    ''' </summary>
    Private Sub BtnGprsSetSincronismo_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetSincronismo.Click
        Try
            Dim Dialog As DialogResult
            Dim intValue As Integer = 0
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                ' CInt rounds a fractional value to the nearest integer, with ties going to the
                ' even number. For example, 2.5 becomes 2 and 3.5 becomes 4. CStr then turns a
                ' value of 60 into the string "60".
                intValue = CInt(NudGprsSincronismo.Value)
                rvs = DClass.NewCommand(813, UnitID, "", CStr(intValue), "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' intValue is reused here. It held the period; now it becomes the command code.
                ' The compact radio selects 815 and the extended radio selects 816, and the first
                ' checked Case wins.
                Select Case True
                    Case RadGprsSincCompactado.Checked
                        intValue = 815
                    Case RadGprsSincExtendido.Checked
                        intValue = 816
                End Select
                ' The format is expressed by which code is sent, so every string slot stays empty.
                rvs = DClass.NewCommand(intValue, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first server settings with four blank commands in this order: 808, 810, 821, 817.
    ''' Their write counterparts are 809, 811, 822/823 and 818.
    ''' </summary>
    Private Sub BtnGprsGetServidor1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsGetServidor1.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                rvs = DClass.NewCommand(808, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(810, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' 821 reads the DNS enable state that the writer sets through 822 or 823, and 817
                ' reads the name that the writer sends with 818.
                rvs = DClass.NewCommand(821, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                rvs = DClass.NewCommand(817, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Writes the first server settings in this order: the address text with 809, the port with
    ''' 811, the DNS enable choice as code 822 or 823, and the DNS name with 818.
    ''' </summary>
    Private Sub BtnGprsSetServidor1_Click(sender As System.Object, e As System.EventArgs) Handles BtnGprsSetServidor1.Click
        Try
            Dim Dialog As DialogResult
            Dim intValue As Integer = 0
            Dim strValue As String = ""
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                strValue = TxtGprsIPServidor1.Text
                rvs = DClass.NewCommand(809, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' The port value is rounded by CInt and sent as decimal text. For example, a value
                ' of 8080 goes out as "8080".
                intValue = CInt(NudGprsPortaServidor1.Value)
                rvs = DClass.NewCommand(811, UnitID, "", CStr(intValue), "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' A checked box selects 822; an unchecked box, Case Else, selects 823. Either way
                ' the command is sent with all string slots empty.
                Select Case ChkGprsHabilitarDNS1.Checked
                    Case True
                        intValue = 822
                    Case Else
                        intValue = 823
                End Select
                rvs = DClass.NewCommand(intValue, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
                ' The DNS name is sent with 818 even when the checkbox is clear. Disabling the
                ' text box does not clear its Text, so the last typed name still goes out.
                strValue = TxtGprsNomeDNS1.Text
                rvs = DClass.NewCommand(818, UnitID, "", strValue, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the first DNS name box editable only while its checkbox is checked. The box's text is
    ''' left as it is.
    ''' </summary>
    Private Sub ChkGprsHabilitarDNS1_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles ChkGprsHabilitarDNS1.CheckStateChanged
        If ChkGprsHabilitarDNS1.Checked Then
            TxtGprsNomeDNS1.Enabled = True
        Else
            TxtGprsNomeDNS1.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Does the same for the second DNS name box, tying its Enabled state to the second checkbox.
    ''' </summary>
    Private Sub ChkGprsHabilitarDNS2_CheckStateChanged(sender As System.Object, e As System.EventArgs) Handles ChkGprsHabilitarDNS2.CheckStateChanged
        If ChkGprsHabilitarDNS2.Checked Then
            TxtGprsNomeDNS2.Enabled = True
        Else
            TxtGprsNomeDNS2.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Tied to CheckedChanged rather than CheckStateChanged. It enables the update-DNS name box
    ''' only while its checkbox is checked.
    ''' </summary>
    Private Sub ChkGprsHabilitarDNSAtualizacao_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles ChkGprsHabilitarDNSAtualizacao.CheckedChanged
        If ChkGprsHabilitarDNSAtualizacao.Checked Then
            TxtGprsNomeDNSAtualizacao.Enabled = True
        Else
            TxtGprsNomeDNSAtualizacao.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Queues the single blank read command 828 after confirmation, following the same pattern as
    ''' the other read buttons.
    ''' </summary>
    Private Sub BtnGetGprsDemanda_Click(sender As System.Object, e As System.EventArgs) Handles BtnGetGprsDemanda.Click
        Try
            Dim Dialog As DialogResult
            Dialog = MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2)
            If Dialog = DialogResult.Yes Then
                rvs = DClass.NewCommand(828, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                    Dim IDCommand As Integer = rvs.NewID
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

End Class
