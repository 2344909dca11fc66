Partial Public Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    'Exigido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private RepositoryID As Integer = 0
    Private RouteID As Integer = 0
    ''' <summary>
    ''' Integer.MinValue matches the DevExpress invalid row handle, meaning no row is focused yet.
    ''' </summary>
    Private focusedRowHandle As Integer = Integer.MinValue
    Private focusedRotHandle As Integer = Integer.MinValue

    Dim obj As New Object

    Public Sub New()
        InitializeComponent()
    End Sub

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)

        ' Components are released only on explicit disposal, never from the finalizer.
        If disposing AndAlso components IsNot Nothing Then

            components.Dispose()

        End If

        MyBase.Dispose(disposing)

    End Sub

End Class
