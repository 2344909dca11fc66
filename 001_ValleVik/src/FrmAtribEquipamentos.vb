''' <summary>
''' Lets the user link units to repositories and remove those links, using three grids: units,
''' repositories and current attributions. When the form is shown it loads all three lists in order.
''' Each load shows an embedded progress panel and hides it again in a Finally block. Adding reads
''' the focused rows of the unit and repository grids, and removing reads the focused row of the
''' attributions grid. Both ask for confirmation first and reload only the attributions grid when
''' the data call returns True. The progress panel is one lazily created child form shared by every
''' load, and its show and hide calls move themselves onto the UI thread when needed.
''' </summary>
Public Class FrmAtribEquipamentos
    Event ShowWindowPanel(ByVal value As String)

    ''' <summary>
    ''' Stays Nothing until the first ShowProgressWindow call creates it, and is reused after that,
    ''' which is why HideProgressWindow checks it for Nothing.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' These delegates let the show and hide methods call themselves again through Me.Invoke when
    ''' they are reached from a thread other than the one that owns the form.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()


    Private Sub FrmAtribEquipamentos_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Atualizar()
    End Sub

    Private Sub BtnAtualizarAtrib_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarAtrib.Click
        GetAttributions()
    End Sub

    Private Sub BtnAtualizarRep_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarRep.Click
        GetRepositories()
    End Sub

    Private Sub BtnAtualizarUnit_Click(sender As System.Object, e As System.EventArgs) Handles BtnAtualizarUnit.Click
        GetUnitsList()
    End Sub

    Private Sub BtnAdicionar_Click(sender As System.Object, e As System.EventArgs) Handles BtnAdicionar.Click
        ' Yes is the default button, so pressing Enter confirms. Choosing No returns without
        ' touching the data.
        If MessageBox.Show(Me, "Confirma esta operação?",
                 My.Resources.Resource.msgBoxCaption,
                 MessageBoxButtons.YesNo,
                 MessageBoxIcon.Question,
                 MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            NewAttribution()
        Else
            Return
        End If
    End Sub

    Private Sub BtnRemover_Click(sender As System.Object, e As System.EventArgs) Handles BtnRemover.Click
        If MessageBox.Show(Me, "Confirma esta operação?",
                 My.Resources.Resource.msgBoxCaption,
                 MessageBoxButtons.YesNo,
                 MessageBoxIcon.Question,
                 MessageBoxDefaultButton.Button1) = Windows.Forms.DialogResult.Yes Then
            DelAttribution()
        Else
            Return
        End If
    End Sub

    ''' <summary>
    ''' Any toolbar button closes the form, because the clicked button is never checked. Exceptions
    ''' raised while closing are swallowed.
    ''' </summary>
    Private Sub ToolBar1_ButtonClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            Me.Close()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Loads units, then repositories, then attributions. DoEvents between the loads lets the form
    ''' repaint and handle pending messages while the next query runs.
    ''' </summary>
    Private Sub Atualizar()
        GetUnitsList()
        Application.DoEvents()
        GetRepositories()
        Application.DoEvents()
        GetAttributions()
        Application.DoEvents()
    End Sub

    Private Sub GetUnitsList()

        Try
            ShowProgressWindow("Aguarde", "Atualizando dados...")

            'Status: buscando dados da tabela
            Cursor.Current = Cursors.WaitCursor
            Dim t = ModMain.DClass.GetAllUnits
            UnitsListBindingSource.DataSource = t
            GridControlUnit.RefreshDataSource()

        Catch ex As Exception
            ' The full exception text is shown only when bShowError is set. Otherwise a failed
            ' load leaves the grid with its previous data source.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitsList",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            ' The hide runs in Finally, so the progress panel is cleared even when the query
            ' throws.
            HideProgressWindow()
        End Try

    End Sub

    Private Sub GetRepositories()

        Try
            ShowProgressWindow("Aguarde", "Atualizando dados...")

            'Status: buscando dados da tabela
            Cursor.Current = Cursors.WaitCursor
            Dim t = ModMain.DClass.GetAllRepositories
            RepositoriesBindingSource.DataSource = t
            GridControlRep.RefreshDataSource()

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetRepositories",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            HideProgressWindow()
        End Try

    End Sub

    Private Sub GetAttributions()

        Try
            ShowProgressWindow("Aguarde", "Atualizando dados...")

            'Status: buscando dados da tabela
            Cursor.Current = Cursors.WaitCursor
            ' The attributions grid is filled from GetAllUnits through its own binding source, so
            ' the units grid and this grid have separate positions and can refresh separately.
            Dim t = ModMain.DClass.GetAllUnits
            UnitsListBindingSource2.DataSource = t
            GridControlAtrib.RefreshDataSource()

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetAttributions",
                                MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            HideProgressWindow()
        End Try

    End Sub

    Private Sub NewAttribution()
        Dim success As Boolean = True

        Try
            Dim UnitID As String = ""
            Dim RepositoryID As Integer = 0

            ' If the repositories grid has no focused row, RepositoryID keeps its default of 0. An
            ' unfocused units grid likewise leaves UnitID at its initial value. These defaults are
            ' still passed to NewRepositoryUnit.
            Dim Row As DSHelios.RepositoriesRow = CType(GridViewRep.GetFocusedDataRow, DSHelios.RepositoriesRow)
            If Not (Row Is Nothing) Then
                RepositoryID = Row.RepositoryID
            End If

            Dim Row2 As DSHelios.UnitsListRow = CType(GridViewUnit.GetFocusedDataRow, DSHelios.UnitsListRow)
            If Not (Row2 Is Nothing) Then
                UnitID = Row2.UnitID
            End If

            Dim retorno As Boolean = False

            retorno = ModMain.DClass.NewRepositoryUnit(RepositoryID, UnitID)


            ' The attributions grid is reloaded only when the call returns True. A False result
            ' leaves all grids as they were and shows no message.
            If retorno = True Then
                If retorno = success Then
                    GetAttributions()
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            ' Unlike the load methods, this error box is shown regardless of bShowError.
            MessageBox.Show(Me, ex.ToString, "NewAttribution",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    Private Sub DelAttribution()
        Dim success As Boolean = True

        Try

            Dim UnitID As String = ""
            Dim RepositoryID As Integer = 0

            ' Both keys come from the single focused row of the attributions grid, whose rows
            ' carry RepositoryID as well as UnitID.
            Dim Row As DSHelios.UnitsListRow = CType(GridViewAtrib.GetFocusedDataRow, DSHelios.UnitsListRow)
            If Not (Row Is Nothing) Then
                RepositoryID = Row.RepositoryID
                UnitID = Row.UnitID
            End If

            Dim retorno As Boolean = False

            retorno = ModMain.DClass.DelRepositoryUnit(RepositoryID, UnitID)

            ' Reloading happens only on a True result. If the call returns False, the grid still
            ' shows the row that was meant to be removed.
            If retorno = True Then
                If retorno = success Then
                    GetAttributions()
                End If
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MessageBox.Show(Me, ex.ToString, "DelAttribution",
                            MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

    'Exibe a janela de progresso
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            'Verifica se é preciso invocar
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                'Cria a janela de status
                If fStatusWnd Is Nothing Then
                    ' The status form is hosted inside this form as a borderless child control
                    ' rather than as a separate window. The Cancelled handler is attached only
                    ' here, so it is attached once.
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    AddHandler fStatusWnd.Cancelled, AddressOf Me.Cancelled

                End If

                'Mostra a janela de status com o texto correto
                fStatusWnd.ShowWindow(Caption, Description)

                'Traz a janela para a frente
                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception
            ' Failures here show a plain information box without an owner and without checking
            ' bShowError.
            MessageBox.Show(ex.ToString,
                                "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    'Esconde a janela de progresso
    Private Sub HideProgressWindow()

        Try

            'Verifica se é preciso invocar
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                'Esconde a janela de status caso esteja visível
                If Not (fStatusWnd Is Nothing) Then fStatusWnd.HideWindow()
            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString,
                                "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub


    Private Sub Cancelled()

    End Sub
End Class
