Partial Class FrmVideo
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents DSHelios As DsHelios
    Friend WithEvents ImageListPDR As System.Windows.Forms.ImageList
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents ImageListDevices As DevExpress.Utils.ImageCollection
    Friend WithEvents EventsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BarManager1 As DevExpress.XtraBars.BarManager
    Friend WithEvents barDockControlTop As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlBottom As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlLeft As DevExpress.XtraBars.BarDockControl
    Friend WithEvents barDockControlRight As DevExpress.XtraBars.BarDockControl
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PopupControlContainerRef As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents LinkRefresh As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnSair As System.Windows.Forms.Button
    Friend WithEvents BtnAplicar As System.Windows.Forms.Button
    Friend WithEvents LinkNew As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkNone As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkAll As System.Windows.Forms.LinkLabel
    Friend WithEvents lvLista As System.Windows.Forms.ListView
    Friend WithEvents chIcon As System.Windows.Forms.ColumnHeader
    Friend WithEvents chType As System.Windows.Forms.ColumnHeader
    Friend WithEvents chID As System.Windows.Forms.ColumnHeader

    Friend WithEvents PopupUnidades As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BtnAtualizarListaUnidades As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridUnidades As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidades As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colAccountID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colAccount As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents DropDownButtonUnits As DevExpress.XtraEditors.DropDownButton
    Friend WithEvents GridUnidCmd As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewUnidCmd As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colBCmdID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBCmdTypeID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBCmdType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBCmdClass As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colBCommand As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GridDevices As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewDevices As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colParID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents RepositoryItemImageComboBox1 As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents colParameter As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParState As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnEnviarComando As DevExpress.XtraEditors.SimpleButton

    Friend WithEvents PopupControlContainerRot As DevExpress.XtraBars.PopupControlContainer
    Friend WithEvents BtnRotaSair As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnRotaAplicar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnListaRotas As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents GridRotas As DevExpress.XtraGrid.GridControl
    Friend WithEvents ViewRotas As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControlCam1 As DevExpress.XtraEditors.GroupControl

    Friend WithEvents XtraTabControlAux As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPageEventos As DevExpress.XtraTab.XtraTabPage
End Class
