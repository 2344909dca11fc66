Imports System.ComponentModel
Imports DevExpress.Utils
Imports DevExpress.XtraEditors
Imports DevExpress.XtraEditors.Controls
Partial Public Class FrmUnidadesConfigTK
    Inherits DevExpress.XtraEditors.XtraForm

    Private UnitID As String = String.Empty
    Private MeClosing As Boolean = False

    Private obj As New Object

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on explicit disposal; during finalization they may already
        ' be collected.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Always call the base so the form's own resources are freed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
End Class
