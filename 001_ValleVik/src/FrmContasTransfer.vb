''' <summary>
''' Lets the user move units from a source account to a different destination account. On load both
''' combo boxes get the same account list, and picking an account loads its repositories into the
''' matching list view. The source list has a blank checkbox column with the ID in subitem 1 and the
''' name in subitem 2, while the destination list holds the ID as text and the name in subitem 1.
''' Transferir re-points each checked unit to the destination account, copies each success into the
''' destination list and raises AddUnit, then removes the successes from the source list and raises
''' RemoveUnit. Column clicks sort each list with its own sorter, and the progress-window helpers
''' run on the UI thread and create an embedded status form on first use.
''' </summary>
Public Class FrmContasTransfer
    Private Delegate Sub HideProgressWindowDelegate()
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)

    ''' <summary>
    ''' Created on the first ShowProgressWindow call and reused after that; HideProgressWindow only
    ''' hides it and never clears the field.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' Raised in Transferir's second loop, so for each moved unit it comes after that unit's
    ''' AddUnit, with the source account ID.
    ''' </summary>
    Public Event RemoveUnit(ByVal AccountID As Integer, ByVal UnitID As String)
    ''' <summary>
    ''' Raised once for each unit whose account change succeeded, carrying the destination account
    ''' ID, the unit ID and the unit name.
    ''' </summary>
    Public Event AddUnit(ByVal AccountID As Integer, ByVal UnitID As String, ByVal Unit As String)

    Private Sub FrmContasTransfer_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' The combos must be filled here before either selection handler can load units.
        Call FillAccounts()
    End Sub

    Private Sub CboContas_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboContas.SelectedIndexChanged
        Try
            Dim AccountID As Integer
            ' If nothing is selected, SelectedItem is Nothing, reading AccountID throws, and the
            ' empty Catch leaves the list as it was.
            AccountID = DirectCast(CboContas.SelectedItem, AccountClass).AccountID
            Call FillAllUnitsByAccount(AccountID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CboContas2_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboContas2.SelectedIndexChanged
        Try
            Dim AccountID As Integer
            AccountID = DirectCast(CboContas2.SelectedItem, AccountClass).AccountID
            Call FillAllUnitsByAccount2(AccountID)
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnTransferir_Click(sender As Object, e As EventArgs) Handles BtnTransferir.Click
        Try
            ' Transferir reports its own errors, so this outer Catch only swallows anything that
            ' escapes it.
            Call Transferir()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Each list view has its own sorter, so each keeps its own column and direction.
    ''' </summary>
    Dim SorterL As ListViewItemSorterClass
    Dim SorterL2 As ListViewItemSorterClass

    Private Sub LVUnidades_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVUnidades.ColumnClick
        Try
            Dim lw As ListView = CType(sender, ListView)

            ' Inicializar o sorter caso não foi feita ainda
            If SorterL Is Nothing Then
                SorterL = New ListViewItemSorterClass
                ' Setting the property to Nothing makes the check below assign the new sorter, and
                ' assigning ListViewItemSorter already sorts the list, so Sort is only called on
                ' later clicks.
                lw.ListViewItemSorter = Nothing
            End If

            SorterL.CultureInfoName = SClass.CultureUI.ToString
            SorterL.Column = e.Column
            ' The type is detected again on every click because the clicked column can change
            ' between clicks.
            SorterL.ColumnType = SorterL.DetectColumnType(lw, e.Column)
            SorterL.CompareMethod = CompareMethod.Binary
            SorterL.CompareFromLeftToDiff = False
            ' The direction flips on each click, so two clicks on the same column give opposite
            ' orders.
            SorterL.InvertSortOrder()

            If (lw.ListViewItemSorter Is Nothing) Then
                lw.ListViewItemSorter = SorterL
            Else
                lw.Sort()
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub LVUnidades2_ColumnClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles LVUnidades2.ColumnClick
        Try
            Dim lw As ListView = CType(sender, ListView)

            ' Inicializar o sorter caso não foi feita ainda
            If SorterL2 Is Nothing Then
                SorterL2 = New ListViewItemSorterClass
                ' Same pattern as LVUnidades_ColumnClick, kept separate so the destination list's
                ' sort state does not affect the source list.
                lw.ListViewItemSorter = Nothing
            End If

            SorterL2.CultureInfoName = SClass.CultureUI.ToString
            SorterL2.Column = e.Column
            SorterL2.ColumnType = SorterL2.DetectColumnType(lw, e.Column)
            SorterL2.CompareMethod = CompareMethod.Binary
            SorterL2.CompareFromLeftToDiff = False
            SorterL2.InvertSortOrder()

            If (lw.ListViewItemSorter Is Nothing) Then
                lw.ListViewItemSorter = SorterL2
            Else
                lw.Sort()
            End If

        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End Try
    End Sub

    Private Sub BtnTodos_Click(sender As Object, e As EventArgs) Handles BtnTodos.Click
        Try
            ' Only the source list is checked, because Transferir reads only
            ' LVUnidades.CheckedIndices.
            For i As Integer = 0 To LVUnidades.Items.Count - 1
                LVUnidades.Items.Item(i).Checked = True
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub BtnNenhum_Click(sender As Object, e As EventArgs) Handles BtnNenhum.Click
        Try
            For i As Integer = 0 To LVUnidades.Items.Count - 1
                LVUnidades.Items.Item(i).Checked = False
            Next
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FillAccounts()
        Try
            Cursor.Current = Cursors.WaitCursor
            ' Both combos are loaded from one table, and each gets its own AccountClass instance
            ' per row.
            CboContas.Items.Clear()
            CboContas2.Items.Clear()
            Dim DtAccounts As DSHelios.AccountDataTable
            DtAccounts = DClass.GetAccounts
            For Each DBAccount As DSHelios.AccountRow In DtAccounts
                CboContas.Items.Add(New AccountClass(DBAccount.AccountID, DBAccount.Account))
                CboContas2.Items.Add(New AccountClass(DBAccount.AccountID, DBAccount.Account))
            Next
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillAllUnitsByAccount(ByVal AccountID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            LVUnidades.Items.Clear()
            Dim DtReps As DSHelios.RepositoriesDataTable
            Dim LItem As ListViewItem
            DtReps = DClass.GetAllRepositoriesByAccount(AccountID)
            For Each DBRep As DSHelios.RepositoriesRow In DtReps
                LItem = New ListViewItem
                ' Leaves the first column blank for the checkbox, and Transferir reads the ID and
                ' name from subitems 1 and 2 by index.
                LItem.Text = ""
                LItem.SubItems.Add(DBRep.RepositoryID)
                LItem.SubItems.Add(DBRep.Repository)
                LVUnidades.Items.Add(LItem)
            Next
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillAllUnitsByAccount2(ByVal AccountID As Integer)
        Try
            Cursor.Current = Cursors.WaitCursor
            LVUnidades2.Items.Clear()
            Dim DtReps As DSHelios.RepositoriesDataTable
            Dim LItem As ListViewItem
            DtReps = DClass.GetAllRepositoriesByAccount(AccountID)
            For Each DBRep As DSHelios.RepositoriesRow In DtReps
                LItem = New ListViewItem
                ' Destination layout puts the ID in the text and the name in subitem 1, and
                ' Transferir builds new rows the same way.
                LItem.Text = DBRep.RepositoryID
                LItem.SubItems.Add(DBRep.Repository)
                LVUnidades2.Items.Add(LItem)
            Next
        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Transferir()
        Try
            ' Lets pending UI messages finish before validation starts.
            Application.DoEvents()
            If CboContas.SelectedIndex = -1 Then
                MessageBox.Show(Me, "Selecione uma conta de origem antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            If CboContas2.SelectedIndex = -1 Then
                MessageBox.Show(Me, "Selecione uma conta de destino antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If

            If LVUnidades.CheckedItems.Count = 0 Then
                MessageBox.Show(Me, "Selecione as unidades a serem transferidas antes de prosseguir!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Exit Sub
            End If
            ' Button2 makes No the default, so pressing Enter does not confirm by accident.
            If MessageBox.Show(Me, "Confirma essa transferência de contas?", "Pedido de Confirmação", MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = Windows.Forms.DialogResult.Yes Then
                ' The Integer IDs are stored as strings, so the check below compares text, for
                ' example "5" = "5" stops the transfer.
                Dim AccountID As String = CType(CboContas.SelectedItem, AccountClass).AccountID
                Dim AccountID2 As String = CType(CboContas2.SelectedItem, AccountClass).AccountID

                ' This check runs only after the user confirms, so choosing the same account on
                ' both sides still shows the confirmation first.
                If AccountID = AccountID2 Then
                    MessageBox.Show(Me, "As contas selecionadas são idênticas!", "Mensagem ao usuário", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Sub
                End If

                Dim RepositoryID As String
                Dim RepositoryName As String
                ' Holds the source row indices whose account change succeeded; failed rows stay
                ' checked in the source list.
                Dim Transferidos As New System.Collections.Generic.List(Of Integer)
                Cursor.Current = Cursors.WaitCursor
                LVUnidades.Enabled = False
                LVUnidades2.Enabled = False
                ' Rows are not removed while this loop runs, so each index from CheckedIndices
                ' still points at the right row.
                For Each item As Integer In LVUnidades.CheckedIndices
                    RepositoryID = LVUnidades.Items(item).SubItems(1).Text
                    RepositoryName = LVUnidades.Items(item).SubItems(2).Text
                    ' If this returns False, the row stays in the source list and no event is
                    ' raised for it.
                    If DClass.SetRepositoryAccount(RepositoryID, AccountID2) Then
                        Dim LItem As New ListViewItem
                        LItem.Text = LVUnidades.Items(item).SubItems(1).Text
                        LItem.SubItems.Add(LVUnidades.Items(item).SubItems(2).Text)
                        LVUnidades2.Items.Add(LItem)
                        RaiseEvent AddUnit(AccountID2, RepositoryID, RepositoryName)
                        Transferidos.Add(item)
                    End If
                Next
                ' Going backward means removing row i only shifts higher rows, so lower indices
                ' still match Transferidos. For example, with rows 1 and 3 moved, row 3 goes first
                ' and then row 1; going forward, index 3 would point at the old row 4.
                For i As Integer = LVUnidades.Items.Count - 1 To 0 Step -1
                    If LVUnidades.Items.Item(i).Checked AndAlso Transferidos.Contains(i) Then
                        RepositoryID = LVUnidades.Items(i).SubItems(1).Text
                        RaiseEvent RemoveUnit(AccountID, RepositoryID)
                        LVUnidades.Items.RemoveAt(i)
                    End If
                Next
            End If
        Catch ex As Exception
            ' The caption is a fixed string, not this method's name.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "BtnEnviarComando", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
            ' This Finally also runs after the early Exit Sub returns, so the lists are always
            ' enabled again.
            LVUnidades.Enabled = True
            LVUnidades2.Enabled = True
        End Try
    End Sub

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' When called from another thread, the same method is invoked again on the UI thread
            ' with the same arguments.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' With TopLevel off and Parent set to this form, the status window is placed
                    ' inside this form as a borderless child.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' This is in the creation branch, so the handler is attached only once for the
                    ' life of fStatusWnd.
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
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                ' Invoke is synchronous, so the caller's thread waits until the window is hidden
                ' on the UI thread.
                Me.Invoke(d)
            Else
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Receives the status window's Cancelled event, which ShowProgressWindow attaches.
    ''' </summary>
    Private Sub Cancelled()
    End Sub
End Class
