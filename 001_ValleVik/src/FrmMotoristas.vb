''' <summary>
''' Maintenance screen for drivers. The Lista tab lists and searches the drivers, the Registro tab
''' edits the driver whose ID is in TxtID. MyTab picks the tab shown when the form loads (0 list,
''' 1 register) and GetData opens one driver on the Registro tab.
''' </summary>
Public Class FrmMotoristas
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel(ByVal value As String)
    ''' <summary>
    ''' Read only by FrmMotoristas_Load, so it has to be set before the form first loads. Its value
    ''' goes straight to SelectedTabPageIndex.
    ''' </summary>
    Public MyTab As Integer

    Public Sub New()
        InitializeComponent()
        Me.Text = "Motoristas"
    End Sub

    Private Sub FrmMotoristas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The status combo is data-bound. FillDriver selects a status through SelectedValue,
            ' matched against the StatusID column, and Gravar reads that value back. The place
            ' combos instead hold PaisClass, EstadoClass and MunicipioClass objects, which ItemID
            ' and SelectID match by their ID fields.
            CboSituacao.DataSource = DClass.GetDriversStatus()
            CboSituacao.DisplayMember = "Status"
            CboSituacao.ValueMember = "StatusID"
            CboPais.Items.AddRange(New PaisClass().Lista().ToArray())
            ' Filling the list focuses a row, and ViewDrivers_FocusedRowChanged then loads that
            ' driver into the register. This is why the register is cleared afterwards when the
            ' form opens on tab 1.
            FillDrivers()
            XtraTabControl1.SelectedTabPageIndex = MyTab
            ' The register tab opens on an empty driver, ready for a new one.
            If MyTab = 1 Then LimpaCampos()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Loads one driver into the Registro tab, focuses its row in the list (cleared of a search
    ''' that hides it) and shows it.
    ''' </summary>
    Public Sub GetData(ByVal DriverID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            Dim dt As DSHelios.DriverDataTable = DClass.GetDriver(DriverID)
            ' With no such driver the method returns before touching the list or the tabs; Finally
            ' still restores the cursor.
            If dt Is Nothing OrElse dt.Rows.Count = 0 Then Exit Sub
            ' A negative handle means the current search hides the driver. Calling BtnListar_Click
            ' clears TxtBusca and reloads every driver, so the row can be found and focused on the
            ' next line.
            If ViewDrivers.LocateByValue("DriverID", DriverID) < 0 Then BtnListar_Click(BtnListar, EventArgs.Empty)
            ViewDrivers.FocusedRowHandle = ViewDrivers.LocateByValue("DriverID", DriverID)
            ' The register is filled from the row just read by GetDriver, not from the grid row,
            ' so it shows the stored values even if the list is older.
            FillDriver(dt(0))
            XtraTabControl1.SelectedTabPage = TabRegistro
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetData", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Buttons are told apart by their Tag text. A tag that matches none of the four cases
            ' does nothing.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    LimpaCampos()
                    XtraTabControl1.SelectedTabPage = TabRegistro
                Case "Gravar"
                    Gravar()
                Case "Excluir"
                    Excluir()
            End Select
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Gravar()
        ' Trimming first makes a name of only spaces count as empty and keeps stray spaces out of
        ' the stored name.
        TxtMotorista.Text = TxtMotorista.Text.Trim
        If TxtMotorista.TextLength = 0 Then
            MessageBox.Show(Me, "Informe o nome do motorista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            XtraTabControl1.SelectedTabPage = TabRegistro
            TxtMotorista.Focus()
            Exit Sub
        End If

        Dim DriverID As Integer
        Dim StatusID As String = CStr(CboSituacao.SelectedValue)
        ' A numeric ID means the loaded driver is updated; an empty TxtID creates a new one.
        If IsNumeric(TxtID.Text) Then
            DriverID = CInt(TxtID.Text)
            ' Dates go as yyyyMMdd through DateText, and places as ID text through ItemID, which
            ' is "" when none is chosen. A False result stops here, so the list is not refreshed
            ' and no success message is shown.
            If Not DClass.SetDriver(CStr(DriverID), TxtMotorista.Text, TxtEndereco.Text, TxtBairro.Text, TxtCEP.Text, TxtFone.Text, TxtEMail.Text,
                                    TxtIdent1.Text, TxtIdent2.Text, TxtIdent3.Text, TxtCNH1.Text, TxtCNH2.Text, TxtCategoria.Text,
                                    DateText(DateValidade), DateText(DateNascimento), TxtAnot.Text, TxtIButton.Text, StatusID,
                                    ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem)) Then Exit Sub
        Else
            Dim ret As DataClass.NewItemStruct = DClass.NewDriver(TxtMotorista.Text, TxtEndereco.Text, TxtBairro.Text, TxtCEP.Text, TxtFone.Text, TxtEMail.Text,
                                                                  TxtIdent1.Text, TxtIdent2.Text, TxtIdent3.Text, TxtCNH1.Text, TxtCNH2.Text, TxtCategoria.Text,
                                                                  DateText(DateValidade), DateText(DateNascimento), TxtAnot.Text, TxtIButton.Text, StatusID,
                                                                  ItemID(CboPais.SelectedItem), ItemID(CboEstado.SelectedItem), ItemID(CboCidade.SelectedItem))
            ' A non-zero ErrID stops the save the same way. Otherwise NewID is the key that the
            ' refresh below focuses.
            If ret.ErrID <> 0 Then Exit Sub
            DriverID = ret.NewID
        End If

        ' FillDrivers keeps the current search, so a saved driver the search hides is not focused
        ' there. Example: with "Ana" searched, saving "Bruno" finds no row; GetData then clears
        ' the search, lists everyone and focuses Bruno.
        FillDrivers(DriverID)
        GetData(DriverID)
        MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    Private Sub Excluir()
        ' Only a driver loaded from the list (numeric TxtID) can be deleted; a new, unsaved one
        ' cannot.
        If Not IsNumeric(TxtID.Text) Then
            MessageBox.Show(Me, "Selecione um motorista na lista.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            Exit Sub
        End If
        If MessageBox.Show(Me, "Confirma a exclusão do motorista?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
            Exit Sub
        End If
        ' After a successful delete the register is emptied and the list reloaded, so the deleted
        ' row disappears. A False result leaves both untouched.
        If DClass.DelDriver(CInt(TxtID.Text)) Then
            LimpaCampos()
            FillDrivers()
            MessageBox.Show(Me, "Motorista excluído com sucesso.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        ' Emptying the search makes FillDrivers call GetDrivers. GetData also calls this handler
        ' directly to undo a search that hides a driver.
        TxtBusca.Text = ""
        FillDrivers()
    End Sub

    Private Sub BtnBuscar_Click(sender As Object, e As EventArgs) Handles BtnBuscar.Click
        FillDrivers()
    End Sub

    Private Sub ViewDrivers_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewDrivers.FocusedRowChanged
        Try
            ' A handle with no data row gives Nothing, and the register is left as it is.
            Dim drv As DSHelios.DriverRow = CType(ViewDrivers.GetDataRow(e.FocusedRowHandle), DSHelios.DriverRow)
            If drv IsNot Nothing Then FillDriver(drv)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub ViewDrivers_DoubleClick(sender As Object, e As EventArgs) Handles ViewDrivers.DoubleClick
        ' Only switches tabs when a driver is loaded, so double-clicking an empty list keeps the
        ' Lista tab.
        If IsNumeric(TxtID.Text) Then XtraTabControl1.SelectedTabPage = TabRegistro
    End Sub

    Private Sub CboPais_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboPais.SelectedIndexChanged
        ' Both child combos are emptied first, so no state or city of the previous country can
        ' stay selectable. With no country selected they remain empty.
        CboEstado.Items.Clear()
        CboCidade.Items.Clear()
        If TypeOf CboPais.SelectedItem Is PaisClass Then
            CboEstado.Items.AddRange(New EstadoClass().Lista(DirectCast(CboPais.SelectedItem, PaisClass).PAI_ID).ToArray())
        End If
    End Sub

    Private Sub CboEstado_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboEstado.SelectedIndexChanged
        ' Cities depend only on the selected state. Clearing them first keeps a city of another
        ' state from being saved.
        CboCidade.Items.Clear()
        If TypeOf CboEstado.SelectedItem Is EstadoClass Then
            CboCidade.Items.AddRange(New MunicipioClass().Lista(DirectCast(CboEstado.SelectedItem, EstadoClass).UFB_ID).ToArray())
        End If
    End Sub

    ''' <summary>
    ''' Lists the drivers whose name holds the search text (all of them when it is empty) and
    ''' focuses the driver FocusID, or the first one.
    ''' </summary>
    Private Sub FillDrivers(Optional ByVal FocusID As Integer = 0)
        Try
            Cursor.Current = Cursors.WaitCursor
            ' The trimmed text is written back, so a search of only spaces lists every driver.
            TxtBusca.Text = TxtBusca.Text.Trim
            If TxtBusca.TextLength = 0 Then
                GridDrivers.DataSource = DClass.GetDrivers()
            Else
                GridDrivers.DataSource = DClass.GetDriversByName(TxtBusca.Text)
            End If
            ' With the default FocusID of 0 the grid keeps whatever row it focuses itself after
            ' rebinding.
            If FocusID > 0 Then
                Dim rh As Integer = ViewDrivers.LocateByValue("DriverID", FocusID)
                ' A driver missing from the result, for example one hidden by the search, leaves
                ' the focus where the grid put it.
                If rh >= 0 Then ViewDrivers.FocusedRowHandle = rh
            End If
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillDriver(ByVal drv As DSHelios.DriverRow)
        ' Clearing first is what empties fields whose columns are null. For example, a driver with
        ' no Expires date leaves DateValidade blank instead of keeping the previous driver's date.
        LimpaCampos()
        TxtID.Text = CStr(drv.DriverID)
        TxtMotorista.Text = Campo(drv, "Driver")
        TxtEndereco.Text = Campo(drv, "Address")
        TxtBairro.Text = Campo(drv, "[Region]")
        TxtCEP.Text = Campo(drv, "ZIP")
        TxtFone.Text = Campo(drv, "Phone")
        TxtEMail.Text = Campo(drv, "EMail")
        TxtIdent1.Text = Campo(drv, "Identification1")
        TxtIdent2.Text = Campo(drv, "Identification2")
        TxtIdent3.Text = Campo(drv, "Identification3")
        TxtCNH1.Text = Campo(drv, "DriverLicense1")
        TxtCNH2.Text = Campo(drv, "DriverLicense2")
        TxtCategoria.Text = Campo(drv, "Category")
        TxtIButton.Text = Campo(drv, "IButton")
        TxtAnot.Text = Campo(drv, "Note")
        If Not drv.IsExpiresNull Then DateValidade.EditValue = drv.Expires
        If Not drv.IsBirthDateNull Then DateNascimento.EditValue = drv.BirthDate
        CboSituacao.SelectedValue = drv.StatusID
        ' Each selection fills the next combo through its SelectedIndexChanged.
        If Not drv.IsCountryIDNull Then SelectID(CboPais, drv.CountryID)
        ' The state can only be found after the country's selection has filled CboEstado. With a
        ' null country the combo is empty and SelectID finds nothing.
        If Not drv.IsStateIDNull Then SelectID(CboEstado, drv.StateID)
        If Not drv.IsCityIDNull Then SelectID(CboCidade, drv.CityID)
    End Sub

    Private Sub LimpaCampos()
        Try
            ' Emptying TxtID is what makes the next Gravar create a driver instead of updating
            ' one.
            For Each t As TextBox In New TextBox() {TxtID, TxtMotorista, TxtEndereco, TxtBairro, TxtCEP, TxtFone, TxtEMail, TxtIdent1, TxtIdent2, TxtIdent3,
                                                    TxtCNH1, TxtCNH2, TxtCategoria, TxtIButton, TxtAnot}
                t.Text = ""
            Next
            DateValidade.EditValue = Nothing
            DateNascimento.EditValue = Nothing
            ' The status falls back to its first entry. The guard skips this while the bound list
            ' is still empty.
            If CboSituacao.Items.Count > 0 Then CboSituacao.SelectedIndex = 0
            ' Setting -1 when no country was selected raises no SelectedIndexChanged, so the child
            ' combos are cleared explicitly below.
            CboPais.SelectedIndex = -1
            CboEstado.Items.Clear()
            CboCidade.Items.Clear()
            TxtMotorista.Focus()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' A column of the row as text: "" when the column is null.
    ''' </summary>
    Private Function Campo(ByVal rw As DataRow, ByVal col As String) As String
        If rw.IsNull(col) Then Return ""
        Return CStr(rw(col))
    End Function

    ''' <summary>
    ''' A date editor's date as the service takes it (yyyyMMdd), or "" when it is empty.
    ''' </summary>
    Private Function DateText(ByVal de As DevExpress.XtraEditors.DateEdit) As String
        If de.EditValue Is Nothing OrElse IsDBNull(de.EditValue) Then Return ""
        ' Example: an editor holding 5 March 1980 gives "19800305"; both Nothing and DBNull count
        ' as empty.
        Return de.DateTime.ToString("yyyyMMdd")
    End Function

    ''' <summary>
    ''' The ID of a location combo item as the data layer takes it: "" for the empty first entry.
    ''' </summary>
    Private Function ItemID(ByVal item As Object) As String
        ' Example: a PaisClass with PAI_ID 55 gives "55". Nothing, or any other kind of item,
        ' gives "".
        If TypeOf item Is PaisClass Then Return CStr(DirectCast(item, PaisClass).PAI_ID)
        If TypeOf item Is EstadoClass Then Return CStr(DirectCast(item, EstadoClass).UFB_ID)
        If TypeOf item Is MunicipioClass Then Return CStr(DirectCast(item, MunicipioClass).MUN_ID)
        Return ""
    End Function

    Private Sub SelectID(ByVal cbo As ComboBox, ByVal ID As Integer)
        ' IDs are compared as text through ItemID, and the first match wins. No match leaves the
        ' current selection as it is, which after a clearing means nothing selected.
        For i As Integer = 0 To cbo.Items.Count - 1
            If ItemID(cbo.Items(i)) = CStr(ID) Then
                cbo.SelectedIndex = i
                Exit Sub
            End If
        Next
    End Sub

End Class
