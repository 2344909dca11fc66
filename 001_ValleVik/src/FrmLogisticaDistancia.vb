''' <summary>
''' Distance travelled and the maximum and average speeds of every unit in a period; the list is
''' printed from the grid.
''' </summary>
Public Class FrmLogisticaDistancia
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Distância Percorrida"
    End Sub

    Private Sub FrmLogisticaDistancia_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both editors take the same mask from the resources, so start and end are typed in
            ' one format.
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default range is the last hour up to now.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons are told apart by their Tag; a tag other than these two does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ' The preview prints whatever the grid holds, which is empty before the first
                    ' listing.
                    GridLista.ShowPrintPreview()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            ' Both ends of the period are required.
            If DateEdit1.EditValue Is Nothing OrElse DateEdit2.EditValue Is Nothing Then
                MessageBox.Show(Me, "Preencha o período antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Only an end earlier than the start is refused; equal values pass and ask for a
            ' period of no length.
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The pickers hold local time and ToUniversalTime shifts it before formatting, so on a
            ' machine at UTC−3 a start of 14:30:00 is sent as 17:30:00.
            Cursor.Current = Cursors.WaitCursor
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim dt As DSHelios.LogisticsTraveledDistanceReportDataTable = DClass.GetTraveledDistanceReport(Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss"),
                                                                                                          Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss"))
            ' Nothing means DataClass has already told the user why.
            If dt IsNot Nothing Then GridLista.DataSource = dt
        Catch ex As Exception
            ' A failure shows its full text only when bShowError is set; either way the previous
            ' list stays in the grid.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            ' Restored in Finally so an exception doesn't leave the wait cursor showing.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
