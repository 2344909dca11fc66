' Wires the route form's UI events to its worker routines. On load it binds the points grid to
' rdt, fills the search-field, risk and type combos, clears the entry and detail areas, opens the
' tab held in MyTab and sets toolbar state. Button and grid handlers delegate to routines such as
' Route, Adicionar, EditRow, RowChanged and FillLista. The selected tab page's Tag ("Lista",
' "Cadastro" or "Detalhe") decides which toolbar buttons are enabled and what preview and print
' act on. Routing results are handled only after the map control raises MapLoaded.
Imports DevExpress.XtraGrid.Views.Base

Partial Public Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Form"

    Private Sub frmRoteiros_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        Try

            ' Subscribed first so that StartMap and the RouteCompleted subscription wait until the
            ' map control reports it has loaded.
            AddHandler MapCtrl.MapLoaded, AddressOf MapLoaded

            GridControlPontos.DataSource = rdt

            CboCampo.Items.Clear()
            CboCampo.Items.Add(My.Resources.Resource.search)
            CboCampo.Items.Add(My.Resources.Resource.frmRoteiros_search_id)
            CboCampo.Items.Add(My.Resources.Resource.frmRoteiros_search_route)
            ' Moving from no selection to index 0 raises CboCampo_SelectedIndexChanged, which
            ' fills the operator combo for the default search.
            CboCampo.SelectedIndex = 0

            ' Inner Try so that a failure while loading the risk list is silently dropped and the
            ' rest of the form setup still runs.
            Try
                CboRisco.Items.Clear()
                Ris = New RiscoClass
                CboRisco.DataSource = Ris.Lista(False)
                ' Throws on an empty list; the inner Catch swallows it and leaves no risk
                ' selected.
                CboRisco.SelectedIndex = 0
            Catch eR As Exception
            End Try

            Try
                CboTipo.Items.Clear()
                ' Only one route type is offered, so the combo always starts on it.
                CboTipo.Items.Add("Sequencial")
                CboTipo.SelectedIndex = 0
            Catch eT As Exception
            End Try

            LimpaCadastro(False)
            LimpaDetalhe()
            ' If this changes the tab, SelectedPageChanged already calls Configura; the explicit
            ' call below covers the case where the index stays the same.
            XtraTabControl1.SelectedTabPageIndex = MyTab
            Configura()

        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise load failures pass silently.
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub frmRoteiros_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' Removing before adding keeps exactly one Closed handler attached even if Closing fires
        ' several times, for example after a cancelled close.
        RemoveHandler Me.FormClosed, AddressOf frmRoteiros_Closed
        AddHandler Me.FormClosed, AddressOf frmRoteiros_Closed
    End Sub

    Private Sub frmRoteiros_Closed(ByVal sender As Object, ByVal e As FormClosedEventArgs)
        Try
            MyBase.Dispose()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
#End Region

#Region "Toolbar"
    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        ' Each toolbar button carries its command name in Tag, and ButtonClicked dispatches on
        ' that string.
        ButtonClicked(CStr(e.Button.Tag))
    End Sub

#End Region

#Region "TabControl"

    Private Sub XtraTabControl1_SelectedPageChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles XtraTabControl1.SelectedPageChanged
        Configura()
    End Sub

#End Region

#Region "Listar"

    Private Sub CboCampo_SelectedIndexChanged(ByVal sender As Object, ByVal e As EventArgs) Handles CboCampo.SelectedIndexChanged
        Try
            Cursor.Current = Cursors.WaitCursor
            CboOperador.Items.Clear()
            CboParam.Items.Clear()
            CboParam.Text = ""

            ' Index 0 adds only a condition operator and leaves the parameter box as it is.
            ' Indexes 1 and 2 switch it to plain text entry capped at 50 characters and focus it
            ' for typing.
            Select Case CboCampo.SelectedIndex
                Case Is = 0
                    CboOperador.Items.Add(My.Resources.Resource.condition)
                    CboOperador.SelectedIndex = 0
                Case Is = 1
                    CboOperador.Items.Add(My.Resources.Resource.equal)
                    CboOperador.SelectedIndex = 0
                    CboParam.DropDownStyle = ComboBoxStyle.Simple
                    CboParam.MaxLength = 50
                    CboParam.Focus()
                Case Is = 2
                    CboOperador.Items.Add(My.Resources.Resource.contains)
                    CboOperador.SelectedIndex = 0
                    CboParam.DropDownStyle = ComboBoxStyle.Simple
                    CboParam.MaxLength = 50
                    CboParam.Focus()
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            Cursor.Current = Cursors.Default
        End Try


    End Sub

    Private Sub btnListar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnListar.Click
        FillLista(False)
    End Sub

#End Region

#Region "Cadastro"

    Private Sub GridViewPontos_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles GridViewPontos.FocusedRowChanged
        Try
            ' Exceptions from RowChanged are swallowed, so a bad row handle leaves the detail
            ' fields unchanged without a message.
            RowChanged(e.FocusedRowHandle)

        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnRoute_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRoute.Click
        Route()
    End Sub

    Private Sub BtnAdicionar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAdicionar.Click
        Adicionar()
    End Sub

    Private Sub BtnRemover_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnRemover.Click
        Remover()
    End Sub

    Private Sub BtnAcima_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAcima.Click
        Acima()
    End Sub

    Private Sub BtnAbaixo_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnAbaixo.Click
        Abaixo()
    End Sub

    Private Sub TedChegada_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TedChegada.EditValueChanged
        Try
            ' Departure is arrival plus wait. Each time is formatted as "HH:mm" and converted to
            ' minutes; the minutes are added and converted back. For 08:30 and 00:45, the two
            ' minute counts are summed before conversion. A Nothing value becomes
            ' DateTime.MinValue, i.e. "00:00". An unparsable value throws, and the empty Catch
            ' leaves departure unchanged.
            TedPartida.EditValue = ConvertMinToHourMin(ConvertHourMinToMin(Convert.ToDateTime(TedChegada.EditValue).ToString("HH:mm")) + ConvertHourMinToMin(Convert.ToDateTime(TedEspera.EditValue).ToString("HH:mm")))
        Catch

        End Try
    End Sub
    Private Sub TedEspera_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TedEspera.EditValueChanged
        Try
            ' Same calculation as for arrival, so editing either time keeps departure in step.
            TedPartida.EditValue = ConvertMinToHourMin(ConvertHourMinToMin(Convert.ToDateTime(TedChegada.EditValue).ToString("HH:mm")) + ConvertHourMinToMin(Convert.ToDateTime(TedEspera.EditValue).ToString("HH:mm")))
        Catch

        End Try
    End Sub
    Private Sub TedPartida_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TedPartida.EditValueChanged

    End Sub

    Private Sub TedDeslocamento_EditValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles TedDeslocamento.EditValueChanged

    End Sub

    Private Sub NudDeslocamento_ValueChanged(ByVal sender As Object, ByVal e As EventArgs) Handles NudDeslocamento.ValueChanged

    End Sub

    Private Sub BtnEditar_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnEditar.Click
        Try
            ' Works on whichever points-grid row has focus; any failure is ignored.
            EditRow(GridViewPontos.FocusedRowHandle)
        Catch
        End Try
    End Sub
#End Region

#Region "Preview  e Print"

    Private Sub mItemPreview_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mItemPreview.Click
        Try

            ' Kept disabled while the preview is open; Finally turns it back on even when the
            ' preview throws.
            tbbImprimir.Enabled = False

            ' A tab whose Tag matches none of the three cases does nothing.
            Select Case XtraTabControl1.SelectedTabPage.Tag
                Case Is = "Lista"
                    GridControlLista.ShowPrintPreview()
                Case Is = "Cadastro"
                    GridControlPontos.ShowPrintPreview()
                Case Is = "Detalhe"
                    Preview()
            End Select

            tbbImprimir.Enabled = True

        Catch ex As Exception
            ' Unlike the other handlers, this message ignores bShowError and shows only
            ' ex.Message.
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            tbbImprimir.Enabled = True
        End Try
    End Sub
    Private Sub mItemPrint_Click(ByVal sender As Object, ByVal e As EventArgs) Handles mItemPrint.Click
        Try


            tbbImprimir.Enabled = False

            Select Case XtraTabControl1.SelectedTabPage.Tag
                Case Is = "Lista"
                    GridControlLista.Print()
                Case Is = "Cadastro"
                    GridControlPontos.Print()
                Case Is = "Detalhe"
                    ' Calls the form's own Print routine for the detail tab, not a grid print.
                    Print()
            End Select


            tbbImprimir.Enabled = True

        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        Finally
            tbbImprimir.Enabled = True
        End Try
    End Sub
#End Region

    Private Sub Configura()
        Try

            ' "Lista" enables viewing and disables saving; "Cadastro" and "Detalhe" do the
            ' reverse. All three tabs disable printing and enable new and delete.
            Select Case XtraTabControl1.SelectedTabPage.Tag

                Case Is = "Lista"
                    tbbVer.Enabled = True
                    tbbNovo.Enabled = True
                    tbbGravar.Enabled = False
                    tbbExcluir.Enabled = True
                    tbbImprimir.Enabled = False
                Case Is = "Cadastro"
                    tbbVer.Enabled = False
                    tbbNovo.Enabled = True
                    tbbGravar.Enabled = True
                    tbbExcluir.Enabled = True
                    tbbImprimir.Enabled = False
                Case Is = "Detalhe"
                    tbbVer.Enabled = False
                    tbbNovo.Enabled = True
                    tbbGravar.Enabled = True
                    tbbExcluir.Enabled = True
                    tbbImprimir.Enabled = False
            End Select

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, "configura", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub MapLoaded()
        Try
            ' Starts the map with the public-transportation profile and the large/small plus-minus
            ' zoom control.
            MapCtrl.StartMap(MapControl.MapControl.MapProfile.PublicTransportation, MapControl.MapControl.ZoomControl.LargeSmallPlusMinus)
            ' Attached only after StartMap succeeds. If StartMap throws, the empty Catch hides it
            ' and route results are never handled.
            AddHandler MapCtrl.RouteCompleted, AddressOf RouteCompleted
        Catch

        End Try
    End Sub

End Class
