''' <summary>
''' Values of the chosen parameters in the chosen events of one unit, in a period. The service
''' answers an untyped table with one column per parameter, so the grid shows its columns as they
''' come; the list is printed from the grid.
''' </summary>
Public Class FrmListaParametros
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Relatório de Parâmetros"
    End Sub

    Private Sub FrmListaParametros_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            GridUnidades.DataSource = DClass.GetUnits
            GetUnitLists()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewUnidades_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewUnidades.FocusedRowChanged
        GetUnitLists()
    End Sub

    ''' <summary>
    ''' Lists the events and parameters of the focused unit.
    ''' </summary>
    Private Sub GetUnitLists()
        Try
            Dim UnitID As Object = ViewUnidades.GetFocusedRowCellValue("UnitID")
            If UnitID Is Nothing OrElse IsDBNull(UnitID) Then Exit Sub
            GridEventos.DataSource = DClass.GetUnitEvents(CStr(UnitID))
            GridParametros.DataSource = DClass.GetUnitParameters(CStr(UnitID))
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ChkEventos_CheckedChanged(sender As Object, e As EventArgs) Handles ChkEventos.CheckedChanged
        GridEventos.Enabled = Not ChkEventos.Checked
    End Sub

    Private Sub ChkParametros_CheckedChanged(sender As Object, e As EventArgs) Handles ChkParametros.CheckedChanged
        GridParametros.Enabled = Not ChkParametros.Checked
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Dim UnitID As Object = ViewUnidades.GetFocusedRowCellValue("UnitID")
            If UnitID Is Nothing OrElse IsDBNull(UnitID) Then
                MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' GetParametersReport converts the period to UTC itself.
            Dim dt As DataTable = DClass.GetParametersReport(CStr(UnitID), Lista(ViewEventos, "EventID", ChkEventos.Checked),
                                                             Lista(ViewParametros, "ParID", ChkParametros.Checked),
                                                             CDate(DateEdit1.EditValue), CDate(DateEdit2.EditValue))
            ' Nothing means DataClass has already told the user why.
            If dt Is Nothing Then Exit Sub
            ' The columns differ with the parameters asked for, so the grid makes them anew.
            ViewLista.Columns.Clear()
            GridLista.DataSource = dt
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        GridLista.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' The Field values of the selected rows (of every row when Todos), comma-separated; rows
    ''' without one (a unit with no vehicle) are left out.
    ''' </summary>
    Private Function Lista(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String, ByVal Todos As Boolean) As String
        Dim Rows As Integer() = If(Todos, Enumerable.Range(0, View.DataRowCount).ToArray, View.GetSelectedRows)
        Return String.Join(",", Rows.Select(Function(h) View.GetRowCellValue(h, Field)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)))
    End Function

End Class
