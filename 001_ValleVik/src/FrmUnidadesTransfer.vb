''' <summary>
''' Shows every unit in a grid with a tick box and, on save, assigns the ticked units either to the
''' primary domain or to the subdomain picked in a list. The form-level table dt2 is the grid's data
''' source and is also what Gravar walks, so GetUnitsList must have filled it before saving. Gravar
''' ends by calling GetUnitsList again, which rebuilds dt2 and clears all ticks. A child progress
''' window can be shown and hidden from any thread; calls from other threads are marshalled to the
''' UI thread first.
''' </summary>
Public Class FrmUnidadesTransfer
    ''' <summary>
    ''' One table instance is kept for the form's lifetime; GetUnitsList clears and refills it
    ''' instead of replacing it, so the grid binding stays on the same object.
    ''' </summary>
    Dim dt2 As DSHelios.UnitsList2DataTable = New DSHelios.UnitsList2DataTable
    ''' <summary>
    ''' Used as the row being built in GetUnitsList and also as the loop variable of both For Each
    ''' loops in Gravar.
    ''' </summary>
    Dim dr2 As DSHelios.UnitsList2Row

    ''' <summary>
    ''' Created on the first ShowProgressWindow call and then reused; it stays Nothing until then.
    ''' </summary>
    Dim fStatusWnd As FrmStatusWnd

    Private Sub FrmUnidadesTransfer_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        GetUnitsList()
        GetSubDomains()
    End Sub

    Private Sub BtnAtualizar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnAtualizar.Click
        GetUnitsList()
    End Sub

    Private Sub btnGravar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnGravar.Click
        Gravar()
    End Sub

    Private Sub RadPrimario_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) _
        Handles RadPrimario.CheckedChanged
        ' The domain list only matters for the subdomain option, because the primary option takes
        ' its ID from SClass.PrimaryID.
        lstDominio.Enabled = Not RadPrimario.Checked
    End Sub

    Private Sub GetSubDomains()
        Try
            Dim dt As DSHelios.DomainDataTable = DClass.GetSubDomains()
            DomainBindingSource.DataSource = dt
            lstDominio.DataSource = DomainBindingSource.DataSource
            ' With no subdomains, the primary option is forced and the subdomain option disabled,
            ' so Gravar never reads SelectedValue from an empty list.
            If lstDominio.Items.Count > 0 Then
                RadSubdominio.Enabled = True
            Else
                RadPrimario.Checked = True
                RadSubdominio.Enabled = False
            End If
        Catch ex As Exception
            ' A failed load falls back to the same primary-only state as an empty list.
            RadPrimario.Checked = True
            RadSubdominio.Enabled = False
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetSubDomains", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

    Private Sub GetUnitsList()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim dt As DSHelios.UnitsListDataTable
            dt = DClass.GetAllUnits()

            ' Clearing first stops repeated refreshes from adding duplicate rows; each rebuilt row
            ' starts unticked.
            dt2.Clear()
            For Each dr1 As DSHelios.UnitsListRow In dt
                dr2 = dt2.NewUnitsList2Row()
                dr2.Selected = False
                dr2.UnitID = dr1.UnitID
                ' Only non-null source columns are copied, so null values stay unset in dt2.
                If Not dr1.IsAccountNull Then dr2.Account = dr1.Account
                If Not dr1.IsAccountIDNull Then dr2.AccountID = dr1.AccountID
                If Not dr1.IsRepositoryNull Then dr2.Repository = dr1.Repository
                If Not dr1.IsRepositoryIDNull Then dr2.RepositoryID = dr1.RepositoryID
                dt2.Rows.Add(dr2)
            Next

            UnitsList2BindingSource.DataSource = dt2
            GridControlUnit.DataSource = dt2

            GridControlUnit.Refresh()
            ' Lets the grid repaint while the wait cursor is still showing.
            Application.DoEvents()

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub Gravar()
        Dim i As Integer = -1

        Try
            ' Answering No leaves without writing anything or reloading.
            If MessageBox.Show(Me, My.Resources.Resource.confirma_alteracao, My.Resources.Resource.msgBoxCaption, _
                               MessageBoxButtons.YesNo, MessageBoxIcon.Question) = DialogResult.No Then Exit Sub

            ' If neither option is checked, nothing is written, yet the list still reloads and the
            ' success message still appears.
            If RadPrimario.Checked Then
                For Each dr2 In dt2
                    If dr2.Selected Then
                        DClass.SetUnitDomain(SClass.PrimaryID, dr2.UnitID)
                    End If
                Next
            ElseIf RadSubdominio.Checked Then

                ' SelectedValue is an Object converted implicitly to Integer; if it cannot be
                ' converted, the Catch block handles it and nothing is written.
                i = lstDominio.SelectedValue

                For Each dr2 In dt2
                    If dr2.Selected Then
                        ' One call per ticked unit; an exception part way leaves earlier units
                        ' changed and skips the reload.
                        DClass.SetUnitDomain(i, dr2.UnitID)
                    End If
                Next
            End If

            GetUnitsList()

            MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, _
            MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "Gravar", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try

    End Sub

#Region "ShowWindow"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' From a non-UI thread the method re-invokes itself through the delegate and waits for
            ' it to finish on the UI thread.
            If Me.InvokeRequired Then
                Dim MyDelegate As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(MyDelegate, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    ' TopLevel False lets the form be hosted as a child control of this form
                    ' through Parent.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()
                    ' The handler is attached only once because it sits inside the Nothing check.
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
                Dim MyDelegate As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(MyDelegate)
            Else
                ' The window is hidden but kept, so the next ShowProgressWindow reuses it.
                If Not fStatusWnd Is Nothing Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    Private Sub Cancelled()

    End Sub

#End Region


End Class
