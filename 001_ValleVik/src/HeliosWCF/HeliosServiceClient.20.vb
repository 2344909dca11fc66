' Wraps the remote service contract so each route and telemetry operation can be called in three
' ways: as a blocking call, as a Begin/End pair, or as an event-based Async method. The blocking
' and Begin/End members pass their arguments straight to the channel that ClientBase keeps for
' this proxy. Each Async method packs its arguments into an Object array and hands
' ClientBase.InvokeAsync three delegates: an OnBegin wrapper that unpacks the array and starts the
' Begin call, an OnEnd wrapper that collects the result, and an On...Completed handler that raises
' the matching Completed event. These delegates live in per-operation fields on the instance and
' are created the first time the operation is called asynchronously. Option Strict On is why the
' unpacking wrappers need explicit CType conversions.
Option Strict On
Option Explicit On

Imports System
Imports System.ServiceModel
Imports System.Xml.Serialization

Namespace HeliosWCF
    
    Partial Public Class HeliosServiceClient
        Inherits System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService)
        Implements ValleVik.HeliosWCF.IHeliosService
        
        ''' <summary>
        ''' Event-based overload of the route-by-name lookup that takes caller state. InvokeAsync
        ''' returns at once and the result comes back later through the Completed event. The
        ''' userState given here comes back unchanged as UserState in the event arguments, which
        ''' lets a handler tell overlapping calls apart.
        ''' </summary>
        Public Overloads Sub hwsGetRoutesByNameAsync(ByVal SessionID As String, ByVal Route As String, ByVal userState As Object)
            ' Each of the three delegates is created only while its field is still Nothing, so
            ' later calls reuse the same instances. If two threads race on the first call, both
            ' assign a delegate to the same method, so either outcome works.
            If (Me.onBeginhwsGetRoutesByNameDelegate Is Nothing) Then
                Me.onBeginhwsGetRoutesByNameDelegate = AddressOf Me.OnBeginhwsGetRoutesByName
            End If
            If (Me.onEndhwsGetRoutesByNameDelegate Is Nothing) Then
                Me.onEndhwsGetRoutesByNameDelegate = AddressOf Me.OnEndhwsGetRoutesByName
            End If
            If (Me.onhwsGetRoutesByNameCompletedDelegate Is Nothing) Then
                Me.onhwsGetRoutesByNameCompletedDelegate = AddressOf Me.OnhwsGetRoutesByNameCompleted
            End If
            ' The order in this array is the contract with OnBeginhwsGetRoutesByName: SessionID at
            ' index 0 and Route at index 1. InvokeAsync passes this array to the begin delegate as
            ' it is.
            MyBase.InvokeAsync(Me.onBeginhwsGetRoutesByNameDelegate, New Object() {SessionID, Route}, Me.onEndhwsGetRoutesByNameDelegate, Me.onhwsGetRoutesByNameCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call that waits for the service reply and returns its ReturnInfo. Communication
        ''' failures, timeouts and service faults reach the caller as exceptions thrown from this
        ''' call.
        ''' </summary>
        Public Function hwsGetRouteItems(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRouteItems
            Return MyBase.Channel.hwsGetRouteItems(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' The Advanced attribute hides this member from the default IntelliSense list. The
        ''' IAsyncResult it returns must later be passed to EndhwsGetRouteItems to get the
        ''' ReturnInfo, and the callback runs once the reply has arrived.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRouteItems(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRouteItems
            Return MyBase.Channel.BeginhwsGetRouteItems(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Takes the IAsyncResult from the matching Begin call and blocks if the reply has not
        ''' arrived yet. Any error raised during the call is thrown here rather than in Begin.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRouteItems(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRouteItems
            Return MyBase.Channel.EndhwsGetRouteItems(result)
        End Function
        
        ''' <summary>
        ''' Begin adapter used only by InvokeAsync. It reads the array built in
        ''' hwsGetRouteItemsAsync by position: index 0 is SessionID and index 1 is RouteID. A
        ''' Nothing element converts to a Nothing string, but a non-string element would throw
        ''' InvalidCastException.
        ''' </summary>
        Private Function OnBeginhwsGetRouteItems(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRouteItems(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' InvokeAsync expects an Object array from the end delegate, so the single ReturnInfo is
        ''' wrapped as element 0. If EndhwsGetRouteItems throws, InvokeAsync catches the exception
        ''' and reports it through the event's Error instead of letting it escape.
        ''' </summary>
        Private Function OnEndhwsGetRouteItems(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRouteItems(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Completion callback that InvokeAsync posts to the synchronization context captured when
        ''' the Async call began, which is the UI thread when it was started from one. Reading the
        ''' event's backing field lets it skip building arguments when no handler is attached. In
        ''' that case the result is discarded, together with any error.
        ''' </summary>
        Private Sub OnhwsGetRouteItemsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRouteItemsCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes its own InvokeAsyncCompletedEventArgs as the state,
                ' and the cast gives access to Results, Error, Cancelled and UserState.
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                ' e.Results is the one-element array built by OnEndhwsGetRouteItems. Error,
                ' Cancelled and UserState are copied across unchanged, so handlers should check
                ' Error before reading the result.
                RaiseEvent hwsGetRouteItemsCompleted(Me, New hwsGetRouteItemsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. A handler then always sees
        ''' UserState as Nothing and cannot tell two of these calls apart by state.
        ''' </summary>
        Public Overloads Sub hwsGetRouteItemsAsync(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsGetRouteItemsAsync(SessionID, RouteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup and InvokeAsync call as the route-by-name overload, using this
        ''' operation's own three delegate fields. Operations never share delegates, so each
        ''' Completed event fires only for its own operation.
        ''' </summary>
        Public Overloads Sub hwsGetRouteItemsAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRouteItemsDelegate Is Nothing) Then
                Me.onBeginhwsGetRouteItemsDelegate = AddressOf Me.OnBeginhwsGetRouteItems
            End If
            If (Me.onEndhwsGetRouteItemsDelegate Is Nothing) Then
                Me.onEndhwsGetRouteItemsDelegate = AddressOf Me.OnEndhwsGetRouteItems
            End If
            If (Me.onhwsGetRouteItemsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRouteItemsCompletedDelegate = AddressOf Me.OnhwsGetRouteItemsCompleted
            End If
            ' SessionID then RouteID, which is the order OnBeginhwsGetRouteItems reads back at
            ' indices 0 and 1.
            MyBase.InvokeAsync(Me.onBeginhwsGetRouteItemsDelegate, New Object() {SessionID, RouteID}, Me.onEndhwsGetRouteItemsDelegate, Me.onhwsGetRouteItemsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking call with the same two string arguments as hwsGetRouteItems, but bound to a
        ''' separate contract operation. It returns that operation's ReturnInfo directly.
        ''' </summary>
        Public Function hwsGetRouteWithItems(ByVal SessionID As String, ByVal RouteID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetRouteWithItems
            Return MyBase.Channel.hwsGetRouteWithItems(SessionID, RouteID)
        End Function
        
        ''' <summary>
        ''' Starts the route-with-items call on the channel without blocking. The returned
        ''' IAsyncResult is the only handle that EndhwsGetRouteWithItems accepts.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetRouteWithItems(ByVal SessionID As String, ByVal RouteID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetRouteWithItems
            Return MyBase.Channel.BeginhwsGetRouteWithItems(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Finishes the call started by BeginhwsGetRouteWithItems. It blocks until the reply is in
        ''' and rethrows any failure from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetRouteWithItems(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetRouteWithItems
            Return MyBase.Channel.EndhwsGetRouteWithItems(result)
        End Function
        
        ''' <summary>
        ''' Unpacks the array from hwsGetRouteWithItemsAsync in the order it was built, with index 0
        ''' as SessionID and index 1 as RouteID, then starts the Begin call with the callback and
        ''' state that InvokeAsync provides.
        ''' </summary>
        Private Function OnBeginhwsGetRouteWithItems(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Return Me.BeginhwsGetRouteWithItems(SessionID, RouteID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the single ReturnInfo in a one-element array so InvokeAsync can store it as
        ''' Results. Exceptions from End are captured into Error by InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetRouteWithItems(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetRouteWithItems(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetRouteWithItemsCompleted on the captured context, but only while a handler
        ''' is attached. Otherwise the outcome of the call is dropped.
        ''' </summary>
        Private Sub OnhwsGetRouteWithItemsCompleted(ByVal state As Object)
            If (Not (Me.hwsGetRouteWithItemsCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetRouteWithItemsCompleted(Me, New hwsGetRouteWithItemsCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes Nothing as userState, so UserState in the completed arguments is Nothing.
        ''' </summary>
        Public Overloads Sub hwsGetRouteWithItemsAsync(ByVal SessionID As String, ByVal RouteID As String)
            Me.hwsGetRouteWithItemsAsync(SessionID, RouteID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates this operation's three delegates on first use and starts the call through
        ''' InvokeAsync. The method returns before the service replies.
        ''' </summary>
        Public Overloads Sub hwsGetRouteWithItemsAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal userState As Object)
            If (Me.onBeginhwsGetRouteWithItemsDelegate Is Nothing) Then
                Me.onBeginhwsGetRouteWithItemsDelegate = AddressOf Me.OnBeginhwsGetRouteWithItems
            End If
            If (Me.onEndhwsGetRouteWithItemsDelegate Is Nothing) Then
                Me.onEndhwsGetRouteWithItemsDelegate = AddressOf Me.OnEndhwsGetRouteWithItems
            End If
            If (Me.onhwsGetRouteWithItemsCompletedDelegate Is Nothing) Then
                Me.onhwsGetRouteWithItemsCompletedDelegate = AddressOf Me.OnhwsGetRouteWithItemsCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetRouteWithItemsDelegate, New Object() {SessionID, RouteID}, Me.onEndhwsGetRouteWithItemsDelegate, Me.onhwsGetRouteWithItemsCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking route creation. All ten values are strings and are forwarded unchanged, so the
        ''' client does no parsing or range checks on Time, Size, Length or Coordinates; any such
        ''' checks happen on the service side.
        ''' </summary>
        Public Function hwsNewRoute(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewRoute
            Return MyBase.Channel.hwsNewRoute(SessionID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID)
        End Function
        
        ''' <summary>
        ''' Non-blocking start of route creation, taking the same ten strings plus the callback and
        ''' state. Its IAsyncResult must be finished with EndhwsNewRoute.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewRoute(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewRoute
            Return MyBase.Channel.BeginhwsNewRoute(SessionID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the ReturnInfo for a route creation started by BeginhwsNewRoute, blocking if
        ''' needed and rethrowing errors from the call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewRoute(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewRoute
            Return MyBase.Channel.EndhwsNewRoute(result)
        End Function
        
        ''' <summary>
        ''' Reads the ten-element array from hwsNewRouteAsync by position, from SessionID at 0
        ''' through TypeID at 9; for example, Coordinates is at 7 and RiskID at 8. Adding or
        ''' reordering a parameter means changing this method and the array in hwsNewRouteAsync
        ''' together, or the values shift into the wrong parameters.
        ''' </summary>
        Private Function OnBeginhwsNewRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim Route As String = CType(inValues(1),String)
            Dim Description As String = CType(inValues(2),String)
            Dim Mode As String = CType(inValues(3),String)
            Dim Time As String = CType(inValues(4),String)
            Dim Size As String = CType(inValues(5),String)
            Dim Length As String = CType(inValues(6),String)
            Dim Coordinates As String = CType(inValues(7),String)
            Dim RiskID As String = CType(inValues(8),String)
            Dim TypeID As String = CType(inValues(9),String)
            Return Me.BeginhwsNewRoute(SessionID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the route-creation ReturnInfo into element 0 of the Results array that InvokeAsync
        ''' hands to the completion handler.
        ''' </summary>
        Private Function OnEndhwsNewRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewRouteCompleted only when a handler exists. Because this is a create call, a
        ''' caller with no handler never learns whether the route was created or the call failed.
        ''' </summary>
        Private Sub OnhwsNewRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsNewRouteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewRouteCompleted(Me, New hwsNewRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Route creation without caller state. It delegates to the eleven-argument overload with
        ''' Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewRouteAsync(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String)
            Me.hwsNewRouteAsync(SessionID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the route-creation delegates and starts the call. The method returns
        ''' before the service has processed the new route.
        ''' </summary>
        Public Overloads Sub hwsNewRouteAsync(ByVal SessionID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsNewRouteDelegate Is Nothing) Then
                Me.onBeginhwsNewRouteDelegate = AddressOf Me.OnBeginhwsNewRoute
            End If
            If (Me.onEndhwsNewRouteDelegate Is Nothing) Then
                Me.onEndhwsNewRouteDelegate = AddressOf Me.OnEndhwsNewRoute
            End If
            If (Me.onhwsNewRouteCompletedDelegate Is Nothing) Then
                Me.onhwsNewRouteCompletedDelegate = AddressOf Me.OnhwsNewRouteCompleted
            End If
            ' Ten elements in the same order as the parameter list. OnBeginhwsNewRoute depends on
            ' this exact order.
            MyBase.InvokeAsync(Me.onBeginhwsNewRouteDelegate, New Object() {SessionID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID}, Me.onEndhwsNewRouteDelegate, Me.onhwsNewRouteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking creation of one route item. Sequence, the three times, Distance and DrivingTime
        ''' all travel as strings exactly as given.
        ''' </summary>
        Public Function hwsNewRouteItem(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsNewRouteItem
            Return MyBase.Channel.hwsNewRouteItem(SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime)
        End Function
        
        ''' <summary>
        ''' Starts route-item creation with nine strings plus callback and state. The result comes
        ''' only from EndhwsNewRouteItem with the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsNewRouteItem(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsNewRouteItem
            Return MyBase.Channel.BeginhwsNewRouteItem(SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the route-item call finishes, then returns its ReturnInfo or rethrows its
        ''' error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsNewRouteItem(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsNewRouteItem
            Return MyBase.Channel.EndhwsNewRouteItem(result)
        End Function
        
        ''' <summary>
        ''' Unpacks nine values: SessionID 0, RouteID 1, Sequence 2, ReferenceID 3, ArrivalTime 4,
        ''' StoppedTime 5, DepartureTime 6, Distance 7 and DrivingTime 8. These positions must match
        ''' the array in hwsNewRouteItemAsync.
        ''' </summary>
        Private Function OnBeginhwsNewRouteItem(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Dim Sequence As String = CType(inValues(2),String)
            Dim ReferenceID As String = CType(inValues(3),String)
            Dim ArrivalTime As String = CType(inValues(4),String)
            Dim StoppedTime As String = CType(inValues(5),String)
            Dim DepartureTime As String = CType(inValues(6),String)
            Dim Distance As String = CType(inValues(7),String)
            Dim DrivingTime As String = CType(inValues(8),String)
            Return Me.BeginhwsNewRouteItem(SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the route-item ReturnInfo as the single Results element. A failure in End becomes
        ''' e.Error instead of an exception here.
        ''' </summary>
        Private Function OnEndhwsNewRouteItem(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsNewRouteItem(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsNewRouteItemCompleted on the captured context when a handler is attached, and
        ''' drops the result otherwise.
        ''' </summary>
        Private Sub OnhwsNewRouteItemCompleted(ByVal state As Object)
            If (Not (Me.hwsNewRouteItemCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsNewRouteItemCompleted(Me, New hwsNewRouteItemCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without caller state, which forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsNewRouteItemAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String)
            Me.hwsNewRouteItemAsync(SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily prepares the route-item delegates, then starts the call through InvokeAsync with
        ''' the nine values in parameter order.
        ''' </summary>
        Public Overloads Sub hwsNewRouteItemAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Sequence As String, ByVal ReferenceID As String, ByVal ArrivalTime As String, ByVal StoppedTime As String, ByVal DepartureTime As String, ByVal Distance As String, ByVal DrivingTime As String, ByVal userState As Object)
            If (Me.onBeginhwsNewRouteItemDelegate Is Nothing) Then
                Me.onBeginhwsNewRouteItemDelegate = AddressOf Me.OnBeginhwsNewRouteItem
            End If
            If (Me.onEndhwsNewRouteItemDelegate Is Nothing) Then
                Me.onEndhwsNewRouteItemDelegate = AddressOf Me.OnEndhwsNewRouteItem
            End If
            If (Me.onhwsNewRouteItemCompletedDelegate Is Nothing) Then
                Me.onhwsNewRouteItemCompletedDelegate = AddressOf Me.OnhwsNewRouteItemCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsNewRouteItemDelegate, New Object() {SessionID, RouteID, Sequence, ReferenceID, ArrivalTime, StoppedTime, DepartureTime, Distance, DrivingTime}, Me.onEndhwsNewRouteItemDelegate, Me.onhwsNewRouteItemCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking route update. It takes the same fields as hwsNewRoute plus RouteID in second
        ''' position, eleven strings in total, all forwarded unchanged.
        ''' </summary>
        Public Function hwsSetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsSetRoute
            Return MyBase.Channel.hwsSetRoute(SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID)
        End Function
        
        ''' <summary>
        ''' Starts the route update on the channel. The IAsyncResult must be finished with
        ''' EndhwsSetRoute to get the ReturnInfo or the error.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsSetRoute(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsSetRoute
            Return MyBase.Channel.BeginhwsSetRoute(SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Completes a route update begun with BeginhwsSetRoute, blocking until the reply arrives.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsSetRoute(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsSetRoute
            Return MyBase.Channel.EndhwsSetRoute(result)
        End Function
        
        ''' <summary>
        ''' Same fields as OnBeginhwsNewRoute, but the extra RouteID at index 1 shifts every later
        ''' value up by one: Route moves from 1 to 2 and TypeID from 9 to 10. Copying index code
        ''' between the two wrappers without that shift would mismatch every field after SessionID.
        ''' </summary>
        Private Function OnBeginhwsSetRoute(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim RouteID As String = CType(inValues(1),String)
            Dim Route As String = CType(inValues(2),String)
            Dim Description As String = CType(inValues(3),String)
            Dim Mode As String = CType(inValues(4),String)
            Dim Time As String = CType(inValues(5),String)
            Dim Size As String = CType(inValues(6),String)
            Dim Length As String = CType(inValues(7),String)
            Dim Coordinates As String = CType(inValues(8),String)
            Dim RiskID As String = CType(inValues(9),String)
            Dim TypeID As String = CType(inValues(10),String)
            Return Me.BeginhwsSetRoute(SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the update's ReturnInfo as element 0 of the Results array that InvokeAsync passes
        ''' on.
        ''' </summary>
        Private Function OnEndhwsSetRoute(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsSetRoute(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsSetRouteCompleted only when subscribed. Without a handler the update's outcome
        ''' and any error are lost.
        ''' </summary>
        Private Sub OnhwsSetRouteCompleted(ByVal state As Object)
            If (Not (Me.hwsSetRouteCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsSetRouteCompleted(Me, New hwsSetRouteCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the twelve-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsSetRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String)
            Me.hwsSetRouteAsync(SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Creates the update delegates on first use and starts the call. The eleven-element array
        ''' mirrors the parameter order that OnBeginhwsSetRoute reads back.
        ''' </summary>
        Public Overloads Sub hwsSetRouteAsync(ByVal SessionID As String, ByVal RouteID As String, ByVal Route As String, ByVal Description As String, ByVal Mode As String, ByVal Time As String, ByVal Size As String, ByVal Length As String, ByVal Coordinates As String, ByVal RiskID As String, ByVal TypeID As String, ByVal userState As Object)
            If (Me.onBeginhwsSetRouteDelegate Is Nothing) Then
                Me.onBeginhwsSetRouteDelegate = AddressOf Me.OnBeginhwsSetRoute
            End If
            If (Me.onEndhwsSetRouteDelegate Is Nothing) Then
                Me.onEndhwsSetRouteDelegate = AddressOf Me.OnEndhwsSetRoute
            End If
            If (Me.onhwsSetRouteCompletedDelegate Is Nothing) Then
                Me.onhwsSetRouteCompletedDelegate = AddressOf Me.OnhwsSetRouteCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsSetRouteDelegate, New Object() {SessionID, RouteID, Route, Description, Mode, Time, Size, Length, Coordinates, RiskID, TypeID}, Me.onEndhwsSetRouteDelegate, Me.onhwsSetRouteCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking telemetry query for one driver. StartDate and EndDate are strings passed
        ''' through without parsing, so their format and whether the range is valid are left to the
        ''' service.
        ''' </summary>
        Public Function hwsGetTelemetryByDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTelemetryByDriver
            Return MyBase.Channel.hwsGetTelemetryByDriver(SessionID, DriverID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Starts the per-driver telemetry query without blocking. Pair it with
        ''' EndhwsGetTelemetryByDriver using the returned IAsyncResult.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTelemetryByDriver(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTelemetryByDriver
            Return MyBase.Channel.BeginhwsGetTelemetryByDriver(SessionID, DriverID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Returns the telemetry ReturnInfo for the matching Begin call, waiting for it if needed
        ''' and rethrowing any failure.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTelemetryByDriver(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTelemetryByDriver
            Return MyBase.Channel.EndhwsGetTelemetryByDriver(result)
        End Function
        
        ''' <summary>
        ''' Positions are SessionID 0, DriverID 1, StartDate 2 and EndDate 3. Swapping the two dates
        ''' in either this method or the Async array would silently reverse the requested range.
        ''' </summary>
        Private Function OnBeginhwsGetTelemetryByDriver(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim DriverID As String = CType(inValues(1),String)
            Dim StartDate As String = CType(inValues(2),String)
            Dim EndDate As String = CType(inValues(3),String)
            Return Me.BeginhwsGetTelemetryByDriver(SessionID, DriverID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Puts the telemetry ReturnInfo into the one-element array that InvokeAsync expects from
        ''' the end delegate.
        ''' </summary>
        Private Function OnEndhwsGetTelemetryByDriver(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetTelemetryByDriver(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetTelemetryByDriverCompleted on the captured context if a handler is
        ''' attached. Otherwise the query result is dropped.
        ''' </summary>
        Private Sub OnhwsGetTelemetryByDriverCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTelemetryByDriverCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTelemetryByDriverCompleted(Me, New hwsGetTelemetryByDriverCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload without caller state, which forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryByDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsGetTelemetryByDriverAsync(SessionID, DriverID, StartDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the per-driver telemetry delegates and starts the query. The four-element
        ''' array matches the indices read by OnBeginhwsGetTelemetryByDriver.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryByDriverAsync(ByVal SessionID As String, ByVal DriverID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTelemetryByDriverDelegate Is Nothing) Then
                Me.onBeginhwsGetTelemetryByDriverDelegate = AddressOf Me.OnBeginhwsGetTelemetryByDriver
            End If
            If (Me.onEndhwsGetTelemetryByDriverDelegate Is Nothing) Then
                Me.onEndhwsGetTelemetryByDriverDelegate = AddressOf Me.OnEndhwsGetTelemetryByDriver
            End If
            If (Me.onhwsGetTelemetryByDriverCompletedDelegate Is Nothing) Then
                Me.onhwsGetTelemetryByDriverCompletedDelegate = AddressOf Me.OnhwsGetTelemetryByDriverCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetTelemetryByDriverDelegate, New Object() {SessionID, DriverID, StartDate, EndDate}, Me.onEndhwsGetTelemetryByDriverDelegate, Me.onhwsGetTelemetryByDriverCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking comparison query over a date range. It takes no driver argument, only the
        ''' session and two date strings passed as given.
        ''' </summary>
        Public Function hwsGetTelemetryComparison(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTelemetryComparison
            Return MyBase.Channel.hwsGetTelemetryComparison(SessionID, StartDate, EndDate)
        End Function
        
        ''' <summary>
        ''' Starts the comparison query. The returned IAsyncResult is what
        ''' EndhwsGetTelemetryComparison needs.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTelemetryComparison(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTelemetryComparison
            Return MyBase.Channel.BeginhwsGetTelemetryComparison(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Blocks until the comparison reply arrives and returns it, or rethrows the error from the
        ''' call.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function EndhwsGetTelemetryComparison(ByVal result As System.IAsyncResult) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.EndhwsGetTelemetryComparison
            Return MyBase.Channel.EndhwsGetTelemetryComparison(result)
        End Function
        
        ''' <summary>
        ''' Three positions only: SessionID 0, StartDate 1, EndDate 2. Unlike the per-driver query,
        ''' there is no DriverID slot, so the dates sit one index lower.
        ''' </summary>
        Private Function OnBeginhwsGetTelemetryComparison(ByVal inValues() As Object, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult
            Dim SessionID As String = CType(inValues(0),String)
            Dim StartDate As String = CType(inValues(1),String)
            Dim EndDate As String = CType(inValues(2),String)
            Return Me.BeginhwsGetTelemetryComparison(SessionID, StartDate, EndDate, callback, asyncState)
        End Function
        
        ''' <summary>
        ''' Wraps the comparison ReturnInfo as the single Results element for InvokeAsync.
        ''' </summary>
        Private Function OnEndhwsGetTelemetryComparison(ByVal result As System.IAsyncResult) As Object()
            Dim retVal As ValleVik.HeliosWCF.ReturnInfo = Me.EndhwsGetTelemetryComparison(result)
            Return New Object() {retVal}
        End Function
        
        ''' <summary>
        ''' Raises hwsGetTelemetryComparisonCompleted when a handler is attached. With no handler,
        ''' the result and any error are discarded.
        ''' </summary>
        Private Sub OnhwsGetTelemetryComparisonCompleted(ByVal state As Object)
            If (Not (Me.hwsGetTelemetryComparisonCompletedEvent) Is Nothing) Then
                Dim e As System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs = CType(state,System.ServiceModel.ClientBase(Of ValleVik.HeliosWCF.IHeliosService).InvokeAsyncCompletedEventArgs)
                RaiseEvent hwsGetTelemetryComparisonCompleted(Me, New hwsGetTelemetryComparisonCompletedEventArgs(e.Results, e.Error, e.Cancelled, e.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryComparisonAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String)
            Me.hwsGetTelemetryComparisonAsync(SessionID, StartDate, EndDate, Nothing)
        End Sub
        
        ''' <summary>
        ''' Prepares this operation's three delegates on first use, then starts the comparison
        ''' through InvokeAsync with the three values in parameter order.
        ''' </summary>
        Public Overloads Sub hwsGetTelemetryComparisonAsync(ByVal SessionID As String, ByVal StartDate As String, ByVal EndDate As String, ByVal userState As Object)
            If (Me.onBeginhwsGetTelemetryComparisonDelegate Is Nothing) Then
                Me.onBeginhwsGetTelemetryComparisonDelegate = AddressOf Me.OnBeginhwsGetTelemetryComparison
            End If
            If (Me.onEndhwsGetTelemetryComparisonDelegate Is Nothing) Then
                Me.onEndhwsGetTelemetryComparisonDelegate = AddressOf Me.OnEndhwsGetTelemetryComparison
            End If
            If (Me.onhwsGetTelemetryComparisonCompletedDelegate Is Nothing) Then
                Me.onhwsGetTelemetryComparisonCompletedDelegate = AddressOf Me.OnhwsGetTelemetryComparisonCompleted
            End If
            MyBase.InvokeAsync(Me.onBeginhwsGetTelemetryComparisonDelegate, New Object() {SessionID, StartDate, EndDate}, Me.onEndhwsGetTelemetryComparisonDelegate, Me.onhwsGetTelemetryComparisonCompletedDelegate, userState)
        End Sub
        
        ''' <summary>
        ''' Blocking query that takes only the session identifier and returns the service's
        ''' ReturnInfo directly.
        ''' </summary>
        Public Function hwsGetTelemetryLimits(ByVal SessionID As String) As ValleVik.HeliosWCF.ReturnInfo Implements ValleVik.HeliosWCF.IHeliosService.hwsGetTelemetryLimits
            Return MyBase.Channel.hwsGetTelemetryLimits(SessionID)
        End Function
        
        ''' <summary>
        ''' Starts the limits query on the channel with just the session, the callback and the
        ''' caller state. The IAsyncResult it returns identifies this call when the result is
        ''' collected.
        ''' </summary>
        <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Advanced)>  _
        Public Function BeginhwsGetTelemetryLimits(ByVal SessionID As String, ByVal callback As System.AsyncCallback, ByVal asyncState As Object) As System.IAsyncResult Implements ValleVik.HeliosWCF.IHeliosService.BeginhwsGetTelemetryLimits
            Return MyBase.Channel.BeginhwsGetTelemetryLimits(SessionID, callback, asyncState)
        End Function
        
    End Class
    
End Namespace
