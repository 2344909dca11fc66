' Runs a wizard that records a schedule for a unit chosen from one grid, either against a route
' picked from a second grid (MenuIndex 0) or as a new schedule header with a typed name and type
' (MenuIndex 1). SelectedPageChanging rewrites the target page so each mode skips the pages it
' doesn't use. FocusedRowChanged handlers keep the grid row indexes current, and
' SelectedPageChanged copies them into the ID fields and builds the summary and weekday mask when
' the completion page opens. FinishClick then runs Executar, which validates, confirms, calls
' DClass and raises WizardDone, so the order is: reach the completion page first, then finish.
Imports ValleVik.ModFunctions
Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraNavBar
Imports DevExpress.XtraBars
Imports System.ComponentModel
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraWizard

Public Class FrmTimeLineNewWzd
    ''' <summary>
    ''' Unit and route values are filled only when the completion page is shown, and Executar reads
    ''' them from there; -1 means not yet chosen, and RouteID stays -1 in the new-route mode.
    ''' </summary>
    Private RepositoryID As Integer = -1
    Private Repository As String = ""
    Private RouteID As Integer = -1
    Private Route As String = ""
    Private TypeID As Integer = -1

    ''' <summary>
    ''' Focused row handles of the route and unit grids, kept live by the FocusedRowChanged
    ''' handlers; Executar refuses to run while the one it needs is negative.
    ''' </summary>
    Private RotIx As Integer = -1
    Private RepIx As Integer = -1
    ''' <summary>
    ''' MenuIndex copies RadioGroupMenu.SelectedIndex and picks the mode (0 or 1). WeekDays holds
    ''' the BinaryToDecimal result of the weekday bit string built on the completion page.
    ''' </summary>
    Private MenuIndex As Integer = 0
    Private WeekDays As Integer = 0

    ''' <summary>
    ''' Raised after a successful save with the numeric year, month and day of the schedule's start
    ''' date.
    ''' </summary>
    Public Event WizardDone(ByVal ano As Integer, ByVal mes As Integer, ByVal dia As Integer)
    ''' <summary>
    ''' Status window created on first use by ShowProgressWindow and reused after that.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    ''' <summary>
    ''' Used by the progress helpers to call themselves again on the UI thread.
    ''' </summary>
    Private Delegate Sub ShowProgressWindowDelegate(ByVal Caption As String, ByVal Description As String)
    Private Delegate Sub HideProgressWindowDelegate()

    Private Sub FrmTimeLineNewWzd_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.FormLoad()
    End Sub

    ''' <summary>
    ''' Fires on user clicks and also when GetRoutesList sets FocusedRowHandle to 0, so RotIx
    ''' becomes 0 after a non-empty load without any click.
    ''' </summary>
    Private Sub ViewRotas_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewRotas.FocusedRowChanged
        Me.RotIx = Me.ViewRotas.FocusedRowHandle
    End Sub

    Private Sub ViewUnidades_FocusedRowChanged(ByVal sender As Object, ByVal e As DevExpress.XtraGrid.Views.Base.FocusedRowChangedEventArgs) Handles ViewUnidades.FocusedRowChanged
        Me.RepIx = Me.ViewUnidades.FocusedRowHandle
    End Sub

    ''' <summary>
    ''' The handler sets e.Page to reroute the wizard by MenuIndex, ignoring the default next or
    ''' previous page. For example, in mode 1 Next on the welcome page goes straight to the name
    ''' page and skips the route grid, and Back from the name page returns to the welcome page. Any
    ''' exception is swallowed and the default page change goes ahead.
    ''' </summary>
    Private Sub WizardControlRota_SelectedPageChanging(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardPageChangingEventArgs) Handles WzdTimeLine.SelectedPageChanging
        Try
            If e.Direction = Direction.Forward Then
                If e.PrevPage Is Me.WizardPageWelcome Then
                    If Me.MenuIndex = 0 Then
                        e.Page = Me.WizardPageRota
                        ' PnlControle is shown only in mode 1 on the name page; the route-page
                        ' path hides it again.
                        Me.PnlControle.Visible = False
                    ElseIf Me.MenuIndex = 1 Then
                        e.Page = Me.WizardPageNomeRota
                        Me.PnlControle.Visible = True
                    End If
                    ' Clears the name on each pass through the welcome page, so a name typed in
                    ' one mode is not carried into the other.
                    Me.TxtRota.Text = ""
                ElseIf e.PrevPage Is Me.WizardPageRota Then
                    e.Page = Me.WizardPageNomeRota
                    ' Prefills the name with the focused route's name; the user may still edit it,
                    ' and the edited text is what gets saved.
                    Me.TxtRota.Text = Me.ViewRotas.GetRowCellValue( _
                        Me.ViewRotas.FocusedRowHandle, Me.colRoute)
                    Me.PnlControle.Visible = False
                ElseIf e.PrevPage Is Me.WizardPageNomeRota Then
                    ' Setting e.Page back to the current page holds the wizard there until a
                    ' non-empty name is entered.
                    If Me.TxtRota.Text = "" Then
                        MessageBox.Show(Me, _
                            "Digite um nome para essa rota antes de prosseguir!", _
                            My.Resources.Resource.msgBoxCaption, _
                            MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                        e.Page = Me.WizardPageNomeRota
                    Else
                        e.Page = Me.WizardPageUnidade
                    End If
                ElseIf e.PrevPage Is Me.WizardPageUnidade Then
                    ' Each mode has its own schedule page: mode 0 uses the date edits and weekday
                    ' checks, and mode 1 takes its single date from MonthCalendar.
                    If Me.MenuIndex = 0 Then
                        e.Page = Me.WizardPageCronograma
                    ElseIf Me.MenuIndex = 1 Then
                        e.Page = Me.WizardPageCronograma2
                    End If
                ElseIf e.PrevPage Is Me.WizardPageCronograma Then
                    e.Page = Me.WizardPageCompletion
                    LabelControlInfo.Text = "Ao finalizar esse assistente, você ainda poderá utilizar os botões para inserir e remover pontos de referência na rota selecionada."
                ElseIf e.PrevPage Is Me.WizardPageCronograma2 Then
                    e.Page = Me.WizardPageCompletion
                    LabelControlInfo.Text = "Ao finalizar esse assistente, utilize os botões para inserir e remover os pontos de referência da rota criada."
                End If
            ElseIf e.Direction = Direction.Backward Then
                ' Backward moves mirror the forward map, so Back retraces the path the mode took.
                If e.PrevPage Is Me.WizardPageCompletion Then
                    If Me.MenuIndex = 0 Then
                        e.Page = Me.WizardPageCronograma
                    ElseIf Me.MenuIndex = 1 Then
                        e.Page = Me.WizardPageCronograma2
                    End If
                ElseIf e.PrevPage Is Me.WizardPageCronograma Then
                    e.Page = Me.WizardPageUnidade
                ElseIf e.PrevPage Is Me.WizardPageCronograma2 Then
                    e.Page = Me.WizardPageUnidade
                ElseIf e.PrevPage Is Me.WizardPageUnidade Then
                    e.Page = Me.WizardPageNomeRota
                ElseIf e.PrevPage Is Me.WizardPageNomeRota Then
                    If Me.MenuIndex = 0 Then
                        e.Page = Me.WizardPageRota
                    ElseIf Me.MenuIndex = 1 Then
                        e.Page = Me.WizardPageWelcome
                    End If
                ElseIf e.PrevPage Is Me.WizardPageRota Then
                    e.Page = Me.WizardPageWelcome
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Only the completion page does any work. The listed pages exit at once, and pages with no
    ''' case (the name page and Cronograma2) match nothing, so nothing happens for them either.
    ''' </summary>
    Private Sub WizardControlRota_SelectedPageChanged(ByVal sender As Object, ByVal e As DevExpress.XtraWizard.WizardPageChangedEventArgs) Handles WzdTimeLine.SelectedPageChanged
        Try
            Select Case e.Page.Name
                Case "WizardPageWelcome" : Exit Sub

                Case "WizardPageUnidade" : Exit Sub

                Case "WizardPageRota" : Exit Sub

                Case "WizardPageCronograma" : Exit Sub

                ' The grid and text values are snapshotted here each time the completion page
                ' opens; Executar uses these fields, so to save any change the user must leave and
                ' re-enter this page.
                Case "WizardPageCompletion"
                    If Me.MenuIndex = 0 Then
                        Me.RepositoryID = Me.ViewUnidades.GetRowCellValue(Me.RepIx, colRepositoryID)
                        Me.Repository = Me.ViewUnidades.GetRowCellValue(Me.RepIx, colRepository)
                        ' The route ID comes from the grid but the route name comes from TxtRota,
                        ' so a renamed route keeps its original ID.
                        Me.RouteID = Me.ViewRotas.GetRowCellValue(Me.RotIx, colRouteID)
                        Me.Route = Me.TxtRota.Text

                        Me.LblUnidade.Text = Me.Repository
                        Me.LblRota.Text = Me.Route
                    ElseIf Me.MenuIndex = 1 Then
                        Me.RepositoryID = Me.ViewUnidades.GetRowCellValue(Me.RepIx, colRepositoryID)
                        Me.Repository = Me.ViewUnidades.GetRowCellValue(Me.RepIx, colRepository)
                        Me.RouteID = -1
                        Me.Route = Me.TxtRota.Text

                        Me.LblUnidade.Text = Me.Repository
                        Me.LblRota.Text = Me.Route

                        ' Radio index 0 maps to TypeID 1 and any other index maps to 2.
                        If Me.RadioGroupTipo.SelectedIndex = 0 Then
                            Me.TypeID = 1
                        Else
                            Me.TypeID = 2
                        End If
                    End If

                    'Cronograma
                    Dim ret As String = ""
                    ' The mask is eight characters: Sunday first through Saturday, then a fixed
                    ' trailing 0. For example, Monday and Wednesday checked gives "01010000". A
                    ' single date uses "11111110".
                    Dim bin As String = ""
                    If Me.MenuIndex = 0 Then
                        If Me.RadioGroupRepeticao.SelectedIndex = 0 Then
                            ' Single occurrence in mode 0, taken from DateEdit1.
                            ret = "Ocorre uma vez, no dia " & Convert.ToDateTime(Me.DateEdit1.EditValue).ToString("dd/MM/yyyy")
                            bin = "11111110"
                        Else
                            ' w collects the checked day names joined by ", " in the same order as
                            ' the mask bits.
                            Dim w As String = ""
                            ret = "Ocorre todo(a) "
                            If Me.ChkDom.Checked Then
                                w = "domingo"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkSeg.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "segunda"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkTer.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "terça"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkQua.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "quarta"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkQui.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "quinta"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkSex.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "sexta"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            If Me.ChkSab.Checked Then
                                w &= IIf(w.Length = 0, "", ", ") & "sábado"
                                bin &= "1"
                            Else
                                bin &= "0"
                            End If
                            ' The eighth position is always 0 in the recurring case.
                            bin &= "0"
                            ' The date range from DateEdit2 and DateEdit3 is appended after the
                            ' day list, in dd/MM/yyyy format.
                            w &= String.Format(" entre os dias {0:dd/MM/yyyy} e {1:dd/MM/yyyy}", _
                                Convert.ToDateTime(Me.DateEdit2.EditValue), _
                                Convert.ToDateTime(Me.DateEdit3.EditValue))
                            ret &= w
                        End If
                    ElseIf Me.MenuIndex = 1 Then
                        ' Mode 1 always describes a single date from MonthCalendar and uses the
                        ' same fixed mask.
                        ret = "Ocorre uma vez, no dia " & Me.MonthCalendar.SelectionStart.ToString("dd/MM/yyyy")
                        bin = "11111110"
                    End If
                    ' Computed in both modes, but Executar checks it only in mode 0.
                    Me.WeekDays = BinaryToDecimal(bin)

                    Me.LblCronograma.Text = ret
            End Select
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Executar returns True to cancel the Finish click, which keeps the wizard open after a
    ''' validation failure, a "No" answer or a save error. It returns False only after a successful
    ''' save.
    ''' </summary>
    Private Sub WizardControlRota_FinishClick(sender As Object, e As CancelEventArgs) Handles WzdTimeLine.FinishClick
        e.Cancel = Me.Executar()
    End Sub

    ''' <summary>
    ''' Read directly by navigation, so changing the mode changes how the next Next or Back is
    ''' routed.
    ''' </summary>
    Private Sub RadioGroupMenu_SelectedIndexChanged(sender As Object, e As EventArgs) Handles RadioGroupMenu.SelectedIndexChanged
        Me.MenuIndex = Me.RadioGroupMenu.SelectedIndex
    End Sub

    Private Sub BtnListaUnidades_Click(sender As Object, e As EventArgs) Handles BtnListaUnidades.Click
        Me.GetRepositoriesList()
    End Sub

    Private Sub BtnListaRotas_Click(sender As Object, e As EventArgs) Handles BtnListaRotas.Click
        Me.GetRoutesList()
    End Sub

    ''' <summary>
    ''' Any change here forces the repetition choice to recurring. Checking each day fires that
    ''' day's handler, which calls SetChkTodos. SetChkTodos unchecks ChkAll while some days are
    ''' still unchecked, then re-checks it once the last day is set, so the loop ends with all seven
    ''' days checked and ChkAll checked.
    ''' </summary>
    Private Sub ChkAll_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkAll.CheckStateChanged
        Try
            Me.RadioGroupRepeticao.SelectedIndex = 1
            If Me.ChkAll.CheckState = CheckState.Checked Then
                If Me.ChkSeg.CheckState = CheckState.Unchecked Then Me.ChkSeg.Checked = True
                If Me.ChkTer.CheckState = CheckState.Unchecked Then Me.ChkTer.Checked = True
                If Me.ChkQua.CheckState = CheckState.Unchecked Then Me.ChkQua.Checked = True
                If Me.ChkQui.CheckState = CheckState.Unchecked Then Me.ChkQui.Checked = True
                If Me.ChkSex.CheckState = CheckState.Unchecked Then Me.ChkSex.Checked = True
                If Me.ChkSab.CheckState = CheckState.Unchecked Then Me.ChkSab.Checked = True
                If Me.ChkDom.CheckState = CheckState.Unchecked Then Me.ChkDom.Checked = True
            ElseIf Me.ChkAll.CheckState = CheckState.Unchecked Then
                If Me.ChkSeg.CheckState = CheckState.Checked And _
                    Me.ChkTer.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkQua.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkQui.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkSex.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkSab.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkDom.CheckState = Windows.Forms.CheckState.Checked Then
                    If Me.ChkSeg.CheckState = CheckState.Checked Then Me.ChkSeg.Checked = False
                    If Me.ChkTer.CheckState = CheckState.Checked Then Me.ChkTer.Checked = False
                    If Me.ChkQua.CheckState = CheckState.Checked Then Me.ChkQua.Checked = False
                    If Me.ChkQui.CheckState = CheckState.Checked Then Me.ChkQui.Checked = False
                    If Me.ChkSex.CheckState = CheckState.Checked Then Me.ChkSex.Checked = False
                    If Me.ChkSab.CheckState = CheckState.Checked Then Me.ChkSab.Checked = False
                    If Me.ChkDom.CheckState = CheckState.Checked Then Me.ChkDom.Checked = False
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    Private Sub ChkSeg_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSeg.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkTer_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkTer.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkQua_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkQua.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkQui_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkQui.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkSex_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSex.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkSab_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkSab.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    Private Sub ChkDom_CheckStateChanged(sender As Object, e As EventArgs) Handles ChkDom.CheckStateChanged
        Me.SetChkTodos()
    End Sub

    ''' <summary>
    ''' Keeps ChkAll checked exactly while all seven days are checked, and switches the repetition
    ''' choice to recurring on any day change.
    ''' </summary>
    Private Sub SetChkTodos()
        Try
            Me.RadioGroupRepeticao.SelectedIndex = 1
            If Me.ChkAll.CheckState = CheckState.Checked Then
                ' While ChkAll is checked, one unchecked day is enough to uncheck it; that change
                ' re-enters ChkAll_CheckStateChanged.
                If Me.ChkSeg.CheckState = CheckState.Unchecked Or _
                    Me.ChkTer.CheckState = CheckState.Unchecked Or _
                    Me.ChkQua.CheckState = CheckState.Unchecked Or _
                    Me.ChkQui.CheckState = CheckState.Unchecked Or _
                    Me.ChkSex.CheckState = CheckState.Unchecked Or _
                    Me.ChkSab.CheckState = CheckState.Unchecked Or _
                    Me.ChkDom.CheckState = CheckState.Unchecked Then
                    Me.ChkAll.CheckState = CheckState.Unchecked
                End If
            Else
                ' While ChkAll is unchecked, checking the seventh day sets it; the re-entered
                ' handler then finds every day already checked and changes nothing.
                If Me.ChkSeg.CheckState = CheckState.Checked And _
                    Me.ChkTer.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkQua.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkQui.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkSex.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkSab.CheckState = Windows.Forms.CheckState.Checked And _
                    Me.ChkDom.CheckState = Windows.Forms.CheckState.Checked Then
                    Me.ChkAll.CheckState = CheckState.Checked
                End If
            End If
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' All three date edits start at today's date with no time part. Routes load before units, and
    ''' any exception is swallowed.
    ''' </summary>
    Private Sub FormLoad()
        Try
            Me.DateEdit1.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)
            Me.DateEdit2.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)
            Me.DateEdit3.EditValue = New DateTime(Now.Year, Now.Month, Now.Day)

            Me.GetRoutesList()
            Me.GetRepositoriesList()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Binds the unit grid to a freshly fetched table. Unlike GetRoutesList, it does not set grid
    ''' focus itself.
    ''' </summary>
    Private Sub GetRepositoriesList()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim dt As DSHelios.RepositoriesDataTable = DClass.GetRepositories()
            Me.RepositoriesBindingSource.DataSource = dt

            ' Passes the grid's current focused handle to RowSelected, which reads the row only
            ' when the handle is -1 or greater.
            If dt.Rows.Count > 0 Then Me.RowSelected(Me.ViewUnidades.FocusedRowHandle)
        Catch ex As System.Exception
            ' Load errors are shown only when bShowError is set; otherwise the grid keeps its
            ' previous binding without any message.
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetUnitsList", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            ' Pumps pending messages before the cursor is restored.
            Application.DoEvents()
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub GetRoutesList()
        Try
            Cursor.Current = Cursors.WaitCursor

            Dim dt As DSHelios.RoutesDataTable = DClass.GetRoutes()
            Me.RoutesBindingSource.DataSource = dt

            ' Focusing row 0 fires ViewRotas_FocusedRowChanged, which sets RotIx.
            If dt.Rows.Count > 0 Then Me.ViewRotas.FocusedRowHandle = 0
        Catch ex As System.Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "GetRoutesList", MessageBoxButtons.OK, MessageBoxIcon.Error)
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Sub

    Private Sub RowSelected(ByVal e As Integer)
        Try
            If e > -1 Then
                Dim dr As DSHelios.RepositoriesRow = ViewUnidades.GetDataRow(e)
            End If
        Catch ex As Exception
            If bShowError Then MessageBox.Show(Me, ex.ToString, "RowChanged", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in this order: route selection (mode 0 only), unit selection, weekday mask and
    ''' date range (mode 0 only), then user confirmation, and only then the save. Every early exit
    ''' returns True, which cancels Finish.
    ''' </summary>
    Private Function Executar() As Boolean
        Try
            ' RotIx is checked only in the existing-route mode. The new-route path does not use
            ' RotIx.
            If Me.MenuIndex = 0 AndAlso Me.RotIx < 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmRotaObc_select_route, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return True
            End If
            If Me.RepIx < 0 Then
                MessageBox.Show(Me, My.Resources.Resource.frmRotaObc_select_unit, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
                Return True
            End If

            If Me.MenuIndex = 0 Then
                ' In mode 0 the DateEdit2 to DateEdit3 range is compared whatever repetition is
                ' chosen; equal dates pass.
                If Me.WeekDays = 0 Then
                    MessageBox.Show(Me, "Verifique os dias da semana selecionados antes de prosseguir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                    Return True
                Else
                    Dim dt1, dt2 As DateTime
                    dt1 = Convert.ToDateTime(Me.DateEdit2.EditValue)
                    dt2 = Convert.ToDateTime(Me.DateEdit3.EditValue)

                    If dt1 > dt2 Then
                        MessageBox.Show(Me, "Verifique as datas selecionadas antes de prosseguir.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                        Return True
                    End If
                End If
            End If

            ' Answering No cancels Finish and leaves every field as it was, so the user can adjust
            ' and finish again.
            If MessageBox.Show(Me, _
                "Você confirma a execução dessa operação?", _
                My.Resources.Resource.msgBoxCaption, _
                MessageBoxButtons.YesNo, MessageBoxIcon.Question) = Windows.Forms.DialogResult.No Then
                Return True
            End If

            Cursor.Current = Cursors.WaitCursor

            ' Dates are formatted as yyyyMMdd. Characters 0–3 are the year, 4–5 the month and 6–7
            ' the day, and CInt turns a two-digit part such as "05" into 5 for WizardDone.
            Dim dt_ini, dt_fin As String
            dt_ini = ""
            dt_fin = ""
            ' err stays 0 unless the DClass call reports a nonzero ErrID, which sets it to 2.
            Dim err As Integer = 0

            If err = 0 Then
                If Me.MenuIndex = 0 Then
                    ' Repetition index 0 saves a one-day schedule from DateEdit1, so start and end
                    ' are the same; index 1 saves the DateEdit2–DateEdit3 range.
                    Select Case Me.RadioGroupRepeticao.SelectedIndex
                        Case 0
                            dt_ini = Convert.ToDateTime(Me.DateEdit1.EditValue).ToString("yyyyMMdd")
                            dt_fin = dt_ini
                        Case 1
                            dt_ini = Convert.ToDateTime(Me.DateEdit2.EditValue).ToString("yyyyMMdd")
                            dt_fin = Convert.ToDateTime(Me.DateEdit3.EditValue).ToString("yyyyMMdd")
                    End Select
                    ' Sends the route ID, the possibly renamed route, both dates and the weekday
                    ' mask as a decimal string. WizardDone is raised before the success message
                    ' box appears.
                    If DClass.NewSchedule(Me.RepositoryID, Me.RouteID, Me.Route, dt_ini, dt_fin, CStr(Me.WeekDays)).ErrID = 0 Then
                        RaiseEvent WizardDone(CInt(dt_ini.Substring(0, 4)), CInt(dt_ini.Substring(4, 2)), CInt(dt_ini.Substring(6, 2)))
                    Else
                        err = 2
                    End If
                ElseIf Me.MenuIndex = 1 Then
                    dt_ini = Convert.ToDateTime(Me.MonthCalendar.SelectionStart).ToString("yyyyMMdd")
                    dt_fin = dt_ini
                    ' The new-route header takes the type, unit, typed name and one start date; no
                    ' weekday mask or end date is sent.
                    If DClass.NewScheduleHeader(Me.TypeID, Me.RepositoryID, Me.Route, dt_ini).ErrID = 0 Then
                        RaiseEvent WizardDone(CInt(dt_ini.Substring(0, 4)), CInt(dt_ini.Substring(4, 2)), CInt(dt_ini.Substring(6, 2)))
                    Else
                        err = 2
                    End If
                End If
            End If

            ' Only err 0 returns False, letting the wizard finish; each other code shows a message
            ' and keeps the wizard open.
            If err = 0 Then
                MessageBox.Show(Me, My.Resources.Resource.msgRecorded, My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
                Return False
            ElseIf err = 1 Then
                MessageBox.Show(Me, "Erro ao embarcar rota. A operação não foi concluída.", My.Resources.Resource.msgBoxCaption, MessageBoxButtons.OK, MessageBoxIcon.Warning)
                Return True
            ElseIf err = 2 Then
                MessageBox.Show(Me, "Erro ao criar cronograma. A operação não foi concluída.")
                Return True
            End If
        Catch ex As System.Exception
            ' Any exception, including a failing DClass call, keeps the wizard open; the details
            ' are shown only when bShowError is set.
            If bShowError Then MessageBox.Show(Me, ex.ToString, My.Resources.Resource.msgBoxCaptionError, MessageBoxButtons.OK, MessageBoxIcon.Warning, MessageBoxDefaultButton.Button1)
            Return True
        Finally
            Cursor.Current = Cursors.Default
        End Try
    End Function

    ''' <summary>
    ''' When called off the UI thread, it re-invokes itself on the UI thread with the same
    ''' arguments. On first use it creates the status window as a borderless child control of this
    ''' form and attaches the Cancelled handler once, so later calls only update and raise the
    ''' window.
    ''' </summary>
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            If InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Invoke(d, New Object() {Caption, Description})
            Else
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
            MessageBox.Show(ex.ToString, "ShowProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' Uses the same thread marshalling as ShowProgressWindow, and does nothing if the status
    ''' window was never created.
    ''' </summary>
    Private Sub HideProgressWindow()
        Try
            If InvokeRequired Then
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

    Private Sub Cancelled()
    End Sub

End Class
