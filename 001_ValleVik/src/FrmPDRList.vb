' Lists PDR references for the user to pick from, filtered by a reference type chosen in lstTipo
' and by the AreaTipo area filter, and passes the choice to the owning code through events.
' Loading binds the type list, and each type selection rebuilds lvPDR from
' DClass.GetReferencesByType. The select button raises NewPDR with the chosen id and description,
' and closing raises ClosePDR before the form disposes itself. Column headers sort lvPDR through
' one ListViewItemSorterClass kept across clicks, and two thread-marshalled helpers show or hide
' an embedded status window.
Imports ValleVik.ModMain

Public Class FrmPDRList
    ''' <summary>
    ''' npdr is the numeric id parsed back from the first column and pdr is the description from the
    ''' second column.
    ''' </summary>
    Public Event NewPDR(ByVal npdr As Integer, ByVal pdr As String)
    Public Event ClosePDR()

    ''' <summary>
    ''' Must be set before a type is selected, since FillLista reads it on every rebuild; "*" shows
    ''' every reference, "C" or "P" keep only rows whose AreaType matches, and any other value
    ''' leaves lvPDR empty.
    ''' </summary>
    Public AreaTipo As String = "*" ' Pode ser "P" (Parceria) ou Concessionária ("C")

    Dim fPDR As FrmPDR
    Dim Tip As ReferenciaTipoClass

    Private Sub frmPDRList_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            Cursor.Current = Cursors.WaitCursor
            lstTipo.Items.Clear()
            ' Preenchimento da lista dos tipos de descrição de PDR
            Tip = New ReferenciaTipoClass
            ' Binding the list lets its SelectedIndexChanged handler fill lvPDR for whichever type
            ' becomes selected.
            lstTipo.DataSource = Tip.Lista(True)

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub lstTipo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTipo.SelectedIndexChanged
        Try
            ' The cast requires the bound items to be ReferenciaTipoClass objects; their RFT_ID
            ' chooses which references are loaded.
            FillLista(CType(lstTipo.SelectedItem, ReferenciaTipoClass).RFT_ID)
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub FillLista(ByVal TypeID As Integer)
        Dim iList As ListViewItem

        Try
            Cursor.Current = Cursors.WaitCursor

            ' Cleared first so that changing type replaces the rows instead of appending; an
            ' exception partway leaves only the rows added so far.
            lvPDR.Items.Clear()

            ' Tabela de referencias do PDR
            Dim _Ref = DClass.GetReferencesByType(TypeID)
            For Each RefRow In _Ref
                iList = Nothing
                Select Case AreaTipo
                    Case "*"
                        iList = New ListViewItem
                        ' The id is padded to at least three digits, so 7 becomes "007" while 1234
                        ' stays "1234".
                        iList.Text = Format(RefRow.ReferenceID.ToString("##000"), "")
                        iList.SubItems.Add(RefRow.Reference)
                    Case "C"
                        If RefRow.AreaType = "C" Then
                            iList = New ListViewItem
                            iList.Text = Format(RefRow.ReferenceID.ToString("##000"), "")
                            iList.SubItems.Add(RefRow.Reference)
                        End If
                    Case "P"
                        If RefRow.AreaType = "P" Then
                            iList = New ListViewItem
                            iList.Text = Format(RefRow.ReferenceID.ToString("##000"), "")
                            iList.SubItems.Add(RefRow.Reference)
                        End If
                End Select
                ' iList is reset to Nothing at the top of each pass, so rows rejected by the
                ' AreaTipo filter are skipped here.
                If iList IsNot Nothing Then lvPDR.Items.Add(iList)
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub BtnSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSelecionar.Click
        Try
            If lvPDR.SelectedItems.Count > 0 Then
                ' Only the first selected row is sent; CInt turns "007" back into 7, and
                ' SubItems(1) is the description added in FillLista. The form stays open, so
                ' several picks can be raised in turn.
                RaiseEvent NewPDR(CInt(lvPDR.SelectedItems(0).Text), lvPDR.SelectedItems(0).SubItems(1).Text)
            Else
                MessageBox.Show(Me, My.Resources.Resource.frmPDIList_selectitem, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub BtnFechar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnFechar.Click
        Try
            Me.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub frmPDRList_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        Try
            ' ClosePDR is raised before Dispose so listeners can drop their reference while the
            ' form is still usable.
            RaiseEvent ClosePDR()
            Me.Dispose()

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.Message, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Kept in a field so the sorter and its current sort order survive between column clicks.
    ''' </summary>
    Private cx As ListViewItemSorterClass
    Private Sub lvPDI_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvPDR.ColumnClick
        ' -----------------------------------------------------------
        ' Procedure to sort ListView Items by a specified Column.
        ' -----------------------------------------------------------
        Try
            ' On the first click the sorter is left as Nothing, so the check further down assigns
            ' cx, and that assignment performs the sort; later clicks find it set and call Sort
            ' instead.
            If cx Is Nothing Then
                ' Create a new instance of the ListViewItemComparer.
                cx = New ListViewItemSorterClass()
                ' Set the ListViewItemSorter property.
                sender.ListViewItemSorter = Nothing
            End If

            ' Set the CultureInfoName property to the CultureInfo of the thread.
            ' In this example, the CultureInfo of the thread is passed to the
            ' ListViewItemComparer CultureInfoName property by using the
            ' Name property of the CultureInfo.
            cx.CultureInfoName = SClass.CultureUI.ToString

            ' Set the SubItemIndex property to the column clicked.
            cx.Column = e.Column

            ' Detect and set the ListViewItemComparer ItemType property.
            cx.ColumnType = cx.DetectColumnType(CType(sender, ListView), e.Column)

            ' Binary compares text by character codes, so the comparison is case-sensitive.
            cx.CompareMethod = CompareMethod.Binary

            cx.CompareFromLeftToDiff = False

            ' Set the sort order to Ascending or Descending.
            cx.InvertSortOrder()

            ' sender is typed Object, so these ListView members are resolved late-bound at run
            ' time.
            If sender.ListViewItemSorter Is Nothing Then
                ' Assign the ListViewItemComparer to the ListView.
                sender.ListViewItemSorter = cx
            Else
                ' Sort the ListView using cx.Compare().
                sender.Sort()
            End If

        Catch ex As Exception
            ' Unlike the other handlers this shows the full exception text, including the stack
            ' trace.
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

    Private delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private fStatusWnd As FrmStatusWnd
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' When called from a worker thread, Invoke reruns this method on the UI thread and
            ' waits for it to finish.
            If Me.InvokeRequired Then
                Dim MI As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(MI, New Object() {Caption, Description})
            Else
                ' Created once and hosted as a borderless child control on top of this form; the
                ' Cancelled handler is attached only here, so it is subscribed a single time.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            ' This message is shown whatever bShowError holds.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private delegate Sub HideProgressWindowDelegate()
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim MI As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(MI)
            Else
                ' The window is only hidden, not released, so the next ShowProgressWindow reuses
                ' it; if it was never shown nothing happens.
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()

    End Sub

End Class
