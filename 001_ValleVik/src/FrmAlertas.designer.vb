Partial Class FrmAlertas
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents ImageListStatus As System.Windows.Forms.ImageList
    Friend WithEvents DSHelios As ValleVik.DSHelios
    Friend WithEvents BWorker As System.ComponentModel.BackgroundWorker
    Friend WithEvents GridCtrlAlerts As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewAlerts As DevExpress.XtraGrid.Views.Grid.GridView
    Friend WithEvents colUnitID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgSource As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgType As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colReceivedDate As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEventID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colEvent As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverityID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSeverity As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colHeading As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSpeed As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colIgnition As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometer As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colOdometer2 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colParameters As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNwkStatusID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colNwkStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatusID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colMsgStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents BtnImprimir As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAtualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents SplitContainerControl1 As DevExpress.XtraEditors.SplitContainerControl
    Friend WithEvents ImageListMsg As System.Windows.Forms.ImageList
    Friend WithEvents XtraTabCtrlAberto As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents TabPageEvt As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents colRepositoryID As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colRepository As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colGPSStatus As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents cboItemAlerta As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents cboItemGPS As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents cboItemIGN As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents cboItemGPRS As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents cboItemStatus As DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox
    Friend WithEvents TabPageMot As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents TabPageVcl As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents VGridCtrlEvt As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents BtnAtendimento As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents VGridCtrlMot As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents VGridCtrlVcl As DevExpress.XtraVerticalGrid.VGridControl
    Friend WithEvents DriverBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents rowDriverID As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDriver As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowAddress1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents row_Region_ As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowZIP As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowPhone As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowEMail As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIdentification1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIdentification2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowIdentification3 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDriverLicense1 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowDriverLicense2 As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowCategory As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowExpires As DevExpress.XtraVerticalGrid.Rows.EditorRow
    Friend WithEvents rowBirthDate As DevExpress.XtraVerticalGrid.Rows.EditorRow

    'Descartar substituições de formulário para limpar a lista de componentes.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ImageListStatus = New System.Windows.Forms.ImageList(Me.components)
        Me.DSHelios = New ValleVik.DSHelios()
        Me.BWorker = New System.ComponentModel.BackgroundWorker()
        Me.GridCtrlAlerts = New DevExpress.XtraGrid.GridControl()
        Me.GridViewAlerts = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colUnitID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgSource = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colReceivedDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEventID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEvent = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverityID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSeverity = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLatitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLongitude = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colHeading = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSpeed = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colIgnition = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colOdometer2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colParameters = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNwkStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNwkStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatusID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GroupControl1 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnImprimir = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl1 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.ImageListMsg = New System.Windows.Forms.ImageList(Me.components)
        Me.XtraTabCtrlAberto = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageEvt = New DevExpress.XtraTab.XtraTabPage()
        Me.colRepositoryID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRepository = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colGPSStatus = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.cboItemAlerta = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.cboItemGPS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.cboItemIGN = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.cboItemGPRS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.cboItemStatus = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.TabPageMot = New DevExpress.XtraTab.XtraTabPage()
        Me.TabPageVcl = New DevExpress.XtraTab.XtraTabPage()
        Me.VGridCtrlEvt = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.BtnAtendimento = New DevExpress.XtraEditors.SimpleButton()
        Me.VGridCtrlMot = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.VGridCtrlVcl = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.DriverBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rowDriverID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDriver = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAddress1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.row_Region_ = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowZIP = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPhone = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEMail = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowIdentification1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowIdentification2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowIdentification3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDriverLicense1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDriverLicense2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCategory = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowExpires = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowBirthDate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowNote = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowIButton = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStatusID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountryID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountry = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountryCode = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStateID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowState = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStateCode = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCityID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCity = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.VehicleBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.rowRepositoryID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepository1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepositoryTypeID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepositoryType = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAccountID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAccount = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowSubTypeID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowSubType = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowChassis = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowNumber = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowManufacturedYear = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowModelYear = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowNote1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStatusID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStatus1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountryID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountry1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCountryCode1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStateID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowState1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowStateCode1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCityID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowCity1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDriverID1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowDriver1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuelID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowFuel = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowColorID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowColor = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowBrandID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowBrand = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowModelID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowModel = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlateTypeID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowPlateType = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.XtraTabCtrlMain = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.AlertsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CheckEditSel = New DevExpress.XtraEditors.Repository.RepositoryItemCheckEdit()
        Me.colSelected = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnMarcar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDesmarcar = New DevExpress.XtraEditors.SimpleButton()
        Me.SplitContainerControl2 = New DevExpress.XtraEditors.SplitContainerControl()
        Me.BtnMarcar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnDesmarcar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnAtualizar2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimir2 = New DevExpress.XtraEditors.SimpleButton()
        Me.GroupControl2 = New DevExpress.XtraEditors.GroupControl()
        Me.BtnFinalizar = New DevExpress.XtraEditors.SimpleButton()
        Me.XtraTabCtrlAtend = New DevExpress.XtraTab.XtraTabControl()
        Me.TabPageEvt2 = New DevExpress.XtraTab.XtraTabPage()
        Me.VGridCtrlEvt2 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow1 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow3 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow4 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow5 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow6 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow7 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow8 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow9 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow10 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow11 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow12 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow13 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow14 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow15 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow16 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow17 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow18 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow19 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow20 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow21 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow22 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow23 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow24 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow25 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow26 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow27 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow28 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.TabPageVcl2 = New DevExpress.XtraTab.XtraTabPage()
        Me.VGridCtrlVcl2 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow29 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow30 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow31 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow32 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow33 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow34 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow35 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow36 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow37 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow38 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow39 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow40 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow41 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow42 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow43 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow44 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow45 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow46 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow47 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow48 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow49 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow50 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow51 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow52 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow53 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow54 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow55 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow56 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow57 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow58 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow59 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow60 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow61 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow62 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow63 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow64 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.TabPageMot2 = New DevExpress.XtraTab.XtraTabPage()
        Me.VGridCtrlMot2 = New DevExpress.XtraVerticalGrid.VGridControl()
        Me.EditorRow65 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow66 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow67 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow68 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow69 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow70 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow71 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow72 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow73 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow74 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow75 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow76 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow77 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow78 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow79 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow80 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow81 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow82 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow83 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow84 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow85 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow86 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow87 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow88 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow89 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow90 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.EditorRow91 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.DSAlerts = New ValleVik.DSAlerts()
        Me.DSAlertsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GridCtrlAlerts2 = New DevExpress.XtraGrid.GridControl()
        Me.GridViewNotes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colNoteID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDate2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colNote2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.repNota = New DevExpress.XtraEditors.Repository.RepositoryItemMemoEdit()
        Me.colUserID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMsgID2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridViewAlerts2 = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn2 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn3 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn4 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn5 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn6 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn7 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn8 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepGPS = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn9 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn10 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn11 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn12 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepAlerta = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn13 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn14 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn15 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn16 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn17 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn18 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepIgn = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn19 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn20 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colAddress = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn21 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn22 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepRede = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn23 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.GridColumn24 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.RepMsg = New DevExpress.XtraEditors.Repository.RepositoryItemImageComboBox()
        Me.GridColumn25 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colStartUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndDateTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colEndUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BtnRegistro = New DevExpress.XtraEditors.SimpleButton()
        Me.VehicleBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.DriverBindingSource2 = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageCmd = New DevExpress.XtraTab.XtraTabPage()
        Me.RepositoryCommandsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BtnEnviarComando = New DevExpress.XtraEditors.SimpleButton()
        Me.GridCtrlUnidCmd = New DevExpress.XtraGrid.GridControl()
        Me.GridViewUnidCmd = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.GridColumn26 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdTypeID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdType = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCmdClass = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCommand = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSelected1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.BWorker2 = New System.ComponentModel.BackgroundWorker()
        Me.BtnExpandir = New DevExpress.XtraEditors.SimpleButton()
        Me.EventsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AlertsBindingSource1 = New System.Windows.Forms.BindingSource(Me.components)
        Me.rowSelected = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowUnitID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepositoryID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowRepository = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMsgSource = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMsgType = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMsgID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowReceivedDate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowEventID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowSeverityID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowSeverity = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGPSStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowGPSDate = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLatitude = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowLongitude = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowHeading = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowSpeed = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowAddress = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowIgnition = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowOdometer = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowOdometer2 = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowParameters = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowNwkStatusID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowNwkStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMsgStatusID = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.rowMsgStatus = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.colAddress1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.rowEvent = New DevExpress.XtraVerticalGrid.Rows.EditorRow()
        Me.TabPageMapa = New DevExpress.XtraTab.XtraTabPage()
        Me.GroupControlMap = New DevExpress.XtraEditors.GroupControl()
        Me.SplitContainerControlMap = New DevExpress.XtraEditors.SplitContainerControl()
        Me.TxtEndereco = New System.Windows.Forms.TextBox()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.PicGoogle = New System.Windows.Forms.PictureBox()
        Me.MapCtrl = New MapControl.MapControl()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlEvt, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlMot, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlVcl, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriverBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlEvt2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlVcl2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VGridCtrlMot2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAlerts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DSAlertsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlAlerts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewNotes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewAlerts2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VehicleBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriverBindingSource2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridCtrlUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewUnidCmd, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AlertsBindingSource1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSAlerts
        '
        Me.DSAlerts.DataSetName = "DSAlerts"
        Me.DSAlerts.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DSAlertsBindingSource
        '
        Me.DSAlertsBindingSource.DataMember = "Events"
        Me.DSAlertsBindingSource.DataSource = Me.DSAlerts
        '
        'BWorker
        '
        Me.BWorker.WorkerReportsProgress = True
        Me.BWorker.WorkerSupportsCancellation = True
        '
        'BWorker2
        '
        Me.BWorker2.WorkerReportsProgress = True
        '
        'ImageListStatus
        '
        Me.ImageListStatus.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        Me.ImageListStatus.ImageSize = New System.Drawing.Size(16, 16)
        Me.ImageListStatus.Images.Add("Red16.png", New System.Drawing.Bitmap(16, 16))
        Me.ImageListStatus.Images.Add("Yellow16.png", New System.Drawing.Bitmap(16, 16))
        Me.ImageListStatus.Images.Add("Green16.png", New System.Drawing.Bitmap(16, 16))
        '
        'ImageListMsg
        '
        Me.ImageListMsg.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        '
        'ToolTip1
        '
        '
        'DriverBindingSource
        '
        '
        'VehicleBindingSource
        '
        '
        'AlertsBindingSource
        '
        '
        'VehicleBindingSource2
        '
        '
        'DriverBindingSource2
        '
        '
        'RepositoryCommandsBindingSource
        '
        '
        'EventsBindingSource
        '
        '
        'AlertsBindingSource1
        '
        '
        'CheckEditSel
        '
        Me.CheckEditSel.Name = "CheckEditSel"
        Me.CheckEditSel.Name = "CheckEditSel"
        '
        'GridCtrlAlerts
        '
        Me.GridCtrlAlerts.DataSource = Me.AlertsBindingSource
        Me.GridCtrlAlerts.MainView = Me.GridViewAlerts
        Me.GridCtrlAlerts.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCtrlAlerts.Name = "GridCtrlAlerts"
        Me.GridCtrlAlerts.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.cboItemAlerta, Me.cboItemGPS, Me.cboItemIGN, Me.cboItemGPRS, Me.cboItemStatus, Me.CheckEditSel})
        Me.GridCtrlAlerts.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAlerts})
        '
        'GridViewAlerts
        '
        Me.GridViewAlerts.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected, Me.colUnitID, Me.colRepositoryID, Me.colRepository, Me.colMsgSource, Me.colMsgType, Me.colMsgID, Me.colReceivedDate, Me.colGPSStatus, Me.colGPSDate, Me.colEventID, Me.colEvent, Me.colSeverityID, Me.colSeverity, Me.colLatitude, Me.colLongitude, Me.colHeading, Me.colSpeed, Me.colIgnition, Me.colOdometer, Me.colOdometer2, Me.colAddress1, Me.colParameters, Me.colNwkStatusID, Me.colNwkStatus, Me.colMsgStatusID, Me.colMsgStatus})
        Me.GridViewAlerts.GridControl = Me.GridCtrlAlerts
        Me.GridViewAlerts.Name = "GridViewAlerts"
        Me.GridViewAlerts.OptionsView.ShowGroupPanel = False
        Me.GridViewAlerts.OptionsView.ShowAutoFilterRow = True
        '
        'colSelected
        '
        Me.colSelected.Caption = "Sel."
        Me.colSelected.ColumnEdit = Me.CheckEditSel
        Me.colSelected.FieldName = "Selected"
        Me.colSelected.Name = "colSelected"
        Me.colSelected.Visible = True
        Me.colSelected.VisibleIndex = 0
        '
        'colUnitID
        '
        Me.colUnitID.Caption = "Unidade (ID)"
        Me.colUnitID.FieldName = "UnitID"
        Me.colUnitID.Name = "colUnitID"
        Me.colUnitID.Visible = False
        '
        'colRepositoryID
        '
        Me.colRepositoryID.Caption = "Cód."
        Me.colRepositoryID.FieldName = "RepositoryID"
        Me.colRepositoryID.Name = "colRepositoryID"
        Me.colRepositoryID.Visible = False
        '
        'colRepository
        '
        Me.colRepository.Caption = "Unidade"
        Me.colRepository.FieldName = "Repository"
        Me.colRepository.Name = "colRepository"
        Me.colRepository.Visible = True
        Me.colRepository.VisibleIndex = 1
        '
        'colMsgSource
        '
        Me.colMsgSource.Caption = "Origem"
        Me.colMsgSource.FieldName = "MsgSource"
        Me.colMsgSource.Name = "colMsgSource"
        Me.colMsgSource.Visible = False
        '
        'colMsgType
        '
        Me.colMsgType.Caption = "Tipo"
        Me.colMsgType.FieldName = "MsgType"
        Me.colMsgType.Name = "colMsgType"
        Me.colMsgType.Visible = False
        '
        'colMsgID
        '
        Me.colMsgID.Caption = "Mensagem"
        Me.colMsgID.FieldName = "MsgID"
        Me.colMsgID.Name = "colMsgID"
        Me.colMsgID.Visible = True
        Me.colMsgID.VisibleIndex = 2
        '
        'colReceivedDate
        '
        Me.colReceivedDate.Caption = "Recebido em"
        Me.colReceivedDate.FieldName = "ReceivedDate"
        Me.colReceivedDate.Name = "colReceivedDate"
        Me.colReceivedDate.Visible = True
        Me.colReceivedDate.VisibleIndex = 3
        '
        'colGPSStatus
        '
        Me.colGPSStatus.Caption = "GPS"
        Me.colGPSStatus.ColumnEdit = Me.cboItemGPS
        Me.colGPSStatus.FieldName = "GPSStatus"
        Me.colGPSStatus.Name = "colGPSStatus"
        Me.colGPSStatus.Visible = True
        Me.colGPSStatus.VisibleIndex = 4
        '
        'colGPSDate
        '
        Me.colGPSDate.Caption = "Data GPS"
        Me.colGPSDate.FieldName = "GPSDate"
        Me.colGPSDate.Name = "colGPSDate"
        Me.colGPSDate.Visible = True
        Me.colGPSDate.VisibleIndex = 5
        '
        'colEventID
        '
        Me.colEventID.Caption = "Cód. evento"
        Me.colEventID.FieldName = "EventID"
        Me.colEventID.Name = "colEventID"
        Me.colEventID.Visible = False
        '
        'colEvent
        '
        Me.colEvent.Caption = "Evento"
        Me.colEvent.FieldName = "Event_"
        Me.colEvent.Name = "colEvent"
        Me.colEvent.Visible = True
        Me.colEvent.VisibleIndex = 6
        '
        'colSeverityID
        '
        Me.colSeverityID.Caption = "Alerta"
        Me.colSeverityID.ColumnEdit = Me.cboItemAlerta
        Me.colSeverityID.FieldName = "SeverityID"
        Me.colSeverityID.Name = "colSeverityID"
        Me.colSeverityID.Visible = True
        Me.colSeverityID.VisibleIndex = 7
        '
        'colSeverity
        '
        Me.colSeverity.Caption = "Severidade"
        Me.colSeverity.FieldName = "Severity"
        Me.colSeverity.Name = "colSeverity"
        Me.colSeverity.Visible = True
        Me.colSeverity.VisibleIndex = 8
        '
        'colLatitude
        '
        Me.colLatitude.Caption = "Latitude"
        Me.colLatitude.FieldName = "Latitude"
        Me.colLatitude.Name = "colLatitude"
        Me.colLatitude.Visible = True
        Me.colLatitude.VisibleIndex = 9
        '
        'colLongitude
        '
        Me.colLongitude.Caption = "Longitude"
        Me.colLongitude.FieldName = "Longitude"
        Me.colLongitude.Name = "colLongitude"
        Me.colLongitude.Visible = True
        Me.colLongitude.VisibleIndex = 10
        '
        'colHeading
        '
        Me.colHeading.Caption = "Direção"
        Me.colHeading.FieldName = "Heading"
        Me.colHeading.Name = "colHeading"
        Me.colHeading.Visible = True
        Me.colHeading.VisibleIndex = 11
        '
        'colSpeed
        '
        Me.colSpeed.Caption = "Velocidade"
        Me.colSpeed.FieldName = "Speed"
        Me.colSpeed.Name = "colSpeed"
        Me.colSpeed.Visible = True
        Me.colSpeed.VisibleIndex = 12
        '
        'colIgnition
        '
        Me.colIgnition.Caption = "Ignição"
        Me.colIgnition.ColumnEdit = Me.cboItemIGN
        Me.colIgnition.FieldName = "Ignition"
        Me.colIgnition.Name = "colIgnition"
        Me.colIgnition.Visible = True
        Me.colIgnition.VisibleIndex = 13
        '
        'colOdometer
        '
        Me.colOdometer.Caption = "Hodômetro"
        Me.colOdometer.FieldName = "Odometer"
        Me.colOdometer.Name = "colOdometer"
        Me.colOdometer.Visible = True
        Me.colOdometer.VisibleIndex = 14
        '
        'colOdometer2
        '
        Me.colOdometer2.Caption = "Hodômetro 2"
        Me.colOdometer2.FieldName = "Odometer2"
        Me.colOdometer2.Name = "colOdometer2"
        Me.colOdometer2.Visible = True
        Me.colOdometer2.VisibleIndex = 15
        '
        'colAddress1
        '
        Me.colAddress1.Caption = "Endereço"
        Me.colAddress1.FieldName = "Address"
        Me.colAddress1.Name = "colAddress1"
        Me.colAddress1.Visible = True
        Me.colAddress1.VisibleIndex = 16
        '
        'colParameters
        '
        Me.colParameters.Caption = "Parâmetros"
        Me.colParameters.FieldName = "Parameters"
        Me.colParameters.Name = "colParameters"
        Me.colParameters.Visible = False
        '
        'colNwkStatusID
        '
        Me.colNwkStatusID.Caption = "Rede"
        Me.colNwkStatusID.ColumnEdit = Me.cboItemGPRS
        Me.colNwkStatusID.FieldName = "NwkStatusID"
        Me.colNwkStatusID.Name = "colNwkStatusID"
        Me.colNwkStatusID.Visible = True
        Me.colNwkStatusID.VisibleIndex = 17
        '
        'colNwkStatus
        '
        Me.colNwkStatus.Caption = "Status da rede"
        Me.colNwkStatus.FieldName = "NwkStatus"
        Me.colNwkStatus.Name = "colNwkStatus"
        Me.colNwkStatus.Visible = False
        '
        'colMsgStatusID
        '
        Me.colMsgStatusID.Caption = "Status"
        Me.colMsgStatusID.ColumnEdit = Me.cboItemStatus
        Me.colMsgStatusID.FieldName = "MsgStatusID"
        Me.colMsgStatusID.Name = "colMsgStatusID"
        Me.colMsgStatusID.Visible = True
        Me.colMsgStatusID.VisibleIndex = 18
        '
        'colMsgStatus
        '
        Me.colMsgStatus.Caption = "Status da mensagem"
        Me.colMsgStatus.FieldName = "MsgStatus"
        Me.colMsgStatus.Name = "colMsgStatus"
        Me.colMsgStatus.Visible = False
        '
        'cboItemAlerta
        '
        Me.cboItemAlerta.Name = "cboItemAlerta"
        Me.cboItemAlerta.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Informativo", 1, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ordinário", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Crítico", 3, 0)})
        Me.cboItemAlerta.SmallImages = Me.ImageListStatus
        '
        'cboItemGPS
        '
        Me.cboItemGPS.Name = "cboItemGPS"
        Me.cboItemGPS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sem posição", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Posição válida", 1, 2)})
        Me.cboItemGPS.SmallImages = Me.ImageListStatus
        '
        'cboItemIGN
        '
        Me.cboItemIGN.Name = "cboItemIGN"
        Me.cboItemIGN.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Desligada", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ligada", 1, 2)})
        Me.cboItemIGN.SmallImages = Me.ImageListStatus
        '
        'cboItemGPRS
        '
        Me.cboItemGPRS.Name = "cboItemGPRS"
        Me.cboItemGPRS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sem comunicação", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Comunicando", 1, 2)})
        Me.cboItemGPRS.SmallImages = Me.ImageListStatus
        '
        'cboItemStatus
        '
        Me.cboItemStatus.Name = "cboItemStatus"
        Me.cboItemStatus.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pendente", 1, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Em atendimento", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Finalizado", 3, 2)})
        Me.cboItemStatus.SmallImages = Me.ImageListStatus
        '
        'GridCtrlAlerts2
        '
        Me.GridCtrlAlerts2.DataSource = Me.DSAlertsBindingSource
        Me.GridCtrlAlerts2.MainView = Me.GridViewAlerts2
        Me.GridCtrlAlerts2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCtrlAlerts2.Name = "GridCtrlAlerts2"
        Me.GridCtrlAlerts2.RepositoryItems.AddRange(New DevExpress.XtraEditors.Repository.RepositoryItem() {Me.CheckEditSel, Me.repNota, Me.RepGPS, Me.RepAlerta, Me.RepIgn, Me.RepRede, Me.RepMsg})
        Me.GridCtrlAlerts2.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewAlerts2, Me.GridViewNotes})
        '
        'GridViewAlerts2
        '
        Me.GridViewAlerts2.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colSelected1, Me.GridColumn1, Me.GridColumn2, Me.GridColumn3, Me.GridColumn4, Me.GridColumn5, Me.GridColumn6, Me.GridColumn7, Me.GridColumn8, Me.GridColumn9, Me.GridColumn10, Me.GridColumn11, Me.GridColumn12, Me.GridColumn13, Me.GridColumn14, Me.GridColumn15, Me.GridColumn16, Me.GridColumn17, Me.GridColumn18, Me.GridColumn19, Me.GridColumn20, Me.colAddress, Me.GridColumn21, Me.GridColumn22, Me.GridColumn23, Me.GridColumn24, Me.GridColumn25, Me.colStartDateTime, Me.colStartUserID, Me.colStartUser, Me.colEndDateTime, Me.colEndUserID, Me.colEndUser})
        Me.GridViewAlerts2.GridControl = Me.GridCtrlAlerts2
        Me.GridViewAlerts2.Name = "GridViewAlerts2"
        Me.GridViewAlerts2.OptionsView.ShowGroupPanel = False
        '
        'colSelected1
        '
        Me.colSelected1.Caption = "Sel."
        Me.colSelected1.ColumnEdit = Me.CheckEditSel
        Me.colSelected1.FieldName = "Selected"
        Me.colSelected1.Name = "colSelected1"
        Me.colSelected1.Visible = True
        Me.colSelected1.VisibleIndex = 0
        '
        'GridColumn1
        '
        Me.GridColumn1.Caption = "Unidade (ID)"
        Me.GridColumn1.FieldName = "UnitID"
        Me.GridColumn1.Name = "GridColumn1"
        Me.GridColumn1.Visible = False
        '
        'GridColumn2
        '
        Me.GridColumn2.Caption = "Cód."
        Me.GridColumn2.FieldName = "RepositoryID"
        Me.GridColumn2.Name = "GridColumn2"
        Me.GridColumn2.Visible = False
        '
        'GridColumn3
        '
        Me.GridColumn3.Caption = "Unidade"
        Me.GridColumn3.FieldName = "Repository"
        Me.GridColumn3.Name = "GridColumn3"
        Me.GridColumn3.Visible = True
        Me.GridColumn3.VisibleIndex = 1
        '
        'GridColumn4
        '
        Me.GridColumn4.Caption = "Origem"
        Me.GridColumn4.FieldName = "MsgSource"
        Me.GridColumn4.Name = "GridColumn4"
        Me.GridColumn4.Visible = False
        '
        'GridColumn5
        '
        Me.GridColumn5.Caption = "Tipo"
        Me.GridColumn5.FieldName = "MsgType"
        Me.GridColumn5.Name = "GridColumn5"
        Me.GridColumn5.Visible = False
        '
        'GridColumn6
        '
        Me.GridColumn6.Caption = "Mensagem"
        Me.GridColumn6.FieldName = "MsgID"
        Me.GridColumn6.Name = "GridColumn6"
        Me.GridColumn6.Visible = True
        Me.GridColumn6.VisibleIndex = 2
        '
        'GridColumn7
        '
        Me.GridColumn7.Caption = "Recebido em"
        Me.GridColumn7.FieldName = "ReceivedDate"
        Me.GridColumn7.Name = "GridColumn7"
        Me.GridColumn7.Visible = True
        Me.GridColumn7.VisibleIndex = 3
        '
        'GridColumn8
        '
        Me.GridColumn8.Caption = "GPS"
        Me.GridColumn8.ColumnEdit = Me.RepGPS
        Me.GridColumn8.FieldName = "GPSStatus"
        Me.GridColumn8.Name = "GridColumn8"
        Me.GridColumn8.Visible = True
        Me.GridColumn8.VisibleIndex = 4
        '
        'GridColumn9
        '
        Me.GridColumn9.Caption = "Data GPS"
        Me.GridColumn9.FieldName = "GPSDate"
        Me.GridColumn9.Name = "GridColumn9"
        Me.GridColumn9.Visible = True
        Me.GridColumn9.VisibleIndex = 5
        '
        'GridColumn10
        '
        Me.GridColumn10.Caption = "Cód. evento"
        Me.GridColumn10.FieldName = "EventID"
        Me.GridColumn10.Name = "GridColumn10"
        Me.GridColumn10.Visible = False
        '
        'GridColumn11
        '
        Me.GridColumn11.Caption = "Evento"
        Me.GridColumn11.FieldName = "Event_"
        Me.GridColumn11.Name = "GridColumn11"
        Me.GridColumn11.Visible = True
        Me.GridColumn11.VisibleIndex = 6
        '
        'GridColumn12
        '
        Me.GridColumn12.Caption = "Alerta"
        Me.GridColumn12.ColumnEdit = Me.RepAlerta
        Me.GridColumn12.FieldName = "SeverityID"
        Me.GridColumn12.Name = "GridColumn12"
        Me.GridColumn12.Visible = True
        Me.GridColumn12.VisibleIndex = 7
        '
        'GridColumn13
        '
        Me.GridColumn13.Caption = "Severidade"
        Me.GridColumn13.FieldName = "Severity"
        Me.GridColumn13.Name = "GridColumn13"
        Me.GridColumn13.Visible = True
        Me.GridColumn13.VisibleIndex = 8
        '
        'GridColumn14
        '
        Me.GridColumn14.Caption = "Latitude"
        Me.GridColumn14.FieldName = "Latitude"
        Me.GridColumn14.Name = "GridColumn14"
        Me.GridColumn14.Visible = True
        Me.GridColumn14.VisibleIndex = 9
        '
        'GridColumn15
        '
        Me.GridColumn15.Caption = "Longitude"
        Me.GridColumn15.FieldName = "Longitude"
        Me.GridColumn15.Name = "GridColumn15"
        Me.GridColumn15.Visible = True
        Me.GridColumn15.VisibleIndex = 10
        '
        'GridColumn16
        '
        Me.GridColumn16.Caption = "Direção"
        Me.GridColumn16.FieldName = "Heading"
        Me.GridColumn16.Name = "GridColumn16"
        Me.GridColumn16.Visible = True
        Me.GridColumn16.VisibleIndex = 11
        '
        'GridColumn17
        '
        Me.GridColumn17.Caption = "Velocidade"
        Me.GridColumn17.FieldName = "Speed"
        Me.GridColumn17.Name = "GridColumn17"
        Me.GridColumn17.Visible = True
        Me.GridColumn17.VisibleIndex = 12
        '
        'GridColumn18
        '
        Me.GridColumn18.Caption = "Ignição"
        Me.GridColumn18.ColumnEdit = Me.RepIgn
        Me.GridColumn18.FieldName = "Ignition"
        Me.GridColumn18.Name = "GridColumn18"
        Me.GridColumn18.Visible = True
        Me.GridColumn18.VisibleIndex = 13
        '
        'GridColumn19
        '
        Me.GridColumn19.Caption = "Hodômetro"
        Me.GridColumn19.FieldName = "Odometer"
        Me.GridColumn19.Name = "GridColumn19"
        Me.GridColumn19.Visible = True
        Me.GridColumn19.VisibleIndex = 14
        '
        'GridColumn20
        '
        Me.GridColumn20.Caption = "Hodômetro 2"
        Me.GridColumn20.FieldName = "Odometer2"
        Me.GridColumn20.Name = "GridColumn20"
        Me.GridColumn20.Visible = True
        Me.GridColumn20.VisibleIndex = 15
        '
        'colAddress
        '
        Me.colAddress.Caption = "Endereço"
        Me.colAddress.FieldName = "Address"
        Me.colAddress.Name = "colAddress"
        Me.colAddress.Visible = True
        Me.colAddress.VisibleIndex = 16
        '
        'GridColumn21
        '
        Me.GridColumn21.Caption = "Parâmetros"
        Me.GridColumn21.FieldName = "Parameters"
        Me.GridColumn21.Name = "GridColumn21"
        Me.GridColumn21.Visible = False
        '
        'GridColumn22
        '
        Me.GridColumn22.Caption = "Rede"
        Me.GridColumn22.ColumnEdit = Me.RepRede
        Me.GridColumn22.FieldName = "NwkStatusID"
        Me.GridColumn22.Name = "GridColumn22"
        Me.GridColumn22.Visible = True
        Me.GridColumn22.VisibleIndex = 17
        '
        'GridColumn23
        '
        Me.GridColumn23.Caption = "Status da rede"
        Me.GridColumn23.FieldName = "NwkStatus"
        Me.GridColumn23.Name = "GridColumn23"
        Me.GridColumn23.Visible = False
        '
        'GridColumn24
        '
        Me.GridColumn24.Caption = "Status"
        Me.GridColumn24.ColumnEdit = Me.RepMsg
        Me.GridColumn24.FieldName = "MsgStatusID"
        Me.GridColumn24.Name = "GridColumn24"
        Me.GridColumn24.Visible = True
        Me.GridColumn24.VisibleIndex = 18
        '
        'GridColumn25
        '
        Me.GridColumn25.Caption = "Status da mensagem"
        Me.GridColumn25.FieldName = "MsgStatus"
        Me.GridColumn25.Name = "GridColumn25"
        Me.GridColumn25.Visible = False
        '
        'colStartDateTime
        '
        Me.colStartDateTime.Caption = "Início do atendimento"
        Me.colStartDateTime.FieldName = "StartDateTime"
        Me.colStartDateTime.Name = "colStartDateTime"
        Me.colStartDateTime.Visible = True
        Me.colStartDateTime.VisibleIndex = 19
        '
        'colStartUserID
        '
        Me.colStartUserID.Caption = "Cód. usuário (início)"
        Me.colStartUserID.FieldName = "StartUserID"
        Me.colStartUserID.Name = "colStartUserID"
        Me.colStartUserID.Visible = False
        '
        'colStartUser
        '
        Me.colStartUser.Caption = "Iniciado por"
        Me.colStartUser.FieldName = "StartUser"
        Me.colStartUser.Name = "colStartUser"
        Me.colStartUser.Visible = True
        Me.colStartUser.VisibleIndex = 20
        '
        'colEndDateTime
        '
        Me.colEndDateTime.Caption = "Fim do atendimento"
        Me.colEndDateTime.FieldName = "EndDateTime"
        Me.colEndDateTime.Name = "colEndDateTime"
        Me.colEndDateTime.Visible = True
        Me.colEndDateTime.VisibleIndex = 21
        '
        'colEndUserID
        '
        Me.colEndUserID.Caption = "Cód. usuário (fim)"
        Me.colEndUserID.FieldName = "EndUserID"
        Me.colEndUserID.Name = "colEndUserID"
        Me.colEndUserID.Visible = False
        '
        'colEndUser
        '
        Me.colEndUser.Caption = "Finalizado por"
        Me.colEndUser.FieldName = "EndUser"
        Me.colEndUser.Name = "colEndUser"
        Me.colEndUser.Visible = True
        Me.colEndUser.VisibleIndex = 22
        '
        'GridViewNotes
        '
        Me.GridViewNotes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colMsgID2, Me.colNoteID2, Me.colDate2, Me.colNote2, Me.colUserID2, Me.colUser2})
        Me.GridViewNotes.GridControl = Me.GridCtrlAlerts2
        Me.GridViewNotes.Name = "GridViewNotes"
        Me.GridViewNotes.OptionsView.ShowGroupPanel = False
        '
        'colMsgID2
        '
        Me.colMsgID2.Caption = "Mensagem"
        Me.colMsgID2.FieldName = "MsgID"
        Me.colMsgID2.Name = "colMsgID2"
        Me.colMsgID2.Visible = True
        Me.colMsgID2.VisibleIndex = 0
        '
        'colNoteID2
        '
        Me.colNoteID2.Caption = "Nota"
        Me.colNoteID2.FieldName = "NoteID"
        Me.colNoteID2.Name = "colNoteID2"
        Me.colNoteID2.Visible = True
        Me.colNoteID2.VisibleIndex = 1
        '
        'colDate2
        '
        Me.colDate2.Caption = "Data"
        Me.colDate2.FieldName = "Date"
        Me.colDate2.Name = "colDate2"
        Me.colDate2.Visible = True
        Me.colDate2.VisibleIndex = 2
        '
        'colNote2
        '
        Me.colNote2.Caption = "Observação"
        Me.colNote2.ColumnEdit = Me.repNota
        Me.colNote2.FieldName = "Note"
        Me.colNote2.Name = "colNote2"
        Me.colNote2.Visible = True
        Me.colNote2.VisibleIndex = 3
        '
        'colUserID2
        '
        Me.colUserID2.Caption = "Cód. usuário"
        Me.colUserID2.FieldName = "UserID"
        Me.colUserID2.Name = "colUserID2"
        Me.colUserID2.Visible = True
        Me.colUserID2.VisibleIndex = 4
        '
        'colUser2
        '
        Me.colUser2.Caption = "Usuário"
        Me.colUser2.FieldName = "User"
        Me.colUser2.Name = "colUser2"
        Me.colUser2.Visible = True
        Me.colUser2.VisibleIndex = 5
        '
        'repNota
        '
        Me.repNota.Name = "repNota"
        '
        'RepGPS
        '
        Me.RepGPS.Name = "RepGPS"
        Me.RepGPS.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sem posição", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Posição válida", 1, 2)})
        Me.RepGPS.SmallImages = Me.ImageListStatus
        '
        'RepAlerta
        '
        Me.RepAlerta.Name = "RepAlerta"
        Me.RepAlerta.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Informativo", 1, 2), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ordinário", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Crítico", 3, 0)})
        Me.RepAlerta.SmallImages = Me.ImageListStatus
        '
        'RepIgn
        '
        Me.RepIgn.Name = "RepIgn"
        Me.RepIgn.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Desligada", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Ligada", 1, 2)})
        Me.RepIgn.SmallImages = Me.ImageListStatus
        '
        'RepRede
        '
        Me.RepRede.Name = "RepRede"
        Me.RepRede.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Sem comunicação", 0, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Comunicando", 1, 2)})
        Me.RepRede.SmallImages = Me.ImageListStatus
        '
        'RepMsg
        '
        Me.RepMsg.Name = "RepMsg"
        Me.RepMsg.Items.AddRange(New DevExpress.XtraEditors.Controls.ImageComboBoxItem() {New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Pendente", 1, 0), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Em atendimento", 2, 1), New DevExpress.XtraEditors.Controls.ImageComboBoxItem("Finalizado", 3, 2)})
        Me.RepMsg.SmallImages = Me.ImageListStatus
        '
        'GridCtrlUnidCmd
        '
        Me.GridCtrlUnidCmd.DataSource = Me.RepositoryCommandsBindingSource
        Me.GridCtrlUnidCmd.MainView = Me.GridViewUnidCmd
        Me.GridCtrlUnidCmd.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GridCtrlUnidCmd.Name = "GridCtrlUnidCmd"
        Me.GridCtrlUnidCmd.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewUnidCmd})
        '
        'GridViewUnidCmd
        '
        Me.GridViewUnidCmd.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.GridColumn26, Me.colCmdID, Me.colCmdTypeID, Me.colCmdType, Me.colCmdClass, Me.colCommand})
        Me.GridViewUnidCmd.GridControl = Me.GridCtrlUnidCmd
        Me.GridViewUnidCmd.Name = "GridViewUnidCmd"
        Me.GridViewUnidCmd.OptionsView.ShowGroupPanel = False
        '
        'GridColumn26
        '
        Me.GridColumn26.Caption = "Unidade (ID)"
        Me.GridColumn26.FieldName = "UnitID"
        Me.GridColumn26.Name = "GridColumn26"
        Me.GridColumn26.Visible = False
        '
        'colCmdID
        '
        Me.colCmdID.Caption = "Cód."
        Me.colCmdID.FieldName = "CmdID"
        Me.colCmdID.Name = "colCmdID"
        Me.colCmdID.Visible = True
        Me.colCmdID.VisibleIndex = 0
        '
        'colCmdTypeID
        '
        Me.colCmdTypeID.Caption = "Cód. tipo"
        Me.colCmdTypeID.FieldName = "CmdTypeID"
        Me.colCmdTypeID.Name = "colCmdTypeID"
        Me.colCmdTypeID.Visible = False
        '
        'colCmdType
        '
        Me.colCmdType.Caption = "Tipo"
        Me.colCmdType.FieldName = "CmdType"
        Me.colCmdType.Name = "colCmdType"
        Me.colCmdType.Visible = True
        Me.colCmdType.VisibleIndex = 1
        '
        'colCmdClass
        '
        Me.colCmdClass.Caption = "Classe"
        Me.colCmdClass.FieldName = "CmdClass"
        Me.colCmdClass.Name = "colCmdClass"
        Me.colCmdClass.Visible = True
        Me.colCmdClass.VisibleIndex = 2
        '
        'colCommand
        '
        Me.colCommand.Caption = "Comando"
        Me.colCommand.FieldName = "Command"
        Me.colCommand.Name = "colCommand"
        Me.colCommand.Visible = True
        Me.colCommand.VisibleIndex = 3
        '
        'VGridCtrlEvt
        '
        Me.VGridCtrlEvt.DataSource = Me.AlertsBindingSource1
        Me.VGridCtrlEvt.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlEvt.Name = "VGridCtrlEvt"
        Me.VGridCtrlEvt.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowSelected, Me.rowUnitID, Me.rowRepositoryID, Me.rowRepository, Me.rowMsgSource, Me.rowMsgType, Me.rowMsgID, Me.rowReceivedDate, Me.rowEventID, Me.rowEvent, Me.rowSeverityID, Me.rowSeverity, Me.rowGPSStatus, Me.rowGPSDate, Me.rowLatitude, Me.rowLongitude, Me.rowHeading, Me.rowSpeed, Me.rowAddress, Me.rowIgnition, Me.rowOdometer, Me.rowOdometer2, Me.rowParameters, Me.rowNwkStatusID, Me.rowNwkStatus, Me.rowMsgStatusID, Me.rowMsgStatus})
        '
        'rowSelected
        '
        Me.rowSelected.Properties.Caption = "Sel."
        Me.rowSelected.Properties.FieldName = "Selected"
        '
        'rowUnitID
        '
        Me.rowUnitID.Properties.Caption = "Unidade (ID)"
        Me.rowUnitID.Properties.FieldName = "UnitID"
        '
        'rowRepositoryID
        '
        Me.rowRepositoryID.Properties.Caption = "Cód."
        Me.rowRepositoryID.Properties.FieldName = "RepositoryID"
        '
        'rowRepository
        '
        Me.rowRepository.Properties.Caption = "Unidade"
        Me.rowRepository.Properties.FieldName = "Repository"
        '
        'rowMsgSource
        '
        Me.rowMsgSource.Properties.Caption = "Origem"
        Me.rowMsgSource.Properties.FieldName = "MsgSource"
        '
        'rowMsgType
        '
        Me.rowMsgType.Properties.Caption = "Tipo"
        Me.rowMsgType.Properties.FieldName = "MsgType"
        '
        'rowMsgID
        '
        Me.rowMsgID.Properties.Caption = "Mensagem"
        Me.rowMsgID.Properties.FieldName = "MsgID"
        '
        'rowReceivedDate
        '
        Me.rowReceivedDate.Properties.Caption = "Recebido em"
        Me.rowReceivedDate.Properties.FieldName = "ReceivedDate"
        '
        'rowEventID
        '
        Me.rowEventID.Properties.Caption = "Cód. evento"
        Me.rowEventID.Properties.FieldName = "EventID"
        '
        'rowEvent
        '
        Me.rowEvent.Properties.Caption = "Evento"
        Me.rowEvent.Properties.FieldName = "Event_"
        '
        'rowSeverityID
        '
        Me.rowSeverityID.Properties.Caption = "Alerta"
        Me.rowSeverityID.Properties.FieldName = "SeverityID"
        '
        'rowSeverity
        '
        Me.rowSeverity.Properties.Caption = "Severidade"
        Me.rowSeverity.Properties.FieldName = "Severity"
        '
        'rowGPSStatus
        '
        Me.rowGPSStatus.Properties.Caption = "GPS"
        Me.rowGPSStatus.Properties.FieldName = "GPSStatus"
        '
        'rowGPSDate
        '
        Me.rowGPSDate.Properties.Caption = "Data GPS"
        Me.rowGPSDate.Properties.FieldName = "GPSDate"
        '
        'rowLatitude
        '
        Me.rowLatitude.Properties.Caption = "Latitude"
        Me.rowLatitude.Properties.FieldName = "Latitude"
        '
        'rowLongitude
        '
        Me.rowLongitude.Properties.Caption = "Longitude"
        Me.rowLongitude.Properties.FieldName = "Longitude"
        '
        'rowHeading
        '
        Me.rowHeading.Properties.Caption = "Direção"
        Me.rowHeading.Properties.FieldName = "Heading"
        '
        'rowSpeed
        '
        Me.rowSpeed.Properties.Caption = "Velocidade"
        Me.rowSpeed.Properties.FieldName = "Speed"
        '
        'rowAddress
        '
        Me.rowAddress.Properties.Caption = "Endereço"
        Me.rowAddress.Properties.FieldName = "Address"
        '
        'rowIgnition
        '
        Me.rowIgnition.Properties.Caption = "Ignição"
        Me.rowIgnition.Properties.FieldName = "Ignition"
        '
        'rowOdometer
        '
        Me.rowOdometer.Properties.Caption = "Hodômetro"
        Me.rowOdometer.Properties.FieldName = "Odometer"
        '
        'rowOdometer2
        '
        Me.rowOdometer2.Properties.Caption = "Hodômetro 2"
        Me.rowOdometer2.Properties.FieldName = "Odometer2"
        '
        'rowParameters
        '
        Me.rowParameters.Properties.Caption = "Parâmetros"
        Me.rowParameters.Properties.FieldName = "Parameters"
        '
        'rowNwkStatusID
        '
        Me.rowNwkStatusID.Properties.Caption = "Rede"
        Me.rowNwkStatusID.Properties.FieldName = "NwkStatusID"
        '
        'rowNwkStatus
        '
        Me.rowNwkStatus.Properties.Caption = "Status da rede"
        Me.rowNwkStatus.Properties.FieldName = "NwkStatus"
        '
        'rowMsgStatusID
        '
        Me.rowMsgStatusID.Properties.Caption = "Status"
        Me.rowMsgStatusID.Properties.FieldName = "MsgStatusID"
        '
        'rowMsgStatus
        '
        Me.rowMsgStatus.Properties.Caption = "Status da mensagem"
        Me.rowMsgStatus.Properties.FieldName = "MsgStatus"
        '
        'VGridCtrlVcl
        '
        Me.VGridCtrlVcl.DataSource = Me.VehicleBindingSource
        Me.VGridCtrlVcl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlVcl.Name = "VGridCtrlVcl"
        Me.VGridCtrlVcl.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowRepositoryID1, Me.rowRepository1, Me.rowRepositoryTypeID, Me.rowRepositoryType, Me.rowAccountID, Me.rowAccount, Me.rowSubTypeID, Me.rowSubType, Me.rowPlate, Me.rowChassis, Me.rowNumber, Me.rowManufacturedYear, Me.rowModelYear, Me.rowNote1, Me.rowStatusID1, Me.rowStatus1, Me.rowCountryID1, Me.rowCountry1, Me.rowCountryCode1, Me.rowStateID1, Me.rowState1, Me.rowStateCode1, Me.rowCityID1, Me.rowCity1, Me.rowDriverID1, Me.rowDriver1, Me.rowFuelID, Me.rowFuel, Me.rowColorID, Me.rowColor, Me.rowBrandID, Me.rowBrand, Me.rowModelID, Me.rowModel, Me.rowPlateTypeID, Me.rowPlateType})
        '
        'rowRepositoryID1
        '
        Me.rowRepositoryID1.Properties.Caption = "Cód."
        Me.rowRepositoryID1.Properties.FieldName = "RepositoryID"
        '
        'rowRepository1
        '
        Me.rowRepository1.Properties.Caption = "Unidade"
        Me.rowRepository1.Properties.FieldName = "Repository"
        '
        'rowRepositoryTypeID
        '
        Me.rowRepositoryTypeID.Properties.Caption = "Cód. tipo"
        Me.rowRepositoryTypeID.Properties.FieldName = "RepositoryTypeID"
        '
        'rowRepositoryType
        '
        Me.rowRepositoryType.Properties.Caption = "Tipo"
        Me.rowRepositoryType.Properties.FieldName = "RepositoryType"
        '
        'rowAccountID
        '
        Me.rowAccountID.Properties.Caption = "Cód. conta"
        Me.rowAccountID.Properties.FieldName = "AccountID"
        '
        'rowAccount
        '
        Me.rowAccount.Properties.Caption = "Conta"
        Me.rowAccount.Properties.FieldName = "Account"
        '
        'rowSubTypeID
        '
        Me.rowSubTypeID.Properties.Caption = "Cód. subtipo"
        Me.rowSubTypeID.Properties.FieldName = "SubTypeID"
        '
        'rowSubType
        '
        Me.rowSubType.Properties.Caption = "Subtipo"
        Me.rowSubType.Properties.FieldName = "SubType"
        '
        'rowPlate
        '
        Me.rowPlate.Properties.Caption = "Placa"
        Me.rowPlate.Properties.FieldName = "Plate"
        '
        'rowChassis
        '
        Me.rowChassis.Properties.Caption = "Chassi"
        Me.rowChassis.Properties.FieldName = "Chassis"
        '
        'rowNumber
        '
        Me.rowNumber.Properties.Caption = "Número"
        Me.rowNumber.Properties.FieldName = "Number"
        '
        'rowManufacturedYear
        '
        Me.rowManufacturedYear.Properties.Caption = "Ano de fabricação"
        Me.rowManufacturedYear.Properties.FieldName = "ManufacturedYear"
        '
        'rowModelYear
        '
        Me.rowModelYear.Properties.Caption = "Ano do modelo"
        Me.rowModelYear.Properties.FieldName = "ModelYear"
        '
        'rowNote1
        '
        Me.rowNote1.Properties.Caption = "Observação"
        Me.rowNote1.Properties.FieldName = "Note"
        '
        'rowStatusID1
        '
        Me.rowStatusID1.Properties.Caption = "Cód. situação"
        Me.rowStatusID1.Properties.FieldName = "StatusID"
        '
        'rowStatus1
        '
        Me.rowStatus1.Properties.Caption = "Situação"
        Me.rowStatus1.Properties.FieldName = "Status"
        '
        'rowCountryID1
        '
        Me.rowCountryID1.Properties.Caption = "Cód. país"
        Me.rowCountryID1.Properties.FieldName = "CountryID"
        '
        'rowCountry1
        '
        Me.rowCountry1.Properties.Caption = "País"
        Me.rowCountry1.Properties.FieldName = "Country"
        '
        'rowCountryCode1
        '
        Me.rowCountryCode1.Properties.Caption = "Sigla do país"
        Me.rowCountryCode1.Properties.FieldName = "CountryCode"
        '
        'rowStateID1
        '
        Me.rowStateID1.Properties.Caption = "Cód. estado"
        Me.rowStateID1.Properties.FieldName = "StateID"
        '
        'rowState1
        '
        Me.rowState1.Properties.Caption = "Estado"
        Me.rowState1.Properties.FieldName = "State"
        '
        'rowStateCode1
        '
        Me.rowStateCode1.Properties.Caption = "UF"
        Me.rowStateCode1.Properties.FieldName = "StateCode"
        '
        'rowCityID1
        '
        Me.rowCityID1.Properties.Caption = "Cód. cidade"
        Me.rowCityID1.Properties.FieldName = "CityID"
        '
        'rowCity1
        '
        Me.rowCity1.Properties.Caption = "Cidade"
        Me.rowCity1.Properties.FieldName = "City"
        '
        'rowDriverID1
        '
        Me.rowDriverID1.Properties.Caption = "Cód. motorista"
        Me.rowDriverID1.Properties.FieldName = "DriverID"
        '
        'rowDriver1
        '
        Me.rowDriver1.Properties.Caption = "Motorista"
        Me.rowDriver1.Properties.FieldName = "Driver"
        '
        'rowFuelID
        '
        Me.rowFuelID.Properties.Caption = "Cód. combustível"
        Me.rowFuelID.Properties.FieldName = "FuelID"
        '
        'rowFuel
        '
        Me.rowFuel.Properties.Caption = "Combustível"
        Me.rowFuel.Properties.FieldName = "Fuel"
        '
        'rowColorID
        '
        Me.rowColorID.Properties.Caption = "Cód. cor"
        Me.rowColorID.Properties.FieldName = "ColorID"
        '
        'rowColor
        '
        Me.rowColor.Properties.Caption = "Cor"
        Me.rowColor.Properties.FieldName = "Color"
        '
        'rowBrandID
        '
        Me.rowBrandID.Properties.Caption = "Cód. marca"
        Me.rowBrandID.Properties.FieldName = "BrandID"
        '
        'rowBrand
        '
        Me.rowBrand.Properties.Caption = "Marca"
        Me.rowBrand.Properties.FieldName = "Brand"
        '
        'rowModelID
        '
        Me.rowModelID.Properties.Caption = "Cód. modelo"
        Me.rowModelID.Properties.FieldName = "ModelID"
        '
        'rowModel
        '
        Me.rowModel.Properties.Caption = "Modelo"
        Me.rowModel.Properties.FieldName = "Model"
        '
        'rowPlateTypeID
        '
        Me.rowPlateTypeID.Properties.Caption = "Cód. tipo de placa"
        Me.rowPlateTypeID.Properties.FieldName = "PlateTypeID"
        '
        'rowPlateType
        '
        Me.rowPlateType.Properties.Caption = "Tipo de placa"
        Me.rowPlateType.Properties.FieldName = "PlateType"
        '
        'VGridCtrlMot
        '
        Me.VGridCtrlMot.DataSource = Me.DriverBindingSource
        Me.VGridCtrlMot.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlMot.Name = "VGridCtrlMot"
        Me.VGridCtrlMot.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.rowDriverID, Me.rowDriver, Me.rowAddress1, Me.row_Region_, Me.rowZIP, Me.rowPhone, Me.rowEMail, Me.rowIdentification1, Me.rowIdentification2, Me.rowIdentification3, Me.rowDriverLicense1, Me.rowDriverLicense2, Me.rowCategory, Me.rowExpires, Me.rowBirthDate, Me.rowNote, Me.rowIButton, Me.rowStatusID, Me.rowStatus, Me.rowCountryID, Me.rowCountry, Me.rowCountryCode, Me.rowStateID, Me.rowState, Me.rowStateCode, Me.rowCityID, Me.rowCity})
        '
        'rowDriverID
        '
        Me.rowDriverID.Properties.Caption = "Cód. motorista"
        Me.rowDriverID.Properties.FieldName = "DriverID"
        '
        'rowDriver
        '
        Me.rowDriver.Properties.Caption = "Motorista"
        Me.rowDriver.Properties.FieldName = "Driver"
        '
        'rowAddress1
        '
        Me.rowAddress1.Properties.Caption = "Endereço"
        Me.rowAddress1.Properties.FieldName = "Address"
        '
        'row_Region_
        '
        Me.row_Region_.Properties.Caption = "Bairro"
        Me.row_Region_.Properties.FieldName = "Region"
        '
        'rowZIP
        '
        Me.rowZIP.Properties.Caption = "CEP"
        Me.rowZIP.Properties.FieldName = "ZIP"
        '
        'rowPhone
        '
        Me.rowPhone.Properties.Caption = "Telefone"
        Me.rowPhone.Properties.FieldName = "Phone"
        '
        'rowEMail
        '
        Me.rowEMail.Properties.Caption = "E-mail"
        Me.rowEMail.Properties.FieldName = "EMail"
        '
        'rowIdentification1
        '
        Me.rowIdentification1.Properties.Caption = "Identificação 1"
        Me.rowIdentification1.Properties.FieldName = "Identification1"
        '
        'rowIdentification2
        '
        Me.rowIdentification2.Properties.Caption = "Identificação 2"
        Me.rowIdentification2.Properties.FieldName = "Identification2"
        '
        'rowIdentification3
        '
        Me.rowIdentification3.Properties.Caption = "Identificação 3"
        Me.rowIdentification3.Properties.FieldName = "Identification3"
        '
        'rowDriverLicense1
        '
        Me.rowDriverLicense1.Properties.Caption = "CNH"
        Me.rowDriverLicense1.Properties.FieldName = "DriverLicense1"
        '
        'rowDriverLicense2
        '
        Me.rowDriverLicense2.Properties.Caption = "CNH 2"
        Me.rowDriverLicense2.Properties.FieldName = "DriverLicense2"
        '
        'rowCategory
        '
        Me.rowCategory.Properties.Caption = "Categoria"
        Me.rowCategory.Properties.FieldName = "Category"
        '
        'rowExpires
        '
        Me.rowExpires.Properties.Caption = "Validade"
        Me.rowExpires.Properties.FieldName = "Expires"
        '
        'rowBirthDate
        '
        Me.rowBirthDate.Properties.Caption = "Nascimento"
        Me.rowBirthDate.Properties.FieldName = "BirthDate"
        '
        'rowNote
        '
        Me.rowNote.Properties.Caption = "Observação"
        Me.rowNote.Properties.FieldName = "Note"
        '
        'rowIButton
        '
        Me.rowIButton.Properties.Caption = "iButton"
        Me.rowIButton.Properties.FieldName = "IButton"
        '
        'rowStatusID
        '
        Me.rowStatusID.Properties.Caption = "Cód. situação"
        Me.rowStatusID.Properties.FieldName = "StatusID"
        '
        'rowStatus
        '
        Me.rowStatus.Properties.Caption = "Situação"
        Me.rowStatus.Properties.FieldName = "Status"
        '
        'rowCountryID
        '
        Me.rowCountryID.Properties.Caption = "Cód. país"
        Me.rowCountryID.Properties.FieldName = "CountryID"
        '
        'rowCountry
        '
        Me.rowCountry.Properties.Caption = "País"
        Me.rowCountry.Properties.FieldName = "Country"
        '
        'rowCountryCode
        '
        Me.rowCountryCode.Properties.Caption = "Sigla do país"
        Me.rowCountryCode.Properties.FieldName = "CountryCode"
        '
        'rowStateID
        '
        Me.rowStateID.Properties.Caption = "Cód. estado"
        Me.rowStateID.Properties.FieldName = "StateID"
        '
        'rowState
        '
        Me.rowState.Properties.Caption = "Estado"
        Me.rowState.Properties.FieldName = "State"
        '
        'rowStateCode
        '
        Me.rowStateCode.Properties.Caption = "UF"
        Me.rowStateCode.Properties.FieldName = "StateCode"
        '
        'rowCityID
        '
        Me.rowCityID.Properties.Caption = "Cód. cidade"
        Me.rowCityID.Properties.FieldName = "CityID"
        '
        'rowCity
        '
        Me.rowCity.Properties.Caption = "Cidade"
        Me.rowCity.Properties.FieldName = "City"
        '
        'VGridCtrlEvt2
        '
        Me.VGridCtrlEvt2.DataSource = Me.EventsBindingSource
        Me.VGridCtrlEvt2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlEvt2.Name = "VGridCtrlEvt2"
        Me.VGridCtrlEvt2.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.EditorRow1, Me.EditorRow2, Me.EditorRow3, Me.EditorRow4, Me.EditorRow5, Me.EditorRow6, Me.EditorRow7, Me.EditorRow8, Me.EditorRow9, Me.EditorRow10, Me.EditorRow11, Me.EditorRow12, Me.EditorRow13, Me.EditorRow14, Me.EditorRow15, Me.EditorRow16, Me.EditorRow17, Me.EditorRow18, Me.EditorRow19, Me.EditorRow20, Me.EditorRow21, Me.EditorRow22, Me.EditorRow23, Me.EditorRow24, Me.EditorRow25, Me.EditorRow26, Me.EditorRow27, Me.EditorRow28})
        '
        'EditorRow1
        '
        Me.EditorRow1.Properties.Caption = "Unidade (ID)"
        Me.EditorRow1.Properties.FieldName = "UnitID"
        '
        'EditorRow2
        '
        Me.EditorRow2.Properties.Caption = "Cód."
        Me.EditorRow2.Properties.FieldName = "RepositoryID"
        '
        'EditorRow3
        '
        Me.EditorRow3.Properties.Caption = "Unidade"
        Me.EditorRow3.Properties.FieldName = "Repository"
        '
        'EditorRow4
        '
        Me.EditorRow4.Properties.Caption = "Origem"
        Me.EditorRow4.Properties.FieldName = "MsgSource"
        '
        'EditorRow5
        '
        Me.EditorRow5.Properties.Caption = "Tipo"
        Me.EditorRow5.Properties.FieldName = "MsgType"
        '
        'EditorRow6
        '
        Me.EditorRow6.Properties.Caption = "Mensagem"
        Me.EditorRow6.Properties.FieldName = "MsgID"
        '
        'EditorRow7
        '
        Me.EditorRow7.Properties.Caption = "Recebido em"
        Me.EditorRow7.Properties.FieldName = "ReceivedDate"
        '
        'EditorRow8
        '
        Me.EditorRow8.Properties.Caption = "Cód. evento"
        Me.EditorRow8.Properties.FieldName = "EventID"
        '
        'EditorRow9
        '
        Me.EditorRow9.Properties.Caption = "Evento"
        Me.EditorRow9.Properties.FieldName = "Event_"
        '
        'EditorRow10
        '
        Me.EditorRow10.Properties.Caption = "Alerta"
        Me.EditorRow10.Properties.FieldName = "SeverityID"
        '
        'EditorRow11
        '
        Me.EditorRow11.Properties.Caption = "Severidade"
        Me.EditorRow11.Properties.FieldName = "Severity"
        '
        'EditorRow12
        '
        Me.EditorRow12.Properties.Caption = "Início do atendimento"
        Me.EditorRow12.Properties.FieldName = "StartDateTime"
        '
        'EditorRow13
        '
        Me.EditorRow13.Properties.Caption = "Iniciado por"
        Me.EditorRow13.Properties.FieldName = "StartUser"
        '
        'EditorRow14
        '
        Me.EditorRow14.Properties.Caption = "GPS"
        Me.EditorRow14.Properties.FieldName = "GPSStatus"
        '
        'EditorRow15
        '
        Me.EditorRow15.Properties.Caption = "Data GPS"
        Me.EditorRow15.Properties.FieldName = "GPSDate"
        '
        'EditorRow16
        '
        Me.EditorRow16.Properties.Caption = "Latitude"
        Me.EditorRow16.Properties.FieldName = "Latitude"
        '
        'EditorRow17
        '
        Me.EditorRow17.Properties.Caption = "Longitude"
        Me.EditorRow17.Properties.FieldName = "Longitude"
        '
        'EditorRow18
        '
        Me.EditorRow18.Properties.Caption = "Direção"
        Me.EditorRow18.Properties.FieldName = "Heading"
        '
        'EditorRow19
        '
        Me.EditorRow19.Properties.Caption = "Velocidade"
        Me.EditorRow19.Properties.FieldName = "Speed"
        '
        'EditorRow20
        '
        Me.EditorRow20.Properties.Caption = "Endereço"
        Me.EditorRow20.Properties.FieldName = "Address"
        '
        'EditorRow21
        '
        Me.EditorRow21.Properties.Caption = "Ignição"
        Me.EditorRow21.Properties.FieldName = "Ignition"
        '
        'EditorRow22
        '
        Me.EditorRow22.Properties.Caption = "Hodômetro"
        Me.EditorRow22.Properties.FieldName = "Odometer"
        '
        'EditorRow23
        '
        Me.EditorRow23.Properties.Caption = "Hodômetro 2"
        Me.EditorRow23.Properties.FieldName = "Odometer2"
        '
        'EditorRow24
        '
        Me.EditorRow24.Properties.Caption = "Parâmetros"
        Me.EditorRow24.Properties.FieldName = "Parameters"
        '
        'EditorRow25
        '
        Me.EditorRow25.Properties.Caption = "Status da rede"
        Me.EditorRow25.Properties.FieldName = "NwkStatus"
        '
        'EditorRow26
        '
        Me.EditorRow26.Properties.Caption = "Status da mensagem"
        Me.EditorRow26.Properties.FieldName = "MsgStatus"
        '
        'EditorRow27
        '
        Me.EditorRow27.Properties.Caption = "Fim do atendimento"
        Me.EditorRow27.Properties.FieldName = "EndDateTime"
        '
        'EditorRow28
        '
        Me.EditorRow28.Properties.Caption = "Finalizado por"
        Me.EditorRow28.Properties.FieldName = "EndUser"
        '
        'VGridCtrlVcl2
        '
        Me.VGridCtrlVcl2.DataSource = Me.VehicleBindingSource2
        Me.VGridCtrlVcl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlVcl2.Name = "VGridCtrlVcl2"
        Me.VGridCtrlVcl2.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.EditorRow29, Me.EditorRow30, Me.EditorRow31, Me.EditorRow32, Me.EditorRow33, Me.EditorRow34, Me.EditorRow35, Me.EditorRow36, Me.EditorRow37, Me.EditorRow38, Me.EditorRow39, Me.EditorRow40, Me.EditorRow41, Me.EditorRow42, Me.EditorRow43, Me.EditorRow44, Me.EditorRow45, Me.EditorRow46, Me.EditorRow47, Me.EditorRow48, Me.EditorRow49, Me.EditorRow50, Me.EditorRow51, Me.EditorRow52, Me.EditorRow53, Me.EditorRow54, Me.EditorRow55, Me.EditorRow56, Me.EditorRow57, Me.EditorRow58, Me.EditorRow59, Me.EditorRow60, Me.EditorRow61, Me.EditorRow62, Me.EditorRow63, Me.EditorRow64})
        '
        'EditorRow29
        '
        Me.EditorRow29.Properties.Caption = "Cód."
        Me.EditorRow29.Properties.FieldName = "RepositoryID"
        '
        'EditorRow30
        '
        Me.EditorRow30.Properties.Caption = "Unidade"
        Me.EditorRow30.Properties.FieldName = "Repository"
        '
        'EditorRow31
        '
        Me.EditorRow31.Properties.Caption = "Cód. tipo"
        Me.EditorRow31.Properties.FieldName = "RepositoryTypeID"
        '
        'EditorRow32
        '
        Me.EditorRow32.Properties.Caption = "Tipo"
        Me.EditorRow32.Properties.FieldName = "RepositoryType"
        '
        'EditorRow33
        '
        Me.EditorRow33.Properties.Caption = "Cód. conta"
        Me.EditorRow33.Properties.FieldName = "AccountID"
        '
        'EditorRow34
        '
        Me.EditorRow34.Properties.Caption = "Conta"
        Me.EditorRow34.Properties.FieldName = "Account"
        '
        'EditorRow35
        '
        Me.EditorRow35.Properties.Caption = "Cód. subtipo"
        Me.EditorRow35.Properties.FieldName = "SubTypeID"
        '
        'EditorRow36
        '
        Me.EditorRow36.Properties.Caption = "Subtipo"
        Me.EditorRow36.Properties.FieldName = "SubType"
        '
        'EditorRow37
        '
        Me.EditorRow37.Properties.Caption = "Placa"
        Me.EditorRow37.Properties.FieldName = "Plate"
        '
        'EditorRow38
        '
        Me.EditorRow38.Properties.Caption = "Chassi"
        Me.EditorRow38.Properties.FieldName = "Chassis"
        '
        'EditorRow39
        '
        Me.EditorRow39.Properties.Caption = "Número"
        Me.EditorRow39.Properties.FieldName = "Number"
        '
        'EditorRow40
        '
        Me.EditorRow40.Properties.Caption = "Ano de fabricação"
        Me.EditorRow40.Properties.FieldName = "ManufacturedYear"
        '
        'EditorRow41
        '
        Me.EditorRow41.Properties.Caption = "Ano do modelo"
        Me.EditorRow41.Properties.FieldName = "ModelYear"
        '
        'EditorRow42
        '
        Me.EditorRow42.Properties.Caption = "Observação"
        Me.EditorRow42.Properties.FieldName = "Note"
        '
        'EditorRow43
        '
        Me.EditorRow43.Properties.Caption = "Cód. situação"
        Me.EditorRow43.Properties.FieldName = "StatusID"
        '
        'EditorRow44
        '
        Me.EditorRow44.Properties.Caption = "Situação"
        Me.EditorRow44.Properties.FieldName = "Status"
        '
        'EditorRow45
        '
        Me.EditorRow45.Properties.Caption = "Cód. país"
        Me.EditorRow45.Properties.FieldName = "CountryID"
        '
        'EditorRow46
        '
        Me.EditorRow46.Properties.Caption = "País"
        Me.EditorRow46.Properties.FieldName = "Country"
        '
        'EditorRow47
        '
        Me.EditorRow47.Properties.Caption = "Sigla do país"
        Me.EditorRow47.Properties.FieldName = "CountryCode"
        '
        'EditorRow48
        '
        Me.EditorRow48.Properties.Caption = "Cód. estado"
        Me.EditorRow48.Properties.FieldName = "StateID"
        '
        'EditorRow49
        '
        Me.EditorRow49.Properties.Caption = "Estado"
        Me.EditorRow49.Properties.FieldName = "State"
        '
        'EditorRow50
        '
        Me.EditorRow50.Properties.Caption = "UF"
        Me.EditorRow50.Properties.FieldName = "StateCode"
        '
        'EditorRow51
        '
        Me.EditorRow51.Properties.Caption = "Cód. cidade"
        Me.EditorRow51.Properties.FieldName = "CityID"
        '
        'EditorRow52
        '
        Me.EditorRow52.Properties.Caption = "Cidade"
        Me.EditorRow52.Properties.FieldName = "City"
        '
        'EditorRow53
        '
        Me.EditorRow53.Properties.Caption = "Cód. motorista"
        Me.EditorRow53.Properties.FieldName = "DriverID"
        '
        'EditorRow54
        '
        Me.EditorRow54.Properties.Caption = "Motorista"
        Me.EditorRow54.Properties.FieldName = "Driver"
        '
        'EditorRow55
        '
        Me.EditorRow55.Properties.Caption = "Cód. combustível"
        Me.EditorRow55.Properties.FieldName = "FuelID"
        '
        'EditorRow56
        '
        Me.EditorRow56.Properties.Caption = "Combustível"
        Me.EditorRow56.Properties.FieldName = "Fuel"
        '
        'EditorRow57
        '
        Me.EditorRow57.Properties.Caption = "Cód. cor"
        Me.EditorRow57.Properties.FieldName = "ColorID"
        '
        'EditorRow58
        '
        Me.EditorRow58.Properties.Caption = "Cor"
        Me.EditorRow58.Properties.FieldName = "Color"
        '
        'EditorRow59
        '
        Me.EditorRow59.Properties.Caption = "Cód. marca"
        Me.EditorRow59.Properties.FieldName = "BrandID"
        '
        'EditorRow60
        '
        Me.EditorRow60.Properties.Caption = "Marca"
        Me.EditorRow60.Properties.FieldName = "Brand"
        '
        'EditorRow61
        '
        Me.EditorRow61.Properties.Caption = "Cód. modelo"
        Me.EditorRow61.Properties.FieldName = "ModelID"
        '
        'EditorRow62
        '
        Me.EditorRow62.Properties.Caption = "Modelo"
        Me.EditorRow62.Properties.FieldName = "Model"
        '
        'EditorRow63
        '
        Me.EditorRow63.Properties.Caption = "Cód. tipo de placa"
        Me.EditorRow63.Properties.FieldName = "PlateTypeID"
        '
        'EditorRow64
        '
        Me.EditorRow64.Properties.Caption = "Tipo de placa"
        Me.EditorRow64.Properties.FieldName = "PlateType"
        '
        'VGridCtrlMot2
        '
        Me.VGridCtrlMot2.DataSource = Me.DriverBindingSource2
        Me.VGridCtrlMot2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.VGridCtrlMot2.Name = "VGridCtrlMot2"
        Me.VGridCtrlMot2.Rows.AddRange(New DevExpress.XtraVerticalGrid.Rows.BaseRow() {Me.EditorRow65, Me.EditorRow66, Me.EditorRow67, Me.EditorRow68, Me.EditorRow69, Me.EditorRow70, Me.EditorRow71, Me.EditorRow72, Me.EditorRow73, Me.EditorRow74, Me.EditorRow75, Me.EditorRow76, Me.EditorRow77, Me.EditorRow78, Me.EditorRow79, Me.EditorRow80, Me.EditorRow81, Me.EditorRow82, Me.EditorRow83, Me.EditorRow84, Me.EditorRow85, Me.EditorRow86, Me.EditorRow87, Me.EditorRow88, Me.EditorRow89, Me.EditorRow90, Me.EditorRow91})
        '
        'EditorRow65
        '
        Me.EditorRow65.Properties.Caption = "Cód. motorista"
        Me.EditorRow65.Properties.FieldName = "DriverID"
        '
        'EditorRow66
        '
        Me.EditorRow66.Properties.Caption = "Motorista"
        Me.EditorRow66.Properties.FieldName = "Driver"
        '
        'EditorRow67
        '
        Me.EditorRow67.Properties.Caption = "Endereço"
        Me.EditorRow67.Properties.FieldName = "Address"
        '
        'EditorRow68
        '
        Me.EditorRow68.Properties.Caption = "Bairro"
        Me.EditorRow68.Properties.FieldName = "Region"
        '
        'EditorRow69
        '
        Me.EditorRow69.Properties.Caption = "CEP"
        Me.EditorRow69.Properties.FieldName = "ZIP"
        '
        'EditorRow70
        '
        Me.EditorRow70.Properties.Caption = "Telefone"
        Me.EditorRow70.Properties.FieldName = "Phone"
        '
        'EditorRow71
        '
        Me.EditorRow71.Properties.Caption = "E-mail"
        Me.EditorRow71.Properties.FieldName = "EMail"
        '
        'EditorRow72
        '
        Me.EditorRow72.Properties.Caption = "Identificação 1"
        Me.EditorRow72.Properties.FieldName = "Identification1"
        '
        'EditorRow73
        '
        Me.EditorRow73.Properties.Caption = "Identificação 2"
        Me.EditorRow73.Properties.FieldName = "Identification2"
        '
        'EditorRow74
        '
        Me.EditorRow74.Properties.Caption = "Identificação 3"
        Me.EditorRow74.Properties.FieldName = "Identification3"
        '
        'EditorRow75
        '
        Me.EditorRow75.Properties.Caption = "CNH"
        Me.EditorRow75.Properties.FieldName = "DriverLicense1"
        '
        'EditorRow76
        '
        Me.EditorRow76.Properties.Caption = "CNH 2"
        Me.EditorRow76.Properties.FieldName = "DriverLicense2"
        '
        'EditorRow77
        '
        Me.EditorRow77.Properties.Caption = "Categoria"
        Me.EditorRow77.Properties.FieldName = "Category"
        '
        'EditorRow78
        '
        Me.EditorRow78.Properties.Caption = "Validade"
        Me.EditorRow78.Properties.FieldName = "Expires"
        '
        'EditorRow79
        '
        Me.EditorRow79.Properties.Caption = "Nascimento"
        Me.EditorRow79.Properties.FieldName = "BirthDate"
        '
        'EditorRow80
        '
        Me.EditorRow80.Properties.Caption = "Observação"
        Me.EditorRow80.Properties.FieldName = "Note"
        '
        'EditorRow81
        '
        Me.EditorRow81.Properties.Caption = "iButton"
        Me.EditorRow81.Properties.FieldName = "IButton"
        '
        'EditorRow82
        '
        Me.EditorRow82.Properties.Caption = "Cód. situação"
        Me.EditorRow82.Properties.FieldName = "StatusID"
        '
        'EditorRow83
        '
        Me.EditorRow83.Properties.Caption = "Situação"
        Me.EditorRow83.Properties.FieldName = "Status"
        '
        'EditorRow84
        '
        Me.EditorRow84.Properties.Caption = "Cód. país"
        Me.EditorRow84.Properties.FieldName = "CountryID"
        '
        'EditorRow85
        '
        Me.EditorRow85.Properties.Caption = "País"
        Me.EditorRow85.Properties.FieldName = "Country"
        '
        'EditorRow86
        '
        Me.EditorRow86.Properties.Caption = "Sigla do país"
        Me.EditorRow86.Properties.FieldName = "CountryCode"
        '
        'EditorRow87
        '
        Me.EditorRow87.Properties.Caption = "Cód. estado"
        Me.EditorRow87.Properties.FieldName = "StateID"
        '
        'EditorRow88
        '
        Me.EditorRow88.Properties.Caption = "Estado"
        Me.EditorRow88.Properties.FieldName = "State"
        '
        'EditorRow89
        '
        Me.EditorRow89.Properties.Caption = "UF"
        Me.EditorRow89.Properties.FieldName = "StateCode"
        '
        'EditorRow90
        '
        Me.EditorRow90.Properties.Caption = "Cód. cidade"
        Me.EditorRow90.Properties.FieldName = "CityID"
        '
        'EditorRow91
        '
        Me.EditorRow91.Properties.Caption = "Cidade"
        Me.EditorRow91.Properties.FieldName = "City"
        '
        'XtraTabCtrlMain
        '
        Me.XtraTabCtrlMain.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabCtrlMain.Name = "XtraTabCtrlMain"
        Me.XtraTabCtrlMain.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Text = "Alertas pendentes"
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Controls.Add(Me.SplitContainerControl1)
        '
        'SplitContainerControl1
        '
        Me.SplitContainerControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl1.Horizontal = False
        Me.SplitContainerControl1.SplitterPosition = 330
        Me.SplitContainerControl1.Name = "SplitContainerControl1"
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GridCtrlAlerts)
        Me.SplitContainerControl1.Panel1.Controls.Add(Me.GroupControl1)
        '
        'GroupControl1
        '
        Me.GroupControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl1.Size = New System.Drawing.Size(990, 60)
        Me.GroupControl1.Text = "Alertas pendentes"
        Me.GroupControl1.Name = "GroupControl1"
        Me.GroupControl1.Controls.Add(Me.BtnImprimir)
        Me.GroupControl1.Controls.Add(Me.BtnAtendimento)
        Me.GroupControl1.Controls.Add(Me.BtnDesmarcar)
        Me.GroupControl1.Controls.Add(Me.BtnMarcar)
        Me.GroupControl1.Controls.Add(Me.BtnAtualizar)
        '
        'BtnAtualizar
        '
        Me.BtnAtualizar.Text = "Atualizar"
        Me.BtnAtualizar.Location = New System.Drawing.Point(8, 26)
        Me.BtnAtualizar.Size = New System.Drawing.Size(100, 26)
        Me.BtnAtualizar.Name = "BtnAtualizar"
        '
        'BtnMarcar
        '
        Me.BtnMarcar.Text = "Marcar todos"
        Me.BtnMarcar.Location = New System.Drawing.Point(114, 26)
        Me.BtnMarcar.Size = New System.Drawing.Size(110, 26)
        Me.BtnMarcar.Name = "BtnMarcar"
        '
        'BtnDesmarcar
        '
        Me.BtnDesmarcar.Text = "Desmarcar todos"
        Me.BtnDesmarcar.Location = New System.Drawing.Point(230, 26)
        Me.BtnDesmarcar.Size = New System.Drawing.Size(110, 26)
        Me.BtnDesmarcar.Name = "BtnDesmarcar"
        '
        'BtnAtendimento
        '
        Me.BtnAtendimento.Text = "Iniciar atendimento"
        Me.BtnAtendimento.Location = New System.Drawing.Point(346, 26)
        Me.BtnAtendimento.Size = New System.Drawing.Size(140, 26)
        Me.BtnAtendimento.Name = "BtnAtendimento"
        '
        'BtnImprimir
        '
        Me.BtnImprimir.Text = "Imprimir"
        Me.BtnImprimir.Location = New System.Drawing.Point(492, 26)
        Me.BtnImprimir.Size = New System.Drawing.Size(100, 26)
        Me.BtnImprimir.Name = "BtnImprimir"
        Me.SplitContainerControl1.Panel2.Controls.Add(Me.XtraTabCtrlAberto)
        '
        'XtraTabCtrlAberto
        '
        Me.XtraTabCtrlAberto.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabCtrlAberto.Name = "XtraTabCtrlAberto"
        Me.XtraTabCtrlAberto.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageEvt, Me.TabPageVcl, Me.TabPageMot})
        '
        'TabPageEvt
        '
        Me.TabPageEvt.Text = "Evento"
        Me.TabPageEvt.Name = "TabPageEvt"
        Me.TabPageEvt.Controls.Add(Me.VGridCtrlEvt)
        '
        'TabPageVcl
        '
        Me.TabPageVcl.Text = "Veículo"
        Me.TabPageVcl.Name = "TabPageVcl"
        Me.TabPageVcl.Controls.Add(Me.VGridCtrlVcl)
        '
        'TabPageMot
        '
        Me.TabPageMot.Text = "Motorista"
        Me.TabPageMot.Name = "TabPageMot"
        Me.TabPageMot.Controls.Add(Me.VGridCtrlMot)
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Text = "Alertas em atendimento"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Controls.Add(Me.SplitContainerControl2)
        '
        'SplitContainerControl2
        '
        Me.SplitContainerControl2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControl2.Horizontal = False
        Me.SplitContainerControl2.SplitterPosition = 330
        Me.SplitContainerControl2.Name = "SplitContainerControl2"
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GridCtrlAlerts2)
        Me.SplitContainerControl2.Panel1.Controls.Add(Me.GroupControl2)
        '
        'GroupControl2
        '
        Me.GroupControl2.Dock = System.Windows.Forms.DockStyle.Top
        Me.GroupControl2.Size = New System.Drawing.Size(990, 92)
        Me.GroupControl2.Text = "Alertas em atendimento"
        Me.GroupControl2.Name = "GroupControl2"
        Me.GroupControl2.Controls.Add(Me.BtnImprimir2)
        Me.GroupControl2.Controls.Add(Me.BtnFinalizar)
        Me.GroupControl2.Controls.Add(Me.BtnRegistro)
        Me.GroupControl2.Controls.Add(Me.BtnExpandir)
        Me.GroupControl2.Controls.Add(Me.BtnDesmarcar2)
        Me.GroupControl2.Controls.Add(Me.BtnMarcar2)
        Me.GroupControl2.Controls.Add(Me.BtnAtualizar2)
        '
        'BtnAtualizar2
        '
        Me.BtnAtualizar2.Text = "Atualizar"
        Me.BtnAtualizar2.Location = New System.Drawing.Point(8, 26)
        Me.BtnAtualizar2.Size = New System.Drawing.Size(100, 26)
        Me.BtnAtualizar2.Name = "BtnAtualizar2"
        '
        'BtnMarcar2
        '
        Me.BtnMarcar2.Text = "Marcar todos"
        Me.BtnMarcar2.Location = New System.Drawing.Point(114, 26)
        Me.BtnMarcar2.Size = New System.Drawing.Size(110, 26)
        Me.BtnMarcar2.Name = "BtnMarcar2"
        '
        'BtnDesmarcar2
        '
        Me.BtnDesmarcar2.Text = "Desmarcar todos"
        Me.BtnDesmarcar2.Location = New System.Drawing.Point(230, 26)
        Me.BtnDesmarcar2.Size = New System.Drawing.Size(110, 26)
        Me.BtnDesmarcar2.Name = "BtnDesmarcar2"
        '
        'BtnExpandir
        '
        Me.BtnExpandir.Text = "Expandir notas"
        Me.BtnExpandir.Location = New System.Drawing.Point(346, 26)
        Me.BtnExpandir.Size = New System.Drawing.Size(110, 26)
        Me.BtnExpandir.Name = "BtnExpandir"
        '
        'BtnRegistro
        '
        Me.BtnRegistro.Text = "Registrar nota"
        Me.BtnRegistro.Location = New System.Drawing.Point(462, 26)
        Me.BtnRegistro.Size = New System.Drawing.Size(110, 26)
        Me.BtnRegistro.Name = "BtnRegistro"
        '
        'BtnFinalizar
        '
        Me.BtnFinalizar.Text = "Finalizar atendimento"
        Me.BtnFinalizar.Location = New System.Drawing.Point(578, 26)
        Me.BtnFinalizar.Size = New System.Drawing.Size(140, 26)
        Me.BtnFinalizar.Name = "BtnFinalizar"
        '
        'BtnImprimir2
        '
        Me.BtnImprimir2.Text = "Imprimir"
        Me.BtnImprimir2.Location = New System.Drawing.Point(8, 58)
        Me.BtnImprimir2.Size = New System.Drawing.Size(100, 26)
        Me.BtnImprimir2.Name = "BtnImprimir2"
        Me.SplitContainerControl2.Panel2.Controls.Add(Me.XtraTabCtrlAtend)
        '
        'XtraTabCtrlAtend
        '
        Me.XtraTabCtrlAtend.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabCtrlAtend.Name = "XtraTabCtrlAtend"
        Me.XtraTabCtrlAtend.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.TabPageEvt2, Me.TabPageVcl2, Me.TabPageMot2, Me.TabPageCmd, Me.TabPageMapa})
        '
        'TabPageEvt2
        '
        Me.TabPageEvt2.Text = "Evento"
        Me.TabPageEvt2.Name = "TabPageEvt2"
        Me.TabPageEvt2.Controls.Add(Me.VGridCtrlEvt2)
        '
        'TabPageVcl2
        '
        Me.TabPageVcl2.Text = "Veículo"
        Me.TabPageVcl2.Name = "TabPageVcl2"
        Me.TabPageVcl2.Controls.Add(Me.VGridCtrlVcl2)
        '
        'TabPageMot2
        '
        Me.TabPageMot2.Text = "Motorista"
        Me.TabPageMot2.Name = "TabPageMot2"
        Me.TabPageMot2.Controls.Add(Me.VGridCtrlMot2)
        '
        'TabPageCmd
        '
        Me.TabPageCmd.Text = "Comandos"
        Me.TabPageCmd.Name = "TabPageCmd"
        Me.TabPageCmd.Controls.Add(Me.GridCtrlUnidCmd)
        Me.TabPageCmd.Controls.Add(Me.BtnEnviarComando)
        '
        'BtnEnviarComando
        '
        Me.BtnEnviarComando.Dock = System.Windows.Forms.DockStyle.Top
        Me.BtnEnviarComando.Text = "Enviar comando"
        Me.BtnEnviarComando.Size = New System.Drawing.Size(120, 26)
        Me.BtnEnviarComando.Name = "BtnEnviarComando"
        '
        'TabPageMapa
        '
        Me.TabPageMapa.Text = "Mapa"
        Me.TabPageMapa.Name = "TabPageMapa"
        Me.TabPageMapa.Controls.Add(Me.GroupControlMap)
        '
        'GroupControlMap
        '
        Me.GroupControlMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.GroupControlMap.Text = "Localização"
        Me.GroupControlMap.Name = "GroupControlMap"
        Me.GroupControlMap.Controls.Add(Me.SplitContainerControlMap)
        '
        'SplitContainerControlMap
        '
        Me.SplitContainerControlMap.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SplitContainerControlMap.Horizontal = True
        Me.SplitContainerControlMap.SplitterPosition = 640
        Me.SplitContainerControlMap.Name = "SplitContainerControlMap"
        Me.SplitContainerControlMap.Panel1.Controls.Add(Me.MapCtrl)
        '
        'MapCtrl
        '
        Me.MapCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.MapCtrl.Name = "MapCtrl"
        Me.SplitContainerControlMap.Panel2.Controls.Add(Me.TxtEndereco)
        Me.SplitContainerControlMap.Panel2.Controls.Add(Me.PicGoogle)
        '
        'PicGoogle
        '
        Me.PicGoogle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicGoogle.Size = New System.Drawing.Size(200, 40)
        Me.PicGoogle.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PicGoogle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.CenterImage
        Me.ToolTip1.SetToolTip(Me.PicGoogle, "Abrir no Google Maps")
        Me.PicGoogle.Name = "PicGoogle"
        '
        'TxtEndereco
        '
        Me.TxtEndereco.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TxtEndereco.Multiline = True
        Me.TxtEndereco.ReadOnly = True
        Me.TxtEndereco.Name = "TxtEndereco"
        '
        'Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 640)
        Me.Controls.Add(Me.XtraTabCtrlMain)
        Me.Name = "FrmAlertas"
        Me.Text = "Alertas"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlEvt, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlMot, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlVcl, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriverBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlEvt2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlVcl2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VGridCtrlMot2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAlerts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DSAlertsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlAlerts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewNotes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewAlerts2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VehicleBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriverBindingSource2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RepositoryCommandsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridCtrlUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewUnidCmd, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.EventsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AlertsBindingSource1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
