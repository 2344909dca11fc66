''' <summary>
''' Lets the user pick a hardware entry, then loads that entry's protocol command, event and
''' parameter profiles into three grids and saves back only the rows the user edited. Shown fills
''' the hardware combo first. A selection change then reads ProtocolID from the chosen row and
''' reloads all three grids for it. Cell-edit handlers add row IDs to CmdChanged, EvtChanged and
''' ParChanged, and each Gravar method walks its grid, sends only rows whose ID is in its list, and
''' empties the list. An embedded status window is shown and hidden around every load and save.
''' </summary>
Public Class FrmPersonalizacao

    ''' <summary>
    ''' Order matters to ShowTab: Cmd, Evt and Par select tab indexes 0, 1 and 2.
    ''' </summary>
    Public Enum TabPage
        Cmd
        Evt
        Par
    End Enum

    ''' <summary>
    ''' Caller-supplied hardware text, written into the combo only after the hardware list is bound
    ''' in Shown.
    ''' </summary>
    Public Hardware As String = ""
    ''' <summary>
    ''' Key for every profile load and save; stays 0 until a hardware row has been selected.
    ''' </summary>
    Private ProtocolID As Integer = 0
    Private cdt As DSHelios.CommandsProfileDataTable
    Private edt As DSHelios.EventsListDataTable
    Private pdt As DSHelios.ParametersProfileDataTable
    ''' <summary>
    ''' Each list holds the IDs of edited rows, each at most once, and is emptied after a successful
    ''' save.
    ''' </summary>
    Private CmdChanged As New ArrayList
    Private EvtChanged As New ArrayList
    Private ParChanged As New ArrayList
    ''' <summary>
    ''' Created on first use by ShowProgressWindow and reused afterwards.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmPerfilVisualizacao_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Application.DoEvents()
    End Sub

    ''' <summary>
    ''' The status window is a child of this form, so it is shown here once the form is displayed.
    ''' </summary>
    Private Sub FrmPerfilVisualizacao_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Application.DoEvents()
        ShowProgressWindow("Aguarde", "Carregando dados. Aguarde ...")
        GetHardwares()
        ' Assigned after GetHardwares binds the list so the text can match a loaded entry.
        cboEquipamento.Text = Hardware
        Me.Show()
        HideProgressWindow()
    End Sub

    Sub ShowTab(TabPage As TabPage)
        Select Case TabPage
            Case TabPage.Cmd
                XtraTabControl1.SelectedTabPageIndex = 0
            Case TabPage.Evt
                XtraTabControl1.SelectedTabPageIndex = 1
            Case TabPage.Par
                XtraTabControl1.SelectedTabPageIndex = 2
        End Select
    End Sub

    Private Sub cboEquipamento_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboEquipamento.SelectedIndexChanged
        Try
            ' The combo is bound to a DataTable, so the selected item is a DataRowView whose Row
            ' is cast to HardwareRow; any failure is swallowed, and the grids keep their old
            ' contents.
            Dim hw As DataRowView = cboEquipamento.SelectedItem
            ProtocolID = CType(hw.Row, DSHelios.HardwareRow).ProtocolID
            ShowProgressWindow("Aguarde", "Carregando dados. Aguarde ...")
            GetCommands()
            GetEvents()
            GetParameters()
        Catch ex As Exception

        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub BtnGravarParametros_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarParametros.Click
        GravarParametros()
    End Sub

    Private Sub BtnGravarEventos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarEventos.Click
        GravarEventos()
    End Sub

    Private Sub BtnGravarComandos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnGravarComandos.Click
        GravarComandos()
    End Sub

    Private Sub GetHardwares()
        Try
            ' On any error the combo is left unbound and the user has nothing to select.
            Dim dt As DSHelios.HardwareDataTable = DClass.GetHardwareList

            HardwareBindingSource.DataSource = dt

            cboEquipamento.DataSource = HardwareBindingSource.DataSource

        Catch ex As Exception

        End Try
    End Sub

    Private Sub GetCommands()
        Try
            ' If loading fails, the grid is unbound so it cannot show the previous protocol's
            ' rows, and the save loop then finds nothing to send.
            cdt = DClass.GetProtocolCommandsProfile(ProtocolID)
            GridCtrlCmd.DataSource = cdt
        Catch ex As Exception
            GridCtrlCmd.DataSource = Nothing

        End Try
    End Sub

    Private Sub GetEvents()
        Try
            edt = DClass.GetProtocolEventsProfile(ProtocolID)
            GridCtrlEvt.DataSource = edt
        Catch ex As Exception
            GridCtrlEvt.DataSource = Nothing

        End Try
    End Sub

    Private Sub GetParameters()
        Try
            pdt = DClass.GetProtocolParametersProfile(ProtocolID)
            GridCtrlPar.DataSource = pdt
        Catch ex As Exception
            GridCtrlPar.DataSource = Nothing

        End Try
    End Sub

    ''' <summary>
    ''' Walks the view's data rows by index from 0 to DataRowCount - 1, fetches each underlying row,
    ''' and sends it with its trimmed label only if its ID was recorded as changed.
    ''' </summary>
    Private Sub GravarComandos()
        Try
            ShowProgressWindow("Aguarde", "Gravando dados. Aguarde ...")
            Dim dtr As DSHelios.CommandsProfileRow
            Dim i As Integer
            For i = 0 To GridViewCmd.DataRowCount - 1
                dtr = GridViewCmd.GetDataRow(i)
                If CmdChanged.Contains(dtr.CmdID) Then
                    DClass.SetProtocolCommandProfile(ProtocolID,
                                            dtr.CmdID,
                                            dtr.CmdLabel.Trim,
                                            dtr.CmdVisible)
                End If
            Next
            ' Cleared only once every call succeeded, so a later click sends only rows edited
            ' after this one.
            CmdChanged.Clear()
        Catch ex As Exception
            ' On a failed call the loop stops and CmdChanged is kept, so the next click resends
            ' every recorded row, including any already saved.
            MessageBox.Show(ex.ToString, "GravarComandos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub GravarEventos()
        Try
            ShowProgressWindow("Aguarde", "Gravando dados. Aguarde ...")
            Dim dtr As DSHelios.EventsListRow
            Dim i As Integer
            ' Same pattern as GravarComandos, sending severity and label for each recorded event.
            For i = 0 To GridViewEvt.DataRowCount - 1
                dtr = GridViewEvt.GetDataRow(i)
                If EvtChanged.Contains(dtr.EventID) Then
                    DClass.SetProtocolEventProfile(ProtocolID,
                                                    dtr.EventID,
                                                    dtr.SeverityID,
                                                    dtr.EventLabel)

                End If
            Next
            ' Reached only when every call above succeeded.
            EvtChanged.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "GravarEventos", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub GravarParametros()
        Try
            ShowProgressWindow("Aguarde", "Gravando dados. Aguarde ...")
            Dim dtr As DSHelios.ParametersProfileRow
            Dim i As Integer
            ' Sends default, trimmed label and visibility for each recorded parameter.
            For i = 0 To GridViewPar.DataRowCount - 1
                dtr = GridViewPar.GetDataRow(i)
                If ParChanged.Contains(dtr.ParID) Then
                    DClass.SetProtocolParameterProfile(ProtocolID,
                                                    dtr.ParID,
                                                    dtr.ParDefault,
                                                    dtr.ParLabel.Trim,
                                                    dtr.ParVisible)
                End If
            Next
            ParChanged.Clear()
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "GravarParametros", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            HideProgressWindow()
        End Try
    End Sub

    Private Sub GridViewCmd_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewCmd.CellValueChanged
        Try
            ' Records the edited row's ID from its handle; if the ID cannot be read as an Integer,
            ' the error is swallowed and the edit is not tracked for saving.
            Dim CmdID As Integer = GridViewCmd.GetRowCellValue(e.RowHandle, colCmdID)
            If Not CmdChanged.Contains(CmdID) Then
                CmdChanged.Add(CmdID)
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub GridViewEvt_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewEvt.CellValueChanged
        Try
            Dim EventID As Integer = GridViewEvt.GetRowCellValue(e.RowHandle, colEventID)
            If Not EvtChanged.Contains(EventID) Then
                EvtChanged.Add(EventID)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The editor event carries no row handle, so the focused row is taken as the one being edited;
    ''' this records the change as soon as the severity value changes in the editor.
    ''' </summary>
    Private Sub ImgCboxSeverity_EditValueChanged(sender As Object, e As EventArgs) Handles ImgCboxSeverity.EditValueChanged
        Try
            Dim EventID As Integer = GridViewEvt.GetRowCellValue(GridViewEvt.FocusedRowHandle, colEventID)
            If Not EvtChanged.Contains(EventID) Then
                EvtChanged.Add(EventID)
            End If
        Catch ex As Exception

        End Try
    End Sub
    Private Sub GridViewPar_CellValueChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.CellValueChangedEventArgs) Handles GridViewPar.CellValueChanged
        Try
            Dim ParID As Integer = GridViewPar.GetRowCellValue(e.RowHandle, colParID)
            If Not ParChanged.Contains(ParID) Then
                ParChanged.Add(ParID)
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Called from another thread, it re-invokes itself on the UI thread through the delegate. On
    ''' the UI thread it builds the status window once as a borderless child control and then only
    ''' updates its text.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)


                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' A form must stop being top-level before it can be given a parent, or setting
                    ' Parent fails.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None

                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    ' Subscribed inside the creation branch so the handler is attached only once.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    ''' <summary>
    ''' Marshals to the UI thread like ShowProgressWindow; does nothing if the window was never
    ''' created.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d, New Object() {})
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
    ''' Cancel requests from the status window are received but have no effect.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

    ''' <summary>
    ''' Signatures match the two progress methods so they can be passed to Invoke.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

End Class
