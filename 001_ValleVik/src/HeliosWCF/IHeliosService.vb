' Service contract of the Helios web service, as the generated HeliosServiceClient implements it.
' The Helios stand-in (stubs/HeliosServer) does not compile this file; it shares only ReturnInfo.vb.
Namespace HeliosWCF

    ''' <summary>
    ''' The contract's wire identity is this Name and Namespace, while ConfigurationName is the
    ''' string that an endpoint's contract setting in the configuration must match. Renaming the VB
    ''' interface changes neither value, but editing these strings breaks the match with the service
    ''' or with the configuration.
    ''' </summary>
    <System.ServiceModel.ServiceContractAttribute(Namespace:="http://tempuri.org/", Name:="IHeliosService", ConfigurationName:="HeliosWCF.IHeliosService")>  _
    Public Interface IHeliosService

        ''' <summary>
        ''' With no arguments, the attribute names the operation after the method. The action sent
        ''' to the service is built from the contract namespace, the contract Name and that method
        ''' name, so renaming the method stops calls from reaching the service. Parameters travel in
        ''' order under their own names, and all are strings, so the caller formats every ID, number
        ''' and coordinate. This operation takes the same single RouteID as hwsGetReferencesByRoute.
        ''' The trailing underscore keeps the two distinct, since a contract cannot hold two
        ''' operations with one name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByRoute_(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        ''' <summary>
        ''' AsyncPattern:=True makes this Begin method, together with its End method, an
        ''' asynchronous form of the same operation as the synchronous method above; WCF drops the
        ''' Begin prefix to find the operation name. The callback and asyncState are not sent. The
        ''' callback runs when the reply arrives, possibly on a thread other than the caller's, and
        ''' asyncState comes back as the AsyncState of the IAsyncResult.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByRoute_(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ''' <summary>
        ''' End methods carry no attribute; WCF pairs them with their Begin method by name. Call it
        ''' once, with the IAsyncResult that the matching Begin returned. It blocks until the reply
        ''' arrives if it has not yet, and any fault or communication error is raised here rather
        ''' than at Begin.
        ''' </summary>
        Function EndhwsGetReferencesByRoute_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Keyed by TypeID alone. hwsGetReferencesByTypeAndCoordinates takes the same TypeID,
        ''' followed by a point and a radius.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByType(ByVal SessionID As String, ByVal TypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByType(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByType(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single TypeID as hwsGetReferencesByType. Only the operation name differs, so
        ''' switching between the two needs no change to the arguments.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByType_(ByVal SessionID As String, ByVal TypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByType_(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByType_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The order is TypeID, then latitude before longitude, then Radius. These are strings like
        ''' every other parameter, so the decimal separator is whatever the caller's conversion to
        ''' text produces.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByTypeAndCoordinates(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByTypeAndCoordinates(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByTypeAndCoordinates(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Identical parameter list to hwsGetReferencesByTypeAndCoordinates, in the same order,
        ''' under a separate operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByTypeAndCoordinates_(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByTypeAndCoordinates_(ByVal SessionID As String, ByVal TypeID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByTypeAndCoordinates_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes no filter at all. hwsNewReferenceType, hwsSetReferenceType and hwsDelReferenceType
        ''' work on single reference types by Type text or TypeID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesTypes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesTypes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Eighteen values follow SessionID, from Reference to RiskID, and there is no ReferenceID
        ''' among them, so the caller does not pass a key. hwsSetReference takes the same eighteen
        ''' in the same order after a ReferenceID, so a change to one list must be mirrored in the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewReference(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String) As ReturnInfo
        ''' <summary>
        ''' The Begin form must repeat the synchronous parameters exactly, in the same order, before
        ''' callback and asyncState. WCF rejects a contract whose synchronous and asynchronous forms
        ''' of one operation disagree, so a parameter added to one form has to be added to the
        ''' other.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewReference(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewReference(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The hwsNewReference list with AccountID appended as the nineteenth value. Every earlier
        ''' position is unchanged, so a call moves between the two by adding the last argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewReference_(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewReference_(ByVal SessionID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewReference_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Type and Icon only. hwsSetReferenceType takes the same two after a TypeID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewReferenceType(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewReferenceType(ByVal SessionID As String, ByVal Type As String, ByVal Icon As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewReferenceType(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ReferenceID comes right after SessionID, then the eighteen values of hwsNewReference in
        ''' the same order. No value can be skipped, since every parameter is required.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String) As ReturnInfo
        ''' <summary>
        ''' As with every Begin method here, callback and asyncState come after the last data
        ''' parameter, so the data arguments keep the positions they have in hwsSetReference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetReference(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsSetReference with AccountID appended last, mirroring how hwsNewReference_ extends
        ''' hwsNewReference.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal Reference As String, ByVal Address As String, ByVal Number As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Note As String, ByVal AreaType As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Polygon As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal TypeID As String, ByVal RiskID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetReference_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' TypeID leads, then Type and Icon in the order hwsNewReferenceType uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal Type As String, ByVal Icon As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetReferenceType(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Deletes by the RouteID key, the same key that hwsGetRoute, hwsGetRouteItems,
        ''' hwsGetRouteWithItems and hwsSetRoute take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelRoute(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetAllRoutes and hwsGetRoutes both take only SessionID. Nothing in their signatures
        ''' separates them; only the operation name does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllRoutes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllRoutes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RouteID, the same argument that hwsGetRouteItems and hwsGetRouteWithItems take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRoute(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRoutes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRoutes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Route here is name text, not the RouteID key that hwsGetRoute takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRoutesByName(ByVal SessionID As String, ByVal Route As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRoutesByName(ByVal SessionID As String, ByVal Route As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRoutesByName(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes the RouteID as hwsGetRoute does. hwsNewRouteItem adds items one per call under
        ''' that same RouteID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRouteItems(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRouteItems(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRouteItems(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same argument as hwsGetRoute and hwsGetRouteItems. Only the operation name distinguishes
        ''' the three.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRouteWithItems(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRouteWithItems(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRouteWithItems(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Nine values follow SessionID, from Route to TypeID, with RiskID before TypeID.
        ''' hwsSetRoute repeats them in this order after a RouteID. Coordinates is one string, so
        ''' the caller packs a whole list of points into text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewRoute(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As ReturnInfo
        ''' <summary>
        ''' Same nine values as the synchronous form before callback and asyncState. The two must
        ''' stay identical for WCF to treat them as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewRoute(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Adds one item per call, placed by Sequence under RouteID and pointing at ReferenceID.
        ''' Compared with hwsNewScheduleItem, it also carries StoppedTime between ArrivalTime and
        ''' DepartureTime, and DrivingTime last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewRouteItem(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewRouteItem(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewRouteItem(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RouteID first, then the nine hwsNewRoute values in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DriverID, then the period as StartDate and EndDate. The telemetry operations use these
        ''' names, while most reports use StartDateTime and EndDateTime, and parameter names are
        ''' part of the message.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTelemetryByDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTelemetryByDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTelemetryByDriver(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Just the period, with no driver or vehicle filter, using the same StartDate and EndDate
        ''' pair as hwsGetTelemetryByDriver.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTelemetryComparison(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTelemetryComparison(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTelemetryComparison(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. The matching setter, hwsSetTelemetryLimits, takes three values,
        ''' Limit1 to Limit3.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTelemetryLimits(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTelemetryLimits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTelemetryLimits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Keyed by the BrandID and ModelID pair, the same pair that hwsSetTelemetryWeight takes
        ''' first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTelemetryWeight(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Exactly three positional limits, all required on every call. None can be left out to
        ''' keep a stored value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetTelemetryLimits(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetTelemetryLimits(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetTelemetryLimits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' BrandID and ModelID select the entry, followed by twenty values, Par1 to Par20, that
        ''' must all be passed on every call. Par1 is the fourth argument, counting SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String) As ReturnInfo
        ''' <summary>
        ''' The Begin form carries the same twenty-three data parameters in the same order. Any
        ''' change to the list must be made here and in the synchronous form together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetTelemetryWeight(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A model is addressed by BrandID and ModelID together, as in hwsSetVehicleModel.
        ''' hwsDelVehicleBrand takes the brand alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelVehicleModel(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RID is the record key, the same one hwsSetVehicle and hwsDelVehicle take. It is a
        ''' different parameter from the VehicleID that hwsGetVehiclesByID takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehicle(ByVal SessionID As String, ByVal RID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehicle(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No filter. The filtered lists come from hwsGetVehiclesByID, hwsGetVehiclesByAccountID
        ''' and hwsGetVehiclesByPlate, each with one text argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehicles(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehicles(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehicles(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Searches by VehicleID, the same name as the first value hwsNewVehicle takes. It is not
        ''' the RID key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesByID(ByVal SessionID As String, ByVal VehicleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesByID(ByVal SessionID As String, ByVal VehicleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesByID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' AccountID as text, the same name hwsNewVehicle uses in its third position.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesByAccountID(ByVal SessionID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesByAccountID(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesByAccountID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Plate as text, the name hwsNewVehicle and hwsSetVehicle also use for the plate value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesByPlate(ByVal SessionID As String, ByVal Plate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesByPlate(ByVal SessionID As String, ByVal Plate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesByPlate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes no argument. Models are fetched per brand through hwsGetVehiclesModels instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesBrands(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesBrands(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesBrands(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsNewVehicle and hwsSetVehicle take a ColorID among their values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesColors(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesColors(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesColors(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsNewVehicle and hwsSetVehicle take a FuelID among their values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesFuels(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesFuels(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesFuels(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Models are listed per BrandID, matching how hwsNewVehicleModel, hwsSetVehicleModel and
        ''' hwsDelVehicleModel all take the brand first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesModels(ByVal SessionID As String, ByVal BrandID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesModels(ByVal SessionID As String, ByVal BrandID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesModels(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsNewVehicle and hwsSetVehicle take a PlateTypeID as their last value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesPlatesTypes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesPlatesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesPlatesTypes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsNewVehicle and hwsSetVehicle take a StatusID among their values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesStatus(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The parameter is named RepositoryTypeID, not TypeID as in hwsNewVehicle. The message
        ''' carries the name written here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetVehiclesTypes(ByVal SessionID As String, ByVal RepositoryTypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetVehiclesTypes(ByVal SessionID As String, ByVal RepositoryTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetVehiclesTypes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Twenty values follow SessionID, from VehicleID to PlateTypeID, and there is no RID among
        ''' them. hwsSetVehicle takes these twenty in the same order after RID, and hwsNewVehicle_
        ''' inserts RepositoryGroupID after AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewVehicle(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ReturnInfo
        ''' <summary>
        ''' The Begin form lists the same twenty values before callback and asyncState. It must
        ''' change whenever the synchronous list does.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewVehicle(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewVehicle(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsNewVehicle with RepositoryGroupID inserted after AccountID, so every argument from
        ''' SubTypeID on moves one place right. A call written for hwsNewVehicle must gain this
        ''' argument in the fourth data position, not at the end.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewVehicle_(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewVehicle_(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewVehicle_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only the Brand text. hwsSetVehicleBrand and hwsDelVehicleBrand then address the
        ''' brand by BrandID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewVehicleBrand(ByVal SessionID As String, ByVal Brand As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewVehicleBrand(ByVal SessionID As String, ByVal Brand As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewVehicleBrand(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A model is created under a BrandID, which comes before the Model text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewVehicleModel(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RID leads as the key. The VehicleID after it is one of the twenty stored values of
        ''' hwsNewVehicle, which follow in the same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetVehicle(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RID, then the hwsNewVehicle_ list, with RepositoryGroupID after AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetVehicle_(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetVehicle_(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetVehicle_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' BrandID as the key, then the new Brand text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetVehicleBrand(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' BrandID and ModelID together identify the model, followed by the Model text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetVehicleModel(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryGroupID is the key, as in hwsGetRepositoryGroup and hwsSetRepositoryGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelRepositoryGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. Single groups are read with hwsGetRepositoryGroup by RepositoryGroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryGroups(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryGroups(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryGroups(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Four values: the name, the icon, the note and a TimeZoneID. hwsSetRepositoryGroup takes
        ''' them in the same order after the ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewRepositoryGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryGroupID first, then the four values of hwsNewRepositoryGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetRepositoryGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DriverID is the key, shared with hwsGetDriver and hwsSetDriver.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelDriver(ByVal SessionID As String, ByVal DriverID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelDriver(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetDriver(ByVal SessionID As String, ByVal DriverID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetDriver(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No filter. hwsGetDriversByName filters by name text, and hwsGetDriver reads one driver
        ''' by DriverID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetDrivers(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetDrivers(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetDrivers(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Driver is name text here. hwsGetDriver takes the DriverID key instead.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetDriversByName(ByVal SessionID As String, ByVal Driver As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetDriversByName(ByVal SessionID As String, ByVal Driver As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetDriversByName(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsNewDriver and hwsSetDriver take a StatusID among their values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetDriversStatus(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetDriversStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetDriversStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Twenty values follow SessionID, from Driver to CityID. The three Identification fields
        ''' and the two DriverLicense fields are separate numbered parameters. hwsSetDriver repeats
        ''' all twenty after DriverID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewDriver(ByVal SessionID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        ''' <summary>
        ''' Same twenty values in the same order before callback and asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewDriver(ByVal SessionID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewDriver(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DriverID first, then the twenty values of hwsNewDriver in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal Driver As String, ByVal Address As String, ByVal Region As String, ByVal ZIPCode As String, ByVal Phone As String, ByVal EMail As String, ByVal Identification1 As String, ByVal Identification2 As String, ByVal Identification3 As String, ByVal DriverLicense1 As String, ByVal DriverLicense2 As String, ByVal Category As String, ByVal Expires As String, ByVal BirthDate As String, ByVal Note As String, ByVal IButton As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetDriver(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' MacroTxID is the key, shared with hwsGetMacroTx and hwsSetMacroTx.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelMacroTx(ByVal SessionID As String, ByVal MacroTxID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelMacroTx(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetMacroTx(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No filter. hwsGetMacroTx reads one by MacroTxID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetMacrosTx(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetMacrosTx(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetMacrosTx(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The period comes first and RepositoryID last, unlike hwsGetFuelSupplyByRepository, where
        ''' RepositoryID leads. A call written positionally must follow each signature's own order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetMessagesTx(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetMessagesTx(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetMessagesTx(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID, like hwsGetRepositoriesWithCameras.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoriesWithMdt(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoriesWithMdt(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoriesWithMdt(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only the MacroTx text. hwsSetMacroTx takes the same text after a MacroTxID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewMacroTx(ByVal SessionID As String, ByVal MacroTx As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewMacroTx(ByVal SessionID As String, ByVal MacroTx As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewMacroTx(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' MacroTxID, then the replacement MacroTx text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetMacroTx(ByVal SessionID As String, ByVal MacroTxID As String, ByVal MacroTx As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetMacroTx(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The only input is SessionID, so no period or repository narrows the report.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetKmReport(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetKmReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetKmReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Keyed by UnitID. Operations such as hwsGetRepository take a repository ID instead, so a
        ''' repository ID cannot simply be passed here.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetPosition(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetPosition(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetPosition(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetTrackingGridShort, hwsGetTrackingGrid and hwsGetTrackingGrid_ all take only
        ''' SessionID. Only the operation name selects which one answers.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingGridShort(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingGridShort(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingGridShort(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingGrid(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingGrid(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingGrid(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameters as hwsGetTrackingGrid, under a separate operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingGrid_(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingGrid_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingGrid_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' MsgID selects the record, and Address is the text to store for it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetAddress(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetAddress(ByVal SessionID As String, ByVal MsgID As String, ByVal Address As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetAddress(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, then the Note text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetRepositoryNote(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetRepositoryNote(ByVal SessionID As String, ByVal RepositoryID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetRepositoryNote(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' FSID is the key, shared with hwsGetFuelSupply and hwsSetFuelSupply.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelFuelSupply(ByVal SessionID As String, ByVal FSID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelFuelSupply(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The period is named StartDateTime and EndDateTime, like the other report operations
        ''' outside telemetry and schedules.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetFuelConsumption(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetFuelConsumption(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetFuelConsumption(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single FSID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetFuelSupply(ByVal SessionID As String, ByVal FSID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetFuelSupply(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same period parameters as hwsGetFuelConsumption. hwsGetFuelSupplyByRepository adds a
        ''' RepositoryID before them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetFuelSupplyByInterval(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetFuelSupplyByInterval(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetFuelSupplyByInterval(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID leads, then the period.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetFuelSupplyByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetFuelSupplyByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetFuelSupplyByRepository(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Six values, with RepositoryID last. Odometer, liters and value are all text, so the
        ''' caller decides their number format. hwsSetFuelSupply puts FSID first and keeps the rest
        ''' in this order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewFuelSupply(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewFuelSupply(ByVal SessionID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewFuelSupply(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' FSID first, then the six values of hwsNewFuelSupply, still with RepositoryID last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetFuelSupply(ByVal SessionID As String, ByVal FSID As String, ByVal FSDate As String, ByVal FSOdometer As String, ByVal FSLiters As String, ByVal FSValue As String, ByVal FSOrigin As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetFuelSupply(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UnitID, then two list strings, EventsList before ParamsList, then the period. Each list
        ''' is a single string, so the caller packs several IDs into one value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetParametersReport(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetParametersReport(ByVal SessionID As String, ByVal UnitID As String, ByVal EventsList As String, ByVal ParamsList As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetParametersReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID. hwsGetUnitParameters takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitEvents(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitEvents(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitEvents(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID, as in hwsGetUnitEvents.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitParameters(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitParameters(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitParameters(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A tracking attribution is a UserID and RepositoryID pair. Deleting one takes both, in
        ''' the same order as hwsNewTrackingAttribution.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelTrackingAttribution(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No filter. The narrowed lists are hwsGetTrackingAttributionsByRepository and
        ''' hwsGetTrackingAttributionsByUser.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingAttributions(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingAttributions(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingAttributions(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Filters by RepositoryID alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingAttributionsByRepository(ByVal SessionID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingAttributionsByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingAttributionsByRepository(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Filters by UserID alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrackingAttributionsByUser(ByVal SessionID As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrackingAttributionsByUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrackingAttributionsByUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UserID first, then RepositoryID, the same order hwsDelTrackingAttribution uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewTrackingAttribution(ByVal SessionID As String, ByVal UserID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewTrackingAttribution(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' MsgID is the key here. hwsGetEventByMsgID, hwsGetEventStatus, hwsNewAlertNote and the
        ''' hwsSetAlert operations also take a MsgID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAlert(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAlert(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAlert(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. hwsSetAlertOngoing takes a MsgID for a single alert.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAlertsOngoing(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAlertsOngoing(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAlertsOngoing(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument, like hwsGetAlertsOngoing.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAlertsPending(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAlertsPending(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAlertsPending(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The same five filters as hwsGetEventsReport3, in the same order: the period, then
        ''' RepositoriesList, EventsList and SeveritiesList, each list packed into one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAlertsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAlertsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAlertsReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetEventByMsgID and hwsGetEventsByMsgID have identical parameters. Only the operation
        ''' name chooses between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventByMsgID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The period first, then the point and radius in the latitude, longitude, radius order
        ''' that hwsGetReferencesByTypeAndCoordinates also uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventsByCoordinates(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventsByCoordinates(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventsByCoordinates(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single MsgID as hwsGetEventByMsgID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventsByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventsByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventsByMsgID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetEventsReport1 to hwsGetEventsReport3 each grow by one trailing filter. This one
        ''' has the period and RepositoriesList; hwsGetEventsReport2 adds EventsList, and
        ''' hwsGetEventsReport3 adds SeveritiesList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventsReport1(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventsReport1(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventsReport1(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetEventsReport1 with EventsList appended after RepositoriesList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventsReport2(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventsReport2(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventsReport2(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetEventsReport2 with SeveritiesList appended. Its parameters match
        ''' hwsGetAlertsReport exactly.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventsReport3(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventsReport3(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoriesList As String, ByVal EventsList As String, ByVal SeveritiesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventsReport3(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single MsgID. hwsGetCommandStatus has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEventStatus(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEventStatus(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEventStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' MsgID, then the Note text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewAlertNote(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewAlertNote(ByVal SessionID As String, ByVal MsgID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewAlertNote(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Only MsgID. hwsSetAlertOngoing has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetAlertFinalized(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetAlertFinalized(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetAlertFinalized(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Only MsgID, like hwsSetAlertFinalized. Only the operation name chooses between them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetAlertOngoing(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetAlertOngoing(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetAlertOngoing(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetCommandByMsgID and hwsGetCommandsByMsgID take the same single MsgID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommandByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommandByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommandByMsgID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No filter. hwsGetRepositoryCommands narrows by RepositoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommands(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommands(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommands(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameters as hwsGetCommandByMsgID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommandsByMsgID(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommandsByMsgID(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommandsByMsgID(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommandsQueue(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommandsQueue(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommandsQueue(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The period, then a single RepositoryID, then CommandsList packed into one string. Unlike
        ''' the events reports, it takes one repository rather than a RepositoriesList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommandsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommandsReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal RepositoryID As String, ByVal CommandsList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommandsReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single MsgID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCommandStatus(ByVal SessionID As String, ByVal MsgID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCommandStatus(ByVal SessionID As String, ByVal MsgID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCommandStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RepositoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryCommands(ByVal SessionID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryCommands(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryCommands(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' CmdID and UnitID, then Schedule, then ten positional values, Par1 to Par10. All ten must
        ''' be passed on every call, even for a command that uses fewer.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewCommand(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String) As ReturnInfo
        ''' <summary>
        ''' The Begin form carries the same thirteen data parameters before callback and asyncState.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewCommand(ByVal SessionID As String, ByVal CmdID As String, ByVal UnitID As String, ByVal Schedule As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewCommand(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' TripID is the key, shared with hwsGetTrip and hwsSetTrip.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelTrip(ByVal SessionID As String, ByVal TripID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelTrip(ByVal SessionID As String, ByVal TripID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelTrip(ByVal result As System.IAsyncResult) As ReturnInfo

        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTrip(ByVal SessionID As String, ByVal TripID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTrip(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Trip is name text here, not the TripID key.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTripsByName(ByVal SessionID As String, ByVal Trip As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTripsByName(ByVal SessionID As String, ByVal Trip As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTripsByName(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Trip text, the StartDate and EndDate range, a UnitID rather than a repository ID, and a
        ''' Note. hwsSetTrip takes these after a TripID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewTrip(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewTrip(ByVal SessionID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewTrip(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' TripID first, then the five values of hwsNewTrip in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetTrip(ByVal SessionID As String, ByVal TripID As String, ByVal Trip As String, ByVal StartDate As String, ByVal EndDate As String, ByVal UnitID As String, ByVal Note As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetTrip(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Keyed by a ScheduleID, the same kind of key that hwsDelSchedule and hwsGetScheduleItem
        ''' take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCourseAnalysisReport(ByVal SessionID As String, ByVal ScheduleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCourseAnalysisReport(ByVal SessionID As String, ByVal ScheduleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCourseAnalysisReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, then the period. hwsGetStoppedTimeReport has the same shape.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSpeedProfileReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSpeedProfileReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSpeedProfileReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameter list as hwsGetSpeedProfileReport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetStoppedTimeReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetStoppedTimeReport(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetStoppedTimeReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Only the period, with no repository or unit filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTraveledDistanceReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTraveledDistanceReport(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTraveledDistanceReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes a UnitID, not a RepositoryID as hwsGetSpeedProfileReport does, then the period.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSpeedLimits(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSpeedLimits(ByVal SessionID As String, ByVal UnitID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSpeedLimits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ScheduleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSchedule(ByVal SessionID As String, ByVal ScheduleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSchedule(ByVal SessionID As String, ByVal ScheduleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSchedule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A StartDate and EndDate range with no repository filter. hwsDelSchedulesByRepository
        ''' adds a RepositoryID before the range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSchedulesByDate(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSchedulesByDate(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSchedulesByDate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, then the same StartDate and EndDate range as hwsDelSchedulesByDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSchedulesByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSchedulesByRepository(ByVal SessionID As String, ByVal RepositoryID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSchedulesByRepository(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetEmbeddedRoutes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetEmbeddedRoutes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetEmbeddedRoutes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ScheduleDate. hwsGetSchedulesListByDate and hwsGetSchedulesDelaysByDate take
        ''' the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesByDate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A StartDate and EndDate range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesByInterval(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesByInterval(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesByInterval(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A schedule item is addressed by ScheduleID and Sequence, the pair that the delay-reason
        ''' setters also take first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetScheduleItem(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single ScheduleDate as hwsGetSchedulesByDate, under another operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesListByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesListByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesListByDate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ReferenceID, then the StartDate and EndDate range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesReferenceReport(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesReferenceReport(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesReferenceReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Only a StartDate and EndDate range. hwsGetSchedulesReferencesStatistics2 appends a
        ''' RoutesList.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesReferencesStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesReferencesStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesReferencesStatistics(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGetSchedulesReferencesStatistics with RoutesList appended, packed into one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesReferencesStatistics2(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesReferencesStatistics2(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal RoutesList As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesReferencesStatistics2(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The year as text. The month and route variants add Month, then RouteID before both.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesStatisticsYear(ByVal SessionID As String, ByVal Year As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesStatisticsYear(ByVal SessionID As String, ByVal Year As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesStatisticsYear(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Year before Month, both as text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesStatisticsMonth(ByVal SessionID As String, ByVal Year As String, ByVal Month As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesStatisticsMonth(ByVal SessionID As String, ByVal Year As String, ByVal Month As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesStatisticsMonth(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RouteID first, then Year and Month in the order of hwsGetSchedulesStatisticsMonth.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesStatisticsRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesStatisticsRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Year As String, ByVal Month As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesStatisticsRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, a RouteID and the Route text, a StartDate and EndDate range, and WeekDays
        ''' as one string. It takes both a RouteID and a Route text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewSchedule(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewSchedule(ByVal SessionID As String, ByVal RepositoryID As String, ByVal RouteID As String, ByVal Route As String, ByVal StartDate As String, ByVal EndDate As String, ByVal WeekDays As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewSchedule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' TypeID, RepositoryID, Route text and a single ScheduleDate. hwsNewScheduleItem then adds
        ''' items one per call under a ScheduleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewScheduleHeader(ByVal SessionID As String, ByVal TypeID As String, ByVal RepositoryID As String, ByVal Route As String, ByVal ScheduleDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewScheduleHeader(ByVal SessionID As String, ByVal TypeID As String, ByVal RepositoryID As String, ByVal Route As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewScheduleHeader(ByVal result As System.IAsyncResult) As ReturnInfo
        ''' <summary>
        ''' Sequence places the item within ScheduleID. Unlike hwsNewRouteItem, it carries no
        ''' StoppedTime or DrivingTime, so the two item layouts are not interchangeable.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal DepartureTime As String, ByVal Distance As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewScheduleItem(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewScheduleItem(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. The IDs of these reasons are what hwsGetSchedulesArrivalDelays and
        ''' hwsSetScheduleArrivalDelayReason take as ArrivalDelayReasonID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesArrivalDelayReasons(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesArrivalDelayReasons(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesArrivalDelayReasons(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ArrivalDelayReasonID, then the StartDate and EndDate range.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesArrivalDelays(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesArrivalDelays(ByVal SessionID As String, ByVal ArrivalDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesArrivalDelays(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ScheduleDate.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesDelaysByDate(ByVal SessionID As String, ByVal ScheduleDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesDelaysByDate(ByVal SessionID As String, ByVal ScheduleDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesDelaysByDate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A StartDate and EndDate range only.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesDelaysStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesDelaysStatistics(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesDelaysStatistics(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' No argument. The departure counterpart of hwsGetSchedulesArrivalDelayReasons.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesDepartureDelayReasons(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesDepartureDelayReasons(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesDepartureDelayReasons(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DepartureDelayReasonID, then the range, mirroring hwsGetSchedulesArrivalDelays.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesDepartureDelays(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesDepartureDelays(ByVal SessionID As String, ByVal DepartureDelayReasonID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesDepartureDelays(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ReferenceID, then the range, like hwsGetSchedulesReferenceReport.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSchedulesReferenceDelaysStatistics(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSchedulesReferenceDelaysStatistics(ByVal SessionID As String, ByVal ReferenceID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSchedulesReferenceDelaysStatistics(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ScheduleID and Sequence pick the item, and ArrivalDelayReasonID sets its reason.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetScheduleArrivalDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetScheduleArrivalDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetScheduleArrivalDelayReason(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Sets both reasons in one call, arrival before departure, for the item picked by
        ''' ScheduleID and Sequence.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetScheduleDelayReasons(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetScheduleDelayReasons(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal ArrivalDelayReasonID As String, ByVal DepartureDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetScheduleDelayReasons(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same shape as hwsSetScheduleArrivalDelayReason, with DepartureDelayReasonID last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetScheduleDepartureDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetScheduleDepartureDelayReason(ByVal SessionID As String, ByVal ScheduleID As String, ByVal Sequence As String, ByVal DepartureDelayReasonID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetScheduleDepartureDelayReason(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ReferenceID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelReference(ByVal SessionID As String, ByVal ReferenceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelReference(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single TypeID, the same key that hwsSetReferenceType takes.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelReferenceType(ByVal SessionID As String, ByVal TypeID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelReferenceType(ByVal SessionID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelReferenceType(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ReferenceID. hwsGetReference_ takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReference(ByVal SessionID As String, ByVal ReferenceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReference(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReference(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameters as hwsGetReference, under a separate operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReference_(ByVal SessionID As String, ByVal ReferenceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReference_(ByVal SessionID As String, ByVal ReferenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReference_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsGetReferences_ has the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferences(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferences(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferences(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same signature as hwsGetReferences.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferences_(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferences_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferences_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Reference is name text here, not a ReferenceID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByName(ByVal SessionID As String, ByVal Reference As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByName(ByVal SessionID As String, ByVal Reference As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByName(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single Reference text as hwsGetReferencesByName.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByName_(ByVal SessionID As String, ByVal Reference As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByName_(ByVal SessionID As String, ByVal Reference As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByName_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The underscore-free counterpart of hwsGetReferencesByRoute_, with the same single
        ''' RouteID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetReferencesByRoute(ByVal SessionID As String, ByVal RouteID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetReferencesByRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetReferencesByRoute(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSubDomains(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSubDomains(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSubDomains(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsNewUnit takes a HardwareID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetHardwareList(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetHardwareList(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetHardwareList(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ProtocolID, the same key that the protocol profile operations take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetServiceByProtocol(ByVal SessionID As String, ByVal ProtocolID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetServiceByProtocol(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetServiceByProtocol(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The caller supplies the DomainID along with the Domain text and the AllowSub value, all
        ''' as text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal Domain As String, ByVal AllowSub As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewDomain(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The only operation here without a SessionID parameter, so it can be called with no
        ''' session. Its four values are ProductID, Domain, User and Password.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAuthentication(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAuthentication(ByVal ProductID As String, ByVal Domain As String, ByVal User As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAuthentication(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Returns Boolean rather than ReturnInfo, as hwsLogout does. These are the only two
        ''' operations here with another reply type.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsKeepSessionAlive(ByVal SessionID As String) As Boolean
        ''' <summary>
        ''' The asynchronous form keeps the Boolean reply, which its End method returns.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsKeepSessionAlive(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        ''' <summary>
        ''' Returns Boolean to match the synchronous form. A fault still surfaces here as an
        ''' exception, not as False.
        ''' </summary>
        Function EndhwsKeepSessionAlive(ByVal result As System.IAsyncResult) As Boolean

        ''' <summary>
        ''' Returns Boolean, like hwsKeepSessionAlive, and takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsLogout(ByVal SessionID As String) As Boolean
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsLogout(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsLogout(ByVal result As System.IAsyncResult) As Boolean

        ''' <summary>
        ''' Four text values after SessionID: Source, Description, Message and Details.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewException(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewException(ByVal SessionID As String, ByVal Source As String, ByVal Description As String, ByVal Message As String, ByVal Details As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewException(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single GroupID, shared with hwsGetGroup and hwsSetGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelGroup(ByVal SessionID As String, ByVal GroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A group right is the GroupID and RightID pair, in the same order as hwsNewGroupRight.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelGroupRight(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelUser(ByVal SessionID As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UserID first, then GroupID, the same order as hwsNewUserGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelUserGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single GroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetGroup(ByVal SessionID As String, ByVal GroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single GroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetGroupRights(ByVal SessionID As String, ByVal GroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetGroupRights(ByVal SessionID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetGroupRights(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetGroups(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetGroups(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetGroups(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. The RightID values of hwsNewGroupRight and hwsDelGroupRight are of
        ''' this kind.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRights(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRights(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRights(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UserID. hwsGetUser_ takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUser(ByVal SessionID As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUser(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameters as hwsGetUser, under a separate operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUser_(ByVal SessionID As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUser_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UserID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUserGroups(ByVal SessionID As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUserGroups(ByVal SessionID As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUserGroups(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes no UserID, unlike hwsGetUserGroups. Only SessionID goes with the call.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUserRights(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUserRights(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUserRights(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Only the period, named StartDateTime and EndDateTime.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUserLogByDate(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUserLogByDate(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUserLogByDate(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The period first and UserID last. The order differs from hwsGetUserGroups, where UserID
        ''' is the only value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUserLogByUser(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUserLogByUser(ByVal SessionID As String, ByVal StartDateTime As String, ByVal EndDateTime As String, ByVal UserID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUserLogByUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A StatusID as text. hwsGetUsersByStatus_ takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUsersByStatus(ByVal SessionID As String, ByVal StatusID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUsersByStatus(ByVal SessionID As String, ByVal StatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUsersByStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single StatusID as hwsGetUsersByStatus.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUsersByStatus_(ByVal SessionID As String, ByVal StatusID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUsersByStatus_(ByVal SessionID As String, ByVal StatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUsersByStatus_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The brackets only escape the name. The parameter is still Group, as in hwsSetGroup,
        ''' where it is written without them.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewGroup(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewGroup(ByVal SessionID As String, ByVal [Group] As String, ByVal Description As String, ByVal Type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' GroupID, then RightID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewGroupRight(ByVal SessionID As String, ByVal GroupID As String, ByVal RightID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewGroupRight(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Ten values after SessionID, from User to CityID. hwsSetUser takes them after UserID, and
        ''' both underscore variants append AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUser(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUser(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The hwsNewUser list with AccountID appended as the eleventh value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUser_(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUser_(ByVal SessionID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUser_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UserID, then GroupID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUserGroup(ByVal SessionID As String, ByVal UserID As String, ByVal GroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUserGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' GroupID first, then Group, Description and Type in the order of hwsNewGroup.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetGroup(ByVal SessionID As String, ByVal GroupID As String, ByVal Group As String, ByVal Description As String, ByVal Type As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetGroup(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UserID first, then the ten values of hwsNewUser in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUser(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUser(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUser(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsSetUser with AccountID appended last.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUser_(ByVal SessionID As String, ByVal UserID As String, ByVal User As String, ByVal Name As String, ByVal Phone As String, ByVal Address As String, ByVal EMail As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUser_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UserID, then Password, sent as a string parameter like every other value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUserPwd(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUserPwd(ByVal SessionID As String, ByVal UserID As String, ByVal Password As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUserPwd(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single CityID. hwsSetCity also needs the StateID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelCity(ByVal SessionID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelCity(ByVal SessionID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelCity(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single CountryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelCountry(ByVal SessionID As String, ByVal CountryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelCountry(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single StateID. hwsSetState also needs the CountryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelState(ByVal SessionID As String, ByVal StateID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelState(ByVal SessionID As String, ByVal StateID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelState(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single StateID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCitiesByState(ByVal SessionID As String, ByVal StateID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCitiesByState(ByVal SessionID As String, ByVal StateID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCitiesByState(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetCountries(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetCountries(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetCountries(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsNewReference and hwsNewRoute take a RiskID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRisks(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRisks(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRisks(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single CountryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetStatesByCountry(ByVal SessionID As String, ByVal CountryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetStatesByCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetStatesByCountry(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' StateID, then the City text.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewCity(ByVal SessionID As String, ByVal StateID As String, ByVal City As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewCity(ByVal SessionID As String, ByVal StateID As String, ByVal City As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewCity(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Country text, then CountryCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewCountry(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewCountry(ByVal SessionID As String, ByVal Country As String, ByVal CountryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewCountry(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' CountryID, then State text and StateCode.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewState(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewState(ByVal SessionID As String, ByVal CountryID As String, ByVal State As String, ByVal StateCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewState(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' StateID comes before CityID, so a city is addressed together with its state. hwsDelCity
        ''' takes CityID alone.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetCity(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetCity(ByVal SessionID As String, ByVal StateID As String, ByVal CityID As String, ByVal City As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetCity(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' CountryID first, then the two values of hwsNewCountry.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetCountry(ByVal SessionID As String, ByVal CountryID As String, ByVal Country As String, ByVal CountryCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetCountry(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' CountryID before StateID, mirroring the state-before-city order of hwsSetCity.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetState(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetState(ByVal SessionID As String, ByVal CountryID As String, ByVal StateID As String, ByVal State As String, ByVal StateCode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetState(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Eleven text values after SessionID, from Geolang to MaxListSize. An address part that is
        ''' not known still takes its position, since none is optional.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Country As String, ByVal State As String, ByVal County As String, ByVal City As String, ByVal ZIPCode As String, ByVal Street As String, ByVal StreetNum As String, ByVal Type As String, ByVal Name As String, ByVal MaxListSize As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISGeocoding(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A centre and radius, then Width, Height and Format.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISMappingByCentre(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISMappingByCentre(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal Radius As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISMappingByCentre(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The corners are given as LatitudeIE and LongitudeIE, then LatitudeSD and LongitudeSD.
        ''' They are followed by the same Width, Height and Format as hwsGISMappingByCentre.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISMappingByCorners(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISMappingByCorners(ByVal SessionID As String, ByVal LatitudeIE As String, ByVal LongitudeIE As String, ByVal LatitudeSD As String, ByVal LongitudeSD As String, ByVal Width As String, ByVal Height As String, ByVal Format As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISMappingByCorners(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsGISRouting with PointsList inserted between EndPoint and TransportMode. The
        ''' intermediate points are packed into one string.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISMultiStopRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISMultiStopRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal PointsList As String, ByVal TransportMode As String, ByVal Toll As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISMultiStopRouting(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Latitude, Longitude and TransportMode. hwsGISReverseRanking takes the same three in the
        ''' same order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISRanking(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Geolang leads, as in hwsGISGeocoding, followed by latitude and longitude.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISReverseGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISReverseGeocoding(ByVal SessionID As String, ByVal Geolang As String, ByVal Latitude As String, ByVal Longitude As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISReverseGeocoding(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameter list as hwsGISRanking.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISReverseRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISReverseRanking(ByVal SessionID As String, ByVal Latitude As String, ByVal Longitude As String, ByVal TransportMode As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISReverseRanking(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' StartPoint and EndPoint are each one string, so the caller formats each point into text.
        ''' TransportMode and Toll follow.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGISRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGISRouting(ByVal SessionID As String, ByVal StartPoint As String, ByVal EndPoint As String, ByVal TransportMode As String, ByVal Toll As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGISRouting(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsGetAllRepositoriesByAccount narrows by AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllRepositories(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllRepositories(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllRepositories(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsGetRepositoriesTypes adds a Filter.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllRepositoriesTypes(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllRepositoriesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllRepositoriesTypes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllUnits(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllUnits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllUnits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllUnitsReport(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllUnitsReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllUnitsReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAllRepositoriesByAccount(ByVal SessionID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAllRepositoriesByAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAllRepositoriesByAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RID is the key here, as in hwsGetRepositoryUnits.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepository(ByVal SessionID As String, ByVal RID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepository(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepository(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The same RID key as hwsGetRepository.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryUnits(ByVal SessionID As String, ByVal RID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryUnits(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryUnits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositories(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositories(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositories(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Filter is one text value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoriesTypes(ByVal SessionID As String, ByVal Filter As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoriesTypes(ByVal SessionID As String, ByVal Filter As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoriesTypes(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnits(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnits(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitsReport(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitsReport(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitsReport(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The link between a repository and a unit is the RepositoryID and UnitID pair, in the
        ''' order hwsNewRepositoryUnit uses.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelRepositoryUnit(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelUnit(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelUnit(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelUnit(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single DeviceID, the key that hwsSetUnitsDevice takes first.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelUnitsDevice(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ProtocolID. hwsSetProtocolCommandProfile writes entries under it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetProtocolCommandsProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetProtocolCommandsProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetProtocolCommandsProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ProtocolID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetProtocolEventsProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetProtocolEventsProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetProtocolEventsProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single ProtocolID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetProtocolParametersProfile(ByVal SessionID As String, ByVal ProtocolID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetProtocolParametersProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetProtocolParametersProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID. hwsSetUnitEventProfile writes entries under it.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitEventsProfile(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitEventsProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitEventsProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitsDevices(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitsDevices(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitsDevices(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RepositoryID. hwsGetRepositoryParamsState takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryParams(ByVal SessionID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryParams(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryParams(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same single RepositoryID as hwsGetRepositoryParams.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryParamsState(ByVal SessionID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryParamsState(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryParamsState(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitCommandsProfile(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitCommandsProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitCommandsProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitConfig(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitConfig(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitConfig(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitParametersProfile(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitParametersProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitParametersProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, then UnitID, the same order as hwsDelRepositoryUnit.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewRepositoryUnit(ByVal SessionID As String, ByVal RepositoryID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewRepositoryUnit(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' The caller supplies the UnitID, placed after DomainID and HardwareID and before
        ''' UnitStatusID. hwsSetUnitDomain and hwsSetUnitStatus change two of these values later.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUnit(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUnit(ByVal SessionID As String, ByVal DomainID As String, ByVal HardwareID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUnit(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Device text, then DeviceType.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUnitsDevice(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUnitsDevice(ByVal SessionID As String, ByVal Device As String, ByVal DeviceType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUnitsDevice(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' CmdID picks the command, and CmdLabel and CmdVisible give its values.
        ''' hwsSetUnitCommandProfile takes the same three after a UnitID instead of a ProtocolID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetProtocolCommandProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetProtocolCommandProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetProtocolCommandProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' EventID, SeverityID, then EventLabel. Here the label comes last, while the command and
        ''' parameter setters put the label before a visibility value.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetProtocolEventProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetProtocolEventProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetProtocolEventProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' ParID, ParDefault, ParLabel, then ParVisible. hwsSetUnitParameterProfile takes the same
        ''' four after a UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetProtocolParameterProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetProtocolParameterProfile(ByVal SessionID As String, ByVal ProtocolID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetProtocolParameterProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UnitID, then the same three values as hwsSetProtocolCommandProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitCommandProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitCommandProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal CmdID As String, ByVal CmdLabel As String, ByVal CmdVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitCommandProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DomainID comes before UnitID, the opposite of hwsSetUnitStatus, where UnitID leads.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitDomain(ByVal SessionID As String, ByVal DomainID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitDomain(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UnitID, then the same three values as hwsSetProtocolEventProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitEventProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitEventProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal EventID As String, ByVal SeverityID As String, ByVal EventLabel As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitEventProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UnitID, then the same four values as hwsSetProtocolParameterProfile.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitParameterProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitParameterProfile(ByVal SessionID As String, ByVal UnitID As String, ByVal ParID As String, ByVal ParDefault As String, ByVal ParLabel As String, ByVal ParVisible As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitParameterProfile(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' DeviceID first, then the two values of hwsNewUnitsDevice.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitsDevice(ByVal SessionID As String, ByVal DeviceID As String, ByVal Device As String, ByVal DeviceType As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitsDevice(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' UnitID, then UnitStatusID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitStatus(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitStatus(ByVal SessionID As String, ByVal UnitID As String, ByVal UnitStatusID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelAccount(ByVal SessionID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single AccountID. hwsGetAccount_ takes the same argument.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAccount(ByVal SessionID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameters as hwsGetAccount, under a separate operation name.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAccount_(ByVal SessionID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAccount_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsGetAccounts_ has the same signature.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAccounts(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAccounts(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAccounts(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same signature as hwsGetAccounts.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAccounts_(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAccounts_(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAccounts_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetAccountsStatus(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetAccountsStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetAccountsStatus(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsNewAccount and hwsNewRepositoryGroup take a TimeZoneID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetTimeZones(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetTimeZones(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetTimeZones(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Five values: Account, AccountIcon, Note, AccountStatusID and TimeZoneID. hwsSetAccount
        ''' takes the same five after AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewAccount(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewAccount(ByVal SessionID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' This is not an extension of hwsNewAccount: apart from Account, its thirteen values are a
        ''' different set. It spells ZipCode where other operations use ZIPCode, and element names
        ''' are case-sensitive, so the spelling must stay as written.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewAccount_(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewAccount_(ByVal SessionID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewAccount_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' AccountID first, then the five values of hwsNewAccount.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetAccount(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal AccountIcon As String, ByVal Note As String, ByVal AccountStatusID As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' AccountID first, then the thirteen values of hwsNewAccount_, keeping the ZipCode
        ''' spelling.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetAccount_(ByVal SessionID As String, ByVal AccountID As String, ByVal Account As String, ByVal Registration As String, ByVal Name As String, ByVal EMail As String, ByVal Phones As String, ByVal Address As String, ByVal Neighborhood As String, ByVal ZipCode As String, ByVal Notes As String, ByVal StatusID As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetAccount_(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RepositoryID, then AccountID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetRepositoryAccount(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetRepositoryAccount(ByVal SessionID As String, ByVal RepositoryID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetRepositoryAccount(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RuleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RuleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID. hwsGetUnitRules narrows by UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRules(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRules(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRules(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitRules(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitRules(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitRules(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Thirty-six values follow SessionID. They run from Rule and Status, through MainPower to
        ''' EndTime, then ActionMask, TimeInterval and OutputMask. Next come four output groups,
        ''' each of State, ActiveTime, InactiveTime and ToggleTimes, and finally VoiceCall and SMS.
        ''' hwsSetRule takes the same thirty-six after RuleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewRule(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String) As ReturnInfo
        ''' <summary>
        ''' The Begin form repeats all thirty-six values in the same order. Keeping the two lists
        ''' identical is what lets WCF treat them as one operation.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewRule(ByVal SessionID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RuleID first, then the thirty-six values of hwsNewRule in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetRule(ByVal SessionID As String, ByVal RuleID As String, ByVal Rule As String, ByVal Status As String, ByVal MainPower As String, ByVal GPRS As String, ByVal InputMask As String, ByVal InputControl As String, ByVal ReferenceID As String, ByVal ZoneControl As String, ByVal MinSpeed As String, ByVal MaxSpeed As String, ByVal Tolerance As String, ByVal ScheduleControl As String, ByVal DaysOfWeek As String, ByVal StartTime As String, ByVal EndTime As String, ByVal ActionMask As String, ByVal TimeInterval As String, ByVal OutputMask As String, ByVal Output1State As String, ByVal Output1ActiveTime As String, ByVal Output1InactiveTime As String, ByVal Output1ToggleTimes As String, ByVal Output2State As String, ByVal Output2ActiveTime As String, ByVal Output2InactiveTime As String, ByVal Output2ToggleTimes As String, ByVal Output3State As String, ByVal Output3ActiveTime As String, ByVal Output3InactiveTime As String, ByVal Output3ToggleTimes As String, ByVal Output4State As String, ByVal Output4ActiveTime As String, ByVal Output4InactiveTime As String, ByVal Output4ToggleTimes As String, ByVal VoiceCall As String, ByVal SMS As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single FenceID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSystemFence(ByVal SessionID As String, ByVal FenceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSystemFence(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' FenceID, then RepositoryID, in the same order as hwsNewSystemFenceAttribution.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSystemFenceAttribution(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RuleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelSystemRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelSystemRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelSystemRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single FenceID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSystemFence(ByVal SessionID As String, ByVal FenceID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSystemFence(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSystemFences(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSystemFences(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSystemFences(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSystemFencesAttributions(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSystemFencesAttributions(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSystemFencesAttributions(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RuleID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSystemRule(ByVal SessionID As String, ByVal RuleID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSystemRule(ByVal SessionID As String, ByVal RuleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSystemRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetSystemRules(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetSystemRules(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetSystemRules(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Fourteen values. HasWeekdays, HasTime, HasDelay and HasEMails each come right before the
        ''' values they go with; TimeIni and TimeEnd both follow HasTime. Operator is a reserved VB
        ''' keyword, so it is bracketed here, but the message still names it Operator.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewSystemFence(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewSystemFence(ByVal SessionID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewSystemFence(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' FenceID, then RepositoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewSystemFenceAttribution(ByVal SessionID As String, ByVal FenceID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewSystemFenceAttribution(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RuleConditions and RuleActions are each a single string, after the AccountID,
        ''' RepositoryID and SeverityID values.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewSystemRule(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewSystemRule(ByVal SessionID As String, ByVal Rule As String, ByVal AccountID As String, ByVal RepositoryID As String, ByVal SeverityID As String, ByVal RuleConditions As String, ByVal RuleActions As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewSystemRule(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' FenceID first, then the fourteen values of hwsNewSystemFence in order.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetSystemFence(ByVal SessionID As String, ByVal FenceID As String, ByVal Fence As String, ByVal [Operator] As String, ByVal HasWeekdays As String, ByVal Weekdays As String, ByVal HasTime As String, ByVal TimeIni As String, ByVal TimeEnd As String, ByVal HasDelay As String, ByVal Delay As String, ByVal HasEMails As String, ByVal EMails As String, ByVal AccountID As String, ByVal ReferenceID As String, ByVal SeverityID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetSystemFence(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A camera is addressed by UnitID and CameraID together.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelUnitCamera(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single RepositoryID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoryCameras(ByVal SessionID As String, ByVal RepositoryID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoryCameras(ByVal SessionID As String, ByVal RepositoryID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoryCameras(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' A single UnitID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetUnitCameras(ByVal SessionID As String, ByVal UnitID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetUnitCameras(ByVal SessionID As String, ByVal UnitID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetUnitCameras(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes only SessionID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsGetRepositoriesWithCameras(ByVal SessionID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsGetRepositoriesWithCameras(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsGetRepositoriesWithCameras(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' hwsNewUnitCamera and hwsSetUnitCamera take the identical list: UnitID and CameraID, then
        ''' Name and Url. The caller supplies the CameraID on creation too.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsNewUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsNewUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsNewUnitCamera(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Same parameter list as hwsNewUnitCamera. Only the operation name tells creation from
        ''' update.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsSetUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsSetUnitCamera(ByVal SessionID As String, ByVal UnitID As String, ByVal CameraID As String, ByVal Name As String, ByVal Url As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsSetUnitCamera(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' RID, the same key that hwsGetVehicle and hwsSetVehicle take.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelVehicle(ByVal SessionID As String, ByVal RID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelVehicle(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelVehicle(ByVal result As System.IAsyncResult) As ReturnInfo

        ''' <summary>
        ''' Takes BrandID alone, while hwsDelVehicleModel needs both the brand and the model ID.
        ''' </summary>
        <System.ServiceModel.OperationContractAttribute()>  _
        Function hwsDelVehicleBrand(ByVal SessionID As String, ByVal BrandID As String) As ReturnInfo
        <System.ServiceModel.OperationContractAttribute(AsyncPattern:=True)>  _
        Function BeginhwsDelVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
        Function EndhwsDelVehicleBrand(ByVal result As System.IAsyncResult) As ReturnInfo

    End Interface
End Namespace
