''' <summary>
''' Maintains a list of reference types, each an ID, a type text and an icon index, stored through
''' DClass and shown in lvLista. On load the list is filled from DClass.GetReferencesTypes.
''' Selecting a row copies it into txtID, txtTipo and CboIcon. Save and Delete first call DClass,
''' and only when that succeeds do they patch the ListView through TypeInsert, TypeUpdate or
''' TypeDelete and raise the matching event. Every row keeps the type in subitem 1, the ID text in
''' subitem 2 and the icon in ImageIndex, and every lookup depends on that layout. Sorting reuses
''' the single sorter held in cz.
''' </summary>
Public Class FrmPDRType
    Inherits DevExpress.XtraEditors.XtraForm

    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' Created on the first call to ListViewItemSort and reused afterwards, so its column and sort
    ''' direction carry over from one call to the next.
    ''' </summary>
    Private cz As ListViewItemSorterClass

    ''' <summary>
    ''' The ID is passed as text, in the same form that is stored in subitem 2 of the row.
    ''' </summary>
    Public Event TypeInserted(ByVal id As String, ByVal tipo As String, ByVal icone As Integer)
    Public Event TypeUpdated(ByVal id As String, ByVal tipo As String, ByVal icone As Integer)
    Public Event TypeDeleted(ByVal id As String)
    Public Event TypeClosed()

#Region "Inicialization"

    Public Sub New()
        InitializeComponent()
    End Sub

    Private Sub PDIType_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ShowAllItems()
    End Sub

    Private Sub frmPDIType_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        RaiseEvent TypeClosed()
    End Sub

#End Region

#Region "Action Methods"

    Private Sub btnNovo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNovo.Click
        ' Clearing txtID makes the next Save take the insert branch instead of updating the row
        ' that was shown.
        Limpa()
        txtTipo.Focus()
    End Sub

    Private Sub btnApagar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExcluir.Click
        ' Delete exits when the ID is not numeric, so it does nothing with no row loaded or right
        ' after BtnNovo.
        Delete(txtID.Text)
    End Sub

    Private Sub btnSalvar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSalvar.Click
        ' The trimmed text is what gets stored and listed. An entry of spaces becomes empty and
        ' Save rejects it.
        txtTipo.Text = txtTipo.Text.Trim()
        ' The combo's selected index is used directly as the icon number, the same value that list
        ' rows hold in ImageIndex.
        Save(txtID.Text, txtTipo.Text, CboIcon.SelectedIndex)
    End Sub

    Private Sub Limpa()
        txtID.Text = ""
        txtTipo.Text = ""
        txtTipo.ReadOnly = False
        ' Index 0 requires the combo to hold at least one icon.
        CboIcon.SelectedIndex = 0
    End Sub

    Private Sub Delete(ByVal ID As String)
        Try
            If Not (IsNumeric(ID)) Then Exit Sub
            Dim tmpID As Integer = Convert.ToInt32(ID)
            Dim cReturn As Boolean

            Cursor.Current = Cursors.WaitCursor
            ' The form is cleared, the row removed and TypeDeleted raised only when DClass reports
            ' True; a False result changes nothing and shows no message.
            cReturn = DClass.DelReferenceType(CInt(ID))
            If cReturn Then
                'apaga do info
                Limpa()
                TypeDelete(ID)
                'Gera evento
                RaiseEvent TypeDeleted(ID)
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If
        Catch ex As Exception
            ' Errors are shown only when ModMain.bShowError is set and are otherwise swallowed;
            ' Finally restores the cursor either way.
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "Delete", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Save(ByVal ID As String, ByVal Tipo As String, ByVal Index As Integer)
        Try
            Dim tmpID As Integer
            Dim cReturn As Boolean
            Dim cItemStruct As DataClass.NewItemStruct

            If Tipo.Trim = "" Then
                MessageBox.Show(Me, "Preencha o tipo de ponto de interesse antes de prosseguir!", "Erro ao gravar", MessageBoxButtons.OK)
                Exit Sub
            End If

            ' A numeric ID means an existing record: txtID "12" calls SetReferenceType(12, ...).
            ' An empty ID creates a new record through NewReferenceType.
            If IsNumeric(ID) Then
                tmpID = Convert.ToInt32(ID)
                Cursor.Current = Cursors.WaitCursor
                cReturn = DClass.SetReferenceType(CInt(ID), Tipo, Index)
                If cReturn Then
                    ' CStr(tmpID) normalises the ID, so "007" becomes "7", which matches the
                    ' CStr(TypeID) text that ShowAllItems writes into subitem 2.
                    TypeUpdate(CStr(tmpID), Tipo, Index)
                    RaiseEvent TypeUpdated(CStr(tmpID), Tipo, Index)
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            Else
                Cursor.Current = Cursors.WaitCursor
                cItemStruct = DClass.NewReferenceType(Tipo, Index)

                ' ErrID 0 marks success. Writing NewID back into txtID makes a second Save update
                ' this record instead of inserting another.
                If cItemStruct.ErrID = 0 Then
                    ID = CStr(cItemStruct.NewID)
                    txtID.Text = ID
                    TypeInsert(ID, Tipo, Index)
                    RaiseEvent TypeInserted(ID, Tipo, Index)
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "Save", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "Display"
    Private Sub lvLista_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lvLista.SelectedIndexChanged
        ShowSelectedItem()
    End Sub
    Private Sub ShowSelectedItem()
        Try

            ' Subitem 2 goes to txtID, subitem 1 to txtTipo and ImageIndex to the combo. Any
            ' exception here is ignored without a message.
            If lvLista.SelectedItems.Count > 0 Then
                Dim I As Integer = lvLista.SelectedItems.Item(0).Index
                Me.txtID.Text = lvLista.Items(I).SubItems(2).Text
                Me.txtTipo.Text = lvLista.Items(I).SubItems(1).Text
                Me.CboIcon.SelectedIndex = lvLista.Items(I).ImageIndex
            End If

        Catch ex As Exception
        End Try
    End Sub

    Private Sub ShowAllItems()
        Try
            Dim dtItens As DSHelios.ReferenceTypeDataTable
            Dim lvItem As ListViewItem
            Dim mDr As DSHelios.ReferenceTypeRow

            Cursor.Current = Cursors.WaitCursor

            ' The list is emptied first so that a refresh replaces the rows instead of duplicating
            ' them.
            lvLista.Items.Clear()

            dtItens = DClass.GetReferencesTypes
            For Each mDr In dtItens
                ' The item's own text (column 0) stays empty and only the icon shows there. The
                ' two SubItems.Add calls put the type at index 1 and the ID at index 2.
                lvItem = New ListViewItem()
                lvItem.ImageIndex = mDr.Icon
                lvItem.SubItems.Add(mDr.Type)
                lvItem.SubItems.Add(CStr(mDr.TypeID))
                lvLista.Items.Add(lvItem)
            Next

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "ShowAllItems", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

#End Region

#Region "List Methods"
    Private Sub TypeInsert(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Try
            Dim lvItem As ListViewItem

            lvItem = New ListViewItem()
            lvItem.ImageIndex = Icone
            lvItem.SubItems.Add(Tipo)
            lvItem.SubItems.Add(ID)
            lvLista.Items.Add(lvItem)

            ' Once a sort order is set, the list is re-sorted with it; otherwise it is sorted by type.
            If lvLista.ListViewItemSorter Is Nothing Then
                ListViewItemSort(lvLista, 1)
            Else
                ' Sort uses the column and direction already held by the assigned sorter and does
                ' not invert them.
                lvLista.Sort()
            End If

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "ShowAllItems", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TypeUpdate(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)
        Try
            Dim I As Integer

            ' Every row whose ID matches is updated. Subitem 2 is rewritten with the same value.
            For I = 0 To lvLista.Items.Count - 1
                If lvLista.Items(I).SubItems(2).Text = ID Then
                    lvLista.Items(I).ImageIndex = Icone
                    lvLista.Items(I).SubItems(1).Text = Tipo
                    lvLista.Items(I).SubItems(2).Text = ID
                End If
            Next

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TypeDelete(ByVal ID As String)
        Try
            Dim I As Integer

            ' Walking from the end means RemoveAt does not shift rows that are still to be
            ' checked, so every matching row is removed.
            For I = lvLista.Items.Count - 1 To 0 Step -1
                If lvLista.Items(I).SubItems(2).Text = ID Then
                    lvLista.Items.RemoveAt(I)
                End If
            Next

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRefresh.LinkClicked
        ' The list is rebuilt from DClass, which replaces any rows patched locally.
        ShowAllItems()
    End Sub
#End Region

#Region "ListView Sorter"
    Private Sub lvLista_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvLista.ColumnClick
        ' Each click goes through InvertSortOrder, so clicking the same column again reverses the
        ' order.
        ListViewItemSort(lvLista, e.Column)
    End Sub

    Private Sub ListViewItemSort(ByVal sender As ListView, ByVal column As Integer)

        Try


            ' On the first call the sorter is created and any sorter already on the ListView is
            ' detached, so the assignment further down is the one that starts sorting.
            If cz Is Nothing Then
                cz = New ListViewItemSorterClass()
                sender.ListViewItemSorter = Nothing
            End If

            cz.CultureInfoName = SClass.CultureUI.ToString()
            cz.Column = column
            ' The column type is detected again on every call, so a click on another column
            ' compares by that column's own type.
            cz.ColumnType = cz.DetectColumnType(sender, column)
            cz.CompareMethod = CompareMethod.Binary
            cz.CompareFromLeftToDiff = False
            cz.InvertSortOrder()

            'Esse código não é perfeito e agora funciona como deveria. Sempre passava uma vez sem ordnenar
            'e na segunda é que agia... Com essa linha, já funciona como esperado.
            If sender.ListViewItemSorter Is Nothing Then
                ' Assigning ListViewItemSorter makes the ListView sort at once. Later calls find
                ' the same instance already assigned and need an explicit Sort.
                sender.ListViewItemSorter = cz
            Else
                sender.Sort()
            End If

        Catch ex As Exception
            If ModMain.bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub
#End Region

#Region "Status Window"

    ''' <summary>
    ''' These delegates let the progress methods re-enter themselves on the form's UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' When called from another thread, the method invokes itself synchronously on the UI
            ' thread, and the Else branch then does the work.
            If Me.InvokeRequired Then
                Dim z As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(z, New Object() {Caption, Description})
            Else
                ' The status window is built once as a borderless child control of this form
                ' (TopLevel False). The Cancelled handler is attached only at creation, so it is
                ' not added twice.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd()
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim z As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(z)
            Else
                ' Nothing is hidden if the window was never created. It is only hidden here, not
                ' disposed, so the next ShowProgressWindow reuses it.
                If fStatusWnd Is Nothing = False Then fStatusWnd.HideWindow()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()
    End Sub

#End Region

End Class
