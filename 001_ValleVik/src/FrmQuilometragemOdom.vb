''' <summary>
''' Raises OdometerChanged with the entered reading when the save button is clicked, then closes the
''' form; errors appear in a message box.
''' </summary>
Public Class FrmQuilometragemOdom

    Public Event OdometerChanged(ByRef Odometro As Double)
    ' BOTÃO ATUALIZAR
    Private Sub BtnGravar_Click(sender As Object, e As EventArgs) Handles BtnGravar.Click
        Try
            RaiseEvent OdometerChanged(NudNovo.Value)
            ' Skipped if a handler throws, so the form stays open after the error.
            Me.Close()
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

End Class
