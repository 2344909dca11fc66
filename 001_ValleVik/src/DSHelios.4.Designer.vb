Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableSettings = CType(MyBase.Tables("Settings"),SettingsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSettings) Is Nothing) Then
                Me.tableSettings.InitVars
            End If
        End If
        Me.tableUnitsList = CType(MyBase.Tables("UnitsList"),UnitsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitsList) Is Nothing) Then
                Me.tableUnitsList.InitVars
            End If
        End If
        Me.tableRepositoryCommands = CType(MyBase.Tables("RepositoryCommands"),RepositoryCommandsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoryCommands) Is Nothing) Then
                Me.tableRepositoryCommands.InitVars
            End If
        End If
        Me.tableCommands = CType(MyBase.Tables("Commands"),CommandsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommands) Is Nothing) Then
                Me.tableCommands.InitVars
            End If
        End If
        Me.tableRoutes = CType(MyBase.Tables("Routes"),RoutesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutes) Is Nothing) Then
                Me.tableRoutes.InitVars
            End If
        End If
        Me.tableReferenceType = CType(MyBase.Tables("ReferenceType"),ReferenceTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReferenceType) Is Nothing) Then
                Me.tableReferenceType.InitVars
            End If
        End If
        Me.tableMapping = CType(MyBase.Tables("Mapping"),MappingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMapping) Is Nothing) Then
                Me.tableMapping.InitVars
            End If
        End If
        Me.tableReverseGeocoding = CType(MyBase.Tables("ReverseGeocoding"),ReverseGeocodingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReverseGeocoding) Is Nothing) Then
                Me.tableReverseGeocoding.InitVars
            End If
        End If
        Me.tableGeocoding = CType(MyBase.Tables("Geocoding"),GeocodingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGeocoding) Is Nothing) Then
                Me.tableGeocoding.InitVars
            End If
        End If
        Me.tableCity = CType(MyBase.Tables("City"),CityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCity) Is Nothing) Then
                Me.tableCity.InitVars
            End If
        End If
        Me.tableRisk = CType(MyBase.Tables("Risk"),RiskDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRisk) Is Nothing) Then
                Me.tableRisk.InitVars
            End If
        End If
        Me.tableCountry = CType(MyBase.Tables("Country"),CountryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCountry) Is Nothing) Then
                Me.tableCountry.InitVars
            End If
        End If
        Me.tableState = CType(MyBase.Tables("State"),StateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableState) Is Nothing) Then
                Me.tableState.InitVars
            End If
        End If
        Me.tableReference = CType(MyBase.Tables("Reference"),ReferenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableReference) Is Nothing) Then
                Me.tableReference.InitVars
            End If
        End If
        Me.tableRouting = CType(MyBase.Tables("Routing"),RoutingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouting) Is Nothing) Then
                Me.tableRouting.InitVars
            End If
        End If
        Me.tableMultiRouting = CType(MyBase.Tables("MultiRouting"),MultiRoutingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMultiRouting) Is Nothing) Then
                Me.tableMultiRouting.InitVars
            End If
        End If
        Me.tablePositioning = CType(MyBase.Tables("Positioning"),PositioningDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePositioning) Is Nothing) Then
                Me.tablePositioning.InitVars
            End If
        End If
        Me.tableRoutingItem = CType(MyBase.Tables("RoutingItem"),RoutingItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutingItem) Is Nothing) Then
                Me.tableRoutingItem.InitVars
            End If
        End If
        Me.tablePrintRoute = CType(MyBase.Tables("PrintRoute"),PrintRouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePrintRoute) Is Nothing) Then
                Me.tablePrintRoute.InitVars
            End If
        End If
        Me.tableUser = CType(MyBase.Tables("User"),UserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUser) Is Nothing) Then
                Me.tableUser.InitVars
            End If
        End If
        Me.tableRights = CType(MyBase.Tables("Rights"),RightsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRights) Is Nothing) Then
                Me.tableRights.InitVars
            End If
        End If
        Me.tableGroup = CType(MyBase.Tables("Group"),GroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGroup) Is Nothing) Then
                Me.tableGroup.InitVars
            End If
        End If
        Me.tableSpeedLimits = CType(MyBase.Tables("SpeedLimits"),SpeedLimitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpeedLimits) Is Nothing) Then
                Me.tableSpeedLimits.InitVars
            End If
        End If
        Me.tableSpeedProfile = CType(MyBase.Tables("SpeedProfile"),SpeedProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSpeedProfile) Is Nothing) Then
                Me.tableSpeedProfile.InitVars
            End If
        End If
        Me.tableRule = CType(MyBase.Tables("Rule"),RuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRule) Is Nothing) Then
                Me.tableRule.InitVars
            End If
        End If
        Me.tableRepositoriesTypes = CType(MyBase.Tables("RepositoriesTypes"),RepositoriesTypesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoriesTypes) Is Nothing) Then
                Me.tableRepositoriesTypes.InitVars
            End If
        End If
        Me.tableTimeZones = CType(MyBase.Tables("TimeZones"),TimeZonesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTimeZones) Is Nothing) Then
                Me.tableTimeZones.InitVars
            End If
        End If
        Me.tableAccountsStatus = CType(MyBase.Tables("AccountsStatus"),AccountsStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccountsStatus) Is Nothing) Then
                Me.tableAccountsStatus.InitVars
            End If
        End If
        Me.tableUnitRules = CType(MyBase.Tables("UnitRules"),UnitRulesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitRules) Is Nothing) Then
                Me.tableUnitRules.InitVars
            End If
        End If
        Me.tableLogisticsCourseAnalysisReportHeader = CType(MyBase.Tables("LogisticsCourseAnalysisReportHeader"),LogisticsCourseAnalysisReportHeaderDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsCourseAnalysisReportHeader) Is Nothing) Then
                Me.tableLogisticsCourseAnalysisReportHeader.InitVars
            End If
        End If
        Me.tableLogisticsTraveledDistanceReport = CType(MyBase.Tables("LogisticsTraveledDistanceReport"),LogisticsTraveledDistanceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsTraveledDistanceReport) Is Nothing) Then
                Me.tableLogisticsTraveledDistanceReport.InitVars
            End If
        End If
        Me.tableLogisticsCourseAnalysisReportBody = CType(MyBase.Tables("LogisticsCourseAnalysisReportBody"),LogisticsCourseAnalysisReportBodyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsCourseAnalysisReportBody) Is Nothing) Then
                Me.tableLogisticsCourseAnalysisReportBody.InitVars
            End If
        End If
        Me.tableLogisticsStoppedTimeReport = CType(MyBase.Tables("LogisticsStoppedTimeReport"),LogisticsStoppedTimeReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsStoppedTimeReport) Is Nothing) Then
                Me.tableLogisticsStoppedTimeReport.InitVars
            End If
        End If
        Me.tableEventsList = CType(MyBase.Tables("EventsList"),EventsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventsList) Is Nothing) Then
                Me.tableEventsList.InitVars
            End If
        End If
        Me.tableDriver = CType(MyBase.Tables("Driver"),DriverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriver) Is Nothing) Then
                Me.tableDriver.InitVars
            End If
        End If
        Me.tableVehiclePlateType = CType(MyBase.Tables("VehiclePlateType"),VehiclePlateTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehiclePlateType) Is Nothing) Then
                Me.tableVehiclePlateType.InitVars
            End If
        End If
        Me.tableVehicleModel = CType(MyBase.Tables("VehicleModel"),VehicleModelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleModel) Is Nothing) Then
                Me.tableVehicleModel.InitVars
            End If
        End If
        Me.tableVehicleStatus = CType(MyBase.Tables("VehicleStatus"),VehicleStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleStatus) Is Nothing) Then
                Me.tableVehicleStatus.InitVars
            End If
        End If
        Me.tableVehicleType = CType(MyBase.Tables("VehicleType"),VehicleTypeDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleType) Is Nothing) Then
                Me.tableVehicleType.InitVars
            End If
        End If
        Me.tableVehicleColor = CType(MyBase.Tables("VehicleColor"),VehicleColorDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleColor) Is Nothing) Then
                Me.tableVehicleColor.InitVars
            End If
        End If
        Me.tableVehicleFuel = CType(MyBase.Tables("VehicleFuel"),VehicleFuelDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleFuel) Is Nothing) Then
                Me.tableVehicleFuel.InitVars
            End If
        End If
        Me.tableVehicleBrand = CType(MyBase.Tables("VehicleBrand"),VehicleBrandDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicleBrand) Is Nothing) Then
                Me.tableVehicleBrand.InitVars
            End If
        End If
        Me.tableDriversStatus = CType(MyBase.Tables("DriversStatus"),DriversStatusDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDriversStatus) Is Nothing) Then
                Me.tableDriversStatus.InitVars
            End If
        End If
        Me.tableRepository = CType(MyBase.Tables("Repository"),RepositoryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepository) Is Nothing) Then
                Me.tableRepository.InitVars
            End If
        End If
        Me.tableTrip = CType(MyBase.Tables("Trip"),TripDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrip) Is Nothing) Then
                Me.tableTrip.InitVars
            End If
        End If
        Me.tableMacroTxt = CType(MyBase.Tables("MacroTxt"),MacroTxtDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMacroTxt) Is Nothing) Then
                Me.tableMacroTxt.InitVars
            End If
        End If
        Me.tableMessages = CType(MyBase.Tables("Messages"),MessagesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessages) Is Nothing) Then
                Me.tableMessages.InitVars
            End If
        End If
        Me.tableUnitDevices = CType(MyBase.Tables("UnitDevices"),UnitDevicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitDevices) Is Nothing) Then
                Me.tableUnitDevices.InitVars
            End If
        End If
        Me.tableRoteiro = CType(MyBase.Tables("Roteiro"),RoteiroDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoteiro) Is Nothing) Then
                Me.tableRoteiro.InitVars
            End If
        End If
        Me.tableRoute = CType(MyBase.Tables("Route"),RouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoute) Is Nothing) Then
                Me.tableRoute.InitVars
            End If
        End If
        Me.tableRouteItem = CType(MyBase.Tables("RouteItem"),RouteItemDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRouteItem) Is Nothing) Then
                Me.tableRouteItem.InitVars
            End If
        End If
        Me.tableSchedule = CType(MyBase.Tables("Schedule"),ScheduleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedule) Is Nothing) Then
                Me.tableSchedule.InitVars
            End If
        End If
        Me.tableShortTrackingGrid = CType(MyBase.Tables("ShortTrackingGrid"),ShortTrackingGridDataTable)
        If (initTable = true) Then
            If (Not (Me.tableShortTrackingGrid) Is Nothing) Then
                Me.tableShortTrackingGrid.InitVars
            End If
        End If
        Me.tableLogisticsScheduleArrivalDelayReasons = CType(MyBase.Tables("LogisticsScheduleArrivalDelayReasons"),LogisticsScheduleArrivalDelayReasonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleArrivalDelayReasons) Is Nothing) Then
                Me.tableLogisticsScheduleArrivalDelayReasons.InitVars
            End If
        End If
        Me.tableLogisticsScheduleDepartureDelayReasons = CType(MyBase.Tables("LogisticsScheduleDepartureDelayReasons"),LogisticsScheduleDepartureDelayReasonsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleDepartureDelayReasons) Is Nothing) Then
                Me.tableLogisticsScheduleDepartureDelayReasons.InitVars
            End If
        End If
        Me.tableLogisticsScheduleDelaysStatistics = CType(MyBase.Tables("LogisticsScheduleDelaysStatistics"),LogisticsScheduleDelaysStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleDelaysStatistics) Is Nothing) Then
                Me.tableLogisticsScheduleDelaysStatistics.InitVars
            End If
        End If
        Me.tableLogisticsScheduleArrivalDelays = CType(MyBase.Tables("LogisticsScheduleArrivalDelays"),LogisticsScheduleArrivalDelaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleArrivalDelays) Is Nothing) Then
                Me.tableLogisticsScheduleArrivalDelays.InitVars
            End If
        End If
        Me.tableLogisticsScheduleDepartureDelays = CType(MyBase.Tables("LogisticsScheduleDepartureDelays"),LogisticsScheduleDepartureDelaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleDepartureDelays) Is Nothing) Then
                Me.tableLogisticsScheduleDepartureDelays.InitVars
            End If
        End If
        Me.tableLogisticsScheduleReferenceDelaysStatistics = CType(MyBase.Tables("LogisticsScheduleReferenceDelaysStatistics"),LogisticsScheduleReferenceDelaysStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleReferenceDelaysStatistics) Is Nothing) Then
                Me.tableLogisticsScheduleReferenceDelaysStatistics.InitVars
            End If
        End If
        Me.tableSchedule2 = CType(MyBase.Tables("Schedule2"),Schedule2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedule2) Is Nothing) Then
                Me.tableSchedule2.InitVars
            End If
        End If
        Me.tableRoutes2 = CType(MyBase.Tables("Routes2"),Routes2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableRoutes2) Is Nothing) Then
                Me.tableRoutes2.InitVars
            End If
        End If
        Me.tableScheduleStatYear = CType(MyBase.Tables("ScheduleStatYear"),ScheduleStatYearDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleStatYear) Is Nothing) Then
                Me.tableScheduleStatYear.InitVars
            End If
        End If
        Me.tableScheduleStatMonth = CType(MyBase.Tables("ScheduleStatMonth"),ScheduleStatMonthDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleStatMonth) Is Nothing) Then
                Me.tableScheduleStatMonth.InitVars
            End If
        End If
        Me.tableLogisticsScheduleReferencesStatistics = CType(MyBase.Tables("LogisticsScheduleReferencesStatistics"),LogisticsScheduleReferencesStatisticsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleReferencesStatistics) Is Nothing) Then
                Me.tableLogisticsScheduleReferencesStatistics.InitVars
            End If
        End If
        Me.tableScheduleStatRoute = CType(MyBase.Tables("ScheduleStatRoute"),ScheduleStatRouteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableScheduleStatRoute) Is Nothing) Then
                Me.tableScheduleStatRoute.InitVars
            End If
        End If
        Me.tableSchedulesReferenceReport = CType(MyBase.Tables("SchedulesReferenceReport"),SchedulesReferenceReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSchedulesReferenceReport) Is Nothing) Then
                Me.tableSchedulesReferenceReport.InitVars
            End If
        End If
        Me.tableEventNote_ = CType(MyBase.Tables("EventNote_"),EventNote_DataTable)
        If (initTable = true) Then
            If (Not (Me.tableEventNote_) Is Nothing) Then
                Me.tableEventNote_.InitVars
            End If
        End If
        Me.tableUserLog = CType(MyBase.Tables("UserLog"),UserLogDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUserLog) Is Nothing) Then
                Me.tableUserLog.InitVars
            End If
        End If
        Me.tableRepositoryCameras = CType(MyBase.Tables("RepositoryCameras"),RepositoryCamerasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoryCameras) Is Nothing) Then
                Me.tableRepositoryCameras.InitVars
            End If
        End If
        Me.tableRepositories = CType(MyBase.Tables("Repositories"),RepositoriesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositories) Is Nothing) Then
                Me.tableRepositories.InitVars
            End If
        End If
        Me.tableCommandsList = CType(MyBase.Tables("CommandsList"),CommandsListDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommandsList) Is Nothing) Then
                Me.tableCommandsList.InitVars
            End If
        End If
        Me.tableEvents = CType(MyBase.Tables("Events"),EventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEvents) Is Nothing) Then
                Me.tableEvents.InitVars
            End If
        End If
        Me.tableUnitCameras = CType(MyBase.Tables("UnitCameras"),UnitCamerasDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitCameras) Is Nothing) Then
                Me.tableUnitCameras.InitVars
            End If
        End If
        Me.tableMessagesTx = CType(MyBase.Tables("MessagesTx"),MessagesTxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableMessagesTx) Is Nothing) Then
                Me.tableMessagesTx.InitVars
            End If
        End If
        Me.tableLogisticsEmbeddedRoutes = CType(MyBase.Tables("LogisticsEmbeddedRoutes"),LogisticsEmbeddedRoutesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsEmbeddedRoutes) Is Nothing) Then
                Me.tableLogisticsEmbeddedRoutes.InitVars
            End If
        End If
        Me.tableRanking = CType(MyBase.Tables("Ranking"),RankingDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRanking) Is Nothing) Then
                Me.tableRanking.InitVars
            End If
        End If
        Me.tableKmReport = CType(MyBase.Tables("KmReport"),KmReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableKmReport) Is Nothing) Then
                Me.tableKmReport.InitVars
            End If
        End If
        Me.tableTelemetryWeight = CType(MyBase.Tables("TelemetryWeight"),TelemetryWeightDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelemetryWeight) Is Nothing) Then
                Me.tableTelemetryWeight.InitVars
            End If
        End If
        Me.tableTelemetry = CType(MyBase.Tables("Telemetry"),TelemetryDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelemetry) Is Nothing) Then
                Me.tableTelemetry.InitVars
            End If
        End If
        Me.tableGraph = CType(MyBase.Tables("Graph"),GraphDataTable)
        If (initTable = true) Then
            If (Not (Me.tableGraph) Is Nothing) Then
                Me.tableGraph.InitVars
            End If
        End If
        Me.tableTelemetryComparison = CType(MyBase.Tables("TelemetryComparison"),TelemetryComparisonDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelemetryComparison) Is Nothing) Then
                Me.tableTelemetryComparison.InitVars
            End If
        End If
        Me.tableTelemetryLimits = CType(MyBase.Tables("TelemetryLimits"),TelemetryLimitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTelemetryLimits) Is Nothing) Then
                Me.tableTelemetryLimits.InitVars
            End If
        End If
        Me.tableRepositoryParamsState = CType(MyBase.Tables("RepositoryParamsState"),RepositoryParamsStateDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoryParamsState) Is Nothing) Then
                Me.tableRepositoryParamsState.InitVars
            End If
        End If
        Me.tableRepositoryDevices = CType(MyBase.Tables("RepositoryDevices"),RepositoryDevicesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoryDevices) Is Nothing) Then
                Me.tableRepositoryDevices.InitVars
            End If
        End If
        Me.tableUnitConfig = CType(MyBase.Tables("UnitConfig"),UnitConfigDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitConfig) Is Nothing) Then
                Me.tableUnitConfig.InitVars
            End If
        End If
        Me.tableHardware = CType(MyBase.Tables("Hardware"),HardwareDataTable)
        If (initTable = true) Then
            If (Not (Me.tableHardware) Is Nothing) Then
                Me.tableHardware.InitVars
            End If
        End If
        Me.tableDomain = CType(MyBase.Tables("Domain"),DomainDataTable)
        If (initTable = true) Then
            If (Not (Me.tableDomain) Is Nothing) Then
                Me.tableDomain.InitVars
            End If
        End If
        Me.tableUnitsList2 = CType(MyBase.Tables("UnitsList2"),UnitsList2DataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitsList2) Is Nothing) Then
                Me.tableUnitsList2.InitVars
            End If
        End If
        Me.tableUnitsReport = CType(MyBase.Tables("UnitsReport"),UnitsReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitsReport) Is Nothing) Then
                Me.tableUnitsReport.InitVars
            End If
        End If
        Me.tableService = CType(MyBase.Tables("Service"),ServiceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableService) Is Nothing) Then
                Me.tableService.InitVars
            End If
        End If
        Me.tableCommandsProfile = CType(MyBase.Tables("CommandsProfile"),CommandsProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCommandsProfile) Is Nothing) Then
                Me.tableCommandsProfile.InitVars
            End If
        End If
        Me.tableParametersProfile = CType(MyBase.Tables("ParametersProfile"),ParametersProfileDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParametersProfile) Is Nothing) Then
                Me.tableParametersProfile.InitVars
            End If
        End If
        Me.tableAlerts = CType(MyBase.Tables("Alerts"),AlertsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAlerts) Is Nothing) Then
                Me.tableAlerts.InitVars
            End If
        End If
        Me.tableLogisticsScheduleDelays = CType(MyBase.Tables("LogisticsScheduleDelays"),LogisticsScheduleDelaysDataTable)
        If (initTable = true) Then
            If (Not (Me.tableLogisticsScheduleDelays) Is Nothing) Then
                Me.tableLogisticsScheduleDelays.InitVars
            End If
        End If
        Me.tableFuelSupply = CType(MyBase.Tables("FuelSupply"),FuelSupplyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuelSupply) Is Nothing) Then
                Me.tableFuelSupply.InitVars
            End If
        End If
        Me.tableFuelConsumption = CType(MyBase.Tables("FuelConsumption"),FuelConsumptionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableFuelConsumption) Is Nothing) Then
                Me.tableFuelConsumption.InitVars
            End If
        End If
        Me.tableRepositoriesReport = CType(MyBase.Tables("RepositoriesReport"),RepositoriesReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoriesReport) Is Nothing) Then
                Me.tableRepositoriesReport.InitVars
            End If
        End If
        Me.tableUnitEvents = CType(MyBase.Tables("UnitEvents"),UnitEventsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitEvents) Is Nothing) Then
                Me.tableUnitEvents.InitVars
            End If
        End If
        Me.tableUnitParameters = CType(MyBase.Tables("UnitParameters"),UnitParametersDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnitParameters) Is Nothing) Then
                Me.tableUnitParameters.InitVars
            End If
        End If
        Me.tableParamsReport = CType(MyBase.Tables("ParamsReport"),ParamsReportDataTable)
        If (initTable = true) Then
            If (Not (Me.tableParamsReport) Is Nothing) Then
                Me.tableParamsReport.InitVars
            End If
        End If
        Me.tableUnits = CType(MyBase.Tables("Units"),UnitsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableUnits) Is Nothing) Then
                Me.tableUnits.InitVars
            End If
        End If
        Me.tableRepositoryGroup = CType(MyBase.Tables("RepositoryGroup"),RepositoryGroupDataTable)
        If (initTable = true) Then
            If (Not (Me.tableRepositoryGroup) Is Nothing) Then
                Me.tableRepositoryGroup.InitVars
            End If
        End If
        Me.tableTrackingAttributions = CType(MyBase.Tables("TrackingAttributions"),TrackingAttributionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrackingAttributions) Is Nothing) Then
                Me.tableTrackingAttributions.InitVars
            End If
        End If
        Me.tableVehicle = CType(MyBase.Tables("Vehicle"),VehicleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableVehicle) Is Nothing) Then
                Me.tableVehicle.InitVars
            End If
        End If
        Me.tableTrackingGrid = CType(MyBase.Tables("TrackingGrid"),TrackingGridDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTrackingGrid) Is Nothing) Then
                Me.tableTrackingGrid.InitVars
            End If
        End If
        Me.tableAccount = CType(MyBase.Tables("Account"),AccountDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAccount) Is Nothing) Then
                Me.tableAccount.InitVars
            End If
        End If
        Me.tableSystemRule = CType(MyBase.Tables("SystemRule"),SystemRuleDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemRule) Is Nothing) Then
                Me.tableSystemRule.InitVars
            End If
        End If
        Me.tableSystemRuleCondition = CType(MyBase.Tables("SystemRuleCondition"),SystemRuleConditionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemRuleCondition) Is Nothing) Then
                Me.tableSystemRuleCondition.InitVars
            End If
        End If
        Me.tableSystemRuleAction = CType(MyBase.Tables("SystemRuleAction"),SystemRuleActionDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemRuleAction) Is Nothing) Then
                Me.tableSystemRuleAction.InitVars
            End If
        End If
        Me.tableSystemFences = CType(MyBase.Tables("SystemFences"),SystemFencesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemFences) Is Nothing) Then
                Me.tableSystemFences.InitVars
            End If
        End If
        Me.tableSystemFence = CType(MyBase.Tables("SystemFence"),SystemFenceDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemFence) Is Nothing) Then
                Me.tableSystemFence.InitVars
            End If
        End If
        Me.tableSystemFencesAttributions = CType(MyBase.Tables("SystemFencesAttributions"),SystemFencesAttributionsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableSystemFencesAttributions) Is Nothing) Then
                Me.tableSystemFencesAttributions.InitVars
            End If
        End If
    End Sub
    
End Class
