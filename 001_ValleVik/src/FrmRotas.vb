' Partial DevExpress form whose constructor builds the designer components and whose Dispose
' releases that container before the base form; it also holds form-level fields, including a table
' created per instance.
Imports ValleVik.HeliosProxy
Imports DevExpress.XtraReports.UI
Imports MapControl
Imports System.ServiceModel


<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Skipped when called from finalization or when the designer created no container.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in every case so the base form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public MyTab As Integer = 0
    Dim rdt As New DSHelios.RoteiroDataTable
    Dim rdr As DSHelios.RoteiroRow

    Dim Ris As RiscoClass
    Dim RouteMode As String = ""
    Dim Coordenadas As String = ""
    Dim fPDRList As FrmPDRList

    Private fStatusWnd As FrmStatusWnd

    Public Sub New()
        InitializeComponent()
    End Sub

End Class
