''' <summary>
''' Positions reported by the chosen units in a period (every message of the events report); the
''' list is printed from the grid.
''' </summary>
Public Class FrmListaPosicoes
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Relatório de Posições"
    End Sub

    Private Sub FrmListaPosicoes_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default period is the last hour.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            ' The units are listed once on load and are not refreshed while the form is open.
            GridUnidades.DataSource = DClass.GetUnits
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            ' Only an end earlier than the start is rejected; an equal start and end goes through.
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' A unit with no vehicle has no RepositoryID and is left out.
            Dim Unidades As String = String.Join(",", ViewUnidades.GetSelectedRows.Select(Function(h) ViewUnidades.GetRowCellValue(h, "RepositoryID")).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)))
            ' Empty when nothing is selected or every selected unit lacks a RepositoryID.
            If Unidades = "" Then
                MessageBox.Show(Me, "Selecione ao menos uma unidade.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' GetEventsReport1 gets only the units and the period, with no event or severity
            ' filter, which is why every message of those units appears as a position.
            Cursor.Current = Cursors.WaitCursor
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim dt As DSHelios.EventsDataTable = DClass.GetEventsReport1(Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss"),
                                                                         Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss"), Unidades)
            ' Nothing means DataClass has already told the user why.
            If dt IsNot Nothing Then GridLista.DataSource = dt
        Catch ex As Exception
            ' Errors reach the user only when bShowError is set, and the grid then keeps its
            ' previous list.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        ' The preview prints the list from the last successful listing.
        GridLista.ShowPrintPreview()
    End Sub

End Class
