' Click handlers of the unit configuration form that turn one button press into one or more
' numbered commands for the unit held in UnitID. Query buttons send a fixed code with every other
' argument empty. Setting buttons either pick the code from the checked option or send a fixed
' code with a value from a numeric editor, combo box or check-box mask in the fourth argument.
' Every handler asks for confirmation first, calls DClass.NewCommand only on Yes, and keeps the
' reply in rvs. Exceptions are caught inside each handler and shown only when bShowError is set.
Imports System.ServiceModel
Imports System.Security.Cryptography
Imports HeliosProxy
Imports System.Device.Location
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.Utils
Imports System.Drawing.Drawing2D

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Sends query code 1100 with no value. Every Get handler below follows this same shape and
    ''' differs only in the code it sends.
    ''' </summary>
    Private Sub BtnEnGetModo_Click(sender As Object, e As EventArgs) Handles BtnEnGetModo.Click
        Try
            ' Button2 (No) is the default button, so pressing Enter cancels. Nothing reaches
            ' DClass.NewCommand unless the user clicks Yes.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(1100, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                ' rvs is reassigned by every call, so after any handler it holds only the reply to
                ' the last command that handler made.
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            ' Every handler uses the same caption, so the dialog does not say which button raised
            ' the exception. When bShowError is False the exception ends the handler without any
            ' message.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' The code is chosen from the radio group before the prompt, so cancelling discards the choice
    ''' and makes no call.
    ''' </summary>
    Private Sub BtnEnSetModo_Click(sender As Object, e As EventArgs) Handles BtnEnSetModo.Click
        Try
            Dim vCod As Integer = 0
            ' Select Case True runs the first Case whose expression is True, so if several radios
            ' were checked the one listed first wins. With none checked, vCod stays 0 and code 0
            ' is sent on confirmation.
            Select Case True
                Case RadEnModoIgnicao.Checked : vCod = 1101
                Case RadEnModoDistancia.Checked : vCod = 1121
                Case RadEnModoDesabilitado.Checked : vCod = 1102
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 1103 with no value. BtnEnSetPorta writes the matching setting with code 1104.
    ''' </summary>
    Private Sub BtnEnGetPorta_Click(sender As Object, e As EventArgs) Handles BtnEnGetPorta.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(1103, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Sends fixed code 1104 and puts the number from NudEnPorta in the fourth argument, instead of
    ''' choosing the code from an option.
    ''' </summary>
    Private Sub BtnEnSetPorta_Click(sender As Object, e As EventArgs) Handles BtnEnSetPorta.Click
        Try
            Dim vCod As Integer = 0
            ' Value is Decimal, and the implicit conversion to Integer rounds to the nearest whole
            ' number with ties to even: 2.5 becomes 2 and 3.5 becomes 4. A value outside the
            ' Integer range raises OverflowException, which the Catch below handles.
            vCod = NudEnPorta.Value

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(1104, UnitID, "", vCod, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' One confirmation covers three queries, sent back to back in the order 1105, 1107, 1109, each
    ''' with no value.
    ''' </summary>
    Private Sub BtnEnGetConfiguracao_Click(sender As Object, e As EventArgs) Handles BtnEnGetConfiguracao.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                ' Parametros
                rvs = DClass.NewCommand(1105, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
                ' Each later query runs whatever ErrID the previous reply carried. Only an
                ' exception stops the sequence, because the Catch ends the handler before the
                ' remaining calls are made.
                rvs = DClass.NewCommand(1107, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
                rvs = DClass.NewCommand(1109, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Writes three values with codes 1106, 1108 and 1110, each one above a code sent by
    ''' BtnEnGetConfiguracao. Each code is paired with its own numeric editor: NudEnAtraso,
    ''' NudEnHibernando and NudEnAcordado.
    ''' </summary>
    Private Sub BtnEnSetConfiguracao_Click(sender As Object, e As EventArgs) Handles BtnEnSetConfiguracao.Click
        Try
            Dim vCod As Integer = 0

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                vCod = NudEnAtraso.Value
                rvs = DClass.NewCommand(1106, UnitID, "", vCod, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
                ' vCod is reused, so each call carries only its own editor's value and never the
                ' previous one.
                vCod = NudEnHibernando.Value
                rvs = DClass.NewCommand(1108, UnitID, "", vCod, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
                ' If this read or call throws, the two earlier calls have already been made, so
                ' only part of the three values may reach the unit.
                vCod = NudEnAcordado.Value
                rvs = DClass.NewCommand(1110, UnitID, "", vCod, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 1111 with no value. BtnEnSetComportamentoGsm sets the option with one of 1112,
    ''' 1113 or 1114.
    ''' </summary>
    Private Sub BtnEnGetComportamentoGsm_Click(sender As Object, e As EventArgs) Handles BtnEnGetComportamentoGsm.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(1111, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnEnSetComportamentoGsm_Click(sender As Object, e As EventArgs) Handles BtnEnSetComportamentoGsm.Click
        Try
            Dim vCod As Integer = 0
            ' Three radios map to 1112, 1113 and 1114, and the first checked one in this order
            ' wins. With none checked, code 0 is sent.
            Select Case True
                Case RadEnGsmParar.Checked : vCod = 1112
                Case RadEnGsmDesconectar.Checked : vCod = 1113
                Case RadEnGsmDesligar.Checked : vCod = 1114
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' The code is fixed at 1115. vCod only carries that constant, and no control on the form is
    ''' read.
    ''' </summary>
    Private Sub BtnEnGetComportamentoGps_Click(sender As Object, e As EventArgs) Handles BtnEnGetComportamentoGps.Click
        Try
            Dim vCod As Integer = 0
            vCod = 1115
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Query code 400 with no value. BtnSerSetDeteccao writes the setting with 401 or 402.
    ''' </summary>
    Private Sub BtnSerGetDeteccao_Click(sender As Object, e As EventArgs) Handles BtnSerGetDeteccao.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(400, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnSerSetDeteccao_Click(sender As Object, e As EventArgs) Handles BtnSerSetDeteccao.Click
        Try
            Dim vCod As Integer = 0
            ' RadSerModoDTR gives 401 and RadSerModoFluxo gives 402. If neither is checked, vCod
            ' stays 0 and 0 is sent.
            Select Case True
                Case RadSerModoDTR.Checked : vCod = 401
                Case RadSerModoFluxo.Checked : vCod = 402
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 403 with no value. BtnSerSetEspera writes the value with code 404.
    ''' </summary>
    Private Sub BtnSerGetEspera_Click(sender As Object, e As EventArgs) Handles BtnSerGetEspera.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(403, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnSerSetEspera_Click(sender As Object, e As EventArgs) Handles BtnSerSetEspera.Click
        Try
            Dim vCod As Integer = 0
            ' The Decimal editor value is rounded to Integer here, before the prompt, with ties to
            ' even as in BtnEnSetPorta. Overflow goes to the Catch.
            vCod = NudSerEspera.Value

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(404, UnitID, "", vCod, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 405 with no value. BtnSerSetEventos writes the event selection with code 406 as a
    ''' bit mask.
    ''' </summary>
    Private Sub BtnSerGetEventos_Click(sender As Object, e As EventArgs) Handles BtnSerGetEventos.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(405, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Combines eight check boxes into one number and sends it with code 406 after confirmation.
    ''' </summary>
    Private Sub BtnSerSetEventos_Click(sender As Object, e As EventArgs) Handles BtnSerSetEventos.Click
        Try
            ' As New Integer already starts at 0; the explicit assignment keeps the mask empty
            ' before any bits are added.
            Dim vval As New Integer
            vval = 0
            ' Each box adds its own power of two, so the sum is a bit mask from 0 (nothing
            ' checked) to 255 (all eight checked). For example, Rastreamento, Sensores and GPRS
            ' give 1 + 8 + 32 = 41.
            If ChkSerRastreamento.Checked Then vval += 1
            If ChkSerPanico.Checked Then vval += 2
            If ChkSerFirmware.Checked Then vval += 4
            If ChkSerSensores.Checked Then vval += 8
            If ChkSerAtuadores.Checked Then vval += 16
            If ChkSerGPRS.Checked Then vval += 32
            If ChkSerEnergia.Checked Then vval += 64
            If ChkSerVelocidade.Checked Then vval += 128

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(406, UnitID, "", vval.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 407 with no value. BtnSerSetTaxa writes the rate chosen in CboSerTaxa with code
    ''' 408.
    ''' </summary>
    Private Sub BtnSerGetTaxa_Click(sender As Object, e As EventArgs) Handles BtnSerGetTaxa.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(407, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnSerSetTaxa_Click(sender As Object, e As EventArgs) Handles BtnSerSetTaxa.Click
        Try
            Dim vCod As Integer = 0
            ' The item's position is sent, not its text, so each value depends on the order of the
            ' items in CboSerTaxa. With nothing selected, SelectedIndex is -1 and "-1" is sent.
            vCod = CboSerTaxa.SelectedIndex

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(408, UnitID, "", vCod.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 409 with no value. BtnSerSetNMEA switches the setting with 410 or 411.
    ''' </summary>
    Private Sub BtnSerGetNMEA_Click(sender As Object, e As EventArgs) Handles BtnSerGetNMEA.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(409, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnSerSetNMEA_Click(sender As Object, e As EventArgs) Handles BtnSerSetNMEA.Click
        Try
            Dim vCod As Integer = 0
            ' RadSerNMEAOn gives 410 and RadSerNMEAOff gives 411. If neither is checked, 0 is
            ' sent.
            Select Case True
                Case RadSerNMEAOn.Checked : vCod = 410
                Case RadSerNMEAOff.Checked : vCod = 411
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    ''' <summary>
    ''' Query code 412 with no value. BtnSerSetGSM switches the setting with 413 or 414.
    ''' </summary>
    Private Sub BtnSerGetGSM_Click(sender As Object, e As EventArgs) Handles BtnSerGetGSM.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(412, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub
    Private Sub BtnSerSetGSM_Click(sender As Object, e As EventArgs) Handles BtnSerSetGSM.Click
        Try
            Dim vCod As Integer = 0
            ' RadSerGSMOn gives 413 and RadSerGSMOff gives 414. If neither is checked, 0 is sent.
            Select Case True
                Case RadSerGSMOn.Checked : vCod = 413
                Case RadSerGSMOff.Checked : vCod = 414
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Maps the selected index of CboINPTrabalho4 to command 270 or 271. Any other index, including
    ''' -1 for no selection, leaves vCod at 0, and 0 is what gets sent on confirmation.
    ''' </summary>
    Private Sub BtnINPSetTrabalho4_Click(sender As Object, e As EventArgs) Handles BtnINPSetTrabalho4.Click
        Try
            Dim vCod As Integer = 0
            ' The codes follow item positions, not item text, so reordering the items in
            ' CboINPTrabalho4 changes which code each entry sends.
            Select Case CboINPTrabalho4.SelectedIndex
                Case 0 : vCod = 270
                Case 1 : vCod = 271
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                'se confirmou envia o comando
                rvs = DClass.NewCommand(vCod, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then
                Else
                End If
            End If
        Catch ex As Exception
            ' Errors here use the same shared caption and the same bShowError switch as every
            ' other handler in this class.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
        End Try
    End Sub

End Class
