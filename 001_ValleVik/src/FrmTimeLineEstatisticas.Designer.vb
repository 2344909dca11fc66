<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class FrmTimeLineEstatisticas
	Inherits DevExpress.XtraEditors.XtraForm

	Private components As System.ComponentModel.IContainer
	Friend WithEvents DSHelios As DSHelios
	Friend WithEvents RoutesBindingSource As System.Windows.Forms.BindingSource
	Friend WithEvents XtraTabCtrl As DevExpress.XtraTab.XtraTabControl
    Friend WithEvents XtraTabPage1 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage2 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents XtraTabPage3 As DevExpress.XtraTab.XtraTabPage
    Friend WithEvents CustomPanel18 As CustomPanel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel19 As CustomPanel
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel20 As CustomPanel
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Abr As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel21 As CustomPanel
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Mar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Fev As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Jan As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel22 As CustomPanel
    Friend WithEvents BtnF1Retroceder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Avancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Atualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel24 As CustomPanel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel25 As CustomPanel
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel26 As CustomPanel
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Dez As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel27 As CustomPanel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Nov As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Out As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Set As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel15 As CustomPanel
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel16 As CustomPanel
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel17 As CustomPanel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Ago As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel23 As CustomPanel
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents BtnF1Jul As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Jun As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF1Mai As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CboF1Ano As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CustomPanel28 As CustomPanel
    Friend WithEvents CboF2Ano As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnF2Retroceder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2Avancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2Atualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF1Total As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents CboF2Mes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CustomPanel29 As CustomPanel
    Friend WithEvents CboF3Mes As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents CboF3Ano As DevExpress.XtraEditors.ComboBoxEdit
    Friend WithEvents BtnF3Retroceder As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3Avancar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3Atualizar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF2Total As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents LblF2D34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D0 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanel7 As CustomPanel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel6 As CustomPanel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel5 As CustomPanel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel4 As CustomPanel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel3 As CustomPanel
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel2 As CustomPanel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents BtnF2D34 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D33 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D32 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D29 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D28 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D27 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel1 As CustomPanel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents BtnF2D9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF2D41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF2D35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnF2D41 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D40 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D39 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D38 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D37 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D36 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF2D35 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF3D41 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D40 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D39 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D38 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D37 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D36 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D35 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents BtnF3D41 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D40 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D39 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D38 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D37 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D36 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D35 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF3D34 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D33 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D32 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D31 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D30 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D29 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D28 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D27 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D26 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D25 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D24 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D23 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D22 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D21 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D20 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D19 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D18 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D17 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D16 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D15 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D14 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D13 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D12 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D11 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D10 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D9 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D8 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D7 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D6 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D5 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D4 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D3 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D2 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D1 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents LblF3D0 As DevExpress.XtraEditors.LabelControl
    Friend WithEvents CustomPanel8 As CustomPanel
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel9 As CustomPanel
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel10 As CustomPanel
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel11 As CustomPanel
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel12 As CustomPanel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents CustomPanel13 As CustomPanel
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents BtnF3D34 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D33 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D32 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D31 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D30 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D29 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D28 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D27 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D26 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D25 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D24 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D23 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D22 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D21 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D20 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D19 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D18 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D17 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D16 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D15 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D14 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D13 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D12 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D11 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D10 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D6 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D5 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D4 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D3 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents CustomPanel14 As CustomPanel
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents BtnF3D9 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D8 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D7 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D2 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D1 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnF3D0 As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents LblF3Total As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents GridControlRoutes As DevExpress.XtraGrid.GridControl
    Friend WithEvents GridViewRoutes As DevExpress.XtraGrid.Views.Grid.GridView
	Friend WithEvents colRouteID As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colRoute As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colDescription As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colCreationDate As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colMode As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colLength As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colSize As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colCoordinates As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colUserID As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colUser As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colRiskID1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colRisk1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colTypeID1 As DevExpress.XtraGrid.Columns.GridColumn
	Friend WithEvents colType1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents ImageCollection1 As DevExpress.Utils.ImageCollection
    Friend WithEvents BtnImprimirAno As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents ImageListToolBar As System.Windows.Forms.ImageList
    Friend WithEvents BtnImprimirMes As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnImprimirRota As DevExpress.XtraEditors.SimpleButton

#Region "Custom Events"

    Public Event ShowWindowPanel As ShowWindowPanelEventHandler

    Public Event ShowTimeLine As ShowTimeLineEventHandler

#End Region

#Region "Fields"

    ''' <summary>
    ''' * Window Status<br/>
    ''' Defines the window Status
    ''' </summary>
    ''' <remarks></remarks>
    Private fStatusWnd As FrmStatusWnd

#End Region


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
        Me.DSHelios = New ValleVik.DSHelios()
        Me.RoutesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.XtraTabCtrl = New DevExpress.XtraTab.XtraTabControl()
        Me.XtraTabPage1 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage2 = New DevExpress.XtraTab.XtraTabPage()
        Me.XtraTabPage3 = New DevExpress.XtraTab.XtraTabPage()
        Me.CustomPanel18 = New ValleVik.CustomPanel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.CustomPanel19 = New ValleVik.CustomPanel()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.CustomPanel20 = New ValleVik.CustomPanel()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BtnF1Abr = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel21 = New ValleVik.CustomPanel()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.BtnF1Mar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Fev = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Jan = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel22 = New ValleVik.CustomPanel()
        Me.BtnF1Retroceder = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Avancar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Atualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel24 = New ValleVik.CustomPanel()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CustomPanel25 = New ValleVik.CustomPanel()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CustomPanel26 = New ValleVik.CustomPanel()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BtnF1Dez = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel27 = New ValleVik.CustomPanel()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.BtnF1Nov = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Out = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Set = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel15 = New ValleVik.CustomPanel()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.CustomPanel16 = New ValleVik.CustomPanel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.CustomPanel17 = New ValleVik.CustomPanel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BtnF1Ago = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel23 = New ValleVik.CustomPanel()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.BtnF1Jul = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Jun = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF1Mai = New DevExpress.XtraEditors.SimpleButton()
        Me.CboF1Ano = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CustomPanel28 = New ValleVik.CustomPanel()
        Me.CboF2Ano = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnF2Retroceder = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2Avancar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2Atualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF1Total = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CboF2Mes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CustomPanel29 = New ValleVik.CustomPanel()
        Me.CboF3Mes = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.CboF3Ano = New DevExpress.XtraEditors.ComboBoxEdit()
        Me.BtnF3Retroceder = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3Avancar = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3Atualizar = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF2Total = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LblF2D34 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D33 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D32 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D31 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D30 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D29 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D28 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D27 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D26 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D25 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D24 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D23 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D22 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D21 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D20 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D19 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D18 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D17 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D16 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D15 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D14 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D13 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D12 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D11 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D10 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D9 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D8 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D7 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D6 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D5 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D4 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D3 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D0 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanel7 = New ValleVik.CustomPanel()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CustomPanel6 = New ValleVik.CustomPanel()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CustomPanel5 = New ValleVik.CustomPanel()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.CustomPanel4 = New ValleVik.CustomPanel()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CustomPanel3 = New ValleVik.CustomPanel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.CustomPanel2 = New ValleVik.CustomPanel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnF2D34 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D33 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D32 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D31 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D30 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D29 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D28 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D27 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D26 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D25 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D24 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D23 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D22 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D21 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D20 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D19 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D18 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D17 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D16 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D15 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D14 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D13 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D12 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D11 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D10 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D6 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D5 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D3 = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel1 = New ValleVik.CustomPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.BtnF2D9 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D8 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D7 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D0 = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF2D41 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D40 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D39 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D38 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D37 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D36 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF2D35 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnF2D41 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D40 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D39 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D38 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D37 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D36 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF2D35 = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF3D41 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D40 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D39 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D38 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D37 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D36 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D35 = New DevExpress.XtraEditors.LabelControl()
        Me.BtnF3D41 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D40 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D39 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D38 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D37 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D36 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D35 = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF3D34 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D33 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D32 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D31 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D30 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D29 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D28 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D27 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D26 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D25 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D24 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D23 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D22 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D21 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D20 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D19 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D18 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D17 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D16 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D15 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D14 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D13 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D12 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D11 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D10 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D9 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D8 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D7 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D6 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D5 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D4 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D3 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D2 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D1 = New DevExpress.XtraEditors.LabelControl()
        Me.LblF3D0 = New DevExpress.XtraEditors.LabelControl()
        Me.CustomPanel8 = New ValleVik.CustomPanel()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.CustomPanel9 = New ValleVik.CustomPanel()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.CustomPanel10 = New ValleVik.CustomPanel()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.CustomPanel11 = New ValleVik.CustomPanel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.CustomPanel12 = New ValleVik.CustomPanel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.CustomPanel13 = New ValleVik.CustomPanel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.BtnF3D34 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D33 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D32 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D31 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D30 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D29 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D28 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D27 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D26 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D25 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D24 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D23 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D22 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D21 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D20 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D19 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D18 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D17 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D16 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D15 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D14 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D13 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D12 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D11 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D10 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D6 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D5 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D4 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D3 = New DevExpress.XtraEditors.SimpleButton()
        Me.CustomPanel14 = New ValleVik.CustomPanel()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BtnF3D9 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D8 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D7 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D2 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D1 = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnF3D0 = New DevExpress.XtraEditors.SimpleButton()
        Me.LblF3Total = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.GridControlRoutes = New DevExpress.XtraGrid.GridControl()
        Me.GridViewRoutes = New DevExpress.XtraGrid.Views.Grid.GridView()
        Me.colRouteID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRoute = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colDescription = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCreationDate = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colMode = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colLength = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colSize = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTime = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colCoordinates = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUserID = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colUser = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRiskID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colRisk1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colTypeID1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.colType1 = New DevExpress.XtraGrid.Columns.GridColumn()
        Me.ImageCollection1 = New DevExpress.Utils.ImageCollection(Me.components)
        Me.BtnImprimirAno = New DevExpress.XtraEditors.SimpleButton()
        Me.ImageListToolBar = New System.Windows.Forms.ImageList(Me.components)
        Me.BtnImprimirMes = New DevExpress.XtraEditors.SimpleButton()
        Me.BtnImprimirRota = New DevExpress.XtraEditors.SimpleButton()
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridControlRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GridViewRoutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'DSHelios
        '
        Me.DSHelios.DataSetName = "DSHelios"
        Me.DSHelios.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'RoutesBindingSource
        '
        '
        'ImageCollection1
        '
        '
        'ImageListToolBar
        '
        Me.ImageListToolBar.ColorDepth = System.Windows.Forms.ColorDepth.Depth32Bit
        '
        'GridControlRoutes
        '
        Me.GridControlRoutes.DataSource = Me.RoutesBindingSource
        Me.GridControlRoutes.MainView = Me.GridViewRoutes
        Me.GridControlRoutes.Dock = System.Windows.Forms.DockStyle.Left
        Me.GridControlRoutes.Size = New System.Drawing.Size(250, 500)
        Me.GridControlRoutes.Name = "GridControlRoutes"
        Me.GridControlRoutes.ViewCollection.AddRange(New DevExpress.XtraGrid.Views.Base.BaseView() {Me.GridViewRoutes})
        '
        'GridViewRoutes
        '
        Me.GridViewRoutes.Columns.AddRange(New DevExpress.XtraGrid.Columns.GridColumn() {Me.colRouteID, Me.colRoute, Me.colDescription, Me.colCreationDate, Me.colMode, Me.colLength, Me.colSize, Me.colTime, Me.colCoordinates, Me.colUserID, Me.colUser, Me.colRiskID1, Me.colRisk1, Me.colTypeID1, Me.colType1})
        Me.GridViewRoutes.GridControl = Me.GridControlRoutes
        Me.GridViewRoutes.Name = "GridViewRoutes"
        Me.GridViewRoutes.OptionsView.ShowGroupPanel = False
        Me.GridViewRoutes.OptionsBehavior.Editable = False
        '
        'colRouteID
        '
        Me.colRouteID.Caption = "Cód. rota"
        Me.colRouteID.FieldName = "RouteID"
        Me.colRouteID.Name = "colRouteID"
        Me.colRouteID.Visible = True
        Me.colRouteID.VisibleIndex = 0
        '
        'colRoute
        '
        Me.colRoute.Caption = "Rota"
        Me.colRoute.FieldName = "Route"
        Me.colRoute.Name = "colRoute"
        Me.colRoute.Visible = True
        Me.colRoute.VisibleIndex = 1
        '
        'colDescription
        '
        Me.colDescription.Caption = "Descrição"
        Me.colDescription.FieldName = "Description"
        Me.colDescription.Name = "colDescription"
        Me.colDescription.Visible = False
        '
        'colCreationDate
        '
        Me.colCreationDate.Caption = "Criada em"
        Me.colCreationDate.FieldName = "CreationDate"
        Me.colCreationDate.Name = "colCreationDate"
        Me.colCreationDate.Visible = False
        '
        'colMode
        '
        Me.colMode.Caption = "Modo"
        Me.colMode.FieldName = "Mode"
        Me.colMode.Name = "colMode"
        Me.colMode.Visible = False
        '
        'colLength
        '
        Me.colLength.Caption = "Distância"
        Me.colLength.FieldName = "Length"
        Me.colLength.Name = "colLength"
        Me.colLength.Visible = False
        '
        'colSize
        '
        Me.colSize.Caption = "Pontos"
        Me.colSize.FieldName = "Size"
        Me.colSize.Name = "colSize"
        Me.colSize.Visible = False
        '
        'colTime
        '
        Me.colTime.Caption = "Tempo"
        Me.colTime.FieldName = "Time"
        Me.colTime.Name = "colTime"
        Me.colTime.Visible = False
        '
        'colCoordinates
        '
        Me.colCoordinates.Caption = "Coordenadas"
        Me.colCoordinates.FieldName = "Coordinates"
        Me.colCoordinates.Name = "colCoordinates"
        Me.colCoordinates.Visible = False
        '
        'colUserID
        '
        Me.colUserID.Caption = "Cód. usuário"
        Me.colUserID.FieldName = "UserID"
        Me.colUserID.Name = "colUserID"
        Me.colUserID.Visible = False
        '
        'colUser
        '
        Me.colUser.Caption = "Usuário"
        Me.colUser.FieldName = "User"
        Me.colUser.Name = "colUser"
        Me.colUser.Visible = False
        '
        'colRiskID1
        '
        Me.colRiskID1.Caption = "Cód. risco"
        Me.colRiskID1.FieldName = "RiskID"
        Me.colRiskID1.Name = "colRiskID1"
        Me.colRiskID1.Visible = False
        '
        'colRisk1
        '
        Me.colRisk1.Caption = "Risco"
        Me.colRisk1.FieldName = "Risk"
        Me.colRisk1.Name = "colRisk1"
        Me.colRisk1.Visible = False
        '
        'colTypeID1
        '
        Me.colTypeID1.Caption = "Cód. tipo"
        Me.colTypeID1.FieldName = "TypeID"
        Me.colTypeID1.Name = "colTypeID1"
        Me.colTypeID1.Visible = False
        '
        'colType1
        '
        Me.colType1.Caption = "Tipo"
        Me.colType1.FieldName = "Type"
        Me.colType1.Name = "colType1"
        Me.colType1.Visible = False
        '
        'XtraTabCtrl
        '
        Me.XtraTabCtrl.Dock = System.Windows.Forms.DockStyle.Fill
        Me.XtraTabCtrl.Name = "XtraTabCtrl"
        Me.XtraTabCtrl.TabPages.AddRange(New DevExpress.XtraTab.XtraTabPage() {Me.XtraTabPage1, Me.XtraTabPage2, Me.XtraTabPage3})
        '
        'XtraTabPage1
        '
        Me.XtraTabPage1.Text = "Anual"
        Me.XtraTabPage1.Name = "XtraTabPage1"
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Dez)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel27)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Nov)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel26)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Out)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel25)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Set)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel24)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Ago)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel23)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Jul)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel17)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Jun)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel16)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Mai)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel15)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Abr)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel21)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Mar)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel20)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Fev)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel19)
        Me.XtraTabPage1.Controls.Add(Me.BtnF1Jan)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel18)
        Me.XtraTabPage1.Controls.Add(Me.CustomPanel22)
        '
        'CustomPanel22
        '
        Me.CustomPanel22.Location = New System.Drawing.Point(8, 6)
        Me.CustomPanel22.Size = New System.Drawing.Size(960, 34)
        Me.CustomPanel22.Name = "CustomPanel22"
        Me.CustomPanel22.Controls.Add(Me.BtnImprimirAno)
        Me.CustomPanel22.Controls.Add(Me.LblF1Total)
        Me.CustomPanel22.Controls.Add(Me.Label27)
        Me.CustomPanel22.Controls.Add(Me.BtnF1Avancar)
        Me.CustomPanel22.Controls.Add(Me.BtnF1Atualizar)
        Me.CustomPanel22.Controls.Add(Me.BtnF1Retroceder)
        Me.CustomPanel22.Controls.Add(Me.CboF1Ano)
        '
        'CboF1Ano
        '
        Me.CboF1Ano.Location = New System.Drawing.Point(6, 7)
        Me.CboF1Ano.Size = New System.Drawing.Size(80, 20)
        Me.CboF1Ano.Name = "CboF1Ano"
        '
        'BtnF1Retroceder
        '
        Me.BtnF1Retroceder.Text = "<"
        Me.BtnF1Retroceder.Location = New System.Drawing.Point(92, 4)
        Me.BtnF1Retroceder.Size = New System.Drawing.Size(30, 26)
        Me.BtnF1Retroceder.Name = "BtnF1Retroceder"
        '
        'BtnF1Atualizar
        '
        Me.BtnF1Atualizar.Text = "Atualizar"
        Me.BtnF1Atualizar.Location = New System.Drawing.Point(126, 4)
        Me.BtnF1Atualizar.Size = New System.Drawing.Size(80, 26)
        Me.BtnF1Atualizar.Name = "BtnF1Atualizar"
        '
        'BtnF1Avancar
        '
        Me.BtnF1Avancar.Text = ">"
        Me.BtnF1Avancar.Location = New System.Drawing.Point(210, 4)
        Me.BtnF1Avancar.Size = New System.Drawing.Size(30, 26)
        Me.BtnF1Avancar.Name = "BtnF1Avancar"
        '
        'Label27
        '
        Me.Label27.Text = "Total no ano:"
        Me.Label27.Location = New System.Drawing.Point(260, 9)
        Me.Label27.Size = New System.Drawing.Size(80, 16)
        Me.Label27.Name = "Label27"
        '
        'LblF1Total
        '
        Me.LblF1Total.Text = "0"
        Me.LblF1Total.Location = New System.Drawing.Point(342, 9)
        Me.LblF1Total.Size = New System.Drawing.Size(80, 16)
        Me.LblF1Total.Name = "LblF1Total"
        '
        'BtnImprimirAno
        '
        Me.BtnImprimirAno.Text = "Imprimir"
        Me.BtnImprimirAno.Location = New System.Drawing.Point(860, 4)
        Me.BtnImprimirAno.Size = New System.Drawing.Size(90, 26)
        Me.BtnImprimirAno.Name = "BtnImprimirAno"
        '
        'CustomPanel18
        '
        Me.CustomPanel18.Location = New System.Drawing.Point(8, 50)
        Me.CustomPanel18.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel18.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel18.Name = "CustomPanel18"
        Me.CustomPanel18.Controls.Add(Me.Label18)
        '
        'Label18
        '
        Me.Label18.Text = "Janeiro"
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label18.ForeColor = System.Drawing.Color.White
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label18.Name = "Label18"
        '
        'BtnF1Jan
        '
        Me.BtnF1Jan.Text = "0"
        Me.BtnF1Jan.Location = New System.Drawing.Point(8, 76)
        Me.BtnF1Jan.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Jan.Name = "BtnF1Jan"
        '
        'CustomPanel19
        '
        Me.CustomPanel19.Location = New System.Drawing.Point(248, 50)
        Me.CustomPanel19.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel19.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel19.Name = "CustomPanel19"
        Me.CustomPanel19.Controls.Add(Me.Label19)
        '
        'Label19
        '
        Me.Label19.Text = "Fevereiro"
        Me.Label19.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label19.ForeColor = System.Drawing.Color.White
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label19.Name = "Label19"
        '
        'BtnF1Fev
        '
        Me.BtnF1Fev.Text = "0"
        Me.BtnF1Fev.Location = New System.Drawing.Point(248, 76)
        Me.BtnF1Fev.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Fev.Name = "BtnF1Fev"
        '
        'CustomPanel20
        '
        Me.CustomPanel20.Location = New System.Drawing.Point(488, 50)
        Me.CustomPanel20.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel20.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel20.Name = "CustomPanel20"
        Me.CustomPanel20.Controls.Add(Me.Label20)
        '
        'Label20
        '
        Me.Label20.Text = "Março"
        Me.Label20.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label20.ForeColor = System.Drawing.Color.White
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label20.Name = "Label20"
        '
        'BtnF1Mar
        '
        Me.BtnF1Mar.Text = "0"
        Me.BtnF1Mar.Location = New System.Drawing.Point(488, 76)
        Me.BtnF1Mar.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Mar.Name = "BtnF1Mar"
        '
        'CustomPanel21
        '
        Me.CustomPanel21.Location = New System.Drawing.Point(728, 50)
        Me.CustomPanel21.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel21.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel21.Name = "CustomPanel21"
        Me.CustomPanel21.Controls.Add(Me.Label21)
        '
        'Label21
        '
        Me.Label21.Text = "Abril"
        Me.Label21.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label21.ForeColor = System.Drawing.Color.White
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label21.Name = "Label21"
        '
        'BtnF1Abr
        '
        Me.BtnF1Abr.Text = "0"
        Me.BtnF1Abr.Location = New System.Drawing.Point(728, 76)
        Me.BtnF1Abr.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Abr.Name = "BtnF1Abr"
        '
        'CustomPanel15
        '
        Me.CustomPanel15.Location = New System.Drawing.Point(8, 200)
        Me.CustomPanel15.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel15.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel15.Name = "CustomPanel15"
        Me.CustomPanel15.Controls.Add(Me.Label15)
        '
        'Label15
        '
        Me.Label15.Text = "Maio"
        Me.Label15.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label15.ForeColor = System.Drawing.Color.White
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label15.Name = "Label15"
        '
        'BtnF1Mai
        '
        Me.BtnF1Mai.Text = "0"
        Me.BtnF1Mai.Location = New System.Drawing.Point(8, 226)
        Me.BtnF1Mai.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Mai.Name = "BtnF1Mai"
        '
        'CustomPanel16
        '
        Me.CustomPanel16.Location = New System.Drawing.Point(248, 200)
        Me.CustomPanel16.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel16.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel16.Name = "CustomPanel16"
        Me.CustomPanel16.Controls.Add(Me.Label16)
        '
        'Label16
        '
        Me.Label16.Text = "Junho"
        Me.Label16.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label16.ForeColor = System.Drawing.Color.White
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label16.Name = "Label16"
        '
        'BtnF1Jun
        '
        Me.BtnF1Jun.Text = "0"
        Me.BtnF1Jun.Location = New System.Drawing.Point(248, 226)
        Me.BtnF1Jun.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Jun.Name = "BtnF1Jun"
        '
        'CustomPanel17
        '
        Me.CustomPanel17.Location = New System.Drawing.Point(488, 200)
        Me.CustomPanel17.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel17.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel17.Name = "CustomPanel17"
        Me.CustomPanel17.Controls.Add(Me.Label17)
        '
        'Label17
        '
        Me.Label17.Text = "Julho"
        Me.Label17.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label17.ForeColor = System.Drawing.Color.White
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label17.Name = "Label17"
        '
        'BtnF1Jul
        '
        Me.BtnF1Jul.Text = "0"
        Me.BtnF1Jul.Location = New System.Drawing.Point(488, 226)
        Me.BtnF1Jul.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Jul.Name = "BtnF1Jul"
        '
        'CustomPanel23
        '
        Me.CustomPanel23.Location = New System.Drawing.Point(728, 200)
        Me.CustomPanel23.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel23.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel23.Name = "CustomPanel23"
        Me.CustomPanel23.Controls.Add(Me.Label22)
        '
        'Label22
        '
        Me.Label22.Text = "Agosto"
        Me.Label22.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label22.ForeColor = System.Drawing.Color.White
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label22.Name = "Label22"
        '
        'BtnF1Ago
        '
        Me.BtnF1Ago.Text = "0"
        Me.BtnF1Ago.Location = New System.Drawing.Point(728, 226)
        Me.BtnF1Ago.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Ago.Name = "BtnF1Ago"
        '
        'CustomPanel24
        '
        Me.CustomPanel24.Location = New System.Drawing.Point(8, 350)
        Me.CustomPanel24.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel24.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel24.Name = "CustomPanel24"
        Me.CustomPanel24.Controls.Add(Me.Label23)
        '
        'Label23
        '
        Me.Label23.Text = "Setembro"
        Me.Label23.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label23.ForeColor = System.Drawing.Color.White
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label23.Name = "Label23"
        '
        'BtnF1Set
        '
        Me.BtnF1Set.Text = "0"
        Me.BtnF1Set.Location = New System.Drawing.Point(8, 376)
        Me.BtnF1Set.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Set.Name = "BtnF1Set"
        '
        'CustomPanel25
        '
        Me.CustomPanel25.Location = New System.Drawing.Point(248, 350)
        Me.CustomPanel25.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel25.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel25.Name = "CustomPanel25"
        Me.CustomPanel25.Controls.Add(Me.Label24)
        '
        'Label24
        '
        Me.Label24.Text = "Outubro"
        Me.Label24.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label24.Name = "Label24"
        '
        'BtnF1Out
        '
        Me.BtnF1Out.Text = "0"
        Me.BtnF1Out.Location = New System.Drawing.Point(248, 376)
        Me.BtnF1Out.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Out.Name = "BtnF1Out"
        '
        'CustomPanel26
        '
        Me.CustomPanel26.Location = New System.Drawing.Point(488, 350)
        Me.CustomPanel26.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel26.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel26.Name = "CustomPanel26"
        Me.CustomPanel26.Controls.Add(Me.Label25)
        '
        'Label25
        '
        Me.Label25.Text = "Novembro"
        Me.Label25.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.Name = "Label25"
        '
        'BtnF1Nov
        '
        Me.BtnF1Nov.Text = "0"
        Me.BtnF1Nov.Location = New System.Drawing.Point(488, 376)
        Me.BtnF1Nov.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Nov.Name = "BtnF1Nov"
        '
        'CustomPanel27
        '
        Me.CustomPanel27.Location = New System.Drawing.Point(728, 350)
        Me.CustomPanel27.Size = New System.Drawing.Size(230, 24)
        Me.CustomPanel27.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel27.Name = "CustomPanel27"
        Me.CustomPanel27.Controls.Add(Me.Label26)
        '
        'Label26
        '
        Me.Label26.Text = "Dezembro"
        Me.Label26.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label26.ForeColor = System.Drawing.Color.White
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label26.Name = "Label26"
        '
        'BtnF1Dez
        '
        Me.BtnF1Dez.Text = "0"
        Me.BtnF1Dez.Location = New System.Drawing.Point(728, 376)
        Me.BtnF1Dez.Size = New System.Drawing.Size(230, 110)
        Me.BtnF1Dez.Name = "BtnF1Dez"
        '
        'XtraTabPage2
        '
        Me.XtraTabPage2.Text = "Mensal"
        Me.XtraTabPage2.Name = "XtraTabPage2"
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D41)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D41)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D40)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D40)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D39)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D39)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D38)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D38)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D37)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D37)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D36)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D36)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D35)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D35)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D34)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D34)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D33)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D33)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D32)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D32)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D31)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D31)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D30)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D30)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D29)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D29)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D28)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D28)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D27)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D27)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D26)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D26)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D25)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D25)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D24)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D24)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D23)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D23)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D22)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D22)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D21)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D21)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D20)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D20)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D19)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D19)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D18)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D18)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D17)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D17)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D16)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D16)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D15)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D15)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D14)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D14)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D13)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D13)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D12)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D12)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D11)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D11)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D10)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D10)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D9)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D9)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D8)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D8)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D7)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D7)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D6)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D6)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D5)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D5)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D4)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D4)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D3)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D3)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D2)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D2)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D1)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D1)
        Me.XtraTabPage2.Controls.Add(Me.BtnF2D0)
        Me.XtraTabPage2.Controls.Add(Me.LblF2D0)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel7)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel6)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel5)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel4)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel3)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel2)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel1)
        Me.XtraTabPage2.Controls.Add(Me.CustomPanel28)
        '
        'CustomPanel28
        '
        Me.CustomPanel28.Location = New System.Drawing.Point(8, 6)
        Me.CustomPanel28.Size = New System.Drawing.Size(952, 34)
        Me.CustomPanel28.Name = "CustomPanel28"
        Me.CustomPanel28.Controls.Add(Me.BtnImprimirMes)
        Me.CustomPanel28.Controls.Add(Me.LblF2Total)
        Me.CustomPanel28.Controls.Add(Me.Label29)
        Me.CustomPanel28.Controls.Add(Me.BtnF2Avancar)
        Me.CustomPanel28.Controls.Add(Me.BtnF2Atualizar)
        Me.CustomPanel28.Controls.Add(Me.BtnF2Retroceder)
        Me.CustomPanel28.Controls.Add(Me.CboF2Mes)
        Me.CustomPanel28.Controls.Add(Me.CboF2Ano)
        '
        'CboF2Ano
        '
        Me.CboF2Ano.Location = New System.Drawing.Point(6, 7)
        Me.CboF2Ano.Size = New System.Drawing.Size(80, 20)
        Me.CboF2Ano.Name = "CboF2Ano"
        '
        'CboF2Mes
        '
        Me.CboF2Mes.Location = New System.Drawing.Point(92, 7)
        Me.CboF2Mes.Size = New System.Drawing.Size(110, 20)
        Me.CboF2Mes.Name = "CboF2Mes"
        '
        'BtnF2Retroceder
        '
        Me.BtnF2Retroceder.Text = "<"
        Me.BtnF2Retroceder.Location = New System.Drawing.Point(208, 4)
        Me.BtnF2Retroceder.Size = New System.Drawing.Size(30, 26)
        Me.BtnF2Retroceder.Name = "BtnF2Retroceder"
        '
        'BtnF2Atualizar
        '
        Me.BtnF2Atualizar.Text = "Atualizar"
        Me.BtnF2Atualizar.Location = New System.Drawing.Point(242, 4)
        Me.BtnF2Atualizar.Size = New System.Drawing.Size(80, 26)
        Me.BtnF2Atualizar.Name = "BtnF2Atualizar"
        '
        'BtnF2Avancar
        '
        Me.BtnF2Avancar.Text = ">"
        Me.BtnF2Avancar.Location = New System.Drawing.Point(326, 4)
        Me.BtnF2Avancar.Size = New System.Drawing.Size(30, 26)
        Me.BtnF2Avancar.Name = "BtnF2Avancar"
        '
        'Label29
        '
        Me.Label29.Text = "Total no mês:"
        Me.Label29.Location = New System.Drawing.Point(376, 9)
        Me.Label29.Size = New System.Drawing.Size(80, 16)
        Me.Label29.Name = "Label29"
        '
        'LblF2Total
        '
        Me.LblF2Total.Text = "0"
        Me.LblF2Total.Location = New System.Drawing.Point(458, 9)
        Me.LblF2Total.Size = New System.Drawing.Size(80, 16)
        Me.LblF2Total.Name = "LblF2Total"
        '
        'BtnImprimirMes
        '
        Me.BtnImprimirMes.Text = "Imprimir"
        Me.BtnImprimirMes.Location = New System.Drawing.Point(852, 4)
        Me.BtnImprimirMes.Size = New System.Drawing.Size(90, 26)
        Me.BtnImprimirMes.Name = "BtnImprimirMes"
        '
        'CustomPanel1
        '
        Me.CustomPanel1.Location = New System.Drawing.Point(8, 46)
        Me.CustomPanel1.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel1.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel1.Name = "CustomPanel1"
        Me.CustomPanel1.Controls.Add(Me.Label1)
        '
        'Label1
        '
        Me.Label1.Text = "Dom"
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label1.Name = "Label1"
        '
        'CustomPanel2
        '
        Me.CustomPanel2.Location = New System.Drawing.Point(144, 46)
        Me.CustomPanel2.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel2.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel2.Name = "CustomPanel2"
        Me.CustomPanel2.Controls.Add(Me.Label2)
        '
        'Label2
        '
        Me.Label2.Text = "Seg"
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label2.Name = "Label2"
        '
        'CustomPanel3
        '
        Me.CustomPanel3.Location = New System.Drawing.Point(280, 46)
        Me.CustomPanel3.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel3.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel3.Name = "CustomPanel3"
        Me.CustomPanel3.Controls.Add(Me.Label3)
        '
        'Label3
        '
        Me.Label3.Text = "Ter"
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label3.Name = "Label3"
        '
        'CustomPanel4
        '
        Me.CustomPanel4.Location = New System.Drawing.Point(416, 46)
        Me.CustomPanel4.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel4.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel4.Name = "CustomPanel4"
        Me.CustomPanel4.Controls.Add(Me.Label4)
        '
        'Label4
        '
        Me.Label4.Text = "Qua"
        Me.Label4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label4.Name = "Label4"
        '
        'CustomPanel5
        '
        Me.CustomPanel5.Location = New System.Drawing.Point(552, 46)
        Me.CustomPanel5.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel5.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel5.Name = "CustomPanel5"
        Me.CustomPanel5.Controls.Add(Me.Label5)
        '
        'Label5
        '
        Me.Label5.Text = "Qui"
        Me.Label5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label5.Name = "Label5"
        '
        'CustomPanel6
        '
        Me.CustomPanel6.Location = New System.Drawing.Point(688, 46)
        Me.CustomPanel6.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel6.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel6.Name = "CustomPanel6"
        Me.CustomPanel6.Controls.Add(Me.Label6)
        '
        'Label6
        '
        Me.Label6.Text = "Sex"
        Me.Label6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label6.Name = "Label6"
        '
        'CustomPanel7
        '
        Me.CustomPanel7.Location = New System.Drawing.Point(824, 46)
        Me.CustomPanel7.Size = New System.Drawing.Size(134, 24)
        Me.CustomPanel7.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel7.Name = "CustomPanel7"
        Me.CustomPanel7.Controls.Add(Me.Label7)
        '
        'Label7
        '
        Me.Label7.Text = "Sáb"
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label7.Name = "Label7"
        '
        'LblF2D0
        '
        Me.LblF2D0.Text = ""
        Me.LblF2D0.Location = New System.Drawing.Point(10, 72)
        Me.LblF2D0.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D0.Name = "LblF2D0"
        '
        'BtnF2D0
        '
        Me.BtnF2D0.Text = "0"
        Me.BtnF2D0.Location = New System.Drawing.Point(8, 87)
        Me.BtnF2D0.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D0.Name = "BtnF2D0"
        '
        'LblF2D1
        '
        Me.LblF2D1.Text = ""
        Me.LblF2D1.Location = New System.Drawing.Point(146, 72)
        Me.LblF2D1.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D1.Name = "LblF2D1"
        '
        'BtnF2D1
        '
        Me.BtnF2D1.Text = "0"
        Me.BtnF2D1.Location = New System.Drawing.Point(144, 87)
        Me.BtnF2D1.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D1.Name = "BtnF2D1"
        '
        'LblF2D2
        '
        Me.LblF2D2.Text = ""
        Me.LblF2D2.Location = New System.Drawing.Point(282, 72)
        Me.LblF2D2.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D2.Name = "LblF2D2"
        '
        'BtnF2D2
        '
        Me.BtnF2D2.Text = "0"
        Me.BtnF2D2.Location = New System.Drawing.Point(280, 87)
        Me.BtnF2D2.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D2.Name = "BtnF2D2"
        '
        'LblF2D3
        '
        Me.LblF2D3.Text = ""
        Me.LblF2D3.Location = New System.Drawing.Point(418, 72)
        Me.LblF2D3.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D3.Name = "LblF2D3"
        '
        'BtnF2D3
        '
        Me.BtnF2D3.Text = "0"
        Me.BtnF2D3.Location = New System.Drawing.Point(416, 87)
        Me.BtnF2D3.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D3.Name = "BtnF2D3"
        '
        'LblF2D4
        '
        Me.LblF2D4.Text = ""
        Me.LblF2D4.Location = New System.Drawing.Point(554, 72)
        Me.LblF2D4.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D4.Name = "LblF2D4"
        '
        'BtnF2D4
        '
        Me.BtnF2D4.Text = "0"
        Me.BtnF2D4.Location = New System.Drawing.Point(552, 87)
        Me.BtnF2D4.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D4.Name = "BtnF2D4"
        '
        'LblF2D5
        '
        Me.LblF2D5.Text = ""
        Me.LblF2D5.Location = New System.Drawing.Point(690, 72)
        Me.LblF2D5.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D5.Name = "LblF2D5"
        '
        'BtnF2D5
        '
        Me.BtnF2D5.Text = "0"
        Me.BtnF2D5.Location = New System.Drawing.Point(688, 87)
        Me.BtnF2D5.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D5.Name = "BtnF2D5"
        '
        'LblF2D6
        '
        Me.LblF2D6.Text = ""
        Me.LblF2D6.Location = New System.Drawing.Point(826, 72)
        Me.LblF2D6.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D6.Name = "LblF2D6"
        '
        'BtnF2D6
        '
        Me.BtnF2D6.Text = "0"
        Me.BtnF2D6.Location = New System.Drawing.Point(824, 87)
        Me.BtnF2D6.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D6.Name = "BtnF2D6"
        '
        'LblF2D7
        '
        Me.LblF2D7.Text = ""
        Me.LblF2D7.Location = New System.Drawing.Point(10, 142)
        Me.LblF2D7.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D7.Name = "LblF2D7"
        '
        'BtnF2D7
        '
        Me.BtnF2D7.Text = "0"
        Me.BtnF2D7.Location = New System.Drawing.Point(8, 157)
        Me.BtnF2D7.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D7.Name = "BtnF2D7"
        '
        'LblF2D8
        '
        Me.LblF2D8.Text = ""
        Me.LblF2D8.Location = New System.Drawing.Point(146, 142)
        Me.LblF2D8.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D8.Name = "LblF2D8"
        '
        'BtnF2D8
        '
        Me.BtnF2D8.Text = "0"
        Me.BtnF2D8.Location = New System.Drawing.Point(144, 157)
        Me.BtnF2D8.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D8.Name = "BtnF2D8"
        '
        'LblF2D9
        '
        Me.LblF2D9.Text = ""
        Me.LblF2D9.Location = New System.Drawing.Point(282, 142)
        Me.LblF2D9.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D9.Name = "LblF2D9"
        '
        'BtnF2D9
        '
        Me.BtnF2D9.Text = "0"
        Me.BtnF2D9.Location = New System.Drawing.Point(280, 157)
        Me.BtnF2D9.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D9.Name = "BtnF2D9"
        '
        'LblF2D10
        '
        Me.LblF2D10.Text = ""
        Me.LblF2D10.Location = New System.Drawing.Point(418, 142)
        Me.LblF2D10.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D10.Name = "LblF2D10"
        '
        'BtnF2D10
        '
        Me.BtnF2D10.Text = "0"
        Me.BtnF2D10.Location = New System.Drawing.Point(416, 157)
        Me.BtnF2D10.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D10.Name = "BtnF2D10"
        '
        'LblF2D11
        '
        Me.LblF2D11.Text = ""
        Me.LblF2D11.Location = New System.Drawing.Point(554, 142)
        Me.LblF2D11.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D11.Name = "LblF2D11"
        '
        'BtnF2D11
        '
        Me.BtnF2D11.Text = "0"
        Me.BtnF2D11.Location = New System.Drawing.Point(552, 157)
        Me.BtnF2D11.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D11.Name = "BtnF2D11"
        '
        'LblF2D12
        '
        Me.LblF2D12.Text = ""
        Me.LblF2D12.Location = New System.Drawing.Point(690, 142)
        Me.LblF2D12.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D12.Name = "LblF2D12"
        '
        'BtnF2D12
        '
        Me.BtnF2D12.Text = "0"
        Me.BtnF2D12.Location = New System.Drawing.Point(688, 157)
        Me.BtnF2D12.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D12.Name = "BtnF2D12"
        '
        'LblF2D13
        '
        Me.LblF2D13.Text = ""
        Me.LblF2D13.Location = New System.Drawing.Point(826, 142)
        Me.LblF2D13.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D13.Name = "LblF2D13"
        '
        'BtnF2D13
        '
        Me.BtnF2D13.Text = "0"
        Me.BtnF2D13.Location = New System.Drawing.Point(824, 157)
        Me.BtnF2D13.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D13.Name = "BtnF2D13"
        '
        'LblF2D14
        '
        Me.LblF2D14.Text = ""
        Me.LblF2D14.Location = New System.Drawing.Point(10, 212)
        Me.LblF2D14.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D14.Name = "LblF2D14"
        '
        'BtnF2D14
        '
        Me.BtnF2D14.Text = "0"
        Me.BtnF2D14.Location = New System.Drawing.Point(8, 227)
        Me.BtnF2D14.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D14.Name = "BtnF2D14"
        '
        'LblF2D15
        '
        Me.LblF2D15.Text = ""
        Me.LblF2D15.Location = New System.Drawing.Point(146, 212)
        Me.LblF2D15.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D15.Name = "LblF2D15"
        '
        'BtnF2D15
        '
        Me.BtnF2D15.Text = "0"
        Me.BtnF2D15.Location = New System.Drawing.Point(144, 227)
        Me.BtnF2D15.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D15.Name = "BtnF2D15"
        '
        'LblF2D16
        '
        Me.LblF2D16.Text = ""
        Me.LblF2D16.Location = New System.Drawing.Point(282, 212)
        Me.LblF2D16.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D16.Name = "LblF2D16"
        '
        'BtnF2D16
        '
        Me.BtnF2D16.Text = "0"
        Me.BtnF2D16.Location = New System.Drawing.Point(280, 227)
        Me.BtnF2D16.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D16.Name = "BtnF2D16"
        '
        'LblF2D17
        '
        Me.LblF2D17.Text = ""
        Me.LblF2D17.Location = New System.Drawing.Point(418, 212)
        Me.LblF2D17.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D17.Name = "LblF2D17"
        '
        'BtnF2D17
        '
        Me.BtnF2D17.Text = "0"
        Me.BtnF2D17.Location = New System.Drawing.Point(416, 227)
        Me.BtnF2D17.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D17.Name = "BtnF2D17"
        '
        'LblF2D18
        '
        Me.LblF2D18.Text = ""
        Me.LblF2D18.Location = New System.Drawing.Point(554, 212)
        Me.LblF2D18.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D18.Name = "LblF2D18"
        '
        'BtnF2D18
        '
        Me.BtnF2D18.Text = "0"
        Me.BtnF2D18.Location = New System.Drawing.Point(552, 227)
        Me.BtnF2D18.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D18.Name = "BtnF2D18"
        '
        'LblF2D19
        '
        Me.LblF2D19.Text = ""
        Me.LblF2D19.Location = New System.Drawing.Point(690, 212)
        Me.LblF2D19.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D19.Name = "LblF2D19"
        '
        'BtnF2D19
        '
        Me.BtnF2D19.Text = "0"
        Me.BtnF2D19.Location = New System.Drawing.Point(688, 227)
        Me.BtnF2D19.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D19.Name = "BtnF2D19"
        '
        'LblF2D20
        '
        Me.LblF2D20.Text = ""
        Me.LblF2D20.Location = New System.Drawing.Point(826, 212)
        Me.LblF2D20.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D20.Name = "LblF2D20"
        '
        'BtnF2D20
        '
        Me.BtnF2D20.Text = "0"
        Me.BtnF2D20.Location = New System.Drawing.Point(824, 227)
        Me.BtnF2D20.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D20.Name = "BtnF2D20"
        '
        'LblF2D21
        '
        Me.LblF2D21.Text = ""
        Me.LblF2D21.Location = New System.Drawing.Point(10, 282)
        Me.LblF2D21.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D21.Name = "LblF2D21"
        '
        'BtnF2D21
        '
        Me.BtnF2D21.Text = "0"
        Me.BtnF2D21.Location = New System.Drawing.Point(8, 297)
        Me.BtnF2D21.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D21.Name = "BtnF2D21"
        '
        'LblF2D22
        '
        Me.LblF2D22.Text = ""
        Me.LblF2D22.Location = New System.Drawing.Point(146, 282)
        Me.LblF2D22.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D22.Name = "LblF2D22"
        '
        'BtnF2D22
        '
        Me.BtnF2D22.Text = "0"
        Me.BtnF2D22.Location = New System.Drawing.Point(144, 297)
        Me.BtnF2D22.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D22.Name = "BtnF2D22"
        '
        'LblF2D23
        '
        Me.LblF2D23.Text = ""
        Me.LblF2D23.Location = New System.Drawing.Point(282, 282)
        Me.LblF2D23.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D23.Name = "LblF2D23"
        '
        'BtnF2D23
        '
        Me.BtnF2D23.Text = "0"
        Me.BtnF2D23.Location = New System.Drawing.Point(280, 297)
        Me.BtnF2D23.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D23.Name = "BtnF2D23"
        '
        'LblF2D24
        '
        Me.LblF2D24.Text = ""
        Me.LblF2D24.Location = New System.Drawing.Point(418, 282)
        Me.LblF2D24.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D24.Name = "LblF2D24"
        '
        'BtnF2D24
        '
        Me.BtnF2D24.Text = "0"
        Me.BtnF2D24.Location = New System.Drawing.Point(416, 297)
        Me.BtnF2D24.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D24.Name = "BtnF2D24"
        '
        'LblF2D25
        '
        Me.LblF2D25.Text = ""
        Me.LblF2D25.Location = New System.Drawing.Point(554, 282)
        Me.LblF2D25.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D25.Name = "LblF2D25"
        '
        'BtnF2D25
        '
        Me.BtnF2D25.Text = "0"
        Me.BtnF2D25.Location = New System.Drawing.Point(552, 297)
        Me.BtnF2D25.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D25.Name = "BtnF2D25"
        '
        'LblF2D26
        '
        Me.LblF2D26.Text = ""
        Me.LblF2D26.Location = New System.Drawing.Point(690, 282)
        Me.LblF2D26.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D26.Name = "LblF2D26"
        '
        'BtnF2D26
        '
        Me.BtnF2D26.Text = "0"
        Me.BtnF2D26.Location = New System.Drawing.Point(688, 297)
        Me.BtnF2D26.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D26.Name = "BtnF2D26"
        '
        'LblF2D27
        '
        Me.LblF2D27.Text = ""
        Me.LblF2D27.Location = New System.Drawing.Point(826, 282)
        Me.LblF2D27.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D27.Name = "LblF2D27"
        '
        'BtnF2D27
        '
        Me.BtnF2D27.Text = "0"
        Me.BtnF2D27.Location = New System.Drawing.Point(824, 297)
        Me.BtnF2D27.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D27.Name = "BtnF2D27"
        '
        'LblF2D28
        '
        Me.LblF2D28.Text = ""
        Me.LblF2D28.Location = New System.Drawing.Point(10, 352)
        Me.LblF2D28.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D28.Name = "LblF2D28"
        '
        'BtnF2D28
        '
        Me.BtnF2D28.Text = "0"
        Me.BtnF2D28.Location = New System.Drawing.Point(8, 367)
        Me.BtnF2D28.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D28.Name = "BtnF2D28"
        '
        'LblF2D29
        '
        Me.LblF2D29.Text = ""
        Me.LblF2D29.Location = New System.Drawing.Point(146, 352)
        Me.LblF2D29.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D29.Name = "LblF2D29"
        '
        'BtnF2D29
        '
        Me.BtnF2D29.Text = "0"
        Me.BtnF2D29.Location = New System.Drawing.Point(144, 367)
        Me.BtnF2D29.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D29.Name = "BtnF2D29"
        '
        'LblF2D30
        '
        Me.LblF2D30.Text = ""
        Me.LblF2D30.Location = New System.Drawing.Point(282, 352)
        Me.LblF2D30.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D30.Name = "LblF2D30"
        '
        'BtnF2D30
        '
        Me.BtnF2D30.Text = "0"
        Me.BtnF2D30.Location = New System.Drawing.Point(280, 367)
        Me.BtnF2D30.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D30.Name = "BtnF2D30"
        '
        'LblF2D31
        '
        Me.LblF2D31.Text = ""
        Me.LblF2D31.Location = New System.Drawing.Point(418, 352)
        Me.LblF2D31.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D31.Name = "LblF2D31"
        '
        'BtnF2D31
        '
        Me.BtnF2D31.Text = "0"
        Me.BtnF2D31.Location = New System.Drawing.Point(416, 367)
        Me.BtnF2D31.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D31.Name = "BtnF2D31"
        '
        'LblF2D32
        '
        Me.LblF2D32.Text = ""
        Me.LblF2D32.Location = New System.Drawing.Point(554, 352)
        Me.LblF2D32.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D32.Name = "LblF2D32"
        '
        'BtnF2D32
        '
        Me.BtnF2D32.Text = "0"
        Me.BtnF2D32.Location = New System.Drawing.Point(552, 367)
        Me.BtnF2D32.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D32.Name = "BtnF2D32"
        '
        'LblF2D33
        '
        Me.LblF2D33.Text = ""
        Me.LblF2D33.Location = New System.Drawing.Point(690, 352)
        Me.LblF2D33.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D33.Name = "LblF2D33"
        '
        'BtnF2D33
        '
        Me.BtnF2D33.Text = "0"
        Me.BtnF2D33.Location = New System.Drawing.Point(688, 367)
        Me.BtnF2D33.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D33.Name = "BtnF2D33"
        '
        'LblF2D34
        '
        Me.LblF2D34.Text = ""
        Me.LblF2D34.Location = New System.Drawing.Point(826, 352)
        Me.LblF2D34.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D34.Name = "LblF2D34"
        '
        'BtnF2D34
        '
        Me.BtnF2D34.Text = "0"
        Me.BtnF2D34.Location = New System.Drawing.Point(824, 367)
        Me.BtnF2D34.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D34.Name = "BtnF2D34"
        '
        'LblF2D35
        '
        Me.LblF2D35.Text = ""
        Me.LblF2D35.Location = New System.Drawing.Point(10, 422)
        Me.LblF2D35.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D35.Name = "LblF2D35"
        '
        'BtnF2D35
        '
        Me.BtnF2D35.Text = "0"
        Me.BtnF2D35.Location = New System.Drawing.Point(8, 437)
        Me.BtnF2D35.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D35.Name = "BtnF2D35"
        '
        'LblF2D36
        '
        Me.LblF2D36.Text = ""
        Me.LblF2D36.Location = New System.Drawing.Point(146, 422)
        Me.LblF2D36.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D36.Name = "LblF2D36"
        '
        'BtnF2D36
        '
        Me.BtnF2D36.Text = "0"
        Me.BtnF2D36.Location = New System.Drawing.Point(144, 437)
        Me.BtnF2D36.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D36.Name = "BtnF2D36"
        '
        'LblF2D37
        '
        Me.LblF2D37.Text = ""
        Me.LblF2D37.Location = New System.Drawing.Point(282, 422)
        Me.LblF2D37.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D37.Name = "LblF2D37"
        '
        'BtnF2D37
        '
        Me.BtnF2D37.Text = "0"
        Me.BtnF2D37.Location = New System.Drawing.Point(280, 437)
        Me.BtnF2D37.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D37.Name = "BtnF2D37"
        '
        'LblF2D38
        '
        Me.LblF2D38.Text = ""
        Me.LblF2D38.Location = New System.Drawing.Point(418, 422)
        Me.LblF2D38.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D38.Name = "LblF2D38"
        '
        'BtnF2D38
        '
        Me.BtnF2D38.Text = "0"
        Me.BtnF2D38.Location = New System.Drawing.Point(416, 437)
        Me.BtnF2D38.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D38.Name = "BtnF2D38"
        '
        'LblF2D39
        '
        Me.LblF2D39.Text = ""
        Me.LblF2D39.Location = New System.Drawing.Point(554, 422)
        Me.LblF2D39.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D39.Name = "LblF2D39"
        '
        'BtnF2D39
        '
        Me.BtnF2D39.Text = "0"
        Me.BtnF2D39.Location = New System.Drawing.Point(552, 437)
        Me.BtnF2D39.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D39.Name = "BtnF2D39"
        '
        'LblF2D40
        '
        Me.LblF2D40.Text = ""
        Me.LblF2D40.Location = New System.Drawing.Point(690, 422)
        Me.LblF2D40.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D40.Name = "LblF2D40"
        '
        'BtnF2D40
        '
        Me.BtnF2D40.Text = "0"
        Me.BtnF2D40.Location = New System.Drawing.Point(688, 437)
        Me.BtnF2D40.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D40.Name = "BtnF2D40"
        '
        'LblF2D41
        '
        Me.LblF2D41.Text = ""
        Me.LblF2D41.Location = New System.Drawing.Point(826, 422)
        Me.LblF2D41.Size = New System.Drawing.Size(130, 14)
        Me.LblF2D41.Name = "LblF2D41"
        '
        'BtnF2D41
        '
        Me.BtnF2D41.Text = "0"
        Me.BtnF2D41.Location = New System.Drawing.Point(824, 437)
        Me.BtnF2D41.Size = New System.Drawing.Size(134, 52)
        Me.BtnF2D41.Name = "BtnF2D41"
        '
        'XtraTabPage3
        '
        Me.XtraTabPage3.Text = "Por rota"
        Me.XtraTabPage3.Name = "XtraTabPage3"
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D41)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D41)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D40)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D40)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D39)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D39)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D38)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D38)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D37)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D37)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D36)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D36)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D35)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D35)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D34)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D34)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D33)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D33)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D32)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D32)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D31)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D31)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D30)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D30)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D29)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D29)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D28)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D28)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D27)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D27)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D26)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D26)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D25)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D25)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D24)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D24)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D23)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D23)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D22)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D22)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D21)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D21)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D20)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D20)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D19)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D19)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D18)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D18)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D17)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D17)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D16)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D16)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D15)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D15)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D14)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D14)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D13)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D13)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D12)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D12)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D11)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D11)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D10)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D10)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D9)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D9)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D8)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D8)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D7)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D7)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D6)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D6)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D5)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D5)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D4)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D4)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D3)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D3)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D2)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D2)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D1)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D1)
        Me.XtraTabPage3.Controls.Add(Me.BtnF3D0)
        Me.XtraTabPage3.Controls.Add(Me.LblF3D0)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel14)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel13)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel12)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel11)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel10)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel9)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel8)
        Me.XtraTabPage3.Controls.Add(Me.CustomPanel29)
        Me.XtraTabPage3.Controls.Add(Me.GridControlRoutes)
        '
        'CustomPanel29
        '
        Me.CustomPanel29.Location = New System.Drawing.Point(260, 6)
        Me.CustomPanel29.Size = New System.Drawing.Size(700, 34)
        Me.CustomPanel29.Name = "CustomPanel29"
        Me.CustomPanel29.Controls.Add(Me.BtnImprimirRota)
        Me.CustomPanel29.Controls.Add(Me.LblF3Total)
        Me.CustomPanel29.Controls.Add(Me.Label30)
        Me.CustomPanel29.Controls.Add(Me.BtnF3Avancar)
        Me.CustomPanel29.Controls.Add(Me.BtnF3Atualizar)
        Me.CustomPanel29.Controls.Add(Me.BtnF3Retroceder)
        Me.CustomPanel29.Controls.Add(Me.CboF3Mes)
        Me.CustomPanel29.Controls.Add(Me.CboF3Ano)
        '
        'CboF3Ano
        '
        Me.CboF3Ano.Location = New System.Drawing.Point(6, 7)
        Me.CboF3Ano.Size = New System.Drawing.Size(80, 20)
        Me.CboF3Ano.Name = "CboF3Ano"
        '
        'CboF3Mes
        '
        Me.CboF3Mes.Location = New System.Drawing.Point(92, 7)
        Me.CboF3Mes.Size = New System.Drawing.Size(110, 20)
        Me.CboF3Mes.Name = "CboF3Mes"
        '
        'BtnF3Retroceder
        '
        Me.BtnF3Retroceder.Text = "<"
        Me.BtnF3Retroceder.Location = New System.Drawing.Point(208, 4)
        Me.BtnF3Retroceder.Size = New System.Drawing.Size(30, 26)
        Me.BtnF3Retroceder.Name = "BtnF3Retroceder"
        '
        'BtnF3Atualizar
        '
        Me.BtnF3Atualizar.Text = "Atualizar"
        Me.BtnF3Atualizar.Location = New System.Drawing.Point(242, 4)
        Me.BtnF3Atualizar.Size = New System.Drawing.Size(80, 26)
        Me.BtnF3Atualizar.Name = "BtnF3Atualizar"
        '
        'BtnF3Avancar
        '
        Me.BtnF3Avancar.Text = ">"
        Me.BtnF3Avancar.Location = New System.Drawing.Point(326, 4)
        Me.BtnF3Avancar.Size = New System.Drawing.Size(30, 26)
        Me.BtnF3Avancar.Name = "BtnF3Avancar"
        '
        'Label30
        '
        Me.Label30.Text = "Total no mês:"
        Me.Label30.Location = New System.Drawing.Point(376, 9)
        Me.Label30.Size = New System.Drawing.Size(80, 16)
        Me.Label30.Name = "Label30"
        '
        'LblF3Total
        '
        Me.LblF3Total.Text = "0"
        Me.LblF3Total.Location = New System.Drawing.Point(458, 9)
        Me.LblF3Total.Size = New System.Drawing.Size(80, 16)
        Me.LblF3Total.Name = "LblF3Total"
        '
        'BtnImprimirRota
        '
        Me.BtnImprimirRota.Text = "Imprimir"
        Me.BtnImprimirRota.Location = New System.Drawing.Point(600, 4)
        Me.BtnImprimirRota.Size = New System.Drawing.Size(90, 26)
        Me.BtnImprimirRota.Name = "BtnImprimirRota"
        '
        'CustomPanel8
        '
        Me.CustomPanel8.Location = New System.Drawing.Point(260, 46)
        Me.CustomPanel8.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel8.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel8.Name = "CustomPanel8"
        Me.CustomPanel8.Controls.Add(Me.Label8)
        '
        'Label8
        '
        Me.Label8.Text = "Dom"
        Me.Label8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label8.Name = "Label8"
        '
        'CustomPanel9
        '
        Me.CustomPanel9.Location = New System.Drawing.Point(360, 46)
        Me.CustomPanel9.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel9.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel9.Name = "CustomPanel9"
        Me.CustomPanel9.Controls.Add(Me.Label9)
        '
        'Label9
        '
        Me.Label9.Text = "Seg"
        Me.Label9.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label9.Name = "Label9"
        '
        'CustomPanel10
        '
        Me.CustomPanel10.Location = New System.Drawing.Point(460, 46)
        Me.CustomPanel10.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel10.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel10.Name = "CustomPanel10"
        Me.CustomPanel10.Controls.Add(Me.Label10)
        '
        'Label10
        '
        Me.Label10.Text = "Ter"
        Me.Label10.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label10.Name = "Label10"
        '
        'CustomPanel11
        '
        Me.CustomPanel11.Location = New System.Drawing.Point(560, 46)
        Me.CustomPanel11.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel11.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel11.Name = "CustomPanel11"
        Me.CustomPanel11.Controls.Add(Me.Label11)
        '
        'Label11
        '
        Me.Label11.Text = "Qua"
        Me.Label11.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label11.ForeColor = System.Drawing.Color.White
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label11.Name = "Label11"
        '
        'CustomPanel12
        '
        Me.CustomPanel12.Location = New System.Drawing.Point(660, 46)
        Me.CustomPanel12.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel12.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel12.Name = "CustomPanel12"
        Me.CustomPanel12.Controls.Add(Me.Label12)
        '
        'Label12
        '
        Me.Label12.Text = "Qui"
        Me.Label12.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label12.Name = "Label12"
        '
        'CustomPanel13
        '
        Me.CustomPanel13.Location = New System.Drawing.Point(760, 46)
        Me.CustomPanel13.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel13.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel13.Name = "CustomPanel13"
        Me.CustomPanel13.Controls.Add(Me.Label13)
        '
        'Label13
        '
        Me.Label13.Text = "Sex"
        Me.Label13.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label13.Name = "Label13"
        '
        'CustomPanel14
        '
        Me.CustomPanel14.Location = New System.Drawing.Point(860, 46)
        Me.CustomPanel14.Size = New System.Drawing.Size(98, 24)
        Me.CustomPanel14.BackColor = System.Drawing.Color.SteelBlue
        Me.CustomPanel14.Name = "CustomPanel14"
        Me.CustomPanel14.Controls.Add(Me.Label14)
        '
        'Label14
        '
        Me.Label14.Text = "Sáb"
        Me.Label14.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label14.Name = "Label14"
        '
        'LblF3D0
        '
        Me.LblF3D0.Text = ""
        Me.LblF3D0.Location = New System.Drawing.Point(262, 72)
        Me.LblF3D0.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D0.Name = "LblF3D0"
        '
        'BtnF3D0
        '
        Me.BtnF3D0.Text = "0"
        Me.BtnF3D0.Location = New System.Drawing.Point(260, 87)
        Me.BtnF3D0.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D0.Name = "BtnF3D0"
        '
        'LblF3D1
        '
        Me.LblF3D1.Text = ""
        Me.LblF3D1.Location = New System.Drawing.Point(362, 72)
        Me.LblF3D1.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D1.Name = "LblF3D1"
        '
        'BtnF3D1
        '
        Me.BtnF3D1.Text = "0"
        Me.BtnF3D1.Location = New System.Drawing.Point(360, 87)
        Me.BtnF3D1.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D1.Name = "BtnF3D1"
        '
        'LblF3D2
        '
        Me.LblF3D2.Text = ""
        Me.LblF3D2.Location = New System.Drawing.Point(462, 72)
        Me.LblF3D2.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D2.Name = "LblF3D2"
        '
        'BtnF3D2
        '
        Me.BtnF3D2.Text = "0"
        Me.BtnF3D2.Location = New System.Drawing.Point(460, 87)
        Me.BtnF3D2.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D2.Name = "BtnF3D2"
        '
        'LblF3D3
        '
        Me.LblF3D3.Text = ""
        Me.LblF3D3.Location = New System.Drawing.Point(562, 72)
        Me.LblF3D3.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D3.Name = "LblF3D3"
        '
        'BtnF3D3
        '
        Me.BtnF3D3.Text = "0"
        Me.BtnF3D3.Location = New System.Drawing.Point(560, 87)
        Me.BtnF3D3.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D3.Name = "BtnF3D3"
        '
        'LblF3D4
        '
        Me.LblF3D4.Text = ""
        Me.LblF3D4.Location = New System.Drawing.Point(662, 72)
        Me.LblF3D4.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D4.Name = "LblF3D4"
        '
        'BtnF3D4
        '
        Me.BtnF3D4.Text = "0"
        Me.BtnF3D4.Location = New System.Drawing.Point(660, 87)
        Me.BtnF3D4.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D4.Name = "BtnF3D4"
        '
        'LblF3D5
        '
        Me.LblF3D5.Text = ""
        Me.LblF3D5.Location = New System.Drawing.Point(762, 72)
        Me.LblF3D5.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D5.Name = "LblF3D5"
        '
        'BtnF3D5
        '
        Me.BtnF3D5.Text = "0"
        Me.BtnF3D5.Location = New System.Drawing.Point(760, 87)
        Me.BtnF3D5.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D5.Name = "BtnF3D5"
        '
        'LblF3D6
        '
        Me.LblF3D6.Text = ""
        Me.LblF3D6.Location = New System.Drawing.Point(862, 72)
        Me.LblF3D6.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D6.Name = "LblF3D6"
        '
        'BtnF3D6
        '
        Me.BtnF3D6.Text = "0"
        Me.BtnF3D6.Location = New System.Drawing.Point(860, 87)
        Me.BtnF3D6.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D6.Name = "BtnF3D6"
        '
        'LblF3D7
        '
        Me.LblF3D7.Text = ""
        Me.LblF3D7.Location = New System.Drawing.Point(262, 142)
        Me.LblF3D7.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D7.Name = "LblF3D7"
        '
        'BtnF3D7
        '
        Me.BtnF3D7.Text = "0"
        Me.BtnF3D7.Location = New System.Drawing.Point(260, 157)
        Me.BtnF3D7.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D7.Name = "BtnF3D7"
        '
        'LblF3D8
        '
        Me.LblF3D8.Text = ""
        Me.LblF3D8.Location = New System.Drawing.Point(362, 142)
        Me.LblF3D8.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D8.Name = "LblF3D8"
        '
        'BtnF3D8
        '
        Me.BtnF3D8.Text = "0"
        Me.BtnF3D8.Location = New System.Drawing.Point(360, 157)
        Me.BtnF3D8.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D8.Name = "BtnF3D8"
        '
        'LblF3D9
        '
        Me.LblF3D9.Text = ""
        Me.LblF3D9.Location = New System.Drawing.Point(462, 142)
        Me.LblF3D9.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D9.Name = "LblF3D9"
        '
        'BtnF3D9
        '
        Me.BtnF3D9.Text = "0"
        Me.BtnF3D9.Location = New System.Drawing.Point(460, 157)
        Me.BtnF3D9.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D9.Name = "BtnF3D9"
        '
        'LblF3D10
        '
        Me.LblF3D10.Text = ""
        Me.LblF3D10.Location = New System.Drawing.Point(562, 142)
        Me.LblF3D10.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D10.Name = "LblF3D10"
        '
        'BtnF3D10
        '
        Me.BtnF3D10.Text = "0"
        Me.BtnF3D10.Location = New System.Drawing.Point(560, 157)
        Me.BtnF3D10.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D10.Name = "BtnF3D10"
        '
        'LblF3D11
        '
        Me.LblF3D11.Text = ""
        Me.LblF3D11.Location = New System.Drawing.Point(662, 142)
        Me.LblF3D11.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D11.Name = "LblF3D11"
        '
        'BtnF3D11
        '
        Me.BtnF3D11.Text = "0"
        Me.BtnF3D11.Location = New System.Drawing.Point(660, 157)
        Me.BtnF3D11.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D11.Name = "BtnF3D11"
        '
        'LblF3D12
        '
        Me.LblF3D12.Text = ""
        Me.LblF3D12.Location = New System.Drawing.Point(762, 142)
        Me.LblF3D12.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D12.Name = "LblF3D12"
        '
        'BtnF3D12
        '
        Me.BtnF3D12.Text = "0"
        Me.BtnF3D12.Location = New System.Drawing.Point(760, 157)
        Me.BtnF3D12.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D12.Name = "BtnF3D12"
        '
        'LblF3D13
        '
        Me.LblF3D13.Text = ""
        Me.LblF3D13.Location = New System.Drawing.Point(862, 142)
        Me.LblF3D13.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D13.Name = "LblF3D13"
        '
        'BtnF3D13
        '
        Me.BtnF3D13.Text = "0"
        Me.BtnF3D13.Location = New System.Drawing.Point(860, 157)
        Me.BtnF3D13.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D13.Name = "BtnF3D13"
        '
        'LblF3D14
        '
        Me.LblF3D14.Text = ""
        Me.LblF3D14.Location = New System.Drawing.Point(262, 212)
        Me.LblF3D14.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D14.Name = "LblF3D14"
        '
        'BtnF3D14
        '
        Me.BtnF3D14.Text = "0"
        Me.BtnF3D14.Location = New System.Drawing.Point(260, 227)
        Me.BtnF3D14.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D14.Name = "BtnF3D14"
        '
        'LblF3D15
        '
        Me.LblF3D15.Text = ""
        Me.LblF3D15.Location = New System.Drawing.Point(362, 212)
        Me.LblF3D15.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D15.Name = "LblF3D15"
        '
        'BtnF3D15
        '
        Me.BtnF3D15.Text = "0"
        Me.BtnF3D15.Location = New System.Drawing.Point(360, 227)
        Me.BtnF3D15.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D15.Name = "BtnF3D15"
        '
        'LblF3D16
        '
        Me.LblF3D16.Text = ""
        Me.LblF3D16.Location = New System.Drawing.Point(462, 212)
        Me.LblF3D16.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D16.Name = "LblF3D16"
        '
        'BtnF3D16
        '
        Me.BtnF3D16.Text = "0"
        Me.BtnF3D16.Location = New System.Drawing.Point(460, 227)
        Me.BtnF3D16.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D16.Name = "BtnF3D16"
        '
        'LblF3D17
        '
        Me.LblF3D17.Text = ""
        Me.LblF3D17.Location = New System.Drawing.Point(562, 212)
        Me.LblF3D17.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D17.Name = "LblF3D17"
        '
        'BtnF3D17
        '
        Me.BtnF3D17.Text = "0"
        Me.BtnF3D17.Location = New System.Drawing.Point(560, 227)
        Me.BtnF3D17.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D17.Name = "BtnF3D17"
        '
        'LblF3D18
        '
        Me.LblF3D18.Text = ""
        Me.LblF3D18.Location = New System.Drawing.Point(662, 212)
        Me.LblF3D18.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D18.Name = "LblF3D18"
        '
        'BtnF3D18
        '
        Me.BtnF3D18.Text = "0"
        Me.BtnF3D18.Location = New System.Drawing.Point(660, 227)
        Me.BtnF3D18.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D18.Name = "BtnF3D18"
        '
        'LblF3D19
        '
        Me.LblF3D19.Text = ""
        Me.LblF3D19.Location = New System.Drawing.Point(762, 212)
        Me.LblF3D19.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D19.Name = "LblF3D19"
        '
        'BtnF3D19
        '
        Me.BtnF3D19.Text = "0"
        Me.BtnF3D19.Location = New System.Drawing.Point(760, 227)
        Me.BtnF3D19.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D19.Name = "BtnF3D19"
        '
        'LblF3D20
        '
        Me.LblF3D20.Text = ""
        Me.LblF3D20.Location = New System.Drawing.Point(862, 212)
        Me.LblF3D20.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D20.Name = "LblF3D20"
        '
        'BtnF3D20
        '
        Me.BtnF3D20.Text = "0"
        Me.BtnF3D20.Location = New System.Drawing.Point(860, 227)
        Me.BtnF3D20.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D20.Name = "BtnF3D20"
        '
        'LblF3D21
        '
        Me.LblF3D21.Text = ""
        Me.LblF3D21.Location = New System.Drawing.Point(262, 282)
        Me.LblF3D21.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D21.Name = "LblF3D21"
        '
        'BtnF3D21
        '
        Me.BtnF3D21.Text = "0"
        Me.BtnF3D21.Location = New System.Drawing.Point(260, 297)
        Me.BtnF3D21.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D21.Name = "BtnF3D21"
        '
        'LblF3D22
        '
        Me.LblF3D22.Text = ""
        Me.LblF3D22.Location = New System.Drawing.Point(362, 282)
        Me.LblF3D22.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D22.Name = "LblF3D22"
        '
        'BtnF3D22
        '
        Me.BtnF3D22.Text = "0"
        Me.BtnF3D22.Location = New System.Drawing.Point(360, 297)
        Me.BtnF3D22.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D22.Name = "BtnF3D22"
        '
        'LblF3D23
        '
        Me.LblF3D23.Text = ""
        Me.LblF3D23.Location = New System.Drawing.Point(462, 282)
        Me.LblF3D23.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D23.Name = "LblF3D23"
        '
        'BtnF3D23
        '
        Me.BtnF3D23.Text = "0"
        Me.BtnF3D23.Location = New System.Drawing.Point(460, 297)
        Me.BtnF3D23.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D23.Name = "BtnF3D23"
        '
        'LblF3D24
        '
        Me.LblF3D24.Text = ""
        Me.LblF3D24.Location = New System.Drawing.Point(562, 282)
        Me.LblF3D24.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D24.Name = "LblF3D24"
        '
        'BtnF3D24
        '
        Me.BtnF3D24.Text = "0"
        Me.BtnF3D24.Location = New System.Drawing.Point(560, 297)
        Me.BtnF3D24.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D24.Name = "BtnF3D24"
        '
        'LblF3D25
        '
        Me.LblF3D25.Text = ""
        Me.LblF3D25.Location = New System.Drawing.Point(662, 282)
        Me.LblF3D25.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D25.Name = "LblF3D25"
        '
        'BtnF3D25
        '
        Me.BtnF3D25.Text = "0"
        Me.BtnF3D25.Location = New System.Drawing.Point(660, 297)
        Me.BtnF3D25.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D25.Name = "BtnF3D25"
        '
        'LblF3D26
        '
        Me.LblF3D26.Text = ""
        Me.LblF3D26.Location = New System.Drawing.Point(762, 282)
        Me.LblF3D26.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D26.Name = "LblF3D26"
        '
        'BtnF3D26
        '
        Me.BtnF3D26.Text = "0"
        Me.BtnF3D26.Location = New System.Drawing.Point(760, 297)
        Me.BtnF3D26.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D26.Name = "BtnF3D26"
        '
        'LblF3D27
        '
        Me.LblF3D27.Text = ""
        Me.LblF3D27.Location = New System.Drawing.Point(862, 282)
        Me.LblF3D27.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D27.Name = "LblF3D27"
        '
        'BtnF3D27
        '
        Me.BtnF3D27.Text = "0"
        Me.BtnF3D27.Location = New System.Drawing.Point(860, 297)
        Me.BtnF3D27.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D27.Name = "BtnF3D27"
        '
        'LblF3D28
        '
        Me.LblF3D28.Text = ""
        Me.LblF3D28.Location = New System.Drawing.Point(262, 352)
        Me.LblF3D28.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D28.Name = "LblF3D28"
        '
        'BtnF3D28
        '
        Me.BtnF3D28.Text = "0"
        Me.BtnF3D28.Location = New System.Drawing.Point(260, 367)
        Me.BtnF3D28.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D28.Name = "BtnF3D28"
        '
        'LblF3D29
        '
        Me.LblF3D29.Text = ""
        Me.LblF3D29.Location = New System.Drawing.Point(362, 352)
        Me.LblF3D29.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D29.Name = "LblF3D29"
        '
        'BtnF3D29
        '
        Me.BtnF3D29.Text = "0"
        Me.BtnF3D29.Location = New System.Drawing.Point(360, 367)
        Me.BtnF3D29.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D29.Name = "BtnF3D29"
        '
        'LblF3D30
        '
        Me.LblF3D30.Text = ""
        Me.LblF3D30.Location = New System.Drawing.Point(462, 352)
        Me.LblF3D30.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D30.Name = "LblF3D30"
        '
        'BtnF3D30
        '
        Me.BtnF3D30.Text = "0"
        Me.BtnF3D30.Location = New System.Drawing.Point(460, 367)
        Me.BtnF3D30.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D30.Name = "BtnF3D30"
        '
        'LblF3D31
        '
        Me.LblF3D31.Text = ""
        Me.LblF3D31.Location = New System.Drawing.Point(562, 352)
        Me.LblF3D31.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D31.Name = "LblF3D31"
        '
        'BtnF3D31
        '
        Me.BtnF3D31.Text = "0"
        Me.BtnF3D31.Location = New System.Drawing.Point(560, 367)
        Me.BtnF3D31.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D31.Name = "BtnF3D31"
        '
        'LblF3D32
        '
        Me.LblF3D32.Text = ""
        Me.LblF3D32.Location = New System.Drawing.Point(662, 352)
        Me.LblF3D32.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D32.Name = "LblF3D32"
        '
        'BtnF3D32
        '
        Me.BtnF3D32.Text = "0"
        Me.BtnF3D32.Location = New System.Drawing.Point(660, 367)
        Me.BtnF3D32.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D32.Name = "BtnF3D32"
        '
        'LblF3D33
        '
        Me.LblF3D33.Text = ""
        Me.LblF3D33.Location = New System.Drawing.Point(762, 352)
        Me.LblF3D33.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D33.Name = "LblF3D33"
        '
        'BtnF3D33
        '
        Me.BtnF3D33.Text = "0"
        Me.BtnF3D33.Location = New System.Drawing.Point(760, 367)
        Me.BtnF3D33.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D33.Name = "BtnF3D33"
        '
        'LblF3D34
        '
        Me.LblF3D34.Text = ""
        Me.LblF3D34.Location = New System.Drawing.Point(862, 352)
        Me.LblF3D34.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D34.Name = "LblF3D34"
        '
        'BtnF3D34
        '
        Me.BtnF3D34.Text = "0"
        Me.BtnF3D34.Location = New System.Drawing.Point(860, 367)
        Me.BtnF3D34.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D34.Name = "BtnF3D34"
        '
        'LblF3D35
        '
        Me.LblF3D35.Text = ""
        Me.LblF3D35.Location = New System.Drawing.Point(262, 422)
        Me.LblF3D35.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D35.Name = "LblF3D35"
        '
        'BtnF3D35
        '
        Me.BtnF3D35.Text = "0"
        Me.BtnF3D35.Location = New System.Drawing.Point(260, 437)
        Me.BtnF3D35.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D35.Name = "BtnF3D35"
        '
        'LblF3D36
        '
        Me.LblF3D36.Text = ""
        Me.LblF3D36.Location = New System.Drawing.Point(362, 422)
        Me.LblF3D36.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D36.Name = "LblF3D36"
        '
        'BtnF3D36
        '
        Me.BtnF3D36.Text = "0"
        Me.BtnF3D36.Location = New System.Drawing.Point(360, 437)
        Me.BtnF3D36.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D36.Name = "BtnF3D36"
        '
        'LblF3D37
        '
        Me.LblF3D37.Text = ""
        Me.LblF3D37.Location = New System.Drawing.Point(462, 422)
        Me.LblF3D37.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D37.Name = "LblF3D37"
        '
        'BtnF3D37
        '
        Me.BtnF3D37.Text = "0"
        Me.BtnF3D37.Location = New System.Drawing.Point(460, 437)
        Me.BtnF3D37.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D37.Name = "BtnF3D37"
        '
        'LblF3D38
        '
        Me.LblF3D38.Text = ""
        Me.LblF3D38.Location = New System.Drawing.Point(562, 422)
        Me.LblF3D38.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D38.Name = "LblF3D38"
        '
        'BtnF3D38
        '
        Me.BtnF3D38.Text = "0"
        Me.BtnF3D38.Location = New System.Drawing.Point(560, 437)
        Me.BtnF3D38.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D38.Name = "BtnF3D38"
        '
        'LblF3D39
        '
        Me.LblF3D39.Text = ""
        Me.LblF3D39.Location = New System.Drawing.Point(662, 422)
        Me.LblF3D39.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D39.Name = "LblF3D39"
        '
        'BtnF3D39
        '
        Me.BtnF3D39.Text = "0"
        Me.BtnF3D39.Location = New System.Drawing.Point(660, 437)
        Me.BtnF3D39.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D39.Name = "BtnF3D39"
        '
        'LblF3D40
        '
        Me.LblF3D40.Text = ""
        Me.LblF3D40.Location = New System.Drawing.Point(762, 422)
        Me.LblF3D40.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D40.Name = "LblF3D40"
        '
        'BtnF3D40
        '
        Me.BtnF3D40.Text = "0"
        Me.BtnF3D40.Location = New System.Drawing.Point(760, 437)
        Me.BtnF3D40.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D40.Name = "BtnF3D40"
        '
        'LblF3D41
        '
        Me.LblF3D41.Text = ""
        Me.LblF3D41.Location = New System.Drawing.Point(862, 422)
        Me.LblF3D41.Size = New System.Drawing.Size(94, 14)
        Me.LblF3D41.Name = "LblF3D41"
        '
        'BtnF3D41
        '
        Me.BtnF3D41.Text = "0"
        Me.BtnF3D41.Location = New System.Drawing.Point(860, 437)
        Me.BtnF3D41.Size = New System.Drawing.Size(98, 52)
        Me.BtnF3D41.Name = "BtnF3D41"
        '
        'Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1000, 560)
        Me.Controls.Add(Me.XtraTabCtrl)
        Me.Name = "FrmTimeLineEstatisticas"
        Me.Text = "Estatísticas de cronogramas"
        CType(Me.DSHelios, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.RoutesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridControlRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GridViewRoutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
    End Sub
End Class
