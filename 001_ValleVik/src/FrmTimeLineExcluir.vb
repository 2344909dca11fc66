''' <summary>
''' A Windows Forms dialog that deletes schedule records between two dates, either for one selected
''' repository or for every repository. On load it fills the repository lookup from
''' DClass.GetRepositories and sets the first calendar to today, and the checkbox switches the
''' lookup on or off. The delete button runs Executar, which checks the selection and dates and asks
''' for confirmation. It then calls DClass.DelSchedulesByRepository or DClass.DelSchedulesByDate and
''' reports the outcome. A child progress window is created on first use, can be shown or hidden,
''' and is marshalled onto the UI thread.
''' </summary>
Public Class FrmTimeLineExcluir

    ''' <summary>
    ''' Created on the first call to ShowProgressWindow and reused after that; HideProgressWindow
    ''' only hides it and never disposes it.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd
    'Delegates
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub FrmTimeLineExcluir_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load

        Call FormLoad()

    End Sub

    ''' <summary>
    ''' Only the lookup value is set here and errors are swallowed. Executar reads the lookup only
    ''' when ChkUnidade is checked, so this preselection has no effect on its own.
    ''' </summary>
    Public Sub StartParameters(ByVal RepositoryID As Integer)

        Try

            Me.GridLookUpEditRepositories.EditValue = RepositoryID

        Catch ex As Exception

        End Try

    End Sub


    Private Sub BtnExcluir_Click(sender As Object, e As System.EventArgs) Handles BtnExcluir.Click

        Call Executar()

    End Sub

    Private Sub BtnSair_Click(sender As Object, e As System.EventArgs) Handles BtnSair.Click

        Me.Close()

    End Sub

    Private Sub ChkUnidade_CheckStateChanged(sender As Object, e As System.EventArgs) Handles ChkUnidade.CheckStateChanged

        Try

            ' Unchecking also clears the value, so checking the box again requires a fresh
            ' selection before Executar will accept it.
            Me.GridLookUpEditRepositories.Enabled = ChkUnidade.Checked
            If Not ChkUnidade.Checked Then Me.GridLookUpEditRepositories.EditValue = Nothing

        Catch ex As Exception

        End Try

    End Sub

    Private Sub FormLoad()

        Try

            Call GetRepositories()

            ' Date(Year, Month, Day) drops the time part, so the selection is today's date at
            ' midnight.
            Me.MonthCalendar1.SelectionStart = New Date(Now.Year, Now.Month, Now.Day)
            Me.MonthCalendar1.SelectionStart = New Date(Now.Year, Now.Month, Now.Day)


        Catch ex As Exception

        End Try

    End Sub

    Private Function Executar() As Boolean

        Try

            ' The -1 is only kept when ChkUnidade is unchecked, and in that case the date-only
            ' delete is used and RepositoryID is never passed on.
            Dim RepositoryID As Integer = -1

            If Me.ChkUnidade.Checked Then

                ' Both Nothing and an empty string count as no selection. Exit Function then
                ' returns the default Boolean, which is False.
                If Me.GridLookUpEditRepositories.EditValue IsNot Nothing AndAlso CStr(Me.GridLookUpEditRepositories.EditValue) <> String.Empty Then

                    RepositoryID = CInt(Me.GridLookUpEditRepositories.EditValue)

                Else

                    MessageBox.Show(Me, "Selecione uma unidade antes de prosseguir!", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                    Exit Function

                End If

            End If

            Dim DataInicio As Date = Me.MonthCalendar1.SelectionStart

            Dim DataFim As Date = Me.MonthCalendar2.SelectionStart

            ' Equal dates are allowed. For example, a start of the 10th and an end of the 10th
            ' passes this check, while a start of the 11th and an end of the 10th is rejected.
            If DataInicio > DataFim Then
                MessageBox.Show(Me, "Verifique as datas selecionadas antes de prosseguir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                Return False
            End If

            Dim Exec1 As MsgBoxResult = MessageBox.Show(Me, "Você confirma a execução dessa operação?", _
                                                            My.Resources.Resource.msgBoxCaption, _
                                                            MessageBoxButtons.YesNo, _
                                                            MessageBoxIcon.Question)

            ' MessageBox.Show returns a DialogResult, and it is compared with MsgBoxResult.No
            ' here. This works because both enums use 7 for No.
            If Exec1 = MsgBoxResult.No Then Exit Function

            ' The Finally block restores the cursor on every path, including the early Exit
            ' Function and Return statements.
            System.Windows.Forms.Cursor.Current = Cursors.WaitCursor

            Dim Exec2 As Boolean

            If Me.ChkUnidade.Checked Then

                Exec2 = DClass.DelSchedulesByRepository(RepositoryID, DataInicio, DataFim)

            Else

                Exec2 = DClass.DelSchedulesByDate(DataInicio, DataFim)

            End If

            ' Select Case True runs the first case whose expression is True, so any result other
            ' than True falls through to the error message.
            Select Case True

                Case Exec2 = True
                    MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return True

                Case Else
                    MessageBox.Show(Me, "Erro ao excluir cronograma. A operação não foi concluída.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Return False

            End Select


        Catch ex As Exception
            ' The full exception text is shown only when ModMain.bShowError is set. Otherwise the
            ' failure is silent and the function still returns False.
            If ModMain.bShowError Then
                MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Exclamation, MessageBoxDefaultButton.Button1)
            End If
            Return False

        Finally

            System.Windows.Forms.Cursor.Current = Cursors.Default

        End Try

    End Function

    Private Sub GetRepositories()

        Try

            Dim dt As DSHelios.RepositoriesDataTable = DClass.GetRepositories

            Me.RepositoriesBindingSource.DataSource = dt

            Me.GridLookUpEditRepositories.Properties.DataSource = dt

        Catch ex As Exception

        End Try

    End Sub


    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try

            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})

            Else
                ' Setting TopLevel to False is required before Parent can be assigned to this
                ' form, so the window is drawn inside the dialog.
                If fStatusWnd Is Nothing Then
                    fStatusWnd = New FrmStatusWnd
                    fStatusWnd.TopLevel = False
                    fStatusWnd.TopMost = True
                    fStatusWnd.ControlBox = False
                    fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                    fStatusWnd.Parent = Me
                    fStatusWnd.BringToFront()

                    ' This handler is attached inside the Nothing check, so it is added only once
                    ' however many times the window is shown.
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
                Me.Invoke(d)
            Else
                ' If the window was never shown, this does nothing.
                If fStatusWnd IsNot Nothing Then
                    fStatusWnd.HideWindow()
                End If
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try


    End Sub

    ''' <summary>
    ''' The handler is empty, so a cancel from the progress window has no effect on this form.
    ''' </summary>
    Private Sub Cancelled()

    End Sub

End Class
