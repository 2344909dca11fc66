' Sends numbered device commands for the selected unit from the input-settings buttons of this
' form, one command per click. Each handler optionally reads a value or an option from its own
' control, asks for a Yes/No confirmation, and passes the command code, the form's UnitID and at
' most one value to DClass.NewCommand. The result goes into the shared field rvs, which every
' handler overwrites. Codes run from 240 to 269: a read command and a write command, or a group of
' write codes, for each setting. Any exception is caught per handler and shown in a dialog only
' when bShowError is set.
Imports System.Data.SqlClient
Imports DevExpress.XtraReports.UI
Imports System.ServiceModel
Imports HeliosProxy
Imports System.Data.OleDb
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraGauges
Imports DevExpress.XtraGauges.Core

Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Unidade"

    ''' <summary>
    ''' Reads back the first pulse setting by sending code 240 with no value, so every slot after
    ''' UnitID is an empty string.
    ''' </summary>
    Private Sub BtnINPGetPulsos1_Click(sender As Object, e As EventArgs) Handles BtnINPGetPulsos1.Click
        Try
            ' Button2 (No) is the default button, so pressing Enter on the prompt cancels and
            ' nothing is sent.
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' rvs holds the reply of the most recent command from any handler in this file, so
                ' reading it later shows only the last click.
                rvs = DClass.NewCommand(240, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                ' Both branches of the ErrID check are empty, so success and failure leave the
                ' form unchanged; ErrID 0 is the value tested as success.
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            ' When bShowError is False, errors from the conversion or from NewCommand are dropped
            ' without any message.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the first pulse setting with code 241. It is the odd partner of the read code 240;
    ''' the other three channels follow the same pattern.
    ''' </summary>
    Private Sub BtnINPSetPulsos1_Click(sender As Object, e As EventArgs) Handles BtnINPSetPulsos1.Click
        Try
            Dim vP1 As Integer = 0
            ' The text is parsed before the confirmation, so an entry such as "abc" or an empty
            ' box throws InvalidCastException and the dialog never appears. VB rounds numeric
            ' text, so "12.6" becomes 13.
            vP1 = CType(TxtINPPulsos1.Text, Integer)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The value goes in the slot right after the first empty string. It is passed as
                ' an Integer while the other slots receive strings.
                rvs = DClass.NewCommand(241, UnitID, "", vP1, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                ' The caption reads "BtnEnviarComando" for every handler, so the stack trace in
                ' ex.ToString is the only way to tell which button failed.
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the second pulse setting with code 242. Like the other reads, it needs only the
    ''' confirmation.
    ''' </summary>
    Private Sub BtnINPGetPulsos2_Click(sender As Object, e As EventArgs) Handles BtnINPGetPulsos2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Channel n uses read code 238 + 2n; for n = 2 this gives 242.
                rvs = DClass.NewCommand(242, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the second pulse setting with code 243, the read code plus one.
    ''' </summary>
    Private Sub BtnINPSetPulsos2_Click(sender As Object, e As EventArgs) Handles BtnINPSetPulsos2.Click
        Try
            Dim vP2 As Integer = 0
            ' Bad text in TxtINPPulsos2 jumps to the Catch before any prompt, as with channel 1.
            vP2 = CType(TxtINPPulsos2.Text, Integer)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Channel n uses write code 239 + 2n; for n = 2 this gives 243.
                rvs = DClass.NewCommand(243, UnitID, "", vP2, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the third pulse setting with code 244.
    ''' </summary>
    Private Sub BtnINPGetPulsos3_Click(sender As Object, e As EventArgs) Handles BtnINPGetPulsos3.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The code follows the read formula: 238 + 2·3 = 244.
                rvs = DClass.NewCommand(244, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the third pulse setting from TxtINPPulsos3 with code 245.
    ''' </summary>
    Private Sub BtnINPSetPulsos3_Click(sender As Object, e As EventArgs) Handles BtnINPSetPulsos3.Click
        Try
            Dim vP3 As Integer = 0
            ' Negative text such as "-5" still converts, and it is sent unchanged because nothing
            ' checks the range.
            vP3 = CType(TxtINPPulsos3.Text, Integer)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 239 + 2·3 = 245, which keeps the odd write code just after its read code.
                rvs = DClass.NewCommand(245, UnitID, "", vP3, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the fourth pulse setting with code 246, the last read in the pulse block.
    ''' </summary>
    Private Sub BtnINPGetPulsos4_Click(sender As Object, e As EventArgs) Handles BtnINPGetPulsos4.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 238 + 2·4 = 246.
                rvs = DClass.NewCommand(246, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the fourth pulse setting from TxtINPPulsos4 with code 247, which closes the pulse
    ''' block at 240–247.
    ''' </summary>
    Private Sub BtnINPSetPulsos4_Click(sender As Object, e As EventArgs) Handles BtnINPSetPulsos4.Click
        Try
            Dim vP4 As Integer = 0
            ' Text beyond the Integer range, such as "3000000000", throws OverflowException and is
            ' handled by the same Catch.
            vP4 = CType(TxtINPPulsos4.Text, Integer)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 239 + 2·4 = 247.
                rvs = DClass.NewCommand(247, UnitID, "", vP4, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the panic mode with code 248, the code just before the three mode codes it pairs with.
    ''' </summary>
    Private Sub BtnInpGetModoPanico_Click(sender As Object, e As EventArgs) Handles BtnInpGetModoPanico.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' This command carries no value; the mode is read back by code alone.
                rvs = DClass.NewCommand(248, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Sets the panic mode by choosing one of three command codes, 249, 250 or 251, instead of
    ''' sending a value with a single code.
    ''' </summary>
    Private Sub BtnInpSetModoPanico_Click(sender As Object, e As EventArgs) Handles BtnInpSetModoPanico.Click
        Try
            Dim vM As Integer = 0

            ' Select Case True takes the first radio button that is checked. If none is checked,
            ' vM stays 0 and 0 is passed as the command code.
            Select Case True
                Case RadInpPanico249.Checked
                    vM = 249
                Case RadInpPanico250.Checked
                    vM = 250
                Case RadInpPanico251.Checked
                    vM = 251
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Here the chosen code is the command itself, and every value slot stays empty.
                rvs = DClass.NewCommand(vM, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the panic port setting with code 252.
    ''' </summary>
    Private Sub BtnInpGetPortaPanico_Click(sender As Object, e As EventArgs) Handles BtnInpGetPortaPanico.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' No value is sent; the reply lands in rvs like the others.
                rvs = DClass.NewCommand(252, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the panic port setting with code 253, taking the number from NudInpPortaPanico.
    ''' </summary>
    Private Sub BtnInpSetPortaPanico_Click(sender As Object, e As EventArgs) Handles BtnInpSetPortaPanico.Click
        Try
            Dim vP As Integer = 0
            ' Convert.ToInt32 on a Decimal rounds half to even, so 2.5 becomes 2 and 3.5 becomes
            ' 4. Unlike the text boxes, this control gives a number, so no text parsing is
            ' involved.
            vP = Convert.ToInt32(NudInpPortaPanico.Value)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The port number goes in the same value slot that the pulse writes use.
                rvs = DClass.NewCommand(253, UnitID, "", vP, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the panic interval with code 254.
    ''' </summary>
    Private Sub BtnInpGetIntervaloPanico_Click(sender As Object, e As EventArgs) Handles BtnInpGetIntervaloPanico.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Same form as the other reads: code, UnitID and empty strings.
                rvs = DClass.NewCommand(254, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the panic interval with code 255, taking the number from NudInpIntervaloPanico.
    ''' </summary>
    Private Sub BtnInpSetIntervaloPanico_Click(sender As Object, e As EventArgs) Handles BtnInpSetIntervaloPanico.Click
        Try
            Dim vP As Integer = 0
            ' The number is converted before the confirmation, so a conversion error skips the
            ' prompt.
            vP = Convert.ToInt32(NudInpIntervaloPanico.Value)
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Code 255 is the read code 254 plus one, as in the port pair.
                rvs = DClass.NewCommand(255, UnitID, "", vP, "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Reads the panic on/off state with code 256.
    ''' </summary>
    Private Sub BtnInpGetEstadoPanico_Click(sender As Object, e As EventArgs) Handles BtnInpGetEstadoPanico.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' No value slot is used for this state query.
                rvs = DClass.NewCommand(256, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Switches the panic state by code: 257 when the On radio is checked and 258 when the Off
    ''' radio is checked.
    ''' </summary>
    Private Sub BtnInpSetEstadoPanico_Click(sender As Object, e As EventArgs) Handles BtnInpSetEstadoPanico.Click
        Try
            Dim vS As Integer = 0

            ' With neither radio checked, vS keeps its initial 0, and that 0 is passed to
            ' NewCommand after confirmation.
            Select Case True
                Case RadInpEstadoPanicoOn.Checked
                    vS = 257
                Case RadInpEstadoPanicoOff.Checked
                    vS = 258
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The state is carried by the code alone, so all eleven value slots are empty
                ' strings.
                rvs = DClass.NewCommand(vS, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the first work setting with code 260. Code 259 does not appear anywhere in this file.
    ''' </summary>
    Private Sub BtnINPGetTrabalho1_Click(sender As Object, e As EventArgs) Handles BtnINPGetTrabalho1.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' Each work input n is read with code 257 + 3n; for n = 1 this gives 260.
                rvs = DClass.NewCommand(260, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the first work setting by mapping the combo index to a code: index 0 sends 261 and
    ''' index 1 sends 262.
    ''' </summary>
    Private Sub BtnINPSetTrabalho1_Click(sender As Object, e As EventArgs) Handles BtnINPSetTrabalho1.Click
        Try
            Dim vES As Integer = 0
            ' A SelectedIndex of -1 (nothing chosen) or 2 and above matches no Case, so vES stays
            ' 0.
            Select Case CboINPTrabalho1.SelectedIndex
                Case 0
                    vES = 261
                Case 1
                    vES = 262
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The choice travels as the code itself, not as a value, just like the panic mode
                ' and state writes.
                rvs = DClass.NewCommand(vES, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the second work setting with code 263, three above the first read because each input
    ''' uses one read code and two write codes.
    ''' </summary>
    Private Sub BtnINPGetTrabalho2_Click(sender As Object, e As EventArgs) Handles BtnINPGetTrabalho2.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 257 + 3·2 = 263.
                rvs = DClass.NewCommand(263, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the second work setting: index 0 sends 264 and index 1 sends 265.
    ''' </summary>
    Private Sub BtnINPSetTrabalho2_Click(sender As Object, e As EventArgs) Handles BtnINPSetTrabalho2.Click
        Try
            Dim vES As Integer = 0
            ' CboINPTrabalho2 must list the two options in the same order as the first combo for
            ' the codes to line up.
            Select Case CboINPTrabalho2.SelectedIndex
                Case 0
                    vES = 264
                Case 1
                    vES = 265
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The code equals the read code 263 plus one or two, depending on the index.
                rvs = DClass.NewCommand(vES, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the third work setting with code 266.
    ''' </summary>
    Private Sub BtnINPGetTrabalho3_Click(sender As Object, e As EventArgs) Handles BtnINPGetTrabalho3.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 257 + 3·3 = 266.
                rvs = DClass.NewCommand(266, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub
    ''' <summary>
    ''' Writes the third work setting: index 0 sends 267 and index 1 sends 268.
    ''' </summary>
    Private Sub BtnINPSetTrabalho3_Click(sender As Object, e As EventArgs) Handles BtnINPSetTrabalho3.Click
        Try
            Dim vES As Integer = 0
            ' Only indexes 0 and 1 are mapped; any other index leaves the initial 0.
            Select Case CboINPTrabalho3.SelectedIndex
                Case 0
                    vES = 267
                Case 1
                    vES = 268
            End Select

            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' The codes 267 and 268 sit directly after read code 266.
                rvs = DClass.NewCommand(vES, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Reads the fourth work setting with code 269, the highest code sent from this file.
    ''' </summary>
    Private Sub BtnINPGetTrabalho4_Click(sender As Object, e As EventArgs) Handles BtnINPGetTrabalho4.Click
        Try
            If MessageBox.Show(Me, "Confirma envio desse comando?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.Yes Then
                ' 257 + 3·4 = 269; no matching write handler for the fourth input appears in this
                ' region.
                rvs = DClass.NewCommand(269, UnitID, "", "", "", "", "", "", "", "", "", "", "")
                If rvs.ErrID = 0 Then

                Else

                End If
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub


#End Region


End Class
