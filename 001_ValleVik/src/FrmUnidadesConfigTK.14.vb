' Turns clicks on a unit configuration form into numbered device commands, and fills two rule
' lists. Each command handler asks for a Yes/No confirmation that defaults to No. It then derives
' a numeric command code and at most two text values from the checked radio buttons, check boxes
' or editors. It passes them with UnitID to DClass.NewCommand and keeps the result in rvs, which
' is declared outside these methods and so is shared by every handler. All handlers share one
' error path: any exception is caught and shown in full only when bShowError is set, and otherwise
' it is dropped. The rule methods read tables from DClass and rebuild LVRegras or LVRegrasUnidade
' from scratch.
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Eventos de Configuração"

#Region "Log de Eventos"

#Region "Envio de Log"

    ''' <summary>
    ''' Sends 607 when RadLogEnvioHabilitado is checked or 608 when RadLogEnvioDesabilitado is
    ''' checked. The code is chosen only after the user confirms.
    ''' </summary>
    Private Sub BtnLogSetEnvio_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogSetEnvio.Click

        Dim TipoComando As Integer = 0

        Try

            ' MessageBoxDefaultButton.Button2 makes No the default, so pressing Enter cancels
            ' instead of sending a command to the unit.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Select Case True takes the first radio button whose Checked is True. If neither
                ' is checked, TipoComando stays 0 and 0 is what gets passed to NewCommand.
                Select Case True

                    Case RadLogEnvioHabilitado.Checked
                        TipoComando = 607

                    Case RadLogEnvioDesabilitado.Checked
                        TipoComando = 608

                End Select

                ' The eleven empty strings fill NewCommand's fixed parameter list. Handlers that
                ' carry a value put it in the fourth argument, and the interval read also uses the
                ' fifth.
                rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            ' Every handler in this region uses the same caption. With bShowError off, a failure
            ' in NewCommand leaves the user with no message at all.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Recuperação de Log"

    Private Sub BtnLogGetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogGetEventos.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Command 609 carries no value; only the unit identifier matters.
                rvs = DClass.NewCommand(609, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Ajuste de Log"

    ''' <summary>
    ''' Builds one integer bitmask from eight check boxes and sends it as text with command 610.
    ''' </summary>
    Private Sub BtnLogSetEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogSetEventos.Click

        Dim TipoComando As Integer = 0

        Try

            ' Reset to 0 so the sum holds only the boxes checked right now. Each box adds a
            ' distinct power of two, so no combination can collide with another.
            TipoComando = 0

            If ChkLogRastreamento.Checked Then TipoComando = TipoComando + 1
            If ChkLogPanico.Checked Then TipoComando = TipoComando + 2
            If ChkLogFirmware.Checked Then TipoComando = TipoComando + 4
            If ChkLogSensores.Checked Then TipoComando = TipoComando + 8
            If ChkLogAtuadores.Checked Then TipoComando = TipoComando + 16
            If ChkLogGprs.Checked Then TipoComando = TipoComando + 32
            If ChkLogEnergia.Checked Then TipoComando = TipoComando + 64
            ' Worked example: Panico (2) + Sensores (8) + Velocidade (128) gives 138. All eight
            ' boxes give 255, and none gives 0, which is still sent.
            If ChkLogVelocidade.Checked Then TipoComando = TipoComando + 128

            ' The mask is computed before the question is shown. Answering No just discards it.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The mask travels as its decimal text, for example "138", in the fourth argument.
                rvs = DClass.NewCommand(610, UnitID, "", TipoComando.ToString, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Comando de Log"

    ''' <summary>
    ''' Each of the four radio buttons sends its own code, 611 to 614. Only 612 also carries a time
    ''' range.
    ''' </summary>
    Private Sub BtnLogComando_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnLogComando.Click

        Dim TipoComando As Integer = 0
        Dim DtInicio As String = ""
        Dim DtFim As String = ""

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Unlike the other handlers, the call to NewCommand sits inside each case. If no
                ' radio button is checked, nothing is sent and rvs keeps whatever value it held
                ' before.
                Select Case True

                    Case RadLogCmdLerTodos.Checked
                        TipoComando = 611
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                    Case RadLogCmdLerIntervalo.Checked
                        TipoComando = 612
                        ' The format gives twelve digits: year, month, day, hour and minute, with
                        ' seconds dropped. An empty editor converts to DateTime.MinValue rather
                        ' than throwing. The start is not checked against the end before sending.
                        DtInicio = Convert.ToDateTime(DateEditLogInicio.EditValue).ToString("yyyyMMddHHmm")
                        DtFim = Convert.ToDateTime(DateEditLogFim.EditValue).ToString("yyyyMMddHHmm")
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", DtInicio, DtFim, "", "", "", "", "", "", "", "")

                    Case RadLogCmdLimpar.Checked
                        TipoComando = 613
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                    Case RadLogCmdCancelar.Checked
                        TipoComando = 614
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                End Select

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#End Region

#Region "Comandos de Sistema"

    ''' <summary>
    ''' Command 1510 only asks the unit for its speed setting, so it sends no value.
    ''' </summary>
    Private Sub BtnSisGetVelocidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisGetVelocidade.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1510, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Sends 1511 with the combo box index as the value. Only index 1 passes the check below.
    ''' </summary>
    Private Sub BtnSisSetVelocidade_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisSetVelocidade.Click

        Dim TipoComando As Integer = 0

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' SelectedIndex is -1 when nothing is selected. That fails the check below the
                ' same way any other index does.
                TipoComando = CboSisVelocidade.SelectedIndex

                ' Any index other than 1 shows an information message and leaves before sending.
                ' The message ties index 1 to Km/h, so 1511 always carries "1".
                If TipoComando <> 1 Then

                    MessageBox.Show(Me, "A única opção permitida atualmente é Km/h.", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    Exit Sub

                End If

                ' Because of the earlier check, TipoComando.ToString is always "1" at this point.
                rvs = DClass.NewCommand(1511, UnitID, "", TipoComando.ToString, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub BtnSisGetFuso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisGetFuso.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Command 1512 asks for the time zone setting and sends no value.
                rvs = DClass.NewCommand(1512, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Encodes the signed offset from NudSisFuso as a non-negative number so it fits the single
    ''' text value of command 1513.
    ''' </summary>
    Private Sub BtnSisSetFuso_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisSetFuso.Click

        Dim TipoComando As Integer = 0

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The three cases cover every decimal value, so TipoComando is always set.
                Select Case NudSisFuso.Value

                    Case Is < 0
                        ' A negative offset is sent as its magnitude, so -3 becomes 3.
                        TipoComando = Convert.ToInt32(Math.Abs(NudSisFuso.Value))

                    Case 0
                        ' Zero stays 0, which keeps it apart from both ranges.
                        TipoComando = Convert.ToInt32(NudSisFuso.Value)

                    Case Is > 0
                        ' A positive offset is shifted up by 12, so +2 becomes 14. This keeps
                        ' positive values apart from negative ones for offsets up to 12 in size.
                        TipoComando = Convert.ToInt32((NudSisFuso.Value + 12))

                End Select

                ' The encoded offset is the only value sent, as decimal text in the fourth
                ' argument.
                rvs = DClass.NewCommand(1513, UnitID, "", TipoComando.ToString, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' This handler and the next three differ only in their code, 1501 to 1504. None of them
    ''' carries a value beyond the unit identifier.
    ''' </summary>
    Private Sub BtnSisReset_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisReset.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1501, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub BtnSisReboot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisReboot.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1502, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub BtnSisClear_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisClear.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1503, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    Private Sub BtnSisUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSisUpdate.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1504, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Configuração do Terminal"

    ''' <summary>
    ''' Command 1203 is always used; only the value changes, "0" for serial and "3" for USB.
    ''' </summary>
    Private Sub BtnTrmDestino_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnTrmDestino.Click

        Dim TipoComando As Integer = 1203
        Dim ValorComando As String = ""

        Try

            ' This is the only handler in the file that asks to confirm a configuration rather
            ' than a command; the flow is otherwise the same.
            If MessageBox.Show(Me, "Confirma essa configuração?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' If neither destination is checked, nothing is sent and rvs keeps its earlier
                ' value.
                Select Case True

                    Case RadTrmDestinoSerial.Checked
                        ValorComando = "0"
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", ValorComando, "", "", "", "", "", "", "", "", "")

                    Case RadTrmDestinoUsb.Checked
                        ValorComando = "3"
                        rvs = DClass.NewCommand(TipoComando, UnitID, "", ValorComando, "", "", "", "", "", "", "", "", "")

                End Select

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Configuração do Reconhecimento de Voz"

#Region "Tipos de Validação"

    ''' <summary>
    ''' Command 1000 reads the validation mode and sends no value.
    ''' </summary>
    Private Sub BtnVozGetValidacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVozGetValidacao.Click

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(1000, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' The mode is chosen by code alone, 1001 to 1004 in the order of the radio buttons. No value
    ''' is sent.
    ''' </summary>
    Private Sub BtnVozSetValidacao_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVozSetValidacao.Click

        Dim TipoComando As Integer = 0

        Try

            ' The code is picked before confirmation. If no option is checked, 0 is sent.
            Select Case True

                Case RadVozValidaQualquer.Checked
                    TipoComando = 1001

                Case RadVozValidaCadastrados.Checked
                    TipoComando = 1002

                Case RadVozValidaCentral.Checked
                    TipoComando = 1003

                Case RadVozValidaNenhum.Checked
                    TipoComando = 1004

            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#Region "Números Autorizados"

    ''' <summary>
    ''' Each slot has a pair of codes. Reads use the odd code: 1005 for the central number, and 1005
    ''' + 2n for slot n. For example, slot 4 reads with 1013.
    ''' </summary>
    Private Sub BtnVozGetNumeros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVozGetNumeros.Click

        Dim TipoComando As Integer = 0

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' The same radio buttons pick the slot here and in BtnVozSetNumeros_Click, so both
                ' handlers act on the slot the user sees selected.
                Select Case True

                    Case RadVozNumCentral.Checked
                        TipoComando = 1005

                    Case RadVozNum1.Checked
                        TipoComando = 1007

                    Case RadVozNum2.Checked
                        TipoComando = 1009

                    Case RadVozNum3.Checked
                        TipoComando = 1011

                    Case RadVozNum4.Checked
                        TipoComando = 1013

                    Case RadVozNum5.Checked
                        TipoComando = 1015

                    Case RadVozNum6.Checked
                        TipoComando = 1017

                    Case RadVozNum7.Checked
                        TipoComando = 1019

                    Case RadVozNum8.Checked
                        TipoComando = 1021

                    Case RadVozNum9.Checked
                        TipoComando = 1023

                    Case RadVozNum10.Checked
                        TipoComando = 1025

                End Select

                ' If no slot is checked, TipoComando is 0 and that is what gets sent.
                rvs = DClass.NewCommand(TipoComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Writes use the even code, one above the matching read. Slot n writes with 1006 + 2n, so slot
    ''' 4 uses 1014 and sends TxtVozNum4.Text.
    ''' </summary>
    Private Sub BtnVozSetNumeros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnVozSetNumeros.Click

        Dim TipoComando As Integer = 0
        Dim ValorComando As String = ""

        Try

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then

                ' Only the text box of the selected slot is read. The other boxes are ignored even
                ' if they were edited.
                Select Case True

                    Case RadVozNumCentral.Checked
                        TipoComando = 1006
                        ValorComando = TxtVozNumCentral.Text

                    Case RadVozNum1.Checked
                        TipoComando = 1008
                        ValorComando = TxtVozNum1.Text

                    Case RadVozNum2.Checked
                        TipoComando = 1010
                        ValorComando = TxtVozNum2.Text

                    Case RadVozNum3.Checked
                        TipoComando = 1012
                        ValorComando = TxtVozNum3.Text

                    Case RadVozNum4.Checked
                        TipoComando = 1014
                        ValorComando = TxtVozNum4.Text

                    Case RadVozNum5.Checked
                        TipoComando = 1016
                        ValorComando = TxtVozNum5.Text

                    Case RadVozNum6.Checked
                        TipoComando = 1018
                        ValorComando = TxtVozNum6.Text

                    Case RadVozNum7.Checked
                        TipoComando = 1020
                        ValorComando = TxtVozNum7.Text

                    Case RadVozNum8.Checked
                        TipoComando = 1022
                        ValorComando = TxtVozNum8.Text

                    Case RadVozNum9.Checked
                        TipoComando = 1024
                        ValorComando = TxtVozNum9.Text

                    Case RadVozNum10.Checked
                        TipoComando = 1026
                        ValorComando = TxtVozNum10.Text

                End Select

                ' The text is sent exactly as typed, with no check on format or length. An empty
                ' box sends an empty value.
                rvs = DClass.NewCommand(TipoComando, UnitID, "", ValorComando, "", "", "", "", "", "", "", "", "")

                If rvs.ErrID = 0 Then Exit Sub

            End If

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#End Region

#End Region

#Region "Recursos de Configuração"

#Region "Evento de Cadastro de Regras"

    ''' <summary>
    ''' Only raises ShowRuleWindow; whatever handles that event decides what is opened.
    ''' </summary>
    Private Sub BtnRegCadastro_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRegCadastro.Click

        RaiseEvent ShowRuleWindow()

    End Sub

#End Region

#Region "Lista de Regras Ativadas para a Unidade"

    ''' <summary>
    ''' Fills LVRegras with every rule DClass returns, with the rule identifier in the first column
    ''' and the rule text in the second.
    ''' </summary>
    Private Sub GetRules()

        Dim dtr As DSHelios.RuleDataTable
        Dim drr As DSHelios.RuleRow
        Dim lvi As ListViewItem

        Try

            ' Clearing first means repeated clicks rebuild the list instead of adding duplicate
            ' rows. An exception partway through leaves a partly filled list.
            LVRegras.Items.Clear()

            dtr = DClass.GetRules()

            For Each drr In dtr

                lvi = New ListViewItem()

                ' The rule identifier is assigned to Text directly, so its value is converted to a
                ' string.
                lvi.Text = drr.RuleID

                lvi.SubItems.Add(drr.Rule)

                LVRegras.Items.Add(lvi)

            Next

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRules", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

#End Region

#End Region

#Region "Recuperação das Regras Configuradas para a Unidade"

    ''' <summary>
    ''' Rebuilds LVRegrasUnidade from the rules stored for UnitID. Each row shows the index, then
    ''' the rule text, rule identifier and state.
    ''' </summary>
    Private Sub GetUnitRules()

        Dim lvi As ListViewItem

        Try

            ' dtr and drr are not declared here, so this method reuses variables declared outside
            ' it instead of locals.
            dtr = DClass.GetUnitRules(UnitID)

            ' The list is cleared only after the query returns. If GetUnitRules throws, the rows
            ' already shown stay on screen.
            LVRegrasUnidade.Items.Clear()

            For Each drr In dtr

                lvi = New ListViewItem()

                lvi.Text = drr.RuleIndex

                ' A null column still adds an empty subitem. This keeps later values under the
                ' right headers; for example, a null rule text does not shift the identifier into
                ' the text column.
                If drr.IsRuleNull Then

                    lvi.SubItems.Add("")

                Else

                    lvi.SubItems.Add(drr.Rule)

                End If

                If drr.IsRuleIDNull Then

                    lvi.SubItems.Add("")

                Else

                    lvi.SubItems.Add(drr.RuleID)

                End If

                If drr.IsRuleStateNull Then

                    lvi.SubItems.Add("")

                Else

                    ' "E" is shown as Habilitada and "D" as Desabilitada. Any other value adds no
                    ' subitem, so that row ends one column short.
                    Select Case drr.RuleState
                        Case "E"
                            lvi.SubItems.Add("Habilitada")
                        Case "D"
                            lvi.SubItems.Add("Desabilitada")
                    End Select

                End If

                LVRegrasUnidade.Items.Add(lvi)

            Next

        Catch ex As Exception

            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitRules", MessageBoxButtons.OK, MessageBoxIcon.Error)

        End Try

    End Sub

    ''' <summary>
    ''' Refreshes the list of all rules (GetRules), not the list for this unit.
    ''' </summary>
    Private Sub BtnListaRegras_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListaRegras.Click

        GetRules()

    End Sub

#End Region

End Class
