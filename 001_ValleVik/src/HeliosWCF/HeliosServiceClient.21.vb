' Client-side proxy for a WCF service that reads and writes telemetry limits and weights, deletes
' vehicle models and looks up vehicles, offering each operation in up to three call styles. The
' blocking methods and the Begin/End pairs pass their arguments unchanged to the channel supplied
' by ClientBase, and every reply comes back as a ReturnInfo. The event-based Async methods pack
' their arguments into an object array and give three cached delegates to ClientBase.InvokeAsync.
' The OnBegin adapter unpacks that array by position and starts the Begin call. The OnEnd adapter
' finishes the call and wraps the ReturnInfo in a one-element array, and the Completed adapter
' turns the outcome into a typed event. Packing order and unpacking indexes must stay in step, and
' each End call needs the IAsyncResult returned by its own Begin.
Imports System
Imports System.ServiceModel
Imports System.ServiceModel.Channels


Namespace HeliosWCF
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService

        ''' <summary>
        ''' Finishes a telemetry-limits call started with the matching Begin method on this client's
        ''' channel, and any fault from the call is thrown here rather than at Begin. The Advanced
        ''' attribute hides it from default editor listings, so callers are steered towards the
        ''' event-based Async form.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetTelemetryLimits(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetTelemetryLimits
            Return MyBase.Channel.EndhwsGetTelemetryLimits(result)
        End Function

        ''' <summary>
        ''' Begin adapter passed to InvokeAsync. Index 0 holds the session id because
        ''' hwsGetTelemetryLimitsAsync packs the one-element array {SessionID}. If that array's
        ''' order or length changes without a matching change here, the call fails with a cast or
        ''' index error.
        ''' </summary>
        Private Function OnBeginhwsGetTelemetryLimits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Return Me.BeginhwsGetTelemetryLimits(SessionID, callback, asyncState)
        End Function

        ''' <summary>
        ''' End adapter for InvokeAsync. It completes the call and boxes the single ReturnInfo as
        ''' element 0 of an object array, which InvokeAsync hands back as Results in the completion
        ''' arguments.
        ''' </summary>
        Private Function OnEndhwsGetTelemetryLimits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTelemetryLimits(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Completion callback that InvokeAsync runs after the End adapter has returned or thrown.
        ''' Its state is ClientBase's InvokeAsyncCompletedEventArgs, which carries the results
        ''' array, any error, the cancelled flag and the caller's userState.
        ''' </summary>
        Private Sub OnhwsGetTelemetryLimitsCompleted(ByVal state As Object)
            ' hwsGetTelemetryLimitsCompletedEvent is the backing field Visual Basic creates for
            ' the event. When no handler is attached it is Nothing, so the outcome, including any
            ' error, is discarded without raising anything.
            If (Not (Me.hwsGetTelemetryLimitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' Copies the four values one-for-one into the operation-specific argument type, so
                ' subscribers receive a typed event rather than the generic base-class arguments.
                RaiseEvent hwsGetTelemetryLimitsCompleted(Me, New hwsGetTelemetryLimitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Supplies Nothing as userState, so handlers cannot tell apart several concurrent calls
        ''' made through this overload by their UserState.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryLimitsAsync(ByVal SessionID As String)
            Me.hwsGetTelemetryLimitsAsync(SessionID, Nothing)
        End Sub

        ''' <summary>
        ''' Returns at once, and the outcome arrives later through the
        ''' hwsGetTelemetryLimitsCompleted event.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryLimitsAsync(ByVal SessionID As String, ByVal userState As Object)
            ' Each adapter delegate is created on the first Async call on this client instance and
            ' reused afterwards, so repeated calls allocate no new delegate objects.
            If (Me.onBeginhwsGetTelemetryLimitsDelegate Is Nothing) Then
                Me.onBeginhwsGetTelemetryLimitsDelegate = AddressOf Me.OnBeginhwsGetTelemetryLimits
            End If
            If (Me.onEndhwsGetTelemetryLimitsDelegate Is Nothing) Then
                Me.onEndhwsGetTelemetryLimitsDelegate = AddressOf Me.OnEndhwsGetTelemetryLimits
            End If
            If (Me.onhwsGetTelemetryLimitsCompletedDelegate Is Nothing) Then
                Me.onhwsGetTelemetryLimitsCompletedDelegate = AddressOf Me.OnhwsGetTelemetryLimitsCompleted
            End If
            ' InvokeAsync runs the Begin adapter with the packed arguments and calls the End
            ' adapter when the channel completes. It then posts the completed callback to the
            ' synchronization context captured at this call, so a call started on a UI thread
            ' raises its event back on that thread.
            MyBase.InvokeAsync(Me.onBeginhwsGetTelemetryLimitsDelegate, New Object() {SessionID}, Me.onEndhwsGetTelemetryLimitsDelegate, Me.onhwsGetTelemetryLimitsCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking call that waits on the channel for the service's ReturnInfo. Faults and
        ''' communication errors are thrown straight to the caller, with no event involved.
        ''' </summary>
        Public Function hwsGetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String) As ReturnInfo Implements IHeliosService.hwsGetTelemetryWeight
            Return MyBase.Channel.hwsGetTelemetryWeight(SessionID, BrandID, ModelID)
        End Function

        ''' <summary>
        ''' Starts the weight read without blocking. The callback fires when the reply is ready, and
        ''' asyncState travels with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetTelemetryWeight
            Return MyBase.Channel.BeginhwsGetTelemetryWeight(SessionID, BrandID, ModelID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Must receive the IAsyncResult produced by BeginhwsGetTelemetryWeight; it returns the
        ''' reply or throws the call's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetTelemetryWeight(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetTelemetryWeight
            Return MyBase.Channel.EndhwsGetTelemetryWeight(result)
        End Function

        ''' <summary>
        ''' Unpacks {SessionID, BrandID, ModelID} from indexes 0, 1 and 2, the order
        ''' hwsGetTelemetryWeightAsync uses. Because all three are strings, swapping BrandID and
        ''' ModelID on either side would still compile and cast, yet each id would be sent in the
        ''' other's place.
        ''' </summary>
        Private Function OnBeginhwsGetTelemetryWeight(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim BrandID As String = CType(inValues(1), String)
            Dim ModelID As String = CType(inValues(2), String)
            Return Me.BeginhwsGetTelemetryWeight(SessionID, BrandID, ModelID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the weight reply as the single element of the results array that InvokeAsync
        ''' passes to the completion callback.
        ''' </summary>
        Private Function OnEndhwsGetTelemetryWeight(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetTelemetryWeight(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Follows the same rule as the other completions: no event arguments are built, and
        ''' nothing is raised, unless a handler is subscribed.
        ''' </summary>
        Private Sub OnhwsGetTelemetryWeightCompleted(ByVal state As Object)
            ' Tests the Visual Basic event backing field directly so that an unsubscribed event is
            ' skipped before the cast below.
            If (Not (Me.hwsGetTelemetryWeightCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTelemetryWeightCompleted(Me, New hwsGetTelemetryWeightCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the three ids with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryWeightAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String)
            Me.hwsGetTelemetryWeightAsync(SessionID, BrandID, ModelID, Nothing)
        End Sub

        ''' <summary>
        ''' The adapter delegates are cached per client on the first call. The array passed below
        ''' fixes the positions that OnBeginhwsGetTelemetryWeight reads.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryWeightAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTelemetryWeightDelegate Is Nothing) Then
                Me.onBeginhwsGetTelemetryWeightDelegate = AddressOf Me.OnBeginhwsGetTelemetryWeight
            End If
            If (Me.onEndhwsGetTelemetryWeightDelegate Is Nothing) Then
                Me.onEndhwsGetTelemetryWeightDelegate = AddressOf Me.OnEndhwsGetTelemetryWeight
            End If
            If (Me.onhwsGetTelemetryWeightCompletedDelegate Is Nothing) Then
                Me.onhwsGetTelemetryWeightCompletedDelegate = AddressOf Me.OnhwsGetTelemetryWeightCompleted
            End If
            ' Packing order here is 0 SessionID, 1 BrandID, 2 ModelID; the Begin adapter relies on
            ' exactly this layout.
            MyBase.InvokeAsync(Me.onBeginhwsGetTelemetryWeightDelegate, New Object() {SessionID, BrandID, ModelID}, Me.onEndhwsGetTelemetryWeightDelegate, Me.onhwsGetTelemetryWeightCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' The three limits travel as strings. The proxy does no parsing or range checking, so
        ''' whatever text the caller passes reaches the channel unchanged.
        ''' </summary>
        Public Function hwsSetTelemetryLimits(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String) As ReturnInfo Implements IHeliosService.hwsSetTelemetryLimits
            Return MyBase.Channel.hwsSetTelemetryLimits(SessionID, Limit1, Limit2, Limit3)
        End Function

        ''' <summary>
        ''' Non-blocking form of the limits update. The callback and asyncState are handed to the
        ''' channel as they are.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetTelemetryLimits(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetTelemetryLimits
            Return MyBase.Channel.BeginhwsSetTelemetryLimits(SessionID, Limit1, Limit2, Limit3, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the limits update and returns the service's ReturnInfo, or throws the fault
        ''' raised during the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetTelemetryLimits(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsSetTelemetryLimits
            Return MyBase.Channel.EndhwsSetTelemetryLimits(result)
        End Function

        ''' <summary>
        ''' Index 0 is the session and indexes 1 to 3 are Limit1 to Limit3, so LimitN sits at index
        ''' N. This matches the four-element array built by hwsSetTelemetryLimitsAsync.
        ''' </summary>
        Private Function OnBeginhwsSetTelemetryLimits(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim Limit1 As String = CType(inValues(1), String)
            Dim Limit2 As String = CType(inValues(2), String)
            Dim Limit3 As String = CType(inValues(3), String)
            Return Me.BeginhwsSetTelemetryLimits(SessionID, Limit1, Limit2, Limit3, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the update's ReturnInfo at index 0, which is where the typed completion arguments
        ''' receive it through e.Results.
        ''' </summary>
        Private Function OnEndhwsSetTelemetryLimits(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsSetTelemetryLimits(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the limits-update event only when a handler is attached, with error, cancellation
        ''' and userState carried over from InvokeAsync.
        ''' </summary>
        Private Sub OnhwsSetTelemetryLimitsCompleted(ByVal state As Object)
            If (Not (Me.hwsSetTelemetryLimitsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetTelemetryLimitsCompleted(Me, New hwsSetTelemetryLimitsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the session and the three limits with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsSetTelemetryLimitsAsync(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String)
            Me.hwsSetTelemetryLimitsAsync(SessionID, Limit1, Limit2, Limit3, Nothing)
        End Sub

        ''' <summary>
        ''' Lazily creates the three adapter delegates, then starts the update through InvokeAsync
        ''' without blocking the caller.
        ''' </summary>
        Public Overloads Sub hwsSetTelemetryLimitsAsync(ByVal SessionID As String, ByVal Limit1 As String, ByVal Limit2 As String, ByVal Limit3 As String, ByVal userState As Object)
            If (Me.onBeginhwsSetTelemetryLimitsDelegate Is Nothing) Then
                Me.onBeginhwsSetTelemetryLimitsDelegate = AddressOf Me.OnBeginhwsSetTelemetryLimits
            End If
            If (Me.onEndhwsSetTelemetryLimitsDelegate Is Nothing) Then
                Me.onEndhwsSetTelemetryLimitsDelegate = AddressOf Me.OnEndhwsSetTelemetryLimits
            End If
            If (Me.onhwsSetTelemetryLimitsCompletedDelegate Is Nothing) Then
                Me.onhwsSetTelemetryLimitsCompletedDelegate = AddressOf Me.OnhwsSetTelemetryLimitsCompleted
            End If
            ' The array order {SessionID, Limit1, Limit2, Limit3} must match the indexes read in
            ' OnBeginhwsSetTelemetryLimits.
            MyBase.InvokeAsync(Me.onBeginhwsSetTelemetryLimitsDelegate, New Object() {SessionID, Limit1, Limit2, Limit3}, Me.onEndhwsSetTelemetryLimitsDelegate, Me.onhwsSetTelemetryLimitsCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends the session, brand and model ids plus twenty positional string values, Par1 to
        ''' Par20. They are forwarded in declaration order, so callers must supply them in the order
        ''' the service contract expects.
        ''' </summary>
        Public Function hwsSetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String) As ReturnInfo Implements IHeliosService.hwsSetTelemetryWeight
            Return MyBase.Channel.hwsSetTelemetryWeight(SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20)
        End Function

        ''' <summary>
        ''' Begin form of the weight update. It takes the same twenty-three values followed by the
        ''' callback and asyncState.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsSetTelemetryWeight(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsSetTelemetryWeight
            Return MyBase.Channel.BeginhwsSetTelemetryWeight(SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20, callback, asyncState)
        End Function

        ''' <summary>
        ''' Finishes the weight update and returns its ReturnInfo, or throws the call's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsSetTelemetryWeight(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsSetTelemetryWeight
            Return MyBase.Channel.EndhwsSetTelemetryWeight(result)
        End Function

        ''' <summary>
        ''' Reads the 23-element array built by hwsSetTelemetryWeightAsync. Index 0 is SessionID, 1
        ''' is BrandID and 2 is ModelID, and ParN sits at index N + 2, so Par1 is at 3, Par10 at 12
        ''' and Par20 at 22. Adding or dropping one entry in that array shifts every later value by
        ''' one slot without any compile error.
        ''' </summary>
        Private Function OnBeginhwsSetTelemetryWeight(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim BrandID As String = CType(inValues(1), String)
            Dim ModelID As String = CType(inValues(2), String)
            Dim Par1 As String = CType(inValues(3), String)
            Dim Par2 As String = CType(inValues(4), String)
            Dim Par3 As String = CType(inValues(5), String)
            Dim Par4 As String = CType(inValues(6), String)
            Dim Par5 As String = CType(inValues(7), String)
            Dim Par6 As String = CType(inValues(8), String)
            Dim Par7 As String = CType(inValues(9), String)
            Dim Par8 As String = CType(inValues(10), String)
            Dim Par9 As String = CType(inValues(11), String)
            Dim Par10 As String = CType(inValues(12), String)
            Dim Par11 As String = CType(inValues(13), String)
            Dim Par12 As String = CType(inValues(14), String)
            Dim Par13 As String = CType(inValues(15), String)
            Dim Par14 As String = CType(inValues(16), String)
            Dim Par15 As String = CType(inValues(17), String)
            Dim Par16 As String = CType(inValues(18), String)
            Dim Par17 As String = CType(inValues(19), String)
            Dim Par18 As String = CType(inValues(20), String)
            Dim Par19 As String = CType(inValues(21), String)
            Dim Par20 As String = CType(inValues(22), String)
            ' Passes all twenty-three values, in their original order, plus the callback and
            ' asyncState that InvokeAsync supplied.
            Return Me.BeginhwsSetTelemetryWeight(SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the weight-update reply as element 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsSetTelemetryWeight(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsSetTelemetryWeight(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Skips the event when nothing is subscribed; otherwise it republishes the InvokeAsync
        ''' outcome as typed weight-update arguments.
        ''' </summary>
        Private Sub OnhwsSetTelemetryWeightCompleted(ByVal state As Object)
            If (Not (Me.hwsSetTelemetryWeightCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetTelemetryWeightCompleted(Me, New hwsSetTelemetryWeightCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards all twenty-three values with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsSetTelemetryWeightAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String)
            Me.hwsSetTelemetryWeightAsync(SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20, Nothing)
        End Sub

        ''' <summary>
        ''' Event-based weight update. It returns immediately, and the reply is reported through
        ''' hwsSetTelemetryWeightCompleted.
        ''' </summary>
        Public Overloads Sub hwsSetTelemetryWeightAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal Par1 As String, ByVal Par2 As String, ByVal Par3 As String, ByVal Par4 As String, ByVal Par5 As String, ByVal Par6 As String, ByVal Par7 As String, ByVal Par8 As String, ByVal Par9 As String, ByVal Par10 As String, ByVal Par11 As String, ByVal Par12 As String, ByVal Par13 As String, ByVal Par14 As String, ByVal Par15 As String, ByVal Par16 As String, ByVal Par17 As String, ByVal Par18 As String, ByVal Par19 As String, ByVal Par20 As String, ByVal userState As Object)
            If (Me.onBeginhwsSetTelemetryWeightDelegate Is Nothing) Then
                Me.onBeginhwsSetTelemetryWeightDelegate = AddressOf Me.OnBeginhwsSetTelemetryWeight
            End If
            If (Me.onEndhwsSetTelemetryWeightDelegate Is Nothing) Then
                Me.onEndhwsSetTelemetryWeightDelegate = AddressOf Me.OnEndhwsSetTelemetryWeight
            End If
            If (Me.onhwsSetTelemetryWeightCompletedDelegate Is Nothing) Then
                Me.onhwsSetTelemetryWeightCompletedDelegate = AddressOf Me.OnhwsSetTelemetryWeightCompleted
            End If
            ' The literal array fixes the index layout that OnBeginhwsSetTelemetryWeight reads,
            ' and its 23 entries follow the parameter list in order.
            MyBase.InvokeAsync(Me.onBeginhwsSetTelemetryWeightDelegate, New Object() {SessionID, BrandID, ModelID, Par1, Par2, Par3, Par4, Par5, Par6, Par7, Par8, Par9, Par10, Par11, Par12, Par13, Par14, Par15, Par16, Par17, Par18, Par19, Par20}, Me.onEndhwsSetTelemetryWeightDelegate, Me.onhwsSetTelemetryWeightCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Deletion request keyed by brand id and model id; like every operation in this class, the
        ''' outcome returns as a ReturnInfo.
        ''' </summary>
        Public Function hwsDelVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String) As ReturnInfo Implements IHeliosService.hwsDelVehicleModel
            Return MyBase.Channel.hwsDelVehicleModel(SessionID, BrandID, ModelID)
        End Function

        ''' <summary>
        ''' Starts the deletion without blocking, handing the callback and asyncState to the
        ''' channel.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsDelVehicleModel(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsDelVehicleModel
            Return MyBase.Channel.BeginhwsDelVehicleModel(SessionID, BrandID, ModelID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the deletion, and any fault from the service call is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsDelVehicleModel(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsDelVehicleModel
            Return MyBase.Channel.EndhwsDelVehicleModel(result)
        End Function

        ''' <summary>
        ''' Unpacks SessionID, BrandID and ModelID from indexes 0 to 2, in the order
        ''' hwsDelVehicleModelAsync packs them. Because both ids are strings, a swapped order would
        ''' go unnoticed at compile time.
        ''' </summary>
        Private Function OnBeginhwsDelVehicleModel(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim BrandID As String = CType(inValues(1), String)
            Dim ModelID As String = CType(inValues(2), String)
            Return Me.BeginhwsDelVehicleModel(SessionID, BrandID, ModelID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the deletion's ReturnInfo as the only element of the results array.
        ''' </summary>
        Private Function OnEndhwsDelVehicleModel(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsDelVehicleModel(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the deletion event only when a handler exists, passing error, cancellation and
        ''' userState through unchanged.
        ''' </summary>
        Private Sub OnhwsDelVehicleModelCompleted(ByVal state As Object)
            If (Not (Me.hwsDelVehicleModelCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsDelVehicleModelCompleted(Me, New hwsDelVehicleModelCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards the deletion with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsDelVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String)
            Me.hwsDelVehicleModelAsync(SessionID, BrandID, ModelID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapter delegates on first use, then starts the deletion through InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsDelVehicleModelAsync(ByVal SessionID As String, ByVal BrandID As String, ByVal ModelID As String, ByVal userState As Object)
            If (Me.onBeginhwsDelVehicleModelDelegate Is Nothing) Then
                Me.onBeginhwsDelVehicleModelDelegate = AddressOf Me.OnBeginhwsDelVehicleModel
            End If
            If (Me.onEndhwsDelVehicleModelDelegate Is Nothing) Then
                Me.onEndhwsDelVehicleModelDelegate = AddressOf Me.OnEndhwsDelVehicleModel
            End If
            If (Me.onhwsDelVehicleModelCompletedDelegate Is Nothing) Then
                Me.onhwsDelVehicleModelCompletedDelegate = AddressOf Me.OnhwsDelVehicleModelCompleted
            End If
            ' The array order {SessionID, BrandID, ModelID} is what OnBeginhwsDelVehicleModel
            ' reads by index.
            MyBase.InvokeAsync(Me.onBeginhwsDelVehicleModelDelegate, New Object() {SessionID, BrandID, ModelID}, Me.onEndhwsDelVehicleModelDelegate, Me.onhwsDelVehicleModelCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Blocking lookup that sends the session and RID strings and returns the service's
        ''' ReturnInfo.
        ''' </summary>
        Public Function hwsGetVehicle(ByVal SessionID As String, ByVal RID As String) As ReturnInfo Implements IHeliosService.hwsGetVehicle
            Return MyBase.Channel.hwsGetVehicle(SessionID, RID)
        End Function

        ''' <summary>
        ''' Begin form of the single-vehicle lookup. The callback and asyncState reach the channel
        ''' unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetVehicle(ByVal SessionID As String, ByVal RID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetVehicle
            Return MyBase.Channel.BeginhwsGetVehicle(SessionID, RID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the single-vehicle lookup, returning the reply or throwing the call's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetVehicle(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetVehicle
            Return MyBase.Channel.EndhwsGetVehicle(result)
        End Function

        ''' <summary>
        ''' Reads SessionID at index 0 and RID at index 1, matching the two-element array in
        ''' hwsGetVehicleAsync.
        ''' </summary>
        Private Function OnBeginhwsGetVehicle(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim RID As String = CType(inValues(1), String)
            Return Me.BeginhwsGetVehicle(SessionID, RID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the lookup reply as element 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsGetVehicle(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetVehicle(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the single-vehicle event only when subscribed; otherwise the completion is
        ''' dropped.
        ''' </summary>
        Private Sub OnhwsGetVehicleCompleted(ByVal state As Object)
            If (Not (Me.hwsGetVehicleCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehicleCompleted(Me, New hwsGetVehicleCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetVehicleAsync(ByVal SessionID As String, ByVal RID As String)
            Me.hwsGetVehicleAsync(SessionID, RID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapter delegates on first use, then starts the lookup without blocking.
        ''' </summary>
        Public Overloads Sub hwsGetVehicleAsync(ByVal SessionID As String, ByVal RID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehicleDelegate Is Nothing) Then
                Me.onBeginhwsGetVehicleDelegate = AddressOf Me.OnBeginhwsGetVehicle
            End If
            If (Me.onEndhwsGetVehicleDelegate Is Nothing) Then
                Me.onEndhwsGetVehicleDelegate = AddressOf Me.OnEndhwsGetVehicle
            End If
            If (Me.onhwsGetVehicleCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehicleCompletedDelegate = AddressOf Me.OnhwsGetVehicleCompleted
            End If
            ' Packs {SessionID, RID} in the order that OnBeginhwsGetVehicle expects.
            MyBase.InvokeAsync(Me.onBeginhwsGetVehicleDelegate, New Object() {SessionID, RID}, Me.onEndhwsGetVehicleDelegate, Me.onhwsGetVehicleCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Only the session id is sent, so this proxy adds no filter or paging to the list request.
        ''' </summary>
        Public Function hwsGetVehicles(ByVal SessionID As String) As ReturnInfo Implements IHeliosService.hwsGetVehicles
            Return MyBase.Channel.hwsGetVehicles(SessionID)
        End Function

        ''' <summary>
        ''' Begin form of the vehicle list request.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetVehicles(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetVehicles
            Return MyBase.Channel.BeginhwsGetVehicles(SessionID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the list request, returning its ReturnInfo or throwing the call's fault.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetVehicles(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetVehicles
            Return MyBase.Channel.EndhwsGetVehicles(result)
        End Function

        ''' <summary>
        ''' The one-element array from hwsGetVehiclesAsync holds the session id at index 0.
        ''' </summary>
        Private Function OnBeginhwsGetVehicles(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Return Me.BeginhwsGetVehicles(SessionID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Boxes the list reply as element 0 of the results array.
        ''' </summary>
        Private Function OnEndhwsGetVehicles(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetVehicles(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the list event only when a handler is attached.
        ''' </summary>
        Private Sub OnhwsGetVehiclesCompleted(ByVal state As Object)
            If (Not (Me.hwsGetVehiclesCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesCompleted(Me, New hwsGetVehiclesCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesAsync(ByVal SessionID As String)
            Me.hwsGetVehiclesAsync(SessionID, Nothing)
        End Sub

        ''' <summary>
        ''' Caches the adapter delegates on first use and starts the list request through
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesAsync(ByVal SessionID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetVehiclesDelegate Is Nothing) Then
                Me.onBeginhwsGetVehiclesDelegate = AddressOf Me.OnBeginhwsGetVehicles
            End If
            If (Me.onEndhwsGetVehiclesDelegate Is Nothing) Then
                Me.onEndhwsGetVehiclesDelegate = AddressOf Me.OnEndhwsGetVehicles
            End If
            If (Me.onhwsGetVehiclesCompletedDelegate Is Nothing) Then
                Me.onhwsGetVehiclesCompletedDelegate = AddressOf Me.OnhwsGetVehiclesCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetVehiclesDelegate, New Object() {SessionID}, Me.onEndhwsGetVehiclesDelegate, Me.onhwsGetVehiclesCompletedDelegate, userState)
        End Sub

        ''' <summary>
        ''' Sends the session id and VehicleID and returns the service's ReturnInfo. Apart from its
        ''' second argument's name, the call is shaped exactly like hwsGetVehicle.
        ''' </summary>
        Public Function hwsGetVehiclesByID(ByVal SessionID As String, ByVal VehicleID As String) As ReturnInfo Implements IHeliosService.hwsGetVehiclesByID
            Return MyBase.Channel.hwsGetVehiclesByID(SessionID, VehicleID)
        End Function

        ''' <summary>
        ''' Begin form of the by-id lookup, forwarding the callback and asyncState unchanged.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function BeginhwsGetVehiclesByID(ByVal SessionID As String, ByVal VehicleID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements IHeliosService.BeginhwsGetVehiclesByID
            Return MyBase.Channel.BeginhwsGetVehiclesByID(SessionID, VehicleID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Completes the by-id lookup, and any fault from the call is thrown here.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)> _
        Public Function EndhwsGetVehiclesByID(ByVal result As System.IAsyncResult) As ReturnInfo Implements IHeliosService.EndhwsGetVehiclesByID
            Return MyBase.Channel.EndhwsGetVehiclesByID(result)
        End Function

        ''' <summary>
        ''' Reads SessionID at index 0 and VehicleID at index 1. Whatever Async call feeds this
        ''' adapter must pack them in that order.
        ''' </summary>
        Private Function OnBeginhwsGetVehiclesByID(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0), String)
            Dim VehicleID As String = CType(inValues(1), String)
            Return Me.BeginhwsGetVehiclesByID(SessionID, VehicleID, callback, asyncState)
        End Function

        ''' <summary>
        ''' Wraps the by-id reply as the single element of the results array.
        ''' </summary>
        Private Function OnEndhwsGetVehiclesByID(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ReturnInfo = Me.EndhwsGetVehiclesByID(result)
            Return New Object() {retVal}
        End Function

        ''' <summary>
        ''' Raises the by-id event only when a handler is subscribed, with error, cancellation and
        ''' userState copied from the InvokeAsync outcome.
        ''' </summary>
        Private Sub OnhwsGetVehiclesByIDCompleted(ByVal state As Object)
            If (Not (Me.hwsGetVehiclesByIDCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state, System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetVehiclesByIDCompleted(Me, New hwsGetVehiclesByIDCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub

        ''' <summary>
        ''' Starts the by-id lookup with Nothing as userState, so handlers cannot use UserState to
        ''' tell apart calls made through this overload.
        ''' </summary>
        Public Overloads Sub hwsGetVehiclesByIDAsync(ByVal SessionID As String, ByVal VehicleID As String)
            Me.hwsGetVehiclesByIDAsync(SessionID, VehicleID, Nothing)
        End Sub

    End Class

End Namespace
