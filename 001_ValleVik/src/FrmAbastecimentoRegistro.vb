' Form for entering or editing a fuel-supply record tied to a unit chosen from a lookup. The
' caller fills the lookup with LoadRepositories and, to edit, calls LoadData with the record id. A
' filled LblID marks edit mode and a blank one marks a new record. Save inserts through
' NewFuelSupply or updates through SetFuelSupply, passing "C" in both cases, then raises
' DataChanged and closes on success.
Imports ValleVik.DataClass

Public Class FrmAbastecimentoRegistro

    Public Delegate Sub DataChangedEventHandler()
    Public Event DataChanged As DataChangedEventHandler

    Private Sub FrmAbastecimentoRegistro_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Try
            DateEdit.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            ' The date defaults to now only for new records, so LoadData must run before the form
            ' loads or this check sees a blank id.
            If LblID.Text = "" Then DateEdit.EditValue = Now
        Catch ex As Exception

        End Try

    End Sub

    Private Sub BtnSalvar_Click(sender As Object, e As EventArgs) Handles BtnSalvar.Click

        Dim item As NewItemStruct

        Try
            ' The check uses the displayed text, so an empty selection stops the save before any
            ' write.
            If GridLookUpEditUnidades.Text = "" Then
                MessageBox.Show("Selecione a unidade antes de prosseguir!", "Mensagem ao Usuário", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Sub
            End If

            If LblID.Text = "" Then
                item = DClass.NewFuelSupply(DateEdit.EditValue, SpnOdometer.EditValue, SpnLiters.EditValue, SpnValue.EditValue, "C", CInt(GridLookUpEditUnidades.EditValue))
                ' Only ErrID 0 counts as success; any other value leaves the form open with no
                ' message.
                If item.ErrID = 0 Then
                    LblID.Text = item.NewID
                    RaiseEvent DataChanged()
                    Me.Close()
                End If
            Else
                If DClass.SetFuelSupply(CInt(LblID.Text), DateEdit.EditValue, SpnOdometer.EditValue, SpnLiters.EditValue, SpnValue.EditValue, "C", CInt(GridLookUpEditUnidades.EditValue)) = True Then
                    RaiseEvent DataChanged()
                    Me.Close()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub BtnSair_Click(sender As Object, e As EventArgs) Handles BtnSair.Click
        Me.Close()
    End Sub

    Public Sub LoadRepositories(ByVal dtu As ValleVik.DSHelios.RepositoriesDataTable)

        Try

            RepositoriesBindingSource.DataSource = dtu

            ' Focusing row 0 preselects the first unit when the list is not empty.
            If dtu.Rows.Count > 0 Then GridLookUpEditViewUnidades.FocusedRowHandle = 0

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString(), "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Public Sub LoadData(ByVal id As Integer)

        Try

            Dim fuelsupply As ValleVik.DSHelios.FuelSupplyDataTable

            fuelsupply = DClass.GetFuelSupply(id)

            ' Fields are filled only when exactly one row comes back; otherwise they stay
            ' unchanged.
            If fuelsupply.Rows.Count = 1 Then
                LblID.Text = fuelsupply.Item(0).FSID
                GridLookUpEditUnidades.EditValue = fuelsupply.Item(0).RepositoryID
                DateEdit.EditValue = fuelsupply.Item(0).FSDate
                SpnOdometer.EditValue = fuelsupply.Item(0).FSOdometer
                SpnLiters.EditValue = fuelsupply.Item(0).FSLiters
                SpnValue.EditValue = fuelsupply.Item(0).FSValue
            End If
        Catch ex As Exception

        End Try

    End Sub


End Class
