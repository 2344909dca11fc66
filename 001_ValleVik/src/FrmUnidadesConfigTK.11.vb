' Click handlers on the unit configuration form turn each button press into one or more numbered
' commands for the unit in Me.UnitID, each sent through DClass.NewCommand. Each call passes the
' command number, the unit, an empty string and then a value slot that is either empty or holds
' what was read from the form, followed by empty strings. Every handler asks for confirmation
' first, with No as the default button, and sends nothing unless Yes is chosen. Get handlers send
' fixed command numbers; Set handlers pick the number from radio buttons or checkboxes, or read
' values from text boxes and numeric editors. Each call's result overwrites the shared rvs field,
' and any exception ends the handler and is shown only when bShowError is set.
Imports DevExpress.XtraEditors
Imports System.ServiceModel
Imports System.ServiceModel.Description

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Sends one parameterless command whose number depends on which of the three demand-type radio
    ''' buttons is checked.
    ''' </summary>
    Private Sub BtnGprsSetDemanda_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetDemanda.Click
        Try
            Dim CmdToSend As Integer = 0
            ' MessageBoxDefaultButton.Button2 makes No the default, so pressing Enter on the
            ' dialog cancels the send.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then


                ' Select Case True runs the first case whose expression is True, so the first
                ' checked radio button, in the order listed, decides the command. If none is
                ' checked, CmdToSend keeps its initial 0 and 0 is the number passed on.
                Select Case True
                    Case RadGprsTipoDemanda0.Checked
                        CmdToSend = 829
                    Case RadGprsTipoDemanda1.Checked
                        CmdToSend = 830
                    Case RadGprsTipoDemanda2.Checked
                        CmdToSend = 835
                End Select

                ' The value slot (fourth argument) is left empty because the command number alone
                ' carries the choice.
                rvs = DClass.NewCommand(CmdToSend, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                ' This check on ErrID does not change what happens next; the handler ends the same
                ' way whatever the result.
                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            ' With bShowError off, any exception from the dialog or the send is swallowed and the
            ' user sees nothing. All handlers use the same "BtnEnviarComando" caption.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnGprsGetQualidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetQualidade.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(827, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnGprsGetEspera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetEspera.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(824, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends the numeric editor's value as the parameter of a single set command.
    ''' </summary>
    Private Sub BtnGprsSetEspera_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetEspera.Click
        Try
            Dim tmpAddr As Integer = 0

            ' The value is read before the confirmation dialog, so a conversion failure jumps to
            ' the Catch block without asking. Convert.ToInt32 rounds a fractional value to the
            ' nearest integer, with ties going to the even one (2.5 becomes 2), and throws
            ' OverflowException beyond the Int32 range.
            tmpAddr = Convert.ToInt32(NudGprsEspera.Value)

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The integer travels as decimal text in the value slot, for example 30 becomes
                ' "30".
                rvs = DClass.NewCommand(825, Me.UnitID, "", tmpAddr.ToString, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnGprsGetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetEventos.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(831, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Builds an event mask from eight checkboxes and sends it as the parameter of one command.
    ''' </summary>
    Private Sub BtnGprsSetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetEventos.Click
        Try
            Dim tmpAddr As Integer = 0

            tmpAddr = 0

            ' Each checkbox adds a different power of two, so the sum is a bit mask in which each
            ' box owns one bit. For example, Rastreamento, Sensores and Velocidade checked give 1
            ' + 8 + 128 = 137.
            If ChkGprsRastreamento.Checked Then
                tmpAddr += 1
            End If
            If ChkGprsPanico.Checked Then
                tmpAddr += 2
            End If
            If ChkGprsFirmware.Checked Then
                tmpAddr += 4
            End If
            If ChkGprsSensores.Checked Then
                tmpAddr += 8
            End If
            If ChkGprsAtuadores.Checked Then
                tmpAddr += 16
            End If
            If ChkGprsGprs.Checked Then
                tmpAddr += 32
            End If
            If ChkGprsEnergia.Checked Then
                tmpAddr += 64
            End If
            If ChkGprsVelocidade.Checked Then
                ' The highest bit is 128, so the mask ranges from 0 (nothing checked) to 255 (all
                ' eight checked).
                tmpAddr += 128
            End If

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The mask is sent as decimal text in the value slot, for example "137".
                rvs = DClass.NewCommand(832, Me.UnitID, "", tmpAddr.ToString, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Sends two query commands in a fixed order, 819 then 833, after one confirmation.
    ''' </summary>
    Private Sub BtnGprsGetDNS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetDNS.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(819, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

                ' The second query is sent whatever the first call returned; only an exception
                ' stops it.
                rvs = DClass.NewCommand(833, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends the two DNS address boxes with two separate commands, first box then second, after one
    ''' confirmation.
    ''' </summary>
    Private Sub BtnGprsSetDNS_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetDNS.Click
        Try
            Dim IP As String = ""

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The text goes out exactly as typed, with no format check in this handler; an
                ' empty box sends an empty string.
                IP = TxtGprsIPDNS1.Text()
                rvs = DClass.NewCommand(820, Me.UnitID, "", IP, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If


                ' The second address is sent even if the first call returned a nonzero ErrID.
                IP = TxtGprsIPDNS2.Text()
                rvs = DClass.NewCommand(834, Me.UnitID, "", IP, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends four query commands in the order 857, 859, 863, 861 under a single confirmation.
    ''' </summary>
    Private Sub BtnGprsGetServidor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetServidor2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(857, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(859, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(863, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(861, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends four settings for the second server in a fixed order: address text, port number, a DNS
    ''' on/off command and then the DNS name text.
    ''' </summary>
    Private Sub BtnGprsSetServidor2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetServidor2.Click
        Try
            Dim CmdToSend As Integer = 0
            Dim Param As String = ""

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                Param = TxtGprsIPServidor2.Text
                rvs = DClass.NewCommand(858, Me.UnitID, "", Param, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If


                ' The port is converted only after the address command has been sent. If the
                ' conversion throws, the address has already gone out and the remaining three
                ' commands are skipped.
                CmdToSend = Convert.ToInt32(NudGprsPortaServidor2.Value)
                rvs = DClass.NewCommand(860, Me.UnitID, "", CmdToSend, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If


                ' The checkbox picks one of two parameterless commands, 864 when checked and 865
                ' when not, so the state is encoded in the command number rather than in a value.
                Select Case ChkGprsHabilitarDNS2.Checked
                    Case True
                        CmdToSend = 864
                    Case False
                        CmdToSend = 865
                End Select
                rvs = DClass.NewCommand(CmdToSend, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                ' The name text is sent as typed; an empty box sends an empty string.
                Param = TxtGprsNomeDNS2.Text
                rvs = DClass.NewCommand(862, Me.UnitID, "", Param, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends four query commands in the order 868, 870, 874, 872 under a single confirmation.
    ''' </summary>
    Private Sub BtnGprsGetServidorAtualizacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetServidorAtualizacao.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(868, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(870, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(874, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                rvs = DClass.NewCommand(872, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If
            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends four settings for the update server in the same order as the second-server handler:
    ''' address, port, DNS on/off and DNS name.
    ''' </summary>
    Private Sub BtnGprsSetServidorAtualizacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetServidorAtualizacao.Click
        Try
            Dim CmdToSend As Integer = 0
            Dim Param As String = ""

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                Param = TxtGprsIPServidorAtualizacao.Text
                rvs = DClass.NewCommand(869, Me.UnitID, "", Param, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If


                ' The conversion happens after the address command is sent, so an exception here
                ' leaves the address applied and skips the remaining three commands.
                CmdToSend = Convert.ToInt32(NudGprsPortaServidorAtualizacao.Value)
                rvs = DClass.NewCommand(871, Me.UnitID, "", CmdToSend, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If


                ' Checked sends 875 and unchecked sends 876, neither with a value.
                Select Case ChkGprsHabilitarDNSAtualizacao.Checked
                    Case True
                        CmdToSend = 875
                    Case False
                        CmdToSend = 876
                End Select
                rvs = DClass.NewCommand(CmdToSend, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

                ' The name text is sent unchanged as the value of the last command.
                Param = TxtGprsNomeDNSAtualizacao.Text
                rvs = DClass.NewCommand(873, Me.UnitID, "", Param, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnGprsGetAPN_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetAPN.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(854, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnGprsGetReenvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsGetReenvio.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(877, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends one of two parameterless commands chosen by the enabled and disabled radio buttons.
    ''' </summary>
    Private Sub BtnGprsSetReenvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGprsSetReenvio.Click
        Try
            Dim CmdToSend As Integer = 0

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' If neither radio button is checked, CmdToSend stays 0 and that is the number
                ' sent.
                Select Case True
                    Case RadGprsReenvioHabilitado.Checked
                        CmdToSend = 878
                    Case RadGprsReenvioDesabilitado.Checked
                        CmdToSend = 879
                End Select

                rvs = DClass.NewCommand(CmdToSend, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If


            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends a single fixed query command with no value after confirmation.
    ''' </summary>
    Private Sub BtnSmsGetValidacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSmsGetValidacao.Click

        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then


                rvs = DClass.NewCommand(900, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sends one of four parameterless commands (901 to 904) chosen by the validation radio
    ''' buttons.
    ''' </summary>
    Private Sub BtnSmsSetValidacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSmsSetValidacao.Click
        Try
            Dim CmdToSend As Integer = 0

            ' Here the choice is made before the confirmation dialog; it has no side effects, so
            ' the order makes no difference to what is sent. With no option checked, 0 is sent.
            Select Case True
                Case RadSmsValidaQualquer.Checked
                    CmdToSend = 901
                Case RadSmsValidaCadastrados.Checked
                    CmdToSend = 902
                Case RadSmsValidaCentral.Checked
                    CmdToSend = 903
                Case RadSmsValidaNenhum.Checked
                    CmdToSend = 904
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then


                rvs = DClass.NewCommand(CmdToSend, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


    ''' <summary>
    ''' Sends two queries for one selected slot, first the number command and then the type command,
    ''' under a single confirmation.
    ''' </summary>
    Private Sub BtnSmsGetNumeros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSmsGetNumeros.Click

        Try
            Dim CmdToSendNum As Integer = 0
            Dim CmdToSendTipo As Integer = 0

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Both codes rise by two per slot: the number command is 905 + 2 × slot and the
                ' type command is 929 + 2 × slot, where the central slot is 0 and RadSmsNumN is
                ' slot N. For example, RadSmsNum3 gives 905 + 6 = 911 and 929 + 6 = 935.
                Select Case True
                    Case RadSmsNumCentral.Checked
                        CmdToSendNum = 905
                        CmdToSendTipo = 929
                    Case RadSmsNum1.Checked
                        CmdToSendNum = 907
                        CmdToSendTipo = 931
                    Case RadSmsNum2.Checked
                        CmdToSendNum = 909
                        CmdToSendTipo = 933
                    Case RadSmsNum3.Checked
                        CmdToSendNum = 911
                        CmdToSendTipo = 935
                    Case RadSmsNum4.Checked
                        CmdToSendNum = 913
                        CmdToSendTipo = 937
                    Case RadSmsNum5.Checked
                        CmdToSendNum = 915
                        CmdToSendTipo = 939
                    Case RadSmsNum6.Checked
                        CmdToSendNum = 917
                        CmdToSendTipo = 941
                    Case RadSmsNum7.Checked
                        CmdToSendNum = 919
                        CmdToSendTipo = 943
                    Case RadSmsNum8.Checked
                        CmdToSendNum = 921
                        CmdToSendTipo = 945
                    Case RadSmsNum9.Checked
                        CmdToSendNum = 923
                        CmdToSendTipo = 947
                    Case RadSmsNum10.Checked
                        CmdToSendNum = 925
                        CmdToSendTipo = 949

                End Select

                ' If no slot radio button is checked, both codes remain 0 and two commands
                ' numbered 0 are sent.
                rvs = DClass.NewCommand(CmdToSendNum, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

                ' The type query is sent whatever the number query returned; only an exception
                ' stops it.
                rvs = DClass.NewCommand(CmdToSendTipo, Me.UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then
                End If

            End If

        Catch ex As Exception
            ' An exception here may come after the first query was already sent, so the unit can
            ' receive only the number query.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString(), "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

End Class
