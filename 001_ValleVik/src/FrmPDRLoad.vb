''' <summary>
''' Shows the available reference types as checkable ListView rows and, on Apply, raises LoadPDRType
''' once per row with that row's ID and checked state. Rows are built from DClass.GetReferencesTypes
''' on load and on refresh, and a FrmPDRType window opened from the New link keeps the list in step
''' through its inserted, updated, deleted and closed events. Each row keeps the type text in
''' subitem 1 and the ID as text in subitem 2, and Apply, update and delete all locate rows by that
''' ID text. Column sorting reuses one lazily created sorter, cy, which insertion also relies on.
''' </summary>
Public Class FrmPDRLoad

    ''' <summary>
    ''' Its events are wired by AddHandler when the New link is clicked, not through Handles
    ''' clauses.
    ''' </summary>
    Private WithEvents fPDIType As FrmPDRType

    ''' <summary>
    ''' Raised for every row, checked or not, so subscribers get the full on/off state of all types.
    ''' </summary>
    Public Event LoadPDRType(ByVal refTipo As Integer, ByVal refState As Boolean)

    ''' <summary>
    ''' Created on first use by ShowProgressWindow and then kept and reused.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

#Region "Form"

    ''' <summary>
    ''' Any error escaping FillList is swallowed here without a message.
    ''' </summary>
    Private Sub frmPDILoad_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        Try

            FillList()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BtnSair_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSair.Click
        ' Hides rather than closes, so the instance and its checked rows survive until the form is
        ' shown again.
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Rebuilds the list from scratch: the item's own text stays empty and the two added subitems
    ''' become indexes 1 and 2, which the other handlers depend on.
    ''' </summary>
    Private Sub FillList()

        Try

            Windows.Forms.Cursor.Current = Cursors.WaitCursor

            lvLista.Items.Clear()

            Dim oDs As DSHelios.ReferenceTypeDataTable = DClass.GetReferencesTypes

            For Each oRow As DSHelios.ReferenceTypeRow In oDs

                Dim oListViewItem As New ListViewItem

                oListViewItem.ImageIndex = oRow.Icon

                oListViewItem.SubItems.Add(oRow.Type)
                ' The ID is stored as text; Apply turns it back with CInt, while update and delete
                ' compare it as a string.
                oListViewItem.SubItems.Add(CStr(oRow.TypeID))

                lvLista.Items.Add(oListViewItem)

            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "frmPlantas_Load", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Windows.Forms.Cursor.Current = Cursors.Default
        End Try

    End Sub

#End Region

#Region "Button/Link"

    ''' <summary>
    ''' Exit is disabled while events are raised; if a subscriber throws, the remaining rows are not
    ''' sent, and Finally re-enables Exit either way.
    ''' </summary>
    Private Sub BtnAplicar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAplicar.Click

        Try

            BtnSair.Enabled = False

            For index As Integer = 0 To lvLista.Items.Count - 1

                ' Fails on a row whose subitem 2 is not numeric, for example an ID string passed
                ' in by TypeInserted that CInt cannot convert.
                Dim refID As Integer = CInt(lvLista.Items(index).SubItems(2).Text)
                Dim refValue As Boolean = lvLista.Items(index).Checked
                RaiseEvent LoadPDRType(refID, refValue)

            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkAll_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            BtnSair.Enabled = True
        End Try

    End Sub

    Private Sub LinkNew_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNew.LinkClicked
        Try

            ' Detaches the previous type window's handlers before it is replaced, so only the
            ' newest window updates this list.
            If fPDIType IsNot Nothing Then TypeClosed()

            fPDIType = New FrmPDRType

            AddHandler fPDIType.TypeInserted, AddressOf TypeInserted
            AddHandler fPDIType.TypeUpdated, AddressOf TypeUpdated
            AddHandler fPDIType.TypeDeleted, AddressOf TypeDeleted
            AddHandler fPDIType.TypeClosed, AddressOf TypeClosed

            fPDIType.Show()

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNone_LinkNew", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub LinkRefresh_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkRefresh.LinkClicked
        FillList()
    End Sub

    Private Sub LinkAll_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAll.LinkClicked

        Try

            For index As Integer = 0 To lvLista.Items.Count - 1
                lvLista.Items(index).Checked = True
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkAll_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub LinkNone_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkNone.LinkClicked
        Try

            For index As Integer = 0 To lvLista.Items.Count - 1
                lvLista.Items(index).Checked = False
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "LinkNone_LinkClicked", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

#End Region

#Region "Type"

    ''' <summary>
    ''' Appends the new row, then re-sorts on the type column; with an existing sorter the column is
    ''' switched without calling InvertSortOrder, otherwise ListViewItemSort creates and attaches
    ''' one.
    ''' </summary>
    Private Sub TypeInserted(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)

        Try

            Dim oListViewItem As New ListViewItem

            oListViewItem.ImageIndex = Icone

            oListViewItem.SubItems.Add(Tipo)
            oListViewItem.SubItems.Add(ID)

            lvLista.Items.Add(oListViewItem)

            If cy Is Nothing Then
                ListViewItemSort(lvLista, 1)
            Else
                cy.Column = 1
                cy.ColumnType = cy.DetectColumnType(lvLista, 1)
                lvLista.Sort()
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "ShowAllItems", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Updates every row whose ID matches, not just the first; rewriting subitem 2 leaves the same
    ''' value.
    ''' </summary>
    Private Sub TypeUpdated(ByVal ID As String, ByVal Tipo As String, ByVal Icone As Integer)

        Try
            For index As Integer = 0 To lvLista.Items.Count - 1
                If lvLista.Items(index).SubItems(2).Text = ID Then
                    lvLista.Items(index).ImageIndex = Icone
                    lvLista.Items(index).SubItems(1).Text = Tipo
                    lvLista.Items(index).SubItems(2).Text = ID
                End If
            Next
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub TypeDeleted(ByVal ID As String)

        Try

            ' Walks backwards so RemoveAt does not shift rows not yet visited: with three rows,
            ' removing index 2 leaves indexes 0 and 1 unchanged.
            For index As Integer = lvLista.Items.Count - 1 To 0 Step -1
                If lvLista.Items(index).SubItems(2).Text = ID Then
                    lvLista.Items.RemoveAt(index)
                End If
            Next

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "TypeUpdated", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    ''' <summary>
    ''' Also removes its own subscription while running; errors, such as no window ever having been
    ''' opened, are ignored.
    ''' </summary>
    Private Sub TypeClosed()

        Try

            RemoveHandler fPDIType.TypeInserted, AddressOf TypeInserted
            RemoveHandler fPDIType.TypeUpdated, AddressOf TypeUpdated
            RemoveHandler fPDIType.TypeDeleted, AddressOf TypeDeleted
            RemoveHandler fPDIType.TypeClosed, AddressOf TypeClosed

        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "Sort list"

    ''' <summary>
    ''' Shared by column clicks and TypeInserted, so sort settings carry over between them.
    ''' </summary>
    Private cy As ListViewItemSorterClass 'required for sort list

    Private Sub lvLista_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles lvLista.ColumnClick
        ListViewItemSort(lvLista, e.Column)
    End Sub

    ''' <summary>
    ''' InvertSortOrder runs on every call, including the first one that creates the sorter.
    ''' </summary>
    Private Sub ListViewItemSort(ByVal sender As ListView, ByVal column As Integer)

        Try

            If cy Is Nothing Then
                cy = New ListViewItemSorterClass
                ' Clearing the list's sorter makes the check below attach the new sorter instead
                ' of calling Sort.
                sender.ListViewItemSorter = Nothing
            End If

            cy.CultureInfoName = SClass.CultureUI.ToString
            cy.Column = column
            cy.ColumnType = cy.DetectColumnType(sender, column)
            cy.CompareMethod = CompareMethod.Binary
            cy.CompareFromLeftToDiff = False
            cy.InvertSortOrder()

            ' Assigning ListViewItemSorter sorts the ListView, so Sort is called explicitly only
            ' once the sorter is already attached.
            If sender.ListViewItemSorter Is Nothing Then
                sender.ListViewItemSorter = cy
            Else
                sender.Sort()
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try

    End Sub

#End Region

#Region "Progress status window"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    ''' <summary>
    ''' When called off the UI thread, re-enters itself through Invoke with the same arguments, so
    ''' the form is only touched on its own thread.
    ''' </summary>
    Private Overloads Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            If Me.InvokeRequired Then

                Dim dUpdateLogDelegate As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(dUpdateLogDelegate, Caption, Description)

            Else

                ' The status window is built once as a borderless child control of this form, and
                ' Cancelled is subscribed only at that point, so it is never added twice.
                If fStatusWnd Is Nothing Then

                    fStatusWnd = New FrmStatusWnd()

                    With fStatusWnd
                        .TopLevel = False
                        .TopMost = True
                        .ControlBox = False
                        .FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                        .Parent = Me
                        .BringToFront()
                    End With

                    AddHandler fStatusWnd.Cancelled, AddressOf Me.Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)

                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Delegate Sub HideProgressWindowDelegate()

    ''' <summary>
    ''' Uses the same Invoke pattern; the window is only hidden, not disposed, so the next
    ''' ShowProgressWindow reuses it.
    ''' </summary>
    Private Sub HideProgressWindow()

        Try

            If Me.InvokeRequired Then

                Dim dUpdateLogDelegate As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(dUpdateLogDelegate)

            Else

                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Has no body, so a cancel raised by the status window has no effect on this form.
    ''' </summary>
    Private Sub Cancelled()

    End Sub

#End Region

End Class
