''' <summary>
''' A Windows Forms editor for repository groups that loads the group list into a DevExpress grid
''' and a time-zone list into CboFuso, both from DClass. When a grid row is focused or clicked, its
''' values are copied into the edit fields; the toolbar's Gravar and Excluir buttons then save or
''' delete through DClass and mirror the result into the bound table dt, so the grid updates without
''' a reload. Whether a save inserts or updates depends on whether TxtID holds a number, which
''' FillGroup and a successful insert set and LimpaCampos clears. The status-window helpers move
''' their calls onto the UI thread before touching fStatusWnd.
''' </summary>
Public Class FrmVeiculosGrupos
    ''' <summary>
    ''' Table bound to GridGroup. FillGroups replaces it, and saves add or edit rows in this same
    ''' instance so the grid shows them.
    ''' </summary>
    Dim dt As DSHelios.RepositoryGroupDataTable
    ''' <summary>
    ''' Created on first use in ShowProgressWindow and reused after that.
    ''' </summary>
    Dim fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' Time zones are filled first so that CboFuso already has items when FillGroups focuses row 0
    ''' and FillGroup sets CboFuso.Text. Any exception is swallowed.
    ''' </summary>
    Private Sub FrmContas_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            FillTimeZones()
            FillGroups()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CboFuso_SelectedIndexChanged(sender As Object, e As EventArgs) Handles CboFuso.SelectedIndexChanged
        Try
            ' The blank entry at index 0 from FillTimeZones has offset 0, so choosing it clears
            ' the label. Any zone with offset 0 also clears the label rather than showing "GMT".
            Dim tz As Integer = DirectCast(CboFuso.SelectedItem, TimeZonesClass).TimeZoneOffset
            If tz = 0 Then
                LblOffset.Text = ""
            Else
                LblOffset.Text = M2TZ(tz)
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Buttons are dispatched by their Tag string. The cursor is reset in Finally, and on any
    ''' exception both buttons are re-enabled.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Dim RepositoryGroupID As Integer = 0
        Dim RepositoryGroup As String = String.Empty
        Dim RepositoryGroupNote As String = String.Empty
        Dim RepositoryGroupIcon As Integer = 0
        Dim result As Boolean

        Try

            Cursor.Current = Cursors.WaitCursor

            ' Tag is an Object compared against strings. The Help and Imprimir cases do nothing.
            Select Case e.Button.Tag
                Case "Sair"

                    Me.Close()

                Case "Novo"

                    LimpaCampos()

                Case "Gravar"

                    'desativa o botao
                    tbbGravar.Enabled = False

                    ' Trimming happens before the length check, so "  ab " fails the
                    ' three-character minimum and the saved name carries no outer spaces.
                    TxtGrupo.Text = TxtGrupo.Text.Trim
                    If Me.TxtGrupo.TextLength < 3 Then
                        MessageBox.Show(Me, My.Resources.Resource.frmContas_gravar_contas_req_conta, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        tbbGravar.Enabled = True
                        Cursor.Current = Cursors.Default
                        Exit Sub
                    End If

                    ' A numeric ID means an existing record, set by FillGroup or by an earlier
                    ' insert. An empty TxtID, as left by LimpaCampos, takes the insert branch.
                    If IsNumeric(Me.TxtID.Text) Then

                        RepositoryGroupID = CInt(Me.TxtID.Text)
                        RepositoryGroup = Me.TxtGrupo.Text : RepositoryGroupIcon = CboIcon.SelectedIndex : RepositoryGroupNote = Me.TxtAnot.Text
                        ' With nothing selected, tz is Nothing and the next line's tz.TimeZoneID
                        ' throws, which lands in the outer Catch.
                        Dim tz As TimeZonesClass = DirectCast(CboFuso.SelectedItem, TimeZonesClass)

                        ' All values are passed as strings. A False result is reported as a
                        ' duplicate name.
                        result = DClass.SetRepositoryGroup(CStr(RepositoryGroupID), RepositoryGroup, CStr(RepositoryGroupIcon), RepositoryGroupNote, CStr(tz.TimeZoneID))

                        If result = False Then
                            MessageBox.Show(Me, "Já existe uma outra conta com o mesmo nome!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        ElseIf result = True Then
                            ' Writes the saved values into the focused grid row instead of
                            ' refetching. AcceptChanges on the row and the table leaves dt with no
                            ' pending edits.
                            Dim drv As DSHelios.RepositoryGroupRow = CType(ViewGroup.GetDataRow(ViewGroup.FocusedRowHandle), DSHelios.RepositoryGroupRow)
                            With drv
                                .RepositoryGroup = RepositoryGroup
                                .RepositoryGroupIcon = RepositoryGroupIcon
                                .RepositoryGroupID = RepositoryGroupID
                                .RepositoryGroupNote = RepositoryGroupNote
                                .TimeZone = tz.TimeZone
                                .TimeZoneID = tz.TimeZoneID
                                .TimeZoneOffset = tz.TimeZoneOffset
                                .AcceptChanges()
                            End With
                            dt.AcceptChanges()
                            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                        End If

                    Else

                        ' 0 is only a placeholder until NewRepositoryGroup returns the real ID.
                        RepositoryGroupID = CInt("0")
                        RepositoryGroup = Me.TxtGrupo.Text : RepositoryGroupIcon = CboIcon.SelectedIndex : RepositoryGroupNote = Me.TxtAnot.Text
                        Dim tz As TimeZonesClass = DirectCast(CboFuso.SelectedItem, TimeZonesClass)

                        Dim ret As DataClass.NewItemStruct = DClass.NewRepositoryGroup(RepositoryGroup, CStr(RepositoryGroupIcon), RepositoryGroupNote, CStr(tz.TimeZoneID))

                        ' ErrID 0 is success and 1 is a duplicate name. Any other value shows no
                        ' message and changes nothing locally.
                        Select Case ret.ErrID
                            Case 0

                                RepositoryGroupID = ret.NewID
                                ' Putting the new ID in TxtID makes a second Gravar on the same
                                ' record take the update branch.
                                Me.TxtID.Text = CStr(RepositoryGroupID)

                                Dim drv As DSHelios.RepositoryGroupRow = dt.NewRepositoryGroupRow()
                                With drv
                                    .RepositoryGroupID = RepositoryGroupID
                                    .RepositoryGroup = RepositoryGroup
                                    .RepositoryGroupIcon = RepositoryGroupIcon
                                    .RepositoryGroupID = RepositoryGroupID
                                    .RepositoryGroupNote = RepositoryGroupNote
                                    .TimeZone = tz.TimeZone
                                    .TimeZoneID = tz.TimeZoneID
                                    .TimeZoneOffset = tz.TimeZoneOffset
                                End With
                                ' Adding the row to dt makes it appear in the grid without
                                ' reloading from DClass.
                                dt.Rows.Add(drv)
                                dt.AcceptChanges()

                                ' Focusing the new row raises FocusedRowChanged, which refills the
                                ' fields from that row.
                                ViewGroup.FocusedRowHandle = ViewGroup.LocateByValue("RepositoryGroupID", RepositoryGroupID)

                                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)

                            Case 1
                                MessageBox.Show(Me, "Já existe uma outra conta com o mesmo nome! A operação não foi concluída!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        End Select

                    End If

                    'reativa
                    tbbGravar.Enabled = True

                Case "Excluir"

                    'desativa o botao
                    tbbExcluir.Enabled = False

                    ' Answering No restores the button and returns before anything is deleted.
                    If MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas_req, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                        tbbExcluir.Enabled = True
                        Cursor.Current = Cursors.Default
                        Exit Sub
                    End If

                    If IsNumeric(Me.TxtID.Text) Then
                        RepositoryGroupID = CInt(Me.TxtID.Text)

                        result = DClass.DelRepositoryGroup(RepositoryGroupID)

                        If result Then

                            ' The row is removed from dt only after DClass reports success.
                            ' Focusing row 0 then refills the fields through FocusedRowChanged,
                            ' and an empty grid clears them instead.
                            ViewGroup.GetDataRow(ViewGroup.FocusedRowHandle).Delete()
                            If ViewGroup.DataRowCount > 0 Then
                                ViewGroup.FocusedRowHandle = 0
                            Else
                                LimpaCampos()
                            End If

                            MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)

                        End If

                    Else
                        MessageBox.Show(Me, My.Resources.Resource.frmContas_excluir_contas_select, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    End If

                    'ativa o botao
                    tbbExcluir.Enabled = True

                Case "Help"
                Case "Imprimir"
            End Select

        Catch ex As Exception
            tbbGravar.Enabled = True
            tbbExcluir.Enabled = True
            ' The full exception text is shown only when bShowError is set; otherwise the failure
            ' is silent.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Keeps the edit fields in step with grid navigation, including keyboard moves.
    ''' </summary>
    Private Sub ViewGroup_FocusedRowChanged(sender As Object, e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewGroup.FocusedRowChanged
        Try
            FillGroup(e.FocusedRowHandle)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Also handles a click on the row that already has focus, which raises no focus change.
    ''' </summary>
    Private Sub ViewGroup_RowClick(sender As Object, e As DevExpress.XtraGrid.Views.Grid.RowClickEventArgs) Handles ViewGroup.RowClick
        Try
            FillGroup(e.RowHandle)
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Re-reads every group from DClass and discards the current dt, including its local edits.
    ''' </summary>
    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        FillGroups()
    End Sub

    Private Sub FillTimeZones()
        Try

            Cursor.Current = Cursors.WaitCursor

            CboFuso.Items.Clear()
            Dim i As Integer = 0
            Dim dtz As DSHelios.TimeZonesDataTable = DClass.GetTimeZones()
            ' In VB the array bound is the upper index, so 24 time-zone rows give 25 slots. Slot 0
            ' holds a blank entry with ID 0, an empty name and offset 0.
            Dim tzs(dtz.Rows.Count) As TimeZonesClass
            tzs(i) = New TimeZonesClass(0, "", 0)
            Dim drv As DSHelios.TimeZonesRow
            For Each drv In dtz
                i += 1
                tzs(i) = New TimeZonesClass(drv.TimeZoneID, drv.TimeZone, drv.TimeZoneOffset)
            Next
            ' Binding with DisplayMember TimeZone lets FillGroup and LimpaCampos pick an entry by
            ' setting CboFuso.Text to its name.
            CboFuso.DataSource = tzs
            CboFuso.DisplayMember = "TimeZone"

        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub FillGroups()
        Try

            Cursor.Current = Cursors.WaitCursor

            ' Rebinding to the new table resets the grid. Row 0 is then focused so the fields show
            ' a record.
            dt = DClass.GetRepositoriesGroups()
            Me.GridGroup.DataSource = dt

            If ViewGroup.DataRowCount > 0 Then
                ViewGroup.FocusedRowHandle = 0
                ViewGroup.SelectRow(0)
            End If

        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' rh is a grid row handle. GetDataRow gives Nothing for a handle with no data row, and the
    ''' fields then stay cleared by LimpaCampos.
    ''' </summary>
    Private Sub FillGroup(ByVal rh As Integer)
        Try

            Cursor.Current = Cursors.WaitCursor
            ' DoEvents lets the wait cursor and the cleared fields paint before the row is read.
            Application.DoEvents()

            LimpaCampos()
            Dim drv As DSHelios.RepositoryGroupRow = CType(ViewGroup.GetDataRow(rh), DSHelios.RepositoryGroupRow)

            If drv Is Nothing Then Exit Sub

            TxtID.Text = CStr(drv.RepositoryGroupID)
            TxtGrupo.Text = drv.RepositoryGroup
            ' The icon is stored as a combo index, matching the save path, which stores
            ' CboIcon.SelectedIndex.
            CboIcon.SelectedIndex = drv.RepositoryGroupIcon
            ' Matching an item by its display text changes the selection, which raises
            ' SelectedIndexChanged and updates LblOffset.
            CboFuso.Text = drv.TimeZone
            TxtAnot.Text = drv.RepositoryGroupNote

        Catch ex As Exception
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub
    ''' <summary>
    ''' Clearing TxtID here is what makes the next Gravar insert a new group rather than update one.
    ''' </summary>
    Private Sub LimpaCampos()
        Try
            TxtID.Text = ""
            TxtGrupo.Text = ""
            CboIcon.SelectedIndex = 0
            CboFuso.Text = ""
            LblOffset.Text = ""
            TxtAnot.Text = ""
            Me.TxtGrupo.Focus()
            Application.DoEvents()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Converts the string from index s onward with ConvertHourMinToMin. Because s is never
    ''' assigned it stays 0, so the whole string is converted, and the result is 0 if the conversion
    ''' throws.
    ''' </summary>
    Private Function TZ2M(ByVal tz As String) As Integer
        TZ2M = 0
        Dim s As Integer
        Try
            TZ2M = ConvertHourMinToMin(tz.Substring(s))
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "TZ2M", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Function
    ''' <summary>
    ''' An input of 0 gives "GMT". Any other value gives "GMT " followed by ConvertMinToHourMin of
    ''' the minutes, as shown in LblOffset.
    ''' </summary>
    Private Function M2TZ(ByVal min As Integer) As String
        Try
            If min = 0 Then
                M2TZ = "GMT"
            Else
                M2TZ = String.Format("GMT {0}", ConvertMinToHourMin(min))
            End If
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "M2TZ", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            End If
        End Try
    End Function
#Region "Status Window Thread Safe Calls"
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    ''' <summary>
    ''' Called from another thread, it re-invokes itself on the UI thread through Invoke, which
    ''' waits for it to finish. The status form is created once as a borderless child of this form;
    ''' TopLevel False is set first so that Parent can be assigned, and the Cancelled handler is
    ''' attached only at creation.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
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
    Private Delegate Sub HideProgressWindowDelegate()
    ''' <summary>
    ''' Uses the same UI-thread marshaling as ShowProgressWindow. It does nothing if the status
    ''' window was never created.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Invoke(d)
            Else
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub
#End Region
    Private Sub Cancelled()

    End Sub


End Class
