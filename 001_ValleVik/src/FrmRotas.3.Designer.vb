Partial Class FrmRotas
    Inherits DevExpress.XtraEditors.XtraForm

    Friend WithEvents colTypeID1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colType1 As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colLength As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colSize As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents colTime As DevExpress.XtraGrid.Columns.GridColumn
    Friend WithEvents BtnRoute As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents BtnAdicionar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents MapCtrl As MapControl.MapControl
    Friend WithEvents GridViewPontos As DevExpress.XtraGrid.Views.BandedGrid.BandedGridView
    Friend WithEvents colSequence As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReferenceID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colReference As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colAddress As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colNumber As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRegion As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colZIP As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colPhone As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLatitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colLongitude As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCountryID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCountry As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCountryCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStateID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colState As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStateCode As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCityID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colCity As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colTypeID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colType As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRiskID As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colRisk As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colStoppedTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDepartureTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDrivingTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents colDistance As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents BtnEditar As DevExpress.XtraEditors.SimpleButton
    Friend WithEvents Label22 As Label
    Friend WithEvents Label20 As Label
    Friend WithEvents NudDeslocamento As NumericUpDown
    Friend WithEvents Label6 As Label
    Friend WithEvents Label19 As Label
    Friend WithEvents Label11 As Label
    Friend WithEvents Label15 As Label
    Friend WithEvents Label16 As Label
    Friend WithEvents Label21 As Label
    Friend WithEvents GroupControl2 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents GroupControl1 As DevExpress.XtraEditors.GroupControl
    Friend WithEvents TedDeslocamento As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TedPartida As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TedEspera As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents TedChegada As DevExpress.XtraEditors.TimeEdit
    Friend WithEvents colArrivalTime As DevExpress.XtraGrid.Views.BandedGrid.BandedGridColumn
    Friend WithEvents GrpOptions As GroupBox
    Friend WithEvents ChkOtimizar As CheckBox
    Friend WithEvents ChkPedagios As CheckBox
    Friend WithEvents ChkEstradas As CheckBox
    Friend WithEvents GridBandReferencia As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBandChegada As DevExpress.XtraGrid.Views.BandedGrid.GridBand
    Friend WithEvents GridBandDeslocamento As DevExpress.XtraGrid.Views.BandedGrid.GridBand

    Public Event ShowWindowPanel(ByVal value As String)
End Class
