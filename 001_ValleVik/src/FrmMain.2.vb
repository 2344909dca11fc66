' Declares the main form's constructor, a sound player and an alert flag, and frees
' designer-created components when the form is disposed.
Imports DevExpress.XtraEditors
Imports DevExpress.XtraBars
Imports DevExpress.XtraGrid
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.Utils
Imports Google.KML
Imports DevExpress.XtraCharts
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGauges.Core.Base
Imports DevExpress.XtraGauges.Core.Drawing
Imports DevExpress.XtraGauges.Base
Imports DevExpress.XtraGauges.Win.Gauges.Digital
Imports DevExpress.XtraGauges.Win
Imports DevExpress.XtraGauges.Core.Model.StyleProviders
Partial Public Class FrmMain
    Inherits DevExpress.XtraEditors.XtraForm

    ''' <summary>
    ''' WithEvents lets handlers for the player's events attach through Handles clauses.
    ''' </summary>
    Private WithEvents Player As New Media.SoundPlayer

    Private PlayAlert As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal, not during finalization, and only
        ' when the designer created the container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
