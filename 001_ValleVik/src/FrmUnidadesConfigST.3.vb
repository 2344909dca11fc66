' Subscribes OnEventReceived to DClass.NewEventReceived on load, after creating a new Tasks queue;
' on closing it sets MeClosing, unsubscribes, and cancels BWorker if it is running.
Imports ValleVik.ModMain
Imports DevExpress.XtraGrid.Columns

Partial Public Class FrmUnidadesConfigST
    Inherits DevExpress.XtraEditors.XtraForm

    Public Event ShowWindowPanel As ShowWindowPanelEventHandler
    Public Event ShowRuleWindow As ShowRuleWindowEventHandler

    Private Sub FrmUnidadesConfigST_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try

            Tasks = New Queue

            AddHandler DClass.NewEventReceived, AddressOf OnEventReceived

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmUnidadesConfigST_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try

            MeClosing = True
            ' Pairs with the AddHandler in Load, so the closed form stops getting events.
            RemoveHandler DClass.NewEventReceived, AddressOf OnEventReceived
            ' CancelAsync only requests cancellation and does not wait for the worker.
            If BWorker.IsBusy Then BWorker.CancelAsync()

        Catch ex As Exception

        End Try
    End Sub

End Class
