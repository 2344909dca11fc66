''' <summary>
''' Commands sent to one unit in a period, all of them or only the chosen ones; the list is
''' printed from the grid.
''' </summary>
Public Class FrmListaComandos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Relatório de Comandos"
    End Sub

    Private Sub FrmListaComandos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default period is the last hour.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            GridUnidades.DataSource = DClass.GetUnits
            ' The commands grid lists every command; ChkComandos decides whether its selection is
            ' used.
            GridComandos.DataSource = DClass.GetCommands
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ChkComandos_CheckedChanged(sender As Object, e As EventArgs) Handles ChkComandos.CheckedChanged
        ' Checked means every command: the selection is ignored when listing, so the grid is
        ' disabled.
        GridComandos.Enabled = Not ChkComandos.Checked
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            ' Only an end earlier than the start is rejected; an equal start and end goes through.
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' The report covers the single focused unit, not a multi-row selection.
            Dim RepositoryID As Object = ViewUnidades.GetFocusedRowCellValue("RepositoryID")
            If RepositoryID Is Nothing OrElse IsDBNull(RepositoryID) Then
                MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim Rows As Integer() = If(ChkComandos.Checked, Enumerable.Range(0, ViewComandos.DataRowCount).ToArray, ViewComandos.GetSelectedRows)
            ' CmdID values are joined with commas. With the box unchecked and no command selected,
            ' an empty string is passed as the command list.
            Dim dt As DSHelios.CommandsDataTable = DClass.GetCommandsReport(Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss"),
                                                                            Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss"), CInt(RepositoryID),
                                                                            String.Join(",", Rows.Select(Function(h) CStr(ViewComandos.GetRowCellValue(h, "CmdID")))))
            ' Nothing means DataClass has already told the user why.
            If dt IsNot Nothing Then GridLista.DataSource = dt
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            ' Restores the cursor on every path, including the early exits.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        GridLista.ShowPrintPreview()
    End Sub

End Class
