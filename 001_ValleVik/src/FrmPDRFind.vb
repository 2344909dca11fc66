' Lets the user look up an address with the MapAPI geocoder, list the matching addresses and pick
' one. ShowMe pre-fills the search fields, btnListarGeo_Click awaits Geocoder.Geocode and fills
' ListViewGeo, and btnSelecionar_Click reads the chosen row and hands it out through GeoSelected.
' A user close, a selection or the "Sair" button hides the form instead of disposing it, so one
' instance can be reused. The status-window helpers marshal themselves onto the UI thread before
' touching controls.
Imports MapAPI

Public Class FrmPDRFind

    Inherits DevExpress.XtraEditors.XtraForm


    ''' <summary>
    ''' Raised only by btnSelecionar_Click. The number comes from txtNum and every other value comes
    ''' from the selected list row.
    ''' </summary>
    Public Event GeoSelected(ByVal rua As String, ByVal numero As String, ByVal cep As String, ByVal bairro As String, ByVal cidade As String, ByVal estado As String, ByVal pais As String, ByVal lat As String, ByVal lon As String)
    ''' <summary>
    ''' Created on the first ShowProgressWindow call and kept for the form's lifetime.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    ''' <summary>
    ''' Used by the progress helpers to call themselves again on the UI thread through Invoke.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()


    ''' <summary>
    ''' Only fills the text boxes and does not show the form. The country is cut to its first two
    ''' characters, so "Brasil" becomes "Br". A failure is reported only when bShowError is set.
    ''' </summary>
    Public Sub ShowMe(ByVal rua As String, ByVal num As String, ByVal cep As String, ByVal cidade As String, ByVal estado As String, ByVal pais As String)
        Try
            txtRua.Text = rua
            txtNum.Text = num
            txtCidade.Text = cidade
            txtUF.Text = estado
            txtCEP.Text = cep
            If pais.ToString <> "" Then
                txtPais.Text = pais.Substring(0, 2)
            End If
        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub frmPDIFind_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            ' When the form is opened modally, TopMost keeps it above its owner.
            If Me.Modal = True Then Me.TopMost = True
        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    Private Sub FrmPDRFind_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Only a user close is intercepted. It hides the form and cancels the close so the
            ' instance stays alive, while any other close reason is allowed to proceed.
            If e.CloseReason = CloseReason.UserClosing Then
                ListViewGeo.Items.Clear()
                Me.Hide()
                e.Cancel = True
            End If
        Catch ex As Exception
        End Try
    End Sub


    Private Sub btnSelecionar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnSelecionar.Click
        Try
            ' Exit Try still runs the Finally block, so the cursor reset happens even on this
            ' early exit.
            If ListViewGeo.SelectedItems.Count = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmPDIFind_selectitem, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If

            Cursor.Current = Cursors.WaitCursor

            ' Indexes 0 to 7 must match the order of the columns added in btnListarGeo_Click:
            ' Street, Code, Region, City, State, Country, Lat, Lng. Changing one requires changing
            ' the other.
            Dim rua As String = ListViewGeo.SelectedItems(0).SubItems(0).Text
            Dim num As String = txtNum.Text
            Dim cep As String = ListViewGeo.SelectedItems(0).SubItems(1).Text
            Dim bairro As String = ListViewGeo.SelectedItems(0).SubItems(2).Text
            Dim cidade As String = ListViewGeo.SelectedItems(0).SubItems(3).Text
            Dim estado As String = ListViewGeo.SelectedItems(0).SubItems(4).Text
            Dim pais As String = ListViewGeo.SelectedItems(0).SubItems(5).Text
            Dim lat As String = ListViewGeo.SelectedItems(0).SubItems(6).Text
            Dim lon As String = ListViewGeo.SelectedItems(0).SubItems(7).Text

            ' Handlers run synchronously here, so they see the row before the list is cleared and
            ' the form hidden.
            RaiseEvent GeoSelected(rua, num, cep, bairro, cidade, estado, pais, lat, lon)

            ListViewGeo.Items.Clear()
            Me.Hide()

        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub ToolBar1_ButtonClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolBarButtonClickEventArgs) Handles ToolBar1.ButtonClick
        Try
            ' Buttons with any other tag are ignored.
            If e.Button.Tag = "Sair" Then
                Me.Hide()
            End If
        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Built on the first header click and reused afterwards, so its settings carry over between
    ''' clicks.
    ''' </summary>
    Private cw As ListViewItemSorterClass
    Private Sub ListViewGeo_ColumnClick(ByVal sender As Object, ByVal e As System.Windows.Forms.ColumnClickEventArgs) Handles ListViewGeo.ColumnClick
        Try
            ' Clearing the sorter on first creation makes the check below assign cw. WinForms
            ' sorts a ListView as soon as a sorter is assigned, so later clicks call Sort
            ' explicitly.
            If cw Is Nothing Then
                cw = New ListViewItemSorterClass()
                ListViewGeo.ListViewItemSorter = Nothing
            End If
            cw.CultureInfoName = SClass.CultureUI.ToString
            cw.Column = e.Column
            cw.ColumnType = cw.DetectColumnType(ListViewGeo, e.Column)
            cw.CompareMethod = CompareMethod.Binary
            cw.CompareFromLeftToDiff = False
            ' Called on every header click, including a click on a different column.
            cw.InvertSortOrder()
            If ListViewGeo.ListViewItemSorter Is Nothing Then
                ListViewGeo.ListViewItemSorter = cw
            Else
                ListViewGeo.Sort()
            End If
        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        End Try
    End Sub

    ''' <summary>
    ''' Runs its own body on the UI thread by invoking itself when called from another thread. The
    ''' status window is embedded as a borderless child control of this form instead of being a
    ''' separate top-level window.
    ''' </summary>
    Private Sub ShowProgressWindow ( _
    ByVal Caption As String, _
    ByVal Description As String _
  )
        Try
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd()
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' Subscribed only once because the window is created only once.
                    AddHandler fStatusWnd.Cancelled, New FrmStatusWnd.CancelledEventHandler(AddressOf Cancelled)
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
            ' Uses the same marshalling as ShowProgressWindow. If the window was never created,
            ' there is nothing to hide.
            If Me.InvokeRequired Then
                Dim d As HideProgressWindowDelegate = _
                    New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                If fStatusWnd Is Nothing Then Exit Try
                fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", _
                                MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()
    End Sub

    ''' <summary>
    ''' Async Sub. After the Await, the continuation resumes on the UI thread through the WinForms
    ''' synchronization context, which is why ListViewGeo is updated directly.
    ''' </summary>
    Private Async Sub btnListarGeo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnListarGeo.Click

        Try
            ' Clearing first means a failed or empty search leaves the list empty.
            ListViewGeo.Items.Clear()

            Cursor.Current = Cursors.WaitCursor

            ' Either a street or a city alone is enough to run a search.
            If txtRua.Text = "" And txtCidade.Text = "" Then
                MessageBox.Show(Me, My.Resources.Resource.frmpdifind_endereco, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Information)
                Exit Try
            End If

            Dim rua As String = txtRua.Text.Trim
            Dim num As String = txtNum.Text.Trim
            Dim cidade As String = txtCidade.Text.Trim
            Dim cep As String = txtCEP.Text.Trim
            Dim uf As String = txtUF.Text.Trim
            Dim pais As String = txtPais.Text.Trim

            ' Passes the trimmed field values in the order the call expects: street, number, city,
            ' postal code, state, country.
            Dim result As GeocoderResponse = Await Geocoder.Geocode(rua, num, cidade, cep, uf, pais)

            ' Process the response...
            Select Case result.Status
                ' Only the status "OK" fills the list. Any other status text is shown to the user
                ' as it is.
                Case "OK"

                    For Each ad As Address In result.Addresses
                        Dim item As New ListViewItem
                        item.Text = ad.Street
                        item.SubItems.Add(ad.Code)
                        item.SubItems.Add(ad.Region)
                        item.SubItems.Add(ad.City)
                        item.SubItems.Add(ad.State)
                        item.SubItems.Add(ad.Country)
                        item.SubItems.Add(ad.Lat)
                        item.SubItems.Add(ad.Lng)
                        ListViewGeo.Items.Add(item)

                        ' Selects the first row on every pass of the loop. This means Selecionar
                        ' works without the user clicking a row.
                        If ListViewGeo.Items.Count > 0 Then ListViewGeo.Items.Item(0).Selected = True
                    Next

                Case Else
                    MessageBox.Show("Falha na obtenção de endereço: " & result.Status)
            End Select

        Catch ex As Exception
            If bShowError = True Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
            End If
        Finally
            ' Runs after both the early exit and any exception.
            Cursor.Current = Cursors.Default
        End Try

    End Sub
End Class
