' Keeps a grid of embedded routes fetched from DClass and lets the user refresh, add through a
' wizard, remove or print them. Form load, the refresh button and the closing of the insert wizard
' all go through GetRotasEmbarcadas, which rebinds the grid to a new table. Remover sends a delete
' command built from the focused row's unit and route ID, and reloads only when that command
' returns ErrID 0. ShowProgressWindow and HideProgressWindow marshal onto the UI thread and share
' one status window, created on first use as a child of this form.
Imports Helios.General
Public Class FrmRotasControle

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()
    Public Event ShowWindowPanel(ByVal value As String)
    Private fStatusWnd As FrmStatusWnd

    Private Sub XtraFrmRotasControle_Load(sender As Object, e As EventArgs) Handles Me.Load
        FormLoad()
    End Sub

    Private Sub BtnRemover_Click(sender As Object, e As EventArgs) Handles BtnRemover.Click
        Remover()
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick

        Try

            Cursor.Current = Cursors.WaitCursor

            ' The tag is an Object, so each Case compares it against a string; a tag that matches
            ' no Case does nothing.
            Dim TagName As Object = e.Button.Tag

            Select Case TagName

                Case "Sair"

                    Me.Close()

                Case "Help"

                Case "Imprimir"


            End Select
        Catch exc As Exception

            If bShowError = True Then
                MessageBox.Show(Me, exc.Message, "ToolBar1_ButtonClick", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Finally

            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub FormLoad()

        Try

            GetRotasEmbarcadas()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click
        GetRotasEmbarcadas()
    End Sub

    Private Sub GetRotasEmbarcadas()

        Try

            Cursor.Current = Cursors.WaitCursor
            ' DoEvents lets pending messages run so the wait cursor is drawn before the blocking
            ' fetch, and the cursor is set again after that message processing.
            Application.DoEvents()
            Cursor.Current = Cursors.WaitCursor

            Dim dt As DSHelios.LogisticsEmbeddedRoutesDataTable

            dt = DClass.GetEmbeddedRoutes()

            ' Assigning a new table replaces all previously bound rows instead of merging into
            ' them.
            LogisticsEmbeddedRoutesBindingSource.DataSource = dt

            GridControlRotas.RefreshDataSource()

            ' Focusing handle 0 selects the first row so Remover has a row to act on; an empty
            ' table leaves focus where the grid put it.
            If dt.Rows.Count > 0 Then
                GridViewRotas.FocusedRowHandle = 0
            End If

        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, "GetRotasEmbarcadas", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally

            Cursor.Current = Cursors.Default

        End Try

    End Sub

    Private Sub BtnInserir_Click(sender As Object, e As EventArgs) Handles BtnInserir.Click

        Try

            Using bkForm As New FrmTimeLineNewWzd
                bkForm.ShowDialog()
            End Using
            ' Reloads whenever the wizard closes, whether or not it saved anything.
            GetRotasEmbarcadas()

        Catch ex As Exception

        End Try

    End Sub

    Private Sub Remover()

        Try

            ' A negative handle means no data row is focused.
            If GridViewRotas.FocusedRowHandle < 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmRotaObc_selectitem_right, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Exit Sub
            End If

            ' Button2 (No) is the default, so pressing Enter does not delete.
            If MessageBox.Show(Me, "Confirma a exclusão dessa rota?", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.YesNo, MessageBoxIcon.Question, MessageBoxDefaultButton.Button2) = System.Windows.Forms.DialogResult.No Then
                Exit Sub
            End If

            ' Blocks repeat clicks while the command runs; Finally re-enables the button on every
            ' exit, including the early Exit Sub paths above.
            BtnRemover.Enabled = False

            Cursor.Current = Cursors.WaitCursor

            Dim Row As Integer

            Row = GridViewRotas.FocusedRowHandle

            Dim sUnit As String

            Dim RouteID As Integer

            sUnit = GridViewRotas.GetRowCellValue(Row, colUnitID).ToString

            ' The cell text is implicitly converted to Integer; text that is not numeric throws
            ' and ends up in the Catch below.
            RouteID = GridViewRotas.GetRowCellValue(Row, colRouteID).ToString

            ' Arguments are positional: unit second, route ID fourth, the rest empty. A nonzero
            ' ErrID skips both the reload and the confirmation message.
            If DClass.NewCommand(HeliosApi.CommandType.DelEmbeddedRoute, sUnit, "", RouteID, "", "", "", "", "", "", "", "", "").ErrID = 0 Then
                GetRotasEmbarcadas()
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
            End If

        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            End If
        Finally
            BtnRemover.Enabled = True
            Cursor.Current = Cursors.Default
        End Try

    End Sub

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click
        GridControlRotas.ShowPrintPreview()
    End Sub

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try
            ' Invoke runs this same method again on the UI thread and blocks the calling thread
            ' until it returns.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})
            Else
                ' Built once and then reused. TopLevel False is required before Parent can place
                ' it inside this form, and the Cancelled handler is attached only here, so it is
                ' never subscribed twice.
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
            System.Windows.Forms.MessageBox.Show(ex.ToString, "ShowProgressWindow", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub HideProgressWindow()

        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Invoke(d)
            Else
                ' Calling this before any show does nothing; the window is only hidden, so the
                ' next show reuses it.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.ToString, "CloseProgressWindow", System.Windows.Forms.MessageBoxButtons.OK, System.Windows.Forms.MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' Attached to the status window's Cancelled event when that window is created.
    ''' </summary>
    Private Sub Cancelled()


    End Sub
End Class
