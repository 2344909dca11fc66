Partial Public Class FrmUnidadesRegras
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Handles "

    ''' <summary>
    ''' The fields are cleared before GetRules runs, so the form opens as a new, empty rule and
    ''' nothing is shown until a rule is picked.
    ''' </summary>
    Private Sub FrmUnidadesRegras_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        LimpaRegra()
        GetRules()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' CStr turns the button's Tag into a string before it is compared, so a button with no
            ' Tag matches no case and does nothing.
            Select Case CStr(e.Button.Tag)
                Case "Sair"
                    Me.Close()
                Case "Ver"
                    ' The item's Text is read as the rule ID; text that is not a number makes CInt
                    ' throw, and the Catch below handles it.
                    If LVRegras.SelectedItems.Count = 1 Then
                        LimpaRegra()
                        GetRule(CInt(LVRegras.SelectedItems(0).Text))
                    End If
                Case "Novo"
                    ' The selection is cleared first, so the list's SelectedIndexChanged finds no
                    ' single item and loads no rule over the blank form.
                    LVRegras.SelectedItems.Clear()
                    LimpaRegra()
                    TxtRule.Focus()
                Case "Gravar"
                    SaveRule()
                Case "Excluir"
                    ' An empty LblRuleID is the state LimpaRegra leaves for a new, unsaved rule,
                    ' so there is nothing to delete.
                    If LblRuleID.Text = "" Then Exit Select
                    ' Button2 makes No the default answer, so pressing Enter does not delete the
                    ' rule.
                    If MessageBox.Show(Me, My.Resources.Resource.confirma_exclusao, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = DialogResult.Yes Then
                        DelRule()
                        ' The form is cleared after deletion so the deleted rule's ID is not left
                        ' in LblRuleID for a later Gravar or Excluir.
                        LimpaRegra()
                    End If
            End Select
        Catch ex As Exception
            ' Errors are shown only when bShowError is set; otherwise they are swallowed and the
            ' action simply stops.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LVRegras_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVRegras.SelectedIndexChanged
        Try
            ' This event also fires while items are being deselected, so a rule is loaded only
            ' when exactly one item is selected.
            If LVRegras.SelectedItems.Count = 1 Then
                LimpaRegra()
                GetRule(CInt(LVRegras.SelectedItems(0).Text))
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LVRegras_SelectedIndexChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region " Limpa "

    ''' <summary>
    ''' Puts the form back to a new, empty rule: GetRule only ever checks boxes, so they are all
    ''' cleared before a rule is shown.
    ''' </summary>
    Private Sub LimpaRegra()
        Try
            LblRuleID.Text = ""
            TxtRule.Text = ""
            RadAtiva.Checked = True
            PCEditReferencia.Tag = "0"
            PCEditReferencia.Text = ""
            ' The whole form is walked, so check boxes and combos inside nested containers are
            ' reset as well.
            LimpaControles(Me)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LimpaRegra", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LimpaControles(ByVal parent As Control)
        For Each c As Control In parent.Controls
            If TypeOf c Is CheckBox Then
                CType(c, CheckBox).Checked = False
            ElseIf TypeOf c Is ComboBox Then
                Dim cbo As ComboBox = CType(c, ComboBox)
                ' Only combos without a DataSource that have items go back to their first entry;
                ' data-bound combos keep their selection.
                If cbo.DataSource Is Nothing AndAlso cbo.Items.Count > 0 Then cbo.SelectedIndex = 0
            End If
            ' The recursion reaches controls inside panels, group boxes and tab pages, so any
            ' depth of nesting is cleared.
            If c.HasChildren Then LimpaControles(c)
        Next
    End Sub

#End Region

End Class
