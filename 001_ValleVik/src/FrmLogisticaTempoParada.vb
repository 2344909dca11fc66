''' <summary>
''' Times one unit stood at the reference points in a period: arrival, departure and time stopped
''' at each; the list is printed from the grid.
''' </summary>
Public Class FrmLogisticaTempoParada
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Tempo de Parada"
    End Sub

    Private Sub FrmLogisticaTempoParada_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' Both editors get the same extended date-time mask from the resources, so the start
            ' and the end of the period are typed and shown in one format.
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default range is the last hour up to now.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            ' The units are loaded on open, so a unit is already focused and Listar can run
            ' without first clicking Atualizar.
            GetUnitsList()
        Catch ex As Exception
            ' Errors are shown only while bShowError is set; otherwise the failure is dropped and
            ' the form stays open.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' The button is chosen by its Tag text. A button whose Tag matches neither case does
            ' nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Imprimir"
                    ' The preview prints the grid as it stands, so it shows the last list fetched
                    ' by Listar, not the period now in the editors.
                    GridLista.ShowPrintPreview()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub BtnListaUnidades_Click(sender As Object, e As EventArgs) Handles BtnListaUnidades.Click
        GetUnitsList()
    End Sub

    Private Sub GetUnitsList()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' When GetUnits returns Nothing, the grid is bound to Nothing and shows no rows.
            Dim dt As DSHelios.UnitsListDataTable = DClass.GetUnits
            GridUnidades.DataSource = dt
            ' Focusing the first row gives Listar a unit at once. On an empty or Nothing table the
            ' focus is left alone, and Listar then asks for a unit.
            If dt IsNot Nothing AndAlso dt.Rows.Count > 0 Then ViewUnidades.FocusedRowHandle = 0
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, MessageBoxIcon.Hand)
            End If
        Finally
            ' The cursor is reset in Finally, so a failed load does not leave the wait cursor
            ' showing.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            ' With no row focused, this comes back as Nothing; a null cell comes back as DBNull.
            ' Either one stops the listing below.
            Dim RepositoryID As Object = ViewUnidades.GetFocusedRowCellValue("RepositoryID")
            If RepositoryID Is Nothing OrElse IsDBNull(RepositoryID) Then
                MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Both ends are checked for Nothing before CDate reads them in the comparison and the
            ' call below.
            If DateEdit1.EditValue Is Nothing OrElse DateEdit2.EditValue Is Nothing Then
                MessageBox.Show(Me, "Preencha o período antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' Only a reversed period is refused; a start equal to the end is sent. For example,
            ' 10:00 to 09:00 stops here, while 10:00 to 10:00 goes on.
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' The label keeps the name of the unit the list belongs to, because the focus in the
            ' unit grid can move after listing.
            LblUnidade.Text = CStr(ViewUnidades.GetFocusedRowCellValue("Repository"))
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim dt As DSHelios.LogisticsStoppedTimeReportDataTable = DClass.GetStoppedTimeReport(CInt(RepositoryID), Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss"),
                                                                                                 Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss"))
            ' Nothing means DataClass has already told the user why.
            If dt IsNot Nothing Then GridLista.DataSource = dt
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
