' Client-side proxy for a remote service contract: each operation can be called synchronously
' through the channel, through a Begin/End pair that hands back an IAsyncResult, or through an
' event-based Async method. The event-based path works in three stages: the public Async method
' packs its arguments into an object array, ClientBase.InvokeAsync hands that array to a private
' OnBegin handler that unpacks it by index and calls Begin, and a private OnEnd handler calls End
' and wraps the single ReturnInfo in an array. A private OnCompleted handler then converts
' ClientBase's completion arguments into a typed Completed event. The three handler delegates per
' operation are instance fields created on first use and shared by every later call on the same
' client.
Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based call without a RepositoryGroupID argument; the 22 values are packed in
        ''' parameter order, and the begin handler that receives them must read them back at the
        ''' same indexes. userState is carried untouched to the completion arguments so a handler
        ''' can tell overlapping calls apart.
        ''' </summary>
        Public Sub hwsSetVehicleAsync(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal userState As Object)
            ' Each delegate field is filled only while it is Nothing, so the three delegates are
            ' built once per client instance and reused by every later call to this method.
            If (Me.onBeginhwsSetVehicleDelegate Is Nothing) Then
                Me.onBeginhwsSetVehicleDelegate = AddressOf Me.OnBeginhwsSetVehicle
            End If
            If (Me.onEndhwsSetVehicleDelegate Is Nothing) Then
                Me.onEndhwsSetVehicleDelegate = AddressOf Me.OnEndhwsSetVehicle
            End If
            If (Me.onhwsSetVehicleCompletedDelegate Is Nothing) Then
                Me.onhwsSetVehicleCompletedDelegate = AddressOf Me.OnhwsSetVehicleCompleted
            End If
            ' InvokeAsync runs the begin delegate with the packed array, runs the end delegate
            ' when the call finishes, and then invokes the completed delegate through the
            ' synchronization context captured when the call was started, so on a UI thread the
            ' Completed event is raised on that thread.
            MyBase.InvokeAsync(Me.onBeginhwsSetVehicleDelegate, New Object() {SessionID, RID, VehicleID, TypeID, AccountID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID}, Me.onEndhwsSetVehicleDelegate, Me.onhwsSetVehicleCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that returns only when the channel returns the ReturnInfo; a fault or
        ''' communication failure surfaces as an exception from the channel call. Unlike the
        ''' SetVehicle async call above, it carries RepositoryGroupID as the sixth argument, between
        ''' AccountID and SubTypeID.
        ''' </summary>
        Public Function hwsSetVehicle_(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetVehicle_
            Return MyBase.Channel.hwsSetVehicle_(SessionID, RID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID)
        End Function
        
        ''' <summary>
        ''' First half of the IAsyncResult pattern: it returns immediately, and callback runs when
        ''' the reply arrives. The returned IAsyncResult must later be passed to EndhwsSetVehicle_
        ''' to get the ReturnInfo or the error. The EditorBrowsable Advanced attribute hides this
        ''' member from default IntelliSense listings.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetVehicle_(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetVehicle_
            Return MyBase.Channel.BeginhwsSetVehicle_(SessionID, RID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a call started by BeginhwsSetVehicle_; it blocks if the reply has not yet
        ''' arrived, and any failure from the remote call is thrown here rather than at Begin time.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetVehicle_(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetVehicle_
            Return MyBase.Channel.EndhwsSetVehicle_(result)
        End Function
        
        ''' <summary>
        ''' Called by InvokeAsync with the array built in hwsSetVehicle_Async, so each fixed index
        ''' here has to match the position used there. A value of Nothing in the array converts to a
        ''' Nothing string and is forwarded as is.
        ''' </summary>
        Private Function OnBeginhwsSetVehicle_(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RID As String = CType(inValues(1),String)
            Dim VehicleID As String = CType(inValues(2),String)
            Dim TypeID As String = CType(inValues(3),String)
            Dim AccountID As String = CType(inValues(4),String)
            ' Index 5 holds RepositoryGroupID, which shifts every later field by one compared with
            ' the 22-value SetVehicle array; for example SubTypeID is read from 6 here and
            ' PlateTypeID from 22.
            Dim RepositoryGroupID As String = CType(inValues(5),String)
            Dim SubTypeID As String = CType(inValues(6),String)
            Dim Plate As String = CType(inValues(7),String)
            Dim Chassis As String = CType(inValues(8),String)
            Dim Number As String = CType(inValues(9),String)
            Dim ManufacturedYear As String = CType(inValues(10),String)
            Dim ModelYear As String = CType(inValues(11),String)
            Dim Note As String = CType(inValues(12),String)
            Dim CountryID As String = CType(inValues(13),String)
            Dim StateID As String = CType(inValues(14),String)
            Dim CityID As String = CType(inValues(15),String)
            Dim DriverID As String = CType(inValues(16),String)
            Dim StatusID As String = CType(inValues(17),String)
            Dim FuelID As String = CType(inValues(18),String)
            Dim ColorID As String = CType(inValues(19),String)
            Dim BrandID As String = CType(inValues(20),String)
            Dim ModelID As String = CType(inValues(21),String)
            Dim PlateTypeID As String = CType(inValues(22),String)
            ' callback and asyncState come from ClientBase, not from the caller, and tie this
            ' Begin call to the matching end and completion steps.
            Return Me.BeginhwsSetVehicle_(SessionID, RID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' ClientBase expects the end step to return its results as an object array; this
        ''' one-element array becomes the Results passed on to the Completed event.
        ''' </summary>
        Private Function OnEndhwsSetVehicle_(ByVal result As System.IAsyncResult) As Object()
            ' If End throws, ClientBase catches the exception and reports it through the
            ' completion arguments' Error instead of letting it escape to the caller.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetVehicle_(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Runs once per finished async call. The state object is the InvokeAsyncCompletedEventArgs
        ''' built by ClientBase, and its Results, Error, Cancelled and UserState are copied into the
        ''' operation-specific event arguments.
        ''' </summary>
        Private Sub OnhwsSetVehicle_Completed(ByVal state As Object)
            ' The hidden event backing field is Nothing while no handler is subscribed; in that
            ' case the result, including any error, is dropped without notice.
            If (Not (Me.hwsSetVehicle_CompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetVehicle_Completed(Me, New hwsSetVehicle_CompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState, so handlers cannot tell apart
        ''' several calls started this way.
        ''' </summary>
        Public Sub hwsSetVehicle_Async(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String)
            Me.hwsSetVehicle_Async(SessionID, RID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy-delegate and InvokeAsync sequence as the other Async methods, wired to the
        ''' SetVehicle_ handlers; the client is not blocked while the call runs.
        ''' </summary>
        Public Sub hwsSetVehicle_Async(ByVal SessionID As String, ByVal RID As String, ByVal VehicleID As String, ByVal TypeID As String, ByVal AccountID As String, ByVal RepositoryGroupID As String, ByVal SubTypeID As String, ByVal Plate As String, ByVal Chassis As String, ByVal Number As String, ByVal ManufacturedYear As String, ByVal ModelYear As String, ByVal Note As String, ByVal CountryID As String, ByVal StateID As String, ByVal CityID As String, ByVal DriverID As String, ByVal StatusID As String, ByVal FuelID As String, ByVal ColorID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal PlateTypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetVehicle_Delegate Is Nothing) Then
                Me.onBeginhwsSetVehicle_Delegate = AddressOf Me.OnBeginhwsSetVehicle_
            End If
            If (Me.onEndhwsSetVehicle_Delegate Is Nothing) Then
                Me.onEndhwsSetVehicle_Delegate = AddressOf Me.OnEndhwsSetVehicle_
            End If
            If (Me.onhwsSetVehicle_CompletedDelegate Is Nothing) Then
                Me.onhwsSetVehicle_CompletedDelegate = AddressOf Me.OnhwsSetVehicle_Completed
            End If
            ' The 23 values are packed in declaration order; OnBeginhwsSetVehicle_ depends on this
            ' exact order, so adding or moving a parameter means changing both places together.
            MyBase.InvokeAsync(Me.onBeginhwsSetVehicle_Delegate, New Object() {SessionID, RID, VehicleID, TypeID, AccountID, RepositoryGroupID, SubTypeID, Plate, Chassis, Number, ManufacturedYear, ModelYear, Note, CountryID, StateID, CityID, DriverID, StatusID, FuelID, ColorID, BrandID, ModelID, PlateTypeID}, Me.onEndhwsSetVehicle_Delegate, Me.onhwsSetVehicle_CompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call taking the session, the brand identifier and the brand text, returning the
        ''' service's ReturnInfo directly.
        ''' </summary>
        Public Function hwsSetVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetVehicleBrand
            Return MyBase.Channel.hwsSetVehicleBrand(SessionID, BrandID, Brand)
        End Function
        
        ''' <summary>
        ''' Starts the brand call without blocking; the returned IAsyncResult must be handed to
        ''' EndhwsSetVehicleBrand.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetVehicleBrand(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetVehicleBrand
            Return MyBase.Channel.BeginhwsSetVehicleBrand(SessionID, BrandID, Brand, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the brand call finishes and throws any failure from the remote call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetVehicleBrand(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetVehicleBrand
            Return MyBase.Channel.EndhwsSetVehicleBrand(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the three-element array built in hwsSetVehicleBrandAsync: session at 0, BrandID
        ''' at 1, Brand at 2.
        ''' </summary>
        Private Function OnBeginhwsSetVehicleBrand(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim BrandID As String = CType(inValues(1),String)
            Dim Brand As String = CType(inValues(2),String)
            Return Me.BeginhwsSetVehicleBrand(SessionID, BrandID, Brand, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the brand result in a one-element array, the form ClientBase passes on as Results.
        ''' </summary>
        Private Function OnEndhwsSetVehicleBrand(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetVehicleBrand(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetVehicleBrandCompleted only when a handler is attached; otherwise the
        ''' completion is ignored.
        ''' </summary>
        Private Sub OnhwsSetVehicleBrandCompleted(ByVal state As Object)
            If (Not (Me.hwsSetVehicleBrandCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetVehicleBrandCompleted(Me, New hwsSetVehicleBrandCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Sub hwsSetVehicleBrandAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String)
            Me.hwsSetVehicleBrandAsync(SessionID, BrandID, Brand, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the three brand delegates on first use, then starts the call; the Completed event
        ''' carries the ReturnInfo or the error.
        ''' </summary>
        Public Sub hwsSetVehicleBrandAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal Brand As String, ByVal userState As Object)
            If (Me.onBeginhwsSetVehicleBrandDelegate Is Nothing) Then
                Me.onBeginhwsSetVehicleBrandDelegate = AddressOf Me.OnBeginhwsSetVehicleBrand
            End If
            If (Me.onEndhwsSetVehicleBrandDelegate Is Nothing) Then
                Me.onEndhwsSetVehicleBrandDelegate = AddressOf Me.OnEndhwsSetVehicleBrand
            End If
            If (Me.onhwsSetVehicleBrandCompletedDelegate Is Nothing) Then
                Me.onhwsSetVehicleBrandCompletedDelegate = AddressOf Me.OnhwsSetVehicleBrandCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetVehicleBrandDelegate, New Object() {SessionID, BrandID, Brand}, Me.onEndhwsSetVehicleBrandDelegate, Me.onhwsSetVehicleBrandCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call; BrandID comes before ModelID, and the async path keeps that order when
        ''' packing and unpacking.
        ''' </summary>
        Public Function hwsSetVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetVehicleModel
            Return MyBase.Channel.hwsSetVehicleModel(SessionID, BrandID, ModelID, Model)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the model call; pair the result with EndhwsSetVehicleModel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetVehicleModel
            Return MyBase.Channel.BeginhwsSetVehicleModel(SessionID, BrandID, ModelID, Model, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the model call and returns its ReturnInfo, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetVehicleModel(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetVehicleModel
            Return MyBase.Channel.EndhwsSetVehicleModel(result)
        End Function
        
        ''' <summary>
        ''' Array layout from hwsSetVehicleModelAsync: 0 session, 1 BrandID, 2 ModelID, 3 Model;
        ''' swapping the two identifiers here would silently send them in the wrong order.
        ''' </summary>
        Private Function OnBeginhwsSetVehicleModel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim BrandID As String = CType(inValues(1),String)
            Dim ModelID As String = CType(inValues(2),String)
            Dim Model As String = CType(inValues(3),String)
            Return Me.BeginhwsSetVehicleModel(SessionID, BrandID, ModelID, Model, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One-element result array for ClientBase, as in the other end handlers.
        ''' </summary>
        Private Function OnEndhwsSetVehicleModel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetVehicleModel(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Converts ClientBase's completion arguments into hwsSetVehicleModelCompletedEventArgs
        ''' when someone is subscribed.
        ''' </summary>
        Private Sub OnhwsSetVehicleModelCompleted(ByVal state As Object)
            If (Not (Me.hwsSetVehicleModelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetVehicleModelCompleted(Me, New hwsSetVehicleModelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub hwsSetVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String)
            Me.hwsSetVehicleModelAsync(SessionID, BrandID, ModelID, Model, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy creation of the model delegates, then InvokeAsync with the four values in the order
        ''' OnBeginhwsSetVehicleModel reads them.
        ''' </summary>
        Public Sub hwsSetVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Model As String, ByVal userState As Object)
            If (Me.onBeginhwsSetVehicleModelDelegate Is Nothing) Then
                Me.onBeginhwsSetVehicleModelDelegate = AddressOf Me.OnBeginhwsSetVehicleModel
            End If
            If (Me.onEndhwsSetVehicleModelDelegate Is Nothing) Then
                Me.onEndhwsSetVehicleModelDelegate = AddressOf Me.OnEndhwsSetVehicleModel
            End If
            If (Me.onhwsSetVehicleModelCompletedDelegate Is Nothing) Then
                Me.onhwsSetVehicleModelCompletedDelegate = AddressOf Me.OnhwsSetVehicleModelCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetVehicleModelDelegate, New Object() {SessionID, BrandID, ModelID, Model}, Me.onEndhwsSetVehicleModelDelegate, Me.onhwsSetVehicleModelCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking delete call taking only the session and the group identifier; the outcome is
        ''' reported in the returned ReturnInfo or as an exception.
        ''' </summary>
        Public Function hwsDelRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsDelRepositoryGroup
            Return MyBase.Channel.hwsDelRepositoryGroup(SessionID, RepositoryGroupID)
        End Function
        
        ''' <summary>
        ''' Starts the delete without blocking; finish it with EndhwsDelRepositoryGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsDelRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsDelRepositoryGroup
            Return MyBase.Channel.BeginhwsDelRepositoryGroup(SessionID, RepositoryGroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the delete outcome once the reply arrives, or throws the failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsDelRepositoryGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsDelRepositoryGroup
            Return MyBase.Channel.EndhwsDelRepositoryGroup(result)
        End Function
        
        ''' <summary>
        ''' Two-element array: session at 0, group identifier at 1.
        ''' </summary>
        Private Function OnBeginhwsDelRepositoryGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryGroupID As String = CType(inValues(1),String)
            Return Me.BeginhwsDelRepositoryGroup(SessionID, RepositoryGroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the delete result for ClientBase.
        ''' </summary>
        Private Function OnEndhwsDelRepositoryGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsDelRepositoryGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsDelRepositoryGroupCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsDelRepositoryGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsDelRepositoryGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelRepositoryGroupCompleted(Me, New hwsDelRepositoryGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub hwsDelRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String)
            Me.hwsDelRepositoryGroupAsync(SessionID, RepositoryGroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same delegate caching as the other operations; the delete runs on the channel while the
        ''' caller continues.
        ''' </summary>
        Public Sub hwsDelRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelRepositoryGroupDelegate Is Nothing) Then
                Me.onBeginhwsDelRepositoryGroupDelegate = AddressOf Me.OnBeginhwsDelRepositoryGroup
            End If
            If (Me.onEndhwsDelRepositoryGroupDelegate Is Nothing) Then
                Me.onEndhwsDelRepositoryGroupDelegate = AddressOf Me.OnEndhwsDelRepositoryGroup
            End If
            If (Me.onhwsDelRepositoryGroupCompletedDelegate Is Nothing) Then
                Me.onhwsDelRepositoryGroupCompletedDelegate = AddressOf Me.OnhwsDelRepositoryGroupCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsDelRepositoryGroupDelegate, New Object() {SessionID, RepositoryGroupID}, Me.onEndhwsDelRepositoryGroupDelegate, Me.onhwsDelRepositoryGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking read of one group by identifier; the data comes back inside ReturnInfo, the
        ''' same type the write operations return.
        ''' </summary>
        Public Function hwsGetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryGroup
            Return MyBase.Channel.hwsGetRepositoryGroup(SessionID, RepositoryGroupID)
        End Function
        
        ''' <summary>
        ''' Starts the single-group read; pair it with EndhwsGetRepositoryGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryGroup
            Return MyBase.Channel.BeginhwsGetRepositoryGroup(SessionID, RepositoryGroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks for the single-group read and throws any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositoryGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryGroup
            Return MyBase.Channel.EndhwsGetRepositoryGroup(result)
        End Function
        
        ''' <summary>
        ''' Unpacks session at 0 and group identifier at 1 from the array built in
        ''' hwsGetRepositoryGroupAsync.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoryGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryGroupID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRepositoryGroup(SessionID, RepositoryGroupID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the read result in the one-element array ClientBase expects.
        ''' </summary>
        Private Function OnEndhwsGetRepositoryGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Forwards the completion to hwsGetRepositoryGroupCompleted when there are subscribers.
        ''' </summary>
        Private Sub OnhwsGetRepositoryGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoryGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoryGroupCompleted(Me, New hwsGetRepositoryGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub hwsGetRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String)
            Me.hwsGetRepositoryGroupAsync(SessionID, RepositoryGroupID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegates for the single-group read and starts it through InvokeAsync.
        ''' </summary>
        Public Sub hwsGetRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroupID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoryGroupDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryGroupDelegate = AddressOf Me.OnBeginhwsGetRepositoryGroup
            End If
            If (Me.onEndhwsGetRepositoryGroupDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryGroupDelegate = AddressOf Me.OnEndhwsGetRepositoryGroup
            End If
            If (Me.onhwsGetRepositoryGroupCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryGroupCompletedDelegate = AddressOf Me.OnhwsGetRepositoryGroupCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryGroupDelegate, New Object() {SessionID, RepositoryGroupID}, Me.onEndhwsGetRepositoryGroupDelegate, Me.onhwsGetRepositoryGroupCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call whose only argument is the session; unlike hwsGetRepositoryGroup, it takes
        ''' no group identifier.
        ''' </summary>
        Public Function hwsGetRepositoryGroups(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRepositoryGroups
            Return MyBase.Channel.hwsGetRepositoryGroups(SessionID)
        End Function
        
        ''' <summary>
        ''' Starts the list call; callback and asyncState are passed straight to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRepositoryGroups(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRepositoryGroups
            Return MyBase.Channel.BeginhwsGetRepositoryGroups(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Ends the list call and returns its ReturnInfo, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRepositoryGroups(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRepositoryGroups
            Return MyBase.Channel.EndhwsGetRepositoryGroups(result)
        End Function
        
        ''' <summary>
        ''' The packed array has a single element, the session, at index 0.
        ''' </summary>
        Private Function OnBeginhwsGetRepositoryGroups(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetRepositoryGroups(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the list result for ClientBase.
        ''' </summary>
        Private Function OnEndhwsGetRepositoryGroups(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRepositoryGroups(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRepositoryGroupsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetRepositoryGroupsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRepositoryGroupsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRepositoryGroupsCompleted(Me, New hwsGetRepositoryGroupsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Sub hwsGetRepositoryGroupsAsync(ByVal SessionID As String)
            Me.hwsGetRepositoryGroupsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then InvokeAsync with a one-element argument array.
        ''' </summary>
        Public Sub hwsGetRepositoryGroupsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRepositoryGroupsDelegate Is Nothing) Then
                Me.onBeginhwsGetRepositoryGroupsDelegate = AddressOf Me.OnBeginhwsGetRepositoryGroups
            End If
            If (Me.onEndhwsGetRepositoryGroupsDelegate Is Nothing) Then
                Me.onEndhwsGetRepositoryGroupsDelegate = AddressOf Me.OnEndhwsGetRepositoryGroups
            End If
            If (Me.onhwsGetRepositoryGroupsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRepositoryGroupsCompletedDelegate = AddressOf Me.OnhwsGetRepositoryGroupsCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetRepositoryGroupsDelegate, New Object() {SessionID}, Me.onEndhwsGetRepositoryGroupsDelegate, Me.onhwsGetRepositoryGroupsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking create call; no group identifier is passed, only the name, icon, note and
        ''' TimeZoneID strings after the session.
        ''' </summary>
        Public Function hwsNewRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewRepositoryGroup
            Return MyBase.Channel.hwsNewRepositoryGroup(SessionID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of the create call; pair it with EndhwsNewRepositoryGroup.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewRepositoryGroup(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewRepositoryGroup
            Return MyBase.Channel.BeginhwsNewRepositoryGroup(SessionID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Waits for the create call and returns its ReturnInfo, throwing on failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewRepositoryGroup(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewRepositoryGroup
            Return MyBase.Channel.EndhwsNewRepositoryGroup(result)
        End Function
        
        ''' <summary>
        ''' Five-element layout: 0 session, 1 group name, 2 icon, 3 note, 4 TimeZoneID; the async
        ''' caller must pack them in this order.
        ''' </summary>
        Private Function OnBeginhwsNewRepositoryGroup(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryGroup As String = CType(inValues(1),String)
            Dim RepositoryGroupIcon As String = CType(inValues(2),String)
            Dim RepositoryGroupNote As String = CType(inValues(3),String)
            Dim TimeZoneID As String = CType(inValues(4),String)
            Return Me.BeginhwsNewRepositoryGroup(SessionID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the create result in a one-element array for ClientBase.
        ''' </summary>
        Private Function OnEndhwsNewRepositoryGroup(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewRepositoryGroup(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewRepositoryGroupCompleted only when there are subscribers, copying results,
        ''' error, cancel flag and user state.
        ''' </summary>
        Private Sub OnhwsNewRepositoryGroupCompleted(ByVal state As Object)
            If (Not (Me.hwsNewRepositoryGroupCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewRepositoryGroupCompleted(Me, New hwsNewRepositoryGroupCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards all five values with Nothing as userState to the overload that takes a state
        ''' object.
        ''' </summary>
        Public Sub hwsNewRepositoryGroupAsync(ByVal SessionID As String, ByVal RepositoryGroup As String, ByVal RepositoryGroupIcon As String, ByVal RepositoryGroupNote As String, ByVal TimeZoneID As String)
            Me.hwsNewRepositoryGroupAsync(SessionID, RepositoryGroup, RepositoryGroupIcon, RepositoryGroupNote, TimeZoneID, Nothing)
        End Sub
        
    End Class
    
End Namespace
