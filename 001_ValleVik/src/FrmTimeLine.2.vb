' Sets up the timeline form when it is first shown and tears it down when it closes. On show it
' hides the detail tab, loads delay reasons and the tracking grid, sets the day to today, creates
' an empty task queue and events table, and only then subscribes to the shared new-event
' notification. On close it cancels any running background worker and drops that subscription.
#Region "Imports"
Imports System.ServiceModel
Imports System.Threading
Imports HeliosProxy
Imports DevExpress.XtraGrid
Imports MapAPI.IconFont
Imports MapAPI
Imports GMap.NET
Imports DevExpress.Utils
Imports DevExpress.LookAndFeel
Imports DevExpress.XtraGrid.Views.BandedGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraSplashScreen
Imports DevExpress.XtraEditors.Repository
Imports Microsoft.VisualBasic.PowerPacks
#End Region

Partial Public Class FrmTimeLine
    Inherits DevExpress.XtraEditors.XtraForm

#Region "Declares"
    Dim WithEvents ShapeContainer1 As ShapeContainer
    Dim WithEvents LineShape1 As LineShape
#End Region

#Region "Events"
#End Region

#Region "Load"
    Private Sub FrmTimeLine_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
    End Sub
#End Region

#Region "ShownTimeLine"
    Private Sub XtraFrmTimeLine_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        Try
            Cursor.Current = System.Windows.Forms.Cursors.WaitCursor
            ' Pumping messages here lets the wait cursor appear before the slow loading calls run.
            Application.DoEvents()
            XtraTabPageDetail.PageVisible = False
            XtraTabControlMain.SelectedTabPageIndex = 0

            GetDelayReasons()
            GetTrackingGrid()
            ' Building the date from year, month and day drops the time of day, so the editor
            ' holds midnight.
            DateEditDay.EditValue = New Date(Now.Year, Now.Month, Now.Day)
            Tasks = New Queue
            dte = New DSHelios.EventsDataTable
            ' Skips the subscription if the form was disposed during loading.
            If IsDisposed Then Return
            AddHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception
            MessageBox.Show(Me, ex.Message, Text)
        Finally
            ' This restores the cursor whether or not loading failed.
            Cursor.Current = System.Windows.Forms.Cursors.Default
        End Try
    End Sub
#End Region

#Region "ClosingTimeLine"
    Private Sub FrmTimeLine_FormClosing(sender As Object, e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            If BWorker.IsBusy Then
                BWorker.CancelAsync()
            End If
            ' Without this, the shared event would keep referencing the closed form and keep
            ' calling its handler.
            RemoveHandler ModMain.DClass.NewEventReceived, AddressOf OnEventReceived
        Catch ex As Exception

        End Try
    End Sub
#End Region

End Class
