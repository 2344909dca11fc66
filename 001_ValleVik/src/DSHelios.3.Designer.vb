Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
            If (Not (ds.Tables("Settings")) Is Nothing) Then
                MyBase.Tables.Add(New SettingsDataTable(ds.Tables("Settings")))
            End If
            If (Not (ds.Tables("UnitsList")) Is Nothing) Then
                MyBase.Tables.Add(New UnitsListDataTable(ds.Tables("UnitsList")))
            End If
            If (Not (ds.Tables("RepositoryCommands")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryCommandsDataTable(ds.Tables("RepositoryCommands")))
            End If
            If (Not (ds.Tables("Commands")) Is Nothing) Then
                MyBase.Tables.Add(New CommandsDataTable(ds.Tables("Commands")))
            End If
            If (Not (ds.Tables("Routes")) Is Nothing) Then
                MyBase.Tables.Add(New RoutesDataTable(ds.Tables("Routes")))
            End If
            If (Not (ds.Tables("ReferenceType")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceTypeDataTable(ds.Tables("ReferenceType")))
            End If
            If (Not (ds.Tables("Mapping")) Is Nothing) Then
                MyBase.Tables.Add(New MappingDataTable(ds.Tables("Mapping")))
            End If
            If (Not (ds.Tables("ReverseGeocoding")) Is Nothing) Then
                MyBase.Tables.Add(New ReverseGeocodingDataTable(ds.Tables("ReverseGeocoding")))
            End If
            If (Not (ds.Tables("Geocoding")) Is Nothing) Then
                MyBase.Tables.Add(New GeocodingDataTable(ds.Tables("Geocoding")))
            End If
            If (Not (ds.Tables("City")) Is Nothing) Then
                MyBase.Tables.Add(New CityDataTable(ds.Tables("City")))
            End If
            If (Not (ds.Tables("Risk")) Is Nothing) Then
                MyBase.Tables.Add(New RiskDataTable(ds.Tables("Risk")))
            End If
            If (Not (ds.Tables("Country")) Is Nothing) Then
                MyBase.Tables.Add(New CountryDataTable(ds.Tables("Country")))
            End If
            If (Not (ds.Tables("State")) Is Nothing) Then
                MyBase.Tables.Add(New StateDataTable(ds.Tables("State")))
            End If
            If (Not (ds.Tables("Reference")) Is Nothing) Then
                MyBase.Tables.Add(New ReferenceDataTable(ds.Tables("Reference")))
            End If
            If (Not (ds.Tables("Routing")) Is Nothing) Then
                MyBase.Tables.Add(New RoutingDataTable(ds.Tables("Routing")))
            End If
            If (Not (ds.Tables("MultiRouting")) Is Nothing) Then
                MyBase.Tables.Add(New MultiRoutingDataTable(ds.Tables("MultiRouting")))
            End If
            If (Not (ds.Tables("Positioning")) Is Nothing) Then
                MyBase.Tables.Add(New PositioningDataTable(ds.Tables("Positioning")))
            End If
            If (Not (ds.Tables("RoutingItem")) Is Nothing) Then
                MyBase.Tables.Add(New RoutingItemDataTable(ds.Tables("RoutingItem")))
            End If
            If (Not (ds.Tables("PrintRoute")) Is Nothing) Then
                MyBase.Tables.Add(New PrintRouteDataTable(ds.Tables("PrintRoute")))
            End If
            If (Not (ds.Tables("User")) Is Nothing) Then
                MyBase.Tables.Add(New UserDataTable(ds.Tables("User")))
            End If
            If (Not (ds.Tables("Rights")) Is Nothing) Then
                MyBase.Tables.Add(New RightsDataTable(ds.Tables("Rights")))
            End If
            If (Not (ds.Tables("Group")) Is Nothing) Then
                MyBase.Tables.Add(New GroupDataTable(ds.Tables("Group")))
            End If
            If (Not (ds.Tables("SpeedLimits")) Is Nothing) Then
                MyBase.Tables.Add(New SpeedLimitsDataTable(ds.Tables("SpeedLimits")))
            End If
            If (Not (ds.Tables("SpeedProfile")) Is Nothing) Then
                MyBase.Tables.Add(New SpeedProfileDataTable(ds.Tables("SpeedProfile")))
            End If
            If (Not (ds.Tables("Rule")) Is Nothing) Then
                MyBase.Tables.Add(New RuleDataTable(ds.Tables("Rule")))
            End If
            If (Not (ds.Tables("RepositoriesTypes")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoriesTypesDataTable(ds.Tables("RepositoriesTypes")))
            End If
            If (Not (ds.Tables("TimeZones")) Is Nothing) Then
                MyBase.Tables.Add(New TimeZonesDataTable(ds.Tables("TimeZones")))
            End If
            If (Not (ds.Tables("AccountsStatus")) Is Nothing) Then
                MyBase.Tables.Add(New AccountsStatusDataTable(ds.Tables("AccountsStatus")))
            End If
            If (Not (ds.Tables("UnitRules")) Is Nothing) Then
                MyBase.Tables.Add(New UnitRulesDataTable(ds.Tables("UnitRules")))
            End If
            If (Not (ds.Tables("LogisticsCourseAnalysisReportHeader")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsCourseAnalysisReportHeaderDataTable(ds.Tables("LogisticsCourseAnalysisReportHeader")))
            End If
            If (Not (ds.Tables("LogisticsTraveledDistanceReport")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsTraveledDistanceReportDataTable(ds.Tables("LogisticsTraveledDistanceReport")))
            End If
            If (Not (ds.Tables("LogisticsCourseAnalysisReportBody")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsCourseAnalysisReportBodyDataTable(ds.Tables("LogisticsCourseAnalysisReportBody")))
            End If
            If (Not (ds.Tables("LogisticsStoppedTimeReport")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsStoppedTimeReportDataTable(ds.Tables("LogisticsStoppedTimeReport")))
            End If
            If (Not (ds.Tables("EventsList")) Is Nothing) Then
                MyBase.Tables.Add(New EventsListDataTable(ds.Tables("EventsList")))
            End If
            If (Not (ds.Tables("Driver")) Is Nothing) Then
                MyBase.Tables.Add(New DriverDataTable(ds.Tables("Driver")))
            End If
            If (Not (ds.Tables("VehiclePlateType")) Is Nothing) Then
                MyBase.Tables.Add(New VehiclePlateTypeDataTable(ds.Tables("VehiclePlateType")))
            End If
            If (Not (ds.Tables("VehicleModel")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleModelDataTable(ds.Tables("VehicleModel")))
            End If
            If (Not (ds.Tables("VehicleStatus")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleStatusDataTable(ds.Tables("VehicleStatus")))
            End If
            If (Not (ds.Tables("VehicleType")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleTypeDataTable(ds.Tables("VehicleType")))
            End If
            If (Not (ds.Tables("VehicleColor")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleColorDataTable(ds.Tables("VehicleColor")))
            End If
            If (Not (ds.Tables("VehicleFuel")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleFuelDataTable(ds.Tables("VehicleFuel")))
            End If
            If (Not (ds.Tables("VehicleBrand")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleBrandDataTable(ds.Tables("VehicleBrand")))
            End If
            If (Not (ds.Tables("DriversStatus")) Is Nothing) Then
                MyBase.Tables.Add(New DriversStatusDataTable(ds.Tables("DriversStatus")))
            End If
            If (Not (ds.Tables("Repository")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryDataTable(ds.Tables("Repository")))
            End If
            If (Not (ds.Tables("Trip")) Is Nothing) Then
                MyBase.Tables.Add(New TripDataTable(ds.Tables("Trip")))
            End If
            If (Not (ds.Tables("MacroTxt")) Is Nothing) Then
                MyBase.Tables.Add(New MacroTxtDataTable(ds.Tables("MacroTxt")))
            End If
            If (Not (ds.Tables("Messages")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesDataTable(ds.Tables("Messages")))
            End If
            If (Not (ds.Tables("UnitDevices")) Is Nothing) Then
                MyBase.Tables.Add(New UnitDevicesDataTable(ds.Tables("UnitDevices")))
            End If
            If (Not (ds.Tables("Roteiro")) Is Nothing) Then
                MyBase.Tables.Add(New RoteiroDataTable(ds.Tables("Roteiro")))
            End If
            If (Not (ds.Tables("Route")) Is Nothing) Then
                MyBase.Tables.Add(New RouteDataTable(ds.Tables("Route")))
            End If
            If (Not (ds.Tables("RouteItem")) Is Nothing) Then
                MyBase.Tables.Add(New RouteItemDataTable(ds.Tables("RouteItem")))
            End If
            If (Not (ds.Tables("Schedule")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleDataTable(ds.Tables("Schedule")))
            End If
            If (Not (ds.Tables("ShortTrackingGrid")) Is Nothing) Then
                MyBase.Tables.Add(New ShortTrackingGridDataTable(ds.Tables("ShortTrackingGrid")))
            End If
            If (Not (ds.Tables("LogisticsScheduleArrivalDelayReasons")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleArrivalDelayReasonsDataTable(ds.Tables("LogisticsScheduleArrivalDelayReasons")))
            End If
            If (Not (ds.Tables("LogisticsScheduleDepartureDelayReasons")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleDepartureDelayReasonsDataTable(ds.Tables("LogisticsScheduleDepartureDelayReasons")))
            End If
            If (Not (ds.Tables("LogisticsScheduleDelaysStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleDelaysStatisticsDataTable(ds.Tables("LogisticsScheduleDelaysStatistics")))
            End If
            If (Not (ds.Tables("LogisticsScheduleArrivalDelays")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleArrivalDelaysDataTable(ds.Tables("LogisticsScheduleArrivalDelays")))
            End If
            If (Not (ds.Tables("LogisticsScheduleDepartureDelays")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleDepartureDelaysDataTable(ds.Tables("LogisticsScheduleDepartureDelays")))
            End If
            If (Not (ds.Tables("LogisticsScheduleReferenceDelaysStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleReferenceDelaysStatisticsDataTable(ds.Tables("LogisticsScheduleReferenceDelaysStatistics")))
            End If
            If (Not (ds.Tables("Schedule2")) Is Nothing) Then
                MyBase.Tables.Add(New Schedule2DataTable(ds.Tables("Schedule2")))
            End If
            If (Not (ds.Tables("Routes2")) Is Nothing) Then
                MyBase.Tables.Add(New Routes2DataTable(ds.Tables("Routes2")))
            End If
            If (Not (ds.Tables("ScheduleStatYear")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleStatYearDataTable(ds.Tables("ScheduleStatYear")))
            End If
            If (Not (ds.Tables("ScheduleStatMonth")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleStatMonthDataTable(ds.Tables("ScheduleStatMonth")))
            End If
            If (Not (ds.Tables("LogisticsScheduleReferencesStatistics")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleReferencesStatisticsDataTable(ds.Tables("LogisticsScheduleReferencesStatistics")))
            End If
            If (Not (ds.Tables("ScheduleStatRoute")) Is Nothing) Then
                MyBase.Tables.Add(New ScheduleStatRouteDataTable(ds.Tables("ScheduleStatRoute")))
            End If
            If (Not (ds.Tables("SchedulesReferenceReport")) Is Nothing) Then
                MyBase.Tables.Add(New SchedulesReferenceReportDataTable(ds.Tables("SchedulesReferenceReport")))
            End If
            If (Not (ds.Tables("EventNote_")) Is Nothing) Then
                MyBase.Tables.Add(New EventNote_DataTable(ds.Tables("EventNote_")))
            End If
            If (Not (ds.Tables("UserLog")) Is Nothing) Then
                MyBase.Tables.Add(New UserLogDataTable(ds.Tables("UserLog")))
            End If
            If (Not (ds.Tables("RepositoryCameras")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryCamerasDataTable(ds.Tables("RepositoryCameras")))
            End If
            If (Not (ds.Tables("Repositories")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoriesDataTable(ds.Tables("Repositories")))
            End If
            If (Not (ds.Tables("CommandsList")) Is Nothing) Then
                MyBase.Tables.Add(New CommandsListDataTable(ds.Tables("CommandsList")))
            End If
            If (Not (ds.Tables("Events")) Is Nothing) Then
                MyBase.Tables.Add(New EventsDataTable(ds.Tables("Events")))
            End If
            If (Not (ds.Tables("UnitCameras")) Is Nothing) Then
                MyBase.Tables.Add(New UnitCamerasDataTable(ds.Tables("UnitCameras")))
            End If
            If (Not (ds.Tables("MessagesTx")) Is Nothing) Then
                MyBase.Tables.Add(New MessagesTxDataTable(ds.Tables("MessagesTx")))
            End If
            If (Not (ds.Tables("LogisticsEmbeddedRoutes")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsEmbeddedRoutesDataTable(ds.Tables("LogisticsEmbeddedRoutes")))
            End If
            If (Not (ds.Tables("Ranking")) Is Nothing) Then
                MyBase.Tables.Add(New RankingDataTable(ds.Tables("Ranking")))
            End If
            If (Not (ds.Tables("KmReport")) Is Nothing) Then
                MyBase.Tables.Add(New KmReportDataTable(ds.Tables("KmReport")))
            End If
            If (Not (ds.Tables("TelemetryWeight")) Is Nothing) Then
                MyBase.Tables.Add(New TelemetryWeightDataTable(ds.Tables("TelemetryWeight")))
            End If
            If (Not (ds.Tables("Telemetry")) Is Nothing) Then
                MyBase.Tables.Add(New TelemetryDataTable(ds.Tables("Telemetry")))
            End If
            If (Not (ds.Tables("Graph")) Is Nothing) Then
                MyBase.Tables.Add(New GraphDataTable(ds.Tables("Graph")))
            End If
            If (Not (ds.Tables("TelemetryComparison")) Is Nothing) Then
                MyBase.Tables.Add(New TelemetryComparisonDataTable(ds.Tables("TelemetryComparison")))
            End If
            If (Not (ds.Tables("TelemetryLimits")) Is Nothing) Then
                MyBase.Tables.Add(New TelemetryLimitsDataTable(ds.Tables("TelemetryLimits")))
            End If
            If (Not (ds.Tables("RepositoryParamsState")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryParamsStateDataTable(ds.Tables("RepositoryParamsState")))
            End If
            If (Not (ds.Tables("RepositoryDevices")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryDevicesDataTable(ds.Tables("RepositoryDevices")))
            End If
            If (Not (ds.Tables("UnitConfig")) Is Nothing) Then
                MyBase.Tables.Add(New UnitConfigDataTable(ds.Tables("UnitConfig")))
            End If
            If (Not (ds.Tables("Hardware")) Is Nothing) Then
                MyBase.Tables.Add(New HardwareDataTable(ds.Tables("Hardware")))
            End If
            If (Not (ds.Tables("Domain")) Is Nothing) Then
                MyBase.Tables.Add(New DomainDataTable(ds.Tables("Domain")))
            End If
            If (Not (ds.Tables("UnitsList2")) Is Nothing) Then
                MyBase.Tables.Add(New UnitsList2DataTable(ds.Tables("UnitsList2")))
            End If
            If (Not (ds.Tables("UnitsReport")) Is Nothing) Then
                MyBase.Tables.Add(New UnitsReportDataTable(ds.Tables("UnitsReport")))
            End If
            If (Not (ds.Tables("Service")) Is Nothing) Then
                MyBase.Tables.Add(New ServiceDataTable(ds.Tables("Service")))
            End If
            If (Not (ds.Tables("CommandsProfile")) Is Nothing) Then
                MyBase.Tables.Add(New CommandsProfileDataTable(ds.Tables("CommandsProfile")))
            End If
            If (Not (ds.Tables("ParametersProfile")) Is Nothing) Then
                MyBase.Tables.Add(New ParametersProfileDataTable(ds.Tables("ParametersProfile")))
            End If
            If (Not (ds.Tables("Alerts")) Is Nothing) Then
                MyBase.Tables.Add(New AlertsDataTable(ds.Tables("Alerts")))
            End If
            If (Not (ds.Tables("LogisticsScheduleDelays")) Is Nothing) Then
                MyBase.Tables.Add(New LogisticsScheduleDelaysDataTable(ds.Tables("LogisticsScheduleDelays")))
            End If
            If (Not (ds.Tables("FuelSupply")) Is Nothing) Then
                MyBase.Tables.Add(New FuelSupplyDataTable(ds.Tables("FuelSupply")))
            End If
            If (Not (ds.Tables("FuelConsumption")) Is Nothing) Then
                MyBase.Tables.Add(New FuelConsumptionDataTable(ds.Tables("FuelConsumption")))
            End If
            If (Not (ds.Tables("RepositoriesReport")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoriesReportDataTable(ds.Tables("RepositoriesReport")))
            End If
            If (Not (ds.Tables("UnitEvents")) Is Nothing) Then
                MyBase.Tables.Add(New UnitEventsDataTable(ds.Tables("UnitEvents")))
            End If
            If (Not (ds.Tables("UnitParameters")) Is Nothing) Then
                MyBase.Tables.Add(New UnitParametersDataTable(ds.Tables("UnitParameters")))
            End If
            If (Not (ds.Tables("ParamsReport")) Is Nothing) Then
                MyBase.Tables.Add(New ParamsReportDataTable(ds.Tables("ParamsReport")))
            End If
            If (Not (ds.Tables("Units")) Is Nothing) Then
                MyBase.Tables.Add(New UnitsDataTable(ds.Tables("Units")))
            End If
            If (Not (ds.Tables("RepositoryGroup")) Is Nothing) Then
                MyBase.Tables.Add(New RepositoryGroupDataTable(ds.Tables("RepositoryGroup")))
            End If
            If (Not (ds.Tables("TrackingAttributions")) Is Nothing) Then
                MyBase.Tables.Add(New TrackingAttributionsDataTable(ds.Tables("TrackingAttributions")))
            End If
            If (Not (ds.Tables("Vehicle")) Is Nothing) Then
                MyBase.Tables.Add(New VehicleDataTable(ds.Tables("Vehicle")))
            End If
            If (Not (ds.Tables("TrackingGrid")) Is Nothing) Then
                MyBase.Tables.Add(New TrackingGridDataTable(ds.Tables("TrackingGrid")))
            End If
            If (Not (ds.Tables("Account")) Is Nothing) Then
                MyBase.Tables.Add(New AccountDataTable(ds.Tables("Account")))
            End If
            If (Not (ds.Tables("SystemRule")) Is Nothing) Then
                MyBase.Tables.Add(New SystemRuleDataTable(ds.Tables("SystemRule")))
            End If
            If (Not (ds.Tables("SystemRuleCondition")) Is Nothing) Then
                MyBase.Tables.Add(New SystemRuleConditionDataTable(ds.Tables("SystemRuleCondition")))
            End If
            If (Not (ds.Tables("SystemRuleAction")) Is Nothing) Then
                MyBase.Tables.Add(New SystemRuleActionDataTable(ds.Tables("SystemRuleAction")))
            End If
            If (Not (ds.Tables("SystemFences")) Is Nothing) Then
                MyBase.Tables.Add(New SystemFencesDataTable(ds.Tables("SystemFences")))
            End If
            If (Not (ds.Tables("SystemFence")) Is Nothing) Then
                MyBase.Tables.Add(New SystemFenceDataTable(ds.Tables("SystemFence")))
            End If
            If (Not (ds.Tables("SystemFencesAttributions")) Is Nothing) Then
                MyBase.Tables.Add(New SystemFencesAttributionsDataTable(ds.Tables("SystemFencesAttributions")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
End Class
