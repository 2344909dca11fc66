''' <summary>
''' Maintains vehicle brands on the first tab page and their models on the second, reading and
''' writing rows through DClass and listing them in two ListViews whose column 0 holds the ID and
''' column 1 the name. Load opens the page stored in MyTab and fills the brand list, and the
''' toolbar's Novo, Gravar and Excluir buttons act on brands or models according to the current
''' page. On the models page, the brand combo is rebuilt from the brand ListView each time it drops
''' down, and choosing a brand loads that brand's models. The hidden ID boxes decide insert versus
''' update: a non-numeric brand ID or an empty model ID saves a new row. Every successful save or
''' delete raises BrandChanged or ModelChanged.
''' </summary>
Public Class FrmVeiculosModelo

    ''' <summary>
    ''' Page index applied on load and kept equal to the selected page by TabControl_Click. Novo
    ''' branches on it. Because it is public, a caller can set it to 1 before the form loads so the
    ''' form opens on the models page.
    ''' </summary>
    Public MyTab As Integer = 0

    ''' <summary>
    ''' Brand table from the last ListaMarcas call.
    ''' </summary>
    Dim dtb As DSHelios.VehicleBrandDataTable
    ''' <summary>
    ''' Model table for the brand last chosen in CboMarcas.
    ''' </summary>
    Dim dtm As DSHelios.VehicleModelDataTable

#Region "Eventos"
    Public Event ShowWindowPanel(ByVal value As String)
    Public Event BrandChanged()
    Public Event ModelChanged()
#End Region

#Region "Funções de inicialização"
    Private Sub FrmVeiculosModelo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Try
            ' Exceptions during load are swallowed without a message, unlike the other handlers,
            ' which report them when bShowError is set.
            TabControl.SelectedTabPageIndex = MyTab
            ListaMarcas()
        Catch ex As Exception

        End Try
    End Sub
#End Region

#Region "Marcas e Modelos"
    Private Sub BtnListaMarcas_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnListaMarcas.Click
        'Updates
        ListaMarcas()
        ' Reloading brands makes the combo's brand list and the shown models stale, so both are
        ' cleared. The combo is rebuilt on its next drop-down.
        LimpaModelo(True, True)
    End Sub

    Private Sub ToolBar_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar.ButtonClick
        Try
            ' Dispatch is by each button's Tag. Each action disables its own button and shows the
            ' wait cursor while it runs, then restores both afterwards.
            Select Case e.Button.Tag
                Case "Sair"
                    Me.Close()
                Case "Novo"
                    tbbNovo.Enabled = False
                    Cursor.Current = Cursors.WaitCursor

                    ' Novo follows MyTab, which follows the selected page.
                    Select Case MyTab
                        Case 0
                            LimpaMarca()
                            TxtMarca.Focus()
                        Case 1
                            LimpaModelo(False, False)
                            TxtModelo.Focus()
                    End Select

                    tbbNovo.Enabled = True
                    Cursor.Current = Cursors.Default

                Case "Gravar"
                    tbbGravar.Enabled = False
                    Cursor.Current = Cursors.WaitCursor

                    ' Gravar and Excluir read the live page index rather than MyTab. The two agree
                    ' after any page change because TabControl_Click copies the index into MyTab.
                    Select Case TabControl.SelectedTabPageIndex
                        Case 0
                            SalvaMarca()
                        Case 1
                            SalvaModelo()
                    End Select

                    tbbGravar.Enabled = True
                    Cursor.Current = Cursors.Default

                Case "Excluir"
                    tbbExcluir.Enabled = False
                    Cursor.Current = Cursors.WaitCursor

                    Select Case TabControl.SelectedTabPageIndex
                        Case 0
                            ExcluirMarca()
                        Case 1
                            ExcluirModelo()
                    End Select

                    tbbExcluir.Enabled = True
                    Cursor.Current = Cursors.Default
            End Select
        Catch ex As Exception
            ' Any failure in an action lands here. The message box only appears when bShowError is
            ' set.
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Handles both Click and SelectedPageChanged, so MyTab also follows page changes that are not
    ''' made by a mouse click on the tab.
    ''' </summary>
    Private Sub TabControl_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TabControl.Click, TabControl.SelectedPageChanged
        MyTab = TabControl.SelectedTabPageIndex
    End Sub

    ''' <summary>
    ''' ct sorts LVMarcas and cu sorts LVModelos. Each is created on the first header click and then
    ''' kept, so its state carries over from one click to the next.
    ''' </summary>
    Private ct, cu As ListViewItemSorterClass


    Private Sub LVMarcas_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVMarcas.ColumnClick
        Dim lvx As ListView

        Try
            lvx = sender
            ' On the first click a new sorter is made and any existing sorter is detached. The
            ' assignment below then attaches it, and in WinForms setting ListViewItemSorter sorts
            ' the list.
            If ct Is Nothing Then
                ct = New ListViewItemSorterClass()
                lvx.ListViewItemSorter = Nothing
            End If
            ' The column, its detected type and the comparison settings are refreshed on every
            ' click. This lets clicking a different column re-sort by that column with the same
            ' sorter object.
            ct.CultureInfoName = SClass.CultureUI.ToString
            ct.Column = e.Column
            ct.ColumnType = ct.DetectColumnType(lvx, e.Column)
            ct.CompareMethod = CompareMethod.Binary
            ct.CompareFromLeftToDiff = False
            ct.InvertSortOrder()
            ' On later clicks the sorter is already attached, so Sort must be called explicitly to
            ' apply the new column and order.
            If lvx.ListViewItemSorter Is Nothing Then
                lvx.ListViewItemSorter = ct
            Else
                lvx.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Same sorting logic as the brand list, using cu for the model list.
    ''' </summary>
    Private Sub LVModelos_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVModelos.ColumnClick
        Dim lvx As ListView

        Try
            lvx = sender
            If cu Is Nothing Then
                cu = New ListViewItemSorterClass()
                lvx.ListViewItemSorter = Nothing
            End If
            cu.CultureInfoName = SClass.CultureUI.ToString
            cu.Column = e.Column
            cu.ColumnType = cu.DetectColumnType(lvx, e.Column)
            cu.CompareMethod = CompareMethod.Binary
            cu.CompareFromLeftToDiff = False
            cu.InvertSortOrder()
            If lvx.ListViewItemSorter Is Nothing Then
                lvx.ListViewItemSorter = cu
            Else
                lvx.Sort()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds LVMarcas from DClass. MostraMarca, SalvaMarca and ListaMarcasEmModelos all rely on
    ''' SubItems(0) holding the ID and SubItems(1) holding the name.
    ''' </summary>
    Public Sub ListaMarcas()
        Dim lvi As ListViewItem
        Try
            Cursor.Current = Cursors.WaitCursor
            LVMarcas.Items.Clear()
            dtb = DClass.GetVehiclesBrands
            For Each rw As DSHelios.VehicleBrandRow In dtb
                lvi = New ListViewItem()
                '// Data
                lvi.Text = CType(rw.BrandID, String)
                lvi.SubItems.Add(rw.Brand)
                LVMarcas.Items.Add(lvi)
            Next
            ' The reload drops any selection, so the edit boxes are cleared to match.
            LimpaMarca()
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public Sub LimpaMarca()
        ' Clearing the ID puts the brand page into insert mode for the next SalvaMarca.
        TxtMarcaID.Clear()
        TxtMarca.Clear()
        TxtMarca.Focus()
    End Sub

    Public Sub SalvaMarca()
        Try
            'Vars
            Dim res As DataClass.NewItemStruct
            Dim MyID As Integer = 0
            Dim MyStr As String = ""

            ' The trimmed text is written back, so the saved and listed names match.
            ' Whitespace-only input counts as empty.
            TxtMarca.Text = TxtMarca.Text.Trim()
            If TxtMarca.Text.Length = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmvcl_marca_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' An empty or non-numeric ID inserts a new brand. A numeric ID updates that brand; for
            ' example, ID "7" with name "X" calls SetVehicleBrand(7, "X").
            If Not IsNumeric(TxtMarcaID.Text) Then
                MyStr = TxtMarca.Text
                res = DClass.NewVehicleBrand(MyStr)
                ' ErrID 0 means the insert succeeded. On any other value nothing is shown and the
                ' text boxes keep their input.
                If res.ErrID = 0 Then
                    '// Novo
                    MyID = res.NewID
                    '// Atualiza
                    TxtMarcaID.Text = CType(MyID, String)
                    '// Lista
                    Dim lvi As ListViewItem = New ListViewItem()
                    '// Data
                    lvi.Text = MyID
                    lvi.SubItems.Add(MyStr)
                    LVMarcas.Items.Add(lvi)
                    ' Selecting the new row raises SelectedIndexChanged, so MostraMarca refills
                    ' the boxes from this row. The model page is then cleared because its brand
                    ' combo is now stale.
                    lvi.Selected = True
                    LimpaModelo(True, True)

                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    '// EVENTO
                    RaiseEvent BrandChanged()
                End If
            Else
                '// Edit
                MyID = CType(TxtMarcaID.Text, Integer)
                MyStr = TxtMarca.Text
                ' Only the selected row is renamed in place. This relies on that row being the
                ' source of TxtMarcaID, which MostraMarca ensures.
                If DClass.SetVehicleBrand(MyID, MyStr) = True Then
                    LVMarcas.SelectedItems(0).SubItems(1).Text = MyStr
                    LimpaModelo(True, True)
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    '// EVENTO
                    RaiseEvent BrandChanged()
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub LVMarcas_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVMarcas.SelectedIndexChanged
        MostraMarca()
    End Sub

    ''' <summary>
    ''' Copies the selected brand row into the edit boxes. With no selection both boxes are emptied,
    ''' so the next save inserts a new brand.
    ''' </summary>
    Private Sub MostraMarca()
        Try

            If LVMarcas.SelectedItems.Count > 0 Then
                TxtMarcaID.Text = LVMarcas.SelectedItems(0).SubItems(0).Text
                TxtMarca.Text = LVMarcas.SelectedItems(0).SubItems(1).Text
                TxtMarca.Focus()
            Else
                TxtMarcaID.Text = ""
                TxtMarca.Text = ""
                TxtMarca.Focus()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private Function ExcluirMarca() As Boolean
        Try
            ' The confirmation comes before the ID check, so the user is asked even when no brand
            ' is selected.
            If MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_excluir_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.Yes Then
                If Not IsNumeric(TxtMarcaID.Text) Then
                    MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_selecionar, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Return False
                End If
                Dim myid As Integer
                myid = CType(TxtMarcaID.Text, Integer)
                ' After the delete succeeds, the row is removed from the list and both pages are
                ' cleared. This keeps models of the deleted brand from staying on screen.
                If DClass.DelVehicleBrand(myid) = True Then
                    MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_Excluir_rv1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    LVMarcas.SelectedItems(0).Remove()
                    LimpaMarca()
                    LimpaModelo(True, True)

                    '// EVENTO
                    RaiseEvent BrandChanged()

                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Function

    Private Sub CboMarcas_DropDown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CboMarcas.DropDown
        ListaMarcasEmModelos()
    End Sub

    ''' <summary>
    ''' Builds the combo's items from the rows currently in LVMarcas, not from the database, so the
    ''' combo follows the list's current order. If any ID text is not an integer, the exception is
    ''' ignored and the combo keeps its previous source.
    ''' </summary>
    Private Sub ListaMarcasEmModelos()
        Try
            Dim MyList As ArrayList = New ArrayList()
            For i As Integer = 0 To LVMarcas.Items.Count - 1
                MyList.Add(New BasicClass(CType(LVMarcas.Items.Item(i).SubItems(0).Text, Integer), LVMarcas.Items.Item(i).SubItems(1).Text))
            Next
            CboMarcas.DataSource = MyList
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' In WinForms this event fires only on a user choice, so assigning DataSource in
    ''' ListaMarcasEmModelos does not trigger a model reload.
    ''' </summary>
    Private Sub CboMarcas_SelectionChangeCommitted(ByVal sender As Object, ByVal e As System.EventArgs) Handles CboMarcas.SelectionChangeCommitted
        Dim MyID As Integer
        Dim lvi As ListViewItem
        Try
            ' Clears the model list and boxes but keeps the combo, then loads only the chosen
            ' brand's models.
            LimpaModelo(False, True)
            If CboMarcas.SelectedIndex >= 0 Then
                MyID = 0
                MyID = CType(CboMarcas.SelectedItem, BasicClass).ID
                dtm = DClass.GetVehiclesModels(MyID)
                For Each rw As DSHelios.VehicleModelRow In dtm
                    lvi = New ListViewItem()
                    '// Data
                    lvi.Text = CType(rw.ModelID, String)
                    lvi.SubItems.Add(rw.Model)
                    LVModelos.Items.Add(lvi)
                Next
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    ''' <summary>
    ''' With both flags at their default of False, only the model edit boxes are cleared.
    ''' </summary>
    Public Sub LimpaModelo(Optional ByVal cbo As Boolean = False, Optional ByVal lst As Boolean = False)
        '//Modelos
        If cbo = True Then
            ' The data source is released before Items.Clear, because WinForms rejects Items.Clear
            ' on a data-bound combo.
            CboMarcas.DataSource = Nothing
            CboMarcas.Items.Clear()
        End If
        If lst = True Then LVModelos.Items.Clear()
        TxtModeloID.Text = ""
        TxtModelo.Text = ""

    End Sub

    Private Sub LVModelos_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LVModelos.SelectedIndexChanged
        MostraModelo()
    End Sub

    ''' <summary>
    ''' Mirrors MostraMarca for models. With no selection it clears only the boxes, keeping the list
    ''' and combo.
    ''' </summary>
    Private Sub MostraModelo()
        Try
            If LVModelos.SelectedItems.Count > 0 Then
                TxtModeloID.Text = LVModelos.SelectedItems(0).SubItems(0).Text
                TxtModelo.Text = LVModelos.SelectedItems(0).SubItems(1).Text

            Else
                LimpaModelo(False, False)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Public Sub SalvaModelo()
        Try
            'Vars
            Dim res As DataClass.NewItemStruct
            Dim MyBrandID As Integer = 0
            Dim MyID As Integer = 0
            Dim MyStr As String = ""

            TxtModelo.Text = TxtModelo.Text.Trim()

            If TxtModelo.Text.Length = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmvcl_modelo_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            ' Unlike SalvaMarca, insert mode is chosen only by an empty ID box. Any other text
            ' takes the update path and is converted to an Integer.
            If TxtModeloID.Text = "" Then
                ' The new model is attached to the brand currently chosen in CboMarcas.
                MyBrandID = CType(CboMarcas.SelectedItem, BasicClass).ID

                MyStr = TxtModelo.Text
                res = DClass.NewVehicleModel(MyBrandID, MyStr)
                If res.ErrID = 0 Then
                    '// Novo
                    MyID = res.NewID
                    '// Atualiza
                    TxtModeloID.Text = CType(MyID, String)
                    '// Lista
                    Dim lvi As ListViewItem = New ListViewItem()
                    '// Data
                    lvi.Text = MyID
                    lvi.SubItems.Add(MyStr)
                    LVModelos.Items.Add(lvi)
                    ' Selecting the new row makes MostraModelo show it, so the ID box now holds
                    ' the new ID and a second save updates instead of inserting.
                    lvi.Selected = True
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    '// EVENTO
                    RaiseEvent ModelChanged()
                End If
            Else
                MyBrandID = CType(CboMarcas.SelectedItem, BasicClass).ID

                '// Edit
                MyID = CType(TxtModeloID.Text, Integer)
                MyStr = TxtModelo.Text
                ' The update passes the combo's brand together with the model ID. The selected row
                ' is then rewritten with the same ID and the new name.
                If DClass.SetVehicleModel(MyBrandID, MyID, MyStr) = True Then
                    LVModelos.SelectedItems(0).SubItems(0).Text = CType(MyID, String)
                    LVModelos.SelectedItems(0).SubItems(1).Text = MyStr

                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)

                    '// EVENTO
                    RaiseEvent ModelChanged()
                End If
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub ExcluirModelo()
        Try
            ' Answering No ends the delete before any ID check.
            If MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_excluir_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then Exit Sub
            If Not IsNumeric(TxtModeloID.Text) Then
                MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_selecionar, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            Dim myidmarca As Integer = 0
            Dim myidmodelo As Integer = 0
            myidmarca = CType(CboMarcas.SelectedItem, BasicClass).ID
            myidmodelo = CType(TxtModeloID.Text, Integer)
            ' The delete identifies the model by both the combo's brand ID and the model ID.
            If DClass.DelVehicleModel(myidmarca, myidmodelo) = True Then
                LVModelos.SelectedItems(0).Remove()
                ' The defaults clear only the model boxes, so the combo and the remaining models
                ' stay on screen.
                LimpaModelo()
                MessageBox.Show(Me, My.Resources.Resource.FrmCadMensagens_Excluir_rv1, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)

                '// EVENTO
                RaiseEvent ModelChanged()
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub
#End Region

#Region "Progress window"
    ''' <summary>
    ''' Created on first use and then reused. HideProgressWindow hides it without releasing it.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Calls from other threads are marshalled to the UI thread through Invoke, which
            ' re-enters this method there.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If IsNothing(fStatusWnd) = True Then
                    fStatusWnd = New FrmStatusWnd
                    ' The status form is hosted as a borderless child control of this form instead
                    ' of as a separate window. BringToFront keeps it above the other controls.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    ''' <summary>
    ''' Follows the same UI-thread rule as ShowProgressWindow. Before the first ShowProgressWindow
    ''' call it does nothing.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If IsNothing(fStatusWnd) = False Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
        End Try
    End Sub
    Private Sub Cancelled()
    End Sub
#End Region

End Class
