''' <summary>
''' Lists fuel supply records for a date range, optionally filtered to one repository, and lets the
''' user add, edit, delete and print them. On load, the repositories are fetched once into dtu and
''' bound to the unit lookup, and the date range defaults to the last day. The toolbar opens
''' FrmAbastecimentoRegistro as a modal dialog, passing it dtu. While the dialog is open, its
''' DataChanged event is wired to Listar, so saves made inside it refresh the grid.
''' </summary>
Public Class FrmAbastecimento

    ''' <summary>
    ''' Repository table filled once by GetRepositories and reused by every record dialog, so the
    ''' dialogs do not query repositories again.
    ''' </summary>
    Private dtu As DSHelios.RepositoriesDataTable

    Public Event ShowWindowPanel(ByVal value As String)

    Private Sub FrmAbastecimento_Load(ByVal sender As System.Object, _
                                ByVal e As System.EventArgs) _
                            Handles MyBase.Load


        Try

            Call GetRepositories()

            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt

            ' Default range ends now and starts 24 hours earlier, e.g. opening at 10:00 covers
            ' from 10:00 the day before.
            DateEdit1.EditValue = DateAdd(DateInterval.Day, -1, Now())
            DateEdit2.EditValue = Now()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BtnListar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListar.Click

        Call Listar()

    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Try

            Dim Button As System.Windows.Forms.ToolBarButton = e.Button

            Select Case Button.Name
                Case tbbSair.Name

                    Me.Close()
                    Exit Sub

                Case tbbNovo.Name

                    Dim frm As New FrmAbastecimentoRegistro
                    frm.LoadRepositories(dtu)
                    ' The handler is attached before ShowDialog so saves refresh this list, and
                    ' detached afterwards so the disposed dialog keeps no reference to this form.
                    AddHandler frm.DataChanged, AddressOf Listar
                    frm.ShowDialog()
                    RemoveHandler frm.DataChanged, AddressOf Listar
                    frm.Dispose()

                Case tbbEditar.Name

                    Dim rowHandle As Integer = GridViewFuel.FocusedRowHandle
                    ' Integer.MinValue is the grid's handle for no focused row; in that case
                    ' nothing is opened.
                    If rowHandle <> Integer.MinValue Then

                        Dim frm As New FrmAbastecimentoRegistro
                        frm.LoadRepositories(dtu)
                        ' The colFSID cell holds the record ID that LoadData uses to fill the
                        ' dialog before it is shown.
                        Dim vID As Integer = GridViewFuel.GetRowCellValue(rowHandle, colFSID)
                        frm.LoadData(vID)
                        AddHandler frm.DataChanged, AddressOf Listar
                        frm.ShowDialog()
                        RemoveHandler frm.DataChanged, AddressOf Listar
                        frm.Dispose()

                    End If

                Case tbbExcluir.Name

                    If MessageBox.Show("Tem certeza de que deseja excluir esse registro?" & vbCrLf & _
                                        "Você não poderá recuperá-lo posteriormente!", _
                                        "Mensagem ao Usuário", _
                                        MessageBoxButtons.YesNo) = System.Windows.Forms.DialogResult.Yes Then

                        Dim rowHandle As Integer = GridViewFuel.FocusedRowHandle

                        If rowHandle <> Integer.MinValue Then

                            Dim ID As Integer = GridViewFuel.GetRowCellValue(rowHandle, colFSID)

                            ' The list is reloaded only when the delete call reports success.
                            If DClass.DelFuelSupply(ID) Then
                                Call Listar()
                            End If

                        End If

                    End If

                Case tbbImprimir.Name
                    GridControlFuel.ShowPrintPreview()

            End Select

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Mensagem ao Usuário", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

#Region "Util"

    Private Sub GetRepositories()
        Try

            dtu = DClass.GetRepositories
            RepositoriesBindingSource.DataSource = dtu

            ' Focusing the first row preselects a repository, so Listar has a unit ID to read.
            If dtu.Rows.Count > 0 Then
                GridLookUpEditViewUnidades.FocusedRowHandle = 0
            End If

        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise the lookup stays empty
            ' without notice.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRepositories", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub Listar()

        Try

            Dim dt As DSHelios.FuelSupplyDataTable

            Dim vUnidadeID As Integer = GridLookUpEditViewUnidades.GetFocusedRowCellValue(colRepositoryID1)
            Dim vInicio As Date = DateEdit1.EditValue
            Dim vTermino As Date = DateEdit2.EditValue

            ' An unchecked box or a unit ID of 0 both fall back to all repositories, so an
            ' indeterminate checkbox still filters by unit.
            If ChkUnidade.CheckState = CheckState.Unchecked Or vUnidadeID = 0 Then
                dt = DClass.GetFuelSupplyByInterval(vInicio, vTermino)
            Else
                dt = DClass.GetFuelSupplyByRepository(vUnidadeID, vInicio, vTermino)
            End If

            ' Rebinding replaces the whole grid contents with the new query result.
            Me.FuelSupplyBindingSource.DataSource = dt

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, "Mensagem ao Usuário", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


#End Region


End Class
