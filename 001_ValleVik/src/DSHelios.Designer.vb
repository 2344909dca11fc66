Option Strict Off
Option Explicit On

'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("DSHelios"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    Private tableSettings As SettingsDataTable
    
    Private tableUnitsList As UnitsListDataTable
    
    Private tableRepositoryCommands As RepositoryCommandsDataTable
    
    Private tableCommands As CommandsDataTable
    
    Private tableRoutes As RoutesDataTable
    
    Private tableReferenceType As ReferenceTypeDataTable
    
    Private tableMapping As MappingDataTable
    
    Private tableReverseGeocoding As ReverseGeocodingDataTable
    
    Private tableGeocoding As GeocodingDataTable
    
    Private tableCity As CityDataTable
    
    Private tableRisk As RiskDataTable
    
    Private tableCountry As CountryDataTable
    
    Private tableState As StateDataTable
    
    Private tableReference As ReferenceDataTable
    
    Private tableRouting As RoutingDataTable
    
    Private tableMultiRouting As MultiRoutingDataTable
    
    Private tablePositioning As PositioningDataTable
    
    Private tableRoutingItem As RoutingItemDataTable
    
    Private tablePrintRoute As PrintRouteDataTable
    
    Private tableUser As UserDataTable
    
    Private tableRights As RightsDataTable
    
    Private tableGroup As GroupDataTable
    
    Private tableSpeedLimits As SpeedLimitsDataTable
    
    Private tableSpeedProfile As SpeedProfileDataTable
    
    Private tableRule As RuleDataTable
    
    Private tableRepositoriesTypes As RepositoriesTypesDataTable
    
    Private tableTimeZones As TimeZonesDataTable
    
    Private tableAccountsStatus As AccountsStatusDataTable
    
    Private tableUnitRules As UnitRulesDataTable
    
    Private tableLogisticsCourseAnalysisReportHeader As LogisticsCourseAnalysisReportHeaderDataTable
    
    Private tableLogisticsTraveledDistanceReport As LogisticsTraveledDistanceReportDataTable
    
    Private tableLogisticsCourseAnalysisReportBody As LogisticsCourseAnalysisReportBodyDataTable
    
    Private tableLogisticsStoppedTimeReport As LogisticsStoppedTimeReportDataTable
    
    Private tableEventsList As EventsListDataTable
    
    Private tableDriver As DriverDataTable
    
    Private tableVehiclePlateType As VehiclePlateTypeDataTable
    
    Private tableVehicleModel As VehicleModelDataTable
    
    Private tableVehicleStatus As VehicleStatusDataTable
    
    Private tableVehicleType As VehicleTypeDataTable
    
    Private tableVehicleColor As VehicleColorDataTable
    
    Private tableVehicleFuel As VehicleFuelDataTable
    
    Private tableVehicleBrand As VehicleBrandDataTable
    
    Private tableDriversStatus As DriversStatusDataTable
    
    Private tableRepository As RepositoryDataTable
    
    Private tableTrip As TripDataTable
    
    Private tableMacroTxt As MacroTxtDataTable
    
    Private tableMessages As MessagesDataTable
    
    Private tableUnitDevices As UnitDevicesDataTable
    
    Private tableRoteiro As RoteiroDataTable
    
    Private tableRoute As RouteDataTable
    
    Private tableRouteItem As RouteItemDataTable
    
    Private tableSchedule As ScheduleDataTable
    
    Private tableShortTrackingGrid As ShortTrackingGridDataTable
    
    Private tableLogisticsScheduleArrivalDelayReasons As LogisticsScheduleArrivalDelayReasonsDataTable
    
    Private tableLogisticsScheduleDepartureDelayReasons As LogisticsScheduleDepartureDelayReasonsDataTable
    
    Private tableLogisticsScheduleDelaysStatistics As LogisticsScheduleDelaysStatisticsDataTable
    
    Private tableLogisticsScheduleArrivalDelays As LogisticsScheduleArrivalDelaysDataTable
    
    Private tableLogisticsScheduleDepartureDelays As LogisticsScheduleDepartureDelaysDataTable
    
    Private tableLogisticsScheduleReferenceDelaysStatistics As LogisticsScheduleReferenceDelaysStatisticsDataTable
    
    Private tableSchedule2 As Schedule2DataTable
    
    Private tableRoutes2 As Routes2DataTable
    
    Private tableScheduleStatYear As ScheduleStatYearDataTable
    
    Private tableScheduleStatMonth As ScheduleStatMonthDataTable
    
    Private tableLogisticsScheduleReferencesStatistics As LogisticsScheduleReferencesStatisticsDataTable
    
    Private tableScheduleStatRoute As ScheduleStatRouteDataTable
    
    Private tableSchedulesReferenceReport As SchedulesReferenceReportDataTable
    
    Private tableEventNote_ As EventNote_DataTable
    
    Private tableUserLog As UserLogDataTable
    
    Private tableRepositoryCameras As RepositoryCamerasDataTable
    
    Private tableRepositories As RepositoriesDataTable
    
    Private tableCommandsList As CommandsListDataTable
    
    Private tableEvents As EventsDataTable
    
    Private tableUnitCameras As UnitCamerasDataTable
    
    Private tableMessagesTx As MessagesTxDataTable
    
    Private tableLogisticsEmbeddedRoutes As LogisticsEmbeddedRoutesDataTable
    
    Private tableRanking As RankingDataTable
    
    Private tableKmReport As KmReportDataTable
    
    Private tableTelemetryWeight As TelemetryWeightDataTable
    
    Private tableTelemetry As TelemetryDataTable
    
    Private tableGraph As GraphDataTable
    
    Private tableTelemetryComparison As TelemetryComparisonDataTable
    
    Private tableTelemetryLimits As TelemetryLimitsDataTable
    
    Private tableRepositoryParamsState As RepositoryParamsStateDataTable
    
    Private tableRepositoryDevices As RepositoryDevicesDataTable
    
    Private tableUnitConfig As UnitConfigDataTable
    
    Private tableHardware As HardwareDataTable
    
    Private tableDomain As DomainDataTable
    
    Private tableUnitsList2 As UnitsList2DataTable
    
    Private tableUnitsReport As UnitsReportDataTable
    
    Private tableService As ServiceDataTable
    
    Private tableCommandsProfile As CommandsProfileDataTable
    
    Private tableParametersProfile As ParametersProfileDataTable
    
    Private tableAlerts As AlertsDataTable
    
    Private tableLogisticsScheduleDelays As LogisticsScheduleDelaysDataTable
    
    Private tableFuelSupply As FuelSupplyDataTable
    
    Private tableFuelConsumption As FuelConsumptionDataTable
    
    Private tableRepositoriesReport As RepositoriesReportDataTable
    
    Private tableUnitEvents As UnitEventsDataTable
    
    Private tableUnitParameters As UnitParametersDataTable
    
    Private tableParamsReport As ParamsReportDataTable
    
    Private tableUnits As UnitsDataTable
    
    Private tableRepositoryGroup As RepositoryGroupDataTable
    
    Private tableTrackingAttributions As TrackingAttributionsDataTable
    
    Private tableVehicle As VehicleDataTable
    
    Private tableTrackingGrid As TrackingGridDataTable
    
    Private tableAccount As AccountDataTable
    
    Private tableSystemRule As SystemRuleDataTable
    
    Private tableSystemRuleCondition As SystemRuleConditionDataTable
    
    Private tableSystemRuleAction As SystemRuleActionDataTable
    
    Private tableSystemFences As SystemFencesDataTable
    
    Private tableSystemFence As SystemFenceDataTable
    
    Private tableSystemFencesAttributions As SystemFencesAttributionsDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
End Class
