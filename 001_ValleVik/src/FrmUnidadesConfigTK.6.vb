' Sends query and configuration commands to one unit from button clicks. Each handler asks the
' operator to confirm, then passes a numeric command code, UnitID and at most one argument to
' DClass.NewCommand. The reply goes into the shared rvs field, so only the latest call's result
' stays there; the ErrID = 0 checks take no action on either branch. Inputs 1 to 4 use fixed code
' blocks: state 200–203, delay reads 208/210/212/214 with each write one higher, and trigger reads
' 224/228/232/236 with three write variants on the next three codes. Exceptions are caught in each
' handler and shown only when bShowError is set.
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "IDs"
    ''' <summary>
    ''' Sends command 108 with the position chosen in CboIDEstado as its only argument, after the
    ''' operator confirms. The argument is built before the dialog opens, so it reflects the combo
    ''' at click time.
    ''' </summary>
    Private Sub BtnIDSetEstado_Click(sender As Object, e As EventArgs) Handles BtnIDSetEstado.Click
        Try
            Dim args As String = ""
            ' SelectedIndex is zero-based and the argument is one-based: the first item (index 0)
            ' is sent as "1", the third (index 2) as "3". With nothing selected the index is -1,
            ' so "0" is sent.
            args = CStr(CboIDEstado.SelectedIndex + 1)

            ' Button2 (No) is the default button, so pressing Enter on the dialog cancels the send
            ' instead of confirming it.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The argument goes in the fourth parameter, after the code, UnitID and an empty
                ' third parameter; the other parameters stay empty. The returned object replaces
                ' whatever rvs held from earlier clicks.
                rvs = DClass.NewCommand(108, UnitID, "", args.ToString, "", "", "", "", "", "", "", "", "")
                ' Success and failure both fall through with no action, so the operator gets no
                ' feedback about the result here.
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            ' When bShowError is False an exception is swallowed without a trace, and the operator
            ' cannot tell a failed send from a cancelled one.
            If bShowError Then
                ' The caption is the same fixed text in every handler of this file, so it does not
                ' identify which button failed; ex.ToString includes the stack trace, which does.
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
#End Region

#Region "INPs"

#Region "Estado"
    ''' <summary>
    ''' Queries the state of input 1 with command 200. It takes no argument; all twelve string
    ''' parameters after UnitID are empty.
    ''' </summary>
    Private Sub BtnINPEstado1_Click(sender As Object, e As EventArgs) Handles BtnINPEstado1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Codes 200 to 203 map to inputs 1 to 4 in order. BtnINPEstadoTodos reuses these
                ' same codes.
                rvs = DClass.NewCommand(200, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Queries the state of input 2 with command 201; otherwise it matches BtnINPEstado1_Click.
    ''' </summary>
    Private Sub BtnINPEstado2_Click(sender As Object, e As EventArgs) Handles BtnINPEstado2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' Command 201 belongs to input 2 and is also the second command sent by
                ' BtnINPEstadoTodos.
                rvs = DClass.NewCommand(201, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Queries the state of input 3 with command 202; otherwise it matches BtnINPEstado1_Click.
    ''' </summary>
    Private Sub BtnINPEstado3_Click(sender As Object, e As EventArgs) Handles BtnINPEstado3.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(202, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Queries the state of input 4 with command 203, the last code in the 200–203 state block.
    ''' </summary>
    Private Sub BtnINPEstado4_Click(sender As Object, e As EventArgs) Handles BtnINPEstado4.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(203, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Queries all four inputs in one click. A single confirmation covers four commands sent in
    ''' sequence, 200 to 203.
    ''' </summary>
    Private Sub BtnINPEstadoTodos_Click(sender As Object, e As EventArgs) Handles BtnINPEstadoTodos.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The four calls run in order 200, 201, 202, 203. Each one overwrites rvs, so
                ' after the handler returns rvs holds only the reply to 203.
                rvs = DClass.NewCommand(200, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
                ' A nonzero ErrID on the previous command does not stop this one. Only an
                ' exception skips the remaining commands, because control jumps straight to the
                ' Catch.
                rvs = DClass.NewCommand(201, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
                rvs = DClass.NewCommand(202, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
                ' If an exception came from an earlier call, this last command is never sent,
                ' while the commands before the failure have already gone out.
                rvs = DClass.NewCommand(203, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            ' One exception report covers the whole sequence, and nothing shows which of the four
            ' commands raised it.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Queries the analog input state with command 280. This code lies outside the 200–203 block
    ''' used for the digital inputs and is not part of BtnINPEstadoTodos.
    ''' </summary>
    Private Sub BtnINPEstadoAna1_Click(sender As Object, e As EventArgs) Handles BtnINPEstadoAna1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(280, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
#End Region

#Region "Atraso"
    ''' <summary>
    ''' Reads the delay of input 1 with command 208. The read codes step by two (208, 210, 212,
    ''' 214), leaving the odd code after each one for the matching write.
    ''' </summary>
    Private Sub BtnInpGetAtraso1_Click(sender As Object, e As EventArgs) Handles BtnInpGetAtraso1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The reply goes only into rvs; this handler does not copy any returned value into
                ' NudInpAtraso1.
                rvs = DClass.NewCommand(208, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the delay of input 2 with command 210, whose write counterpart is 211 in
    ''' BtnInpSetAtraso2_Click.
    ''' </summary>
    Private Sub BtnInpGetAtraso2_Click(sender As Object, e As EventArgs) Handles BtnInpGetAtraso2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(210, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the delay of input 3 with command 212, whose write counterpart is 213.
    ''' </summary>
    Private Sub BtnInpGetAtraso3_Click(sender As Object, e As EventArgs) Handles BtnInpGetAtraso3.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(212, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the delay of input 4 with command 214, whose write counterpart is 215.
    ''' </summary>
    Private Sub BtnInpGetAtraso4_Click(sender As Object, e As EventArgs) Handles BtnInpGetAtraso4.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(214, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the delay of input 1 with command 209, one above its read code 208. The value sent is
    ''' the spin box value expressed as a count of tenths.
    ''' </summary>
    Private Sub BtnInpSetAtraso1_Click(sender As Object, e As EventArgs) Handles BtnInpSetAtraso1.Click
        Try
            ' Value is Decimal and 0.1 is a Double, so the division is done in Double and CDec
            ' turns it back into a Decimal. A setting of 2.5 becomes 25, and 0.3 becomes 3. The
            ' conversion runs before the confirmation dialog, so an exception here is reported
            ' without the operator being asked anything.
            Dim varfinal As Decimal = CDec(NudInpAtraso1.Value / 0.1)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' varfinal.ToString uses the current culture. A whole number such as 25 is sent as
                ' "25". A value that is not a whole number of tenths keeps a fractional part,
                ' written with the culture's decimal separator.
                rvs = DClass.NewCommand(209, UnitID, "", varfinal.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the delay of input 2 with command 211, scaling NudInpAtraso2 to tenths in the same
    ''' way as BtnInpSetAtraso1_Click.
    ''' </summary>
    Private Sub BtnInpSetAtraso2_Click(sender As Object, e As EventArgs) Handles BtnInpSetAtraso2.Click
        Try
            ' A setting of 1.2 becomes 12 here, using the same Double division and Decimal
            ' conversion as input 1.
            Dim varfinal As Decimal = CDec(NudInpAtraso2.Value / 0.1)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(211, UnitID, "", varfinal.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the delay of input 3 with command 213, taken from NudInpAtraso3 and scaled to tenths.
    ''' </summary>
    Private Sub BtnInpSetAtraso3_Click(sender As Object, e As EventArgs) Handles BtnInpSetAtraso3.Click
        Try
            Dim varfinal As Decimal = CDec(NudInpAtraso3.Value / 0.1)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(213, UnitID, "", varfinal.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the delay of input 4 with command 215, taken from NudInpAtraso4 and scaled to tenths.
    ''' </summary>
    Private Sub BtnInpSetAtraso4_Click(sender As Object, e As EventArgs) Handles BtnInpSetAtraso4.Click
        Try
            ' This value must stay in tenths to match the other three setters; changing the
            ' divisor here alone would make input 4 disagree with the other inputs.
            Dim varfinal As Decimal = CDec(NudInpAtraso4.Value / 0.1)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(215, UnitID, "", varfinal.ToString, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
#End Region

#Region "Disparos"
    ''' <summary>
    ''' Reads the trigger setting of input 1 with command 224. The trigger block gives each input
    ''' four codes: one read followed by three writes.
    ''' </summary>
    Private Sub BtnINPGetDisparo1_Click(sender As Object, e As EventArgs) Handles BtnINPGetDisparo1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The read codes step by four (224, 228, 232, 236), so the read code for input n
                ' is 220 + 4n.
                rvs = DClass.NewCommand(224, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the trigger setting of input 2 with command 228; its three write variants are 229 to
    ''' 231.
    ''' </summary>
    Private Sub BtnINPGetDisparo2_Click(sender As Object, e As EventArgs) Handles BtnINPGetDisparo2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(228, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the trigger setting of input 3 with command 232; its three write variants are 233 to
    ''' 235.
    ''' </summary>
    Private Sub BtnINPGetDisparo3_Click(sender As Object, e As EventArgs) Handles BtnINPGetDisparo3.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(232, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the trigger setting of input 4 with command 236; its three write variants are 237 to
    ''' 239.
    ''' </summary>
    Private Sub BtnINPGetDisparo4_Click(sender As Object, e As EventArgs) Handles BtnINPGetDisparo4.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(236, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Writes the trigger mode of input 1. The mode is carried by the command code itself, not by
    ''' an argument, so every string parameter after UnitID stays empty.
    ''' </summary>
    Private Sub BtnINPSetDisparo1_Click(sender As Object, e As EventArgs) Handles BtnINPSetDisparo1.Click
        Try
            ' Starts at 0, and only combo indexes 0 to 2 replace it. With no selection (index -1)
            ' or any other index the value stays 0, and command 0 is still sent once the operator
            ' confirms.
            Dim tempComando As Integer = 0
            ' The combo position maps to the read code plus one: index 0 gives 225, index 1 gives
            ' 226, index 2 gives 227.
            Select Case CboINPDisparo1.SelectedIndex
                Case 0
                    tempComando = 225
                Case 1
                    tempComando = 226
                Case 2
                    tempComando = 227
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The code is chosen before the dialog opens, so changing the combo while the
                ' dialog is showing has no effect on what is sent.
                rvs = DClass.NewCommand(tempComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the trigger mode of input 2 by selecting one of 229, 230 or 231 from CboINPDisparo2.
    ''' </summary>
    Private Sub BtnINPSetDisparo2_Click(sender As Object, e As EventArgs) Handles BtnINPSetDisparo2.Click
        Try
            Dim tempComando As Integer = 0
            ' Index 1, for example, gives 230, which is input 2's read code 228 plus two.
            Select Case CboINPDisparo2.SelectedIndex
                Case 0
                    tempComando = 229
                Case 1
                    tempComando = 230
                Case 2
                    tempComando = 231
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(tempComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the trigger mode of input 3 by selecting one of 233, 234 or 235 from CboINPDisparo3.
    ''' </summary>
    Private Sub BtnINPSetDisparo3_Click(sender As Object, e As EventArgs) Handles BtnINPSetDisparo3.Click
        Try
            Dim tempComando As Integer = 0
            ' Each combo must list its modes in the same order for every input, because the index
            ' is mapped to code offsets 1, 2 and 3 in a fixed order.
            Select Case CboINPDisparo3.SelectedIndex
                Case 0
                    tempComando = 233
                Case 1
                    tempComando = 234
                Case 2
                    tempComando = 235
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                rvs = DClass.NewCommand(tempComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the trigger mode of input 4 by selecting one of 237, 238 or 239 from CboINPDisparo4.
    ''' </summary>
    Private Sub BtnINPSetDisparo4_Click(sender As Object, e As EventArgs) Handles BtnINPSetDisparo4.Click
        Try
            Dim tempComando As Integer = 0
            ' Index 2 gives 239, the last code in input 4's block of four (236 to 239).
            Select Case CboINPDisparo4.SelectedIndex
                Case 0
                    tempComando = 237
                Case 1
                    tempComando = 238
                Case 2
                    tempComando = 239
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' As in the other trigger setters, a tempComando still at 0 is passed to
                ' NewCommand unchanged.
                rvs = DClass.NewCommand(tempComando, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then 'sucesso
                Else 'erro 

                End If
            Else 'não tem certeza

            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
#End Region

#End Region

End Class
