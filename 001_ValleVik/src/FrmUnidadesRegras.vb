' Partial DevExpress XtraForm declaring the designer component container, a public event and
' private fields shared with the class's other partial declarations.
Imports ValleVik.Env
Imports System.Drawing.Drawing2D

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmUnidadesRegras
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private Tip As ReferenciaTipoClass
    ''' <summary>
    ''' Public, so outside code can subscribe with a ShowWindowPanelEventHandler delegate.
    ''' </summary>
    Public Event ShowWindowPanel As ShowWindowPanelEventHandler
    Private fStatusWnd As FrmStatusWnd
    Private ck As ListViewItemSorterClass

End Class
