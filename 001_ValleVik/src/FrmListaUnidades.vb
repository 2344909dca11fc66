''' <summary>
''' Lists the units of the domain with their hardware, vehicle, account and status. A unit can be
''' deleted or have its status changed here; registering, transferring, configuring and
''' personalizing are asked of the main window through the parameterless events below.
''' </summary>
Public Class FrmListaUnidades
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event NewHardware()
    Public Event TransferHardware()
    Public Event SetHardware()
    Public Event Personalizar()

    Public Sub New()
        InitializeComponent()
        Me.Text = "Lista de Unidades"
    End Sub

    Private Sub FrmListaUnidades_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' As in FrmUnidadesCadastrar, the status stored is the item index: 0 Inativo, 1 Ativo.
            CboSituacao.Items.Add("Inativo")
            CboSituacao.Items.Add("Ativo")
            ' Ativo is preselected, so BtnSituacao sets the focused unit to Ativo unless the user
            ' picks Inativo first.
            CboSituacao.SelectedIndex = 1
            ' The first listing passes no unit, so focus is wherever the grid puts it after
            ' binding; an exception anywhere in this handler is dropped without a message.
            GetUnits()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        GetUnits()
    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        GridUnits.ShowPrintPreview()
    End Sub

    Private Sub BtnNovo_Click(sender As Object, e As EventArgs) Handles BtnNovo.Click
        ' None of these events carry a unit ID; a handler gets nothing about the focused row
        ' through them.
        RaiseEvent NewHardware()
    End Sub

    Private Sub BtnTransferir_Click(sender As Object, e As EventArgs) Handles BtnTransferir.Click
        RaiseEvent TransferHardware()
    End Sub

    Private Sub BtnConfigurar_Click(sender As Object, e As EventArgs) Handles BtnConfigurar.Click
        RaiseEvent SetHardware()
    End Sub

    Private Sub BtnPersonalizar_Click(sender As Object, e As EventArgs) Handles BtnPersonalizar.Click
        RaiseEvent Personalizar()
    End Sub

    Private Sub BtnExcluir_Click(sender As Object, e As EventArgs) Handles BtnExcluir.Click
        Try
            Dim UnitID As String = FocusedUnit()
            ' FocusedUnit has already told the user to pick a unit when it returns an empty
            ' string.
            If UnitID = "" Then Exit Sub
            If MessageBox.Show(Me, "Confirma a exclusão da unidade " & UnitID & "?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Exit Sub
            End If
            ' On False the grid is not refreshed and no success message shows.
            If DClass.DelUnit(UnitID) Then
                ' No unit ID is passed because the deleted unit can no longer be found in the new
                ' list.
                GetUnits()
                MessageBox.Show(Me, "Unidade excluída com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' With bShowError off, a failure here ends silently.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnExcluir_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    Private Sub BtnSituacao_Click(sender As Object, e As EventArgs) Handles BtnSituacao.Click
        Try
            Dim UnitID As String = FocusedUnit()
            If UnitID = "" Then Exit Sub
            ' The status sent is the combo's index, as filled in the Load handler; the unit goes
            ' as the string read from the grid.
            If DClass.SetUnitStatus(UnitID, CboSituacao.SelectedIndex) Then
                ' Passing the ID refocuses the same unit after the rebind, so its new status is in
                ' view.
                GetUnits(UnitID)
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "BtnSituacao_Click", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' The unit of the focused row, or "" after telling the user to pick one.
    ''' </summary>
    Private Function FocusedUnit() As String
        Dim v As Object = ViewUnits.GetFocusedRowCellValue("UnitID")
        ' Nothing (no focused row) and DBNull (an empty cell) both count as no selection.
        If v Is Nothing OrElse IsDBNull(v) Then
            MessageBox.Show(Me, "Selecione uma unidade na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Return ""
        End If
        Return CStr(v)
    End Function

    ''' <summary>
    ''' Lists the units and focuses FocusUnitID, or the first one.
    ''' </summary>
    Private Sub GetUnits(Optional ByVal FocusUnitID As String = "")
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Each call replaces the whole list with a fresh report.
            GridUnits.DataSource = DClass.GetUnitsReport()
            If FocusUnitID <> "" Then
                Dim rh As Integer = ViewUnits.LocateByValue("UnitID", FocusUnitID)
                ' A negative handle means the unit is not in the new list; focus is then left
                ' where the rebind put it.
                If rh >= 0 Then ViewUnits.FocusedRowHandle = rh
            End If
        Catch ex As Exception
        Finally
            ' Finally restores the cursor even when the fetch fails; the failure itself is dropped
            ' by the empty Catch.
            Cursor.Current = Cursors.Default
        End Try
    End Sub

End Class
