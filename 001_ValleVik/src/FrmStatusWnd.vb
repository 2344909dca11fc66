''' <summary>
''' Progress overlay the forms embed in themselves (TopLevel False, Parent = the form): a caption,
''' a description and a Cancelar button that raises Cancelled.
''' </summary>
Public Class FrmStatusWnd

    Public Event Cancelled()

    Public Sub ShowWindow(ByVal Caption As String, ByVal Description As String)
        Try
            LblCaption.Text = Caption
            LblDescription.Text = Description
            If Me.Parent IsNot Nothing Then
                Me.Location = New Point(Math.Max(0, (Me.Parent.ClientSize.Width - Me.Width) \ 2), _
                                        Math.Max(0, (Me.Parent.ClientSize.Height - Me.Height) \ 2))
            End If
            Me.Show()
            Me.Refresh()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "ShowWindow", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Public Sub HideWindow()
        Try
            Me.Hide()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.Message, "HideWindow", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnCancelar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnCancelar.Click
        HideWindow()
        RaiseEvent Cancelled()
    End Sub

End Class
