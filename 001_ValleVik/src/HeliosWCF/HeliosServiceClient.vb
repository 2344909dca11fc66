' Keeps, for every operation of IHeliosService, the state an event-based asynchronous client
' needs: three delegate fields and one public completion event per operation, 284 operations in
' all. The three fields have the delegate types that ClientBase.InvokeAsync takes. One starts the
' operation from an Object array of inputs, one finishes it and yields an Object array of outputs,
' and one reports completion through the synchronization context captured when the call began.
' Subscribers learn the outcome from the event of the same operation, whose args type is named
' after it. Trios and events are declared in the same order, so the nth trio belongs to the nth
' event, and that order plus the shared operation name are the only links between them.
Namespace HeliosWCF
    
    <System.Diagnostics.DebuggerStepThroughAttribute(),  _
     System.CodeDom.Compiler.GeneratedCodeAttribute("System.ServiceModel", "4.0.0.0")>  _
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' First of 284 trios, 852 fields in all, declared in the same order as the 284 events that
        ''' follow them; this trio, for hwsGetReferencesByRoute_, pairs with the first event,
        ''' hwsGetReferencesByRoute_Completed. A BeginOperationDelegate receives the inputs as an
        ''' Object array together with an AsyncCallback and a state object, and returns the
        ''' IAsyncResult of the started call. Every field here starts as Nothing and stays so until
        ''' assigned.
        ''' </summary>
        Private onBeginhwsGetReferencesByRoute_Delegate As BeginOperationDelegate
        
        ''' <summary>
        ''' An EndOperationDelegate takes the IAsyncResult its start delegate returned and gives
        ''' back the outputs as an Object array. The array carries no names or types, so whatever
        ''' unpacks it must use the same positions the operation fills. When ClientBase.InvokeAsync
        ''' runs it, an exception it throws is delivered in the Error property of the completion
        ''' args instead of escaping to the code that started the call.
        ''' </summary>
        Private onEndhwsGetReferencesByRoute_Delegate As EndOperationDelegate
        
        ''' <summary>
        ''' When ClientBase.InvokeAsync runs a SendOrPostCallback, it posts it through the
        ''' synchronization context captured at the start of the call and passes an
        ''' InvokeAsyncCompletedEventArgs holding Results, Error, Cancelled and UserState. A call
        ''' started on a UI thread therefore completes on that thread, while a call started where no
        ''' context is installed completes on a thread-pool thread.
        ''' </summary>
        Private onhwsGetReferencesByRoute_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetReferencesByType here and hwsGetReferencesByType_ just below are two distinct
        ''' operations with separate trios and separate event-args types. The trailing underscore is
        ''' part of the name, so each of the two needs its own fields, its own event and its own
        ''' handlers.
        ''' </summary>
        Private onBeginhwsGetReferencesByTypeDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByTypeDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesByTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Names follow one scheme, traced here for the operation hwsGetReferencesByType_: on,
        ''' Begin, the operation and Delegate give this field; on, End, the operation and Delegate
        ''' give the next; on, the operation and CompletedDelegate give
        ''' onhwsGetReferencesByType_CompletedDelegate. The event appends Completed, giving
        ''' hwsGetReferencesByType_Completed, and its args type appends EventArgs, giving
        ''' hwsGetReferencesByType_CompletedEventArgs. Renaming an operation means changing all five
        ''' names together.
        ''' </summary>
        Private onBeginhwsGetReferencesByType_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByType_Delegate As EndOperationDelegate
        
        ''' <summary>
        ''' The fields are per client instance and per operation, not per call. Two overlapping
        ''' calls of the same operation on one client share this one callback field, so anything
        ''' that must differ between the calls has to travel in the userState handed to InvokeAsync,
        ''' which comes back as UserState in the completion args.
        ''' </summary>
        Private onhwsGetReferencesByType_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The coordinates variant has a trio of its own instead of sharing the
        ''' hwsGetReferencesByType one, because every trio and event here is keyed to a single
        ''' operation name. The plain and underscore forms of hwsGetReferencesByTypeAndCoordinates
        ''' again make two separate trios.
        ''' </summary>
        Private onBeginhwsGetReferencesByTypeAndCoordinatesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByTypeAndCoordinatesDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesByTypeAndCoordinatesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of the trio above and the fifth trio overall; it pairs with the fifth
        ''' event, hwsGetReferencesByTypeAndCoordinates_Completed, while the plain form pairs with
        ''' the fourth.
        ''' </summary>
        Private onBeginhwsGetReferencesByTypeAndCoordinates_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByTypeAndCoordinates_Delegate As EndOperationDelegate
        
        Private onhwsGetReferencesByTypeAndCoordinates_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Sixth trio, matched with the sixth event, hwsGetReferencesTypesCompleted. Counting a
        ''' trio's position from the top and an event's position from the first event is the
        ''' quickest check that an inserted operation landed at the same index in both lists.
        ''' </summary>
        Private onBeginhwsGetReferencesTypesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesTypesDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsNewReference and hwsNewReference_ form the next plain and underscore pair. As with
        ''' every pair here they share no fields, and handlers added to one of their two events are
        ''' not invoked when the other event is raised.
        ''' </summary>
        Private onBeginhwsNewReferenceDelegate As BeginOperationDelegate
        
        Private onEndhwsNewReferenceDelegate As EndOperationDelegate
        
        Private onhwsNewReferenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The underscore twin keeps its own start delegate even though its name differs by one
        ''' character; a start delegate and a finish delegate are only meaningful together when both
        ''' belong to the same operation name.
        ''' </summary>
        Private onBeginhwsNewReference_Delegate As BeginOperationDelegate
        
        Private onEndhwsNewReference_Delegate As EndOperationDelegate
        
        Private onhwsNewReference_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' All 852 fields are typed by just three delegate types, so the compiler accepts any
        ''' BeginOperationDelegate in any start field. Putting the hwsNewReference start delegate
        ''' into this hwsNewReferenceType field would compile; only the names keep the operations
        ''' apart.
        ''' </summary>
        Private onBeginhwsNewReferenceTypeDelegate As BeginOperationDelegate
        
        Private onEndhwsNewReferenceTypeDelegate As EndOperationDelegate
        
        Private onhwsNewReferenceTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetReference and its underscore twin follow. Set trios have the same three-field
        ''' shape as Get trios, since the three delegate types are identical whatever an operation
        ''' sends or returns.
        ''' </summary>
        Private onBeginhwsSetReferenceDelegate As BeginOperationDelegate
        
        Private onEndhwsSetReferenceDelegate As EndOperationDelegate
        
        Private onhwsSetReferenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin at index 10 counting from zero; its event, hwsSetReference_Completed, is
        ''' also at index 10 among the events.
        ''' </summary>
        Private onBeginhwsSetReference_Delegate As BeginOperationDelegate
        
        Private onEndhwsSetReference_Delegate As EndOperationDelegate
        
        Private onhwsSetReference_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetReferenceType closes the first run of reference operations. The remaining
        ''' reference trios, including the plain hwsGetReferencesByRoute whose underscore twin
        ''' opened the list, sit much further down; that is the one underscore pair not declared
        ''' side by side.
        ''' </summary>
        Private onBeginhwsSetReferenceTypeDelegate As BeginOperationDelegate
        
        ''' <summary>
        ''' Every finish field pairs with the start field two lines up; the IAsyncResult returned by
        ''' one start delegate is the only value the matching finish delegate accepts.
        ''' </summary>
        Private onEndhwsSetReferenceTypeDelegate As EndOperationDelegate
        
        Private onhwsSetReferenceTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' From here the trios are grouped by the subject in the operation name (routes, telemetry,
        ''' vehicles and so on) and within a group are mostly ordered Del, Get, New, Set. That
        ''' grouping is a convention only; what ties a trio to its event is position and name.
        ''' </summary>
        Private onBeginhwsDelRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsDelRouteDelegate As EndOperationDelegate
        
        Private onhwsDelRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetAllRoutes and hwsGetRoutes further down are distinct operations, each with a trio
        ''' and an event of its own.
        ''' </summary>
        Private onBeginhwsGetAllRoutesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllRoutesDelegate As EndOperationDelegate
        
        Private onhwsGetAllRoutesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Worked pairing: hwsGetRoute is the trio at index 14 counting from zero, and the event at
        ''' index 14 is hwsGetRouteCompleted, so the two lists line up here.
        ''' </summary>
        Private onBeginhwsGetRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRouteDelegate As EndOperationDelegate
        
        Private onhwsGetRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetRoutes differs from hwsGetRoute only by the final s, yet it has a separate trio,
        ''' event and args type; a handler written for one event is typed by that event's args, not
        ''' the other's.
        ''' </summary>
        Private onBeginhwsGetRoutesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRoutesDelegate As EndOperationDelegate
        
        Private onhwsGetRoutesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Each By-suffixed name, such as hwsGetRoutesByName, has a trio of its own beside the
        ''' unsuffixed one.
        ''' </summary>
        Private onBeginhwsGetRoutesByNameDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRoutesByNameDelegate As EndOperationDelegate
        
        Private onhwsGetRoutesByNameCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetRouteItems and hwsGetRouteWithItems are separate entries despite their similar
        ''' names; the trio is picked by the exact operation name.
        ''' </summary>
        Private onBeginhwsGetRouteItemsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRouteItemsDelegate As EndOperationDelegate
        
        Private onhwsGetRouteItemsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRouteWithItemsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRouteWithItemsDelegate As EndOperationDelegate
        
        Private onhwsGetRouteWithItemsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsNewRoute and hwsNewRouteItem are likewise separate, each with a trio and an event.
        ''' </summary>
        Private onBeginhwsNewRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsNewRouteDelegate As EndOperationDelegate
        
        Private onhwsNewRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewRouteItemDelegate As BeginOperationDelegate
        
        Private onEndhwsNewRouteItemDelegate As EndOperationDelegate
        
        Private onhwsNewRouteItemCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetRoute ends the route group at index 21; its event, hwsSetRouteCompleted, is at
        ''' index 21 among the events.
        ''' </summary>
        Private onBeginhwsSetRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsSetRouteDelegate As EndOperationDelegate
        
        Private onhwsSetRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Telemetry group: four Get operations and two Set operations, the Set names mirroring
        ''' hwsGetTelemetryLimits and hwsGetTelemetryWeight. Mirrored names still mean independent
        ''' trios and events, so handlers on a Get event are not invoked by the matching Set event.
        ''' </summary>
        Private onBeginhwsGetTelemetryByDriverDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTelemetryByDriverDelegate As EndOperationDelegate
        
        Private onhwsGetTelemetryByDriverCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTelemetryComparisonDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTelemetryComparisonDelegate As EndOperationDelegate
        
        Private onhwsGetTelemetryComparisonCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTelemetryLimitsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTelemetryLimitsDelegate As EndOperationDelegate
        
        Private onhwsGetTelemetryLimitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTelemetryWeightDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTelemetryWeightDelegate As EndOperationDelegate
        
        Private onhwsGetTelemetryWeightCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetTelemetryLimits has its own completion callback; a caller that writes limits and
        ''' then reads them must wait for this operation's completion before starting the read,
        ''' since nothing here orders one operation after another.
        ''' </summary>
        Private onBeginhwsSetTelemetryLimitsDelegate As BeginOperationDelegate
        
        Private onEndhwsSetTelemetryLimitsDelegate As EndOperationDelegate
        
        Private onhwsSetTelemetryLimitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetTelemetryWeightDelegate As BeginOperationDelegate
        
        Private onEndhwsSetTelemetryWeightDelegate As EndOperationDelegate
        
        Private onhwsSetTelemetryWeightCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The vehicle group begins with hwsDelVehicleModel, while hwsDelVehicle and
        ''' hwsDelVehicleBrand are the last two trios of the whole list. The vehicle operations are
        ''' thus split across two runs, so a trio has to be found by name rather than by where its
        ''' group seems to be.
        ''' </summary>
        Private onBeginhwsDelVehicleModelDelegate As BeginOperationDelegate
        
        Private onEndhwsDelVehicleModelDelegate As EndOperationDelegate
        
        Private onhwsDelVehicleModelCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetVehicle and hwsGetVehicles are different operations; singular and plural names
        ''' always get separate trios in this list.
        ''' </summary>
        Private onBeginhwsGetVehicleDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehicleDelegate As EndOperationDelegate
        
        Private onhwsGetVehicleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Vehicle lookups by ID, by account ID and by plate each have a trio, with ID kept in
        ''' capitals exactly as in the operation names.
        ''' </summary>
        Private onBeginhwsGetVehiclesByIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesByIDDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesByIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesByAccountIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesByAccountIDDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesByAccountIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesByPlateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesByPlateDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesByPlateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Seven list-style Get names follow, Brands, Colors, Fuels, Models, PlatesTypes, Status
        ''' and Types, each with its own trio and its own event.
        ''' </summary>
        Private onBeginhwsGetVehiclesBrandsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesBrandsDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesBrandsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesColorsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesColorsDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesColorsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesFuelsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesFuelsDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesFuelsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesModelsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesModelsDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesModelsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesPlatesTypesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesPlatesTypesDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesPlatesTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesStatusDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetVehiclesTypesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetVehiclesTypesDelegate As EndOperationDelegate
        
        Private onhwsGetVehiclesTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsNewVehicle and hwsNewVehicle_ are the next plain and underscore pair, declared side
        ''' by side like most such pairs.
        ''' </summary>
        Private onBeginhwsNewVehicleDelegate As BeginOperationDelegate
        
        Private onEndhwsNewVehicleDelegate As EndOperationDelegate
        
        Private onhwsNewVehicleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin at index 42; its event, hwsNewVehicle_Completed, is at index 42.
        ''' </summary>
        Private onBeginhwsNewVehicle_Delegate As BeginOperationDelegate
        
        Private onEndhwsNewVehicle_Delegate As EndOperationDelegate
        
        Private onhwsNewVehicle_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewVehicleBrandDelegate As BeginOperationDelegate
        
        Private onEndhwsNewVehicleBrandDelegate As EndOperationDelegate
        
        Private onhwsNewVehicleBrandCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewVehicleModelDelegate As BeginOperationDelegate
        
        Private onEndhwsNewVehicleModelDelegate As EndOperationDelegate
        
        Private onhwsNewVehicleModelCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetVehicle and hwsSetVehicle_ again. Of the 19 underscore names in the list, every
        ''' one has a plain twin, and all but hwsGetReferencesByRoute_ sit directly beside it.
        ''' </summary>
        Private onBeginhwsSetVehicleDelegate As BeginOperationDelegate
        
        Private onEndhwsSetVehicleDelegate As EndOperationDelegate
        
        Private onhwsSetVehicleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetVehicle_Delegate As BeginOperationDelegate
        
        Private onEndhwsSetVehicle_Delegate As EndOperationDelegate
        
        Private onhwsSetVehicle_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetVehicleBrandDelegate As BeginOperationDelegate
        
        Private onEndhwsSetVehicleBrandDelegate As EndOperationDelegate
        
        Private onhwsSetVehicleBrandCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetVehicleModelDelegate As BeginOperationDelegate
        
        Private onEndhwsSetVehicleModelDelegate As EndOperationDelegate
        
        Private onhwsSetVehicleModelCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Repository group trios: Del, Get, plural Get, New and Set. Only delegates are stored, so
        ''' no group or repository value is held here; the data of each call exists only in its
        ''' Object arrays and completion args.
        ''' </summary>
        Private onBeginhwsDelRepositoryGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsDelRepositoryGroupDelegate As EndOperationDelegate
        
        Private onhwsDelRepositoryGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryGroupDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryGroupsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryGroupsDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryGroupsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewRepositoryGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsNewRepositoryGroupDelegate As EndOperationDelegate
        
        Private onhwsNewRepositoryGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetRepositoryGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsSetRepositoryGroupDelegate As EndOperationDelegate
        
        Private onhwsSetRepositoryGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Driver trios, seven operations, with hwsGetDriversByName and hwsGetDriversStatus next to
        ''' the plain hwsGetDrivers.
        ''' </summary>
        Private onBeginhwsDelDriverDelegate As BeginOperationDelegate
        
        Private onEndhwsDelDriverDelegate As EndOperationDelegate
        
        Private onhwsDelDriverCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetDriverDelegate As BeginOperationDelegate
        
        Private onEndhwsGetDriverDelegate As EndOperationDelegate
        
        Private onhwsGetDriverCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetDriversDelegate As BeginOperationDelegate
        
        Private onEndhwsGetDriversDelegate As EndOperationDelegate
        
        Private onhwsGetDriversCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetDriversByNameDelegate As BeginOperationDelegate
        
        Private onEndhwsGetDriversByNameDelegate As EndOperationDelegate
        
        Private onhwsGetDriversByNameCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetDriversStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetDriversStatusDelegate As EndOperationDelegate
        
        Private onhwsGetDriversStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewDriverDelegate As BeginOperationDelegate
        
        Private onEndhwsNewDriverDelegate As EndOperationDelegate
        
        Private onhwsNewDriverCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetDriverDelegate As BeginOperationDelegate
        
        Private onEndhwsSetDriverDelegate As EndOperationDelegate
        
        Private onhwsSetDriverCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Names containing Tx come next. hwsGetMacroTx and hwsGetMacrosTx differ by one letter and
        ''' have separate trios, and hwsGetRepositoriesWithMdt sits in the same run.
        ''' </summary>
        Private onBeginhwsDelMacroTxDelegate As BeginOperationDelegate
        
        Private onEndhwsDelMacroTxDelegate As EndOperationDelegate
        
        Private onhwsDelMacroTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetMacroTxDelegate As BeginOperationDelegate
        
        Private onEndhwsGetMacroTxDelegate As EndOperationDelegate
        
        Private onhwsGetMacroTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The plural hwsGetMacrosTx is at index 63 and pairs with the event
        ''' hwsGetMacrosTxCompleted at index 63, not with hwsGetMacroTxCompleted one place earlier.
        ''' </summary>
        Private onBeginhwsGetMacrosTxDelegate As BeginOperationDelegate
        
        Private onEndhwsGetMacrosTxDelegate As EndOperationDelegate
        
        Private onhwsGetMacrosTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetMessagesTxDelegate As BeginOperationDelegate
        
        Private onEndhwsGetMessagesTxDelegate As EndOperationDelegate
        
        Private onhwsGetMessagesTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoriesWithMdtDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoriesWithMdtDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoriesWithMdtCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewMacroTxDelegate As BeginOperationDelegate
        
        Private onEndhwsNewMacroTxDelegate As EndOperationDelegate
        
        Private onhwsNewMacroTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetMacroTxDelegate As BeginOperationDelegate
        
        Private onEndhwsSetMacroTxDelegate As EndOperationDelegate
        
        Private onhwsSetMacroTxCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetKmReport, hwsGetPosition and the tracking grid trios follow.
        ''' hwsGetTrackingGridShort, hwsGetTrackingGrid and hwsGetTrackingGrid_ are three
        ''' operations, hence three trios and three events.
        ''' </summary>
        Private onBeginhwsGetKmReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetKmReportDelegate As EndOperationDelegate
        
        Private onhwsGetKmReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetPositionDelegate As BeginOperationDelegate
        
        Private onEndhwsGetPositionDelegate As EndOperationDelegate
        
        Private onhwsGetPositionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTrackingGridShortDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingGridShortDelegate As EndOperationDelegate
        
        Private onhwsGetTrackingGridShortCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTrackingGridDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingGridDelegate As EndOperationDelegate
        
        Private onhwsGetTrackingGridCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsGetTrackingGrid at index 72; its event,
        ''' hwsGetTrackingGrid_Completed, is at index 72.
        ''' </summary>
        Private onBeginhwsGetTrackingGrid_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingGrid_Delegate As EndOperationDelegate
        
        Private onhwsGetTrackingGrid_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetAddress and hwsSetRepositoryNote are Set operations with no Get of the same name
        ''' in this list; each still has a full trio.
        ''' </summary>
        Private onBeginhwsSetAddressDelegate As BeginOperationDelegate
        
        Private onEndhwsSetAddressDelegate As EndOperationDelegate
        
        Private onhwsSetAddressCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetRepositoryNoteDelegate As BeginOperationDelegate
        
        Private onEndhwsSetRepositoryNoteDelegate As EndOperationDelegate
        
        Private onhwsSetRepositoryNoteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Fuel supply trios: delete, consumption, three supply lookups (plain, by interval, by
        ''' repository), new and set.
        ''' </summary>
        Private onBeginhwsDelFuelSupplyDelegate As BeginOperationDelegate
        
        Private onEndhwsDelFuelSupplyDelegate As EndOperationDelegate
        
        Private onhwsDelFuelSupplyCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetFuelConsumption is a separate operation from the three supply lookups below it,
        ''' with its own trio at index 76.
        ''' </summary>
        Private onBeginhwsGetFuelConsumptionDelegate As BeginOperationDelegate
        
        Private onEndhwsGetFuelConsumptionDelegate As EndOperationDelegate
        
        Private onhwsGetFuelConsumptionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetFuelSupplyDelegate As BeginOperationDelegate
        
        Private onEndhwsGetFuelSupplyDelegate As EndOperationDelegate
        
        Private onhwsGetFuelSupplyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetFuelSupplyByIntervalDelegate As BeginOperationDelegate
        
        Private onEndhwsGetFuelSupplyByIntervalDelegate As EndOperationDelegate
        
        Private onhwsGetFuelSupplyByIntervalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetFuelSupplyByRepositoryDelegate As BeginOperationDelegate
        
        Private onEndhwsGetFuelSupplyByRepositoryDelegate As EndOperationDelegate
        
        Private onhwsGetFuelSupplyByRepositoryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewFuelSupplyDelegate As BeginOperationDelegate
        
        Private onEndhwsNewFuelSupplyDelegate As EndOperationDelegate
        
        Private onhwsNewFuelSupplyCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetFuelSupplyDelegate As BeginOperationDelegate
        
        Private onEndhwsSetFuelSupplyDelegate As EndOperationDelegate
        
        Private onhwsSetFuelSupplyCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetParametersReport, hwsGetUnitEvents and hwsGetUnitParameters. The later
        ''' hwsGetUnitEventsProfile and hwsGetUnitParametersProfile are further operations with
        ''' separate trios, despite sharing a stem.
        ''' </summary>
        Private onBeginhwsGetParametersReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetParametersReportDelegate As EndOperationDelegate
        
        Private onhwsGetParametersReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitEventsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitEventsDelegate As EndOperationDelegate
        
        Private onhwsGetUnitEventsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitParametersDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitParametersDelegate As EndOperationDelegate
        
        Private onhwsGetUnitParametersCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Tracking attribution trios: delete, three lookups (plain, by repository, by user) and
        ''' new; this group has no Set entry.
        ''' </summary>
        Private onBeginhwsDelTrackingAttributionDelegate As BeginOperationDelegate
        
        Private onEndhwsDelTrackingAttributionDelegate As EndOperationDelegate
        
        Private onhwsDelTrackingAttributionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTrackingAttributionsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingAttributionsDelegate As EndOperationDelegate
        
        Private onhwsGetTrackingAttributionsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTrackingAttributionsByRepositoryDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingAttributionsByRepositoryDelegate As EndOperationDelegate
        
        Private onhwsGetTrackingAttributionsByRepositoryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTrackingAttributionsByUserDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTrackingAttributionsByUserDelegate As EndOperationDelegate
        
        Private onhwsGetTrackingAttributionsByUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewTrackingAttributionDelegate As BeginOperationDelegate
        
        Private onEndhwsNewTrackingAttributionDelegate As EndOperationDelegate
        
        Private onhwsNewTrackingAttributionCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Alert and event trios, fourteen operations from hwsGetAlert to hwsSetAlertOngoing.
        ''' </summary>
        Private onBeginhwsGetAlertDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAlertDelegate As EndOperationDelegate
        
        Private onhwsGetAlertCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAlertsOngoingDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAlertsOngoingDelegate As EndOperationDelegate
        
        Private onhwsGetAlertsOngoingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAlertsPendingDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAlertsPendingDelegate As EndOperationDelegate
        
        Private onhwsGetAlertsPendingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAlertsReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAlertsReportDelegate As EndOperationDelegate
        
        Private onhwsGetAlertsReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetEventByMsgID and hwsGetEventsByMsgID differ only by the plural;
        ''' hwsGetCommandByMsgID and hwsGetCommandsByMsgID further down differ the same way. Each
        ''' name has its own trio.
        ''' </summary>
        Private onBeginhwsGetEventByMsgIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetEventByMsgIDDelegate As EndOperationDelegate
        
        Private onhwsGetEventByMsgIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEventsByCoordinatesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetEventsByCoordinatesDelegate As EndOperationDelegate
        
        Private onhwsGetEventsByCoordinatesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEventsByMsgIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetEventsByMsgIDDelegate As EndOperationDelegate
        
        Private onhwsGetEventsByMsgIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetEventsReport1, 2 and 3 are three numbered operations with three trios. The digit
        ''' is part of each name, so the events are hwsGetEventsReport1Completed,
        ''' hwsGetEventsReport2Completed and hwsGetEventsReport3Completed.
        ''' </summary>
        Private onBeginhwsGetEventsReport1Delegate As BeginOperationDelegate
        
        Private onEndhwsGetEventsReport1Delegate As EndOperationDelegate
        
        Private onhwsGetEventsReport1CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEventsReport2Delegate As BeginOperationDelegate
        
        Private onEndhwsGetEventsReport2Delegate As EndOperationDelegate
        
        Private onhwsGetEventsReport2CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEventsReport3Delegate As BeginOperationDelegate
        
        Private onEndhwsGetEventsReport3Delegate As EndOperationDelegate
        
        Private onhwsGetEventsReport3CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEventStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetEventStatusDelegate As EndOperationDelegate
        
        Private onhwsGetEventStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewAlertNoteDelegate As BeginOperationDelegate
        
        Private onEndhwsNewAlertNoteDelegate As EndOperationDelegate
        
        Private onhwsNewAlertNoteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetAlertFinalized and hwsSetAlertOngoing are separate operations. Two calls started
        ''' back to back may complete in either order, each through its own callback and event.
        ''' </summary>
        Private onBeginhwsSetAlertFinalizedDelegate As BeginOperationDelegate
        
        Private onEndhwsSetAlertFinalizedDelegate As EndOperationDelegate
        
        Private onhwsSetAlertFinalizedCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetAlertOngoingDelegate As BeginOperationDelegate
        
        Private onEndhwsSetAlertOngoingDelegate As EndOperationDelegate
        
        Private onhwsSetAlertOngoingCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Command trios, eight operations from hwsGetCommandByMsgID to hwsNewCommand.
        ''' </summary>
        Private onBeginhwsGetCommandByMsgIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandByMsgIDDelegate As EndOperationDelegate
        
        Private onhwsGetCommandByMsgIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetCommandsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandsDelegate As EndOperationDelegate
        
        Private onhwsGetCommandsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetCommandsByMsgIDDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandsByMsgIDDelegate As EndOperationDelegate
        
        Private onhwsGetCommandsByMsgIDCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetCommandsQueue is at index 107, and its event hwsGetCommandsQueueCompleted is at
        ''' index 107 among the events.
        ''' </summary>
        Private onBeginhwsGetCommandsQueueDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandsQueueDelegate As EndOperationDelegate
        
        Private onhwsGetCommandsQueueCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetCommandsReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandsReportDelegate As EndOperationDelegate
        
        Private onhwsGetCommandsReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetCommandStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCommandStatusDelegate As EndOperationDelegate
        
        Private onhwsGetCommandStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryCommandsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryCommandsDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryCommandsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewCommandDelegate As BeginOperationDelegate
        
        Private onEndhwsNewCommandDelegate As EndOperationDelegate
        
        Private onhwsNewCommandCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Trip trios: Del, Get, hwsGetTripsByName, New and Set.
        ''' </summary>
        Private onBeginhwsDelTripDelegate As BeginOperationDelegate
        
        Private onEndhwsDelTripDelegate As EndOperationDelegate
        
        Private onhwsDelTripCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTripDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTripDelegate As EndOperationDelegate
        
        Private onhwsGetTripCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTripsByNameDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTripsByNameDelegate As EndOperationDelegate
        
        Private onhwsGetTripsByNameCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewTripDelegate As BeginOperationDelegate
        
        Private onEndhwsNewTripDelegate As EndOperationDelegate
        
        Private onhwsNewTripCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetTripDelegate As BeginOperationDelegate
        
        Private onEndhwsSetTripDelegate As EndOperationDelegate
        
        Private onhwsSetTripCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Four report trios (course analysis, speed profile, stopped time, traveled distance),
        ''' followed by hwsGetSpeedLimits.
        ''' </summary>
        Private onBeginhwsGetCourseAnalysisReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCourseAnalysisReportDelegate As EndOperationDelegate
        
        Private onhwsGetCourseAnalysisReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSpeedProfileReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSpeedProfileReportDelegate As EndOperationDelegate
        
        Private onhwsGetSpeedProfileReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetStoppedTimeReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetStoppedTimeReportDelegate As EndOperationDelegate
        
        Private onhwsGetStoppedTimeReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetTraveledDistanceReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTraveledDistanceReportDelegate As EndOperationDelegate
        
        Private onhwsGetTraveledDistanceReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSpeedLimitsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSpeedLimitsDelegate As EndOperationDelegate
        
        Private onhwsGetSpeedLimitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Schedule trios form the longest run in the list, twenty-five operations from
        ''' hwsDelSchedule to hwsSetScheduleDepartureDelayReason.
        ''' </summary>
        Private onBeginhwsDelScheduleDelegate As BeginOperationDelegate
        
        Private onEndhwsDelScheduleDelegate As EndOperationDelegate
        
        Private onhwsDelScheduleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deletion by date and deletion by repository are two more operations with trios of their
        ''' own beside hwsDelSchedule.
        ''' </summary>
        Private onBeginhwsDelSchedulesByDateDelegate As BeginOperationDelegate
        
        Private onEndhwsDelSchedulesByDateDelegate As EndOperationDelegate
        
        Private onhwsDelSchedulesByDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelSchedulesByRepositoryDelegate As BeginOperationDelegate
        
        Private onEndhwsDelSchedulesByRepositoryDelegate As EndOperationDelegate
        
        Private onhwsDelSchedulesByRepositoryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetEmbeddedRoutesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetEmbeddedRoutesDelegate As EndOperationDelegate
        
        Private onhwsGetEmbeddedRoutesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesByDateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesByDateDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesByDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesByIntervalDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesByIntervalDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesByIntervalCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetScheduleItemDelegate As BeginOperationDelegate
        
        Private onEndhwsGetScheduleItemDelegate As EndOperationDelegate
        
        Private onhwsGetScheduleItemCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesListByDateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesListByDateDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesListByDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesReferenceReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesReferenceReportDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesReferenceReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetSchedulesReferencesStatistics and hwsGetSchedulesReferencesStatistics2 are two
        ''' operations; the trailing 2 belongs to the name and is carried into the event
        ''' hwsGetSchedulesReferencesStatistics2Completed.
        ''' </summary>
        Private onBeginhwsGetSchedulesReferencesStatisticsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesReferencesStatisticsDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesReferencesStatisticsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesReferencesStatistics2Delegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesReferencesStatistics2Delegate As EndOperationDelegate
        
        Private onhwsGetSchedulesReferencesStatistics2CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Year, month and route statistics are three separate operations, each with a trio and an
        ''' event.
        ''' </summary>
        Private onBeginhwsGetSchedulesStatisticsYearDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesStatisticsYearDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesStatisticsYearCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesStatisticsMonthDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesStatisticsMonthDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesStatisticsMonthCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesStatisticsRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesStatisticsRouteDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesStatisticsRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewScheduleDelegate As BeginOperationDelegate
        
        Private onEndhwsNewScheduleDelegate As EndOperationDelegate
        
        Private onhwsNewScheduleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Delay trios: arrival and departure delay reasons and delays, delays by date, delay
        ''' statistics and reference delay statistics, then three Set operations.
        ''' </summary>
        Private onBeginhwsGetSchedulesArrivalDelayReasonsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesArrivalDelayReasonsDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesArrivalDelayReasonsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesArrivalDelaysDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesArrivalDelaysDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesArrivalDelaysCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesDelaysByDateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesDelaysByDateDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesDelaysByDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesDelaysStatisticsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesDelaysStatisticsDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesDelaysStatisticsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesDepartureDelayReasonsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesDepartureDelayReasonsDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesDepartureDelayReasonsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesDepartureDelaysDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesDepartureDelaysDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesDepartureDelaysCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSchedulesReferenceDelaysStatisticsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSchedulesReferenceDelaysStatisticsDelegate As EndOperationDelegate
        
        Private onhwsGetSchedulesReferenceDelaysStatisticsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetScheduleArrivalDelayReasonDelegate As BeginOperationDelegate
        
        Private onEndhwsSetScheduleArrivalDelayReasonDelegate As EndOperationDelegate
        
        Private onhwsSetScheduleArrivalDelayReasonCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetScheduleDelayReasons (plural Reasons) is an operation of its own, distinct from
        ''' the singular arrival and departure setters on either side.
        ''' </summary>
        Private onBeginhwsSetScheduleDelayReasonsDelegate As BeginOperationDelegate
        
        Private onEndhwsSetScheduleDelayReasonsDelegate As EndOperationDelegate
        
        Private onhwsSetScheduleDelayReasonsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetScheduleDepartureDelayReasonDelegate As BeginOperationDelegate
        
        Private onEndhwsSetScheduleDepartureDelayReasonDelegate As EndOperationDelegate
        
        Private onhwsSetScheduleDepartureDelayReasonCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Second run of reference operations, nine trios, three of them forming plain and
        ''' underscore pairs.
        ''' </summary>
        Private onBeginhwsDelReferenceDelegate As BeginOperationDelegate
        
        Private onEndhwsDelReferenceDelegate As EndOperationDelegate
        
        Private onhwsDelReferenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelReferenceTypeDelegate As BeginOperationDelegate
        
        Private onEndhwsDelReferenceTypeDelegate As EndOperationDelegate
        
        Private onhwsDelReferenceTypeCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetReferenceDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferenceDelegate As EndOperationDelegate
        
        Private onhwsGetReferenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsGetReference at index 150, paired with hwsGetReference_Completed
        ''' at index 150.
        ''' </summary>
        Private onBeginhwsGetReference_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetReference_Delegate As EndOperationDelegate
        
        Private onhwsGetReference_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetReferencesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetReferences_ at index 152 pairs with hwsGetReferences_Completed; the plain
        ''' hwsGetReferences one place above pairs with hwsGetReferencesCompleted.
        ''' </summary>
        Private onBeginhwsGetReferences_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetReferences_Delegate As EndOperationDelegate
        
        Private onhwsGetReferences_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetReferencesByNameDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByNameDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesByNameCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetReferencesByName_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByName_Delegate As EndOperationDelegate
        
        Private onhwsGetReferencesByName_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' The plain hwsGetReferencesByRoute is at index 155 and pairs with
        ''' hwsGetReferencesByRouteCompleted at index 155, while its underscore twin is at index 0.
        ''' </summary>
        Private onBeginhwsGetReferencesByRouteDelegate As BeginOperationDelegate
        
        Private onEndhwsGetReferencesByRouteDelegate As EndOperationDelegate
        
        Private onhwsGetReferencesByRouteCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Domain and hardware trios: sub-domains, hardware list, service by protocol and new
        ''' domain.
        ''' </summary>
        Private onBeginhwsGetSubDomainsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSubDomainsDelegate As EndOperationDelegate
        
        Private onhwsGetSubDomainsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetHardwareListDelegate As BeginOperationDelegate
        
        Private onEndhwsGetHardwareListDelegate As EndOperationDelegate
        
        Private onhwsGetHardwareListCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetServiceByProtocolDelegate As BeginOperationDelegate
        
        Private onEndhwsGetServiceByProtocolDelegate As EndOperationDelegate
        
        Private onhwsGetServiceByProtocolCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewDomainDelegate As BeginOperationDelegate
        
        Private onEndhwsNewDomainDelegate As EndOperationDelegate
        
        Private onhwsNewDomainCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Session trios: authentication, keep-alive and logout. They are ordinary entries; no
        ''' field here enforces that one is called before another, so any required sequence is up to
        ''' the caller and the service.
        ''' </summary>
        Private onBeginhwsGetAuthenticationDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAuthenticationDelegate As EndOperationDelegate
        
        Private onhwsGetAuthenticationCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsKeepSessionAlive has its own completion callback; a client that sends it repeatedly
        ''' gets a separate completion for each call, all through this one shared field.
        ''' </summary>
        Private onBeginhwsKeepSessionAliveDelegate As BeginOperationDelegate
        
        Private onEndhwsKeepSessionAliveDelegate As EndOperationDelegate
        
        Private onhwsKeepSessionAliveCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsLogoutDelegate As BeginOperationDelegate
        
        Private onEndhwsLogoutDelegate As EndOperationDelegate
        
        Private onhwsLogoutCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsNewException stands alone, one trio and one event like every other operation.
        ''' </summary>
        Private onBeginhwsNewExceptionDelegate As BeginOperationDelegate
        
        Private onEndhwsNewExceptionDelegate As EndOperationDelegate
        
        Private onhwsNewExceptionCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Group, user and right trios, twenty-five operations from hwsDelGroup to hwsSetUserPwd,
        ''' with four underscore pairs among them.
        ''' </summary>
        Private onBeginhwsDelGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsDelGroupDelegate As EndOperationDelegate
        
        Private onhwsDelGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelGroupRightDelegate As BeginOperationDelegate
        
        Private onEndhwsDelGroupRightDelegate As EndOperationDelegate
        
        Private onhwsDelGroupRightCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelUserDelegate As BeginOperationDelegate
        
        Private onEndhwsDelUserDelegate As EndOperationDelegate
        
        Private onhwsDelUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelUserGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsDelUserGroupDelegate As EndOperationDelegate
        
        Private onhwsDelUserGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsGetGroupDelegate As EndOperationDelegate
        
        Private onhwsGetGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetGroupRightsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetGroupRightsDelegate As EndOperationDelegate
        
        Private onhwsGetGroupRightsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetGroupsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetGroupsDelegate As EndOperationDelegate
        
        Private onhwsGetGroupsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRightsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRightsDelegate As EndOperationDelegate
        
        Private onhwsGetRightsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUserDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUserDelegate As EndOperationDelegate
        
        Private onhwsGetUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsGetUser at index 173; its event, hwsGetUser_Completed, is at index
        ''' 173.
        ''' </summary>
        Private onBeginhwsGetUser_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetUser_Delegate As EndOperationDelegate
        
        Private onhwsGetUser_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUserGroupsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUserGroupsDelegate As EndOperationDelegate
        
        Private onhwsGetUserGroupsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUserRightsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUserRightsDelegate As EndOperationDelegate
        
        Private onhwsGetUserRightsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' User log lookups by date and by user are two operations with separate trios.
        ''' </summary>
        Private onBeginhwsGetUserLogByDateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUserLogByDateDelegate As EndOperationDelegate
        
        Private onhwsGetUserLogByDateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUserLogByUserDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUserLogByUserDelegate As EndOperationDelegate
        
        Private onhwsGetUserLogByUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUsersByStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUsersByStatusDelegate As EndOperationDelegate
        
        Private onhwsGetUsersByStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsGetUsersByStatus; its own trio and event,
        ''' hwsGetUsersByStatus_Completed.
        ''' </summary>
        Private onBeginhwsGetUsersByStatus_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetUsersByStatus_Delegate As EndOperationDelegate
        
        Private onhwsGetUsersByStatus_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsNewGroupDelegate As EndOperationDelegate
        
        Private onhwsNewGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewGroupRightDelegate As BeginOperationDelegate
        
        Private onEndhwsNewGroupRightDelegate As EndOperationDelegate
        
        Private onhwsNewGroupRightCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewUserDelegate As BeginOperationDelegate
        
        Private onEndhwsNewUserDelegate As EndOperationDelegate
        
        Private onhwsNewUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsNewUser, paired with hwsNewUser_Completed.
        ''' </summary>
        Private onBeginhwsNewUser_Delegate As BeginOperationDelegate
        
        Private onEndhwsNewUser_Delegate As EndOperationDelegate
        
        Private onhwsNewUser_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewUserGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsNewUserGroupDelegate As EndOperationDelegate
        
        Private onhwsNewUserGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetGroupDelegate As BeginOperationDelegate
        
        Private onEndhwsSetGroupDelegate As EndOperationDelegate
        
        Private onhwsSetGroupCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUserDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUserDelegate As EndOperationDelegate
        
        Private onhwsSetUserCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin of hwsSetUser. hwsSetUserPwd just below is a further operation, not a
        ''' variant of either.
        ''' </summary>
        Private onBeginhwsSetUser_Delegate As BeginOperationDelegate
        
        Private onEndhwsSetUser_Delegate As EndOperationDelegate
        
        Private onhwsSetUser_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUserPwdDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUserPwdDelegate As EndOperationDelegate
        
        Private onhwsSetUserPwdCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Geography trios, thirteen operations covering cities, countries and states, plus
        ''' hwsGetRisks between them.
        ''' </summary>
        Private onBeginhwsDelCityDelegate As BeginOperationDelegate
        
        Private onEndhwsDelCityDelegate As EndOperationDelegate
        
        Private onhwsDelCityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelCountryDelegate As BeginOperationDelegate
        
        Private onEndhwsDelCountryDelegate As EndOperationDelegate
        
        Private onhwsDelCountryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelStateDelegate As BeginOperationDelegate
        
        Private onEndhwsDelStateDelegate As EndOperationDelegate
        
        Private onhwsDelStateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetCitiesByState and hwsGetStatesByCountry are separate lookups; a caller chaining
        ''' them has to start the second only after the first operation's completion has delivered
        ''' its results.
        ''' </summary>
        Private onBeginhwsGetCitiesByStateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCitiesByStateDelegate As EndOperationDelegate
        
        Private onhwsGetCitiesByStateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetCountriesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetCountriesDelegate As EndOperationDelegate
        
        Private onhwsGetCountriesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRisksDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRisksDelegate As EndOperationDelegate
        
        Private onhwsGetRisksCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetStatesByCountryDelegate As BeginOperationDelegate
        
        Private onEndhwsGetStatesByCountryDelegate As EndOperationDelegate
        
        Private onhwsGetStatesByCountryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewCityDelegate As BeginOperationDelegate
        
        Private onEndhwsNewCityDelegate As EndOperationDelegate
        
        Private onhwsNewCityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewCountryDelegate As BeginOperationDelegate
        
        Private onEndhwsNewCountryDelegate As EndOperationDelegate
        
        Private onhwsNewCountryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewStateDelegate As BeginOperationDelegate
        
        Private onEndhwsNewStateDelegate As EndOperationDelegate
        
        Private onhwsNewStateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetCityDelegate As BeginOperationDelegate
        
        Private onEndhwsSetCityDelegate As EndOperationDelegate
        
        Private onhwsSetCityCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetCountryDelegate As BeginOperationDelegate
        
        Private onEndhwsSetCountryDelegate As EndOperationDelegate
        
        Private onhwsSetCountryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetStateDelegate As BeginOperationDelegate
        
        Private onEndhwsSetStateDelegate As EndOperationDelegate
        
        Private onhwsSetStateCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' GIS trios, eight operations whose names start with hwsGIS. The prefix carries through to
        ''' the events, for example hwsGISRoutingCompleted.
        ''' </summary>
        Private onBeginhwsGISGeocodingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISGeocodingDelegate As EndOperationDelegate
        
        Private onhwsGISGeocodingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISMappingByCentreDelegate As BeginOperationDelegate
        
        Private onEndhwsGISMappingByCentreDelegate As EndOperationDelegate
        
        Private onhwsGISMappingByCentreCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISMappingByCornersDelegate As BeginOperationDelegate
        
        Private onEndhwsGISMappingByCornersDelegate As EndOperationDelegate
        
        Private onhwsGISMappingByCornersCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGISMultiStopRouting and hwsGISRouting are distinct operations with distinct trios,
        ''' even though both names end in Routing.
        ''' </summary>
        Private onBeginhwsGISMultiStopRoutingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISMultiStopRoutingDelegate As EndOperationDelegate
        
        Private onhwsGISMultiStopRoutingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISRankingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISRankingDelegate As EndOperationDelegate
        
        Private onhwsGISRankingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISReverseGeocodingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISReverseGeocodingDelegate As EndOperationDelegate
        
        Private onhwsGISReverseGeocodingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISReverseRankingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISReverseRankingDelegate As EndOperationDelegate
        
        Private onhwsGISReverseRankingCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGISRoutingDelegate As BeginOperationDelegate
        
        Private onEndhwsGISRoutingDelegate As EndOperationDelegate
        
        Private onhwsGISRoutingCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Repository and unit trios: all-repository and all-unit lists and reports, per-account
        ''' and single-repository lookups, and unit lists and reports.
        ''' </summary>
        Private onBeginhwsGetAllRepositoriesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllRepositoriesDelegate As EndOperationDelegate
        
        Private onhwsGetAllRepositoriesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAllRepositoriesTypesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllRepositoriesTypesDelegate As EndOperationDelegate
        
        Private onhwsGetAllRepositoriesTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAllUnitsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllUnitsDelegate As EndOperationDelegate
        
        Private onhwsGetAllUnitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAllUnitsReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllUnitsReportDelegate As EndOperationDelegate
        
        Private onhwsGetAllUnitsReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetAllRepositoriesByAccount is at index 214 and pairs with the event at index 214,
        ''' hwsGetAllRepositoriesByAccountCompleted.
        ''' </summary>
        Private onBeginhwsGetAllRepositoriesByAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAllRepositoriesByAccountDelegate As EndOperationDelegate
        
        Private onhwsGetAllRepositoriesByAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryUnitsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryUnitsDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryUnitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoriesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoriesDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoriesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoriesTypesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoriesTypesDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoriesTypesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitsDelegate As EndOperationDelegate
        
        Private onhwsGetUnitsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitsReportDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitsReportDelegate As EndOperationDelegate
        
        Private onhwsGetUnitsReportCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Deletion trios for repository units, units and unit devices.
        ''' </summary>
        Private onBeginhwsDelRepositoryUnitDelegate As BeginOperationDelegate
        
        Private onEndhwsDelRepositoryUnitDelegate As EndOperationDelegate
        
        Private onhwsDelRepositoryUnitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelUnitDelegate As BeginOperationDelegate
        
        Private onEndhwsDelUnitDelegate As EndOperationDelegate
        
        Private onhwsDelUnitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelUnitsDeviceDelegate As BeginOperationDelegate
        
        Private onEndhwsDelUnitsDeviceDelegate As EndOperationDelegate
        
        Private onhwsDelUnitsDeviceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Profile trios: protocol and unit profiles for commands, events and parameters, plus unit
        ''' devices, repository parameters and unit configuration.
        ''' </summary>
        Private onBeginhwsGetProtocolCommandsProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetProtocolCommandsProfileDelegate As EndOperationDelegate
        
        Private onhwsGetProtocolCommandsProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetProtocolEventsProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetProtocolEventsProfileDelegate As EndOperationDelegate
        
        Private onhwsGetProtocolEventsProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetProtocolParametersProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetProtocolParametersProfileDelegate As EndOperationDelegate
        
        Private onhwsGetProtocolParametersProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitEventsProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitEventsProfileDelegate As EndOperationDelegate
        
        Private onhwsGetUnitEventsProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitsDevicesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitsDevicesDelegate As EndOperationDelegate
        
        Private onhwsGetUnitsDevicesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryParamsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryParamsDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryParamsCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetRepositoryParamsState is separate from hwsGetRepositoryParams above it; the State
        ''' suffix makes a different operation.
        ''' </summary>
        Private onBeginhwsGetRepositoryParamsStateDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryParamsStateDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryParamsStateCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitCommandsProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitCommandsProfileDelegate As EndOperationDelegate
        
        Private onhwsGetUnitCommandsProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitConfigDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitConfigDelegate As EndOperationDelegate
        
        Private onhwsGetUnitConfigCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitParametersProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitParametersProfileDelegate As EndOperationDelegate
        
        Private onhwsGetUnitParametersProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' New entries for repository units, units and unit devices.
        ''' </summary>
        Private onBeginhwsNewRepositoryUnitDelegate As BeginOperationDelegate
        
        Private onEndhwsNewRepositoryUnitDelegate As EndOperationDelegate
        
        Private onhwsNewRepositoryUnitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewUnitDelegate As BeginOperationDelegate
        
        Private onEndhwsNewUnitDelegate As EndOperationDelegate
        
        Private onhwsNewUnitCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewUnitsDeviceDelegate As BeginOperationDelegate
        
        Private onEndhwsNewUnitsDeviceDelegate As EndOperationDelegate
        
        Private onhwsNewUnitsDeviceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Set trios for protocol and unit profiles, unit domain, unit devices and unit status,
        ''' nine operations in all.
        ''' </summary>
        Private onBeginhwsSetProtocolCommandProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetProtocolCommandProfileDelegate As EndOperationDelegate
        
        Private onhwsSetProtocolCommandProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetProtocolEventProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetProtocolEventProfileDelegate As EndOperationDelegate
        
        Private onhwsSetProtocolEventProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetProtocolParameterProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetProtocolParameterProfileDelegate As EndOperationDelegate
        
        Private onhwsSetProtocolParameterProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitCommandProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitCommandProfileDelegate As EndOperationDelegate
        
        Private onhwsSetUnitCommandProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitDomainDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitDomainDelegate As EndOperationDelegate
        
        Private onhwsSetUnitDomainCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitEventProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitEventProfileDelegate As EndOperationDelegate
        
        Private onhwsSetUnitEventProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitParameterProfileDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitParameterProfileDelegate As EndOperationDelegate
        
        Private onhwsSetUnitParameterProfileCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitsDeviceDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitsDeviceDelegate As EndOperationDelegate
        
        Private onhwsSetUnitsDeviceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitStatusDelegate As EndOperationDelegate
        
        Private onhwsSetUnitStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Account trios, twelve operations with four underscore pairs: hwsGetAccount,
        ''' hwsGetAccounts, hwsNewAccount and hwsSetAccount.
        ''' </summary>
        Private onBeginhwsDelAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsDelAccountDelegate As EndOperationDelegate
        
        Private onhwsDelAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAccountDelegate As EndOperationDelegate
        
        Private onhwsGetAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Underscore twin at index 248, paired with hwsGetAccount_Completed.
        ''' </summary>
        Private onBeginhwsGetAccount_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetAccount_Delegate As EndOperationDelegate
        
        Private onhwsGetAccount_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAccountsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAccountsDelegate As EndOperationDelegate
        
        Private onhwsGetAccountsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAccounts_Delegate As BeginOperationDelegate
        
        Private onEndhwsGetAccounts_Delegate As EndOperationDelegate
        
        Private onhwsGetAccounts_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetAccountsStatusDelegate As BeginOperationDelegate
        
        Private onEndhwsGetAccountsStatusDelegate As EndOperationDelegate
        
        Private onhwsGetAccountsStatusCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsGetTimeZones sits in the account run but is a separate operation with its own trio.
        ''' </summary>
        Private onBeginhwsGetTimeZonesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetTimeZonesDelegate As EndOperationDelegate
        
        Private onhwsGetTimeZonesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsNewAccountDelegate As EndOperationDelegate
        
        Private onhwsNewAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewAccount_Delegate As BeginOperationDelegate
        
        Private onEndhwsNewAccount_Delegate As EndOperationDelegate
        
        Private onhwsNewAccount_CompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsSetAccountDelegate As EndOperationDelegate
        
        Private onhwsSetAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetAccount_Delegate As BeginOperationDelegate
        
        Private onEndhwsSetAccount_Delegate As EndOperationDelegate
        
        Private onhwsSetAccount_CompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsSetRepositoryAccount closes the account run, with its own trio and event.
        ''' </summary>
        Private onBeginhwsSetRepositoryAccountDelegate As BeginOperationDelegate
        
        Private onEndhwsSetRepositoryAccountDelegate As EndOperationDelegate
        
        Private onhwsSetRepositoryAccountCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Rule trios, six operations, including hwsGetUnitRules beside the plain hwsGetRules.
        ''' </summary>
        Private onBeginhwsDelRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsDelRuleDelegate As EndOperationDelegate
        
        Private onhwsDelRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRuleDelegate As EndOperationDelegate
        
        Private onhwsGetRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRulesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRulesDelegate As EndOperationDelegate
        
        Private onhwsGetRulesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitRulesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitRulesDelegate As EndOperationDelegate
        
        Private onhwsGetUnitRulesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsNewRuleDelegate As EndOperationDelegate
        
        Private onhwsNewRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsSetRuleDelegate As EndOperationDelegate
        
        Private onhwsSetRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' System fence and system rule trios, twelve operations, with the fence attribution
        ''' entries kept separate from the fence entries.
        ''' </summary>
        Private onBeginhwsDelSystemFenceDelegate As BeginOperationDelegate
        
        Private onEndhwsDelSystemFenceDelegate As EndOperationDelegate
        
        Private onhwsDelSystemFenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelSystemFenceAttributionDelegate As BeginOperationDelegate
        
        Private onEndhwsDelSystemFenceAttributionDelegate As EndOperationDelegate
        
        Private onhwsDelSystemFenceAttributionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsDelSystemRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsDelSystemRuleDelegate As EndOperationDelegate
        
        Private onhwsDelSystemRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSystemFenceDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSystemFenceDelegate As EndOperationDelegate
        
        Private onhwsGetSystemFenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSystemFencesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSystemFencesDelegate As EndOperationDelegate
        
        Private onhwsGetSystemFencesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSystemFencesAttributionsDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSystemFencesAttributionsDelegate As EndOperationDelegate
        
        Private onhwsGetSystemFencesAttributionsCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSystemRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSystemRuleDelegate As EndOperationDelegate
        
        Private onhwsGetSystemRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetSystemRulesDelegate As BeginOperationDelegate
        
        Private onEndhwsGetSystemRulesDelegate As EndOperationDelegate
        
        Private onhwsGetSystemRulesCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewSystemFenceDelegate As BeginOperationDelegate
        
        Private onEndhwsNewSystemFenceDelegate As EndOperationDelegate
        
        Private onhwsNewSystemFenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewSystemFenceAttributionDelegate As BeginOperationDelegate
        
        Private onEndhwsNewSystemFenceAttributionDelegate As EndOperationDelegate
        
        Private onhwsNewSystemFenceAttributionCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewSystemRuleDelegate As BeginOperationDelegate
        
        Private onEndhwsNewSystemRuleDelegate As EndOperationDelegate
        
        Private onhwsNewSystemRuleCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetSystemFenceDelegate As BeginOperationDelegate
        
        Private onEndhwsSetSystemFenceDelegate As EndOperationDelegate
        
        Private onhwsSetSystemFenceCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Camera trios, six operations for unit and repository cameras.
        ''' </summary>
        Private onBeginhwsDelUnitCameraDelegate As BeginOperationDelegate
        
        Private onEndhwsDelUnitCameraDelegate As EndOperationDelegate
        
        Private onhwsDelUnitCameraCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoryCamerasDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoryCamerasDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoryCamerasCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetUnitCamerasDelegate As BeginOperationDelegate
        
        Private onEndhwsGetUnitCamerasDelegate As EndOperationDelegate
        
        Private onhwsGetUnitCamerasCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsGetRepositoriesWithCamerasDelegate As BeginOperationDelegate
        
        Private onEndhwsGetRepositoriesWithCamerasDelegate As EndOperationDelegate
        
        Private onhwsGetRepositoriesWithCamerasCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsNewUnitCameraDelegate As BeginOperationDelegate
        
        Private onEndhwsNewUnitCameraDelegate As EndOperationDelegate
        
        Private onhwsNewUnitCameraCompletedDelegate As System.Threading.SendOrPostCallback
        
        Private onBeginhwsSetUnitCameraDelegate As BeginOperationDelegate
        
        Private onEndhwsSetUnitCameraDelegate As EndOperationDelegate
        
        Private onhwsSetUnitCameraCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' hwsDelVehicle is at index 282, apart from the vehicle group near the top; its event,
        ''' hwsDelVehicleCompleted, is likewise the second-to-last event.
        ''' </summary>
        Private onBeginhwsDelVehicleDelegate As BeginOperationDelegate
        
        Private onEndhwsDelVehicleDelegate As EndOperationDelegate
        
        Private onhwsDelVehicleCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' Last trio, index 283, paired with the last event, hwsDelVehicleBrandCompleted; a new
        ''' operation appended here needs its event appended after that one to keep the lists in
        ''' step.
        ''' </summary>
        Private onBeginhwsDelVehicleBrandDelegate As BeginOperationDelegate
        
        Private onEndhwsDelVehicleBrandDelegate As EndOperationDelegate
        
        Private onhwsDelVehicleBrandCompletedDelegate As System.Threading.SendOrPostCallback
        
        ''' <summary>
        ''' First event, paired with the first trio. A handler takes sender As Object and e of the
        ''' operation's args type; it is attached with AddHandler, or through a WithEvents variable
        ''' and a Handles clause. Raising an event that has no handlers does nothing in Visual
        ''' Basic.
        ''' </summary>
        Public Event hwsGetReferencesByRoute_Completed As System.EventHandler(Of hwsGetReferencesByRoute_CompletedEventArgs)
        
        ''' <summary>
        ''' Handlers of one event run in the order they were added. If one throws, the handlers
        ''' after it are skipped and the exception goes to the code that raised the event.
        ''' </summary>
        Public Event hwsGetReferencesByTypeCompleted As System.EventHandler(Of hwsGetReferencesByTypeCompletedEventArgs)
        
        ''' <summary>
        ''' Adding the same handler twice makes it run twice per raise; RemoveHandler removes one
        ''' occurrence at a time, and removing a handler that was never added has no effect.
        ''' </summary>
        Public Event hwsGetReferencesByType_Completed As System.EventHandler(Of hwsGetReferencesByType_CompletedEventArgs)
        
        ''' <summary>
        ''' An attached handler keeps its target object reachable for as long as the client is, so a
        ''' subscriber that goes away before the client does has to remove its handlers.
        ''' </summary>
        Public Event hwsGetReferencesByTypeAndCoordinatesCompleted As System.EventHandler(Of hwsGetReferencesByTypeAndCoordinatesCompletedEventArgs)
        
        ''' <summary>
        ''' Visual Basic lets only the declaring class raise an event, so these events can be raised
        ''' by members of this class but not by a class that inherits it.
        ''' </summary>
        Public Event hwsGetReferencesByTypeAndCoordinates_Completed As System.EventHandler(Of hwsGetReferencesByTypeAndCoordinates_CompletedEventArgs)
        
        ''' <summary>
        ''' The events are instance members: handlers attached to one client are not invoked by
        ''' another client instance of the same class.
        ''' </summary>
        Public Event hwsGetReferencesTypesCompleted As System.EventHandler(Of hwsGetReferencesTypesCompletedEventArgs)
        
        Public Event hwsNewReferenceCompleted As System.EventHandler(Of hwsNewReferenceCompletedEventArgs)
        
        ''' <summary>
        ''' Event for the underscore twin hwsNewReference_, separate from hwsNewReferenceCompleted
        ''' just above it, with its own args type.
        ''' </summary>
        Public Event hwsNewReference_Completed As System.EventHandler(Of hwsNewReference_CompletedEventArgs)
        
        Public Event hwsNewReferenceTypeCompleted As System.EventHandler(Of hwsNewReferenceTypeCompletedEventArgs)
        
        Public Event hwsSetReferenceCompleted As System.EventHandler(Of hwsSetReferenceCompletedEventArgs)
        
        Public Event hwsSetReference_Completed As System.EventHandler(Of hwsSetReference_CompletedEventArgs)
        
        Public Event hwsSetReferenceTypeCompleted As System.EventHandler(Of hwsSetReferenceTypeCompletedEventArgs)
        
        ''' <summary>
        ''' hwsDelRouteCompleted at index 12 pairs with the hwsDelRoute trio at index 12, the first
        ''' of the route group.
        ''' </summary>
        Public Event hwsDelRouteCompleted As System.EventHandler(Of hwsDelRouteCompletedEventArgs)
        
        Public Event hwsGetAllRoutesCompleted As System.EventHandler(Of hwsGetAllRoutesCompletedEventArgs)
        
        ''' <summary>
        ''' hwsGetRouteCompleted, index 14, matches the hwsGetRoute trio at the same index.
        ''' </summary>
        Public Event hwsGetRouteCompleted As System.EventHandler(Of hwsGetRouteCompletedEventArgs)
        
        Public Event hwsGetRoutesCompleted As System.EventHandler(Of hwsGetRoutesCompletedEventArgs)
        
        Public Event hwsGetRoutesByNameCompleted As System.EventHandler(Of hwsGetRoutesByNameCompletedEventArgs)
        
        Public Event hwsGetRouteItemsCompleted As System.EventHandler(Of hwsGetRouteItemsCompletedEventArgs)
        
        Public Event hwsGetRouteWithItemsCompleted As System.EventHandler(Of hwsGetRouteWithItemsCompletedEventArgs)
        
        Public Event hwsNewRouteCompleted As System.EventHandler(Of hwsNewRouteCompletedEventArgs)
        
        Public Event hwsNewRouteItemCompleted As System.EventHandler(Of hwsNewRouteItemCompletedEventArgs)
        
        Public Event hwsSetRouteCompleted As System.EventHandler(Of hwsSetRouteCompletedEventArgs)
        
        ''' <summary>
        ''' First telemetry event, index 22, paired with the hwsGetTelemetryByDriver trio.
        ''' </summary>
        Public Event hwsGetTelemetryByDriverCompleted As System.EventHandler(Of hwsGetTelemetryByDriverCompletedEventArgs)
        
        Public Event hwsGetTelemetryComparisonCompleted As System.EventHandler(Of hwsGetTelemetryComparisonCompletedEventArgs)
        
        Public Event hwsGetTelemetryLimitsCompleted As System.EventHandler(Of hwsGetTelemetryLimitsCompletedEventArgs)
        
        Public Event hwsGetTelemetryWeightCompleted As System.EventHandler(Of hwsGetTelemetryWeightCompletedEventArgs)
        
        Public Event hwsSetTelemetryLimitsCompleted As System.EventHandler(Of hwsSetTelemetryLimitsCompletedEventArgs)
        
        Public Event hwsSetTelemetryWeightCompleted As System.EventHandler(Of hwsSetTelemetryWeightCompletedEventArgs)
        
        ''' <summary>
        ''' hwsDelVehicleModelCompleted at index 28 starts the vehicle events; the hwsDelVehicle and
        ''' hwsDelVehicleBrand events are the last two.
        ''' </summary>
        Public Event hwsDelVehicleModelCompleted As System.EventHandler(Of hwsDelVehicleModelCompletedEventArgs)
        
        Public Event hwsGetVehicleCompleted As System.EventHandler(Of hwsGetVehicleCompletedEventArgs)
        
        Public Event hwsGetVehiclesCompleted As System.EventHandler(Of hwsGetVehiclesCompletedEventArgs)
        
        Public Event hwsGetVehiclesByIDCompleted As System.EventHandler(Of hwsGetVehiclesByIDCompletedEventArgs)
        
        Public Event hwsGetVehiclesByAccountIDCompleted As System.EventHandler(Of hwsGetVehiclesByAccountIDCompletedEventArgs)
        
        Public Event hwsGetVehiclesByPlateCompleted As System.EventHandler(Of hwsGetVehiclesByPlateCompletedEventArgs)
        
        Public Event hwsGetVehiclesBrandsCompleted As System.EventHandler(Of hwsGetVehiclesBrandsCompletedEventArgs)
        
        Public Event hwsGetVehiclesColorsCompleted As System.EventHandler(Of hwsGetVehiclesColorsCompletedEventArgs)
        
        Public Event hwsGetVehiclesFuelsCompleted As System.EventHandler(Of hwsGetVehiclesFuelsCompletedEventArgs)
        
        Public Event hwsGetVehiclesModelsCompleted As System.EventHandler(Of hwsGetVehiclesModelsCompletedEventArgs)
        
        Public Event hwsGetVehiclesPlatesTypesCompleted As System.EventHandler(Of hwsGetVehiclesPlatesTypesCompletedEventArgs)
        
        Public Event hwsGetVehiclesStatusCompleted As System.EventHandler(Of hwsGetVehiclesStatusCompletedEventArgs)
        
        Public Event hwsGetVehiclesTypesCompleted As System.EventHandler(Of hwsGetVehiclesTypesCompletedEventArgs)
        
        ''' <summary>
        ''' hwsNewVehicleCompleted at index 41; the underscore twin's event follows at index 42.
        ''' </summary>
        Public Event hwsNewVehicleCompleted As System.EventHandler(Of hwsNewVehicleCompletedEventArgs)
        
        ''' <summary>
        ''' Distinct from hwsNewVehicleCompleted: handlers for one are typed by that event's args
        ''' and fire only when that event is raised.
        ''' </summary>
        Public Event hwsNewVehicle_Completed As System.EventHandler(Of hwsNewVehicle_CompletedEventArgs)
        
        Public Event hwsNewVehicleBrandCompleted As System.EventHandler(Of hwsNewVehicleBrandCompletedEventArgs)
        
        Public Event hwsNewVehicleModelCompleted As System.EventHandler(Of hwsNewVehicleModelCompletedEventArgs)
        
        Public Event hwsSetVehicleCompleted As System.EventHandler(Of hwsSetVehicleCompletedEventArgs)
        
        Public Event hwsSetVehicle_Completed As System.EventHandler(Of hwsSetVehicle_CompletedEventArgs)
        
        Public Event hwsSetVehicleBrandCompleted As System.EventHandler(Of hwsSetVehicleBrandCompletedEventArgs)
        
        Public Event hwsSetVehicleModelCompleted As System.EventHandler(Of hwsSetVehicleModelCompletedEventArgs)
        
        ''' <summary>
        ''' First repository group event, index 49, paired with the hwsDelRepositoryGroup trio.
        ''' </summary>
        Public Event hwsDelRepositoryGroupCompleted As System.EventHandler(Of hwsDelRepositoryGroupCompletedEventArgs)
        
        Public Event hwsGetRepositoryGroupCompleted As System.EventHandler(Of hwsGetRepositoryGroupCompletedEventArgs)
        
        Public Event hwsGetRepositoryGroupsCompleted As System.EventHandler(Of hwsGetRepositoryGroupsCompletedEventArgs)
        
        Public Event hwsNewRepositoryGroupCompleted As System.EventHandler(Of hwsNewRepositoryGroupCompletedEventArgs)
        
        Public Event hwsSetRepositoryGroupCompleted As System.EventHandler(Of hwsSetRepositoryGroupCompletedEventArgs)
        
        ''' <summary>
        ''' First driver event, index 54.
        ''' </summary>
        Public Event hwsDelDriverCompleted As System.EventHandler(Of hwsDelDriverCompletedEventArgs)
        
        Public Event hwsGetDriverCompleted As System.EventHandler(Of hwsGetDriverCompletedEventArgs)
        
        Public Event hwsGetDriversCompleted As System.EventHandler(Of hwsGetDriversCompletedEventArgs)
        
        Public Event hwsGetDriversByNameCompleted As System.EventHandler(Of hwsGetDriversByNameCompletedEventArgs)
        
        Public Event hwsGetDriversStatusCompleted As System.EventHandler(Of hwsGetDriversStatusCompletedEventArgs)
        
        Public Event hwsNewDriverCompleted As System.EventHandler(Of hwsNewDriverCompletedEventArgs)
        
        Public Event hwsSetDriverCompleted As System.EventHandler(Of hwsSetDriverCompletedEventArgs)
        
        ''' <summary>
        ''' First event of the Tx run, index 61, for hwsDelMacroTx.
        ''' </summary>
        Public Event hwsDelMacroTxCompleted As System.EventHandler(Of hwsDelMacroTxCompletedEventArgs)
        
        Public Event hwsGetMacroTxCompleted As System.EventHandler(Of hwsGetMacroTxCompletedEventArgs)
        
        Public Event hwsGetMacrosTxCompleted As System.EventHandler(Of hwsGetMacrosTxCompletedEventArgs)
        
        Public Event hwsGetMessagesTxCompleted As System.EventHandler(Of hwsGetMessagesTxCompletedEventArgs)
        
        Public Event hwsGetRepositoriesWithMdtCompleted As System.EventHandler(Of hwsGetRepositoriesWithMdtCompletedEventArgs)
        
        Public Event hwsNewMacroTxCompleted As System.EventHandler(Of hwsNewMacroTxCompletedEventArgs)
        
        Public Event hwsSetMacroTxCompleted As System.EventHandler(Of hwsSetMacroTxCompletedEventArgs)
        
        ''' <summary>
        ''' hwsGetKmReportCompleted at index 68.
        ''' </summary>
        Public Event hwsGetKmReportCompleted As System.EventHandler(Of hwsGetKmReportCompletedEventArgs)
        
        Public Event hwsGetPositionCompleted As System.EventHandler(Of hwsGetPositionCompletedEventArgs)
        
        Public Event hwsGetTrackingGridShortCompleted As System.EventHandler(Of hwsGetTrackingGridShortCompletedEventArgs)
        
        Public Event hwsGetTrackingGridCompleted As System.EventHandler(Of hwsGetTrackingGridCompletedEventArgs)
        
        ''' <summary>
        ''' Event of the underscore twin hwsGetTrackingGrid_, index 72, separate from
        ''' hwsGetTrackingGridCompleted.
        ''' </summary>
        Public Event hwsGetTrackingGrid_Completed As System.EventHandler(Of hwsGetTrackingGrid_CompletedEventArgs)
        
        Public Event hwsSetAddressCompleted As System.EventHandler(Of hwsSetAddressCompletedEventArgs)
        
        Public Event hwsSetRepositoryNoteCompleted As System.EventHandler(Of hwsSetRepositoryNoteCompletedEventArgs)
        
        ''' <summary>
        ''' First fuel supply event, index 75.
        ''' </summary>
        Public Event hwsDelFuelSupplyCompleted As System.EventHandler(Of hwsDelFuelSupplyCompletedEventArgs)
        
        Public Event hwsGetFuelConsumptionCompleted As System.EventHandler(Of hwsGetFuelConsumptionCompletedEventArgs)
        
        Public Event hwsGetFuelSupplyCompleted As System.EventHandler(Of hwsGetFuelSupplyCompletedEventArgs)
        
        Public Event hwsGetFuelSupplyByIntervalCompleted As System.EventHandler(Of hwsGetFuelSupplyByIntervalCompletedEventArgs)
        
        Public Event hwsGetFuelSupplyByRepositoryCompleted As System.EventHandler(Of hwsGetFuelSupplyByRepositoryCompletedEventArgs)
        
        Public Event hwsNewFuelSupplyCompleted As System.EventHandler(Of hwsNewFuelSupplyCompletedEventArgs)
        
        Public Event hwsSetFuelSupplyCompleted As System.EventHandler(Of hwsSetFuelSupplyCompletedEventArgs)
        
        Public Event hwsGetParametersReportCompleted As System.EventHandler(Of hwsGetParametersReportCompletedEventArgs)
        
        Public Event hwsGetUnitEventsCompleted As System.EventHandler(Of hwsGetUnitEventsCompletedEventArgs)
        
        Public Event hwsGetUnitParametersCompleted As System.EventHandler(Of hwsGetUnitParametersCompletedEventArgs)
        
        ''' <summary>
        ''' First tracking attribution event, index 85.
        ''' </summary>
        Public Event hwsDelTrackingAttributionCompleted As System.EventHandler(Of hwsDelTrackingAttributionCompletedEventArgs)
        
        Public Event hwsGetTrackingAttributionsCompleted As System.EventHandler(Of hwsGetTrackingAttributionsCompletedEventArgs)
        
        Public Event hwsGetTrackingAttributionsByRepositoryCompleted As System.EventHandler(Of hwsGetTrackingAttributionsByRepositoryCompletedEventArgs)
        
        Public Event hwsGetTrackingAttributionsByUserCompleted As System.EventHandler(Of hwsGetTrackingAttributionsByUserCompletedEventArgs)
        
        Public Event hwsNewTrackingAttributionCompleted As System.EventHandler(Of hwsNewTrackingAttributionCompletedEventArgs)
        
        ''' <summary>
        ''' First alert event, index 90.
        ''' </summary>
        Public Event hwsGetAlertCompleted As System.EventHandler(Of hwsGetAlertCompletedEventArgs)
        
        Public Event hwsGetAlertsOngoingCompleted As System.EventHandler(Of hwsGetAlertsOngoingCompletedEventArgs)
        
        Public Event hwsGetAlertsPendingCompleted As System.EventHandler(Of hwsGetAlertsPendingCompletedEventArgs)
        
        Public Event hwsGetAlertsReportCompleted As System.EventHandler(Of hwsGetAlertsReportCompletedEventArgs)
        
        Public Event hwsGetEventByMsgIDCompleted As System.EventHandler(Of hwsGetEventByMsgIDCompletedEventArgs)
        
        Public Event hwsGetEventsByCoordinatesCompleted As System.EventHandler(Of hwsGetEventsByCoordinatesCompletedEventArgs)
        
        Public Event hwsGetEventsByMsgIDCompleted As System.EventHandler(Of hwsGetEventsByMsgIDCompletedEventArgs)
        
        ''' <summary>
        ''' hwsGetEventsReport1Completed at index 97; the digit keeps it apart from the Report2 and
        ''' Report3 events that follow.
        ''' </summary>
        Public Event hwsGetEventsReport1Completed As System.EventHandler(Of hwsGetEventsReport1CompletedEventArgs)
        
        Public Event hwsGetEventsReport2Completed As System.EventHandler(Of hwsGetEventsReport2CompletedEventArgs)
        
        Public Event hwsGetEventsReport3Completed As System.EventHandler(Of hwsGetEventsReport3CompletedEventArgs)
        
        Public Event hwsGetEventStatusCompleted As System.EventHandler(Of hwsGetEventStatusCompletedEventArgs)
        
        Public Event hwsNewAlertNoteCompleted As System.EventHandler(Of hwsNewAlertNoteCompletedEventArgs)
        
        Public Event hwsSetAlertFinalizedCompleted As System.EventHandler(Of hwsSetAlertFinalizedCompletedEventArgs)
        
        Public Event hwsSetAlertOngoingCompleted As System.EventHandler(Of hwsSetAlertOngoingCompletedEventArgs)
        
        ''' <summary>
        ''' First command event, index 104, for hwsGetCommandByMsgID.
        ''' </summary>
        Public Event hwsGetCommandByMsgIDCompleted As System.EventHandler(Of hwsGetCommandByMsgIDCompletedEventArgs)
        
        Public Event hwsGetCommandsCompleted As System.EventHandler(Of hwsGetCommandsCompletedEventArgs)
        
        Public Event hwsGetCommandsByMsgIDCompleted As System.EventHandler(Of hwsGetCommandsByMsgIDCompletedEventArgs)
        
        Public Event hwsGetCommandsQueueCompleted As System.EventHandler(Of hwsGetCommandsQueueCompletedEventArgs)
        
        Public Event hwsGetCommandsReportCompleted As System.EventHandler(Of hwsGetCommandsReportCompletedEventArgs)
        
        Public Event hwsGetCommandStatusCompleted As System.EventHandler(Of hwsGetCommandStatusCompletedEventArgs)
        
        Public Event hwsGetRepositoryCommandsCompleted As System.EventHandler(Of hwsGetRepositoryCommandsCompletedEventArgs)
        
        Public Event hwsNewCommandCompleted As System.EventHandler(Of hwsNewCommandCompletedEventArgs)
        
        ''' <summary>
        ''' First trip event, index 112.
        ''' </summary>
        Public Event hwsDelTripCompleted As System.EventHandler(Of hwsDelTripCompletedEventArgs)
        
        Public Event hwsGetTripCompleted As System.EventHandler(Of hwsGetTripCompletedEventArgs)
        
        Public Event hwsGetTripsByNameCompleted As System.EventHandler(Of hwsGetTripsByNameCompletedEventArgs)
        
        Public Event hwsNewTripCompleted As System.EventHandler(Of hwsNewTripCompletedEventArgs)
        
        Public Event hwsSetTripCompleted As System.EventHandler(Of hwsSetTripCompletedEventArgs)
        
        ''' <summary>
        ''' First report event, index 117, for hwsGetCourseAnalysisReport.
        ''' </summary>
        Public Event hwsGetCourseAnalysisReportCompleted As System.EventHandler(Of hwsGetCourseAnalysisReportCompletedEventArgs)
        
        Public Event hwsGetSpeedProfileReportCompleted As System.EventHandler(Of hwsGetSpeedProfileReportCompletedEventArgs)
        
        Public Event hwsGetStoppedTimeReportCompleted As System.EventHandler(Of hwsGetStoppedTimeReportCompletedEventArgs)
        
        Public Event hwsGetTraveledDistanceReportCompleted As System.EventHandler(Of hwsGetTraveledDistanceReportCompletedEventArgs)
        
        Public Event hwsGetSpeedLimitsCompleted As System.EventHandler(Of hwsGetSpeedLimitsCompletedEventArgs)
        
        ''' <summary>
        ''' First schedule event, index 122, at the start of the twenty-five schedule events.
        ''' </summary>
        Public Event hwsDelScheduleCompleted As System.EventHandler(Of hwsDelScheduleCompletedEventArgs)
        
        Public Event hwsDelSchedulesByDateCompleted As System.EventHandler(Of hwsDelSchedulesByDateCompletedEventArgs)
        
        Public Event hwsDelSchedulesByRepositoryCompleted As System.EventHandler(Of hwsDelSchedulesByRepositoryCompletedEventArgs)
        
        Public Event hwsGetEmbeddedRoutesCompleted As System.EventHandler(Of hwsGetEmbeddedRoutesCompletedEventArgs)
        
        Public Event hwsGetSchedulesByDateCompleted As System.EventHandler(Of hwsGetSchedulesByDateCompletedEventArgs)
        
        Public Event hwsGetSchedulesByIntervalCompleted As System.EventHandler(Of hwsGetSchedulesByIntervalCompletedEventArgs)
        
        Public Event hwsGetScheduleItemCompleted As System.EventHandler(Of hwsGetScheduleItemCompletedEventArgs)
        
        Public Event hwsGetSchedulesListByDateCompleted As System.EventHandler(Of hwsGetSchedulesListByDateCompletedEventArgs)
        
        Public Event hwsGetSchedulesReferenceReportCompleted As System.EventHandler(Of hwsGetSchedulesReferenceReportCompletedEventArgs)
        
        ''' <summary>
        ''' hwsGetSchedulesReferencesStatisticsCompleted at index 131; the Statistics2 event follows
        ''' at index 132.
        ''' </summary>
        Public Event hwsGetSchedulesReferencesStatisticsCompleted As System.EventHandler(Of hwsGetSchedulesReferencesStatisticsCompletedEventArgs)
        
        Public Event hwsGetSchedulesReferencesStatistics2Completed As System.EventHandler(Of hwsGetSchedulesReferencesStatistics2CompletedEventArgs)
        
        Public Event hwsGetSchedulesStatisticsYearCompleted As System.EventHandler(Of hwsGetSchedulesStatisticsYearCompletedEventArgs)
        
        Public Event hwsGetSchedulesStatisticsMonthCompleted As System.EventHandler(Of hwsGetSchedulesStatisticsMonthCompletedEventArgs)
        
        Public Event hwsGetSchedulesStatisticsRouteCompleted As System.EventHandler(Of hwsGetSchedulesStatisticsRouteCompletedEventArgs)
        
        Public Event hwsNewScheduleCompleted As System.EventHandler(Of hwsNewScheduleCompletedEventArgs)
        
        Public Event hwsGetSchedulesArrivalDelayReasonsCompleted As System.EventHandler(Of hwsGetSchedulesArrivalDelayReasonsCompletedEventArgs)
        
        Public Event hwsGetSchedulesArrivalDelaysCompleted As System.EventHandler(Of hwsGetSchedulesArrivalDelaysCompletedEventArgs)
        
        Public Event hwsGetSchedulesDelaysByDateCompleted As System.EventHandler(Of hwsGetSchedulesDelaysByDateCompletedEventArgs)
        
        Public Event hwsGetSchedulesDelaysStatisticsCompleted As System.EventHandler(Of hwsGetSchedulesDelaysStatisticsCompletedEventArgs)
        
        Public Event hwsGetSchedulesDepartureDelayReasonsCompleted As System.EventHandler(Of hwsGetSchedulesDepartureDelayReasonsCompletedEventArgs)
        
        Public Event hwsGetSchedulesDepartureDelaysCompleted As System.EventHandler(Of hwsGetSchedulesDepartureDelaysCompletedEventArgs)
        
        Public Event hwsGetSchedulesReferenceDelaysStatisticsCompleted As System.EventHandler(Of hwsGetSchedulesReferenceDelaysStatisticsCompletedEventArgs)
        
        Public Event hwsSetScheduleArrivalDelayReasonCompleted As System.EventHandler(Of hwsSetScheduleArrivalDelayReasonCompletedEventArgs)
        
        Public Event hwsSetScheduleDelayReasonsCompleted As System.EventHandler(Of hwsSetScheduleDelayReasonsCompletedEventArgs)
        
        Public Event hwsSetScheduleDepartureDelayReasonCompleted As System.EventHandler(Of hwsSetScheduleDepartureDelayReasonCompletedEventArgs)
        
        ''' <summary>
        ''' First event of the second reference run, index 147.
        ''' </summary>
        Public Event hwsDelReferenceCompleted As System.EventHandler(Of hwsDelReferenceCompletedEventArgs)
        
        Public Event hwsDelReferenceTypeCompleted As System.EventHandler(Of hwsDelReferenceTypeCompletedEventArgs)
        
        Public Event hwsGetReferenceCompleted As System.EventHandler(Of hwsGetReferenceCompletedEventArgs)
        
        Public Event hwsGetReference_Completed As System.EventHandler(Of hwsGetReference_CompletedEventArgs)
        
        Public Event hwsGetReferencesCompleted As System.EventHandler(Of hwsGetReferencesCompletedEventArgs)
        
        Public Event hwsGetReferences_Completed As System.EventHandler(Of hwsGetReferences_CompletedEventArgs)
        
        Public Event hwsGetReferencesByNameCompleted As System.EventHandler(Of hwsGetReferencesByNameCompletedEventArgs)
        
        Public Event hwsGetReferencesByName_Completed As System.EventHandler(Of hwsGetReferencesByName_CompletedEventArgs)
        
        ''' <summary>
        ''' Event of the plain hwsGetReferencesByRoute, index 155; the underscore twin's event is
        ''' the very first event.
        ''' </summary>
        Public Event hwsGetReferencesByRouteCompleted As System.EventHandler(Of hwsGetReferencesByRouteCompletedEventArgs)
        
        ''' <summary>
        ''' hwsGetSubDomainsCompleted at index 156 begins the domain and hardware events.
        ''' </summary>
        Public Event hwsGetSubDomainsCompleted As System.EventHandler(Of hwsGetSubDomainsCompletedEventArgs)
        
        Public Event hwsGetHardwareListCompleted As System.EventHandler(Of hwsGetHardwareListCompletedEventArgs)
        
        Public Event hwsGetServiceByProtocolCompleted As System.EventHandler(Of hwsGetServiceByProtocolCompletedEventArgs)
        
        Public Event hwsNewDomainCompleted As System.EventHandler(Of hwsNewDomainCompletedEventArgs)
        
        ''' <summary>
        ''' Authentication completion, index 160. A handler here learns the outcome only through its
        ''' args, since the field state of the client records nothing about sessions.
        ''' </summary>
        Public Event hwsGetAuthenticationCompleted As System.EventHandler(Of hwsGetAuthenticationCompletedEventArgs)
        
        ''' <summary>
        ''' Keep-alive completion, index 161; each call produces its own raise of this event.
        ''' </summary>
        Public Event hwsKeepSessionAliveCompleted As System.EventHandler(Of hwsKeepSessionAliveCompletedEventArgs)
        
        ''' <summary>
        ''' Logout completion, index 162.
        ''' </summary>
        Public Event hwsLogoutCompleted As System.EventHandler(Of hwsLogoutCompletedEventArgs)
        
        Public Event hwsNewExceptionCompleted As System.EventHandler(Of hwsNewExceptionCompletedEventArgs)
        
        ''' <summary>
        ''' First group and user event, index 164.
        ''' </summary>
        Public Event hwsDelGroupCompleted As System.EventHandler(Of hwsDelGroupCompletedEventArgs)
        
        Public Event hwsDelGroupRightCompleted As System.EventHandler(Of hwsDelGroupRightCompletedEventArgs)
        
        Public Event hwsDelUserCompleted As System.EventHandler(Of hwsDelUserCompletedEventArgs)
        
        Public Event hwsDelUserGroupCompleted As System.EventHandler(Of hwsDelUserGroupCompletedEventArgs)
        
        Public Event hwsGetGroupCompleted As System.EventHandler(Of hwsGetGroupCompletedEventArgs)
        
        Public Event hwsGetGroupRightsCompleted As System.EventHandler(Of hwsGetGroupRightsCompletedEventArgs)
        
        Public Event hwsGetGroupsCompleted As System.EventHandler(Of hwsGetGroupsCompletedEventArgs)
        
        Public Event hwsGetRightsCompleted As System.EventHandler(Of hwsGetRightsCompletedEventArgs)
        
        Public Event hwsGetUserCompleted As System.EventHandler(Of hwsGetUserCompletedEventArgs)
        
        ''' <summary>
        ''' Event for the underscore twin hwsGetUser_, index 173, apart from hwsGetUserCompleted at
        ''' index 172.
        ''' </summary>
        Public Event hwsGetUser_Completed As System.EventHandler(Of hwsGetUser_CompletedEventArgs)
        
        Public Event hwsGetUserGroupsCompleted As System.EventHandler(Of hwsGetUserGroupsCompletedEventArgs)
        
        Public Event hwsGetUserRightsCompleted As System.EventHandler(Of hwsGetUserRightsCompletedEventArgs)
        
        Public Event hwsGetUserLogByDateCompleted As System.EventHandler(Of hwsGetUserLogByDateCompletedEventArgs)
        
        Public Event hwsGetUserLogByUserCompleted As System.EventHandler(Of hwsGetUserLogByUserCompletedEventArgs)
        
        Public Event hwsGetUsersByStatusCompleted As System.EventHandler(Of hwsGetUsersByStatusCompletedEventArgs)
        
        Public Event hwsGetUsersByStatus_Completed As System.EventHandler(Of hwsGetUsersByStatus_CompletedEventArgs)
        
        Public Event hwsNewGroupCompleted As System.EventHandler(Of hwsNewGroupCompletedEventArgs)
        
        Public Event hwsNewGroupRightCompleted As System.EventHandler(Of hwsNewGroupRightCompletedEventArgs)
        
        ''' <summary>
        ''' hwsNewUserCompleted at index 182; the underscore twin's event follows at index 183.
        ''' </summary>
        Public Event hwsNewUserCompleted As System.EventHandler(Of hwsNewUserCompletedEventArgs)
        
        Public Event hwsNewUser_Completed As System.EventHandler(Of hwsNewUser_CompletedEventArgs)
        
        Public Event hwsNewUserGroupCompleted As System.EventHandler(Of hwsNewUserGroupCompletedEventArgs)
        
        Public Event hwsSetGroupCompleted As System.EventHandler(Of hwsSetGroupCompletedEventArgs)
        
        Public Event hwsSetUserCompleted As System.EventHandler(Of hwsSetUserCompletedEventArgs)
        
        Public Event hwsSetUser_Completed As System.EventHandler(Of hwsSetUser_CompletedEventArgs)
        
        Public Event hwsSetUserPwdCompleted As System.EventHandler(Of hwsSetUserPwdCompletedEventArgs)
        
        ''' <summary>
        ''' First geography event, index 189.
        ''' </summary>
        Public Event hwsDelCityCompleted As System.EventHandler(Of hwsDelCityCompletedEventArgs)
        
        Public Event hwsDelCountryCompleted As System.EventHandler(Of hwsDelCountryCompletedEventArgs)
        
        Public Event hwsDelStateCompleted As System.EventHandler(Of hwsDelStateCompletedEventArgs)
        
        Public Event hwsGetCitiesByStateCompleted As System.EventHandler(Of hwsGetCitiesByStateCompletedEventArgs)
        
        Public Event hwsGetCountriesCompleted As System.EventHandler(Of hwsGetCountriesCompletedEventArgs)
        
        Public Event hwsGetRisksCompleted As System.EventHandler(Of hwsGetRisksCompletedEventArgs)
        
        Public Event hwsGetStatesByCountryCompleted As System.EventHandler(Of hwsGetStatesByCountryCompletedEventArgs)
        
        Public Event hwsNewCityCompleted As System.EventHandler(Of hwsNewCityCompletedEventArgs)
        
        Public Event hwsNewCountryCompleted As System.EventHandler(Of hwsNewCountryCompletedEventArgs)
        
        Public Event hwsNewStateCompleted As System.EventHandler(Of hwsNewStateCompletedEventArgs)
        
        Public Event hwsSetCityCompleted As System.EventHandler(Of hwsSetCityCompletedEventArgs)
        
        Public Event hwsSetCountryCompleted As System.EventHandler(Of hwsSetCountryCompletedEventArgs)
        
        Public Event hwsSetStateCompleted As System.EventHandler(Of hwsSetStateCompletedEventArgs)
        
        ''' <summary>
        ''' First GIS event, index 202.
        ''' </summary>
        Public Event hwsGISGeocodingCompleted As System.EventHandler(Of hwsGISGeocodingCompletedEventArgs)
        
        Public Event hwsGISMappingByCentreCompleted As System.EventHandler(Of hwsGISMappingByCentreCompletedEventArgs)
        
        Public Event hwsGISMappingByCornersCompleted As System.EventHandler(Of hwsGISMappingByCornersCompletedEventArgs)
        
        Public Event hwsGISMultiStopRoutingCompleted As System.EventHandler(Of hwsGISMultiStopRoutingCompletedEventArgs)
        
        Public Event hwsGISRankingCompleted As System.EventHandler(Of hwsGISRankingCompletedEventArgs)
        
        Public Event hwsGISReverseGeocodingCompleted As System.EventHandler(Of hwsGISReverseGeocodingCompletedEventArgs)
        
        Public Event hwsGISReverseRankingCompleted As System.EventHandler(Of hwsGISReverseRankingCompletedEventArgs)
        
        Public Event hwsGISRoutingCompleted As System.EventHandler(Of hwsGISRoutingCompletedEventArgs)
        
        ''' <summary>
        ''' First repository and unit event, index 210.
        ''' </summary>
        Public Event hwsGetAllRepositoriesCompleted As System.EventHandler(Of hwsGetAllRepositoriesCompletedEventArgs)
        
        Public Event hwsGetAllRepositoriesTypesCompleted As System.EventHandler(Of hwsGetAllRepositoriesTypesCompletedEventArgs)
        
        Public Event hwsGetAllUnitsCompleted As System.EventHandler(Of hwsGetAllUnitsCompletedEventArgs)
        
        Public Event hwsGetAllUnitsReportCompleted As System.EventHandler(Of hwsGetAllUnitsReportCompletedEventArgs)
        
        Public Event hwsGetAllRepositoriesByAccountCompleted As System.EventHandler(Of hwsGetAllRepositoriesByAccountCompletedEventArgs)
        
        Public Event hwsGetRepositoryCompleted As System.EventHandler(Of hwsGetRepositoryCompletedEventArgs)
        
        Public Event hwsGetRepositoryUnitsCompleted As System.EventHandler(Of hwsGetRepositoryUnitsCompletedEventArgs)
        
        Public Event hwsGetRepositoriesCompleted As System.EventHandler(Of hwsGetRepositoriesCompletedEventArgs)
        
        Public Event hwsGetRepositoriesTypesCompleted As System.EventHandler(Of hwsGetRepositoriesTypesCompletedEventArgs)
        
        Public Event hwsGetUnitsCompleted As System.EventHandler(Of hwsGetUnitsCompletedEventArgs)
        
        Public Event hwsGetUnitsReportCompleted As System.EventHandler(Of hwsGetUnitsReportCompletedEventArgs)
        
        ''' <summary>
        ''' First unit deletion event, index 221.
        ''' </summary>
        Public Event hwsDelRepositoryUnitCompleted As System.EventHandler(Of hwsDelRepositoryUnitCompletedEventArgs)
        
        Public Event hwsDelUnitCompleted As System.EventHandler(Of hwsDelUnitCompletedEventArgs)
        
        Public Event hwsDelUnitsDeviceCompleted As System.EventHandler(Of hwsDelUnitsDeviceCompletedEventArgs)
        
        ''' <summary>
        ''' First profile event, index 224.
        ''' </summary>
        Public Event hwsGetProtocolCommandsProfileCompleted As System.EventHandler(Of hwsGetProtocolCommandsProfileCompletedEventArgs)
        
        Public Event hwsGetProtocolEventsProfileCompleted As System.EventHandler(Of hwsGetProtocolEventsProfileCompletedEventArgs)
        
        Public Event hwsGetProtocolParametersProfileCompleted As System.EventHandler(Of hwsGetProtocolParametersProfileCompletedEventArgs)
        
        Public Event hwsGetUnitEventsProfileCompleted As System.EventHandler(Of hwsGetUnitEventsProfileCompletedEventArgs)
        
        Public Event hwsGetUnitsDevicesCompleted As System.EventHandler(Of hwsGetUnitsDevicesCompletedEventArgs)
        
        Public Event hwsGetRepositoryParamsCompleted As System.EventHandler(Of hwsGetRepositoryParamsCompletedEventArgs)
        
        Public Event hwsGetRepositoryParamsStateCompleted As System.EventHandler(Of hwsGetRepositoryParamsStateCompletedEventArgs)
        
        Public Event hwsGetUnitCommandsProfileCompleted As System.EventHandler(Of hwsGetUnitCommandsProfileCompletedEventArgs)
        
        Public Event hwsGetUnitConfigCompleted As System.EventHandler(Of hwsGetUnitConfigCompletedEventArgs)
        
        Public Event hwsGetUnitParametersProfileCompleted As System.EventHandler(Of hwsGetUnitParametersProfileCompletedEventArgs)
        
        Public Event hwsNewRepositoryUnitCompleted As System.EventHandler(Of hwsNewRepositoryUnitCompletedEventArgs)
        
        Public Event hwsNewUnitCompleted As System.EventHandler(Of hwsNewUnitCompletedEventArgs)
        
        Public Event hwsNewUnitsDeviceCompleted As System.EventHandler(Of hwsNewUnitsDeviceCompletedEventArgs)
        
        ''' <summary>
        ''' First profile Set event, index 237.
        ''' </summary>
        Public Event hwsSetProtocolCommandProfileCompleted As System.EventHandler(Of hwsSetProtocolCommandProfileCompletedEventArgs)
        
        Public Event hwsSetProtocolEventProfileCompleted As System.EventHandler(Of hwsSetProtocolEventProfileCompletedEventArgs)
        
        Public Event hwsSetProtocolParameterProfileCompleted As System.EventHandler(Of hwsSetProtocolParameterProfileCompletedEventArgs)
        
        Public Event hwsSetUnitCommandProfileCompleted As System.EventHandler(Of hwsSetUnitCommandProfileCompletedEventArgs)
        
        Public Event hwsSetUnitDomainCompleted As System.EventHandler(Of hwsSetUnitDomainCompletedEventArgs)
        
        Public Event hwsSetUnitEventProfileCompleted As System.EventHandler(Of hwsSetUnitEventProfileCompletedEventArgs)
        
        Public Event hwsSetUnitParameterProfileCompleted As System.EventHandler(Of hwsSetUnitParameterProfileCompletedEventArgs)
        
        Public Event hwsSetUnitsDeviceCompleted As System.EventHandler(Of hwsSetUnitsDeviceCompletedEventArgs)
        
        Public Event hwsSetUnitStatusCompleted As System.EventHandler(Of hwsSetUnitStatusCompletedEventArgs)
        
        ''' <summary>
        ''' First account event, index 246.
        ''' </summary>
        Public Event hwsDelAccountCompleted As System.EventHandler(Of hwsDelAccountCompletedEventArgs)
        
        Public Event hwsGetAccountCompleted As System.EventHandler(Of hwsGetAccountCompletedEventArgs)
        
        ''' <summary>
        ''' Event for the underscore twin hwsGetAccount_, index 248.
        ''' </summary>
        Public Event hwsGetAccount_Completed As System.EventHandler(Of hwsGetAccount_CompletedEventArgs)
        
        Public Event hwsGetAccountsCompleted As System.EventHandler(Of hwsGetAccountsCompletedEventArgs)
        
        Public Event hwsGetAccounts_Completed As System.EventHandler(Of hwsGetAccounts_CompletedEventArgs)
        
        Public Event hwsGetAccountsStatusCompleted As System.EventHandler(Of hwsGetAccountsStatusCompletedEventArgs)
        
        Public Event hwsGetTimeZonesCompleted As System.EventHandler(Of hwsGetTimeZonesCompletedEventArgs)
        
        Public Event hwsNewAccountCompleted As System.EventHandler(Of hwsNewAccountCompletedEventArgs)
        
        Public Event hwsNewAccount_Completed As System.EventHandler(Of hwsNewAccount_CompletedEventArgs)
        
        Public Event hwsSetAccountCompleted As System.EventHandler(Of hwsSetAccountCompletedEventArgs)
        
        Public Event hwsSetAccount_Completed As System.EventHandler(Of hwsSetAccount_CompletedEventArgs)
        
        Public Event hwsSetRepositoryAccountCompleted As System.EventHandler(Of hwsSetRepositoryAccountCompletedEventArgs)
        
        ''' <summary>
        ''' First rule event, index 258.
        ''' </summary>
        Public Event hwsDelRuleCompleted As System.EventHandler(Of hwsDelRuleCompletedEventArgs)
        
        Public Event hwsGetRuleCompleted As System.EventHandler(Of hwsGetRuleCompletedEventArgs)
        
        Public Event hwsGetRulesCompleted As System.EventHandler(Of hwsGetRulesCompletedEventArgs)
        
        Public Event hwsGetUnitRulesCompleted As System.EventHandler(Of hwsGetUnitRulesCompletedEventArgs)
        
        Public Event hwsNewRuleCompleted As System.EventHandler(Of hwsNewRuleCompletedEventArgs)
        
        Public Event hwsSetRuleCompleted As System.EventHandler(Of hwsSetRuleCompletedEventArgs)
        
        ''' <summary>
        ''' First system fence event, index 264.
        ''' </summary>
        Public Event hwsDelSystemFenceCompleted As System.EventHandler(Of hwsDelSystemFenceCompletedEventArgs)
        
        Public Event hwsDelSystemFenceAttributionCompleted As System.EventHandler(Of hwsDelSystemFenceAttributionCompletedEventArgs)
        
        Public Event hwsDelSystemRuleCompleted As System.EventHandler(Of hwsDelSystemRuleCompletedEventArgs)
        
        Public Event hwsGetSystemFenceCompleted As System.EventHandler(Of hwsGetSystemFenceCompletedEventArgs)
        
        Public Event hwsGetSystemFencesCompleted As System.EventHandler(Of hwsGetSystemFencesCompletedEventArgs)
        
        Public Event hwsGetSystemFencesAttributionsCompleted As System.EventHandler(Of hwsGetSystemFencesAttributionsCompletedEventArgs)
        
        Public Event hwsGetSystemRuleCompleted As System.EventHandler(Of hwsGetSystemRuleCompletedEventArgs)
        
        Public Event hwsGetSystemRulesCompleted As System.EventHandler(Of hwsGetSystemRulesCompletedEventArgs)
        
        Public Event hwsNewSystemFenceCompleted As System.EventHandler(Of hwsNewSystemFenceCompletedEventArgs)
        
        Public Event hwsNewSystemFenceAttributionCompleted As System.EventHandler(Of hwsNewSystemFenceAttributionCompletedEventArgs)
        
        Public Event hwsNewSystemRuleCompleted As System.EventHandler(Of hwsNewSystemRuleCompletedEventArgs)
        
        Public Event hwsSetSystemFenceCompleted As System.EventHandler(Of hwsSetSystemFenceCompletedEventArgs)
        
        ''' <summary>
        ''' First camera event, index 276.
        ''' </summary>
        Public Event hwsDelUnitCameraCompleted As System.EventHandler(Of hwsDelUnitCameraCompletedEventArgs)
        
        Public Event hwsGetRepositoryCamerasCompleted As System.EventHandler(Of hwsGetRepositoryCamerasCompletedEventArgs)
        
        Public Event hwsGetUnitCamerasCompleted As System.EventHandler(Of hwsGetUnitCamerasCompletedEventArgs)
        
        Public Event hwsGetRepositoriesWithCamerasCompleted As System.EventHandler(Of hwsGetRepositoriesWithCamerasCompletedEventArgs)
        
        Public Event hwsNewUnitCameraCompleted As System.EventHandler(Of hwsNewUnitCameraCompletedEventArgs)
        
        Public Event hwsSetUnitCameraCompleted As System.EventHandler(Of hwsSetUnitCameraCompletedEventArgs)
        
        ''' <summary>
        ''' hwsDelVehicleCompleted at index 282, paired with the second-to-last trio.
        ''' </summary>
        Public Event hwsDelVehicleCompleted As System.EventHandler(Of hwsDelVehicleCompletedEventArgs)
        
        ''' <summary>
        ''' Last event, index 283, paired with the hwsDelVehicleBrand trio, the last of the 284.
        ''' </summary>
        Public Event hwsDelVehicleBrandCompleted As System.EventHandler(Of hwsDelVehicleBrandCompletedEventArgs)
        
    End Class
    
End Namespace
