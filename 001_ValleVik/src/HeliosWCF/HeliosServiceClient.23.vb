' Exposes vehicle-related operations of the remote service (listing vehicle types, creating
' vehicles, brands and models, and updating a vehicle) as three calling styles on the WCF client.
' Synchronous methods and Begin/End pairs hand their arguments straight to the typed channel that
' ClientBase holds. Each event-based XxxAsync method packs its arguments into an object array and
' passes it, with three cached private delegates, to ClientBase.InvokeAsync. The base class then
' runs OnBegin (which unpacks the array by position), OnEnd (which wraps the reply in an array),
' and finally OnXxxCompleted, which raises the public Completed event. Array positions written in
' XxxAsync must match the indexes read in OnBegin.
Option Strict On
Option Explicit On


Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Last stage of the event-based get-vehicle-types call, run by ClientBase.InvokeAsync
        ''' after the end delegate has finished. The state object it receives is the base class's
        ''' completion argument, whose Results array is the one produced by the end delegate.
        ''' </summary>
        Private Sub OnhwsGetVehiclesTypesCompleted(ByVal state As Object)
            ' hwsGetVehiclesTypesCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. When no handler is attached it is Nothing, so the cast and the new
            ' event-args object are skipped entirely.
            If (Not (Me.hwsGetVehiclesTypesCompletedEvent) Is Nothing) Then
                ' The cast holds because InvokeAsync always passes its own
                ' InvokeAsyncCompletedEventArgs as the state for the completion callback. A call
                ' from anywhere else with a different state type would throw InvalidCastException
                ' here.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' All four values are copied into the operation-specific args type: results,
                ' error, cancelled flag and user state. When the end step failed, Error is set,
                ' and handlers should check it before reading any result.
                RaiseEvent hwsGetVehiclesTypesCompleted(Me, New hwsGetVehiclesTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Handlers then cannot tell
        ''' overlapping calls apart by UserState.
        ''' </summary>
        Public Sub hwsGetVehiclesTypesAsync(ByVal SessionID As String, ByVal RepositoryTypeID As String)
            Me.hwsGetVehiclesTypesAsync(SessionID, RepositoryTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the call without blocking; the outcome arrives only through the
        ''' hwsGetVehiclesTypesCompleted event. userState comes back unchanged as e.UserState, which
        ''' lets a caller match replies to requests when several calls are in flight.
        ''' </summary>
        Public Sub hwsGetVehiclesTypesAsync(ByVal SessionID As String, ByVal RepositoryTypeID As String, ByVal userState As Object)
            ' The three delegates are built on first use and kept in fields, so repeated calls on
            ' the same client reuse one delegate instance each instead of allocating new ones.
            If (Me.onBeginhwsGetVehiclesTypesDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesTypesDelegate = AddressOf Me.OnBeginhwsGetVehiclesTypes
            End If
            If (Me.onEndhwsGetVehiclesTypesDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesTypesDelegate = AddressOf Me.OnEndhwsGetVehiclesTypes
            End If
            If (Me.onhwsGetVehiclesTypesCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesTypesCompletedDelegate = AddressOf Me.OnhwsGetVehiclesTypesCompleted
            End If
            ' The array order must be SessionID at index 0 and RepositoryTypeID at index 1,
            ' because the begin delegate reads its arguments back by those positions.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesTypesDelegate, New Object() {SessionID, RepositoryTypeID}, Me.onEndhwsGetVehiclesTypesDelegate, Me.onhwsGetVehiclesTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns the service's ReturnInfo directly. Any communication or
        ''' service fault is thrown to the caller here, not reported through an event.
        ''' </summary>
        Public Function hwsNewVehicle(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewVehicle
            Return MyBase.Channel.hwsNewVehicle(SessionID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
        End Function
        
        ''' <summary>
        ''' Begin half of the asynchronous-programming-model pair, hidden from default IntelliSense
        ''' by the Advanced attribute. callback and asyncState go to the channel unchanged, and the
        ''' returned IAsyncResult must later be passed to EndhwsNewVehicle.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewVehicle(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewVehicle
            Return MyBase.Channel.BeginhwsNewVehicle(SessionID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsNewVehicle and yields its ReturnInfo. Any fault
        ''' raised during the remote call surfaces here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewVehicle(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewVehicle
            Return MyBase.Channel.EndhwsNewVehicle(result)
        End Function
        
        ''' <summary>
        ''' Adapter that lets InvokeAsync, which only deals in object arrays, drive the typed Begin
        ''' method. It expects exactly the 21-element array built by hwsNewVehicleAsync.
        ''' </summary>
        Private Function OnBeginhwsNewVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' CType on an Object to String accepts Nothing, so an argument left as Nothing passes
            ' through as Nothing rather than failing here.
            Dim SessionID As String = CType(inValues(0),String)
            Dim VehicleID As String = CType(inValues(1),String)
            Dim TypeID As String = CType(inValues(2),String)
            Dim AccountID As String = CType(inValues(3),String)
            Dim SubTypeID As String = CType(inValues(4),String)
            Dim Plate As String = CType(inValues(5),String)
            Dim Chassis As String = CType(inValues(6),String)
            Dim Number As String = CType(inValues(7),String)
            Dim ManufacturedYear As String = CType(inValues(8),String)
            Dim ModelYear As String = CType(inValues(9),String)
            Dim Note As String = CType(inValues(10),String)
            Dim CountryID As String = CType(inValues(11),String)
            Dim StateID As String = CType(inValues(12),String)
            Dim CityID As String = CType(inValues(13),String)
            Dim DriverID As String = CType(inValues(14),String)
            Dim StatusID As String = CType(inValues(15),String)
            Dim FuelID As String = CType(inValues(16),String)
            Dim ColorID As String = CType(inValues(17),String)
            Dim BrandID As String = CType(inValues(18),String)
            Dim ModelID As String = CType(inValues(19),String)
            ' The last index is 20, which gives 21 values in all. A shorter array would throw
            ' IndexOutOfRangeException before any request is sent.
            Dim PlateTypeID As String = CType(inValues(20),String)
            ' The unpacked values are forwarded in the same order as the contract's parameter
            ' list, so index position alone decides which field each value fills.
            Return Me.BeginhwsNewVehicle(SessionID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Run by InvokeAsync once the channel signals completion. It turns the typed reply into
        ''' the object array that later appears as e.Results in the Completed handler.
        ''' </summary>
        Private Function OnEndhwsNewVehicle(ByVal result As System.IAsyncResult) As Object()
            ' If the remote call failed, EndhwsNewVehicle throws at this point. InvokeAsync then
            ' reports that exception through the completion args' Error instead of returning
            ' Results.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewVehicle(result)
            ' Single-element array, so the ReturnInfo sits at index 0 of e.Results.
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewVehicleCompleted with the base class's completion data, following the same
        ''' steps as the get-vehicle-types handler above.
        ''' </summary>
        Private Sub OnhwsNewVehicleCompleted(ByVal state As Object)
            If (Not (Me.hwsNewVehicleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewVehicleCompleted(Me, New hwsNewVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same as the overload below, with no user state.
        ''' </summary>
        Public Sub hwsNewVehicleAsync(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String)
            Me.hwsNewVehicleAsync(SessionID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based create call. Its delegates are separate fields from every other operation's,
        ''' so caching one operation's delegates never affects another.
        ''' </summary>
        Public Sub hwsNewVehicleAsync(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewVehicleDelegate Is Nothing) Then
                Me.onBeginhwsNewVehicleDelegate = AddressOf Me.OnBeginhwsNewVehicle
            End If
            If (Me.onEndhwsNewVehicleDelegate Is Nothing) Then
                Me.onEndhwsNewVehicleDelegate = AddressOf Me.OnEndhwsNewVehicle
            End If
            If (Me.onhwsNewVehicleCompletedDelegate Is Nothing) Then
                Me.onhwsNewVehicleCompletedDelegate = AddressOf Me.OnhwsNewVehicleCompleted
            End If
            ' The order SessionID, VehicleID, TypeID, AccountID, SubTypeID, then Plate through
            ' PlateTypeID must match the indexes in OnBeginhwsNewVehicle. Inserting a new
            ' parameter anywhere except the end shifts every later index in both places.
            MyBase.InvokeAsync(Me.onBeginhwsNewVehicleDelegate, New Object() {SessionID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID}, Me.onEndhwsNewVehicleDelegate, Me.onhwsNewVehicleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Variant of hwsNewVehicle that takes one extra value, RepositoryGroupID, placed between
        ''' AccountID and SubTypeID. Every later argument therefore sits one position further along
        ''' than in the plain version.
        ''' </summary>
        Public Function hwsNewVehicle_(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewVehicle_
            Return MyBase.Channel.hwsNewVehicle_(SessionID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
        End Function
        
        ''' <summary>
        ''' Begin half for the RepositoryGroupID variant. It passes callback and asyncState through
        ''' to the channel unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewVehicle_(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewVehicle_
            Return MyBase.Channel.BeginhwsNewVehicle_(SessionID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes a call started by BeginhwsNewVehicle_ and rethrows any fault from the service.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewVehicle_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewVehicle_
            Return MyBase.Channel.EndhwsNewVehicle_(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the 22-element array built by hwsNewVehicle_Async. For example, SubTypeID is
        ''' read from index 5 here but from index 4 in OnBeginhwsNewVehicle, because
        ''' RepositoryGroupID takes index 4.
        ''' </summary>
        Private Function OnBeginhwsNewVehicle_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim VehicleID As String = CType(inValues(1),String)
            Dim TypeID As String = CType(inValues(2),String)
            Dim AccountID As String = CType(inValues(3),String)
            ' The one position with no counterpart in the plain create call.
            Dim RepositoryGroupID As String = CType(inValues(4),String)
            Dim SubTypeID As String = CType(inValues(5),String)
            Dim Plate As String = CType(inValues(6),String)
            Dim Chassis As String = CType(inValues(7),String)
            Dim Number As String = CType(inValues(8),String)
            Dim ManufacturedYear As String = CType(inValues(9),String)
            Dim ModelYear As String = CType(inValues(10),String)
            Dim Note As String = CType(inValues(11),String)
            Dim CountryID As String = CType(inValues(12),String)
            Dim StateID As String = CType(inValues(13),String)
            Dim CityID As String = CType(inValues(14),String)
            Dim DriverID As String = CType(inValues(15),String)
            Dim StatusID As String = CType(inValues(16),String)
            Dim FuelID As String = CType(inValues(17),String)
            Dim ColorID As String = CType(inValues(18),String)
            Dim BrandID As String = CType(inValues(19),String)
            Dim ModelID As String = CType(inValues(20),String)
            ' Index 21 is last, so this variant needs 22 values where the plain create call needs
            ' 21.
            Dim PlateTypeID As String = CType(inValues(21),String)
            Return Me.BeginhwsNewVehicle_(SessionID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the variant's ReturnInfo as element 0 of the Results array. An exception from the
        ''' End call goes to e.Error instead.
        ''' </summary>
        Private Function OnEndhwsNewVehicle_(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewVehicle_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The event name carries the underscore (hwsNewVehicle_Completed), so handlers for the two
        ''' create variants are attached separately and never receive each other's replies.
        ''' </summary>
        Private Sub OnhwsNewVehicle_Completed(ByVal state As Object)
            If (Not (Me.hwsNewVehicle_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewVehicle_Completed(Me, New hwsNewVehicle_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' No-user-state overload for the RepositoryGroupID variant.
        ''' </summary>
        Public Sub hwsNewVehicle_Async(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String)
            Me.hwsNewVehicle_Async(SessionID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches this variant's three delegates, then hands the packed arguments to
        ''' InvokeAsync.
        ''' </summary>
        Public Sub hwsNewVehicle_Async(ByVal SessionID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewVehicle_Delegate Is Nothing) Then
                Me.onBeginhwsNewVehicle_Delegate = AddressOf Me.OnBeginhwsNewVehicle_
            End If
            If (Me.onEndhwsNewVehicle_Delegate Is Nothing) Then
                Me.onEndhwsNewVehicle_Delegate = AddressOf Me.OnEndhwsNewVehicle_
            End If
            If (Me.onhwsNewVehicle_CompletedDelegate Is Nothing) Then
                Me.onhwsNewVehicle_CompletedDelegate = AddressOf Me.OnhwsNewVehicle_Completed
            End If
            ' RepositoryGroupID goes at index 4 of this array, matching OnBeginhwsNewVehicle_.
            ' Putting it in any other position would silently send values into the wrong fields
            ' instead of raising an error.
            MyBase.InvokeAsync(Me.onBeginhwsNewVehicle_Delegate, New Object() {SessionID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID}, Me.onEndhwsNewVehicle_Delegate, Me.onhwsNewVehicle_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that creates a brand from its text and returns the service's ReturnInfo.
        ''' </summary>
        Public Function hwsNewVehicleBrand(ByVal SessionID As String, ByVal Brand As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewVehicleBrand
            Return MyBase.Channel.hwsNewVehicleBrand(SessionID, Brand)
        End Function
        
        ''' <summary>
        ''' Begin half for brand creation. Its IAsyncResult must be passed to EndhwsNewVehicleBrand.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewVehicleBrand(ByVal SessionID As String, ByVal Brand As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewVehicleBrand
            Return MyBase.Channel.BeginhwsNewVehicleBrand(SessionID, Brand, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes brand creation, and any service fault is thrown from here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewVehicleBrand(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewVehicleBrand
            Return MyBase.Channel.EndhwsNewVehicleBrand(result)
        End Function
        
        ''' <summary>
        ''' Reads SessionID from index 0 and Brand from index 1, the same order
        ''' hwsNewVehicleBrandAsync packs them in.
        ''' </summary>
        Private Function OnBeginhwsNewVehicleBrand(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Brand As String = CType(inValues(1),String)
            Return Me.BeginhwsNewVehicleBrand(SessionID, Brand, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns a one-element array holding the brand call's ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsNewVehicleBrand(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewVehicleBrand(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewVehicleBrandCompleted only when a handler is attached. Error, Cancelled and
        ''' UserState pass through unchanged.
        ''' </summary>
        Private Sub OnhwsNewVehicleBrandCompleted(ByVal state As Object)
            If (Not (Me.hwsNewVehicleBrandCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewVehicleBrandCompleted(Me, New hwsNewVehicleBrandCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Brand creation with no user state.
        ''' </summary>
        Public Sub hwsNewVehicleBrandAsync(ByVal SessionID As String, ByVal Brand As String)
            Me.hwsNewVehicleBrandAsync(SessionID, Brand, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based brand creation. Results arrive only through hwsNewVehicleBrandCompleted.
        ''' </summary>
        Public Sub hwsNewVehicleBrandAsync(ByVal SessionID As String, ByVal Brand As String, ByVal userState As Object)
            If (Me.onBeginhwsNewVehicleBrandDelegate Is Nothing) Then
                Me.onBeginhwsNewVehicleBrandDelegate = AddressOf Me.OnBeginhwsNewVehicleBrand
            End If
            If (Me.onEndhwsNewVehicleBrandDelegate Is Nothing) Then
                Me.onEndhwsNewVehicleBrandDelegate = AddressOf Me.OnEndhwsNewVehicleBrand
            End If
            If (Me.onhwsNewVehicleBrandCompletedDelegate Is Nothing) Then
                Me.onhwsNewVehicleBrandCompletedDelegate = AddressOf Me.OnhwsNewVehicleBrandCompleted
            End If
            ' A two-element array, so OnBeginhwsNewVehicleBrand reads indexes 0 and 1 and nothing
            ' more.
            MyBase.InvokeAsync(Me.onBeginhwsNewVehicleBrandDelegate, New Object() {SessionID, Brand}, Me.onEndhwsNewVehicleBrandDelegate, Me.onhwsNewVehicleBrandCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that creates a model under the given BrandID and returns the service's
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsNewVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewVehicleModel
            Return MyBase.Channel.hwsNewVehicleModel(SessionID, BrandID, Model)
        End Function
        
        ''' <summary>
        ''' Begin half for model creation, which passes BrandID and Model through unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsNewVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewVehicleModel
            Return MyBase.Channel.BeginhwsNewVehicleModel(SessionID, BrandID, Model, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes model creation, and faults from the service are thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsNewVehicleModel(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewVehicleModel
            Return MyBase.Channel.EndhwsNewVehicleModel(result)
        End Function
        
        ''' <summary>
        ''' Expects a three-element array: SessionID at 0, BrandID at 1, Model at 2. Swapping the
        ''' last two in hwsNewVehicleModelAsync would still compile, because both are String.
        ''' </summary>
        Private Function OnBeginhwsNewVehicleModel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim BrandID As String = CType(inValues(1),String)
            Dim Model As String = CType(inValues(2),String)
            Return Me.BeginhwsNewVehicleModel(SessionID, BrandID, Model, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the model call's ReturnInfo as Results element 0.
        ''' </summary>
        Private Function OnEndhwsNewVehicleModel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewVehicleModel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewVehicleModelCompleted after casting the base completion state, the same way
        ''' as the other handlers.
        ''' </summary>
        Private Sub OnhwsNewVehicleModelCompleted(ByVal state As Object)
            If (Not (Me.hwsNewVehicleModelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewVehicleModelCompleted(Me, New hwsNewVehicleModelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Model creation with no user state.
        ''' </summary>
        Public Sub hwsNewVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String)
            Me.hwsNewVehicleModelAsync(SessionID, BrandID, Model, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based model creation, with the usual lazy caching of its three delegates.
        ''' </summary>
        Public Sub hwsNewVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal Model As String, ByVal userState As Object)
            If (Me.onBeginhwsNewVehicleModelDelegate Is Nothing) Then
                Me.onBeginhwsNewVehicleModelDelegate = AddressOf Me.OnBeginhwsNewVehicleModel
            End If
            If (Me.onEndhwsNewVehicleModelDelegate Is Nothing) Then
                Me.onEndhwsNewVehicleModelDelegate = AddressOf Me.OnEndhwsNewVehicleModel
            End If
            If (Me.onhwsNewVehicleModelCompletedDelegate Is Nothing) Then
                Me.onhwsNewVehicleModelCompletedDelegate = AddressOf Me.OnhwsNewVehicleModelCompleted
            End If
            ' BrandID must stay ahead of Model in this array to match OnBeginhwsNewVehicleModel.
            MyBase.InvokeAsync(Me.onBeginhwsNewVehicleModelDelegate, New Object() {SessionID, BrandID, Model}, Me.onEndhwsNewVehicleModelDelegate, Me.onhwsNewVehicleModelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking update call. Its argument list is the plain create call's list with RID
        ''' inserted right after SessionID, and it returns the service's ReturnInfo.
        ''' </summary>
        Public Function hwsSetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetVehicle
            Return MyBase.Channel.hwsSetVehicle(SessionID, RID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
        End Function
        
        ''' <summary>
        ''' Begin half of the update. It forwards all 22 values plus callback and asyncState to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetVehicle
            Return MyBase.Channel.BeginhwsSetVehicle(SessionID, RID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes an update begun with BeginhwsSetVehicle, and faults from the service are
        ''' thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetVehicle(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetVehicle
            Return MyBase.Channel.EndhwsSetVehicle(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the 22-element update array. Because RID sits at index 1, VehicleID moves to
        ''' index 2 and PlateTypeID ends at index 21.
        ''' </summary>
        Private Function OnBeginhwsSetVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            ' The extra leading value that sets the update's layout apart from the create call's
            ' layout.
            Dim RID As String = CType(inValues(1),String)
            Dim VehicleID As String = CType(inValues(2),String)
            Dim TypeID As String = CType(inValues(3),String)
            Dim AccountID As String = CType(inValues(4),String)
            Dim SubTypeID As String = CType(inValues(5),String)
            Dim Plate As String = CType(inValues(6),String)
            Dim Chassis As String = CType(inValues(7),String)
            Dim Number As String = CType(inValues(8),String)
            Dim ManufacturedYear As String = CType(inValues(9),String)
            Dim ModelYear As String = CType(inValues(10),String)
            Dim Note As String = CType(inValues(11),String)
            Dim CountryID As String = CType(inValues(12),String)
            Dim StateID As String = CType(inValues(13),String)
            Dim CityID As String = CType(inValues(14),String)
            Dim DriverID As String = CType(inValues(15),String)
            Dim StatusID As String = CType(inValues(16),String)
            Dim FuelID As String = CType(inValues(17),String)
            Dim ColorID As String = CType(inValues(18),String)
            Dim BrandID As String = CType(inValues(19),String)
            Dim ModelID As String = CType(inValues(20),String)
            ' Last index 21, so the update array must hold 22 values.
            Dim PlateTypeID As String = CType(inValues(21),String)
            Return Me.BeginhwsSetVehicle(SessionID, RID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update's ReturnInfo as the single Results element that handlers of
        ''' hwsSetVehicleCompleted receive.
        ''' </summary>
        Private Function OnEndhwsSetVehicle(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetVehicle(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetVehicleCompleted only when a handler is attached, and passes along any
        ''' error recorded by the end step.
        ''' </summary>
        Private Sub OnhwsSetVehicleCompleted(ByVal state As Object)
            If (Not (Me.hwsSetVehicleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetVehicleCompleted(Me, New hwsSetVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload of the event-based update. It keeps the same 22-argument order as
        ''' the synchronous hwsSetVehicle.
        ''' </summary>
        Public Sub hwsSetVehicleAsync(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String)
            ' Forwards everything unchanged and adds Nothing as the user state.
            Me.hwsSetVehicleAsync(SessionID, RID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, Nothing)
        End Sub
        
    End Class
    
End Namespace
