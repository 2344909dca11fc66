''' <summary>
''' Events of the chosen units in a period, optionally only some events and severities; the list
''' is printed from the grid.
''' </summary>
Public Class FrmListaEventos
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    Public Sub New()
        InitializeComponent()
        Me.Text = "Relatório de Eventos"
    End Sub

    Private Sub FrmListaEventos_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The default period is the last hour.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now
            Dim dtUnits As DSHelios.UnitsListDataTable = DClass.GetUnits
            GridUnidades.DataSource = dtUnits
            ' The events and severities offered are those of the listed units' profiles.
            Dim dtEvents As New DSHelios.UnitEventsDataTable
            ' One GetUnitEvents call is made per listed unit, and units whose call returns Nothing
            ' add nothing. If GetUnits returns Nothing, the loop throws and the Catch handles it.
            For Each dr As DSHelios.UnitsListRow In dtUnits
                Dim dt As DSHelios.UnitEventsDataTable = DClass.GetUnitEvents(dr.UnitID)
                If dt IsNot Nothing Then dtEvents.Merge(dt)
            Next
            ' ToTable with distinct True keeps one row per pair, so an event shared by several
            ' units is offered once.
            GridEventos.DataSource = New DataView(dtEvents).ToTable(True, "EventID", "[Event]")
            GridSeveridades.DataSource = New DataView(dtEvents).ToTable(True, "SeverityID", "Severity")
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ChkEventos_CheckedChanged(sender As Object, e As EventArgs) Handles ChkEventos.CheckedChanged
        GridEventos.Enabled = Not ChkEventos.Checked
    End Sub

    Private Sub ChkSeveridades_CheckedChanged(sender As Object, e As EventArgs) Handles ChkSeveridades.CheckedChanged
        GridSeveridades.Enabled = Not ChkSeveridades.Checked
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        Try
            ' Only an end earlier than the start is rejected; an equal start and end goes through.
            If CDate(DateEdit2.EditValue) < CDate(DateEdit1.EditValue) Then
                MessageBox.Show(Me, "A data final é anterior à data inicial.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            ' If every selected unit row lacks a RepositoryID, the list is empty and the message
            ' below is shown.
            Dim Unidades As String = Lista(ViewUnidades, "RepositoryID", False)
            If Unidades = "" Then
                MessageBox.Show(Me, "Selecione ao menos uma unidade.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim Inicio As String = Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss")
            Dim Fim As String = Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss")
            ' Built before the branch because two of the three calls take it. With ChkEventos
            ' checked, it holds every listed EventID.
            Dim Eventos As String = Lista(ViewEventos, "EventID", ChkEventos.Checked)
            Dim dt As DSHelios.EventsDataTable
            ' Both boxes checked calls Report1 with units only. Only severities checked calls
            ' Report2 with the event list. Otherwise Report3 is called, so with only events
            ' checked, Report3 gets every event plus the selected severities.
            If ChkEventos.Checked AndAlso ChkSeveridades.Checked Then
                dt = DClass.GetEventsReport1(Inicio, Fim, Unidades)
            ElseIf ChkSeveridades.Checked Then
                dt = DClass.GetEventsReport2(Inicio, Fim, Unidades, Eventos)
            Else
                ' The severities are always taken from the selection here, since this branch runs
                ' only while ChkSeveridades is unchecked.
                dt = DClass.GetEventsReport3(Inicio, Fim, Unidades, Eventos, Lista(ViewSeveridades, "SeverityID", False))
            End If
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

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        GridLista.ShowPrintPreview()
    End Sub

    ''' <summary>
    ''' The Field values of the selected rows (of every row when Todos), comma-separated; rows
    ''' without one (a unit with no vehicle) are left out.
    ''' </summary>
    Private Function Lista(ByVal View As DevExpress.XtraGrid.Views.Grid.GridView, ByVal Field As String, ByVal Todos As Boolean) As String
        Dim Rows As Integer() = If(Todos, Enumerable.Range(0, View.DataRowCount).ToArray, View.GetSelectedRows)
        ' For the values 5, DBNull and 9, the result is "5,9". With nothing usable, it is "",
        ' which the caller tests for units.
        Return String.Join(",", Rows.Select(Function(h) View.GetRowCellValue(h, Field)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)))
    End Function

End Class
