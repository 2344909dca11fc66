' Wraps the service contract's vehicle lookups (by ID, account, plate) and its reference lists
' (brands, colors, fuels, models, plate types, statuses, types) in three calling styles on one
' ClientBase-derived client. The three styles are a blocking call, a Begin/End pair that forwards
' straight to the channel, and an event-based Async method. The event-based path runs through
' ClientBase.InvokeAsync in four steps. The Async method packs its arguments into an Object array.
' An OnBegin helper unpacks that array by position and starts the Begin call. An OnEnd helper
' finishes the End call and wraps the ReturnInfo in a one-element array, and an OnCompleted helper
' turns it into a Completed event. Each operation's three delegate fields are filled on first use
' and shared by later calls on the same client instance. Every operation sends SessionID first,
' and the argument order built in each Async method must match the index order read back in its
' OnBegin helper.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Starts the by-ID lookup without blocking the caller; the outcome arrives through a
        ''' Completed event instead of a return value, and userState is handed back in the event
        ''' args so that overlapping calls can be told apart.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByIDAsync(ByVal SessionID As String, ByVal VehicleID As String, ByVal userState As Object)
            ' The three delegate fields are created on the first Async call and then kept, so
            ' later calls pass the same delegate instances to InvokeAsync instead of allocating
            ' new ones each time.
            If (Me.onBeginhwsGetVehiclesByIDDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesByIDDelegate = AddressOf Me.OnBeginhwsGetVehiclesByID
            End If
            If (Me.onEndhwsGetVehiclesByIDDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesByIDDelegate = AddressOf Me.OnEndhwsGetVehiclesByID
            End If
            If (Me.onhwsGetVehiclesByIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesByIDCompletedDelegate = AddressOf Me.OnhwsGetVehiclesByIDCompleted
            End If
            ' InvokeAsync passes this Object array to the begin delegate as its inValues argument,
            ' so the position of each value (SessionID at 0, VehicleID at 1) is the only thing
            ' linking it to the parameter it fills on the other side.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesByIDDelegate, New Object() {SessionID, VehicleID}, Me.onEndhwsGetVehiclesByIDDelegate, Me.onhwsGetVehiclesByIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking form: the calling thread waits on the channel until the reply arrives, and
        ''' faults or communication failures surface here as exceptions. The first use of Channel
        ''' creates the channel from the client's endpoint configuration.
        ''' </summary>
        Public Function hwsGetVehiclesByAccountID(ByVal SessionID As String, ByVal AccountID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesByAccountID
            Return MyBase.Channel.hwsGetVehiclesByAccountID(SessionID, AccountID)
        End Function
        
        ''' <summary>
        ''' Advanced browsability hides this Begin/End pair from default IntelliSense lists, which
        ''' steers callers toward the blocking or event-based forms; the pair itself forwards
        ''' straight to the channel's asynchronous contract methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesByAccountID(ByVal SessionID As String, ByVal AccountID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesByAccountID
            ' The returned IAsyncResult must later be handed to EndhwsGetVehiclesByAccountID to
            ' collect the ReturnInfo; callback runs when the call completes, and asyncState comes
            ' back on IAsyncResult.AsyncState.
            Return MyBase.Channel.BeginhwsGetVehiclesByAccountID(SessionID, AccountID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesByAccountID(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesByAccountID
            ' End waits if the call has not finished yet and rethrows any fault or communication
            ' error from the operation, so failures of a call started with Begin surface at this
            ' point and not at Begin.
            Return MyBase.Channel.EndhwsGetVehiclesByAccountID(result)
        End Function
        
        ''' <summary>
        ''' Adapter with the begin-delegate shape that InvokeAsync expects. It receives the Object
        ''' array built in hwsGetVehiclesByAccountIDAsync and rebuilds the typed arguments from it.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesByAccountID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            ' Under Option Strict the Object element needs an explicit CType. A Nothing element
            ' converts to Nothing, while a non-string element throws InvalidCastException before
            ' any request is sent.
            Dim SessionID As String = CType(inValues(0),String)
            Dim AccountID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetVehiclesByAccountID(SessionID, AccountID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync calls this once the channel signals completion. The ReturnInfo is wrapped as
        ''' element 0 of a one-element array because InvokeAsync carries results as Object(), and
        ''' the Completed handler receives that same array.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesByAccountID(ByVal result As System.IAsyncResult) As Object()
            ' If the End call throws, ClientBase.InvokeAsync catches the exception and passes it
            ' on as the Error of the completion args, and no results array is produced.
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesByAccountID(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback for account lookups. InvokeAsync posts it through the AsyncOperation
        ''' created for the call, which normally puts it on the synchronization context that was
        ''' current when the Async method ran, such as a UI thread.
        ''' </summary>
        Private Sub OnhwsGetVehiclesByAccountIDCompleted(ByVal state As Object)
            ' hwsGetVehiclesByAccountIDCompletedEvent is the implicit backing field of the event.
            ' With no handler attached it is Nothing, so the result is dropped without building
            ' any event args.
            If (Not (Me.hwsGetVehiclesByAccountIDCompletedEvent) Is Nothing) Then
                ' The state object is the InvokeAsyncCompletedEventArgs built by ClientBase. Its
                ' Results is the array from OnEndhwsGetVehiclesByAccountID, or Nothing when Error
                ' is set.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied one-to-one into the
                ' operation-specific args type that subscribers receive.
                RaiseEvent hwsGetVehiclesByAccountIDCompleted(Me, New hwsGetVehiclesByAccountIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; a caller that runs several
        ''' account lookups at once on one client needs the other overload to match each completion
        ''' to its request.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByAccountIDAsync(ByVal SessionID As String, ByVal AccountID As String)
            Me.hwsGetVehiclesByAccountIDAsync(SessionID, AccountID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based account lookup: returns at once and reports through
        ''' hwsGetVehiclesByAccountIDCompleted once the reply, an error or a cancellation comes
        ''' back.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByAccountIDAsync(ByVal SessionID As String, ByVal AccountID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesByAccountIDDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesByAccountIDDelegate = AddressOf Me.OnBeginhwsGetVehiclesByAccountID
            End If
            If (Me.onEndhwsGetVehiclesByAccountIDDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesByAccountIDDelegate = AddressOf Me.OnEndhwsGetVehiclesByAccountID
            End If
            If (Me.onhwsGetVehiclesByAccountIDCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesByAccountIDCompletedDelegate = AddressOf Me.OnhwsGetVehiclesByAccountIDCompleted
            End If
            ' Example: hwsGetVehiclesByAccountIDAsync("S1", "A9", tag) builds {"S1", "A9"}.
            ' OnBeginhwsGetVehiclesByAccountID reads inValues(0) = "S1" as SessionID and
            ' inValues(1) = "A9" as AccountID, and tag reappears as UserState in the Completed
            ' event.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesByAccountIDDelegate, New Object() {SessionID, AccountID}, Me.onEndhwsGetVehiclesByAccountIDDelegate, Me.onhwsGetVehiclesByAccountIDCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking lookup keyed by plate; the Plate string goes to the channel exactly as given,
        ''' with no trimming or case change on this side.
        ''' </summary>
        Public Function hwsGetVehiclesByPlate(ByVal SessionID As String, ByVal Plate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesByPlate
            Return MyBase.Channel.hwsGetVehiclesByPlate(SessionID, Plate)
        End Function
        
        ''' <summary>
        ''' Plate-keyed Begin half, forwarded unchanged to the channel; it is hidden from default
        ''' IntelliSense like the other Begin/End methods.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesByPlate(ByVal SessionID As String, ByVal Plate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesByPlate
            Return MyBase.Channel.BeginhwsGetVehiclesByPlate(SessionID, Plate, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesByPlate(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesByPlate
            ' Takes the IAsyncResult returned by BeginhwsGetVehiclesByPlate and returns its
            ' ReturnInfo, rethrowing any failure of the call.
            Return MyBase.Channel.EndhwsGetVehiclesByPlate(result)
        End Function
        
        ''' <summary>
        ''' Positions mirror the array built in hwsGetVehiclesByPlateAsync: index 0 is SessionID and
        ''' index 1 is Plate. Swapping them there or here would send the plate in the session slot.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesByPlate(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Plate As String = CType(inValues(1),String)
            Return Me.BeginhwsGetVehiclesByPlate(SessionID, Plate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wrapping the single ReturnInfo in Object() keeps the shape InvokeAsync requires; the
        ''' array travels unchanged to OnhwsGetVehiclesByPlateCompleted as e.Results.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesByPlate(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesByPlate(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' The subscriber check happens when the call completes, not when it starts, so a handler
        ''' attached while the call is still running will still receive this plate result.
        ''' </summary>
        Private Sub OnhwsGetVehiclesByPlateCompleted(ByVal state As Object)
            If (Not (Me.hwsGetVehiclesByPlateCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesByPlateCompleted(Me, New hwsGetVehiclesByPlateCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Drops userState (sends Nothing), which suits a caller with at most one plate lookup in
        ''' flight per client.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByPlateAsync(ByVal SessionID As String, ByVal Plate As String)
            Me.hwsGetVehiclesByPlateAsync(SessionID, Plate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based plate lookup; the three delegate fields it fills are separate from those of
        ''' the other operations, so each operation caches its own set.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByPlateAsync(ByVal SessionID As String, ByVal Plate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesByPlateDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesByPlateDelegate = AddressOf Me.OnBeginhwsGetVehiclesByPlate
            End If
            If (Me.onEndhwsGetVehiclesByPlateDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesByPlateDelegate = AddressOf Me.OnEndhwsGetVehiclesByPlate
            End If
            If (Me.onhwsGetVehiclesByPlateCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesByPlateCompletedDelegate = AddressOf Me.OnhwsGetVehiclesByPlateCompleted
            End If
            ' Example: hwsGetVehiclesByPlateAsync("S1", "AB123", Nothing) sends {"S1", "AB123"};
            ' the Completed event carries the ReturnInfo in Results(0) or an exception in Error.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesByPlateDelegate, New Object() {SessionID, Plate}, Me.onEndhwsGetVehiclesByPlateDelegate, Me.onhwsGetVehiclesByPlateCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Reference-list call that needs only the session; unlike the lookups above it carries no
        ''' key argument.
        ''' </summary>
        Public Function hwsGetVehiclesBrands(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesBrands
            Return MyBase.Channel.hwsGetVehiclesBrands(SessionID)
        End Function
        
        ''' <summary>
        ''' Begin half for the brand list; the channel receives SessionID, callback and asyncState
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesBrands(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesBrands
            Return MyBase.Channel.BeginhwsGetVehiclesBrands(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesBrands(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesBrands
            Return MyBase.Channel.EndhwsGetVehiclesBrands(result)
        End Function
        
        ''' <summary>
        ''' With one input only inValues(0) is read, matching the one-element array built in
        ''' hwsGetVehiclesBrandsAsync. Adding a parameter to the contract would mean changing both
        ''' places together.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesBrands(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetVehiclesBrands(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Converts the brand list's End result into the one-element Object() that InvokeAsync
        ''' stores as its results.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesBrands(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesBrands(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesBrandsCompleted(ByVal state As Object)
            ' Raises hwsGetVehiclesBrandsCompleted only when at least one handler is attached;
            ' otherwise the completion is silently discarded.
            If (Not (Me.hwsGetVehiclesBrandsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesBrandsCompleted(Me, New hwsGetVehiclesBrandsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without userState for the brand list; it forwards with Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesBrandsAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesBrandsAsync(SessionID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetVehiclesBrandsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesBrandsDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesBrandsDelegate = AddressOf Me.OnBeginhwsGetVehiclesBrands
            End If
            If (Me.onEndhwsGetVehiclesBrandsDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesBrandsDelegate = AddressOf Me.OnEndhwsGetVehiclesBrands
            End If
            If (Me.onhwsGetVehiclesBrandsCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesBrandsCompletedDelegate = AddressOf Me.OnhwsGetVehiclesBrandsCompleted
            End If
            ' Example: hwsGetVehiclesBrandsAsync("S1", 5) passes {"S1"} as inValues, and 5 comes
            ' back as UserState in the Completed event args.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesBrandsDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesBrandsDelegate, Me.onhwsGetVehiclesBrandsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of the color list for the given session.
        ''' </summary>
        Public Function hwsGetVehiclesColors(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesColors
            Return MyBase.Channel.hwsGetVehiclesColors(SessionID)
        End Function
        
        ''' <summary>
        ''' Color-list Begin half; asyncState is what the caller later reads from
        ''' IAsyncResult.AsyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesColors(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesColors
            Return MyBase.Channel.BeginhwsGetVehiclesColors(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesColors(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesColors
            Return MyBase.Channel.EndhwsGetVehiclesColors(result)
        End Function
        
        ''' <summary>
        ''' Reads the single SessionID back out of the array built in hwsGetVehiclesColorsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesColors(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetVehiclesColors(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' One ReturnInfo becomes one array element; on a failed End call this method returns
        ''' nothing and the error travels in the completion args instead.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesColors(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesColors(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesColorsCompleted(ByVal state As Object)
            ' No handler means nothing is raised and the color-list reply is lost.
            If (Not (Me.hwsGetVehiclesColorsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesColorsCompleted(Me, New hwsGetVehiclesColorsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesColorsAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesColorsAsync(SessionID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Event-based color list; the delegate fields checked below belong to this operation only.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesColorsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesColorsDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesColorsDelegate = AddressOf Me.OnBeginhwsGetVehiclesColors
            End If
            If (Me.onEndhwsGetVehiclesColorsDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesColorsDelegate = AddressOf Me.OnEndhwsGetVehiclesColors
            End If
            If (Me.onhwsGetVehiclesColorsCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesColorsCompletedDelegate = AddressOf Me.OnhwsGetVehiclesColorsCompleted
            End If
            ' Hands the begin, end and completed delegates to InvokeAsync in that order: begin
            ' starts the call, end collects the reply, and completed raises the event.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesColorsDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesColorsDelegate, Me.onhwsGetVehiclesColorsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of the fuel list; any fault from the service is thrown to the caller
        ''' here.
        ''' </summary>
        Public Function hwsGetVehiclesFuels(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesFuels
            Return MyBase.Channel.hwsGetVehiclesFuels(SessionID)
        End Function
        
        ''' <summary>
        ''' Fuel-list Begin half, forwarded directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesFuels(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesFuels
            Return MyBase.Channel.BeginhwsGetVehiclesFuels(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesFuels(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesFuels
            Return MyBase.Channel.EndhwsGetVehiclesFuels(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter for the fuel list; its inValues comes from hwsGetVehiclesFuelsAsync with
        ''' SessionID at index 0.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesFuels(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetVehiclesFuels(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the fuel-list ReturnInfo for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesFuels(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesFuels(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesFuelsCompleted(ByVal state As Object)
            ' Fuel-list completion: the cast below relies on ClientBase always passing
            ' InvokeAsyncCompletedEventArgs as state.
            If (Not (Me.hwsGetVehiclesFuelsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesFuelsCompleted(Me, New hwsGetVehiclesFuelsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload with no userState.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesFuelsAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesFuelsAsync(SessionID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetVehiclesFuelsAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesFuelsDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesFuelsDelegate = AddressOf Me.OnBeginhwsGetVehiclesFuels
            End If
            If (Me.onEndhwsGetVehiclesFuelsDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesFuelsDelegate = AddressOf Me.OnEndhwsGetVehiclesFuels
            End If
            If (Me.onhwsGetVehiclesFuelsCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesFuelsCompletedDelegate = AddressOf Me.OnhwsGetVehiclesFuelsCompleted
            End If
            ' Same InvokeAsync wiring as the other single-argument lists, with a one-element input
            ' array.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesFuelsDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesFuelsDelegate, Me.onhwsGetVehiclesFuelsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Unlike the other reference lists it takes a BrandID as its second argument; besides
        ''' hwsGetVehiclesTypes it is the only list call here that needs a key.
        ''' </summary>
        Public Function hwsGetVehiclesModels(ByVal SessionID As String, ByVal BrandID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesModels
            Return MyBase.Channel.hwsGetVehiclesModels(SessionID, BrandID)
        End Function
        
        ''' <summary>
        ''' Models Begin half; SessionID and BrandID go to the channel in the same order as in the
        ''' blocking form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesModels(ByVal SessionID As String, ByVal BrandID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesModels
            Return MyBase.Channel.BeginhwsGetVehiclesModels(SessionID, BrandID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesModels(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesModels
            Return MyBase.Channel.EndhwsGetVehiclesModels(result)
        End Function
        
        ''' <summary>
        ''' Two-argument unpack: index 0 is SessionID and index 1 is BrandID, matching the array
        ''' built in hwsGetVehiclesModelsAsync.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesModels(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim BrandID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetVehiclesModels(SessionID, BrandID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Models End adapter; like the others it returns a single-element array holding the
        ''' ReturnInfo.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesModels(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesModels(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesModelsCompleted(ByVal state As Object)
            ' Raises the models event only when something is subscribed.
            If (Not (Me.hwsGetVehiclesModelsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesModelsCompleted(Me, New hwsGetVehiclesModelsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards with Nothing as userState, so completions from parallel model requests cannot
        ''' be told apart by state.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesModelsAsync(ByVal SessionID As String, ByVal BrandID As String)
            Me.hwsGetVehiclesModelsAsync(SessionID, BrandID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetVehiclesModelsAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesModelsDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesModelsDelegate = AddressOf Me.OnBeginhwsGetVehiclesModels
            End If
            If (Me.onEndhwsGetVehiclesModelsDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesModelsDelegate = AddressOf Me.OnEndhwsGetVehiclesModels
            End If
            If (Me.onhwsGetVehiclesModelsCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesModelsCompletedDelegate = AddressOf Me.OnhwsGetVehiclesModelsCompleted
            End If
            ' Example: hwsGetVehiclesModelsAsync("S1", "B7") builds {"S1", "B7"};
            ' OnBeginhwsGetVehiclesModels reads "S1" from index 0 and "B7" from index 1 and calls
            ' BeginhwsGetVehiclesModels("S1", "B7", callback, asyncState).
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesModelsDelegate, New Object() {SessionID, BrandID}, Me.onEndhwsGetVehiclesModelsDelegate, Me.onhwsGetVehiclesModelsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of the plate-type list for the session.
        ''' </summary>
        Public Function hwsGetVehiclesPlatesTypes(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesPlatesTypes
            Return MyBase.Channel.hwsGetVehiclesPlatesTypes(SessionID)
        End Function
        
        ''' <summary>
        ''' Plate-types Begin half, forwarded directly to the channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesPlatesTypes(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesPlatesTypes
            Return MyBase.Channel.BeginhwsGetVehiclesPlatesTypes(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesPlatesTypes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesPlatesTypes
            Return MyBase.Channel.EndhwsGetVehiclesPlatesTypes(result)
        End Function
        
        ''' <summary>
        ''' Single-argument unpack for plate types; inValues holds just SessionID.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesPlatesTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetVehiclesPlatesTypes(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' End adapter for plate types: it collects the reply and wraps it in an array for
        ''' InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesPlatesTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesPlatesTypes(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesPlatesTypesCompleted(ByVal state As Object)
            ' With no handler attached, the plate-types result is discarded without any cast or
            ' allocation.
            If (Not (Me.hwsGetVehiclesPlatesTypesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesPlatesTypesCompleted(Me, New hwsGetVehiclesPlatesTypesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload that passes Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesPlatesTypesAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesPlatesTypesAsync(SessionID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetVehiclesPlatesTypesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesPlatesTypesDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesPlatesTypesDelegate = AddressOf Me.OnBeginhwsGetVehiclesPlatesTypes
            End If
            If (Me.onEndhwsGetVehiclesPlatesTypesDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesPlatesTypesDelegate = AddressOf Me.OnEndhwsGetVehiclesPlatesTypes
            End If
            If (Me.onhwsGetVehiclesPlatesTypesCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesPlatesTypesCompletedDelegate = AddressOf Me.OnhwsGetVehiclesPlatesTypesCompleted
            End If
            ' Builds the one-element input array and starts the call; control returns before the
            ' service replies.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesPlatesTypesDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesPlatesTypesDelegate, Me.onhwsGetVehiclesPlatesTypesCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking fetch of the status list.
        ''' </summary>
        Public Function hwsGetVehiclesStatus(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesStatus
            Return MyBase.Channel.hwsGetVehiclesStatus(SessionID)
        End Function
        
        ''' <summary>
        ''' Status-list Begin half; the caller owns the returned IAsyncResult and passes it to
        ''' EndhwsGetVehiclesStatus.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesStatus(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesStatus
            Return MyBase.Channel.BeginhwsGetVehiclesStatus(SessionID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesStatus(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesStatus
            Return MyBase.Channel.EndhwsGetVehiclesStatus(result)
        End Function
        
        ''' <summary>
        ''' Status begin adapter: CType converts index 0 back to a String before the Begin call.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesStatus(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Return Me.BeginhwsGetVehiclesStatus(SessionID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Status End adapter returning the single-element results array.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesStatus(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesStatus(result)
            Return New Object() {retVal}
        End Function
        
        Private Sub OnhwsGetVehiclesStatusCompleted(ByVal state As Object)
            ' Checks for status-event subscribers when the call completes and raises only if there
            ' are any.
            If (Not (Me.hwsGetVehiclesStatusCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesStatusCompleted(Me, New hwsGetVehiclesStatusCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload without userState for the status list.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesStatusAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesStatusAsync(SessionID, Nothing)
        End Sub
        
        Public Overloads Sub hwsGetVehiclesStatusAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesStatusDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesStatusDelegate = AddressOf Me.OnBeginhwsGetVehiclesStatus
            End If
            If (Me.onEndhwsGetVehiclesStatusDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesStatusDelegate = AddressOf Me.OnEndhwsGetVehiclesStatus
            End If
            If (Me.onhwsGetVehiclesStatusCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesStatusCompletedDelegate = AddressOf Me.OnhwsGetVehiclesStatusCompleted
            End If
            ' Status list follows the same one-argument InvokeAsync pattern as brands, colors,
            ' fuels and plate types.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesStatusDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesStatusDelegate, Me.onhwsGetVehiclesStatusCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Type list filtered by RepositoryTypeID, passed as the second argument after SessionID.
        ''' </summary>
        Public Function hwsGetVehiclesTypes(ByVal SessionID As String, ByVal RepositoryTypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetVehiclesTypes
            Return MyBase.Channel.hwsGetVehiclesTypes(SessionID, RepositoryTypeID)
        End Function
        
        ''' <summary>
        ''' Types Begin half; RepositoryTypeID keeps its position between SessionID and callback.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetVehiclesTypes(ByVal SessionID As String, ByVal RepositoryTypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetVehiclesTypes
            Return MyBase.Channel.BeginhwsGetVehiclesTypes(SessionID, RepositoryTypeID, callback, asyncState)
        End Function
        
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetVehiclesTypes(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetVehiclesTypes
            Return MyBase.Channel.EndhwsGetVehiclesTypes(result)
        End Function
        
        ''' <summary>
        ''' Two-element unpack: SessionID from index 0 and RepositoryTypeID from index 1. Any array
        ''' that calls this must be built in that order.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesTypes(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RepositoryTypeID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetVehiclesTypes(SessionID, RepositoryTypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Collects the type-list reply and wraps it for InvokeAsync; if the End call throws, the
        ''' exception becomes the completion's Error.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesTypes(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetVehiclesTypes(result)
            Return New Object() {retVal}
        End Function
        
    End Class
    
End Namespace
