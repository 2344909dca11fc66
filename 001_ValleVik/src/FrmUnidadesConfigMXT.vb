' Loads a unit's configuration parameters into an editable vertical grid, and queues event rows
' pushed by DClass.NewEventReceived so a BackgroundWorker can process them off the UI thread. Load
' creates the queue and then subscribes to the event. FormClosing sets MeClosing, unsubscribes and
' asks the worker to cancel. OnEventReceived enqueues each row and starts the worker when it is
' idle. DoWork drains the queue through UpdateInterface, and RunWorkerCompleted reports the
' outcome via ShowWindowPanel and restarts the worker if rows are still waiting.
' ShowProgressWindow and HideProgressWindow move onto the UI thread and drive one embedded status
' window.
Imports System
Imports System.Data.SqlClient
Imports System.Collections.Generic
Imports System.Xml.XPath
Imports System.Threading
Imports System.Collections
Imports System.ComponentModel
Imports System.Device.Location
Imports DevExpress.Utils
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraGrid.Views.Grid.ViewInfo
Imports DevExpress.XtraBars
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Repository
Imports DevExpress.XtraNavBar
Imports System.Math

Public Class FrmUnidadesConfigMXT
    Private UnitID As String = String.Empty
    Private RepositoryID As Integer
    Private rvs As DataClass.NewItemStruct

    Private dtu As DSHelios.UnitConfigDataTable
    Private dru As DSHelios.UnitConfigRow

    Private dti As DSHelios.UnitDevicesDataTable
    Private dri As DSHelios.UnitDevicesRow

    ''' <summary>
    ''' The event thread and the worker both use this queue, and every Enqueue and Dequeue happens
    ''' under Tasks.SyncRoot.
    ''' </summary>
    Dim Tasks As Queue
    Private dt As DSHelios.EventsDataTable
    ''' <summary>
    ''' DoWork overwrites this field with each dequeued row, so it always holds the row processed
    ''' most recently.
    ''' </summary>
    Private dr As DSHelios.EventsRow
    Public Delegate Sub UpdateInterfaceCallBack(ByVal dr As DSHelios.EventsRow)

    ''' <summary>
    ''' RunWorkerCompleted reads this flag so that the worker is not restarted once the form has
    ''' begun closing.
    ''' </summary>
    Private MeClosing As Boolean = False

    Public Event ShowWindowPanel(ByVal value As String)
    Public Event ShowRuleWindow()

    ''' <summary>
    ''' DoWork holds this lock for its whole drain loop, so only one loop can dequeue at a time.
    ''' </summary>
    Private obj As New Object

    ''' <summary>
    ''' This window is created on the first ShowProgressWindow call and reused afterwards, so there
    ''' is at most one instance per form.
    ''' </summary>
    Private fStatusWnd As FrmStatusWnd

    Private Sub FrmUnidadesConfigST_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Tasks = New Queue
            ' The queue is created before the handler is attached, so OnEventReceived never finds
            ' Tasks as Nothing.
            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmUnidadesConfigST_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            MeClosing = True

            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
            ' CancelAsync only sets CancellationPending. The DoWork loop checks it before each
            ' row, so a row already in progress still finishes.
            If BWorker.IsBusy() Then BWorker.CancelAsync()

        Catch ex As Exception

        End Try
    End Sub

    Public Sub GetUnitConfig(ByVal UnID As String)
        Try
            Dim dt As DSHelios.UnitConfigDataTable

            XtraTabCtrl.SelectedTabPage = XtraTabPage1

            Dim rie As New RepositoryItemSpinEdit
            Dim cbe As New RepositoryItemComboBox

            dt = DClass.GetUnitConfig(UnID)
            VGridControl1.Rows.Clear()

            ' Only rows with CategoryID 8 produce grid rows, and every other category branch adds
            ' nothing.
            For Each dr As DSHelios.UnitConfigRow In dt
                'Geral
                If dr.CategoryID = 1 Then
                ElseIf dr.CategoryID = 2 Then
                ElseIf dr.CategoryID = 3 Then
                    'Motor
                ElseIf dr.CategoryID = 4 Then
                    'Bateria
                ElseIf dr.CategoryID = 5 Then
                ElseIf dr.CategoryID = 6 Then
                ElseIf dr.CategoryID = 7 Then
                    'Pedal/Acelerador
                ElseIf dr.CategoryID = 8 Then
                    'Escovas
                    Dim cr As DevExpress.XtraVerticalGrid.Rows.CategoryRow
                    Dim er As DevExpress.XtraVerticalGrid.Rows.EditorRow
                    ' The category row is created only while the grid is still empty, which is the
                    ' first category-8 row after Clear. A VB block-local declared without an
                    ' initializer keeps its value across loop iterations, so later rows are added
                    ' under that same cr. For example, three category-8 rows of types N, B and A
                    ' give one category row with three children.
                    If VGridControl1.Rows.Count = 0 Then
                        cr = New DevExpress.XtraVerticalGrid.Rows.CategoryRow(dr.Category)
                        VGridControl1.Rows.Add(cr)
                    End If
                    ' The type letter selects the editor: A gives a plain string row, N gives an
                    ' integer spin editor and B gives a two-choice combo.
                    If dr.Type = "A" Then
                        er = New DevExpress.XtraVerticalGrid.Rows.EditorRow
                        er.Properties.Caption = dr.Parameter
                        er.Properties.UnboundType = DevExpress.Data.UnboundColumnType.String
                        cr.ChildRows.Add(er)
                    ElseIf dr.Type = "N" Then
                        er = New DevExpress.XtraVerticalGrid.Rows.EditorRow
                        er.Properties.Caption = dr.Parameter
                        cr.ChildRows.Add(er)

                        ' Each N row gets its own bounded editor. With Minimum 0 and Maximum 100,
                        ' and IsFloatValue False, the user can enter only whole numbers from 0 to
                        ' 100.
                        rie = New RepositoryItemSpinEdit
                        rie.MaxValue = dr.Maximum
                        rie.MinValue = dr.Minimum
                        rie.IsFloatValue = False
                        er.Properties.UnboundType = DevExpress.Data.UnboundColumnType.Integer
                        er.Properties.RowEdit = rie
                        er.Properties.Value = dr.Value
                    ElseIf dr.Type = "B" Then
                        er = New DevExpress.XtraVerticalGrid.Rows.EditorRow
                        er.Properties.Caption = dr.Parameter
                        cr.ChildRows.Add(er)

                        ' The combo offers only the two listed words, while the initial value is
                        ' copied unchanged from dr.Value.
                        cbe = New RepositoryItemComboBox
                        cbe.Items.Add("Verdadeiro")
                        cbe.Items.Add("Falso")
                        er.Properties.UnboundType = DevExpress.Data.UnboundColumnType.String
                        er.Properties.RowEdit = cbe
                        er.Properties.Value = dr.Value
                    End If
                    'Agitador

                ElseIf dr.CategoryID = 9 Then
                ElseIf dr.CategoryID = 10 Then
                ElseIf dr.CategoryID = 11 Then
                ElseIf dr.CategoryID = 12 Then
                ElseIf dr.CategoryID = 13 Then
                ElseIf dr.CategoryID = 14 Then

                ElseIf dr.CategoryID = 15 Then
                    'Fluxo
                End If
            Next
        Catch ex As Exception
            ' Error dialogs appear only when the shared bShowError flag is set.
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "GetUnitSettings", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub ClearUnitSettings()

    End Sub

    Private Sub OnEventReceived(ByVal dr As DSHelios.EventsRow)
        Try
            ' A Nothing row is dropped and never reaches the queue.
            If dr Is Nothing Then Exit Sub

            SyncLock Tasks.SyncRoot
                Tasks.Enqueue(dr)
                ' The worker starts only when it is idle. If it is busy, the running loop picks
                ' the row up, or RunWorkerCompleted does when the loop has just ended.
                If Not BWorker.IsBusy() Then
                    BWorker.WorkerReportsProgress = True
                    BWorker.RunWorkerAsync()
                End If
            End SyncLock
        Catch ex As Exception
            If bShowError Then
                MessageBox.Show(Me, ex.ToString, "onEventReceived", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End If
        End Try
    End Sub

    Private Sub BWorker_DoWork(sender As Object, e As System.ComponentModel.DoWorkEventArgs) Handles BWorker.DoWork
        SyncLock obj
            ' And evaluates both operands. Reading Count outside SyncRoot is acceptable here
            ' because this loop is the only consumer.
            While Tasks.Count > 0 And BWorker.CancellationPending = False
                Try
                    ' The number of remaining rows is passed as the progress value.
                    BWorker.ReportProgress(Tasks.Count)
                    Dim ev As Object
                    SyncLock Tasks.SyncRoot
                        ev = Tasks.Dequeue
                        ' Assigning the dequeued Object to the typed row field relies on an
                        ' implicit late-bound conversion.
                        dr = ev
                    End SyncLock
                    UpdateInterface(dr)
                Catch ex As Exception
                    If bShowError Then
                        MessageBox.Show(ex.ToString, "ProcessTasks", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End If
                End Try
            End While
        End SyncLock
    End Sub
    Private Sub BWorker_ProgressChanged(sender As Object, e As System.ComponentModel.ProgressChangedEventArgs) Handles BWorker.ProgressChanged
    End Sub
    ''' <summary>
    ''' e.Error is set only for an exception that escapes DoWork's inner Try. Failures inside that
    ''' Try are shown there and still end with "OK".
    ''' </summary>
    Private Sub BWorker_RunWorkerCompleted(sender As Object, e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BWorker.RunWorkerCompleted
        If e.Error IsNot Nothing Then
            RaiseEvent ShowWindowPanel(e.Error.Message)
        ElseIf e.Cancelled Then
            RaiseEvent ShowWindowPanel("Cancelado pelo usuário.")
        Else
            RaiseEvent ShowWindowPanel("OK")
        End If
        SyncLock Tasks.SyncRoot
            ' A row enqueued after the loop's last Count check but before the worker stopped would
            ' otherwise stay queued until the next event arrives.
            If Not MeClosing AndAlso Tasks.Count > 0 AndAlso Not BWorker.IsBusy() Then BWorker.RunWorkerAsync()
        End SyncLock
    End Sub

    Private Sub UpdateInterface(ByVal dr As DSHelios.EventsRow)
        Try

        Catch ex As Exception

        End Try
    End Sub

    Private Delegate Sub ShowProgressWindowDelegate(Caption As String, Description As String)
    Private Sub ShowProgressWindow(ByVal Caption As String, ByVal Description As String)
        Try
            ' Invoke blocks the calling thread until the UI thread has run the same method with
            ' the same arguments.
            If Me.InvokeRequired Then
                Dim d As New ShowProgressWindowDelegate(AddressOf ShowProgressWindow)
                Me.Invoke(d, New Object() {Caption, Description})
            Else
                If fStatusWnd Is Nothing Then
                  fStatusWnd = New FrmStatusWnd
                  ' TopLevel False lets the window be parented inside this form as a child control
                  ' rather than as a separate window.
                  fStatusWnd.TopLevel = False
                  fStatusWnd.TopMost = True
                  fStatusWnd.ControlBox = False
                  fStatusWnd.FormBorderStyle = Windows.Forms.FormBorderStyle.None
                  fStatusWnd.Parent = Me
                  fStatusWnd.BringToFront()
                  ' Because the handler is attached only on creation, Cancelled is subscribed
                  ' exactly once.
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
    Private Sub HideProgressWindow()
        Try
            If Me.InvokeRequired Then
                Dim d As New HideProgressWindowDelegate(AddressOf HideProgressWindow)
                Me.Invoke(d)
            Else
                ' Hiding keeps the instance, so the next ShowProgressWindow call reuses it without
                ' building it again.
                If fStatusWnd IsNot Nothing Then fStatusWnd.HideWindow()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.ToString, "CloseProgressWindow", MessageBoxButtons.OK, MessageBoxIcon.Information)
        End Try
    End Sub

    ''' <summary>
    ''' The status window's Cancelled event is routed here.
    ''' </summary>
    Private Sub Cancelled()
    End Sub

End Class
