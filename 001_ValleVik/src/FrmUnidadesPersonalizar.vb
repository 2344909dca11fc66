''' <summary>
''' The screen of FrmPersonalizacao for one unit instead of one protocol: the unit picked in
''' cboUnidade has its commands, events and parameters profiles shown in the three grids, and each
''' Gravar button sends the rows edited in its grid since the last save.
''' </summary>
Public Class FrmUnidadesPersonalizar
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' Stays empty until a unit is selected.
    ''' </summary>
    Private UnitID As String = ""
    ''' <summary>
    ''' Each list holds the IDs, as Integer from Marca, of the rows edited in its grid since the
    ''' last save or unit change; only those rows are sent by the matching Gravar button.
    ''' </summary>
    Private CmdChanged As New ArrayList
    Private EvtChanged As New ArrayList
    Private ParChanged As New ArrayList

    Public Sub New()
        InitializeComponent()
        Me.Text = "Personalização de Unidades"
    End Sub

    Private Sub FrmUnidadesPersonalizar_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            cboUnidade.DisplayMember = "UnitID"
            cboUnidade.ValueMember = "UnitID"
            ' Binding selects the first unit, whose SelectedIndexChanged loads the grids.
            cboUnidade.DataSource = DClass.GetUnitsReport()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Runs on the first binding and on each later pick. It reloads all three grids for the chosen
    ''' unit.
    ''' </summary>
    Private Sub cboUnidade_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboUnidade.SelectedIndexChanged
        Try
            Dim hw As DataRowView = TryCast(cboUnidade.SelectedItem, DataRowView)
            ' Any item that is not a row view leaves UnitID and the grids as they were.
            If hw Is Nothing Then Exit Sub
            UnitID = CType(hw.Row, DSHelios.UnitsReportRow).UnitID
            Cursor.Current = Cursors.WaitCursor
            ' Edits still pending for the previous unit are dropped, not carried over to the new
            ' one.
            CmdChanged.Clear()
            EvtChanged.Clear()
            ParChanged.Clear()
            GridCtrlCmd.DataSource = DClass.GetUnitCommandsProfile(UnitID)
            GridCtrlEvt.DataSource = DClass.GetUnitEventsProfile(UnitID)
            GridCtrlPar.DataSource = DClass.GetUnitParametersProfile(UnitID)
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnGravarComandos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarComandos.Click
        Try
            ' Commits the value still open in the cell editor, so its CellValueChanged marks the
            ' row and the row holds the value before the loop reads it.
            GridViewCmd.PostEditor()
            Dim dtr As DSHelios.CommandsProfileRow
            For i As Integer = 0 To GridViewCmd.DataRowCount - 1
                dtr = GridViewCmd.GetDataRow(i)
                ' A row is sent only if its ID was marked; other rows are not touched on the
                ' server.
                If CmdChanged.Contains(dtr.CmdID) Then
                    DClass.SetUnitCommandProfile(UnitID, dtr.CmdID, dtr.CmdLabel.Trim, dtr.CmdVisible)
                End If
            Next
        Catch ex As Exception
        Finally
            ' Runs even when a call throws. Rows not yet sent then leave the pending set and need
            ' another edit before they are sent again.
            CmdChanged.Clear()
        End Try
    End Sub

    Private Sub BtnGravarEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarEventos.Click
        Try
            GridViewEvt.PostEditor()
            Dim dtr As DSHelios.EventsListRow
            For i As Integer = 0 To GridViewEvt.DataRowCount - 1
                dtr = GridViewEvt.GetDataRow(i)
                If EvtChanged.Contains(dtr.EventID) Then
                    DClass.SetUnitEventProfile(UnitID, dtr.EventID, dtr.SeverityID, dtr.EventLabel)
                End If
            Next
        Catch ex As Exception
        Finally
            EvtChanged.Clear()
        End Try
    End Sub

    Private Sub BtnGravarParametros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarParametros.Click
        Try
            GridViewPar.PostEditor()
            Dim dtr As DSHelios.ParametersProfileRow
            For i As Integer = 0 To GridViewPar.DataRowCount - 1
                dtr = GridViewPar.GetDataRow(i)
                If ParChanged.Contains(dtr.ParID) Then
                    ' Parameters also send their default value, besides the trimmed label and
                    ' visibility.
                    DClass.SetUnitParameterProfile(UnitID, dtr.ParID, dtr.ParDefault, dtr.ParLabel.Trim, dtr.ParVisible)
                End If
            Next
        Catch ex As Exception
        Finally
            ParChanged.Clear()
        End Try
    End Sub

    Private Sub GridViewCmd_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewCmd.CellValueChanged
        ' The ID comes from the edited row's ID column, whatever cell was changed.
        Marca(CmdChanged, GridViewCmd.GetRowCellValue(e.RowHandle, colCmdID))
    End Sub

    Private Sub GridViewEvt_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewEvt.CellValueChanged
        Marca(EvtChanged, GridViewEvt.GetRowCellValue(e.RowHandle, colEventID))
    End Sub

    Private Sub GridViewPar_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewPar.CellValueChanged
        Marca(ParChanged, GridViewPar.GetRowCellValue(e.RowHandle, colParID))
    End Sub

    ''' <summary>
    ''' Keeps each ID in the list at most once, so a row edited in several cells is sent once.
    ''' </summary>
    Private Sub Marca(ByVal lst As ArrayList, ByVal ID As Object)
        Try
            ' CInt turns a value such as "7" into 7, matching the Integer IDs already listed. A
            ' value that fails to convert (DBNull, for one) throws and is swallowed, so that row
            ' stays unmarked.
            Dim i As Integer = CInt(ID)
            If Not lst.Contains(i) Then lst.Add(i)
        Catch ex As Exception
        End Try
    End Sub

End Class
