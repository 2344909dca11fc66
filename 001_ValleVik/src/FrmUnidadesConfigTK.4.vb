Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm


#Region "LOAD"

    Private Sub FrmUnidadesConfigTK_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any step throws, the later steps are skipped and the error is shown: a failure in GetRules leaves
        ' Tasks as Nothing and no event handler attached.
        Try
            XtraTabControl1.SelectedTabPage = TP_START

            GetRules()

            Tasks = New Queue

            ' Tasks is created first, so it is already set when events start arriving.
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
            MessageBox.Show(ex.Message, Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#End Region

End Class
