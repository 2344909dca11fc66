Option Strict Off
Option Explicit On

Partial Public Class DSHelios
    Inherits Global.System.Data.DataSet
    
    ''' <summary>
    ''' Returns the MultiRoutingDataTable that InitClass creates and adds as Tables(15), the
    ''' sixteenth table. The field is Nothing until InitClass has run. Browsable(false) keeps the
    ''' property out of property grids. DesignerSerializationVisibility.Content tells a designer to
    ''' persist the table's contents rather than a reference to it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MultiRouting() As MultiRoutingDataTable
        Get
            ' The getter hands back the field as it is, with no lazy creation. Reading this before
            ' InitClass runs yields Nothing, not an empty table.
            Return Me.tableMultiRouting
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(16), the PositioningDataTable built in InitClass. ShouldSerializePositioning
    ''' returns false, so a designer skips this property even though its visibility is Content.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Positioning() As PositioningDataTable
        Get
            Return Me.tablePositioning
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(17). The getter and the RoutingItem entry in InitClass share one field, so
    ''' both always name the same table object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RoutingItem() As RoutingItemDataTable
        Get
            Return Me.tableRoutingItem
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table InitClass adds at index 18. ShouldSerializePrintRoute pairs with this
    ''' property by name and, by returning false, keeps it out of designer output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property PrintRoute() As PrintRouteDataTable
        Get
            Return Me.tablePrintRoute
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(19), the UserDataTable. Like every typed table accessor here, it is
    ''' read-only, so callers cannot swap in a different table through it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property User() As UserDataTable
        Get
            Return Me.tableUser
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RightsDataTable added at index 20. Rows added through it are checked against any
    ''' table constraints at once, because InitClass turns EnforceConstraints on.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rights() As RightsDataTable
        Get
            Return Me.tableRights
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(21). The Visual Basic property name is Group, matching the GroupDataTable
    ''' type and the ShouldSerializeGroup check below.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Group() As GroupDataTable
        Get
            Return Me.tableGroup
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table added at index 22 of Tables. Its row change handler type is
    ''' SpeedLimitsRowChangeEventHandler, declared near the end of the class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpeedLimits() As SpeedLimitsDataTable
        Get
            Return Me.tableSpeedLimits
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(23), the SpeedProfileDataTable. It is hidden from property grids by
    ''' Browsable(false) and from designer output by ShouldSerializeSpeedProfile.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SpeedProfile() As SpeedProfileDataTable
        Get
            Return Me.tableSpeedProfile
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RuleDataTable added as the twenty-fifth table (index 24). It is a separate table
    ''' from SystemRule, which sits at index 106.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Rule() As RuleDataTable
        Get
            Return Me.tableRule
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(25). The field behind this getter is assigned exactly once in InitClass,
    ''' immediately before the table is added to the base collection.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoriesTypes() As RepositoriesTypesDataTable
        Get
            Return Me.tableRepositoriesTypes
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TimeZonesDataTable at index 26. Within InitClass, its creation and its addition
    ''' to Tables happen as one adjacent pair of statements.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TimeZones() As TimeZonesDataTable
        Get
            Return Me.tableTimeZones
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(27), the AccountsStatusDataTable. The Account table itself is added much
    ''' later, at index 105.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AccountsStatus() As AccountsStatusDataTable
        Get
            Return Me.tableAccountsStatus
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table added at index 28. ShouldSerializeUnitRules returns false, so a designer
    ''' leaves this property out.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitRules() As UnitRulesDataTable
        Get
            Return Me.tableUnitRules
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(29). Its header table and the matching body table (index 31) are separate
    ''' entries in Tables, with the traveled-distance table at index 30 between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsCourseAnalysisReportHeader() As LogisticsCourseAnalysisReportHeaderDataTable
        Get
            Return Me.tableLogisticsCourseAnalysisReportHeader
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the LogisticsTraveledDistanceReportDataTable added at index 30. Its row change
    ''' handler type is LogisticsTraveledDistanceReportRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsTraveledDistanceReport() As LogisticsTraveledDistanceReportDataTable
        Get
            Return Me.tableLogisticsTraveledDistanceReport
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(31), the course analysis body table. It is added two places after its header
    ''' table at index 29.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsCourseAnalysisReportBody() As LogisticsCourseAnalysisReportBodyDataTable
        Get
            Return Me.tableLogisticsCourseAnalysisReportBody
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table InitClass adds at index 32. Like the other accessors, it carries
    ''' Browsable(false), so it does not appear in property grids.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsStoppedTimeReport() As LogisticsStoppedTimeReportDataTable
        Get
            Return Me.tableLogisticsStoppedTimeReport
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(33), the EventsListDataTable. It is distinct from the Events table at index
    ''' 71 and the UnitEvents table at index 97.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventsList() As EventsListDataTable
        Get
            Return Me.tableEventsList
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the DriverDataTable added at index 34. DriversStatus is a separate table, added at
    ''' index 42.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Driver() As DriverDataTable
        Get
            Return Me.tableDriver
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(35). This is the first of seven vehicle lookup tables that InitClass adds
    ''' back to back, at indexes 35 through 41.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehiclePlateType() As VehiclePlateTypeDataTable
        Get
            Return Me.tableVehiclePlateType
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the VehicleModelDataTable at index 36, the second of the consecutive vehicle lookup
    ''' tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleModel() As VehicleModelDataTable
        Get
            Return Me.tableVehicleModel
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(37). ShouldSerializeVehicleStatus returns false, so a designer does not write
    ''' this property.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleStatus() As VehicleStatusDataTable
        Get
            Return Me.tableVehicleStatus
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table added at index 38. Its handler delegate is
    ''' VehicleTypeRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleType() As VehicleTypeDataTable
        Get
            Return Me.tableVehicleType
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(39), the VehicleColorDataTable, added between VehicleType and VehicleFuel.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleColor() As VehicleColorDataTable
        Get
            Return Me.tableVehicleColor
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the VehicleFuelDataTable at index 40. It is distinct from FuelSupply (index 94) and
    ''' FuelConsumption (index 95).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleFuel() As VehicleFuelDataTable
        Get
            Return Me.tableVehicleFuel
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(41), the last of the seven consecutive vehicle lookup tables. The Vehicle
    ''' table itself is added much later, at index 103.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property VehicleBrand() As VehicleBrandDataTable
        Get
            Return Me.tableVehicleBrand
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the DriversStatusDataTable added at index 42. Its ShouldSerialize counterpart
    ''' returns false like all the others.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property DriversStatus() As DriversStatusDataTable
        Get
            Return Me.tableDriversStatus
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(43), the RepositoryDataTable. Repositories (index 69) and RepositoryGroup
    ''' (index 101) are separate tables with similar names.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Repository() As RepositoryDataTable
        Get
            Return Me.tableRepository
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TripDataTable at index 44. The getter performs no null check, so it relies on
    ''' InitClass having run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Trip() As TripDataTable
        Get
            Return Me.tableTrip
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(45). Its row change handler type is MacroTxtRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MacroTxt() As MacroTxtDataTable
        Get
            Return Me.tableMacroTxt
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the MessagesDataTable at index 46. MessagesTx is a separate table at index 73.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Messages() As MessagesDataTable
        Get
            Return Me.tableMessages
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(47), the UnitDevicesDataTable. RepositoryDevices is a different table, at
    ''' index 83.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitDevices() As UnitDevicesDataTable
        Get
            Return Me.tableUnitDevices
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table added at index 48. The name Roteiro is used as it stands in the property,
    ''' the table type and the handler delegate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Roteiro() As RoteiroDataTable
        Get
            Return Me.tableRoteiro
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(49), the RouteDataTable. It is separate from Routes (index 4) and Routes2
    ''' (index 60).
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Route() As RouteDataTable
        Get
            Return Me.tableRoute
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RouteItemDataTable at index 50. It is separate from RoutingItem, at index 17.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RouteItem() As RouteItemDataTable
        Get
            Return Me.tableRouteItem
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(51). Schedule2 at index 59 is a separate table with its own type and handler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schedule() As ScheduleDataTable
        Get
            Return Me.tableSchedule
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the ShortTrackingGridDataTable at index 52. TrackingGrid is a different table, at
    ''' index 104.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ShortTrackingGrid() As ShortTrackingGridDataTable
        Get
            Return Me.tableShortTrackingGrid
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(53). This begins six consecutive logistics schedule delay tables, at indexes
    ''' 53 through 58.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleArrivalDelayReasons() As LogisticsScheduleArrivalDelayReasonsDataTable
        Get
            Return Me.tableLogisticsScheduleArrivalDelayReasons
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the departure delay reasons table at index 54, immediately after the arrival delay
    ''' reasons table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleDepartureDelayReasons() As LogisticsScheduleDepartureDelayReasonsDataTable
        Get
            Return Me.tableLogisticsScheduleDepartureDelayReasons
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(55), the delay statistics table within the consecutive logistics schedule
    ''' group.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleDelaysStatistics() As LogisticsScheduleDelaysStatisticsDataTable
        Get
            Return Me.tableLogisticsScheduleDelaysStatistics
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at index 56. The plain LogisticsScheduleDelays table is a separate entry,
    ''' at index 93.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleArrivalDelays() As LogisticsScheduleArrivalDelaysDataTable
        Get
            Return Me.tableLogisticsScheduleArrivalDelays
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(57), the departure delays table, which InitClass adds right after the arrival
    ''' delays table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleDepartureDelays() As LogisticsScheduleDepartureDelaysDataTable
        Get
            Return Me.tableLogisticsScheduleDepartureDelays
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table at index 58, the last of the six consecutive logistics schedule delay
    ''' tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleReferenceDelaysStatistics() As LogisticsScheduleReferenceDelaysStatisticsDataTable
        Get
            Return Me.tableLogisticsScheduleReferenceDelaysStatistics
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(59), the Schedule2DataTable. The trailing digit is part of the name in the
    ''' property, the table type and the delegate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Schedule2() As Schedule2DataTable
        Get
            Return Me.tableSchedule2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the Routes2DataTable added at index 60, directly after Schedule2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Routes2() As Routes2DataTable
        Get
            Return Me.tableRoutes2
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(61). The year, month and route statistics tables sit at indexes 61, 62 and
    ''' 64, with the references statistics table at index 63 between them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleStatYear() As ScheduleStatYearDataTable
        Get
            Return Me.tableScheduleStatYear
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the ScheduleStatMonthDataTable at index 62. Its handler type is
    ''' ScheduleStatMonthRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleStatMonth() As ScheduleStatMonthDataTable
        Get
            Return Me.tableScheduleStatMonth
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(63). This table is added between the month and route statistics tables rather
    ''' than alongside the other logistics tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleReferencesStatistics() As LogisticsScheduleReferencesStatisticsDataTable
        Get
            Return Me.tableLogisticsScheduleReferencesStatistics
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the ScheduleStatRouteDataTable at index 64. ShouldSerializeScheduleStatRoute returns
    ''' false for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ScheduleStatRoute() As ScheduleStatRouteDataTable
        Get
            Return Me.tableScheduleStatRoute
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(65), the SchedulesReferenceReportDataTable, the last table in the
    ''' schedule-related run that starts at index 51.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SchedulesReferenceReport() As SchedulesReferenceReportDataTable
        Get
            Return Me.tableSchedulesReferenceReport
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the table added at index 66. The trailing underscore in EventNote_ is part of the
    ''' name everywhere it appears, including the DataTable type and the handler delegate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property EventNote_() As EventNote_DataTable
        Get
            Return Me.tableEventNote_
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(67), the UserLogDataTable. The User table is a separate entry, at index 19.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UserLog() As UserLogDataTable
        Get
            Return Me.tableUserLog
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RepositoryCamerasDataTable at index 68. UnitCameras is a separate table, at
    ''' index 72.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoryCameras() As RepositoryCamerasDataTable
        Get
            Return Me.tableRepositoryCameras
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(69), the RepositoriesDataTable, which InitClass adds directly after
    ''' RepositoryCameras.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Repositories() As RepositoriesDataTable
        Get
            Return Me.tableRepositories
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the CommandsListDataTable at index 70. Commands (index 3) and CommandsProfile (index
    ''' 90) are separate tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CommandsList() As CommandsListDataTable
        Get
            Return Me.tableCommandsList
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(71), the EventsDataTable. Its handler type is EventsRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Events() As EventsDataTable
        Get
            Return Me.tableEvents
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UnitCamerasDataTable at index 72. ShouldSerializeUnitCameras keeps it out of
    ''' designer output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitCameras() As UnitCamerasDataTable
        Get
            Return Me.tableUnitCameras
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(73), the MessagesTxDataTable, which InitClass adds right after UnitCameras.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property MessagesTx() As MessagesTxDataTable
        Get
            Return Me.tableMessagesTx
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the LogisticsEmbeddedRoutesDataTable at index 74. It is the only embedded-routes
    ''' table in the set.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsEmbeddedRoutes() As LogisticsEmbeddedRoutesDataTable
        Get
            Return Me.tableLogisticsEmbeddedRoutes
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(75), the RankingDataTable. The getter returns the same instance on every call
    ''' until the field is reassigned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Ranking() As RankingDataTable
        Get
            Return Me.tableRanking
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the KmReportDataTable at index 76. It is separate from the
    ''' LogisticsTraveledDistanceReport table at index 30.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property KmReport() As KmReportDataTable
        Get
            Return Me.tableKmReport
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(77). This is the first of five telemetry-related tables added at indexes 77
    ''' through 81, with Graph at index 79 among them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelemetryWeight() As TelemetryWeightDataTable
        Get
            Return Me.tableTelemetryWeight
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TelemetryDataTable at index 78. TelemetryWeight, TelemetryComparison and
    ''' TelemetryLimits each have their own tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Telemetry() As TelemetryDataTable
        Get
            Return Me.tableTelemetry
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(79), the GraphDataTable, which InitClass adds between Telemetry and
    ''' TelemetryComparison.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Graph() As GraphDataTable
        Get
            Return Me.tableGraph
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TelemetryComparisonDataTable at index 80. Its ShouldSerialize counterpart
    ''' returns false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelemetryComparison() As TelemetryComparisonDataTable
        Get
            Return Me.tableTelemetryComparison
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(81), the last table in the telemetry run.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TelemetryLimits() As TelemetryLimitsDataTable
        Get
            Return Me.tableTelemetryLimits
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RepositoryParamsStateDataTable at index 82. UnitParameters (index 98) and
    ''' ParamsReport (index 99) are separate tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoryParamsState() As RepositoryParamsStateDataTable
        Get
            Return Me.tableRepositoryParamsState
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(83), the RepositoryDevicesDataTable. The field is set in InitClass just after
    ''' RepositoryParamsState.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoryDevices() As RepositoryDevicesDataTable
        Get
            Return Me.tableRepositoryDevices
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UnitConfigDataTable at index 84. Its handler type is
    ''' UnitConfigRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitConfig() As UnitConfigDataTable
        Get
            Return Me.tableUnitConfig
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(85), the HardwareDataTable. Browsable(false) keeps it out of property grids.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Hardware() As HardwareDataTable
        Get
            Return Me.tableHardware
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the DomainDataTable at index 86. ShouldSerializeDomain returns false, so a designer
    ''' skips it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Domain() As DomainDataTable
        Get
            Return Me.tableDomain
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(87). UnitsList at index 1 and Units at index 100 are distinct tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitsList2() As UnitsList2DataTable
        Get
            Return Me.tableUnitsList2
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UnitsReportDataTable at index 88, added right after UnitsList2.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitsReport() As UnitsReportDataTable
        Get
            Return Me.tableUnitsReport
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(89), the ServiceDataTable. Its handler type is ServiceRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Service() As ServiceDataTable
        Get
            Return Me.tableService
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the CommandsProfileDataTable at index 90. ParametersProfile follows it at index 91.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CommandsProfile() As CommandsProfileDataTable
        Get
            Return Me.tableCommandsProfile
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(91), the ParametersProfileDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParametersProfile() As ParametersProfileDataTable
        Get
            Return Me.tableParametersProfile
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the AlertsDataTable at index 92. The getter has no side effects, so reading it never
    ''' creates or resets the table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Alerts() As AlertsDataTable
        Get
            Return Me.tableAlerts
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(93). This is the plain delay table, separate from the six consecutive
    ''' logistics schedule delay tables at indexes 53 through 58.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property LogisticsScheduleDelays() As LogisticsScheduleDelaysDataTable
        Get
            Return Me.tableLogisticsScheduleDelays
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the FuelSupplyDataTable at index 94. FuelConsumption follows it at index 95.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FuelSupply() As FuelSupplyDataTable
        Get
            Return Me.tableFuelSupply
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(95), the FuelConsumptionDataTable.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property FuelConsumption() As FuelConsumptionDataTable
        Get
            Return Me.tableFuelConsumption
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the RepositoriesReportDataTable at index 96. UnitsReport (index 88) and ParamsReport
    ''' (index 99) are separate report tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoriesReport() As RepositoriesReportDataTable
        Get
            Return Me.tableRepositoriesReport
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(97), the UnitEventsDataTable. Its handler type is
    ''' UnitEventsRowChangeEventHandler.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitEvents() As UnitEventsDataTable
        Get
            Return Me.tableUnitEvents
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UnitParametersDataTable at index 98. ShouldSerializeUnitParameters returns false
    ''' for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property UnitParameters() As UnitParametersDataTable
        Get
            Return Me.tableUnitParameters
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(99), the ParamsReportDataTable, which InitClass adds just before Units.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ParamsReport() As ParamsReportDataTable
        Get
            Return Me.tableParamsReport
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the UnitsDataTable at index 100, the one hundred and first table InitClass adds.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Units() As UnitsDataTable
        Get
            Return Me.tableUnits
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(101), the RepositoryGroupDataTable. Group (index 21) is a separate table.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property RepositoryGroup() As RepositoryGroupDataTable
        Get
            Return Me.tableRepositoryGroup
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TrackingAttributionsDataTable at index 102. SystemFencesAttributions is a
    ''' different table, at index 111.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrackingAttributions() As TrackingAttributionsDataTable
        Get
            Return Me.tableTrackingAttributions
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(103), the VehicleDataTable. It is added well after the vehicle lookup tables
    ''' at indexes 35 through 41.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Vehicle() As VehicleDataTable
        Get
            Return Me.tableVehicle
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the TrackingGridDataTable at index 104. It is distinct from ShortTrackingGrid at
    ''' index 52.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TrackingGrid() As TrackingGridDataTable
        Get
            Return Me.tableTrackingGrid
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(105), the AccountDataTable. AccountsStatus, at index 27, is separate.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Account() As AccountDataTable
        Get
            Return Me.tableAccount
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the SystemRuleDataTable at index 106. It begins three consecutive rule tables, at
    ''' indexes 106 through 108.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemRule() As SystemRuleDataTable
        Get
            Return Me.tableSystemRule
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(107), the condition table added right after SystemRule.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemRuleCondition() As SystemRuleConditionDataTable
        Get
            Return Me.tableSystemRuleCondition
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the SystemRuleActionDataTable at index 108, the last of the three consecutive rule
    ''' tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemRuleAction() As SystemRuleActionDataTable
        Get
            Return Me.tableSystemRuleAction
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(109). The names SystemFences (index 109) and SystemFence (index 110) differ
    ''' only by the plural, yet they are two separate tables.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemFences() As SystemFencesDataTable
        Get
            Return Me.tableSystemFences
        End Get
    End Property
    
    ''' <summary>
    ''' Returns the SystemFenceDataTable at index 110. Its handler type is
    ''' SystemFenceRowChangeEventHandler, without the plural.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemFence() As SystemFenceDataTable
        Get
            Return Me.tableSystemFence
        End Get
    End Property
    
    ''' <summary>
    ''' Exposes Tables(111), the last of the 112 tables InitClass adds. Its delegate is also the
    ''' last one declared in the class.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property SystemFencesAttributions() As SystemFencesAttributionsDataTable
        Get
            Return Me.tableSystemFencesAttributions
        End Get
    End Property
    
    ''' <summary>
    ''' Unlike the table accessors, this property is Browsable(true) and Visible. It therefore
    ''' appears in property grids, and designers write its value. InitClass sets it to
    ''' IncludeSchema, and Clone copies it onto the new instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            ' The value lives only in the _schemaSerializationMode field, so reading it never
            ' consults the base class's own setting.
            Return Me._schemaSerializationMode
        End Get
        Set
            ' Any SchemaSerializationMode value is stored as given, with no validation or side
            ' effect at the moment of assignment.
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    ''' <summary>
    ''' Shadows the base Tables only to mark it Hidden for designer serialization. The returned
    ''' collection is the base one, so Tables(15) and the MultiRouting property are the same object.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            ' Returns the base collection that InitClass fills, in the order it adds tables: index
            ' 0 is Settings and index 111 is SystemFencesAttributions.
            Return MyBase.Tables
        End Get
    End Property
    
    ''' <summary>
    ''' Shadows Relations for the same designer reason as Tables. InitClass adds no relations, so
    ''' this collection stays as the base class leaves it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    ''' <summary>
    ''' This is the protected hook the base DataSet calls to let a typed subclass build its schema.
    ''' BeginInit and EndInit bracket the work so initialization-sensitive processing waits until
    ''' all tables are in place.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        ' InitClass must run between BeginInit and EndInit. Calling it outside that bracket would
        ' add the 112 tables one at a time, with each addition processed immediately.
        Me.InitClass
        Me.EndInit
    End Sub
    
    ''' <summary>
    ''' Produces a schema-only copy of the same runtime type, which is why the cast to DSHelios
    ''' succeeds. The clone's rows are empty; its table layout matches this instance.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        ' MyBase.Clone copies tables, relations and constraints but no rows. The cast throws only
        ' if the base clone returned a different type.
        Dim cln As DSHelios = CType(MyBase.Clone,DSHelios)
        ' InitVars is called on the clone, not on this instance, so any typed state it refreshes
        ' is built against the clone's own tables.
        cln.InitVars
        ' The mode lives in a field of this class, so it is copied explicitly to keep the clone's
        ' serialization behaviour the same as the source's.
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    ''' <summary>
    ''' Returning false stops a designer from persisting the Tables collection. InitClass rebuilds
    ''' every table whenever an instance is set up, so persisted entries would only duplicate them.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        ' This is a constant result with no dependence on instance state, so the answer is the
        ' same even before InitClass has run.
        Return false
    End Function
    
    ''' <summary>
    ''' For the same reason as ShouldSerializeTables, the Relations collection is left out of
    ''' designer output.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        ' False regardless of how many relations exist at the time the check is made.
        Return false
    End Function
    
    ''' <summary>
    ''' Builds the full schema in one pass. It sets the dataset's name, namespace and constraint
    ''' mode, then creates each typed table, stores it in its field and adds it to Tables. The order
    ''' of the Add calls fixes each table's index, from 0 for Settings to 111 for
    ''' SystemFencesAttributions.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        ' DataSetName becomes the root element name when the dataset is written as XML.
        Me.DataSetName = "DSHelios"
        Me.Prefix = ""
        ' This namespace is what GetTypedDataSetSchema places on its xs:any wildcard and uses to
        ' find matching schemas in the schema set, so changing it changes both.
        Me.Namespace = "http://tempuri.org/DSHelios.xsd"
        ' With constraints enforced, unique and foreign key checks run as soon as rows change, and
        ' a violation throws at that point rather than later.
        Me.EnforceConstraints = true
        ' Assigning through the overridden property stores IncludeSchema in
        ' _schemaSerializationMode, which Clone later copies.
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        ' Each table is created and added as a pair. The field must be assigned before the Add so
        ' the typed property and Tables refer to the same instance. Settings becomes Tables(0).
        Me.tableSettings = New SettingsDataTable()
        ' Tables.Add throws if a table with the same name and namespace is already present, so two
        ' typed tables sharing a TableName would stop InitClass at that point.
        MyBase.Tables.Add(Me.tableSettings)
        ' UnitsList becomes Tables(1). UnitsList2, added much later, lands at index 87.
        Me.tableUnitsList = New UnitsListDataTable()
        MyBase.Tables.Add(Me.tableUnitsList)
        ' RepositoryCommands is index 2, and Commands follows at index 3.
        Me.tableRepositoryCommands = New RepositoryCommandsDataTable()
        MyBase.Tables.Add(Me.tableRepositoryCommands)
        Me.tableCommands = New CommandsDataTable()
        MyBase.Tables.Add(Me.tableCommands)
        ' Routes is added as index 4, long before Routes2 at index 60 and Route at index 49.
        Me.tableRoutes = New RoutesDataTable()
        MyBase.Tables.Add(Me.tableRoutes)
        Me.tableReferenceType = New ReferenceTypeDataTable()
        MyBase.Tables.Add(Me.tableReferenceType)
        ' Mapping (index 5 after ReferenceType), ReverseGeocoding and Geocoding take indexes 6
        ' through 8, in that order.
        Me.tableMapping = New MappingDataTable()
        MyBase.Tables.Add(Me.tableMapping)
        Me.tableReverseGeocoding = New ReverseGeocodingDataTable()
        MyBase.Tables.Add(Me.tableReverseGeocoding)
        Me.tableGeocoding = New GeocodingDataTable()
        MyBase.Tables.Add(Me.tableGeocoding)
        ' City, Risk, Country and State take indexes 9 through 12. Their relative order here is
        ' the order in which they appear in Tables.
        Me.tableCity = New CityDataTable()
        MyBase.Tables.Add(Me.tableCity)
        Me.tableRisk = New RiskDataTable()
        MyBase.Tables.Add(Me.tableRisk)
        Me.tableCountry = New CountryDataTable()
        MyBase.Tables.Add(Me.tableCountry)
        Me.tableState = New StateDataTable()
        MyBase.Tables.Add(Me.tableState)
        ' Reference is index 13 and Routing is index 14. The typed property accessors above begin
        ' with the next table, MultiRouting, at index 15.
        Me.tableReference = New ReferenceDataTable()
        MyBase.Tables.Add(Me.tableReference)
        Me.tableRouting = New RoutingDataTable()
        MyBase.Tables.Add(Me.tableRouting)
        ' From here on, each assignment's position in this sequence equals the index its typed
        ' property exposes. For example, Positioning, the next pair, is Tables(16).
        Me.tableMultiRouting = New MultiRoutingDataTable()
        MyBase.Tables.Add(Me.tableMultiRouting)
        Me.tablePositioning = New PositioningDataTable()
        MyBase.Tables.Add(Me.tablePositioning)
        Me.tableRoutingItem = New RoutingItemDataTable()
        MyBase.Tables.Add(Me.tableRoutingItem)
        Me.tablePrintRoute = New PrintRouteDataTable()
        MyBase.Tables.Add(Me.tablePrintRoute)
        Me.tableUser = New UserDataTable()
        MyBase.Tables.Add(Me.tableUser)
        Me.tableRights = New RightsDataTable()
        MyBase.Tables.Add(Me.tableRights)
        Me.tableGroup = New GroupDataTable()
        MyBase.Tables.Add(Me.tableGroup)
        Me.tableSpeedLimits = New SpeedLimitsDataTable()
        MyBase.Tables.Add(Me.tableSpeedLimits)
        Me.tableSpeedProfile = New SpeedProfileDataTable()
        MyBase.Tables.Add(Me.tableSpeedProfile)
        Me.tableRule = New RuleDataTable()
        MyBase.Tables.Add(Me.tableRule)
        Me.tableRepositoriesTypes = New RepositoriesTypesDataTable()
        MyBase.Tables.Add(Me.tableRepositoriesTypes)
        Me.tableTimeZones = New TimeZonesDataTable()
        MyBase.Tables.Add(Me.tableTimeZones)
        Me.tableAccountsStatus = New AccountsStatusDataTable()
        MyBase.Tables.Add(Me.tableAccountsStatus)
        Me.tableUnitRules = New UnitRulesDataTable()
        MyBase.Tables.Add(Me.tableUnitRules)
        ' The logistics course analysis header, traveled distance, body and stopped time tables
        ' take indexes 29 through 32.
        Me.tableLogisticsCourseAnalysisReportHeader = New LogisticsCourseAnalysisReportHeaderDataTable()
        MyBase.Tables.Add(Me.tableLogisticsCourseAnalysisReportHeader)
        Me.tableLogisticsTraveledDistanceReport = New LogisticsTraveledDistanceReportDataTable()
        MyBase.Tables.Add(Me.tableLogisticsTraveledDistanceReport)
        Me.tableLogisticsCourseAnalysisReportBody = New LogisticsCourseAnalysisReportBodyDataTable()
        MyBase.Tables.Add(Me.tableLogisticsCourseAnalysisReportBody)
        Me.tableLogisticsStoppedTimeReport = New LogisticsStoppedTimeReportDataTable()
        MyBase.Tables.Add(Me.tableLogisticsStoppedTimeReport)
        Me.tableEventsList = New EventsListDataTable()
        MyBase.Tables.Add(Me.tableEventsList)
        Me.tableDriver = New DriverDataTable()
        MyBase.Tables.Add(Me.tableDriver)
        ' The seven vehicle lookup tables take indexes 35 through 41, in this order, before
        ' DriversStatus at index 42.
        Me.tableVehiclePlateType = New VehiclePlateTypeDataTable()
        MyBase.Tables.Add(Me.tableVehiclePlateType)
        Me.tableVehicleModel = New VehicleModelDataTable()
        MyBase.Tables.Add(Me.tableVehicleModel)
        Me.tableVehicleStatus = New VehicleStatusDataTable()
        MyBase.Tables.Add(Me.tableVehicleStatus)
        Me.tableVehicleType = New VehicleTypeDataTable()
        MyBase.Tables.Add(Me.tableVehicleType)
        Me.tableVehicleColor = New VehicleColorDataTable()
        MyBase.Tables.Add(Me.tableVehicleColor)
        Me.tableVehicleFuel = New VehicleFuelDataTable()
        MyBase.Tables.Add(Me.tableVehicleFuel)
        Me.tableVehicleBrand = New VehicleBrandDataTable()
        MyBase.Tables.Add(Me.tableVehicleBrand)
        Me.tableDriversStatus = New DriversStatusDataTable()
        MyBase.Tables.Add(Me.tableDriversStatus)
        Me.tableRepository = New RepositoryDataTable()
        MyBase.Tables.Add(Me.tableRepository)
        Me.tableTrip = New TripDataTable()
        MyBase.Tables.Add(Me.tableTrip)
        Me.tableMacroTxt = New MacroTxtDataTable()
        MyBase.Tables.Add(Me.tableMacroTxt)
        Me.tableMessages = New MessagesDataTable()
        MyBase.Tables.Add(Me.tableMessages)
        Me.tableUnitDevices = New UnitDevicesDataTable()
        MyBase.Tables.Add(Me.tableUnitDevices)
        Me.tableRoteiro = New RoteiroDataTable()
        MyBase.Tables.Add(Me.tableRoteiro)
        Me.tableRoute = New RouteDataTable()
        MyBase.Tables.Add(Me.tableRoute)
        Me.tableRouteItem = New RouteItemDataTable()
        MyBase.Tables.Add(Me.tableRouteItem)
        Me.tableSchedule = New ScheduleDataTable()
        MyBase.Tables.Add(Me.tableSchedule)
        Me.tableShortTrackingGrid = New ShortTrackingGridDataTable()
        MyBase.Tables.Add(Me.tableShortTrackingGrid)
        ' The six logistics schedule delay tables added here take indexes 53 through 58.
        Me.tableLogisticsScheduleArrivalDelayReasons = New LogisticsScheduleArrivalDelayReasonsDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleArrivalDelayReasons)
        Me.tableLogisticsScheduleDepartureDelayReasons = New LogisticsScheduleDepartureDelayReasonsDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleDepartureDelayReasons)
        Me.tableLogisticsScheduleDelaysStatistics = New LogisticsScheduleDelaysStatisticsDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleDelaysStatistics)
        Me.tableLogisticsScheduleArrivalDelays = New LogisticsScheduleArrivalDelaysDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleArrivalDelays)
        Me.tableLogisticsScheduleDepartureDelays = New LogisticsScheduleDepartureDelaysDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleDepartureDelays)
        Me.tableLogisticsScheduleReferenceDelaysStatistics = New LogisticsScheduleReferenceDelaysStatisticsDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleReferenceDelaysStatistics)
        Me.tableSchedule2 = New Schedule2DataTable()
        MyBase.Tables.Add(Me.tableSchedule2)
        Me.tableRoutes2 = New Routes2DataTable()
        MyBase.Tables.Add(Me.tableRoutes2)
        Me.tableScheduleStatYear = New ScheduleStatYearDataTable()
        MyBase.Tables.Add(Me.tableScheduleStatYear)
        Me.tableScheduleStatMonth = New ScheduleStatMonthDataTable()
        MyBase.Tables.Add(Me.tableScheduleStatMonth)
        Me.tableLogisticsScheduleReferencesStatistics = New LogisticsScheduleReferencesStatisticsDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleReferencesStatistics)
        Me.tableScheduleStatRoute = New ScheduleStatRouteDataTable()
        MyBase.Tables.Add(Me.tableScheduleStatRoute)
        Me.tableSchedulesReferenceReport = New SchedulesReferenceReportDataTable()
        MyBase.Tables.Add(Me.tableSchedulesReferenceReport)
        ' EventNote_ is Tables(66). The trailing underscore is kept in its type, field and
        ' delegate names.
        Me.tableEventNote_ = New EventNote_DataTable()
        MyBase.Tables.Add(Me.tableEventNote_)
        Me.tableUserLog = New UserLogDataTable()
        MyBase.Tables.Add(Me.tableUserLog)
        Me.tableRepositoryCameras = New RepositoryCamerasDataTable()
        MyBase.Tables.Add(Me.tableRepositoryCameras)
        Me.tableRepositories = New RepositoriesDataTable()
        MyBase.Tables.Add(Me.tableRepositories)
        Me.tableCommandsList = New CommandsListDataTable()
        MyBase.Tables.Add(Me.tableCommandsList)
        Me.tableEvents = New EventsDataTable()
        MyBase.Tables.Add(Me.tableEvents)
        Me.tableUnitCameras = New UnitCamerasDataTable()
        MyBase.Tables.Add(Me.tableUnitCameras)
        Me.tableMessagesTx = New MessagesTxDataTable()
        MyBase.Tables.Add(Me.tableMessagesTx)
        Me.tableLogisticsEmbeddedRoutes = New LogisticsEmbeddedRoutesDataTable()
        MyBase.Tables.Add(Me.tableLogisticsEmbeddedRoutes)
        Me.tableRanking = New RankingDataTable()
        MyBase.Tables.Add(Me.tableRanking)
        Me.tableKmReport = New KmReportDataTable()
        MyBase.Tables.Add(Me.tableKmReport)
        Me.tableTelemetryWeight = New TelemetryWeightDataTable()
        MyBase.Tables.Add(Me.tableTelemetryWeight)
        ' Telemetry is index 78, inside the telemetry run of indexes 77 through 81.
        Me.tableTelemetry = New TelemetryDataTable()
        MyBase.Tables.Add(Me.tableTelemetry)
        Me.tableGraph = New GraphDataTable()
        MyBase.Tables.Add(Me.tableGraph)
        Me.tableTelemetryComparison = New TelemetryComparisonDataTable()
        MyBase.Tables.Add(Me.tableTelemetryComparison)
        Me.tableTelemetryLimits = New TelemetryLimitsDataTable()
        MyBase.Tables.Add(Me.tableTelemetryLimits)
        Me.tableRepositoryParamsState = New RepositoryParamsStateDataTable()
        MyBase.Tables.Add(Me.tableRepositoryParamsState)
        Me.tableRepositoryDevices = New RepositoryDevicesDataTable()
        MyBase.Tables.Add(Me.tableRepositoryDevices)
        Me.tableUnitConfig = New UnitConfigDataTable()
        MyBase.Tables.Add(Me.tableUnitConfig)
        Me.tableHardware = New HardwareDataTable()
        MyBase.Tables.Add(Me.tableHardware)
        Me.tableDomain = New DomainDataTable()
        MyBase.Tables.Add(Me.tableDomain)
        Me.tableUnitsList2 = New UnitsList2DataTable()
        MyBase.Tables.Add(Me.tableUnitsList2)
        Me.tableUnitsReport = New UnitsReportDataTable()
        MyBase.Tables.Add(Me.tableUnitsReport)
        Me.tableService = New ServiceDataTable()
        MyBase.Tables.Add(Me.tableService)
        Me.tableCommandsProfile = New CommandsProfileDataTable()
        MyBase.Tables.Add(Me.tableCommandsProfile)
        Me.tableParametersProfile = New ParametersProfileDataTable()
        MyBase.Tables.Add(Me.tableParametersProfile)
        Me.tableAlerts = New AlertsDataTable()
        MyBase.Tables.Add(Me.tableAlerts)
        Me.tableLogisticsScheduleDelays = New LogisticsScheduleDelaysDataTable()
        MyBase.Tables.Add(Me.tableLogisticsScheduleDelays)
        Me.tableFuelSupply = New FuelSupplyDataTable()
        MyBase.Tables.Add(Me.tableFuelSupply)
        Me.tableFuelConsumption = New FuelConsumptionDataTable()
        MyBase.Tables.Add(Me.tableFuelConsumption)
        Me.tableRepositoriesReport = New RepositoriesReportDataTable()
        MyBase.Tables.Add(Me.tableRepositoriesReport)
        Me.tableUnitEvents = New UnitEventsDataTable()
        MyBase.Tables.Add(Me.tableUnitEvents)
        Me.tableUnitParameters = New UnitParametersDataTable()
        MyBase.Tables.Add(Me.tableUnitParameters)
        Me.tableParamsReport = New ParamsReportDataTable()
        MyBase.Tables.Add(Me.tableParamsReport)
        ' Units is index 100, the one hundred and first table added.
        Me.tableUnits = New UnitsDataTable()
        MyBase.Tables.Add(Me.tableUnits)
        Me.tableRepositoryGroup = New RepositoryGroupDataTable()
        MyBase.Tables.Add(Me.tableRepositoryGroup)
        Me.tableTrackingAttributions = New TrackingAttributionsDataTable()
        MyBase.Tables.Add(Me.tableTrackingAttributions)
        Me.tableVehicle = New VehicleDataTable()
        MyBase.Tables.Add(Me.tableVehicle)
        Me.tableTrackingGrid = New TrackingGridDataTable()
        MyBase.Tables.Add(Me.tableTrackingGrid)
        Me.tableAccount = New AccountDataTable()
        MyBase.Tables.Add(Me.tableAccount)
        ' The three system rule tables take indexes 106 through 108.
        Me.tableSystemRule = New SystemRuleDataTable()
        MyBase.Tables.Add(Me.tableSystemRule)
        Me.tableSystemRuleCondition = New SystemRuleConditionDataTable()
        MyBase.Tables.Add(Me.tableSystemRuleCondition)
        Me.tableSystemRuleAction = New SystemRuleActionDataTable()
        MyBase.Tables.Add(Me.tableSystemRuleAction)
        Me.tableSystemFences = New SystemFencesDataTable()
        MyBase.Tables.Add(Me.tableSystemFences)
        Me.tableSystemFence = New SystemFenceDataTable()
        MyBase.Tables.Add(Me.tableSystemFence)
        ' SystemFencesAttributions is the last Add, making the table count 112 and its index 111.
        Me.tableSystemFencesAttributions = New SystemFencesAttributionsDataTable()
        MyBase.Tables.Add(Me.tableSystemFencesAttributions)
    End Sub
    
    ''' <summary>
    ''' Designers look up ShouldSerialize methods by matching the property name, including private
    ''' ones like this. Returning false keeps the Settings table (Tables(0)) out of generated
    ''' designer code.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSettings() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Keeps UnitsList (Tables(1)) out of designer serialization. InitClass recreates the table on
    ''' setup, so nothing needs to be persisted for it.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitsList() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Same rule for RepositoryCommands, index 2: the answer is a constant false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoryCommands() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Commands at index 3. It is separate from the CommandsList check, which matches a
    ''' different property name.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCommands() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Routes at index 4. A check named ShouldSerializeRoutes2 exists separately for index
    ''' 60.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoutes() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers ReferenceType at index 5. The Reference table at index 13 has its own check.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReferenceType() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Mapping at index 6.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMapping() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers ReverseGeocoding at index 7. The check matches by exact name, so it is independent of
    ''' the Geocoding check that follows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReverseGeocoding() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Geocoding at index 8.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGeocoding() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers City at index 9. Like every method of this kind, it returns false whether or not the
    ''' table holds rows.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCity() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Risk at index 10.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRisk() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Country at index 11.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCountry() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers State at index 12.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeState() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Reference at index 13.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeReference() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' Covers Routing at index 14, the last table added before MultiRouting.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouting() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This is the counterpart of the MultiRouting property above. Its false result overrides that
    ''' property's Content visibility as far as designer output is concerned.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMultiRouting() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePositioning() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoutingItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializePrintRoute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRights() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSpeedLimits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSpeedProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoriesTypes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTimeZones() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccountsStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitRules() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsCourseAnalysisReportHeader() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsTraveledDistanceReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsCourseAnalysisReportBody() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsStoppedTimeReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriver() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehiclePlateType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleModel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleType() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleColor() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleFuel() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicleBrand() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDriversStatus() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepository() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTrip() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMacroTxt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessages() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitDevices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoteiro() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRouteItem() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSchedule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeShortTrackingGrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleArrivalDelayReasons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleDepartureDelayReasons() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleDelaysStatistics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleArrivalDelays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleDepartureDelays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleReferenceDelaysStatistics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSchedule2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRoutes2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScheduleStatYear() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScheduleStatMonth() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleReferencesStatistics() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeScheduleStatRoute() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSchedulesReferenceReport() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' The method name keeps the trailing underscore so that it still matches the EventNote_
    ''' property exactly. Without an exact match, a designer would not apply the check.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEventNote_() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUserLog() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoryCameras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositories() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCommandsList() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeEvents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitCameras() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeMessagesTx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsEmbeddedRoutes() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRanking() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeKmReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTelemetryWeight() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTelemetry() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeGraph() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTelemetryComparison() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTelemetryLimits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoryParamsState() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoryDevices() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitConfig() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeHardware() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeDomain() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitsList2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitsReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeService() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeCommandsProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeParametersProfile() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAlerts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeLogisticsScheduleDelays() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFuelSupply() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeFuelConsumption() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoriesReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitEvents() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnitParameters() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeParamsReport() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeUnits() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeRepositoryGroup() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTrackingAttributions() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeVehicle() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTrackingGrid() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeAccount() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemRule() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemRuleCondition() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemRuleAction() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemFences() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemFence() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This is the last of the 112 ShouldSerialize methods, one per table added in InitClass, each
    ''' returning false.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeSystemFencesAttributions() As Boolean
        Return false
    End Function
    
    ''' <summary>
    ''' This handler refreshes typed state only when a collection entry is removed. Add and Refresh
    ''' actions pass through unchanged.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            ' After a removal, InitVars runs on this instance so its typed state is rebuilt from
            ' what remains in the collection.
            Me.InitVars
        End If
    End Sub
    
    ''' <summary>
    ''' Returns a complex type whose content is a single xs:any wildcard in the dataset namespace.
    ''' It also makes sure the full schema is in xs exactly once: if an existing schema for the same
    ''' namespace serializes to the same bytes, xs is left unchanged; otherwise the schema is added.
    ''' </summary>
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        ' This throwaway instance supplies only its namespace and serializable schema; it is not
        ' kept after the method returns.
        Dim ds As DSHelios = New DSHelios()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        ' The wildcard's namespace is the one InitClass assigns, so the returned type accepts
        ' elements from this dataset's namespace.
        Dim any As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any.Namespace = ds.Namespace
        sequence.Items.Add(any)
        type.Particle = sequence
        ' This is the schema for all 112 tables as one XmlSchema. Its TargetNamespace drives the
        ' lookup that follows.
        Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
        ' The byte comparison runs only when xs already holds a schema for this namespace.
        ' Otherwise control skips straight to the Add below.
        If xs.Contains(dsSchema.TargetNamespace) Then
            Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
            Try 
                Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                ' This dataset's schema is written once to s1 and reused against every candidate.
                dsSchema.Write(s1)
                ' Several schemas can share one target namespace, so every one of them is checked
                ' in turn.
                Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                Do While schemas.MoveNext
                    schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                    ' Clearing s2 before each write drops the previous candidate's bytes. Without
                    ' it, a shorter candidate would be followed by leftovers from the one before
                    ' it.
                    s2.SetLength(0)
                    schema.Write(s2)
                    ' Comparing lengths first avoids reading bytes when sizes differ. For example,
                    ' a 4,000-byte s1 against a 3,990-byte candidate moves on at once.
                    If (s1.Length = s2.Length) Then
                        ' Both positions go back to zero because writing the schemas left each
                        ' stream positioned at its end.
                        s1.Position = 0
                        s2.Position = 0
                        
                        ' The loop advances both streams one byte per pass while the bytes read
                        ' match, and it stops once s1's position reaches its length.
                        Do While ((s1.Position <> s1.Length)  _
                                    AndAlso (s1.ReadByte = s2.ReadByte))
                            
                            
                        Loop
                        ' When s1 has been read to its end, the schema counts as already present.
                        ' The wildcard type is returned without adding a second copy.
                        If (s1.Position = s1.Length) Then
                            Return type
                        End If
                    End If
                    
                Loop
            Finally
                ' These closes run on every exit from the Try block, including the early Return
                ' when a match is found.
                If (Not (s1) Is Nothing) Then
                    s1.Close
                End If
                If (Not (s2) Is Nothing) Then
                    s2.Close
                End If
            End Try
        End If
        ' This is reached when no schema exists for the namespace or no candidate matched, so the
        ' dataset schema is registered before the wildcard type is returned.
        xs.Add(dsSchema)
        Return type
    End Function
    
    ''' <summary>
    ''' Handler signature for Settings row change events, with the sender and a
    ''' SettingsRowChangeEvent argument. One delegate is declared for each table InitClass adds, 112
    ''' in all, in the same order.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SettingsRowChangeEventHandler(ByVal sender As Object, ByVal e As SettingsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for UnitsList, the table at index 1. It takes UnitsListRowChangeEvent rather
    ''' than a shared base argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitsListRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitsListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryCommandsRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryCommandsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CommandsRowChangeEventHandler(ByVal sender As Object, ByVal e As CommandsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RoutesRowChangeEventHandler(ByVal sender As Object, ByVal e As RoutesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReferenceTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As ReferenceTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MappingRowChangeEventHandler(ByVal sender As Object, ByVal e As MappingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReverseGeocodingRowChangeEventHandler(ByVal sender As Object, ByVal e As ReverseGeocodingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GeocodingRowChangeEventHandler(ByVal sender As Object, ByVal e As GeocodingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CityRowChangeEventHandler(ByVal sender As Object, ByVal e As CityRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RiskRowChangeEventHandler(ByVal sender As Object, ByVal e As RiskRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CountryRowChangeEventHandler(ByVal sender As Object, ByVal e As CountryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub StateRowChangeEventHandler(ByVal sender As Object, ByVal e As StateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ReferenceRowChangeEventHandler(ByVal sender As Object, ByVal e As ReferenceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RoutingRowChangeEventHandler(ByVal sender As Object, ByVal e As RoutingRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for MultiRouting, index 15, the first table that has a typed property in this
    ''' class.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MultiRoutingRowChangeEventHandler(ByVal sender As Object, ByVal e As MultiRoutingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PositioningRowChangeEventHandler(ByVal sender As Object, ByVal e As PositioningRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RoutingItemRowChangeEventHandler(ByVal sender As Object, ByVal e As RoutingItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub PrintRouteRowChangeEventHandler(ByVal sender As Object, ByVal e As PrintRouteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserRowChangeEventHandler(ByVal sender As Object, ByVal e As UserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RightsRowChangeEventHandler(ByVal sender As Object, ByVal e As RightsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GroupRowChangeEventHandler(ByVal sender As Object, ByVal e As GroupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SpeedLimitsRowChangeEventHandler(ByVal sender As Object, ByVal e As SpeedLimitsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SpeedProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As SpeedProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RuleRowChangeEventHandler(ByVal sender As Object, ByVal e As RuleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoriesTypesRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoriesTypesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TimeZonesRowChangeEventHandler(ByVal sender As Object, ByVal e As TimeZonesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountsStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountsStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitRulesRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitRulesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsCourseAnalysisReportHeaderRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsCourseAnalysisReportHeaderRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsTraveledDistanceReportRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsTraveledDistanceReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsCourseAnalysisReportBodyRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsCourseAnalysisReportBodyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsStoppedTimeReportRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsStoppedTimeReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EventsListRowChangeEventHandler(ByVal sender As Object, ByVal e As EventsListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DriverRowChangeEventHandler(ByVal sender As Object, ByVal e As DriverRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehiclePlateTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As VehiclePlateTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleModelRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleModelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleTypeRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleTypeRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleColorRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleColorRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleFuelRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleFuelRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleBrandRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleBrandRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DriversStatusRowChangeEventHandler(ByVal sender As Object, ByVal e As DriversStatusRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TripRowChangeEventHandler(ByVal sender As Object, ByVal e As TripRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MacroTxtRowChangeEventHandler(ByVal sender As Object, ByVal e As MacroTxtRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MessagesRowChangeEventHandler(ByVal sender As Object, ByVal e As MessagesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitDevicesRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitDevicesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RoteiroRowChangeEventHandler(ByVal sender As Object, ByVal e As RoteiroRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RouteItemRowChangeEventHandler(ByVal sender As Object, ByVal e As RouteItemRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ScheduleRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ShortTrackingGridRowChangeEventHandler(ByVal sender As Object, ByVal e As ShortTrackingGridRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleArrivalDelayReasonsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleArrivalDelayReasonsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleDepartureDelayReasonsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleDepartureDelayReasonsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleDelaysStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleDelaysStatisticsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleArrivalDelaysRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleArrivalDelaysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleDepartureDelaysRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleDepartureDelaysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleReferenceDelaysStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleReferenceDelaysStatisticsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Schedule2RowChangeEventHandler(ByVal sender As Object, ByVal e As Schedule2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub Routes2RowChangeEventHandler(ByVal sender As Object, ByVal e As Routes2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ScheduleStatYearRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleStatYearRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ScheduleStatMonthRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleStatMonthRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleReferencesStatisticsRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleReferencesStatisticsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ScheduleStatRouteRowChangeEventHandler(ByVal sender As Object, ByVal e As ScheduleStatRouteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SchedulesReferenceReportRowChangeEventHandler(ByVal sender As Object, ByVal e As SchedulesReferenceReportRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for EventNote_. The trailing underscore carries through to both the delegate
    ''' and its event argument type.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EventNote_RowChangeEventHandler(ByVal sender As Object, ByVal e As EventNote_RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UserLogRowChangeEventHandler(ByVal sender As Object, ByVal e As UserLogRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryCamerasRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryCamerasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoriesRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoriesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CommandsListRowChangeEventHandler(ByVal sender As Object, ByVal e As CommandsListRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub EventsRowChangeEventHandler(ByVal sender As Object, ByVal e As EventsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitCamerasRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitCamerasRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub MessagesTxRowChangeEventHandler(ByVal sender As Object, ByVal e As MessagesTxRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsEmbeddedRoutesRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsEmbeddedRoutesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RankingRowChangeEventHandler(ByVal sender As Object, ByVal e As RankingRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub KmReportRowChangeEventHandler(ByVal sender As Object, ByVal e As KmReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TelemetryWeightRowChangeEventHandler(ByVal sender As Object, ByVal e As TelemetryWeightRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TelemetryRowChangeEventHandler(ByVal sender As Object, ByVal e As TelemetryRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub GraphRowChangeEventHandler(ByVal sender As Object, ByVal e As GraphRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TelemetryComparisonRowChangeEventHandler(ByVal sender As Object, ByVal e As TelemetryComparisonRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TelemetryLimitsRowChangeEventHandler(ByVal sender As Object, ByVal e As TelemetryLimitsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryParamsStateRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryParamsStateRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryDevicesRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryDevicesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitConfigRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitConfigRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub HardwareRowChangeEventHandler(ByVal sender As Object, ByVal e As HardwareRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub DomainRowChangeEventHandler(ByVal sender As Object, ByVal e As DomainRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitsList2RowChangeEventHandler(ByVal sender As Object, ByVal e As UnitsList2RowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitsReportRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitsReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ServiceRowChangeEventHandler(ByVal sender As Object, ByVal e As ServiceRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub CommandsProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As CommandsProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ParametersProfileRowChangeEventHandler(ByVal sender As Object, ByVal e As ParametersProfileRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AlertsRowChangeEventHandler(ByVal sender As Object, ByVal e As AlertsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub LogisticsScheduleDelaysRowChangeEventHandler(ByVal sender As Object, ByVal e As LogisticsScheduleDelaysRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FuelSupplyRowChangeEventHandler(ByVal sender As Object, ByVal e As FuelSupplyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub FuelConsumptionRowChangeEventHandler(ByVal sender As Object, ByVal e As FuelConsumptionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoriesReportRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoriesReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitEventsRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitEventsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitParametersRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitParametersRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub ParamsReportRowChangeEventHandler(ByVal sender As Object, ByVal e As ParamsReportRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub UnitsRowChangeEventHandler(ByVal sender As Object, ByVal e As UnitsRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub RepositoryGroupRowChangeEventHandler(ByVal sender As Object, ByVal e As RepositoryGroupRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TrackingAttributionsRowChangeEventHandler(ByVal sender As Object, ByVal e As TrackingAttributionsRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for Vehicle, index 103. It is distinct from the handlers for the vehicle lookup
    ''' tables declared earlier.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub VehicleRowChangeEventHandler(ByVal sender As Object, ByVal e As VehicleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TrackingGridRowChangeEventHandler(ByVal sender As Object, ByVal e As TrackingGridRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub AccountRowChangeEventHandler(ByVal sender As Object, ByVal e As AccountRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemRuleRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemRuleRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemRuleConditionRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemRuleConditionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemRuleActionRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemRuleActionRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemFencesRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemFencesRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemFenceRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemFenceRowChangeEvent)
    
    ''' <summary>
    ''' Handler type for SystemFencesAttributions, the table at index 111, and the last of the 112
    ''' delegate declarations.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub SystemFencesAttributionsRowChangeEventHandler(ByVal sender As Object, ByVal e As SystemFencesAttributionsRowChangeEvent)
    
End Class
