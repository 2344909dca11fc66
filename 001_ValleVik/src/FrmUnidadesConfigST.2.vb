Imports DevExpress.XtraEditors.Controls
Imports DevExpress.XtraEditors
Imports DevExpress.XtraCharts
Imports FMS_HELIOS_GP.Utils

Partial Public Class FrmUnidadesConfigST
    Inherits DevExpress.XtraEditors.XtraForm

#Region " Private Members "

    Private UnitID As String = String.Empty
    Private MeClosing As Boolean = False

    Private obj As New Object()

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Managed components are released only on an explicit Dispose; on the finalizer path
        ' (disposing False) they may already be finalized.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always runs, so the base form frees its own resources either way.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer

End Class
