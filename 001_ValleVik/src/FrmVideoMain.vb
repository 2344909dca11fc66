Imports System.Data.SqlClient
Imports System.ComponentModel
Imports DevExpress.Utils.Drawing
Imports DevExpress.XtraGrid.Columns
Imports DevExpress.XtraGrid.Views.Base
Imports DevExpress.Utils.Menu
Imports System.Device.Location
Imports System.Environment
Imports DevExpress.XtraGauges.Core.Model
Imports DevExpress.XtraGrid
Imports DevExpress.Utils
Imports DevExpress.XtraGrid.Views.Grid
Imports DevExpress.XtraBars
Imports DevExpress.XtraNavBar
Imports System.Threading

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    'Requerido pelo Windows Form Designer

    Friend WithEvents XtraTabPageVideo As DevExpress.XtraTab.XtraTabPage
    ''' <summary>
    ''' Because these fields are declared WithEvents, any handler in the class whose Handles clause
    ''' names one of them is attached when the field is assigned. If the field is later reassigned,
    ''' the handler moves from the old control to the new one, so each control should be assigned
    ''' once during form setup.
    ''' </summary>
    Friend WithEvents LayoutControlMain As DevExpress.XtraLayout.LayoutControl
    ''' <summary>
    ''' Layout items place controls inside a LayoutControl, and a control hosted by an item is sized
    ''' by the layout rather than by its own bounds.
    ''' </summary>
    Friend WithEvents LayoutControlGroup1 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItemTabs As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemCam1 As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' Each SplitContainerControl has exactly two panels, Panel1 and Panel2, so any further
    ''' division of the form needs another nested split container.
    ''' </summary>
    Friend WithEvents SplitContainerControlForm As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents SplitContainerControlUnits As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LayoutControlAuxCam As DevExpress.XtraLayout.LayoutControl
    Friend WithEvents LayoutControlGroup2 As DevExpress.XtraLayout.LayoutControlGroup
    Friend WithEvents LayoutControlItemCam4 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemCam3 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents LayoutControlItemCam2 As DevExpress.XtraLayout.LayoutControlItem
    Friend WithEvents txtEndereco As System.Windows.Forms.TextBox
    Friend WithEvents GroupControlIO As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlCmd As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControlMap As DevExpress.XtraEditors.GroupControl
    Friend WithEvents SplitContainerControlMap As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents LayoutControlItemMap As DevExpress.XtraLayout.LayoutControlItem
    ''' <summary>
    ''' A DropDownButton raises Click from its main part and opens whatever is set as its
    ''' DropDownControl from the arrow part.
    ''' </summary>
    Friend WithEvents DropDownButtonRota As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents DropDownButtonRef As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents BtnLimparLista As DevExpress.XtraEditors.SimpleButton
    ''' <summary>
    ''' A grid column shows data only when its FieldName matches a column of the bound source.
    ''' Renaming a source column therefore leaves this grid column empty without raising an error.
    ''' </summary>
    Friend WithEvents colUnitID2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridControlEvt As DevExpress.XtraGrid.GridControl
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceivedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEventID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridColumn3 As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Each repository item maps a stored cell value to the image and caption in its own item list.
    ''' A value with no matching item is shown without an image, so new status codes need an entry
    ''' here.
    ''' </summary>
    Friend WithEvents cboItemAlerta As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents GridColumn4 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSStatus As DevExpress.XtraGrid.Columns.GridColumn
    ''' <summary>
    ''' Uses the same value-to-image lookup as cboItemAlerta, so a GPS status value without an item
    ''' shows no icon.
    ''' </summary>
    Friend WithEvents cboItemGPS As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHeading As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn

    ''' <summary>
    ''' A typed DataTable from the DSHelios dataset. As a private field without WithEvents, it stays
    ''' Nothing until code assigns it, and its row events cannot be bound through Handles clauses.
    ''' Any use before assignment throws a NullReferenceException.
    ''' </summary>
    Private dtc As DSHelios.RepositoryCamerasDataTable

    'Caixa de Preview

End Class
