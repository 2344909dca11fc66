''' <summary>
''' Alerts of the chosen units in a period, optionally only some events and severities, with the
''' notes of the focused alert below them; the alerts are printed from the grid.
''' </summary>
Public Class FrmListaAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' A view over the notes table of the last report. It stays Nothing until the first listing
    ''' that returns data, and ShowNotes does nothing while it is Nothing.
    ''' </summary>
    Private dvNotas As DataView

    Public Sub New()
        InitializeComponent()
        Me.Text = "Relatório de Alertas"
    End Sub

    Private Sub FrmListaAlertas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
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
            ' One GetUnitEvents call is made per listed unit. If GetUnits returns Nothing, the
            ' loop throws and the Catch below handles it.
            For Each dr As DSHelios.UnitsListRow In dtUnits
                Dim dt As DSHelios.UnitEventsDataTable = DClass.GetUnitEvents(dr.UnitID)
                ' Units whose call returns Nothing add nothing, and the rest are merged into one
                ' table.
                If dt IsNot Nothing Then dtEvents.Merge(dt)
            Next
            ' ToTable with distinct True keeps one row per pair, so an event shared by several
            ' units' profiles is offered once.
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
            ' Units are always taken from the selection. If every selected row lacks a
            ' RepositoryID, the list is empty and the message below is shown.
            Dim Unidades As String = Lista(ViewUnidades, "RepositoryID", False)
            If Unidades = "" Then
                MessageBox.Show(Me, "Selecione ao menos uma unidade.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If
            Cursor.Current = Cursors.WaitCursor
            ' The service takes the period in UTC, as yyyyMMddHHmmss.
            Dim ds As DSAlerts = DClass.GetAlertsReport(Format(CDate(DateEdit1.EditValue).ToUniversalTime, "yyyyMMddHHmmss"),
                                                        Format(CDate(DateEdit2.EditValue).ToUniversalTime, "yyyyMMddHHmmss"), Unidades,
                                                        Lista(ViewEventos, "EventID", ChkEventos.Checked), Lista(ViewSeveridades, "SeverityID", ChkSeveridades.Checked))
            ' Nothing means DataClass has already told the user why.
            If ds Is Nothing Then Exit Sub
            ' A new view is made for each report, so the filter of an earlier listing does not
            ' carry over.
            dvNotas = New DataView(ds.EventNote)
            GridNotas.DataSource = dvNotas
            GridLista.DataSource = ds.Events
            ' Called after binding so the notes grid matches the alert focused in the new list,
            ' not the one focused in the old list.
            ShowNotes()
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnListar_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ViewLista_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewLista.FocusedRowChanged
        ShowNotes()
    End Sub

    ''' <summary>
    ''' Shows the notes of the focused alert.
    ''' </summary>
    Private Sub ShowNotes()
        If dvNotas Is Nothing Then Exit Sub
        Dim MsgID As Object = ViewLista.GetFocusedRowCellValue("MsgID")
        ' For a focused alert whose MsgID is 42, the filter is "MsgID = 42". With no focused row,
        ' it is "MsgID = -1", which matches only notes carrying that value.
        dvNotas.RowFilter = "MsgID = " & If(MsgID Is Nothing OrElse IsDBNull(MsgID), "-1", CStr(MsgID))
        GridNotas.RefreshDataSource()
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
        ' For the values 5, DBNull and 9, the result is "5,9". With nothing selected, it is "",
        ' which callers test for.
        Return String.Join(",", Rows.Select(Function(h) View.GetRowCellValue(h, Field)).Where(Function(v) v IsNot Nothing AndAlso Not IsDBNull(v)))
    End Function

End Class
