' Shows users filtered by a status and the log entries recorded in a date/time range, either for
' the user focused in the user grid or for everyone. On load it fills the user grid and sets the
' range to the last hour. The Listar and Atualizar buttons both go through GetLog, which reads the
' checkbox to pick one of the two GetUserLog overloads. Both overloads bind the result to
' UserLogBindingSource and focus its first row. The progress overlay is one child form, created
' lazily and shared by ShowProgressWindow and HideProgressWindow, which marshal to the UI thread.
Option Strict On
Option Explicit On

Public Class FrmUsuariosLog
    Private fStatusWnd As FrmStatusWnd
    Public Event ShowWindowPanel(ByVal value As String)

    Private Sub FrmUsuariosLog_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try

            ShowProgressWindow("Aguarde", "Obtendo dados...")

            ' The selected index itself is passed as the status, so the combo's item order must
            ' match the status codes GetUsersByStatus expects; the combo needs at least two items,
            ' or the setter throws into the Catch below.
            CboUserStatus.SelectedIndex = 1
            ' GetUsersList shows and hides the overlay in its own Finally, so the Finally here
            ' hides it a second time.
            GetUsersList(CboUserStatus.SelectedIndex)

            DateEdit1.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt
            DateEdit2.Properties.EditMask = My.Resources.Resource.DateTimeFormatExt

            ' The default range is the last hour: at 14:30, DateEdit1 is 13:30 and DateEdit2 is
            ' 14:30.
            DateEdit1.EditValue = DateAdd(DateInterval.Hour, -1, Now)
            DateEdit2.EditValue = Now

            Application.DoEvents()

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If

        Finally

            HideProgressWindow()

        End Try

    End Sub

    ''' <summary>
    ''' When unchecked, GetLog ignores the user grid and queries every user by date alone, so the
    ''' user controls are disabled to match.
    ''' </summary>
    Private Sub ChkListaUsuarios_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkListaUsuarios.CheckStateChanged
        GridUsers.Enabled = ChkListaUsuarios.Checked
        CboUserStatus.Enabled = ChkListaUsuarios.Checked
        BtnListaUsuarios.Enabled = ChkListaUsuarios.Checked
    End Sub

#Region "User List"


    Private Sub BtnListaUsuarios_Click(sender As Object, e As EventArgs) Handles BtnListaUsuarios.Click

        GetUsersList(CboUserStatus.SelectedIndex)

    End Sub

    Private Sub BtnListar_Click(sender As Object, e As EventArgs) Handles BtnListar.Click
        GetLog()
    End Sub

#End Region
#Region "User Log"

    Private Sub BtnAtualizar_Click(sender As Object, e As EventArgs) Handles BtnAtualizar.Click

        GetLog()

    End Sub

    Private Sub GetLog()

        Dim bList As Boolean

        bList = ChkListaUsuarios.Checked

        If bList Then

            ' The user ID is read from the focused row of the user grid, so the log follows
            ' whichever user is highlighted.
            GetUserLog(CType(DateEdit1.EditValue, Date), CType(DateEdit2.EditValue, Date), CInt(ViewUsers.GetRowCellValue(ViewUsers.FocusedRowHandle, colUserID)))

        Else

            GetUserLog(CType(DateEdit1.EditValue, Date), CType(DateEdit2.EditValue, Date))

        End If


    End Sub

#End Region

    Private Sub BtnImprimir_Click(sender As Object, e As EventArgs) Handles BtnImprimir.Click

        GridLog.ShowPrintPreview()

    End Sub

    Public Sub GetUsersList(ByVal Status As Integer)

        Try

            Me.ShowProgressWindow("Aguarde", "Obtendo dados...")

            Dim dt As DSHelios.UserDataTable = DClass.GetUsersByStatus(Status)

            ' The same table feeds both the binding source and the grid, so both stay on one row
            ' set.
            UserBindingSource.DataSource = dt
            GridUsers.DataSource = dt
            GridUsers.RefreshDataSource()

            ' The first row is focused only when there are rows, which gives GetLog a user to read
            ' right after a refresh.
            If dt.Rows.Count > 0 Then
                ViewUsers.FocusedRowHandle = 0
            End If

        Catch ex As Exception

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUsersList", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        Finally

            HideProgressWindow()

        End Try

    End Sub


    ''' <summary>
    ''' This overload returns one user's log; unlike GetUsersList, neither overload shows the
    ''' progress overlay.
    ''' </summary>
    Private Sub GetUserLog(ByVal StartDateTime As Date, ByVal EndDateTime As Date, ByVal UserID As Integer)

        Try

            ' On failure the grid is cleared and the error is shown when bShowError is set.
            Dim dt As DSHelios.UserLogDataTable = DClass.GetUserLogByUser(StartDateTime, EndDateTime, UserID)

            UserLogBindingSource.DataSource = dt
            GridLog.RefreshDataSource()

            If dt.Rows.Count > 0 Then
                ViewLog.FocusedRowHandle = 0
            End If

        Catch ex As Exception

            ' The binding source is cleared so that rows from an earlier query do not stay on
            ' screen after a failed one.
            UserLogBindingSource.DataSource = Nothing
            GridLog.RefreshDataSource()

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUserLog", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

    ''' <summary>
    ''' This overload returns the log for all users in the range, with the same binding and failure
    ''' handling as the per-user overload.
    ''' </summary>
    Private Sub GetUserLog(ByVal StartDateTime As Date, ByVal EndDateTime As Date)

        Try

            Dim dt As DSHelios.UserLogDataTable = DClass.GetUserLogByDate(StartDateTime, EndDateTime)

            UserLogBindingSource.DataSource = dt
            GridLog.RefreshDataSource()

            If dt.Rows.Count > 0 Then
                ViewLog.FocusedRowHandle = 0
            End If

        Catch ex As Exception

            UserLogBindingSource.DataSource = Nothing
            GridLog.RefreshDataSource()

            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUserLog", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If

        End Try

    End Sub

#Region "Wait Methods"

    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)

        Try

            ' From a worker thread the method calls itself again on the UI thread with the same
            ' arguments, and Invoke blocks until that call ends.
            If Me.InvokeRequired Then

                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})

            Else

                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd

                    ' TopLevel must be False before Parent is set, because WinForms will not place
                    ' a top-level form inside another control.
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None

                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    ' The handler is attached only inside the creation block, so repeated calls
                    ' never subscribe twice.
                    AddHandler fStatusWnd.Cancelled, AddressOf Cancelled
                End If

                ' BringToFront runs on every call so the overlay stays above the grids.
                fStatusWnd.ShowWindow(Caption, Description)
                fStatusWnd.BringToFront()

            End If

        Catch ex As Exception
            ' Errors here are shown whether or not bShowError is set.
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try

    End Sub

    Private Sub HideProgressWindow()

        Try

            If Me.InvokeRequired Then

                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)

            Else

                ' Calling this before any ShowProgressWindow does nothing, because the overlay has
                ' not been created yet.
                If Not fStatusWnd Is Nothing Then
                    fStatusWnd.HideWindow()

                End If

            End If

        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)

        End Try

    End Sub

    Private Sub Cancelled()


    End Sub

#End Region


End Class
